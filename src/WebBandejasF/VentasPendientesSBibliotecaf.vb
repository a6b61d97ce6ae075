' Defines the XML payload and SOAP message shapes for one web-service operation that queries
' pending sales. obtenerVentasPendientes carries the filter values, and
' obtenerVentasPendientesRequest puts it in the body with a token string as a SOAP header. The
' reply's obtenerVentasPendientesResponse returns a single string, and Respuesta models a
' code/message/severity triple. Every property setter stores its backing field and then raises
' PropertyChanged with the property's name.
Option Strict Off
Option Explicit On

Imports System.Web.Services.Protocols
Imports System
Imports System.ComponentModel
Imports System.Xml.Serialization
Imports System.ServiceModel

Namespace Renvalio.WebBandejasF
''' <summary>
''' AnonymousType:=true gives the request payload no named schema type, so it is serialized only as
''' element content in the given namespace.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.33440"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://cl/garsaro/sve/cns/wsn")>  _
Public Class obtenerVentasPendientes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged

    Private destinoDocumentoField As String

    ''' <summary>
    ''' Date is a value type with no companion Specified flag, so this element is always written; if
    ''' never set it goes out as Date.MinValue, 0001-01-01T00:00:00.
    ''' </summary>
    Private fechaIngresoDesdeField As Date

    Private fechaIngresoHastaField As Date

    Private glosaDocumentoField As String

    Private numeroAtencionField() As Global.System.Nullable(Of Long)

    Private numeroComercialDesdeField As String

    Private numeroComercialHastaField As String

    Private numeroProvisorioField() As Global.System.Nullable(Of Long)

    Private nombreCompradorField As String

    Private procedenciaDocumentoField As String

    Private rutCompradorField() As String

    Private viaIngresoField As String

    ''' <summary>
    ''' XmlSerializer requires Order on every serialized member once any member uses it, so a new
    ''' property here needs its own Order value; 0 through 11 fix the element sequence on the wire.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)> _
    Public Property destinoDocumento() As String
        Get
            Return Me.destinoDocumentoField
        End Get
        Set(value As String)
            Me.destinoDocumentoField = value
            ' The event is raised after the assignment, so handlers read the new value, and it
            ' fires even when the value is unchanged because no equality check is made.
            Me.RaisePropertyChanged("destinoDocumento")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Order:=1)> _
    Public Property fechaIngresoDesde() As Date
        Get
            Return Me.fechaIngresoDesdeField
        End Get
        Set(value As Date)
            Me.fechaIngresoDesdeField = value
            Me.RaisePropertyChanged("fechaIngresoDesde")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Order:=2)> _
    Public Property fechaIngresoHasta() As Date
        Get
            Return Me.fechaIngresoHastaField
        End Get
        Set(value As Date)
            Me.fechaIngresoHastaField = value
            Me.RaisePropertyChanged("fechaIngresoHasta")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Order:=3)> _
    Public Property glosaDocumento() As String
        Get
            Return Me.glosaDocumentoField
        End Get
        Set(value As String)
            Me.glosaDocumentoField = value
            Me.RaisePropertyChanged("glosaDocumento")
        End Set
    End Property

    ''' <summary>
    ''' Written as a numeroAtencion wrapper holding JavaLanglong items in the
    ''' java:cl.garsaro.sve.cns.wsn namespace. A Nothing array omits the wrapper; an empty array still
    ''' sends an empty wrapper.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute(Order:=4)> _
    <System.Xml.Serialization.XmlArrayItemAttribute("JavaLanglong", [Namespace]:="java:cl.garsaro.sve.cns.wsn")> _
    Public Property numeroAtencion() As Global.System.Nullable(Of Long)()
        Get
            Return Me.numeroAtencionField
        End Get
        Set(value As Global.System.Nullable(Of Long)())
            Me.numeroAtencionField = value
            Me.RaisePropertyChanged("numeroAtencion")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Order:=5)> _
    Public Property numeroComercialDesde() As String
        Get
            Return Me.numeroComercialDesdeField
        End Get
        Set(value As String)
            Me.numeroComercialDesdeField = value
            Me.RaisePropertyChanged("numeroComercialDesde")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Order:=6)> _
    Public Property numeroComercialHasta() As String
        Get
            Return Me.numeroComercialHastaField
        End Get
        Set(value As String)
            Me.numeroComercialHastaField = value
            Me.RaisePropertyChanged("numeroComercialHasta")
        End Set
    End Property

    ''' <summary>
    ''' Serialized like numeroAtencion but at position 7 in the sequence.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute(Order:=7)> _
    <System.Xml.Serialization.XmlArrayItemAttribute("JavaLanglong", [Namespace]:="java:cl.garsaro.sve.cns.wsn")> _
    Public Property numeroProvisorio() As Global.System.Nullable(Of Long)()
        Get
            Return Me.numeroProvisorioField
        End Get
        Set(value As Global.System.Nullable(Of Long)())
            Me.numeroProvisorioField = value
            Me.RaisePropertyChanged("numeroProvisorio")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Order:=8)> _
    Public Property nombreComprador() As String
        Get
            Return Me.nombreCompradorField
        End Get
        Set(value As String)
            Me.nombreCompradorField = value
            Me.RaisePropertyChanged("nombreComprador")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Order:=9)> _
    Public Property procedenciaDocumento() As String
        Get
            Return Me.procedenciaDocumentoField
        End Get
        Set(value As String)
            Me.procedenciaDocumentoField = value
            Me.RaisePropertyChanged("procedenciaDocumento")
        End Set
    End Property

    ''' <summary>
    ''' Each RUT string is written as a JavaLangstring item inside a rutComprador wrapper, and a
    ''' Nothing array omits the wrapper entirely.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute(Order:=10)> _
    <System.Xml.Serialization.XmlArrayItemAttribute("JavaLangstring", [Namespace]:="java:cl.garsaro.sve.cns.wsn")> _
    Public Property rutComprador() As String()
        Get
            Return Me.rutCompradorField
        End Get
        Set(value As String())
            Me.rutCompradorField = value
            Me.RaisePropertyChanged("rutComprador")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Order:=11)> _
    Public Property viaIngreso() As String
        Get
            Return Me.viaIngresoField
        End Get
        Set(value As String)
            Me.viaIngresoField = value
            Me.RaisePropertyChanged("viaIngreso")
        End Set
    End Property

    ''' <summary>
    ''' VB's RaiseEvent does nothing while no handler is attached, so setters are harmless with no
    ''' subscribers.
    ''' </summary>
    Public Event PropertyChanged As PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' Names are passed as string literals, so renaming a property also requires changing the
    ''' string in its setter or listeners will match the wrong name.
    ''' </summary>
    Protected Sub RaisePropertyChanged(propertyName As String)
        RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Unlike the request payload, this is a named XML type in its own namespace, so it can be
''' referenced as a type from other elements.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.33440"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="java:cl.garsaro.sve.utl.bo")>  _
Public Class Respuesta
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged

    Private resCodigoField As String

    Private resMensajeField As String

    Private resSeveridadField As String

    ''' <summary>
    ''' IsNullable:=true makes a Nothing value serialize as an empty element marked xsi:nil="true"
    ''' instead of omitting the element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
    Public Property resCodigo() As String
        Get
            Return Me.resCodigoField
        End Get
        Set
            Me.resCodigoField = value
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

    Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.33440"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://cl/garsaro/sve/cns/wsn")>  _
Public Class obtenerVentasPendientesResponse
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' The whole result of the operation travels as this one string, and any structure inside it is
    ''' left to the caller to parse.
    ''' </summary>
    Private returnField As String

    ''' <summary>
    ''' Brackets escape the VB keyword Return, so the XML element and the name passed to
    ''' RaisePropertyChanged are plain "return".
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

    Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' IsWrapped:=false puts the body members directly in the SOAP body with no extra wrapper element,
''' so the obtenerVentasPendientes element itself is the first child of the body.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class obtenerVentasPendientesRequest

    ''' <summary>
    ''' The token is sent as a SOAP header element in its own namespace, separate from the body
    ''' payload.
    ''' </summary>
    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="cl.garsaro.sve")>  _
    Public token As String

    ''' <summary>
    ''' The payload is the sole body member, at Order 0.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://cl/garsaro/sve/cns/wsn", Order:=0)>  _
    Public obtenerVentasPendientes As obtenerVentasPendientes

    ''' <summary>
    ''' Leaves token and payload as Nothing, for callers that set the public fields afterwards.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub

    ''' <summary>
    ''' Stores both arguments as given, with no checks; a caller builds the filter object first and
    ''' passes it here with the token.
    ''' </summary>
    Public Sub New(ByVal token As String, ByVal obtenerVentasPendientes As obtenerVentasPendientes)
        MyBase.New
        Me.token = token
        Me.obtenerVentasPendientes = obtenerVentasPendientes
    End Sub
End Class

End Namespace
