' Defines the XML data types for a login exchange. login carries usuario and clave strings plus
' two RutEO values, in a fixed element order. RutEO pairs a Dv string with a nullable Nro, and
' RespuestaEO holds code, severity and text strings for a reply. Each class keeps its values in
' private fields and raises PropertyChanged from every setter, so bound views see each assignment.
Option Strict On
Option Explicit On


Namespace Renvalio.WsAutentifica

    ''' <summary>
    ''' Anonymous type, so login is written only as the content of its body element, in this
    ''' namespace.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://cl/garsaro/sve/prf/wsn", AnonymousType:=True)> _
    Public Class login
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Private usuarioField As String

        ''' <summary>
        ''' Written as the second element, after usuario and before the two RutEO elements.
        ''' </summary>
        Private claveField As String

        ''' <summary>
        ''' rutEmpresa and rutAgencia share the RutEO type, and either may be Nothing.
        ''' </summary>
        Private rutEmpresaField As RutEO

        Private rutAgenciaField As RutEO

        <System.Xml.Serialization.XmlElementAttribute(Order:=0)> _
        Public Property usuario() As String
            Get
                Return Me.usuarioField
            End Get
            Set(value As String)
                Me.usuarioField = value
                Me.RaisePropertyChanged("usuario")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=1)> _
        Public Property clave() As String
            Get
                Return Me.claveField
            End Get
            Set(value As String)
                Me.claveField = value
                Me.RaisePropertyChanged("clave")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=2)> _
        Public Property rutEmpresa() As RutEO
            Get
                Return Me.rutEmpresaField
            End Get
            Set(value As RutEO)
                Me.rutEmpresaField = value
                Me.RaisePropertyChanged("rutEmpresa")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=3)> _
        Public Property rutAgencia() As RutEO
            Get
                Return Me.rutAgenciaField
            End Get
            Set(value As RutEO)
                Me.rutAgenciaField = value
                Me.RaisePropertyChanged("rutAgencia")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' A named type in its own namespace, unlike login, so other types can refer to it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="java:cl.garsaro.sve.app.eo")> _
    Public Class RutEO
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Private dvField As String

        ''' <summary>
        ''' Long? lets an absent number stay distinct from zero.
        ''' </summary>
        Private nroField As Long?

        ''' <summary>
        ''' With IsNullable:=True, a Nothing value is written as an element marked xsi:nil instead
        ''' of being left out.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=0)> _
        Public Property Dv() As String
            Get
                Return Me.dvField
            End Get
            Set(value As String)
                Me.dvField = value
                Me.RaisePropertyChanged("Dv")
            End Set
        End Property

        ''' <summary>
        ''' Order:=1 places Nro after Dv in the XML.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=1)> _
        Public Property Nro() As Long?
            Get
                Return Me.nroField
            End Get
            Set(value As Long?)
                Me.nroField = value
                Me.RaisePropertyChanged("Nro")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Reply type whose three string elements may each be nil, written in the order code, severity,
    ''' text.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="java:cl.garsaro.sve.prf.eo")> _
    Public Class RespuestaEO
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Private codigoRespuestaField As String

        Private severidadRespuestaField As String

        Private textoRespuestaField As String

        ''' <summary>
        ''' Like the RutEO properties, a Nothing value is written as a nil element, not left out.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=0)> _
        Public Property CodigoRespuesta() As String
            Get
                Return Me.codigoRespuestaField
            End Get
            Set(value As String)
                Me.codigoRespuestaField = value
                Me.RaisePropertyChanged("CodigoRespuesta")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=1)> _
        Public Property SeveridadRespuesta() As String
            Get
                Return Me.severidadRespuestaField
            End Get
            Set(value As String)
                Me.severidadRespuestaField = value
                Me.RaisePropertyChanged("SeveridadRespuesta")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=2)> _
        Public Property TextoRespuesta() As String
            Get
                Return Me.textoRespuestaField
            End Get
            Set(value As String)
                Me.textoRespuestaField = value
                Me.RaisePropertyChanged("TextoRespuesta")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' RaiseEvent does nothing when no handler is attached, so setters can call this on every
        ''' assignment.
        ''' </summary>
        Protected Sub RaisePropertyChanged(propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

End Namespace
