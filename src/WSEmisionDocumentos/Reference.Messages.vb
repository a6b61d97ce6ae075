' Defines the SOAP message shapes for operations built around the payload classes here. Each
' payload class is serialized by XmlSerializer, so its public properties become child elements in
' the sequence fixed by their Order values, and each setter raises PropertyChanged. For three
' operations, a request message contract sends a token string as a SOAP header and the payload as
' the body. A reply contract gets back the token and a Respuesta object as headers, plus a payload
' whose only content is a byte array sent as base64 text. Option Strict Off allows implicit
' narrowing conversions and late binding throughout this file.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.ServiceModel
Imports System.Xml.Serialization

Namespace Renvalio.WSEmisionDocumentos
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://cl/garsaro/sve/prd/wsn")>  _
    Partial Public Class emitirInformeInventarioResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Reply content as raw bytes; base64Binary with Order:=0 makes it the single child
        ''' element, written as base64 text, and a Nothing array leaves the element out of the XML.
        ''' Nothing in this class reads or checks the bytes.
        ''' </summary>
        Private returnField() As Byte
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary", Order:=0)>  _
        Public Property [return]() As Byte()
            Get
                ' Returns the stored array reference, so edits a caller makes to its elements show
                ' up here without any PropertyChanged event.
                Return Me.returnField
            End Get
            Set
                Me.returnField = value
                ' Fires on every assignment, even when the same array or Nothing is assigned
                ' again, because no comparison with the old value is made.
                Me.RaisePropertyChanged("return")
            End Set
        End Property
        
        ''' <summary>
        ''' VB creates the backing delegate for this event, and RaiseEvent does nothing while no
        ''' handler is attached, so no null check is needed before raising.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The name passed in must match the property exactly ("return", without brackets),
            ' because listeners such as data bindings compare it with the property they watch.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class emitirInformeInventarioRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="cl.garsaro.sve")>  _
        Public token As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://cl/garsaro/sve/prd/wsn", Order:=0)>  _
        Public emitirInformeInventario As emitirInformeInventario
        
        ''' <summary>
        ''' Leaves token and emitirInformeInventario as Nothing; the caller assigns both fields
        ''' afterwards.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The token is written as a SOAP header in namespace cl.garsaro.sve, not in the body.
        ''' IsWrapped:=false puts emitirInformeInventario straight into the body with no element
        ''' around it named after the operation.
        ''' </summary>
        Public Sub New(ByVal token As String, ByVal emitirInformeInventario As emitirInformeInventario)
            MyBase.New
            ' Both arguments are stored as given, with no checks, so Nothing values pass through
            ' to the message.
            Me.token = token
            Me.emitirInformeInventario = emitirInformeInventario
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class emitirInformeInventarioResponse1
        
        '''<remarks/>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="cl.garsaro.sve")>  _
        Public token As String
        
        '''<remarks/>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="cl.garsaro.sve")>  _
        Public respuesta As Respuesta
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://cl/garsaro/sve/prd/wsn", Order:=0)>  _
        Public emitirInformeInventarioResponse As emitirInformeInventarioResponse
        
        ''' <summary>
        ''' Reply counterpart of emitirInformeInventarioRequest; this constructor leaves all three
        ''' fields as Nothing until they are filled when the reply is read or built.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The trailing 1 keeps this message type distinct from emitirInformeInventarioResponse,
        ''' the payload type of its body field; the two are easy to mix up when building or reading
        ''' replies.
        ''' </summary>
        Public Sub New(ByVal token As String, ByVal respuesta As Respuesta, ByVal emitirInformeInventarioResponse As emitirInformeInventarioResponse)
            MyBase.New
            Me.token = token
            ' respuesta travels as a second header next to token; WCF matches headers by name and
            ' namespace, so both must agree with what the service sends.
            Me.respuesta = respuesta
            Me.emitirInformeInventarioResponse = emitirInformeInventarioResponse
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://cl/garsaro/sve/prd/wsn")>  _
    Partial Public Class emisionDocumento
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Document code text, first element (Order:=0); a Nothing value drops the element from the
        ''' XML.
        ''' </summary>
        Private codigoAduaneroDocField As String
        
        ''' <summary>
        ''' Optional version number, written only when versionDocSpecified is True; then a value is
        ''' sent as its number and Nothing as an empty element marked xsi:nil, because
        ''' IsNullable:=true.
        ''' </summary>
        Private versionDocField As System.Nullable(Of Long)
        
        ''' <summary>
        ''' Flag for the XmlSerializer Specified pattern. Setting versionDoc does not set it, so
        ''' versionDoc = 3 with this flag left False sends no versionDoc element at all. When
        ''' reading, the serializer sets it True if the element is present.
        ''' </summary>
        Private versionDocFieldSpecified As Boolean
        
        ''' <summary>
        ''' Third element (Order:=2), sent as plain text with no check on its value.
        ''' </summary>
        Private tipoEmisionField As String
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
        Public Property versionDoc() As System.Nullable(Of Long)
            Get
                Return Me.versionDocField
            End Get
            Set
                ' Assigning Nothing raises PropertyChanged but leaves versionDocSpecified
                ' unchanged, so whether nil or nothing is sent still depends on that flag.
                Me.versionDocField = value
                Me.RaisePropertyChanged("versionDoc")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property versionDocSpecified() As Boolean
            Get
                ' XmlIgnore keeps the flag itself out of the XML; the serializer finds it by the
                ' name versionDocSpecified, so renaming either property breaks the pairing.
                Return Me.versionDocFieldSpecified
            End Get
            Set
                Me.versionDocFieldSpecified = value
                Me.RaisePropertyChanged("versionDocSpecified")
            End Set
        End Property
        
        '''<remarks/>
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
        
        ''' <summary>
        ''' Protected, so a derived class can raise notifications for members it adds, using the
        ''' same event.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://cl/garsaro/sve/prd/wsn")>  _
    Partial Public Class emisionDocumentoResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Same reply shape as emitirInformeInventarioResponse: one base64 element at Order:=0,
        ''' omitted when the array is Nothing.
        ''' </summary>
        Private returnField() As Byte
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary", Order:=0)>  _
        Public Property [return]() As Byte()
            Get
                Return Me.returnField
            End Get
            Set
                ' Stores the caller's array reference as is; later changes to its contents raise
                ' no event.
                Me.returnField = value
                Me.RaisePropertyChanged("return")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class emisionDocumentoRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="cl.garsaro.sve")>  _
        Public token As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://cl/garsaro/sve/prd/wsn", Order:=0)>  _
        Public emisionDocumento As emisionDocumento
        
        ''' <summary>
        ''' Same header and body layout as emitirInformeInventarioRequest: token as a SOAP header
        ''' and emisionDocumento as the only body element, with no wrapper element around it.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores both arguments without checks; a Nothing emisionDocumento is not rejected here.
        ''' </summary>
        Public Sub New(ByVal token As String, ByVal emisionDocumento As emisionDocumento)
            MyBase.New
            Me.token = token
            Me.emisionDocumento = emisionDocumento
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class emisionDocumentoResponse1
        
        '''<remarks/>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="cl.garsaro.sve")>  _
        Public token As String
        
        '''<remarks/>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="cl.garsaro.sve")>  _
        Public respuesta As Respuesta
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://cl/garsaro/sve/prd/wsn", Order:=0)>  _
        Public emisionDocumentoResponse As emisionDocumentoResponse
        
        ''' <summary>
        ''' Reply message for emisionDocumentoRequest: token and respuesta arrive as headers in the
        ''' header namespace, while emisionDocumentoResponse is the body element in the payload
        ''' namespace.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The arguments are copied into the three public fields in order; nothing is validated.
        ''' </summary>
        Public Sub New(ByVal token As String, ByVal respuesta As Respuesta, ByVal emisionDocumentoResponse As emisionDocumentoResponse)
            MyBase.New
            Me.token = token
            Me.respuesta = respuesta
            Me.emisionDocumentoResponse = emisionDocumentoResponse
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://cl/garsaro/sve/prd/wsn")>  _
    Partial Public Class exportarBorradores
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Optional number held as a nullable Long, so an empty value stays distinct from 0. With
        ''' numeroAtencionSpecified True, 0 is sent as 0 and Nothing as xsi:nil; with the flag
        ''' False, no element is sent.
        ''' </summary>
        Private numeroAtencionField As System.Nullable(Of Long)
        
        ''' <summary>
        ''' Must be True for numeroAtencion to reach the XML; the numeroAtencion setter never
        ''' changes it.
        ''' </summary>
        Private numeroAtencionFieldSpecified As Boolean
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property numeroAtencionSpecified() As Boolean
            Get
                Return Me.numeroAtencionFieldSpecified
            End Get
            Set
                ' Changing the flag alone raises its own notification, named
                ' "numeroAtencionSpecified", not one for numeroAtencion.
                Me.numeroAtencionFieldSpecified = value
                Me.RaisePropertyChanged("numeroAtencionSpecified")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://cl/garsaro/sve/prd/wsn")>  _
    Partial Public Class exportarBorradoresResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Byte-array reply like the other response payloads: the only element, in base64, omitted
        ''' when Nothing.
        ''' </summary>
        Private returnField() As Byte
        
        '''<remarks/>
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
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class exportarBorradoresRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="cl.garsaro.sve")>  _
        Public token As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://cl/garsaro/sve/prd/wsn", Order:=0)>  _
        Public exportarBorradores As exportarBorradores
        
        ''' <summary>
        ''' Same layout as the other request contracts; both fields stay Nothing until assigned.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Takes the token for the SOAP header and the exportarBorradores payload for the body,
        ''' storing both unchecked.
        ''' </summary>
        Public Sub New(ByVal token As String, ByVal exportarBorradores As exportarBorradores)
            MyBase.New
            Me.token = token
            Me.exportarBorradores = exportarBorradores
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class exportarBorradoresResponse1
        
        '''<remarks/>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="cl.garsaro.sve")>  _
        Public token As String
        
        '''<remarks/>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="cl.garsaro.sve")>  _
        Public respuesta As Respuesta
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://cl/garsaro/sve/prd/wsn", Order:=0)>  _
        Public exportarBorradoresResponse As exportarBorradoresResponse
        
        ''' <summary>
        ''' Reply message for exportarBorradoresRequest, with the token and respuesta headers and an
        ''' exportarBorradoresResponse body; this constructor leaves all three as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Copies the three arguments unchanged into the header and body fields.
        ''' </summary>
        Public Sub New(ByVal token As String, ByVal respuesta As Respuesta, ByVal exportarBorradoresResponse As exportarBorradoresResponse)
            MyBase.New
            Me.token = token
            Me.respuesta = respuesta
            Me.exportarBorradoresResponse = exportarBorradoresResponse
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://cl/garsaro/sve/prd/wsn")>  _
    Partial Public Class emitirResumenInformeInventario
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' First element (Order:=0), written with the element layout of the RutEO type; a Nothing
        ''' value omits it.
        ''' </summary>
        Private rutEmpresaField As RutEO
        
        ''' <summary>
        ''' Format code sent as text at Order:=1; this class checks no value, so any string goes out
        ''' as is.
        ''' </summary>
        Private tipoFormatoField As String
        
        ''' <summary>
        ''' Date is a value type with no Specified flag, so fechaCorte is always written; if never
        ''' assigned, it carries Date's default value, Date.MinValue.
        ''' </summary>
        Private fechaCorteField As Date
        
        Private tipoInventarioField As String
        
        ''' <summary>
        ''' Month as a nullable Integer at Order:=4, written only when mesSpecified is True. For
        ''' example, mes = 7 with mesSpecified False sends no month element.
        ''' </summary>
        Private mesField As System.Nullable(Of Integer)
        
        ''' <summary>
        ''' The serializer finds this flag by name. Set it True whenever mes should be sent,
        ''' including to send an explicit nil.
        ''' </summary>
        Private mesFieldSpecified As Boolean
        
        ''' <summary>
        ''' Year, with the same rules as mes through anioSpecified. The two flags are independent,
        ''' so a month can be sent without a year, or a year without a month.
        ''' </summary>
        Private anioField As System.Nullable(Of Integer)
        
        Private anioFieldSpecified As Boolean
        
        ''' <summary>
        ''' The elements at Order 6 to 13 follow. Their Order values, not the sequence of these
        ''' fields, fix the XML element order, and once any member carries an Order, XmlSerializer
        ''' requires every serialized member to carry one.
        ''' </summary>
        Private codigoPDMField As String
        
        Private codigoLocalidadField As String
        
        Private nivelAgrupacionField As String
        
        Private codigoArancelarioField As String
        
        ''' <summary>
        ''' The stock values are kept as strings, so this class applies no numeric parsing,
        ''' formatting or range check to them.
        ''' </summary>
        Private stockBloqueadoField As String
        
        Private stockDisponibleField As String
        
        Private codigoTipoDocumentoField As String
        
        Private codigoUbicacionField As String
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property fechaCorte() As Date
            Get
                Return Me.fechaCorteField
            End Get
            Set
                ' Assigning raises PropertyChanged, but nothing here can leave this element out of
                ' the XML.
                Me.fechaCorteField = value
                Me.RaisePropertyChanged("fechaCorte")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=4)>  _
        Public Property mes() As System.Nullable(Of Integer)
            Get
                Return Me.mesField
            End Get
            Set
                ' Assigning a month does not set mesSpecified; the caller sets both.
                Me.mesField = value
                Me.RaisePropertyChanged("mes")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=5)>  _
        Public Property anio() As System.Nullable(Of Integer)
            Get
                Return Me.anioField
            End Get
            Set
                ' Like mes, assigning a year leaves anioSpecified as it was.
                Me.anioField = value
                Me.RaisePropertyChanged("anio")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Each setter of this class calls this with its own property name as a literal; a
        ''' misspelled literal would notify listeners under the wrong name with no error.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
End Namespace
