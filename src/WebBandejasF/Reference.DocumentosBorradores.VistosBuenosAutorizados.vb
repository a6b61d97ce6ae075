' Defines the message types for two SOAP operations, obtenerDocumentosBorradores and
' obtenerVistosBuenosAutorizados, with four classes for each. A caller fills a filter object,
' whose properties XmlSerializer writes in their Order sequence. The caller then places that
' object, together with a token string, into the matching Request message contract. The channel
' writes the token as a SOAP header and the filter object as the body, and reads the reply into
' the matching Response1 contract, where token and respuesta headers sit beside a body object that
' holds one string named return. Each property setter stores its value and then raises
' PropertyChanged with the property name, and Option Strict Off allows late binding and implicit
' narrowing throughout the file.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Renvalio.WebBandejasF

    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.33440"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://cl/garsaro/sve/cns/wsn"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class obtenerDocumentosBorradores
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Each array field is written as a wrapper element named after its property, with one
        ''' child per entry named JavaLangstring or JavaLanglong in the java:cl.garsaro.sve.cns.wsn
        ''' namespace rather than in the type's own namespace.
        ''' </summary>
        Private tipoDocumentoField() As String

        Private destinoDocumentoField As String

        ''' <summary>
        ''' Date is a value type and has no Specified companion, so XmlSerializer writes this
        ''' element in every request; a date left unset is sent as DateTime.MinValue instead of
        ''' being omitted, and fechaIngresoHastaField behaves the same way.
        ''' </summary>
        Private fechaIngresoDesdeField As Date

        Private fechaIngresoHastaField As Date

        Private glosaDocumentoField As String

        ''' <summary>
        ''' Entries are Nullable(Of Long), so a single entry in the array can be Nothing while the
        ''' array itself is present.
        ''' </summary>
        Private numeroAtencionField() As System.Nullable(Of Long)

        Private numeroComercialDesdeField As String

        Private numeroComercialHastaField As String

        Private numeroProvisorioField() As System.Nullable(Of Long)

        Private nombreCompradorField As String

        Private procedenciaDocumentoField As String

        Private rutCompradorField() As String

        Private cuentaUsuarioField As String

        Private viaIngresoField As String

        ''' <summary>
        ''' Order values fix the element sequence the service reads. Once any member uses Order,
        ''' XmlSerializer requires every serialized member of the class to carry one, so adding a
        ''' property without Order makes the serializer throw when it first builds the mapping for
        ''' this type.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(Order:=0), _
         System.Xml.Serialization.XmlArrayItemAttribute("JavaLangstring", [Namespace]:="java:cl.garsaro.sve.cns.wsn")> _
        Public Property tipoDocumento() As String()
            Get
                ' Returns the stored array reference itself, so a caller that edits entries in
                ' place changes what is sent without any PropertyChanged event being raised.
                Return Me.tipoDocumentoField
            End Get
            Set
                ' The value is stored before the event fires, so a handler that reads the property
                ' back sees the new value.
                Me.tipoDocumentoField = value
                ' Raised on every assignment, including one that assigns the value it already
                ' holds, because the setter makes no equality check.
                Me.RaisePropertyChanged("tipoDocumento")
            End Set
        End Property

        ''' <summary>
        ''' A Nothing string is left out of the XML, because this XmlElement does not set
        ''' IsNullable.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)> _
        Public Property destinoDocumento() As String
            Get
                Return Me.destinoDocumentoField
            End Get
            Set
                Me.destinoDocumentoField = value
                Me.RaisePropertyChanged("destinoDocumento")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=2)> _
        Public Property fechaIngresoDesde() As Date
            Get
                Return Me.fechaIngresoDesdeField
            End Get
            Set
                Me.fechaIngresoDesdeField = value
                Me.RaisePropertyChanged("fechaIngresoDesde")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=3)> _
        Public Property fechaIngresoHasta() As Date
            Get
                Return Me.fechaIngresoHastaField
            End Get
            Set
                Me.fechaIngresoHastaField = value
                Me.RaisePropertyChanged("fechaIngresoHasta")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=4)> _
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
        ''' Nothing for the whole array omits the numeroAtencion element, while an array of length
        ''' zero sends an empty wrapper element; the service receives these two cases differently.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(Order:=5), _
         System.Xml.Serialization.XmlArrayItemAttribute("JavaLanglong", [Namespace]:="java:cl.garsaro.sve.cns.wsn")> _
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
        ''' numeroComercialDesde and numeroComercialHasta are plain strings, so nothing here checks
        ''' their format or how the two bounds relate; the text they hold is sent exactly as it is.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=6)> _
        Public Property numeroComercialDesde() As String
            Get
                Return Me.numeroComercialDesdeField
            End Get
            Set
                Me.numeroComercialDesdeField = value
                Me.RaisePropertyChanged("numeroComercialDesde")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=7)> _
        Public Property numeroComercialHasta() As String
            Get
                Return Me.numeroComercialHastaField
            End Get
            Set
                Me.numeroComercialHastaField = value
                Me.RaisePropertyChanged("numeroComercialHasta")
            End Set
        End Property

        <System.Xml.Serialization.XmlArrayAttribute(Order:=8), _
         System.Xml.Serialization.XmlArrayItemAttribute("JavaLanglong", [Namespace]:="java:cl.garsaro.sve.cns.wsn")> _
        Public Property numeroProvisorio() As System.Nullable(Of Long)()
            Get
                Return Me.numeroProvisorioField
            End Get
            Set
                Me.numeroProvisorioField = value
                Me.RaisePropertyChanged("numeroProvisorio")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=9)> _
        Public Property nombreComprador() As String
            Get
                Return Me.nombreCompradorField
            End Get
            Set
                Me.nombreCompradorField = value
                Me.RaisePropertyChanged("nombreComprador")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=10)> _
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
        ''' Same array layout as tipoDocumento, with JavaLangstring items; each string is sent as it
        ''' stands, with no format check on the client side.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(Order:=11), _
         System.Xml.Serialization.XmlArrayItemAttribute("JavaLangstring", [Namespace]:="java:cl.garsaro.sve.cns.wsn")> _
        Public Property rutComprador() As String()
            Get
                Return Me.rutCompradorField
            End Get
            Set
                Me.rutCompradorField = value
                Me.RaisePropertyChanged("rutComprador")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=12)> _
        Public Property cuentaUsuario() As String
            Get
                Return Me.cuentaUsuarioField
            End Get
            Set
                Me.cuentaUsuarioField = value
                Me.RaisePropertyChanged("cuentaUsuario")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=13)> _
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
        ''' Each class here inherits only Object and declares its own event, so every instance keeps
        ''' a separate subscriber list.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' RaiseEvent does nothing when no handler is attached, so setters also work on objects
        ''' that no one listens to; because the sub is Protected, other parts of this Partial class
        ''' can raise the event too.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.33440"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://cl/garsaro/sve/cns/wsn"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class obtenerDocumentosBorradoresResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Holds the whole reply payload as a single string; this class does not parse it, so any
        ''' structure inside the string is left to the caller.
        ''' </summary>
        Private returnField As String

        ''' <summary>
        ''' The brackets escape the Visual Basic keyword Return, and XmlSerializer takes the element
        ''' name return from the property name.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)> _
        Public Property [return]() As String
            Get
                Return Me.returnField
            End Get
            Set
                Me.returnField = value
                ' The event name is return without brackets, which matches the XML element name
                ' rather than the escaped identifier.
                Me.RaisePropertyChanged("return")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class obtenerDocumentosBorradoresRequest

        ''' <summary>
        ''' Message contract with IsWrapped false. The body member is written directly into the SOAP
        ''' body with no operation wrapper element around it. token travels as a SOAP header in the
        ''' cl.garsaro.sve namespace, which is not the body namespace. Both namespaces must match
        ''' the service exactly, or the header and body are not matched to the operation.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="cl.garsaro.sve")>  _
        Public token As String

        ''' <summary>
        ''' The only body member, at Order 0; its namespace must match the XmlType namespace on the
        ''' filter class so that the element the service expects is produced.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://cl/garsaro/sve/cns/wsn", Order:=0)>  _
        Public obtenerDocumentosBorradores As Renvalio.WebBandejasF.obtenerDocumentosBorradores

        ''' <summary>
        ''' Leaves both token and the filter object as Nothing, so a caller using this constructor
        ''' must assign both fields before the message is sent.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' Stores both references as given; the filter object is not cloned, so changes made to it
        ''' after construction and before the call still reach the message.
        ''' </summary>
        Public Sub New(ByVal token As String, ByVal obtenerDocumentosBorradores As Renvalio.WebBandejasF.obtenerDocumentosBorradores)
            MyBase.New
            Me.token = token
            Me.obtenerDocumentosBorradores = obtenerDocumentosBorradores
        End Sub
    End Class

    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class obtenerDocumentosBorradoresResponse1

        ''' <summary>
        ''' Reply contract. The 1 suffix keeps it apart from obtenerDocumentosBorradoresResponse,
        ''' the XmlSerializer body type it carries. Besides the body, it reads two headers from the
        ''' cl.garsaro.sve namespace: a token and a respuesta status. A header missing from the
        ''' reply leaves its field as Nothing.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="cl.garsaro.sve")>  _
        Public token As String

        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="cl.garsaro.sve")>  _
        Public respuesta As Respuesta

        ''' <summary>
        ''' Carries the reply body; the service's string result is read through this object's return
        ''' property.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://cl/garsaro/sve/cns/wsn", Order:=0)>  _
        Public obtenerDocumentosBorradoresResponse As Renvalio.WebBandejasF.obtenerDocumentosBorradoresResponse

        ''' <summary>
        ''' Leaves token, respuesta and the body as Nothing until they are assigned.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' Assigns both headers and the body in one step; each argument is stored as given, with no
        ''' check for Nothing.
        ''' </summary>
        Public Sub New(ByVal token As String, ByVal respuesta As Respuesta, ByVal obtenerDocumentosBorradoresResponse As Renvalio.WebBandejasF.obtenerDocumentosBorradoresResponse)
            MyBase.New
            Me.token = token
            Me.respuesta = respuesta
            Me.obtenerDocumentosBorradoresResponse = obtenerDocumentosBorradoresResponse
        End Sub
    End Class

    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.33440"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://cl/garsaro/sve/cns/wsn"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class obtenerVistosBuenosAutorizados
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' The two filter classes share several property names, but their Order numbers differ, so
        ''' a property copied from obtenerDocumentosBorradores must be renumbered to fit the
        ''' sequence of this class.
        ''' </summary>
        Private tipoDocumentoField() As String

        Private codAduaneroDocumentoField() As String

        Private descripcionVistoBuenoField As String

        Private destinoDocumentoField As String

        ''' <summary>
        ''' All six Date fields in this class are always serialized, so any date bound left unset is
        ''' sent as DateTime.MinValue.
        ''' </summary>
        Private fechaAutorizacionVBDesdeField As Date

        Private fechaAutorizacionVBHastaField As Date

        Private fechaIngresoDesdeField As Date

        Private fechaIngresoHastaField As Date

        Private fechaVisacionDesdeField As Date

        Private fechaVisacionHastaField As Date

        Private glosaDocumentoField As String

        ''' <summary>
        ''' A nullable amount bound, paired with the Boolean field below; both the value and the
        ''' flag must be set for the amount to reach the service.
        ''' </summary>
        Private montoAutorizadoGartDesdeField As System.Nullable(Of Double)

        ''' <summary>
        ''' Defaults to False, which keeps montoAutorizadoGartDesde out of the XML whatever the
        ''' amount holds.
        ''' </summary>
        Private montoAutorizadoGartDesdeFieldSpecified As Boolean

        Private montoAutorizadoGartHastaField As System.Nullable(Of Double)

        Private montoAutorizadoGartHastaFieldSpecified As Boolean

        Private numeroAtencionField() As System.Nullable(Of Long)

        Private numeroComercialDesdeField As String

        Private numeroComercialHastaField As String

        Private numeroProvisorioField() As System.Nullable(Of Long)

        Private procedenciaDocumentoField As String

        Private vistoBuenoPendienteField As String

        Private viaIngresoField As String

        <System.Xml.Serialization.XmlArrayAttribute(Order:=0), _
         System.Xml.Serialization.XmlArrayItemAttribute("JavaLangstring", [Namespace]:="java:cl.garsaro.sve.cns.wsn")> _
        Public Property tipoDocumento() As String()
            Get
                Return Me.tipoDocumentoField
            End Get
            Set
                Me.tipoDocumentoField = value
                Me.RaisePropertyChanged("tipoDocumento")
            End Set
        End Property

        <System.Xml.Serialization.XmlArrayAttribute(Order:=1),  _
         System.Xml.Serialization.XmlArrayItemAttribute("JavaLangstring", [Namespace]:="java:cl.garsaro.sve.cns.wsn")>  _
        Public Property codAduaneroDocumento() As String()
            Get
                Return Me.codAduaneroDocumentoField
            End Get
            Set
                Me.codAduaneroDocumentoField = value
                Me.RaisePropertyChanged("codAduaneroDocumento")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property descripcionVistoBueno() As String
            Get
                Return Me.descripcionVistoBuenoField
            End Get
            Set
                Me.descripcionVistoBuenoField = value
                Me.RaisePropertyChanged("descripcionVistoBueno")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
        Public Property destinoDocumento() As String
            Get
                Return Me.destinoDocumentoField
            End Get
            Set
                Me.destinoDocumentoField = value
                Me.RaisePropertyChanged("destinoDocumento")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
        Public Property fechaAutorizacionVBDesde() As Date
            Get
                Return Me.fechaAutorizacionVBDesdeField
            End Get
            Set
                Me.fechaAutorizacionVBDesdeField = value
                Me.RaisePropertyChanged("fechaAutorizacionVBDesde")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
        Public Property fechaAutorizacionVBHasta() As Date
            Get
                Return Me.fechaAutorizacionVBHastaField
            End Get
            Set
                Me.fechaAutorizacionVBHastaField = value
                Me.RaisePropertyChanged("fechaAutorizacionVBHasta")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=6)>  _
        Public Property fechaIngresoDesde() As Date
            Get
                Return Me.fechaIngresoDesdeField
            End Get
            Set
                Me.fechaIngresoDesdeField = value
                Me.RaisePropertyChanged("fechaIngresoDesde")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=7)>  _
        Public Property fechaIngresoHasta() As Date
            Get
                Return Me.fechaIngresoHastaField
            End Get
            Set
                Me.fechaIngresoHastaField = value
                Me.RaisePropertyChanged("fechaIngresoHasta")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=8)>  _
        Public Property fechaVisacionDesde() As Date
            Get
                Return Me.fechaVisacionDesdeField
            End Get
            Set
                Me.fechaVisacionDesdeField = value
                Me.RaisePropertyChanged("fechaVisacionDesde")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=9)>  _
        Public Property fechaVisacionHasta() As Date
            Get
                Return Me.fechaVisacionHastaField
            End Get
            Set
                Me.fechaVisacionHastaField = value
                Me.RaisePropertyChanged("fechaVisacionHasta")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=10)>  _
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
        ''' IsNullable True means that a Nothing value, once the Specified flag lets the element
        ''' through, is written as an empty element marked xsi:nil instead of being omitted.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=11)>  _
        Public Property montoAutorizadoGartDesde() As System.Nullable(Of Double)
            Get
                Return Me.montoAutorizadoGartDesdeField
            End Get
            Set
                Me.montoAutorizadoGartDesdeField = value
                Me.RaisePropertyChanged("montoAutorizadoGartDesde")
            End Set
        End Property

        ''' <summary>
        ''' XmlSerializer checks a public Boolean whose name is the member name plus Specified, and
        ''' it skips the element when that Boolean is False; XmlIgnore keeps the flag itself out of
        ''' the XML. Setting the amount does not change the flag. For example, assigning 100 while
        ''' the flag stays False sends no amount, and setting the flag True while the amount is
        ''' Nothing sends a nil element.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property montoAutorizadoGartDesdeSpecified() As Boolean
            Get
                Return Me.montoAutorizadoGartDesdeFieldSpecified
            End Get
            Set
                Me.montoAutorizadoGartDesdeFieldSpecified = value
                Me.RaisePropertyChanged("montoAutorizadoGartDesdeSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Follows the same rules as montoAutorizadoGartDesde, with
        ''' montoAutorizadoGartHastaSpecified as its gate.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=12)>  _
        Public Property montoAutorizadoGartHasta() As System.Nullable(Of Double)
            Get
                Return Me.montoAutorizadoGartHastaField
            End Get
            Set
                Me.montoAutorizadoGartHastaField = value
                Me.RaisePropertyChanged("montoAutorizadoGartHasta")
            End Set
        End Property

        ''' <summary>
        ''' Raises PropertyChanged under its own name, separate from the amount's event, so a
        ''' listener that watches only montoAutorizadoGartHasta does not see the gate change.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property montoAutorizadoGartHastaSpecified() As Boolean
            Get
                Return Me.montoAutorizadoGartHastaFieldSpecified
            End Get
            Set
                Me.montoAutorizadoGartHastaFieldSpecified = value
                Me.RaisePropertyChanged("montoAutorizadoGartHastaSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Order 13 comes directly after the two amount elements, because the Specified properties
        ''' are ignored by the serializer and take no place in the sequence.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(Order:=13), _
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

        <System.Xml.Serialization.XmlElementAttribute(Order:=14)>  _
        Public Property numeroComercialDesde() As String
            Get
                Return Me.numeroComercialDesdeField
            End Get
            Set
                Me.numeroComercialDesdeField = value
                Me.RaisePropertyChanged("numeroComercialDesde")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=15)>  _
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
        ''' As with numeroAtencion, Nothing omits the element while an empty array sends a wrapper
        ''' with no JavaLanglong children.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(Order:=16),  _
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

        <System.Xml.Serialization.XmlElementAttribute(Order:=17)>  _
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
        ''' vistoBuenoPendiente is a plain string that is sent as it is, and a Nothing value omits
        ''' the element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=18)>  _
        Public Property vistoBuenoPendiente() As String
            Get
                Return Me.vistoBuenoPendienteField
            End Get
            Set
                Me.vistoBuenoPendienteField = value
                Me.RaisePropertyChanged("vistoBuenoPendiente")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=19)>  _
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

        ''' <summary>
        ''' Same pattern as in the other classes: the property is stored first and then announced,
        ''' and nothing happens when no handler is attached.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.33440"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://cl/garsaro/sve/cns/wsn"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class obtenerVistosBuenosAutorizadosResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Same single-string shape as obtenerDocumentosBorradoresResponse, but it is a separate
        ''' type so that each operation's body maps to its own anonymous type.
        ''' </summary>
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

    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class obtenerVistosBuenosAutorizadosRequest

        ''' <summary>
        ''' Same header layout as obtenerDocumentosBorradoresRequest: the token goes out in the
        ''' cl.garsaro.sve namespace, which differs from the body namespace.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="cl.garsaro.sve")>  _
        Public token As String

        ''' <summary>
        ''' The only body member; because the contract is unwrapped, the filter object is placed
        ''' directly into the SOAP body with no operation wrapper.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://cl/garsaro/sve/cns/wsn", Order:=0)>  _
        Public obtenerVistosBuenosAutorizados As Renvalio.WebBandejasF.obtenerVistosBuenosAutorizados

        ''' <summary>
        ''' Leaves token and the filter object as Nothing, so both must be assigned before the
        ''' message is sent.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' Stores the token and the filter reference as given, so the filter object can still be
        ''' changed up to the moment of sending.
        ''' </summary>
        Public Sub New(ByVal token As String, ByVal obtenerVistosBuenosAutorizados As Renvalio.WebBandejasF.obtenerVistosBuenosAutorizados)
            MyBase.New
            Me.token = token
            Me.obtenerVistosBuenosAutorizados = obtenerVistosBuenosAutorizados
        End Sub
    End Class

    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class obtenerVistosBuenosAutorizadosResponse1

        ''' <summary>
        ''' Reply contract for obtenerVistosBuenosAutorizados. It reads the token and respuesta
        ''' headers in the cl.garsaro.sve namespace, and either is Nothing when the reply omits it.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="cl.garsaro.sve")>  _
        Public token As String

        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="cl.garsaro.sve")>  _
        Public respuesta As Respuesta

        ''' <summary>
        ''' The service's result string is read through this object's return property, after the
        ''' respuesta header has been checked by the caller.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://cl/garsaro/sve/cns/wsn", Order:=0)>  _
        Public obtenerVistosBuenosAutorizadosResponse As Renvalio.WebBandejasF.obtenerVistosBuenosAutorizadosResponse

        ''' <summary>
        ''' Leaves all three fields as Nothing until they are assigned.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' Stores both headers and the body as given, with no check for Nothing on any of them.
        ''' </summary>
        Public Sub New(ByVal token As String, ByVal respuesta As Respuesta, ByVal obtenerVistosBuenosAutorizadosResponse As Renvalio.WebBandejasF.obtenerVistosBuenosAutorizadosResponse)
            MyBase.New
            Me.token = token
            Me.respuesta = respuesta
            Me.obtenerVistosBuenosAutorizadosResponse = obtenerVistosBuenosAutorizadosResponse
        End Sub
    End Class

End Namespace
