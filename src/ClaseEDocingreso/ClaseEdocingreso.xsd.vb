' Maps an XML document whose root is an unqualified documento element onto plain classes that
' XmlSerializer reads and writes; the classes only store values and have no logic of their own.
' The root holds a header, a signer block, four repeated lists under wrapper elements, and an ID
' attribute. Each nested class mirrors one anonymous schema type and is reached through the root.
' The header does not use fixed properties: it keeps its fields as an Object array paired with a
' parallel array of choice values, and that second array supplies each element's name and
' position.
Imports System.Xml.Serialization

Namespace Renvalio.ClaseEDocingreso
''' <summary>
''' Root type, used with New XmlSerializer(GetType(documento)). The empty namespace makes the
''' documento element unqualified, and IsNullable false means a Nothing root is not written as an
''' xsi:nil element.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
 System.Xml.Serialization.XmlRootAttribute([Namespace]:="", IsNullable:=false)>  _
Public Class documento
    
    ''' <summary>
    ''' When this is Nothing the cabecera element is left out on write, and it stays Nothing if the
    ''' input has no cabecera.
    ''' </summary>
    Private cabeceraField As documentoCabecera
    
    Private firmantesField As documentoFirmantes
    
    ''' <summary>
    ''' Backing arrays for the four lists. Each stays Nothing when its wrapper element is absent on
    ''' read, and an empty array writes an empty wrapper element.
    ''' </summary>
    Private documentos_adjuntosField() As documentoDocumento_adjunto
    
    Private bultosField() As documentoBulto
    
    Private contenedoresField() As documentoContenedor
    
    Private detalleField() As documentoItem
    
    ''' <summary>
    ''' Kept as a raw string, so nothing here parses ID or checks its format or uniqueness.
    ''' </summary>
    Private idField As String
    
    Public Property cabecera() As documentoCabecera
        Get
            Return Me.cabeceraField
        End Get
        Set
            Me.cabeceraField = value
        End Set
    End Property
    
    Public Property firmantes() As documentoFirmantes
        Get
            Return Me.firmantesField
        End Get
        Set
            Me.firmantesField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Written as a documentos_adjuntos wrapper holding one documento_adjunto child per entry.
    ''' IsNullable false means Nothing entries are skipped instead of being written as xsi:nil.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("documento_adjunto", IsNullable:=false)>  _
    Public Property documentos_adjuntos() As documentoDocumento_adjunto()
        Get
            Return Me.documentos_adjuntosField
        End Get
        Set
            Me.documentos_adjuntosField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Same wrapper pattern: each bulto child under bultos becomes one documentoBulto, kept in
    ''' document order.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("bulto", IsNullable:=false)>  _
    Public Property bultos() As documentoBulto()
        Get
            Return Me.bultosField
        End Get
        Set
            Me.bultosField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Each contenedor child under contenedores fills one entry. The XML must use the item name
    ''' given here, not the class name.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("contenedor", IsNullable:=false)>  _
    Public Property contenedores() As documentoContenedor()
        Get
            Return Me.contenedoresField
        End Get
        Set
            Me.contenedoresField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Each item element under detalle fills this array in document order.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)>  _
    Public Property detalle() As documentoItem()
        Get
            Return Me.detalleField
        End Get
        Set
            Me.detalleField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Serialized as an ID attribute on the root instead of a child element. Nothing omits the
    ''' attribute, and because matching is case-sensitive, an attribute spelled id would not bind.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property ID() As String
        Get
            Return Me.idField
        End Get
        Set
            Me.idField = value
        End Set
    End Property
End Class

''' <summary>
''' Header whose contents are a free sequence of named values rather than fixed properties. Each
''' value is linked to its element name by position through ItemsElementName.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true)>  _
Public Class documentoCabecera
    
    ''' <summary>
    ''' Values in document order. Each entry's runtime type must match the type declared for its
    ''' element name, or serialization fails. For example, total_cif needs a Decimal and
    ''' empresa_rut_numero needs a UInteger.
    ''' </summary>
    Private itemsField() As Object
    
    ''' <summary>
    ''' Parallel to Items: entry i names the element written for Items(i). Both arrays must have the
    ''' same length, and they must be kept in step whenever entries are added or removed.
    ''' </summary>
    Private itemsElementNameField() As ItemsChoiceType
    
    ''' <summary>
    ''' Several names share one CLR type (String, Decimal, Object), so the type alone cannot choose
    ''' the element name; XmlChoiceIdentifier makes the serializer take the name from
    ''' ItemsElementName. Date entries use DataType date, so any time part is dropped. IsNullable
    ''' Object entries are written as xsi:nil when Nothing, and without xsi:type they are read back
    ''' as raw XML nodes. Element names must match exactly, including the accented ubicación_nombre.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("usuario_contrato_fecha", GetType(Date), DataType:="date"),  _
     System.Xml.Serialization.XmlElementAttribute("garantia_monto_autorizado", GetType(Object), IsNullable:=true),  _
     System.Xml.Serialization.XmlElementAttribute("fecha_visacion", GetType(String)),  _
     System.Xml.Serialization.XmlElementAttribute("estado_nombre", GetType(String)),  _
     System.Xml.Serialization.XmlElementAttribute("estado_codigo", GetType(String)),  _
     System.Xml.Serialization.XmlElementAttribute("empresa_rut_numero", GetType(UInteger)),  _
     System.Xml.Serialization.XmlElementAttribute("empresa_rut_dv", GetType(Byte)),  _
     System.Xml.Serialization.XmlElementAttribute("contrato_deposito_fecha", GetType(Date), DataType:="date"),  _
     System.Xml.Serialization.XmlElementAttribute("clausula", GetType(String)),  _
     System.Xml.Serialization.XmlElementAttribute("anio_visacion", GetType(UShort)),  _
     System.Xml.Serialization.XmlElementAttribute("almacenista", GetType(Object), IsNullable:=true),  _
     System.Xml.Serialization.XmlElementAttribute("aduana_nombre", GetType(String)),  _
     System.Xml.Serialization.XmlElementAttribute("aduana_codigo", GetType(Byte)),  _
     System.Xml.Serialization.XmlElementAttribute("numero_atencion", GetType(ULong)),  _
     System.Xml.Serialization.XmlElementAttribute("garantia_numero", GetType(Object), IsNullable:=true),  _
     System.Xml.Serialization.XmlElementAttribute("ubicacion_zona_primaria", GetType(Object), IsNullable:=true),  _
     System.Xml.Serialization.XmlElementAttribute("ubicacion_codigo", GetType(String)),  _
     System.Xml.Serialization.XmlElementAttribute("transbordo_nacional", GetType(String)),  _
     System.Xml.Serialization.XmlElementAttribute("transbordo_extranjero", GetType(String)),  _
     System.Xml.Serialization.XmlElementAttribute("total_ingreso", GetType(Decimal)),  _
     System.Xml.Serialization.XmlElementAttribute("total_cif", GetType(Decimal)),  _
     System.Xml.Serialization.XmlChoiceIdentifierAttribute("ItemsElementName"),  _
     System.Xml.Serialization.XmlElementAttribute("zona_franca_extension_nombre", GetType(Object), IsNullable:=true),  _
     System.Xml.Serialization.XmlElementAttribute("tipo_tramite_nombre", GetType(String)),  _
     System.Xml.Serialization.XmlElementAttribute("zona_franca_extension_codigo", GetType(Object), IsNullable:=true),  _
     System.Xml.Serialization.XmlElementAttribute("zona_exportacion_nombre", GetType(Object), IsNullable:=true),  _
     System.Xml.Serialization.XmlElementAttribute("zona_exportacion_codigo", GetType(Object), IsNullable:=true),  _
     System.Xml.Serialization.XmlElementAttribute("version_documento", GetType(Byte)),  _
     System.Xml.Serialization.XmlElementAttribute("valor_seguro", GetType(Decimal)),  _
     System.Xml.Serialization.XmlElementAttribute("valor_fob", GetType(Decimal)),  _
     System.Xml.Serialization.XmlElementAttribute("valor_flete", GetType(Decimal)),  _
     System.Xml.Serialization.XmlElementAttribute("valor_cif", GetType(Decimal)),  _
     System.Xml.Serialization.XmlElementAttribute("usuario_rut_numero", GetType(UInteger)),  _
     System.Xml.Serialization.XmlElementAttribute("usuario_rut_dv", GetType(Byte)),  _
     System.Xml.Serialization.XmlElementAttribute("tipo_tramite_codigo", GetType(String)),  _
     System.Xml.Serialization.XmlElementAttribute("tipo_documento", GetType(Byte)),  _
     System.Xml.Serialization.XmlElementAttribute("region_nombre", GetType(String), IsNullable:=true),  _
     System.Xml.Serialization.XmlElementAttribute("region_codigo", GetType(Object), IsNullable:=true),  _
     System.Xml.Serialization.XmlElementAttribute("puerto_embarque_nombre", GetType(String)),  _
     System.Xml.Serialization.XmlElementAttribute("puerto_embarque_codigo", GetType(UShort)),  _
     System.Xml.Serialization.XmlElementAttribute("procedencia_nombre", GetType(String)),  _
     System.Xml.Serialization.XmlElementAttribute("procedencia_codigo", GetType(String)),  _
     System.Xml.Serialization.XmlElementAttribute("paridad_aduanera", GetType(Decimal)),  _
     System.Xml.Serialization.XmlElementAttribute("pais_origen_nombre", GetType(String)),  _
     System.Xml.Serialization.XmlElementAttribute("pais_origen_codigo", GetType(UShort)),  _
     System.Xml.Serialization.XmlElementAttribute("pais_nombre", GetType(String)),  _
     System.Xml.Serialization.XmlElementAttribute("pais_codigo", GetType(Byte)),  _
     System.Xml.Serialization.XmlElementAttribute("otra_zona_franca_nombre", GetType(Object), IsNullable:=true),  _
     System.Xml.Serialization.XmlElementAttribute("otra_zona_franca_codigo", GetType(Object), IsNullable:=true),  _
     System.Xml.Serialization.XmlElementAttribute("numero_visacion", GetType(Byte)),  _
     System.Xml.Serialization.XmlElementAttribute("numero_provisorio", GetType(ULong)),  _
     System.Xml.Serialization.XmlElementAttribute("numero_interno_usuario", GetType(UShort)),  _
     System.Xml.Serialization.XmlElementAttribute("monto_operacion", GetType(Decimal)),  _
     System.Xml.Serialization.XmlElementAttribute("usuario_contrato_numero", GetType(UShort)),  _
     System.Xml.Serialization.XmlElementAttribute("moneda_nombre", GetType(String)),  _
     System.Xml.Serialization.XmlElementAttribute("moneda_codigo", GetType(Byte)),  _
     System.Xml.Serialization.XmlElementAttribute("medio_transporte_nombre", GetType(String)),  _
     System.Xml.Serialization.XmlElementAttribute("medio_transporte_codigo", GetType(Byte)),  _
     System.Xml.Serialization.XmlElementAttribute("localidad_nombre", GetType(String)),  _
     System.Xml.Serialization.XmlElementAttribute("localidad_codigo", GetType(String)),  _
     System.Xml.Serialization.XmlElementAttribute("moneda_simbolo", GetType(String)),  _
     System.Xml.Serialization.XmlElementAttribute("ubicación_nombre", GetType(String)),  _
     System.Xml.Serialization.XmlElementAttribute("informacion_adicional", GetType(String)),  _
     System.Xml.Serialization.XmlElementAttribute("glosa", GetType(String)),  _
     System.Xml.Serialization.XmlElementAttribute("usuario_razon_social", GetType(String)),  _
     System.Xml.Serialization.XmlElementAttribute("garantia_tipo", GetType(Object), IsNullable:=true),  _
     System.Xml.Serialization.XmlElementAttribute("usuario_direccion", GetType(String))>  _
    Public Property Items() As Object()
        Get
            Return Me.itemsField
        End Get
        Set
            ' Example: to write total_cif 150.25 and then estado_codigo AB, set Items to {150.25D,
            ' "AB"} and ItemsElementName to the two matching ItemsChoiceType values in the same
            ' order. The output is <total_cif>150.25</total_cif><estado_codigo>AB</estado_codigo>.
            Me.itemsField = value
        End Set
    End Property
    
    ''' <summary>
    ''' XmlIgnore keeps this array out of the XML. The serializer reads it to name Items entries on
    ''' write, and fills it from the element names it meets on read.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("ItemsElementName"),  _
     System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ItemsElementName() As ItemsChoiceType()
        Get
            Return Me.itemsElementNameField
        End Get
        Set
            Me.itemsElementNameField = value
        End Set
    End Property
