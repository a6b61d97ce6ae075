' Describes the buyer element of the outgoing document for XmlSerializer. It holds an identifier
' with its type, a separate dv value, a name and a nested direccion_comprador object that becomes
' a child element. Properties are written in declaration order, and any String or
' direccion_comprador left as Nothing is omitted rather than written empty.
Namespace Renvalio.clsDocSalidaSva
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038"), _
 System.SerializableAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, Namespace:="http://www.aduana.cl/xml/esquemas/zf/salida/v1"), _
 System.Xml.Serialization.XmlRootAttribute(Namespace:="http://www.aduana.cl/xml/esquemas/zf/salida/v1", IsNullable:=False)> _
Public Class comprador

    Private id_comprador_tipoField As id_comprador_tipo

    Private id_compradorField As String

    Private comprador_rut_dvField As String

    Private comprador_nombreField As String

    ''' <summary>
    ''' Serializes as a nested element. comprador has no constructor that creates it, so it stays
    ''' Nothing, and is left out, until a caller assigns one.
    ''' </summary>
    Private direccion_compradorField As direccion_comprador

    Public Property id_comprador_tipo() As id_comprador_tipo
        Get
            Return Me.id_comprador_tipoField
        End Get
        Set(ByVal value As id_comprador_tipo)
            Me.id_comprador_tipoField = value
        End Set
    End Property

    ''' <summary>
    ''' Kept as String with no integer DataType, so the identifier may contain letters or
    ''' separators.
    ''' </summary>
    Public Property id_comprador() As String
        Get
            Return Me.id_compradorField
        End Get
        Set(ByVal value As String)
            Me.id_compradorField = value
        End Set
    End Property

    Public Property comprador_rut_dv() As String
        Get
            Return Me.comprador_rut_dvField
        End Get
        Set(ByVal value As String)
            Me.comprador_rut_dvField = value
        End Set
    End Property

    Public Property comprador_nombre() As String
        Get
            Return Me.comprador_nombreField
        End Get
        Set(ByVal value As String)
            Me.comprador_nombreField = value
        End Set
    End Property

    Public Property direccion_comprador() As direccion_comprador
        Get
            Return Me.direccion_compradorField
        End Get
        Set(ByVal value As direccion_comprador)
            Me.direccion_compradorField = value
        End Set
    End Property
End Class
End Namespace
