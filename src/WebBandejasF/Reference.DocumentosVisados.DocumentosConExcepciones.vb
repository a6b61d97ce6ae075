' Defines the data types a SOAP client exchanges with a remote service for two queries,
' obtenerDocumentosVisados and consultarBandejaDocumentosConExcepciones. Each query has an
' XML-serialized body type whose ordered elements carry its parameters. Each also has a response
' body type carrying a single string named return. Only the first query is also wrapped in message
' contracts, which put a token in a SOAP header beside the body and read a token and a Respuesta
' header back from the reply. Every property setter stores its value first and then raises
' PropertyChanged with the property's own name.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Renvalio.WebBandejasF
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.33440"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://cl/garsaro/sve/cns/wsn")>  _
    Public Class obtenerDocumentosVisados
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Array-typed backing fields like this one start as Nothing. While Nothing, the matching
        ''' wrapper element is left out of the XML entirely, whereas an empty array still writes an
        ''' empty wrapper element.
        ''' </summary>
        Private tipoDocumentoField() As String
        
        Private codigoAduaneroDocumentoField() As String
        
        Private codigoDestinoMercanciaField As String
        
        ''' <summary>
        ''' Date fields cannot be Nothing, so they default to Date.MinValue (0001-01-01 00:00:00)
        ''' and are always serialized. A caller that never sets fechaIngresoDesde still sends that
        ''' minimum date.
        ''' </summary>
        Private fechaIngresoDesdeField As Date
        
        Private fechaIngresoHastaField As Date
        
        Private fechaVisacionDesdeField As Date
        
        Private fechaVisacionHastaField As Date
        
        Private glosaDocumentoField As String
        
        ''' <summary>
        ''' Holds Nullable Long entries, so a single position in the array can be empty while the
        ''' array itself is present.
        ''' </summary>
        Private numeroAtencionField() As System.Nullable(Of Long)
        
        Private numeroComercialDesdeField As String
        
        Private numeroComercialHastaField As String
        
        Private numeroProvisorioField() As System.Nullable(Of Long)
        
        Private nombreCompradorField As String
        
        Private codigoProcedenciaMercanciaField As String
        
        Private rutAgenteAduanaField() As String
        
        Private rutCompradorField() As String
        
        Private rutEmpresaUsuariaField() As String
        
        Private cuentaUsuarioField As String
        
        Private codigoViaIngresoField As String
        
        ''' <summary>
        ''' Each array entry is written as a JavaLangstring element in the java:cl.garsaro.sve.cns.wsn
        ''' namespace, inside a tipoDocumento wrapper. Changing the item name or namespace changes
        ''' the XML that is sent.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("JavaLangstring", [Namespace]:="java:cl.garsaro.sve.cns.wsn"),  _
         System.Xml.Serialization.XmlArrayAttribute(Order:=0)>  _
        Public Property tipoDocumento() As String()
            Get
                Return Me.tipoDocumentoField
            End Get
            Set
                Me.tipoDocumentoField = value
                ' Assigns first and notifies second, so a handler that reads tipoDocumento inside
                ' the event already sees the new array.
                Me.RaisePropertyChanged("tipoDocumento")
            End Set
        End Property
        
        ''' <summary>
        ''' Serialized second, right after tipoDocumento. The Order values fix the element sequence
        ''' the service receives, regardless of the order in which callers assign the properties.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("JavaLangstring", [Namespace]:="java:cl.garsaro.sve.cns.wsn"),  _
         System.Xml.Serialization.XmlArrayAttribute(Order:=1)>  _
        Public Property codigoAduaneroDocumento() As String()
            Get
                Return Me.codigoAduaneroDocumentoField
            End Get
            Set
                Me.codigoAduaneroDocumentoField = value
                Me.RaisePropertyChanged("codigoAduaneroDocumento")
            End Set
        End Property
        
        ''' <summary>
        ''' A string element without IsNullable is simply omitted when the value is Nothing, while
        ''' an empty string writes an empty element, so the two are not interchangeable on the wire.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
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
        ''' Paired with fechaIngresoHasta. Both are always sent, so leaving either one unset sends
        ''' Date.MinValue in its place.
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
        ''' Unlike the string arrays, each entry here is written as a JavaLanglong item in the
        ''' java:cl.garsaro.sve.cns.wsn namespace. For example, {12, 34} yields two JavaLanglong
        ''' children holding 12 and 34 inside a numeroAtencion wrapper.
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
        
        ''' <summary>
        ''' Kept as String rather than a number, so the text is sent exactly as assigned, including
        ''' any leading zeros or non-digit characters.
        ''' </summary>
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
        ''' An array of individual values here, whereas consultarBandejaDocumentosConExcepciones
        ''' carries numeroProvisorio as separate Desde and Hasta scalars, so values cannot be moved
        ''' between the two body types unchanged.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("JavaLanglong", [Namespace]:="java:cl.garsaro.sve.cns.wsn"),  _
         System.Xml.Serialization.XmlArrayAttribute(Order:=11)>  _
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
        Public Property codigoProcedenciaMercancia() As String
            Get
                Return Me.codigoProcedenciaMercanciaField
            End Get
            Set
                Me.codigoProcedenciaMercanciaField = value
                Me.RaisePropertyChanged("codigoProcedenciaMercancia")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlArrayItemAttribute("JavaLangstring", [Namespace]:="java:cl.garsaro.sve.cns.wsn"),  _
         System.Xml.Serialization.XmlArrayAttribute(Order:=14)>  _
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
         System.Xml.Serialization.XmlArrayAttribute(Order:=15)>  _
        Public Property rutComprador() As String()
            Get
                Return Me.rutCompradorField
            End Get
            Set
                Me.rutCompradorField = value
                Me.RaisePropertyChanged("rutComprador")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlArrayItemAttribute("JavaLangstring", [Namespace]:="java:cl.garsaro.sve.cns.wsn"),  _
         System.Xml.Serialization.XmlArrayAttribute(Order:=16)>  _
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
        ''' Element 17, after the three RUT arrays; a plain string that is omitted when Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=17)>  _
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
        ''' Order 18 is the last position. Any property added to this class needs its own Order
        ''' value, because XmlSerializer rejects a type in which only some serialized members
        ''' specify Order.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=18)>  _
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
        ''' Raised synchronously from every property setter, on the thread doing the assignment.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Raises the event unconditionally, without comparing old and new values, so assigning the
        ''' same value again still notifies; with no subscribers RaiseEvent does nothing. The string
        ''' passed must match a property name exactly for data binding to react.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Body of the reply to obtenerDocumentosVisados, read by XmlSerializer under the same
    ''' namespace as the request. The whole result arrives as one string, with no further structure
    ''' declared here.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.33440"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://cl/garsaro/sve/cns/wsn")>  _
    Public Class obtenerDocumentosVisadosResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private returnField As String
        
        ''' <summary>
        ''' Bracketed because return is a Visual Basic keyword; the XML element name is still plain
        ''' return.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property [return]() As String
            Get
                Return Me.returnField
            End Get
            Set
                Me.returnField = value
                ' Notifies with "return", the property's name without brackets, which is the name
                ' binding sees.
                Me.RaisePropertyChanged("return")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Message contract for the WCF call. With IsWrapped set to False, the obtenerDocumentosVisados
    ''' object is placed directly as the SOAP body's child instead of inside an extra wrapper
    ''' element named after the operation.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class obtenerDocumentosVisadosRequest
        
        ''' <summary>
        ''' Sent as a SOAP header in the cl.garsaro.sve namespace, separate from the body's namespace.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="cl.garsaro.sve")>  _
        Public token As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://cl/garsaro/sve/cns/wsn", Order:=0)>  _
        Public obtenerDocumentosVisados As obtenerDocumentosVisados
        
        ''' <summary>
        ''' Leaves token and the body as Nothing, to be assigned through the public fields
        ''' afterwards.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores both arguments by reference as given, without validating them.
        ''' </summary>
        Public Sub New(ByVal token As String, ByVal obtenerDocumentosVisados As obtenerDocumentosVisados)
            MyBase.New
            Me.token = token
            Me.obtenerDocumentosVisados = obtenerDocumentosVisados
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply message contract for the same operation. The 1 suffix keeps its name apart from the
    ''' body type obtenerDocumentosVisadosResponse declared above. It is unwrapped as well, so the
    ''' reply's body child maps straight onto that body type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class obtenerDocumentosVisadosResponse1
        
        ''' <summary>
        ''' Read from a SOAP header in the cl.garsaro.sve namespace, the same header namespace the
        ''' request's token uses.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="cl.garsaro.sve")>  _
        Public token As String
        
        ''' <summary>
        ''' A second header in that namespace, deserialized into a Respuesta object; it arrives
        ''' alongside the body rather than inside it.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="cl.garsaro.sve")>  _
        Public respuesta As Respuesta
        
        ''' <summary>
        ''' Receives the deserialized reply body, whose return string is the query result.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://cl/garsaro/sve/cns/wsn", Order:=0)>  _
        Public obtenerDocumentosVisadosResponse As obtenerDocumentosVisadosResponse
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal token As String, ByVal respuesta As Respuesta, ByVal obtenerDocumentosVisadosResponse As obtenerDocumentosVisadosResponse)
            MyBase.New
            Me.token = token
            Me.respuesta = respuesta
            Me.obtenerDocumentosVisadosResponse = obtenerDocumentosVisadosResponse
        End Sub
    End Class
    
    ''' <summary>
    ''' Body type for the second query, in the same anonymous form and namespace as
    ''' obtenerDocumentosVisados. Its parameters mix string arrays, strings, dates and Nullable Long
    ''' values. Each Nullable Long comes with a companion Specified flag that decides whether its
    ''' element is written at all.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.33440"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://cl/garsaro/sve/cns/wsn")>  _
    Public Class consultarBandejaDocumentosConExcepciones
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private rutEmpresaUsuariaField() As String
        
        Private tipoDocumentoField() As String
        
        Private codigoViaIngresoField As String
        
        ''' <summary>
        ''' Each Nullable Long field is paired with a Boolean Specified field. Both default to
        ''' Nothing and False, so a fresh instance sends none of these numeric elements.
        ''' </summary>
        Private numeroProvisorioDesdeField As System.Nullable(Of Long)
        
        Private numeroProvisorioDesdeFieldSpecified As Boolean
        
        Private numeroProvisorioHastaField As System.Nullable(Of Long)
        
        Private numeroProvisorioHastaFieldSpecified As Boolean
        
        Private numeroAtencionDesdeField As System.Nullable(Of Long)
        
        Private numeroAtencionDesdeFieldSpecified As Boolean
        
        Private numeroAtencionHastaField As System.Nullable(Of Long)
        
        Private numeroAtencionHastaFieldSpecified As Boolean
        
        Private numeroImportacionDesdeField As System.Nullable(Of Long)
        
        Private numeroImportacionDesdeFieldSpecified As Boolean
        
        Private numeroImportacionHastaField As System.Nullable(Of Long)
        
        Private numeroImportacionHastaFieldSpecified As Boolean
        
        Private rutAgenteAduanaField() As String
        
        ''' <summary>
        ''' Dates in this class have no Specified flag, so, as in the other body type, all four are
        ''' always sent and default to Date.MinValue.
        ''' </summary>
        Private fechaIngresoDesdeField As Date
        
        Private fechaIngresoHastaField As Date
        
        Private fechaImportacionDesdeField As Date
        
        Private fechaImportacionHastaField As Date
        
        ''' <summary>
        ''' Held as a Nullable Long rather than a Date or TimeSpan, so the caller must supply the
        ''' hour already encoded as an integer.
        ''' </summary>
        Private horaImportacionDesdeField As System.Nullable(Of Long)
        
        Private horaImportacionDesdeFieldSpecified As Boolean
        
        Private horaImportacionHastaField As System.Nullable(Of Long)
        
        Private horaImportacionHastaFieldSpecified As Boolean
        
        Private numeroComercialDesdeField As String
        
        Private numeroComercialHastaField As String
        
        <System.Xml.Serialization.XmlArrayItemAttribute("JavaLangstring", [Namespace]:="java:cl.garsaro.sve.cns.wsn"),  _
         System.Xml.Serialization.XmlArrayAttribute(Order:=0)>  _
        Public Property rutEmpresaUsuaria() As String()
            Get
                Return Me.rutEmpresaUsuariaField
            End Get
            Set
                Me.rutEmpresaUsuariaField = value
                Me.RaisePropertyChanged("rutEmpresaUsuaria")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlArrayItemAttribute("JavaLangstring", [Namespace]:="java:cl.garsaro.sve.cns.wsn"),  _
         System.Xml.Serialization.XmlArrayAttribute(Order:=1)>  _
        Public Property tipoDocumento() As String()
            Get
                Return Me.tipoDocumentoField
            End Get
            Set
                Me.tipoDocumentoField = value
                Me.RaisePropertyChanged("tipoDocumento")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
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
        ''' IsNullable lets this element be written with xsi:nil="true" when the value is Nothing,
        ''' but only if numeroProvisorioDesdeSpecified is True. For example, 100 with the flag False
        ''' writes nothing; 100 with the flag True writes the element with 100; Nothing with the
        ''' flag True writes a nil element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=3)>  _
        Public Property numeroProvisorioDesde() As System.Nullable(Of Long)
            Get
                Return Me.numeroProvisorioDesdeField
            End Get
            Set
                Me.numeroProvisorioDesdeField = value
                Me.RaisePropertyChanged("numeroProvisorioDesde")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlSerializer recognises a Boolean property named after another member plus Specified
        ''' and consults it when serializing, while XmlIgnore keeps the flag itself out of the XML.
        ''' The value setter above never touches this flag, so callers must set it to True
        ''' explicitly.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property numeroProvisorioDesdeSpecified() As Boolean
            Get
                Return Me.numeroProvisorioDesdeFieldSpecified
            End Get
            Set
                Me.numeroProvisorioDesdeFieldSpecified = value
                Me.RaisePropertyChanged("numeroProvisorioDesdeSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Follows the same value-and-flag rules as numeroProvisorioDesde. Setting only this value
        ''' and its flag sends one element and omits the other.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=4)>  _
        Public Property numeroProvisorioHasta() As System.Nullable(Of Long)
            Get
                Return Me.numeroProvisorioHastaField
            End Get
            Set
                Me.numeroProvisorioHastaField = value
                Me.RaisePropertyChanged("numeroProvisorioHasta")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property numeroProvisorioHastaSpecified() As Boolean
            Get
                Return Me.numeroProvisorioHastaFieldSpecified
            End Get
            Set
                Me.numeroProvisorioHastaFieldSpecified = value
                Me.RaisePropertyChanged("numeroProvisorioHastaSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Follows the value-plus-Specified rule described for numeroProvisorioDesde.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=5)>  _
        Public Property numeroAtencionDesde() As System.Nullable(Of Long)
            Get
                Return Me.numeroAtencionDesdeField
            End Get
            Set
                Me.numeroAtencionDesdeField = value
                Me.RaisePropertyChanged("numeroAtencionDesde")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property numeroAtencionDesdeSpecified() As Boolean
            Get
                Return Me.numeroAtencionDesdeFieldSpecified
            End Get
            Set
                Me.numeroAtencionDesdeFieldSpecified = value
                Me.RaisePropertyChanged("numeroAtencionDesdeSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Independent of numeroAtencionDesde: each bound has its own flag, so either can be sent
        ''' alone.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=6)>  _
        Public Property numeroAtencionHasta() As System.Nullable(Of Long)
            Get
                Return Me.numeroAtencionHastaField
            End Get
            Set
                Me.numeroAtencionHastaField = value
                Me.RaisePropertyChanged("numeroAtencionHasta")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property numeroAtencionHastaSpecified() As Boolean
            Get
                Return Me.numeroAtencionHastaFieldSpecified
            End Get
            Set
                Me.numeroAtencionHastaFieldSpecified = value
                Me.RaisePropertyChanged("numeroAtencionHastaSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Also governed by its Specified flag. After deserialization, the flag shows whether the
        ''' element was present in the XML.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=7)>  _
        Public Property numeroImportacionDesde() As System.Nullable(Of Long)
            Get
                Return Me.numeroImportacionDesdeField
            End Get
            Set
                Me.numeroImportacionDesdeField = value
                Me.RaisePropertyChanged("numeroImportacionDesde")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property numeroImportacionDesdeSpecified() As Boolean
            Get
                Return Me.numeroImportacionDesdeFieldSpecified
            End Get
            Set
                Me.numeroImportacionDesdeFieldSpecified = value
                Me.RaisePropertyChanged("numeroImportacionDesdeSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Same pairing as numeroImportacionDesde, with its own flag.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=8)>  _
        Public Property numeroImportacionHasta() As System.Nullable(Of Long)
            Get
                Return Me.numeroImportacionHastaField
            End Get
            Set
                Me.numeroImportacionHastaField = value
                Me.RaisePropertyChanged("numeroImportacionHasta")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property numeroImportacionHastaSpecified() As Boolean
            Get
                Return Me.numeroImportacionHastaFieldSpecified
            End Get
            Set
                Me.numeroImportacionHastaFieldSpecified = value
                Me.RaisePropertyChanged("numeroImportacionHastaSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Item naming is as in the other request: each RUT is written as a JavaLangstring item in
        ''' the java:cl.garsaro.sve.cns.wsn namespace.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("JavaLangstring", [Namespace]:="java:cl.garsaro.sve.cns.wsn"),  _
         System.Xml.Serialization.XmlArrayAttribute(Order:=9)>  _
        Public Property rutAgenteAduana() As String()
            Get
                Return Me.rutAgenteAduanaField
            End Get
            Set
                Me.rutAgenteAduanaField = value
                Me.RaisePropertyChanged("rutAgenteAduana")
            End Set
        End Property
        
        ''' <summary>
        ''' Always serialized, like every Date in this class; Order 10 places it after the
        ''' rutAgenteAduana array.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=10)>  _
        Public Property fechaIngresoDesde() As Date
            Get
                Return Me.fechaIngresoDesdeField
            End Get
            Set
                Me.fechaIngresoDesdeField = value
                Me.RaisePropertyChanged("fechaIngresoDesde")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=11)>  _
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
        ''' The fechaImportacion dates and the horaImportacion values that follow are separate
        ''' elements, so the date part and the hour part are set and sent independently.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=12)>  _
        Public Property fechaImportacionDesde() As Date
            Get
                Return Me.fechaImportacionDesdeField
            End Get
            Set
                Me.fechaImportacionDesdeField = value
                Me.RaisePropertyChanged("fechaImportacionDesde")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=13)>  _
        Public Property fechaImportacionHasta() As Date
            Get
                Return Me.fechaImportacionHastaField
            End Get
            Set
                Me.fechaImportacionHastaField = value
                Me.RaisePropertyChanged("fechaImportacionHasta")
            End Set
        End Property
        
        ''' <summary>
        ''' Nullable hour value under the same Specified rule. Setting horaImportacionDesdeSpecified
        ''' to True while leaving the value Nothing sends a nil element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=14)>  _
        Public Property horaImportacionDesde() As System.Nullable(Of Long)
            Get
                Return Me.horaImportacionDesdeField
            End Get
            Set
                Me.horaImportacionDesdeField = value
                Me.RaisePropertyChanged("horaImportacionDesde")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property horaImportacionDesdeSpecified() As Boolean
            Get
                Return Me.horaImportacionDesdeFieldSpecified
            End Get
            Set
                Me.horaImportacionDesdeFieldSpecified = value
                Me.RaisePropertyChanged("horaImportacionDesdeSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=15)>  _
        Public Property horaImportacionHasta() As System.Nullable(Of Long)
            Get
                Return Me.horaImportacionHastaField
            End Get
            Set
                Me.horaImportacionHastaField = value
                Me.RaisePropertyChanged("horaImportacionHasta")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property horaImportacionHastaSpecified() As Boolean
            Get
                Return Me.horaImportacionHastaFieldSpecified
            End Get
            Set
                Me.horaImportacionHastaFieldSpecified = value
                Me.RaisePropertyChanged("horaImportacionHastaSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' An ordinary string element: omitted when Nothing, with no Specified flag involved.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=16)>  _
        Public Property numeroComercialDesde() As String
            Get
                Return Me.numeroComercialDesdeField
            End Get
            Set
                Me.numeroComercialDesdeField = value
                Me.RaisePropertyChanged("numeroComercialDesde")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=17)>  _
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
        ''' Raised by every setter here, including the Specified flag setters, each under its own
        ''' property name.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply body for the second query, shaped like obtenerDocumentosVisadosResponse: one string
    ''' element named return in the same namespace.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.33440"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://cl/garsaro/sve/cns/wsn")>  _
    Public Class consultarBandejaDocumentosConExcepcionesResponse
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
                ' Uses the unbracketed name "return", matching the first response type.
                Me.RaisePropertyChanged("return")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
End Namespace
