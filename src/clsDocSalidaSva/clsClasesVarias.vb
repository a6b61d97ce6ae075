' Maps the document's XML onto classes that XmlSerializer writes and reads, each class being one
' element in a shared namespace, except URI and TmstFirma, which take no namespace and have no
' members. item is the central node, holding scalar values plus arrays of descriptor, autorizacion
' and cuenta_item that are each written inside a wrapper element. The plural root classes each
' hold a single array written as repeated children directly under their own element. Optional
' decimals pair with an XmlIgnore Specified flag that must be True before the value is written,
' and several numbers are kept as strings under the XML integer type.
Imports System.Xml.Serialization

Namespace Renvalio.clsDocSalidaSva

#Region "Documento de salida"
''' <summary>
''' A package entry. Both numeric identifiers are held as text under the XML integer type,
''' tipo_bulto_codigo is free text, and the weight is optional through its Specified flag.
''' SerializableAttribute, DebuggerStepThrough and DesignerCategory "code", repeated on every class
''' below, affect runtime serialization, debugger stepping and designer handling only, not the XML
''' shape.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038")> _
<System.SerializableAttribute()> _
<System.Diagnostics.DebuggerStepThroughAttribute()> _
<System.ComponentModel.DesignerCategoryAttribute("code")> _
<System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://www.aduana.cl/xml/esquemas/zf/salida/v1")> _
<System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://www.aduana.cl/xml/esquemas/zf/salida/v1", IsNullable:=False)> _
Public Class bulto

#Region "Clase bulto"

    Private tipo_bulto_secuenciaField As String

    Private tipo_bulto_codigoField As String

    Private cantidad_bultoField As String

    ''' <summary>
    ''' Starts at 0 on a new instance, and that value stays out of the XML until
    ''' peso_bultoFieldSpecified is also set, so setting the weight alone changes nothing in the
    ''' output.
    ''' </summary>
    Private peso_bultoField As Decimal

    Private peso_bultoFieldSpecified As Boolean

    ''' <summary>
    ''' Typed String but mapped to the XML integer type, so the value is carried as text: a sequence
    ''' of one is assigned as "1", not as a number, and Nothing leaves the element out.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer")> _
    Public Property tipo_bulto_secuencia() As String
        Get
            Return Me.tipo_bulto_secuenciaField
        End Get
        Set(ByVal value As String)
            Me.tipo_bulto_secuenciaField = value
        End Set
    End Property

    ''' <summary>
    ''' Has no DataType, so whatever text is assigned is written as an ordinary string element.
    ''' </summary>
    Public Property tipo_bulto_codigo() As String
        Get
            Return Me.tipo_bulto_codigoField
        End Get
        Set(ByVal value As String)
            Me.tipo_bulto_codigoField = value
        End Set
    End Property

    ''' <summary>
    ''' Same integer-as-text mapping as tipo_bulto_secuencia; a count of 3 packages is assigned as
    ''' "3".
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer")> _
    Public Property cantidad_bulto() As String
        Get
            Return Me.cantidad_bultoField
        End Get
        Set(ByVal value As String)
            Me.cantidad_bultoField = value
        End Set
    End Property

    ''' <summary>
    ''' The serializer reads this only when peso_bultoSpecified is True. Assigning peso_bulto = 12.5
    ''' on its own writes no weight element; assigning it and setting the flag writes 12.5.
    ''' </summary>
    Public Property peso_bulto() As Decimal
        Get
            Return Me.peso_bultoField
        End Get
        Set(ByVal value As Decimal)
            Me.peso_bultoField = value
        End Set
    End Property

    ''' <summary>
    ''' XmlIgnore keeps this flag out of the XML. The serializer follows the ValueSpecified naming
    ''' convention: it writes peso_bulto only when this is True, and sets it to True on reading when
    ''' a weight element was present, which separates an absent weight from a real 0.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property peso_bultoSpecified() As Boolean
        Get
            Return Me.peso_bultoFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.peso_bultoFieldSpecified = value
        End Set
    End Property

