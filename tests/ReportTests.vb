Imports CrystalDecisions.Shared

Public Class ReportTests
    ' The book of purchases as frmLibroCompras hands it over: the report holds the rows, the dates
    ' and the logo formula, and its export writes them.
    <Fact>
    Public Sub LibroComprasHoldsRowsAndParameters()
        Dim ds As New DataSet
        Dim t = ds.Tables.Add("libro_compra")
        t.Columns.Add("numdoc", GetType(Integer))
        t.Columns.Add("nombre")
        t.Rows.Add(17, "PROVEEDOR UNO")
        t.Rows.Add(18, "PROVEEDOR DOS")
        Dim rp As New Renvalio.reportLibroCom
        rp.SetDataSource(ds)
        rp.DataDefinition.FormulaFields("empresa").Text = "'empresa.JPG'"
        rp.SetParameterValue("desde", #1/1/2024#)
        rp.SetParameterValue("hasta", #1/31/2024#)
        Assert.Equal(2, rp.Data.Tables("libro_compra").Rows.Count)
        Assert.Equal("PROVEEDOR DOS", rp.Data.Tables("libro_compra").Rows(1)("nombre"))
        Assert.Equal(#1/31/2024#, rp.DataDefinition.ParameterFields("hasta").Value)
        Dim file = IO.Path.GetTempFileName()
        rp.ExportToDisk(ExportFormatType.Text, file)
        Dim text = IO.File.ReadAllText(file)
        IO.File.Delete(file)
        Assert.Contains("empresa: 'empresa.JPG'", text)
        Assert.Contains("18" & vbTab & "PROVEEDOR DOS", text)
    End Sub

    ' frmConsultaSaldos prints a product's movements from its list of Clkardex: one row an item,
    ' kept as they were when handed over.
    <Fact>
    Public Sub KardexListGivesOneRowPerMovement()
        Dim lista As New List(Of Renvalio.Clkardex) From {
            New Renvalio.Clkardex With {.Folio = 5, .Codigo = "A1", .Cantidad = 3D, .Saldo = 7D},
            New Renvalio.Clkardex With {.Folio = 6, .Codigo = "A1", .Cantidad = -2D, .Saldo = 5D}}
        Dim rv As New Renvalio.KardexCodigos
        rv.SetDataSource(lista)
        rv.SetParameterValue("descripCodigo", "PRODUCTO A1")
        lista.Clear()
        Dim rows = rv.Data.Tables(0).Rows
        Assert.Equal(2, rows.Count)
        Assert.Equal(-2D, rows(1)("Cantidad"))
        Assert.Equal(5D, rows(1)("Saldo"))
        Assert.Equal("PRODUCTO A1", rv.DataDefinition.ParameterFields(0).Value)
    End Sub
End Class
