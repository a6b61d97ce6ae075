Imports System.IO
Imports System.Xml.Serialization
Imports Renvalio

' Against the SVE stand-in that scripts/sve.sh started on 127.0.0.1:8089, through the program's own
' proxies (configured by app.config) and funciones.obtenerToken, reading each answer as its callers do.
Public Class SveTests
    ''' <summary>
    ''' Builds the same envelope for every call: a type 201 Document in the GarsaroSVE domain whose
    ''' documento has ID Documento201. Only the header and items vary, and the XML text is then sent
    ''' through the string overload below.
    ''' </summary>
    Friend Shared Function Enviar(cabecera As CIDocSalida.cabecera, detalle As CIDocSalida.item()) As WSEnviaravisar.RespuestaVisacionEO
        Dim doc As New CIDocSalida.Document With {.Domain = "GarsaroSVE", .Type = "201", .Content = New CIDocSalida.Content With {.sve = New CIDocSalida.sve With {.documento = New CIDocSalida.documento With {.ID = "Documento201", .cabecera = cabecera, .detalle = detalle}}}}
        Dim sw As New StringWriter
        Dim xs As New XmlSerializer(GetType(CIDocSalida.Document))
        ' Serializing into a StringWriter yields text declared as UTF-16, and the string overload
        ' hands that text to the service unchanged.
        xs.Serialize(sw, doc)
        Return Enviar(sw.ToString())
    End Function

    Friend Shared Function Enviar(xml As String) As WSEnviaravisar.RespuestaVisacionEO
        Dim cliente As New WSEnviaravisar.ProcesarDocumentoClient
        Dim respu As WSEnviaravisar.visarDocumentoResponse = Nothing
        ' The token left by funciones.obtenerToken goes as the first argument, and the answer
        ' comes back through the ByRef respu. The call's own return carries resCodigo, so any send
        ' not coded "0" fails the test right here rather than in the caller.
        Assert.Equal("0", cliente.visarDocumento(variables.mtoken, New WSEnviaravisar.visarDocumento With {.documentoXML = xml}, respu).resCodigo)
        cliente.Close()
        ' Only the first visa answer is returned, and an empty answer list throws here.
        Return respu.return.RespuestasVisacionEO(0)
    End Function

    ' The program's callers ask the same through the ASMX client WsResultadosVisacion; under the xunit runner a call
    ' through it leaves Mono's configuration reading the runner's own .config, so later WCF clients find no endpoint.
    Friend Shared Function Resultado(atencion As Long) As DataRow
        Dim cliente As New WebResultadoVisacion.ConsultasResultadosVisacionClient
        Dim respuesta As WebResultadoVisacion.obtenerResultadoProcesoVisacionResponse = Nothing
        ' Asks by attention number: both ingress dates are 1/1/1900, the provisional and
        ' commercial number lists are empty and the entry route list holds one empty string.
        ' Unlike Enviar, the call's resCodigo is not asserted here.
        cliente.obtenerResultadoProcesoVisacion(variables.mtoken, New WebResultadoVisacion.obtenerResultadoProcesoVisacion With {.fechaIngresoDesde = #1/1/1900#, .fechaIngresoHasta = #1/1/1900#, .numeroAtencion = {atencion}, .numeroProvisorio = {}, .numeroComercial = {}, .viaIngreso = {""}}, respuesta)
        ' The answer is XML text, and the first row of its inferred "row" table is returned. A
        ' query that finds no row throws here instead of returning Nothing.
        Return Leer(respuesta.return).Tables("row").Rows(0)
    End Function

    Private Shared Function Leer(xml As String) As DataSet
        Dim ds As New DataSet
        ' ReadXml without a schema infers tables from the element nesting, and every inferred
        ' column is a String. That is why the tests compare against strings and convert with CStr
        ' or Date.Parse.
        ds.ReadXml(New StringReader(xml))
        Return ds
    End Function

    <Fact>
    Public Sub EnviarConsultarListarYExportar()
        ' Fills variables.mtoken, which every proxy call in this test passes as its first
        ' argument.
        funciones.obtenerToken("PRUEBA", 76123456, "K", "clave")
        Assert.NotEmpty(variables.mtoken)
        Dim r = Enviar(New CIDocSalida.cabecera With {.numero_interno_usuario = "000042", .usuario_rut_numero = "76123456", .usuario_rut_dv = "K", .comprador_rut_numero = "9876543", .comprador_rut_dv = "3", .comprador_nombre = "COMPRADOR"},
                       {New CIDocSalida.item With {.nro_item = "1", .cantidad = 3}})
        Assert.Equal("0", r.ResCodigo)

        ' As frmConsultaResultados reads the answer: the first one finds it pending, the next one approved.
        Assert.Equal("PENDIENTE DE VISACIÓN", Resultado(r.NumeroAtencion)("ESTADO_ACTUAL"))
        Dim fila = Resultado(r.NumeroAtencion)
        ' Checks the column order, because the code below reads the customs code by position as
        ' column 0 and the other fields by name.
        Assert.Equal("ESTADO_ACTUAL", fila.Table.Columns(1).Caption)
        Assert.Equal("VISADO", fila("ESTADO_ACTUAL"))
        Dim codigo = CStr(fila(0))
        ' The customs code has the form type, two digits and six digits, for example
        ' 201-24-000042. It is the key for the lookup, export and registration that follow.
        Assert.Matches("^201-\d\d-\d{6}$", codigo)
        ' FECHA_VISACION is parsed with fr-FR, which reads day first, so 15/03/2031 is 15 March.
        ' Only the date part must equal today.
        Assert.Equal(Date.Today, Date.Parse(fila("FECHA_VISACION"), New Globalization.CultureInfo("fr-FR")).Date)
        Assert.NotEmpty(CStr(fila("NRO_LEGALIZACION")))
        ' As Form2 and frmConsultaResultados look up the legalisation number by the customs code.
        variables.musuario = "PRUEBA"
        ' The lookup's result is read from variables.numeroLegal, which must match the
        ' NRO_LEGALIZACION of the visa answer.
        funciones.BuscarNumeroLegalizacion(201, codigo)
        Assert.Equal(CStr(fila("NRO_LEGALIZACION")), variables.numeroLegal)

        ' As FrmConsultaBandejas lists the controlled documents of some types.
        Dim bandeja As New WebBandejasF.obtenerDocumentosControladosResponse
        ' Lists types 101 and 201 for this attention number, with today as the start date and
        ' 1/1/1900 as the end. The listing itself arrives in bandeja.
        Assert.Equal("0", New WebBandejasF.ConsultasBandejasClient().obtenerDocumentosControlados(variables.mtoken, New WebBandejasF.obtenerDocumentosControlados With {.tipoDocumento = {"101", "201"}, .numeroAtencion = {r.NumeroAtencion}, .fechaIngresoDesde = Date.Today, .fechaIngresoHasta = #1/1/1900#}, bandeja).resCodigo)
        Dim listado = Leer(bandeja.return)
        ' An inferred schema turns each nested element into its own table, so more than two tables
        ' shows the listing kept its nested structure.
        Assert.True(listado.Tables.Count > 2)
        ' Single requires exactly one listed row, the document just sent. Its NRO_COMERCIAL must
        ' be the numero_interno_usuario given in the header.
        Assert.Equal("000042", listado.Tables("row").Rows.Cast(Of DataRow).Single()("NRO_COMERCIAL"))

        ' As RecuperarDatosXML reads an exported exit: the signers are table 3, the buyer second.
        Dim exportado As WSEmisionDocumentos.exportarDocumentoResponse = Nothing
        ' versionDocSpecified must be True, or XmlSerializer leaves versionDoc out of the request.
        ' Version 1 of the document under its customs code is asked for.
        Assert.Equal("0", New WSEmisionDocumentos.EmisionClient().exportarDocumento(variables.mtoken, New WSEmisionDocumentos.exportarDocumento With {.codigoAduaneroDoc = codigo, .versionDoc = 1, .versionDocSpecified = True}, exportado).resCodigo)
        ' The export comes back as bytes, which are decoded as UTF-8 before parsing. The signers
        ' land in the fourth inferred table, the user first and the buyer second.
        Dim firmantes = Leer(Text.Encoding.UTF8.GetString(exportado.return)).Tables(3)
        Assert.Equal("76123456", firmantes.Rows(0)("firmante_rut_numero"))
        Assert.Equal("COMPRADOR", firmantes.Rows(1)("firmante_nombre"))

        ' As frmRegistroEntradas registers the entry of the approved document.
        Dim registro As New StringWriter
        ' Call lets the statement begin with a New expression. The registration XML names the user
        ' and lists the one customs code being entered.
        Call New XmlSerializer(GetType(CIRegistro.xml)).Serialize(registro, New CIRegistro.xml With {.usuario_rut_numero = "76123456", .usuario_rut_dv = CIRegistro.usuario_rut_dv.K, .documentos = {codigo}})
        Dim entrada As WsregistrarEntradas.importarRegistracionEntradaEnUbicacionResponse = Nothing
        Call New WsregistrarEntradas.OperacionesDocumentosClient().importarRegistracionEntradaEnUbicacion(variables.mtoken, New WsregistrarEntradas.importarRegistracionEntradaEnUbicacion With {.documentoXML = registro.ToString()}, entrada)
        ' Single demands exactly one answer in the returned array, and that answer must carry code
        ' "0".
        Assert.Equal("0", entrada.return.Single().CodigoRespuesta)
        ' A third visa query now reports the document as finished, once its entry has been
        ' registered.
        Assert.Equal("TERMINADO", Resultado(r.NumeroAtencion)("ESTADO_ACTUAL"))
    End Sub

    ' RecuperarDatosXML.RDatosDocSalida: an exit authorisation (203) gives its buyer; one that SVE does not hand over
    ' leaves none of it.
    <Fact>
    Public Sub AutorizacionNoExportadaNoDejaElCompradorAnterior()
        funciones.obtenerToken("PRUEBA", 76123456, "K", "clave")
        variables.musuario = "PRUEBA" : variables.rutusuario = 76123456 : variables.digusuario = "K"
        ' Sent as raw text rather than through the serializer, so this type 203 document carries
        ' no Domain and no documento ID. The buyer RUT 9876543 in it is the value checked after
        ' the lookup.
        Dim r = Enviar("<Document Type=""203""><cabecera><numero_interno_usuario>000044</numero_interno_usuario><usuario_rut_numero>76123456</usuario_rut_numero>" &
                       "<comprador_rut_numero>9876543</comprador_rut_numero><comprador_rut_dv>3</comprador_rut_dv><comprador_nombre>COMPRADOR</comprador_nombre></cabecera>" &
                       "<detalle><item><nro_item>1</nro_item></item></detalle></Document>")
        ' The first answer is discarded, so that the next query finds the document past its
        ' pending state and carries its CODIGO.
        Resultado(r.NumeroAtencion)
        Dim codigo = CStr(Resultado(r.NumeroAtencion)("CODIGO"))
        ' Whatever window the lookup shows is handed to the second lambda and closed, so the call
        ' can return.
        OtherScreensTests.Clic(Sub() RecuperarDatosXML.RDatosDocSalida(203, codigo), Sub(d) d.Close())
        Assert.Equal(9876543, RecuperarDatosXML.rutcomprador)
        ' A code with no document behind it: the fields must go to 0 and an empty name, not keep
        ' 9876543 and COMPRADOR from the previous lookup.
        OtherScreensTests.Clic(Sub() RecuperarDatosXML.RDatosDocSalida(203, "203-00-000000"), Sub(d) d.Close())
        Assert.Equal(0, RecuperarDatosXML.rutcomprador)
        Assert.Equal("", RecuperarDatosXML.nombrefirmantecomprador)
    End Sub

    <Fact>
    Public Sub RechazoConCausalesYTokenInvalido()
        funciones.obtenerToken("PRUEBA", 76123456, "K", "clave")
        ' A header with only the user RUT and no items at all; this document is answered first as
        ' pending and then as rejected.
        Dim r = Enviar(New CIDocSalida.cabecera With {.usuario_rut_numero = "76123456"}, Nothing)
        Assert.Equal("PENDIENTE DE VISACIÓN", Resultado(r.NumeroAtencion)("ESTADO_ACTUAL"))
        Assert.Equal("RECHAZADO", Resultado(r.NumeroAtencion)("ESTADO_ACTUAL"))
        Dim cliente As New WebResultadoVisacion.ConsultasResultadosVisacionClient
        ' As frmConsultaRechazos binds the fifth table.
        Dim causas As WebResultadoVisacion.obtenerCausalesRechazoResponse = Nothing
        ' Both the attention number and the provisional number from the visa answer identify the
        ' document, and the causes come back ByRef in causas.
        cliente.obtenerCausalesRechazo(variables.mtoken, New WebResultadoVisacion.obtenerCausalesRechazo With {.numeroAtencion = {r.NumeroAtencion}, .numeroProvisorio = {r.NumeroProvisorio}}, causas)
        ' The fifth inferred table holds the causes, two rows for this document.
        Assert.Equal(2, Leer(causas.return).Tables(4).Rows.Count)

        Dim token = "no-es-un-token"
        ' With a bad token the call's header code is "2", and the token argument, passed ByRef,
        ' comes back emptied.
        Dim rechazo = cliente.obtenerCausalesRechazo(token, New WebResultadoVisacion.obtenerCausalesRechazo With {.numeroAtencion = {r.NumeroAtencion}, .numeroProvisorio = {}}, causas)
        Assert.Equal("2", rechazo.resCodigo)
        Assert.Equal("", token)
    End Sub
End Class
