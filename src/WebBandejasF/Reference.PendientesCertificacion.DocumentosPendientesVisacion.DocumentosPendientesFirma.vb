' Describes the SOAP messages for three queries to one service: pending certifications, documents
' pending visación and documents pending signature. Each of the three request classes pairs a
' token sent as a SOAP header with a single body object. The two reply envelope classes read the
' token and a Respuesta object from headers, and the body object in each holds one return string.
' The filter classes only store values and raise PropertyChanged on each set. XmlSerializer turns
' them into body XML whose element names and order come from the property names and Order values.
' A caller fills a filter, wraps it with the token in the matching request, and reads the return
' string from the reply body.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Renvalio.WebBandejasF
    
    ''' <summary>
    ''' Body content of the certification reply. AnonymousType:=true keeps it out of the schema as a
    ''' named type, so its XML element name comes from the member that holds it,
    ''' obtenerPendientesCertificacionResponse in the envelope class below.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.33440"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://cl/garsaro/sve/cns/wsn")>  _
    Public Class obtenerPendientesCertificacionResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Backing store for [return]; it stays Nothing when the reply carries no return element.
        ''' </summary>
        Private returnField As String
        
        ''' <summary>
        ''' The brackets let the keyword Return serve as a property name, and XmlSerializer uses
        ''' that name, so the element read is return in the body namespace. The result arrives as
        ''' one string, and nothing in this class parses it further.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property [return]() As String
            Get
                Return Me.returnField
            End Get
            Set
                Me.returnField = value
                ' The event fires on every assignment, including when XmlSerializer fills the
                ' object while reading a reply and when the new value equals the old one.
                Me.RaisePropertyChanged("return")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' RaiseEvent does nothing when no handler is attached, so setters behave the same on
        ''' objects nobody is watching. Handlers see only the literal name passed here, so it must
        ''' match the property name for binding code to react.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Request envelope for the certification query. With IsWrapped:=false the body member is
    ''' written directly as the child of the SOAP Body, with no extra operation wrapper element
    ''' around it.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class obtenerPendientesCertificacionRequest
        
        ''' <summary>
        ''' The token travels as a SOAP header in the cl.garsaro.sve namespace, which differs from the
        ''' body's namespace. Changing that namespace or moving the token into the body means the
        ''' service no longer finds it where it looks.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="cl.garsaro.sve")>  _
        Public token As String
        
        ''' <summary>
        ''' Serialized as element obtenerPendientesCertificacion, taken from this field name, in the
        ''' body namespace; renaming the field renames the element the service receives.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://cl/garsaro/sve/cns/wsn", Order:=0)>  _
        Public obtenerPendientesCertificacion As obtenerPendientesCertificacion
        
        ''' <summary>
        ''' Leaves token and body Nothing, to be set through the public fields before the message is
        ''' sent.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores both arguments unchanged with no checks, so a Nothing token or body passes
        ''' straight into the message.
        ''' </summary>
        Public Sub New(ByVal token As String, ByVal obtenerPendientesCertificacion As obtenerPendientesCertificacion)
            MyBase.New
            Me.token = token
            Me.obtenerPendientesCertificacion = obtenerPendientesCertificacion
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply envelope for the certification query: two headers in the cl.garsaro.sve namespace plus
    ''' the body object. The suffix 1 separates this envelope from the body type
    ''' obtenerPendientesCertificacionResponse, which has the same base name.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class obtenerPendientesCertificacionResponse1
        
        ''' <summary>
        ''' Token header read from the reply; nothing here compares it with the token that was sent.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="cl.garsaro.sve")>  _
        Public token As String
        
        ''' <summary>
        ''' Read from a SOAP header rather than the body, so it binds only while this namespace
        ''' matches the one the reply uses for that header.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="cl.garsaro.sve")>  _
        Public respuesta As Respuesta
        
        ''' <summary>
        ''' Body element matched by the field name; Order:=0 is the only body position in this
        ''' envelope.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://cl/garsaro/sve/cns/wsn", Order:=0)>  _
        Public obtenerPendientesCertificacionResponse As obtenerPendientesCertificacionResponse
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores all three parts unchanged, in the same header and body roles as the fields.
        ''' </summary>
        Public Sub New(ByVal token As String, ByVal respuesta As Respuesta, ByVal obtenerPendientesCertificacionResponse As obtenerPendientesCertificacionResponse)
            MyBase.New
            Me.token = token
            Me.respuesta = respuesta
            Me.obtenerPendientesCertificacionResponse = obtenerPendientesCertificacionResponse
        End Sub
    End Class
    
    ''' <summary>
    ''' Filter sent as the body of the visación query. Each property maps to one element, written in
    ''' Order sequence 0 through 13. Reference-typed properties left Nothing are omitted. The two
    ''' Date properties are always written, because Date cannot be Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.33440"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://cl/garsaro/sve/cns/wsn")>  _
    Public Class obtenerDocumentosPendientesVisacion
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private tipoDocumentoField() As String
        
        Private codigoDestinoMercanciaField As String
        
        ''' <summary>
        ''' Date is a value type, so an unset date holds Date.MinValue and is still sent; nothing
        ''' checks that fechaIngresoDesde is not later than fechaIngresoHasta.
        ''' </summary>
        Private fechaIngresoDesdeField As Date
        
        Private fechaIngresoHastaField As Date
        
        Private glosaDocumentoField As String
        
        ''' <summary>
        ''' Array of nullable longs: the array itself can be Nothing, and each slot can also be
        ''' Nothing on its own.
        ''' </summary>
        Private numeroAtencionField() As System.Nullable(Of Long)
        
        Private numeroComercialDesdeField As String
        
        Private numeroComercialHastaField As String
        
        Private numeroProvisorioField() As System.Nullable(Of Long)
        
        Private nombreCompradorField As String
        
        Private codigoProcedenciaMercanciaField As String
        
        Private vistoBuenoPendienteField As String
        
        Private cuentaUsuarioField As String
        
        Private codigoViaIngresoField As String
        
        ''' <summary>
        ''' Once one member has an Order value, XmlSerializer requires one on every member. The
        ''' values must stay unique and follow the service's element sequence, because changing them
        ''' reorders the XML the service parses. Items are written as JavaLangstring elements in the
        ''' java:cl.garsaro.sve.cns.wsn namespace, and the service matches that item name exactly. A
        ''' Nothing array leaves the tipoDocumento element out entirely, while an empty array sends
        ''' the element with no items.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(Order:=0),  _
         System.Xml.Serialization.XmlArrayItemAttribute("JavaLangstring", [Namespace]:="java:cl.garsaro.sve.cns.wsn")>  _
        Public Property tipoDocumento() As String()
            Get
                Return Me.tipoDocumentoField
            End Get
            Set
                ' Stores the caller's array reference, not a copy, so later edits to that array's
                ' items change what is serialized without raising PropertyChanged.
                Me.tipoDocumentoField = value
                Me.RaisePropertyChanged("tipoDocumento")
            End Set
        End Property
        
        ''' <summary>
        ''' No ElementName is given, so the element is named codigoDestinoMercancia after the
        ''' property; the Firma filter uses destinoDocumento at the same position 1.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property codigoDestinoMercancia() As String
            Get
                Return Me.codigoDestinoMercanciaField
            End Get
            Set
                Me.codigoDestinoMercanciaField = value
                Me.RaisePropertyChanged("codigoDestinoMercancia")
            End Set
        End Property
        
        ''' <summary>
        ''' Written as an xs:dateTime including the time of day, because no DataType narrows it to a
        ''' date; a value built from a date alone sends midnight.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property fechaIngresoDesde() As Date
            Get
                Return Me.fechaIngresoDesdeField
            End Get
            Set
                Me.fechaIngresoDesdeField = value
                Me.RaisePropertyChanged("fechaIngresoDesde")
            End Set
        End Property
        
        ''' <summary>
        ''' Serialized like fechaIngresoDesde; the range is passed through unchecked, so whether
        ''' this end is inclusive is not decided here.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
        Public Property fechaIngresoHasta() As Date
            Get
                Return Me.fechaIngresoHastaField
            End Get
            Set
                Me.fechaIngresoHastaField = value
                Me.RaisePropertyChanged("fechaIngresoHasta")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
        Public Property glosaDocumento() As String
            Get
                Return Me.glosaDocumentoField
            End Get
            Set
                Me.glosaDocumentoField = value
                Me.RaisePropertyChanged("glosaDocumento")
            End Set
        End Property
        
        ''' <summary>
        ''' Items use the name JavaLanglong rather than JavaLangstring, which ties the item name to
        ''' the Long type of this array.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(Order:=5),  _
         System.Xml.Serialization.XmlArrayItemAttribute("JavaLanglong", [Namespace]:="java:cl.garsaro.sve.cns.wsn")>  _
        Public Property numeroAtencion() As System.Nullable(Of Long)()
            Get
                ' Returns the stored array itself, so a caller that edits its slots changes the
                ' pending request directly.
                Return Me.numeroAtencionField
            End Get
            Set
                Me.numeroAtencionField = value
                Me.RaisePropertyChanged("numeroAtencion")
            End Set
        End Property
        
        ''' <summary>
        ''' Held as a string, so the value is sent as typed text; no numeric parsing, and no
        ''' comparison with numeroComercialHasta, happens here.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=6)>  _
        Public Property numeroComercialDesde() As String
            Get
                Return Me.numeroComercialDesdeField
            End Get
            Set
                Me.numeroComercialDesdeField = value
                Me.RaisePropertyChanged("numeroComercialDesde")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=7)>  _
        Public Property numeroComercialHasta() As String
            Get
                Return Me.numeroComercialHastaField
            End Get
            Set
                Me.numeroComercialHastaField = value
                Me.RaisePropertyChanged("numeroComercialHasta")
            End Set
        End Property
        
        ''' <summary>
        ''' Uses the same item naming as numeroAtencion and sits at position 8, between the
        ''' commercial number range and nombreComprador.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(Order:=8),  _
         System.Xml.Serialization.XmlArrayItemAttribute("JavaLanglong", [Namespace]:="java:cl.garsaro.sve.cns.wsn")>  _
        Public Property numeroProvisorio() As System.Nullable(Of Long)()
            Get
                Return Me.numeroProvisorioField
            End Get
            Set
                Me.numeroProvisorioField = value
                Me.RaisePropertyChanged("numeroProvisorio")
            End Set
        End Property
        
        ''' <summary>
        ''' Position 9, sent as given; a Nothing value omits the element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=9)>  _
        Public Property nombreComprador() As String
            Get
                Return Me.nombreCompradorField
            End Get
            Set
                Me.nombreCompradorField = value
                Me.RaisePropertyChanged("nombreComprador")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=10)>  _
        Public Property codigoProcedenciaMercancia() As String
            Get
                Return Me.codigoProcedenciaMercanciaField
            End Get
            Set
                Me.codigoProcedenciaMercanciaField = value
                Me.RaisePropertyChanged("codigoProcedenciaMercancia")
            End Set
        End Property
        
        ''' <summary>
        ''' Position 11, where the Firma filter sends the rutComprador array instead of a single
        ''' string.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=11)>  _
        Public Property vistoBuenoPendiente() As String
            Get
                Return Me.vistoBuenoPendienteField
            End Get
            Set
                Me.vistoBuenoPendienteField = value
                Me.RaisePropertyChanged("vistoBuenoPendiente")
            End Set
        End Property
        
        ''' <summary>
        ''' Position 12 in both filter classes; this body value is sent independently of the token
        ''' header.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=12)>  _
        Public Property cuentaUsuario() As String
            Get
                Return Me.cuentaUsuarioField
            End Get
            Set
                Me.cuentaUsuarioField = value
                Me.RaisePropertyChanged("cuentaUsuario")
            End Set
        End Property
        
        ''' <summary>
        ''' Last element at position 13; a member added after it needs Order 14 or higher to keep
        ''' the existing sequence intact.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=13)>  _
        Public Property codigoViaIngreso() As String
            Get
                Return Me.codigoViaIngresoField
            End Get
            Set
                Me.codigoViaIngresoField = value
                Me.RaisePropertyChanged("codigoViaIngreso")
            End Set
        End Property
        
        ''' <summary>
        ''' Declared by INotifyPropertyChanged; each setter in this class raises it through
        ''' RaisePropertyChanged.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected so a derived class can raise the event for its own members; the literal names
        ''' passed by the setters must be kept in step with any property renames.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Body content of the visación reply, shaped like the certification reply: one return string
    ''' at Order 0 in the body namespace.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.33440"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://cl/garsaro/sve/cns/wsn")>  _
    Public Class obtenerDocumentosPendientesVisacionResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private returnField As String
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property [return]() As String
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
    ''' Request envelope for the visación query, built like the certification request: an unwrapped
    ''' body plus a token header.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class obtenerDocumentosPendientesVisacionRequest
        
        ''' <summary>
        ''' Same header name and namespace as the certification request's token, so one token value
        ''' can be passed to each request.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="cl.garsaro.sve")>  _
        Public token As String
        
        ''' <summary>
        ''' Body element named obtenerDocumentosPendientesVisacion after this field, holding the
        ''' fourteen filter elements.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://cl/garsaro/sve/cns/wsn", Order:=0)>  _
        Public obtenerDocumentosPendientesVisacion As obtenerDocumentosPendientesVisacion
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal token As String, ByVal obtenerDocumentosPendientesVisacion As obtenerDocumentosPendientesVisacion)
            MyBase.New
            Me.token = token
            Me.obtenerDocumentosPendientesVisacion = obtenerDocumentosPendientesVisacion
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply envelope for the visación query, with the same two headers and single body member as
    ''' the certification reply envelope.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class obtenerDocumentosPendientesVisacionResponse1
        
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="cl.garsaro.sve")>  _
        Public token As String
        
        ''' <summary>
        ''' Bound from the header only while this namespace matches the one the reply uses; a
        ''' mismatch leaves the field Nothing.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="cl.garsaro.sve")>  _
        Public respuesta As Respuesta
        
        ''' <summary>
        ''' Body element name comes from this field; the inner object exposes the result only
        ''' through its return string.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://cl/garsaro/sve/cns/wsn", Order:=0)>  _
        Public obtenerDocumentosPendientesVisacionResponse As obtenerDocumentosPendientesVisacionResponse
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores all three parts unchanged, matching the field roles.
        ''' </summary>
        Public Sub New(ByVal token As String, ByVal respuesta As Respuesta, ByVal obtenerDocumentosPendientesVisacionResponse As obtenerDocumentosPendientesVisacionResponse)
            MyBase.New
            Me.token = token
            Me.respuesta = respuesta
            Me.obtenerDocumentosPendientesVisacionResponse = obtenerDocumentosPendientesVisacionResponse
        End Sub
    End Class
    
    ''' <summary>
    ''' Filter sent as the body of the signature query. It follows the visación filter position for
    ''' position across fourteen members. The names differ at positions 1, 10, 11 and 13, and the
    ''' type differs at 11, where a string array replaces a single string.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.33440"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://cl/garsaro/sve/cns/wsn")>  _
    Public Class obtenerDocumentosPendientesFirma
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private tipoDocumentoField() As String
        
        Private destinoDocumentoField As String
        
        Private fechaIngresoDesdeField As Date
        
        Private fechaIngresoHastaField As Date
        
        Private glosaDocumentoField As String
        
        Private numeroAtencionField() As System.Nullable(Of Long)
        
        Private numeroComercialDesdeField As String
        
        Private numeroComercialHastaField As String
        
        Private numeroProvisorioField() As System.Nullable(Of Long)
        
        Private nombreCompradorField As String
        
        Private procedenciaDocumentoField As String
        
        ''' <summary>
        ''' String array, unlike the single-string fields around it; it is serialized at position 11
        ''' through the rutComprador property.
        ''' </summary>
        Private rutCompradorField() As String
        
        Private cuentaUsuarioField As String
        
        Private viaIngresoField As String
        
        ''' <summary>
        ''' Same JavaLangstring item naming and Order 0 as the visación filter's tipoDocumento, so
        ''' both filters send document types in the same shape.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(Order:=0),  _
         System.Xml.Serialization.XmlArrayItemAttribute("JavaLangstring", [Namespace]:="java:cl.garsaro.sve.cns.wsn")>  _
        Public Property tipoDocumento() As String()
            Get
                Return Me.tipoDocumentoField
            End Get
            Set
                Me.tipoDocumentoField = value
                Me.RaisePropertyChanged("tipoDocumento")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property destinoDocumento() As String
            Get
                Return Me.destinoDocumentoField
            End Get
            Set
                Me.destinoDocumentoField = value
                Me.RaisePropertyChanged("destinoDocumento")
            End Set
        End Property
        
        ''' <summary>
        ''' Like its visación counterpart, always sent, and Date.MinValue when unset.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property fechaIngresoDesde() As Date
            Get
                Return Me.fechaIngresoDesdeField
            End Get
            Set
                Me.fechaIngresoDesdeField = value
                Me.RaisePropertyChanged("fechaIngresoDesde")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
        Public Property fechaIngresoHasta() As Date
            Get
                Return Me.fechaIngresoHastaField
            End Get
            Set
                Me.fechaIngresoHastaField = value
                Me.RaisePropertyChanged("fechaIngresoHasta")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
        Public Property glosaDocumento() As String
            Get
                Return Me.glosaDocumentoField
            End Get
            Set
                Me.glosaDocumentoField = value
                Me.RaisePropertyChanged("glosaDocumento")
            End Set
        End Property
        
        ''' <summary>
        ''' Stored and returned as the same array reference, so slot edits made after assignment
        ''' reach the serialized request silently.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(Order:=5),  _
         System.Xml.Serialization.XmlArrayItemAttribute("JavaLanglong", [Namespace]:="java:cl.garsaro.sve.cns.wsn")>  _
        Public Property numeroAtencion() As System.Nullable(Of Long)()
            Get
                Return Me.numeroAtencionField
            End Get
            Set
                Me.numeroAtencionField = value
                Me.RaisePropertyChanged("numeroAtencion")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=6)>  _
        Public Property numeroComercialDesde() As String
            Get
                Return Me.numeroComercialDesdeField
            End Get
            Set
                Me.numeroComercialDesdeField = value
                Me.RaisePropertyChanged("numeroComercialDesde")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=7)>  _
        Public Property numeroComercialHasta() As String
            Get
                Return Me.numeroComercialHastaField
            End Get
            Set
                Me.numeroComercialHastaField = value
                Me.RaisePropertyChanged("numeroComercialHasta")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlArrayAttribute(Order:=8),  _
         System.Xml.Serialization.XmlArrayItemAttribute("JavaLanglong", [Namespace]:="java:cl.garsaro.sve.cns.wsn")>  _
        Public Property numeroProvisorio() As System.Nullable(Of Long)()
            Get
                Return Me.numeroProvisorioField
            End Get
            Set
                Me.numeroProvisorioField = value
                Me.RaisePropertyChanged("numeroProvisorio")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=9)>  _
        Public Property nombreComprador() As String
            Get
                Return Me.nombreCompradorField
            End Get
            Set
                Me.nombreCompradorField = value
                Me.RaisePropertyChanged("nombreComprador")
            End Set
        End Property
        
        ''' <summary>
        ''' Position 10, named procedenciaDocumento here where the visación filter uses
        ''' codigoProcedenciaMercancia; the element name follows the property name.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=10)>  _
        Public Property procedenciaDocumento() As String
            Get
                Return Me.procedenciaDocumentoField
            End Get
            Set
                Me.procedenciaDocumentoField = value
                Me.RaisePropertyChanged("procedenciaDocumento")
            End Set
        End Property
        
        ''' <summary>
        ''' Several values can be sent at once. Each item becomes a JavaLangstring element in the
        ''' java:cl.garsaro.sve.cns.wsn namespace, and a Nothing array omits the rutComprador
        ''' element.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(Order:=11),  _
         System.Xml.Serialization.XmlArrayItemAttribute("JavaLangstring", [Namespace]:="java:cl.garsaro.sve.cns.wsn")>  _
        Public Property rutComprador() As String()
            Get
                Return Me.rutCompradorField
            End Get
            Set
                Me.rutCompradorField = value
                Me.RaisePropertyChanged("rutComprador")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=12)>  _
        Public Property cuentaUsuario() As String
            Get
                Return Me.cuentaUsuarioField
            End Get
            Set
                Me.cuentaUsuarioField = value
                Me.RaisePropertyChanged("cuentaUsuario")
            End Set
        End Property
        
        ''' <summary>
        ''' Final element at position 13, named viaIngreso here rather than codigoViaIngreso.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=13)>  _
        Public Property viaIngreso() As String
            Get
                Return Me.viaIngresoField
            End Get
            Set
                Me.viaIngresoField = value
                Me.RaisePropertyChanged("viaIngreso")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Body content of the signature reply: one return string at Order 0, like the other two reply
    ''' bodies.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.33440"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://cl/garsaro/sve/cns/wsn")>  _
    Public Class obtenerDocumentosPendientesFirmaResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private returnField As String
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property [return]() As String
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
    ''' This request carries the same cl.garsaro.sve token header as the other two requests. Only the
    ''' body type differs.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class obtenerDocumentosPendientesFirmaRequest
        
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="cl.garsaro.sve")>  _
        Public token As String
        
        ''' <summary>
        ''' Body element named after this field, carrying the signature filter as the only body
        ''' part.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://cl/garsaro/sve/cns/wsn", Order:=0)>  _
        Public obtenerDocumentosPendientesFirma As obtenerDocumentosPendientesFirma
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores token and filter unchanged; building the filter first and passing it here sets
        ''' both parts the request sends.
        ''' </summary>
        Public Sub New(ByVal token As String, ByVal obtenerDocumentosPendientesFirma As obtenerDocumentosPendientesFirma)
            MyBase.New
            Me.token = token
            Me.obtenerDocumentosPendientesFirma = obtenerDocumentosPendientesFirma
        End Sub
    End Class
End Namespace
