' Shows the products and balances of a chosen supplier and prints the same data as a report. On
' load, the supplier combo is filled from SpProveedores. Choosing a supplier, picking one from the
' search dialog, or toggling the balances checkbox calls detalle. detalle runs
' SpConsultaProductosProvee with the supplier code and a 0/1 flag taken from the checkbox, and
' binds the rows to the grid's binding source. Printing runs the same procedure into a DataSet for
' the report.
Imports System.Data.SqlClient
Namespace Renvalio
Public Class frmConsultaProveedor
    Dim sinsaldos As Integer = 0
    Private Sub frmConsultaProveedor_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        proveedores()
    End Sub
    Public Sub proveedores()
        'aqui buscamos los proveedores
        Dim taux As New DataTable
        Using cn As SqlConnection = getConnection()
        Dim cm As New SqlCommand("SpProveedores", cn)
        cm.CommandType = CommandType.StoredProcedure
        taux.TableName = "Proveedor"
        ' The reader is read to its end inside the Using block, so the table is already filled
        ' when the connection is disposed.
        taux.Load(cm.ExecuteReader)
        End Using
        With CboProveedor
            .DataSource = taux
            ' SelectedValue therefore holds the "codigo" column, and this is what later goes to
            ' @codproveedor.
            .DisplayMember = "descrip"
            .ValueMember = "codigo"
        End With
    End Sub
    Public Sub detalle()
        'aqui mostramos la consulta
        Dim dr As SqlDataReader
        Dim r As ClConsultaSaldosProveedor
        Dim saldos As New List(Of ClConsultaSaldosProveedor)
        Dim ss As Integer
        ' The flag is read from the checkbox on every call, so the grid always matches the box's
        ' current state.
        If cSaldos.Checked Then
            ss = 1
        Else
            ss = 0
        End If
        Dim cn As SqlConnection
        Dim cm As SqlCommand
        cn = getConnection()
        Try
        cm = New SqlCommand("SpConsultaProductosProvee", cn)
        cm.Parameters.Add("@codproveedor", SqlDbType.Int)
        cm.Parameters.Add("@sinsaldos", SqlDbType.Int)
        cm.Parameters("@codproveedor").Value = CboProveedor.SelectedValue
        cm.Parameters("@sinsaldos").Value = ss
        cm.CommandType = CommandType.StoredProcedure
        dr = cm.ExecuteReader
        If dr.HasRows Then
            Dim i = 1
            ' Columns are read by position, so the procedure must return them in this order and
            ' with these types. A NULL in any column makes its Get call throw.
            While dr.Read
                r = New ClConsultaSaldosProveedor
                r.codigo = dr.GetString(0)
                r.descripcion = dr.GetString(1)
                r.nvisacion = dr.GetInt32(2)
                r.fechavis = dr.GetDateTime(3)
                r.zeta = dr.GetString(4)
                r.saldoini = dr.GetDecimal(5)
                r.saldosfis = dr.GetDecimal(6)
                r.cif = dr.GetDecimal(7)
                r.costo = dr.GetDecimal(8)
                saldos.Add(r)
                i += 1
            End While
        End If
        ' The list is assigned even when there are no rows, so the grid is cleared rather than
        ' left showing the previous supplier.
        ClConsultaSaldosProveedorBindingSource.DataSource = saldos
        Finally
            ' The connection is closed in Finally, so it is released even if a read fails.
            cn.Close()
        End Try
    End Sub
    Private Sub CboProveedor_Invalidated(sender As Object, e As InvalidateEventArgs) Handles CboProveedor.Invalidated
        tindex = 1
    End Sub
    Private Sub CboProveedor_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles CboProveedor.SelectionChangeCommitted
        detalle()
    End Sub
    Private Sub Btocerrar_Click(sender As Object, e As EventArgs) Handles Btocerrar.Click
        Close()
    End Sub
    Private Sub Btobuscar_Click(sender As Object, e As EventArgs) Handles Btobuscar.Click
        Dim fp As New frmprov
        ' ShowDialog blocks until the dialog closes. Only then is idcliente applied to the combo
        ' and the detail reloaded.
        fp.ShowDialog()
        fp.Dispose()
        CboProveedor.SelectedValue = idcliente
        detalle()
    End Sub
    Private Sub Btoimprimir_Click(sender As Object, e As EventArgs) Handles Btoimprimir.Click
        Dim ss As Integer
        If cSaldos.Checked Then
            ss = 1
        Else
            ss = 0
        End If
        Dim cn As SqlConnection
        Dim cm As SqlCommand
        cn = getConnection()
        cm = New SqlCommand("SpConsultaProductosProvee", cn)
        cm.Parameters.Add("@codproveedor", SqlDbType.Int)
        cm.Parameters.Add("@sinsaldos", SqlDbType.Int)
        cm.Parameters("@codproveedor").Value = CboProveedor.SelectedValue
        cm.Parameters("@sinsaldos").Value = ss
        cm.CommandType = CommandType.StoredProcedure
        Dim da As SqlDataAdapter = New SqlDataAdapter(cm)
        Dim ds As DataSet = New DataSet
        Try
            ' Fill loads the result into a table named ConsultaProvee, and this DataSet becomes
            ' the report's data source.
            da.Fill(ds, "ConsultaProvee")
        Finally
            cn.Close()
        End Try
        Dim r As New ProductosProveedor
        r.SetDataSource(ds)
        ' The report shows the trimmed supplier name from the combo's display text.
        r.SetParameterValue("prove", CboProveedor.Text.Trim)
        frmImprimirVista.ReportVista.ReportSource = r
        frmImprimirVista.ShowDialog()
    End Sub

    Private Sub CheckBox1_CheckedChanged(sender As Object, e As EventArgs) Handles cSaldos.CheckedChanged
        If cSaldos.Checked = True Then
            sinsaldos = 1
        Else
            sinsaldos = 0
        End If
        ' Toggling the box reloads the grid at once with the new flag.
        detalle()
    End Sub
End Class
End Namespace
