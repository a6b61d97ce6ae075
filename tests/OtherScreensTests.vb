Imports System.Data.SqlClient
Imports System.Reflection
Imports System.Windows.Forms
Imports Renvalio

' The search screens and the screens that open them, through the SQL Server stand-in
' (scripts/services.sh) and the rows each test makes.
<Collection("WinForms")>
Public Class OtherScreensTests
    Public Sub New()
        Conexion.Preparar()
    End Sub

    Friend Shared Sub Sql(texto As String, ParamArray valores() As Object)
        Using cn = Module1.getConnection(), cmd As New SqlCommand(texto, cn)
            For i = 0 To valores.Length - 1 : cmd.Parameters.AddWithValue("@p" & i, valores(i)) : Next
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    ' A user's double-click on a grid row.
    Friend Shared Sub DobleClic(g As DataGridView, fila As Integer)
        ' The current cell is set first, so handlers that read the current row see fila.
        g.CurrentCell = g.Rows(fila).Cells(0)
        ' Finds the protected OnCellDoubleClick or OnDoubleClick method by name and argument type.
        ' Those methods cannot be called from outside, so reflection is used to raise the same
        ' events a user's double-click does.
        Dim en = Function(n As String) GetType(DataGridView).GetMethod(n, BindingFlags.Instance Or BindingFlags.NonPublic, Nothing, {If(n = "OnDoubleClick", GetType(EventArgs), GetType(DataGridViewCellEventArgs))}, Nothing)
        en("OnCellDoubleClick").Invoke(g, {New DataGridViewCellEventArgs(0, fila)})
        ' If the first handler closed the form, the grid is disposed and the second event is not
        ' raised.
        If Not g.IsDisposed Then en("OnDoubleClick").Invoke(g, {EventArgs.Empty})
    End Sub

    ' Does accion while answering each dialog it opens with responder.
    Friend Shared Sub Clic(accion As Action, responder As Action(Of Form))
        ' vistos makes sure each dialog is answered only once, even though the timer checks every
        ' 50 ms.
        Dim vistos As New HashSet(Of Form), t As New Timer With {.Interval = 50}
        ' With System.Windows.Forms imported, this is the WinForms Timer, whose Tick runs on the
        ' UI thread. A modal dialog's message loop keeps it ticking, so responder runs while
        ' accion is blocked in ShowDialog.
        AddHandler t.Tick, Sub()
                               For Each f In Application.OpenForms.Cast(Of Form).ToList()
                                   ' Only modal, visible forms are answered, which leaves the
                                   ' screen under test alone.
                                   If f.Modal AndAlso f.Visible AndAlso vistos.Add(f) Then responder(f)
                               Next
                           End Sub
        t.Start()
        Try
            accion()
        Finally
            ' Disposing in Finally stops the polling even if accion throws. A dialog that opens
            ' after accion returns is never answered.
            t.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Returns the index of the first row whose cell text equals valor.ToString, or -1 when there
    ''' is none. Because the comparison is on text, the integer 9101 matches the cell "9101", and
    ''' empty cells become "".
    ''' </summary>
    Friend Shared Function Fila(g As DataGridView, columna As String, valor As Object) As Integer
        Return g.Rows.Cast(Of DataGridViewRow).Select(Function(r) Convert.ToString(r.Cells(columna).Value)).ToList().IndexOf(valor.ToString)
    End Function

    <Fact>
    Public Sub ListaPreciosBuscaAlClienteYTomaElPorcentajeDeSuTipo()
        ' Removes earlier rows, the client before its type, so the inserts below do not duplicate
        ' them.
        Sql("DELETE FROM clientes WHERE nombres = 'CLIENTE PANTALLAS'; DELETE FROM tipos_clientes WHERE IdtipoCliente = 901")
        Sql("INSERT INTO tipos_clientes (IdtipoCliente, TipoCliente, porcentaje, marcaCliente) VALUES (901, 'MAYORISTA', 12.5, '7,8')")
        Sql("INSERT INTO clientes (nombres, idtipoCliente) VALUES ('CLIENTE PANTALLAS', 901)")
        Using frm As New frmListaPreciosClientes
            frm.Show()
            ' The button opens the search dialog. The responder searches for "PANTALLAS" and
            ' double-clicks the first row, which is the client inserted above.
            Clic(AddressOf frm.btoClientes.PerformClick,
                 Sub(f)
                     Dim b = CType(f, frmBuscarPartnumber)
                     b.Txtbuscar.Text = "PANTALLAS"
                     DobleClic(b.Dgvproveedores, 0)
                 End Sub)
            Assert.Equal("CLIENTE PANTALLAS", frm.TxtCliente.Text)
            ' Picking the client copies its type's porcentaje (12.5) and marcaCliente ("7,8") into
            ' the globals.
            Assert.Equal(12.5D, variables.porcentajecliente)
            Assert.Equal("7,8", variables.MarcasAsociadas)
        End Using
    End Sub

    <Fact>
    Public Sub ConsultaProveedorBuscaAlProveedorYMuestraSusSaldos()
        Sql("DELETE FROM saldos WHERE zeta = 'ZPANT1'; DELETE FROM proveedores WHERE codigo = 9001")
        Sql("INSERT INTO proveedores (codigo, descrip) VALUES (9001, 'PROVEEDOR PANTALLAS')")
        ' The saldo row belongs to provider 9001, with nrovis 55 and saldofis 4. These are the
        ' values read back from the binding source below.
        Sql("INSERT INTO saldos (zeta, bodega, codigo, prove, nrovis, fechavis, saldoini, saldofis, cifuni, costo) VALUES ('ZPANT1', 1, 'PANT-01', 9001, 55, @p0, 10, 4, 2.5, 3)", #5/2/2024#)
        Using frm As New frmConsultaProveedor
            frm.Show()
            Clic(AddressOf frm.Btobuscar.PerformClick,
                 Sub(f)
                     Dim p = CType(f, frmprov)
                     ' The search text is lower case while the provider's name is upper case, so
                     ' the search has to match regardless of case.
                     p.Txtbuscar.Text = "pantallas"
                     DobleClic(p.Dgvproveedores, 0)
                 End Sub)
            ' Single requires exactly one saldo row for the provider chosen.
            Dim r = CType(frm.ClConsultaSaldosProveedorBindingSource.DataSource, List(Of ClConsultaSaldosProveedor)).Single()
            Assert.Equal(9001, frm.CboProveedor.SelectedValue)
            Assert.Equal("ZPANT1", r.zeta)
            Assert.Equal(55, r.nvisacion)
            Assert.Equal(4D, r.saldosfis)
        End Using
    End Sub

    <Fact>
    Public Sub TraspasoInventarioTomaUnZetaTerminado()
        Sql("DELETE FROM enviados WHERE numint IN (9101, 9102)")
        ' Two sent documents are inserted, and only the TERMINADO one may appear in the dialog.
        ' The VISADO one is expected at -1.
        Sql("INSERT INTO enviados (numint, tipodoc, estado) VALUES (9101, 101, 'TERMINADO'), (9102, 101, 'VISADO')")
        Using frm As New frmTraspasoinventario
            frm.Show()
            Clic(AddressOf frm.Btobuscar.PerformClick,
                 Sub(f)
                     Dim z = CType(f, frmZetasTerminados)
                     Assert.Equal(-1, Fila(z.Datazetas, "numint", 9102))
                     DobleClic(z.Datazetas, Fila(z.Datazetas, "numint", 9101))
                 End Sub)
            ' The double-clicked row's numint is copied into the screen's number box.
            Assert.Equal("9101", frm.Txtnumint.Text)
        End Using
    End Sub

    <Fact>
    Public Sub SaldosDejaElZetaYLaBodegaElegidos()
        Sql("DELETE FROM saldos WHERE zeta = 'ZPANT2'; DELETE FROM modulo WHERE bodega = 951")
        Sql("INSERT INTO modulo (bodega, descrip, tipo) VALUES (951, 'RECINTO PANTALLAS', 1)")
        Sql("INSERT INTO saldos (zeta, bodega, codigo, saldofis) VALUES ('ZPANT2', 951, 'PANT-02', 5)")
        ' The product code and warehouse type are set before the screen is created. Row 0 of its
        ' grid is then expected to be the PANT-02 saldo in warehouse 951.
        variables.codproducto = "PANT-02"
        variables.tipobodega = 1
        Using frm As New frmsaldos
            frm.Show()
            frm.CboBodega.SelectedValue = 951
            ' cargarSaldos is called directly after the warehouse is chosen, to reload the grid
            ' for 951.
            frm.cargarSaldos()
            DobleClic(frm.Datasaldos, 0)
        End Using
        ' The picked zeta and warehouse stay in the globals after the screen is disposed.
        Assert.Equal("ZPANT2", variables.mzeta)
        Assert.Equal(951, variables.mbode)
    End Sub

    ' frmCambioBodega: each opening and change of warehouse gives back its connections.
    <Fact>
    Public Sub CambioBodegaNoDejaConexionesAbiertas()
        Sql("DELETE FROM saldos WHERE zeta = '101-90-000992-1'; DELETE FROM modulo WHERE bodega = 952")
        ' The saldo's zeta ends in "-1", but the screen is given the zeta without that suffix, so
        ' the screen has to find the row from the shorter number.
        Sql("INSERT INTO modulo (bodega, descrip, tipo) VALUES (952, 'RECINTO CAMBIO', 1); INSERT INTO saldos (zeta, bodega, codigo) VALUES ('101-90-000992-1', 1, 'PANT-04')")
        ' Each run opens the screen, moves the zeta to warehouse 952, closes every message box and
        ' disposes the screen.
        Dim cambiar = Sub()
                          Using frm As New frmCambioBodega
                              frm.Show()
                              frm.Txtzeta.Text = "101-90-000992"
                              frm.CboDestino.SelectedValue = 952
                              Clic(AddressOf frm.Button1.PerformClick, Sub(f) f.Close())
                          End Using
                      End Sub
        ' The baseline is taken after one run, so only connections that two later runs add on top
        ' of it fail the test.
        cambiar()
        Dim abiertas = Conexion.ConexionesAbiertas()
        cambiar() : cambiar()
        Assert.Equal(abiertas, Conexion.ConexionesAbiertas())
        ' After the runs, the saldo row must sit in warehouse 952.
        Assert.Equal(952, CInt(FacturasTests.Valor("SELECT bodega FROM saldos WHERE zeta = '101-90-000992-1'")))
    End Sub

    ' frmCambiarZeta: a type typed in its box, not picked from the list, is the one the document takes.
    <Fact>
    Public Sub CambiarZetaTomaElTipoEscrito()
        ' The LIKE pattern matches the row whatever its type prefix, so cleanup also removes a row
        ' left with prefix 506.
        Sql("DELETE FROM saldos WHERE zeta LIKE '%-90-000991-%'; INSERT INTO saldos (zeta, bodega, codigo) VALUES ('103-90-000991-1', 1, 'PANT-03')")
        Dim avisos As New List(Of String)
        Using frm As New frmCambiarZeta
            frm.Show()
            frm.Txtzeta.Text = "103-90-000991"
            ' SelectAll followed by SelectedText types "506" into the combo's text without
            ' choosing any list item.
            frm.Cbotipotraspaso.SelectAll() : frm.Cbotipotraspaso.SelectedText = "506"
            Clic(AddressOf frm.Button1.PerformClick, Sub(f)
                                                        avisos.Add(f.Text) : f.Close()
                                                    End Sub)
        End Using
        Assert.Equal({"Renvalio-SVE"}, avisos)
        ' Only the prefix changes: '103-90-000991-1' becomes '506-90-000991-1'.
        Assert.Equal("506-90-000991-1", FacturasTests.Valor("SELECT zeta FROM saldos WHERE zeta LIKE '%-90-000991-%'"))
    End Sub

    ' Needs the procedure SpZetasaVisar in db/.
    <Fact>
    Public Sub ZetasaVisarDaUnZetaPendiente()
        Sql("DELETE FROM zeta WHERE numint IN (9201, 9202); DELETE FROM enviados WHERE numint = 9202")
        Sql("INSERT INTO zeta (numint, fecha) VALUES (9201, @p0), (9202, @p0)", Today)
        ' 9202 is marked ENVIADO in enviados, so it must be left out of the grid. 9201 has no
        ' enviados row and must be listed.
        Sql("INSERT INTO enviados (numint, tipodoc, estado) VALUES (9202, 101, 'ENVIADO')")
        ' tiposal 101 matches the tipodoc of the enviados row.
        variables.tiposal = 101
        Using frm As New frmZetasaVisar
            frm.Show()
            Assert.Equal(-1, Fila(frm.Datazetas, "numint", 9202))
            DobleClic(frm.Datazetas, Fila(frm.Datazetas, "numint", 9201))
        End Using
        Assert.Equal(9201, variables.mnumint)
    End Sub

    ' Envio Documentos a Visar (Enviodocumentos): an invoice number of only a dot is refused as 0.
    <Fact>
    Public Sub EnvioDocumentosRechazaUnNumeroDeSoloUnPunto()
        ' The thread culture is saved here and restored after the screen closes, so later tests on
        ' this thread keep it whatever the screen set.
        Dim cultura = Threading.Thread.CurrentThread.CurrentCulture
        Dim avisos As New List(Of String)
        Using frm As New Enviodocumentos
            frm.Show()
            frm.DecIDGlobal.Text = "."
            Clic(AddressOf frm.Btogenerar.PerformClick,
                 Sub(f)
                     avisos.Add(f.Text)
                     f.Close()
                 End Sub)
        End Using
        Threading.Thread.CurrentThread.CurrentCulture = cultura
        ' Exactly one message box is expected, with the title Error de Datos.
        Assert.Equal({"Error de Datos"}, avisos)
    End Sub

    <Fact>
    Public Sub VentasGalponGuardaLasVentasDelArchivo()
        ' Detail rows are removed before their header.
        Sql("DELETE FROM MOD_DETALLEDOCVTA WHERE ID_DOC = 9301; DELETE FROM MOD_DOCVTA WHERE ID_DOC = 9301")
        Dim venta As New DocumentoVenta With {.IdDoc = 9301, .CodigoBodega = 2, .CodTipoDocumento = 1, .NumeroDocumento = 44,
            .FechaEmision = #6/1/2024#, .Nombre = "", .RutCliente = "", .Direccion = "", .Comentario = "", .Total = 119D}
        ' Adds two details, P1 with quantity 1 and P2 with quantity 2. The query below reads them
        ' back in ID_DETALLE order.
        For i = 1 To 2
            venta.Detalles.Add(New DocumentoVentaDetalle With {.CodigoProducto = "P" & i, .Cantidad = i, .Unidad = "UN", .Descripcion = "", .DocumentoZeta = "Z"})
        Next
        Dim archivo = IO.Path.GetTempFileName()
        Using w As New IO.StreamWriter(archivo)
            Dim x As New Xml.Serialization.XmlSerializer(GetType(List(Of DocumentoVenta)))
            x.Serialize(w, New List(Of DocumentoVenta) From {venta})
        End Using
        Dim filas = 0
        Dim importado = False
        ' The import runs inside Clic. Its listing dialog is read and continued, and any other
        ' modal dialog is closed unanswered.
        Clic(Sub() importado = New VentasGalpon().ImportarVentas(archivo),
             Sub(f)
                 Dim l = TryCast(f, frmListadoVentas)
                 If l Is Nothing Then f.Close() : Return
                 filas = l.DataGridView1.Rows.Count
                 l.btnContinuar.PerformClick()
             End Sub)
        IO.File.Delete(archivo)
        Assert.True(importado)
        ' The listing held one row for the file's single document, although that document has two
        ' details.
        Assert.Equal(1, filas)
        Dim dt As New DataTable
        ' Headers and details are joined on both ID_DOC and CODIGO_BODEGA.
        Using cn = Module1.getConnection(), cmd As New SqlCommand("SELECT d.ID_DETALLE, d.CODIGO_PRODUCTO, c.TOTAL_DOC, c.RUT FROM MOD_DOCVTA c JOIN MOD_DETALLEDOCVTA d ON d.ID_DOC = c.ID_DOC AND d.CODIGO_BODEGA = c.CODIGO_BODEGA WHERE c.ID_DOC = 9301 ORDER BY d.ID_DETALLE", cn)
            dt.Load(cmd.ExecuteReader())
        End Using
        Assert.Equal({1, 2}, dt.Rows.Cast(Of DataRow).Select(Function(r) CInt(r(0))))
        Assert.Equal("P2", dt.Rows(1)(1))
        Assert.Equal(119D, CDec(dt.Rows(0)(2)))
        ' The empty RutCliente is expected to be stored as NULL, not as an empty string.
        Assert.True(IsDBNull(dt.Rows(0)(3)))
    End Sub
End Class
