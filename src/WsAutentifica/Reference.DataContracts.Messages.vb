' Defines the XML message types for a SOAP authentication service: a login call that returns
' session and user data, and a password-change call. The classes marked for XmlSerializer
' (`Respuesta`, `UsuarioLoginEO`, `SesionEO`, `LoginEO`, `loginResponse`, `cambiarContrasenia`)
' describe element content, with each property mapped to a child element in a fixed order. The WCF
' message contracts (`loginRequest`, `loginResponse1`, `cambiarContraseniaRequest`,
' `cambiarContraseniaResponse`) place those objects in the SOAP envelope. A `token` string always
' travels as a header, and the response messages add a `Respuesta` header carrying the outcome. On
' a successful login, data flows through the layers `loginResponse1.loginResponse.return`, then
' `SesionEO` and `UsuarioLoginEO`.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Renvalio.WsAutentifica
    
    ''' <summary>
    ''' Outcome record that the service returns as a SOAP header on both response messages, holding
    ''' a code, a message text and a severity, all as plain strings. The code does not interpret
    ''' these values, so callers must decide which codes count as success.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="java:cl.garsaro.sve.utl.bo")>  _
    Public Class Respuesta
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Each private backing field holds the value behind its public property. The serializer
        ''' reads and writes only the public properties, so the field names never appear on the
        ''' wire.
        ''' </summary>
        Private resCodigoField As String
        
        Private resMensajeField As String
        
        Private resSeveridadField As String
        
        ''' <summary>
        ''' `IsNullable:=true` makes a Nothing value serialize as an empty element marked `xsi:nil`,
        ''' not an omitted element. `Order` fixes the element sequence. XmlSerializer needs `Order`
        ''' on every element member of a type once any member uses it, so a new property must also
        ''' get the next `Order` number.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
        Public Property resCodigo() As String
            Get
                Return Me.resCodigoField
            End Get
            Set
                Me.resCodigoField = value
                ' The string passed here must match the property name exactly, because listeners
                ' compare it to find the changed property. Renaming the property without this
                ' literal leaves bound listeners unaware of the change.
                Me.RaisePropertyChanged("resCodigo")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
        Public Property resMensaje() As String
            Get
                Return Me.resMensajeField
            End Get
            Set
                Me.resMensajeField = value
                Me.RaisePropertyChanged("resMensaje")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=2)>  _
        Public Property resSeveridad() As String
            Get
                Return Me.resSeveridadField
            End Get
            Set
                Me.resSeveridadField = value
                Me.RaisePropertyChanged("resSeveridad")
            End Set
        End Property
        
        ''' <summary>
        ''' `PropertyChanged` is raised by every setter in this class, so data-binding code sees
        ''' each assignment, including assignments made while the serializer fills in a received
        ''' message.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Each class has its own copy of this helper. `RaiseEvent` does nothing when no handler is
        ''' attached, and the helper fires on every set even when the new value equals the old one,
        ''' so listeners should not assume that a real change happened.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' User profile returned by a successful login: personal names, contact mail, profession,
    ''' company details and an identifier object. No `ElementName` is given, so each XML element is
    ''' named after its property (for example `Apellido`), and renaming a property changes the wire
    ''' format.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="java:cl.garsaro.sve.prf.eo")>  _
    Public Class UsuarioLoginEO
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private apellidoField As String
        
        Private direccionEmpresaField As String
        
        ''' <summary>
        ''' A nullable `Date` lets a missing contract date be told apart from a real one. With
        ''' `IsNullable:=true`, Nothing is written as a nil element and a nil element is read back
        ''' as Nothing, not as `Date.MinValue`.
        ''' </summary>
        Private fechaContratoEmpresaField As System.Nullable(Of Date)
        
        Private idUsuarioField As String
        
        Private mailField As String
        
        Private nombreField As String
        
        Private numeroContratoEmpresaField As String
        
        Private profesionField As String
        
        Private razonSocialEmpresaField As String
        
        ''' <summary>
        ''' This nested object is serialized as a child element with its own content. When the
        ''' property is Nothing, the element is still emitted as nil because of the `IsNullable`
        ''' setting below.
        ''' </summary>
        Private rutUsuarioField As RutEO
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
        Public Property Apellido() As String
            Get
                Return Me.apellidoField
            End Get
            Set
                Me.apellidoField = value
                Me.RaisePropertyChanged("Apellido")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
        Public Property DireccionEmpresa() As String
            Get
                Return Me.direccionEmpresaField
            End Get
            Set
                Me.direccionEmpresaField = value
                Me.RaisePropertyChanged("DireccionEmpresa")
            End Set
        End Property
        
        ''' <summary>
        ''' `Order:=2` places this element between `DireccionEmpresa` and `IdUsuario`. Incoming XML
        ''' that arrives in a different sequence may leave later members unset.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=2)>  _
        Public Property FechaContratoEmpresa() As System.Nullable(Of Date)
            Get
                Return Me.fechaContratoEmpresaField
            End Get
            Set
                Me.fechaContratoEmpresaField = value
                Me.RaisePropertyChanged("FechaContratoEmpresa")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=3)>  _
        Public Property IdUsuario() As String
            Get
                Return Me.idUsuarioField
            End Get
            Set
                Me.idUsuarioField = value
                Me.RaisePropertyChanged("IdUsuario")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=4)>  _
        Public Property Mail() As String
            Get
                Return Me.mailField
            End Get
            Set
                Me.mailField = value
                Me.RaisePropertyChanged("Mail")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=5)>  _
        Public Property Nombre() As String
            Get
                Return Me.nombreField
            End Get
            Set
                Me.nombreField = value
                Me.RaisePropertyChanged("Nombre")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=6)>  _
        Public Property NumeroContratoEmpresa() As String
            Get
                Return Me.numeroContratoEmpresaField
            End Get
            Set
                Me.numeroContratoEmpresaField = value
                Me.RaisePropertyChanged("NumeroContratoEmpresa")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=7)>  _
        Public Property Profesion() As String
            Get
                Return Me.profesionField
            End Get
            Set
                Me.profesionField = value
                Me.RaisePropertyChanged("Profesion")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=8)>  _
        Public Property RazonSocialEmpresa() As String
            Get
                Return Me.razonSocialEmpresaField
            End Get
            Set
                Me.razonSocialEmpresaField = value
                Me.RaisePropertyChanged("RazonSocialEmpresa")
            End Set
        End Property
        
        ''' <summary>
        ''' `Order:=9` is the last position in this type, so a property added here would need
        ''' `Order:=10` to keep the sequence unique.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=9)>  _
        Public Property RutUsuario() As RutEO
            Get
                Return Me.rutUsuarioField
            End Get
            Set
                Me.rutUsuarioField = value
                Me.RaisePropertyChanged("RutUsuario")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Session data created at login: a message code, a tri-state status, entry timestamps, the
    ''' user id, two identifier objects and a token string. The status and token are stored as
    ''' received, and nothing in these classes checks or refreshes them.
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
        ''' `Nullable(Of Boolean)` gives three states: True, False, and Nothing when the element is
        ''' nil. Callers should test `HasValue` before reading `Value`, because reading `Value` on
        ''' Nothing throws an `InvalidOperationException`.
        ''' </summary>
        Private estadoField As System.Nullable(Of Boolean)
        
        ''' <summary>
        ''' Both entry timestamps are kept as raw strings, so no date parsing happens during
        ''' deserialization. Any format conversion, and any failure from it, happens in the calling
        ''' code.
        ''' </summary>
        Private fechaIngresoField As String
        
        Private fechaUltimoIngresoField As String
        
        Private idUsuarioField As String
        
        ''' <summary>
        ''' Two separate identifier objects, one for a customs agency and one for a company. Either
        ''' one may arrive as nil and become Nothing.
        ''' </summary>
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
        
        ''' <summary>
        ''' The masked token is a plain string in the session body. It is separate from the `token`
        ''' SOAP header carried by the message contracts below, and nothing in these classes copies
        ''' one into the other.
        ''' </summary>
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
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Container that joins the session record and the user profile into the single value returned
    ''' by the login call. Its element names equal its property names, which here match the nested
    ''' type names.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="java:cl.garsaro.sve.prf.eo")>  _
    Public Class LoginEO
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private sesionEOField As SesionEO
        
        Private usuarioLoginEOField As UsuarioLoginEO
        
        ''' <summary>
        ''' Either part can be nil in the response. Code that reads `SesionEO.TokenMascara` or
        ''' `UsuarioLoginEO.IdUsuario` must check each level for Nothing first.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
        Public Property SesionEO() As SesionEO
            Get
                Return Me.sesionEOField
            End Get
            Set
                Me.sesionEOField = value
                Me.RaisePropertyChanged("SesionEO")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
        Public Property UsuarioLoginEO() As UsuarioLoginEO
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
    ''' Body element of the login response. `AnonymousType:=true` means the serializer treats it as
    ''' an unnamed schema type, so only the element that encloses it gives it a name on the wire.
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
        ''' Unlike the data classes, this element has no `IsNullable`. A Nothing value is therefore
        ''' left out of the XML entirely, and a response without the element deserializes with
        ''' `[return]` left as Nothing.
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
    ''' Outgoing login message. `IsWrapped:=false` puts the body member directly in the SOAP body
    ''' with no extra operation wrapper element, and the `token` field is sent separately as a SOAP
    ''' header.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class loginRequest
        
        ''' <summary>
        ''' The token goes in a SOAP header under its own namespace, not in the body. It is sent
        ''' even when it is Nothing, in the header form that WCF produces for null values.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="cl.garsaro.sve")>  _
        Public token As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://cl/garsaro/sve/prf/wsn", Order:=0)>  _
        Public login As login
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets the header and the body together so that a caller can build the whole message in
        ''' one expression. The parameterless constructor leaves both fields as Nothing until they
        ''' are assigned.
        ''' </summary>
        Public Sub New(ByVal token As String, ByVal login As login)
            MyBase.New
            Me.token = token
            Me.login = login
        End Sub
    End Class
    
    ''' <summary>
    ''' Incoming login message: two SOAP headers (`token` and `respuesta`) and one body element. The
    ''' service can report an error in `respuesta` while the body's `[return]` is Nothing, so
    ''' callers should inspect the header before using the body.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class loginResponse1
        
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="cl.garsaro.sve")>  _
        Public token As String
        
        ''' <summary>
        ''' The outcome header uses the same `Respuesta` type and the same namespace as in the
        ''' password-change response, so one routine can check the outcome of both operations.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="cl.garsaro.sve")>  _
        Public respuesta As Respuesta
        
        ''' <summary>
        ''' Body element whose `[return]` property holds the `LoginEO` with session and user data.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://cl/garsaro/sve/prf/wsn", Order:=0)>  _
        Public loginResponse As loginResponse
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Parameter order follows field declaration order: token, outcome header, body.
        ''' </summary>
        Public Sub New(ByVal token As String, ByVal respuesta As Respuesta, ByVal loginResponse As loginResponse)
            MyBase.New
            Me.token = token
            Me.respuesta = respuesta
            Me.loginResponse = loginResponse
        End Sub
    End Class
    
    ''' <summary>
    ''' Body of the password-change request, holding the current and new password as plain strings.
    ''' Neither element sets `IsNullable`, so a Nothing value is left out of the XML rather than
    ''' sent as nil.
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
        
        ''' <summary>
        ''' `claveActual` is written first (`Order:=0`) and `claveNueva` second (`Order:=1`).
        ''' Swapping the orders would send the two elements in reverse sequence.
        ''' </summary>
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
    ''' Outgoing password-change message, built the same way as `loginRequest`: the session token
    ''' goes in a header and the two passwords go unwrapped in the body.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class cambiarContraseniaRequest
        
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="cl.garsaro.sve")>  _
        Public token As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://cl/garsaro/sve/prf/wsn", Order:=0)>  _
        Public cambiarContrasenia As cambiarContrasenia
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal token As String, ByVal cambiarContrasenia As cambiarContrasenia)
            MyBase.New
            Me.token = token
            Me.cambiarContrasenia = cambiarContrasenia
        End Sub
    End Class
    
    ''' <summary>
    ''' Incoming password-change message, which has no body member at all. The result of the
    ''' operation is carried only by the `respuesta` header, along with the returned token.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class cambiarContraseniaResponse
        
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="cl.garsaro.sve")>  _
        Public token As String
        
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="cl.garsaro.sve")>  _
        Public respuesta As Respuesta
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets both headers at once, in the same order as they are declared.
        ''' </summary>
        Public Sub New(ByVal token As String, ByVal respuesta As Respuesta)
            MyBase.New
            Me.token = token
            Me.respuesta = respuesta
        End Sub
    End Class
End Namespace
