' Defines the SOAP messages and the client proxy for a document-processing service, covering the
' four operations the client shown implements. Each operation pairs an unwrapped request contract,
' which carries a token header and one body element, with a reply contract that carries token and
' respuesta headers plus one body element. The client exposes each operation twice. One form is an
' interface member that forwards the whole request object to the channel. The other is an overload
' that builds that request from separate arguments, calls the first form, and unpacks the reply
' into ByRef arguments and a return value. Body payloads are XML-serialized classes that raise
' PropertyChanged on every assignment.
Imports System.ComponentModel
Imports System.ServiceModel
Imports System.Xml.Serialization

Namespace Renvalio.WSLegalizarDocumentos
    
    ''' <summary>
    ''' Body of the generarDocumentoModificado reply. The type is marked anonymous, so it is written
    ''' only as the element the reply contract names, with no schema type name of its own.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://cl/garsaro/sve/prd/wsn")>  _
    Public Class generarDocumentoModificadoResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private returnField() As Byte
        
        ''' <summary>
        ''' DataType base64Binary makes the serializer encode the array as base64 text, so 3 bytes
        ''' travel as 4 characters and 4 bytes as 8. The brackets are needed because Return is a VB
        ''' keyword.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary", Order:=0)>  _
        Public Property [return]() As Byte()
            Get
                Return Me.returnField
            End Get
            Set
                Me.returnField = value
                ' The event fires on every assignment, even when the same array is set again. It
                ' carries the name "return" without brackets.
                Me.RaisePropertyChanged("return")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' RaiseEvent does nothing when no handler is attached, so no null check is needed
            ' here.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' IsWrapped:=false puts the body member directly under the SOAP Body with no operation wrapper
    ''' element. The element name and namespace of that member are therefore exactly what the
    ''' service receives.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class generarDocumentoModificadoRequest
        
        ''' <summary>
        ''' The token travels as a SOAP header rather than in the body, and in a namespace different
        ''' from the body's.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="cl.garsaro.sve")>  _
        Public token As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://cl/garsaro/sve/prd/wsn", Order:=0)>  _
        Public generarDocumentoModificado As generarDocumentoModificado
        
        ''' <summary>
        ''' Leaves both fields Nothing; the client overload below creates the request this way and
        ''' then fills them one by one.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Assigns both fields as given, without checking for Nothing.
        ''' </summary>
        Public Sub New(ByVal token As String, ByVal generarDocumentoModificado As generarDocumentoModificado)
            MyBase.New
            Me.token = token
            Me.generarDocumentoModificado = generarDocumentoModificado
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply contract with two headers and one body element. The client overload returns respuesta
    ''' and hands the other two back through its ByRef arguments.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class generarDocumentoModificadoResponse1
        
        ''' <summary>
        ''' The service returns a token header here, and the client overload copies it over the
        ''' caller's token variable.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="cl.garsaro.sve")>  _
        Public token As String
        
        ''' <summary>
        ''' The status record arrives as a header, not in the body, so it is read separately from
        ''' the document bytes.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="cl.garsaro.sve")>  _
        Public respuesta As Respuesta
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://cl/garsaro/sve/prd/wsn", Order:=0)>  _
        Public generarDocumentoModificadoResponse As generarDocumentoModificadoResponse
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal token As String, ByVal respuesta As Respuesta, ByVal generarDocumentoModificadoResponse As generarDocumentoModificadoResponse)
            MyBase.New
            Me.token = token
            Me.respuesta = respuesta
            Me.generarDocumentoModificadoResponse = generarDocumentoModificadoResponse
        End Sub
    End Class
    
    ''' <summary>
    ''' ClientBase supplies Channel, which is built from the binding and address chosen by the
    ''' constructor. Implementing the same service interface lets an instance be used wherever that
    ''' interface is expected.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class ProcesarDocumentoClient
        Inherits System.ServiceModel.ClientBase(Of Renvalio.WSLegalizarDocumentos.ProcesarDocumento)
        Implements Renvalio.WSLegalizarDocumentos.ProcesarDocumento
        
        ''' <summary>
        ''' Reads the endpoint for this contract from the application's configuration.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Takes the binding from the named configuration entry but replaces its address with
        ''' remoteAddress.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Builds the endpoint entirely in code, without reading configuration.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Message-level form: it passes the request object to the channel and returns the reply
        ''' unchanged. There is no handler here, so any fault or transport error reaches the caller
        ''' as an exception.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function visarDocumento(ByVal request As visarDocumentoRequest) As visarDocumentoResponse1 Implements ProcesarDocumento.visarDocumento
            Return MyBase.Channel.visarDocumento(request)
        End Function
        
        ''' <summary>
        ''' Argument-level form. The token is sent in the header and then replaced by the reply's
        ''' token. The visarDocumentoResponse argument is output only, so whatever it held on entry
        ''' is never read.
        ''' </summary>
        Public Function visarDocumento(ByRef token As String, ByVal visarDocumento1 As visarDocumento, ByRef visarDocumentoResponse As visarDocumentoResponse) As Respuesta
            Dim inValue As visarDocumentoRequest = New visarDocumentoRequest()
            inValue.token = token
            inValue.visarDocumento = visarDocumento1
            ' The cast routes the call to the single-argument interface member above rather than
            ' to this overload. If that call throws, the lines below never run, and token and
            ' visarDocumentoResponse keep their previous values.
            Dim retVal As visarDocumentoResponse1 = CType(Me,Renvalio.WSLegalizarDocumentos.ProcesarDocumento).visarDocumento(inValue)
            token = retVal.token
            visarDocumentoResponse = retVal.visarDocumentoResponse
            ' The respuesta header becomes the return value, kept apart from the body that goes
            ' back through the ByRef argument.
            Return retVal.respuesta
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function legalizarDocumento(ByVal request As legalizarDocumentoRequest) As legalizarDocumentoResponse1 Implements ProcesarDocumento.legalizarDocumento
            Return MyBase.Channel.legalizarDocumento(request)
        End Function
        
        ''' <summary>
        ''' Same unpacking as visarDocumento. Because token is overwritten with the reply's header
        ''' each time, a variable reused across calls always holds the latest token the service
        ''' returned.
        ''' </summary>
        Public Function legalizarDocumento(ByRef token As String, ByVal legalizarDocumento1 As legalizarDocumento, ByRef legalizarDocumentoResponse As legalizarDocumentoResponse) As Respuesta
            Dim inValue As legalizarDocumentoRequest = New legalizarDocumentoRequest()
            inValue.token = token
            inValue.legalizarDocumento = legalizarDocumento1
            ' A failure here likewise leaves token and legalizarDocumentoResponse untouched.
            Dim retVal As legalizarDocumentoResponse1 = CType(Me,Renvalio.WSLegalizarDocumentos.ProcesarDocumento).legalizarDocumento(inValue)
            token = retVal.token
            legalizarDocumentoResponse = retVal.legalizarDocumentoResponse
            Return retVal.respuesta
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function obtenerDatosLegalizacion(ByVal request As obtenerDatosLegalizacionRequest) As obtenerDatosLegalizacionResponse1 Implements ProcesarDocumento.obtenerDatosLegalizacion
            Return MyBase.Channel.obtenerDatosLegalizacion(request)
        End Function
        
        ''' <summary>
        ''' The reply body wraps a RespuestaAnulacionEO, which is reached through
        ''' obtenerDatosLegalizacionResponse.return.
        ''' </summary>
        Public Function obtenerDatosLegalizacion(ByRef token As String, ByVal obtenerDatosLegalizacion1 As obtenerDatosLegalizacion, ByRef obtenerDatosLegalizacionResponse As obtenerDatosLegalizacionResponse) As Respuesta
            Dim inValue As obtenerDatosLegalizacionRequest = New obtenerDatosLegalizacionRequest()
            inValue.token = token
            inValue.obtenerDatosLegalizacion = obtenerDatosLegalizacion1
            Dim retVal As obtenerDatosLegalizacionResponse1 = CType(Me,Renvalio.WSLegalizarDocumentos.ProcesarDocumento).obtenerDatosLegalizacion(inValue)
            token = retVal.token
            obtenerDatosLegalizacionResponse = retVal.obtenerDatosLegalizacionResponse
            Return retVal.respuesta
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function generarDocumentoModificado(ByVal request As generarDocumentoModificadoRequest) As generarDocumentoModificadoResponse1 Implements ProcesarDocumento.generarDocumentoModificado
            Return MyBase.Channel.generarDocumentoModificado(request)
        End Function
        
        ''' <summary>
        ''' The caller supplies the two XML strings in generarDocumentoModificado1 and gets the
        ''' resulting bytes back in generarDocumentoModificadoResponse.return.
        ''' </summary>
        Public Function generarDocumentoModificado(ByRef token As String, ByVal generarDocumentoModificado1 As generarDocumentoModificado, ByRef generarDocumentoModificadoResponse As generarDocumentoModificadoResponse) As Respuesta
            Dim inValue As generarDocumentoModificadoRequest = New generarDocumentoModificadoRequest()
            inValue.token = token
            inValue.generarDocumentoModificado = generarDocumentoModificado1
            Dim retVal As generarDocumentoModificadoResponse1 = CType(Me,Renvalio.WSLegalizarDocumentos.ProcesarDocumento).generarDocumentoModificado(inValue)
            token = retVal.token
            generarDocumentoModificadoResponse = retVal.generarDocumentoModificadoResponse
            Return retVal.respuesta
        End Function
    End Class
    
    ''' <summary>
    ''' Same header-plus-body layout as the other requests; only the body type differs.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class obtenerDatosLegalizacionRequest
        
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="cl.garsaro.sve")>  _
        Public token As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://cl/garsaro/sve/prd/wsn", Order:=0)>  _
        Public obtenerDatosLegalizacion As obtenerDatosLegalizacion
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal token As String, ByVal obtenerDatosLegalizacion As obtenerDatosLegalizacion)
            MyBase.New
            Me.token = token
            Me.obtenerDatosLegalizacion = obtenerDatosLegalizacion
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply counterpart of the request above, with the same token and respuesta headers as the
    ''' other replies.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class obtenerDatosLegalizacionResponse1
        
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="cl.garsaro.sve")>  _
        Public token As String
        
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="cl.garsaro.sve")>  _
        Public respuesta As Respuesta
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://cl/garsaro/sve/prd/wsn", Order:=0)>  _
        Public obtenerDatosLegalizacionResponse As obtenerDatosLegalizacionResponse
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal token As String, ByVal respuesta As Respuesta, ByVal obtenerDatosLegalizacionResponse As obtenerDatosLegalizacionResponse)
            MyBase.New
            Me.token = token
            Me.respuesta = respuesta
            Me.obtenerDatosLegalizacionResponse = obtenerDatosLegalizacionResponse
        End Sub
    End Class
    
    ''' <summary>
    ''' Body of the obtenerDatosLegalizacion reply. Unlike the document reply, it holds a structured
    ''' record rather than bytes, so its element is serialized using RespuestaAnulacionEO's own
    ''' members.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://cl/garsaro/sve/prd/wsn")>  _
    Public Class obtenerDatosLegalizacionResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private returnField As RespuestaAnulacionEO
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property [return]() As RespuestaAnulacionEO
            Get
                Return Me.returnField
            End Get
            Set
                Me.returnField = value
                ' Raised even when the same record instance is assigned again.
                Me.RaisePropertyChanged("return")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Request body with two XML documents passed as plain strings. The serializer escapes their
    ''' markup, so each document travels as character data rather than as nested elements; for
    ''' example, "&lt;a/&gt;" is sent as "&amp;lt;a/&amp;gt;".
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
        ''' The Order values 0 and 1 fix the element sequence, so documentoXMLSMDA is always written
        ''' before documentoXML whatever order the properties appear in.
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
            ' The sender is the instance itself, so one handler attached to several bodies can
            ' tell which one changed.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
