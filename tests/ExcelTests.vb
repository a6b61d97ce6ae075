Imports System.IO
Imports System.Reflection
Imports System.Windows.Forms
Imports NPOI.HSSF.UserModel
Imports Renvalio

' The three screens that read an Excel sheet (through stubs/OleDb), each on a small book written
' here, through their own load functions and save handlers and the SQL Server stand-in
' (scripts/services.sh first); needs a display (xvfb-run).
<Collection("WinForms")>
Public Class ExcelTests
    ''' <summary>
    ''' xUnit builds a new instance of the class for each test, so Conexion.Preparar runs before
    ''' every test rather than once for the class.
    ''' </summary>
    Public Sub New()
        Conexion.Preparar()
    End Sub

    ' A book of one sheet: the first row the column names, then the rows; text as text, the rest as numbers.
    Private Shared Function Libro(hoja As String, ParamArray filas()() As Object) As String
        ' HSSFWorkbook writes the older binary .xls format. Element 0 of filas becomes row 0, the
        ' header row. Each later element becomes one data row, cell by cell from column 0.
        Dim wb As New HSSFWorkbook, s = wb.CreateSheet(hoja)
        For i = 0 To filas.Length - 1
            Dim fila = s.CreateRow(i)
            For j = 0 To filas(i).Length - 1
                ' Any value that is not a String goes through CDbl, so an Integer or Decimal
                ' becomes a numeric cell. A value that cannot convert to Double throws here. Dates
                ' written as strings, such as "2024-03-15", stay text cells.
                If TypeOf filas(i)(j) Is String Then fila.CreateCell(j).SetCellValue(CStr(filas(i)(j))) Else fila.CreateCell(j).SetCellValue(CDbl(filas(i)(j)))
            Next
        Next
        ' The file name comes only from the sheet name. Tests that use the same sheet name
        ' therefore write to the same temp file, and File.Create truncates whatever an earlier
        ' test left there.
        Dim ruta = Path.Combine(Path.GetTempPath, "renvalio-" & hoja & ".xls")
        Using f = File.Create(ruta)
            wb.Write(f)
        End Using
        Return ruta
    End Function

    ' Does accion, answering Yes to each message box it shows; their texts.
    Private Shared Function Avisos(accion As Action) As List(Of String)
        Dim textos As New List(Of String)
        OtherScreensTests.Clic(accion, Sub(f)
                                           ' The text is read from the dialog's non-public
                                           ' instance field msgbox_text by reflection. Every
                                           ' dialog shown during accion must have that field;
                                           ' otherwise GetField gives Nothing and GetValue fails.
                                           textos.Add(CStr(f.GetType.GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f)))
                                           ' Setting DialogResult on a modal form closes it, so
                                           ' this both answers and dismisses the box.
                                           f.DialogResult = DialogResult.Yes
                                       End Sub)
        Return textos
    End Function

    ' Productos Nuevos: two products of the sheet Inventario are stored with their descriptors.
    <Fact>
    Public Sub ProductosNuevosDelLibroSeGrabanConSusDescriptores()
        ' Descriptor rows are deleted before the product rows they belong to, so products from an
        ' earlier run never block the new inserts.
        OtherScreensTests.Sql("DELETE FROM prod_descriptor WHERE codigo IN ('XL-A', 'XL-B'); DELETE FROM productos WHERE codigo IN ('XL-A', 'XL-B')")
        ' The sheet uses lowercase codes ("xl-a"), while the checks below query the uppercase
        ' forms 'XL-A' and 'XL-B'.
        Dim ruta = Libro("Inventario", {"codigo", "codara", "umed", "uporset", "descrip", "modelo", "codigo_marca", "precio", "categoria", "subcategoria", "tipo", "cod_prod_proveedor", "cod_proveedor", "informacion_adicional"},
                         {"xl-a", 84713000, 10, 1, "NOTEBOOK", "N14", 1, 500, 1, 1, "PORTATIL", "P-1", 1, "GRIS"},
                         {"xl-b", 85285200, 10, 1, "MONITOR", "M24", 1, 150, 1, 1, "PANTALLA", "P-2", 1, "NEGRO"})
        Using frm As New frmProductos
            frm.Show()
            ' Appending "x" turns the path into a ".xlsx" file that Libro never wrote. The load
            ' must then show exactly one message, and that message must quote the missing path.
            Assert.Equal({"No se encontró el Libro: " & ruta & "x"}, Avisos(Sub() frm.CargarDatosArchivoXLS(ruta & "x", "Inventario")))
            Assert.True(frm.CargarDatosArchivoXLS(ruta, "Inventario"))
            ' Grid rows count from the first data row, so index 1 is the second product, MONITOR,
            ' not the header.
            Assert.Equal("MONITOR", frm.dgvDatos.Rows(1).Cells("descrip").Value)
            Assert.Equal({"La carga del de códigos se realizó correctamente"}, Avisos(AddressOf frm.Btoingreso.PerformClick))
        End Using
        ' The sheet's codara cell is numeric (84713000), yet the stored value is compared as the
        ' text "84713000", with no decimal part.
        Assert.Equal("84713000", FacturasTests.Valor("SELECT codara FROM productos WHERE codigo = 'XL-A'"))
        ' Descriptor 1 of the product carries the sheet's descrip column.
        Assert.Equal("MONITOR", FacturasTests.Valor("SELECT descrip FROM prod_descriptor WHERE codigo = 'XL-B' AND descriptor = 1"))
    End Sub

    ' Productos Nuevos: the sheet loaded a second time shows its rows once.
    <Fact>
    Public Sub ProductosNuevosDelLibroCargadoDosVecesNoSeRepiten()
        Dim ruta = Libro("Inventario", {"codigo", "codara", "umed", "uporset", "descrip", "modelo", "codigo_marca", "precio", "categoria", "subcategoria", "tipo", "cod_prod_proveedor", "cod_proveedor", "informacion_adicional"},
                         {"xl-a", 84713000, 10, 1, "NOTEBOOK", "N14", 1, 500, 1, 1, "PORTATIL", "P-1", 1, "GRIS"})
        Using frm As New frmProductos
            frm.Show()
            Assert.True(frm.CargarDatosArchivoXLS(ruta, "Inventario"))
            Assert.True(frm.CargarDatosArchivoXLS(ruta, "Inventario"))
            ' The grid's empty new-row placeholder is left out. A single "xl-a" after two loads
            ' shows that the second load replaced the rows instead of appending them.
            Assert.Equal({"xl-a"}, frm.dgvDatos.Rows.Cast(Of DataGridViewRow).Where(Function(r) Not r.IsNewRow).Select(Function(r) CStr(r.Cells("codigo").Value)))
        End Using
    End Sub

    ' Carga Inventario Inicial: Hoja1 loads into both grids, and Btocarga puts its stock into saldos.
    <Fact>
    Public Sub InventarioInicialDelLibroEntraEnSaldos()
        ' Only this test's zetas are removed, so reruns start from no balance for them.
        OtherScreensTests.Sql("DELETE FROM saldos WHERE zeta IN ('XL-Z1', 'XL-Z2')")
        Dim ruta = Libro("Hoja1", {"Item", "nrovis", "tipo", "anio", "Item_codigo", "bodega", "des", "Codigo", "arancel_codigo", "fecha_visacion", "pais_proc_codigo", "moneda_codigo", "umedida_sigla", "Item_Cantidad", "stock_disponible", "valor_cif_unit", "valot_ing_unit"},
                         {1, 7001, 101, 2024, "XL-Z1", 9102, "NOTEBOOK", "XL-A", 84713000, "2024-03-15", 997, 13, "U", 10, 8, 250, 0},
                         {1, 7002, 101, 2024, "XL-Z2", 9102, "MONITOR", "XL-B", 85285200, "2024-03-15", 997, 13, "U", 5, 5, 90, 0})
        Using frm As New frmcarga
            frm.Show()
            ' The two loaders fill the screen's two grids from the same sheet. The Btocarga step
            ' needs both to have run.
            Assert.True(frm.CargarDatosArchivo(ruta, "Hoja1"))
            Assert.True(frm.CargarDatosArchivo1(ruta, "Hoja1"))
            Assert.Equal("XL-B", frm.dgvdatos.Rows(1).Cells("Codigo").Value)
            ' The messages shown during the transfer are answered but not checked. The result is
            ' checked in the database below.
            Avisos(Sub() DocumentosIngresoTests.Evento(frm.Btocarga, "Click"))
        End Using
        ' The physical balance comes from stock_disponible (8), not from Item_Cantidad (10).
        Assert.Equal(8D, CDec(FacturasTests.Valor("SELECT saldofis FROM saldos WHERE zeta = 'XL-Z1' AND codigo = 'XL-A'")))
        ' The unit CIF comes from valor_cif_unit: 90 for the second row.
        Assert.Equal(90D, CDec(FacturasTests.Valor("SELECT cifuni FROM saldos WHERE zeta = 'XL-Z2' AND codigo = 'XL-B'")))
    End Sub

    ' Carga Inventario Inicial: a row that can't be sent shows its own error, through both transfer buttons.
    <Fact>
    Public Sub InventarioInicialConUnaFilaErradaMuestraSuError()
        ' nrovis is written as the text "X7003" where the other tests put a number. This is the
        ' row that cannot be sent, and its value is what the error message must mention.
        Dim ruta = Libro("Hoja1", {"Item", "nrovis", "tipo", "anio", "Item_codigo", "bodega", "des", "Codigo", "arancel_codigo", "fecha_visacion", "pais_proc_codigo", "moneda_codigo", "umedida_sigla", "Item_Cantidad", "stock_disponible", "valor_cif_unit", "valot_ing_unit"},
                         {1, "X7003", 101, 2024, "XL-Z3", 9102, "NOTEBOOK", "XL-A", 84713000, "2024-03-15", 997, 13, "U", 10, 8, 250, 0})
        Using frm As New frmcarga
            frm.Show()
            Assert.True(frm.CargarDatosArchivo1(ruta, "Hoja1"))
            For Each boton In {frm.Btocarga, frm.Button2}
                ' Only the first message of each click is checked. Indexing it throws if the
                ' button showed no message at all.
                Assert.Contains("X7003", Avisos(Sub() DocumentosIngresoTests.Evento(boton, "Click"))(0))
            Next
        End Using
    End Sub

    ' Carga Inventario Inicial: Hoja1 loaded a second time shows its rows once.
    <Fact>
    Public Sub InventarioInicialDelLibroCargadoDosVecesNoSeRepite()
        Dim ruta = Libro("Hoja1", {"Item", "nrovis", "tipo", "anio", "Item_codigo", "bodega", "des", "Codigo", "arancel_codigo", "fecha_visacion", "pais_proc_codigo", "moneda_codigo", "umedida_sigla", "Item_Cantidad", "stock_disponible", "valor_cif_unit", "valot_ing_unit"},
                         {1, 7001, 101, 2024, "XL-Z1", 9102, "NOTEBOOK", "XL-A", 84713000, "2024-03-15", 997, 13, "U", 10, 8, 250, 0})
        Using frm As New frmcarga
            frm.Show()
            Assert.True(frm.CargarDatosArchivo(ruta, "Hoja1"))
            Assert.True(frm.CargarDatosArchivo(ruta, "Hoja1"))
            ' Only the grid filled by CargarDatosArchivo is checked. The loader of the other grid
            ' is not called here.
            Assert.Equal({"XL-A"}, frm.dgvdatos.Rows.Cast(Of DataGridViewRow).Where(Function(r) Not r.IsNewRow).Select(Function(r) CStr(r.Cells("Codigo").Value)))
        End Using
    End Sub

    ' Declaración de Ingreso: Hoja1 loads into DataCarga and BtoAgregar adds its lines as items.
    <Fact>
    Public Sub DeclaracionTomaLasLineasDeLaHojaComoItems()
        ' Warehouse 9102 is recreated each run with fixed location codes. It matches the value
        ' picked in CboDestino below.
        OtherScreensTests.Sql("DELETE FROM modulo WHERE bodega = 9102; INSERT INTO modulo (bodega, descrip, codubimall, codubisecm, codubimod, tipo) VALUES (9102, 'BODEGA LIBRO', 'R1', 'M2', 'G3', 1)")
        OtherScreensTests.Sql("DELETE FROM productos WHERE codigo IN ('XL-C', 'XL-D'); INSERT INTO productos (codigo, descrip, umed, codara) VALUES ('XL-C', 'TECLADO', 10, '84716000'), ('XL-D', 'MOUSE', 10, '84716000')")
        ' Columns map as follows: Bars is the quantity and Fob_total_Item the FOB total. So the
        ' first item should get cant 4 and the second fobite 50, as checked at the end.
        Dim ruta = Libro("Hoja1", {"Codigo", "Bars", "Fob_total_Item", "Cif_total_Item", "Cifunitario"}, {"XL-C", 4, 40, 48, 12}, {"XL-D", 10, 50, 60, 6})
        ' These shared values are set before the form is created, so it opens as an incoming
        ' document of type 101 from abroad.
        variables.tiposal = 101
        variables.tipodoc = 1
        variables.mprocedencia = "EXT"
        Using frm As New frmDocumentosIngreso
            frm.Show()
            frm.CboDestino.SelectedValue = 9102
            frm.Txtglosadoc.Text = "PRUEBA LIBRO"
            ' Saving the header first puts the document's internal number in TextBox1. The zetadet
            ' query below filters on that number.
            Avisos(Sub() DocumentosIngresoTests.Evento(frm.Btograbar, "Click"))
            Assert.True(frm.CargarDatosArchivo(ruta, "Hoja1"))
            Avisos(Sub() DocumentosIngresoTests.Evento(frm.BtoAgregar, "Click"))
            ' Items are read back ordered by numite, so the order of the sheet's rows is the order
            ' asserted.
            Dim items = funciones.consulta("SELECT codprodint, cant, fobite FROM zetadet WHERE numint = @p0 ORDER BY numite", CInt(frm.TextBox1.Text)).Rows
            Assert.Equal({"XL-C", "XL-D"}, items.Cast(Of DataRow).Select(Function(r) r("codprodint").ToString))
            Assert.Equal({4D, 50D}, {items(0)("cant"), items(1)("fobite")}.Select(Function(v) CDec(v)))
        End Using
    End Sub

    ' Declaración de Ingreso: Hoja1 loaded a second time shows its lines once in DataCarga.
    <Fact>
    Public Sub DeclaracionConLaHojaCargadaDosVecesNoRepiteLineas()
        Dim ruta = Libro("Hoja1", {"Codigo", "Bars", "Fob_total_Item", "Cif_total_Item", "Cifunitario"}, {"XL-C", 4, 40, 48, 12})
        variables.tiposal = 101
        variables.tipodoc = 1
        variables.mprocedencia = "EXT"
        Using frm As New frmDocumentosIngreso
            frm.Show()
            Assert.True(frm.CargarDatosArchivo(ruta, "Hoja1"))
            Assert.True(frm.CargarDatosArchivo(ruta, "Hoja1"))
            ' The grid's placeholder row is skipped, so a single "XL-C" after two loads means the
            ' lines were not duplicated.
            Assert.Equal({"XL-C"}, frm.DataCarga.Rows.Cast(Of DataGridViewRow).Where(Function(r) Not r.IsNewRow).Select(Function(r) CStr(r.Cells("Codigo").Value)))
        End Using
    End Sub
End Class