End Class

''' <summary>
''' Wrapper for the signer block. It holds a single firmante child, so this model carries one signer
''' per document.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true)>  _
Public Class documentoFirmantes
    
    ''' <summary>
    ''' Nothing omits the firmante element on write, and it stays Nothing when the input lacks one.
    ''' </summary>
    Private firmanteField As documentoFirmantesFirmante
    
    Public Property firmante() As documentoFirmantesFirmante
        Get
            Return Me.firmanteField
        End Get
        Set
            Me.firmanteField = value
        End Set
    End Property
End Class

''' <summary>
''' Signer details as fixed child elements. The rut value is split into firmante_rut_numero and
''' firmante_rut_dv.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true)>  _
Public Class documentoFirmantesFirmante
    
    Private firmante_tipoField As String
    
    ''' <summary>
    ''' Value-type fields are always written, so an unset number goes out as 0, and a missing
    ''' element on read also leaves 0. Negative text in firmante_rut_numero, or firmante_rut_dv text
    ''' outside 0–255, makes deserialization throw.
    ''' </summary>
    Private firmante_rut_numeroField As UInteger
    
    Private firmante_rut_dvField As Byte
    
    ''' <summary>
    ''' Object-typed without IsNullable: Nothing drops the element entirely. On read the content
    ''' arrives as raw XML nodes unless the element carries xsi:type.
    ''' </summary>
    Private firmante_nombreField As Object
    
    Private firmante_codigoField As Object
    
    Public Property firmante_tipo() As String
        Get
            Return Me.firmante_tipoField
        End Get
        Set
            Me.firmante_tipoField = value
        End Set
    End Property
    
    Public Property firmante_rut_numero() As UInteger
        Get
            Return Me.firmante_rut_numeroField
        End Get
        Set
            Me.firmante_rut_numeroField = value
        End Set
    End Property
    
    Public Property firmante_rut_dv() As Byte
        Get
            Return Me.firmante_rut_dvField
        End Get
        Set
            Me.firmante_rut_dvField = value
        End Set
    End Property
    
    Public Property firmante_nombre() As Object
        Get
            Return Me.firmante_nombreField
        End Get
        Set
            Me.firmante_nombreField = value
        End Set
    End Property
    
    Public Property firmante_codigo() As Object
        Get
            Return Me.firmante_codigoField
        End Get
        Set
            Me.firmante_codigoField = value
        End Set
    End Property
