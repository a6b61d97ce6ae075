Imports System.Data.SqlClient
Namespace Renvalio
''' <summary>
''' The zetas with stock of codproducto in the warehouses of type tipobodega (codigo_saldos). A
''' double-click leaves the zeta in mzeta, its warehouse in mbode and its physical balance in
''' mcansalida; closing without one leaves mzeta empty.
''' </summary>
Public Class frmsaldos

    Private Sub frmsaldos_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Cleared first, so closing without a double-click leaves mzeta empty for the caller.
        mzeta = ""
        Dim cmd As New SqlCommand("modulos", getConnection())
        cmd.CommandType = CommandType.StoredProcedure
        cmd.Parameters.AddWithValue("@xbusq", tipobodega)
        cmd.Parameters.AddWithValue("@empresa", rutusuario)
        Dim dt As New DataTable("bodegas")
        dt.Load(cmd.ExecuteReader)
        cmd.Connection.Close()
        ' DataSource is set before DisplayMember and ValueMember, so SelectedValue returns the
        ' bodega column.
        With CboBodega
            .DataSource = dt
            .DisplayMember = "descrip"
            .ValueMember = "bodega"
        End With
        Txtcodigo.Text = codproducto
        ' This runs after the binding so the first warehouse's saldos are shown.
        cargarSaldos()
    End Sub

    Sub cargarSaldos()
        Dim cmd As New SqlCommand("codigo_saldos", getConnection())
        cmd.CommandType = CommandType.StoredProcedure
        cmd.Parameters.Add("@bod", SqlDbType.Char, 16).Value = codproducto
        ' When the list has no warehouses, SelectedValue is Nothing and 0 is sent.
        cmd.Parameters.Add("@xbodega", SqlDbType.Int).Value = If(CboBodega.SelectedValue, 0)
        Dim dt As New DataTable("saldos")
        dt.Load(cmd.ExecuteReader)
        cmd.Connection.Close()
        Datasaldos.DataSource = dt
    End Sub

    ''' <summary>
    ''' SelectionChangeCommitted fires only on a user's choice, not when the binding selects the
    ''' first item, so loading does not query twice.
    ''' </summary>
    Private Sub CboBodega_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles CboBodega.SelectionChangeCommitted
        cargarSaldos()
    End Sub

    Private Sub Datasaldos_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Datasaldos.CellDoubleClick
        If e.RowIndex < 0 Then Exit Sub
        mzeta = Datasaldos.Rows(e.RowIndex).Cells("zeta").Value
        ' The grid is reloaded on every committed warehouse change, so the combo's value is the
        ' warehouse of the row clicked.
        mbode = CboBodega.SelectedValue
        mcansalida = Datasaldos.Rows(e.RowIndex).Cells("saldofis").Value
        Me.Close()
    End Sub
End Class
End Namespace
