' Defines the SOAP messages and the client proxy for a document service whose operations are
' legalizarDocumento, obtenerDatosLegalizacion and generarDocumentoModificado, and the proxy also
' calls visarDocumento. For the three operations declared here, the request message carries a
' token header and one body payload. The response message carries token and respuesta headers and
' one body payload. ProcesarDocumentoClient offers each of its four operations twice: one overload
' sends the whole message through the channel, and the other builds that message from a token and
' a payload, calls the first through the contract interface, writes the returned token back into
' the caller's variable and hands back body and respuesta separately.
Option Strict On
Option Explicit On


Namespace Renvalio.WSEnviaravisar
    
    ''' <summary>
    ''' Request message for legalizarDocumento. With IsWrapped false, the payload element goes
    ''' straight into the SOAP body with no operation wrapper element around it, while token travels
    ''' as a SOAP header, so the service sees header and body as two separate parts.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class legalizarDocumentoRequest
        
        ''' <summary>
        ''' The header element takes this field's name and is qualified by "cl.garsaro.sve". Renaming
        ''' the field or changing the namespace changes what the service receives as the session
        ''' token.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="cl.garsaro.sve")>  _
        Public token As String
        
        ''' <summary>
        ''' Sole body part of the request. Its element is qualified by the wsn namespace, not the
        ''' header namespace, so the two fields of this message sit in different XML namespaces.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://cl/garsaro/sve/prd/wsn", Order:=0)>  _
        Public legalizarDocumento As Renvalio.WSEnviaravisar.legalizarDocumento
        
        ''' <summary>
        ''' Leaves token and payload Nothing until they are assigned; the message contract
        ''' serializer needs this constructor to build an empty instance.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores both arguments as given with no checks, so Nothing is accepted for either one.
        ''' </summary>
        Public Sub New(ByVal token As String, ByVal legalizarDocumento As Renvalio.WSEnviaravisar.legalizarDocumento)
            MyBase.New
            Me.token = token
            Me.legalizarDocumento = legalizarDocumento
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply message for legalizarDocumento: two SOAP headers plus one unwrapped body element. The
    ''' client's unpacking overload reads all three fields and returns them to its caller through
    ''' different channels.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class legalizarDocumentoResponse1
        
        ''' <summary>
        ''' Read from the reply's header and copied over the caller's ByRef token by the unpacking
        ''' legalizarDocumento overload.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="cl.garsaro.sve")>  _
        Public token As String
        
        ''' <summary>
        ''' Travels as a header, not in the body, which is why the unpacking overload returns it as
        ''' the function result while the body goes to the out parameter.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="cl.garsaro.sve")>  _
        Public respuesta As Renvalio.WSEnviaravisar.Respuesta
        
        ''' <summary>
        ''' The operation result payload, placed directly in the SOAP body because the message is
        ''' not wrapped.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://cl/garsaro/sve/prd/wsn", Order:=0)>  _
        Public legalizarDocumentoResponse As Renvalio.WSEnviaravisar.legalizarDocumentoResponse
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Assigns all three fields as given, with no checks; any of them may be Nothing.
        ''' </summary>
        Public Sub New(ByVal token As String, ByVal respuesta As Renvalio.WSEnviaravisar.Respuesta, ByVal legalizarDocumentoResponse As Renvalio.WSEnviaravisar.legalizarDocumentoResponse)
            MyBase.New
            Me.token = token
            Me.respuesta = respuesta
            Me.legalizarDocumentoResponse = legalizarDocumentoResponse
        End Sub
    End Class
    
    ''' <summary>
    ''' Body payload for obtenerDatosLegalizacion. AnonymousType true means the serializer treats it
    ''' as an element with no named schema type, and its child element is qualified by the wsn
    ''' namespace.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://cl/garsaro/sve/prd/wsn")>  _
    Public Class obtenerDatosLegalizacion
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Backing store for codigoLegalizacion; read and written only through the property so that
        ''' every change raises PropertyChanged.
        ''' </summary>
        Private codigoLegalizacionField As String
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property codigoLegalizacion() As String
            Get
                Return Me.codigoLegalizacionField
            End Get
            Set
                ' The event fires on every assignment, even when the new value equals the old one.
                Me.codigoLegalizacionField = value
                ' This literal must match the property name exactly, or listeners that filter by
                ' property name miss the change.
                Me.RaisePropertyChanged("codigoLegalizacion")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' With no subscribers attached, RaiseEvent does nothing, so setting properties on a fresh
        ''' instance is harmless.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://cl/garsaro/sve/prd/wsn")>  _
    Public Class obtenerDatosLegalizacionResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds the result record; the property type decides which XML namespace its child
        ''' elements are read in.
        ''' </summary>
        Private returnField As RespuestaAnulacionEO
        
        ''' <summary>
        ''' Bracketed because Return is a Visual Basic keyword; the XML element name and the name
        ''' passed to PropertyChanged are still the plain word return.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property [return]() As RespuestaAnulacionEO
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
    ''' Request message for obtenerDatosLegalizacion, same layout as the other requests: token as a
    ''' header, one unwrapped body element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class obtenerDatosLegalizacionRequest
        
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="cl.garsaro.sve")>  _
        Public token As String
        
        ''' <summary>
        ''' Body element qualified by the wsn namespace; the obtenerDatosLegalizacion payload type
        ''' supplies the child elements.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://cl/garsaro/sve/prd/wsn", Order:=0)>  _
        Public obtenerDatosLegalizacion As Renvalio.WSEnviaravisar.obtenerDatosLegalizacion
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores both arguments as given, without validation.
        ''' </summary>
        Public Sub New(ByVal token As String, ByVal obtenerDatosLegalizacion As Renvalio.WSEnviaravisar.obtenerDatosLegalizacion)
            MyBase.New
            Me.token = token
            Me.obtenerDatosLegalizacion = obtenerDatosLegalizacion
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply message for obtenerDatosLegalizacion; its token and respuesta headers are split out
    ''' from the body by the unpacking client overload.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class obtenerDatosLegalizacionResponse1
        
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="cl.garsaro.sve")>  _
        Public token As String
        
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="cl.garsaro.sve")>  _
        Public respuesta As Renvalio.WSEnviaravisar.Respuesta
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://cl/garsaro/sve/prd/wsn", Order:=0)>  _
        Public obtenerDatosLegalizacionResponse As Renvalio.WSEnviaravisar.obtenerDatosLegalizacionResponse
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Assigns all three fields as given; any may be Nothing.
        ''' </summary>
        Public Sub New(ByVal token As String, ByVal respuesta As Renvalio.WSEnviaravisar.Respuesta, ByVal obtenerDatosLegalizacionResponse As Renvalio.WSEnviaravisar.obtenerDatosLegalizacionResponse)
            MyBase.New
            Me.token = token
            Me.respuesta = respuesta
            Me.obtenerDatosLegalizacionResponse = obtenerDatosLegalizacionResponse
        End Sub
    End Class
    
    ''' <summary>
    ''' Body payload for generarDocumentoModificado, carrying two XML documents as strings in a
    ''' fixed element order.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://cl/garsaro/sve/prd/wsn")>  _
    Public Class generarDocumentoModificado
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private documentoXMLSMDAField As String
        
        Private documentoXMLField As String
        
        ''' <summary>
        ''' Order 0 puts documentoXMLSMDA first in the serialized payload. Swapping the Order values
        ''' changes the element sequence the service receives.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property documentoXMLSMDA() As String
            Get
                Return Me.documentoXMLSMDAField
            End Get
            Set
                Me.documentoXMLSMDAField = value
                Me.RaisePropertyChanged("documentoXMLSMDA")
            End Set
        End Property
        
        ''' <summary>
        ''' Written second. The string is sent as text content, so any markup inside it is escaped
        ''' rather than embedded as child elements.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property documentoXML() As String
            Get
                Return Me.documentoXMLField
            End Get
            Set
                Me.documentoXMLField = value
                Me.RaisePropertyChanged("documentoXML")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Body payload of the generarDocumentoModificado reply, holding binary content rather than
    ''' text.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://cl/garsaro/sve/prd/wsn")>  _
    Public Class generarDocumentoModificadoResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Raw bytes as decoded from the reply; no copy is made on get or set.
        ''' </summary>
        Private returnField() As Byte
        
        ''' <summary>
        ''' DataType base64Binary makes the serializer encode the array as base64 text on send and
        ''' decode it back into bytes on receipt, so callers only ever handle raw bytes. A Nothing
        ''' array leaves the element out.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary", Order:=0)>  _
        Public Property [return]() As Byte()
            Get
                Return Me.returnField
            End Get
            Set
                ' Stores the caller's array reference, so later changes to that array show through
                ' this property without raising PropertyChanged.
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
    ''' Request message for generarDocumentoModificado: token header plus the two-document payload
    ''' as the only body element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class generarDocumentoModificadoRequest
        
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="cl.garsaro.sve")>  _
        Public token As String
        
        ''' <summary>
        ''' Unwrapped body element in the wsn namespace.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://cl/garsaro/sve/prd/wsn", Order:=0)>  _
        Public generarDocumentoModificado As Renvalio.WSEnviaravisar.generarDocumentoModificado
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores both arguments as given, with no checks.
        ''' </summary>
        Public Sub New(ByVal token As String, ByVal generarDocumentoModificado As Renvalio.WSEnviaravisar.generarDocumentoModificado)
            MyBase.New
            Me.token = token
            Me.generarDocumentoModificado = generarDocumentoModificado
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply message for generarDocumentoModificado; body holds the byte payload, headers hold
    ''' token and respuesta.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class generarDocumentoModificadoResponse1
        
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="cl.garsaro.sve")>  _
        Public token As String
        
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="cl.garsaro.sve")>  _
        Public respuesta As Renvalio.WSEnviaravisar.Respuesta
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://cl/garsaro/sve/prd/wsn", Order:=0)>  _
        Public generarDocumentoModificadoResponse As Renvalio.WSEnviaravisar.generarDocumentoModificadoResponse
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Assigns all three fields as given; any may be Nothing.
        ''' </summary>
        Public Sub New(ByVal token As String, ByVal respuesta As Renvalio.WSEnviaravisar.Respuesta, ByVal generarDocumentoModificadoResponse As Renvalio.WSEnviaravisar.generarDocumentoModificadoResponse)
            MyBase.New
            Me.token = token
            Me.respuesta = respuesta
            Me.generarDocumentoModificadoResponse = generarDocumentoModificadoResponse
        End Sub
    End Class
    
    ''' <summary>
    ''' Client proxy. ClientBase owns the underlying channel and creates it on first use of Channel,
    ''' so each instance holds a connection resource that must be closed or aborted by its user.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class ProcesarDocumentoClient
        Inherits System.ServiceModel.ClientBase(Of Renvalio.WSEnviaravisar.ProcesarDocumento)
        Implements Renvalio.WSEnviaravisar.ProcesarDocumento
        
        ''' <summary>
        ''' Takes the endpoint configured for the ProcesarDocumento contract in the application
        ''' configuration; ClientBase throws if no such endpoint exists or if more than one matches.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Selects a configured endpoint by its name, for configurations that declare several
        ''' endpoints for this contract.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Uses the named configured endpoint but replaces its address with this string.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Builds the client entirely from code, with no application configuration needed.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Message-level overload, hidden from IntelliSense by default. It implements the interface
        ''' member, so the unpacking overload reaches it through a cast to ProcesarDocumento.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function visarDocumento(ByVal request As Renvalio.WSEnviaravisar.visarDocumentoRequest) As Renvalio.WSEnviaravisar.visarDocumentoResponse1 Implements Renvalio.WSEnviaravisar.ProcesarDocumento.visarDocumento
            ' Faults and communication failures surface as exceptions from this call; nothing here
            ' catches them.
            Return MyBase.Channel.visarDocumento(request)
        End Function
        
        ''' <summary>
        ''' Unpacking overload: the caller passes a token and payload and gets the body through the
        ''' out parameter and the respuesta header as the result.
        ''' </summary>
        Public Function visarDocumento(ByRef token As String, ByVal visarDocumento1 As Renvalio.WSEnviaravisar.visarDocumento, <System.Runtime.InteropServices.OutAttribute()> ByRef visarDocumentoResponse As Renvalio.WSEnviaravisar.visarDocumentoResponse) As Renvalio.WSEnviaravisar.Respuesta
            Dim inValue As Renvalio.WSEnviaravisar.visarDocumentoRequest = New Renvalio.WSEnviaravisar.visarDocumentoRequest()
            inValue.token = token
            inValue.visarDocumento = visarDocumento1
            ' The cast routes the call to the interface member above, which sends the full message
            ' through the channel.
            Dim retVal As Renvalio.WSEnviaravisar.visarDocumentoResponse1 = CType(Me,Renvalio.WSEnviaravisar.ProcesarDocumento).visarDocumento(inValue)
            ' The caller's token is replaced with the reply's token header, so a variable reused
            ' for the next call carries whatever the service returned.
            token = retVal.token
            visarDocumentoResponse = retVal.visarDocumentoResponse
            ' The respuesta header is the function result; the body has already been delivered
            ' through the out parameter.
            Return retVal.respuesta
        End Function
        
        ''' <summary>
        ''' Sends a prepared legalizarDocumentoRequest as is and returns the whole reply message,
        ''' headers included.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function legalizarDocumento(ByVal request As Renvalio.WSEnviaravisar.legalizarDocumentoRequest) As Renvalio.WSEnviaravisar.legalizarDocumentoResponse1 Implements Renvalio.WSEnviaravisar.ProcesarDocumento.legalizarDocumento
            Return MyBase.Channel.legalizarDocumento(request)
        End Function
        
        ''' <summary>
        ''' Example: called with token "A", if the reply header carries "B", then after return the
        ''' caller's variable holds "B", legalizarDocumentoResponse holds the body and the function
        ''' returns respuesta.
        ''' </summary>
        Public Function legalizarDocumento(ByRef token As String, ByVal legalizarDocumento1 As Renvalio.WSEnviaravisar.legalizarDocumento, <System.Runtime.InteropServices.OutAttribute()> ByRef legalizarDocumentoResponse As Renvalio.WSEnviaravisar.legalizarDocumentoResponse) As Renvalio.WSEnviaravisar.Respuesta
            Dim inValue As Renvalio.WSEnviaravisar.legalizarDocumentoRequest = New Renvalio.WSEnviaravisar.legalizarDocumentoRequest()
            inValue.token = token
            inValue.legalizarDocumento = legalizarDocumento1
            ' If the call throws, neither token nor the out parameter is assigned, so the caller's
            ' token keeps its old value.
            Dim retVal As Renvalio.WSEnviaravisar.legalizarDocumentoResponse1 = CType(Me,Renvalio.WSEnviaravisar.ProcesarDocumento).legalizarDocumento(inValue)
            token = retVal.token
            legalizarDocumentoResponse = retVal.legalizarDocumentoResponse
            Return retVal.respuesta
        End Function
        
        ''' <summary>
        ''' Message-level overload for obtenerDatosLegalizacion; it forwards the request unchanged
        ''' to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function obtenerDatosLegalizacion(ByVal request As Renvalio.WSEnviaravisar.obtenerDatosLegalizacionRequest) As Renvalio.WSEnviaravisar.obtenerDatosLegalizacionResponse1 Implements Renvalio.WSEnviaravisar.ProcesarDocumento.obtenerDatosLegalizacion
            Return MyBase.Channel.obtenerDatosLegalizacion(request)
        End Function
        
        ''' <summary>
        ''' Same unpacking pattern: token in and out by reference, body out, respuesta returned.
        ''' </summary>
        Public Function obtenerDatosLegalizacion(ByRef token As String, ByVal obtenerDatosLegalizacion1 As Renvalio.WSEnviaravisar.obtenerDatosLegalizacion, <System.Runtime.InteropServices.OutAttribute()> ByRef obtenerDatosLegalizacionResponse As Renvalio.WSEnviaravisar.obtenerDatosLegalizacionResponse) As Renvalio.WSEnviaravisar.Respuesta
            Dim inValue As Renvalio.WSEnviaravisar.obtenerDatosLegalizacionRequest = New Renvalio.WSEnviaravisar.obtenerDatosLegalizacionRequest()
            inValue.token = token
            inValue.obtenerDatosLegalizacion = obtenerDatosLegalizacion1
            ' Dispatches through the contract interface to the message-level overload.
            Dim retVal As Renvalio.WSEnviaravisar.obtenerDatosLegalizacionResponse1 = CType(Me,Renvalio.WSEnviaravisar.ProcesarDocumento).obtenerDatosLegalizacion(inValue)
            token = retVal.token
            ' The body carries the result record in its return property.
            obtenerDatosLegalizacionResponse = retVal.obtenerDatosLegalizacionResponse
            Return retVal.respuesta
        End Function
        
        ''' <summary>
        ''' Message-level overload for generarDocumentoModificado; it forwards the request unchanged
        ''' to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function generarDocumentoModificado(ByVal request As Renvalio.WSEnviaravisar.generarDocumentoModificadoRequest) As Renvalio.WSEnviaravisar.generarDocumentoModificadoResponse1 Implements Renvalio.WSEnviaravisar.ProcesarDocumento.generarDocumentoModificado
            Return MyBase.Channel.generarDocumentoModificado(request)
        End Function
        
        ''' <summary>
        ''' Same unpacking pattern as the other operations; the body's return property holds the
        ''' decoded bytes.
        ''' </summary>
        Public Function generarDocumentoModificado(ByRef token As String, ByVal generarDocumentoModificado1 As Renvalio.WSEnviaravisar.generarDocumentoModificado, <System.Runtime.InteropServices.OutAttribute()> ByRef generarDocumentoModificadoResponse As Renvalio.WSEnviaravisar.generarDocumentoModificadoResponse) As Renvalio.WSEnviaravisar.Respuesta
            Dim inValue As Renvalio.WSEnviaravisar.generarDocumentoModificadoRequest = New Renvalio.WSEnviaravisar.generarDocumentoModificadoRequest()
            inValue.token = token
            inValue.generarDocumentoModificado = generarDocumentoModificado1
            ' Dispatches through the contract interface to the message-level overload.
            Dim retVal As Renvalio.WSEnviaravisar.generarDocumentoModificadoResponse1 = CType(Me,Renvalio.WSEnviaravisar.ProcesarDocumento).generarDocumentoModificado(inValue)
            ' The caller's token variable is overwritten with the reply's token header, as in
            ' every unpacking overload.
            token = retVal.token
            generarDocumentoModificadoResponse = retVal.generarDocumentoModificadoResponse
            Return retVal.respuesta
        End Function
    End Class
End Namespace