End Class

''' <summary>
''' One attached document reference. The last four Object fields accept xsi:nil; they are the only
''' nullable ones in this class.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true)>  _
Public Class documentoDocumento_adjunto
    
    Private tipo_codigoField As String
    
    Private tipo_nombreField As String
    
    ''' <summary>
    ''' Holds values from 0 to UInteger.MaxValue; an absent element on read leaves 0.
    ''' </summary>
    Private numero_documentoField As UInteger
    
    Private fecha_documentoField As Date
    
    Private emisorField As String
    
    Private aduana_origen_codigoField As Object
    
    Private aduana_origen_nombreField As Object
    
    Private rut_numeroField As Object
    
    Private rut_dvField As Object
    
    Public Property tipo_codigo() As String
        Get
            Return Me.tipo_codigoField
        End Get
        Set
            Me.tipo_codigoField = value
        End Set
    End Property
    
    Public Property tipo_nombre() As String
        Get
            Return Me.tipo_nombreField
        End Get
        Set
            Me.tipo_nombreField = value
        End Set
    End Property
    
    Public Property numero_documento() As UInteger
        Get
            Return Me.numero_documentoField
        End Get
        Set
            Me.numero_documentoField = value
        End Set
    End Property
    
    ''' <summary>
    ''' DataType date writes only the year-month-day form, so any time part is lost on a round trip.
    ''' An absent element leaves Date.MinValue.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date")>  _
    Public Property fecha_documento() As Date
        Get
            Return Me.fecha_documentoField
        End Get
        Set
            Me.fecha_documentoField = value
        End Set
    End Property
    
    Public Property emisor() As String
        Get
            Return Me.emisorField
        End Get
        Set
            Me.emisorField = value
        End Set
    End Property
    
    ''' <summary>
    ''' With IsNullable true, Nothing produces an element marked xsi:nil rather than no element at
    ''' all. The next three properties behave the same way.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property aduana_origen_codigo() As Object
        Get
            Return Me.aduana_origen_codigoField
        End Get
        Set
            Me.aduana_origen_codigoField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property aduana_origen_nombre() As Object
        Get
            Return Me.aduana_origen_nombreField
        End Get
        Set
            Me.aduana_origen_nombreField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property rut_numero() As Object
        Get
            Return Me.rut_numeroField
        End Get
        Set
            Me.rut_numeroField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property rut_dv() As Object
        Get
            Return Me.rut_dvField
        End Get
        Set
            Me.rut_dvField = value
        End Set
    End Property
