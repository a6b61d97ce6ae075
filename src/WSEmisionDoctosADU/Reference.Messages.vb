' Defines the SOAP message shapes for three service operations: exportarBorradores,
' emitirResumenInformeInventario and exportarDocumento. Each operation has four classes. The first
' is an XML-serialized request body. The second is a response body whose only content is a byte
' array. The third is a request message contract that puts a token string in a SOAP header next to
' the body. The fourth is a response message contract that returns a token and a Respuesta object
' as headers alongside the response body. A caller fills a body object, wraps it with the token in
' the Request class and receives the matching Response1 class, whose body carries the returned
' bytes.
Option Strict On
Option Explicit On


Namespace Renvalio.WSEmisionDoctosADU
    
    ''' <summary>
    ''' Request body for exportarBorradores. AnonymousType means the serializer treats it as an
    ''' inline element type rather than a named schema type. Its single member is optional: it
    ''' reaches the XML only when its Specified flag is set.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://cl/garsaro/sve/prd/wsn")>  _
    Public Class exportarBorradores
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Backing value for numeroAtencion. Nothing is a legal value and is distinct from leaving
        ''' the element out.
        ''' </summary>
        Private numeroAtencionField As System.Nullable(Of Long)
        
        ''' <summary>
        ''' XmlSerializer looks for a member named after the property plus "Specified". When that
        ''' flag is False, the element is omitted entirely. Assigning numeroAtencion alone does not
        ''' set this flag, so the value is never sent unless the caller also sets
        ''' numeroAtencionSpecified to True.
        ''' </summary>
        Private numeroAtencionFieldSpecified As Boolean
        
        ''' <summary>
        ''' IsNullable lets the element be written with xsi:nil when the flag is True but the value
        ''' is Nothing. For example, Specified True with Nothing sends a nil element, while
        ''' Specified False sends nothing at all.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
        Public Property numeroAtencion() As System.Nullable(Of Long)
            Get
                Return Me.numeroAtencionField
            End Get
            Set
                Me.numeroAtencionField = value
                ' The event carries the property name as a literal string, so renaming the
                ' property without changing this text leaves listeners watching the old name.
                Me.RaisePropertyChanged("numeroAtencion")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps the flag itself out of the XML; it only steers whether numeroAtencion is
        ''' emitted.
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
        
        ''' <summary>
        ''' Shared notifier for every setter in the class. VB's RaiseEvent does nothing when no
        ''' handler is attached, so setters work the same with or without listeners.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Response body for exportarBorradores. Its only content is the byte payload returned by the
    ''' service.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://cl/garsaro/sve/prd/wsn")>  _
    Public Class exportarBorradoresResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds whatever bytes the service returned. The array is stored and handed back as the
        ''' same reference, and its content format is not interpreted here.
        ''' </summary>
        Private returnField() As Byte
        
        ''' <summary>
        ''' base64Binary makes the serializer write the bytes as base64 text and decode them back
        ''' into a Byte array on read. When the field is Nothing, the element is left out.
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
    ''' Message contract for the exportarBorradores call. IsWrapped False means no extra operation
    ''' wrapper element is added, so the exportarBorradores body object is written directly as the
    ''' SOAP body content.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class exportarBorradoresRequest
        
        ''' <summary>
        ''' The token travels as a SOAP header in its own namespace, separate from the body
        ''' namespace.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="cl.garsaro.sve")>  _
        Public token As String
        
        ''' <summary>
        ''' The only body member, so its Order of 0 fixes it as the whole body.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://cl/garsaro/sve/prd/wsn", Order:=0)>  _
        Public exportarBorradores As exportarBorradores
        
        ''' <summary>
        ''' The parameterless constructor lets the messaging stack create an instance before filling
        ''' the fields from an incoming message.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Convenience constructor that stores both arguments as given. Nothing is validated, so a
        ''' Nothing token or body is accepted here.
        ''' </summary>
        Public Sub New(ByVal token As String, ByVal exportarBorradores As exportarBorradores)
            MyBase.New
            Me.token = token
            Me.exportarBorradores = exportarBorradores
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply message contract for exportarBorradores. The "1" suffix keeps it apart from the body
    ''' class exportarBorradoresResponse, which it carries as its body. Besides the body it reads
    ''' two headers, token and respuesta.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class exportarBorradoresResponse1
        
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="cl.garsaro.sve")>  _
        Public token As String
        
        ''' <summary>
        ''' Second header, in the same namespace as token, holding a Respuesta object next to the
        ''' payload rather than inside it.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="cl.garsaro.sve")>  _
        Public respuesta As Respuesta
        
        ''' <summary>
        ''' Body of the reply; the returned bytes are reached through
        ''' exportarBorradoresResponse.return.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://cl/garsaro/sve/prd/wsn", Order:=0)>  _
        Public exportarBorradoresResponse As exportarBorradoresResponse
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the two headers and the body exactly as passed, with no checks.
        ''' </summary>
        Public Sub New(ByVal token As String, ByVal respuesta As Respuesta, ByVal exportarBorradoresResponse As exportarBorradoresResponse)
            MyBase.New
            Me.token = token
            Me.respuesta = respuesta
            Me.exportarBorradoresResponse = exportarBorradoresResponse
        End Sub
    End Class
    
    ''' <summary>
    ''' Request body for emitirResumenInformeInventario. Its fourteen elements carry Order values 0
    ''' through 13, and the serializer writes them in that sequence. Inserting or reordering a
    ''' member therefore means renumbering the ones around it, or the XML order changes.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://cl/garsaro/sve/prd/wsn")>  _
    Public Class emitirResumenInformeInventario
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Company identifier as a RutEO object, written first (Order 0). When left as Nothing, the
        ''' element is omitted.
        ''' </summary>
        Private rutEmpresaField As RutEO
        
        Private tipoFormatoField As String
        
        ''' <summary>
        ''' Date is a value type, so this element is always written. If it is never assigned, the
        ''' default Date value of 1 January of year 1 is sent.
        ''' </summary>
        Private fechaCorteField As Date
        
        Private tipoInventarioField As String
        
        ''' <summary>
        ''' Month and year are the only optional numeric members. Each has a Specified flag that
        ''' must be True for the value to be written.
        ''' </summary>
        Private mesField As System.Nullable(Of Integer)
        
        Private mesFieldSpecified As Boolean
        
        Private anioField As System.Nullable(Of Integer)
        
        Private anioFieldSpecified As Boolean
        
        ''' <summary>
        ''' The string members below have no Specified flag. A Nothing string is simply not written,
        ''' while an empty string is written as an empty element.
        ''' </summary>
        Private codigoPDMField As String
        
        Private codigoLocalidadField As String
        
        Private nivelAgrupacionField As String
        
        Private codigoArancelarioField As String
        
        Private stockBloqueadoField As String
        
        Private stockDisponibleField As String
        
        Private codigoTipoDocumentoField As String
        
        Private codigoUbicacionField As String
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property rutEmpresa() As RutEO
            Get
                Return Me.rutEmpresaField
            End Get
            Set
                Me.rutEmpresaField = value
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
        
        ''' <summary>
        ''' No DataType is given, so the Date is written as an XML dateTime, including its time
        ''' part, not just the calendar date.
        ''' </summary>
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
        ''' Written only when mesSpecified is True. With the flag True and the value Nothing,
        ''' IsNullable produces a nil element.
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
        ''' XmlIgnore keeps this switch out of the XML. It must be set alongside mes, because
        ''' assigning mes does not change it.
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
        ''' Same optional pattern as mes: the value reaches the XML only when anioSpecified is True.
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
        ''' Controls whether anio is written, and must be set separately from anio itself.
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
        ''' This and the following string members are written in Order 6 through 13 after the date
        ''' and period fields.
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
        ''' Raised by every setter in this class with the property's literal name.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Response body for emitirResumenInformeInventario. Like the other response bodies, it carries
    ''' only a byte array.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://cl/garsaro/sve/prd/wsn")>  _
    Public Class emitirResumenInformeInventarioResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private returnField() As Byte
        
        ''' <summary>
        ''' Written as base64 text and decoded back into bytes; the bytes themselves are not
        ''' interpreted here.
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
    ''' Unwrapped message contract pairing the token header with the emitirResumenInformeInventario
    ''' body.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class emitirResumenInformeInventarioRequest
        
        ''' <summary>
        ''' Sent as a SOAP header, not inside the inventory parameters.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="cl.garsaro.sve")>  _
        Public token As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://cl/garsaro/sve/prd/wsn", Order:=0)>  _
        Public emitirResumenInformeInventario As emitirResumenInformeInventario
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Keeps references to the supplied token and body without copying or checking them.
        ''' </summary>
        Public Sub New(ByVal token As String, ByVal emitirResumenInformeInventario As emitirResumenInformeInventario)
            MyBase.New
            Me.token = token
            Me.emitirResumenInformeInventario = emitirResumenInformeInventario
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply contract for the inventory summary, with token and respuesta headers and the
    ''' byte-carrying body.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class emitirResumenInformeInventarioResponse1
        
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="cl.garsaro.sve")>  _
        Public token As String
        
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="cl.garsaro.sve")>  _
        Public respuesta As Respuesta
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://cl/garsaro/sve/prd/wsn", Order:=0)>  _
        Public emitirResumenInformeInventarioResponse As emitirResumenInformeInventarioResponse
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Assigns the headers and body in the order they are declared, with no validation.
        ''' </summary>
        Public Sub New(ByVal token As String, ByVal respuesta As Respuesta, ByVal emitirResumenInformeInventarioResponse As emitirResumenInformeInventarioResponse)
            MyBase.New
            Me.token = token
            Me.respuesta = respuesta
            Me.emitirResumenInformeInventarioResponse = emitirResumenInformeInventarioResponse
        End Sub
    End Class
    
    ''' <summary>
    ''' Request body for exportarDocumento: a document code followed by an optional version number.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://cl/garsaro/sve/prd/wsn")>  _
    Public Class exportarDocumento
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' A plain string element. When Nothing it is omitted, because no IsNullable is set.
        ''' </summary>
        Private codigoAduaneroDocField As String
        
        ''' <summary>
        ''' Optional version. It is sent only when versionDocSpecified is True; if that flag stays
        ''' False, the service receives only the document code.
        ''' </summary>
        Private versionDocField As System.Nullable(Of Long)
        
        Private versionDocFieldSpecified As Boolean
        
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
        ''' Order 1 places the version after codigoAduaneroDoc. IsNullable allows a nil element when
        ''' the flag is on but the value is Nothing.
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
        ''' Serializer switch for versionDoc. It is excluded from the XML and independent of the
        ''' value setter.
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
    
    ''' <summary>
    ''' Response body for exportarDocumento, holding the returned bytes.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://cl/garsaro/sve/prd/wsn")>  _
    Public Class exportarDocumentoResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private returnField() As Byte
        
        ''' <summary>
        ''' Decoded from base64 text when the reply is read.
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
    ''' Unwrapped request contract: the token goes in the header and the exportarDocumento object is
    ''' the body content.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class exportarDocumentoRequest
        
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="cl.garsaro.sve")>  _
        Public token As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://cl/garsaro/sve/prd/wsn", Order:=0)>  _
        Public exportarDocumento As exportarDocumento
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores token and body as passed, so the caller remains responsible for filling both.
        ''' </summary>
        Public Sub New(ByVal token As String, ByVal exportarDocumento As exportarDocumento)
            MyBase.New
            Me.token = token
            Me.exportarDocumento = exportarDocumento
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply contract for exportarDocumento, exposing the token and respuesta headers next to the
    ''' response body.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class exportarDocumentoResponse1
        
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="cl.garsaro.sve")>  _
        Public token As String
        
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="cl.garsaro.sve")>  _
        Public respuesta As Respuesta
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://cl/garsaro/sve/prd/wsn", Order:=0)>  _
        Public exportarDocumentoResponse As exportarDocumentoResponse
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Populates all three members directly from the arguments.
        ''' </summary>
        Public Sub New(ByVal token As String, ByVal respuesta As Respuesta, ByVal exportarDocumentoResponse As exportarDocumentoResponse)
            MyBase.New
            Me.token = token
            Me.respuesta = respuesta
            Me.exportarDocumentoResponse = exportarDocumentoResponse
        End Sub
    End Class
    
End Namespace
