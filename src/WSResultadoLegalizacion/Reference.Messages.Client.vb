' Defines the SOAP messages and the WCF client for two operations of the
' ConsultasResultadosVisacion contract. Each request sends a token as a SOAP header and one body
' element. Each reply brings back a token header, a Respuesta header and one body element.
' ConsultasResultadosVisacionClient offers two overloads for each operation. One passes the whole
' message object straight to the channel. The other builds that message from separate arguments,
' calls the first through the contract interface, and unpacks the reply into a ByRef token, an Out
' body and the returned Respuesta.
Imports System.ComponentModel
Imports System.ServiceModel
Imports System.Xml.Serialization

Namespace Renvalio.WSResultadoLegalizacion
    
    ''' <summary>
    ''' IsWrapped false means WCF adds no extra element named after the message, so the SOAP body
    ''' holds the obtenerResultadoProcesoVisacion element itself.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class obtenerResultadoProcesoVisacionRequest
        
        ''' <summary>
        ''' The token travels as a SOAP header in namespace cl.garsaro.sve, which differs from the
        ''' body namespace. Both strings must match the service exactly, or that part is not
        ''' recognized.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="cl.garsaro.sve")>  _
        Public token As String
        
        ''' <summary>
        ''' This is the only body member, so Order 0 just fixes its position; its namespace must
        ''' match the service for the body to be read.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://cl/garsaro/sve/cns/wsn", Order:=0)>  _
        Public obtenerResultadoProcesoVisacion As obtenerResultadoProcesoVisacion
        
        ''' <summary>
        ''' Leaves both fields Nothing, and the caller fills them before the message is sent.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores both arguments as given, with no checks; a Nothing token still produces a
        ''' request.
        ''' </summary>
        Public Sub New(ByVal token As String, ByVal obtenerResultadoProcesoVisacion As obtenerResultadoProcesoVisacion)
            MyBase.New
            Me.token = token
            Me.obtenerResultadoProcesoVisacion = obtenerResultadoProcesoVisacion
        End Sub
    End Class
    
    ''' <summary>
    ''' The 1 suffix keeps this message class apart from the body type
    ''' obtenerResultadoProcesoVisacionResponse that it carries. With IsWrapped false, its two
    ''' headers and one body member map straight onto the SOAP envelope.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class obtenerResultadoProcesoVisacionResponse1
        
        ''' <summary>
        ''' This is the token returned by the service; the convenience overload copies it back into
        ''' the caller's token variable.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="cl.garsaro.sve")>  _
        Public token As String
        
        ''' <summary>
        ''' The outcome travels as a header, separate from the body, and the convenience overload
        ''' returns it as its result.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="cl.garsaro.sve")>  _
        Public respuesta As Respuesta
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://cl/garsaro/sve/cns/wsn", Order:=0)>  _
        Public obtenerResultadoProcesoVisacionResponse As obtenerResultadoProcesoVisacionResponse
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal token As String, ByVal respuesta As Respuesta, ByVal obtenerResultadoProcesoVisacionResponse As obtenerResultadoProcesoVisacionResponse)
            MyBase.New
            Me.token = token
            Me.respuesta = respuesta
            Me.obtenerResultadoProcesoVisacionResponse = obtenerResultadoProcesoVisacionResponse
        End Sub
    End Class
    
    ''' <summary>
    ''' Body element for the rejection-causes request, holding two arrays of nullable Long values.
    ''' </summary>
    <System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://cl/garsaro/sve/cns/wsn"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.Serializable(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class obtenerCausalesRechazo
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Nullable items let a single entry be Nothing while the array itself still exists.
        ''' </summary>
        Private numeroProvisorioField() As System.Nullable(Of Long)
        
        Private numeroAtencionField() As System.Nullable(Of Long)
        
        ''' <summary>
        ''' XmlArray writes a wrapper element named numeroProvisorio, and XmlArrayItem puts each
        ''' value inside it as a JavaLanglong element in a separate namespace. Both the item name
        ''' and the item namespace must match exactly for the values to be read.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(Order:=0),  _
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
        
        <System.Xml.Serialization.XmlArrayAttribute(Order:=1),  _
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
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (handler) Is Nothing) Then
                handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' Response body type whose whole result is a single string.
    ''' </summary>
    <System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://cl/garsaro/sve/cns/wsn"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.Serializable(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class obtenerCausalesRechazoResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private returnField As String
        
        ''' <summary>
        ''' The brackets are needed because Return is a Visual Basic keyword; the XML element itself
        ''' is named return.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property [return]() As String
            Get
                Return Me.returnField
            End Get
            Set
                Me.returnField = value
                ' The event reports the name without brackets, matching the XML element name.
                Me.RaisePropertyChanged("return")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (handler) Is Nothing) Then
                handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' Request message for obtenerCausalesRechazo, with the same header-plus-body layout as the
    ''' other request.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class obtenerCausalesRechazoRequest
        
        ''' <summary>
        ''' Same header name and namespace as the other request's token, so the service reads it the
        ''' same way.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="cl.garsaro.sve")>  _
        Public token As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://cl/garsaro/sve/cns/wsn", Order:=0)>  _
        Public obtenerCausalesRechazo As obtenerCausalesRechazo
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal token As String, ByVal obtenerCausalesRechazo As obtenerCausalesRechazo)
            MyBase.New
            Me.token = token
            Me.obtenerCausalesRechazo = obtenerCausalesRechazo
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply message for obtenerCausalesRechazo, carrying a token header, a Respuesta header and
    ''' the string-result body.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class obtenerCausalesRechazoResponse1
        
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="cl.garsaro.sve")>  _
        Public token As String
        
        ''' <summary>
        ''' Outcome header returned by the convenience overload, separate from the string in the
        ''' body.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="cl.garsaro.sve")>  _
        Public respuesta As Respuesta
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://cl/garsaro/sve/cns/wsn", Order:=0)>  _
        Public obtenerCausalesRechazoResponse As obtenerCausalesRechazoResponse
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal token As String, ByVal respuesta As Respuesta, ByVal obtenerCausalesRechazoResponse As obtenerCausalesRechazoResponse)
            MyBase.New
            Me.token = token
            Me.respuesta = respuesta
            Me.obtenerCausalesRechazoResponse = obtenerCausalesRechazoResponse
        End Sub
    End Class
    
    ''' <summary>
    ''' Inherits channel creation and lifetime from ClientBase and also implements the contract
    ''' itself, so calls made through the interface reach the explicit message overloads below.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class ConsultasResultadosVisacionClient
        Inherits System.ServiceModel.ClientBase(Of Global.Renvalio.WSResultadoLegalizacion.ConsultasResultadosVisacion)
        Implements Global.Renvalio.WSResultadoLegalizacion.ConsultasResultadosVisacion
        
        ''' <summary>
        ''' Uses the endpoint configured for this contract in the application configuration.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The name selects which endpoint element in the configuration to use.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' The string address replaces the address given in the named endpoint configuration.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Builds the client entirely from code, so no configuration entry is read.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function obtenerResultadoProcesoVisacion(ByVal request As obtenerResultadoProcesoVisacionRequest) As obtenerResultadoProcesoVisacionResponse1 Implements Global.Renvalio.WSResultadoLegalizacion.ConsultasResultadosVisacion.obtenerResultadoProcesoVisacion
            ' Forwards the message unchanged to the channel, so faults and communication errors
            ' reach the caller as exceptions.
            Return MyBase.Channel.obtenerResultadoProcesoVisacion(request)
        End Function
        
        ''' <summary>
        ''' Convenience form of the same operation: token goes in and is replaced by the token in
        ''' the reply.
        ''' </summary>
        Public Function obtenerResultadoProcesoVisacion(ByRef token As String, ByVal obtenerResultadoProcesoVisacion1 As obtenerResultadoProcesoVisacion, <System.Runtime.InteropServices.Out()> ByRef obtenerResultadoProcesoVisacionResponse As obtenerResultadoProcesoVisacionResponse) As Respuesta
            ' Builds the header-and-body message from the separate arguments.
            Dim inValue As obtenerResultadoProcesoVisacionRequest = New obtenerResultadoProcesoVisacionRequest()
            inValue.token = token
            inValue.obtenerResultadoProcesoVisacion = obtenerResultadoProcesoVisacion1
            ' The cast routes the call through the contract interface, so it reaches the message
            ' overload above and shares its single channel call. If that call throws, token and
            ' the Out argument are left as they were.
            Dim retVal As obtenerResultadoProcesoVisacionResponse1 = CType(Me,Global.Renvalio.WSResultadoLegalizacion.ConsultasResultadosVisacion).obtenerResultadoProcesoVisacion(inValue)
            ' The reply's token overwrites the caller's variable; a reply without a token header
            ' sets it to Nothing.
            token = retVal.token
            obtenerResultadoProcesoVisacionResponse = retVal.obtenerResultadoProcesoVisacionResponse
            ' The outcome arrives in a header rather than the body, so callers need to check this
            ' return value as well as the Out body.
            Return retVal.respuesta
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function obtenerCausalesRechazo(ByVal request As obtenerCausalesRechazoRequest) As obtenerCausalesRechazoResponse1 Implements Global.Renvalio.WSResultadoLegalizacion.ConsultasResultadosVisacion.obtenerCausalesRechazo
            Return MyBase.Channel.obtenerCausalesRechazo(request)
        End Function
        
        ''' <summary>
        ''' Takes the same steps as the obtenerResultadoProcesoVisacion convenience overload: build
        ''' the request, call through the interface, then unpack the reply.
        ''' </summary>
        Public Function obtenerCausalesRechazo(ByRef token As String, ByVal obtenerCausalesRechazo1 As obtenerCausalesRechazo, <System.Runtime.InteropServices.Out()> ByRef obtenerCausalesRechazoResponse As obtenerCausalesRechazoResponse) As Respuesta
            Dim inValue As obtenerCausalesRechazoRequest = New obtenerCausalesRechazoRequest()
            inValue.token = token
            inValue.obtenerCausalesRechazo = obtenerCausalesRechazo1
            Dim retVal As obtenerCausalesRechazoResponse1 = CType(Me,Global.Renvalio.WSResultadoLegalizacion.ConsultasResultadosVisacion).obtenerCausalesRechazo(inValue)
            ' Overwrites the caller's token with the one the service sent back.
            token = retVal.token
            obtenerCausalesRechazoResponse = retVal.obtenerCausalesRechazoResponse
            ' Returns the Respuesta header, while the string result reaches the caller through the
            ' Out argument.
            Return retVal.respuesta
        End Function
    End Class
End Namespace