End Class

''' <summary>
''' One package entry from the bultos list. All five values are plain elements with no nullability
''' marker, so each is written even when unset.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true)>  _
Public Class documentoBulto
    
    Private bulto_tipo_codigoField As Byte
    
    Private bulto_tipo_nombreField As String
    
    ''' <summary>
    ''' Byte caps the count at 255. Larger or negative input makes deserialization throw, and with
    ''' Visual Basic's default overflow checks, assigning a wider integer above 255 raises
    ''' OverflowException.
    ''' </summary>
    Private bulto_cantidadField As Byte
    
    ''' <summary>
    ''' Decimal keeps the weight exact: 12.5 round-trips as 12.5 with no binary rounding.
    ''' </summary>
    Private bulto_pesoField As Decimal
    
    Private bulto_descripcionField As String
    
    Public Property bulto_tipo_codigo() As Byte
        Get
            Return Me.bulto_tipo_codigoField
        End Get
        Set
            Me.bulto_tipo_codigoField = value
        End Set
    End Property
    
    Public Property bulto_tipo_nombre() As String
        Get
            Return Me.bulto_tipo_nombreField
        End Get
        Set
            Me.bulto_tipo_nombreField = value
        End Set
    End Property
    
    Public Property bulto_cantidad() As Byte
        Get
            Return Me.bulto_cantidadField
        End Get
        Set
            Me.bulto_cantidadField = value
        End Set
    End Property
    
    Public Property bulto_peso() As Decimal
        Get
            Return Me.bulto_pesoField
        End Get
        Set
            Me.bulto_pesoField = value
        End Set
    End Property
    
    Public Property bulto_descripcion() As String
        Get
            Return Me.bulto_descripcionField
        End Get
        Set
            Me.bulto_descripcionField = value
        End Set
    End Property
End Class

''' <summary>
''' One container entry. The type code and name are free strings, and only contenedor_numero is
''' numeric.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true)>  _
Public Class documentoContenedor
    
    Private contenedor_tipo_codigoField As String
    
    Private contenedor_tipo_nombreField As String
    
    ''' <summary>
    ''' Byte limits this to 0–255, so a container number outside that range cannot be read into the
    ''' field.
    ''' </summary>
    Private contenedor_numeroField As Byte
    
    Public Property contenedor_tipo_codigo() As String
        Get
            Return Me.contenedor_tipo_codigoField
        End Get
        Set
            Me.contenedor_tipo_codigoField = value
        End Set
    End Property
    
    Public Property contenedor_tipo_nombre() As String
        Get
            Return Me.contenedor_tipo_nombreField
        End Get
        Set
            Me.contenedor_tipo_nombreField = value
        End Set
    End Property
    
    Public Property contenedor_numero() As Byte
        Get
            Return Me.contenedor_numeroField
        End Get
        Set
            Me.contenedor_numeroField = value
        End Set
    End Property
End Class

End Namespace
