Imports System.Data.SqlClient
Namespace Renvalio
''' <summary>
''' Supplier lookup: lists SpProveedores, filters by name as the user types and puts the
''' double-clicked supplier's code into idcliente.
''' </summary>
Public Class frmprov
    ''' <summary>
    ''' Keeping the view lets typing refilter the rows already loaded without querying again.
    ''' </summary>
    Dim dvw As DataView

    Private Sub frmprov_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim cmd As New SqlCommand("SpProveedores", getConnection())
        cmd.CommandType = CommandType.StoredProcedure
        Dim dt As New DataTable("proveedores")
        dt.Load(cmd.ExecuteReader)
        cmd.Connection.Close()
        dvw = dt.DefaultView
        ' Binding the view, not the table, makes RowFilter changes show in the grid.
        Dgvproveedores.DataSource = dvw
    End Sub

    Private Sub Txtbuscar_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Txtbuscar.TextChanged
        ' The quote is doubled so "O'Brien" gives "descrip Like '%O''Brien%'"; an empty box gives
        ' '%%'.
        dvw.RowFilter = "descrip Like '%" + Txtbuscar.Text.Replace("'", "''") + "%'"
    End Sub

    Private Sub Dgvproveedores_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Dgvproveedores.CellDoubleClick
        If e.RowIndex < 0 Then Exit Sub
        ' The caller reads idcliente after this form closes.
        idcliente = Dgvproveedores.Rows(e.RowIndex).Cells("codigo").Value
        Me.Close()
    End Sub
End Class
End Namespace
