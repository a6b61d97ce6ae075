' Declares the data types and message contracts a SOAP client uses to exchange documents and their
' replies with a remote service. The XML-serializable classes each keep values in private fields.
' Each setter stores the value and then raises PropertyChanged with the property's name. The
' unwrapped message contracts put a token and, on replies, a Respuesta object into SOAP headers,
' and carry one payload object as the body. On a call, the request contract's body member is
' written out, and the reply's body member is read back as a nested structure:
' visarDocumentoResponse or legalizarDocumentoResponse, then RespuestaImportacionEO, then an array
' of RespuestaVisacionEO.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Renvalio.WSLegalizarDocumentos
    
    ''' <summary>
    ''' Serialized by XmlSerializer as an XML type in its own namespace, and carried as a SOAP
    ''' header on reply messages. It holds a code, a message and a severity as plain strings, with
    ''' no parsing or checks.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="java:cl.garsaro.sve.utl.bo"),  _
     System.SerializableAttribute()>  _
    Public Class Respuesta
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private resCodigoField As String
        
        Private resMensajeField As String
        
        Private resSeveridadField As String
        
        ''' <summary>
        ''' Order fixes the element sequence on the wire, so resCodigo, resMensaje and resSeveridad
        ''' must appear in that order. IsNullable makes a Nothing value go out as an element marked
        ''' xsi:nil instead of being left out.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0, IsNullable:=true)>  _
        Public Property resCodigo() As String
            Get
                Return Me.resCodigoField
            End Get
            Set
                Me.resCodigoField = value
                ' The event is raised on every assignment, even when the new value equals the old
                ' one, so listeners may see repeated notifications.
                Me.RaisePropertyChanged("resCodigo")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=1, IsNullable:=true)>  _
        Public Property resMensaje() As String
            Get
                Return Me.resMensajeField
            End Get
            Set
                Me.resMensajeField = value
                Me.RaisePropertyChanged("resMensaje")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=2, IsNullable:=true)>  _
        Public Property resSeveridad() As String
            Get
                Return Me.resSeveridadField
            End Get
            Set
                Me.resSeveridadField = value
                Me.RaisePropertyChanged("resSeveridad")
            End Set
        End Property
        
        ''' <summary>
        ''' Listeners attached here are told of each property set. Serialization itself does not
        ''' read this event.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' RaiseEvent does nothing when there are no subscribers, so setters can call this freely.
        ''' It is Protected so that a derived class can signal changes to its own properties.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' One entry of the array inside RespuestaImportacionEO. Its element names are PascalCase
    ''' (ResCodigo, ResMensaje, ResSeveridad), unlike the camelCase names in Respuesta. XML names
    ''' are case-sensitive, so renaming a property here changes what the serializer reads and
    ''' writes.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="java:cl.garsaro.sve.prd.eo"),  _
     System.SerializableAttribute()>  _
    Public Class RespuestaVisacionEO
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Long value fields cannot be Nothing, so an element missing from a reply deserializes as
        ''' 0.
        ''' </summary>
        Private numeroAtencionField As Long
        
        Private numeroProvisorioField As Long
        
        Private resCodigoField As String
        
        Private resMensajeField As String
        
        Private resSeveridadField As String
        
        ''' <summary>
        ''' Not marked IsNullable, so this element is always written, even when its value is 0, and
        ''' it must come first in the sequence.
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
        
        ''' <summary>
        ''' Same content as Respuesta.resCodigo, but the element name here is ResCodigo. A reply
        ''' that uses the other spelling would leave this property Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=2, IsNullable:=true)>  _
        Public Property ResCodigo() As String
            Get
                Return Me.resCodigoField
            End Get
            Set
                Me.resCodigoField = value
                Me.RaisePropertyChanged("ResCodigo")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=3, IsNullable:=true)>  _
        Public Property ResMensaje() As String
            Get
                Return Me.resMensajeField
            End Get
            Set
                Me.resMensajeField = value
                Me.RaisePropertyChanged("ResMensaje")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=4, IsNullable:=true)>  _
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
    ''' The payload returned by both operations. It pairs a process number with the per-item
    ''' results.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="java:cl.garsaro.sve.prd.eo"),  _
     System.SerializableAttribute()>  _
    Public Class RespuestaImportacionEO
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private idProcesoImportacionField As Long
        
        ''' <summary>
        ''' Holds the array as assigned, with no copy. Callers that change the array after setting
        ''' it change this object's contents.
        ''' </summary>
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
        ''' XmlElement on an array writes each item as a repeated RespuestasVisacionEO element
        ''' directly inside this type, with no wrapping container element. IsNullable here applies
        ''' to the individual items: a Nothing entry is written as an xsi:nil element.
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
    ''' An anonymous XML type, so it exists only as the body element of visarDocumentoResponse1 and
    ''' is not declared as a named type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://cl/garsaro/sve/prd/wsn"),  _
     System.SerializableAttribute()>  _
    Public Class visarDocumentoResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private returnField As RespuestaImportacionEO
        
        ''' <summary>
        ''' The brackets let the Visual Basic keyword serve as a property name, and the element on
        ''' the wire is named return.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property [return]() As RespuestaImportacionEO
            Get
                Return Me.returnField
            End Get
            Set
                Me.returnField = value
                ' Passes the plain name "return", without brackets, so binding by name matches it.
                Me.RaisePropertyChanged("return")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Because IsWrapped is False, the visarDocumento member becomes the direct child of the SOAP
    ''' body, with no operation wrapper element around it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class visarDocumentoRequest
        
        ''' <summary>
        ''' Sent as a SOAP header, not in the body, so the body payload does not carry it.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="cl.garsaro.sve")>  _
        Public token As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://cl/garsaro/sve/prd/wsn", Order:=0)>  _
        Public visarDocumento As visarDocumento
        
        ''' <summary>
        ''' Deserialization needs a parameterless constructor. With it, both fields start as
        ''' Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the arguments as given. Passing Nothing for token means the header value is
        ''' Nothing.
        ''' </summary>
        Public Sub New(ByVal token As String, ByVal visarDocumento As visarDocumento)
            MyBase.New
            Me.token = token
            Me.visarDocumento = visarDocumento
        End Sub
    End Class
    
    ''' <summary>
    ''' The reply to visarDocumentoRequest. The number 1 in the name keeps it apart from the
    ''' visarDocumentoResponse body type it contains.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class visarDocumentoResponse1
        
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="cl.garsaro.sve")>  _
        Public token As String
        
        ''' <summary>
        ''' The result status comes back as a header, separate from the body. Callers need to check
        ''' both respuesta and the body's return object.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="cl.garsaro.sve")>  _
        Public respuesta As Respuesta
        
        ''' <summary>
        ''' Read from the body in the same namespace the request body uses, and unwrapped like the
        ''' request.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://cl/garsaro/sve/prd/wsn", Order:=0)>  _
        Public visarDocumentoResponse As visarDocumentoResponse
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal token As String, ByVal respuesta As Respuesta, ByVal visarDocumentoResponse As visarDocumentoResponse)
            MyBase.New
            Me.token = token
            Me.respuesta = respuesta
            Me.visarDocumentoResponse = visarDocumentoResponse
        End Sub
    End Class
    
    ''' <summary>
    ''' The body payload of legalizarDocumentoRequest. Its single string is the document text, sent
    ''' as an element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://cl/garsaro/sve/prd/wsn"),  _
     System.SerializableAttribute()>  _
    Public Class legalizarDocumento
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private documentoXMLField As String
        
        ''' <summary>
        ''' Not nullable, so a Nothing value is left out of the XML instead of being written as
        ''' xsi:nil.
        ''' </summary>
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
    ''' Same shape as visarDocumentoResponse. It returns a RespuestaImportacionEO under an element
    ''' named return.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://cl/garsaro/sve/prd/wsn"),  _
     System.SerializableAttribute()>  _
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
    
    ''' <summary>
    ''' Pairs the token header with a legalizarDocumento body. Like the other request, it is
    ''' unwrapped.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class legalizarDocumentoRequest
        
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="cl.garsaro.sve")>  _
        Public token As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://cl/garsaro/sve/prd/wsn", Order:=0)>  _
        Public legalizarDocumento As legalizarDocumento
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal token As String, ByVal legalizarDocumento As legalizarDocumento)
            MyBase.New
            Me.token = token
            Me.legalizarDocumento = legalizarDocumento
        End Sub
    End Class
    
    ''' <summary>
    ''' The reply to legalizarDocumentoRequest. It has the same three-part layout as
    ''' visarDocumentoResponse1: token header, respuesta header and body.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class legalizarDocumentoResponse1
        
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="cl.garsaro.sve")>  _
        Public token As String
        
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="cl.garsaro.sve")>  _
        Public respuesta As Respuesta
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://cl/garsaro/sve/prd/wsn", Order:=0)>  _
        Public legalizarDocumentoResponse As legalizarDocumentoResponse
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal token As String, ByVal respuesta As Respuesta, ByVal legalizarDocumentoResponse As legalizarDocumentoResponse)
            MyBase.New
            Me.token = token
            Me.respuesta = respuesta
            Me.legalizarDocumentoResponse = legalizarDocumentoResponse
        End Sub
    End Class
    
    ''' <summary>
    ''' A body payload carrying a single legalization code. No request or reply contract in this
    ''' namespace uses it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://cl/garsaro/sve/prd/wsn"),  _
     System.SerializableAttribute()>  _
    Public Class obtenerDatosLegalizacion
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private codigoLegalizacionField As String
        
        ''' <summary>
        ''' Not marked IsNullable, so a Nothing code is left out of the XML instead of being written
        ''' as an empty element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property codigoLegalizacion() As String
            Get
                Return Me.codigoLegalizacionField
            End Get
            Set
                Me.codigoLegalizacionField = value
                Me.RaisePropertyChanged("codigoLegalizacion")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Same pattern as the other types: notify after the field is stored, so handlers read
            ' the new value.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
End Namespace
