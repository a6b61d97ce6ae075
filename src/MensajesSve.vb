Imports System.ServiceModel
Imports System.ServiceModel.Channels
Imports System.ServiceModel.Configuration
Imports System.ServiceModel.Description
Imports System.ServiceModel.Dispatcher
Imports System.Xml.Serialization

Namespace Renvalio
''' <summary>
''' Named by every SVE endpoint in app.config. Mono's WCF writes and reads the body element of an
''' unwrapped XmlSerializer message contract without the namespace its MessageBodyMember gives, and
''' never reads the reply's MessageHeader parts (token, respuesta). Each client operation's formatter
''' is wrapped so that the messages take the shape the contracts declare; where the runtime already
''' does so, the wrapper changes nothing.
''' </summary>
Public Class MensajesSve
    Inherits BehaviorExtensionElement
    Implements IEndpointBehavior

    Public Overrides ReadOnly Property BehaviorType() As Type
        Get
            Return GetType(MensajesSve)
        End Get
    End Property

    Protected Overrides Function CreateBehavior() As Object
        Return New MensajesSve
    End Function

    Public Sub ApplyClientBehavior(ByVal endpoint As ServiceEndpoint, ByVal clientRuntime As ClientRuntime) Implements IEndpointBehavior.ApplyClientBehavior
        For Each op As ClientOperation In clientRuntime.Operations
            op.Formatter = New FormatoSve(op.Formatter)
        Next
    End Sub

    Public Sub AddBindingParameters(ByVal endpoint As ServiceEndpoint, ByVal bindingParameters As BindingParameterCollection) Implements IEndpointBehavior.AddBindingParameters
    End Sub

    Public Sub ApplyDispatchBehavior(ByVal endpoint As ServiceEndpoint, ByVal endpointDispatcher As EndpointDispatcher) Implements IEndpointBehavior.ApplyDispatchBehavior
    End Sub

    Public Sub Validate(ByVal endpoint As ServiceEndpoint) Implements IEndpointBehavior.Validate
    End Sub

    Private Class FormatoSve
        Implements IClientMessageFormatter
        Private ReadOnly interno As IClientMessageFormatter
        Private Shared ReadOnly enMono As Boolean = Type.GetType("Mono.Runtime") IsNot Nothing

        Public Sub New(ByVal interno As IClientMessageFormatter)
            Me.interno = interno
        End Sub

        ' Mono's HTTP client may hand the sending on to the caller's synchronization context; on a
        ' screen's thread, which is waiting for the answer, the call then times out. The context is
        ' set aside from the request until its reply.
        <ThreadStatic> Private Shared apartado As Threading.SynchronizationContext

        Public Function SerializeRequest(ByVal version As MessageVersion, ByVal parameters() As Object) As Message Implements IClientMessageFormatter.SerializeRequest
            If enMono AndAlso Threading.SynchronizationContext.Current IsNot Nothing Then
                apartado = Threading.SynchronizationContext.Current
                Threading.SynchronizationContext.SetSynchronizationContext(Nothing)
            End If
            Dim msg As Message = interno.SerializeRequest(version, parameters)
            Dim parte = parameters(0).GetType().GetFields().Select(Function(f) CType(Attribute.GetCustomAttribute(f, GetType(MessageBodyMemberAttribute)), MessageBodyMemberAttribute)).FirstOrDefault(Function(a) a IsNot Nothing)
            If Not enMono OrElse parte Is Nothing OrElse msg.IsEmpty Then Return msg
            Dim cuerpo As XElement = LeerCuerpo(msg)
            If cuerpo.Name.Namespace = XNamespace.None Then
                cuerpo.Attributes("xmlns").Remove()
                cuerpo.Name = XNamespace.Get(parte.Namespace) + cuerpo.Name.LocalName
            End If
            Return Copia(msg, cuerpo)
        End Function

        Public Function DeserializeReply(ByVal message As Message, ByVal parameters() As Object) As Object Implements IClientMessageFormatter.DeserializeReply
            If apartado IsNot Nothing Then Threading.SynchronizationContext.SetSynchronizationContext(apartado) : apartado = Nothing
            Dim entrada As Message = message
            ' Every reply of these contracts is unwrapped: its body element is the part itself.
            If enMono AndAlso Not message.IsEmpty Then
                Dim cuerpo As XElement = LeerCuerpo(message)
                cuerpo.Attributes("xmlns").Remove()
                cuerpo.Name = cuerpo.Name.LocalName
                entrada = Copia(message, cuerpo)
            End If
            Dim r As Object = interno.DeserializeReply(entrada, parameters)
            For Each f In r.GetType().GetFields()
                Dim h = CType(Attribute.GetCustomAttribute(f, GetType(MessageHeaderAttribute)), MessageHeaderAttribute)
                If h Is Nothing OrElse f.GetValue(r) IsNot Nothing Then Continue For
                Dim nombre As String = If(h.Name, f.Name)
                Dim i As Integer = message.Headers.FindHeader(nombre, h.Namespace)
                If i >= 0 Then f.SetValue(r, New XmlSerializer(f.FieldType, New XmlRootAttribute(nombre) With {.Namespace = h.Namespace}).Deserialize(message.Headers.GetReaderAtHeader(i)))
            Next
            ' Closing the reply lets its connection go back to the pool.
            message.Close()
            Return r
        End Function

        Private Shared Function LeerCuerpo(ByVal msg As Message) As XElement
            Dim r As System.Xml.XmlDictionaryReader = msg.GetReaderAtBodyContents()
            r.MoveToContent()
            Return CType(XNode.ReadFrom(r), XElement)
        End Function

        Private Shared Function Copia(ByVal msg As Message, ByVal cuerpo As XElement) As Message
            Dim nuevo As Message = Message.CreateMessage(msg.Version, msg.Headers.Action, cuerpo.CreateReader())
            For i As Integer = 0 To msg.Headers.Count - 1
                If nuevo.Headers.FindHeader(msg.Headers(i).Name, msg.Headers(i).Namespace) < 0 Then nuevo.Headers.CopyHeaderFrom(msg, i)
            Next
            nuevo.Properties.CopyProperties(msg.Properties)
            Return nuevo
        End Function
    End Class
End Class
End Namespace
