' Defines the XML data classes for an authentication service's messages, one per XML type, each in
' its own XML namespace. login carries a user, a password-like string and two RutEO values.
' UsuarioLoginEO describes a logged-in user and embeds one RutEO. RespuestaEO and Respuesta each
' hold a code, a severity and a text. XmlSerializer reads and writes every class through its
' public properties, in the element order fixed by the Order arguments. Each setter stores the
' value and then raises PropertyChanged with the property's name, so the data can be bound to a UI
' and watched for edits.
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace Renvalio.WSAutentificaPiloto

    ''' <summary>
    ''' AnonymousType:=true gives the type no named XML type of its own, so its element name comes
    ''' from wherever it is used. Its members serialize in the namespace set here, not in RutEO's
    ''' namespace.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://cl/garsaro/sve/prf/wsn")>  _
    Public Class login
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' These fields have no IsNullable setting, so a field left as Nothing is left out of the
        ''' XML altogether. The RutEO members use IsNullable:=true, so they write an element marked
        ''' xsi:nil instead.
        ''' </summary>
        Private usuarioField As String

        Private claveField As String

        ''' <summary>
        ''' Holds a reference, not a copy. If one RutEO instance is assigned to both rutEmpresa and
        ''' rutAgencia, both send the same values. Editing Dv or Nro on the nested object raises
        ''' RutEO's own PropertyChanged, not login's. Only assigning a new reference notifies
        ''' listeners of login.
        ''' </summary>
        Private rutEmpresaField As RutEO

        Private rutAgenciaField As RutEO

        ''' <summary>
        ''' Order values 0 to 3 fix the element sequence as usuario, clave, rutEmpresa, rutAgencia.
        ''' XmlSerializer requires Order on every serialized member once any member uses it. A new
        ''' property therefore needs its own Order, and renumbering changes the XML sent.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property usuario() As String
            Get
                Return Me.usuarioField
            End Get
            Set
                Me.usuarioField = value
                ' The event is raised on every assignment, even when the new value equals the old
                ' one. XmlSerializer also calls this setter while reading XML, so any handler
                ' attached before then sees each element as it is read.
                Me.RaisePropertyChanged("usuario")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property clave() As String
            Get
                Return Me.claveField
            End Get
            Set
                Me.claveField = value
                Me.RaisePropertyChanged("clave")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property rutEmpresa() As RutEO
            Get
                Return Me.rutEmpresaField
            End Get
            Set
                Me.rutEmpresaField = value
                ' The string must match the property name exactly, because binding code compares
                ' it against property names. Renaming the property without also changing this
                ' literal makes listeners miss the change.
                Me.RaisePropertyChanged("rutEmpresa")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
        Public Property rutAgencia() As RutEO
            Get
                Return Me.rutAgenciaField
            End Get
            Set
                Me.rutAgenciaField = value
                Me.RaisePropertyChanged("rutAgencia")
            End Set
        End Property

        ''' <summary>
        ''' Each class declares its own event and raiser, with no shared base class. A change to
        ''' notification behaviour has to be repeated in every class.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' RaiseEvent does nothing when no handler is attached, so no null check is needed. The
        ''' method is Protected so a subclass can raise notifications for properties it adds.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Shared by login, for rutEmpresa and rutAgencia, and by UsuarioLoginEO, for RutUsuario. Its
    ''' two elements are written in this class's namespace whichever parent contains it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="java:cl.garsaro.sve.app.eo")>  _
    Public Class RutEO
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Private dvField As String

        ''' <summary>
        ''' A Nullable(Of Long) can hold no value. With IsNullable:=true, Nothing is written as an
        ''' Nro element marked xsi:nil. A value such as 12345678 is written as the text 12345678.
        ''' </summary>
        Private nroField As System.Nullable(Of Long)

        ''' <summary>
        ''' IsNullable:=true makes a Nothing value appear as an empty element marked xsi:nil, so the
        ''' element is always present. Dv is written before Nro because of Order 0 and 1.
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
    ''' Carries a code, a severity and a text as three nullable strings, in that order. Respuesta
    ''' carries the same kind of data under different element names and a different namespace. The
    ''' two are separate types and cannot be assigned to each other.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="java:cl.garsaro.sve.prf.eo")>  _
    Public Class RespuestaEO
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Private codigoRespuestaField As String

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
        Public Property SeveridadRespuesta() As String
            Get
                Return Me.severidadRespuestaField
            End Get
            Set
                Me.severidadRespuestaField = value
                Me.RaisePropertyChanged("SeveridadRespuesta")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=2)>  _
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
    ''' Its elements are named resCodigo, resMensaje and resSeveridad. The message appears before
    ''' the severity here, which is the reverse of RespuestaEO's order.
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
    ''' Ten elements, Order 0 to 9. Nine are strings or a Date, and the last is a nested RutEO.
    ''' Every member is IsNullable:=true, so fields left as Nothing still appear as nil elements.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="java:cl.garsaro.sve.prf.eo")>  _
    Public Class UsuarioLoginEO
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Private apellidoField As String

        Private direccionEmpresaField As String

        ''' <summary>
        ''' Nullable(Of Date) lets the date be absent. When it has a value, XmlSerializer writes it
        ''' as an xs:dateTime.
        ''' </summary>
        Private fechaContratoEmpresaField As System.Nullable(Of Date)

        Private idUsuarioField As String

        Private mailField As String

        Private nombreField As String

        Private numeroContratoEmpresaField As String

        Private profesionField As String

        Private razonSocialEmpresaField As String

        ''' <summary>
        ''' A nested RutEO. As with login, changing its inner values does not raise this class's
        ''' PropertyChanged.
        ''' </summary>
        Private rutUsuarioField As RutEO

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
        Public Property Apellido() As String
            Get
                Return Me.apellidoField
            End Get
            Set
                Me.apellidoField = value
                Me.RaisePropertyChanged("Apellido")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
        Public Property DireccionEmpresa() As String
            Get
                Return Me.direccionEmpresaField
            End Get
            Set
                Me.direccionEmpresaField = value
                Me.RaisePropertyChanged("DireccionEmpresa")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=2)>  _
        Public Property FechaContratoEmpresa() As System.Nullable(Of Date)
            Get
                Return Me.fechaContratoEmpresaField
            End Get
            Set
                Me.fechaContratoEmpresaField = value
                Me.RaisePropertyChanged("FechaContratoEmpresa")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=3)>  _
        Public Property IdUsuario() As String
            Get
                Return Me.idUsuarioField
            End Get
            Set
                Me.idUsuarioField = value
                Me.RaisePropertyChanged("IdUsuario")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=4)>  _
        Public Property Mail() As String
            Get
                Return Me.mailField
            End Get
            Set
                Me.mailField = value
                Me.RaisePropertyChanged("Mail")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=5)>  _
        Public Property Nombre() As String
            Get
                Return Me.nombreField
            End Get
            Set
                Me.nombreField = value
                Me.RaisePropertyChanged("Nombre")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=6)>  _
        Public Property NumeroContratoEmpresa() As String
            Get
                Return Me.numeroContratoEmpresaField
            End Get
            Set
                Me.numeroContratoEmpresaField = value
                Me.RaisePropertyChanged("NumeroContratoEmpresa")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=7)>  _
        Public Property Profesion() As String
            Get
                Return Me.profesionField
            End Get
            Set
                Me.profesionField = value
                Me.RaisePropertyChanged("Profesion")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=8)>  _
        Public Property RazonSocialEmpresa() As String
            Get
                Return Me.razonSocialEmpresaField
            End Get
            Set
                Me.razonSocialEmpresaField = value
                Me.RaisePropertyChanged("RazonSocialEmpresa")
            End Set
        End Property

        ''' <summary>
        ''' Order 9 places RutUsuario last, after RazonSocialEmpresa.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=9)>  _
        Public Property RutUsuario() As RutEO
            Get
                Return Me.rutUsuarioField
            End Get
            Set
                Me.rutUsuarioField = value
                Me.RaisePropertyChanged("RutUsuario")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

End Namespace
