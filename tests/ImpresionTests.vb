Imports System.ComponentModel
Imports System.Reflection
Imports System.Windows.Forms
Imports CrystalDecisions.CrystalReports.Engine
Imports Renvalio

' The print jobs and the screens that feed them, through their own handlers, the SQL
' Server stand-in and the helpers of OtherScreensTests; the boleta through the CUPS PDF printer
' (scripts/printer.sh).
<Collection("WinForms")>
Public Class ImpresionTests
    ''' <summary>
    ''' The month's indicators row is inserted for every test. ON DUPLICATE KEY UPDATE id = id turns
    ''' a repeat into an update that changes nothing, so an existing row is kept and no error is
    ''' raised.
    ''' </summary>
    Public Sub New()
        Conexion.Preparar()
        OtherScreensTests.Sql("INSERT INTO indicadores (anio, mes, UTM, daduana) VALUES (@p0, @p1, 65000, 900) ON DUPLICATE KEY UPDATE id = id", Now.Year, Now.Month)
    End Sub


    Private Shared Function Aviso(f As Form) As String
        ' The ?. yields no text, instead of throwing, for a dialog that has no msgbox_text field.
        Return CStr(f.GetType.GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)?.GetValue(f))
    End Function

    ' Does accion, answering each dialog with responder; gives the report that frmImprimirVista showed.
    Private Shared Function Reporte(accion As Action, responder As Action(Of Form)) As ReportDocument
        Dim rpt As ReportDocument = Nothing
        OtherScreensTests.Clic(accion, Sub(f)
                                           ' The viewer is captured and closed; every other dialog
                                           ' goes to responder. rpt stays Nothing if
                                           ' frmImprimirVista never opens during accion.
                                           If TypeOf f Is frmImprimirVista Then
                                               rpt = CType(f, frmImprimirVista).ReportVista.ReportSource
                                               f.Close()
                                           Else
                                               responder(f)
                                           End If
                                       End Sub)
        Return rpt
    End Function

    ' Imprimir Documentos 201, de Ingreso and Informe Producción: a number typed without the search
    ' prints the item's kind of document.
    <Fact>
    Public Sub CadaImpresionDelMenuImprimeSuTipoDeDocumento()
        Using menu As New frmMenu
            menu.Show()
            ' Each menu item is paired with the report type its print must produce.
            For Each item In {Tuple.Create(menu.ImprimirDocumentosToolStripMenuItem, GetType(rptDocSalida)),
                              Tuple.Create(menu.ImprimirDocumentosDeIngresoToolStripMenuItem, GetType(rptZeta)),
                              Tuple.Create(menu.ImprimirInformeProducciónToolStripMenuItem, GetType(rptInformeProd))}
                ' tiposal is reset before each item, so one print does not leave its document type
                ' for the next.
                variables.tiposal = 0
                Assert.IsType(item.Item2, Reporte(AddressOf item.Item1.PerformClick,
                    Sub(f)
                        f.Controls.Find("Txtfactura", True)(0).Text = "99999"
                        ' The screens name their print button either Btoimprimir or Button1. The
                        ' first name is tried, then the second.
                        Dim imprimir = CType(If(f.Controls.Find("Btoimprimir", True).FirstOrDefault(), f.Controls.Find("Button1", True)(0)), Button)
                        ' The click is queued on the dialog's message loop instead of run inside
                        ' responder, so printing starts after this callback returns. Finally
                        ' closes the number dialog even if the print throws.
                        f.BeginInvoke(Sub()
                                          Try
                                              imprimir.PerformClick()
                                          Finally
                                              f.Close()
                                          End Try
                                      End Sub)
                    End Sub))
            Next
        End Using
    End Sub

    ' Consultas Notas de Ventas: an invoice printed from a note's row carries the month's customs dollar.
    <Fact>
    Public Sub NotaImprimeSuFacturaConElDolarAduanero()
        ' The note's date, 2 April 2031, is the single day queried below, so that range finds it.
        ' 9702 is the invoice number its row carries.
        OtherScreensTests.Sql("DELETE FROM nota WHERE numint = 9701; INSERT INTO nota (numint, fecha, numdoc, tipdoc) VALUES (9701, @p0, 9702, 201)", #4/2/2031#)
        ' The shared customs dollar is zeroed, so a nonzero value in the report can only have come
        ' from the indicadores table.
        variables.mdolar_aduana = 0
        Using f As New frmConsultaNotas
            f.Show()
            f.DateDesde.Value = #4/2/2031#
            f.DateHasta.Value = #4/2/2031#
            f.Btoconsultar.PerformClick()
            f.Dataprueba.CurrentCell = f.Dataprueba.Rows(0).Cells(1)
            ' OnCellContentDoubleClick is protected, so it is invoked by reflection on row 0,
            ' column 1, the cell made current just above. Each dialog that appears is answered
            ' with its AcceptButton.
            Dim rpt = Reporte(Sub() GetType(DataGridView).GetMethod("OnCellContentDoubleClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f.Dataprueba, {New DataGridViewCellEventArgs(1, 0)}),
                              Sub(d) CType(d.AcceptButton, Button).PerformClick())
            ' The dollar is read for the current year and month, not for the note's 2031 date.
            Dim dolar As Decimal = funciones.consulta("SELECT daduana FROM indicadores WHERE anio = @p0 AND mes = @p1", Now.Year, Now.Month).Rows(0)(0)
            Assert.NotEqual(0D, dolar)
            Assert.Equal(dolar, CDec(rpt.DataDefinition.ParameterFields("dolar_aduana").Value))
        End Using
    End Sub

    ' Imprimir Boleta: the boleta typed is the one the printer gets (a PDF in ~/PDF).
    <Fact>
    Public Sub BoletaImprimeLaBoletaEscrita()
        OtherScreensTests.Sql("DELETE FROM MOD_DETALLEDOCVTA WHERE ID_DOC = 9401; INSERT INTO MOD_DETALLEDOCVTA (ID_DOC, CODIGO_BODEGA, ID_DETALLE, CANTIDAD_DETALLE, DESCRIPCION_DETALLE) VALUES (9401, 1, 1, 2, 'BOLETA PANTALLAS')")
        Dim carpeta = IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.UserProfile), "PDF")
        ' The one-second margin keeps a PDF written in the same second as this line from being
        ' missed.
        Dim antes = Date.Now.AddSeconds(-1)
        Using f As New frmimprimirBoleta
            f.Show()
            f.TextBox1.Text = "9401"
            f.Button1.PerformClick()
        End Using
        Dim pdf As String = Nothing
        ' The test polls for up to 100 × 200 ms, that is 20 seconds, for a PDF in ~/PDF written
        ' after antes.
        For i = 1 To 100
            pdf = If(IO.Directory.Exists(carpeta), IO.Directory.GetFiles(carpeta, "*.pdf").FirstOrDefault(Function(a) IO.File.GetLastWriteTime(a) > antes), Nothing)
            If pdf IsNot Nothing Then Exit For
            Threading.Thread.Sleep(200)
        Next
        ' The extra half second lets the printer finish writing the file before it is read.
        Threading.Thread.Sleep(500)
        ' Ghostscript's txtwrite device prints the PDF's text to standard output, where the
        ' boleta's description must appear.
        Dim gs = Process.Start(New ProcessStartInfo("gs", "-q -sDEVICE=txtwrite -o - """ & pdf & """") With {.UseShellExecute = False, .RedirectStandardOutput = True})
        Assert.Contains("BOLETA PANTALLAS", gs.StandardOutput.ReadToEnd())
    End Sub

    ' Imprimir Boleta: the page is printed on the boleta's paper, 8.5 by 1.3 inches, not on the printer's default.
    <Fact>
    Public Sub BoletaSaleEnElPapelDeBoleta()
        Dim papel As Drawing.Printing.PaperSize = Nothing
        Using f As New frmimprimirBoleta
            f.Show()
            f.TextBox1.Text = "9401"
            ' PreviewPrintController renders the pages in memory, so no job reaches a printer.
            ' PrintPage still receives the page settings.
            f.ImpBoleta.PrintController = New Drawing.Printing.PreviewPrintController
            AddHandler f.ImpBoleta.PrintPage, Sub(s, e) papel = e.PageSettings.PaperSize
            f.Button1.PerformClick()
        End Using
        ' PaperSize is measured in hundredths of an inch, so 850 by 130 is 8.5 by 1.3 inches.
        Assert.Equal({850, 130}, {papel.Width, papel.Height})
    End Sub

    ' Informe de Producción: an input picked in frmsaldos is accepted up to the zeta's physical balance.
    <Fact>
    Public Sub InformeProduccionAceptaElInsumoElegidoEnSaldos()
        OtherScreensTests.Sql("DELETE FROM saldos WHERE zeta = 'ZPANT3'; DELETE FROM modulo WHERE bodega = 953")
        OtherScreensTests.Sql("INSERT INTO modulo (bodega, descrip, tipo) VALUES (953, 'RECINTO INSUMOS', 1); INSERT INTO saldos (zeta, bodega, codigo, saldofis) VALUES ('ZPANT3', 953, 'PANT-03', 5)")
        ' The shared exit quantity is cleared, so nothing from an earlier test counts against the
        ' zeta's balance.
        variables.mcansalida = 0
        Dim avisos As New List(Of String)
        Using f As New frmInformeProduccion
            f.Show()
            f.TxtCodigoInsumo.Text = "PANT-03"
            OtherScreensTests.Clic(Sub() DocumentosIngresoTests.Evento(f.TxtCodigoInsumo, "LostFocus"),
                Sub(d)
                    Dim s = CType(d, frmsaldos)
                    s.CboBodega.SelectedValue = 953
                    s.cargarSaldos()
                    ' Double-clicking row 0 picks zeta ZPANT3, the only balance of warehouse 953.
                    OtherScreensTests.DobleClic(s.Datasaldos, 0)
                End Sub)
            f.txtcant.Text = "5"
            ' Validating is raised with a new CancelEventArgs. Any dialog it shows is recorded and
            ' closed, and avisos must stay empty. A quantity of 5 against a saldofis of 5 is
            ' accepted.
            OtherScreensTests.Clic(Sub() DocumentosIngresoTests.Evento(f.txtcant, "Validating", New CancelEventArgs),
                Sub(d)
                    avisos.Add(Aviso(d))
                    d.Close()
                End Sub)
            Assert.Equal("ZPANT3", f.txtzeta.Text.Trim)
            Assert.Equal("5", f.txtcant.Text)
        End Using
        Assert.Empty(avisos)
    End Sub

    ' Informe de Producción: a product code that is not registered shows no description, not the one of the code before it.
    <Fact>
    Public Sub InformeProduccionNoDejaLaDescripcionDelCodigoAnterior()
        OtherScreensTests.Sql("DELETE FROM prod_descriptor WHERE codigo = 'PANT-D1'; DELETE FROM productos WHERE codigo IN ('PANT-D1', 'PANT-D9')")
        OtherScreensTests.Sql("INSERT INTO productos (codigo, descrip, umed) VALUES ('PANT-D1', 'PRODUCTO PANTALLAS', 10); INSERT INTO prod_descriptor (codigo, descriptor, descrip) VALUES ('PANT-D1', 1, 'PRODUCTO')")
        Using f As New frmInformeProduccion
            f.Show()
            f.TxtCodigo.Text = "PANT-D1"
            DocumentosIngresoTests.Evento(f.TxtCodigo, "LostFocus")
            Assert.Equal("PRODUCTO PANTALLAS", f.Txtdescrear.Text)
            f.TxtCodigo.Text = "PANT-D9"
            ' The unregistered code may show a dialog, which is closed without reading it. The
            ' description box must then be empty.
            OtherScreensTests.Clic(Sub() DocumentosIngresoTests.Evento(f.TxtCodigo, "LostFocus"), Sub(d) d.Close())
            Assert.Equal("", f.Txtdescrear.Text)
        End Using
    End Sub

    ' Carga Inventario Inicial: the tariff code of a row goes into the balances as typed.
    <Fact>
    Public Sub CargaInventarioGuardaElCodigoArancelario()
        OtherScreensTests.Sql("DELETE FROM saldos WHERE zeta = '101-31-009801-01'")
        Using f As New frmcarga
            f.Show()
            ' The grid is filled by hand on the second tab instead of from a file.
            f.TabControl1.SelectedIndex = 1
            Dim fila As New Dictionary(Of String, Object) From {{"Item", 1}, {"nrovis", 9801}, {"tipo", 101}, {"anio", 2031}, {"Item_codigo", "101-31-009801-01"},
                {"bodega", 1}, {"des", "CARGA"}, {"Codigo", "PANT-C1"}, {"arancel_codigo", 82054000}, {"fecha_visacion", #4/2/2031#}, {"pais_proc_codigo", 1},
                {"moneda_codigo", 13}, {"unmedida_sigla", "U"}, {"Item_Cantidad", 5}, {"stock_disponible", 5}, {"valor_cif_unit", 2.5}, {"valot_ing_unit", 2000}}
            ' Without the new-row placeholder, Btocarga sees only the one row added below.
            f.Dginventario.AllowUserToAddRows = False
            For Each c In fila.Keys : f.Dginventario.Columns.Add(c, c) : Next
            ' A Dictionary's Keys and Values enumerate in matching order, so each value lands
            ' under the column added for its key.
            f.Dginventario.Rows.Add(fila.Values.ToArray())
            OtherScreensTests.Clic(AddressOf f.Btocarga.PerformClick, Sub(d) d.Close())
        End Using
        ' The numeric 82054000 must be stored as the text "82054000", with no decimal part.
        Assert.Equal("82054000", funciones.consulta("SELECT codara FROM saldos WHERE zeta = '101-31-009801-01'").Rows(0)(0))
    End Sub

    ' Saldos por Código, tab Kardex por Código: the grid shows the values of the product's movements.
    <Fact>
    Public Sub KardexPorCodigoMuestraLosMovimientos()
        OtherScreensTests.Sql("DELETE FROM saldos WHERE codigo = 'PANT-K1'; DELETE FROM movimientos WHERE codigo = 'PANT-K1'; DELETE FROM modulo WHERE bodega = 954")
        OtherScreensTests.Sql("INSERT INTO modulo (bodega, descrip, tipo) VALUES (954, 'RECINTO KARDEX', 1); INSERT INTO saldos (zeta, bodega, codigo, saldoini, saldofis) VALUES ('ZPANT4', 954, 'PANT-K1', 7, 7)")
        ' The thread's culture is saved here and set back at the end. Later tests in the
        ' collection then run under the same culture whatever this screen sets.
        Dim cultura = Threading.Thread.CurrentThread.CurrentCulture
        Using f As New frmConsultaSaldos
            f.Show()
            f.CboDestino.SelectedValue = 954
            f.Txtcodigo.Text = "PANT-K1"
            OtherScreensTests.Clic(Sub() DocumentosIngresoTests.Evento(f.Txtcodigo, "LostFocus"), Sub(d) d.Close())
            Dim fila = f.Datadetalle.Rows(0)
            Assert.Equal("PANT-K1", fila.Cells("cod").Value)
            ' With no movements, both the quantity and the running balance equal the saldoini of
            ' 7.
            Assert.Equal(7D, CDec(fila.Cells("can").Value))
            Assert.Equal(7D, CDec(fila.Cells("Sal").Value))
        End Using
        Threading.Thread.CurrentThread.CurrentCulture = cultura
    End Sub

    ' Saldos por Código, tab Partidas: a search that finds nothing, once cleared, shows the warehouse's list again.
    <Fact>
    Public Sub PartidasVuelvenAlBorrarLaBusqueda()
        OtherScreensTests.Sql("DELETE FROM saldos WHERE zeta = 'ZPANT5'; DELETE FROM modulo WHERE bodega = 955")
        OtherScreensTests.Sql("INSERT INTO modulo (bodega, descrip, tipo) VALUES (955, 'RECINTO PARTIDAS', 1); INSERT INTO saldos (zeta, bodega, codigo, descrip, saldofis) VALUES ('ZPANT5', 955, 'PANT-P5', 'PARTIDA PANTALLAS', 3)")
        Dim cultura = Threading.Thread.CurrentThread.CurrentCulture
        Using f As New frmConsultaSaldos
            f.Show()
            f.Cboubicaciones.SelectedValue = 955
            DocumentosIngresoTests.Evento(f.Cboubicaciones, "LostFocus")
            ' The row count is read from the DataView behind Dgvpartidas, which the text in
            ' Txtbuscar filters. "NINGUNA" matches nothing, giving 0; clearing the box brings back
            ' the warehouse's one row.
            Dim filas = Function() CType(f.Dgvpartidas.DataSource, DataView).Count
            f.Txtbuscar.Text = "NINGUNA"
            Assert.Equal(0, filas())
            f.Txtbuscar.Text = ""
            Assert.Equal(1, filas())
        End Using
        Threading.Thread.CurrentThread.CurrentCulture = cultura
    End Sub
End Class
