' Maps the cabecera element of the outgoing document for XmlSerializer, with each private field
' backing one public property. The serializer writes these properties as child elements in
' declaration order, so moving a property changes the element order in the output. Some numeric
' and date elements are optional; each is paired with a Boolean *Specified flag that the
' serializer reads to decide whether to write it, and the flag itself never appears in the XML.
' Codes that the XML types as integers are stored as String, and Long values without a flag are
' written every time, even at their default.
Namespace Renvalio.clsDocSalidaSva
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038"), _
 System.SerializableAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, Namespace:="http://www.aduana.cl/xml/esquemas/zf/salida/v1"), _
 System.Xml.Serialization.XmlRootAttribute(Namespace:="http://www.aduana.cl/xml/esquemas/zf/salida/v1", IsNullable:=False)> _
Public Class cabecera

    Private tipo_documento_codigoField As tipo_documento_codigo

    ''' <summary>
    ''' Paired with legalizacion_numeroFieldSpecified; a number stored here stays out of the XML
    ''' unless that flag is True.
    ''' </summary>
    Private legalizacion_numeroField As Long

    Private legalizacion_numeroFieldSpecified As Boolean

    Private fecha_legalizacionField As Date

    Private fecha_legalizacionFieldSpecified As Boolean

    Private numero_interno_usuarioField As String

    Private tipo_operacion_codigoField As Long

    Private procedencia_codigoField As String

    Private destino_mercancia_codigoField As String

    Private numero_resol_ingreso_documentalField As String

    Private fecha_resol_ingreso_documentalField As Date

    Private fecha_resol_ingreso_documentalFieldSpecified As Boolean

    Private origen_aduana_codigoField As Long

    Private origen_zona_franca_codigoField As String

    Private pais_destino_codigoField As String

    Private zona_franca_extension_codigoField As String

    Private presentacion_zona_franca_codigoField As String

    Private presentacion_aduana_codigoField As Long

    Private presentacion_aduana_codigoFieldSpecified As Boolean

    Private presentacion_punto_control_codigoField As String

    Private medio_transporte_codigoField As String

    Private plazo_salida_temporalField As String

    Public Property tipo_documento_codigo() As tipo_documento_codigo
        Get
            Return Me.tipo_documento_codigoField
        End Get
        Set(ByVal value As tipo_documento_codigo)
            Me.tipo_documento_codigoField = value
        End Set
    End Property

    Public Property legalizacion_numero() As Long
        Get
            Return Me.legalizacion_numeroField
        End Get
        Set(ByVal value As Long)
            Me.legalizacion_numeroField = value
        End Set
    End Property

    ''' <summary>
    ''' XmlSerializer reads this flag when writing: False drops the legalizacion_numero element even
    ''' after a number was assigned. When reading, it becomes True only if the element was present.
    ''' XmlIgnore keeps the flag out of the XML.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property legalizacion_numeroSpecified() As Boolean
        Get
            Return Me.legalizacion_numeroFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.legalizacion_numeroFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Unlike fecha_resol_ingreso_documental, this Date has no date DataType, so it is written as a
    ''' full date-time that keeps its time part, not just the day.
    ''' </summary>
    Public Property fecha_legalizacion() As Date
        Get
            Return Me.fecha_legalizacionField
        End Get
        Set(ByVal value As Date)
            Me.fecha_legalizacionField = value
        End Set
    End Property

    ''' <summary>
    ''' Same pattern as legalizacion_numeroSpecified: set it True together with fecha_legalizacion,
    ''' or the date is left out.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property fecha_legalizacionSpecified() As Boolean
        Get
            Return Me.fecha_legalizacionFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.fecha_legalizacionFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' String elements such as this one are skipped when Nothing, so an unset value produces no
    ''' element at all rather than an empty one.
    ''' </summary>
    Public Property numero_interno_usuario() As String
        Get
            Return Me.numero_interno_usuarioField
        End Get
        Set(ByVal value As String)
            Me.numero_interno_usuarioField = value
        End Set
    End Property

    ''' <summary>
    ''' No Specified flag goes with this Long, so it is always written, and a header that never sets
    ''' it sends 0.
    ''' </summary>
    Public Property tipo_operacion_codigo() As Long
        Get
            Return Me.tipo_operacion_codigoField
        End Get
        Set(ByVal value As Long)
            Me.tipo_operacion_codigoField = value
        End Set
    End Property

    Public Property procedencia_codigo() As String
        Get
            Return Me.procedencia_codigoField
        End Get
        Set(ByVal value As String)
            Me.procedencia_codigoField = value
        End Set
    End Property

    Public Property destino_mercancia_codigo() As String
        Get
            Return Me.destino_mercancia_codigoField
        End Get
        Set(ByVal value As String)
            Me.destino_mercancia_codigoField = value
        End Set
    End Property

    Public Property numero_resol_ingreso_documental() As String
        Get
            Return Me.numero_resol_ingreso_documentalField
        End Get
        Set(ByVal value As String)
            Me.numero_resol_ingreso_documentalField = value
        End Set
    End Property

    ''' <summary>
    ''' DataType date makes the serializer write only the calendar day, so the time part of the
    ''' stored Date is dropped; a value set to an afternoon time reads back at midnight.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date")> _
    Public Property fecha_resol_ingreso_documental() As Date
        Get
            Return Me.fecha_resol_ingreso_documentalField
        End Get
        Set(ByVal value As Date)
            Me.fecha_resol_ingreso_documentalField = value
        End Set
    End Property

    ''' <summary>
    ''' Controls fecha_resol_ingreso_documental the same way the other Specified flags control their
    ''' elements.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property fecha_resol_ingreso_documentalSpecified() As Boolean
        Get
            Return Me.fecha_resol_ingreso_documentalFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.fecha_resol_ingreso_documentalFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Like tipo_operacion_codigo, this Long is always written and shows 0 when never set.
    ''' </summary>
    Public Property origen_aduana_codigo() As Long
        Get
            Return Me.origen_aduana_codigoField
        End Get
        Set(ByVal value As Long)
            Me.origen_aduana_codigoField = value
        End Set
    End Property

    Public Property origen_zona_franca_codigo() As String
        Get
            Return Me.origen_zona_franca_codigoField
        End Get
        Set(ByVal value As String)
            Me.origen_zona_franca_codigoField = value
        End Set
    End Property

    ''' <summary>
    ''' Stored as String although the element is typed integer in the XML, so the property accepts
    ''' any text and callers must limit it to an integer's digits.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer")> _
    Public Property pais_destino_codigo() As String
        Get
            Return Me.pais_destino_codigoField
        End Get
        Set(ByVal value As String)
            Me.pais_destino_codigoField = value
        End Set
    End Property

    Public Property zona_franca_extension_codigo() As String
        Get
            Return Me.zona_franca_extension_codigoField
        End Get
        Set(ByVal value As String)
            Me.zona_franca_extension_codigoField = value
        End Set
    End Property

    Public Property presentacion_zona_franca_codigo() As String
        Get
            Return Me.presentacion_zona_franca_codigoField
        End Get
        Set(ByVal value As String)
            Me.presentacion_zona_franca_codigoField = value
        End Set
    End Property

    ''' <summary>
    ''' Optional, unlike origen_aduana_codigo: it is written only when
    ''' presentacion_aduana_codigoSpecified is True.
    ''' </summary>
    Public Property presentacion_aduana_codigo() As Long
        Get
            Return Me.presentacion_aduana_codigoField
        End Get
        Set(ByVal value As Long)
            Me.presentacion_aduana_codigoField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property presentacion_aduana_codigoSpecified() As Boolean
        Get
            Return Me.presentacion_aduana_codigoFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.presentacion_aduana_codigoFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Same integer-as-String rule as pais_destino_codigo.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer")> _
    Public Property presentacion_punto_control_codigo() As String
        Get
            Return Me.presentacion_punto_control_codigoField
        End Get
        Set(ByVal value As String)
            Me.presentacion_punto_control_codigoField = value
        End Set
    End Property

    ''' <summary>
    ''' Same integer-as-String rule; Nothing omits the element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer")> _
    Public Property medio_transporte_codigo() As String
        Get
            Return Me.medio_transporte_codigoField
        End Get
        Set(ByVal value As String)
            Me.medio_transporte_codigoField = value
        End Set
    End Property

    ''' <summary>
    ''' Also an integer-typed String, and the last element written in cabecera.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer")> _
    Public Property plazo_salida_temporal() As String
        Get
            Return Me.plazo_salida_temporalField
        End Get
        Set(ByVal value As String)
            Me.plazo_salida_temporalField = value
        End Set
    End Property
End Class
End Namespace