#End Region

End Class

''' <summary>
''' A container entry: an integer-typed sequence plus free-text type code and identifier. All three
''' are strings, so any left as Nothing are simply omitted from the element.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038")> _
<System.SerializableAttribute()> _
<System.Diagnostics.DebuggerStepThroughAttribute()> _
<System.ComponentModel.DesignerCategoryAttribute("code")> _
<System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://www.aduana.cl/xml/esquemas/zf/salida/v1")> _
<System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://www.aduana.cl/xml/esquemas/zf/salida/v1", IsNullable:=False)> _
Public Class contenedor

#Region "Clase contenedor"

    Private contenedor_secuenciaField As String

    Private contenedor_tipo_codigoField As String

    Private contenedor_identificadorField As String

    ''' <summary>
    ''' Integer-as-text, as in bulto, e.g. "1".
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer")> _
    Public Property contenedor_secuencia() As String
        Get
            Return Me.contenedor_secuenciaField
        End Get
        Set(ByVal value As String)
            Me.contenedor_secuenciaField = value
        End Set
    End Property

    Public Property contenedor_tipo_codigo() As String
        Get
            Return Me.contenedor_tipo_codigoField
        End Get
        Set(ByVal value As String)
            Me.contenedor_tipo_codigoField = value
        End Set
    End Property

    ''' <summary>
    ''' Plain string with no DataType, so letters and digits in an identifier are written exactly as
    ''' assigned.
    ''' </summary>
    Public Property contenedor_identificador() As String
        Get
            Return Me.contenedor_identificadorField
        End Get
        Set(ByVal value As String)
            Me.contenedor_identificadorField = value
        End Set
    End Property

#End Region

End Class

''' <summary>
''' A line of goods and the largest node. Its strings split into integer-typed codes and free text;
''' its decimals split into three that are always written (cantidad, valor_venta_unitario,
''' valor_venta_item) and three that appear only with their Specified flag
''' (cantidad_unidad_medida_arancelaria, valor_fob_item, total_valor_cif_item). Its three arrays are
''' each emitted inside their own wrapper element, unlike the flattened arrays of the plural root
''' classes.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038")> _
<System.SerializableAttribute()> _
<System.Diagnostics.DebuggerStepThroughAttribute()> _
<System.ComponentModel.DesignerCategoryAttribute("code")> _
<System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://www.aduana.cl/xml/esquemas/zf/salida/v1")> _
<System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://www.aduana.cl/xml/esquemas/zf/salida/v1", IsNullable:=False)> _
Public Class item

#Region "Clase items"

    Private nro_itemField As String

    Private unidad_medida_venta_codigoField As String

    ''' <summary>
    ''' No Specified partner: written on every serialization, as 0 when never assigned.
    ''' </summary>
    Private cantidadField As Decimal

    Private descriptoresField() As descriptor

    Private codigo_arancelarioField As String

    Private garantia_operacionField As String

    Private cantidad_unidad_medida_arancelariaField As Decimal

    Private cantidad_unidad_medida_arancelariaFieldSpecified As Boolean

    Private pais_origen_codigoField As String

    Private documento_ingreso_mercanciaField As String

    Private documento_ingreso_mercancia_itemField As String

    Private ubicacion_origen_codigoField As String

    Private autorizacionesField() As autorizacion

    Private valor_fob_itemField As Decimal

    Private valor_fob_itemFieldSpecified As Boolean

    Private total_valor_cif_itemField As Decimal

    Private total_valor_cif_itemFieldSpecified As Boolean

    Private valor_venta_unitarioField As Decimal

    Private valor_venta_itemField As Decimal

    Private cuentas_itemField() As cuenta_item

    ''' <summary>
    ''' Line number as integer-typed text, e.g. "1".
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer")> _
    Public Property nro_item() As String
        Get
            Return Me.nro_itemField
        End Get
        Set(ByVal value As String)
            Me.nro_itemField = value
        End Set
    End Property

    ''' <summary>
    ''' Also integer-typed text, so a code of 10 is assigned as "10".
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer")> _
    Public Property unidad_medida_venta_codigo() As String
        Get
            Return Me.unidad_medida_venta_codigoField
        End Get
        Set(ByVal value As String)
            Me.unidad_medida_venta_codigoField = value
        End Set
    End Property

    Public Property cantidad() As Decimal
        Get
            Return Me.cantidadField
        End Get
        Set(ByVal value As Decimal)
            Me.cantidadField = value
        End Set
    End Property

    ''' <summary>
    ''' XmlArrayItem wraps the array: the output is one descriptores element with a descriptor child
    ''' per entry. IsNullable False makes Nothing entries drop out instead of appearing as nil
    ''' elements, and a Nothing array omits the descriptores element entirely.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("descriptor", IsNullable:=False)> _
    Public Property descriptores() As descriptor()
        Get
            Return Me.descriptoresField
        End Get
        Set(ByVal value As descriptor())
            Me.descriptoresField = value
        End Set
    End Property

    ''' <summary>
    ''' Unlike the surrounding codes this has no integer DataType, so punctuation or leading zeros
    ''' in the value are written as given.
    ''' </summary>
    Public Property codigo_arancelario() As String
        Get
            Return Me.codigo_arancelarioField
        End Get
        Set(ByVal value As String)
            Me.codigo_arancelarioField = value
        End Set
    End Property

    ''' <summary>
    ''' Integer-typed text like nro_item.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer")> _
    Public Property garantia_operacion() As String
        Get
            Return Me.garantia_operacionField
        End Get
        Set(ByVal value As String)
            Me.garantia_operacionField = value
        End Set
    End Property

    ''' <summary>
    ''' Optional quantity: written only when cantidad_unidad_medida_arancelariaSpecified is True, so
    ''' even a real 0 needs the flag set to appear.
    ''' </summary>
    Public Property cantidad_unidad_medida_arancelaria() As Decimal
        Get
            Return Me.cantidad_unidad_medida_arancelariaField
        End Get
        Set(ByVal value As Decimal)
            Me.cantidad_unidad_medida_arancelariaField = value
        End Set
    End Property

    ''' <summary>
    ''' Kept out of the XML itself; set True on reading when the element was present.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property cantidad_unidad_medida_arancelariaSpecified() As Boolean
        Get
            Return Me.cantidad_unidad_medida_arancelariaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.cantidad_unidad_medida_arancelariaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Integer-typed text; a numeric country code is assigned as its digits in a string.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer")> _
    Public Property pais_origen_codigo() As String
        Get
            Return Me.pais_origen_codigoField
        End Get
        Set(ByVal value As String)
            Me.pais_origen_codigoField = value
        End Set
    End Property

    ''' <summary>
    ''' Free text with no DataType, paired with the integer-typed documento_ingreso_mercancia_item
    ''' below.
    ''' </summary>
    Public Property documento_ingreso_mercancia() As String
        Get
            Return Me.documento_ingreso_mercanciaField
        End Get
        Set(ByVal value As String)
            Me.documento_ingreso_mercanciaField = value
        End Set
    End Property

    ''' <summary>
    ''' Integer-typed text, e.g. "2".
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer")> _
    Public Property documento_ingreso_mercancia_item() As String
        Get
            Return Me.documento_ingreso_mercancia_itemField
        End Get
        Set(ByVal value As String)
            Me.documento_ingreso_mercancia_itemField = value
        End Set
    End Property

    ''' <summary>
    ''' Free-text code, written as assigned.
    ''' </summary>
    Public Property ubicacion_origen_codigo() As String
        Get
            Return Me.ubicacion_origen_codigoField
        End Get
        Set(ByVal value As String)
            Me.ubicacion_origen_codigoField = value
        End Set
    End Property

    ''' <summary>
    ''' Same wrapper pattern as descriptores: an autorizaciones element with one autorizacion child
    ''' per non-Nothing entry, and no element at all when the array is Nothing.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("autorizacion", IsNullable:=False)> _
    Public Property autorizaciones() As autorizacion()
        Get
            Return Me.autorizacionesField
        End Get
        Set(ByVal value As autorizacion())
            Me.autorizacionesField = value
        End Set
    End Property

    ''' <summary>
    ''' Optional: written only while valor_fob_itemSpecified is True; assigning 150.25 without the
    ''' flag leaves the element out.
    ''' </summary>
    Public Property valor_fob_item() As Decimal
        Get
            Return Me.valor_fob_itemField
        End Get
        Set(ByVal value As Decimal)
            Me.valor_fob_itemField = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for valor_fob_item; XmlIgnore keeps it out of the XML.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property valor_fob_itemSpecified() As Boolean
        Get
            Return Me.valor_fob_itemFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.valor_fob_itemFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Optional in the same way as valor_fob_item, gated by total_valor_cif_itemSpecified.
    ''' </summary>
    Public Property total_valor_cif_item() As Decimal
        Get
            Return Me.total_valor_cif_itemField
        End Get
        Set(ByVal value As Decimal)
            Me.total_valor_cif_itemField = value
        End Set
    End Property

    ''' <summary>
    ''' Set True on reading only when a total_valor_cif_item element was found.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property total_valor_cif_itemSpecified() As Boolean
        Get
            Return Me.total_valor_cif_itemFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.total_valor_cif_itemFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' No flag: always written, so an item built without a unit price still emits 0.
    ''' </summary>
    Public Property valor_venta_unitario() As Decimal
        Get
            Return Me.valor_venta_unitarioField
        End Get
        Set(ByVal value As Decimal)
            Me.valor_venta_unitarioField = value
        End Set
    End Property

    ''' <summary>
    ''' Always written like valor_venta_unitario. No code here derives it from cantidad and
    ''' valor_venta_unitario; a caller with 4 units at 2.5 assigns 10 itself.
    ''' </summary>
    Public Property valor_venta_item() As Decimal
        Get
            Return Me.valor_venta_itemField
        End Get
        Set(ByVal value As Decimal)
            Me.valor_venta_itemField = value
        End Set
    End Property

    ''' <summary>
    ''' Wrapped like the other arrays: a cuentas_item element holding one cuenta_item per entry.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("cuenta_item", IsNullable:=False)> _
    Public Property cuentas_item() As cuenta_item()
        Get
            Return Me.cuentas_itemField
        End Get
        Set(ByVal value As cuenta_item())
            Me.cuentas_itemField = value
        End Set
    End Property

#End Region

End Class

''' <summary>
''' A code/value pair held by an item: the code is integer-typed text and the value is free text.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038")> _
<System.SerializableAttribute()> _
<System.Diagnostics.DebuggerStepThroughAttribute()> _
<System.ComponentModel.DesignerCategoryAttribute("code")> _
<System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://www.aduana.cl/xml/esquemas/zf/salida/v1")> _
<System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://www.aduana.cl/xml/esquemas/zf/salida/v1", IsNullable:=False)> _
Public Class descriptor

#Region "Clase descriptor"

    Private descriptor_codigoField As String

    Private descriptor_valorField As String

    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer")> _
    Public Property descriptor_codigo() As String
        Get
            Return Me.descriptor_codigoField
        End Get
        Set(ByVal value As String)
            Me.descriptor_codigoField = value
        End Set
    End Property

    Public Property descriptor_valor() As String
        Get
            Return Me.descriptor_valorField
        End Get
        Set(ByVal value As String)
            Me.descriptor_valorField = value
        End Set
    End Property

#End Region

End Class

''' <summary>
''' An authorization entry. Apart from the date and the members typed declara_certificado and
''' autorizacion_formato, every member is a plain string, and none has a Specified flag.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038")> _
<System.SerializableAttribute()> _
<System.Diagnostics.DebuggerStepThroughAttribute()> _
<System.ComponentModel.DesignerCategoryAttribute("code")> _
<System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://www.aduana.cl/xml/esquemas/zf/salida/v1")> _
<System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://www.aduana.cl/xml/esquemas/zf/salida/v1", IsNullable:=False)> _
Public Class autorizacion

#Region "Clase autorizacion"

    Private declara_certificadoField As declara_certificado

    Private organismo_emisor_codigoField As String

    Private autorizacion_formatoField As autorizacion_formato

    Private autorizacion_numeroField As String

    ''' <summary>
    ''' Has no Specified partner, so an unassigned field is still written, as the default Date
    ''' value.
    ''' </summary>
    Private autorizacion_fechaField As Date

    Private autorizacion_glosaField As String

    Public Property declara_certificado() As declara_certificado
        Get
            Return Me.declara_certificadoField
        End Get
        Set(ByVal value As declara_certificado)
            Me.declara_certificadoField = value
        End Set
    End Property

    Public Property organismo_emisor_codigo() As String
        Get
            Return Me.organismo_emisor_codigoField
        End Get
        Set(ByVal value As String)
            Me.organismo_emisor_codigoField = value
        End Set
    End Property

    Public Property autorizacion_formato() As autorizacion_formato
        Get
            Return Me.autorizacion_formatoField
        End Get
        Set(ByVal value As autorizacion_formato)
            Me.autorizacion_formatoField = value
        End Set
    End Property

    ''' <summary>
    ''' No integer DataType here, so a number with letters or leading zeros survives unchanged.
    ''' </summary>
    Public Property autorizacion_numero() As String
        Get
            Return Me.autorizacion_numeroField
        End Get
        Set(ByVal value As String)
            Me.autorizacion_numeroField = value
        End Set
    End Property

    ''' <summary>
    ''' The date DataType makes the serializer write only the calendar day; a value holding 15:30 on
    ''' some day comes out as that day alone, and reading it back gives midnight.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date")> _
    Public Property autorizacion_fecha() As Date
        Get
            Return Me.autorizacion_fechaField
        End Get
        Set(ByVal value As Date)
            Me.autorizacion_fechaField = value
        End Set
    End Property

    Public Property autorizacion_glosa() As String
        Get
            Return Me.autorizacion_glosaField
        End Get
        Set(ByVal value As String)
            Me.autorizacion_glosaField = value
        End Set
    End Property

#End Region

End Class

''' <summary>
''' An account line on an item: integer-typed account number plus a rate and a value, both always
''' written.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038")> _
<System.SerializableAttribute()> _
<System.Diagnostics.DebuggerStepThroughAttribute()> _
<System.ComponentModel.DesignerCategoryAttribute("code")> _
<System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://www.aduana.cl/xml/esquemas/zf/salida/v1")> _
<System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://www.aduana.cl/xml/esquemas/zf/salida/v1", IsNullable:=False)> _
Public Class cuenta_item


#Region "Clase cuenta_item"

    Private cuenta_numero_itemField As String

    ''' <summary>
    ''' Always written, 0 when unassigned; no code here relates it to cuenta_valor_item.
    ''' </summary>
    Private cuenta_tasaField As Decimal

    Private cuenta_valor_itemField As Decimal

    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer")> _
    Public Property cuenta_numero_item() As String
        Get
            Return Me.cuenta_numero_itemField
        End Get
        Set(ByVal value As String)
            Me.cuenta_numero_itemField = value
        End Set
    End Property

    Public Property cuenta_tasa() As Decimal
        Get
            Return Me.cuenta_tasaField
        End Get
        Set(ByVal value As Decimal)
            Me.cuenta_tasaField = value
        End Set
    End Property

    Public Property cuenta_valor_item() As Decimal
        Get
            Return Me.cuenta_valor_itemField
        End Get
        Set(ByVal value As Decimal)
            Me.cuenta_valor_itemField = value
        End Set
    End Property

#End Region

End Class

''' <summary>
''' No members, so an instance serializes as an empty URI element. Its root carries no namespace,
''' which sets it and TmstFirma apart from every other class here.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038")> _
<System.SerializableAttribute()> _
<System.Diagnostics.DebuggerStepThroughAttribute()> _
<System.ComponentModel.DesignerCategoryAttribute("code")> _
<System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True)> _
<System.Xml.Serialization.XmlRootAttribute([Namespace]:="", IsNullable:=False)> _
Public Class URI

#Region "Clase URI"


#End Region

End Class

''' <summary>
''' Empty like URI: an instance writes only an empty TmstFirma element outside the document
''' namespace.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038")> _
<System.SerializableAttribute()> _
<System.Diagnostics.DebuggerStepThroughAttribute()> _
<System.ComponentModel.DesignerCategoryAttribute("code")> _
<System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True)> _
<System.Xml.Serialization.XmlRootAttribute([Namespace]:="", IsNullable:=False)> _
Public Class TmstFirma

