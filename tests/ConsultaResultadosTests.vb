Imports System.Reflection
Imports System.Windows.Forms
Imports Renvalio

' Procesos/Consulta Resultados de Visación (frmConsultaResultados) through its own handlers, on the database of
' scripts/services.sh and the SVE stand-in; the documents are sent and left to be signed by Cl_EnviarVisar.
<Collection("WinForms")>
Public Class ConsultaResultadosTests
    Public Sub New()
        Conexion.Preparar()
        ' The screen asks through the ASMX client WsResultadosVisacion, at the address of app.config (which a test run
        ' does not read for settings), and its first call puts System.Web's configuration (the running program's
        ' .config: here the runner's) in place of Mono's; it is put in place now and the tests' own put back, as a
        ' program has them both in one file.
        Global.My.MySettings.Default("Renvalio_WsResultadosVisacion_ConsultasResultadosVisacionService") = "http://127.0.0.1:8089/sveConsultasWSN/ConsultasResultadosVisacion"
        Dim privado = BindingFlags.Static Or BindingFlags.NonPublic
        Dim propia = GetType(Configuration.ConfigurationManager).GetField("configSystem", privado).GetValue(Nothing)
        Type.GetType("System.Web.Configuration.WebConfigurationManager, System.Web, Version=4.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a").GetMethod("Init", privado).Invoke(Nothing, Nothing)
        GetType(Configuration.ConfigurationManager).GetMethod("ChangeConfigurationSystem", privado).Invoke(Nothing, {propia})
    End Sub

    ' A sent consumption note (402) reaches VISADO over repeated queries, while an entry declaration waiting for
    ' signature (POR FIRMAR, attention number 0) stays as it is; a click on its row fills N° Atención, one on its
    ' Salida Bodega registers its exit with SVE and the note is TERMINADO; then Mantenciones/Recupera Números de
    ' Legalización (Form2) finds it and gives it its legalisation number.
    <Fact>
    Public Sub ConsultasLlevanElEnvioAVisadoYSuSalidaATerminado()
        OtherScreensTests.Sql("DELETE FROM enviados WHERE numint = 880101")
        Notas(880402)
        Dim mensajes As New List(Of String)
        Dim responder = Sub(d As Form)
                            mensajes.Add(CStr(d.GetType.GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)?.GetValue(d)))
                            d.BeginInvoke(New Action(AddressOf d.Close))
                        End Sub
        ' As Envio Documentos a Visar (Enviodocumentos.Btogenerar) sends it.
        OtherScreensTests.Clic(Sub() Call New CrearDocumentoXML().CrearXML(402, 880402), responder)
        Dim envio As New Cl_EnviarVisar
        envio.EnviarDocumento("880402", 402, 0)
        Call New Cl_EnviarVisar().Enviar_A_Firmar("880101", 101, 3)
        OtherScreensTests.Sql("UPDATE enviados SET fechaenv = '2031-03-03' WHERE numint IN (880402, 880101)")
        Using f As New frmConsultaResultados
            f.Show()
            f.DateEnvio.Value = #3/3/2031# : f.DateHasta.Value = #3/3/2031#
            f.listar()
            For i = 1 To 3
                OtherScreensTests.Clic(AddressOf f.Btoconsultas.PerformClick, responder)
            Next
            Assert.Equal({"Documento Generado Correctamente : 880402"}, mensajes)
            Dim fila = OtherScreensTests.Fila(f.Dataprueba, "numint", 880402), salida = f.Dataprueba.Columns("salida").Index
            Assert.Equal("VISADO", f.Dataprueba.Item("estado", fila).Value)
            f.Dataprueba.CurrentCell = f.Dataprueba.Rows(fila).Cells(salida)
            DocumentosIngresoTests.Evento(f.Dataprueba, "CellClick", New DataGridViewCellEventArgs(salida, fila))
            Assert.Equal(envio.ValorNumeroAtencion().ToString(), f.Txtnumeroat.Text)
            DocumentosIngresoTests.Evento(f.Dataprueba, "CellContentClick", New DataGridViewCellEventArgs(salida, fila))
            Assert.True(f.DatosSalida.Visible)
            f.Txtcantidadbul.Text = "2" : f.Txtpeso.Text = "10"
            OtherScreensTests.Clic(AddressOf f.Button6.PerformClick, responder)
        End Using
        Assert.Equal("TERMINADO", Buscadatos.VerificaEnvios(880402, 402).Rows(0)("estado"))
        Assert.Equal("POR FIRMAR", Buscadatos.VerificaEnvios(880101, 101).Rows(0)("estado"))
        OtherScreensTests.Sql("UPDATE enviados SET numlegal = '' WHERE numint = 880402")
        Using l As New Form2
            l.Show()
            l.DateEnvio.Value = #3/3/2031# : l.DateHasta.Value = #3/3/2031#
            l.Button2.PerformClick()
            l.Button1.PerformClick()
            Assert.NotEqual("", l.Dataprueba.Item("nrolegal", OtherScreensTests.Fila(l.Dataprueba, "numint", 880402)).Value)
        End Using
    End Sub

    ' A note that SVE still has pending (PENDIENTE DE VISACIÓN), queried right after a visaed one in the same
    ' Consultas, is stored without the visaed note's signer.
    <Fact>
    Public Sub PendienteTrasUnVisadoNoTomaSuFirmante()
        Notas(880403, 880404)
        Dim responder = Sub(d As Form) d.BeginInvoke(New Action(AddressOf d.Close))
        Dim enviar = Sub(numint As Integer, hora As String)
                         OtherScreensTests.Clic(Sub() Call New CrearDocumentoXML().CrearXML(402, numint), responder)
                         Call New Cl_EnviarVisar().EnviarDocumento(numint.ToString(), 402, 0)
                         OtherScreensTests.Sql("UPDATE enviados SET fechaenv = @p0 WHERE numint = @p1", "2031-04-04 " & hora, numint)
                     End Sub
        Using f As New frmConsultaResultados
            f.Show()
            f.DateEnvio.Value = #4/4/2031# : f.DateHasta.Value = #4/4/2031#
            enviar(880403, "08:00")
            f.listar()
            OtherScreensTests.Clic(AddressOf f.Btoconsultas.PerformClick, responder)
            enviar(880404, "09:00")
            f.listar()
            OtherScreensTests.Clic(AddressOf f.Btoconsultas.PerformClick, responder)
        End Using
        Dim visado = Buscadatos.VerificaEnvios(880403, 402).Rows(0), pendiente = Buscadatos.VerificaEnvios(880404, 402).Rows(0)
        Assert.Equal({"VISADO", "76123456"}, {visado("estado"), visado("rutfirma").ToString()})
        Assert.Equal({"PENDIENTE", "0"}, {pendiente("estado"), pendiente("rutfirma").ToString()})
    End Sub

    ' Opened in a month without its customs dollar, the screen says so and closes without holding a connection.
    <Fact>
    Public Sub SinDolarAduaneroDelMesNoRetieneConexiones()
        Dim abrir = Sub()
                        Using f As New frmConsultaResultados
                            OtherScreensTests.Clic(AddressOf f.Show, Sub(d As Form) d.BeginInvoke(New Action(AddressOf d.Close)))
                        End Using
                    End Sub
        OtherScreensTests.Sql("DELETE FROM indicadores WHERE anio = @p0 AND mes = @p1", Now.Year, Now.Month)
        Try
            ' The pool is emptied first: a connection kept is then one more held open, not an idle one taken.
            Data.SqlClient.SqlConnection.ClearAllPools()
            abrir()
            Dim abiertas = Conexion.ConexionesAbiertas()
            abrir() : abrir()
            Assert.Equal(abiertas, Conexion.ConexionesAbiertas())
        Finally
            OtherScreensTests.Sql("INSERT IGNORE INTO indicadores (anio, mes, UTM, daduana) VALUES (@p0, @p1, 65000, 900)", Now.Year, Now.Month)
        End Try
    End Sub

    ' Salida Bodega of a visaed note with the N° of packages box cleared asks for the packages.
    <Fact>
    Public Sub SalidaSinCantidadDeBultosLaPide()
        Notas(880405)
        OtherScreensTests.Sql("INSERT INTO enviados (numint, tipodoc, estado, numeroat, fechaenv) VALUES (880405, 402, 'VISADO', 99, '2031-05-05')")
        Dim mensajes As New List(Of String)
        Dim responder = Sub(d As Form)
                            mensajes.Add(CStr(d.GetType.GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)?.GetValue(d)))
                            d.BeginInvoke(New Action(AddressOf d.Close))
                        End Sub
        Using f As New frmConsultaResultados
            f.Show()
            f.DateEnvio.Value = #5/5/2031# : f.DateHasta.Value = #5/5/2031#
            f.listar()
            Dim fila = OtherScreensTests.Fila(f.Dataprueba, "numint", 880405), salida = f.Dataprueba.Columns("salida").Index
            f.Dataprueba.CurrentCell = f.Dataprueba.Rows(fila).Cells(salida)
            DocumentosIngresoTests.Evento(f.Dataprueba, "CellContentClick", New DataGridViewCellEventArgs(salida, fila))
            f.Txtcantidadbul.Text = "" : f.Txtpeso.Text = "10"
            OtherScreensTests.Clic(AddressOf f.Button6.PerformClick, responder)
        End Using
        Assert.Equal({"Debe Indicar Cantidad de Bultos "}, mensajes)
    End Sub

    ' Salida Bodega of a visaed change of location (301) enters its line into the destination module with the line's
    ' quantity, also when the line is counted in other units than the module's.
    <Fact>
    Public Sub TraspasoIngresaAlModuloLaCantidadDeSuLinea()
        For Each t In {"DELETE FROM enviados WHERE numint = 880301", "DELETE FROM detregistrosalida WHERE numdoc = 880301",
                       "DELETE FROM registrosalida WHERE numdoc = 880301", "DELETE FROM detnota WHERE numint = 880301",
                       "DELETE FROM nota WHERE numint = 880301", "DELETE FROM saldos WHERE zeta = '101-26-880301'",
                       "DELETE FROM movimientos WHERE zeta = '101-26-880301'",
                       "INSERT INTO nota (numint, fecha, tipdoc, doc, procedencia, destino, bodega, boddes) VALUES (880301, NOW(), 301, 3, 'EXT', 'RDP', 8804, 8805)",
                       "INSERT INTO detnota (numint, numite, codigo, cantidad, cifuni, costo, umed, cumed, medmod, uset, zeta, bodega, boddes) VALUES (880301, 1, 'CR-301', 4, 2.5, 3, 'CJ', 33, 6, 12, '101-26-880301', 8804, 8805)",
                       "INSERT IGNORE INTO modulo (bodega, descrip, codubimall, codubisecm, codubimod) VALUES (8804, 'MODULO CR', '8804', 'A', '01')"}
            OtherScreensTests.Sql(t)
        Next
        OtherScreensTests.Sql("INSERT IGNORE INTO indicadores (anio, mes, UTM, daduana) VALUES (@p0, @p1, 65000, 900)", Now.Year, Now.Month)
        variables.musuario = "PRUEBA" : variables.rutusuario = 76123456 : variables.digusuario = "K"
        Dim responder = Sub(d As Form) d.BeginInvoke(New Action(AddressOf d.Close))
        OtherScreensTests.Clic(Sub() Call New CrearDocumentoXML().CrearXML(301, 880301), responder)
        Call New Cl_EnviarVisar().EnviarDocumento("880301", 301, 0)
        OtherScreensTests.Sql("UPDATE enviados SET fechaenv = '2031-06-06' WHERE numint = 880301")
        Using f As New frmConsultaResultados
            f.Show()
            f.DateEnvio.Value = #6/6/2031# : f.DateHasta.Value = #6/6/2031#
            f.listar()
            OtherScreensTests.Clic(AddressOf f.Btoconsultas.PerformClick, responder)
            OtherScreensTests.Clic(AddressOf f.Btoconsultas.PerformClick, responder)
            Dim fila = OtherScreensTests.Fila(f.Dataprueba, "numint", 880301), salida = f.Dataprueba.Columns("salida").Index
            f.Dataprueba.CurrentCell = f.Dataprueba.Rows(fila).Cells(salida)
            DocumentosIngresoTests.Evento(f.Dataprueba, "CellClick", New DataGridViewCellEventArgs(salida, fila))
            DocumentosIngresoTests.Evento(f.Dataprueba, "CellContentClick", New DataGridViewCellEventArgs(salida, fila))
            f.Txtcantidadbul.Text = "1" : f.Txtpeso.Text = "10"
            OtherScreensTests.Clic(AddressOf f.Button6.PerformClick, responder)
        End Using
        Assert.Equal("TERMINADO", Buscadatos.VerificaEnvios(880301, 301).Rows(0)("estado"))
        Assert.Equal(4D, CDec(FacturasTests.Valor("SELECT saldofis FROM saldos WHERE zeta = '101-26-880301' AND bodega = 8805")))
    End Sub

    ' Recupera Números de Legalización (Form2): Actualizar clicked before any listing does nothing.
    <Fact>
    Public Sub LegalizacionSinListarNoHaceNada()
        Using l As New Form2
            l.Show()
            l.Button1.PerformClick()
            Assert.False(l.barra.Visible)
        End Using
    End Sub

    ' Consumption notes (402) of one line each in module 8804, without any earlier sending or exit; the month's
    ' customs dollar and the user who sends them.
    Private Shared Sub Notas(ParamArray numints As Integer())
        For Each n In numints
            For Each t In {"DELETE FROM enviados WHERE numint = @p0", "DELETE FROM detregistrosalida WHERE numdoc = @p0",
                           "DELETE FROM registrosalida WHERE numdoc = @p0", "DELETE FROM detnota WHERE numint = @p0",
                           "DELETE FROM nota WHERE numint = @p0",
                           "INSERT INTO nota (numint, fecha, tipdoc, procedencia, destino, bodega, boddes) VALUES (@p0, NOW(), 402, 'EXT', 'RDP', 8804, 8804)",
                           "INSERT INTO detnota (numint, numite, codigo, cantidad, zeta, bodega) VALUES (@p0, 1, 'CR-1', 2, '101-26-000001', 8804)"}
                OtherScreensTests.Sql(t, n)
            Next
        Next
        OtherScreensTests.Sql("INSERT IGNORE INTO modulo (bodega, descrip, codubimall, codubisecm, codubimod) VALUES (8804, 'MODULO CR', '8804', 'A', '01')")
        OtherScreensTests.Sql("INSERT IGNORE INTO indicadores (anio, mes, UTM, daduana) VALUES (@p0, @p1, 65000, 900)", Now.Year, Now.Month)
        variables.musuario = "PRUEBA" : variables.rutusuario = 76123456 : variables.digusuario = "K"
    End Sub
End Class
