' Builds a sales report filtered by warehouse, date range, category and product code. On load, the
' warehouse combo is filled from the "modulos" procedure and the category combo from
' SpSupraFamilias. The print button sends the selected values to SpVentasCategoriasCodigo, loads
' the rows into a dataset and shows them through a reportCategorias report in frmImprimirVista.
' The product search button copies codproducto into the code box after its dialog closes.
Imports System.Data.SqlClient

Namespace Renvalio
Public Class frmCategoriasCodigo

    Private Sub frmCategoriasCodigo_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim cnn As SqlConnection = getConnection()
        Dim listadoBodegasTabla As DataTable = New DataTable
        Dim listadoBodegas As SqlCommand = New SqlCommand("modulos", cnn)
        listadoBodegas.Parameters.Add("@xbusq", SqlDbType.Int)
        listadoBodegas.Parameters("@xbusq").Value = 1
        listadoBodegas.Connection = cnn
        listadoBodegas.CommandType = CommandType.StoredProcedure
        listadoBodegasTabla.TableName = "recintos"
        listadoBodegasTabla.Load(listadoBodegas.ExecuteReader())
        With CboDestino
            .DataSource = listadoBodegasTabla
            .DisplayMember = "descrip"
            .ValueMember = "bodega"
            ' Set after DataSource so the list already holds the items, this preselects the
            ' warehouse whose bodega value is 2.
            .SelectedValue = 2
        End With

        ' Loading categories here fills both combos before the print button can read their
        ' SelectedValue.
        categorias()

    End Sub

    Private Sub BtoImprimir_Click(sender As Object, e As EventArgs) Handles BtoImprimir.Click
        Dim cnn As SqlConnection = getConnection()
        Dim cmdBuscar As SqlCommand = New SqlCommand("SpVentasCategoriasCodigo", cnn)
        cmdBuscar.Parameters.Add("@bodega", SqlDbType.Int)
        cmdBuscar.Parameters.Add("@d", SqlDbType.DateTime)
        cmdBuscar.Parameters.Add("@h", SqlDbType.DateTime)
        cmdBuscar.Parameters.Add("@categoria", SqlDbType.Int)
        cmdBuscar.Parameters.Add("@codigo", SqlDbType.Char)
        cmdBuscar.Parameters("@bodega").Value = CboDestino.SelectedValue
        cmdBuscar.Parameters("@d").Value = DateDesde.Value
        cmdBuscar.Parameters("@h").Value = DateHasta.Value
        ' Because ValueMember is codigo, the category's code is sent, not its description.
        cmdBuscar.Parameters("@categoria").Value = cbomarca.SelectedValue
        ' Trim strips surrounding spaces, so an untouched box sends an empty string.
        cmdBuscar.Parameters("@codigo").Value = TxtCodigo.Text.Trim
        cmdBuscar.CommandType = CommandType.StoredProcedure

        Dim daReporteVentas As SqlDataAdapter = New SqlDataAdapter(cmdBuscar)
        Dim ds As DataSet = New DataSet
        ' The query results are stored in a dataset table named SpVentasCategorias, which then
        ' becomes the report's data source.
        daReporteVentas.Fill(ds, "SpVentasCategorias")

        Dim reporteVenta = New reportCategorias
        reporteVenta.SetDataSource(ds)
        ' The report header gets the visible category text, while the query received its code.
        reporteVenta.SetParameterValue("categoria", cbomarca.Text)
        ' The query uses the full date and time values, but the report shows only the date part.
        reporteVenta.SetParameterValue("d", DateDesde.Value.Date())
        reporteVenta.SetParameterValue("h", DateHasta.Value.Date())

        frmImprimirVista.ReportVista.ReportSource = reporteVenta
        frmImprimirVista.ShowDialog()
    End Sub

    Sub categorias()
        Dim cnn As SqlConnection
        Dim listadomarcasTabla As DataTable = New DataTable
        Dim listadomarcas As SqlCommand
        cnn = getConnection()
        listadomarcas = New SqlCommand("SpSupraFamilias", cnn)
        listadomarcas.CommandType = CommandType.StoredProcedure
        listadomarcasTabla.TableName = "Medidas"
        listadomarcasTabla.Load(listadomarcas.ExecuteReader())
        With cbomarca
            .DataSource = listadomarcasTabla
            .DisplayMember = "descrip"
            .ValueMember = "codigo"
        End With
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    Private Sub btobuscaprod_Click(sender As Object, e As EventArgs) Handles btobuscaprod.Click
        Dim buscaProductos As frmBuscar_productos = New frmBuscar_productos()
        buscaProductos.ShowDialog()
        buscaProductos.Dispose()
        ' Read after the dialog closes, codproducto's value at that moment becomes the code.
        TxtCodigo.Text = codproducto
        TxtCodigo.Focus()
        moverEnfoque()
    End Sub
End Class
End Namespace
