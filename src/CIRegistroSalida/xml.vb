Imports System.Xml.Serialization

Namespace Renvalio.CIRegistroSalida
    ''' <summary>
    ''' The root element is named xml and has no namespace. DataType "integer" types both RUT
    ''' numbers as xs:integer in the schema, but the values are still held and set as strings.
    ''' </summary>
    <XmlType(AnonymousType:=True), XmlRoot([Namespace]:="", IsNullable:=False)> Public Class xml
        <XmlElement(DataType:="integer")> Public Property agente_rut_numero As String
        Public Property agente_rut_dv As agente_rut_dv
        <XmlElement(DataType:="integer")> Public Property usuario_rut_numero As String
        Public Property usuario_rut_dv As usuario_rut_dv
        ''' <summary>
        ''' With XmlElement on an array, each salida is written as a repeated element directly under
        ''' the root, with no wrapping element.
        ''' </summary>
        <XmlElement("salida")> Public Property salida As salida()
    End Class

    <XmlType(AnonymousType:=True), XmlRoot([Namespace]:="", IsNullable:=False)> Public Class salida
        Public Property ubicacion_origen_codigo As String
        ''' <summary>
        ''' Each bulto is likewise repeated directly inside its salida.
        ''' </summary>
        <XmlElement("bulto")> Public Property bulto As bulto()
    End Class

    <XmlType(AnonymousType:=True), XmlRoot([Namespace]:="", IsNullable:=False)> Public Class bulto
        Public Property tipo_bulto_codigo As String
        Public Property cantidad_bulto As String
        Public Property peso_bulto As Decimal
        ''' <summary>
        ''' XmlArrayItem writes an items wrapper holding one item element per string. With
        ''' IsNullable False, null entries are left out rather than written as nil.
        ''' </summary>
        <XmlArrayItem("item", IsNullable:=False)> Public Property items As String()
    End Class

    <XmlType(AnonymousType:=True), XmlRoot([Namespace]:="", IsNullable:=False)> Public Class items
    End Class
End Namespace
