' Defines the messages and client proxy for two service operations,
' obtenerResultadoProcesoVisacion and obtenerCausalesRechazo. Each operation has an
' XML-serializable body class, a request message that puts a token in a SOAP header beside the
' body, and a response message that returns a token and a respuesta header beside a body holding
' one return string. ConsultasResultadosVisacionClient sends request messages through its WCF
' channel. Its convenience overloads build the request from loose arguments, call the
' message-contract overload through the interface, then unpack the reply into a ByRef token, an
' out body and a returned respuesta.
Option Strict On
Option Explicit On


Namespace Renvalio.WebResultadoVisacion

    ''' <summary>
    ''' AnonymousType:=True gives this class no named schema type, so it is written only as the
    ''' content of its own body element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://cl/garsaro/sve/cns/wsn", AnonymousType:=True)> _
    Public Class obtenerResultadoProcesoVisacionResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Stays Nothing until the setter or the deserializer assigns it.
        ''' </summary>
        Private returnField As String

        ''' <summary>
        ''' The brackets escape the VB keyword, so the property and its XML element are both named
        ''' return.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)> _
        Public Property [return]() As String
            Get
                Return Me.returnField
            End Get
            Set(value As String)
                Me.returnField = value
                ' The event fires after the field is stored, so handlers that read the property
                ' see the new value. It fires on every set, including when the value is unchanged.
                Me.RaisePropertyChanged("return")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(propertyName As String)
            ' In VB, RaiseEvent does nothing when no handler is attached, so no null check is
            ' needed.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' IsWrapped:=False writes the body member straight into the SOAP body, with no extra wrapper
    ''' element around it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=False), _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Public Class obtenerResultadoProcesoVisacionRequest

        ''' <summary>
        ''' The token travels as a SOAP header, not inside the body element.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="cl.garsaro.sve")> _
        Public token As String

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://cl/garsaro/sve/cns/wsn", Order:=0)> _
        Public obtenerResultadoProcesoVisacion As obtenerResultadoProcesoVisacion

        ''' <summary>
        ''' Leaves both fields Nothing; the client overloads create the message this way and then
        ''' assign the fields.
        ''' </summary>
        Public Sub New()
            MyBase.New()
        End Sub

        ''' <summary>
        ''' Stores both references as given, with no checks, so either may be Nothing.
        ''' </summary>
        Public Sub New(ByVal token As String, ByVal obtenerResultadoProcesoVisacion As obtenerResultadoProcesoVisacion)
            MyBase.New()
            Me.token = token
            Me.obtenerResultadoProcesoVisacion = obtenerResultadoProcesoVisacion
        End Sub
    End Class

    ''' <summary>
    ''' The trailing 1 keeps this message name apart from the body class
    ''' obtenerResultadoProcesoVisacionResponse that it carries.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=False), _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Public Class obtenerResultadoProcesoVisacionResponse1

        ''' <summary>
        ''' The client overloads copy this header back into the caller's ByRef token, so a token
        ''' returned by the service is the one used on the next call.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="cl.garsaro.sve")> _
        Public token As String

        ''' <summary>
        ''' This header is the value the convenience overload returns to the caller.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="cl.garsaro.sve")> _
        Public respuesta As Respuesta

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://cl/garsaro/sve/cns/wsn", Order:=0)> _
        Public obtenerResultadoProcesoVisacionResponse As obtenerResultadoProcesoVisacionResponse

        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub New(ByVal token As String, ByVal respuesta As Respuesta, ByVal obtenerResultadoProcesoVisacionResponse As obtenerResultadoProcesoVisacionResponse)
            MyBase.New()
            Me.token = token
            Me.respuesta = respuesta
            Me.obtenerResultadoProcesoVisacionResponse = obtenerResultadoProcesoVisacionResponse
        End Sub
    End Class

    ''' <summary>
    ''' Request body for obtenerCausalesRechazo, made of two parallel lists of nullable longs.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://cl/garsaro/sve/cns/wsn", AnonymousType:=True)> _
    Public Class obtenerCausalesRechazo
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Each item is Long?, so a single entry can be null while the others carry numbers.
        ''' </summary>
        Private numeroProvisorioField() As Long?

        Private numeroAtencionField() As Long?

        ''' <summary>
        ''' Order 0 and 1 put numeroProvisorio before numeroAtencion, and every item is written as a
        ''' JavaLanglong element in its own namespace.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(Order:=0), _
         System.Xml.Serialization.XmlArrayItemAttribute("JavaLanglong", [Namespace]:="java:cl.garsaro.sve.cns.wsn")> _
        Public Property numeroProvisorio() As Long?()
            Get
                Return Me.numeroProvisorioField
            End Get
            Set(value As Long?())
                ' Only replacing the whole array raises PropertyChanged; changing items inside an
                ' array already assigned raises no event.
                Me.numeroProvisorioField = value
                Me.RaisePropertyChanged("numeroProvisorio")
            End Set
        End Property

        <System.Xml.Serialization.XmlArrayAttribute(Order:=1), _
         System.Xml.Serialization.XmlArrayItemAttribute("JavaLanglong", [Namespace]:="java:cl.garsaro.sve.cns.wsn")> _
        Public Property numeroAtencion() As Long?()
            Get
                Return Me.numeroAtencionField
            End Get
            Set(value As Long?())
                Me.numeroAtencionField = value
                Me.RaisePropertyChanged("numeroAtencion")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://cl/garsaro/sve/cns/wsn", AnonymousType:=True)> _
    Public Class obtenerCausalesRechazoResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Carries the single return string of the obtenerCausalesRechazo reply body.
        ''' </summary>
        Private returnField As String

        <System.Xml.Serialization.XmlElementAttribute(Order:=0)> _
        Public Property [return]() As String
            Get
                Return Me.returnField
            End Get
            Set(value As String)
                Me.returnField = value
                Me.RaisePropertyChanged("return")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Same layout as obtenerResultadoProcesoVisacionRequest: a token header plus the
    ''' obtenerCausalesRechazo body.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=False), _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Public Class obtenerCausalesRechazoRequest

        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="cl.garsaro.sve")> _
        Public token As String

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://cl/garsaro/sve/cns/wsn", Order:=0)> _
        Public obtenerCausalesRechazo As obtenerCausalesRechazo

        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub New(ByVal token As String, ByVal obtenerCausalesRechazo As obtenerCausalesRechazo)
            MyBase.New()
            Me.token = token
            Me.obtenerCausalesRechazo = obtenerCausalesRechazo
        End Sub
    End Class

    ''' <summary>
    ''' Reply message for obtenerCausalesRechazo, carrying token and respuesta headers beside the
    ''' body.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=False), _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Public Class obtenerCausalesRechazoResponse1

        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="cl.garsaro.sve")> _
        Public token As String

        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="cl.garsaro.sve")> _
        Public respuesta As Respuesta

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://cl/garsaro/sve/cns/wsn", Order:=0)> _
        Public obtenerCausalesRechazoResponse As obtenerCausalesRechazoResponse

        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub New(ByVal token As String, ByVal respuesta As Respuesta, ByVal obtenerCausalesRechazoResponse As obtenerCausalesRechazoResponse)
            MyBase.New()
            Me.token = token
            Me.respuesta = respuesta
            Me.obtenerCausalesRechazoResponse = obtenerCausalesRechazoResponse
        End Sub
    End Class

    ''' <summary>
    ''' ClientBase builds and owns the channel. Each constructor only chooses how the endpoint is
    ''' found, either from a named configuration entry or from an explicit binding and address.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.Diagnostics.DebuggerStepThroughAttribute()> _
    Public Class ConsultasResultadosVisacionClient
        Inherits System.ServiceModel.ClientBase(Of Renvalio.WebResultadoVisacion.ConsultasResultadosVisacion)
        Implements Renvalio.WebResultadoVisacion.ConsultasResultadosVisacion

        ''' <summary>
        ''' Relies on application configuration to supply the endpoint for the contract.
        ''' </summary>
        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub

        ''' <summary>
        ''' The string address overrides the address in the named configuration entry.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub

        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub

        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function obtenerResultadoProcesoVisacion(ByVal request As Renvalio.WebResultadoVisacion.obtenerResultadoProcesoVisacionRequest) As Renvalio.WebResultadoVisacion.obtenerResultadoProcesoVisacionResponse1 Implements Renvalio.WebResultadoVisacion.ConsultasResultadosVisacion.obtenerResultadoProcesoVisacion
            ' Forwards the whole message contract unchanged, so communication faults surface here
            ' as exceptions.
            Return Me.Channel.obtenerResultadoProcesoVisacion(request)
        End Function

        ''' <summary>
        ''' token is passed in and out; the reply body comes back through the out parameter and the
        ''' respuesta header through the return value.
        ''' </summary>
        Public Function obtenerResultadoProcesoVisacion(ByRef token As String, ByVal obtenerResultadoProcesoVisacion1 As Renvalio.WebResultadoVisacion.obtenerResultadoProcesoVisacion, <System.Runtime.InteropServices.OutAttribute()> ByRef obtenerResultadoProcesoVisacionResponse As Renvalio.WebResultadoVisacion.obtenerResultadoProcesoVisacionResponse) As Renvalio.WebResultadoVisacion.Respuesta
            Dim inValue As Renvalio.WebResultadoVisacion.obtenerResultadoProcesoVisacionRequest = New Renvalio.WebResultadoVisacion.obtenerResultadoProcesoVisacionRequest()
            inValue.token = token
            inValue.obtenerResultadoProcesoVisacion = obtenerResultadoProcesoVisacion1
            ' Casting to the interface selects the message-contract overload, not this overload of
            ' the same name.
            Dim retVal As Renvalio.WebResultadoVisacion.obtenerResultadoProcesoVisacionResponse1 = CType(Me, Renvalio.WebResultadoVisacion.ConsultasResultadosVisacion).obtenerResultadoProcesoVisacion(inValue)
            ' The caller's token is overwritten unconditionally, so a reply with no token header
            ' leaves it Nothing.
            token = retVal.token
            obtenerResultadoProcesoVisacionResponse = retVal.obtenerResultadoProcesoVisacionResponse
            Return retVal.respuesta
        End Function

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function obtenerCausalesRechazo(ByVal request As Renvalio.WebResultadoVisacion.obtenerCausalesRechazoRequest) As Renvalio.WebResultadoVisacion.obtenerCausalesRechazoResponse1 Implements Renvalio.WebResultadoVisacion.ConsultasResultadosVisacion.obtenerCausalesRechazo
            Return Me.Channel.obtenerCausalesRechazo(request)
        End Function

        ''' <summary>
        ''' Works like the obtenerResultadoProcesoVisacion overload above, but uses the
        ''' rejection-cause message types.
        ''' </summary>
        Public Function obtenerCausalesRechazo(ByRef token As String, ByVal obtenerCausalesRechazo1 As Renvalio.WebResultadoVisacion.obtenerCausalesRechazo, <System.Runtime.InteropServices.OutAttribute()> ByRef obtenerCausalesRechazoResponse As Renvalio.WebResultadoVisacion.obtenerCausalesRechazoResponse) As Renvalio.WebResultadoVisacion.Respuesta
            Dim inValue As Renvalio.WebResultadoVisacion.obtenerCausalesRechazoRequest = New Renvalio.WebResultadoVisacion.obtenerCausalesRechazoRequest()
            inValue.token = token
            inValue.obtenerCausalesRechazo = obtenerCausalesRechazo1
            ' Calls through the interface for the same reason as the overload above.
            Dim retVal As Renvalio.WebResultadoVisacion.obtenerCausalesRechazoResponse1 = CType(Me, Renvalio.WebResultadoVisacion.ConsultasResultadosVisacion).obtenerCausalesRechazo(inValue)
            token = retVal.token
            obtenerCausalesRechazoResponse = retVal.obtenerCausalesRechazoResponse
            Return retVal.respuesta
        End Function
    End Class
End Namespace
