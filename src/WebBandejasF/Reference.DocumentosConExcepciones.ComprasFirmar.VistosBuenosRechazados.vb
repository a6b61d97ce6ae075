' Defines the SOAP message contracts and XML payload types for three service operations:
' consultarBandejaDocumentosConExcepciones, obtenerComprasFirmar and
' obtenerVistosBuenosRechazados. Each operation pairs a Request contract with a Response1
' contract. A Request carries a token header and one unwrapped body element. A Response1 carries
' token and respuesta headers plus one body element. A caller builds a filter object, wraps it
' with the token in the Request, and sends it through the service client. The reply is read back
' into the Response1, where the body's single return string and the respuesta header are both
' available.
Imports System.Xml.Serialization

Namespace Renvalio.WebBandejasF

    ''' <summary>
    ''' IsWrapped:=False means no operation wrapper element is written, so the body member below
    ''' becomes the direct child of the SOAP Body. The token goes into the header only.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced), _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=False)> _
    Public Class consultarBandejaDocumentosConExcepcionesRequest

        ''' <summary>
        ''' The token travels as a SOAP header in the "cl.garsaro.sve" namespace, not in the body. Its
        ''' header name and namespace must match what the service expects.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="cl.garsaro.sve")> _
        Public token As String

        ''' <summary>
        ''' The only body part, at Order 0. Its namespace differs from the header namespace, and the
        ''' body element is matched against the service schema by this namespace plus the member
        ''' name.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://cl/garsaro/sve/cns/wsn", Order:=0)> _
        Public consultarBandejaDocumentosConExcepciones As consultarBandejaDocumentosConExcepciones

        ''' <summary>
        ''' Leaves token and the body member as Nothing, so whoever uses this constructor must
        ''' assign both before the message is sent.
        ''' </summary>
        Public Sub New()
            MyBase.New()
        End Sub

        ''' <summary>
        ''' Stores both arguments as given, with no checks, so a Nothing token or body passes
        ''' straight into the message.
        ''' </summary>
        Public Sub New(ByVal token As String, ByVal consultarBandejaDocumentosConExcepciones As consultarBandejaDocumentosConExcepciones)
            MyBase.New()
            Me.token = token
            Me.consultarBandejaDocumentosConExcepciones = consultarBandejaDocumentosConExcepciones
        End Sub
    End Class

    ''' <summary>
    ''' The reply side of consultarBandejaDocumentosConExcepciones. The trailing 1 keeps this
    ''' message contract distinct from the body class, whose name has no suffix. Two headers and one
    ''' body element are read out of the incoming message.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced), _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=False)> _
    Public Class consultarBandejaDocumentosConExcepcionesResponse1

        ''' <summary>
        ''' The token also comes back as a header in the same namespace as the request token. It is
        ''' read independently of the body.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="cl.garsaro.sve")> _
        Public token As String

        ''' <summary>
        ''' Carried as a header rather than in the body, so respuesta is filled from the SOAP header
        ''' block even when the body part holds little or nothing.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="cl.garsaro.sve")> _
        Public respuesta As Respuesta

        ''' <summary>
        ''' Body part at Order 0, in the same body namespace used by the request.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://cl/garsaro/sve/cns/wsn", Order:=0)> _
        Public consultarBandejaDocumentosConExcepcionesResponse As consultarBandejaDocumentosConExcepcionesResponse

        Public Sub New()
            MyBase.New()
        End Sub

        ''' <summary>
        ''' Assigns the three members in parameter order without validation, so any of them may be
        ''' Nothing.
        ''' </summary>
        Public Sub New(ByVal token As String, ByVal respuesta As Respuesta, ByVal consultarBandejaDocumentosConExcepcionesResponse As consultarBandejaDocumentosConExcepcionesResponse)
            MyBase.New()
            Me.token = token
            Me.respuesta = respuesta
            Me.consultarBandejaDocumentosConExcepcionesResponse = consultarBandejaDocumentosConExcepcionesResponse
        End Sub
    End Class

    ''' <summary>
    ''' Filter payload for obtenerComprasFirmar. AnonymousType:=True means the type has no named
    ''' schema type of its own and is written only as the content of the body element. Every
    ''' property setter stores the value and then raises PropertyChanged, which lets bound UI
    ''' controls see edits.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.33440"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://cl/garsaro/sve/cns/wsn")> _
    Public Class obtenerComprasFirmar
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Private codigoDestinoField As String

        ''' <summary>
        ''' Date is a value type, so this field is never Nothing. XmlSerializer writes it on every
        ''' call, and an unassigned field goes out as the default Date value rather than being left
        ''' out.
        ''' </summary>
        Private fechaIngresoDesdeField As Date

        Private fechaIngresoHastaField As Date

        ''' <summary>
        ''' Both the array and its entries may be Nothing. When the array is Nothing, XmlSerializer
        ''' omits the wrapper element, while an empty array still produces an empty wrapper.
        ''' </summary>
        Private numeroAtencionField() As System.Nullable(Of Long)

        ''' <summary>
        ''' The Desde/Hasta range bounds are kept as strings, so nothing on this side checks that
        ''' they are numeric or that Desde is not above Hasta.
        ''' </summary>
        Private numeroComercialDesdeField As String

        Private numeroComercialHastaField As String

        Private glosaDocumentoField As String

        Private numeroProvisorioField() As System.Nullable(Of Long)

        Private codigoProcedenciaField As String

        ''' <summary>
        ''' String array serialized as a wrapper with one item element per entry. Its item name
        ''' differs from the Long arrays.
        ''' </summary>
        Private rutVendedorField() As String

        Private codigoViaIngresoField As String

        ''' <summary>
        ''' Every serialized member of this class carries an Order from 0 to 10. XmlSerializer
        ''' requires Order on all such members once any of them uses it, so a new property needs an
        ''' Order too.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)> _
        Public Property codigoDestino() As String
            Get
                Return Me.codigoDestinoField
            End Get
            Set(ByVal value As String)
                Me.codigoDestinoField = value
                ' The notification fires on every set, even when the new value equals the old one.
                ' The literal name must match the property name, or listeners will miss the
                ' change.
                Me.RaisePropertyChanged("codigoDestino")
            End Set
        End Property

        ''' <summary>
        ''' Written as an xs:dateTime element, and together with fechaIngresoHasta it forms the
        ''' entry-date range.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)> _
        Public Property fechaIngresoDesde() As Date
            Get
                Return Me.fechaIngresoDesdeField
            End Get
            Set(ByVal value As Date)
                Me.fechaIngresoDesdeField = value
                Me.RaisePropertyChanged("fechaIngresoDesde")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=2)> _
        Public Property fechaIngresoHasta() As Date
            Get
                Return Me.fechaIngresoHastaField
            End Get
            Set(ByVal value As Date)
                Me.fechaIngresoHastaField = value
                Me.RaisePropertyChanged("fechaIngresoHasta")
            End Set
        End Property

        ''' <summary>
        ''' XmlArray writes a numeroAtencion wrapper, and XmlArrayItem names each entry JavaLanglong
        ''' in the "java:cl.garsaro.sve.cns.wsn" namespace. That is a third namespace, separate from
        ''' the body's. Changing either the name or the namespace breaks the match with the schema.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(Order:=3), _
         System.Xml.Serialization.XmlArrayItemAttribute("JavaLanglong", [Namespace]:="java:cl.garsaro.sve.cns.wsn")> _
        Public Property numeroAtencion() As System.Nullable(Of Long)()
            Get
                ' Returns the stored array itself, so changing its elements in place does not
                ' raise PropertyChanged. Only assigning a new array through the setter does.
                Return Me.numeroAtencionField
            End Get
            Set(ByVal value As System.Nullable(Of Long)())
                Me.numeroAtencionField = value
                Me.RaisePropertyChanged("numeroAtencion")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=4)> _
        Public Property numeroComercialDesde() As String
            Get
                Return Me.numeroComercialDesdeField
            End Get
            Set(ByVal value As String)
                Me.numeroComercialDesdeField = value
                Me.RaisePropertyChanged("numeroComercialDesde")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=5)> _
        Public Property numeroComercialHasta() As String
            Get
                Return Me.numeroComercialHastaField
            End Get
            Set(ByVal value As String)
                Me.numeroComercialHastaField = value
                Me.RaisePropertyChanged("numeroComercialHasta")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=6)> _
        Public Property glosaDocumento() As String
            Get
                Return Me.glosaDocumentoField
            End Get
            Set(ByVal value As String)
                Me.glosaDocumentoField = value
                Me.RaisePropertyChanged("glosaDocumento")
            End Set
        End Property

        ''' <summary>
        ''' Uses the same wrapper-and-item layout, item name and item namespace as numeroAtencion,
        ''' at Order 7.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(Order:=7), _
         System.Xml.Serialization.XmlArrayItemAttribute("JavaLanglong", [Namespace]:="java:cl.garsaro.sve.cns.wsn")> _
        Public Property numeroProvisorio() As System.Nullable(Of Long)()
            Get
                Return Me.numeroProvisorioField
            End Get
            Set(ByVal value As System.Nullable(Of Long)())
                Me.numeroProvisorioField = value
                Me.RaisePropertyChanged("numeroProvisorio")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=8)> _
        Public Property codigoProcedencia() As String
            Get
                Return Me.codigoProcedenciaField
            End Get
            Set(ByVal value As String)
                Me.codigoProcedenciaField = value
                Me.RaisePropertyChanged("codigoProcedencia")
            End Set
        End Property

        ''' <summary>
        ''' Items are named JavaLangstring instead of JavaLanglong, in the same item namespace.
        ''' Using the wrong item name here makes the service see a different element.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(Order:=9), _
         System.Xml.Serialization.XmlArrayItemAttribute("JavaLangstring", [Namespace]:="java:cl.garsaro.sve.cns.wsn")> _
        Public Property rutVendedor() As String()
            Get
                Return Me.rutVendedorField
            End Get
            Set(ByVal value As String())
                Me.rutVendedorField = value
                Me.RaisePropertyChanged("rutVendedor")
            End Set
        End Property

        ''' <summary>
        ''' Order 10 is the last element of the sequence, so a property added after it needs Order
        ''' 11.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=10)> _
        Public Property codigoViaIngreso() As String
            Get
                Return Me.codigoViaIngresoField
            End Get
            Set(ByVal value As String)
                Me.codigoViaIngresoField = value
                Me.RaisePropertyChanged("codigoViaIngreso")
            End Set
        End Property

        ''' <summary>
        ''' Raised by each setter through RaisePropertyChanged. Serialization does not use it.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Wraps the given name in PropertyChangedEventArgs and raises the event with Me as sender.
        ''' If no handler is attached, RaiseEvent does nothing.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Body of the obtenerComprasFirmar reply. The whole result arrives as one string, and this
    ''' type does not define its format.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.33440"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://cl/garsaro/sve/cns/wsn")> _
    Public Class obtenerComprasFirmarResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Private returnField As String

        ''' <summary>
        ''' The brackets escape the Return keyword. With no name in XmlElementAttribute, the element
        ''' is named after the member, return.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)> _
        Public Property [return]() As String
            Get
                Return Me.returnField
            End Get
            Set(ByVal value As String)
                Me.returnField = value
                ' The notification name is return without brackets, the same as the XML element
                ' name.
                Me.RaisePropertyChanged("return")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Request message for obtenerComprasFirmar. It puts the token in the header and the filter
    ''' object, unwrapped, as the single body element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced), _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=False)> _
    Public Class obtenerComprasFirmarRequest

        ''' <summary>
        ''' Same header name and namespace as the token in the other two requests, so one token
        ''' value works for all three operations.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="cl.garsaro.sve")> _
        Public token As String

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://cl/garsaro/sve/cns/wsn", Order:=0)> _
        Public obtenerComprasFirmar As obtenerComprasFirmar

        Public Sub New()
            MyBase.New()
        End Sub

        ''' <summary>
        ''' Stores the token and filter as given. The filter's property values are sent exactly as
        ''' set, including default Dates.
        ''' </summary>
        Public Sub New(ByVal token As String, ByVal obtenerComprasFirmar As obtenerComprasFirmar)
            MyBase.New()
            Me.token = token
            Me.obtenerComprasFirmar = obtenerComprasFirmar
        End Sub
    End Class

    ''' <summary>
    ''' Reply message for obtenerComprasFirmar. Its layout matches the other Response1 contracts:
    ''' token and respuesta headers plus the body element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced), _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=False)> _
    Public Class obtenerComprasFirmarResponse1

        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="cl.garsaro.sve")> _
        Public token As String

        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="cl.garsaro.sve")> _
        Public respuesta As Respuesta

        ''' <summary>
        ''' The result string is reached through this member and then its return property.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://cl/garsaro/sve/cns/wsn", Order:=0)> _
        Public obtenerComprasFirmarResponse As obtenerComprasFirmarResponse

        Public Sub New()
            MyBase.New()
        End Sub

        ''' <summary>
        ''' Assigns all three members without checks, so callers reading the result should be ready
        ''' for Nothing in any of them.
        ''' </summary>
        Public Sub New(ByVal token As String, ByVal respuesta As Respuesta, ByVal obtenerComprasFirmarResponse As obtenerComprasFirmarResponse)
            MyBase.New()
            Me.token = token
            Me.respuesta = respuesta
            Me.obtenerComprasFirmarResponse = obtenerComprasFirmarResponse
        End Sub
    End Class

    ''' <summary>
    ''' Filter payload for obtenerVistosBuenosRechazados, with fifteen ordered elements from 0 to
    ''' 14. Several names differ from the obtenerComprasFirmar filter (destinoDocumento,
    ''' procedenciaDocumento, viaIngreso), so the two filter types cannot stand in for each other
    ''' even where the fields look alike.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.33440"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://cl/garsaro/sve/cns/wsn")> _
    Public Class obtenerVistosBuenosRechazados
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Serialized first, at Order 0, as a wrapper holding JavaLangstring items. A Nothing array
        ''' omits the wrapper entirely.
        ''' </summary>
        Private tipoDocumentoField() As String

        Private comentarioRechazoVBField As String

        Private descripcionVistoBuenoField As String

        Private destinoDocumentoField As String

        ''' <summary>
        ''' This class has four Date fields, covering the entry and rejection ranges. As value types
        ''' they are always written, so an unset range still sends default Date values.
        ''' </summary>
        Private fechaIngresoDesdeField As Date

        Private fechaIngresoHastaField As Date

        Private fechaRechazoDesdeField As Date

        Private fechaRechazoHastaField As Date

        Private glosaDocumentoField As String

        Private numeroAtencionField() As System.Nullable(Of Long)

        Private numeroComercialDesdeField As String

        Private numeroComercialHastaField As String

        Private numeroProvisorioField() As System.Nullable(Of Long)

        Private procedenciaDocumentoField As String

        Private viaIngresoField As String

        ''' <summary>
        ''' The only array at the head of this sequence. The Long arrays come later, at Orders 9 and
        ''' 12.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(Order:=0), _
         System.Xml.Serialization.XmlArrayItemAttribute("JavaLangstring", [Namespace]:="java:cl.garsaro.sve.cns.wsn")> _
        Public Property tipoDocumento() As String()
            Get
                Return Me.tipoDocumentoField
            End Get
            Set(ByVal value As String())
                Me.tipoDocumentoField = value
                Me.RaisePropertyChanged("tipoDocumento")
            End Set
        End Property

        ''' <summary>
        ''' Free text sent as a single element. An empty string is still written, whereas Nothing
        ''' leaves the element out.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)> _
        Public Property comentarioRechazoVB() As String
            Get
                Return Me.comentarioRechazoVBField
            End Get
            Set(ByVal value As String)
                Me.comentarioRechazoVBField = value
                Me.RaisePropertyChanged("comentarioRechazoVB")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=2)> _
        Public Property descripcionVistoBueno() As String
            Get
                Return Me.descripcionVistoBuenoField
            End Get
            Set(ByVal value As String)
                Me.descripcionVistoBuenoField = value
                Me.RaisePropertyChanged("descripcionVistoBueno")
            End Set
        End Property

        ''' <summary>
        ''' Element destinoDocumento at Order 3. It corresponds by position to nothing in the other
        ''' filter, where the similar field is codigoDestino at Order 0.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=3)> _
        Public Property destinoDocumento() As String
            Get
                Return Me.destinoDocumentoField
            End Get
            Set(ByVal value As String)
                Me.destinoDocumentoField = value
                Me.RaisePropertyChanged("destinoDocumento")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=4)> _
        Public Property fechaIngresoDesde() As Date
            Get
                Return Me.fechaIngresoDesdeField
            End Get
            Set(ByVal value As Date)
                Me.fechaIngresoDesdeField = value
                Me.RaisePropertyChanged("fechaIngresoDesde")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=5)> _
        Public Property fechaIngresoHasta() As Date
            Get
                Return Me.fechaIngresoHastaField
            End Get
            Set(ByVal value As Date)
                Me.fechaIngresoHastaField = value
                Me.RaisePropertyChanged("fechaIngresoHasta")
            End Set
        End Property

        ''' <summary>
        ''' Start of the rejection-date range, paired with fechaRechazoHasta at Order 7. Nothing
        ''' here enforces that start is not after end.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=6)> _
        Public Property fechaRechazoDesde() As Date
            Get
                Return Me.fechaRechazoDesdeField
            End Get
            Set(ByVal value As Date)
                Me.fechaRechazoDesdeField = value
                Me.RaisePropertyChanged("fechaRechazoDesde")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=7)> _
        Public Property fechaRechazoHasta() As Date
            Get
                Return Me.fechaRechazoHastaField
            End Get
            Set(ByVal value As Date)
                Me.fechaRechazoHastaField = value
                Me.RaisePropertyChanged("fechaRechazoHasta")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=8)> _
        Public Property glosaDocumento() As String
            Get
                Return Me.glosaDocumentoField
            End Get
            Set(ByVal value As String)
                Me.glosaDocumentoField = value
                Me.RaisePropertyChanged("glosaDocumento")
            End Set
        End Property

        ''' <summary>
        ''' Same Long-array layout as in the other filter, but at Order 9 in this sequence.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(Order:=9), _
         System.Xml.Serialization.XmlArrayItemAttribute("JavaLanglong", [Namespace]:="java:cl.garsaro.sve.cns.wsn")> _
        Public Property numeroAtencion() As System.Nullable(Of Long)()
            Get
                Return Me.numeroAtencionField
            End Get
            Set(ByVal value As System.Nullable(Of Long)())
                Me.numeroAtencionField = value
                Me.RaisePropertyChanged("numeroAtencion")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=10)> _
        Public Property numeroComercialDesde() As String
            Get
                Return Me.numeroComercialDesdeField
            End Get
            Set(ByVal value As String)
                Me.numeroComercialDesdeField = value
                Me.RaisePropertyChanged("numeroComercialDesde")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=11)> _
        Public Property numeroComercialHasta() As String
            Get
                Return Me.numeroComercialHastaField
            End Get
            Set(ByVal value As String)
                Me.numeroComercialHastaField = value
                Me.RaisePropertyChanged("numeroComercialHasta")
            End Set
        End Property

        ''' <summary>
        ''' At Order 12 it sits between the commercial-number range and procedenciaDocumento.
        ''' Reordering the properties in code does not change the wire order, because Order sets it.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(Order:=12), _
         System.Xml.Serialization.XmlArrayItemAttribute("JavaLanglong", [Namespace]:="java:cl.garsaro.sve.cns.wsn")> _
        Public Property numeroProvisorio() As System.Nullable(Of Long)()
            Get
                Return Me.numeroProvisorioField
            End Get
            Set(ByVal value As System.Nullable(Of Long)())
                Me.numeroProvisorioField = value
                Me.RaisePropertyChanged("numeroProvisorio")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=13)> _
        Public Property procedenciaDocumento() As String
            Get
                Return Me.procedenciaDocumentoField
            End Get
            Set(ByVal value As String)
                Me.procedenciaDocumentoField = value
                Me.RaisePropertyChanged("procedenciaDocumento")
            End Set
        End Property

        ''' <summary>
        ''' Order 14 closes this sequence, and any new member needs Order 15 or must renumber the
        ''' others.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=14)> _
        Public Property viaIngreso() As String
            Get
                Return Me.viaIngresoField
            End Get
            Set(ByVal value As String)
                Me.viaIngresoField = value
                Me.RaisePropertyChanged("viaIngreso")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Same notification helper as the other payload types. Each class has its own event, so
        ''' listeners attach per instance.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Body of the obtenerVistosBuenosRechazados reply. Like the other response bodies, it holds
    ''' one string under the return element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.33440"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://cl/garsaro/sve/cns/wsn")> _
    Public Class obtenerVistosBuenosRechazadosResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Private returnField As String

        <System.Xml.Serialization.XmlElementAttribute(Order:=0)> _
        Public Property [return]() As String
            Get
                Return Me.returnField
            End Get
            Set(ByVal value As String)
                Me.returnField = value
                ' Raises return, without brackets, matching the element name used in the XML.
                Me.RaisePropertyChanged("return")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Request message for obtenerVistosBuenosRechazados. The token goes in the header, and the
    ''' fifteen-field filter is the unwrapped body element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced), _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=False)> _
    Public Class obtenerVistosBuenosRechazadosRequest

        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="cl.garsaro.sve")> _
        Public token As String

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://cl/garsaro/sve/cns/wsn", Order:=0)> _
        Public obtenerVistosBuenosRechazados As obtenerVistosBuenosRechazados

        Public Sub New()
            MyBase.New()
        End Sub

        ''' <summary>
        ''' Assigns the token and filter as given. A Nothing filter means no body element is
        ''' written.
        ''' </summary>
        Public Sub New(ByVal token As String, ByVal obtenerVistosBuenosRechazados As obtenerVistosBuenosRechazados)
            MyBase.New()
            Me.token = token
            Me.obtenerVistosBuenosRechazados = obtenerVistosBuenosRechazados
        End Sub
    End Class

    ''' <summary>
    ''' Reply message for obtenerVistosBuenosRechazados. Its headers and body layout match the two
    ''' other Response1 contracts in this namespace.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced), _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=False)> _
    Public Class obtenerVistosBuenosRechazadosResponse1

        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="cl.garsaro.sve")> _
        Public token As String

        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="cl.garsaro.sve")> _
        Public respuesta As Respuesta

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://cl/garsaro/sve/cns/wsn", Order:=0)> _
        Public obtenerVistosBuenosRechazadosResponse As obtenerVistosBuenosRechazadosResponse

        Public Sub New()
            MyBase.New()
        End Sub

        ''' <summary>
        ''' Stores token, respuesta and the body in parameter order, with no validation of any of
        ''' them.
        ''' </summary>
        Public Sub New(ByVal token As String, ByVal respuesta As Respuesta, ByVal obtenerVistosBuenosRechazadosResponse As obtenerVistosBuenosRechazadosResponse)
            MyBase.New()
            Me.token = token
            Me.respuesta = respuesta
            Me.obtenerVistosBuenosRechazadosResponse = obtenerVistosBuenosRechazadosResponse
        End Sub
    End Class
End Namespace
