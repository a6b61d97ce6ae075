' On load, runs the busca_nota_pendiente stored procedure and binds its rows to the Datanotaspen
' grid.
Imports System.Data.SqlClient

Namespace Renvalio
Public Class frmAuxiliaresPendientes

    Private Sub frmAuxiliaresPendientes_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' ExecuteReader below needs this connection already open.
        Dim cnn As SqlConnection = getConnection()
        Dim dtNota As New DataTable
        Dim cmdaddnota As SqlCommand

        Dim dtItem As New DataTable
        cmdaddnota = New SqlCommand("busca_nota_pendiente", cnn)
        cmdaddnota.CommandType = CommandType.StoredProcedure

        dtNota.TableName = "detallenota"
        dtItem.TableName = "deitem"

        dtNota.Load(cmdaddnota.ExecuteReader)

        ' Executes the procedure again, filling dtItem separately.
        dtItem.Load(cmdaddnota.ExecuteReader)

        Try
            Dim Dta As New SqlDataAdapter(cmdaddnota)
            Dim Dts As DataTable = dtNota
            Dim Dti As DataTable = dtNota

            ' Only dtNota reaches the grid; dtItem stays unbound.
            Datanotaspen.DataSource = dtNota

        Catch ex As Exception
            ' Rethrown error keeps only the message text.
            Throw New ApplicationException(ex.Message.ToString())

        End Try
    End Sub
End Class
End Namespace
