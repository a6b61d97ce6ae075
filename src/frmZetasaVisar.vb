Imports System.Data.SqlClient
Namespace Renvalio
''' <summary>
''' The documents of type tiposal (zetas, production reports) not yet approved, which can be sent
''' to approval; the double-clicked one's number goes into mnumint.
''' </summary>
Public Class frmZetasaVisar

    Private Sub frmZetasaVisar_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim cmd As New SqlCommand("SpZetasaVisar", getConnection())
        cmd.CommandType = CommandType.StoredProcedure
        cmd.Parameters.Add("@tipodoc", SqlDbType.Int).Value = tiposal
        Dim dt As New DataTable("visar")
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
