' Holds the buyer's address as five String values that comprador nests as its direccion_comprador
' element. The street, number and apartment are free text, while the two codes are typed integer
' in the XML but stored as String. Any value left as Nothing is omitted, and elements follow
' declaration order.
Namespace Renvalio.clsDocSalidaSva
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038"), _
 System.SerializableAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, Namespace:="http://www.aduana.cl/xml/esquemas/zf/salida/v1"), _
 System.Xml.Serialization.XmlRootAttribute(Namespace:="http://www.aduana.cl/xml/esquemas/zf/salida/v1", IsNullable:=False)> _
Public Class direccion_comprador

    Private comprador_direccion_calleField As String

    Private comprador_direccion_numeroField As String

    ''' <summary>
    ''' Free text like the street number, so values that mix letters and digits are accepted.
    ''' </summary>
    Private comprador_departamento_numeroField As String

    Private comprador_comuna_codigoField As String

    Private comprador_pais_codigoField As String

    Public Property comprador_direccion_calle() As String
        Get
            Return Me.comprador_direccion_calleField
        End Get
        Set(ByVal value As String)
            Me.comprador_direccion_calleField = value
        End Set
    End Property

    Public Property comprador_direccion_numero() As String
        Get
            Return Me.comprador_direccion_numeroField
        End Get
        Set(ByVal value As String)
            Me.comprador_direccion_numeroField = value
        End Set
    End Property

    Public Property comprador_departamento_numero() As String
        Get
            Return Me.comprador_departamento_numeroField
        End Get
        Set(ByVal value As String)
            Me.comprador_departamento_numeroField = value
        End Set
    End Property

    ''' <summary>
    ''' Typed integer in the XML but stored as String, so only an integer's text belongs here; the
    ''' same holds for comprador_pais_codigo.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer")> _
    Public Property comprador_comuna_codigo() As String
        Get
            Return Me.comprador_comuna_codigoField
        End Get
        Set(ByVal value As String)
            Me.comprador_comuna_codigoField = value
        End Set
    End Property

    ''' <summary>
    ''' If left as Nothing, the country element is omitted instead of being written as an empty
    ''' integer.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer")> _
    Public Property comprador_pais_codigo() As String
        Get
            Return Me.comprador_pais_codigoField
        End Get
        Set(ByVal value As String)
            Me.comprador_pais_codigoField = value
        End Set
    End Property
End Class
End Namespace
