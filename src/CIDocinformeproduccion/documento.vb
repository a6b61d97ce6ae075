Imports System.Xml.Serialization

Namespace Renvalio.CIDocinformeproduccion
    ''' <summary>
    ''' The root element is &lt;Document&gt; in no namespace. Signers and Content are children,
    ''' while Domain, which must be a colon-free XML name, and Type are attributes.
    ''' </summary>
    <XmlType(AnonymousType:=True), XmlRoot([Namespace]:="", IsNullable:=False)> Public Class Document
        Public Property Signers As Signers
        Public Property Content As Content
        <XmlAttribute(DataType:="NCName")> Public Property Domain As String
        <XmlAttribute(DataType:="integer")> Public Property Type As String
    End Class

    <XmlType(AnonymousType:=True)> Public Class Signers
        Public Property Signer As Signer
    End Class

    <XmlType(AnonymousType:=True)> Public Class Signer
        ''' <summary>
        ''' Signers holds one Signer, which holds one PI, so only a single signer can be
        ''' represented.
        ''' </summary>
        Public Property PI As PI
    End Class

    <XmlType(AnonymousType:=True)> Public Class PI
        <XmlAttribute()> Public Property Type As String
        ''' <summary>
        ''' A PI serializes as &lt;PI Type="..."&gt;value&lt;/PI&gt;.
        ''' </summary>
        <XmlText()> Public Property Value As String
    End Class

    <XmlType(AnonymousType:=True)> Public Class Content
        Public Property sve As sve
    End Class

    <XmlType(AnonymousType:=True)> Public Class sve
        ''' <summary>
        ''' Only documento is qualified with the informeproduccion namespace. Each Signature entry
        ''' is written as an unwrapped sibling &lt;Signature&gt; element.
        ''' </summary>
        <XmlElement([Namespace]:="http://garsaro.cl/sve/doc/informeproduccion")> Public Property documento As documento
        Public Property URI As URI
        Public Property TmstFirma As TmstFirma
        <XmlElement("Signature", [Namespace]:="http://www.w3.org/2000/09/xmldsig#")> Public Property Signature As Signature()
    End Class

    <XmlType(AnonymousType:=True, [Namespace]:="http://garsaro.cl/sve/doc/informeproduccion")> Public Class documento
        Public Property cabecera As cabecera
        ''' <summary>
        ''' Here the detalle entries are named &lt;productos_terminados&gt; and not &lt;item&gt;. A
        ''' Nothing array still writes &lt;detalle xsi:nil="true"/&gt;.
        ''' </summary>
        <XmlArrayItem("productos_terminados", IsNullable:=False), XmlArray(IsNullable:=True)> Public Property detalle As productos_terminados()
        <XmlAttribute()> Public Property ID As String
    End Class

    <XmlType(AnonymousType:=True, [Namespace]:="http://garsaro.cl/sve/doc/informeproduccion")> Public Class cabecera
        Public Property numero_interno_usuario As String
        Public Property glosa As String
        Public Property informacion_adicional As String
        <XmlElement(DataType:="integer")> Public Property usuario_rut_numero As String
        Public Property usuario_rut_dv As String
        Public Property ubicacion_codigo As String
        Public Property moneda_codigo As String
    End Class

    <XmlType(AnonymousType:=True, [Namespace]:="http://garsaro.cl/sve/doc/informeproduccion")> Public Class productos_terminados
        ''' <summary>
        ''' grupo has the schema type integer but is held as a String. The productos and insumos
        ''' arrays below are each wrapped in an element of the same name, with one &lt;producto&gt;
        ''' or &lt;insumo&gt; per entry, and a Nothing array omits its wrapper.
        ''' </summary>
        <XmlElement(DataType:="integer")> Public Property grupo As String
        <XmlArrayItem("producto", IsNullable:=False)> Public Property productos As producto()
        <XmlArrayItem("insumo", IsNullable:=False)> Public Property insumos As insumo()
    End Class

    <XmlType(AnonymousType:=True, [Namespace]:="http://garsaro.cl/sve/doc/informeproduccion")> Public Class producto
        <XmlElement(DataType:="integer")> Public Property nro_item As String
        Public Property codigo_arancelario As String
        Public Property unidad_medida_codigo As String
        ''' <summary>
        ''' This and the other two Specified pairs below have three states. If the flag is False the
        ''' element is omitted. If the flag is True and the value is Nothing, &lt;unidades_set
        ''' xsi:nil="true"/&gt; is written. If the flag is True and the value is 2.5,
        ''' &lt;unidades_set&gt;2.5&lt;/unidades_set&gt; is written.
        ''' </summary>
        <XmlElement(IsNullable:=True)> Public Property unidades_set As Decimal?
        <XmlIgnore()> Public Property unidades_setSpecified As Boolean
        ''' <summary>
        ''' cantidad has no Specified flag and is not nullable, so it is always written, as 0 if
        ''' unset.
        ''' </summary>
        Public Property cantidad As Decimal
        <XmlElement(IsNullable:=True)> Public Property total_valor_cif As Decimal?
        <XmlIgnore()> Public Property total_valor_cifSpecified As Boolean
        <XmlElement(IsNullable:=True)> Public Property total_valor_ingreso As Decimal?
        <XmlIgnore()> Public Property total_valor_ingresoSpecified As Boolean
        ''' <summary>
        ''' Descriptor code and value pairs are wrapped in &lt;descriptores&gt;, and a Nothing array
        ''' leaves the wrapper out.
        ''' </summary>
        <XmlArrayItem("descriptor", IsNullable:=False)> Public Property descriptores As descriptor()
    End Class

    <XmlType(AnonymousType:=True, [Namespace]:="http://garsaro.cl/sve/doc/informeproduccion")> Public Class descriptor
        Public Property descriptor_codigo As String
        Public Property descriptor_valor As String
    End Class

    <XmlType(AnonymousType:=True, [Namespace]:="http://garsaro.cl/sve/doc/informeproduccion")> Public Class insumo
        ''' <summary>
        ''' An input is identified only by its inventory code and quantity, and cantidad is always
        ''' written.
        ''' </summary>
        Public Property item_inventario_codigo As String
        Public Property cantidad As Decimal
    End Class
End Namespace
