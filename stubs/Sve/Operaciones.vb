' Stands in for the work behind the SVE operations that the program calls. What is sent is kept in
' memory while the stand-in runs:
' - login gives any user a fresh token (its session keeps the user, company and agency);
' - visarDocumento keeps the document with an attention number n (1, 2, ...) and a provisional
'   number 100000 + n, in state PENDIENTE DE VISACIÓN;
' - the first result query (obtenerResultadoProcesoVisacion) that finds a pending document answers it
'   as it stands and then decides it (FECHA_VISACION is the day of the decision): VISADO, with a
'   customs code tipo-aa-nnnnnn (nnnnnn counting per type and year) and a legalisation number, when
'   its cabecera names numero_interno_usuario and usuario_rut_numero and some part with content
'   follows the cabecera; RECHAZADO, with one cause for each that is missing, otherwise;
' - obtenerCausalesRechazo lists those causes; obtenerDocumentosControlados lists the kept documents,
'   obtenerDocumentosPendientesVisacion those still PENDIENTE DE VISACIÓN, obtenerVentasPendientes
'   those of them of a sales type (201, 202);
'   every query filters on what it asks (empty, 0, 1900-01-01 and 0001-01-01 ask nothing, but an
'   attention or provisional number 0, never handed out, finds nothing; ...Desde/...Hasta bound a range);
' - registering an entry moves each VISADO document that it names to TERMINADO; an exit is kept per
'   origin and item, and the same one is refused a second time;
' - exportarDocumento returns the kept document as SVE lays it out (encabezado with SVE's numbers,
'   fecha_visacion as an XML date, firmantes, then the rest as sent); emisionDocumento returns a PDF
'   of it.
' Query answers are an XML text: <sve><respuesta/><consulta><parametro/></consulta><resultado><row/>,
' whose "row" table is the fifth that DataSet.ReadXml reads, as the callers read it.
Imports System.Globalization
Imports System.Text
Imports <xmlns:prd="java:cl.garsaro.sve.prd.eo">
Imports <xmlns:prf="java:cl.garsaro.sve.prf.eo">