#Region "Clase TmstFirma"


#End Region

End Class

''' <summary>
''' Root wrapper with a flattened array: XmlElement named representante writes each entry as a
''' representante element directly inside representantes, with no intermediate array element. A
''' Nothing array yields an empty representantes element.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038")> _
<System.SerializableAttribute()> _
<System.Diagnostics.DebuggerStepThroughAttribute()> _
<System.ComponentModel.DesignerCategoryAttribute("code")> _
<System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://www.aduana.cl/xml/esquemas/zf/salida/v1")> _
<System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://www.aduana.cl/xml/esquemas/zf/salida/v1", IsNullable:=False)> _
Public Class representantes

#Region "Clase representantes"

    Private representanteField() As representante

    <System.Xml.Serialization.XmlElementAttribute("representante")> _
    Public Property representante() As representante()
        Get
            Return Me.representanteField
        End Get
        Set(ByVal value As representante())
            Me.representanteField = value
        End Set
    End Property

#End Region

End Class

''' <summary>
''' Same flattened shape as representantes, with one cuenta element per array entry directly under
''' cuentas.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038")> _
<System.SerializableAttribute()> _
<System.Diagnostics.DebuggerStepThroughAttribute()> _
<System.ComponentModel.DesignerCategoryAttribute("code")> _
<System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://www.aduana.cl/xml/esquemas/zf/salida/v1")> _
<System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://www.aduana.cl/xml/esquemas/zf/salida/v1", IsNullable:=False)> _
Public Class cuentas

#Region "Clase cuentas"

    Private cuentaField() As cuenta

    <System.Xml.Serialization.XmlElementAttribute("cuenta")> _
    Public Property cuenta() As cuenta()
        Get
            Return Me.cuentaField
        End Get
        Set(ByVal value As cuenta())
            Me.cuentaField = value
        End Set
    End Property

#End Region

End Class

''' <summary>
''' Holds bulto entries as repeated bulto elements under a bultos root; two packages give two
''' sibling bulto elements.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038")> _
<System.SerializableAttribute()> _
<System.Diagnostics.DebuggerStepThroughAttribute()> _
<System.ComponentModel.DesignerCategoryAttribute("code")> _
<System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://www.aduana.cl/xml/esquemas/zf/salida/v1")> _
<System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://www.aduana.cl/xml/esquemas/zf/salida/v1", IsNullable:=False)> _
Public Class bultos

