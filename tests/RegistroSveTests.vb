Imports System.Reflection
Imports System.Windows.Forms
Imports Renvalio

' Registering entries and exits and issuing documents through their screens' own handlers, against the
' SQL Server stand-in (scripts/services.sh), the SVE stand-in and stubs/AcroRd32 (scripts/test.sh puts
' AcroRd32.exe beside the tests, where the program's Process.Start finds it); needs a display.
<Collection("WinForms")>
Public Class RegistroSveTests
    ''' <summary>
    ''' The user globals match the user number and check digit given to obtenerToken, and the
    ''' screens send them with their documents.
    ''' </summary>
    Public Sub New()
        Conexion.Preparar()
        variables.musuario = "PRUEBA"
        variables.rutusuario = 76123456
        variables.digusuario = "K"
    End Sub

    ' A document of type tipo sent to SVE and visaed there, and its sending in enviados: SVE's row of it.
    Private Shared Function Visado(tipo As Integer, numint As Integer) As DataRow
        ' Visado sends a one-item document, calls Resultado twice and keeps the row from the
        ' second call. It then replaces the enviados row for numint and tipo with a VISADO one
        ' carrying SVE's numbers and CODIGO, so the screens list the document.
        funciones.obtenerToken("PRUEBA", 76123456, "K", "clave")
        Dim r = SveTests.Enviar("<Document Type=""" & tipo & """><cabecera><numero_interno_usuario>" & numint & "</numero_interno_usuario>" &
                                "<usuario_rut_numero>76123456</usuario_rut_numero></cabecera><detalle><item><nro_item>1</nro_item></item></detalle></Document>")
        SveTests.Resultado(r.NumeroAtencion)
        Dim fila = SveTests.Resultado(r.NumeroAtencion)
        OtherScreensTests.Sql("DELETE FROM enviados WHERE numint = @p0 AND tipodoc = @p1; INSERT INTO enviados (numint, tipodoc, estado, numeroat, numeropr, numerovis, fechavis, doc) " &
                              "VALUES (@p0, @p1, 'VISADO', @p2, @p3, @p4, NOW(), @p5)", numint, tipo, r.NumeroAtencion, r.NumeroProvisorio, fila("NRO_VISACION"), fila("CODIGO"))
        Return fila
    End Function


    ' Does accion, closing each message box it shows; their texts. A frmConsultaEnvios it opens is answered with the row of numint.
    Private Shared Function Avisos(accion As Action, Optional numint As Integer = 0) As List(Of String)
        ' A message box's text is read from its private msgbox_text field. Unlike the lookup in
        ' MenuTests there is no null check, so any dialog other than frmConsultaEnvios must have
        ' that field.
        Dim textos As New List(Of String)
        OtherScreensTests.Clic(accion, Sub(f)
                                           Dim envios = TryCast(f, frmConsultaEnvios)
                                           ' The consultation dialog gets a double-click on the
                                           ' numint row. Return skips recording a text or closing
                                           ' the dialog here.
                                           If envios IsNot Nothing Then OtherScreensTests.DobleClic(envios.Dataenvios, OtherScreensTests.Fila(envios.Dataenvios, "numint", numint)) : Return
                                           textos.Add(CStr(f.GetType.GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f)))
                                           f.Close()
                                       End Sub)
        Return textos
    End Function

    ' Informa Entrada a Galpón: the visaed zeta picked in the grid is registered in SVE and becomes TERMINADO.
    <Fact>
    Public Sub EntradaDeUnZetaVisadoLoTermina()
        ' The zeta row is recreated so the screen can mark it TERMINADO.
        OtherScreensTests.Sql("DELETE FROM zeta WHERE numint = 9401; INSERT INTO zeta (numint, fecha) VALUES (9401, NOW())")
        Dim sve = Visado(101, 9401)
        Using frm As New frmRegistroEntradas
            frm.Show()
            ' Picking the row for 9401 fills the code box with SVE's CODIGO.
            OtherScreensTests.DobleClic(frm.Dataenvios, OtherScreensTests.Fila(frm.Dataenvios, "numint", 9401))
            Assert.Equal(sve("CODIGO"), frm.Txtcod.Text)
            ' Both messages must appear in this order. The double space in "Archivo  Creado" is
            ' part of the expected text.
            Assert.Equal({"Archivo  Creado : C:/XML/DocRegistra9401.xml", "Documento N° 9401 TERMINADO"}, Avisos(AddressOf frm.Btoregistrar.PerformClick))
        End Using
        ' The state must change on both sides: SVE's ESTADO_ACTUAL and the local zeta row.
        Assert.Equal("TERMINADO", SveTests.Resultado(sve("NRO_ATENCION"))("ESTADO_ACTUAL"))
        Assert.Equal("TERMINADO", FacturasTests.Valor("SELECT estado FROM zeta WHERE numint = 9401"))
    End Sub

    ' Informa Entrada a Galpón: when the XML can't be written (the earlier attempt's file is held open), nothing is sent.
    <Fact>
    Public Sub EntradaSinArchivoEscritoNoSeEnvia()
        OtherScreensTests.Sql("DELETE FROM zeta WHERE numint = 9403; INSERT INTO zeta (numint, fecha) VALUES (9403, NOW())")
        Visado(101, 9403)
        Using frm As New frmRegistroEntradas
            frm.Show()
            OtherScreensTests.DobleClic(frm.Dataenvios, OtherScreensTests.Fila(frm.Dataenvios, "numint", 9403))
            ' A first crear writes the XML file, and its messages are ignored.
            Avisos(Sub() frm.crear())
            ' Opening with FileShare.Read keeps the file open to readers only, so the screen's
            ' write fails while this block is open.
            Using IO.File.Open("C:/XML/DocRegistra9403.xml", IO.FileMode.Open, IO.FileAccess.Read, IO.FileShare.Read)
                ' The failed write must give exactly one message, starting "Error de Aplicación :
                ' ".
                Assert.StartsWith("Error de Aplicación : ", Avisos(AddressOf frm.Btoregistrar.PerformClick).Single())
            End Using
            ' An empty message box shows that nothing was sent.
            Assert.Equal("", frm.Txtmensaje.Text)
        End Using
    End Sub

    ' Bandejas Controlados: the row double-clicked in SVE's tray gives the code that Registra Entrada registers,
    ' once its XML is written.
    <Fact>
    Public Sub BandejaControladosRegistraLaEntrada()
        ' No zeta row is made for 9402. Only the enviados row that Visado writes is needed here.
        Dim sve = Visado(101, 9402)
        Using frm As New frmConsultaBandejas
            frm.Show()
            ' Loading the tray must raise no message box.
            Assert.Empty(Avisos(AddressOf frm.Button1.PerformClick))
            ' The tray row is found by NRO_ATENCION, not by numint.
            OtherScreensTests.DobleClic(frm.datapendiente, OtherScreensTests.Fila(frm.datapendiente, "NRO_ATENCION", sve("NRO_ATENCION")))
            ' While the XML can't be written (an earlier attempt's file held open), nothing is sent.
            IO.File.WriteAllText("C:/XML/DocRegistra9402.xml", "")
            Using IO.File.Open("C:/XML/DocRegistra9402.xml", IO.FileMode.Open, IO.FileAccess.Read, IO.FileShare.Read)
                Assert.StartsWith("Error de Aplicación : ", Avisos(AddressOf frm.BtoRegistro.PerformClick).Single())
            End Using
            Assert.Equal("", frm.Txtmensaje.Text)
            ' Once the file is released, the same click writes the XML and registers the entry.
            Assert.Equal({"Archivo  Creado : C:/XML/DocRegistra9402.xml"}, Avisos(AddressOf frm.BtoRegistro.PerformClick))
            Assert.Equal("Entrada registrada", frm.Txtmensaje.Text)
        End Using
        Assert.Equal("TERMINADO", SveTests.Resultado(sve("NRO_ATENCION"))("ESTADO_ACTUAL"))
    End Sub

    ' Informar Salida de Mercancías: a group of packages with every item of a visaed change of module (301), sent to SVE.
    <Fact>
    Public Sub SalidaDeUnDocumentoVisadoSeRegistra()
        ' Child rows are deleted before their parents. INSERT IGNORE leaves package type 91 as it
        ' is when it already exists.
        OtherScreensTests.Sql("DELETE FROM detregistrosalida WHERE numdoc = 9411; DELETE FROM registrosalida WHERE numdoc = 9411; DELETE FROM detnota WHERE numint = 9411; " &
                              "DELETE FROM nota WHERE numint = 9411; DELETE FROM modulo WHERE bodega = 9411; INSERT IGNORE INTO tipo_bulto (codigo, descrip) VALUES (91, 'CAJAS')")
        ' The module carries the location codes the screen reads, and the visaed note has two
        ' items in that module under zeta Z9411.
        OtherScreensTests.Sql("INSERT INTO modulo (bodega, descrip, codubimall, codubisecm, codubimod, tipo) VALUES (9411, 'MODULO SALIDA', 'R1', 'M2', 'G3', 1); " &
                              "INSERT INTO nota (numint, tipdoc, estado) VALUES (9411, 301, 'VISADO'); " &
                              "INSERT INTO detnota (numint, numite, codigo, descrip, cantidad, zeta, bodega) VALUES (9411, 1, 'SAL-A', 'PRODUCTO', 3, 'Z9411', 9411), (9411, 2, 'SAL-B', 'PRODUCTO', 1, 'Z9411', 9411)")
        Visado(301, 9411)
        Using frm As New frmRegsitroSalidas
            frm.Show()
            frm.cbodocumentos.SelectedValue = 301
            ' numint 9411 makes Avisos double-click that row in the frmConsultaEnvios that Button1
            ' opens.
            Dim textos = Avisos(Sub()
                                    DocumentosIngresoTests.Evento(frm.Button1, "Click")
                                    ' Leaving the number box loads the document's warehouses.
                                    frm.Txtcantidadbul.Focus()
                                    frm.Txtcantidadbul.Text = "2"
                                    frm.Txtpeso.Text = "10.5"
                                    ' The buttons are clicked in the screen's order, and the
                                    ' message order asserted below follows this click order.
                                    For Each b In {frm.Button6, frm.BtoDetalle, frm.Button7, frm.BtoAgregar, frm.Button2}
                                        DocumentosIngresoTests.Evento(b, "Click")
                                    Next
                                End Sub, 9411)
            ' The first message carries a number that changes between runs, so only its prefix is
            ' checked. The other messages are compared exactly.
            Assert.StartsWith("Registro N°", textos(0))
            Assert.Equal({"Carga Completada", "Archivo  Creado : C:/XML/DocRegistraSalida9411.xml", "Operación realizada", "Salida del documento N° 9411 registrada"}, textos.Skip(1))
        End Using
        ' One detail row is written for each of the two note items.
        Assert.Equal(2L, FacturasTests.Valor("SELECT count(*) FROM detregistrosalida WHERE numdoc = 9411"))
        Assert.Equal("Si", FacturasTests.Valor("SELECT salida FROM enviados WHERE numint = 9411 AND tipodoc = 301"))
        Assert.Equal("TERMINADO", FacturasTests.Valor("SELECT estado FROM nota WHERE numint = 9411"))
    End Sub

    ' Informar Salida de Mercancías: a group made, its items listed and none checked added, done three times, holds no more connections.
    <Fact>
    Public Sub GrupoSinItemsMarcadosNoRetieneConexiones()
        OtherScreensTests.Sql("DELETE FROM registrosalida WHERE numdoc = 9457; DELETE FROM detnota WHERE numint = 9457; DELETE FROM nota WHERE numint = 9457; DELETE FROM modulo WHERE bodega = 9457; DELETE FROM enviados WHERE numint = 9457 AND tipodoc = 301")
        ' The enviados row is inserted directly with numerovis '8', so this test does not contact
        ' SVE.
        OtherScreensTests.Sql("INSERT INTO modulo (bodega, descrip, codubimall, codubisecm, codubimod, tipo) VALUES (9457, 'MODULO SALIDA', 'R1', 'M2', 'G5', 1); " &
                              "INSERT INTO nota (numint, tipdoc, estado) VALUES (9457, 301, 'VISADO'); INSERT INTO enviados (numint, tipodoc, estado, numerovis, fechavis) VALUES (9457, 301, 'VISADO', '8', NOW()); " &
                              "INSERT INTO detnota (numint, numite, codigo, descrip, cantidad, zeta, bodega) VALUES (9457, 1, 'SAL-A', 'PRODUCTO', 3, 'Z9457', 9457), (9457, 2, 'SAL-B', 'PRODUCTO', 1, 'Z9457', 9457)")
        Using frm As New frmRegsitroSalidas
            frm.Show()
            ' With the type set, leaving the number box loads document 9457 and its warehouse.
            variables.mtipdoc = 301
            frm.DecIDGlobal.Text = "9457"
            DocumentosIngresoTests.Evento(frm.DecIDGlobal, "LostFocus")
            ' Each call makes one package of quantity 1 and weight 2 and adds it without any item
            ' checked.
            Dim agregar = Function() Avisos(Sub()
                                                frm.Txtcantidadbul.Text = "1"
                                                frm.Txtpeso.Text = "2"
                                                For Each b In {frm.Button6, frm.BtoDetalle, frm.BtoAgregar}
                                                    DocumentosIngresoTests.Evento(b, "Click")
                                                Next
                                            End Sub)
            Assert.Equal("Carga Completada", agregar().Last)
            ' The baseline is taken after one group, so only connections that later groups add
            ' fail the test.
            Dim abiertas = Conexion.ConexionesAbiertas()
            agregar()
            agregar()
            Assert.Equal(abiertas, Conexion.ConexionesAbiertas())
        End Using
        ' Each of the three groups leaves a registrosalida row, even though none of them has
        ' items.
        Assert.Equal(3L, FacturasTests.Valor("SELECT count(*) FROM registrosalida WHERE numdoc = 9457"))
    End Sub

    ' Informar Salida de Mercancías: the number box left twice lists its warehouse once, and two packages each write their own items.
    <Fact>
    Public Sub SalidaConDosBultosEscribeCadaUnoConSusItems()
        OtherScreensTests.Sql("DELETE FROM detregistrosalida WHERE numdoc = 9412; DELETE FROM registrosalida WHERE numdoc = 9412; DELETE FROM detnota WHERE numint = 9412; " &
                              "DELETE FROM nota WHERE numint = 9412; DELETE FROM modulo WHERE bodega = 9412; INSERT IGNORE INTO tipo_bulto (codigo, descrip) VALUES (91, 'CAJAS')")
        OtherScreensTests.Sql("INSERT INTO modulo (bodega, descrip, codubimall, codubisecm, codubimod, tipo) VALUES (9412, 'MODULO SALIDA', 'R1', 'M2', 'G4', 1); " &
                              "INSERT INTO nota (numint, tipdoc, estado) VALUES (9412, 301, 'VISADO'); " &
                              "INSERT INTO detnota (numint, numite, codigo, descrip, cantidad, zeta, bodega) VALUES (9412, 1, 'SAL-A', 'PRODUCTO', 3, 'Z9412', 9412), (9412, 2, 'SAL-B', 'PRODUCTO', 1, 'Z9412', 9412), (9412, 3, 'SAL-C', 'PRODUCTO', 1, 'Z9412', 9412); " &
                              "INSERT INTO registrosalida (idsalida, numdoc, tipodoc, bodega, idbulto, cantidad, peso) VALUES (94121, 9412, 301, 9412, 91, 1, 2), (94122, 9412, 301, 9412, 91, 1, 3); " &
                              "INSERT INTO detregistrosalida (idsalida, numdoc, tipodoc, bodega, numite, codigo, numvis, fechavis) VALUES (94121, 9412, 301, 9412, 1, 301, 8, 2026), (94121, 9412, 301, 9412, 2, 301, 8, 2026), (94122, 9412, 301, 9412, 3, 301, 8, 2026)")
        Using frm As New frmRegsitroSalidas
            frm.Show()
            variables.mtipdoc = 301
            frm.DecIDGlobal.Text = "9412"
            DocumentosIngresoTests.Evento(frm.DecIDGlobal, "LostFocus")
            ' Leaving the box a second time must not list the warehouse again, so the combo keeps
            ' one entry.
            DocumentosIngresoTests.Evento(frm.DecIDGlobal, "LostFocus")
            Assert.Equal(1, frm.CboUbicaciones.Items.Count)
            ' Button2 writes the exit XML from the package rows already stored.
            Avisos(Sub() DocumentosIngresoTests.Evento(frm.Button2, "Click"))
        End Using
        Dim xml = System.Xml.Linq.XDocument.Load("C:/XML/DocRegistraSalida9412.xml")
        ' The file holds one salida with two bulto elements, one per package, each listing only
        ' its own item ids.
        Assert.Single(xml.Root.Elements("salida"))
        Assert.Equal({"301-26-000008-001 301-26-000008-002", "301-26-000008-003"}, xml.Root.Element("salida").Elements("bulto").Select(Function(b) String.Join(" ", b.Element("items").Elements().Select(Function(i) i.Value))))
    End Sub

    ' Emisión Documentos SVE: SVE's PDF of the document picked is written beside the program and opened with AcroRd32.exe.
    <Fact>
    Public Sub EmisionEscribeElPdfYLoAbre()
        Dim sve = Visado(101, 9403)
        ' The PDF is expected in the folder of the program's assembly.
        Dim pdf = IO.Path.GetDirectoryName(GetType(frmEmisionDcto).Assembly.Location) & "/documento.pdf"
        Using frm As New frmEmisionDcto
            frm.Show()
            frm.cbodocumentos.SelectedValue = 101
            ' Leaving the type combo loads the grid with type 101 documents.
            DocumentosIngresoTests.Evento(frm.cbodocumentos, "LostFocus")
            Dim fila = OtherScreensTests.Fila(frm.Dataprueba, "doc", sve("CODIGO"))
            frm.Dataprueba.CurrentCell = frm.Dataprueba.Rows(fila).Cells(0)
            ' CellClick is raised after the current cell is set, so the handler sees the picked
            ' row.
            DocumentosIngresoTests.Evento(frm.Dataprueba, "CellClick", New DataGridViewCellEventArgs(0, fila))
            frm.Rcheck1.Checked = True
            Assert.Empty(Avisos(AddressOf frm.BtoEmision.PerformClick))
        End Using
        ' The written file must begin with the PDF signature "%PDF".
        Assert.StartsWith("%PDF", IO.File.ReadAllText(pdf))
        ' The stand-in's window is closed by ending its process.
        Dim visor As Process = Nothing
        ' Checks up to 50 times, 100 ms apart (about 5 seconds), for the viewer to start.
        For i = 1 To 50
            ' Arguments in /proc cmdline end in NUL characters, so this matches a viewer started
            ' with the PDF path as its last argument.
            visor = Process.GetProcesses().FirstOrDefault(Function(p) Linea(p).EndsWith("AcroRd32.exe" & vbNullChar & pdf & vbNullChar))
            If visor IsNot Nothing Then Exit For
            Threading.Thread.Sleep(100)
        Next
        Assert.NotNull(visor)
        visor.Kill()
    End Sub

    ''' <summary>
    ''' Reads a process's command line from /proc. It returns "" when the file cannot be read, such
    ''' as for a process that has ended, so that process simply does not match.
    ''' </summary>
    Private Shared Function Linea(p As Process) As String
        Try
            Return IO.File.ReadAllText("/proc/" & p.Id & "/cmdline")
        Catch ex As Exception
            Return ""
        End Try
    End Function
End Class
