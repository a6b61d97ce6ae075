' Defines the message classes for the cerrarSesion operation and SesionClient, which calls the
' Sesion service contract through a WCF ClientBase channel. Each operation has two methods. One
' takes the request message class as is and passes it to the channel. The other builds that
' request from plain arguments, sends it through the first by casting to Sesion, and unpacks the
' reply's token, respuesta and body into ByRef arguments or the return value. A token therefore
' goes out with a request and comes back in the reply.
Imports System.ServiceModel
Imports System.Xml.Serialization

Namespace Renvalio.WsAutentifica

    ''' <summary>
    ''' The XML body of the cerrarSesion reply. Its single return element holds a RespuestaEO from
    ''' this namespace.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://cl/garsaro/sve/prf/wsn")>  _
    Public Class cerrarSesionResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' RespuestaEO resolves within Renvalio.WsAutentifica. The like-named class in
        ''' Renvalio.WSAutentificaPiloto is a separate type and cannot be assigned here.
        ''' </summary>
        Private returnField As RespuestaEO

        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property [return]() As RespuestaEO
            Get
                Return Me.returnField
            End Get
            Set
                Me.returnField = value
                Me.RaisePropertyChanged("return")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' IsWrapped:=true puts tokenSesion inside a cerrarSesion wrapper element in the message body.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="cerrarSesion", WrapperNamespace:="http://cl/garsaro/sve/prf/wsn", IsWrapped:=true)>  _
    Public Class cerrarSesionRequest

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://cl/garsaro/sve/prf/wsn", Order:=0)>  _
        Public tokenSesion As String

        ''' <summary>
        ''' A parameterless constructor lets WCF create the message when it is received. The second
        ''' constructor is a shortcut for setting tokenSesion.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal tokenSesion As String)
            MyBase.New
            Me.tokenSesion = tokenSesion
        End Sub
    End Class

    ''' <summary>
    ''' IsWrapped:=false means the body holds the cerrarSesionResponse element directly. The 1
    ''' suffix keeps this name distinct from the data class.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class cerrarSesionResponse1

        ''' <summary>
        ''' token and respuesta arrive as SOAP headers in their own namespace, not in the body. The
        ''' cerrarSesion overload that takes plain arguments reads them here.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="cl.garsaro.sve")>  _
        Public token As String

        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="cl.garsaro.sve")>  _
        Public respuesta As Renvalio.WsAutentifica.Respuesta

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://cl/garsaro/sve/prf/wsn", Order:=0)>  _
        Public cerrarSesionResponse As Renvalio.WsAutentifica.cerrarSesionResponse

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal token As String, ByVal respuesta As Renvalio.WsAutentifica.Respuesta, ByVal cerrarSesionResponse As Renvalio.WsAutentifica.cerrarSesionResponse)
            MyBase.New
            Me.token = token
            Me.respuesta = respuesta
            Me.cerrarSesionResponse = cerrarSesionResponse
        End Sub
    End Class

    ''' <summary>
    ''' ClientBase opens the channel to the Sesion contract. The caller owns the client instance,
    ''' and Close or Abort on it releases the connection.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class SesionClient
        Inherits System.ServiceModel.ClientBase(Of Renvalio.WsAutentifica.Sesion)
        Implements Renvalio.WsAutentifica.Sesion

        ''' <summary>
        ''' Uses the default endpoint for the contract from the application configuration.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' These overloads pick a named endpoint from configuration. The ones with remoteAddress
        ''' replace that endpoint's address.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub

        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub

        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub

        ''' <summary>
        ''' Needs no configuration at all. The caller supplies both the binding and the address.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function login(ByVal request As Renvalio.WsAutentifica.loginRequest) As Renvalio.WsAutentifica.loginResponse1 Implements Renvalio.WsAutentifica.Sesion.login
            ' MyBase.Channel is the WCF proxy, so this call sends a message and waits for the
            ' reply.
            Return MyBase.Channel.login(request)
        End Function

        ''' <summary>
        ''' token goes in by value and is overwritten with the token from the reply, so the caller's
        ''' variable always ends up holding the server's latest token. loginResponse is an Out
        ''' argument filled from the reply body, and the method returns the respuesta from the
        ''' reply.
        ''' </summary>
        Public Function login(ByRef token As String, ByVal login1 As Renvalio.WsAutentifica.login, <System.Runtime.InteropServices.Out()> ByRef loginResponse As Renvalio.WsAutentifica.loginResponse) As Renvalio.WsAutentifica.Respuesta
            Dim inValue As Renvalio.WsAutentifica.loginRequest = New Renvalio.WsAutentifica.loginRequest()
            inValue.token = token
            inValue.login = login1
            ' The cast to Sesion calls the overload that takes the request message, which sends it
            ' through the channel.
            Dim retVal As Renvalio.WsAutentifica.loginResponse1 = CType(Me, Renvalio.WsAutentifica.Sesion).login(inValue)
            token = retVal.token
            loginResponse = retVal.loginResponse
            Return retVal.respuesta
        End Function

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function cambiarContrasenia(ByVal request As Renvalio.WsAutentifica.cambiarContraseniaRequest) As Renvalio.WsAutentifica.cambiarContraseniaResponse Implements Renvalio.WsAutentifica.Sesion.cambiarContrasenia
            Return MyBase.Channel.cambiarContrasenia(request)
        End Function

        ''' <summary>
        ''' Follows the same pattern as login: token is sent and then replaced by the reply's token,
        ''' and the reply's respuesta is returned. The reply object has no other value that this
        ''' method reads.
        ''' </summary>
        Public Function cambiarContrasenia(ByRef token As String, ByVal cambiarContrasenia1 As Renvalio.WsAutentifica.cambiarContrasenia) As Renvalio.WsAutentifica.Respuesta
            Dim inValue As Renvalio.WsAutentifica.cambiarContraseniaRequest = New Renvalio.WsAutentifica.cambiarContraseniaRequest()
            inValue.token = token
            inValue.cambiarContrasenia = cambiarContrasenia1
            Dim retVal As Renvalio.WsAutentifica.cambiarContraseniaResponse = CType(Me, Renvalio.WsAutentifica.Sesion).cambiarContrasenia(inValue)
            token = retVal.token
            Return retVal.respuesta
        End Function

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function cerrarSesion(ByVal request As Renvalio.WsAutentifica.cerrarSesionRequest) As Renvalio.WsAutentifica.cerrarSesionResponse1 Implements Renvalio.WsAutentifica.Sesion.cerrarSesion
            Return MyBase.Channel.cerrarSesion(request)
        End Function

        ''' <summary>
        ''' Unlike login, tokenSesion is passed by value and goes in the request body. The token
        ''' that comes back is the function result. For example, cerrarSesion("t", r, b) sends
        ''' tokenSesion "t", sets r from the respuesta header and b from the body, and returns the
        ''' token header.
        ''' </summary>
        Public Function cerrarSesion(ByVal tokenSesion As String, <System.Runtime.InteropServices.Out()> ByRef respuesta As Renvalio.WsAutentifica.Respuesta, <System.Runtime.InteropServices.Out()> ByRef cerrarSesionResponse As Renvalio.WsAutentifica.cerrarSesionResponse) As String
            Dim inValue As Renvalio.WsAutentifica.cerrarSesionRequest = New Renvalio.WsAutentifica.cerrarSesionRequest()
            inValue.tokenSesion = tokenSesion
            Dim retVal As Renvalio.WsAutentifica.cerrarSesionResponse1 = CType(Me, Renvalio.WsAutentifica.Sesion).cerrarSesion(inValue)
            respuesta = retVal.respuesta
            cerrarSesionResponse = retVal.cerrarSesionResponse
            Return retVal.token
        End Function
    End Class
End Namespace
