' Describes the usuario element of documento: a name, an address, a numeric rut with a separate
' dv, an email, and a contract number and date. All values except the contract date are strings
' and are left out of the XML when Nothing. Elements follow declaration order, and
' usuario_contrato_fecha has no Specified flag, so it is always written.
Namespace Renvalio.clsDocSalidaSva
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038"), _
 System.SerializableAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, Namespace:="http://www.aduana.cl/xml/esquemas/zf/salida/v1"), _
 System.Xml.Serialization.XmlRootAttribute(Namespace:="http://www.aduana.cl/xml/esquemas/zf/salida/v1", IsNullable:=False)> _
Public Class usuario

    Private usuario_nombreField As String

    Private usuario_direccionField As String

    Private usuario_rut_numeroField As String

    Private usuario_rut_dvField As String

    Private usuario_correoField As String

    Private usuario_contrato_numeroField As String

    Private usuario_contrato_fechaField As Date

    Public Property usuario_nombre() As String
        Get
            Return Me.usuario_nombreField
        End Get
        Set(ByVal value As String)
            Me.usuario_nombreField = value
        End Set
    End Property

    Public Property usuario_direccion() As String
        Get
            Return Me.usuario_direccionField
        End Get
        Set(ByVal value As String)
            Me.usuario_direccionField = value
        End Set
    End Property

    ''' <summary>
    ''' Typed integer in the XML but stored as String, so it should hold only the digits. The dv
    ''' goes separately in usuario_rut_dv, which is free text.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer")> _
    Public Property usuario_rut_numero() As String
        Get
            Return Me.usuario_rut_numeroField
        End Get
        Set(ByVal value As String)
            Me.usuario_rut_numeroField = value
        End Set
    End Property

    Public Property usuario_rut_dv() As String
        Get
            Return Me.usuario_rut_dvField
        End Get
        Set(ByVal value As String)
            Me.usuario_rut_dvField = value
        End Set
    End Property

    ''' <summary>
    ''' No format check is made here; any string is accepted and written as given.
    ''' </summary>
    Public Property usuario_correo() As String
        Get
            Return Me.usuario_correoField
        End Get
        Set(ByVal value As String)
            Me.usuario_correoField = value
        End Set
    End Property

    Public Property usuario_contrato_numero() As String
        Get
            Return Me.usuario_contrato_numeroField
        End Get
        Set(ByVal value As String)
            Me.usuario_contrato_numeroField = value
        End Set
    End Property

    ''' <summary>
    ''' Written as a date only. An unset contract date still produces an element holding the
    ''' earliest Date value, because nothing marks this element optional.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date")> _
    Public Property usuario_contrato_fecha() As Date
        Get
            Return Me.usuario_contrato_fechaField
        End Get
        Set(ByVal value As Date)
            Me.usuario_contrato_fechaField = value
        End Set
    End Property
End Class
End Namespace
