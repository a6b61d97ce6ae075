Imports System.Xml.Serialization

Namespace Renvalio.CIRegistro
    ''' <summary>
    ''' The root element is &lt;xml&gt; in no namespace. The documentos string array becomes a
    ''' &lt;documentos&gt; wrapper holding one &lt;codigo_aduanero_documento&gt; per string.
    ''' </summary>
    <XmlType(AnonymousType:=True), XmlRoot([Namespace]:="", IsNullable:=False)> Public Class xml
        <XmlElement(DataType:="integer")> Public Property usuario_rut_numero As String
        Public Property usuario_rut_dv As usuario_rut_dv
        <XmlArrayItem("codigo_aduanero_documento", IsNullable:=False)> Public Property documentos As String()
    End Class

    ''' <summary>
    ''' Produces the same element names, but as a root &lt;documentos&gt; with the codes flattened
    ''' directly beneath it.
    ''' </summary>
    <XmlType(AnonymousType:=True), XmlRoot([Namespace]:="", IsNullable:=False)> Public Class documentos
        <XmlElement("codigo_aduanero_documento")> Public Property codigo_aduanero_documento As String()
    End Class
End Namespace
