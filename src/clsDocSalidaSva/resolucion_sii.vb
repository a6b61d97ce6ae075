' Pairs a resolution number with its date for documento's resolucion_sii element. The number is
' free text. The date has no Specified flag, so it is always written, even when never set.
Namespace Renvalio.clsDocSalidaSva
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038"), _
 System.SerializableAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, Namespace:="http://www.aduana.cl/xml/esquemas/zf/salida/v1"), _
 System.Xml.Serialization.XmlRootAttribute(Namespace:="http://www.aduana.cl/xml/esquemas/zf/salida/v1", IsNullable:=False)> _
Public Class resolucion_sii

    Private resolucion_sii_numeroField As String

    Private resolucion_sii_fechaField As Date

    Public Property resolucion_sii_numero() As String
        Get
            Return Me.resolucion_sii_numeroField
        End Get
        Set(ByVal value As String)
            Me.resolucion_sii_numeroField = value
        End Set
    End Property

    ''' <summary>
    ''' DataType date keeps only the day when writing, so any time part of the value is dropped.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date")> _
    Public Property resolucion_sii_fecha() As Date
        Get
            Return Me.resolucion_sii_fechaField
        End Get
        Set(ByVal value As Date)
            Me.resolucion_sii_fechaField = value
        End Set
    End Property
End Class
End Namespace
