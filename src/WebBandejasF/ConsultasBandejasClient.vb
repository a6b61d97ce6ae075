' Calls the ConsultasBandejas service through a client that inherits channel, endpoint and
' lifetime handling from ClientBase and implements the contract itself, so it can be used wherever
' the contract interface is expected. Each operation has two overloads. The message form passes a
' ready request object straight to the channel. The parameter form builds that request from a
' token and a body, sends it through the message form, and splits the reply into the caller's
' token, the operation's response body and the returned Respuesta. Because each successful reply
' replaces the caller's token, a caller that reuses one variable always sends the token from the
' latest reply.
Namespace Renvalio.WebBandejasF
    
    ''' <summary>
    ''' The debugger steps over this class's members rather than into them, while the ClientBase
    ''' base supplies the channel, its opening and closing, and the endpoint each constructor
    ''' selects.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class ConsultasBandejasClient
        Inherits System.ServiceModel.ClientBase(Of Renvalio.WebBandejasF.ConsultasBandejas)
        Implements Renvalio.WebBandejasF.ConsultasBandejas
        
        ''' <summary>
        ''' Uses the configuration's endpoint for the ConsultasBandejas contract; ClientBase throws
        ''' if the configuration does not offer exactly one such endpoint.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Picks the endpoint element by its name in the configuration, taking both address and
        ''' binding from it.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Keeps the named endpoint's binding and behaviours but sends to remoteAddress instead of
        ''' the configured address; ClientBase parses the string into an EndpointAddress, so a
        ''' malformed address fails here rather than at the first call.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Same as the string overload, but takes an already built EndpointAddress in place of the
        ''' configured address.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Bypasses the configuration file entirely, so the binding and address given in code must
        ''' match what the service expects.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Message-form entry point and the method that implements the contract's
        ''' obtenerVentasPendientes; EditorBrowsable Advanced hides it from IntelliSense by default,
        ''' leaving the parameter-form overload below, which routes through here.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function obtenerVentasPendientes(ByVal request As Renvalio.WebBandejasF.obtenerVentasPendientesRequest) As Renvalio.WebBandejasF.obtenerVentasPendientesResponse1 Implements Renvalio.WebBandejasF.ConsultasBandejas.obtenerVentasPendientes
            ' MyBase.Channel is the proxy ClientBase creates for the contract, so the request
            ' object is sent as built and the reply object comes back as received; any
            ' communication or fault exception reaches the caller without being caught.
            Return MyBase.Channel.obtenerVentasPendientes(request)
        End Function
        
        ''' <summary>
        ''' Parameter-form overload: token is both sent and overwritten with the reply's token,
        ''' obtenerVentasPendientesResponse is output only because its incoming value is never read,
        ''' and the function result is the reply's Respuesta.
        ''' </summary>
        Public Function obtenerVentasPendientes(ByRef token As String, ByVal obtenerVentasPendientes1 As Renvalio.WebBandejasF.obtenerVentasPendientes, ByRef obtenerVentasPendientesResponse As Renvalio.WebBandejasF.obtenerVentasPendientesResponse) As Renvalio.WebBandejasF.Respuesta
            ' A fresh request is built on every call, so nothing from earlier calls carries over
            ' except what the caller passes back in.
            Dim inValue As Renvalio.WebBandejasF.obtenerVentasPendientesRequest = New Renvalio.WebBandejasF.obtenerVentasPendientesRequest()
            ' The caller's current token goes out with the request; for example, a caller holding
            ' token T1 sends T1 here.
            inValue.token = token
            inValue.obtenerVentasPendientes = obtenerVentasPendientes1
            ' Casting Me to the contract interface binds the call to the interface member, which
            ' the message-form overload above implements. If the service call throws, the ByRef
            ' assignments below never run, so the caller's token and response keep their earlier
            ' values.
            Dim retVal As Renvalio.WebBandejasF.obtenerVentasPendientesResponse1 = CType(Me,Renvalio.WebBandejasF.ConsultasBandejas).obtenerVentasPendientes(inValue)
            ' Continuing the example, if the reply carries token T2, the caller's variable now
            ' holds T2 and its next call sends T2; if the reply's token is Nothing, the caller's
            ' token becomes Nothing too.
            token = retVal.token
            ' The operation's data goes back through the ByRef parameter, while the function
            ' result carries only the reply's Respuesta.
            obtenerVentasPendientesResponse = retVal.obtenerVentasPendientesResponse
            Return retVal.respuesta
        End Function
        
        ''' <summary>
        ''' Message-form implementation of consultarBandejaDocumentosRetenidos; as with every
        ''' operation here, it is the only overload that touches the channel, so code added around
        ''' this call covers both overloads.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function consultarBandejaDocumentosRetenidos(ByVal request As Renvalio.WebBandejasF.consultarBandejaDocumentosRetenidosRequest) As Renvalio.WebBandejasF.consultarBandejaDocumentosRetenidosResponse1 Implements Renvalio.WebBandejasF.ConsultasBandejas.consultarBandejaDocumentosRetenidos
            Return MyBase.Channel.consultarBandejaDocumentosRetenidos(request)
        End Function
        
        ''' <summary>
        ''' The trailing 1 keeps the body parameter distinct from the function's own name, which
        ''' inside a VB Function also names the return-value variable; the ByRef response is
        ''' overwritten on return, so any object the caller passed in is dropped.
        ''' </summary>
        Public Function consultarBandejaDocumentosRetenidos(ByRef token As String, ByVal consultarBandejaDocumentosRetenidos1 As Renvalio.WebBandejasF.consultarBandejaDocumentosRetenidos, ByRef consultarBandejaDocumentosRetenidosResponse As Renvalio.WebBandejasF.consultarBandejaDocumentosRetenidosResponse) As Renvalio.WebBandejasF.Respuesta
            Dim inValue As Renvalio.WebBandejasF.consultarBandejaDocumentosRetenidosRequest = New Renvalio.WebBandejasF.consultarBandejaDocumentosRetenidosRequest()
            inValue.token = token
            inValue.consultarBandejaDocumentosRetenidos = consultarBandejaDocumentosRetenidos1
            Dim retVal As Renvalio.WebBandejasF.consultarBandejaDocumentosRetenidosResponse1 = CType(Me,Renvalio.WebBandejasF.ConsultasBandejas).consultarBandejaDocumentosRetenidos(inValue)
            ' If a literal or read-only expression is passed for token, VB binds the ByRef
            ' parameter to a temporary, so this refreshed token is lost.
            token = retVal.token
            consultarBandejaDocumentosRetenidosResponse = retVal.consultarBandejaDocumentosRetenidosResponse
            Return retVal.respuesta
        End Function
        
        ''' <summary>
        ''' Callers that already hold a full request object can use this overload directly; it adds
        ''' nothing around the channel call.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function obtenerVistosBuenosPendientes(ByVal request As Renvalio.WebBandejasF.obtenerVistosBuenosPendientesRequest) As Renvalio.WebBandejasF.obtenerVistosBuenosPendientesResponse1 Implements Renvalio.WebBandejasF.ConsultasBandejas.obtenerVistosBuenosPendientes
            Return MyBase.Channel.obtenerVistosBuenosPendientes(request)
        End Function
        
        Public Function obtenerVistosBuenosPendientes(ByRef token As String, ByVal obtenerVistosBuenosPendientes1 As Renvalio.WebBandejasF.obtenerVistosBuenosPendientes, ByRef obtenerVistosBuenosPendientesResponse As Renvalio.WebBandejasF.obtenerVistosBuenosPendientesResponse) As Renvalio.WebBandejasF.Respuesta
            Dim inValue As Renvalio.WebBandejasF.obtenerVistosBuenosPendientesRequest = New Renvalio.WebBandejasF.obtenerVistosBuenosPendientesRequest()
            inValue.token = token
            inValue.obtenerVistosBuenosPendientes = obtenerVistosBuenosPendientes1
            ' Routing through the interface rather than calling the channel here keeps both
            ' overloads on one path, so a change to the message-form method also affects this one.
            Dim retVal As Renvalio.WebBandejasF.obtenerVistosBuenosPendientesResponse1 = CType(Me,Renvalio.WebBandejasF.ConsultasBandejas).obtenerVistosBuenosPendientes(inValue)
            ' The reply token replaces the caller's: with T1 sent and T2 returned, the caller ends
            ' up holding T2.
            token = retVal.token
            obtenerVistosBuenosPendientesResponse = retVal.obtenerVistosBuenosPendientesResponse
            Return retVal.respuesta
        End Function
        
        ''' <summary>
        ''' obtenerDocumentosBorradores in message form; its Response1 reply is the whole message,
        ''' holding token, respuesta and the obtenerDocumentosBorradoresResponse body that the
        ''' parameter form unpacks.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function obtenerDocumentosBorradores(ByVal request As Renvalio.WebBandejasF.obtenerDocumentosBorradoresRequest) As Renvalio.WebBandejasF.obtenerDocumentosBorradoresResponse1 Implements Renvalio.WebBandejasF.ConsultasBandejas.obtenerDocumentosBorradores
            Return MyBase.Channel.obtenerDocumentosBorradores(request)
        End Function
        
        Public Function obtenerDocumentosBorradores(ByRef token As String, ByVal obtenerDocumentosBorradores1 As Renvalio.WebBandejasF.obtenerDocumentosBorradores, ByRef obtenerDocumentosBorradoresResponse As Renvalio.WebBandejasF.obtenerDocumentosBorradoresResponse) As Renvalio.WebBandejasF.Respuesta
            Dim inValue As Renvalio.WebBandejasF.obtenerDocumentosBorradoresRequest = New Renvalio.WebBandejasF.obtenerDocumentosBorradoresRequest()
            inValue.token = token
            inValue.obtenerDocumentosBorradores = obtenerDocumentosBorradores1
            ' A fault or communication exception escapes from here before the assignments below,
            ' leaving the caller's token and response variables as they were.
            Dim retVal As Renvalio.WebBandejasF.obtenerDocumentosBorradoresResponse1 = CType(Me,Renvalio.WebBandejasF.ConsultasBandejas).obtenerDocumentosBorradores(inValue)
            token = retVal.token
            obtenerDocumentosBorradoresResponse = retVal.obtenerDocumentosBorradoresResponse
            Return retVal.respuesta
        End Function
        
        ''' <summary>
        ''' Message form of obtenerVistosBuenosAutorizados, reached both by direct callers and by
        ''' the parameter form below through the contract interface.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function obtenerVistosBuenosAutorizados(ByVal request As Renvalio.WebBandejasF.obtenerVistosBuenosAutorizadosRequest) As Renvalio.WebBandejasF.obtenerVistosBuenosAutorizadosResponse1 Implements Renvalio.WebBandejasF.ConsultasBandejas.obtenerVistosBuenosAutorizados
            Return MyBase.Channel.obtenerVistosBuenosAutorizados(request)
        End Function
        
        ''' <summary>
        ''' Has the same three-part shape as every parameter-form method here: token in and out,
        ''' body in, response out, with Respuesta as the result.
        ''' </summary>
        Public Function obtenerVistosBuenosAutorizados(ByRef token As String, ByVal obtenerVistosBuenosAutorizados1 As Renvalio.WebBandejasF.obtenerVistosBuenosAutorizados, ByRef obtenerVistosBuenosAutorizadosResponse As Renvalio.WebBandejasF.obtenerVistosBuenosAutorizadosResponse) As Renvalio.WebBandejasF.Respuesta
            Dim inValue As Renvalio.WebBandejasF.obtenerVistosBuenosAutorizadosRequest = New Renvalio.WebBandejasF.obtenerVistosBuenosAutorizadosRequest()
            inValue.token = token
            inValue.obtenerVistosBuenosAutorizados = obtenerVistosBuenosAutorizados1
            Dim retVal As Renvalio.WebBandejasF.obtenerVistosBuenosAutorizadosResponse1 = CType(Me,Renvalio.WebBandejasF.ConsultasBandejas).obtenerVistosBuenosAutorizados(inValue)
            token = retVal.token
            ' The body is assigned from the reply as it arrives, so a reply without one leaves the
            ' caller's variable set to Nothing.
            obtenerVistosBuenosAutorizadosResponse = retVal.obtenerVistosBuenosAutorizadosResponse
            Return retVal.respuesta
        End Function
        
        ''' <summary>
        ''' obtenerComprasRechazadas as the contract sees it; ClientBase opens the channel on the
        ''' first call if it is not already open.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function obtenerComprasRechazadas(ByVal request As Renvalio.WebBandejasF.obtenerComprasRechazadasRequest) As Renvalio.WebBandejasF.obtenerComprasRechazadasResponse1 Implements Renvalio.WebBandejasF.ConsultasBandejas.obtenerComprasRechazadas
            Return MyBase.Channel.obtenerComprasRechazadas(request)
        End Function
        
        ''' <summary>
        ''' Because token is in and out, a caller running several operations in a row can pass one
        ''' token variable to each and always send the newest token.
        ''' </summary>
        Public Function obtenerComprasRechazadas(ByRef token As String, ByVal obtenerComprasRechazadas1 As Renvalio.WebBandejasF.obtenerComprasRechazadas, ByRef obtenerComprasRechazadasResponse As Renvalio.WebBandejasF.obtenerComprasRechazadasResponse) As Renvalio.WebBandejasF.Respuesta
            Dim inValue As Renvalio.WebBandejasF.obtenerComprasRechazadasRequest = New Renvalio.WebBandejasF.obtenerComprasRechazadasRequest()
            inValue.token = token
            ' The body argument goes into the request as it is; this method neither inspects nor
            ' validates it.
            inValue.obtenerComprasRechazadas = obtenerComprasRechazadas1
            Dim retVal As Renvalio.WebBandejasF.obtenerComprasRechazadasResponse1 = CType(Me,Renvalio.WebBandejasF.ConsultasBandejas).obtenerComprasRechazadas(inValue)
            token = retVal.token
            obtenerComprasRechazadasResponse = retVal.obtenerComprasRechazadasResponse
            Return retVal.respuesta
        End Function
        
        ''' <summary>
        ''' Message form of obtenerDocumentosTerminados; exceptions from the channel are not caught
        ''' anywhere in this class.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function obtenerDocumentosTerminados(ByVal request As Renvalio.WebBandejasF.obtenerDocumentosTerminadosRequest) As Renvalio.WebBandejasF.obtenerDocumentosTerminadosResponse1 Implements Renvalio.WebBandejasF.ConsultasBandejas.obtenerDocumentosTerminados
            Return MyBase.Channel.obtenerDocumentosTerminados(request)
        End Function
        
        Public Function obtenerDocumentosTerminados(ByRef token As String, ByVal obtenerDocumentosTerminados1 As Renvalio.WebBandejasF.obtenerDocumentosTerminados, ByRef obtenerDocumentosTerminadosResponse As Renvalio.WebBandejasF.obtenerDocumentosTerminadosResponse) As Renvalio.WebBandejasF.Respuesta
            Dim inValue As Renvalio.WebBandejasF.obtenerDocumentosTerminadosRequest = New Renvalio.WebBandejasF.obtenerDocumentosTerminadosRequest()
            ' The token is read from the caller before the call and written back only after a
            ' reply arrives, so between those points the caller's variable still holds the old
            ' value.
            inValue.token = token
            inValue.obtenerDocumentosTerminados = obtenerDocumentosTerminados1
            Dim retVal As Renvalio.WebBandejasF.obtenerDocumentosTerminadosResponse1 = CType(Me,Renvalio.WebBandejasF.ConsultasBandejas).obtenerDocumentosTerminados(inValue)
            token = retVal.token
            ' The response body goes out through the ByRef parameter, and the function result
            ' carries the reply's Respuesta instead.
            obtenerDocumentosTerminadosResponse = retVal.obtenerDocumentosTerminadosResponse
            Return retVal.respuesta
        End Function
        
        ''' <summary>
        ''' obtenerDocumentosVisados in message form; the request passed here is sent exactly as
        ''' built, including its token field.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function obtenerDocumentosVisados(ByVal request As Renvalio.WebBandejasF.obtenerDocumentosVisadosRequest) As Renvalio.WebBandejasF.obtenerDocumentosVisadosResponse1 Implements Renvalio.WebBandejasF.ConsultasBandejas.obtenerDocumentosVisados
            Return MyBase.Channel.obtenerDocumentosVisados(request)
        End Function
        
        Public Function obtenerDocumentosVisados(ByRef token As String, ByVal obtenerDocumentosVisados1 As Renvalio.WebBandejasF.obtenerDocumentosVisados, ByRef obtenerDocumentosVisadosResponse As Renvalio.WebBandejasF.obtenerDocumentosVisadosResponse) As Renvalio.WebBandejasF.Respuesta
            ' Each call gets its own request instance, so separate calls never share a request
            ' object.
            Dim inValue As Renvalio.WebBandejasF.obtenerDocumentosVisadosRequest = New Renvalio.WebBandejasF.obtenerDocumentosVisadosRequest()
            inValue.token = token
            inValue.obtenerDocumentosVisados = obtenerDocumentosVisados1
            Dim retVal As Renvalio.WebBandejasF.obtenerDocumentosVisadosResponse1 = CType(Me,Renvalio.WebBandejasF.ConsultasBandejas).obtenerDocumentosVisados(inValue)
            ' A caller that sent T1 and got T2 back now holds T2; if the reply repeats T1, the
            ' variable ends up as T1 again.
            token = retVal.token
            obtenerDocumentosVisadosResponse = retVal.obtenerDocumentosVisadosResponse
            Return retVal.respuesta
        End Function
        
        ''' <summary>
        ''' Message form of consultarBandejaDocumentosConExcepciones; the parameter form relies on
        ''' this being the method that implements the contract member.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function consultarBandejaDocumentosConExcepciones(ByVal request As Renvalio.WebBandejasF.consultarBandejaDocumentosConExcepcionesRequest) As Renvalio.WebBandejasF.consultarBandejaDocumentosConExcepcionesResponse1 Implements Renvalio.WebBandejasF.ConsultasBandejas.consultarBandejaDocumentosConExcepciones
            Return MyBase.Channel.consultarBandejaDocumentosConExcepciones(request)
        End Function
        
        Public Function consultarBandejaDocumentosConExcepciones(ByRef token As String, ByVal consultarBandejaDocumentosConExcepciones1 As Renvalio.WebBandejasF.consultarBandejaDocumentosConExcepciones, ByRef consultarBandejaDocumentosConExcepcionesResponse As Renvalio.WebBandejasF.consultarBandejaDocumentosConExcepcionesResponse) As Renvalio.WebBandejasF.Respuesta
            Dim inValue As Renvalio.WebBandejasF.consultarBandejaDocumentosConExcepcionesRequest = New Renvalio.WebBandejasF.consultarBandejaDocumentosConExcepcionesRequest()
            inValue.token = token
            inValue.consultarBandejaDocumentosConExcepciones = consultarBandejaDocumentosConExcepciones1
            ' The CType to ConsultasBandejas makes the call bind to the contract member, which is
            ' the message-form method above.
            Dim retVal As Renvalio.WebBandejasF.consultarBandejaDocumentosConExcepcionesResponse1 = CType(Me,Renvalio.WebBandejasF.ConsultasBandejas).consultarBandejaDocumentosConExcepciones(inValue)
            token = retVal.token
            consultarBandejaDocumentosConExcepcionesResponse = retVal.consultarBandejaDocumentosConExcepcionesResponse
            ' The result is the reply's Respuesta, kept apart from the operation data returned
            ' through the ByRef parameter.
            Return retVal.respuesta
        End Function
        
        ''' <summary>
        ''' obtenerComprasFirmar as sent over the channel; the returned Response1 keeps token,
        ''' respuesta and body together, whereas the parameter form splits them.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function obtenerComprasFirmar(ByVal request As Renvalio.WebBandejasF.obtenerComprasFirmarRequest) As Renvalio.WebBandejasF.obtenerComprasFirmarResponse1 Implements Renvalio.WebBandejasF.ConsultasBandejas.obtenerComprasFirmar
            Return MyBase.Channel.obtenerComprasFirmar(request)
        End Function
        
        ''' <summary>
        ''' Splits the reply three ways: the refreshed token into token, the body into
        ''' obtenerComprasFirmarResponse and the Respuesta as the result.
        ''' </summary>
        Public Function obtenerComprasFirmar(ByRef token As String, ByVal obtenerComprasFirmar1 As Renvalio.WebBandejasF.obtenerComprasFirmar, ByRef obtenerComprasFirmarResponse As Renvalio.WebBandejasF.obtenerComprasFirmarResponse) As Renvalio.WebBandejasF.Respuesta
            Dim inValue As Renvalio.WebBandejasF.obtenerComprasFirmarRequest = New Renvalio.WebBandejasF.obtenerComprasFirmarRequest()
            inValue.token = token
            inValue.obtenerComprasFirmar = obtenerComprasFirmar1
            Dim retVal As Renvalio.WebBandejasF.obtenerComprasFirmarResponse1 = CType(Me,Renvalio.WebBandejasF.ConsultasBandejas).obtenerComprasFirmar(inValue)
            token = retVal.token
            obtenerComprasFirmarResponse = retVal.obtenerComprasFirmarResponse
            Return retVal.respuesta
        End Function
        
        ''' <summary>
        ''' Message form of obtenerVistosBuenosRechazados; neither this method nor its parameter
        ''' form changes the body between caller and channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function obtenerVistosBuenosRechazados(ByVal request As Renvalio.WebBandejasF.obtenerVistosBuenosRechazadosRequest) As Renvalio.WebBandejasF.obtenerVistosBuenosRechazadosResponse1 Implements Renvalio.WebBandejasF.ConsultasBandejas.obtenerVistosBuenosRechazados
            Return MyBase.Channel.obtenerVistosBuenosRechazados(request)
        End Function
        
        Public Function obtenerVistosBuenosRechazados(ByRef token As String, ByVal obtenerVistosBuenosRechazados1 As Renvalio.WebBandejasF.obtenerVistosBuenosRechazados, ByRef obtenerVistosBuenosRechazadosResponse As Renvalio.WebBandejasF.obtenerVistosBuenosRechazadosResponse) As Renvalio.WebBandejasF.Respuesta
            ' The new request starts with its default members, and this overload fills in only
            ' token and the body.
            Dim inValue As Renvalio.WebBandejasF.obtenerVistosBuenosRechazadosRequest = New Renvalio.WebBandejasF.obtenerVistosBuenosRechazadosRequest()
            inValue.token = token
            inValue.obtenerVistosBuenosRechazados = obtenerVistosBuenosRechazados1
            Dim retVal As Renvalio.WebBandejasF.obtenerVistosBuenosRechazadosResponse1 = CType(Me,Renvalio.WebBandejasF.ConsultasBandejas).obtenerVistosBuenosRechazados(inValue)
            ' The token is written back before the body, but both assignments run only after a
            ' reply; on an exception neither runs.
            token = retVal.token
            obtenerVistosBuenosRechazadosResponse = retVal.obtenerVistosBuenosRechazadosResponse
            Return retVal.respuesta
        End Function
        
        ''' <summary>
        ''' obtenerVentasRechazadas in message form, taking and returning the full message objects.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function obtenerVentasRechazadas(ByVal request As Renvalio.WebBandejasF.obtenerVentasRechazadasRequest) As Renvalio.WebBandejasF.obtenerVentasRechazadasResponse1 Implements Renvalio.WebBandejasF.ConsultasBandejas.obtenerVentasRechazadas
            Return MyBase.Channel.obtenerVentasRechazadas(request)
        End Function
        
        ''' <summary>
        ''' The caller's token must already be set, because whatever it holds, including Nothing, is
        ''' sent as it is.
        ''' </summary>
        Public Function obtenerVentasRechazadas(ByRef token As String, ByVal obtenerVentasRechazadas1 As Renvalio.WebBandejasF.obtenerVentasRechazadas, ByRef obtenerVentasRechazadasResponse As Renvalio.WebBandejasF.obtenerVentasRechazadasResponse) As Renvalio.WebBandejasF.Respuesta
            Dim inValue As Renvalio.WebBandejasF.obtenerVentasRechazadasRequest = New Renvalio.WebBandejasF.obtenerVentasRechazadasRequest()
            inValue.token = token
            inValue.obtenerVentasRechazadas = obtenerVentasRechazadas1
            Dim retVal As Renvalio.WebBandejasF.obtenerVentasRechazadasResponse1 = CType(Me,Renvalio.WebBandejasF.ConsultasBandejas).obtenerVentasRechazadas(inValue)
            token = retVal.token
            ' Overwrites whatever value the caller's variable held on entry.
            obtenerVentasRechazadasResponse = retVal.obtenerVentasRechazadasResponse
            Return retVal.respuesta
        End Function
        
        ''' <summary>
        ''' Message form of obtenerDocumentosControlados; MyBase.Channel is typed as the contract,
        ''' so this forwards to the remote operation of the same name.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function obtenerDocumentosControlados(ByVal request As Renvalio.WebBandejasF.obtenerDocumentosControladosRequest) As Renvalio.WebBandejasF.obtenerDocumentosControladosResponse1 Implements Renvalio.WebBandejasF.ConsultasBandejas.obtenerDocumentosControlados
            Return MyBase.Channel.obtenerDocumentosControlados(request)
        End Function
        
        Public Function obtenerDocumentosControlados(ByRef token As String, ByVal obtenerDocumentosControlados1 As Renvalio.WebBandejasF.obtenerDocumentosControlados, ByRef obtenerDocumentosControladosResponse As Renvalio.WebBandejasF.obtenerDocumentosControladosResponse) As Renvalio.WebBandejasF.Respuesta
            Dim inValue As Renvalio.WebBandejasF.obtenerDocumentosControladosRequest = New Renvalio.WebBandejasF.obtenerDocumentosControladosRequest()
            inValue.token = token
            inValue.obtenerDocumentosControlados = obtenerDocumentosControlados1
            ' Goes through the message-form overload, so the request built above is exactly what
            ' reaches the service.
            Dim retVal As Renvalio.WebBandejasF.obtenerDocumentosControladosResponse1 = CType(Me,Renvalio.WebBandejasF.ConsultasBandejas).obtenerDocumentosControlados(inValue)
            ' Example: sending token T1 and receiving T2 leaves T2 in the caller's variable for
            ' its next call.
            token = retVal.token
            obtenerDocumentosControladosResponse = retVal.obtenerDocumentosControladosResponse
            Return retVal.respuesta
        End Function
        
        ''' <summary>
        ''' consultarBandejaPersonalizada in message form; the request's token and body are whatever
        ''' the caller set on it.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function consultarBandejaPersonalizada(ByVal request As Renvalio.WebBandejasF.consultarBandejaPersonalizadaRequest) As Renvalio.WebBandejasF.consultarBandejaPersonalizadaResponse1 Implements Renvalio.WebBandejasF.ConsultasBandejas.consultarBandejaPersonalizada
            Return MyBase.Channel.consultarBandejaPersonalizada(request)
        End Function
        
        ''' <summary>
        ''' Uses the same in-out token and output response as the other parameter forms, with the
        ''' consultarBandejaPersonalizada object as the body that is sent.
        ''' </summary>
        Public Function consultarBandejaPersonalizada(ByRef token As String, ByVal consultarBandejaPersonalizada1 As Renvalio.WebBandejasF.consultarBandejaPersonalizada, ByRef consultarBandejaPersonalizadaResponse As Renvalio.WebBandejasF.consultarBandejaPersonalizadaResponse) As Renvalio.WebBandejasF.Respuesta
            Dim inValue As Renvalio.WebBandejasF.consultarBandejaPersonalizadaRequest = New Renvalio.WebBandejasF.consultarBandejaPersonalizadaRequest()
            inValue.token = token
            inValue.consultarBandejaPersonalizada = consultarBandejaPersonalizada1
            Dim retVal As Renvalio.WebBandejasF.consultarBandejaPersonalizadaResponse1 = CType(Me,Renvalio.WebBandejasF.ConsultasBandejas).consultarBandejaPersonalizada(inValue)
            token = retVal.token
            consultarBandejaPersonalizadaResponse = retVal.consultarBandejaPersonalizadaResponse
            ' The reply's Respuesta is the only value returned directly.
            Return retVal.respuesta
        End Function
        
        ''' <summary>
        ''' Message form of obtenerDocumentosEliminados; once the channel has faulted, this and
        ''' every later call on the client fail, whichever overload is used.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function obtenerDocumentosEliminados(ByVal request As Renvalio.WebBandejasF.obtenerDocumentosEliminadosRequest) As Renvalio.WebBandejasF.obtenerDocumentosEliminadosResponse1 Implements Renvalio.WebBandejasF.ConsultasBandejas.obtenerDocumentosEliminados
            Return MyBase.Channel.obtenerDocumentosEliminados(request)
        End Function
        
        Public Function obtenerDocumentosEliminados(ByRef token As String, ByVal obtenerDocumentosEliminados1 As Renvalio.WebBandejasF.obtenerDocumentosEliminados, ByRef obtenerDocumentosEliminadosResponse As Renvalio.WebBandejasF.obtenerDocumentosEliminadosResponse) As Renvalio.WebBandejasF.Respuesta
            Dim inValue As Renvalio.WebBandejasF.obtenerDocumentosEliminadosRequest = New Renvalio.WebBandejasF.obtenerDocumentosEliminadosRequest()
            inValue.token = token
            inValue.obtenerDocumentosEliminados = obtenerDocumentosEliminados1
            ' The cast keeps this call on the contract member, so both overloads share one channel
            ' path.
            Dim retVal As Renvalio.WebBandejasF.obtenerDocumentosEliminadosResponse1 = CType(Me,Renvalio.WebBandejasF.ConsultasBandejas).obtenerDocumentosEliminados(inValue)
            token = retVal.token
            ' A reply body of Nothing is passed on to the caller unchanged.
            obtenerDocumentosEliminadosResponse = retVal.obtenerDocumentosEliminadosResponse
            Return retVal.respuesta
        End Function
        
        ''' <summary>
        ''' obtenerPendientesCertificacion exactly as the channel exposes it, with no handling
        ''' before or after the call.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function obtenerPendientesCertificacion(ByVal request As Renvalio.WebBandejasF.obtenerPendientesCertificacionRequest) As Renvalio.WebBandejasF.obtenerPendientesCertificacionResponse1 Implements Renvalio.WebBandejasF.ConsultasBandejas.obtenerPendientesCertificacion
            Return MyBase.Channel.obtenerPendientesCertificacion(request)
        End Function
        
        ''' <summary>
        ''' Callers that keep one token variable across calls hold the latest token after each
        ''' successful call.
        ''' </summary>
        Public Function obtenerPendientesCertificacion(ByRef token As String, ByVal obtenerPendientesCertificacion1 As Renvalio.WebBandejasF.obtenerPendientesCertificacion, ByRef obtenerPendientesCertificacionResponse As Renvalio.WebBandejasF.obtenerPendientesCertificacionResponse) As Renvalio.WebBandejasF.Respuesta
            Dim inValue As Renvalio.WebBandejasF.obtenerPendientesCertificacionRequest = New Renvalio.WebBandejasF.obtenerPendientesCertificacionRequest()
            inValue.token = token
            ' The body is attached without inspection.
            inValue.obtenerPendientesCertificacion = obtenerPendientesCertificacion1
            Dim retVal As Renvalio.WebBandejasF.obtenerPendientesCertificacionResponse1 = CType(Me,Renvalio.WebBandejasF.ConsultasBandejas).obtenerPendientesCertificacion(inValue)
            token = retVal.token
            obtenerPendientesCertificacionResponse = retVal.obtenerPendientesCertificacionResponse
            Return retVal.respuesta
        End Function
        
        ''' <summary>
        ''' Message form of obtenerDocumentosPendientesVisacion; the reply object is returned as
        ''' received from the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function obtenerDocumentosPendientesVisacion(ByVal request As Renvalio.WebBandejasF.obtenerDocumentosPendientesVisacionRequest) As Renvalio.WebBandejasF.obtenerDocumentosPendientesVisacionResponse1 Implements Renvalio.WebBandejasF.ConsultasBandejas.obtenerDocumentosPendientesVisacion
            Return MyBase.Channel.obtenerDocumentosPendientesVisacion(request)
        End Function
        
        Public Function obtenerDocumentosPendientesVisacion(ByRef token As String, ByVal obtenerDocumentosPendientesVisacion1 As Renvalio.WebBandejasF.obtenerDocumentosPendientesVisacion, ByRef obtenerDocumentosPendientesVisacionResponse As Renvalio.WebBandejasF.obtenerDocumentosPendientesVisacionResponse) As Renvalio.WebBandejasF.Respuesta
            ' The parameter form creates its own request here on every call and never reuses one.
            Dim inValue As Renvalio.WebBandejasF.obtenerDocumentosPendientesVisacionRequest = New Renvalio.WebBandejasF.obtenerDocumentosPendientesVisacionRequest()
            inValue.token = token
            inValue.obtenerDocumentosPendientesVisacion = obtenerDocumentosPendientesVisacion1
            Dim retVal As Renvalio.WebBandejasF.obtenerDocumentosPendientesVisacionResponse1 = CType(Me,Renvalio.WebBandejasF.ConsultasBandejas).obtenerDocumentosPendientesVisacion(inValue)
            token = retVal.token
            ' The response body from the reply replaces whatever the caller's variable held.
            obtenerDocumentosPendientesVisacionResponse = retVal.obtenerDocumentosPendientesVisacionResponse
            Return retVal.respuesta
        End Function
        
        ''' <summary>
        ''' Used by the parameter form below; calling it directly lets a caller keep the whole
        ''' reply, including its token, in one object.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function obtenerDocumentosPendientesFirma(ByVal request As Renvalio.WebBandejasF.obtenerDocumentosPendientesFirmaRequest) As Renvalio.WebBandejasF.obtenerDocumentosPendientesFirmaResponse1 Implements Renvalio.WebBandejasF.ConsultasBandejas.obtenerDocumentosPendientesFirma
            Return MyBase.Channel.obtenerDocumentosPendientesFirma(request)
        End Function
        
        Public Function obtenerDocumentosPendientesFirma(ByRef token As String, ByVal obtenerDocumentosPendientesFirma1 As Renvalio.WebBandejasF.obtenerDocumentosPendientesFirma, ByRef obtenerDocumentosPendientesFirmaResponse As Renvalio.WebBandejasF.obtenerDocumentosPendientesFirmaResponse) As Renvalio.WebBandejasF.Respuesta
            Dim inValue As Renvalio.WebBandejasF.obtenerDocumentosPendientesFirmaRequest = New Renvalio.WebBandejasF.obtenerDocumentosPendientesFirmaRequest()
            inValue.token = token
            inValue.obtenerDocumentosPendientesFirma = obtenerDocumentosPendientesFirma1
            ' Like every operation in this class, the request reaches the service only through the
            ' message-form method.
            Dim retVal As Renvalio.WebBandejasF.obtenerDocumentosPendientesFirmaResponse1 = CType(Me,Renvalio.WebBandejasF.ConsultasBandejas).obtenerDocumentosPendientesFirma(inValue)
            ' Example: token T1 goes in, the reply carries T2, and the caller now holds T2.
            token = retVal.token
            obtenerDocumentosPendientesFirmaResponse = retVal.obtenerDocumentosPendientesFirmaResponse
            Return retVal.respuesta
        End Function
        
        ''' <summary>
        ''' Message form of obtenerDocumentosRechazados, the last operation of the contract in this
        ''' class.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function obtenerDocumentosRechazados(ByVal request As Renvalio.WebBandejasF.obtenerDocumentosRechazadosRequest) As Renvalio.WebBandejasF.obtenerDocumentosRechazadosResponse1 Implements Renvalio.WebBandejasF.ConsultasBandejas.obtenerDocumentosRechazados
            Return MyBase.Channel.obtenerDocumentosRechazados(request)
        End Function
        
        ''' <summary>
        ''' Follows the same steps as every other parameter form: build the request, call through
        ''' the contract, then hand back token, body and Respuesta.
        ''' </summary>
        Public Function obtenerDocumentosRechazados(ByRef token As String, ByVal obtenerDocumentosRechazados1 As Renvalio.WebBandejasF.obtenerDocumentosRechazados, ByRef obtenerDocumentosRechazadosResponse As Renvalio.WebBandejasF.obtenerDocumentosRechazadosResponse) As Renvalio.WebBandejasF.Respuesta
            Dim inValue As Renvalio.WebBandejasF.obtenerDocumentosRechazadosRequest = New Renvalio.WebBandejasF.obtenerDocumentosRechazadosRequest()
            inValue.token = token
            inValue.obtenerDocumentosRechazados = obtenerDocumentosRechazados1
            Dim retVal As Renvalio.WebBandejasF.obtenerDocumentosRechazadosResponse1 = CType(Me,Renvalio.WebBandejasF.ConsultasBandejas).obtenerDocumentosRechazados(inValue)
            token = retVal.token
            obtenerDocumentosRechazadosResponse = retVal.obtenerDocumentosRechazadosResponse
            ' The caller reads the reply's Respuesta from the result and the body through the
            ' ByRef parameter.
            Return retVal.respuesta
        End Function
    End Class
    
End Namespace
