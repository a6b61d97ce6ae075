' Models the exit document as an object tree for XmlSerializer. documento is the XML root and ties
' together one header, one signers block, an array of line items and an ID attribute.
' documentoEncabezado carries company, user, visa numbers, origin and destination, buyer,
' currencies and totals; documentoFirmantes wraps a single documentoFirmantesFirmante;
' documentoItem holds per-line values and reuses the entry document's descriptor type. No class
' here checks, derives or reconciles values, so agreement between items and header totals rests on
' whoever fills the tree. Byte, UShort, UInteger and ULong fields bound what the XML may contain,
' and Object fields marked IsNullable carry optional data.
Option Strict On
Option Explicit On

Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace Renvalio.ClaseEsalida
''' <summary>
''' XmlRoot with an empty namespace makes this the top-level element, named documento in no
''' namespace. An XmlSerializer built for this type rejects input whose root has another name or
''' carries a namespace.
''' </summary>
<Serializable(),  _
 DesignerCategoryAttribute("code"),  _
 DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038"),  _
 XmlTypeAttribute(AnonymousType:=true),  _
 XmlRootAttribute(Namespace:="", IsNullable:=false)>  _
Public Class documento
Inherits Object
    
    ''' <summary>
    ''' Header and signers are plain references: when left Nothing they are not written. Reading XML
    ''' that lacks their element leaves them Nothing, so code that dereferences encabezado or
    ''' firmantes must allow for that.
    ''' </summary>
    Private encabezadoField As documentoEncabezado
    
    Private firmantesField As documentoFirmantes
    
    Private detalleField() As documentoItem
    
    Private idField As String
    
    Public Property encabezado() As documentoEncabezado
        Get
            Return Me.encabezadoField
        End Get
        Set
            Me.encabezadoField = value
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
    ''' Written as a detalle wrapper holding one item element per entry, with Nothing entries
    ''' skipped, and a Nothing array omits the wrapper. The unqualified documentoItem binds to the
    ''' class declared in this namespace, not the one in Renvalio.ClaseEDocingreso.
    ''' </summary>
    <XmlArrayItemAttribute("item", IsNullable:=false)>  _
    Public Property detalle() As documentoItem()
        Get
            Return Me.detalleField
        End Get
        Set
            Me.detalleField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Becomes an ID attribute on the root element rather than a child element, and is left out
    ''' when Nothing. The attribute name is taken from the property name, so renaming the property
    ''' changes the XML that is read and written.
    ''' </summary>
    <XmlAttributeAttribute()>  _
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
''' Child elements are written in property declaration order, so inserting or moving a property
''' changes the XML layout. Value-typed properties are always written, an unset one as 0, while
''' String and Object ones without IsNullable vanish when Nothing.
''' </summary>
<Serializable(),  _
 DesignerCategoryAttribute("code"),  _
 DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038"),  _
 XmlTypeAttribute(AnonymousType:=true)>  _
Public Class documentoEncabezado
Inherits Object
    
    ''' <summary>
    ''' Each party's identity is split into a UInteger number and a Byte dv. Both are parsed as
    ''' numbers, so dv text that is not an integer in 0–255 makes deserialization of the whole
    ''' document fail.
    ''' </summary>
    Private empresa_rut_numeroField As UInteger
    
    Private empresa_rut_dvField As Byte
    
    ''' <summary>
    ''' Codes such as this are Strings and keep leading zeros through a round trip. A Byte code like
    ''' aduana_codigo reads 07 and writes it back as 7.
    ''' </summary>
    Private localidad_codigoField As String
    
    Private localidad_nombreField As String
    
    Private aduana_codigoField As Byte
    
    Private aduana_nombreField As String
    
    Private usuario_rut_numeroField As UInteger
    
    Private usuario_rut_dvField As Byte
    
    Private usuario_razon_socialField As String
    
    Private usuario_direccionField As String
    
    ''' <summary>
    ''' Contract numbers must lie in 0–65535 because this is a UShort; a value of 70000 can be
    ''' neither read from XML nor assigned under Option Strict without an overflow.
    ''' </summary>
    Private usuario_contrato_numeroField As UShort
    
    Private usuario_contrato_fechaField As Date
    
    Private version_documentoField As Byte
    
    Private tipo_documentoField As Byte
    
    Private anio_visacionField As UShort
    
    ''' <summary>
    ''' Byte holds only 0–255, so a visa number such as 300 makes the whole document fail to load.
    ''' This is so even though anio_visacion beside it is a wider UShort.
    ''' </summary>
    Private numero_visacionField As Byte
    
    ''' <summary>
    ''' ULong takes no sign, so negative text fails, while anything up to 18446744073709551615 fits.
    ''' numero_provisorio below has the same range.
    ''' </summary>
    Private numero_atencionField As ULong
    
    Private numero_provisorioField As ULong
    
    ''' <summary>
    ''' Being a Byte, internal user numbers are capped at 255 and are always written, as 0 when
    ''' unset.
    ''' </summary>
    Private numero_interno_usuarioField As Byte
    
    ''' <summary>
    ''' Unlike usuario_contrato_fecha, this date is plain text: no format is checked or normalised,
    ''' and the text read is written back exactly.
    ''' </summary>
    Private fecha_visacionField As String
    
    Private estado_codigoField As String
    
    Private estado_nombreField As String
    
    Private glosaField As String
    
    Private informacion_adicionalField As Object
    
    Private procedencia_codigoField As String
    
    Private procedencia_nombreField As String
    
    Private destino_codigoField As String
    
    Private destino_nombreField As String
    
    Private region_destino_codigoField As Byte
    
    Private region_destino_nombreField As String
    
    Private pais_destino_codigoField As Object
    
    Private pais_destino_nombreField As Object
    
    Private zona_franca_extension_destino_codigoField As Object
    
    Private zona_franca_extension_destino_nombreField As Object
    
    Private centro_exportacion_codigoField As Object
    
    Private centro_exportacion_nombreField As Object
    
    Private otra_zona_franca_destino_codigoField As Object
    
    Private otra_zona_franca_destino_nombreField As Object
    
    Private garantia_tipoField As Object
    
    Private garantia_numeroField As Object
    
    Private garantia_monto_autorizadoField As Object
    
    Private avanzada_aduana_codigoField As Object
    
    Private avanzada_aduana_nombreField As Object
    
    Private medio_transporte_codigoField As Object
    
    Private medio_transporte_nombreField As Object
    
    Private plazo_presentacionField As Object
    
    Private condicion_venta_codigoField As String
    
    Private comprador_rut_numeroField As UInteger
    
    Private comprador_rut_dvField As Byte
    
    Private comprador_nombreField As String
    
    Private comprador_direccionField As String
    
    Private resolucion_aduanera_numeroField As Object
    
    Private resolucion_aduanera_fechaField As Object
    
    Private resolucion_sii_numeroField As Byte
    
    Private resolucion_sii_fechaField As Object
    
    Private moneda_ingreso_codigoField As Byte
    
    Private moneda_ingreso_simboloField As String
    
    Private moneda_ingreso_nombreField As String
    
    Private moneda_venta_codigoField As Byte
    
    Private moneda_venta_simboloField As String
    
    Private moneda_venta_nombreField As String
    
    Private paridad_aduaneraField As Decimal
    
    Private valor_utm_mesField As Object
    
    Private total_venta_utmField As Object
    
    Private total_ventaField As Decimal
    
    Private total_otros_impuestosField As Object
    
    Private total_ivaField As Object
    
    Private total_ley_18211Field As Object
    
    Public Property empresa_rut_numero() As UInteger
        Get
            Return Me.empresa_rut_numeroField
        End Get
        Set
            Me.empresa_rut_numeroField = value
        End Set
    End Property
    
    Public Property empresa_rut_dv() As Byte
        Get
            Return Me.empresa_rut_dvField
        End Get
        Set
            Me.empresa_rut_dvField = value
        End Set
    End Property
    
    Public Property localidad_codigo() As String
        Get
            Return Me.localidad_codigoField
        End Get
        Set
            Me.localidad_codigoField = value
        End Set
    End Property
    
    Public Property localidad_nombre() As String
        Get
            Return Me.localidad_nombreField
        End Get
        Set
            Me.localidad_nombreField = value
        End Set
    End Property
    
    Public Property aduana_codigo() As Byte
        Get
            Return Me.aduana_codigoField
        End Get
        Set
            Me.aduana_codigoField = value
        End Set
    End Property
    
    Public Property aduana_nombre() As String
        Get
            Return Me.aduana_nombreField
        End Get
        Set
            Me.aduana_nombreField = value
        End Set
    End Property
    
    Public Property usuario_rut_numero() As UInteger
        Get
            Return Me.usuario_rut_numeroField
        End Get
        Set
            Me.usuario_rut_numeroField = value
        End Set
    End Property
    
    Public Property usuario_rut_dv() As Byte
        Get
            Return Me.usuario_rut_dvField
        End Get
        Set
            Me.usuario_rut_dvField = value
        End Set
    End Property
    
    Public Property usuario_razon_social() As String
        Get
            Return Me.usuario_razon_socialField
        End Get
        Set
            Me.usuario_razon_socialField = value
        End Set
    End Property
    
    Public Property usuario_direccion() As String
        Get
            Return Me.usuario_direccionField
        End Get
        Set
            Me.usuario_direccionField = value
        End Set
    End Property
    
    Public Property usuario_contrato_numero() As UShort
        Get
            Return Me.usuario_contrato_numeroField
        End Get
        Set
            Me.usuario_contrato_numeroField = value
        End Set
    End Property
    
    ''' <summary>
    ''' DataType date writes only the yyyy-MM-dd part, so any time of day is lost on output. Being a
    ''' value type, an unset Date is still written, as 0001-01-01.
    ''' </summary>
    <XmlElementAttribute(DataType:="date")>  _
    Public Property usuario_contrato_fecha() As Date
        Get
            Return Me.usuario_contrato_fechaField
        End Get
        Set
            Me.usuario_contrato_fechaField = value
        End Set
    End Property
    
    Public Property version_documento() As Byte
        Get
            Return Me.version_documentoField
        End Get
        Set
            Me.version_documentoField = value
        End Set
    End Property
    
    Public Property tipo_documento() As Byte
        Get
            Return Me.tipo_documentoField
        End Get
        Set
            Me.tipo_documentoField = value
        End Set
    End Property
    
    Public Property anio_visacion() As UShort
        Get
            Return Me.anio_visacionField
        End Get
        Set
            Me.anio_visacionField = value
        End Set
    End Property
    
    Public Property numero_visacion() As Byte
        Get
            Return Me.numero_visacionField
        End Get
        Set
            Me.numero_visacionField = value
        End Set
    End Property
    
    Public Property numero_atencion() As ULong
        Get
            Return Me.numero_atencionField
        End Get
        Set
            Me.numero_atencionField = value
        End Set
    End Property
    
    Public Property numero_provisorio() As ULong
        Get
            Return Me.numero_provisorioField
        End Get
        Set
            Me.numero_provisorioField = value
        End Set
    End Property
    
    Public Property numero_interno_usuario() As Byte
        Get
            Return Me.numero_interno_usuarioField
        End Get
        Set
            Me.numero_interno_usuarioField = value
        End Set
    End Property
    
    Public Property fecha_visacion() As String
        Get
            Return Me.fecha_visacionField
        End Get
        Set
            Me.fecha_visacionField = value
        End Set
    End Property
    
    Public Property estado_codigo() As String
        Get
            Return Me.estado_codigoField
        End Get
        Set
            Me.estado_codigoField = value
        End Set
    End Property
    
    Public Property estado_nombre() As String
        Get
            Return Me.estado_nombreField
        End Get
        Set
            Me.estado_nombreField = value
        End Set
    End Property
    
    Public Property glosa() As String
        Get
            Return Me.glosaField
        End Get
        Set
            Me.glosaField = value
        End Set
    End Property
    
    ''' <summary>
    ''' This and every later Object property marked IsNullable writes Nothing as an empty element
    ''' with xsi:nil="true", so the element stays present. Text read into them without an xsi:type
    ''' comes back as an XmlNode array, so its inner text must be read rather than the value cast to
    ''' String or Decimal.
    ''' </summary>
    <XmlElementAttribute(IsNullable:=true)>  _
    Public Property informacion_adicional() As Object
        Get
            Return Me.informacion_adicionalField
        End Get
        Set
            Me.informacion_adicionalField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Origin and destination each pair a String code with a String name. They are set
    ''' independently, so changing the code does not update the name or the reverse.
    ''' </summary>
    Public Property procedencia_codigo() As String
        Get
            Return Me.procedencia_codigoField
        End Get
        Set
            Me.procedencia_codigoField = value
        End Set
    End Property
    
    Public Property procedencia_nombre() As String
        Get
            Return Me.procedencia_nombreField
        End Get
        Set
            Me.procedencia_nombreField = value
        End Set
    End Property
    
    Public Property destino_codigo() As String
        Get
            Return Me.destino_codigoField
        End Get
        Set
            Me.destino_codigoField = value
        End Set
    End Property
    
    Public Property destino_nombre() As String
        Get
            Return Me.destino_nombreField
        End Get
        Set
            Me.destino_nombreField = value
        End Set
    End Property
    
    ''' <summary>
    ''' This region code is a Byte beside String destination codes, so it is always written, as 0
    ''' when no region is set, and values above 255 cannot be read.
    ''' </summary>
    Public Property region_destino_codigo() As Byte
        Get
            Return Me.region_destino_codigoField
        End Get
        Set
            Me.region_destino_codigoField = value
        End Set
    End Property
    
    Public Property region_destino_nombre() As String
        Get
            Return Me.region_destino_nombreField
        End Get
        Set
            Me.region_destino_nombreField = value
        End Set
    End Property
    
    ''' <summary>
    ''' From here to plazo_presentacion every property is a nullable Object. Each optional
    ''' destination, guarantee, customs and transport value therefore appears as a nil element when
    ''' absent instead of disappearing, and code and name pairs stay independent of each other.
    ''' </summary>
    <XmlElementAttribute(IsNullable:=true)>  _
    Public Property pais_destino_codigo() As Object
        Get
            Return Me.pais_destino_codigoField
        End Get
        Set
            Me.pais_destino_codigoField = value
        End Set
    End Property
    
    <XmlElementAttribute(IsNullable:=true)>  _
    Public Property pais_destino_nombre() As Object
        Get
            Return Me.pais_destino_nombreField
        End Get
        Set
            Me.pais_destino_nombreField = value
        End Set
    End Property
    
    <XmlElementAttribute(IsNullable:=true)>  _
    Public Property zona_franca_extension_destino_codigo() As Object
        Get
            Return Me.zona_franca_extension_destino_codigoField
        End Get
        Set
            Me.zona_franca_extension_destino_codigoField = value
        End Set
    End Property
    
    <XmlElementAttribute(IsNullable:=true)>  _
    Public Property zona_franca_extension_destino_nombre() As Object
        Get
            Return Me.zona_franca_extension_destino_nombreField
        End Get
        Set
            Me.zona_franca_extension_destino_nombreField = value
        End Set
    End Property
    
    <XmlElementAttribute(IsNullable:=true)>  _
    Public Property centro_exportacion_codigo() As Object
        Get
            Return Me.centro_exportacion_codigoField
        End Get
        Set
            Me.centro_exportacion_codigoField = value
        End Set
    End Property
    
    <XmlElementAttribute(IsNullable:=true)>  _
    Public Property centro_exportacion_nombre() As Object
        Get
            Return Me.centro_exportacion_nombreField
        End Get
        Set
            Me.centro_exportacion_nombreField = value
        End Set
    End Property
    
    <XmlElementAttribute(IsNullable:=true)>  _
    Public Property otra_zona_franca_destino_codigo() As Object
        Get
            Return Me.otra_zona_franca_destino_codigoField
        End Get
        Set
            Me.otra_zona_franca_destino_codigoField = value
        End Set
    End Property
    
    <XmlElementAttribute(IsNullable:=true)>  _
    Public Property otra_zona_franca_destino_nombre() As Object
        Get
            Return Me.otra_zona_franca_destino_nombreField
        End Get
        Set
            Me.otra_zona_franca_destino_nombreField = value
        End Set
    End Property
    
    <XmlElementAttribute(IsNullable:=true)>  _
    Public Property garantia_tipo() As Object
        Get
            Return Me.garantia_tipoField
        End Get
        Set
            Me.garantia_tipoField = value
        End Set
    End Property
    
    <XmlElementAttribute(IsNullable:=true)>  _
    Public Property garantia_numero() As Object
        Get
            Return Me.garantia_numeroField
        End Get
        Set
            Me.garantia_numeroField = value
        End Set
    End Property
    
    ''' <summary>
    ''' This amount is held as Object. A Decimal assigned here is written with
    ''' xsi:type="xsd:decimal" and reads back as a boxed Decimal only when that attribute is
    ''' present; otherwise it reads back as XmlNode content.
    ''' </summary>
    <XmlElementAttribute(IsNullable:=true)>  _
    Public Property garantia_monto_autorizado() As Object
        Get
            Return Me.garantia_monto_autorizadoField
        End Get
        Set
            Me.garantia_monto_autorizadoField = value
        End Set
    End Property
    
    <XmlElementAttribute(IsNullable:=true)>  _
    Public Property avanzada_aduana_codigo() As Object
        Get
            Return Me.avanzada_aduana_codigoField
        End Get
        Set
            Me.avanzada_aduana_codigoField = value
        End Set
    End Property
    
    <XmlElementAttribute(IsNullable:=true)>  _
    Public Property avanzada_aduana_nombre() As Object
        Get
            Return Me.avanzada_aduana_nombreField
        End Get
        Set
            Me.avanzada_aduana_nombreField = value
        End Set
    End Property
    
    <XmlElementAttribute(IsNullable:=true)>  _
    Public Property medio_transporte_codigo() As Object
        Get
            Return Me.medio_transporte_codigoField
        End Get
        Set
            Me.medio_transporte_codigoField = value
        End Set
    End Property
    
    <XmlElementAttribute(IsNullable:=true)>  _
    Public Property medio_transporte_nombre() As Object
        Get
            Return Me.medio_transporte_nombreField
        End Get
        Set
            Me.medio_transporte_nombreField = value
        End Set
    End Property
    
    <XmlElementAttribute(IsNullable:=true)>  _
    Public Property plazo_presentacion() As Object
        Get
            Return Me.plazo_presentacionField
        End Get
        Set
            Me.plazo_presentacionField = value
        End Set
    End Property
    
    ''' <summary>
    ''' A String without IsNullable: Nothing drops the element, while an empty string writes an
    ''' empty element. The two read back differently, as Nothing versus an empty string.
    ''' </summary>
    Public Property condicion_venta_codigo() As String
        Get
            Return Me.condicion_venta_codigoField
        End Get
        Set
            Me.condicion_venta_codigoField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Buyer identity uses the same number and dv split as the company and user above, with the
    ''' same 0–255 limit on dv.
    ''' </summary>
    Public Property comprador_rut_numero() As UInteger
        Get
            Return Me.comprador_rut_numeroField
        End Get
        Set
            Me.comprador_rut_numeroField = value
        End Set
    End Property
    
    Public Property comprador_rut_dv() As Byte
        Get
            Return Me.comprador_rut_dvField
        End Get
        Set
            Me.comprador_rut_dvField = value
        End Set
    End Property
    
    Public Property comprador_nombre() As String
        Get
            Return Me.comprador_nombreField
        End Get
        Set
            Me.comprador_nombreField = value
        End Set
    End Property
    
    Public Property comprador_direccion() As String
        Get
            Return Me.comprador_direccionField
        End Get
        Set
            Me.comprador_direccionField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Number and date are both Object, so a Date assigned here is written with an xsi:type for its
    ''' runtime type and a full date-time value. It is not written in the date-only form used by
    ''' usuario_contrato_fecha.
    ''' </summary>
    <XmlElementAttribute(IsNullable:=true)>  _
    Public Property resolucion_aduanera_numero() As Object
        Get
            Return Me.resolucion_aduanera_numeroField
        End Get
        Set
            Me.resolucion_aduanera_numeroField = value
        End Set
    End Property
    
    <XmlElementAttribute(IsNullable:=true)>  _
    Public Property resolucion_aduanera_fecha() As Object
        Get
            Return Me.resolucion_aduanera_fechaField
        End Get
        Set
            Me.resolucion_aduanera_fechaField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Being a Byte, this is always written, as 0 when unset, even when the matching
    ''' resolucion_sii_fecha is nil. A zero therefore does not show that no resolution exists.
    ''' </summary>
    Public Property resolucion_sii_numero() As Byte
        Get
            Return Me.resolucion_sii_numeroField
        End Get
        Set
            Me.resolucion_sii_numeroField = value
        End Set
    End Property
    
    <XmlElementAttribute(IsNullable:=true)>  _
    Public Property resolucion_sii_fecha() As Object
        Get
            Return Me.resolucion_sii_fechaField
        End Get
        Set
            Me.resolucion_sii_fechaField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Currency codes are Bytes and must fall in 0–255. The symbol and name are separate strings
    ''' that are not looked up from the code.
    ''' </summary>
    Public Property moneda_ingreso_codigo() As Byte
        Get
            Return Me.moneda_ingreso_codigoField
        End Get
        Set
            Me.moneda_ingreso_codigoField = value
        End Set
    End Property
    
    Public Property moneda_ingreso_simbolo() As String
        Get
            Return Me.moneda_ingreso_simboloField
        End Get
        Set
            Me.moneda_ingreso_simboloField = value
        End Set
    End Property
    
    Public Property moneda_ingreso_nombre() As String
        Get
            Return Me.moneda_ingreso_nombreField
        End Get
        Set
            Me.moneda_ingreso_nombreField = value
        End Set
    End Property
    
    Public Property moneda_venta_codigo() As Byte
        Get
            Return Me.moneda_venta_codigoField
        End Get
        Set
            Me.moneda_venta_codigoField = value
        End Set
    End Property
    
    Public Property moneda_venta_simbolo() As String
        Get
            Return Me.moneda_venta_simboloField
        End Get
        Set
            Me.moneda_venta_simboloField = value
        End Set
    End Property
    
    Public Property moneda_venta_nombre() As String
        Get
            Return Me.moneda_venta_nombreField
        End Get
        Set
            Me.moneda_venta_nombreField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Written with a dot as decimal separator whatever the machine culture, and input using a
    ''' comma, such as 1,25, fails to parse. Nothing here applies it between moneda_ingreso and
    ''' moneda_venta amounts.
    ''' </summary>
    Public Property paridad_aduanera() As Decimal
        Get
            Return Me.paridad_aduaneraField
        End Get
        Set
            Me.paridad_aduaneraField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Both UTM values are optional Objects, and total_venta_utm is stored as given. It is not
    ''' computed here from total_venta and valor_utm_mes.
    ''' </summary>
    <XmlElementAttribute(IsNullable:=true)>  _
    Public Property valor_utm_mes() As Object
        Get
            Return Me.valor_utm_mesField
        End Get
        Set
            Me.valor_utm_mesField = value
        End Set
    End Property
    
    <XmlElementAttribute(IsNullable:=true)>  _
    Public Property total_venta_utm() As Object
        Get
            Return Me.total_venta_utmField
        End Get
        Set
            Me.total_venta_utmField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Stored as given and not summed from the items' valor_venta_total. With two items of 100 and
    ''' 50 it holds whatever the caller assigned, not 150.
    ''' </summary>
    Public Property total_venta() As Decimal
        Get
            Return Me.total_ventaField
        End Get
        Set
            Me.total_ventaField = value
        End Set
    End Property
    
    <XmlElementAttribute(IsNullable:=true)>  _
    Public Property total_otros_impuestos() As Object
        Get
            Return Me.total_otros_impuestosField
        End Get
        Set
            Me.total_otros_impuestosField = value
        End Set
    End Property
    
    ''' <summary>
    ''' These tax totals are Objects, so no numeric type is enforced. Each is written with the
    ''' xsi:type of whatever runtime type is assigned, so a String and a Decimal produce different
    ''' XML for the same amount.
    ''' </summary>
    <XmlElementAttribute(IsNullable:=true)>  _
    Public Property total_iva() As Object
        Get
            Return Me.total_ivaField
        End Get
        Set
            Me.total_ivaField = value
        End Set
    End Property
    
    <XmlElementAttribute(IsNullable:=true)>  _
    Public Property total_ley_18211() As Object
        Get
            Return Me.total_ley_18211Field
        End Get
        Set
            Me.total_ley_18211Field = value
        End Set
    End Property
End Class

''' <summary>
''' This wrapper has a single firmante property rather than an array, so one instance carries
''' exactly one signer or none.
''' </summary>
<Serializable(),  _
 DesignerCategoryAttribute("code"),  _
 DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038"),  _
 XmlTypeAttribute(AnonymousType:=true)>  _
Public Class documentoFirmantes
Inherits Object
    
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
''' firmante_tipo is free text while the identity is numeric. Only firmante_codigo is nullable,
''' written as nil when Nothing; the other Strings are dropped when Nothing.
''' </summary>
<Serializable(),  _
 DesignerCategoryAttribute("code"),  _
 DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038"),  _
 XmlTypeAttribute(AnonymousType:=true)>  _
