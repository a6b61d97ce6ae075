' These types carry the messages for two SOAP service operations: a query for rejected purchases
' and a query for finished documents. Each operation has four types: an XML-serialized filter
' body, an XML-serialized reply body holding one string, and two unwrapped WCF message contracts
' that pair those bodies with SOAP headers. A caller fills a filter object and wraps it with a
' token in the Request contract. The reply arrives as the matching Response1 contract, whose body
' holds the return string and whose headers carry a token and a Respuesta. Every property setter
' stores the value first and then raises PropertyChanged with the property's wire name, so bound
' views see each assignment.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Renvalio.WebBandejasF
    
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.33440"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://cl/garsaro/sve/cns/wsn")>  _
    Public Class obtenerComprasRechazadas
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Backing fields keep values exactly as assigned. No setter checks, trims or compares
        ''' them, so a Desde value later than its Hasta partner is sent as given.
        ''' </summary>
        Private comentarioRechazoTraspasoField As String
        
        Private destinoDocumentoField As String
        
        ''' <summary>
        ''' The Date fields start at Date.MinValue and have no matching Specified flag, so they are
        ''' always serialized; an unset filter date goes out as 0001-01-01T00:00:00 rather than
        ''' being left out.
        ''' </summary>
        Private fechaIngresoDesdeField As Date
        
        Private fechaIngresoHastaField As Date
        
        Private fechaRechazoDesdeField As Date
        
        Private fechaRechazoHastaField As Date
        
        Private glosaDocumentoField As String
        
        ''' <summary>
        ''' Array fields start as Nothing, which leaves their wrapper element out of the body until
        ''' a caller assigns an array.
        ''' </summary>
        Private numeroAtencionField() As System.Nullable(Of Long)
        
        Private numeroComercialDesdeField As String
        
        Private numeroComercialHastaField As String
        
        Private numeroProvisorioField() As System.Nullable(Of Long)
        
        Private procedenciaDocumentoField As String
        
        Private rutVendedorField() As String
        
        Private viaIngresoField As String
        
        ''' <summary>
        ''' Order values 0 to 13 fix the element sequence inside the body. XmlSerializer requires an
        ''' Order on every member once any member uses one, so a new property needs the next number,
        ''' and renumbering changes the shape the service receives.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property comentarioRechazoTraspaso() As String
            Get
                Return Me.comentarioRechazoTraspasoField
            End Get
            Set
                ' The value is stored before the event is raised, so a handler that reads the
                ' property sees the new value; the event fires even when the value is unchanged.
                Me.comentarioRechazoTraspasoField = value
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
        ''' Paired with fechaIngresoHasta at Order 3 to bound the entry date; both are always sent,
        ''' so a caller that wants only one bound still transmits the other's default.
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
        
        ''' <summary>
        ''' Rejection-date bounds at Order 4 and 5 take the place that the finished-documents filter
        ''' gives to its fechaVisacion pair; otherwise the first seven elements of the two filters
        ''' match in name and type.
        ''' </summary>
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
        ''' Written as a numeroAtencion wrapper holding one JavaLanglong element per item, in the
        ''' java:cl.garsaro.sve.cns.wsn namespace rather than the body namespace. A Nothing array
        ''' omits the wrapper. An empty array writes an empty wrapper.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(Order:=7),  _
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
        
        ''' <summary>
        ''' The commercial-number bounds are strings, so any ordering between Desde and Hasta is
        ''' left to the service; a Nothing value omits the element rather than sending an empty one.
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
        ''' Uses the same wrapper-and-item layout as numeroAtencion at Order 10, with items named
        ''' JavaLanglong in the java:cl.garsaro.sve.cns.wsn namespace.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(Order:=10),  _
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
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=11)>  _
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
        ''' String counterpart of the numeric arrays: items are written as JavaLangstring elements
        ''' in the java:cl.garsaro.sve.cns.wsn namespace inside a rutVendedor wrapper, and a Nothing
        ''' array omits the wrapper.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(Order:=12),  _
         System.Xml.Serialization.XmlArrayItemAttribute("JavaLangstring", [Namespace]:="java:cl.garsaro.sve.cns.wsn")>  _
        Public Property rutVendedor() As String()
            Get
                Return Me.rutVendedorField
            End Get
            Set
                Me.rutVendedorField = value
                Me.RaisePropertyChanged("rutVendedor")
            End Set
        End Property
        
        ''' <summary>
        ''' Last element of the body at Order 13; anything added after it must take Order 14 or
        ''' later.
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
        
        ''' <summary>
        ''' With no subscribers, RaiseEvent does nothing, so setters work the same whether or not
        ''' anything is bound.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected so derived types can raise the event for their own members. The name passed
        ''' must match the property name exactly; for example, [return] passes "return", which a
        ''' binding compares with the property's name without brackets.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply body for the rejected-purchases query, an anonymous XML type in the same namespace as
    ''' the filter. The whole result comes back as the single string in its return element, with no
    ''' further structure.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.33440"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://cl/garsaro/sve/cns/wsn")>  _
    Public Class obtenerComprasRechazadasResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private returnField As String
        
        ''' <summary>
        ''' The brackets only escape the Visual Basic keyword; the property name and the serialized
        ''' element are both return.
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
    ''' Outgoing message for the rejected-purchases call. Because IsWrapped is False, the
    ''' obtenerComprasRechazadas element is placed directly under the SOAP Body with no operation
    ''' wrapper around it, and the token travels separately as a header.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=False)>  _
    Public Class obtenerComprasRechazadasRequest
        
        ''' <summary>
        ''' Sent as a SOAP header in the cl.garsaro.sve namespace, apart from the body, so the
        ''' filter object never carries it.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="cl.garsaro.sve")>  _
        Public token As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://cl/garsaro/sve/cns/wsn", Order:=0)>  _
        Public obtenerComprasRechazadas As obtenerComprasRechazadas
        
        ''' <summary>
        ''' Leaves both members Nothing, for code that builds the message first and assigns the
        ''' token and filter afterwards.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the references as passed; the filter object is not copied, so later changes to it
        ''' before sending still show in the message.
        ''' </summary>
        Public Sub New(ByVal token As String, ByVal obtenerComprasRechazadas As obtenerComprasRechazadas)
            MyBase.New
            Me.token = token
            Me.obtenerComprasRechazadas = obtenerComprasRechazadas
        End Sub
    End Class
    
    ''' <summary>
    ''' Incoming message for the rejected-purchases call. The 1 suffix keeps its name apart from the
    ''' obtenerComprasRechazadasResponse body type it contains; the headers and the body are read
    ''' into separate members.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=False)>  _
    Public Class obtenerComprasRechazadasResponse1
        
        ''' <summary>
        ''' Token header returned by the service in the cl.garsaro.sve namespace, separate from the
        ''' token sent in the request.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="cl.garsaro.sve")>  _
        Public token As String
        
        ''' <summary>
        ''' Second reply header, in the same namespace as the token, so reading the string result
        ''' alone does not show what the service returned here.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="cl.garsaro.sve")>  _
        Public respuesta As Respuesta
        
        ''' <summary>
        ''' Single body part; its return property holds the query result string.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://cl/garsaro/sve/cns/wsn", Order:=0)>  _
        Public obtenerComprasRechazadasResponse As obtenerComprasRechazadasResponse
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Assigns all three members as given, with no null checks, in the same header-then-body
        ''' order as the declarations.
        ''' </summary>
        Public Sub New(ByVal token As String, ByVal respuesta As Respuesta, ByVal obtenerComprasRechazadasResponse As obtenerComprasRechazadasResponse)
            MyBase.New
            Me.token = token
            Me.respuesta = respuesta
            Me.obtenerComprasRechazadasResponse = obtenerComprasRechazadasResponse
        End Sub
    End Class
    
    ''' <summary>
    ''' Filter body for the finished-documents query, with 18 elements at Order 0 to 17. Unlike the
    ''' rejected-purchases filter, it starts with the tipoDocumento array and adds buyer, company,
    ''' customs-agent and account fields.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.33440"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://cl/garsaro/sve/cns/wsn")>  _
    Public Class obtenerDocumentosTerminados
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Same storage pattern as the other filter: fields keep values as assigned, Dates default
        ''' to Date.MinValue, and arrays default to Nothing.
        ''' </summary>
        Private tipoDocumentoField() As String
        
        Private destinoDocumentoField As String
        
        Private fechaIngresoDesdeField As Date
        
        Private fechaIngresoHastaField As Date
        
        ''' <summary>
        ''' Visa-date bounds held where the rejected-purchases filter holds its rejection dates;
        ''' like every Date here, they are always serialized.
        ''' </summary>
        Private fechaVisacionDesdeField As Date
        
        Private fechaVisacionHastaField As Date
        
        Private glosaDocumentoField As String
        
        Private numeroAtencionField() As System.Nullable(Of Long)
        
        Private numeroComercialDesdeField As String
        
        Private numeroComercialHastaField As String
        
        Private numeroProvisorioField() As System.Nullable(Of Long)
        
        Private nombreCompradorField As String
        
        Private procedenciaDocumentoField As String
        
        Private razonSocialEmpresaField As String
        
        Private rutAgenteAduanaField() As String
        
        Private rutCompradorField() As String
        
        Private cuentaUsuarioField As String
        
        Private viaIngresoField As String
        
        ''' <summary>
        ''' Opens the body at Order 0, so the wire sequence here differs from the rejected-purchases
        ''' filter, whose first element is comentarioRechazoTraspaso. Items are JavaLangstring
        ''' elements in the java:cl.garsaro.sve.cns.wsn namespace.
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
        Public Property fechaVisacionDesde() As Date
            Get
                Return Me.fechaVisacionDesdeField
            End Get
            Set
                Me.fechaVisacionDesdeField = value
                Me.RaisePropertyChanged("fechaVisacionDesde")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
        Public Property fechaVisacionHasta() As Date
            Get
                Return Me.fechaVisacionHastaField
            End Get
            Set
                Me.fechaVisacionHastaField = value
                Me.RaisePropertyChanged("fechaVisacionHasta")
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
        ''' Same numeric array layout as in the rejected-purchases filter: a numeroAtencion wrapper
        ''' of JavaLanglong items, omitted when Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(Order:=7),  _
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
        ''' Numeric array at Order 10, written like numeroAtencion.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(Order:=10),  _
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
        ''' Taking Order 11 moves procedenciaDocumento to 12 here, where the rejected-purchases
        ''' filter has it at 11, so the shared members do not line up by number from this point on.
        ''' </summary>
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
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=13)>  _
        Public Property razonSocialEmpresa() As String
            Get
                Return Me.razonSocialEmpresaField
            End Get
            Set
                Me.razonSocialEmpresaField = value
                Me.RaisePropertyChanged("razonSocialEmpresa")
            End Set
        End Property
        
        ''' <summary>
        ''' First of two string arrays for tax identifiers, at Order 14 and 15; each writes its own
        ''' wrapper of JavaLangstring items.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(Order:=14),  _
         System.Xml.Serialization.XmlArrayItemAttribute("JavaLangstring", [Namespace]:="java:cl.garsaro.sve.cns.wsn")>  _
        Public Property rutAgenteAduana() As String()
            Get
                Return Me.rutAgenteAduanaField
            End Get
            Set
                Me.rutAgenteAduanaField = value
                Me.RaisePropertyChanged("rutAgenteAduana")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlArrayAttribute(Order:=15),  _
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
        
        ''' <summary>
        ''' Single string sent in the body at Order 16, unlike the token, which travels as a header.
        ''' </summary>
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
        
        ''' <summary>
        ''' Last element at Order 17; new members must follow it.
        ''' </summary>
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
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.33440"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://cl/garsaro/sve/cns/wsn")>  _
    Public Class obtenerDocumentosTerminadosResponse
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
    ''' Unwrapped request for the processed-documents query: the token goes in the cl.garsaro.sve
    ''' header and the filters form the body.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=False)>  _
    Public Class obtenerDocumentosTerminadosRequest
        
        ''' <summary>
        ''' Header token in the cl.garsaro.sve namespace, the same placement as in the
        ''' rejected-purchases request.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="cl.garsaro.sve")>  _
        Public token As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://cl/garsaro/sve/cns/wsn", Order:=0)>  _
        Public obtenerDocumentosTerminados As obtenerDocumentosTerminados
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the token and the filter reference without copying or validating either.
        ''' </summary>
        Public Sub New(ByVal token As String, ByVal obtenerDocumentosTerminados As obtenerDocumentosTerminados)
            MyBase.New
            Me.token = token
            Me.obtenerDocumentosTerminados = obtenerDocumentosTerminados
        End Sub
    End Class
    
    ''' <summary>
    ''' Incoming message for the finished-documents call: token and Respuesta headers plus one
    ''' unwrapped body part.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=False)>  _
    Public Class obtenerDocumentosTerminadosResponse1
        
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="cl.garsaro.sve")>  _
        Public token As String
        
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="cl.garsaro.sve")>  _
        Public respuesta As Respuesta
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://cl/garsaro/sve/cns/wsn", Order:=0)>  _
        Public obtenerDocumentosTerminadosResponse As obtenerDocumentosTerminadosResponse
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets the two headers and the body reply exactly as passed, matching the
        ''' rejected-purchases reply constructor.
        ''' </summary>
        Public Sub New(ByVal token As String, ByVal respuesta As Respuesta, ByVal obtenerDocumentosTerminadosResponse As obtenerDocumentosTerminadosResponse)
            MyBase.New
            Me.token = token
            Me.respuesta = respuesta
            Me.obtenerDocumentosTerminadosResponse = obtenerDocumentosTerminadosResponse
        End Sub
    End Class
End Namespace
