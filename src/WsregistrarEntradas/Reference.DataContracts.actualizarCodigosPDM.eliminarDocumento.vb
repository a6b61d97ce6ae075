' Defines the XML data types and SOAP message contracts a client uses to exchange update and
' result records with a remote service. The data classes keep each value in a private field, and
' each setter raises PropertyChanged so bound views refresh. The XmlSerializer attributes on them
' fix each element's name, namespace and position, so renaming or reordering a member changes what
' goes over the wire. The two message contract classes put a token, plus a Respuesta on the reply,
' into SOAP headers. The reply body is an actualizarCodigosPDMResponse whose array holds
' RespuestaEO records.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Renvalio.WsregistrarEntradas
    
    ''' <summary>
    ''' Four-string result record. XmlType places it in the same XML namespace as RespuestaEO and
    ''' the other eo records, and XmlSerializer maps incoming elements onto it by that namespace and
    ''' the element names. DebuggerStepThrough makes the debugger step over its accessors.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="java:cl.garsaro.sve.prd.eo")>  _
    Public Class RespuestaRegistroEntradaUbicacionEO
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Backing fields start as Nothing and no constructor fills them, so a record built by hand
        ''' reports Nothing for every member it was not given.
        ''' </summary>
        Private codigoAduaneroDocumentoField As String
        
        Private codigoRespuestaField As String
        
        Private severidadRespuestaField As String
        
        Private textoRespuestaField As String
        
        ''' <summary>
        ''' IsNullable=true writes a Nothing value as an element marked xsi:nil instead of leaving
        ''' it out. Order makes this the first element. Once one member has an Order, XmlSerializer
        ''' requires one on every serialized member, so any property added later needs its own
        ''' position.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
        Public Property CodigoAduaneroDocumento() As String
            Get
                Return Me.codigoAduaneroDocumentoField
            End Get
            Set
                ' The field is stored before the event fires, so handlers that read the property
                ' see the new value. There is no equality check, so assigning the same value again
                ' still raises the event.
                Me.codigoAduaneroDocumentoField = value
                Me.RaisePropertyChanged("CodigoAduaneroDocumento")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
        Public Property CodigoRespuesta() As String
            Get
                Return Me.codigoRespuestaField
            End Get
            Set
                Me.codigoRespuestaField = value
                Me.RaisePropertyChanged("CodigoRespuesta")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=2)>  _
        Public Property SeveridadRespuesta() As String
            Get
                Return Me.severidadRespuestaField
            End Get
            Set
                Me.severidadRespuestaField = value
                Me.RaisePropertyChanged("SeveridadRespuesta")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=3)>  _
        Public Property TextoRespuesta() As String
            Get
                Return Me.textoRespuestaField
            End Get
            Set
                Me.textoRespuestaField = value
                Me.RaisePropertyChanged("TextoRespuesta")
            End Set
        End Property
        
        ''' <summary>
        ''' RaiseEvent in Visual Basic does nothing when no handler is attached, so the setters need
        ''' no null check before raising.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Setters pass their own name as a literal string. Bindings keyed on the name refresh only
        ''' when it matches the property exactly, and a rename that misses the string breaks them
        ''' with no error.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Result record with a code, severity and text, plus a timestamp in position 1, where the
    ''' other records hold only strings.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="java:cl.garsaro.sve.prd.eo")>  _
    Public Class RespuestaRegistrarDINDUS
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private codigoField As String
        
        ''' <summary>
        ''' A Nullable Date keeps a missing timestamp distinct from a real one. Because the element
        ''' is nullable, a value with HasValue False is written and read as a nil element rather
        ''' than a default date.
        ''' </summary>
        Private fechaHoraField As System.Nullable(Of Date)
        
        Private severidadField As String
        
        Private textoField As String
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
        Public Property Codigo() As String
            Get
                Return Me.codigoField
            End Get
            Set
                Me.codigoField = value
                Me.RaisePropertyChanged("Codigo")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
        Public Property FechaHora() As System.Nullable(Of Date)
            Get
                Return Me.fechaHoraField
            End Get
            Set
                Me.fechaHoraField = value
                Me.RaisePropertyChanged("FechaHora")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=2)>  _
        Public Property Severidad() As String
            Get
                Return Me.severidadField
            End Get
            Set
                Me.severidadField = value
                Me.RaisePropertyChanged("Severidad")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=3)>  _
        Public Property Texto() As String
            Get
                Return Me.textoField
            End Get
            Set
                Me.textoField = value
                Me.RaisePropertyChanged("Texto")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Result record with two nullable numeric identifiers followed by the code, message and
    ''' severity triple that Respuesta also carries, in five elements ordered 0 to 4.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="java:cl.garsaro.sve.prd.eo")>  _
    Public Class RespuestaDocumentoTraspasoEO
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private documentoIdField As System.Nullable(Of Long)
        
        ''' <summary>
        ''' Nullable Long is the same item type as eliminarDocumento.nroProvisorio, so a value read
        ''' here can go into that array without conversion.
        ''' </summary>
        Private numeroProvisorioField As System.Nullable(Of Long)
        
        Private resCodigoField As String
        
        Private resMensajeField As String
        
        Private resSeveridadField As String
        
        ''' <summary>
        ''' A nil or absent element leaves DocumentoId without a value, so callers should test
        ''' HasValue before reading Value.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
        Public Property DocumentoId() As System.Nullable(Of Long)
            Get
                Return Me.documentoIdField
            End Get
            Set
                Me.documentoIdField = value
                Me.RaisePropertyChanged("DocumentoId")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
        Public Property NumeroProvisorio() As System.Nullable(Of Long)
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
    ''' Outcome record returned as a header in actualizarCodigosPDMResponse1. It lives in a
    ''' different XML namespace from the eo records. Its lower-case property names are also its
    ''' element names and the names raised in PropertyChanged.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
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
    ''' Item type of the array in actualizarCodigosPDMResponse. Its namespace has to equal the one
    ''' set on that array's XmlArrayItem, or the items are not recognized when read.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="java:cl.garsaro.sve.prd.eo")>  _
    Public Class RespuestaEO
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private codigoRespuestaField As String
        
        Private identificadorElementoField As String
        
        Private severidadRespuestaField As String
        
        Private textoRespuestaField As String
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
        Public Property CodigoRespuesta() As String
            Get
                Return Me.codigoRespuestaField
            End Get
            Set
                Me.codigoRespuestaField = value
                Me.RaisePropertyChanged("CodigoRespuesta")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
        Public Property IdentificadorElemento() As String
            Get
                Return Me.identificadorElementoField
            End Get
            Set
                Me.identificadorElementoField = value
                Me.RaisePropertyChanged("IdentificadorElemento")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=2)>  _
        Public Property SeveridadRespuesta() As String
            Get
                Return Me.severidadRespuestaField
            End Get
            Set
                Me.severidadRespuestaField = value
                Me.RaisePropertyChanged("SeveridadRespuesta")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=3)>  _
        Public Property TextoRespuesta() As String
            Get
                Return Me.textoRespuestaField
            End Get
            Set
                Me.textoRespuestaField = value
                Me.RaisePropertyChanged("TextoRespuesta")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' AnonymousType=true makes XmlSerializer treat this as the inline type of the response
    ''' element, so no xsi:type name is written or expected for it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://cl/garsaro/sve/prd/wsn")>  _
    Public Class actualizarCodigosPDMResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Stays Nothing when the reply has no return wrapper element, so callers must check it
        ''' before iterating. An empty wrapper gives an empty array instead.
        ''' </summary>
        Private returnField() As RespuestaEO
        
        ''' <summary>
        ''' The property is written as [return] because Return is a Visual Basic keyword, and the
        ''' wrapper element is named return after it. Its RespuestaEO items use the eo namespace
        ''' rather than the namespace of this type.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute([Namespace]:="java:cl.garsaro.sve.prd.eo"),  _
         System.Xml.Serialization.XmlArrayAttribute(Order:=0)>  _
        Public Property [return]() As RespuestaEO()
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
    ''' IsWrapped=false puts the body member directly in the SOAP body with no operation wrapper
    ''' around it, so the service sees the body member's own element name and namespace. The token
    ''' goes out as a separate header.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class actualizarCodigosPDMRequest
        
        ''' <summary>
        ''' The token travels as a SOAP header in the cl.garsaro.sve namespace, not in the body. Its
        ''' header name comes from the field name, so renaming the field changes the wire name.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="cl.garsaro.sve")>  _
        Public token As String
        
        ''' <summary>
        ''' Order 0 makes this the only and first body part. Its element name is taken from the
        ''' field name, just as the header name is.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://cl/garsaro/sve/prd/wsn", Order:=0)>  _
        Public actualizarCodigosPDM As actualizarCodigosPDM
        
        ''' <summary>
        ''' Leaves token and body as Nothing so the message can be built empty. Callers using it
        ''' must set both fields before the request is sent.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Copies both arguments into the fields with no check for Nothing.
        ''' </summary>
        Public Sub New(ByVal token As String, ByVal actualizarCodigosPDM As actualizarCodigosPDM)
            MyBase.New
            Me.token = token
            Me.actualizarCodigosPDM = actualizarCodigosPDM
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply contract for the same operation, also unwrapped. The token and a Respuesta are read
    ''' from SOAP headers and the body from actualizarCodigosPDMResponse. The overall outcome is
    ''' therefore in respuesta, and the per-item results are in the body's return array.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class actualizarCodigosPDMResponse1
        
        ''' <summary>
        ''' Read back under the same header name and namespace the request contract uses for its
        ''' token.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="cl.garsaro.sve")>  _
        Public token As String
        
        ''' <summary>
        ''' The header name is taken from this field name. If the reply has no such header, the
        ''' field stays Nothing, so callers should check it before reading resCodigo.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="cl.garsaro.sve")>  _
        Public respuesta As Respuesta
        
        ''' <summary>
        ''' Body part holding the RespuestaEO array. It may be Nothing if the reply body lacks the
        ''' element, so check it before reading its return array.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://cl/garsaro/sve/prd/wsn", Order:=0)>  _
        Public actualizarCodigosPDMResponse As actualizarCodigosPDMResponse
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Fills all three members in one step, the same way the request's two-argument constructor
        ''' does, with no validation.
        ''' </summary>
        Public Sub New(ByVal token As String, ByVal respuesta As Respuesta, ByVal actualizarCodigosPDMResponse As actualizarCodigosPDMResponse)
            MyBase.New
            Me.token = token
            Me.respuesta = respuesta
            Me.actualizarCodigosPDMResponse = actualizarCodigosPDMResponse
        End Sub
    End Class
    
    ''' <summary>
    ''' Anonymous body type in the same namespace as actualizarCodigosPDMResponse. Its only content
    ''' is an ordered array of nullable Long values.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://cl/garsaro/sve/prd/wsn")>  _
    Public Class eliminarDocumento
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holding Nullable Long items lets a single entry lack a value without losing its place in
        ''' the array.
        ''' </summary>
        Private nroProvisorioField() As System.Nullable(Of Long)
        
        ''' <summary>
        ''' Items are written as JavaLanglong elements in the java:cl.garsaro.sve.prd.wsn namespace,
        ''' which differs from this type's own namespace. A Nothing array leaves out the wrapper
        ''' element entirely, while an empty array writes an empty wrapper.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("JavaLanglong", [Namespace]:="java:cl.garsaro.sve.prd.wsn"),  _
         System.Xml.Serialization.XmlArrayAttribute(Order:=0)>  _
        Public Property nroProvisorio() As System.Nullable(Of Long)()
            Get
                Return Me.nroProvisorioField
            End Get
            Set
                Me.nroProvisorioField = value
                Me.RaisePropertyChanged("nroProvisorio")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Same notification pattern as the other data classes, raised here with the lower-case
        ''' property name nroProvisorio.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
