' Stands in for the zone's SVE web services. One HTTP server on 127.0.0.1:8089 reads each SOAP 1.1
' request as the program's proxies send it (a token header from cl.garsaro.sve and one body element
' named after the operation) and answers with the envelope they read: the token and respuesta
' headers and an <operacionResponse><return> body. Operations are looked up by address and name in
' Operaciones.Tabla; any other is answered with a SOAP fault.
Imports System.Net
Imports System.Text
Imports <xmlns:s="http://schemas.xmlsoap.org/soap/envelope/">
Imports <xmlns:sve="cl.garsaro.sve">
Imports <xmlns:bo="java:cl.garsaro.sve.utl.bo">

Namespace Sve
    Module Servidor
        Sub Main(args As String())
            Dim escucha As New HttpListener()
            escucha.Prefixes.Add(If(args.FirstOrDefault(), "http://127.0.0.1:8089/"))
            escucha.Start()
            Console.WriteLine("SVE en " & escucha.Prefixes.First())
            Do
                Dim c = escucha.GetContext()
                Threading.ThreadPool.QueueUserWorkItem(Sub() Servir(c))
            Loop
        End Sub

        ' Each request on its own thread, so that a client slow to send its body holds up no other;
        ' the operations themselves run one at a time.
        Private Sub Servir(c As HttpListenerContext)
            Try
                Atender(c)
            Catch ex As Exception
                Console.WriteLine(ex)
                c.Response.StatusCode = 500
            End Try
            c.Response.Close()
        End Sub

        Private Sub Atender(c As HttpListenerContext)
            If c.Request.HttpMethod <> "POST" Then c.Response.StatusCode = 405 : Return
            Dim pedido = XDocument.Load(c.Request.InputStream)
            SyncLock Sesiones
                Atender(c, pedido)
            End SyncLock
        End Sub

        Private Sub Atender(c As HttpListenerContext, pedido As XDocument)
            Dim cuerpo = pedido.Root.<s:Body>.Elements().First()
            Dim op = cuerpo.Name.LocalName
            Dim token = If(pedido.Root.<s:Header>.<sve:token>.Value, "").Trim()
            Dim manejador As Func(Of XElement, Sesion, Resultado) = Nothing
            Dim sesion As Sesion = Nothing
            Dim r As Resultado
            Console.WriteLine(Date.Now.ToString("s") & " " & c.Request.Url.AbsolutePath & " " & op)
            If Not Tabla.TryGetValue(c.Request.Url.AbsolutePath & "/" & op, manejador) Then
                Responder(c, 500, <s:Fault><faultcode>s:Client</faultcode><faultstring>Operación no disponible: <%= op %></faultstring></s:Fault>)
                Return
            ElseIf op = "login" Then
                sesion = New Sesion(cuerpo)
                token = If(sesion.Usuario = "", "", Guid.NewGuid().ToString("N"))
                If token <> "" Then Sesiones(token) = sesion
                r = If(token = "", Falla("Usuario no informado"), manejador(cuerpo, sesion))
            ElseIf Not Sesiones.TryGetValue(token, sesion) Then
                token = ""
                r = New Resultado("2", "Token de sesión no válido o no informado", Nothing)
            Else
                r = manejador(cuerpo, sesion)
            End If
            Dim ns = cuerpo.Name.Namespace
            Responder(c, 200, New XElement(ns + (op & "Response"), If(r.Retorno Is Nothing, Nothing, New XElement(ns + "return", r.Retorno))),
                      <sve:token><%= token %></sve:token>,
                      <sve:respuesta>
                          <bo:resCodigo><%= r.Codigo %></bo:resCodigo>
                          <bo:resMensaje><%= r.Mensaje %></bo:resMensaje>
                          <bo:resSeveridad><%= If(r.Codigo = "0", "INFO", "ERROR") %></bo:resSeveridad>
                      </sve:respuesta>)
        End Sub

        Private Sub Responder(c As HttpListenerContext, estado As Integer, cuerpo As XElement, ParamArray cabeceras As XElement())
            Dim sobre = <s:Envelope><s:Header><%= cabeceras %></s:Header><s:Body><%= cuerpo %></s:Body></s:Envelope>
            Dim b = New UTF8Encoding(False).GetBytes(sobre.ToString(SaveOptions.DisableFormatting))
            c.Response.StatusCode = estado
            c.Response.KeepAlive = False
            c.Response.ContentType = "text/xml; charset=utf-8"
            c.Response.ContentLength64 = b.Length
            c.Response.OutputStream.Write(b, 0, b.Length)
        End Sub
    End Module
End Namespace