#Region "Clase bultos"

    Private bultoField() As bulto

    <System.Xml.Serialization.XmlElementAttribute("bulto")> _
    Public Property bulto() As bulto()
        Get
            Return Me.bultoField
        End Get
        Set(ByVal value As bulto())
            Me.bultoField = value
        End Set
    End Property

#End Region

End Class

''' <summary>
''' Repeated contenedor elements under contenedores, following the same flattened pattern.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038")> _
<System.SerializableAttribute()> _
<System.Diagnostics.DebuggerStepThroughAttribute()> _
<System.ComponentModel.DesignerCategoryAttribute("code")> _
<System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://www.aduana.cl/xml/esquemas/zf/salida/v1")> _
<System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://www.aduana.cl/xml/esquemas/zf/salida/v1", IsNullable:=False)> _
Public Class contenedores

#Region "Clase contenedores"

    Private contenedorField() As contenedor

    <System.Xml.Serialization.XmlElementAttribute("contenedor")> _
    Public Property contenedor() As contenedor()
        Get
            Return Me.contenedorField
        End Get
        Set(ByVal value As contenedor())
            Me.contenedorField = value
        End Set
    End Property

#End Region

End Class

''' <summary>
''' Root for item entries; each array entry becomes one item element inside items, in array order.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038")> _
<System.SerializableAttribute()> _
<System.Diagnostics.DebuggerStepThroughAttribute()> _
<System.ComponentModel.DesignerCategoryAttribute("code")> _
<System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://www.aduana.cl/xml/esquemas/zf/salida/v1")> _
<System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://www.aduana.cl/xml/esquemas/zf/salida/v1", IsNullable:=False)> _
Public Class items

