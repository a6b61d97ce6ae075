' Holds the XML data types and SOAP message contracts for a session service with three operations
' (login, cambiarContrasenia and cerrarSesion), plus a WCF client that calls them. Each operation
' pairs a request message class with a response message class. Headers carry a token string, and
' responses also carry a respuesta header, while the body carries the XML-serialized payload
' classes. SesionClient gives each operation two overloads. One passes message objects straight to
' the channel. The other builds the request from plain arguments, calls the first through the
' interface, and unpacks headers and body into ByRef parameters and the return value. Every
' property setter in the data classes raises PropertyChanged, so bound views see each assignment.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Renvalio.WSAutentificaPiloto
    
    ''' <summary>
    ''' XmlSerializer writes these eight elements in the fixed Order 0 to 7, and the service's
    ''' schema expects that sequence, so new properties must take new Order values rather than shift
    ''' existing ones. Because IsNullable is true, a property left as Nothing is written as an
    ''' element marked xsi:nil instead of being omitted.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="java:cl.garsaro.sve.prf.eo")>  _
    Public Class SesionEO
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private codigoMensajeField As String
        
        ''' <summary>
        ''' Nullable so that a nil or absent Estado element reads back as Nothing, which stays
        ''' distinct from an explicit False.
        ''' </summary>
        Private estadoField As System.Nullable(Of Boolean)
        
        ''' <summary>
        ''' Dates are kept as raw strings. Nothing here parses them, so whatever text the service
        ''' sends passes through unchanged, and callers must parse it themselves.
        ''' </summary>
        Private fechaIngresoField As String
        
        Private fechaUltimoIngresoField As String
        
        Private idUsuarioField As String
        
        Private rutAgenciaAduanaField As RutEO
        
        Private rutEmpresaField As RutEO
        
        Private tokenMascaraField As String
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
        Public Property CodigoMensaje() As String
            Get
                Return Me.codigoMensajeField
            End Get
            Set
                Me.codigoMensajeField = value
                ' There is no equality check before raising the event, so assigning the same value
                ' again still notifies listeners. The same holds in every setter in this file.
                Me.RaisePropertyChanged("CodigoMensaje")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
        Public Property Estado() As System.Nullable(Of Boolean)
            Get
                Return Me.estadoField
            End Get
            Set
                Me.estadoField = value
                Me.RaisePropertyChanged("Estado")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=2)>  _
        Public Property FechaIngreso() As String
            Get
                Return Me.fechaIngresoField
            End Get
            Set
                Me.fechaIngresoField = value
                Me.RaisePropertyChanged("FechaIngreso")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=3)>  _
        Public Property FechaUltimoIngreso() As String
            Get
                Return Me.fechaUltimoIngresoField
            End Get
            Set
                Me.fechaUltimoIngresoField = value
                Me.RaisePropertyChanged("FechaUltimoIngreso")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=4)>  _
        Public Property IdUsuario() As String
            Get
                Return Me.idUsuarioField
            End Get
            Set
                Me.idUsuarioField = value
                Me.RaisePropertyChanged("IdUsuario")
            End Set
        End Property
        
        ''' <summary>
        ''' Nested complex value. With IsNullable set, a missing agency is sent as a nil element,
        ''' not dropped.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=5)>  _
        Public Property RutAgenciaAduana() As RutEO
            Get
                Return Me.rutAgenciaAduanaField
            End Get
            Set
                Me.rutAgenciaAduanaField = value
                Me.RaisePropertyChanged("RutAgenciaAduana")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=6)>  _
        Public Property RutEmpresa() As RutEO
            Get
                Return Me.rutEmpresaField
            End Get
            Set
                Me.rutEmpresaField = value
                Me.RaisePropertyChanged("RutEmpresa")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=7)>  _
        Public Property TokenMascara() As String
            Get
                Return Me.tokenMascaraField
            End Get
            Set
                Me.tokenMascaraField = value
                Me.RaisePropertyChanged("TokenMascara")
            End Set
        End Property
        
        ''' <summary>
        ''' In Visual Basic, RaiseEvent does nothing when no handler is attached, so
        ''' RaisePropertyChanged needs no null check before raising.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected so derived classes can notify too. The name passed must match the property
        ''' name exactly, or data bindings will not refresh the right member.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Combines a SesionEO and a UsuarioLoginEO into one result. The login operation returns it
    ''' inside loginResponse.return, and both parts may come back nil.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="java:cl.garsaro.sve.prf.eo")>  _
    Public Class LoginEO
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Both fields stay Nothing until the deserializer or a caller assigns them, so readers of
        ''' a login result must check each for Nothing.
        ''' </summary>
        Private sesionEOField As Renvalio.WSAutentificaPiloto.SesionEO
        
        Private usuarioLoginEOField As Renvalio.WSAutentificaPiloto.UsuarioLoginEO
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
        Public Property SesionEO() As Renvalio.WSAutentificaPiloto.SesionEO
            Get
                Return Me.sesionEOField
            End Get
            Set
                Me.sesionEOField = value
                Me.RaisePropertyChanged("SesionEO")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
        Public Property UsuarioLoginEO() As Renvalio.WSAutentificaPiloto.UsuarioLoginEO
            Get
                Return Me.usuarioLoginEOField
            End Get
            Set
                Me.usuarioLoginEOField = value
                Me.RaisePropertyChanged("UsuarioLoginEO")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' AnonymousType means this class has no named schema type of its own. It only describes the
    ''' content of the body element of the login reply.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://cl/garsaro/sve/prf/wsn")>  _
    Public Class loginResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private returnField As LoginEO
        
        ''' <summary>
        ''' No IsNullable here, so a Nothing value is omitted from the XML rather than written as
        ''' nil. The brackets escape the Visual Basic keyword return, and the notification below
        ''' uses that same lowercase name.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property [return]() As LoginEO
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
    ''' IsWrapped false puts the login body member directly in the SOAP body with no extra wrapper
    ''' element. The token field travels separately as a SOAP header in its own namespace.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class loginRequest
        
        ''' <summary>
        ''' Sent as a SOAP header, not in the body. The convenience login overload copies the
        ''' caller's ByRef token in here.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="cl.garsaro.sve")>  _
        Public token As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://cl/garsaro/sve/prf/wsn", Order:=0)>  _
        Public login As Renvalio.WSAutentificaPiloto.login
        
        ''' <summary>
        ''' The parameterless constructor is what SesionClient's convenience overloads use; they
        ''' fill the public fields afterwards.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal token As String, ByVal login As Renvalio.WSAutentificaPiloto.login)
            MyBase.New
            Me.token = token
            Me.login = login
        End Sub
    End Class
    
    ''' <summary>
    ''' The suffix 1 keeps this message class apart from the loginResponse body type it contains.
    ''' The reply carries two headers, token and respuesta, plus one body element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class loginResponse1
        
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="cl.garsaro.sve")>  _
        Public token As String
        
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="cl.garsaro.sve")>  _
        Public respuesta As Renvalio.WSAutentificaPiloto.Respuesta
        
        ''' <summary>
        ''' Body element of the reply. Its return property holds the LoginEO with session and user
        ''' data.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://cl/garsaro/sve/prf/wsn", Order:=0)>  _
        Public loginResponse As Renvalio.WSAutentificaPiloto.loginResponse
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal token As String, ByVal respuesta As Renvalio.WSAutentificaPiloto.Respuesta, ByVal loginResponse As Renvalio.WSAutentificaPiloto.loginResponse)
            MyBase.New
            Me.token = token
            Me.respuesta = respuesta
            Me.loginResponse = loginResponse
        End Sub
    End Class
    
    ''' <summary>
    ''' Body payload for a password change. claveActual is always serialized before claveNueva
    ''' because of their Order values.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://cl/garsaro/sve/prf/wsn")>  _
    Public Class cambiarContrasenia
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private claveActualField As String
        
        Private claveNuevaField As String
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property claveActual() As String
            Get
                Return Me.claveActualField
            End Get
            Set
                Me.claveActualField = value
                Me.RaisePropertyChanged("claveActual")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property claveNueva() As String
            Get
                Return Me.claveNuevaField
            End Get
            Set
                Me.claveNuevaField = value
                Me.RaisePropertyChanged("claveNueva")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Same unwrapped shape as loginRequest: the token goes in a header and the cambiarContrasenia
    ''' payload forms the body.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class cambiarContraseniaRequest
        
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="cl.garsaro.sve")>  _
        Public token As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://cl/garsaro/sve/prf/wsn", Order:=0)>  _
        Public cambiarContrasenia As Renvalio.WSAutentificaPiloto.cambiarContrasenia
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal token As String, ByVal cambiarContrasenia As Renvalio.WSAutentificaPiloto.cambiarContrasenia)
            MyBase.New
            Me.token = token
            Me.cambiarContrasenia = cambiarContrasenia
        End Sub
    End Class
    
    ''' <summary>
    ''' Has no body member. The whole result of a password change comes back in the token and
    ''' respuesta headers.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class cambiarContraseniaResponse
        
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="cl.garsaro.sve")>  _
        Public token As String
        
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="cl.garsaro.sve")>  _
        Public respuesta As Renvalio.WSAutentificaPiloto.Respuesta
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal token As String, ByVal respuesta As Renvalio.WSAutentificaPiloto.Respuesta)
            MyBase.New
            Me.token = token
            Me.respuesta = respuesta
        End Sub
    End Class
    
    ''' <summary>
    ''' Body content of the cerrarSesion reply. Its single return element holds a RespuestaEO,
    ''' omitted when Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://cl/garsaro/sve/prf/wsn")>  _
    Public Class cerrarSesionResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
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
    ''' Unlike the other two requests, this one is wrapped in a cerrarSesion body element and has no
    ''' header at all. The session token travels as a body element named tokenSesion.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="cerrarSesion", WrapperNamespace:="http://cl/garsaro/sve/prf/wsn", IsWrapped:=true)>  _
    Public Class cerrarSesionRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://cl/garsaro/sve/prf/wsn", Order:=0)>  _
        Public tokenSesion As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal tokenSesion As String)
            MyBase.New
            Me.tokenSesion = tokenSesion
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply for cerrarSesion, with the same two headers as the other replies plus the wrapped
    ''' cerrarSesionResponse body.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class cerrarSesionResponse1
        
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="cl.garsaro.sve")>  _
        Public token As String
        
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="cl.garsaro.sve")>  _
        Public respuesta As Renvalio.WSAutentificaPiloto.Respuesta
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://cl/garsaro/sve/prf/wsn", Order:=0)>  _
        Public cerrarSesionResponse As Renvalio.WSAutentificaPiloto.cerrarSesionResponse
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal token As String, ByVal respuesta As Renvalio.WSAutentificaPiloto.Respuesta, ByVal cerrarSesionResponse As Renvalio.WSAutentificaPiloto.cerrarSesionResponse)
            MyBase.New
            Me.token = token
            Me.respuesta = respuesta
            Me.cerrarSesionResponse = cerrarSesionResponse
        End Sub
    End Class
    
    ''' <summary>
    ''' ClientBase creates and owns the channel to the Sesion contract, so each instance must be
    ''' closed, or aborted after a fault, by its user. The constructors only choose how the endpoint
    ''' is found and pass straight to ClientBase.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class SesionClient
        Inherits System.ServiceModel.ClientBase(Of Renvalio.WSAutentificaPiloto.Sesion)
        Implements Renvalio.WSAutentificaPiloto.Sesion
        
        ''' <summary>
        ''' Reads the endpoint for the Sesion contract from application configuration. ClientBase
        ''' throws if it cannot pick a single matching endpoint.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Uses the binding from the named configuration entry but sends to remoteAddress instead
        ''' of the configured address.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Takes the binding and address in code, so no configuration entry is needed.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Message-level overload that implements the interface. It is marked Advanced so editors
        ''' hide it in favor of the plainer overload below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function login(ByVal request As Renvalio.WSAutentificaPiloto.loginRequest) As Renvalio.WSAutentificaPiloto.loginResponse1 Implements Renvalio.WSAutentificaPiloto.Sesion.login
            Return MyBase.Channel.login(request)
        End Function
        
        ''' <summary>
        ''' Convenience overload. token is ByRef because it goes out in the request header and is
        ''' then overwritten with the token header of the reply. For example, if the caller passes
        ''' "A" and the service answers with "B", the caller's variable holds "B" afterwards. The
        ''' body comes back through loginResponse, and the respuesta header is the function result.
        ''' </summary>
        Public Function login(ByRef token As String, ByVal login1 As Renvalio.WSAutentificaPiloto.login, <System.Runtime.InteropServices.OutAttribute()> ByRef loginResponse As Renvalio.WSAutentificaPiloto.loginResponse) As Renvalio.WSAutentificaPiloto.Respuesta
            Dim inValue As Renvalio.WSAutentificaPiloto.loginRequest = New Renvalio.WSAutentificaPiloto.loginRequest()
            inValue.token = token
            inValue.login = login1
            ' Casting to the Sesion interface sends the call to the message-level implementation
            ' above, which forwards it to the channel. It does not recurse into this overload.
            Dim retVal As Renvalio.WSAutentificaPiloto.loginResponse1 = CType(Me,Renvalio.WSAutentificaPiloto.Sesion).login(inValue)
            ' Overwrites the caller's token unconditionally, so the value it held before the call
            ' is lost even if the reply carries a different or empty token.
            token = retVal.token
            loginResponse = retVal.loginResponse
            Return retVal.respuesta
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function cambiarContrasenia(ByVal request As Renvalio.WSAutentificaPiloto.cambiarContraseniaRequest) As Renvalio.WSAutentificaPiloto.cambiarContraseniaResponse Implements Renvalio.WSAutentificaPiloto.Sesion.cambiarContrasenia
            ' Forwards the request message unchanged to the channel and returns the reply as
            ' received.
            Return MyBase.Channel.cambiarContrasenia(request)
        End Function
        
        ''' <summary>
        ''' Same round trip for the token as in login. Because the reply has no body, only the token
        ''' and the respuesta header come back.
        ''' </summary>
        Public Function cambiarContrasenia(ByRef token As String, ByVal cambiarContrasenia1 As Renvalio.WSAutentificaPiloto.cambiarContrasenia) As Renvalio.WSAutentificaPiloto.Respuesta
            Dim inValue As Renvalio.WSAutentificaPiloto.cambiarContraseniaRequest = New Renvalio.WSAutentificaPiloto.cambiarContraseniaRequest()
            inValue.token = token
            inValue.cambiarContrasenia = cambiarContrasenia1
            ' Goes through the interface implementation, so this call reaches the channel.
            Dim retVal As Renvalio.WSAutentificaPiloto.cambiarContraseniaResponse = CType(Me,Renvalio.WSAutentificaPiloto.Sesion).cambiarContrasenia(inValue)
            token = retVal.token
            Return retVal.respuesta
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function cerrarSesion(ByVal request As Renvalio.WSAutentificaPiloto.cerrarSesionRequest) As Renvalio.WSAutentificaPiloto.cerrarSesionResponse1 Implements Renvalio.WSAutentificaPiloto.Sesion.cerrarSesion
            ' Forwards to the channel. The request here has no header, and the session token sits
            ' inside the wrapped body.
            Return MyBase.Channel.cerrarSesion(request)
        End Function
        
        ''' <summary>
        ''' The shape differs from the other overloads. tokenSesion is passed by value as a body
        ''' element, the respuesta header and the body come back through ByRef parameters, and the
        ''' function result is the token header of the reply.
        ''' </summary>
        Public Function cerrarSesion(ByVal tokenSesion As String, <System.Runtime.InteropServices.OutAttribute()> ByRef respuesta As Renvalio.WSAutentificaPiloto.Respuesta, <System.Runtime.InteropServices.OutAttribute()> ByRef cerrarSesionResponse As Renvalio.WSAutentificaPiloto.cerrarSesionResponse) As String
            Dim inValue As Renvalio.WSAutentificaPiloto.cerrarSesionRequest = New Renvalio.WSAutentificaPiloto.cerrarSesionRequest()
            inValue.tokenSesion = tokenSesion
            ' Goes through the interface implementation so the request is sent on the channel.
            Dim retVal As Renvalio.WSAutentificaPiloto.cerrarSesionResponse1 = CType(Me,Renvalio.WSAutentificaPiloto.Sesion).cerrarSesion(inValue)
            respuesta = retVal.respuesta
            cerrarSesionResponse = retVal.cerrarSesionResponse
            ' Returns the reply's token header rather than respuesta, so callers that expect the
            ' login-style return value will get a string instead.
            Return retVal.token
        End Function
    End Class
End Namespace
