' Runs a change on the record keyed by the text in Txtzeta, using a destination picked from a
' list. On load, the stored procedure modulos, called with @xbusq set to 1 and rutusuario as
' @empresa, fills a table that CboDestino is bound to. The click handler then sends the typed text
' and that combo's selected bodega value to spcambiobodega, and shows a confirmation message.
Imports System.Data.SqlClient
Namespace Renvalio
Public Class frmCambioBodega

    Private Sub frmCambioBodega_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Para llenar Bodega Destino
        Dim conn As SqlConnection = getConnection()
        Dim dtTable As New DataTable

        Dim comm As New SqlCommand("modulos", conn)
        comm.Parameters.Add("@xbusq", SqlDbType.Int)
        comm.Parameters("@xbusq").Value = 1
        comm.Parameters.Add("@empresa", SqlDbType.Int)
        comm.Parameters("@empresa").Value = rutusuario
        comm.Connection = conn
        comm.CommandType = CommandType.StoredProcedure
        dtTable.TableName = "recintos"
        dtTable.Load(comm.ExecuteReader)
        conn.Close()

        With CboDestino
            .DataSource = dtTable
            .DisplayMember = "descrip"
            ' SelectedValue later returns the bodega column of the picked row, not the descrip
            ' text shown, so the click handler depends on this binding being in place.
            .ValueMember = "bodega"
        End With

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        Dim conn As SqlConnection = getConnection()

        Dim comm As New SqlCommand("spcambiobodega", conn)
        comm.CommandType = CommandType.StoredProcedure
        Dim param As SqlParameter = comm.Parameters.AddWithValue("@zeta", Txtzeta.Text)
        param = comm.Parameters.AddWithValue("@bodega", CboDestino.SelectedValue)
        comm.ExecuteScalar()
        comm.Dispose()
        conn.Close()

        Dim mensaje As String = ""
        Dim titulo As String = "Renvalio-SVE"
        Dim style = MsgBoxStyle.Information

        mensaje = "Cambio Realizado"
        MsgBox(mensaje, style, titulo)
    End Sub
End Class
End Namespace
