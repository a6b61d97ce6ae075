' Defines classes that XmlSerializer turns into XML elements of one ingreso namespace, and reads
' back from them, to send customs entry data. cabecera, bulto, contenedor, documentoadjunto and
' item can each be a root element; item also nests arrays of autorizacion_organismos_externos and
' descriptor. The classes have no logic beyond get and set, so what reaches the XML depends on the
' attributes on each property and on how callers fill them. Most decimal and date values come in
' pairs: a Nullable value plus a Boolean flag ending in Specified. A caller must set both, or the
' value is silently left out. The classes share no state and need no call order; the serializer
' reads and writes the properties by reflection.
Imports System.Data.SqlClient
Imports System.Xml
Imports System.Xml.Serialization


Namespace Renvalio.CIaduDocIngreso
#Region "Clases para enviar a SIGAD"

    ''' <summary>
    ''' Each instance writes as a root element named bulto in the ingreso namespace. AnonymousType
    ''' means the schema has no named type for it. IsNullable False on the root means a bulto is not
    ''' written as a nil root element. Serializable lets formatter-based serialization copy the
    ''' private fields. DebuggerStepThrough makes the debugger step over these plain accessors.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, Namespace:="http://www.aduana.cl/xml/esquemas/zf/ingreso/v2"), _
     System.Xml.Serialization.XmlRootAttribute(Namespace:="http://www.aduana.cl/xml/esquemas/zf/ingreso/v2", IsNullable:=False)> _
    Public Class bulto

        ''' <summary>
        ''' Backing fields only hold values. No setter checks length, format or range, so a bad
        ''' value is caught only by whatever reads the XML later.
        ''' </summary>
        Private tipo_bulto_codigoField As String

        ''' <summary>
        ''' This is kept as a String rather than a number because the property carries the integer
        ''' XML data type (see cantidad_bulto). The text is written exactly as stored.
        ''' </summary>
        Private cantidad_bultoField As String

        ''' <summary>
        ''' This works with peso_bultoFieldSpecified below. The value decides what is written; the
        ''' flag decides whether the element is written at all.
        ''' </summary>
        Private peso_bultoField As System.Nullable(Of Decimal)

        Private peso_bultoFieldSpecified As Boolean

        Private descripcion_bultoField As String

        Public Property tipo_bulto_codigo() As String
            Get
                Return Me.tipo_bulto_codigoField
            End Get
            Set(ByVal value As String)
                Me.tipo_bulto_codigoField = value
            End Set
        End Property

        ''' <summary>
        ''' With DataType integer on a String, the serializer handles the value as text of an
        ''' xs:integer. For example, "12" goes out as
        ''' &lt;cantidad_bulto&gt;12&lt;/cantidad_bulto&gt;. This class does no numeric check of its
        ''' own, so callers must supply digits. When the value is Nothing the element is left out,
        ''' because IsNullable is not set.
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
        ''' This has three outcomes when serialized. If peso_bultoSpecified is False, no element is
        ''' written whatever the value. If it is True and the value is Nothing, an empty element
        ''' with xsi:nil="true" is written. If it is True and the value is 4.5,
        ''' &lt;peso_bulto&gt;4.5&lt;/peso_bulto&gt; is written.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property peso_bulto() As System.Nullable(Of Decimal)
            Get
                Return Me.peso_bultoField
            End Get
            Set(ByVal value As System.Nullable(Of Decimal))
                Me.peso_bultoField = value
            End Set
        End Property

        ''' <summary>
        ''' XmlSerializer pairs this flag with peso_bulto by its name (the member name plus
        ''' "Specified"), so renaming either one breaks the pairing. XmlIgnore keeps the flag itself
        ''' out of the XML. On deserialization the serializer sets it to True when the element is
        ''' present.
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

        ''' <summary>
        ''' This plain String has no IsNullable, so Nothing omits the element entirely rather than
        ''' writing nil. An empty string writes an empty element. Callers that need the element to
        ''' be present must assign at least an empty string.
        ''' </summary>
        Public Property descripcion_bulto() As String
            Get
                Return Me.descripcion_bultoField
            End Get
            Set(ByVal value As String)
                Me.descripcion_bultoField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' The header record, written as a root element named cabecera in the same namespace. It mixes
    ''' three kinds of String: plain ones, which drop out when Nothing; nillable ones, which write
    ''' xsi:nil when Nothing; and integer-typed ones. It also has five decimal amounts, each paired
    ''' with its own Specified flag.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, Namespace:="http://www.aduana.cl/xml/esquemas/zf/ingreso/v2"), _
     System.Xml.Serialization.XmlRootAttribute(Namespace:="http://www.aduana.cl/xml/esquemas/zf/ingreso/v2", IsNullable:=False)> _
    Public Class cabecera

        ''' <summary>
        ''' The String fields map one to one to elements. Whether Nothing leaves an element out or
        ''' writes it as nil depends only on the attribute on the matching property, not on the
        ''' field.
        ''' </summary>
        Private garantia_numeroField As String

        Private informacion_adicionalField As String

        Private procedencia_codigoField As String

        Private numero_provisorioField As String

        Private region_codigoField As String

        Private numero_interno_usuarioField As String

        Private pais_codigoField As String

        Private zona_franca_extension_codigoField As String

        Private centro_exportacion_codigoField As String

        Private zona_franca_otra_codigoField As String

        Private glosaField As String

        Private usuario_rut_numeroField As String

        Private usuario_rut_dvField As String

        Private puerto_embarque_codigoField As String

        Private tipo_tramite_codigoField As String

        Private ubicacion_destino_codigoField As String

        Private moneda_codigoField As String

        Private medio_transporte_codigoField As String

        Private pais_origenField As String

        ''' <summary>
        ''' The five Nullable Decimal fields from here down each have a Boolean partner. A value
        ''' assigned without setting its partner to True is kept in memory but never serialized.
        ''' </summary>
        Private valor_fobField As System.Nullable(Of Decimal)

        Private valor_fobFieldSpecified As Boolean

        Private valor_fleteField As System.Nullable(Of Decimal)

        Private valor_fleteFieldSpecified As Boolean

        Private valor_seguroField As System.Nullable(Of Decimal)

        Private valor_seguroFieldSpecified As Boolean

        Private valor_cifField As System.Nullable(Of Decimal)

        Private valor_cifFieldSpecified As Boolean

        Private monto_operacionField As System.Nullable(Of Decimal)

        Private monto_operacionFieldSpecified As Boolean

        Private clausulaField As String

        Private transbordo_nacionalField As String

        Private transbordo_extranjeroField As String

        Private almacenistaField As String

        Private ubicacion_zona_primariaField As String

        ''' <summary>
        ''' This string is both integer-typed and nillable, and it has no Specified partner. So the
        ''' element is always present: with its digits when set, or as xsi:nil when Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="integer", IsNullable:=True)> _
        Public Property garantia_numero() As String
            Get
                Return Me.garantia_numeroField
            End Get
            Set(ByVal value As String)
                Me.garantia_numeroField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property informacion_adicional() As String
            Get
                Return Me.informacion_adicionalField
            End Get
            Set(ByVal value As String)
                Me.informacion_adicionalField = value
            End Set
        End Property

        ''' <summary>
        ''' Unlike garantia_numero, this has no IsNullable. Leaving it as Nothing removes the
        ''' procedencia_codigo element from the output, which a schema that requires it would
        ''' reject.
        ''' </summary>
        Public Property procedencia_codigo() As String
            Get
                Return Me.procedencia_codigoField
            End Get
            Set(ByVal value As String)
                Me.procedencia_codigoField = value
            End Set
        End Property

        ''' <summary>
        ''' This is nillable and integer-typed, like garantia_numero, so when unset it still appears
        ''' as a nil element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="integer", IsNullable:=True)> _
        Public Property numero_provisorio() As String
            Get
                Return Me.numero_provisorioField
            End Get
            Set(ByVal value As String)
                Me.numero_provisorioField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property region_codigo() As String
            Get
                Return Me.region_codigoField
            End Get
            Set(ByVal value As String)
                Me.region_codigoField = value
            End Set
        End Property

        Public Property numero_interno_usuario() As String
            Get
                Return Me.numero_interno_usuarioField
            End Get
            Set(ByVal value As String)
                Me.numero_interno_usuarioField = value
            End Set
        End Property

        ''' <summary>
        ''' This is held as text under the integer data type, like garantia_numero, so a value with
        ''' leading zeros stays as given in this object.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="integer", IsNullable:=True)> _
        Public Property pais_codigo() As String
            Get
                Return Me.pais_codigoField
            End Get
            Set(ByVal value As String)
                Me.pais_codigoField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property zona_franca_extension_codigo() As String
            Get
                Return Me.zona_franca_extension_codigoField
            End Get
            Set(ByVal value As String)
                Me.zona_franca_extension_codigoField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property centro_exportacion_codigo() As String
            Get
                Return Me.centro_exportacion_codigoField
            End Get
            Set(ByVal value As String)
                Me.centro_exportacion_codigoField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property zona_franca_otra_codigo() As String
            Get
                Return Me.zona_franca_otra_codigoField
            End Get
            Set(ByVal value As String)
                Me.zona_franca_otra_codigoField = value
            End Set
        End Property

        ''' <summary>
        ''' glosa has no attribute, so it follows the plain-String rule: omitted when Nothing, empty
        ''' element when "".
        ''' </summary>
        Public Property glosa() As String
            Get
                Return Me.glosaField
            End Get
            Set(ByVal value As String)
                Me.glosaField = value
            End Set
        End Property

        ''' <summary>
        ''' This is integer-typed but not nillable, so Nothing drops the element, while any set
        ''' value is written as given. It is paired only by convention with usuario_rut_dv; nothing
        ''' here checks one against the other.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="integer")> _
        Public Property usuario_rut_numero() As String
            Get
                Return Me.usuario_rut_numeroField
            End Get
            Set(ByVal value As String)
                Me.usuario_rut_numeroField = value
            End Set
        End Property

        ''' <summary>
        ''' This is stored independently of usuario_rut_numero. No check digit is computed or
        ''' verified in this class.
        ''' </summary>
        Public Property usuario_rut_dv() As String
            Get
                Return Me.usuario_rut_dvField
            End Get
            Set(ByVal value As String)
                Me.usuario_rut_dvField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property puerto_embarque_codigo() As String
            Get
                Return Me.puerto_embarque_codigoField
            End Get
            Set(ByVal value As String)
                Me.puerto_embarque_codigoField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property tipo_tramite_codigo() As String
            Get
                Return Me.tipo_tramite_codigoField
            End Get
            Set(ByVal value As String)
                Me.tipo_tramite_codigoField = value
            End Set
        End Property

        ''' <summary>
        ''' ubicacion_destino_codigo and moneda_codigo are plain Strings: when unset they are
        ''' omitted, not written as nil.
        ''' </summary>
        Public Property ubicacion_destino_codigo() As String
            Get
                Return Me.ubicacion_destino_codigoField
            End Get
            Set(ByVal value As String)
                Me.ubicacion_destino_codigoField = value
            End Set
        End Property

        Public Property moneda_codigo() As String
            Get
                Return Me.moneda_codigoField
            End Get
            Set(ByVal value As String)
                Me.moneda_codigoField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property medio_transporte_codigo() As String
            Get
                Return Me.medio_transporte_codigoField
            End Get
            Set(ByVal value As String)
                Me.medio_transporte_codigoField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(DataType:="integer", IsNullable:=True)> _
        Public Property pais_origen() As String
            Get
                Return Me.pais_origenField
            End Get
            Set(ByVal value As String)
                Me.pais_origenField = value
            End Set
        End Property

        ''' <summary>
        ''' This follows the same three-outcome rule as peso_bulto. For example, valor_fob = 1500.25
        ''' with valor_fobSpecified = True writes &lt;valor_fob&gt;1500.25&lt;/valor_fob&gt;. The
        ''' same value with the flag False writes nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property valor_fob() As System.Nullable(Of Decimal)
            Get
                Return Me.valor_fobField
            End Get
            Set(ByVal value As System.Nullable(Of Decimal))
                Me.valor_fobField = value
            End Set
        End Property

        ''' <summary>
        ''' Each amount has its own flag, so setting valor_fobSpecified does not affect valor_flete,
        ''' valor_seguro, valor_cif or monto_operacion. Each one must be switched on separately.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property valor_fobSpecified() As Boolean
            Get
                Return Me.valor_fobFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.valor_fobFieldSpecified = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property valor_flete() As System.Nullable(Of Decimal)
            Get
                Return Me.valor_fleteField
            End Get
            Set(ByVal value As System.Nullable(Of Decimal))
                Me.valor_fleteField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property valor_fleteSpecified() As Boolean
            Get
                Return Me.valor_fleteFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.valor_fleteFieldSpecified = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property valor_seguro() As System.Nullable(Of Decimal)
            Get
                Return Me.valor_seguroField
            End Get
            Set(ByVal value As System.Nullable(Of Decimal))
                Me.valor_seguroField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property valor_seguroSpecified() As Boolean
            Get
                Return Me.valor_seguroFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.valor_seguroFieldSpecified = value
            End Set
        End Property

        ''' <summary>
        ''' valor_cif is set on its own. The class neither computes it from valor_fob, valor_flete
        ''' and valor_seguro nor checks it against them, so any consistency between them rests with
        ''' the caller.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property valor_cif() As System.Nullable(Of Decimal)
            Get
                Return Me.valor_cifField
            End Get
            Set(ByVal value As System.Nullable(Of Decimal))
                Me.valor_cifField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property valor_cifSpecified() As Boolean
            Get
                Return Me.valor_cifFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.valor_cifFieldSpecified = value
            End Set
        End Property

        ''' <summary>
        ''' This follows the same flag rule as the other amounts. After deserialization,
        ''' monto_operacionSpecified tells whether the element was present, which a Nothing value
        ''' alone cannot show, because a nil element also yields Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property monto_operacion() As System.Nullable(Of Decimal)
            Get
                Return Me.monto_operacionField
            End Get
            Set(ByVal value As System.Nullable(Of Decimal))
                Me.monto_operacionField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property monto_operacionSpecified() As Boolean
            Get
                Return Me.monto_operacionFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.monto_operacionFieldSpecified = value
            End Set
        End Property

        ''' <summary>
        ''' The remaining strings in cabecera are all nillable. When Nothing they still produce an
        ''' element marked xsi:nil instead of disappearing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property clausula() As String
            Get
                Return Me.clausulaField
            End Get
            Set(ByVal value As String)
                Me.clausulaField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property transbordo_nacional() As String
            Get
                Return Me.transbordo_nacionalField
            End Get
            Set(ByVal value As String)
                Me.transbordo_nacionalField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property transbordo_extranjero() As String
            Get
                Return Me.transbordo_extranjeroField
            End Get
            Set(ByVal value As String)
                Me.transbordo_extranjeroField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property almacenista() As String
            Get
                Return Me.almacenistaField
            End Get
            Set(ByVal value As String)
                Me.almacenistaField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property ubicacion_zona_primaria() As String
            Get
                Return Me.ubicacion_zona_primariaField
            End Get
            Set(ByVal value As String)
                Me.ubicacion_zona_primariaField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' This is a root-capable element named contenedor with two plain Strings. Either one left as
    ''' Nothing is omitted from the output.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, Namespace:="http://www.aduana.cl/xml/esquemas/zf/ingreso/v2"), _
     System.Xml.Serialization.XmlRootAttribute(Namespace:="http://www.aduana.cl/xml/esquemas/zf/ingreso/v2", IsNullable:=False)> _
    Public Class contenedor

        Private contenedor_tipo_codigoField As String

        Private contenedor_numeroField As String

        Public Property contenedor_tipo_codigo() As String
            Get
                Return Me.contenedor_tipo_codigoField
            End Get
            Set(ByVal value As String)
                Me.contenedor_tipo_codigoField = value
            End Set
        End Property

        Public Property contenedor_numero() As String
            Get
                Return Me.contenedor_numeroField
            End Get
            Set(ByVal value As String)
                Me.contenedor_numeroField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' A code and value pair. It is used as the item type of item.descriptores, where each instance
    ''' becomes one descriptor element inside the descriptores wrapper.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, Namespace:="http://www.aduana.cl/xml/esquemas/zf/ingreso/v2"), _
     System.Xml.Serialization.XmlRootAttribute(Namespace:="http://www.aduana.cl/xml/esquemas/zf/ingreso/v2", IsNullable:=False)> _
    Public Class descriptor

        Private descriptor_codigoField As String

        Private descriptor_valorField As String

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
    End Class

    ''' <summary>
    ''' An authorization entry. It is used as the item type of
    ''' item.autorizaciones_organismos_externos and can also be a root element on its own. Only
    ''' glosa_autorizacion is nillable; the other strings drop out when Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, Namespace:="http://www.aduana.cl/xml/esquemas/zf/ingreso/v2"), _
     System.Xml.Serialization.XmlRootAttribute(Namespace:="http://www.aduana.cl/xml/esquemas/zf/ingreso/v2", IsNullable:=False)> _
    Public Class autorizacion_organismos_externos

        Private declara_certificadoField As String

        Private organismo_externo_codigoField As String

        Private tipoField As String

        Private numeroField As String

        ''' <summary>
        ''' This is a non-nullable Date with no Specified partner, so it is always serialized. If
        ''' never assigned, it holds Date.MinValue and that date is written.
        ''' </summary>
        Private fechaField As Date

        Private glosa_autorizacionField As String

        Public Property declara_certificado() As String
            Get
                Return Me.declara_certificadoField
            End Get
            Set(ByVal value As String)
                Me.declara_certificadoField = value
            End Set
        End Property

        Public Property organismo_externo_codigo() As String
            Get
                Return Me.organismo_externo_codigoField
            End Get
            Set(ByVal value As String)
                Me.organismo_externo_codigoField = value
            End Set
        End Property

        Public Property tipo() As String
            Get
                Return Me.tipoField
            End Get
            Set(ByVal value As String)
                Me.tipoField = value
            End Set
        End Property

        Public Property numero() As String
            Get
                Return Me.numeroField
            End Get
            Set(ByVal value As String)
                Me.numeroField = value
            End Set
        End Property

        ''' <summary>
        ''' DataType date writes only the date part in yyyy-MM-dd form. Any time of day on the
        ''' assigned value is discarded in the XML.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="date")> _
        Public Property fecha() As Date
            Get
                Return Me.fechaField
            End Get
            Set(ByVal value As Date)
                Me.fechaField = value
            End Set
        End Property

        ''' <summary>
        ''' When Nothing, this writes xsi:nil, unlike the other strings in this class.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property glosa_autorizacion() As String
            Get
                Return Me.glosa_autorizacionField
            End Get
            Set(ByVal value As String)
                Me.glosa_autorizacionField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' One line of goods, written as a root element named item. It combines plain and integer-typed
    ''' strings, three decimals with Specified flags, one always-written decimal, and two nested
    ''' arrays whose wrappers become child elements.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, Namespace:="http://www.aduana.cl/xml/esquemas/zf/ingreso/v2"), _
     System.Xml.Serialization.XmlRootAttribute(Namespace:="http://www.aduana.cl/xml/esquemas/zf/ingreso/v2", IsNullable:=False)> _
    Public Class item

        ''' <summary>
        ''' nro_item is integer-typed and not nillable, so an unset number leaves the element out.
        ''' </summary>
        Private nro_itemField As String

        Private codigo_arancelarioField As String

        Private cantidad_unidad_medida_arancelariaField As System.Nullable(Of Decimal)

        Private cantidad_unidad_medida_arancelariaFieldSpecified As Boolean

        Private unidad_medida_codigoField As String

        Private unidades_setField As System.Nullable(Of Decimal)

        Private unidades_setFieldSpecified As Boolean

        ''' <summary>
        ''' cantidad is a plain Decimal with no flag, so it is always written. An item whose
        ''' cantidad was never set goes out as 0.
        ''' </summary>
        Private cantidadField As Decimal

        Private total_valor_cifField As System.Nullable(Of Decimal)

        Private total_valor_cifFieldSpecified As Boolean

        Private total_valor_ingresoField As System.Nullable(Of Decimal)

        Private total_valor_ingresoFieldSpecified As Boolean

        ''' <summary>
        ''' Arrays are fixed in size. To add an authorization, a caller must build and assign a new
        ''' array, because the getter returns the stored array itself.
        ''' </summary>
        Private autorizaciones_organismos_externosField() As autorizacion_organismos_externos

        Private pdm_codigoField As String

        Private descriptoresField() As descriptor

        <System.Xml.Serialization.XmlElementAttribute(DataType:="integer")> _
        Public Property nro_item() As String
            Get
                Return Me.nro_itemField
            End Get
            Set(ByVal value As String)
                Me.nro_itemField = value
            End Set
        End Property

        Public Property codigo_arancelario() As String
            Get
                Return Me.codigo_arancelarioField
            End Get
            Set(ByVal value As String)
                Me.codigo_arancelarioField = value
            End Set
        End Property

        ''' <summary>
        ''' cantidad_unidad_medida_arancelaria, unidades_set, total_valor_cif and
        ''' total_valor_ingreso all use the value-plus-Specified rule described for peso_bulto.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property cantidad_unidad_medida_arancelaria() As System.Nullable(Of Decimal)
            Get
                Return Me.cantidad_unidad_medida_arancelariaField
            End Get
            Set(ByVal value As System.Nullable(Of Decimal))
                Me.cantidad_unidad_medida_arancelariaField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property cantidad_unidad_medida_arancelariaSpecified() As Boolean
            Get
                Return Me.cantidad_unidad_medida_arancelariaFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.cantidad_unidad_medida_arancelariaFieldSpecified = value
            End Set
        End Property

        Public Property unidad_medida_codigo() As String
            Get
                Return Me.unidad_medida_codigoField
            End Get
            Set(ByVal value As String)
                Me.unidad_medida_codigoField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property unidades_set() As System.Nullable(Of Decimal)
            Get
                Return Me.unidades_setField
            End Get
            Set(ByVal value As System.Nullable(Of Decimal))
                Me.unidades_setField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property unidades_setSpecified() As Boolean
            Get
                Return Me.unidades_setFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.unidades_setFieldSpecified = value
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

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property total_valor_cif() As System.Nullable(Of Decimal)
            Get
                Return Me.total_valor_cifField
            End Get
            Set(ByVal value As System.Nullable(Of Decimal))
                Me.total_valor_cifField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property total_valor_cifSpecified() As Boolean
            Get
                Return Me.total_valor_cifFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.total_valor_cifFieldSpecified = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property total_valor_ingreso() As System.Nullable(Of Decimal)
            Get
                Return Me.total_valor_ingresoField
            End Get
            Set(ByVal value As System.Nullable(Of Decimal))
                Me.total_valor_ingresoField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property total_valor_ingresoSpecified() As Boolean
            Get
                Return Me.total_valor_ingresoFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.total_valor_ingresoFieldSpecified = value
            End Set
        End Property

        ''' <summary>
        ''' XmlArray writes a wrapper element named autorizaciones_organismos_externos with one
        ''' autorizacion_organismos_externos child per entry. A Nothing array writes the wrapper as
        ''' xsi:nil. An empty array writes an empty wrapper. For example, two entries produce a
        ''' wrapper with two children.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=True), _
         System.Xml.Serialization.XmlArrayItemAttribute("autorizacion_organismos_externos", IsNullable:=False)> _
        Public Property autorizaciones_organismos_externos() As autorizacion_organismos_externos()
            Get
                Return Me.autorizaciones_organismos_externosField
            End Get
            Set(ByVal value As autorizacion_organismos_externos())
                Me.autorizaciones_organismos_externosField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property pdm_codigo() As String
            Get
                Return Me.pdm_codigoField
            End Get
            Set(ByVal value As String)
                Me.pdm_codigoField = value
            End Set
        End Property

        ''' <summary>
        ''' This follows the same wrapper rule as autorizaciones_organismos_externos. Each
        ''' descriptor entry becomes a descriptor child of a descriptores element. Setting the array
        ''' to Nothing writes a nil wrapper, not an absent one.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=True), _
         System.Xml.Serialization.XmlArrayItemAttribute("descriptor", IsNullable:=False)> _
        Public Property descriptores() As descriptor()
            Get
                Return Me.descriptoresField
            End Get
            Set(ByVal value As descriptor())
                Me.descriptoresField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' An attached document reference, written as a root element named documentoadjunto.
    ''' tipo_codigo and numero_documento are plain Strings that drop out when Nothing; the rest are
    ''' nillable.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, Namespace:="http://www.aduana.cl/xml/esquemas/zf/ingreso/v2"), _
     System.Xml.Serialization.XmlRootAttribute(Namespace:="http://www.aduana.cl/xml/esquemas/zf/ingreso/v2", IsNullable:=False)> _
    Public Class documentoadjunto

        Private tipo_codigoField As String

        Private numero_documentoField As String

        ''' <summary>
        ''' fecha_documento is the only nullable date here, so it can be left out by its flag. This
        ''' differs from autorizacion_organismos_externos.fecha, which is always written.
        ''' </summary>
        Private fecha_documentoField As System.Nullable(Of Date)

        Private fecha_documentoFieldSpecified As Boolean

        Private emisorField As String

        Private aduana_origen_codigoField As String

        Private rut_numeroField As String

        Private rut_dvField As String

        Public Property tipo_codigo() As String
            Get
                Return Me.tipo_codigoField
            End Get
            Set(ByVal value As String)
                Me.tipo_codigoField = value
            End Set
        End Property

        Public Property numero_documento() As String
            Get
                Return Me.numero_documentoField
            End Get
            Set(ByVal value As String)
                Me.numero_documentoField = value
            End Set
        End Property

        ''' <summary>
        ''' This combines the date data type with the Specified rule. With the flag True and a value
        ''' set, only the date part is written. With the flag True and Nothing, a nil element is
        ''' written. With the flag False, nothing is written.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="date", IsNullable:=True)> _
        Public Property fecha_documento() As System.Nullable(Of Date)
            Get
                Return Me.fecha_documentoField
            End Get
            Set(ByVal value As System.Nullable(Of Date))
                Me.fecha_documentoField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property fecha_documentoSpecified() As Boolean
            Get
                Return Me.fecha_documentoFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.fecha_documentoFieldSpecified = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property emisor() As String
            Get
                Return Me.emisorField
            End Get
            Set(ByVal value As String)
                Me.emisorField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property aduana_origen_codigo() As String
            Get
                Return Me.aduana_origen_codigoField
            End Get
            Set(ByVal value As String)
                Me.aduana_origen_codigoField = value
            End Set
        End Property

        ''' <summary>
        ''' This is integer-typed and nillable, so when Nothing it still writes a nil element.
        ''' rut_dv is stored separately and is not derived from it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="integer", IsNullable:=True)> _
        Public Property rut_numero() As String
            Get
                Return Me.rut_numeroField
            End Get
            Set(ByVal value As String)
                Me.rut_numeroField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property rut_dv() As String
            Get
                Return Me.rut_dvField
            End Get
            Set(ByVal value As String)
                Me.rut_dvField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' An empty class whose root element URI has no namespace, unlike the classes above.
    ''' Serializing an instance writes an empty URI element. Deserializing gives an object with no
    ''' data, since there are no members to fill.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038"), _
    System.SerializableAttribute(), _
    System.Diagnostics.DebuggerStepThroughAttribute(), _
    System.ComponentModel.DesignerCategoryAttribute("code"), _
    System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
    System.Xml.Serialization.XmlRootAttribute(Namespace:="", IsNullable:=False)> _
    Public Class URI

    End Class
#End Region
End Namespace
