Imports System.Data.SqlClient
Imports System.Reflection
Imports System.Windows.Forms
Imports Renvalio

' Through frmFacturas' and frmDcSalidaModulo's own code against stubs/SqlServer and MariaDB with db/ loaded (scripts/services.sh first).
<Collection("WinForms")>
Public Class FacturasTests
    Implements IDisposable
    ''' <summary>
    ''' Runs before each test, because xUnit builds a new instance per test. That also gives every
    ''' test its own avisos list and timer.
    ''' </summary>
    Public Sub New()
        Conexion.Preparar()
    End Sub

    Friend Shared Function Valor(sql As String, ParamArray p() As Object) As Object
        Using cn = Module1.getConnection()
            Dim cmd As New SqlCommand(sql, cn)
            For i = 0 To p.Length - 1
                cmd.Parameters.AddWithValue("@p" & i, p(i))
            Next
            Return cmd.ExecuteScalar()
        End Using
    End Function

    ' A note of two lines (ley 18211, impuesto 1) found, given a folio and saved: the invoice holds the
    ' note's lines, and the form shows the CIF total, the sale and the tax rounded line by line.
    <Fact>
    Public Sub UnaNotaDeVentaSeFactura()
        ' A row for the current year and month is added only when none exists. An existing row
        ' keeps its own UTM and daduana, so no assertion here depends on them.
        If CInt(Valor("Select count(*) From indicadores Where anio = @p0 And mes = @p1", Now.Year, Now.Month)) = 0 Then
            Valor("Insert Into indicadores (anio, mes, UTM, daduana) Values (@p0, @p1, 65000, 900)", Now.Year, Now.Month)
        End If
        If CInt(Valor("Select count(*) From aduanas")) = 0 Then Valor("Insert Into aduanas (codigo, descrip) Values (7, 'IQUIQUE')")
        ' Taking max + 1 (1 on an empty table, through coalesce) gives a note number and folio
        ' that rows left by earlier runs do not use.
        Dim nota As Integer = Valor("Select coalesce(max(numint), 0) + 1 From nota")
        Dim folio As Integer = Valor("Select coalesce(max(numdoc), 0) + 1 From factura")
        Valor("Insert Into nota (numint, estado, procedencia, destino, tipdoc, doc, impuesto, rutclie, digv, nombre, direccion, dolar) " &
              "Values (@p0, 'PENDIENTE', 'EXT', 'RDP', 201, 8, 1, 12345678, '5', 'Cliente Uno', 'Iquique', 900)", nota)
        For Each l In {New Object() {1, 12.3456D, 3D, 20D}, New Object() {2, 10.5D, 2D, 15D}}
            Valor("Insert Into detnota (numint, numite, codigo, descrip, cantidad, cifuni, vtauni, zeta, bodega) " &
                  "Values (@p0, @p1, 'A1', 'Producto', @p2, @p3, @p4, '101-24-000777-01', 1)", nota, l(0), l(2), l(1), l(3))
        Next
        Dim ley As Decimal = Valor("Select impley From datos_emp")

        Dim f As New frmFacturas
        ' The timer must be running before Show and PerformClick. Any message box they open is
        ' then closed, and its title recorded, instead of blocking the test.
        reloj.Start()
        Try
            f.Show()
            ' Find with searchAllChildren True reaches controls nested inside tabs and panels.
            ' Indexing (0) throws if no control has that name.
            Dim control = Function(n As String) f.Controls.Find(n, True)(0)
            control("Txtfactura").Text = nota
            ' Setting Text does not raise LostFocus, so the event is raised here. This lets the
            ' form's handling of the typed note number run.
            DocumentosIngresoTests.Evento(control("Txtfactura"), "LostFocus")
            control("Txtfolio").Text = folio
            CType(control("Btograbar"), Button).PerformClick()

            ' avisos must hold exactly one title. Any extra dialog during the lookup or the save
            ' fails the test.
            Assert.Equal({"Creación Factura"}, avisos)
            Assert.Equal(nota, Valor("Select numint From factura Where numdoc = @p0 And estado = 'EN FACTURACION'", folio))
            Assert.Equal(2, Valor("Select count(*) From detfactura Where numdoc = @p0", folio))
            Assert.Equal(folio, Valor("Select numdoc From nota Where numint = @p0", nota))
            Dim texto = Function(n As String) CDec(control(n).Text)
            ' The CIF total is 3 × 12.3456 = 37.0368, rounded to 37.04, plus 2 × 10.5 = 21.00,
            ' giving 58.04.
            Assert.Equal(58.04D, texto("Txttotalcif"))
            ' The sale is 3 × 20 + 2 × 15 = 90.
            Assert.Equal(90D, texto("txttotal"))
            ' The ley 18211 tax is taken on the CIF total: 58.04 × impley / 100, rounded to 2
            ' decimals.
            Assert.Equal(Math.Round(58.04D * ley / 100, 2), texto("Txtley"))
            Assert.Equal(0D, texto("Txtiva"))
            Assert.Equal(2, CType(control("Datadetalle"), DataGridView).Rows.Count)
            Assert.True(control("BtoVisar").Enabled)
        Finally
            ' Closing in Finally keeps a failed assertion from leaving the form open for the next
            ' test in the collection.
            f.Close()
        End Try
    End Sub

    ' A change of location (301) found after a sales note (201) left tiposal: its folio starts as its auxiliary number.
    <Fact>
    Public Sub CambioDeUbicacionTomaSuAuxiliarComoFolio()
        ' Insert Ignore adds the month's indicators only when no row for them exists yet.
        Valor("Insert Ignore Into indicadores (anio, mes, UTM, daduana) Values (Year(Now()), Month(Now()), 65000, 900)")
        Dim nota As Integer = Valor("Select coalesce(max(numint), 0) + 1 From nota")
        Valor("Insert Into nota (numint, estado, procedencia, destino, tipdoc, doc, impuesto) Values (@p0, 'PENDIENTE', 'ZFE', 'ZFE', 301, 7, 0)", nota)
        ' tiposal is left at 201, as a sales note would leave it. The folio must still come from
        ' the 301 document's own auxiliary number.
        variables.tiposal = 201
        reloj.Start()
        Using f As New frmFacturas
            f.Show()
            f.Txtfactura.Text = nota
            DocumentosIngresoTests.Evento(f.Txtfactura, "LostFocus")
            Assert.Equal(CStr(nota), f.Txtfolio.Text)
        End Using
        ' No dialog at all may appear while the change of location is looked up.
        Assert.Empty(avisos)
    End Sub

    ' An invoice with ley 18211 (impuesto 1) reopened with Buscar Factura in a new screen shows its own tax.
    <Fact>
    Public Sub FacturaBuscadaMuestraSuLey18211()
        Dim folio As Integer = Valor("Select coalesce(max(numdoc), 0) + 1 From factura")
        ' The invoice uses the folio as both numdoc and numint, so the shared variables below can
        ' point at it with one value.
        Valor("Insert Into factura (numdoc, numint, doc, tipdoc, impuesto) Values (@p0, @p0, 201, 8, 1)", folio)
        Valor("Insert Into detfactura (numdoc, numite, cantidad, cifuni) Values (@p0, 1, 4, 70)", folio)
        variables.mnumerofactura = folio : variables.mnumint = folio
        reloj.Start()
        Using f As New frmFacturas
            f.Show()
            DocumentosIngresoTests.Evento(f.Button3, "Click")
            ' The detail is 4 units at CIF 70, so the tax is round(280 × impley / 100, 2).
            Assert.Equal(Math.Round(280D * CDec(Valor("Select impley From datos_emp")) / 100, 2), CDec(f.Txtley.Text))
        End Using
    End Sub

    ' Goods FT-A and FT-B entered into warehouse 9401 (zetas of 100 and 50), with their SVE descriptors; a sales
    ' module 9402; a package and a container type; the month's UTM; then a document of that type from abroad, as
    ' frmDocumentos leaves it for frmDcSalidaModulo.
    Private Sub Existencias(tipo As Integer, doc As Integer, impuesto As Integer, destino As String)
        ' Orphan detnota lines, whose note no longer exists, are removed first. Balances and
        ' products are cleared before the products are inserted again. saldoini, saldodoc and
        ' saldofis all start equal (100 and 50), so a change to saldodoc alone shows what a
        ' document took. Modules, package type, container type and indicators use Insert Ignore,
        ' so rows from earlier runs are kept as they are.
        For Each sql In {"Delete From detnota Where numint Not In (Select numint From nota)", "Delete From saldos Where codigo In ('FT-A', 'FT-B')", "Delete From productos Where codigo In ('FT-A', 'FT-B')",
                         "Insert Into productos (codigo, descrip, umed, codara) Values ('FT-A', 'PRODUCTO A', 10, '85171200'), ('FT-B', 'PRODUCTO B', 10, '85171200')",
                         "Delete From prod_descriptor Where codigo In ('FT-A', 'FT-B')",
                         "Insert Into prod_descriptor (codigo, descriptor, descrip) Values ('FT-A', 1, 'A'), ('FT-A', 4, 'MARCA'), ('FT-B', 1, 'B'), ('FT-B', 4, 'MARCA')",
                         "Insert Ignore Into modulo (bodega, descrip, codubimall, codubisecm, codubimod, tipo) Values (9401, 'BODEGA FT', 'R94', 'M9', 'G94', 1), (9402, 'MODULO FT', 'R94', 'M8', 'G95', 2)",
                         "Insert Into saldos (zeta, bodega, nroint, nrovis, fechavis, tipdoc, ano, item, codigo, descrip, umed, saldoini, saldodoc, saldofis, cifuni) " &
                         "Values ('101-26-009401-001', 9401, 9401, 9401, '2026-01-05', 101, 2026, 1, 'FT-A', 'PRODUCTO A', 'U', 100, 100, 100, 2), " &
                         "('101-26-009401-002', 9401, 9401, 9401, '2026-01-05', 101, 2026, 2, 'FT-B', 'PRODUCTO B', 'U', 50, 50, 50, 3)",
                         "Insert Ignore Into tipo_bulto (codigo, descrip) Values (91, 'CAJAS')", "Insert Ignore Into contenedores (idcontenedor, numbre) Values ('TC40', 'CONTENEDOR 40')",
                         "Insert Ignore Into indicadores (anio, mes, UTM, daduana) Values (Year(Now()), Month(Now()), 65000, 900)"}
            Valor(sql)
        Next
        ' The dollar of 950 is the one used in the invoice's UTM total checked in
        ' NotaDeVentaSeFacturaYSeAnula.
        variables.mdolar = 950
        variables.tiposal = tipo : variables.tipodoc = doc : variables.impuestos = impuesto
        variables.mprocedencia = "EXT" : variables.mdestino = destino
        ' Every test that calls Existencias has the timer running from here on, before its first
        ' screen opens.
        reloj.Start()
    End Sub

    ' Closes each modal window the screens open and keeps its title; in frmsaldos it first picks, as a user, the
    ' first zeta of warehouse 9401.
    Private ReadOnly avisos As New List(Of String)
    ''' <summary>
    ''' A System.Windows.Forms timer ticks through the message loop. It therefore fires while a
    ''' modal dialog's own loop is running and the test's call is blocked inside it.
    ''' </summary>
    Private WithEvents reloj As New Timer With {.Interval = 100}

    Private Sub reloj_Tick(sender As Object, e As EventArgs) Handles reloj.Tick
        ' The modal forms are copied to a list first, because closing a form changes
        ' Application.OpenForms during the loop.
        For Each d In Application.OpenForms.Cast(Of Form)().Where(Function(x) x.Modal).ToList()
            If TypeOf d Is frmsaldos Then
                Dim s = CType(d, frmsaldos)
                s.CboBodega.SelectedValue = 9401
                s.cargarSaldos()
                ' OnCellDoubleClick is protected, so it is invoked by reflection on cell (0, 0),
                ' raising CellDoubleClick as a user's double click would. frmsaldos is neither
                ' closed here nor added to avisos. avisos therefore holds only the titles of other
                ' dialogs.
                GetType(DataGridView).GetMethod("OnCellDoubleClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(s.Datasaldos, {New DataGridViewCellEventArgs(0, 0)})
            Else
                avisos.Add(d.Text) : d.Close()
            End If
        Next
    End Sub

    ''' <summary>
    ''' xUnit calls Dispose after each test, which stops this test's timer before the next instance
    ''' starts its own.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        reloj.Dispose()
    End Sub

    ' A sales note to the rest of the country (no origin list) saved with a line of each zeta picked in frmsaldos; its
    ' invoice takes the goods and the month's UTM, shows its package and container when reopened in a new session,
    ' makes its SVE exit file, and its annulment gives back just what it took.
    <Fact>
    Public Sub NotaDeVentaSeFacturaYSeAnula()
        Existencias(201, 8, 1, "RDP")
        Dim nota As Integer
        Using f As New frmDcSalidaModulo
            f.Show()
            ' Saving first creates the note. Its number appears in Txtfactura and is kept for the
            ' invoice and the queries below.
            DocumentosIngresoTests.Evento(f.Btograbar, "Click")
            nota = CInt(f.Txtfactura.Text)
            For Each l In {"FT-A", "FT-B"}
                f.TxtCodigo.Text = l
                DocumentosIngresoTests.Evento(f.TxtCodigo, "LostFocus")
                ' FT-A takes 2 units and FT-B 3, both at price 10, so the sale totals 50.
                f.txtcant.Text = If(l = "FT-A", "2", "3")
                f.txtprecio.Text = "10"
                DocumentosIngresoTests.Evento(f.Btograbaitem, "Click")
            Next
        End Using
        ' Both lines must have come from warehouse 9401, the one the timer picks in frmsaldos.
        Assert.Equal(2L, Valor("Select count(*) From detnota Where numint = @p0 And bodega = 9401", nota))
        Dim folio As Integer = Valor("Select coalesce(max(numdoc), 0) + 1 From factura")
        ' The lambda gives the saldodoc of warehouse 9401's zetas in zeta order, as whole numbers
        ' joined by a space. It reads "100 50" before the invoice.
        Dim saldos = Function() String.Join(" ", funciones.consulta("Select saldodoc From saldos Where bodega = 9401 Order By zeta").Rows.Cast(Of DataRow).Select(Function(r) CDec(r(0)).ToString("0")))
        Using f As New frmFacturas
            f.Show()
            f.Txtfactura.Text = nota
            DocumentosIngresoTests.Evento(f.Txtfactura, "LostFocus")
            f.Txtfolio.Text = folio
            DocumentosIngresoTests.Evento(f.Btograbar, "Click")
            Dim utm As Decimal = Valor("Select UTM From indicadores Where anio = @p0 And mes = @p1", Now.Year, Now.Month)
            Assert.Equal(utm, CDec(f.Txtutm.Text))
            ' The UTM total is the sale in pesos over the month's UTM: round(50 × 950 / utm, 2).
            ' With a UTM of 65000 that is 47500 / 65000 = 0.7307…, giving 0.73.
            Assert.Equal(Math.Round(50D * 950D / utm, 2), CDec(f.TxttotalUtm.Text))
            Assert.Equal(CDec(f.TxttotalUtm.Text), CDec(Valor("Select total_utm From factura Where numdoc = @p0", folio)))
            ' One package row and one container row are saved here. They are counted after the
            ' invoice is reopened in a new screen.
            f.cbotiposBultos.SelectedValue = 91 : f.Txtcantidadbul.Text = "5" : f.Txtpeso.Text = "10"
            DocumentosIngresoTests.Evento(f.BtoGrabarBul, "Click")
            f.cbotipocontenedor.SelectedValue = "TC40" : f.Txtnumerocontenedor.Text = "MSCU1234567"
            DocumentosIngresoTests.Evento(f.btograbarcont, "Click")
        End Using
        ' Invoicing lowers saldodoc by the quantities taken: 100 − 2 = 98 and 50 − 3 = 47.
        Assert.Equal("98 47", saldos())
        ' With tiposal cleared, the new screen opens as a fresh session, not as one left from the
        ' sale.
        variables.tiposal = 0
        Using f As New frmFacturas
            f.Show()
            f.Txtfolio.Text = folio
            f.Txtfactura.Text = nota
            f.buscarfactura()
            Assert.Equal(1, CType(f.Databultos.DataSource, DataTable).Rows.Count)
            Assert.Equal(1, CType(f.Datacont.DataSource, DataTable).Rows.Count)
        End Using
        Call New CrearDocumentoXML().create201XML_adu(folio)
        ' FileInfo.Length throws if the file does not exist, so this also fails when no exit file
        ' was written.
        Assert.True(New IO.FileInfo("C:/XML/DocSalida_adu_" & folio & ".xml").Length > 0)
        Using f As New frmAnulaciones
            f.Show()
            f.Txtfolio.Text = folio
            f.TxtAuxiliar.Text = nota
            ' tipodoc 8 is the document number of the sales note from Existencias(201, 8, …), set
            ' just before the annulment.
            variables.tipodoc = 8
            f.anular()
        End Using
        ' The annulment gives back exactly 2 and 3, returning the balances to 100 and 50.
        Assert.Equal("100 50", saldos())
        ' The order matters: the invoice's message comes first, then the annulment's. frmsaldos
        ' never appears, because the timer does not record it.
        Assert.Equal({"Creación Factura", "Anulación Facturas"}, avisos)
    End Sub

    ' A sales note of one line whose product has a single SVE descriptor: its invoice's SVE exit file holds that
    ' descriptor.
    <Fact>
    Public Sub SalidaConUnSoloDescriptor()
        Existencias(201, 8, 1, "RDP")
        ' Removing descriptor 4 leaves FT-A with only descriptor 1, whose text is 'A'.
        Valor("Delete From prod_descriptor Where codigo = 'FT-A' And descriptor = 4")
        Dim nota As Integer
        Using f As New frmDcSalidaModulo
            f.Show()
            DocumentosIngresoTests.Evento(f.Btograbar, "Click")
            nota = CInt(f.Txtfactura.Text)
            f.TxtCodigo.Text = "FT-A"
            DocumentosIngresoTests.Evento(f.TxtCodigo, "LostFocus")
            f.txtcant.Text = "2"
            f.txtprecio.Text = "10"
            DocumentosIngresoTests.Evento(f.Btograbaitem, "Click")
        End Using
        Dim folio As Integer = Valor("Select coalesce(max(numdoc), 0) + 1 From factura")
        Using f As New frmFacturas
            f.Show()
            f.Txtfactura.Text = nota
            DocumentosIngresoTests.Evento(f.Txtfactura, "LostFocus")
            f.Txtfolio.Text = folio
            DocumentosIngresoTests.Evento(f.Btograbar, "Click")
            f.cbotiposBultos.SelectedValue = 91 : f.Txtcantidadbul.Text = "5" : f.Txtpeso.Text = "10"
            DocumentosIngresoTests.Evento(f.BtoGrabarBul, "Click")
        End Using
        Call New CrearDocumentoXML().create201XML_adu(folio)
        Assert.Contains("<descriptor_valor>A</descriptor_valor>", IO.File.ReadAllText("C:/XML/DocSalida_adu_" & folio & ".xml"))
        Assert.Equal({"Creación Factura"}, avisos)
    End Sub

    ' A change of location (301) saved with no region picked, out of warehouse 9401 into module 9402.
    <Fact>
    Public Sub CambioDeUbicacionSeGraba()
        Existencias(301, 7, 0, "ZFE")
        Using f As New frmDcSalidaModulo
            f.Show()
            ' Origin 9401 holds the goods. Module 9402 is the destination, and its LostFocus is
            ' raised as a user leaving the list would.
            f.CboOrigen.SelectedValue = 9401
            f.Cborecintos.SelectedValue = 9402
            DocumentosIngresoTests.Evento(f.Cborecintos, "LostFocus")
            DocumentosIngresoTests.Evento(f.Btograbar, "Click")
            ' 'M8' is the codubisecm that Existencias gives module 9402. codregion 0 is the stored
            ' value when no region is picked.
            Assert.Equal("M8", Valor("Select codubimanc From nota Where numint = @p0 And tipdoc = 301 And codregion = 0 And bodega = 9401", CInt(f.Txtfactura.Text)))
            Assert.True(f.tbpagina2.Enabled)
        End Using
        Assert.Empty(avisos)
    End Sub
End Class
