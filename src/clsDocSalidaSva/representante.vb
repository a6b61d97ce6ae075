' Holds one entry of documento's representantes array, giving a representative's type, code, a
' numeric rut with a separate dv, and a name. All five values are strings, but only
' representante_rut is typed integer in the XML; the others are free text. Values left as Nothing
' are omitted, and elements follow declaration order.
Namespace Renvalio.clsDocSalidaSva
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038"), _
 System.SerializableAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, Namespace:="http://www.aduana.cl/xml/esquemas/zf/salida/v1"), _
 System.Xml.Serialization.XmlRootAttribute(Namespace:="http://www.aduana.cl/xml/esquemas/zf/salida/v1", IsNullable:=False)> _
Public Class representante

    Private representante_tipoField As String

    Private representante_codigoField As String

    Private representante_rutField As String

    Private representante_rut_dvField As String

    Private representante_nombreField As String

    ''' <summary>
    ''' Stored as free text, so no list of allowed codes is enforced here.
    ''' </summary>
    Public Property representante_tipo() As String
        Get
            Return Me.representante_tipoField
        End Get
        Set(ByVal value As String)
            Me.representante_tipoField = value
        End Set
    End Property

    Public Property representante_codigo() As String
        Get
            Return Me.representante_codigoField
        End Get
        Set(ByVal value As String)
            Me.representante_codigoField = value
        End Set
    End Property

    ''' <summary>
    ''' Only this field carries the integer type, which is why the digits and the dv are kept apart:
    ''' representante_rut_dv is free text and can hold a letter.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer")> _
    Public Property representante_rut() As String
        Get
            Return Me.representante_rutField
        End Get
        Set(ByVal value As String)
            Me.representante_rutField = value
        End Set
    End Property

    Public Property representante_rut_dv() As String
        Get
            Return Me.representante_rut_dvField
        End Get
        Set(ByVal value As String)
            Me.representante_rut_dvField = value
        End Set
    End Property

    Public Property representante_nombre() As String
        Get
            Return Me.representante_nombreField
        End Get
        Set(ByVal value As String)
            Me.representante_nombreField = value
        End Set
    End Property

End Class
End Namespace
