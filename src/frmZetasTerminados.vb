Imports System.Data.SqlClient
Namespace Renvalio
''' <summary>
''' The zetas whose entry into their warehouse SVE has registered (TERMINADO), ready to go into the
''' inventory; the double-clicked one's number goes into mnumint.
''' </summary>
Public Class frmZetasTerminados

    Private Sub frmZetasTerminados_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim cmd As New SqlCommand("resultados", getConnection())
        cmd.CommandType = CommandType.StoredProcedure
        cmd.Parameters.Add("@estado", SqlDbType.Char, 15).Value = "TERMINADO"
        cmd.Parameters.Add("@tipdoc", SqlDbType.Int).Value = 101
        Dim dt As New DataTable("zetas")
        dt.Load(cmd.ExecuteReader)
        cmd.Connection.Close()
        Datazetas.DataSource = dt
    End Sub

    Private Sub Datazetas_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Datazetas.CellDoubleClick
        If e.RowIndex < 0 Then Exit Sub
        mnumint = Datazetas.Rows(e.RowIndex).Cells("numint").Value
        Me.Close()
    End Sub
End Class
End Namespace