Public Class documentoFirmantesFirmante
Inherits Object
    
    Private firmante_tipoField As String
    
    ''' <summary>
    ''' The signer's identity follows the same UInteger number and Byte dv split as the header
    ''' identities.
    ''' </summary>
    Private firmante_rut_numeroField As UInteger
    
    Private firmante_rut_dvField As Byte
    
    Private firmante_nombreField As String
    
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
    
    Public Property firmante_nombre() As String
        Get
            Return Me.firmante_nombreField
        End Get
        Set
            Me.firmante_nombreField = value
        End Set
    End Property
    
    <XmlElementAttribute(IsNullable:=true)>  _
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
''' Exit-document line item. It is a different type from Renvalio.ClaseEDocingreso.documentoItem
''' despite sharing the name and many element names. Here arancel_codigo is UShort and unidades_set
''' is Decimal, while there they are UInteger and Object, so instances cannot be assigned across.
''' </summary>
<Serializable(),  _
 DesignerCategoryAttribute("code"),  _
 DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038"),  _
 XmlTypeAttribute(AnonymousType:=true)>  _
Public Class documentoItem
Inherits Object
    
    ''' <summary>
    ''' As in the entry item, Byte caps item numbers at 255.
    ''' </summary>
    Private nro_itemField As Byte
    
    ''' <summary>
    ''' A tariff code of 70000 fits the entry item's UInteger but not this UShort, which stops at
    ''' 65535. An item carrying it cannot be read into this class.
    ''' </summary>
    Private arancel_codigoField As UShort
    
    Private arancel_nombreField As String
    
    Private item_inventario_codigoField As String
    
    Private ubicacion_origen_codigoField As String
    
    Private ubicacion_origen_nombreField As String
    
    Private unidad_medida_codigoField As Byte
    
    Private unidad_medida_nombreField As String
    
    Private unidad_medida_siglaField As String
    
    ''' <summary>
    ''' Because this is a value type, it is always written, as 0 when unset. The entry item instead
    ''' emits a nil element for Nothing.
    ''' </summary>
    Private unidades_setField As Decimal
    
    Private cantidadField As Decimal
    
    ''' <summary>
    ''' This is an optional Object per-unit value. As with the header's Objects, untyped text read
    ''' into it comes back as an XmlNode array.
    ''' </summary>
    Private valor_ley_18110_unitarioField As Object
    
    ''' <summary>
    ''' Decimal unit values are always written, 0 when unset, so a zero in the output does not tell
    ''' an absent value from a real zero.
    ''' </summary>
    Private valor_ingreso_unitarioField As Decimal
    
    Private valor_cif_unitarioField As Decimal
    
    ''' <summary>
    ''' Unit and total sale values are independent fields. cantidad 3 at valor_venta_unitario 10.5
    ''' does not set valor_venta_total to 31.5; the caller must assign it.
    ''' </summary>
    Private valor_venta_unitarioField As Decimal
    
    Private valor_venta_totalField As Decimal
    
    Private pais_origen_codigoField As Object
    
    Private pais_origen_nombreField As Object
    
    Private valor_fobField As Object
    
    Private valor_fleteField As Object
    
    Private valor_seguroField As Object
    
    Private valor_cifField As Object
    
    Private descriptoresField() As ClaseEDocingreso.documentoItemDescriptor
    
    Public Property nro_item() As Byte
        Get
            Return Me.nro_itemField
        End Get
        Set
            Me.nro_itemField = value
        End Set
    End Property
    
    Public Property arancel_codigo() As UShort
        Get
            Return Me.arancel_codigoField
        End Get
        Set
            Me.arancel_codigoField = value
        End Set
    End Property
    
    Public Property arancel_nombre() As String
        Get
            Return Me.arancel_nombreField
        End Get
        Set
            Me.arancel_nombreField = value
        End Set
    End Property
    
    Public Property item_inventario_codigo() As String
        Get
            Return Me.item_inventario_codigoField
        End Get
        Set
            Me.item_inventario_codigoField = value
        End Set
    End Property
    
    Public Property ubicacion_origen_codigo() As String
        Get
            Return Me.ubicacion_origen_codigoField
        End Get
        Set
            Me.ubicacion_origen_codigoField = value
        End Set
    End Property
    
    Public Property ubicacion_origen_nombre() As String
        Get
            Return Me.ubicacion_origen_nombreField
        End Get
        Set
            Me.ubicacion_origen_nombreField = value
        End Set
    End Property
    
    Public Property unidad_medida_codigo() As Byte
        Get
            Return Me.unidad_medida_codigoField
        End Get
        Set
            Me.unidad_medida_codigoField = value
        End Set
    End Property
    
    Public Property unidad_medida_nombre() As String
        Get
            Return Me.unidad_medida_nombreField
        End Get
        Set
            Me.unidad_medida_nombreField = value
        End Set
    End Property
    
    Public Property unidad_medida_sigla() As String
        Get
            Return Me.unidad_medida_siglaField
        End Get
        Set
            Me.unidad_medida_siglaField = value
        End Set
    End Property
    
    Public Property unidades_set() As Decimal
        Get
            Return Me.unidades_setField
        End Get
        Set
            Me.unidades_setField = value
        End Set
    End Property
    
    Public Property cantidad() As Decimal
        Get
            Return Me.cantidadField
        End Get
        Set
            Me.cantidadField = value
        End Set
    End Property
    
    <XmlElementAttribute(IsNullable:=true)>  _
    Public Property valor_ley_18110_unitario() As Object
        Get
            Return Me.valor_ley_18110_unitarioField
        End Get
        Set
            Me.valor_ley_18110_unitarioField = value
        End Set
    End Property
    
    Public Property valor_ingreso_unitario() As Decimal
        Get
            Return Me.valor_ingreso_unitarioField
        End Get
        Set
            Me.valor_ingreso_unitarioField = value
        End Set
    End Property
    
    Public Property valor_cif_unitario() As Decimal
        Get
            Return Me.valor_cif_unitarioField
        End Get
        Set
            Me.valor_cif_unitarioField = value
        End Set
    End Property
    
    Public Property valor_venta_unitario() As Decimal
        Get
            Return Me.valor_venta_unitarioField
        End Get
        Set
            Me.valor_venta_unitarioField = value
        End Set
    End Property
    
    Public Property valor_venta_total() As Decimal
        Get
            Return Me.valor_venta_totalField
        End Get
        Set
            Me.valor_venta_totalField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Origin country code and name are independent optional Objects, each written as nil when
    ''' Nothing.
    ''' </summary>
    <XmlElementAttribute(IsNullable:=true)>  _
    Public Property pais_origen_codigo() As Object
        Get
            Return Me.pais_origen_codigoField
        End Get
        Set
            Me.pais_origen_codigoField = value
        End Set
    End Property
    
    <XmlElementAttribute(IsNullable:=true)>  _
    Public Property pais_origen_nombre() As Object
        Get
            Return Me.pais_origen_nombreField
        End Get
        Set
            Me.pais_origen_nombreField = value
        End Set
    End Property
    
    ''' <summary>
    ''' FOB, freight, insurance and CIF amounts are stored as four separate Objects. None is derived
    ''' from another here, and each is written as nil when Nothing.
    ''' </summary>
    <XmlElementAttribute(IsNullable:=true)>  _
    Public Property valor_fob() As Object
        Get
            Return Me.valor_fobField
        End Get
        Set
            Me.valor_fobField = value
        End Set
    End Property
    
    <XmlElementAttribute(IsNullable:=true)>  _
    Public Property valor_flete() As Object
        Get
            Return Me.valor_fleteField
        End Get
        Set
            Me.valor_fleteField = value
        End Set
    End Property
    
    <XmlElementAttribute(IsNullable:=true)>  _
    Public Property valor_seguro() As Object
        Get
            Return Me.valor_seguroField
        End Get
        Set
            Me.valor_seguroField = value
        End Set
    End Property
    
    <XmlElementAttribute(IsNullable:=true)>  _
    Public Property valor_cif() As Object
        Get
            Return Me.valor_cifField
        End Get
        Set
            Me.valor_cifField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Uses the descriptor class from Renvalio.ClaseEDocingreso, so both documents share one
    ''' descriptor element shape and a change to that class affects both. Entries go inside a
    ''' descriptores wrapper as descriptor elements, with Nothing entries skipped.
    ''' </summary>
    <XmlArrayItemAttribute("descriptor", IsNullable:=false)>  _
    Public Property descriptores() As ClaseEDocingreso.documentoItemDescriptor()
        Get
            Return Me.descriptoresField
        End Get
        Set
            Me.descriptoresField = value
        End Set
    End Property
End Class

End Namespace
