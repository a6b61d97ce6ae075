' Defines the XML payload classes of a SOAP service, which XmlSerializer reads and writes as
' elements in the namespace given on each class, in the sequence set by each property's Order
' value. Every class follows one pattern: a private backing field, a property whose setter stores
' the value and then raises PropertyChanged, and a protected helper that fires that event.
' visarDocumento carries a whole XML document as one string, and Respuesta holds a code, message
' and severity. RespuestaVisacionEO adds two Long numbers to those three outcome fields.
' RespuestaImportacionEO groups a Long id with an array of RespuestaVisacionEO items.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Renvalio.Garsaro_sve
    
    ''' <summary>
    ''' The type is anonymous in the schema, defined inline under an element rather than as a named
    ''' type, so its single string property is written as element text. Markup inside documentoXML
    ''' is therefore escaped, with &lt; becoming &amp;lt;, rather than nested as child elements.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://cl/garsaro/sve/prd/wsn")>  _
    Public Class visarDocumento
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Starts as Nothing, and the getter returns whatever was last assigned without checks or
        ''' copies.
        ''' </summary>
        Private documentoXMLField As String
        
        ''' <summary>
        ''' Without IsNullable, a Nothing value makes the serializer leave the element out entirely
        ''' instead of writing an empty nil element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property documentoXML() As String
            Get
                Return Me.documentoXMLField
            End Get
            Set
                Me.documentoXMLField = value
                ' Runs after the field is stored, so handlers that read the property see the new
                ' value; it fires on every assignment, even when the value is unchanged.
                Me.RaisePropertyChanged("documentoXML")
            End Set
        End Property
        
        ''' <summary>
        ''' Visual Basic backs this event with a hidden field named PropertyChangedEvent, which
        ''' RaisePropertyChanged reads directly.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Copying the delegate into a local first means a handler removed on another thread
            ' between the Nothing test and the call cannot leave a null to invoke.
            Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (handler) Is Nothing) Then
                handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' Outcome code, message and severity returned with a call. Its schema type lives in the
    ''' java:cl.garsaro.sve.utl.bo namespace.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="java:cl.garsaro.sve.utl.bo")>  _
    Public Class Respuesta
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' All three outcome fields are strings, so any code or severity value is carried as text
        ''' with no range check here.
        ''' </summary>
        Private resCodigoField As String
        
        Private resMensajeField As String
        
        Private resSeveridadField As String
        
        ''' <summary>
        ''' IsNullable true writes a Nothing value as an empty element marked xsi:nil, so the
        ''' element is always present. Orders 0, 1 and 2 fix the sequence as resCodigo, resMensaje,
        ''' resSeveridad, and reading expects that same sequence.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
        Public Property resCodigo() As String
            Get
                Return Me.resCodigoField
            End Get
            Set
                Me.resCodigoField = value
                Me.RaisePropertyChanged("resCodigo")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
        Public Property resMensaje() As String
            Get
                Return Me.resMensajeField
            End Get
            Set
                Me.resMensajeField = value
                Me.RaisePropertyChanged("resMensaje")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=2)>  _
        Public Property resSeveridad() As String
            Get
                Return Me.resSeveridadField
            End Get
            Set
                Me.resSeveridadField = value
                Me.RaisePropertyChanged("resSeveridad")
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
    ''' Carries the same three outcome fields as Respuesta, but the element names follow the
    ''' property names, so here they are ResCodigo, ResMensaje and ResSeveridad with capitals. XML
    ''' names are case-sensitive, so these do not match Respuesta's elements.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="java:cl.garsaro.sve.prd.eo")>  _
    Public Class RespuestaVisacionEO
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' A Long can never be Nothing, so the element is always written; when reading, a missing
        ''' element leaves the default 0.
        ''' </summary>
        Private numeroAtencionField As Long
        
        Private numeroProvisorioField As Long
        
        Private resCodigoField As String
        
        Private resMensajeField As String
        
        Private resSeveridadField As String
        
        ''' <summary>
        ''' The two numbers take orders 0 and 1, so they come before the three outcome fields at
        ''' orders 2 to 4.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property NumeroAtencion() As Long
            Get
                Return Me.numeroAtencionField
            End Get
            Set
                Me.numeroAtencionField = value
                Me.RaisePropertyChanged("NumeroAtencion")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property NumeroProvisorio() As Long
            Get
                Return Me.numeroProvisorioField
            End Get
            Set
                Me.numeroProvisorioField = value
                Me.RaisePropertyChanged("NumeroProvisorio")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=2)>  _
        Public Property ResCodigo() As String
            Get
                Return Me.resCodigoField
            End Get
            Set
                Me.resCodigoField = value
                ' The event name uses the capitalized property name, which differs from the
                ' lower-case name Respuesta uses.
                Me.RaisePropertyChanged("ResCodigo")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=3)>  _
        Public Property ResMensaje() As String
            Get
                Return Me.resMensajeField
            End Get
            Set
                Me.resMensajeField = value
                Me.RaisePropertyChanged("ResMensaje")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=4)>  _
        Public Property ResSeveridad() As String
            Get
                Return Me.resSeveridadField
            End Get
            Set
                Me.resSeveridadField = value
                Me.RaisePropertyChanged("ResSeveridad")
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
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="java:cl.garsaro.sve.prd.eo")>  _
    Public Class RespuestaImportacionEO
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Written before the array because of Order 0; like the other Long fields it defaults to
        ''' 0.
        ''' </summary>
        Private idProcesoImportacionField As Long
        
        Private respuestasVisacionEOField() As RespuestaVisacionEO
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property IdProcesoImportacion() As Long
            Get
                Return Me.idProcesoImportacionField
            End Get
            Set
                Me.idProcesoImportacionField = value
                Me.RaisePropertyChanged("IdProcesoImportacion")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlElementAttribute on an array writes each item as its own repeated
        ''' RespuestasVisacionEO element directly under the parent, with no wrapping list element.
        ''' Three results therefore give three sibling elements after IdProcesoImportacion.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("RespuestasVisacionEO", IsNullable:=true, Order:=1)>  _
        Public Property RespuestasVisacionEO() As RespuestaVisacionEO()
            Get
                Return Me.respuestasVisacionEOField
            End Get
            Set
                ' Only replacing the whole array raises the event; assigning into an existing slot
                ' of the array bypasses this setter and notifies nothing.
                Me.respuestasVisacionEOField = value
                Me.RaisePropertyChanged("RespuestasVisacionEO")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' This is the same thread-safe raise helper as in the other classes, scoped to this
        ''' object's own PropertyChanged event.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (handler) Is Nothing) Then
                handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
End Namespace
