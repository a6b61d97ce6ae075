Imports System.Net
Imports System.Xml.Linq
Imports Renvalio

Public Class ProxyTests
    ''' <summary>
    ''' Namespace of the visarDocumento body elements, used to find documentXML in the request.
    ''' </summary>
    Private Shared ReadOnly Prd As XNamespace = "http://cl/garsaro/sve/prd/wsn"
    ''' <summary>
    ''' Namespace of the token header, used to find the token the client sent.
    ''' </summary>
    Private Shared ReadOnly Sve As XNamespace = "cl.garsaro.sve"

    ' visarDocumento through the client configured by app.config's "WSEnviaravisar" endpoint, answered by a
    ' listener on 127.0.0.1 with a SOAP 1.1 envelope: the token, document and answer must all cross.
    <Fact>
    Public Sub VisarDocumentoIdaYVuelta()
        ' Port 0 lets the system pick a free port. The listener is stopped at once so that
        ' HttpListener can bind to that port.
        Dim libre As New Sockets.TcpListener(IPAddress.Loopback, 0)
        libre.Start()
        Dim puerto As Integer = CType(libre.LocalEndpoint, IPEndPoint).Port
        libre.Stop()
        ' The canned reply sets header token T2 and resCodigo 0, and its body carries
        ' NumeroAtencion 77 and NumeroProvisorio 88.
        Dim respuesta As String = "<s:Envelope xmlns:s=""http://schemas.xmlsoap.org/soap/envelope/""><s:Header>" &
            "<token xmlns=""cl.garsaro.sve"">T2</token><respuesta xmlns=""cl.garsaro.sve""><resCodigo xmlns=""java:cl.garsaro.sve.utl.bo"">0</resCodigo>" &
            "<resMensaje xmlns=""java:cl.garsaro.sve.utl.bo"">OK</resMensaje></respuesta></s:Header><s:Body>" &
            "<visarDocumentoResponse xmlns=""http://cl/garsaro/sve/prd/wsn""><return><IdProcesoImportacion xmlns=""java:cl.garsaro.sve.prd.eo"">5</IdProcesoImportacion>" &
            "<RespuestasVisacionEO xmlns=""java:cl.garsaro.sve.prd.eo""><NumeroAtencion>77</NumeroAtencion><NumeroProvisorio>88</NumeroProvisorio>" &
            "<ResCodigo>0</ResCodigo><ResMensaje>Recibido</ResMensaje></RespuestasVisacionEO></return></visarDocumentoResponse></s:Body></s:Envelope>"
        Using escucha As New HttpListener()
            escucha.Prefixes.Add("http://127.0.0.1:" & puerto & "/")
            escucha.Start()
            Dim pedido As XDocument = Nothing, ruta As String = Nothing
            ' The server handles exactly one request. It records the path and the parsed body,
            ' then writes the canned reply.
            Dim servidor = Threading.Tasks.Task.Run(Sub()
                                                        Dim c = escucha.GetContext()
                                                        ruta = c.Request.Url.AbsolutePath
                                                        pedido = XDocument.Load(c.Request.InputStream)
                                                        Dim b = Text.Encoding.UTF8.GetBytes(respuesta)
                                                        c.Response.ContentType = "text/xml; charset=utf-8"
                                                        c.Response.OutputStream.Write(b, 0, b.Length)
                                                        c.Response.Close()
                                                    End Sub)
            ' The endpoint name chooses the binding from the configuration, and the explicit
            ' address points the client at the local port.
            Dim cliente As New WSEnviaravisar.ProcesarDocumentoClient("WSEnviaravisar", "http://127.0.0.1:" & puerto & "/sveProcesosWSN/ProcesarDocumento")
            Dim token As String = "T1"
            Dim cuerpo As WSEnviaravisar.visarDocumentoResponse = Nothing
            ' token is passed by reference, so the T2 in the reply header overwrites the T1 that
            ' was sent. cuerpo receives the response body.
            Dim r = cliente.visarDocumento(token, New WSEnviaravisar.visarDocumento With {.documentoXML = "<Documents/>"}, cuerpo)
            ' Waiting for the server task makes sure ruta and pedido have been written before they
            ' are read.
            Assert.True(servidor.Wait(10000))
            Assert.Equal("/sveProcesosWSN/ProcesarDocumento", ruta)
            Assert.Equal("T1", pedido.Descendants(Sve + "token").Single().Value)
            Assert.Equal("<Documents/>", pedido.Descendants(Prd + "visarDocumento").Elements(Prd + "documentoXML").Single().Value)
            Assert.Equal("T2", token)
            Assert.Equal("0", r.resCodigo)
            Assert.Equal(77L, cuerpo.return.RespuestasVisacionEO(0).NumeroAtencion)
            Assert.Equal(88L, cuerpo.return.RespuestasVisacionEO(0).NumeroProvisorio)
        End Using
    End Sub
End Class