#Region "Clase items"

    Private itemField() As item

    <System.Xml.Serialization.XmlElementAttribute("item")> _
    Public Property item() As item()
        Get
            Return Me.itemField
        End Get
        Set(ByVal value As item())
            Me.itemField = value
        End Set
    End Property

#End Region

End Class

''' <summary>
''' Gives, as a standalone root, the same cuentas_item/cuenta_item nesting that item.cuentas_item
''' writes through XmlArrayItem.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038")> _
<System.SerializableAttribute()> _
<System.Diagnostics.DebuggerStepThroughAttribute()> _
<System.ComponentModel.DesignerCategoryAttribute("code")> _
<System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://www.aduana.cl/xml/esquemas/zf/salida/v1")> _
<System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://www.aduana.cl/xml/esquemas/zf/salida/v1", IsNullable:=False)> _
Public Class cuentas_item

#Region "Clase cuentas_item"

    Private cuenta_itemField() As cuenta_item

    <System.Xml.Serialization.XmlElementAttribute("cuenta_item")> _
    Public Property cuenta_item() As cuenta_item()
        Get
            Return Me.cuenta_itemField
        End Get
        Set(ByVal value As cuenta_item())
            Me.cuenta_itemField = value
        End Set
    End Property

#End Region

End Class

''' <summary>
''' Standalone form of the descriptores/descriptor nesting that item.descriptores produces inside an
''' item.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038")> _
<System.SerializableAttribute()> _
<System.Diagnostics.DebuggerStepThroughAttribute()> _
<System.ComponentModel.DesignerCategoryAttribute("code")> _
<System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://www.aduana.cl/xml/esquemas/zf/salida/v1")> _
<System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://www.aduana.cl/xml/esquemas/zf/salida/v1", IsNullable:=False)> _
Public Class descriptores

