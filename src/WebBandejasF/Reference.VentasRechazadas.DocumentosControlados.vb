' Request and reply shapes for two SOAP operations, obtenerVentasRechazadas and
' obtenerDocumentosControlados. Each operation has a filter class that XmlSerializer writes as the
' SOAP body, and a reply body class holding a single string named return. A request message
' contract puts the token string in a header and the filter object in the body. The matching reply
' contract reads token and respuesta from headers and the reply body class from the body. Every
' property setter stores its value and then raises PropertyChanged, so UI bindings see each
' assignment.
Namespace Renvalio.WebBandejasF
    
    ''' <summary>
    ''' Filter body for obtenerVentasRechazadas. AnonymousType:=true gives the XML type no name of
    ''' its own. The element name and namespace on the wire therefore come from the body member that
    ''' holds it, which is the obtenerVentasRechazadas field of obtenerVentasRechazadasRequest.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.33440"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://cl/garsaro/sve/cns/wsn")>  _
    Public Class obtenerVentasRechazadas
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Backing fields for the properties below. Code that writes a field directly changes the
        ''' serialized value without raising PropertyChanged.
        ''' </summary>
        Private comentarioRechazoTraspasoField As String
        
        Private destinoDocumentoField As String
        
        ''' <summary>
        ''' Date is a value type and has no matching Specified member. Each of these four dates is
        ''' therefore always written, and one that was never set goes out as Date.MinValue,
        ''' 0001-01-01T00:00:00.
        ''' </summary>
        Private fechaIngresoDesdeField As Date
        
        Private fechaIngresoHastaField As Date
        
        Private fechaRechazoDesdeField As Date
        
        Private fechaRechazoHastaField As Date
        
        Private glosaDocumentoField As String
        
        ''' <summary>
        ''' Each slot in this array is a Nullable(Of Long), so a slot can hold no number even when
        ''' the array itself exists.
        ''' </summary>
        Private numeroAtencionField() As System.Nullable(Of Long)
        
        Private numeroComercialDesdeField As String
        
        Private numeroComercialHastaField As String
        
        Private numeroProvisorioField() As System.Nullable(Of Long)
        
        Private nombreCompradorField As String
        
        Private procedenciaDocumentoField As String
        
        Private rutCompradorField() As String
        
        Private viaIngresoField As String
        
        ''' <summary>
        ''' Order fixes the sequence of elements inside the body element, running 0 through 14 in
        ''' this class. XmlSerializer rejects a type where some element members have Order and
        ''' others do not. A new property must therefore get its own Order, and renumbering changes
        ''' the element sequence the service receives.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property comentarioRechazoTraspaso() As String
            Get
                Return Me.comentarioRechazoTraspasoField
            End Get
            Set
                Me.comentarioRechazoTraspasoField = value
                ' The literal passed here must match the property name, or bindings listening for
                ' comentarioRechazoTraspaso never hear of the change. The event fires on every
                ' assignment, even when the new value equals the old one.
                Me.RaisePropertyChanged("comentarioRechazoTraspaso")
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
        ''' A start bound of the ingreso date range. It is always sent, so leaving it unset still
        ''' sends Date.MinValue rather than omitting the filter.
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
        Public Property fechaRechazoDesde() As Date
            Get
                Return Me.fechaRechazoDesdeField
            End Get
            Set
                Me.fechaRechazoDesdeField = value
                Me.RaisePropertyChanged("fechaRechazoDesde")
            End Set
        End Property
        
        ''' <summary>
        ''' End bound of the rechazo date range. Nothing here checks that it is not earlier than
        ''' fechaRechazoDesde.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
        Public Property fechaRechazoHasta() As Date
            Get
                Return Me.fechaRechazoHastaField
            End Get
            Set
                Me.fechaRechazoHastaField = value
                Me.RaisePropertyChanged("fechaRechazoHasta")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=6)>  _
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
        ''' Sent as a numeroAtencion wrapper with one JavaLanglong child per entry, in the
        ''' java:cl.garsaro.sve.cns.wsn namespace. A Nothing array leaves the wrapper out; an empty
        ''' array sends the wrapper with no children.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("JavaLanglong", [Namespace]:="java:cl.garsaro.sve.cns.wsn"),  _
         System.Xml.Serialization.XmlArrayAttribute(Order:=7)>  _
        Public Property numeroAtencion() As System.Nullable(Of Long)()
            Get
                Return Me.numeroAtencionField
            End Get
            Set
                Me.numeroAtencionField = value
                ' Replacing the whole array raises the event. Changing an element in place, such
                ' as numeroAtencion(0) = 5, bypasses the setter and raises nothing.
                Me.RaisePropertyChanged("numeroAtencion")
            End Set
        End Property
        
        ''' <summary>
        ''' The comercial range bounds are strings and are sent as text exactly as assigned. A
        ''' Nothing bound has its element left out.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=8)>  _
        Public Property numeroComercialDesde() As String
            Get
                Return Me.numeroComercialDesdeField
            End Get
            Set
                Me.numeroComercialDesdeField = value
                Me.RaisePropertyChanged("numeroComercialDesde")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=9)>  _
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
        ''' Same wire shape as numeroAtencion: a numeroProvisorio wrapper with one JavaLanglong
        ''' child per slot, and the same rules for a Nothing or an empty array.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("JavaLanglong", [Namespace]:="java:cl.garsaro.sve.cns.wsn"),  _
         System.Xml.Serialization.XmlArrayAttribute(Order:=10)>  _
        Public Property numeroProvisorio() As System.Nullable(Of Long)()
            Get
                Return Me.numeroProvisorioField
            End Get
            Set
                Me.numeroProvisorioField = value
                Me.RaisePropertyChanged("numeroProvisorio")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=11)>  _
        Public Property nombreComprador() As String
            Get
                Return Me.nombreCompradorField
            End Get
            Set
                Me.nombreCompradorField = value
                Me.RaisePropertyChanged("nombreComprador")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=12)>  _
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
        ''' String list written as a rutComprador wrapper with one JavaLangstring child per entry.
        ''' It follows the same Nothing and empty-array rules as numeroAtencion.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("JavaLangstring", [Namespace]:="java:cl.garsaro.sve.cns.wsn"),  _
         System.Xml.Serialization.XmlArrayAttribute(Order:=13)>  _
        Public Property rutComprador() As String()
            Get
                Return Me.rutCompradorField
            End Get
            Set
                Me.rutCompradorField = value
                Me.RaisePropertyChanged("rutComprador")
            End Set
        End Property
        
        ''' <summary>
        ''' Last element of this body at Order 14. A string left as Nothing is omitted from the XML.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=14)>  _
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
        ''' Raised by RaisePropertyChanged after each property store, with this instance as the
        ''' sender.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected so that a subclass can raise the same notification. VB's RaiseEvent does
        ''' nothing when no handler is attached, so setters also run before any binding subscribes,
        ''' for example while XmlSerializer fills a fresh instance.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply body for obtenerVentasRechazadas. Its only content is the return string, and its
    ''' element name comes from the obtenerVentasRechazadasResponse field of
    ''' obtenerVentasRechazadasResponse1.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.33440"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://cl/garsaro/sve/cns/wsn")>  _
    Public Class obtenerVentasRechazadasResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds the string payload as received. This class does not parse or inspect it.
        ''' </summary>
        Private returnField As String
        
        ''' <summary>
        ''' The brackets escape the VB keyword Return. The XML element is named return.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property [return]() As String
            Get
                Return Me.returnField
            End Get
            Set
                Me.returnField = value
                ' The notification name is written without the brackets, matching the name
                ' bindings use.
                Me.RaisePropertyChanged("return")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Message contract for the outgoing request. IsWrapped:=false means no operation wrapper
    ''' element surrounds the body members. The SOAP body holds the obtenerVentasRechazadas element
    ''' directly, named after the field below. Renaming that field therefore renames the element on
    ''' the wire.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class obtenerVentasRechazadasRequest
        
        ''' <summary>
        ''' The session token travels as a SOAP header in the cl.garsaro.sve namespace, apart from the
        ''' filter body.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="cl.garsaro.sve")>  _
        Public token As String
        
        ''' <summary>
        ''' Sole body member, at Order 0. A Nothing filter leaves the body without this element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://cl/garsaro/sve/cns/wsn", Order:=0)>  _
        Public obtenerVentasRechazadas As obtenerVentasRechazadas
        
        ''' <summary>
        ''' Parameterless constructor that WCF uses to create the instance before filling its
        ''' members.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores both arguments as given, without checks. Passing Nothing for either leaves that
        ''' member Nothing.
        ''' </summary>
        Public Sub New(ByVal token As String, ByVal obtenerVentasRechazadas As obtenerVentasRechazadas)
            MyBase.New
            Me.token = token
            Me.obtenerVentasRechazadas = obtenerVentasRechazadas
        End Sub
    End Class
    
    ''' <summary>
    ''' Message contract for the reply. The 1 suffix keeps its name apart from the
    ''' obtenerVentasRechazadasResponse body class it carries. Two headers and one body member are
    ''' read from the reply.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class obtenerVentasRechazadasResponse1
        
        ''' <summary>
        ''' Token header on the reply, in the same namespace as the request token header. It lets
        ''' the caller read whatever token value the service returns.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="cl.garsaro.sve")>  _
        Public token As String
        
        ''' <summary>
        ''' Read from a reply header in the cl.garsaro.sve namespace, not from the body.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="cl.garsaro.sve")>  _
        Public respuesta As Respuesta
        
        ''' <summary>
        ''' Body member named after the field. The caller reaches the reply string through
        ''' obtenerVentasRechazadasResponse.return.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://cl/garsaro/sve/cns/wsn", Order:=0)>  _
        Public obtenerVentasRechazadasResponse As obtenerVentasRechazadasResponse
        
        ''' <summary>
        ''' Used by WCF to create the reply object before it fills the headers and the body.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the three arguments as given, with no checks, in the same order as the members
        ''' above.
        ''' </summary>
        Public Sub New(ByVal token As String, ByVal respuesta As Respuesta, ByVal obtenerVentasRechazadasResponse As obtenerVentasRechazadasResponse)
            MyBase.New
            Me.token = token
            Me.respuesta = respuesta
            Me.obtenerVentasRechazadasResponse = obtenerVentasRechazadasResponse
        End Sub
    End Class
    
    ''' <summary>
    ''' Filter body for obtenerDocumentosControlados. It keeps the same pattern as
    ''' obtenerVentasRechazadas but has 21 elements, Order 0 through 20, with extra lists and date
    ''' ranges. Shared names such as destinoDocumento sit at different Order positions here, so one
    ''' type cannot stand in for the other.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.33440"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://cl/garsaro/sve/cns/wsn")>  _
    Public Class obtenerDocumentosControlados
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Backing fields. As in the first filter, writing one directly changes what is serialized
        ''' without any PropertyChanged notification.
        ''' </summary>
        Private tipoDocumentoField() As String
        
        Private codigoAduaneroField() As String
        
        Private destinoDocumentoField As String
        
        Private fechaIngresoDesdeField As Date
        
        Private fechaIngresoHastaField As Date
        
        ''' <summary>
        ''' The visacion and controlado date pairs, like the ingreso pair, are value-type Dates. All
        ''' six are always sent, using Date.MinValue when unset.
        ''' </summary>
        Private fechaVisacionDesdeField As Date
        
        Private fechaVisacionHastaField As Date
        
        Private fechaControladoDesdeField As Date
        
        Private fechaControladoHastaField As Date
        
        Private glosaDocumentoField As String
        
        Private numeroAtencionField() As System.Nullable(Of Long)
        
        Private numeroComercialDesdeField As String
        
        Private numeroComercialHastaField As String
        
        Private numeroProvisorioField() As System.Nullable(Of Long)
        
        Private nombreCompradorField As String
        
        Private procedenciaDocumentoField As String
        
        Private rutAgenteAduanaField() As String
        
        Private rutCompradorField() As String
        
        Private rutEmpresaUsuariaField() As String
        
        Private cuentaUsuarioField As String
        
        Private viaIngresoField As String
        
        ''' <summary>
        ''' The order in which the two attributes are listed has no effect. Order:=0 alone places
        ''' tipoDocumento first, as a wrapper with JavaLangstring children.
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
        
        ''' <summary>
        ''' Second list element, at Order 1. A Nothing array is omitted, and an empty array sends an
        ''' empty codigoAduanero wrapper.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("JavaLangstring", [Namespace]:="java:cl.garsaro.sve.cns.wsn"),  _
         System.Xml.Serialization.XmlArrayAttribute(Order:=1)>  _
        Public Property codigoAduanero() As String()
            Get
                Return Me.codigoAduaneroField
            End Get
            Set
                Me.codigoAduaneroField = value
                Me.RaisePropertyChanged("codigoAduanero")
            End Set
        End Property
        
        ''' <summary>
        ''' At Order 2 here, compared with Order 1 in obtenerVentasRechazadas, because the two lists
        ''' come before it.
        ''' </summary>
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
        ''' Always sent, like every Date property in these filters. There is no way to omit it short
        ''' of changing the type or adding a Specified member.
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
        Public Property fechaVisacionDesde() As Date
            Get
                Return Me.fechaVisacionDesdeField
            End Get
            Set
                Me.fechaVisacionDesdeField = value
                Me.RaisePropertyChanged("fechaVisacionDesde")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=6)>  _
        Public Property fechaVisacionHasta() As Date
            Get
                Return Me.fechaVisacionHastaField
            End Get
            Set
                Me.fechaVisacionHastaField = value
                Me.RaisePropertyChanged("fechaVisacionHasta")
            End Set
        End Property
        
        ''' <summary>
        ''' Start bound of the controlado date range, at Order 7. It has no counterpart in the
        ''' rechazadas filter.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=7)>  _
        Public Property fechaControladoDesde() As Date
            Get
                Return Me.fechaControladoDesdeField
            End Get
            Set
                Me.fechaControladoDesdeField = value
                Me.RaisePropertyChanged("fechaControladoDesde")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=8)>  _
        Public Property fechaControladoHasta() As Date
            Get
                Return Me.fechaControladoHastaField
            End Get
            Set
                Me.fechaControladoHastaField = value
                Me.RaisePropertyChanged("fechaControladoHasta")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=9)>  _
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
        ''' Wrapper with JavaLanglong children, at Order 10 here instead of 7. Replacing the whole
        ''' array raises PropertyChanged, while editing its slots in place does not.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("JavaLanglong", [Namespace]:="java:cl.garsaro.sve.cns.wsn"),  _
         System.Xml.Serialization.XmlArrayAttribute(Order:=10)>  _
        Public Property numeroAtencion() As System.Nullable(Of Long)()
            Get
                Return Me.numeroAtencionField
            End Get
            Set
                Me.numeroAtencionField = value
                Me.RaisePropertyChanged("numeroAtencion")
            End Set
        End Property
        
        ''' <summary>
        ''' String bounds sent as text. Their values are not compared or validated here.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=11)>  _
        Public Property numeroComercialDesde() As String
            Get
                Return Me.numeroComercialDesdeField
            End Get
            Set
                Me.numeroComercialDesdeField = value
                Me.RaisePropertyChanged("numeroComercialDesde")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=12)>  _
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
        ''' Same wire form as numeroAtencion, at Order 13.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("JavaLanglong", [Namespace]:="java:cl.garsaro.sve.cns.wsn"),  _
         System.Xml.Serialization.XmlArrayAttribute(Order:=13)>  _
        Public Property numeroProvisorio() As System.Nullable(Of Long)()
            Get
                Return Me.numeroProvisorioField
            End Get
            Set
                Me.numeroProvisorioField = value
                Me.RaisePropertyChanged("numeroProvisorio")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=14)>  _
        Public Property nombreComprador() As String
            Get
                Return Me.nombreCompradorField
            End Get
            Set
                Me.nombreCompradorField = value
                Me.RaisePropertyChanged("nombreComprador")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=15)>  _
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
        ''' One of three RUT string lists at Orders 16, 17 and 18. Each uses JavaLangstring as the
        ''' item element.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("JavaLangstring", [Namespace]:="java:cl.garsaro.sve.cns.wsn"),  _
         System.Xml.Serialization.XmlArrayAttribute(Order:=16)>  _
        Public Property rutAgenteAduana() As String()
            Get
                Return Me.rutAgenteAduanaField
            End Get
            Set
                Me.rutAgenteAduanaField = value
                Me.RaisePropertyChanged("rutAgenteAduana")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlArrayItemAttribute("JavaLangstring", [Namespace]:="java:cl.garsaro.sve.cns.wsn"),  _
         System.Xml.Serialization.XmlArrayAttribute(Order:=17)>  _
        Public Property rutComprador() As String()
            Get
                Return Me.rutCompradorField
            End Get
            Set
                Me.rutCompradorField = value
                Me.RaisePropertyChanged("rutComprador")
            End Set
        End Property
        
        ''' <summary>
        ''' As in tipoDocumento, XmlArray is listed before XmlArrayItem. The element sequence
        ''' depends only on Order:=18.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(Order:=18),  _
         System.Xml.Serialization.XmlArrayItemAttribute("JavaLangstring", [Namespace]:="java:cl.garsaro.sve.cns.wsn")>  _
        Public Property rutEmpresaUsuaria() As String()
            Get
                Return Me.rutEmpresaUsuariaField
            End Get
            Set
                Me.rutEmpresaUsuariaField = value
                Me.RaisePropertyChanged("rutEmpresaUsuaria")
            End Set
        End Property
        
        ''' <summary>
        ''' A single string, not a list, placed between rutEmpresaUsuaria and viaIngreso. It is
        ''' omitted when Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=19)>  _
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
        ''' Last element at Order 20. A property added after it needs Order 21 to keep the sequence.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=20)>  _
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
        ''' Raised after each property store in this class, with this instance as the sender.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Does nothing when no handler is attached. Setters called during deserialization
        ''' therefore need no subscriber.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply body for obtenerDocumentosControlados. Like the rechazadas reply, it carries only a
    ''' return string, with its element name taken from the obtenerDocumentosControladosResponse
    ''' field of obtenerDocumentosControladosResponse1.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.33440"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://cl/garsaro/sve/cns/wsn")>  _
    Public Class obtenerDocumentosControladosResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private returnField As String
        
        ''' <summary>
        ''' Bracketed because Return is a keyword. The element name on the wire is return.
        ''' </summary>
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
    ''' Request contract for obtenerDocumentosControlados, unwrapped like
    ''' obtenerVentasRechazadasRequest. The body element takes the name of the
    ''' obtenerDocumentosControlados field.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class obtenerDocumentosControladosRequest
        
        ''' <summary>
        ''' The same header name and namespace as the rechazadas request, so one token value can be
        ''' passed to either operation.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="cl.garsaro.sve")>  _
        Public token As String
        
        ''' <summary>
        ''' Only body member. Its field name is the element name the service receives.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://cl/garsaro/sve/cns/wsn", Order:=0)>  _
        Public obtenerDocumentosControlados As obtenerDocumentosControlados
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the token and filter references without checks.
        ''' </summary>
        Public Sub New(ByVal token As String, ByVal obtenerDocumentosControlados As obtenerDocumentosControlados)
            MyBase.New
            Me.token = token
            Me.obtenerDocumentosControlados = obtenerDocumentosControlados
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply contract with token and respuesta read from headers and the reply body read from the
    ''' SOAP body, mirroring obtenerVentasRechazadasResponse1.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class obtenerDocumentosControladosResponse1
        
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="cl.garsaro.sve")>  _
        Public token As String
        
        ''' <summary>
        ''' Second reply header, of type Respuesta, read from the reply headers rather than from the
        ''' body.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="cl.garsaro.sve")>  _
        Public respuesta As Respuesta
        
        ''' <summary>
        ''' Reached as obtenerDocumentosControladosResponse.return to get the reply string.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://cl/garsaro/sve/cns/wsn", Order:=0)>  _
        Public obtenerDocumentosControladosResponse As obtenerDocumentosControladosResponse
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Assigns the three arguments in member order, with no validation.
        ''' </summary>
        Public Sub New(ByVal token As String, ByVal respuesta As Respuesta, ByVal obtenerDocumentosControladosResponse As obtenerDocumentosControladosResponse)
            MyBase.New
            Me.token = token
            Me.respuesta = respuesta
            Me.obtenerDocumentosControladosResponse = obtenerDocumentosControladosResponse
        End Sub
    End Class
End Namespace
