' Defines the SOAP message contracts and XML body types used to call the
' consultarBandejaDocumentosRetenidos and obtenerVistosBuenosPendientes operations and to read
' their replies, plus the reply wrapper for obtenerVentasPendientes. Each request class puts a
' caller-supplied token in a SOAP header and wraps one filter body object. Each ...Response1 class
' carries a token header and a respuesta header back, together with a body object. Filter bodies
' are filled property by property, wrapped with the token in a request, and written to XML in the
' fixed sequence their Order attributes give. Reply bodies hold the result as a single return
' string, and every property of the body types raises PropertyChanged on each assignment.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Renvalio.WebBandejasF
    
    '''Comentarios a nivel de observación.
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class obtenerVentasPendientesResponse1
        
        '''Comentarios a nivel de observación.
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="cl.garsaro.sve")>  _
        Public token As String
        
        '''Comentarios a nivel de observación.
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="cl.garsaro.sve")>  _
        Public respuesta As Respuesta
        
        '''Comentarios a nivel de observación.
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://cl/garsaro/sve/cns/wsn", Order:=0)>  _
        Public obtenerVentasPendientesResponse As obtenerVentasPendientesResponse
        
        '''Comentarios a nivel de observación.
        Public Sub New()
            ' The parameterless constructor lets WCF create the message before it fills the token
            ' and respuesta headers and the body from a reply. The header namespace cl.garsaro.sve
            ' and the body namespace must match the service exactly.
            MyBase.New
        End Sub
        
        '''Comentarios a nivel de observación.
        Public Sub New(ByVal token As String, ByVal respuesta As Respuesta, ByVal obtenerVentasPendientesResponse As obtenerVentasPendientesResponse)
            ' Copies the three arguments into the public fields as given, with no checks, so a
            ' Nothing respuesta or body stays Nothing and code reading a reply built this way has
            ' to test them before use.
            MyBase.New
            ' The reply carries its own token header, separate from the token placed in the
            ' request object; nothing in this class links or compares the two.
            Me.token = token
            ' respuesta is a second header in the same namespace as token; what it holds is
            ' defined by the Respuesta type, not here.
            Me.respuesta = respuesta
            ' The body member has Order 0, and because IsWrapped is false it is written directly
            ' inside the SOAP body with no extra element named after this class.
            Me.obtenerVentasPendientesResponse = obtenerVentasPendientesResponse
        End Sub
    End Class
    
    '''Comentarios a nivel de observación.
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class consultarBandejaDocumentosRetenidosRequest
        
        '''Comentarios a nivel de observación.
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="cl.garsaro.sve")>  _
        Public token As String
        
        '''Comentarios a nivel de observación.
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://cl/garsaro/sve/cns/wsn", Order:=0)>  _
        Public consultarBandejaDocumentosRetenidos As consultarBandejaDocumentosRetenidos
        
        '''Comentarios a nivel de observación.
        Public Sub New()
            ' Leaves both token and the body as Nothing; nothing here fills them, so a caller
            ' using this form has to assign both public fields before sending.
            MyBase.New
        End Sub
        
        '''Comentarios a nivel de observación.
        Public Sub New(ByVal token As String, ByVal consultarBandejaDocumentosRetenidos As consultarBandejaDocumentosRetenidos)
            ' The token travels as a SOAP header in namespace cl.garsaro.sve, not inside the body.
            ' Each request carries its own token.
            MyBase.New
            ' Requests carry only the token header; unlike the reply classes there is no respuesta
            ' header on the way out.
            Me.token = token
            ' The body object is stored by reference, so property changes made to it after this
            ' constructor runs, but before the call is sent, are the ones that get serialized.
            Me.consultarBandejaDocumentosRetenidos = consultarBandejaDocumentosRetenidos
        End Sub
    End Class
    
    '''Comentarios a nivel de observación.
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.33440"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://cl/garsaro/sve/cns/wsn")>  _
    Public Class consultarBandejaDocumentosRetenidos
        Inherits System.Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' String filters left as Nothing are omitted from the XML entirely, which differs from how
        ''' the Date fields below behave.
        ''' </summary>
        Private destinoMercanciaField As String
        
        ''' <summary>
        ''' Date is a value type with no companion Specified flag, so it is always written; if never
        ''' set it goes out as the minimum Date, 0001-01-01T00:00:00, rather than being left out.
        ''' </summary>
        Private fechaIngresoDesdeField As Date
        
        ''' <summary>
        ''' Pairs with fechaIngresoDesdeField as a range; nothing in this class checks that the
        ''' start is not after the end, so that order is up to the caller.
        ''' </summary>
        Private fechaIngresoHastaField As Date
        
        ''' <summary>
        ''' Free text sent exactly as assigned, with no trimming or length limit applied here.
        ''' </summary>
        Private glosaField As String
        
        ''' <summary>
        ''' When this array is Nothing, the numeroAtencion element is left out. An empty array
        ''' writes the element with no children. Each entry is written as a JavaLangstring element
        ''' in namespace java:cl.garsaro.sve.cns.wsn, not in the body namespace.
        ''' </summary>
        Private numeroAtencionField() As String
        
        ''' <summary>
        ''' Both bounds of this range are kept as strings, so nothing here checks that they are
        ''' numeric or that Desde comes before Hasta; "100" and "99" are accepted as they are.
        ''' </summary>
        Private numeroComercialDesdeField As String
        
        Private numeroComercialHastaField As String
        
        ''' <summary>
        ''' Here these numbers are strings, while obtenerVistosBuenosPendientes declares a field of
        ''' the same name as an array of Nullable(Of Long), so values moved between the two filters
        ''' need converting.
        ''' </summary>
        Private numeroProvisorioField() As String
        
        Private nombreCompradorField As String
        
        Private procedenciaMercanciaField As String
        
        ''' <summary>
        ''' An array of three entries is written as one rutComprador element holding three
        ''' JavaLangstring children, each in the java: namespace rather than the body namespace.
        ''' </summary>
        Private rutCompradorField() As String
        
        ''' <summary>
        ''' Like the other single strings, omitted when Nothing and sent verbatim otherwise.
        ''' </summary>
        Private viaIngresoField As String
        
        ''' <summary>
        ''' This pair, the ingreso pair and the retenido pair are all plain Date values, so all six
        ''' dates are sent on every call even when the caller sets none of them.
        ''' </summary>
        Private fechaVisacionDesdeField As Date
        
        Private fechaVisacionHastaField As Date
        
        ''' <summary>
        ''' Same always-written rule as the other dates: an unset fechaRetenidoDesde still reaches
        ''' the service as the minimum Date.
        ''' </summary>
        Private fechaRetenidoDesdeField As Date
        
        Private fechaRetenidoHastaField As Date
        
        ''' <summary>
        ''' Sent at Order 16, between the date ranges and the last four arrays; moving it would
        ''' change the element sequence the service receives.
        ''' </summary>
        Private cuentaUsuarioField As String
        
        ''' <summary>
        ''' The last four fields are all string arrays serialized at Orders 17 to 20 with the same
        ''' JavaLangstring item name and java: namespace.
        ''' </summary>
        Private rutAgenteAduanaField() As String
        
        Private rutEmpresaUsuariaField() As String
        
        Private tiposDocumentosField() As String
        
        ''' <summary>
        ''' codigosAduaneros is the final element of the body at Order 20; any new member needs a
        ''' higher Order to keep the existing sequence unchanged.
        ''' </summary>
        Private codigosAduanerosField() As String
        
        '''Comentarios a nivel de observación.
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property destinoMercancia() As String
            Get
                ' Returns the stored value directly; getters in this class never raise
                ' PropertyChanged, only setters do.
                Return Me.destinoMercanciaField
            End Get
            Set
                ' Stores the value and then notifies, so a handler reading the property from
                ' inside the event already sees the new value.
                Me.destinoMercanciaField = value
                ' Raised on every assignment, even when the new value equals the old one; the
                ' string must match the property name exactly, since listeners compare names, and
                ' renaming the property without updating this literal leaves them hearing a stale
                ' name.
                Me.RaisePropertyChanged("destinoMercancia")
            End Set
        End Property
        
        '''Comentarios a nivel de observación.
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property fechaIngresoDesde() As Date
            Get
                Return Me.fechaIngresoDesdeField
            End Get
            Set
                Me.fechaIngresoDesdeField = value
                ' Notification happens for Date values as well, including an assignment of the
                ' same date again.
                Me.RaisePropertyChanged("fechaIngresoDesde")
            End Set
        End Property
        
        '''Comentarios a nivel de observación.
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property fechaIngresoHasta() As Date
            Get
                Return Me.fechaIngresoHastaField
            End Get
            Set
                Me.fechaIngresoHastaField = value
                Me.RaisePropertyChanged("fechaIngresoHasta")
            End Set
        End Property
        
        '''Comentarios a nivel de observación.
        <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
        Public Property glosa() As String
            Get
                Return Me.glosaField
            End Get
            Set
                Me.glosaField = value
                Me.RaisePropertyChanged("glosa")
            End Set
        End Property
        
        '''Comentarios a nivel de observación.
        <System.Xml.Serialization.XmlArrayAttribute(Order:=4),  _
         System.Xml.Serialization.XmlArrayItemAttribute("JavaLangstring", [Namespace]:="java:cl.garsaro.sve.cns.wsn")>  _
        Public Property numeroAtencion() As String()
            Get
                ' Returns the stored array itself, not a copy, so changing an element through it
                ' alters what will be serialized without raising PropertyChanged; only assigning a
                ' whole new array raises it.
                Return Me.numeroAtencionField
            End Get
            Set
                ' Stores the caller's array reference as is, so the caller and this object share
                ' the same array after the assignment.
                Me.numeroAtencionField = value
                Me.RaisePropertyChanged("numeroAtencion")
            End Set
        End Property
        
        '''Comentarios a nivel de observación.
        <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
        Public Property numeroComercialDesde() As String
            Get
                Return Me.numeroComercialDesdeField
            End Get
            Set
                Me.numeroComercialDesdeField = value
                Me.RaisePropertyChanged("numeroComercialDesde")
            End Set
        End Property
        
        '''Comentarios a nivel de observación.
        <System.Xml.Serialization.XmlElementAttribute(Order:=6)>  _
        Public Property numeroComercialHasta() As String
            Get
                Return Me.numeroComercialHastaField
            End Get
            Set
                Me.numeroComercialHastaField = value
                Me.RaisePropertyChanged("numeroComercialHasta")
            End Set
        End Property
        
        '''Comentarios a nivel de observación.
        <System.Xml.Serialization.XmlArrayAttribute(Order:=7),  _
         System.Xml.Serialization.XmlArrayItemAttribute("JavaLangstring", [Namespace]:="java:cl.garsaro.sve.cns.wsn")>  _
        Public Property numeroProvisorio() As String()
            Get
                ' Same shared-array behaviour as numeroAtencion: element edits made through this
                ' getter go unnoticed by PropertyChanged listeners.
                Return Me.numeroProvisorioField
            End Get
            Set
                Me.numeroProvisorioField = value
                Me.RaisePropertyChanged("numeroProvisorio")
            End Set
        End Property
        
        '''Comentarios a nivel de observación.
        <System.Xml.Serialization.XmlElementAttribute(Order:=8)>  _
        Public Property nombreComprador() As String
            Get
                Return Me.nombreCompradorField
            End Get
            Set
                Me.nombreCompradorField = value
                Me.RaisePropertyChanged("nombreComprador")
            End Set
        End Property
        
        '''Comentarios a nivel de observación.
        <System.Xml.Serialization.XmlElementAttribute(Order:=9)>  _
        Public Property procedenciaMercancia() As String
            Get
                Return Me.procedenciaMercanciaField
            End Get
            Set
                Me.procedenciaMercanciaField = value
                Me.RaisePropertyChanged("procedenciaMercancia")
            End Set
        End Property
        
        '''Comentarios a nivel de observación.
        <System.Xml.Serialization.XmlArrayAttribute(Order:=10),  _
         System.Xml.Serialization.XmlArrayItemAttribute("JavaLangstring", [Namespace]:="java:cl.garsaro.sve.cns.wsn")>  _
        Public Property rutComprador() As String()
            Get
                ' The returned array is the live one used when the body is written, so clearing it
                ' to Nothing via the setter removes the element, while emptying it keeps an empty
                ' element.
                Return Me.rutCompradorField
            End Get
            Set
                Me.rutCompradorField = value
                Me.RaisePropertyChanged("rutComprador")
            End Set
        End Property
        
        '''Comentarios a nivel de observación.
        <System.Xml.Serialization.XmlElementAttribute(Order:=11)>  _
        Public Property viaIngreso() As String
            Get
                Return Me.viaIngresoField
            End Get
            Set
                Me.viaIngresoField = value
                Me.RaisePropertyChanged("viaIngreso")
            End Set
        End Property
        
        '''Comentarios a nivel de observación.
        <System.Xml.Serialization.XmlElementAttribute(Order:=12)>  _
        Public Property fechaVisacionDesde() As Date
            Get
                Return Me.fechaVisacionDesdeField
            End Get
            Set
                ' Assigning a visa date always notifies, and whatever Date is stored here is what
                ' gets written, default included.
                Me.fechaVisacionDesdeField = value
                Me.RaisePropertyChanged("fechaVisacionDesde")
            End Set
        End Property
        
        '''Comentarios a nivel de observación.
        <System.Xml.Serialization.XmlElementAttribute(Order:=13)>  _
        Public Property fechaVisacionHasta() As Date
            Get
                Return Me.fechaVisacionHastaField
            End Get
            Set
                Me.fechaVisacionHastaField = value
                Me.RaisePropertyChanged("fechaVisacionHasta")
            End Set
        End Property
        
        '''Comentarios a nivel de observación.
        <System.Xml.Serialization.XmlElementAttribute(Order:=14)>  _
        Public Property fechaRetenidoDesde() As Date
            Get
                Return Me.fechaRetenidoDesdeField
            End Get
            Set
                Me.fechaRetenidoDesdeField = value
                Me.RaisePropertyChanged("fechaRetenidoDesde")
            End Set
        End Property
        
        '''Comentarios a nivel de observación.
        <System.Xml.Serialization.XmlElementAttribute(Order:=15)>  _
        Public Property fechaRetenidoHasta() As Date
            Get
                Return Me.fechaRetenidoHastaField
            End Get
            Set
                Me.fechaRetenidoHastaField = value
                ' This setter closes the three date ranges; each of the six date properties
                ' notifies under its own name.
                Me.RaisePropertyChanged("fechaRetenidoHasta")
            End Set
        End Property
        
        '''Comentarios a nivel de observación.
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
        
        '''Comentarios a nivel de observación.
        <System.Xml.Serialization.XmlArrayAttribute(Order:=17),  _
         System.Xml.Serialization.XmlArrayItemAttribute("JavaLangstring", [Namespace]:="java:cl.garsaro.sve.cns.wsn")>  _
        Public Property rutAgenteAduana() As String()
            Get
                ' Shares the array reference with the caller in both directions, as the other
                ' array properties do.
                Return Me.rutAgenteAduanaField
            End Get
            Set
                Me.rutAgenteAduanaField = value
                Me.RaisePropertyChanged("rutAgenteAduana")
            End Set
        End Property
        
        '''Comentarios a nivel de observación.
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
        
        '''Comentarios a nivel de observación.
        <System.Xml.Serialization.XmlArrayAttribute(Order:=19),  _
         System.Xml.Serialization.XmlArrayItemAttribute("JavaLangstring", [Namespace]:="java:cl.garsaro.sve.cns.wsn")>  _
        Public Property tiposDocumentos() As String()
            Get
                Return Me.tiposDocumentosField
            End Get
            Set
                Me.tiposDocumentosField = value
                ' The event name matches the property name exactly; listeners filtering on
                ' "tiposDocumentos" depend on this literal.
                Me.RaisePropertyChanged("tiposDocumentos")
            End Set
        End Property
        
        '''Comentarios a nivel de observación.
        <System.Xml.Serialization.XmlArrayAttribute(Order:=20),  _
         System.Xml.Serialization.XmlArrayItemAttribute("JavaLangstring", [Namespace]:="java:cl.garsaro.sve.cns.wsn")>  _
        Public Property codigosAduaneros() As String()
            Get
                Return Me.codigosAduanerosField
            End Get
            Set
                Me.codigosAduanerosField = value
                ' The last setter of the class; like all the others it raises the event after the
                ' field is updated.
                Me.RaisePropertyChanged("codigosAduaneros")
            End Set
        End Property
        
        '''Comentarios a nivel de observación.
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        '''Comentarios a nivel de observación.
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' RaiseEvent in Visual Basic does nothing when no handler is attached, so setting
            ' properties with no listener is a no-op beyond the store; each call allocates a fresh
            ' PropertyChangedEventArgs with the given name.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''Comentarios a nivel de observación.
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.33440"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://cl/garsaro/sve/cns/wsn")>  _
    Public Class consultarBandejaDocumentosRetenidosResponse
        Inherits System.Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The reply body holds only this one string; any structure in the result travels inside
        ''' this text rather than as typed XML members here.
        ''' </summary>
        Private returnField As String
        
        '''Comentarios a nivel de observación.
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property [return]() As String
            Get
                ' The brackets around return escape the Visual Basic keyword, so the property and
                ' the XML element are both named return.
                Return Me.returnField
            End Get
            Set
                Me.returnField = value
                ' The notification uses the plain name "return" without brackets, matching the
                ' name reflection reports for the property.
                Me.RaisePropertyChanged("return")
            End Set
        End Property
        
        '''Comentarios a nivel de observación.
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        '''Comentarios a nivel de observación.
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Handlers receive this object as sender, so one handler can serve several reply
            ' instances and tell them apart by sender.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''Comentarios a nivel de observación.
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class consultarBandejaDocumentosRetenidosResponse1
        
        '''Comentarios a nivel de observación.
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="cl.garsaro.sve")>  _
        Public token As String
        
        '''Comentarios a nivel de observación.
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="cl.garsaro.sve")>  _
        Public respuesta As Respuesta
        
        '''Comentarios a nivel de observación.
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://cl/garsaro/sve/cns/wsn", Order:=0)>  _
        Public consultarBandejaDocumentosRetenidosResponse As consultarBandejaDocumentosRetenidosResponse
        
        '''Comentarios a nivel de observación.
        Public Sub New()
            ' Leaves the two headers and the body as Nothing until the fields are assigned,
            ' whether by the WCF runtime reading a reply or by the caller.
            MyBase.New
        End Sub
        
        '''Comentarios a nivel de observación.
        Public Sub New(ByVal token As String, ByVal respuesta As Respuesta, ByVal consultarBandejaDocumentosRetenidosResponse As consultarBandejaDocumentosRetenidosResponse)
            ' Fills the same three members as the reply wrapper for obtenerVentasPendientes, with
            ' no validation of any argument.
            MyBase.New
            ' The token header here is independent of the token the request carried; this class
            ' keeps whatever value it is given.
            Me.token = token
            ' respuesta arrives as a header, so it can be present even when the body member is
            ' Nothing, and the reverse.
            Me.respuesta = respuesta
            ' The body is stored by reference; its return string is reached through
            ' consultarBandejaDocumentosRetenidosResponse.return.
            Me.consultarBandejaDocumentosRetenidosResponse = consultarBandejaDocumentosRetenidosResponse
        End Sub
    End Class
    
    '''Comentarios a nivel de observación.
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.33440"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://cl/garsaro/sve/cns/wsn")>  _
    Public Class obtenerVistosBuenosPendientes
        Inherits System.Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Here the list of document types is the very first element at Order 0, whereas in
        ''' consultarBandejaDocumentosRetenidos the arrays only start at Order 4.
        ''' </summary>
        Private tipoDocumentoField() As String
        
        Private descripcionVistoBuenoField As String
        
        ''' <summary>
        ''' Codes are plain strings, omitted when Nothing and otherwise sent verbatim; nothing here
        ''' checks them against any list.
        ''' </summary>
        Private codigoDestinoMercanciaField As String
        
        ''' <summary>
        ''' Like the other filter, these two dates are plain Date values and are always sent, with
        ''' the minimum Date standing in for an unset bound.
        ''' </summary>
        Private fechaIngresoDesdeField As Date
        
        Private fechaIngresoHastaField As Date
        
        ''' <summary>
        ''' Named glosaDocumento here but glosa in consultarBandejaDocumentosRetenidos; the element
        ''' names differ, so the two cannot be swapped.
        ''' </summary>
        Private glosaDocumentoField As String
        
        ''' <summary>
        ''' As in the other filter, the range bounds are strings, and nothing here checks their
        ''' order or content.
        ''' </summary>
        Private numeroComercialDesdeField As String
        
        Private numeroComercialHastaField As String
        
        ''' <summary>
        ''' Entries are Nullable(Of Long) and are written as JavaLanglong items; a value such as
        ''' 12345 goes out as the text 12345, and non-numeric input cannot be stored here at all, so
        ''' it has to be rejected or converted before assignment.
        ''' </summary>
        Private numeroAtencionField() As System.Nullable(Of Long)
        
        ''' <summary>
        ''' Same numeric item type and JavaLanglong item name as numeroAtencionField, serialized
        ''' next at Order 9.
        ''' </summary>
        Private numeroProvisorioField() As System.Nullable(Of Long)
        
        ''' <summary>
        ''' The last two fields, codigoProcedenciaMercancia and codigoViaIngreso, close the body at
        ''' Orders 10 and 11.
        ''' </summary>
        Private codigoProcedenciaMercanciaField As String
        
        Private codigoViaIngresoField As String
        
        '''Comentarios a nivel de observación.
        <System.Xml.Serialization.XmlArrayAttribute(Order:=0),  _
         System.Xml.Serialization.XmlArrayItemAttribute("JavaLangstring", [Namespace]:="java:cl.garsaro.sve.cns.wsn")>  _
        Public Property tipoDocumento() As String()
            Get
                ' Returns the live array; editing its elements changes the outgoing request
                ' without raising PropertyChanged.
                Return Me.tipoDocumentoField
            End Get
            Set
                Me.tipoDocumentoField = value
                ' Raised only when a whole array is assigned, not when elements of the existing
                ' array change.
                Me.RaisePropertyChanged("tipoDocumento")
            End Set
        End Property
        
        '''Comentarios a nivel de observación.
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property descripcionVistoBueno() As String
            Get
                Return Me.descripcionVistoBuenoField
            End Get
            Set
                Me.descripcionVistoBuenoField = value
                Me.RaisePropertyChanged("descripcionVistoBueno")
            End Set
        End Property
        
        '''Comentarios a nivel de observación.
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property codigoDestinoMercancia() As String
            Get
                Return Me.codigoDestinoMercanciaField
            End Get
            Set
                Me.codigoDestinoMercanciaField = value
                ' Every setter in this class follows the same store-then-notify order used in
                ' consultarBandejaDocumentosRetenidos.
                Me.RaisePropertyChanged("codigoDestinoMercancia")
            End Set
        End Property
        
        '''Comentarios a nivel de observación.
        <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
        Public Property fechaIngresoDesde() As Date
            Get
                Return Me.fechaIngresoDesdeField
            End Get
            Set
                Me.fechaIngresoDesdeField = value
                ' Assigning the same date twice still raises the event twice.
                Me.RaisePropertyChanged("fechaIngresoDesde")
            End Set
        End Property
        
        '''Comentarios a nivel de observación.
        <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
        Public Property fechaIngresoHasta() As Date
            Get
                Return Me.fechaIngresoHastaField
            End Get
            Set
                Me.fechaIngresoHastaField = value
                ' fechaIngresoHasta sits at Order 4 here but at Order 2 in the other filter, so
                ' equal property names do not mean equal element positions.
                Me.RaisePropertyChanged("fechaIngresoHasta")
            End Set
        End Property
        
        '''Comentarios a nivel de observación.
        <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
        Public Property glosaDocumento() As String
            Get
                Return Me.glosaDocumentoField
            End Get
            Set
                Me.glosaDocumentoField = value
                Me.RaisePropertyChanged("glosaDocumento")
            End Set
        End Property
        
        '''Comentarios a nivel de observación.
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
        
        '''Comentarios a nivel de observación.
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
        
        '''Comentarios a nivel de observación.
        <System.Xml.Serialization.XmlArrayAttribute(Order:=8),  _
         System.Xml.Serialization.XmlArrayItemAttribute("JavaLanglong", [Namespace]:="java:cl.garsaro.sve.cns.wsn")>  _
        Public Property numeroAtencion() As System.Nullable(Of Long)()
            Get
                ' The array can hold Nothing entries because its element type is Nullable(Of
                ' Long); callers reading it back should test HasValue before using an entry.
                Return Me.numeroAtencionField
            End Get
            Set
                ' Stores the caller's array reference without copying, so the caller and this
                ' object share it afterwards.
                Me.numeroAtencionField = value
                Me.RaisePropertyChanged("numeroAtencion")
            End Set
        End Property
        
        '''Comentarios a nivel de observación.
        <System.Xml.Serialization.XmlArrayAttribute(Order:=9),  _
         System.Xml.Serialization.XmlArrayItemAttribute("JavaLanglong", [Namespace]:="java:cl.garsaro.sve.cns.wsn")>  _
        Public Property numeroProvisorio() As System.Nullable(Of Long)()
            Get
                Return Me.numeroProvisorioField
            End Get
            Set
                ' Notifies under "numeroProvisorio", the same name the other filter uses for its
                ' string array.
                Me.numeroProvisorioField = value
                Me.RaisePropertyChanged("numeroProvisorio")
            End Set
        End Property
        
        '''Comentarios a nivel de observación.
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
        
        '''Comentarios a nivel de observación.
        <System.Xml.Serialization.XmlElementAttribute(Order:=11)>  _
        Public Property codigoViaIngreso() As String
            Get
                Return Me.codigoViaIngresoField
            End Get
            Set
                Me.codigoViaIngresoField = value
                ' The final setter of the class; the element it feeds closes the body at Order 11.
                Me.RaisePropertyChanged("codigoViaIngreso")
            End Set
        End Property
        
        '''Comentarios a nivel de observación.
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        '''Comentarios a nivel de observación.
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Behaves as the other RaisePropertyChanged methods: a no-op without handlers,
            ' otherwise one event per call carrying this object as sender.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''Comentarios a nivel de observación.
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.33440"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://cl/garsaro/sve/cns/wsn")>  _
    Public Class obtenerVistosBuenosPendientesResponse
        Inherits System.Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The reply body is a single string, just as in
        ''' consultarBandejaDocumentosRetenidosResponse.
        ''' </summary>
        Private returnField As String
        
        '''Comentarios a nivel de observación.
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property [return]() As String
            Get
                ' Returns the stored text unchanged; it is Nothing if the reply held no return
                ' element.
                Return Me.returnField
            End Get
            Set
                Me.returnField = value
                ' The literal "return" must stay in step with the property name for listeners that
                ' filter by name.
                Me.RaisePropertyChanged("return")
            End Set
        End Property
        
        '''Comentarios a nivel de observación.
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        '''Comentarios a nivel de observación.
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Each call creates a new PropertyChangedEventArgs, so handlers can keep the arguments
            ' without them being reused.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''Comentarios a nivel de observación.
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class obtenerVistosBuenosPendientesRequest
        
        '''Comentarios a nivel de observación.
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="cl.garsaro.sve")>  _
        Public token As String
        
        '''Comentarios a nivel de observación.
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://cl/garsaro/sve/cns/wsn", Order:=0)>  _
        Public obtenerVistosBuenosPendientes As obtenerVistosBuenosPendientes
        
        '''Comentarios a nivel de observación.
        Public Sub New()
            ' Leaves token and the body as Nothing; both public fields need assigning before the
            ' request is sent.
            MyBase.New
        End Sub
        
        '''Comentarios a nivel de observación.
        Public Sub New(ByVal token As String, ByVal obtenerVistosBuenosPendientes As obtenerVistosBuenosPendientes)
            ' The token goes in a header in namespace cl.garsaro.sve, apart from the body, and is
            ' stored without any check.
            MyBase.New
            Me.token = token
            ' The body object is kept by reference, so later property changes on it, before
            ' sending, are what the service receives.
            Me.obtenerVistosBuenosPendientes = obtenerVistosBuenosPendientes
        End Sub
    End Class
    
    '''Comentarios a nivel de observación.
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class obtenerVistosBuenosPendientesResponse1
        
        '''Comentarios a nivel de observación.
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="cl.garsaro.sve")>  _
        Public token As String
        
        '''Comentarios a nivel de observación.
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="cl.garsaro.sve")>  _
        Public respuesta As Respuesta
        
        '''Comentarios a nivel de observación.
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://cl/garsaro/sve/cns/wsn", Order:=0)>  _
        Public obtenerVistosBuenosPendientesResponse As obtenerVistosBuenosPendientesResponse
        
        '''Comentarios a nivel de observación.
        Public Sub New()
            ' The runtime can create the reply through this form and then fill the headers and
            ' body from the incoming message.
            MyBase.New
        End Sub
        
        '''Comentarios a nivel de observación.
        Public Sub New(ByVal token As String, ByVal respuesta As Respuesta, ByVal obtenerVistosBuenosPendientesResponse As obtenerVistosBuenosPendientesResponse)
            ' Same three-part layout as the other reply wrappers: two headers and one body member
            ' at Order 0.
            MyBase.New
            ' Whatever token value arrives or is passed is kept as is; nothing here checks it
            ' against the request.
            Me.token = token
            ' respuesta and the body are separate members, so either can be Nothing independently
            ' of the other.
            Me.respuesta = respuesta
            ' The result text is reached through obtenerVistosBuenosPendientesResponse.return on
            ' this stored body object.
            Me.obtenerVistosBuenosPendientesResponse = obtenerVistosBuenosPendientesResponse
        End Sub
    End Class
End Namespace
