' Defines the SOAP messages and XML data types for two service operations that each return binary
' content: an inventory report request and a document emission request. Each request contract
' carries a token header and one body element. Each reply contract carries a token header, a
' Respuesta status header and a body element whose only child is a base64-encoded byte array.
' XmlSerializer writes the body types in the fixed element order given by their Order values, and
' every property setter stores its value before raising PropertyChanged. Optional numeric fields
' pair a Nullable value with a Specified flag, and that flag decides whether the element is
' written at all.
Namespace Renvalio.WSEmisionDoctosADU
    
    ''' <summary>
    ''' Body content of the inventory report request. AnonymousType makes it an element in the
    ''' service namespace with no named schema type of its own, and its children are written in
    ''' Order 0 through 13.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://cl/garsaro/sve/prd/wsn")>  _
    Public Class emitirInformeInventario
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Nested company identifier. Its attribute does not set IsNullable, so when this is
        ''' Nothing the rutEmpresa element is left out of the XML rather than sent as nil.
        ''' </summary>
        Private rutEmpresaField As RutEO
        
        Private tipoFormatoField As String
        
        ''' <summary>
        ''' Date is a value type, so this element is always written. If it is never assigned, it
        ''' carries Date.MinValue instead of being omitted.
        ''' </summary>
        Private fechaCorteField As Date
        
        Private tipoInventarioField As String
        
        ''' <summary>
        ''' mes and anio each pair a Nullable value with a Boolean Specified field. XmlSerializer
        ''' uses the Specified field, not HasValue, to decide whether to write the element.
        ''' </summary>
        Private mesField As System.Nullable(Of Integer)
        
        Private mesFieldSpecified As Boolean
        
        Private anioField As System.Nullable(Of Integer)
        
        Private anioFieldSpecified As Boolean
        
        Private codigoPDMField As String
        
        Private codigoLocalidadField As String
        
        Private nivelAgrupacionField As String
        
        Private codigoArancelarioField As String
        
        Private stockBloqueadoField As String
        
        Private stockDisponibleField As String
        
        Private codigoTipoDocumentoField As String
        
        Private codigoUbicacionField As String
        
        ''' <summary>
        ''' Order fixes the element sequence in the XML. Once any member of the class uses Order,
        ''' XmlSerializer requires it on every serialized member, so a new property needs its own
        ''' Order number, here 14 or above.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property rutEmpresa() As RutEO
            Get
                Return Me.rutEmpresaField
            End Get
            Set
                Me.rutEmpresaField = value
                ' The event fires on every assignment, including one that repeats the current
                ' value. It fires after the field already holds the new value, so handlers that
                ' read the property see the update.
                Me.RaisePropertyChanged("rutEmpresa")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property tipoFormato() As String
            Get
                Return Me.tipoFormatoField
            End Get
            Set
                Me.tipoFormatoField = value
                Me.RaisePropertyChanged("tipoFormato")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property fechaCorte() As Date
            Get
                Return Me.fechaCorteField
            End Get
            Set
                Me.fechaCorteField = value
                Me.RaisePropertyChanged("fechaCorte")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
        Public Property tipoInventario() As String
            Get
                Return Me.tipoInventarioField
            End Get
            Set
                Me.tipoInventarioField = value
                Me.RaisePropertyChanged("tipoInventario")
            End Set
        End Property
        
        ''' <summary>
        ''' With IsNullable and the Specified flag there are three cases. If mesSpecified is False,
        ''' no element is written. If it is True and mes is 3, the element holds 3. If it is True
        ''' and mes is Nothing, an empty element marked xsi:nil is written.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=4)>  _
        Public Property mes() As System.Nullable(Of Integer)
            Get
                Return Me.mesField
            End Get
            Set
                Me.mesField = value
                Me.RaisePropertyChanged("mes")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps the flag itself out of the XML. XmlSerializer reads it when writing and
        ''' sets it to True when it finds a mes element while reading. A caller that assigns only
        ''' mes therefore sends no mes element.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property mesSpecified() As Boolean
            Get
                Return Me.mesFieldSpecified
            End Get
            Set
                Me.mesFieldSpecified = value
                Me.RaisePropertyChanged("mesSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Follows the same three-way rule as mes, driven by anioSpecified. Assigning a number to
        ''' anio while anioSpecified stays False still sends no anio element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=5)>  _
        Public Property anio() As System.Nullable(Of Integer)
            Get
                Return Me.anioField
            End Get
            Set
                Me.anioField = value
                Me.RaisePropertyChanged("anio")
            End Set
        End Property
        
        ''' <summary>
        ''' The anio setter never touches this flag, so both must be set for the value to reach the
        ''' service.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property anioSpecified() As Boolean
            Get
                Return Me.anioFieldSpecified
            End Get
            Set
                Me.anioFieldSpecified = value
                Me.RaisePropertyChanged("anioSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' This string and the ones after it are written only when not Nothing. An empty string
        ''' still produces an empty element, so Nothing and an empty string are sent differently.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=6)>  _
        Public Property codigoPDM() As String
            Get
                Return Me.codigoPDMField
            End Get
            Set
                Me.codigoPDMField = value
                Me.RaisePropertyChanged("codigoPDM")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=7)>  _
        Public Property codigoLocalidad() As String
            Get
                Return Me.codigoLocalidadField
            End Get
            Set
                Me.codigoLocalidadField = value
                Me.RaisePropertyChanged("codigoLocalidad")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=8)>  _
        Public Property nivelAgrupacion() As String
            Get
                Return Me.nivelAgrupacionField
            End Get
            Set
                Me.nivelAgrupacionField = value
                Me.RaisePropertyChanged("nivelAgrupacion")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=9)>  _
        Public Property codigoArancelario() As String
            Get
                Return Me.codigoArancelarioField
            End Get
            Set
                Me.codigoArancelarioField = value
                Me.RaisePropertyChanged("codigoArancelario")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=10)>  _
        Public Property stockBloqueado() As String
            Get
                Return Me.stockBloqueadoField
            End Get
            Set
                Me.stockBloqueadoField = value
                Me.RaisePropertyChanged("stockBloqueado")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=11)>  _
        Public Property stockDisponible() As String
            Get
                Return Me.stockDisponibleField
            End Get
            Set
                Me.stockDisponibleField = value
                Me.RaisePropertyChanged("stockDisponible")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=12)>  _
        Public Property codigoTipoDocumento() As String
            Get
                Return Me.codigoTipoDocumentoField
            End Get
            Set
                Me.codigoTipoDocumentoField = value
                Me.RaisePropertyChanged("codigoTipoDocumento")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=13)>  _
        Public Property codigoUbicacion() As String
            Get
                Return Me.codigoUbicacionField
            End Get
            Set
                Me.codigoUbicacionField = value
                Me.RaisePropertyChanged("codigoUbicacion")
            End Set
        End Property
        
        ''' <summary>
        ''' Handlers attach here. RaiseEvent does nothing when no handler is attached, so property
        ''' writes work whether or not anything subscribes.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Shared by all setters in the class. The names passed in match the property names
        ''' exactly, so a binding keyed on a property name receives its notification.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Company identifier with a text part Dv and a numeric part Nro, written in that order. It
    ''' uses a type namespace separate from the operation elements, so its child elements are
    ''' qualified by that namespace.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="java:cl.garsaro.sve.app.eo"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class RutEO
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private dvField As String
        
        Private nroField As System.Nullable(Of Long)
        
        ''' <summary>
        ''' Both members set IsNullable and have no Specified flag. An unset Dv or Nro is therefore
        ''' still written, as an empty element marked xsi:nil, rather than dropped.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
        Public Property Dv() As String
            Get
                Return Me.dvField
            End Get
            Set
                Me.dvField = value
                Me.RaisePropertyChanged("Dv")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
        Public Property Nro() As System.Nullable(Of Long)
            Get
                Return Me.nroField
            End Get
            Set
                Me.nroField = value
                Me.RaisePropertyChanged("Nro")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Status block that the reply contracts carry as a header, holding a code, a message and a
    ''' severity, all as strings. Each unset value is written as a nil element, and nothing in this
    ''' type checks or interprets the values.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="java:cl.garsaro.sve.utl.bo"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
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
    ''' Body of the inventory report reply. Its single child element, named return, holds the
    ''' returned bytes.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://cl/garsaro/sve/prd/wsn")>  _
    Public Class emitirInformeInventarioResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private returnField() As Byte
        
        ''' <summary>
        ''' DataType base64Binary makes XmlSerializer encode the array as base64 text when writing
        ''' and decode it when reading. A Nothing array writes no element, while an empty array
        ''' writes an empty one.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary", Order:=0)>  _
        Public Property [return]() As Byte()
            Get
                Return Me.returnField
            End Get
            Set
                Me.returnField = value
                ' The brackets in [return] only escape the Visual Basic keyword. The XML element
                ' and the notified property name are both plain return.
                Me.RaisePropertyChanged("return")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' With IsWrapped:=false, the body member becomes the body's only child element. The
    ''' emitirInformeInventario element, an anonymous type in the service namespace, therefore acts
    ''' as the operation wrapper. token travels as a SOAP header in the cl.garsaro.sve namespace, not
    ''' in the body.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class emitirInformeInventarioRequest
        
        ''' <summary>
        ''' A public field, not a property, so assigning it raises no change notification. Nothing
        ''' in this type fills it; the caller supplies the value for each request.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="cl.garsaro.sve")>  _
        Public token As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://cl/garsaro/sve/prd/wsn", Order:=0)>  _
        Public emitirInformeInventario As emitirInformeInventario
        
        ''' <summary>
        ''' Leaves both members Nothing. The message serializer uses this constructor to create an
        ''' instance before it fills the members from an incoming message.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores both arguments as given, without copying or validating them. The body object
        ''' stays shared with the caller, so changes the caller makes to it before the message is
        ''' sent appear in the message.
        ''' </summary>
        Public Sub New(ByVal token As String, ByVal emitirInformeInventario As emitirInformeInventario)
            MyBase.New
            Me.token = token
            Me.emitirInformeInventario = emitirInformeInventario
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply message for the inventory report. It carries two headers, token and respuesta, in the
    ''' header namespace, and one unwrapped body element, so status comes from respuesta and data
    ''' from the body.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class emitirInformeInventarioResponse1
        
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="cl.garsaro.sve")>  _
        Public token As String
        
        ''' <summary>
        ''' Because the status travels as a header, it is read independently of the body. A reply
        ''' whose body element or return bytes are Nothing can still carry a code and a message
        ''' here.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="cl.garsaro.sve")>  _
        Public respuesta As Respuesta
        
        ''' <summary>
        ''' Unwrapped, so this element is the whole body content. The bytes are reached through its
        ''' return property.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://cl/garsaro/sve/prd/wsn", Order:=0)>  _
        Public emitirInformeInventarioResponse As emitirInformeInventarioResponse
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Arguments come in field declaration order: token, respuesta, then the body. Each is
        ''' stored as given.
        ''' </summary>
        Public Sub New(ByVal token As String, ByVal respuesta As Respuesta, ByVal emitirInformeInventarioResponse As emitirInformeInventarioResponse)
            MyBase.New
            Me.token = token
            Me.respuesta = respuesta
            Me.emitirInformeInventarioResponse = emitirInformeInventarioResponse
        End Sub
    End Class
    
    ''' <summary>
    ''' Body content of the document emission request, with three children written in order:
    ''' codigoAduaneroDoc, versionDoc and tipoEmision.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://cl/garsaro/sve/prd/wsn")>  _
    Public Class emisionDocumento
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private codigoAduaneroDocField As String
        
        ''' <summary>
        ''' A Long-valued optional element that follows the same rule as mes. It appears only when
        ''' versionDocSpecified is True, and it is written as xsi:nil if the value is Nothing at
        ''' that point.
        ''' </summary>
        Private versionDocField As System.Nullable(Of Long)
        
        Private versionDocFieldSpecified As Boolean
        
        Private tipoEmisionField As String
        
        ''' <summary>
        ''' Omitted when Nothing, like tipoEmision, because neither attribute sets IsNullable.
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
        ''' The caller must set this to True for versionDoc to be sent, because assigning versionDoc
        ''' alone leaves it unchanged. After a read, it is True only if the element was present.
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
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property tipoEmision() As String
            Get
                Return Me.tipoEmisionField
            End Get
            Set
                Me.tipoEmisionField = value
                Me.RaisePropertyChanged("tipoEmision")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply body for document emission, shaped like emitirInformeInventarioResponse: one base64
    ''' element named return.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://cl/garsaro/sve/prd/wsn")>  _
    Public Class emisionDocumentoResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private returnField() As Byte
        
        ''' <summary>
        ''' Encoding and Nothing handling are the same as the inventory reply. A Nothing array
        ''' writes no element, and an empty array writes an empty one.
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
    
    ''' <summary>
    ''' Request message for document emission, laid out like emitirInformeInventarioRequest. It
    ''' carries a token header and one unwrapped body element in the service namespace.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class emisionDocumentoRequest
        
        ''' <summary>
        ''' Same header name and namespace as in the inventory messages, so one token value can be
        ''' passed to both operations.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="cl.garsaro.sve")>  _
        Public token As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://cl/garsaro/sve/prd/wsn", Order:=0)>  _
        Public emisionDocumento As emisionDocumento
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the token and the shared body object as given. Nothing is copied or checked
        ''' before the message is built.
        ''' </summary>
        Public Sub New(ByVal token As String, ByVal emisionDocumento As emisionDocumento)
            MyBase.New
            Me.token = token
            Me.emisionDocumento = emisionDocumento
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply for document emission. It has the same two headers as the inventory reply, and only
    ''' the body element type differs.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class emisionDocumentoResponse1
        
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="cl.garsaro.sve")>  _
        Public token As String
        
        ''' <summary>
        ''' Carries the same Respuesta type as the inventory reply, so status handling can be shared
        ''' between the two operations.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="cl.garsaro.sve")>  _
        Public respuesta As Respuesta
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://cl/garsaro/sve/prd/wsn", Order:=0)>  _
        Public emisionDocumentoResponse As emisionDocumentoResponse
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Arguments come in field declaration order: token, respuesta, then the body. Any of them
        ''' may be Nothing.
        ''' </summary>
        Public Sub New(ByVal token As String, ByVal respuesta As Respuesta, ByVal emisionDocumentoResponse As emisionDocumentoResponse)
            MyBase.New
            Me.token = token
            Me.respuesta = respuesta
            Me.emisionDocumentoResponse = emisionDocumentoResponse
        End Sub
    End Class
    
End Namespace
