Imports System.Xml.Serialization

Namespace Renvalio.Clasetraspaso
    ''' <summary>
    ''' The root element is documento with no namespace. It holds the header first, then the detalle
    ''' lines, in property order.
    ''' </summary>
    <XmlType(AnonymousType:=True), XmlRoot([Namespace]:="", IsNullable:=False)> Public Class documento
        Public Property encabezado As documentoEncabezado
        ''' <summary>
        ''' The lines are written as a detalle wrapper with one item element per entry. Null entries
        ''' are left out.
        ''' </summary>
        <XmlArrayItem("item", IsNullable:=False)> Public Property detalle As documentoItem()
    End Class

    <XmlType(AnonymousType:=True)> Public Class documentoEncabezado
        Public Property numero_visacion As Integer
        ''' <summary>
        ''' fecha_visacion is a string, so the serializer writes the date text exactly as it was
        ''' set, with no formatting.
        ''' </summary>
        Public Property fecha_visacion As String
        Public Property vendedor_rut_numero As String
        Public Property vendedor_rut_dv As String
        Public Property vendedor_direccion As String
        Public Property ubicacion_destino_codigo As String
    End Class

    <XmlType(AnonymousType:=True)> Public Class documentoItem
        Public Property nro_item As Integer
        ''' <summary>
        ''' As a UInteger, the tariff code cannot be negative.
        ''' </summary>
        Public Property arancel_codigo As UInteger
        Public Property unidad_medida_codigo As Integer
        Public Property unidad_medida_sigla As String
        Public Property unidades_set As Decimal
        Public Property cantidad As Decimal
        Public Property valor_ingreso_unitario As Decimal
        Public Property valor_cif_unitario As Decimal
        Public Property valor_venta_unitario As Decimal
        ''' <summary>
        ''' The descriptor type comes from the ClaseEDocingreso namespace. Each descriptor is
        ''' written inside a descriptores wrapper, and a null array leaves the wrapper out.
        ''' </summary>
        <XmlArrayItem("descriptor", IsNullable:=False)> Public Property descriptores As ClaseEDocingreso.documentoItemDescriptor()
    End Class
End Namespace