#Region "Clase descriptores"

    Private descriptorField() As descriptor

    <System.Xml.Serialization.XmlElementAttribute("descriptor")> _
    Public Property descriptor() As descriptor()
        Get
            Return Me.descriptorField
        End Get
        Set(ByVal value As descriptor())
            Me.descriptorField = value
        End Set
    End Property

#End Region

End Class

''' <summary>
''' Standalone form of the autorizaciones/autorizacion nesting written by item.autorizaciones.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038")> _
<System.SerializableAttribute()> _
<System.Diagnostics.DebuggerStepThroughAttribute()> _
<System.ComponentModel.DesignerCategoryAttribute("code")> _
<System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://www.aduana.cl/xml/esquemas/zf/salida/v1")> _
<System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://www.aduana.cl/xml/esquemas/zf/salida/v1", IsNullable:=False)> _
Public Class autorizaciones

#Region "Clase Autorizaciones"

    Private autorizacionField() As autorizacion

    <System.Xml.Serialization.XmlElementAttribute("autorizacion")> _
    Public Property autorizacion() As autorizacion()
        Get
            Return Me.autorizacionField
        End Get
        Set(ByVal value As autorizacion())
            Me.autorizacionField = value
        End Set
    End Property

#End Region

End Class

#End Region

End Namespace
