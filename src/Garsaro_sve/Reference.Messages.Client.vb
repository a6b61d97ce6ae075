' Defines the message contracts and the client proxy for the visarDocumento operation of the
' ProcesarDocumento service contract. A caller usually uses the convenience overload on
' ProcesarDocumentoClient. That overload packs a token and a visarDocumento payload into
' visarDocumentoRequest, where the token goes out as a SOAP header and the payload as the
' unwrapped body. It then sends the request through the client channel and unpacks
' visarDocumentoResponse1. That response carries token and respuesta headers, with
' visarDocumentoResponse as the body. The body type keeps its single result in a property that
' raises PropertyChanged on every assignment, so bound UI can follow it.
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.ComponentModel
Imports System.ServiceModel


Namespace Renvalio.Garsaro_sve
    
    ''' <summary>
    ''' XmlSerializer type for the response body; as an anonymous type in the service namespace, it
    ''' describes the content of the body element rather than a named schema type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://cl/garsaro/sve/prd/wsn", AnonymousType:=true)>  _
    Public Class visarDocumentoResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Backing store for the [return] property; it is Nothing until the deserializer or a
        ''' caller assigns it.
        ''' </summary>
        Private returnField As Renvalio.Garsaro_sve.RespuestaImportacionEO
        
        ''' <summary>
        ''' The brackets let the VB keyword Return serve as a member name, so the serialized child
        ''' element is named "return", at position 0.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property [return]() As Renvalio.Garsaro_sve.RespuestaImportacionEO
            Get
                Return Me.returnField
            End Get
            Set
                Me.returnField = value
                ' The event fires after the field is stored, so handlers that read the property
                ' see the new value; it fires even when the same value is assigned again.
                Me.RaisePropertyChanged("return")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' RaiseEvent does nothing when no handler is attached, so setting the property outside
            ' data binding is harmless.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Unwrapped message: visarDocumento is the body itself, and token travels as a SOAP header in
    ''' the cl.garsaro.sve namespace.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class visarDocumentoRequest
        
        ''' <summary>
        ''' The header namespace differs from the body namespace, and the contract must keep both
        ''' exactly for the server to match them.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="cl.garsaro.sve")>  _
        Public token As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://cl/garsaro/sve/prd/wsn", Order:=0)>  _
        Public visarDocumento As Renvalio.Garsaro_sve.visarDocumento
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Fills both parts at once; the parameterless constructor exists for the serializer and
        ''' leaves both fields Nothing.
        ''' </summary>
        Public Sub New(ByVal token As String, ByVal visarDocumento As Renvalio.Garsaro_sve.visarDocumento)
            MyBase.New
            Me.token = token
            Me.visarDocumento = visarDocumento
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply message: two headers plus the unwrapped body. The trailing 1 separates it from the
    ''' body class visarDocumentoResponse, which shares the base name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class visarDocumentoResponse1
        
        ''' <summary>
        ''' The server sends a token back in the header; the convenience overload copies it into the
        ''' caller's ByRef variable.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="cl.garsaro.sve")>  _
        Public token As String
        
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="cl.garsaro.sve")>  _
        Public respuesta As Renvalio.Garsaro_sve.Respuesta
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://cl/garsaro/sve/prd/wsn", Order:=0)>  _
        Public visarDocumentoResponse As Renvalio.Garsaro_sve.visarDocumentoResponse
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal token As String, ByVal respuesta As Renvalio.Garsaro_sve.Respuesta, ByVal visarDocumentoResponse As Renvalio.Garsaro_sve.visarDocumentoResponse)
            MyBase.New
            Me.token = token
            Me.respuesta = respuesta
            Me.visarDocumentoResponse = visarDocumentoResponse
        End Sub
    End Class
    
    ''' <summary>
    ''' Typed WCF proxy. Each constructor only chooses how ClientBase finds the binding and the
    ''' address; none of them opens a connection.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class ProcesarDocumentoClient
        Inherits System.ServiceModel.ClientBase(Of Renvalio.Garsaro_sve.ProcesarDocumento)
        Implements Renvalio.Garsaro_sve.ProcesarDocumento
        
        ''' <summary>
        ''' Uses the client endpoint from application configuration for this contract.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Keeps the binding from the named configuration entry but sends to the given address
        ''' instead of the configured one.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Builds the endpoint entirely in code, so no configuration entry is needed.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function visarDocumento(ByVal request As Renvalio.Garsaro_sve.visarDocumentoRequest) As Renvalio.Garsaro_sve.visarDocumentoResponse1 Implements Renvalio.Garsaro_sve.ProcesarDocumento.visarDocumento
            ' A synchronous call on the ClientBase channel; transport and fault exceptions reach
            ' the caller unchanged.
            Return MyBase.Channel.visarDocumento(request)
        End Function
        
        ''' <summary>
        ''' Flattened form of the call: the token goes in and comes back by reference, the response
        ''' body goes to the Out parameter, and the respuesta header is the return value.
        ''' </summary>
        Public Function visarDocumento(ByRef token As String, ByVal visarDocumento1 As Renvalio.Garsaro_sve.visarDocumento, <System.Runtime.InteropServices.OutAttribute()> ByRef visarDocumentoResponse As Renvalio.Garsaro_sve.visarDocumentoResponse) As Renvalio.Garsaro_sve.Respuesta
            Dim inValue As Renvalio.Garsaro_sve.visarDocumentoRequest = New Renvalio.Garsaro_sve.visarDocumentoRequest()
            inValue.token = token
            inValue.visarDocumento = visarDocumento1
            ' The cast to the interface selects the message-contract overload rather than this
            ' same-named overload.
            Dim retVal As Renvalio.Garsaro_sve.visarDocumentoResponse1 = CType(Me,Renvalio.Garsaro_sve.ProcesarDocumento).visarDocumento(inValue)
            ' The caller's token is replaced with the value from the response header, so later
            ' calls can pass on whatever token the server issued.
            token = retVal.token
            visarDocumentoResponse = retVal.visarDocumentoResponse
            Return retVal.respuesta
        End Function
    End Class
    
    
End Namespace
