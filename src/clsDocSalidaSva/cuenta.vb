' Holds one entry of documento's cuentas list, pairing a count with a Decimal total; documento
' writes each instance as a cuenta element inside a cuentas wrapper.
Namespace Renvalio.clsDocSalidaSva
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038"), _
 System.SerializableAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, Namespace:="http://www.aduana.cl/xml/esquemas/zf/salida/v1"), _
 System.Xml.Serialization.XmlRootAttribute(Namespace:="http://www.aduana.cl/xml/esquemas/zf/salida/v1", IsNullable:=False)> _
Public Class cuenta

    Private cuenta_numero_totalField As String

    Private cuenta_valor_totalField As Decimal

    ''' <summary>
    ''' The count is typed integer in the XML but stored as String, so it must hold digits only.
    ''' cuenta_valor_total has no Specified flag and is written even when it is zero.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer")> _
    Public Property cuenta_numero_total() As String
        Get
            Return Me.cuenta_numero_totalField
        End Get
        Set(ByVal value As String)
            Me.cuenta_numero_totalField = value
        End Set
    End Property

    Public Property cuenta_valor_total() As Decimal
        Get
            Return Me.cuenta_valor_totalField
        End Get
        Set(ByVal value As Decimal)
            Me.cuenta_valor_totalField = value
        End Set
    End Property
End Class
End Namespace
