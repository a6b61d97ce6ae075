Imports System.Xml.Serialization

Namespace Renvalio.CIDocSalida
    ''' <summary>
    ''' The root element is &lt;Document&gt; in no namespace. Signers and Content are children, and
    ''' Domain and Type are attributes.
    ''' </summary>
    <XmlType(AnonymousType:=True), XmlRoot([Namespace]:="", IsNullable:=False)> Public Class Document
        Public Property Signers As Signers
        Public Property Content As Content
        ''' <summary>
        ''' The NCName data type restricts Domain to an XML name with no colon or whitespace.
        ''' </summary>
        <XmlAttribute(DataType:="NCName")> Public Property Domain As String
        <XmlAttribute(DataType:="integer")> Public Property Type As String
    End Class

    <XmlType(AnonymousType:=True)> Public Class Signers
        Public Property Signer As Signer
    End Class

    <XmlType(AnonymousType:=True)> Public Class Signer
        Public Property PI As PI
    End Class

    ''' <summary>
    ''' A PI serializes as &lt;PI Type="..."&gt;value&lt;/PI&gt;, with Type as an attribute and
    ''' Value as the element text.
    ''' </summary>
    <XmlType(AnonymousType:=True)> Public Class PI
        <XmlAttribute()> Public Property Type As String
        <XmlText()> Public Property Value As String
    End Class

    <XmlType(AnonymousType:=True)> Public Class Content
        Public Property sve As sve
    End Class

    ''' <summary>
    ''' Only documento is namespace-qualified. Each Signature array entry becomes its own unwrapped
    ''' sibling &lt;Signature&gt; element, so an empty array writes none.
    ''' </summary>
    <XmlType(AnonymousType:=True)> Public Class sve
        <XmlElement([Namespace]:="http://garsaro.cl/sve/doc/salida")> Public Property documento As documento
        Public Property URI As URI
        Public Property TmstFirma As TmstFirma
        <XmlElement("Signature", [Namespace]:="http://www.w3.org/2000/09/xmldsig#")> Public Property Signature As Signature()
    End Class

    <XmlType(AnonymousType:=True, [Namespace]:="http://garsaro.cl/sve/doc/salida")> Public Class documento
        Public Property cabecera As cabecera
        ''' <summary>
        ''' Entries go inside &lt;detalle&gt; as &lt;item&gt; elements. Because the array is
        ''' nullable, a Nothing array still emits &lt;detalle xsi:nil="true"/&gt;.
        ''' </summary>
        <XmlArrayItem("item", IsNullable:=False), XmlArray(IsNullable:=True)> Public Property detalle As item()
        <XmlAttribute()> Public Property ID As String
    End Class

    <XmlType(AnonymousType:=True, [Namespace]:="http://garsaro.cl/sve/doc/salida")> Public Class cabecera
        Public Property procedencia_codigo As String
        Public Property numero_interno_usuario As String
        Public Property glosa As String
        ''' <summary>
        ''' The integer-typed RUT numbers here and below are held as strings and written unchanged.
        ''' </summary>
        <XmlElement(DataType:="integer")> Public Property usuario_rut_numero As String
        Public Property usuario_rut_dv As String
        Public Property destino_codigo As String
        Public Property region_codigo As String
        Public Property pais_destino_codigo As String
        Public Property zona_franca_extension_codigo As String
        Public Property zona_franca_destino_codigo As String
        Public Property avanzada_aduana_codigo As String
        Public Property medio_transporte_codigo As String
        Public Property condicion_venta_codigo As String
        <XmlElement(DataType:="integer")> Public Property comprador_rut_numero As String
        Public Property comprador_rut_dv As String
        Public Property comprador_nombre As String
        Public Property comprador_direccion As String
        Public Property resolucion_aduanera_numero As String
        ''' <summary>
        ''' The date data type writes only the day part, as yyyy-MM-dd. A Date value cannot be
        ''' Nothing, so the element is written only when resolucion_aduanera_fechaSpecified is True,
        ''' and reading sets that flag when the element is present.
        ''' </summary>
        <XmlElement(DataType:="date")> Public Property resolucion_aduanera_fecha As Date
        <XmlIgnore()> Public Property resolucion_aduanera_fechaSpecified As Boolean
        Public Property resolucion_sii_numero As String
        ''' <summary>
        ''' A nullable Date needs no Specified flag: Nothing omits the element, and a value is
        ''' written as a date with no time part.
        ''' </summary>
        <XmlElement(DataType:="date")> Public Property resolucion_sii_fecha As Date?
        Public Property moneda_ingreso_codigo As String
        Public Property moneda_venta_codigo As String
        ''' <summary>
        ''' Omitted when Nothing, and written as the decimal value otherwise.
        ''' </summary>
        Public Property otros_impuestos As Decimal?
        ''' <summary>
        ''' The element is written only if total_ivaSpecified is True. For example, total_iva = 0
        ''' with the flag False produces no element, while the same value with the flag True
        ''' produces &lt;total_iva&gt;0&lt;/total_iva&gt;.
        ''' </summary>
        Public Property total_iva As Decimal
        <XmlIgnore()> Public Property total_ivaSpecified As Boolean
    End Class
End Namespace
