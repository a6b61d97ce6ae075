' Defines SOAP messages for a rejected-documents query and for the reply to a pending-signature
' query, using WCF message contracts and XmlSerializer payload classes. Each message contract puts
' a token string in a SOAP header, and on replies a respuesta object too, and puts exactly one
' payload object directly in the body. A caller fills an obtenerDocumentosRechazados filter and
' pairs it with a token in obtenerDocumentosRechazadosRequest. The matching reply is
' obtenerDocumentosRechazadosResponse1, whose body holds a single string in
' obtenerDocumentosRechazadosResponse. The payload classes write their elements in a fixed order
' and raise PropertyChanged on every property assignment.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Renvalio.WebBandejasF
    
    ''' <summary>
    ''' Reply to the pending-signature query. Because IsWrapped is false, the body element is
    ''' written bare with no operation wrapper, while token and respuesta travel as SOAP headers in
    ''' the cl.garsaro.sve namespace.
    ''' </summary>
    <System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class obtenerDocumentosPendientesFirmaResponse1
        
        ''' <summary>
        ''' Header members are read and written apart from the body, so the token travels even
        ''' though the body has no operation wrapper. The namespace here sets the qualified header
        ''' name that the other side must match.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="cl.garsaro.sve")>  _
        Public token As String
        
        ''' <summary>
        ''' respuesta is a second header that sits beside the body rather than inside it, so
        ''' whatever it carries is read without unpacking the body payload.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="cl.garsaro.sve")>  _
        Public respuesta As Renvalio.WebBandejasF.Respuesta
        
        ''' <summary>
        ''' With IsWrapped false and one body member, this object becomes the only child of the SOAP
        ''' body. Order 0 places it first among body members.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://cl/garsaro/sve/cns/wsn", Order:=0)>  _
        Public obtenerDocumentosPendientesFirmaResponse As Renvalio.WebBandejasF.obtenerDocumentosPendientesFirmaResponse
        
        ''' <summary>
        ''' The parameterless constructor must be explicit because declaring the three-argument
        ''' constructor removes the implicit one. The serializer needs an empty instance to fill
        ''' when it reads a message.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Assigns each argument to the field of the same name without checks, so passing Nothing
        ''' leaves that header or the body member unset.
        ''' </summary>
        Public Sub New(ByVal token As String, ByVal respuesta As Renvalio.WebBandejasF.Respuesta, ByVal obtenerDocumentosPendientesFirmaResponse As Renvalio.WebBandejasF.obtenerDocumentosPendientesFirmaResponse)
            MyBase.New
            Me.token = token
            Me.respuesta = respuesta
            Me.obtenerDocumentosPendientesFirmaResponse = obtenerDocumentosPendientesFirmaResponse
        End Sub
    End Class
    
    ''' <summary>
    ''' Filter payload for the rejected-documents query. AnonymousType true means no named schema
    ''' type is emitted, so the element name comes from the body member that holds it. Every
    ''' property has an Order because XmlSerializer requires Order on all members once any member
    ''' uses it. Orders 0 to 17 fix the element sequence on the wire.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.33440"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://cl/garsaro/sve/cns/wsn"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class obtenerDocumentosRechazados
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Multi-valued filters are arrays. XmlSerializer leaves a Nothing array out of the XML,
        ''' while an empty array produces an empty wrapper element.
        ''' </summary>
        Private tipoDocumentoField() As String
        
        Private codRechazoField() As String
        
        Private destinoDocumentoField As String
        
        ''' <summary>
        ''' The four date bounds are plain Date, not nullable, so they are always serialized. An
        ''' unset bound goes out as Date.MinValue rather than being omitted.
        ''' </summary>
        Private fechaIngresoDesdeField As Date
        
        Private fechaIngresoHastaField As Date
        
        Private fechaRechazoDesdeField As Date
        
        Private fechaRechazoHastaField As Date
        
        Private glosaDocumentoField As String
        
        ''' <summary>
        ''' Entries are Nullable(Of Long), so a single position in the array can hold Nothing next
        ''' to real numbers.
        ''' </summary>
        Private numeroAtencionField() As System.Nullable(Of Long)
        
        ''' <summary>
        ''' The commercial-number bounds are strings, so they are sent exactly as assigned, with no
        ''' numeric formatting or range check here.
        ''' </summary>
        Private numeroComercialDesdeField As String
        
        Private numeroComercialHastaField As String
        
        Private numeroProvisorioField() As System.Nullable(Of Long)
        
        Private nombreCompradorField As String
        
        Private procedenciaDocumentoField As String
        
        Private rutCompradorField() As String
        
        Private textoRechazoField As String
        
        Private cuentaUsuarioField As String
        
        Private viaIngresoField As String
        
        ''' <summary>
        ''' Raised by RaisePropertyChanged from every setter. RaiseEvent does nothing when no
        ''' handler is attached, so the class works without listeners.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' XmlArray with XmlArrayItem writes a wrapper element named after the property. Inside it
        ''' goes one JavaLangstring element per entry, in the item namespace rather than the type's
        ''' namespace.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(Order:=0),  _
         System.Xml.Serialization.XmlArrayItemAttribute("JavaLangstring", [Namespace]:="java:cl.garsaro.sve.cns.wsn")>  _
        Public Property tipoDocumento() As String()
            Get
                Return Me.tipoDocumentoField
            End Get
            Set
                ' The setter stores first and then notifies, so handlers already see the new
                ' value.
                Me.tipoDocumentoField = value
                ' There is no equality check, so assigning the same value again still raises
                ' PropertyChanged.
                Me.RaisePropertyChanged("tipoDocumento")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlArrayItemAttribute("JavaLangstring", [Namespace]:="java:cl.garsaro.sve.cns.wsn"),  _
         System.Xml.Serialization.XmlArrayAttribute(Order:=1)>  _
        Public Property codRechazo() As String()
            Get
                Return Me.codRechazoField
            End Get
            Set
                Me.codRechazoField = value
                Me.RaisePropertyChanged("codRechazo")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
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
        ''' Orders 3 to 6 put the entry-date range before the rejection-date range. Changing these
        ''' numbers changes the element sequence the receiver sees.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
        Public Property fechaIngresoDesde() As Date
            Get
                Return Me.fechaIngresoDesdeField
            End Get
            Set
                Me.fechaIngresoDesdeField = value
                Me.RaisePropertyChanged("fechaIngresoDesde")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
        Public Property fechaIngresoHasta() As Date
            Get
                Return Me.fechaIngresoHastaField
            End Get
            Set
                Me.fechaIngresoHastaField = value
                Me.RaisePropertyChanged("fechaIngresoHasta")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
        Public Property fechaRechazoDesde() As Date
            Get
                Return Me.fechaRechazoDesdeField
            End Get
            Set
                Me.fechaRechazoDesdeField = value
                Me.RaisePropertyChanged("fechaRechazoDesde")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=6)>  _
        Public Property fechaRechazoHasta() As Date
            Get
                Return Me.fechaRechazoHastaField
            End Get
            Set
                Me.fechaRechazoHastaField = value
                Me.RaisePropertyChanged("fechaRechazoHasta")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=7)>  _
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
        ''' Each number is written as a JavaLanglong item. Order 8 places this array between
        ''' glosaDocumento and the commercial-number range.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("JavaLanglong", [Namespace]:="java:cl.garsaro.sve.cns.wsn"),  _
         System.Xml.Serialization.XmlArrayAttribute(Order:=8)>  _
        Public Property numeroAtencion() As System.Nullable(Of Long)()
            Get
                Return Me.numeroAtencionField
            End Get
            Set
                Me.numeroAtencionField = value
                Me.RaisePropertyChanged("numeroAtencion")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=9)>  _
        Public Property numeroComercialDesde() As String
            Get
                Return Me.numeroComercialDesdeField
            End Get
            Set
                Me.numeroComercialDesdeField = value
                Me.RaisePropertyChanged("numeroComercialDesde")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=10)>  _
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
        ''' numeroProvisorio uses the same JavaLanglong item layout as numeroAtencion, at Order 11
        ''' after the commercial-number range.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(Order:=11),  _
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
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=12)>  _
        Public Property nombreComprador() As String
            Get
                Return Me.nombreCompradorField
            End Get
            Set
                Me.nombreCompradorField = value
                Me.RaisePropertyChanged("nombreComprador")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=13)>  _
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
        ''' Like tipoDocumento and codRechazo, each entry is written as a JavaLangstring item in the
        ''' item namespace.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(Order:=14),  _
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
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=15)>  _
        Public Property textoRechazo() As String
            Get
                Return Me.textoRechazoField
            End Get
            Set
                Me.textoRechazoField = value
                Me.RaisePropertyChanged("textoRechazo")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=16)>  _
        Public Property cuentaUsuario() As String
            Get
                Return Me.cuentaUsuarioField
            End Get
            Set
                Me.cuentaUsuarioField = value
                Me.RaisePropertyChanged("cuentaUsuario")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=17)>  _
        Public Property viaIngreso() As String
            Get
                Return Me.viaIngresoField
            End Get
            Set
                Me.viaIngresoField = value
                Me.RaisePropertyChanged("viaIngreso")
            End Set
        End Property
        
        ''' <summary>
        ''' The name string is passed through unchanged, so it must equal the property name for
        ''' bindings to refresh. Protected access lets derived classes notify for their own
        ''' properties.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Body payload of the rejected-documents reply, holding one string. This class does not
    ''' interpret its content.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.33440"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://cl/garsaro/sve/cns/wsn"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class obtenerDocumentosRechazadosResponse
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private returnField As String
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' The brackets escape the Visual Basic keyword. XmlSerializer uses the member name without
        ''' them, so the element is written as return.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property [return]() As String
            Get
                Return Me.returnField
            End Get
            Set
                Me.returnField = value
                ' The notification passes return without brackets, matching the property name that
                ' reflection reports.
                Me.RaisePropertyChanged("return")
            End Set
        End Property
        
        ''' <summary>
        ''' Same pattern as in the filter class; the two payload classes share no base class, so
        ''' each declares its own.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Outgoing request message. The token is its only header, and the filter object is the sole
    ''' body element with no operation wrapper. EditorBrowsable Advanced hides the type from default
    ''' code-completion lists.
    ''' </summary>
    <System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class obtenerDocumentosRechazadosRequest
        
        ''' <summary>
        ''' Requests carry only the token header; the respuesta header appears only on the reply
        ''' contracts.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="cl.garsaro.sve")>  _
        Public token As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://cl/garsaro/sve/cns/wsn", Order:=0)>  _
        Public obtenerDocumentosRechazados As Renvalio.WebBandejasF.obtenerDocumentosRechazados
        
        ''' <summary>
        ''' Declared explicitly because the two-argument constructor would otherwise suppress the
        ''' implicit parameterless one that serialization relies on.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the token and the filter as given. A Nothing filter leaves the body member empty.
        ''' </summary>
        Public Sub New(ByVal token As String, ByVal obtenerDocumentosRechazados As Renvalio.WebBandejasF.obtenerDocumentosRechazados)
            MyBase.New
            Me.token = token
            Me.obtenerDocumentosRechazados = obtenerDocumentosRechazados
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply message with the same header layout as obtenerDocumentosPendientesFirmaResponse1; the
    ''' two differ only in the body payload type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class obtenerDocumentosRechazadosResponse1
        
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="cl.garsaro.sve")>  _
        Public token As String
        
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="cl.garsaro.sve")>  _
        Public respuesta As Renvalio.WebBandejasF.Respuesta
        
        ''' <summary>
        ''' The single result string sits in this member's return element, while token and respuesta
        ''' arrive in the headers alongside it.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://cl/garsaro/sve/cns/wsn", Order:=0)>  _
        Public obtenerDocumentosRechazadosResponse As Renvalio.WebBandejasF.obtenerDocumentosRechazadosResponse
        
        ''' <summary>
        ''' Kept for the serializer, which creates an empty reply and then fills both headers and
        ''' the body.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Fills both headers and the body in one call, without validating any argument.
        ''' </summary>
        Public Sub New(ByVal token As String, ByVal respuesta As Renvalio.WebBandejasF.Respuesta, ByVal obtenerDocumentosRechazadosResponse As Renvalio.WebBandejasF.obtenerDocumentosRechazadosResponse)
            MyBase.New
            Me.token = token
            Me.respuesta = respuesta
            Me.obtenerDocumentosRechazadosResponse = obtenerDocumentosRechazadosResponse
        End Sub
    End Class
    
End Namespace
