' Describes the SOAP messages and the WCF client used to call the emission service. The client
' opens a channel through ClientBase(Of Emision) and exposes six operations, each in two forms.
' The request-object form passes the wrapper straight to the channel. The unpacked form builds the
' wrapper from a token and a body object and calls the first form through the Emision interface.
' It then copies the reply's token header and body back into the caller's ByRef arguments and
' returns the respuesta header. The body classes raise PropertyChanged from every setter, so bound
' views see each assignment.
Option Strict On
Option Explicit On


Namespace Renvalio.WSEmisionDoctosADU
    
    ''' <summary>
    ''' AnonymousType:=true keeps this class from being a named schema type. Its element name comes
    ''' from the message member that holds it, placed in the wsn namespace.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://cl/garsaro/sve/prd/wsn")>  _
    Public Class emisionBorradores
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds the value only; whether it goes on the wire is decided by
        ''' numeroAtencionFieldSpecified.
        ''' </summary>
        Private numeroAtencionField As System.Nullable(Of Long)
        
        ''' <summary>
        ''' Starts False. While it is False, XmlSerializer leaves the numeroAtencion element out
        ''' even when a value is set. Set it to True to send the number, or to send xsi:nil when the
        ''' value is Nothing.
        ''' </summary>
        Private numeroAtencionFieldSpecified As Boolean
        
        <Global.System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
        Public Property numeroAtencion() As System.Nullable(Of Long)
            Get
                Return Me.numeroAtencionField
            End Get
            Set
                ' Assigning a value does not set numeroAtencionSpecified, so a caller that sets
                ' only this property sends nothing.
                Me.numeroAtencionField = value
                Me.RaisePropertyChanged("numeroAtencion")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps the flag itself out of the XML. The serializer reads it only as the
        ''' on/off switch for numeroAtencion, and sets it to True when it reads that element back.
        ''' </summary>
        <Global.System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property numeroAtencionSpecified() As Boolean
            Get
                Return Me.numeroAtencionFieldSpecified
            End Get
            Set
                Me.numeroAtencionFieldSpecified = value
                Me.RaisePropertyChanged("numeroAtencionSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Listeners are stored in the hidden PropertyChangedEvent field that VB creates for this
        ''' event.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' The name passed is a literal string. If a property is renamed and this string is not
        ''' updated to match, bindings that wait for the old name stop refreshing.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The delegate is copied to a local first, so a handler removed on another thread
            ' between the check and the call cannot leave a Nothing delegate to invoke.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://cl/garsaro/sve/prd/wsn")>  _
    Public Class emisionBorradoresResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Raw bytes of the reply. The element is left out of the XML whenever this is Nothing.
        ''' </summary>
        Private returnField() As Byte
        
        ''' <summary>
        ''' The bytes travel as base64 text in an element named return and are decoded back into the
        ''' array on read. The brackets are only there because return is a VB keyword.
        ''' </summary>
        <Global.System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary", Order:=0)>  _
        Public Property [return]() As Byte()
            Get
                Return Me.returnField
            End Get
            Set
                Me.returnField = value
                Me.RaisePropertyChanged("return")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Same pattern as in emisionBorradores: copy the delegate, test for Nothing, then invoke
        ''' it with the property name.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' IsWrapped:=false puts the body member directly under the SOAP Body with no operation wrapper
    ''' element around it, while token travels in the header.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class emisionBorradoresRequest
        
        ''' <summary>
        ''' Sent as a SOAP header in the cl.garsaro.sve namespace, which differs from the body
        ''' namespace. If either namespace string changes, the service no longer finds the value.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="cl.garsaro.sve")>  _
        Public token As String
        
        ''' <summary>
        ''' Order 0 and it is the only body member, so this object is the entire body content.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://cl/garsaro/sve/prd/wsn", Order:=0)>  _
        Public emisionBorradores As Global.Renvalio.WSEmisionDoctosADU.emisionBorradores
        
        ''' <summary>
        ''' Lets a caller create an empty wrapper and fill the fields one by one, as the unpacked
        ''' emisionBorradores method does.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores both arguments as given, with no checks on either.
        ''' </summary>
        Public Sub New(ByVal token As String, ByVal emisionBorradores As Global.Renvalio.WSEmisionDoctosADU.emisionBorradores)
            MyBase.New
            Me.token = token
            Me.emisionBorradores = emisionBorradores
        End Sub
    End Class
    
    ''' <summary>
    ''' Shape of the reply: two headers plus one body member, also without an operation wrapper
    ''' element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class emisionBorradoresResponse1
        
        ''' <summary>
        ''' Token header from the reply. The unpacked client methods write it back into the caller's
        ''' ByRef token.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="cl.garsaro.sve")>  _
        Public token As String
        
        ''' <summary>
        ''' Status header. The unpacked methods return it as is, so a reply without this header
        ''' gives the caller Nothing.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="cl.garsaro.sve")>  _
        Public respuesta As Global.Renvalio.WSEmisionDoctosADU.Respuesta
        
        ''' <summary>
        ''' Reply body. Its byte array is reached through emisionBorradoresResponse.return.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://cl/garsaro/sve/prd/wsn", Order:=0)>  _
        Public emisionBorradoresResponse As Global.Renvalio.WSEmisionDoctosADU.emisionBorradoresResponse
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Fills all three members from the arguments, in the same order as they are declared.
        ''' </summary>
        Public Sub New(ByVal token As String, ByVal respuesta As Global.Renvalio.WSEmisionDoctosADU.Respuesta, ByVal emisionBorradoresResponse As Global.Renvalio.WSEmisionDoctosADU.emisionBorradoresResponse)
            MyBase.New
            Me.token = token
            Me.respuesta = respuesta
            Me.emisionBorradoresResponse = emisionBorradoresResponse
        End Sub
    End Class
    
    ''' <summary>
    ''' Each public method either forwards a message object to the channel or unpacks one. All
    ''' network work happens inside ClientBase.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class EmisionClient
        Inherits System.ServiceModel.ClientBase(Of Global.Renvalio.WSEmisionDoctosADU.Emision)
        Implements Global.Renvalio.WSEmisionDoctosADU.Emision
        
        ''' <summary>
        ''' Takes the endpoint for the Emision contract from the application configuration.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Picks a named endpoint entry from configuration.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Uses the named configuration but replaces its address with the given URI string.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Same as the previous overload, but takes the address as an EndpointAddress.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Needs no configuration file, since the binding and address are both supplied in code.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Satisfies the Emision interface. Faults and transport errors from the service come out
        ''' of this call as exceptions.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function emitirInformeInventario(ByVal request As Global.Renvalio.WSEmisionDoctosADU.emitirInformeInventarioRequest) As Global.Renvalio.WSEmisionDoctosADU.emitirInformeInventarioResponse1 Implements Global.Renvalio.WSEmisionDoctosADU.Emision.emitirInformeInventario
            Return MyBase.Channel.emitirInformeInventario(request)
        End Function
        
        ''' <summary>
        ''' Example: if the caller passes token "A" and the reply header carries "B", the caller's
        ''' variable holds "B" afterwards and the Respuesta header is the function result.
        ''' </summary>
        Public Function emitirInformeInventario(ByRef token As String, ByVal emitirInformeInventario1 As Global.Renvalio.WSEmisionDoctosADU.emitirInformeInventario, <System.Runtime.InteropServices.OutAttribute()> ByRef emitirInformeInventarioResponse As Global.Renvalio.WSEmisionDoctosADU.emitirInformeInventarioResponse) As Global.Renvalio.WSEmisionDoctosADU.Respuesta
            Dim inValue As Global.Renvalio.WSEmisionDoctosADU.emitirInformeInventarioRequest = New Global.Renvalio.WSEmisionDoctosADU.emitirInformeInventarioRequest()
            inValue.token = token
            inValue.emitirInformeInventario = emitirInformeInventario1
            ' The CType sends the call through the interface mapping, so it reaches the
            ' request-object overload above. If that call throws, the assignments below never run,
            ' and the caller's token and response variables keep their earlier values.
            Dim retVal As Global.Renvalio.WSEmisionDoctosADU.emitirInformeInventarioResponse1 = CType(Me,Global.Renvalio.WSEmisionDoctosADU.Emision).emitirInformeInventario(inValue)
            token = retVal.token
            emitirInformeInventarioResponse = retVal.emitirInformeInventarioResponse
            Return retVal.respuesta
        End Function
        
        ''' <summary>
        ''' Interface form for emisionDocumento; forwards the wrapper to the channel unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function emisionDocumento(ByVal request As Global.Renvalio.WSEmisionDoctosADU.emisionDocumentoRequest) As Global.Renvalio.WSEmisionDoctosADU.emisionDocumentoResponse1 Implements Global.Renvalio.WSEmisionDoctosADU.Emision.emisionDocumento
            Return MyBase.Channel.emisionDocumento(request)
        End Function
        
        ''' <summary>
        ''' Same unpack, call and copy-back steps as emitirInformeInventario, applied to
        ''' emisionDocumento.
        ''' </summary>
        Public Function emisionDocumento(ByRef token As String, ByVal emisionDocumento1 As Global.Renvalio.WSEmisionDoctosADU.emisionDocumento, <System.Runtime.InteropServices.OutAttribute()> ByRef emisionDocumentoResponse As Global.Renvalio.WSEmisionDoctosADU.emisionDocumentoResponse) As Global.Renvalio.WSEmisionDoctosADU.Respuesta
            Dim inValue As Global.Renvalio.WSEmisionDoctosADU.emisionDocumentoRequest = New Global.Renvalio.WSEmisionDoctosADU.emisionDocumentoRequest()
            inValue.token = token
            inValue.emisionDocumento = emisionDocumento1
            Dim retVal As Global.Renvalio.WSEmisionDoctosADU.emisionDocumentoResponse1 = CType(Me,Global.Renvalio.WSEmisionDoctosADU.Emision).emisionDocumento(inValue)
            token = retVal.token
            emisionDocumentoResponse = retVal.emisionDocumentoResponse
            Return retVal.respuesta
        End Function
        
        ''' <summary>
        ''' Interface form for exportarBorradores; the reply comes back exactly as the channel
        ''' returns it.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function exportarBorradores(ByVal request As Global.Renvalio.WSEmisionDoctosADU.exportarBorradoresRequest) As Global.Renvalio.WSEmisionDoctosADU.exportarBorradoresResponse1 Implements Global.Renvalio.WSEmisionDoctosADU.Emision.exportarBorradores
            Return MyBase.Channel.exportarBorradores(request)
        End Function
        
        ''' <summary>
        ''' Unpacks exportarBorradores the same way: token in, call, then token, body and respuesta
        ''' out.
        ''' </summary>
        Public Function exportarBorradores(ByRef token As String, ByVal exportarBorradores1 As Global.Renvalio.WSEmisionDoctosADU.exportarBorradores, <System.Runtime.InteropServices.OutAttribute()> ByRef exportarBorradoresResponse As Global.Renvalio.WSEmisionDoctosADU.exportarBorradoresResponse) As Global.Renvalio.WSEmisionDoctosADU.Respuesta
            Dim inValue As Global.Renvalio.WSEmisionDoctosADU.exportarBorradoresRequest = New Global.Renvalio.WSEmisionDoctosADU.exportarBorradoresRequest()
            inValue.token = token
            inValue.exportarBorradores = exportarBorradores1
            Dim retVal As Global.Renvalio.WSEmisionDoctosADU.exportarBorradoresResponse1 = CType(Me,Global.Renvalio.WSEmisionDoctosADU.Emision).exportarBorradores(inValue)
            token = retVal.token
            exportarBorradoresResponse = retVal.exportarBorradoresResponse
            Return retVal.respuesta
        End Function
        
        ''' <summary>
        ''' Interface form for emitirResumenInformeInventario; forwards to the channel unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function emitirResumenInformeInventario(ByVal request As Global.Renvalio.WSEmisionDoctosADU.emitirResumenInformeInventarioRequest) As Global.Renvalio.WSEmisionDoctosADU.emitirResumenInformeInventarioResponse1 Implements Global.Renvalio.WSEmisionDoctosADU.Emision.emitirResumenInformeInventario
            Return MyBase.Channel.emitirResumenInformeInventario(request)
        End Function
        
        ''' <summary>
        ''' Copies the token and body into a new wrapper, calls, then copies the reply's token and
        ''' body back.
        ''' </summary>
        Public Function emitirResumenInformeInventario(ByRef token As String, ByVal emitirResumenInformeInventario1 As Global.Renvalio.WSEmisionDoctosADU.emitirResumenInformeInventario, <System.Runtime.InteropServices.OutAttribute()> ByRef emitirResumenInformeInventarioResponse As Global.Renvalio.WSEmisionDoctosADU.emitirResumenInformeInventarioResponse) As Global.Renvalio.WSEmisionDoctosADU.Respuesta
            Dim inValue As Global.Renvalio.WSEmisionDoctosADU.emitirResumenInformeInventarioRequest = New Global.Renvalio.WSEmisionDoctosADU.emitirResumenInformeInventarioRequest()
            inValue.token = token
            inValue.emitirResumenInformeInventario = emitirResumenInformeInventario1
            Dim retVal As Global.Renvalio.WSEmisionDoctosADU.emitirResumenInformeInventarioResponse1 = CType(Me,Global.Renvalio.WSEmisionDoctosADU.Emision).emitirResumenInformeInventario(inValue)
            token = retVal.token
            emitirResumenInformeInventarioResponse = retVal.emitirResumenInformeInventarioResponse
            Return retVal.respuesta
        End Function
        
        ''' <summary>
        ''' Interface form for exportarDocumento.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function exportarDocumento(ByVal request As Global.Renvalio.WSEmisionDoctosADU.exportarDocumentoRequest) As Global.Renvalio.WSEmisionDoctosADU.exportarDocumentoResponse1 Implements Global.Renvalio.WSEmisionDoctosADU.Emision.exportarDocumento
            Return MyBase.Channel.exportarDocumento(request)
        End Function
        
        ''' <summary>
        ''' The caller's token is overwritten with the reply's token header, and the body goes to
        ''' the ByRef response.
        ''' </summary>
        Public Function exportarDocumento(ByRef token As String, ByVal exportarDocumento1 As Global.Renvalio.WSEmisionDoctosADU.exportarDocumento, <System.Runtime.InteropServices.OutAttribute()> ByRef exportarDocumentoResponse As Global.Renvalio.WSEmisionDoctosADU.exportarDocumentoResponse) As Global.Renvalio.WSEmisionDoctosADU.Respuesta
            Dim inValue As Global.Renvalio.WSEmisionDoctosADU.exportarDocumentoRequest = New Global.Renvalio.WSEmisionDoctosADU.exportarDocumentoRequest()
            inValue.token = token
            inValue.exportarDocumento = exportarDocumento1
            Dim retVal As Global.Renvalio.WSEmisionDoctosADU.exportarDocumentoResponse1 = CType(Me,Global.Renvalio.WSEmisionDoctosADU.Emision).exportarDocumento(inValue)
            token = retVal.token
            exportarDocumentoResponse = retVal.exportarDocumentoResponse
            Return retVal.respuesta
        End Function
        
        ''' <summary>
        ''' Interface form for emisionBorradores; carries the emisionBorradoresRequest and
        ''' emisionBorradoresResponse1 messages declared above.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function emisionBorradores(ByVal request As Global.Renvalio.WSEmisionDoctosADU.emisionBorradoresRequest) As Global.Renvalio.WSEmisionDoctosADU.emisionBorradoresResponse1 Implements Global.Renvalio.WSEmisionDoctosADU.Emision.emisionBorradores
            Return MyBase.Channel.emisionBorradores(request)
        End Function
        
        ''' <summary>
        ''' Sends the emisionBorradores body under the given token. The reply's bytes end up in
        ''' emisionBorradoresResponse.return, and the status is the return value.
        ''' </summary>
        Public Function emisionBorradores(ByRef token As String, ByVal emisionBorradores1 As Global.Renvalio.WSEmisionDoctosADU.emisionBorradores, <System.Runtime.InteropServices.OutAttribute()> ByRef emisionBorradoresResponse As Global.Renvalio.WSEmisionDoctosADU.emisionBorradoresResponse) As Global.Renvalio.WSEmisionDoctosADU.Respuesta
            Dim inValue As Global.Renvalio.WSEmisionDoctosADU.emisionBorradoresRequest = New Global.Renvalio.WSEmisionDoctosADU.emisionBorradoresRequest()
            inValue.token = token
            inValue.emisionBorradores = emisionBorradores1
            Dim retVal As Global.Renvalio.WSEmisionDoctosADU.emisionBorradoresResponse1 = CType(Me,Global.Renvalio.WSEmisionDoctosADU.Emision).emisionBorradores(inValue)
            token = retVal.token
            emisionBorradoresResponse = retVal.emisionBorradoresResponse
            Return retVal.respuesta
        End Function
    End Class
End Namespace
