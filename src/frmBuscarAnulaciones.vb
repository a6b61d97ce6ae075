' Lists the documents that the doc_anular stored procedure returns for the current tipodoc and
' lets the user pick one. Load fills the Dataprueba grid, or closes the form at once when nothing
' comes back. A double-click copies three columns of the chosen row into mnumint, mnota and
' tiposal and closes the form, so the caller reads those variables after the form is gone.
Imports System.Data.SqlClient
Namespace Renvalio
Public Class frmBuscarAnulaciones

    Private Sub frmBuscarAnulaciones_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim ds As New DataSet
        Dim dtb As New DataTable
        Dim cn As SqlConnection = getConnection()
        Dim cmd As New SqlCommand("doc_anular", cn)
        cmd.CommandType = CommandType.StoredProcedure

        Try
            Dim prm As SqlParameter
            prm = cmd.Parameters.AddWithValue("@xcod", tipodoc)
            cmd.Connection = cn
            dtb.TableName = "documentos"
            dtb.Load(cmd.ExecuteReader)

            Dim da As New SqlDataAdapter(cmd)
            ' An empty result closes the form without writing mnumint, mnota or tiposal, so they
            ' keep their earlier values.
            If dtb.Rows.Count > 0 Then
                Me.Dataprueba.DataSource = dtb
            Else
                MsgBox("No existen Documentos que mostrar : ", MsgBoxStyle.Information, "SVE")
                Me.Close()
            End If
            cn.Close()

        Catch ex As Exception
            MsgBox("Ha ocurrido un Error de datos verifique ", MsgBoxStyle.Information, "SVE")
        Finally
            cn.Close()
        End Try
    End Sub


    Private Sub Dataprueba_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Dataprueba.CellDoubleClick

        Try


            ' The row of the current cell is used; positions 0, 3 and 5 rely on the procedure's
            ' column order.
            Dim I As Integer = Dataprueba.CurrentCellAddress.Y
            mnumint = Dataprueba.Item(0, I).Value
            mnota = Dataprueba.Item(3, I).Value
            tiposal = Dataprueba.Item(5, I).Value
            Me.Close()

        Catch ex As Exception
            MsgBox("Error de Aplicación : " & ex.Message, vbInformation + vbOKOnly, "Zona Franca")
        End Try
    End Sub

End Class
End Namespace
