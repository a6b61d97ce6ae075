' Defines the SOAP messages and the client proxy for the Emision service contract. Each operation
' has a body class serialized by XmlSerializer and a request message that adds a token header to
' that body. It also has a response body whose [return] holds bytes sent as base64, and a response
' message that adds token and respuesta headers. EmisionClient exposes every operation twice. The
' advanced form sends a request message straight to the channel. The flat form builds that request
' from a token and a body, calls the advanced form through the interface, writes the reply token
' back into the caller's ByRef variable, and returns respuesta.
Option Strict On
Option Explicit On


Namespace Renvalio.WSEmisionDocumentos
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://cl/garsaro/sve/prd/wsn")>  _
    Partial Public Class emitirResumenInformeInventarioResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds the payload bytes. The setter stores the array reference itself, so later changes
        ''' the caller makes to that array show through this property.
        ''' </summary>
        Private returnField() As Byte
        
        ''' <summary>
        ''' DataType base64Binary makes XmlSerializer write the array as base64 text, so a 3-byte
        ''' array becomes 4 characters on the wire. The brackets only escape the return keyword; the
        ''' element is still named return.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary", Order:=0)>  _
        Public Property [return]() As Byte()
            Get
                Return Me.returnField
            End Get
            Set
                Me.returnField = value
                ' Raised on every assignment, even when the new array is the same as the old one,
                ' because no comparison comes first. The string must match the property name for
                ' binding listeners to react.
                Me.RaisePropertyChanged("return")
            End Set
        End Property
        
        ''' <summary>
        ''' Every setter in this class notifies listeners attached here through
        ''' RaisePropertyChanged.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' RaiseEvent does nothing when no handler is attached. Each call allocates fresh event
            ' args that carry only the property name.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class emitirResumenInformeInventarioRequest
        
        ''' <summary>
        ''' Sent as a SOAP header in a namespace separate from the body. The flat client methods
        ''' copy the caller's token in here before each call.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="cl.garsaro.sve")>  _
        Public token As String
        
        ''' <summary>
        ''' Because IsWrapped is false on the class, this object is written directly as the body
        ''' element rather than inside a wrapper named after the message.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://cl/garsaro/sve/prd/wsn", Order:=0)>  _
        Public emitirResumenInformeInventario As emitirResumenInformeInventario
        
        ''' <summary>
        ''' Leaves both fields Nothing. The flat client methods use this form and fill the fields
        ''' afterward.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Fills header and body in one step. Neither argument is checked for Nothing.
        ''' </summary>
        Public Sub New(ByVal token As String, ByVal emitirResumenInformeInventario As emitirResumenInformeInventario)
            MyBase.New
            Me.token = token
            Me.emitirResumenInformeInventario = emitirResumenInformeInventario
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class emitirResumenInformeInventarioResponse1
        
        ''' <summary>
        ''' Carries the token the service returns. The flat client methods copy it back over the
        ''' caller's variable, replacing what was sent. A reply without this header leaves it
        ''' Nothing.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="cl.garsaro.sve")>  _
        Public token As String
        
        ''' <summary>
        ''' The flat client methods return this header as their function value, while the body goes
        ''' back to the caller through a ByRef argument.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="cl.garsaro.sve")>  _
        Public respuesta As Respuesta
        
        ''' <summary>
        ''' Body part whose [return] property carries the payload bytes.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://cl/garsaro/sve/prd/wsn", Order:=0)>  _
        Public emitirResumenInformeInventarioResponse As emitirResumenInformeInventarioResponse
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal token As String, ByVal respuesta As Respuesta, ByVal emitirResumenInformeInventarioResponse As emitirResumenInformeInventarioResponse)
            MyBase.New
            Me.token = token
            Me.respuesta = respuesta
            Me.emitirResumenInformeInventarioResponse = emitirResumenInformeInventarioResponse
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://cl/garsaro/sve/prd/wsn")>  _
    Partial Public Class exportarDocumento
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Not marked IsNullable, so when this is Nothing XmlSerializer omits the element rather
        ''' than writing it empty.
        ''' </summary>
        Private codigoAduaneroDocField As String
        
        ''' <summary>
        ''' Paired with versionDocFieldSpecified. The two are stored independently, and setting one
        ''' never changes the other.
        ''' </summary>
        Private versionDocField As System.Nullable(Of Long)
        
        Private versionDocFieldSpecified As Boolean
        
        ''' <summary>
        ''' Order values fix the element sequence, so codigoAduaneroDoc is written before
        ''' versionDoc. Once any member uses Order, XmlSerializer requires it on every serialized
        ''' member, so a new property here needs one too.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property codigoAduaneroDoc() As String
            Get
                Return Me.codigoAduaneroDocField
            End Get
            Set
                Me.codigoAduaneroDocField = value
                Me.RaisePropertyChanged("codigoAduaneroDoc")
            End Set
        End Property
        
        ''' <summary>
        ''' Three cases reach the wire. With versionDocSpecified False, the element is omitted
        ''' whatever its value. With True and Nothing, an element marked xsi:nil is written because
        ''' IsNullable is set. With True and, say, 7, the element holds 7.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
        Public Property versionDoc() As System.Nullable(Of Long)
            Get
                Return Me.versionDocField
            End Get
            Set
                Me.versionDocField = value
                Me.RaisePropertyChanged("versionDoc")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlSerializer finds this flag by its Specified name suffix to decide whether versionDoc
        ''' is sent, and XmlIgnore keeps the flag itself off the wire. Callers must set it True
        ''' explicitly, because assigning versionDoc does not. When reading a reply, the serializer
        ''' sets it when the element is present.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property versionDocSpecified() As Boolean
            Get
                Return Me.versionDocFieldSpecified
            End Get
            Set
                Me.versionDocFieldSpecified = value
                Me.RaisePropertyChanged("versionDocSpecified")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://cl/garsaro/sve/prd/wsn")>  _
    Partial Public Class exportarDocumentoResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private returnField() As Byte
        
        ''' <summary>
        ''' On receipt, XmlSerializer decodes the base64 text back into this array.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary", Order:=0)>  _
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
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class exportarDocumentoRequest
        
        ''' <summary>
        ''' Uses the same header namespace as every request and response message here.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="cl.garsaro.sve")>  _
        Public token As String
        
        ''' <summary>
        ''' Holds codigoAduaneroDoc and the optional versionDoc. Whether versionDoc is sent depends
        ''' on its Specified flag, not on its value.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://cl/garsaro/sve/prd/wsn", Order:=0)>  _
        Public exportarDocumento As exportarDocumento
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores both arguments as given.
        ''' </summary>
        Public Sub New(ByVal token As String, ByVal exportarDocumento As exportarDocumento)
            MyBase.New
            Me.token = token
            Me.exportarDocumento = exportarDocumento
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class exportarDocumentoResponse1
        
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="cl.garsaro.sve")>  _
        Public token As String
        
        ''' <summary>
        ''' Returned by the flat exportarDocumento overload as its function value.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="cl.garsaro.sve")>  _
        Public respuesta As Respuesta
        
        ''' <summary>
        ''' Given back to the flat exportarDocumento caller through its ByRef response argument.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://cl/garsaro/sve/prd/wsn", Order:=0)>  _
        Public exportarDocumentoResponse As exportarDocumentoResponse
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Fills both headers and the body in one step, with no checks.
        ''' </summary>
        Public Sub New(ByVal token As String, ByVal respuesta As Respuesta, ByVal exportarDocumentoResponse As exportarDocumentoResponse)
            MyBase.New
            Me.token = token
            Me.respuesta = respuesta
            Me.exportarDocumentoResponse = exportarDocumentoResponse
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://cl/garsaro/sve/prd/wsn")>  _
    Partial Public Class emisionBorradores
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' This body has a single optional element, so its Specified flag alone decides whether the
        ''' body element carries any content.
        ''' </summary>
        Private numeroAtencionField As System.Nullable(Of Long)
        
        Private numeroAtencionFieldSpecified As Boolean
        
        ''' <summary>
        ''' With numeroAtencionSpecified True and the value Nothing, the element is written with
        ''' xsi:nil. With the flag False, the body element is sent with no child at all.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
        Public Property numeroAtencion() As System.Nullable(Of Long)
            Get
                Return Me.numeroAtencionField
            End Get
            Set
                Me.numeroAtencionField = value
                Me.RaisePropertyChanged("numeroAtencion")
            End Set
        End Property
        
        ''' <summary>
        ''' Must be set True by the caller for numeroAtencion to be sent. XmlIgnore keeps the flag
        ''' off the wire.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property numeroAtencionSpecified() As Boolean
            Get
                Return Me.numeroAtencionFieldSpecified
            End Get
            Set
                Me.numeroAtencionFieldSpecified = value
                Me.RaisePropertyChanged("numeroAtencionSpecified")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://cl/garsaro/sve/prd/wsn")>  _
    Partial Public Class emisionBorradoresResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private returnField() As Byte
        
        ''' <summary>
        ''' When a response arrives, XmlSerializer turns the base64 text into this array, so every 4
        ''' characters yield up to 3 bytes.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary", Order:=0)>  _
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
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class emisionBorradoresRequest
        
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="cl.garsaro.sve")>  _
        Public token As String
        
        ''' <summary>
        ''' Written unwrapped as the body because of IsWrapped false on the class.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://cl/garsaro/sve/prd/wsn", Order:=0)>  _
        Public emisionBorradores As emisionBorradores
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores both arguments as given.
        ''' </summary>
        Public Sub New(ByVal token As String, ByVal emisionBorradores As emisionBorradores)
            MyBase.New
            Me.token = token
            Me.emisionBorradores = emisionBorradores
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class emisionBorradoresResponse1
        
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="cl.garsaro.sve")>  _
        Public token As String
        
        ''' <summary>
        ''' Becomes the return value of the flat emisionBorradores overload.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="cl.garsaro.sve")>  _
        Public respuesta As Respuesta
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://cl/garsaro/sve/prd/wsn", Order:=0)>  _
        Public emisionBorradoresResponse As emisionBorradoresResponse
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Fills both headers and the body without checks.
        ''' </summary>
        Public Sub New(ByVal token As String, ByVal respuesta As Respuesta, ByVal emisionBorradoresResponse As emisionBorradoresResponse)
            MyBase.New
            Me.token = token
            Me.respuesta = respuesta
            Me.emisionBorradoresResponse = emisionBorradoresResponse
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Partial Public Class EmisionClient
        Inherits System.ServiceModel.ClientBase(Of Renvalio.WSEmisionDocumentos.Emision)
        Implements Renvalio.WSEmisionDocumentos.Emision
        
        ''' <summary>
        ''' Uses the single client endpoint for the Emision contract in the application
        ''' configuration. ClientBase fails if none, or more than one, is configured.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Picks the configured endpoint whose name matches this string.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Keeps the named endpoint's binding and settings but sends to this address instead.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Needs no configuration entry, because the binding and address come entirely from the
        ''' caller.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' EditorBrowsable Advanced hides this form from IntelliSense. It implements the interface
        ''' member that the flat overload below reaches through CType.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function emitirInformeInventario(ByVal request As Renvalio.WSEmisionDocumentos.emitirInformeInventarioRequest) As Renvalio.WSEmisionDocumentos.emitirInformeInventarioResponse1 Implements Renvalio.WSEmisionDocumentos.Emision.emitirInformeInventario
            ' The channel is created and opened on first use, so configuration or connection
            ' errors surface here as exceptions.
            Return MyBase.Channel.emitirInformeInventario(request)
        End Function
        
        ''' <summary>
        ''' ByRef token is both input and output: its value goes into the request header and is then
        ''' replaced by the reply's token. OutAttribute marks the response argument as output only,
        ''' and its incoming value is never read.
        ''' </summary>
        Public Function emitirInformeInventario(ByRef token As String, ByVal emitirInformeInventario1 As Renvalio.WSEmisionDocumentos.emitirInformeInventario, <System.Runtime.InteropServices.OutAttribute()> ByRef emitirInformeInventarioResponse As Renvalio.WSEmisionDocumentos.emitirInformeInventarioResponse) As Renvalio.WSEmisionDocumentos.Respuesta
            Dim inValue As Renvalio.WSEmisionDocumentos.emitirInformeInventarioRequest = New Renvalio.WSEmisionDocumentos.emitirInformeInventarioRequest()
            inValue.token = token
            inValue.emitirInformeInventario = emitirInformeInventario1
            ' Casting to the interface routes the call through the advanced method above, so both
            ' forms send through the same channel call.
            Dim retVal As Renvalio.WSEmisionDocumentos.emitirInformeInventarioResponse1 = CType(Me,Renvalio.WSEmisionDocumentos.Emision).emitirInformeInventario(inValue)
            ' These assignments come after the call, so if the call throws, the caller's token and
            ' response variables keep their earlier values.
            token = retVal.token
            emitirInformeInventarioResponse = retVal.emitirInformeInventarioResponse
            ' The respuesta header is the function result, separate from the body, which leaves
            ' through the ByRef argument.
            Return retVal.respuesta
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function emisionDocumento(ByVal request As Renvalio.WSEmisionDocumentos.emisionDocumentoRequest) As Renvalio.WSEmisionDocumentos.emisionDocumentoResponse1 Implements Renvalio.WSEmisionDocumentos.Emision.emisionDocumento
            ' Passes the request message through unchanged and returns the reply message with both
            ' headers and the body intact.
            Return MyBase.Channel.emisionDocumento(request)
        End Function
        
        ''' <summary>
        ''' Builds a request from the caller's token and body, then unpacks the reply into token,
        ''' body and respuesta.
        ''' </summary>
        Public Function emisionDocumento(ByRef token As String, ByVal emisionDocumento1 As Renvalio.WSEmisionDocumentos.emisionDocumento, <System.Runtime.InteropServices.OutAttribute()> ByRef emisionDocumentoResponse As Renvalio.WSEmisionDocumentos.emisionDocumentoResponse) As Renvalio.WSEmisionDocumentos.Respuesta
            Dim inValue As Renvalio.WSEmisionDocumentos.emisionDocumentoRequest = New Renvalio.WSEmisionDocumentos.emisionDocumentoRequest()
            inValue.token = token
            inValue.emisionDocumento = emisionDocumento1
            ' Dispatch goes through the interface member, which forwards to the channel.
            Dim retVal As Renvalio.WSEmisionDocumentos.emisionDocumentoResponse1 = CType(Me,Renvalio.WSEmisionDocumentos.Emision).emisionDocumento(inValue)
            ' Overwrites the caller's token even when the reply token is Nothing.
            token = retVal.token
            emisionDocumentoResponse = retVal.emisionDocumentoResponse
            Return retVal.respuesta
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function exportarBorradores(ByVal request As Renvalio.WSEmisionDocumentos.exportarBorradoresRequest) As Renvalio.WSEmisionDocumentos.exportarBorradoresResponse1 Implements Renvalio.WSEmisionDocumentos.Emision.exportarBorradores
            ' Raw message form that gives access to every header of the reply at once.
            Return MyBase.Channel.exportarBorradores(request)
        End Function
        
        ''' <summary>
        ''' Example: if the caller passes token A and the reply header holds B, the caller's
        ''' variable reads B after return, and a later call then sends B.
        ''' </summary>
        Public Function exportarBorradores(ByRef token As String, ByVal exportarBorradores1 As Renvalio.WSEmisionDocumentos.exportarBorradores, <System.Runtime.InteropServices.OutAttribute()> ByRef exportarBorradoresResponse As Renvalio.WSEmisionDocumentos.exportarBorradoresResponse) As Renvalio.WSEmisionDocumentos.Respuesta
            Dim inValue As Renvalio.WSEmisionDocumentos.exportarBorradoresRequest = New Renvalio.WSEmisionDocumentos.exportarBorradoresRequest()
            inValue.token = token
            inValue.exportarBorradores = exportarBorradores1
            ' Any fault or communication exception from the service propagates from here to the
            ' caller uncaught.
            Dim retVal As Renvalio.WSEmisionDocumentos.exportarBorradoresResponse1 = CType(Me,Renvalio.WSEmisionDocumentos.Emision).exportarBorradores(inValue)
            token = retVal.token
            ' The caller receives the body object itself, not a copy.
            exportarBorradoresResponse = retVal.exportarBorradoresResponse
            Return retVal.respuesta
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function emitirResumenInformeInventario(ByVal request As Renvalio.WSEmisionDocumentos.emitirResumenInformeInventarioRequest) As Renvalio.WSEmisionDocumentos.emitirResumenInformeInventarioResponse1 Implements Renvalio.WSEmisionDocumentos.Emision.emitirResumenInformeInventario
            ' Returns the full reply message, whose [return] bytes sit inside the
            ' emitirResumenInformeInventarioResponse body.
            Return MyBase.Channel.emitirResumenInformeInventario(request)
        End Function
        
        ''' <summary>
        ''' The payload bytes reach the caller through the ByRef response argument's [return]
        ''' property, while the function result is the respuesta header.
        ''' </summary>
        Public Function emitirResumenInformeInventario(ByRef token As String, ByVal emitirResumenInformeInventario1 As Renvalio.WSEmisionDocumentos.emitirResumenInformeInventario, <System.Runtime.InteropServices.OutAttribute()> ByRef emitirResumenInformeInventarioResponse As Renvalio.WSEmisionDocumentos.emitirResumenInformeInventarioResponse) As Renvalio.WSEmisionDocumentos.Respuesta
            Dim inValue As Renvalio.WSEmisionDocumentos.emitirResumenInformeInventarioRequest = New Renvalio.WSEmisionDocumentos.emitirResumenInformeInventarioRequest()
            inValue.token = token
            inValue.emitirResumenInformeInventario = emitirResumenInformeInventario1
            ' Invokes the interface member implemented just above.
            Dim retVal As Renvalio.WSEmisionDocumentos.emitirResumenInformeInventarioResponse1 = CType(Me,Renvalio.WSEmisionDocumentos.Emision).emitirResumenInformeInventario(inValue)
            token = retVal.token
            ' Stays Nothing if the reply has no body part.
            emitirResumenInformeInventarioResponse = retVal.emitirResumenInformeInventarioResponse
            Return retVal.respuesta
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function exportarDocumento(ByVal request As Renvalio.WSEmisionDocumentos.exportarDocumentoRequest) As Renvalio.WSEmisionDocumentos.exportarDocumentoResponse1 Implements Renvalio.WSEmisionDocumentos.Emision.exportarDocumento
            ' Exposes the exportarDocumentoRequest message, whose body carries codigoAduaneroDoc
            ' and the optional versionDoc.
            Return MyBase.Channel.exportarDocumento(request)
        End Function
        
        ''' <summary>
        ''' The caller must set versionDocSpecified on the body argument beforehand for versionDoc
        ''' to reach the service.
        ''' </summary>
        Public Function exportarDocumento(ByRef token As String, ByVal exportarDocumento1 As Renvalio.WSEmisionDocumentos.exportarDocumento, <System.Runtime.InteropServices.OutAttribute()> ByRef exportarDocumentoResponse As Renvalio.WSEmisionDocumentos.exportarDocumentoResponse) As Renvalio.WSEmisionDocumentos.Respuesta
            Dim inValue As Renvalio.WSEmisionDocumentos.exportarDocumentoRequest = New Renvalio.WSEmisionDocumentos.exportarDocumentoRequest()
            inValue.token = token
            inValue.exportarDocumento = exportarDocumento1
            ' The token sent is whatever the caller's variable held on entry, Nothing included.
            Dim retVal As Renvalio.WSEmisionDocumentos.exportarDocumentoResponse1 = CType(Me,Renvalio.WSEmisionDocumentos.Emision).exportarDocumento(inValue)
            token = retVal.token
            exportarDocumentoResponse = retVal.exportarDocumentoResponse
            ' Only the respuesta header is returned; the reply's token has already gone back
            ' through the ByRef argument.
            Return retVal.respuesta
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function emisionBorradores(ByVal request As Renvalio.WSEmisionDocumentos.emisionBorradoresRequest) As Renvalio.WSEmisionDocumentos.emisionBorradoresResponse1 Implements Renvalio.WSEmisionDocumentos.Emision.emisionBorradores
            ' Sends the emisionBorradores request message and hands back the reply message
            ' unchanged.
            Return MyBase.Channel.emisionBorradores(request)
        End Function
        
        ''' <summary>
        ''' Calling this form twice with the same token variable sends whatever the first reply left
        ''' in that variable, not the original value.
        ''' </summary>
        Public Function emisionBorradores(ByRef token As String, ByVal emisionBorradores1 As Renvalio.WSEmisionDocumentos.emisionBorradores, <System.Runtime.InteropServices.OutAttribute()> ByRef emisionBorradoresResponse As Renvalio.WSEmisionDocumentos.emisionBorradoresResponse) As Renvalio.WSEmisionDocumentos.Respuesta
            Dim inValue As Renvalio.WSEmisionDocumentos.emisionBorradoresRequest = New Renvalio.WSEmisionDocumentos.emisionBorradoresRequest()
            inValue.token = token
            inValue.emisionBorradores = emisionBorradores1
            ' Goes through the Emision interface so that both overloads of emisionBorradores share
            ' one send path.
            Dim retVal As Renvalio.WSEmisionDocumentos.emisionBorradoresResponse1 = CType(Me,Renvalio.WSEmisionDocumentos.Emision).emisionBorradores(inValue)
            token = retVal.token
            emisionBorradoresResponse = retVal.emisionBorradoresResponse
            ' Returns Nothing if the reply carried no respuesta header.
            Return retVal.respuesta
        End Function
    End Class
End Namespace
