' Declares the body and message types for the cancelarProcesoVisacion operation, and a WCF client
' that calls several document operations over one contract. A caller can build a request message
' itself and pass it to the message-level overload. It can also use the convenience overload,
' which wraps a token and a body object into the request, sends it, then hands back the reply's
' token, body and Respuesta status separately. The token travels as a SOAP header in both
' directions, and the ByRef token argument is overwritten with the value the reply carries, so
' reusing one variable carries that value into the next call. The body classes raise
' PropertyChanged on every set, while the message classes are plain field holders.
Imports System
Imports System.ComponentModel
Imports System.Xml.Serialization
Imports System.ServiceModel

Namespace Renvalio.WsregistrarEntradas
    
    ''' <summary>
    ''' Body element for the cancel request, holding a list of nullable longs inside an array
    ''' wrapper. The wrapper is omitted when the array is Nothing, an empty array sends an empty
    ''' wrapper, and nothing here checks for duplicates or Nothing items.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://cl/garsaro/sve/prd/wsn")>  _
    Public Class cancelarProcesoVisacion
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private nrosAtencionField() As System.Nullable(Of Long)
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayAttribute(Order:=0),  _
         System.Xml.Serialization.XmlArrayItemAttribute("JavaLanglong", [Namespace]:="java:cl.garsaro.sve.prd.wsn")>  _
        Public Property nrosAtencion() As System.Nullable(Of Long)()
            Get
                Return Me.nrosAtencionField
            End Get
            Set
                ' Assigning a new array raises the notification, but changing an element inside
                ' the existing array does not, because the setter is never called for that.
                Me.nrosAtencionField = value
                Me.RaisePropertyChanged("nrosAtencion")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Uses the same local-copy guard as the other body classes, so a concurrent
            ' unsubscribe cannot cause a Nothing invocation.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://cl/garsaro/sve/prd/wsn")>  _
    Public Class cancelarProcesoVisacionResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' One RespuestaEO per item, in namespace java:cl.garsaro.sve.prd.eo. Nothing here guarantees
        ''' the array is not Nothing or that its length matches the numbers sent.
        ''' </summary>
        Private returnField() As RespuestaEO
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute([Namespace]:="java:cl.garsaro.sve.prd.eo"),  _
         System.Xml.Serialization.XmlArrayAttribute(Order:=0)>  _
        Public Property [return]() As RespuestaEO()
            Get
                Return Me.returnField
            End Get
            Set
                ' The wrapper element is named return, and each item is written as a RespuestaEO
                ' element. The XmlArray and XmlArrayItem attributes together control that
                ' two-level shape.
                Me.returnField = value
                Me.RaisePropertyChanged("return")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class cancelarProcesoVisacionRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="cl.garsaro.sve")>  _
        Public token As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://cl/garsaro/sve/prd/wsn", Order:=0)>  _
        Public cancelarProcesoVisacion As cancelarProcesoVisacion
        
        '''<remarks/>
        Public Sub New()
            ' WCF needs this parameterless form to build a message it is reading. Both fields
            ' start as Nothing until assigned.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal token As String, ByVal cancelarProcesoVisacion As cancelarProcesoVisacion)
            ' The token field travels as a SOAP header in namespace cl.garsaro.sve, and the request
            ' object is the only body part. With IsWrapped:=false no operation wrapper element is
            ' added around the body.
            MyBase.New
            Me.token = token
            Me.cancelarProcesoVisacion = cancelarProcesoVisacion
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class cancelarProcesoVisacionResponse1
        
        '''<remarks/>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="cl.garsaro.sve")>  _
        Public token As String
        
        '''<remarks/>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="cl.garsaro.sve")>  _
        Public respuesta As Respuesta
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://cl/garsaro/sve/prd/wsn", Order:=0)>  _
        Public cancelarProcesoVisacionResponse As cancelarProcesoVisacionResponse
        
        '''<remarks/>
        Public Sub New()
            ' WCF uses this when it reads a reply, filling token and respuesta from the two
            ' headers and cancelarProcesoVisacionResponse from the body.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal token As String, ByVal respuesta As Respuesta, ByVal cancelarProcesoVisacionResponse As cancelarProcesoVisacionResponse)
            MyBase.New
            Me.token = token
            Me.respuesta = respuesta
            ' No argument is checked, and Nothing is stored exactly as given.
            Me.cancelarProcesoVisacionResponse = cancelarProcesoVisacionResponse
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class OperacionesDocumentosClient
        Inherits System.ServiceModel.ClientBase(Of Renvalio.WsregistrarEntradas.OperacionesDocumentos)
        Implements Renvalio.WsregistrarEntradas.OperacionesDocumentos
        
        '''<remarks/>
        Public Sub New()
            ' Takes the endpoint for the OperacionesDocumentos contract from the application
            ' configuration. ClientBase throws if the configuration does not resolve to exactly
            ' one such endpoint.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal endpointConfigurationName As String)
            ' Selects a named endpoint element from configuration, using its binding, behaviours
            ' and address.
            MyBase.New(endpointConfigurationName)
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            ' Keeps the named endpoint's binding and behaviours but replaces its address with the
            ' given URI string.
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            ' Needs no configuration at all, because the binding and address come entirely from
            ' the caller.
            MyBase.New(binding, remoteAddress)
        End Sub
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function actualizarCodigosPDM(ByVal request As Renvalio.WsregistrarEntradas.actualizarCodigosPDMRequest) As Renvalio.WsregistrarEntradas.actualizarCodigosPDMResponse1 Implements Renvalio.WsregistrarEntradas.OperacionesDocumentos.actualizarCodigosPDM
            ' Message-level overload that passes the request straight to MyBase.Channel, which
            ' ClientBase creates and opens on first use. SOAP faults and transport errors surface
            ' as exceptions from this call.
            Return MyBase.Channel.actualizarCodigosPDM(request)
        End Function
        
        '''<remarks/>
        Public Function actualizarCodigosPDM(ByRef token As String, ByVal actualizarCodigosPDM1 As Renvalio.WsregistrarEntradas.actualizarCodigosPDM, <System.Runtime.InteropServices.OutAttribute()> ByRef actualizarCodigosPDMResponse As Renvalio.WsregistrarEntradas.actualizarCodigosPDMResponse) As Renvalio.WsregistrarEntradas.Respuesta
            ' Builds the request message so that token becomes the outgoing header and
            ' actualizarCodigosPDM1 becomes the body.
            Dim inValue As Renvalio.WsregistrarEntradas.actualizarCodigosPDMRequest = New Renvalio.WsregistrarEntradas.actualizarCodigosPDMRequest()
            inValue.token = token
            inValue.actualizarCodigosPDM = actualizarCodigosPDM1
            ' Calling through the interface reaches the message-level implementation above, so
            ' both overloads share one send path. If that call throws, the lines below never run,
            ' and the caller's token and out argument keep the values they had.
            Dim retVal As Renvalio.WsregistrarEntradas.actualizarCodigosPDMResponse1 = CType(Me,Renvalio.WsregistrarEntradas.OperacionesDocumentos).actualizarCodigosPDM(inValue)
            ' token is ByRef, so the caller's variable is replaced by whatever the reply's token
            ' header holds. For example, a caller that sent A and receives B now holds B and will
            ' send B next time.
            token = retVal.token
            actualizarCodigosPDMResponse = retVal.actualizarCodigosPDMResponse
            ' The status header is the return value, while the body object reaches the caller only
            ' through the out parameter, so the two must be read separately.
            Return retVal.respuesta
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function eliminarDocumento(ByVal request As Renvalio.WsregistrarEntradas.eliminarDocumentoRequest) As Renvalio.WsregistrarEntradas.eliminarDocumentoResponse1 Implements Renvalio.WsregistrarEntradas.OperacionesDocumentos.eliminarDocumento
            ' Forwards unchanged to the channel, like every other message-level method in this
            ' class, and throws on faults in the same way.
            Return MyBase.Channel.eliminarDocumento(request)
        End Function
        
        '''<remarks/>
        Public Function eliminarDocumento(ByRef token As String, ByVal eliminarDocumento1 As Renvalio.WsregistrarEntradas.eliminarDocumento, <System.Runtime.InteropServices.OutAttribute()> ByRef eliminarDocumentoResponse As Renvalio.WsregistrarEntradas.eliminarDocumentoResponse) As Renvalio.WsregistrarEntradas.Respuesta
            ' Same packing as actualizarCodigosPDM, with eliminarDocumento1 as the body and token
            ' as the header.
            Dim inValue As Renvalio.WsregistrarEntradas.eliminarDocumentoRequest = New Renvalio.WsregistrarEntradas.eliminarDocumentoRequest()
            inValue.token = token
            inValue.eliminarDocumento = eliminarDocumento1
            Dim retVal As Renvalio.WsregistrarEntradas.eliminarDocumentoResponse1 = CType(Me,Renvalio.WsregistrarEntradas.OperacionesDocumentos).eliminarDocumento(inValue)
            ' The token is replaced only after the call returns successfully, which keeps a failed
            ' call from disturbing the caller's stored value.
            token = retVal.token
            eliminarDocumentoResponse = retVal.eliminarDocumentoResponse
            Return retVal.respuesta
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function cancelarTraspasos(ByVal request As Renvalio.WsregistrarEntradas.cancelarTraspasosRequest) As Renvalio.WsregistrarEntradas.cancelarTraspasosResponse1 Implements Renvalio.WsregistrarEntradas.OperacionesDocumentos.cancelarTraspasos
            ' The caller supplies a cancelarTraspasosRequest whose token and body fields are
            ' already set; this method adds nothing to it.
            Return MyBase.Channel.cancelarTraspasos(request)
        End Function
        
        '''<remarks/>
        Public Function cancelarTraspasos(ByRef token As String, ByVal cancelarTraspasos1 As Renvalio.WsregistrarEntradas.cancelarTraspasos, <System.Runtime.InteropServices.OutAttribute()> ByRef cancelarTraspasosResponse As Renvalio.WsregistrarEntradas.cancelarTraspasosResponse) As Renvalio.WsregistrarEntradas.Respuesta
            Dim inValue As Renvalio.WsregistrarEntradas.cancelarTraspasosRequest = New Renvalio.WsregistrarEntradas.cancelarTraspasosRequest()
            ' Copying the current token into the request here is what carries the value from the
            ' previous reply into this call.
            inValue.token = token
            inValue.cancelarTraspasos = cancelarTraspasos1
            Dim retVal As Renvalio.WsregistrarEntradas.cancelarTraspasosResponse1 = CType(Me,Renvalio.WsregistrarEntradas.OperacionesDocumentos).cancelarTraspasos(inValue)
            token = retVal.token
            ' The out argument receives only the body part of the reply; the two headers are split
            ' off into token and the return value.
            cancelarTraspasosResponse = retVal.cancelarTraspasosResponse
            Return retVal.respuesta
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function importarRechazoTraspaso(ByVal request As Renvalio.WsregistrarEntradas.importarRechazoTraspasoRequest) As Renvalio.WsregistrarEntradas.importarRechazoTraspasoResponse1 Implements Renvalio.WsregistrarEntradas.OperacionesDocumentos.importarRechazoTraspaso
            ' The message-level form for importarRechazoTraspaso exposes the full reply object,
            ' headers included, for callers that want it whole.
            Return MyBase.Channel.importarRechazoTraspaso(request)
        End Function
        
        '''<remarks/>
        Public Function importarRechazoTraspaso(ByRef token As String, ByVal importarRechazoTraspaso1 As Renvalio.WsregistrarEntradas.importarRechazoTraspaso, <System.Runtime.InteropServices.OutAttribute()> ByRef importarRechazoTraspasoResponse As Renvalio.WsregistrarEntradas.importarRechazoTraspasoResponse) As Renvalio.WsregistrarEntradas.Respuesta
            Dim inValue As Renvalio.WsregistrarEntradas.importarRechazoTraspasoRequest = New Renvalio.WsregistrarEntradas.importarRechazoTraspasoRequest()
            inValue.token = token
            inValue.importarRechazoTraspaso = importarRechazoTraspaso1
            ' The Respuesta header is read from retVal below and the body is returned through the
            ' out parameter, as in the other convenience overloads.
            Dim retVal As Renvalio.WsregistrarEntradas.importarRechazoTraspasoResponse1 = CType(Me,Renvalio.WsregistrarEntradas.OperacionesDocumentos).importarRechazoTraspaso(inValue)
            token = retVal.token
            importarRechazoTraspasoResponse = retVal.importarRechazoTraspasoResponse
            Return retVal.respuesta
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function registrarDINDUS(ByVal request As Renvalio.WsregistrarEntradas.registrarDINDUSRequest) As Renvalio.WsregistrarEntradas.registrarDINDUSResponse1 Implements Renvalio.WsregistrarEntradas.OperacionesDocumentos.registrarDINDUS
            ' Passes the request through to the channel without checking or copying it.
            Return MyBase.Channel.registrarDINDUS(request)
        End Function
        
        '''<remarks/>
        Public Function registrarDINDUS(ByRef token As String, ByVal registrarDINDUS1 As Renvalio.WsregistrarEntradas.registrarDINDUS, <System.Runtime.InteropServices.OutAttribute()> ByRef registrarDINDUSResponse As Renvalio.WsregistrarEntradas.registrarDINDUSResponse) As Renvalio.WsregistrarEntradas.Respuesta
            Dim inValue As Renvalio.WsregistrarEntradas.registrarDINDUSRequest = New Renvalio.WsregistrarEntradas.registrarDINDUSRequest()
            inValue.token = token
            ' registrarDINDUS1 is stored as the body without checks, so a Nothing body is sent as
            ' given.
            inValue.registrarDINDUS = registrarDINDUS1
            Dim retVal As Renvalio.WsregistrarEntradas.registrarDINDUSResponse1 = CType(Me,Renvalio.WsregistrarEntradas.OperacionesDocumentos).registrarDINDUS(inValue)
            token = retVal.token
            registrarDINDUSResponse = retVal.registrarDINDUSResponse
            ' The caller gets the status header here and must look at registrarDINDUSResponse for
            ' the body content.
            Return retVal.respuesta
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function importarRegistracionNumeroFactura(ByVal request As Renvalio.WsregistrarEntradas.importarRegistracionNumeroFacturaRequest) As Renvalio.WsregistrarEntradas.importarRegistracionNumeroFacturaResponse1 Implements Renvalio.WsregistrarEntradas.OperacionesDocumentos.importarRegistracionNumeroFactura
            ' Same forwarding path as the other operations, through the one channel this client
            ' owns.
            Return MyBase.Channel.importarRegistracionNumeroFactura(request)
        End Function
        
        '''<remarks/>
        Public Function importarRegistracionNumeroFactura(ByRef token As String, ByVal importarRegistracionNumeroFactura1 As Renvalio.WsregistrarEntradas.importarRegistracionNumeroFactura, <System.Runtime.InteropServices.OutAttribute()> ByRef importarRegistracionNumeroFacturaResponse As Renvalio.WsregistrarEntradas.importarRegistracionNumeroFacturaResponse) As Renvalio.WsregistrarEntradas.Respuesta
            Dim inValue As Renvalio.WsregistrarEntradas.importarRegistracionNumeroFacturaRequest = New Renvalio.WsregistrarEntradas.importarRegistracionNumeroFacturaRequest()
            inValue.token = token
            inValue.importarRegistracionNumeroFactura = importarRegistracionNumeroFactura1
            ' The CType to the interface selects the message-level implementation even though this
            ' class defines two methods with this name.
            Dim retVal As Renvalio.WsregistrarEntradas.importarRegistracionNumeroFacturaResponse1 = CType(Me,Renvalio.WsregistrarEntradas.OperacionesDocumentos).importarRegistracionNumeroFactura(inValue)
            token = retVal.token
            importarRegistracionNumeroFacturaResponse = retVal.importarRegistracionNumeroFacturaResponse
            ' If the reply carries no status header, whatever the respuesta field holds is
            ' returned as is.
            Return retVal.respuesta
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function importarRegistracionEntradaEnUbicacion(ByVal request As Renvalio.WsregistrarEntradas.importarRegistracionEntradaEnUbicacionRequest) As Renvalio.WsregistrarEntradas.importarRegistracionEntradaEnUbicacionResponse1 Implements Renvalio.WsregistrarEntradas.OperacionesDocumentos.importarRegistracionEntradaEnUbicacion
            ' The message-level form is hidden from IntelliSense by EditorBrowsable Advanced but
            ' can still be called directly.
            Return MyBase.Channel.importarRegistracionEntradaEnUbicacion(request)
        End Function
        
        '''<remarks/>
        Public Function importarRegistracionEntradaEnUbicacion(ByRef token As String, ByVal importarRegistracionEntradaEnUbicacion1 As Renvalio.WsregistrarEntradas.importarRegistracionEntradaEnUbicacion, <System.Runtime.InteropServices.OutAttribute()> ByRef importarRegistracionEntradaEnUbicacionResponse As Renvalio.WsregistrarEntradas.importarRegistracionEntradaEnUbicacionResponse) As Renvalio.WsregistrarEntradas.Respuesta
            Dim inValue As Renvalio.WsregistrarEntradas.importarRegistracionEntradaEnUbicacionRequest = New Renvalio.WsregistrarEntradas.importarRegistracionEntradaEnUbicacionRequest()
            inValue.token = token
            ' The body here is an importarRegistracionEntradaEnUbicacion object, placed in the
            ' message exactly as the caller built it.
            inValue.importarRegistracionEntradaEnUbicacion = importarRegistracionEntradaEnUbicacion1
            Dim retVal As Renvalio.WsregistrarEntradas.importarRegistracionEntradaEnUbicacionResponse1 = CType(Me,Renvalio.WsregistrarEntradas.OperacionesDocumentos).importarRegistracionEntradaEnUbicacion(inValue)
            token = retVal.token
            importarRegistracionEntradaEnUbicacionResponse = retVal.importarRegistracionEntradaEnUbicacionResponse
            Return retVal.respuesta
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function importarRegistracionSalidaDeUbicacion(ByVal request As Renvalio.WsregistrarEntradas.importarRegistracionSalidaDeUbicacionRequest) As Renvalio.WsregistrarEntradas.importarRegistracionSalidaDeUbicacionResponse1 Implements Renvalio.WsregistrarEntradas.OperacionesDocumentos.importarRegistracionSalidaDeUbicacion
            ' Forwards to the channel, so it shares that channel's open state and failure
            ' behaviour with every other method on this client.
            Return MyBase.Channel.importarRegistracionSalidaDeUbicacion(request)
        End Function
        
        '''<remarks/>
        Public Function importarRegistracionSalidaDeUbicacion(ByRef token As String, ByVal importarRegistracionSalidaDeUbicacion1 As Renvalio.WsregistrarEntradas.importarRegistracionSalidaDeUbicacion, <System.Runtime.InteropServices.OutAttribute()> ByRef importarRegistracionSalidaDeUbicacionResponse As Renvalio.WsregistrarEntradas.importarRegistracionSalidaDeUbicacionResponse) As Renvalio.WsregistrarEntradas.Respuesta
            Dim inValue As Renvalio.WsregistrarEntradas.importarRegistracionSalidaDeUbicacionRequest = New Renvalio.WsregistrarEntradas.importarRegistracionSalidaDeUbicacionRequest()
            inValue.token = token
            inValue.importarRegistracionSalidaDeUbicacion = importarRegistracionSalidaDeUbicacion1
            ' The token and out argument are written only after this line succeeds, in that order,
            ' and then the status is returned.
            Dim retVal As Renvalio.WsregistrarEntradas.importarRegistracionSalidaDeUbicacionResponse1 = CType(Me,Renvalio.WsregistrarEntradas.OperacionesDocumentos).importarRegistracionSalidaDeUbicacion(inValue)
            token = retVal.token
            importarRegistracionSalidaDeUbicacionResponse = retVal.importarRegistracionSalidaDeUbicacionResponse
            Return retVal.respuesta
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function cancelarProcesoVisacion(ByVal request As Renvalio.WsregistrarEntradas.cancelarProcesoVisacionRequest) As Renvalio.WsregistrarEntradas.cancelarProcesoVisacionResponse1 Implements Renvalio.WsregistrarEntradas.OperacionesDocumentos.cancelarProcesoVisacion
            ' Sends a cancelarProcesoVisacionRequest, built either by its constructor or by the
            ' overload below.
            Return MyBase.Channel.cancelarProcesoVisacion(request)
        End Function
        
        '''<remarks/>
        Public Function cancelarProcesoVisacion(ByRef token As String, ByVal cancelarProcesoVisacion1 As Renvalio.WsregistrarEntradas.cancelarProcesoVisacion, <System.Runtime.InteropServices.OutAttribute()> ByRef cancelarProcesoVisacionResponse As Renvalio.WsregistrarEntradas.cancelarProcesoVisacionResponse) As Renvalio.WsregistrarEntradas.Respuesta
            ' The body is the cancelarProcesoVisacion class above, so its nrosAtencion array is
            ' the only content of the SOAP body.
            Dim inValue As Renvalio.WsregistrarEntradas.cancelarProcesoVisacionRequest = New Renvalio.WsregistrarEntradas.cancelarProcesoVisacionRequest()
            inValue.token = token
            inValue.cancelarProcesoVisacion = cancelarProcesoVisacion1
            ' The reply arrives as cancelarProcesoVisacionResponse1, whose two headers and body
            ' are split apart on the next lines.
            Dim retVal As Renvalio.WsregistrarEntradas.cancelarProcesoVisacionResponse1 = CType(Me,Renvalio.WsregistrarEntradas.OperacionesDocumentos).cancelarProcesoVisacion(inValue)
            token = retVal.token
            ' The per-item results sit in the return array of this body object, separate from the
            ' overall status returned below.
            cancelarProcesoVisacionResponse = retVal.cancelarProcesoVisacionResponse
            ' Two levels of status come back: this header Respuesta for the whole call, and the
            ' RespuestaEO items inside the body.
            Return retVal.respuesta
        End Function
    End Class
End Namespace
