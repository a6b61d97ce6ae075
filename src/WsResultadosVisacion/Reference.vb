' A SOAP client proxy for a remote results service with two operations, each callable two ways:
' synchronously, where Invoke serializes the arguments and returns element 0 of the result array
' as a string, or asynchronously, where InvokeAsync later runs a private completion handler that
' wraps the outcome in a typed event-args object and raises the matching public event. Every call
' sends the token header, may receive it back, and may receive the respuesta header, so a caller
' sets token before a call and reads token and respuesta after it. The shadowing Url and
' UseDefaultCredentials properties track whether the credential setting was the caller's choice,
' so that moving away from a local endpoint can switch default credentials back off.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Renvalio.WsResultadosVisacion
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="ConsultasResultadosVisacionServiceSoapBinding", [Namespace]:="http://cl/garsaro/sve/cns/wsn")>  _
    Partial Public Class ConsultasResultadosVisacionService
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Backing field for the token header, whose type [string] is the SOAP header class
        ''' declared below. Because the header is InOut, the value sent comes from here and a header
        ''' returned by the service can replace it after the call.
        ''' </summary>
        Private tokenField As [string]
        
        ''' <summary>
        ''' Backing field for the respuesta header. Its direction is Out, so it is never sent; it
        ''' starts as Nothing and is set by the framework when a response carries the header.
        ''' </summary>
        Private respuestaField As Respuesta
        
        ''' <summary>
        ''' Created on the first async call and reused for every later one, so each InvokeAsync call
        ''' receives the same callback instance.
        ''' </summary>
        Private obtenerResultadoProcesoVisacionOperationCompleted As System.Threading.SendOrPostCallback
        
        Private obtenerCausalesRechazoOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' True once the credential setting counts as chosen, either by the caller through
        ''' UseDefaultCredentials or by the constructor for a non-local URL. While it is False, the
        ''' Url setter may turn default credentials off.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        '''<remarks/>
        Public Sub New()
            MyBase.New
            ' The URL comes from application settings and is assigned through the shadowing Url
            ' setter declared below, not directly to the base.
            Me.Url = Global.My.MySettings.Default.Renvalio_WsResultadosVisacion_ConsultasResultadosVisacionService
            ' A settings URL naming host localhost on port 8080 counts as local, so default
            ' credentials are switched on. Localhost on port 80, or any other host, takes the Else
            ' branch.
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                Me.UseDefaultCredentials = true
                ' Must come after the line above, because the shadowing UseDefaultCredentials
                ' setter has just set this flag to True. Resetting it marks the credentials as
                ' chosen automatically, so a later move to a remote URL can undo them.
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                ' For a non-local URL the flag is True, so later Url changes never alter the
                ' credential setting on their own.
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
        Public Property token() As [string]
            Get
                Return Me.tokenField
            End Get
            Set
                Me.tokenField = value
            End Set
        End Property
        
        Public Property respuesta() As Respuesta
            Get
                Return Me.respuestaField
            End Get
            Set
                Me.respuestaField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Shadows rather than overrides, so code holding this object through a
        ''' SoapHttpClientProtocol reference sets the base Url and skips the credential logic here.
        ''' </summary>
        Public Shadows Property Url() As String
            Get
                Return MyBase.Url
            End Get
            Set
                ' All three conditions must hold: the current URL is local, credentials were
                ' switched on automatically, and the new URL is not local. Going from
                ' localhost:8080 to a remote host turns default credentials off, while going to
                ' localhost:9000 leaves them on.
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    ' Goes through MyBase so the flag stays False. Using Me would run the
                    ' shadowing setter and mark the setting as the caller's choice.
                    MyBase.UseDefaultCredentials = false
                End If
                MyBase.Url = value
            End Set
        End Property
        
        ''' <summary>
        ''' Any assignment, even of the value already in place, marks the setting as the caller's
        ''' choice, and after that the Url setter no longer changes it.
        ''' </summary>
        Public Shadows Property UseDefaultCredentials() As Boolean
            Get
                Return MyBase.UseDefaultCredentials
            End Get
            Set
                MyBase.UseDefaultCredentials = value
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property
        
        '''<remarks/>
        Public Event obtenerResultadoProcesoVisacionCompleted As obtenerResultadoProcesoVisacionCompletedEventHandler
        
        '''<remarks/>
        Public Event obtenerCausalesRechazoCompleted As obtenerCausalesRechazoCompletedEventHandler
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("token", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.InOut),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("respuesta", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.Out),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://cl/garsaro/sve/cns/wsn", ResponseNamespace:="http://cl/garsaro/sve/cns/wsn", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function obtenerResultadoProcesoVisacion(ByVal fechaIngresoDesde As Date, ByVal fechaIngresoHasta As Date, <System.Xml.Serialization.XmlArrayItemAttribute("JavaLanglong", [Namespace]:="java:cl.garsaro.sve.cns.wsn")> ByVal numeroAtencion() As Global.System.Nullable(Of Long), <System.Xml.Serialization.XmlArrayItemAttribute("JavaLanglong", [Namespace]:="java:cl.garsaro.sve.cns.wsn")> ByVal numeroProvisorio() As Global.System.Nullable(Of Long), <System.Xml.Serialization.XmlArrayItemAttribute("JavaLanglong", [Namespace]:="java:cl.garsaro.sve.cns.wsn")> ByVal numeroComercial() As Global.System.Nullable(Of Long), <System.Xml.Serialization.XmlArrayItemAttribute("JavaLangstring", [Namespace]:="java:cl.garsaro.sve.cns.wsn")> ByVal viaIngreso() As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal numeroImportacion As Global.System.Nullable(Of Long), <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true), System.Xml.Serialization.XmlIgnoreAttribute()> ByVal numeroImportacionSpecified As Boolean) As <System.Xml.Serialization.XmlElementAttribute("return")> String
            ' Invoke finds this method's SOAP attributes by its name, sends the token header, and
            ' serializes the arguments in the order given here, which must match the parameter
            ' list. numeroImportacionSpecified is marked XmlIgnore, so it is not written as an
            ' element of its own.
            Dim results() As Object = Me.Invoke("obtenerResultadoProcesoVisacion", New Object() {fechaIngresoDesde, fechaIngresoHasta, numeroAtencion, numeroProvisorio, numeroComercial, viaIngreso, numeroImportacion, numeroImportacionSpecified})
            ' A SOAP fault makes Invoke throw before this line. When the reply succeeds, the
            ' wrapped return element is element 0, and CType passes Nothing through unchanged.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub obtenerResultadoProcesoVisacionAsync(ByVal fechaIngresoDesde As Date, ByVal fechaIngresoHasta As Date, ByVal numeroAtencion() As Global.System.Nullable(Of Long), ByVal numeroProvisorio() As Global.System.Nullable(Of Long), ByVal numeroComercial() As Global.System.Nullable(Of Long), ByVal viaIngreso() As String, ByVal numeroImportacion As Global.System.Nullable(Of Long), ByVal numeroImportacionSpecified As Boolean)
            ' Passes Nothing as userState, so the completion event carries no caller state to
            ' match it to this particular call.
            Me.obtenerResultadoProcesoVisacionAsync(fechaIngresoDesde, fechaIngresoHasta, numeroAtencion, numeroProvisorio, numeroComercial, viaIngreso, numeroImportacion, numeroImportacionSpecified, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub obtenerResultadoProcesoVisacionAsync(ByVal fechaIngresoDesde As Date, ByVal fechaIngresoHasta As Date, ByVal numeroAtencion() As Global.System.Nullable(Of Long), ByVal numeroProvisorio() As Global.System.Nullable(Of Long), ByVal numeroComercial() As Global.System.Nullable(Of Long), ByVal viaIngreso() As String, ByVal numeroImportacion As Global.System.Nullable(Of Long), ByVal numeroImportacionSpecified As Boolean, ByVal userState As Object)
            If (Me.obtenerResultadoProcesoVisacionOperationCompleted Is Nothing) Then
                Me.obtenerResultadoProcesoVisacionOperationCompleted = AddressOf Me.OnobtenerResultadoProcesoVisacionOperationCompleted
            End If
            ' Returns at once. The base class later calls the stored SendOrPostCallback when the
            ' reply, an error or a cancellation arrives.
            Me.InvokeAsync("obtenerResultadoProcesoVisacion", New Object() {fechaIngresoDesde, fechaIngresoHasta, numeroAtencion, numeroProvisorio, numeroComercial, viaIngreso, numeroImportacion, numeroImportacionSpecified}, Me.obtenerResultadoProcesoVisacionOperationCompleted, userState)
        End Sub
        
        Private Sub OnobtenerResultadoProcesoVisacionOperationCompleted(ByVal arg As Object)
            ' The test reads the backing field that VB generates for the event. When no handler is
            ' attached, the outcome of the call, including any error, is dropped.
            If (Not (Me.obtenerResultadoProcesoVisacionCompletedEvent) Is Nothing) Then
                ' arg is the InvokeCompletedEventArgs built by the base class. Its Results array,
                ' error, cancel flag and user state are copied into the typed event arguments.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent obtenerResultadoProcesoVisacionCompleted(Me, New obtenerResultadoProcesoVisacionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("token", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.InOut),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("respuesta", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.Out),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://cl/garsaro/sve/cns/wsn", ResponseNamespace:="http://cl/garsaro/sve/cns/wsn", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function obtenerCausalesRechazo(<System.Xml.Serialization.XmlArrayItemAttribute("JavaLanglong", [Namespace]:="java:cl.garsaro.sve.cns.wsn")> ByVal numeroProvisorio() As Global.System.Nullable(Of Long), <System.Xml.Serialization.XmlArrayItemAttribute("JavaLanglong", [Namespace]:="java:cl.garsaro.sve.cns.wsn")> ByVal numeroAtencion() As Global.System.Nullable(Of Long)) As <System.Xml.Serialization.XmlElementAttribute("return")> String
            ' Arguments are sent in the order numeroProvisorio, numeroAtencion, which matches this
            ' method's parameter list and is the reverse of their order in
            ' obtenerResultadoProcesoVisacion.
            Dim results() As Object = Me.Invoke("obtenerCausalesRechazo", New Object() {numeroProvisorio, numeroAtencion})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub obtenerCausalesRechazoAsync(ByVal numeroProvisorio() As Global.System.Nullable(Of Long), ByVal numeroAtencion() As Global.System.Nullable(Of Long))
            ' Same as the other short overload: userState is Nothing.
            Me.obtenerCausalesRechazoAsync(numeroProvisorio, numeroAtencion, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub obtenerCausalesRechazoAsync(ByVal numeroProvisorio() As Global.System.Nullable(Of Long), ByVal numeroAtencion() As Global.System.Nullable(Of Long), ByVal userState As Object)
            If (Me.obtenerCausalesRechazoOperationCompleted Is Nothing) Then
                Me.obtenerCausalesRechazoOperationCompleted = AddressOf Me.OnobtenerCausalesRechazoOperationCompleted
            End If
            ' Uses the same callback field pattern as obtenerResultadoProcesoVisacionAsync, with
            ' its own delegate and event.
            Me.InvokeAsync("obtenerCausalesRechazo", New Object() {numeroProvisorio, numeroAtencion}, Me.obtenerCausalesRechazoOperationCompleted, userState)
        End Sub
        
        Private Sub OnobtenerCausalesRechazoOperationCompleted(ByVal arg As Object)
            ' Without a handler on obtenerCausalesRechazoCompleted, the result and any error are
            ' discarded.
            If (Not (Me.obtenerCausalesRechazoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent obtenerCausalesRechazoCompleted(Me, New obtenerCausalesRechazoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            ' Forwards to the base class. To target a call, pass the same object that was given as
            ' userState to the Async method.
            MyBase.CancelAsync(userState)
        End Sub
        
        ''' <summary>
        ''' Returns True only for an absolute URL whose host text equals localhost, compared
        ''' ignoring case, and whose port is 1024 or higher. Localhost on 8080 gives True. Localhost
        ''' with no port uses the scheme default, 80 for http, and gives False. A numeric loopback
        ''' host gives False because only the host text is compared.
        ''' </summary>
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                Return false
            End If
            ' A relative or malformed URL makes this constructor throw UriFormatException, which
            ' reaches the code that set Url or constructed the proxy.
            Dim wsUri As System.Uri = New System.Uri(url)
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                Return true
            End If
            Return false
        End Function
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.w3.org/2001/XMLSchema"),  _
     System.Xml.Serialization.XmlRootAttribute("token", [Namespace]:="cl.garsaro.sve", IsNullable:=false),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class [string]
        Inherits System.Web.Services.Protocols.SoapHeader
        
        ''' <summary>
        ''' In this namespace, [string] is this SOAP header class, not System.String. It is the type
        ''' of the token property above, serialized as the root element "token" in namespace
        ''' cl.garsaro.sve.
        ''' </summary>
        Private textField() As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlTextAttribute()>  _
        Public Property Text() As String()
            Get
                Return Me.textField
            End Get
            Set
                Me.textField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="java:cl.garsaro.sve.utl.bo"),  _
     System.Xml.Serialization.XmlRootAttribute("respuesta", [Namespace]:="cl.garsaro.sve", IsNullable:=false),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class Respuesta
        Inherits System.Web.Services.Protocols.SoapHeader
        
        ''' <summary>
        ''' Read from the respuesta response header. IsNullable on each property means a nil element
        ''' is read as Nothing and Nothing is written as an explicit nil element.
        ''' </summary>
        Private resCodigoField As String
        
        Private resMensajeField As String
        
        Private resSeveridadField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property resCodigo() As String
            Get
                Return Me.resCodigoField
            End Get
            Set
                Me.resCodigoField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property resMensaje() As String
            Get
                Return Me.resMensajeField
            End Get
            Set
                Me.resMensajeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property resSeveridad() As String
            Get
                Return Me.resSeveridadField
            End Get
            Set
                Me.resSeveridadField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class obtenerResultadoProcesoVisacionCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Raw result array taken from InvokeCompletedEventArgs; element 0 holds the string return
        ''' value of a successful call.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend, so only code in this assembly, here the completion handler, creates it.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' Throws a TargetInvocationException that wraps Error if the call failed, or an
                ' InvalidOperationException if it was cancelled. Check Error and Cancelled before
                ' reading Result.
                Me.RaiseExceptionIfNecessary
                ' Reached only after the check above, since the array holds a return value only
                ' for a successful call.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class obtenerCausalesRechazoCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Same role as in the other event-args class: the raw results of obtenerCausalesRechazo.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' As with the other Result, this throws on error or cancellation, so check Error
                ' and Cancelled first.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
End Namespace