Namespace Sve
    Public Class Resultado
        Public ReadOnly Codigo, Mensaje As String, Retorno As Object
        Public Sub New(codigo As String, mensaje As String, retorno As Object)
            Me.Codigo = codigo : Me.Mensaje = mensaje : Me.Retorno = retorno
        End Sub
    End Class

    Public Class Sesion
        Public ReadOnly Usuario, RutEmpresa, RutAgente, Desde As String
        Public Sub New(login As XElement)
            Usuario = Hijo(login, "usuario")
            RutEmpresa = Rut(login.Elements().FirstOrDefault(Function(e) e.Name.LocalName = "rutEmpresa"), "Nro", "Dv")
            RutAgente = Rut(login.Elements().FirstOrDefault(Function(e) e.Name.LocalName = "rutAgencia"), "Nro", "Dv")
            Desde = Fecha(Date.Now)
        End Sub
    End Class

    Public Class Documento
        Public ReadOnly Xml As XDocument, Fila As XElement, Causas As New List(Of String)

        Public Sub New(xml As XDocument, tipo As String, n As Integer, s As Sesion)
            Me.Xml = xml
            Dim cab = Cabecera
            Fila = <row>
                       <CODIGO/>
                       <ESTADO_ACTUAL><%= Pendiente %></ESTADO_ACTUAL>
                       <NRO_VISACION>0</NRO_VISACION>
                       <FECHA_VISACION/>
                       <NRO_LEGALIZACION/>
                       <NRO_ATENCION><%= n %></NRO_ATENCION>
                       <NRO_PROVISORIO><%= 100000 + n %></NRO_PROVISORIO>
                       <NRO_COMERCIAL><%= Valor(cab, "numero_interno_usuario") %></NRO_COMERCIAL>
                       <TIPO_DOCUMENTO><%= tipo %></TIPO_DOCUMENTO>
                       <FECHA_INGRESO><%= Fecha(Date.Now) %></FECHA_INGRESO>
                       <glosa><%= Valor(cab, "glosa") %></glosa>
                       <PROCEDENCIA_MERCANCIA><%= Valor(cab, "procedencia_codigo") %></PROCEDENCIA_MERCANCIA>
                       <DESTINO_MERCANCIA><%= Valor(cab, "destino_codigo", "ubicacion_destino_codigo") %></DESTINO_MERCANCIA>
                       <VIA_INGRESO><%= Valor(cab, "medio_transporte_codigo") %></VIA_INGRESO>
                       <RUT_COMPRADOR><%= Rut(cab, "comprador_rut_numero", "comprador_rut_dv") %></RUT_COMPRADOR>
                       <NOMBRE_COMPRADOR><%= Valor(cab, "comprador_nombre") %></NOMBRE_COMPRADOR>
                       <RUT_EMPRESA><%= s.RutEmpresa %></RUT_EMPRESA>
                       <RUT_AGENTE><%= s.RutAgente %></RUT_AGENTE>
                       <CUENTA_USUARIO><%= s.Usuario %></CUENTA_USUARIO>
                       <ID_IMPORTACION><%= n %></ID_IMPORTACION>
                   </row>
        End Sub

        Public Function Col(nombre As String) As String
            Return Fila.Element(nombre).Value
        End Function

        ''' <summary>The cabecera of the SVE part (the "sve" element of a file joined with its customs part).</summary>
        Public ReadOnly Property Cabecera As XElement
            Get
                Dim parte = If(Xml.Descendants().FirstOrDefault(Function(e) e.Name.LocalName = "sve"), Xml.Root)
                Return parte.Descendants().FirstOrDefault(Function(e) e.Name.LocalName = "cabecera")
            End Get
        End Property
    End Class

    Public Module Operaciones
        Public Const Pendiente = "PENDIENTE DE VISACIÓN"
        Public ReadOnly Sesiones As New Dictionary(Of String, Sesion)
        Private ReadOnly Documentos As New List(Of Documento)
        Private ReadOnly Salidas As New HashSet(Of String)
        Private ReadOnly Visaciones As New Dictionary(Of String, Integer)
        Private legalizaciones As Integer

        Public ReadOnly Tabla As New Dictionary(Of String, Func(Of XElement, Sesion, Resultado)) From {
            {"/svePerfilesWSN/Sesion/login", AddressOf Login},
            {"/sveProcesosWSN/ProcesarDocumento/visarDocumento", AddressOf Recibir},
            {"/sveProcesosWSN/ProcesarDocumento/obtenerDatosLegalizacion", AddressOf Legalizacion},
            {"/sveConsultasWSN/ConsultasResultadosVisacion/obtenerResultadoProcesoVisacion", AddressOf Resultados},
            {"/sveConsultasWSN/ConsultasResultadosVisacion/obtenerCausalesRechazo", AddressOf Causales},
            {"/sveConsultasWSN/ConsultasBandejas/obtenerDocumentosControlados", Function(c, s) Consulta(c, Hallar(c).Select(Function(d) d.Fila))},
            {"/sveConsultasWSN/ConsultasBandejas/obtenerDocumentosPendientesVisacion", Function(c, s) Consulta(c, Pendientes(c, Function(d) True))},
            {"/sveConsultasWSN/ConsultasBandejas/obtenerVentasPendientes", Function(c, s) Consulta(c, Pendientes(c, Function(d) Ventas.Contains(d.Col("TIPO_DOCUMENTO"))))},
            {"/sveProcesosWSN/OperacionesDocumentos/importarRegistracionEntradaEnUbicacion", AddressOf RegistrarEntrada},
            {"/sveProcesosWSN/OperacionesDocumentos/importarRegistracionSalidaDeUbicacion", AddressOf RegistrarSalida},
            {"/sveProcesosWSN/Emision/exportarDocumento", Function(c, s) Emitir(c, Function(d) Encoding.UTF8.GetBytes(Exportacion(d).ToString()))},
            {"/sveProcesosWSN/Emision/emisionDocumento", Function(c, s) Emitir(c, Function(d) Pdf(d, Hijo(c, "tipoEmision")))}
        }

        ''' <summary>The types of sales documents: note or invoice (201) and sales declaration (202).</summary>
        Private ReadOnly Ventas As String() = {"201", "202"}

        ''' <summary>The numbers that SVE hands out from 1: asking for 0 asks for one never handed out.</summary>
        Private ReadOnly Entregados As String() = {"numeroAtencion", "numeroProvisorio"}

        ''' <summary>Query parameters and the row column each one filters.</summary>
        Private ReadOnly Filtros As New Dictionary(Of String, String) From {
            {"tipoDocumento", "TIPO_DOCUMENTO"}, {"codigoAduanero", "CODIGO"}, {"numeroAtencion", "NRO_ATENCION"},
            {"numeroProvisorio", "NRO_PROVISORIO"}, {"numeroComercial", "NRO_COMERCIAL"}, {"numeroImportacion", "ID_IMPORTACION"},
            {"fechaIngreso", "FECHA_INGRESO"}, {"fechaVisacion", "FECHA_VISACION"}, {"fechaControlado", "FECHA_VISACION"},
            {"glosaDocumento", "glosa"}, {"nombreComprador", "NOMBRE_COMPRADOR"}, {"procedenciaDocumento", "PROCEDENCIA_MERCANCIA"},
            {"destinoDocumento", "DESTINO_MERCANCIA"}, {"codigoDestinoMercancia", "DESTINO_MERCANCIA"}, {"codigoProcedenciaMercancia", "PROCEDENCIA_MERCANCIA"},
            {"viaIngreso", "VIA_INGRESO"}, {"codigoViaIngreso", "VIA_INGRESO"}, {"rutComprador", "RUT_COMPRADOR"},
            {"rutEmpresaUsuaria", "RUT_EMPRESA"}, {"rutAgenteAduana", "RUT_AGENTE"}, {"cuentaUsuario", "CUENTA_USUARIO"}}

        Private Function Login(c As XElement, s As Sesion) As Resultado
            Return Exito(<prf:SesionEO>
                             <prf:CodigoMensaje>0</prf:CodigoMensaje>
                             <prf:Estado>true</prf:Estado>
                             <prf:FechaIngreso><%= s.Desde %></prf:FechaIngreso>
                             <prf:IdUsuario><%= s.Usuario %></prf:IdUsuario>
                             <prf:RutEmpresa><%= c.Elements().Where(Function(e) e.Name.LocalName = "rutEmpresa").Elements() %></prf:RutEmpresa>
                         </prf:SesionEO>)
        End Function

        Private Function Recibir(c As XElement, s As Sesion) As Resultado
            Dim xml As XDocument
            Try
                xml = XDocument.Parse(Hijo(c, "documentoXML"))
            Catch ex As Exception
                Return Falla("Documento XML mal formado: " & ex.Message)
            End Try
            Dim tipo = xml.Descendants().Select(Function(e) CStr(e.Attribute("Type"))).FirstOrDefault(Function(t) t <> "")
            If tipo Is Nothing Then Return Falla("El documento no indica su tipo (Document/@Type)")
            Dim d As New Documento(xml, tipo, Documentos.Count + 1, s)
            Documentos.Add(d)
            Return Exito({<prd:IdProcesoImportacion><%= d.Col("ID_IMPORTACION") %></prd:IdProcesoImportacion>,
                          <prd:RespuestasVisacionEO>
                              <prd:NumeroAtencion><%= d.Col("NRO_ATENCION") %></prd:NumeroAtencion>
                              <prd:NumeroProvisorio><%= d.Col("NRO_PROVISORIO") %></prd:NumeroProvisorio>
                              <prd:ResCodigo>0</prd:ResCodigo>
                              <prd:ResMensaje>Documento recibido para visación</prd:ResMensaje>
                              <prd:ResSeveridad>INFO</prd:ResSeveridad>
                          </prd:RespuestasVisacionEO>})
        End Function

        Private Function Resultados(c As XElement, s As Sesion) As Resultado
            Dim hallados = Hallar(c)
            Dim r = Consulta(c, hallados.Select(Function(d) d.Fila))
            For Each d In hallados.Where(Function(x) x.Col("ESTADO_ACTUAL") = Pendiente)
                Decidir(d)
            Next
            Return r
        End Function

        Private Sub Decidir(d As Documento)
            Dim cab = d.Cabecera
            If cab Is Nothing Then
                d.Causas.Add("El documento no tiene cabecera")
            Else
                d.Causas.AddRange({"numero_interno_usuario", "usuario_rut_numero"}.Where(Function(n) Valor(cab, n) = "").Select(Function(n) "La cabecera no informa " & n))
                If Not cab.ElementsAfterSelf().Any(Function(e) e.HasElements) Then d.Causas.Add("El documento no tiene detalle")
            End If
            Dim f = d.Fila
            f.SetElementValue("FECHA_VISACION", Fecha(Date.Now))
            If d.Causas.Count > 0 Then f.SetElementValue("ESTADO_ACTUAL", "RECHAZADO") : Return
            Dim clave = d.Col("TIPO_DOCUMENTO") & "-" & Date.Now.ToString("yy")
            Visaciones(clave) = If(Visaciones.ContainsKey(clave), Visaciones(clave), 0) + 1
            legalizaciones += 1
            f.SetElementValue("ESTADO_ACTUAL", "VISADO")
            f.SetElementValue("NRO_VISACION", Visaciones(clave))
            f.SetElementValue("CODIGO", clave & "-" & Visaciones(clave).ToString("000000"))
            f.SetElementValue("NRO_LEGALIZACION", legalizaciones)
        End Sub

        ''' <summary>The legalisation of a kept document by its customs code: its number and date once visaed.</summary>
        Private Function Legalizacion(c As XElement, s As Sesion) As Resultado
            Dim codigo = Hijo(c, "codigoLegalizacion")
            Dim d = Documentos.FirstOrDefault(Function(x) x.Col("CODIGO") = codigo AndAlso codigo <> "")
            If d Is Nothing Then Return Falla("Documento " & codigo & " no existe")
            Return Exito({<prd:NumeroLegalizacion><%= d.Col("NRO_LEGALIZACION") %></prd:NumeroLegalizacion>,
                          <prd:FechaLegalizacion><%= d.Col("FECHA_VISACION") %></prd:FechaLegalizacion>,
                          <prd:ResCodigo>0</prd:ResCodigo>, <prd:ResMensaje>Documento legalizado</prd:ResMensaje>, <prd:ResSeveridad>INFO</prd:ResSeveridad>})
        End Function

        Private Function Causales(c As XElement, s As Sesion) As Resultado
            Return Consulta(c, From d In Hallar(c), i In Enumerable.Range(0, d.Causas.Count)
                               Select <row>
                                          <codi_tdoc><%= d.Col("TIPO_DOCUMENTO") %></codi_tdoc>
                                          <crec_codi><%= i + 1 %></crec_codi>
                                          <crmd_fech_crea><%= d.Col("FECHA_VISACION") %></crmd_fech_crea>
                                          <crmd_mens><%= d.Causas(i) %></crmd_mens>
                                          <texto_rechazo><%= d.Causas(i) %></texto_rechazo>
                                          <crmd_nro_item>0</crmd_nro_item>
                                          <mdoc_fech_ing><%= d.Col("FECHA_INGRESO") %></mdoc_fech_ing>
                                          <mdoc_id><%= d.Col("ID_IMPORTACION") %></mdoc_id>
                                          <mdoc_ndoc_usua><%= d.Col("NRO_COMERCIAL") %></mdoc_ndoc_usua>
                                          <nume_prov><%= d.Col("NRO_PROVISORIO") %></nume_prov>
                                          <rut><%= d.Col("RUT_EMPRESA") %></rut>
                                          <usua_id><%= d.Col("CUENTA_USUARIO") %></usua_id>
                                      </row>)
        End Function

        Private Function RegistrarEntrada(c As XElement, s As Sesion) As Resultado
            Dim xml = Leer(c)
            If xml Is Nothing Then Return Falla("Registro XML mal formado")
            Dim eos As New List(Of XElement)
            For Each codigo In xml.Descendants().Where(Function(e) e.Name.LocalName = "codigo_aduanero_documento").Select(Function(e) e.Value.Trim())
                Dim d = Documentos.FirstOrDefault(Function(x) x.Col("CODIGO") = codigo AndAlso codigo <> "")
                Dim texto = If(d Is Nothing, "Documento no existe", If(d.Col("ESTADO_ACTUAL") = "VISADO", "Entrada registrada", "Documento en estado " & d.Col("ESTADO_ACTUAL")))
                Dim ok = texto = "Entrada registrada"
                If ok Then d.Fila.SetElementValue("ESTADO_ACTUAL", "TERMINADO")
                eos.Add(<prd:RespuestaRegistroEntradaUbicacionEO>
                            <prd:CodigoAduaneroDocumento><%= codigo %></prd:CodigoAduaneroDocumento>
                            <prd:CodigoRespuesta><%= If(ok, "0", "1") %></prd:CodigoRespuesta>
                            <prd:SeveridadRespuesta><%= If(ok, "INFO", "ERROR") %></prd:SeveridadRespuesta>
                            <prd:TextoRespuesta><%= texto %></prd:TextoRespuesta>
                        </prd:RespuestaRegistroEntradaUbicacionEO>)
            Next
            Return Exito(eos)
        End Function

        Private Function RegistrarSalida(c As XElement, s As Sesion) As Resultado
            Dim xml = Leer(c)
            If xml Is Nothing Then Return Falla("Registro XML mal formado")
            Dim eos As New List(Of XElement)
            For Each salida In xml.Root.Elements("salida")
                Dim origen = Valor(salida, "ubicacion_origen_codigo")
                For Each bulto In salida.Elements("bulto")
                    Dim cantidad = Valor(bulto, "cantidad_bulto"), peso = Valor(bulto, "peso_bulto")
                    For Each item In bulto.Descendants("item").Select(Function(e) e.Value.Trim())
                        Dim ok = Salidas.Add(origen & "|" & item)
                        eos.Add(<prd:RespuestaRegistroSalidaUbicacionEO>
                                    <%= If(cantidad = "", Nothing, <prd:CantidadBulto><%= CLng(Decimal.Parse(cantidad, CultureInfo.InvariantCulture)) %></prd:CantidadBulto>) %>
                                    <prd:CodigoAduaneroItem><%= item %></prd:CodigoAduaneroItem>
                                    <prd:CodigoRespuesta><%= If(ok, "0", "1") %></prd:CodigoRespuesta>
                                    <prd:CodigoUbicacionOrigen><%= origen %></prd:CodigoUbicacionOrigen>
                                    <%= If(peso = "", Nothing, <prd:PesoBulto><%= peso %></prd:PesoBulto>) %>
                                    <prd:SeveridadRespuesta><%= If(ok, "INFO", "ERROR") %></prd:SeveridadRespuesta>
                                    <prd:TextoRespuesta><%= If(ok, "Salida registrada", "Salida ya registrada") %></prd:TextoRespuesta>
                                    <prd:TipoBultoCodigo><%= Valor(bulto, "tipo_bulto_codigo") %></prd:TipoBultoCodigo>
                                </prd:RespuestaRegistroSalidaUbicacionEO>)
                    Next
                Next
            Next
            Return Exito(eos)
        End Function

        Private Function Emitir(c As XElement, contenido As Func(Of Documento, Byte())) As Resultado
            Dim d = Documentos.FirstOrDefault(Function(x) x.Col("CODIGO") = Hijo(c, "codigoAduaneroDoc") AndAlso x.Col("CODIGO") <> "")
            If d Is Nothing Then Return Falla("Documento no existe: " & Hijo(c, "codigoAduaneroDoc"))
            If Not {"", "1"}.Contains(Hijo(c, "versionDoc")) Then Return Falla("Versión no existe: " & Hijo(c, "versionDoc"))
            Return Exito(Convert.ToBase64String(contenido(d)))
        End Function

        Private ReadOnly Nil As XName = XName.Get("nil", "http://www.w3.org/2001/XMLSchema-instance")

        ''' <summary>The document as exported: encabezado (SVE's numbers, then the cabecera's fields that hold a value or are empty, not nil), firmantes (the company, and the buyer when the cabecera names one), then what followed the cabecera.</summary>
        Private Function Exportacion(d As Documento) As XElement
            Dim cab = d.Cabecera
            Dim encabezado = <encabezado>
                                 <tipo_documento><%= d.Col("TIPO_DOCUMENTO") %></tipo_documento>
                                 <version_documento>1</version_documento>
                                 <codigo_aduanero><%= d.Col("CODIGO") %></codigo_aduanero>
                                 <anio_visacion><%= "20" & d.Col("CODIGO").Split("-"c)(1) %></anio_visacion>
                                 <numero_visacion><%= d.Col("NRO_VISACION") %></numero_visacion>
                                 <numero_atencion><%= d.Col("NRO_ATENCION") %></numero_atencion>
                                 <numero_provisorio><%= d.Col("NRO_PROVISORIO") %></numero_provisorio>
                                 <fecha_visacion><%= Date.ParseExact(d.Col("FECHA_VISACION"), "dd/MM/yyyy HH:mm:ss", CultureInfo.InvariantCulture).ToString("yyyy-MM-dd") %></fecha_visacion>
                                 <estado_nombre><%= d.Col("ESTADO_ACTUAL") %></estado_nombre>
                                 <%= cab.Elements().Where(Function(e) Not e.HasElements AndAlso e.Attribute(Nil) Is Nothing).Select(AddressOf SinNs) %>
                             </encabezado>
            For Each n In {"contrato_deposito_numero", "contrato_deposito_fecha"}.Where(Function(x) encabezado.Element(x) Is Nothing)
                encabezado.Add(New XElement(n))
            Next
            Return <documento ID=<%= "Documento" & d.Col("TIPO_DOCUMENTO") %>>
                       <%= encabezado %>
                       <firmantes>
                           <firmante>
                               <firmante_tipo>USUARIO</firmante_tipo>
                               <firmante_rut_numero><%= Valor(cab, "usuario_rut_numero") %></firmante_rut_numero>
                               <firmante_rut_dv><%= Valor(cab, "usuario_rut_dv") %></firmante_rut_dv>
                               <firmante_nombre><%= d.Col("CUENTA_USUARIO") %></firmante_nombre>
                           </firmante>
                           <%= If(Valor(cab, "comprador_rut_numero") = "", Nothing,
                               <firmante>
                                   <firmante_tipo>COMPRADOR</firmante_tipo>
                                   <firmante_rut_numero><%= Valor(cab, "comprador_rut_numero") %></firmante_rut_numero>
                                   <firmante_rut_dv><%= Valor(cab, "comprador_rut_dv") %></firmante_rut_dv>
                                   <firmante_nombre><%= Valor(cab, "comprador_nombre") %></firmante_nombre>
                               </firmante>) %>
                       </firmantes>
                       <%= cab.ElementsAfterSelf().Select(AddressOf SinNs) %>
                   </documento>
        End Function

        ''' <summary>A one-page PDF that lists the document's row and its cabecera's fields.</summary>
        Private Function Pdf(d As Documento, tipoEmision As String) As Byte()
            Dim lineas = {"SVE - Emision " & tipoEmision & " del documento " & d.Col("CODIGO"), ""}.
                Concat(d.Fila.Elements().Concat(d.Cabecera.Elements().Where(Function(e) Not e.HasElements)).Select(Function(e) e.Name.LocalName & ": " & e.Value))
            Dim texto = "BT /F1 9 Tf 40 805 Td 12 TL" & String.Concat(lineas.Select(Function(l) " (" & l.Replace("\", "\\").Replace("(", "\(").Replace(")", "\)") & ") '")) & " ET"
            Dim objetos = {"<< /Type /Catalog /Pages 2 0 R >>", "<< /Type /Pages /Kids [3 0 R] /Count 1 >>",
                "<< /Type /Page /Parent 2 0 R /MediaBox [0 0 595 842] /Resources << /Font << /F1 4 0 R >> >> /Contents 5 0 R >>",
                "<< /Type /Font /Subtype /Type1 /BaseFont /Helvetica /Encoding /WinAnsiEncoding >>",
                "<< /Length " & Encoding.Latin1.GetByteCount(texto) & " >>" & vbLf & "stream" & vbLf & texto & vbLf & "endstream"}
            Dim sb As New StringBuilder("%PDF-1.4" & vbLf), inicios As New List(Of Integer)
            For i = 0 To objetos.Length - 1
                inicios.Add(sb.Length)
                sb.Append($"{i + 1} 0 obj{vbLf}{objetos(i)}{vbLf}endobj{vbLf}")
            Next
            Dim xref = sb.Length
            sb.Append($"xref{vbLf}0 {objetos.Length + 1}{vbLf}0000000000 65535 f {vbLf}")
            inicios.ForEach(Sub(p) sb.Append(p.ToString("0000000000") & " 00000 n " & vbLf))
            sb.Append($"trailer{vbLf}<< /Size {objetos.Length + 1} /Root 1 0 R >>{vbLf}startxref{vbLf}{xref}{vbLf}%%EOF")
            Return Encoding.Latin1.GetBytes(sb.ToString())
        End Function

        ''' <summary>The kept documents that meet every filter that the request's parameters ask.</summary>
        Private Function Hallar(c As XElement) As List(Of Documento)
            Return Documentos.Where(Function(d) c.Elements().All(Function(p) Cumple(d, p))).ToList()
        End Function

        ''' <summary>The rows of the kept documents still pending approval that meet the filters and the condition.</summary>
        Private Function Pendientes(c As XElement, es As Func(Of Documento, Boolean)) As IEnumerable(Of XElement)
            Return Hallar(c).Where(Function(d) d.Col("ESTADO_ACTUAL") = Pendiente AndAlso es(d)).Select(Function(d) d.Fila)
        End Function

        Private Function Cumple(d As Documento, p As XElement) As Boolean
            Dim nombre = p.Name.LocalName, rango = "", col As String = Nothing
            If nombre.EndsWith("Desde") OrElse nombre.EndsWith("Hasta") Then rango = nombre.Substring(nombre.Length - 5) : nombre = nombre.Substring(0, nombre.Length - 5)
            Dim pedidos = If(p.HasElements, p.Elements(), {p}).Select(Function(x) x.Value.Trim()).Where(Function(x) x <> "" AndAlso (x <> "0" OrElse Entregados.Contains(nombre)) AndAlso Not x.StartsWith("1900-01-01") AndAlso Not x.StartsWith("0001-01-01")).ToList()
            If Not Filtros.TryGetValue(nombre, col) OrElse pedidos.Count = 0 Then Return True
            Dim v = d.Col(col)
            If rango = "" Then Return pedidos.Any(Function(x) Comparar(v, x) = 0)
            Return v <> "" AndAlso Comparar(v, pedidos(0)) * If(rango = "Desde", 1, -1) >= 0
        End Function

        ''' <summary>Compares a row value with an asked one: as days when both are dates, as numbers when both are numbers, else as text.</summary>
        Private Function Comparar(valor As String, pedido As String) As Integer
            Dim f1, f2 As Date, n1, n2 As Decimal, inv = CultureInfo.InvariantCulture
            If Date.TryParseExact(valor, "dd/MM/yyyy HH:mm:ss", inv, DateTimeStyles.None, f1) AndAlso Date.TryParse(pedido, inv, DateTimeStyles.None, f2) Then Return f1.Date.CompareTo(f2.Date)
            If Decimal.TryParse(valor, NumberStyles.Number, inv, n1) AndAlso Decimal.TryParse(pedido, NumberStyles.Number, inv, n2) Then Return n1.CompareTo(n2)
            Return String.Compare(valor, pedido, StringComparison.OrdinalIgnoreCase)
        End Function

        Private Function Consulta(c As XElement, filas As IEnumerable(Of XElement)) As Resultado
            Dim lista = filas.Select(Function(f) New XElement(f)).ToList()
            Return Exito(<sve>
                             <respuesta><resCodigo>0</resCodigo><resMensaje><%= lista.Count %> registros</resMensaje></respuesta>
                             <consulta operacion=<%= c.Name.LocalName %>>
                                 <%= c.Elements().Select(Function(p) <parametro nombre=<%= p.Name.LocalName %>><%= String.Join(" ", If(p.HasElements, p.Elements(), {p}).Select(Function(x) x.Value)) %></parametro>) %>
                             </consulta>
                             <resultado filas=<%= lista.Count %>><%= lista %></resultado>
                         </sve>.ToString(SaveOptions.DisableFormatting))
        End Function

        Private Function Leer(c As XElement) As XDocument
            Try
                Return XDocument.Parse(Hijo(c, "documentoXML"))
            Catch ex As Exception
                Return Nothing
            End Try
        End Function

        Private Function Exito(retorno As Object) As Resultado
            Return New Resultado("0", "Operación realizada", retorno)
        End Function

        Public Function Falla(mensaje As String) As Resultado
            Return New Resultado("1", mensaje, Nothing)
        End Function

        Public Function Hijo(e As XElement, nombre As String) As String
            Return If(e.Elements().FirstOrDefault(Function(x) x.Name.LocalName = nombre)?.Value, "").Trim()
        End Function

        ''' <summary>The first of the named descendants of e that holds a value, or "".</summary>
        Public Function Valor(e As XElement, ParamArray nombres As String()) As String
            If e Is Nothing Then Return ""
            Return If(e.Descendants().FirstOrDefault(Function(x) nombres.Contains(x.Name.LocalName) AndAlso x.Value.Trim() <> "")?.Value.Trim(), "")
        End Function

        Public Function Rut(e As XElement, numero As String, dv As String) As String
            Return If(Valor(e, numero) = "", "", Valor(e, numero) & "-" & Valor(e, dv))
        End Function

        Public Function Fecha(f As Date) As String
            Return f.ToString("dd/MM/yyyy HH:mm:ss", CultureInfo.InvariantCulture)
        End Function

        Private Function SinNs(e As XElement) As XElement
            Return New XElement(e.Name.LocalName, e.Attributes().Where(Function(a) Not a.IsNamespaceDeclaration), e.Nodes().Select(Function(n) If(TypeOf n Is XElement, SinNs(CType(n, XElement)), n)))
        End Function
    End Module
End Namespace
