Imports System.IO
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

    ' A sent change note (301) reaches VISADO over repeated queries; an entry declaration waiting for signature (POR
    ' FIRMAR, attention number 0) stays as it is; a row click fills N° Atención from the row's attention number.
    <Fact>
    Public Sub ConsultasLlevanElEnvioAVisado()
        OtherScreensTests.Sql("DELETE FROM enviados WHERE numint IN (880301, 880101)")
        OtherScreensTests.Sql("INSERT IGNORE INTO indicadores (anio, mes, UTM, daduana) VALUES (@p0, @p1, 65000, 900)", Now.Year, Now.Month)
        variables.musuario = "PRUEBA" : variables.rutusuario = 76123456 : variables.digusuario = "K"
        File.WriteAllText("C:/xml/DocCambio880301.xml", "<Document Type=""301""><sve><documento><cabecera><numero_interno_usuario>880301" &
                          "</numero_interno_usuario><usuario_rut_numero>76123456</usuario_rut_numero></cabecera><detalle><item>" &
                          "<nro_item>1</nro_item></item></detalle></documento></sve></Document>")
        Dim envio As New Cl_EnviarVisar
        envio.EnviarDocumento("880301", 301, 0)
        Call New Cl_EnviarVisar().Enviar_A_Firmar("880101", 101, 3)
        OtherScreensTests.Sql("UPDATE enviados SET fechaenv = '2031-03-03' WHERE numint IN (880301, 880101)")
        Dim mensajes As New List(Of String)
        Using f As New frmConsultaResultados
            f.Show()
            f.DateEnvio.Value = #3/3/2031# : f.DateHasta.Value = #3/3/2031#
            f.listar()
            For i = 1 To 3
                OtherScreensTests.Clic(AddressOf f.Btoconsultas.PerformClick,
                    Sub(d)
                        mensajes.Add(CStr(d.GetType.GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)?.GetValue(d)))
                        d.BeginInvoke(New Action(AddressOf d.Close))
                    End Sub)
            Next
            Dim fila = OtherScreensTests.Fila(f.Dataprueba, "numint", 880301)
            Assert.Equal("VISADO", f.Dataprueba.Item("estado", fila).Value)
            Assert.Matches("^301-\d\d-\d{6}$", f.Dataprueba.Item("doc", fila).Value)
            f.Dataprueba.CurrentCell = f.Dataprueba.Rows(fila).Cells(0)
            GetType(DataGridView).GetMethod("OnCellClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(f.Dataprueba, {New DataGridViewCellEventArgs(0, fila)})
            Assert.Equal(envio.ValorNumeroAtencion().ToString(), f.Txtnumeroat.Text)
            Assert.True(f.Btoimp.Enabled)
        End Using
        Assert.Empty(mensajes)
        Assert.Equal("POR FIRMAR", Buscadatos.VerificaEnvios(880101, 101).Rows(0)("estado"))
    End Sub
End Class
