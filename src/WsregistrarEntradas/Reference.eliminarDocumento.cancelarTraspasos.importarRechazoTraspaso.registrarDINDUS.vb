' Option Strict Off permits late binding and implicit narrowing conversions across the namespace.
' The code defines SOAP message shapes for four service operations: deleting a document,
' cancelling transfers by attention number, importing a transfer rejection, and registering DINDUS
' documents. Each operation has an XmlSerializer body type that holds its payload and raises
' PropertyChanged on every set. For each operation, a Request contract pairs that body with a
' session token header. Most operations also have a Response1 contract that carries the token and
' a respuesta status in headers, plus a body type whose [return] array holds the per-item results.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Renvalio.WsregistrarEntradas

    ''' <summary>
    ''' The anonymous XML type gets no schema type name of its own. Its element name comes from the
    ''' message contract member that holds it, so the wrapper member name in
    ''' eliminarDocumentoResponse1 decides the element that is read.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://cl/garsaro/sve/prd/wsn")>  _
    Public Class eliminarDocumentoResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Stays Nothing when the reply has no return element; callers should check for Nothing
        ''' before looping over it.
        ''' </summary>
        Private returnField() As RespuestaEO

        ''' <summary>
        ''' Items are qualified by the java:cl.garsaro.sve.prd.eo namespace while the wrapper stays in
        ''' the type namespace. With no item name given, each item element is named RespuestaEO
        ''' after its type. If the reply's names or namespaces differ, XmlSerializer skips the
        ''' items.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute([Namespace]:="java:cl.garsaro.sve.prd.eo"),  _
         System.Xml.Serialization.XmlArrayAttribute(Order:=0)>  _
        Public Property [return]() As RespuestaEO()
            Get
                Return Me.returnField
            End Get
            Set
                ' The value is stored before the event is raised, so handlers that read the
                ' property see the new array.
                Me.returnField = value
                ' The event is raised on every assignment, even when the same array is set again.
                ' The string must match the property name exactly, or bound listeners ignore the
                ' notification.
                Me.RaisePropertyChanged("return")
            End Set
        End Property

        ''' <summary>
        ''' Shared by every body type in this namespace, this event lets UI bindings follow changes
        ''' to the payload.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Protected, so only this class or a subclass can raise the notification.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' When no handler is attached, RaiseEvent is a no-op, so setting a property never
            ' fails for lack of subscribers.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' With IsWrapped false, no operation wrapper element is added. The eliminarDocumento body
    ''' member goes straight into the SOAP Body, under its own member name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class eliminarDocumentoRequest

        ''' <summary>
        ''' The session token travels as a SOAP header in namespace cl.garsaro.sve, which differs from
        ''' the body namespace. Renaming the field or changing either namespace changes the header
        ''' element the service looks for.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="cl.garsaro.sve")>  _
        Public token As String

        ''' <summary>
        ''' This is the only body part, and the service matches it by element name and namespace.
        ''' Renaming the field changes the element that is sent.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://cl/garsaro/sve/prd/wsn", Order:=0)>  _
        Public eliminarDocumento As eliminarDocumento

        ''' <summary>
        ''' The parameterless constructor lets the message formatter create the object before
        ''' filling in its members.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' This overload sets the header and the body in one step. Both arguments are stored as
        ''' given, including Nothing.
        ''' </summary>
        Public Sub New(ByVal token As String, ByVal eliminarDocumento As eliminarDocumento)
            MyBase.New
            Me.token = token
            Me.eliminarDocumento = eliminarDocumento
        End Sub
    End Class

    ''' <summary>
    ''' The 1 suffix keeps this message contract apart from the eliminarDocumentoResponse body type
    ''' it wraps.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class eliminarDocumentoResponse1

        ''' <summary>
        ''' The reply carries a token in the same header namespace as the request, so a caller can
        ''' read the token returned with each response.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="cl.garsaro.sve")>  _
        Public token As String

        ''' <summary>
        ''' The status object arrives as a header, separate from the body array. A caller can
        ''' therefore check the outcome even when [return] is Nothing.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="cl.garsaro.sve")>  _
        Public respuesta As Respuesta

        ''' <summary>
        ''' This body member holds the result array, which is reached through
        ''' eliminarDocumentoResponse.[return].
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://cl/garsaro/sve/prd/wsn", Order:=0)>  _
        Public eliminarDocumentoResponse As eliminarDocumentoResponse

        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' Assigns all three parts in the order of the parameters. None of them is validated.
        ''' </summary>
        Public Sub New(ByVal token As String, ByVal respuesta As Respuesta, ByVal eliminarDocumentoResponse As eliminarDocumentoResponse)
            MyBase.New
            Me.token = token
            Me.respuesta = respuesta
            Me.eliminarDocumentoResponse = eliminarDocumentoResponse
        End Sub
    End Class

    ''' <summary>
    ''' This is the request payload for cancelling transfers, sent as the cancelarTraspasos body
    ''' element of cancelarTraspasosRequest.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://cl/garsaro/sve/prd/wsn")>  _
    Public Class cancelarTraspasos
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Each entry is a Nullable Long, so an item can hold any value from
        ''' -9,223,372,036,854,775,808 to 9,223,372,036,854,775,807 or have no value.
        ''' </summary>
        Private nrosAtencionField() As Global.System.Nullable(Of Long)

        ''' <summary>
        ''' Items use the explicit name JavaLanglong in a java-prefixed namespace, while the
        ''' nrosAtencion wrapper stays in the type namespace. For example, the array {5, 7} is
        ''' written as a nrosAtencion element containing two JavaLanglong elements.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(Order:=0),  _
         System.Xml.Serialization.XmlArrayItemAttribute("JavaLanglong", [Namespace]:="java:cl.garsaro.sve.prd.wsn")>  _
        Public Property nrosAtencion() As Global.System.Nullable(Of Long)()
            Get
                Return Me.nrosAtencionField
            End Get
            Set
                ' A Nothing array leaves out the nrosAtencion element entirely. An empty array
                ' writes the wrapper with no items.
                Me.nrosAtencionField = value
                Me.RaisePropertyChanged("nrosAtencion")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Wraps the per-transfer results of cancelarTraspasos.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://cl/garsaro/sve/prd/wsn")>  _
    Public Class cancelarTraspasosResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Elements are of type RespuestaDocumentoTraspasoEO, the same element type that
        ''' importarRechazoTraspasoResponse returns.
        ''' </summary>
        Private returnField() As RespuestaDocumentoTraspasoEO

        ''' <summary>
        ''' Unlike the eliminarDocumento reply, the item name is set explicitly to
        ''' ObjsRespuestaDocumentoTraspasoEO. Incoming items must use this name and namespace to be
        ''' read.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("ObjsRespuestaDocumentoTraspasoEO", [Namespace]:="java:cl.garsaro.sve.prd.eo"),  _
         System.Xml.Serialization.XmlArrayAttribute(Order:=0)>  _
        Public Property [return]() As RespuestaDocumentoTraspasoEO()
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
    ''' Follows the same unwrapped layout as eliminarDocumentoRequest: a token header plus one body
    ''' element named after the member.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class cancelarTraspasosRequest

        ''' <summary>
        ''' This header uses the same namespace as every other token header here, so one token value
        ''' can be reused across operations.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="cl.garsaro.sve")>  _
        Public token As String

        ''' <summary>
        ''' The element is written as cancelarTraspasos in the body namespace, with the nrosAtencion
        ''' array nested inside it.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://cl/garsaro/sve/prd/wsn", Order:=0)>  _
        Public cancelarTraspasos As cancelarTraspasos

        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' Stores the token and the payload without copying the payload's array.
        ''' </summary>
        Public Sub New(ByVal token As String, ByVal cancelarTraspasos As cancelarTraspasos)
            MyBase.New
            Me.token = token
            Me.cancelarTraspasos = cancelarTraspasos
        End Sub
    End Class

    ''' <summary>
    ''' Pairs the cancelarTraspasosResponse body with the token and respuesta headers.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class cancelarTraspasosResponse1

        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="cl.garsaro.sve")>  _
        Public token As String

        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="cl.garsaro.sve")>  _
        Public respuesta As Respuesta

        ''' <summary>
        ''' The results of the cancellation are read from cancelarTraspasosResponse.[return].
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://cl/garsaro/sve/prd/wsn", Order:=0)>  _
        Public cancelarTraspasosResponse As cancelarTraspasosResponse

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal token As String, ByVal respuesta As Respuesta, ByVal cancelarTraspasosResponse As cancelarTraspasosResponse)
            MyBase.New
            Me.token = token
            Me.respuesta = respuesta
            Me.cancelarTraspasosResponse = cancelarTraspasosResponse
        End Sub
    End Class

    ''' <summary>
    ''' The payload for importing a transfer rejection is a single string rather than structured
    ''' fields.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://cl/garsaro/sve/prd/wsn")>  _
    Public Class importarRechazoTraspaso
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Stays Nothing until it is set. While it is Nothing, the documentosXML element is left
        ''' out of the request.
        ''' </summary>
        Private documentosXMLField As String

        ''' <summary>
        ''' The value is written as element text, so XmlSerializer escapes markup characters. For
        ''' example, the string &lt;doc/&gt; travels as &amp;lt;doc/&amp;gt; and reaches the service
        ''' as the same text.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property documentosXML() As String
            Get
                Return Me.documentosXMLField
            End Get
            Set
                Me.documentosXMLField = value
                Me.RaisePropertyChanged("documentosXML")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Returns the same item type and item name as cancelarTraspasosResponse, so code that reads
    ''' one array can also read the other.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://cl/garsaro/sve/prd/wsn")>  _
    Public Class importarRechazoTraspasoResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Private returnField() As RespuestaDocumentoTraspasoEO

        ''' <summary>
        ''' Here XmlArrayAttribute is listed before the item attribute. Attribute order has no
        ''' effect; the Order value of 0 is what places the element.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(Order:=0),  _
         System.Xml.Serialization.XmlArrayItemAttribute("ObjsRespuestaDocumentoTraspasoEO", [Namespace]:="java:cl.garsaro.sve.prd.eo")>  _
        Public Property [return]() As RespuestaDocumentoTraspasoEO()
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
    ''' Sends the documentosXML string under the token header, using the same layout as the other
    ''' Request contracts.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class importarRechazoTraspasoRequest

        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="cl.garsaro.sve")>  _
        Public token As String

        ''' <summary>
        ''' Body element named importarRechazoTraspaso; the service locates the payload by this name
        ''' and namespace.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://cl/garsaro/sve/prd/wsn", Order:=0)>  _
        Public importarRechazoTraspaso As importarRechazoTraspaso

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal token As String, ByVal importarRechazoTraspaso As importarRechazoTraspaso)
            MyBase.New
            Me.token = token
            Me.importarRechazoTraspaso = importarRechazoTraspaso
        End Sub
    End Class

    ''' <summary>
    ''' Reply contract for the rejection import, laid out like cancelarTraspasosResponse1.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class importarRechazoTraspasoResponse1

        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="cl.garsaro.sve")>  _
        Public token As String

        ''' <summary>
        ''' The outcome status travels as a header, separate from the result array in the body.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="cl.garsaro.sve")>  _
        Public respuesta As Respuesta

        ''' <summary>
        ''' The per-document results are read from importarRechazoTraspasoResponse.[return].
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://cl/garsaro/sve/prd/wsn", Order:=0)>  _
        Public importarRechazoTraspasoResponse As importarRechazoTraspasoResponse

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal token As String, ByVal respuesta As Respuesta, ByVal importarRechazoTraspasoResponse As importarRechazoTraspasoResponse)
            MyBase.New
            Me.token = token
            Me.respuesta = respuesta
            Me.importarRechazoTraspasoResponse = importarRechazoTraspasoResponse
        End Sub
    End Class

    ''' <summary>
    ''' The payload shape matches importarRechazoTraspaso, but the element name registrarDINDUS
    ''' routes it to a different operation.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://cl/garsaro/sve/prd/wsn")>  _
    Public Class registrarDINDUS
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Holds the XML document text that is sent. Nothing leaves out the element, just as it
        ''' does for importarRechazoTraspaso.
        ''' </summary>
        Private documentosXMLField As String

        ''' <summary>
        ''' With Order set to 0, this is the first and only child element of registrarDINDUS.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property documentosXML() As String
            Get
                Return Me.documentosXMLField
            End Get
            Set
                Me.documentosXMLField = value
                Me.RaisePropertyChanged("documentosXML")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' The result wrapper for registrarDINDUS uses its own item type, RespuestaRegistrarDINDUS, not
    ''' the transfer result type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://cl/garsaro/sve/prd/wsn")>  _
    Public Class registrarDINDUSResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Stays Nothing when the reply has no return element, so check it before indexing.
        ''' </summary>
        Private returnField() As RespuestaRegistrarDINDUS

        ''' <summary>
        ''' With no item name given, each item element is named RespuestaRegistrarDINDUS after its
        ''' type, in the java:cl.garsaro.sve.prd.eo namespace.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute([Namespace]:="java:cl.garsaro.sve.prd.eo"),  _
         System.Xml.Serialization.XmlArrayAttribute(Order:=0)>  _
        Public Property [return]() As RespuestaRegistrarDINDUS()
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
    ''' The message contract that sends a registrarDINDUS payload together with the session token
    ''' header.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class registrarDINDUSRequest

        ''' <summary>
        ''' A token header in the shared header namespace, the same as in every other Request
        ''' contract.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="cl.garsaro.sve")>  _
        Public token As String

        ''' <summary>
        ''' The body element name registrarDINDUS must match what the service expects for this
        ''' operation.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://cl/garsaro/sve/prd/wsn", Order:=0)>  _
        Public registrarDINDUS As registrarDINDUS

        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' Stores the token and the payload as given; neither is checked for Nothing.
        ''' </summary>
        Public Sub New(ByVal token As String, ByVal registrarDINDUS As registrarDINDUS)
            MyBase.New
            Me.token = token
            Me.registrarDINDUS = registrarDINDUS
        End Sub
    End Class
End Namespace
