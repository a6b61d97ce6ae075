' Defines the data contracts for a SOAP service with two document operations: sending a document's
' XML text (visarDocumento, legalizarDocumento) and receiving a RespuestaImportacionEO that holds
' a process id and an array of per-item RespuestaVisacionEO results. visarDocumentoRequest and
' visarDocumentoResponse1 shape the SOAP envelope: the token and a Respuesta status travel as
' headers, and the anonymous wrapper types go in the body. Every data class raises PropertyChanged
' from each setter, so bound views see updates made by deserialization as well as by code. The
' XmlSerializer attributes fix element names, namespaces, order and nil handling, so property
' names and Order values must match the wire format.
Option Strict On
Option Explicit On

Imports System
Imports System.Xml.Serialization
Imports System.ServiceModel
Imports System.ComponentModel

Namespace Renvalio.WSEnviaravisar
    
    ''' <summary>
    ''' Request body for the visar operation, holding the document as one XML string. AnonymousType
    ''' means XmlSerializer treats it as the inline type of its element rather than as a named
    ''' schema type, and the namespace set here decides the namespace of its child element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://cl/garsaro/sve/prd/wsn")>  _
    Public Class visarDocumento
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private documentoXMLField As String
        
        ''' <summary>
        ''' Order tells XmlSerializer the sequence of elements. Once any member of a class uses
        ''' Order, all of its serialized members must use it, so a new property needs an Order value
        ''' too.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property documentoXML() As String
            Get
                Return Me.documentoXMLField
            End Get
            Set
                ' The setter stores the value first and then raises the event, so handlers that
                ' read documentoXML see the new text. The event fires on every assignment, even
                ' when the value is unchanged.
                Me.documentoXMLField = value
                Me.RaisePropertyChanged("documentoXML")
            End Set
        End Property
        
        ''' <summary>
        ''' Implementing INotifyPropertyChanged lets data binding react to changes; the event
        ''' carries the property name and not the new value.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected, so derived classes can raise the event for their own properties. RaiseEvent
        ''' does nothing when no handler is attached, so setters work without subscribers. The
        ''' string passed must match the property name exactly, or bound listeners will not match
        ''' it.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Result of a cancellation, with a legalization number and date plus the same code, message
    ''' and severity triple that the other result types carry. It belongs to the EO namespace rather
    ''' than the service namespace used by the wrapper types.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="java:cl.garsaro.sve.prd.eo")>  _
    Public Class RespuestaAnulacionEO
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private numeroLegalizacionField As String
        
        Private fechaLegalizacionField As String
        
        Private resCodigoField As String
        
        Private resMensajeField As String
        
        Private resSeveridadField As String
        
        ''' <summary>
        ''' With no explicit name, the element name is the property name, so renaming
        ''' NumeroLegalizacion changes the XML it reads and writes. FechaLegalizacion is kept as a
        ''' string, so its date format is passed through unparsed.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property NumeroLegalizacion() As String
            Get
                Return Me.numeroLegalizacionField
            End Get
            Set
                Me.numeroLegalizacionField = value
                Me.RaisePropertyChanged("NumeroLegalizacion")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property FechaLegalizacion() As String
            Get
                Return Me.fechaLegalizacionField
            End Get
            Set
                Me.fechaLegalizacionField = value
                Me.RaisePropertyChanged("FechaLegalizacion")
            End Set
        End Property
        
        ''' <summary>
        ''' IsNullable makes a Nothing value go out as an element marked xsi:nil instead of being
        ''' left out, and a nil element read back becomes Nothing. NumeroLegalizacion and
        ''' FechaLegalizacion lack this and are simply left out when Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=2)>  _
        Public Property ResCodigo() As String
            Get
                Return Me.resCodigoField
            End Get
            Set
                Me.resCodigoField = value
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
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Status block that the response carries as a SOAP header rather than in the body. Its
    ''' properties begin with a lowercase letter, unlike the EO classes, and those names are the
    ''' element names on the wire, so the casing must stay as written.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="java:cl.garsaro.sve.utl.bo")>  _
    Public Class Respuesta
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private resCodigoField As String
        
        Private resMensajeField As String
        
        Private resSeveridadField As String
        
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
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Result for one item of an import: an attention number and a provisional number, plus the
    ''' code, message and severity of the outcome.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="java:cl.garsaro.sve.prd.eo")>  _
    Public Class RespuestaVisacionEO
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private numeroAtencionField As Long
        
        Private numeroProvisorioField As Long
        
        Private resCodigoField As String
        
        Private resMensajeField As String
        
        Private resSeveridadField As String
        
        ''' <summary>
        ''' Long is a value type, so an element missing from the XML leaves NumeroAtencion at 0. A
        ''' zero therefore cannot be told apart from an absent element.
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
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Result of one import run, pairing the process id with the list of per-item results. Both
    ''' response wrappers carry this same type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="java:cl.garsaro.sve.prd.eo")>  _
    Public Class RespuestaImportacionEO
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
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
        ''' An XmlElement attribute on an array writes each item as its own RespuestasVisacionEO
        ''' element with no wrapping element around them. For example, three results become three
        ''' sibling elements after IdProcesoImportacion. IsNullable applies to each item, so a
        ''' Nothing item becomes a nil element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("RespuestasVisacionEO", IsNullable:=true, Order:=1)>  _
        Public Property RespuestasVisacionEO() As RespuestaVisacionEO()
            Get
                Return Me.respuestasVisacionEOField
            End Get
            Set
                Me.respuestasVisacionEOField = value
                Me.RaisePropertyChanged("RespuestasVisacionEO")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Body of the visar response. Its single child is named return and holds the
    ''' RespuestaImportacionEO.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://cl/garsaro/sve/prd/wsn")>  _
    Public Class visarDocumentoResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private returnField As RespuestaImportacionEO
        
        ''' <summary>
        ''' The square brackets escape the Visual Basic keyword Return, and the serialized element
        ''' name is still return.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property [return]() As RespuestaImportacionEO
            Get
                Return Me.returnField
            End Get
            Set
                Me.returnField = value
                ' The name in the event is the plain string return, without brackets, because that
                ' is how listeners see the property's name.
                Me.RaisePropertyChanged("return")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Message contract for the outgoing visar call. IsWrapped set to false means WCF adds no
    ''' wrapper element of its own, so the visarDocumento element is the outermost element in the
    ''' SOAP body.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class visarDocumentoRequest
        
        ''' <summary>
        ''' The token travels as a SOAP header in the cl.garsaro.sve namespace, not inside the body,
        ''' so it is set apart from the document being sent.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="cl.garsaro.sve")>  _
        Public token As String
        
        ''' <summary>
        ''' The body member's namespace and Order place the visarDocumento element in the service
        ''' namespace as the first and only body part.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://cl/garsaro/sve/prd/wsn", Order:=0)>  _
        Public visarDocumento As visarDocumento
        
        ''' <summary>
        ''' The empty constructor lets the message be built empty and filled field by field, with
        ''' token and visarDocumento left as Nothing until set.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Fills both message parts at once; the token goes into the header and visarDocumento into
        ''' the body, with no check on either value.
        ''' </summary>
        Public Sub New(ByVal token As String, ByVal visarDocumento As visarDocumento)
            MyBase.New
            Me.token = token
            Me.visarDocumento = visarDocumento
        End Sub
    End Class
    
    ''' <summary>
    ''' Message contract for the incoming visar reply, distinct from the body type
    ''' visarDocumentoResponse, which it carries as its body member. The reply splits across two
    ''' places: the token and Respuesta come from the headers, and the import result comes from the
    ''' body.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class visarDocumentoResponse1
        
        ''' <summary>
        ''' The token header is read back from the reply in the same namespace the request used to
        ''' send it.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="cl.garsaro.sve")>  _
        Public token As String
        
        ''' <summary>
        ''' The Respuesta header holds the call's overall code, message and severity, separate from
        ''' the per-item results in the body. A reply without this header leaves respuesta as
        ''' Nothing, so callers should check it before reading its fields.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="cl.garsaro.sve")>  _
        Public respuesta As Respuesta
        
        ''' <summary>
        ''' To reach the per-item results, go through visarDocumentoResponse, then its return, then
        ''' RespuestasVisacionEO. Any of these links may be Nothing if the reply left the element
        ''' out.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://cl/garsaro/sve/prd/wsn", Order:=0)>  _
        Public visarDocumentoResponse As visarDocumentoResponse
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets all three parts in the order header, header, body. Each argument is stored as
        ''' given.
        ''' </summary>
        Public Sub New(ByVal token As String, ByVal respuesta As Respuesta, ByVal visarDocumentoResponse As visarDocumentoResponse)
            MyBase.New
            Me.token = token
            Me.respuesta = respuesta
            Me.visarDocumentoResponse = visarDocumentoResponse
        End Sub
    End Class
    
    ''' <summary>
    ''' Request body for the legalize operation. It has the same shape as visarDocumento, with a
    ''' single documentoXML string element, but its own element name, so the service can tell the
    ''' two calls apart.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://cl/garsaro/sve/prd/wsn")>  _
    Public Class legalizarDocumento
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private documentoXMLField As String
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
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
    ''' Body of the legalize response. Like visarDocumentoResponse, it wraps a
    ''' RespuestaImportacionEO in a return element, so both operations report results in the same
    ''' structure.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://cl/garsaro/sve/prd/wsn")>  _
    Public Class legalizarDocumentoResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private returnField As RespuestaImportacionEO
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property [return]() As RespuestaImportacionEO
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
    
End Namespace
