' Holds the data of one document as plain objects that XmlSerializer turns into XML and back:
' cabecera, documentoadjunto, bulto, contenedor and item, where each item carries arrays of
' autorizacion_organismos_externos and descriptor entries. Every property only stores and returns
' its private field, so nothing here checks, converts or computes a value, and all mapping rules
' come from the attributes. Callers fill the objects before serializing, and for each optional
' decimal or date they must also set the matching Specified flag, because the serializer reads
' that flag to decide whether the element is written. Reading XML fills the same fields and flags
' in reverse.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Renvalio.clDecIngresoV2

    ''' <summary>
    ''' AnonymousType:=True maps the class to an unnamed schema type, and XmlRoot lets XmlSerializer
    ''' read or write it as a top-level element in the namespace it shares with the other classes.
    ''' Serializable covers runtime serialization of the private fields, while the XML mapping uses
    ''' only the public read-write properties, in the order they are declared, so moving a property
    ''' can change the element order in the output.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, Namespace:="http://garsaro.cl/sve/doc/ingreso"), _
     System.Xml.Serialization.XmlRootAttribute(Namespace:="http://garsaro.cl/sve/doc/ingreso", IsNullable:=False)> _
    Public Class cabecera

        Private numero_atencionField As String

        ''' <summary>
        ''' The property for this field is marked xs:integer but kept as String, so a number of any
        ''' length travels as text with no numeric range or overflow, and the caller must supply the
        ''' digits already in their final form.
        ''' </summary>
        Private garantia_numeroField As String

        Private informacion_adicionalField As String

        ''' <summary>
        ''' String codes like this one are stored exactly as given: no trimming, padding or lookup
        ''' happens anywhere in the class, so the text the caller sets is the text that is written.
        ''' </summary>
        Private procedencia_codigoField As String

        Private numero_provisorioField As String

        Private region_codigoField As String

        Private numero_interno_usuarioField As String

        ''' <summary>
        ''' pais_codigo and pais_origen both map to xs:integer strings, so a value such as "12" is
        ''' written verbatim, and the text must already be a valid integer for the XML to match that
        ''' type.
        ''' </summary>
        Private pais_codigoField As String

        Private zona_franca_extension_codigoField As String

        Private centro_exportacion_codigoField As String

        Private zona_franca_otra_codigoField As String

        Private glosaField As String

        ''' <summary>
        ''' usuario_rut_numero and usuario_rut_dv are separate fields and separate elements; nothing
        ''' here joins them or checks one against the other.
        ''' </summary>
        Private usuario_rut_numeroField As String

        Private usuario_rut_dvField As String

        Private puerto_embarque_codigoField As String

        Private tipo_tramite_codigoField As String

        Private ubicacion_destino_codigoField As String

        Private moneda_codigoField As String

        Private medio_transporte_codigoField As String

        Private pais_origenField As String

        ''' <summary>
        ''' valor_fob through monto_operacion are Nullable(Of Decimal), and each has its own
        ''' Specified flag declared next to its property. The serializer looks at the flag first, so
        ''' a value stored here stays out of the XML until its flag is True.
        ''' </summary>
        Private valor_fobField As System.Nullable(Of Decimal)

        Private valor_fleteField As System.Nullable(Of Decimal)

        Private valor_seguroField As System.Nullable(Of Decimal)

        Private valor_cifField As System.Nullable(Of Decimal)

        Private monto_operacionField As System.Nullable(Of Decimal)

        ''' <summary>
        ''' From clausula onward the header goes back to plain strings, each nillable in XML.
        ''' </summary>
        Private clausulaField As String

        Private transbordo_nacionalField As String

        Private transbordo_extranjeroField As String

        Private ingreso_documentalField As String

        Private almacenistaField As String

        Private ubicacion_zona_primariaField As String

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="integer", IsNullable:=True)> _
        Public Property garantia_numero() As String
            Get
                ' The stored text is returned unchanged. With DataType integer, the serializer
                ' keeps digits such as "123456" as a string instead of parsing them into a number.
                Return Me.garantia_numeroField
            End Get
            Set(ByVal value As String)
                ' Assigning Nothing does not remove the element. Because IsNullable is True, the
                ' serializer writes an empty element with xsi:nil="true", and reading such an
                ' element sets the field back to Nothing.
                Me.garantia_numeroField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property informacion_adicional() As String
            Get
                Return Me.informacion_adicionalField
            End Get
            Set(ByVal value As String)
                ' Free text is written as is. The XML writer escapes characters such as & and < on
                ' output and the reader unescapes them, so callers should not escape them
                ' beforehand.
                Me.informacion_adicionalField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property procedencia_codigo() As String
            Get
                Return Me.procedencia_codigoField
            End Get
            Set(ByVal value As String)
                Me.procedencia_codigoField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="integer", IsNullable:=True)> _
        Public Property numero_provisorio() As String
            Get
                ' Uses the same integer-as-text mapping as garantia_numero. A leading zero set by
                ' the caller, as in "0042", is passed through untouched by this class.
                Return Me.numero_provisorioField
            End Get
            Set(ByVal value As String)
                Me.numero_provisorioField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property region_codigo() As String
            Get
                Return Me.region_codigoField
            End Get
            Set(ByVal value As String)
                ' A Nothing value here is written as a nil element rather than omitted, the same
                ' as the other IsNullable strings in cabecera.
                Me.region_codigoField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property numero_interno_usuario() As String
            Get
                Return Me.numero_interno_usuarioField
            End Get
            Set(ByVal value As String)
                Me.numero_interno_usuarioField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="integer", IsNullable:=True)> _
        Public Property pais_codigo() As String
            Get
                ' The xs:integer mapping is declared here; the field itself stays a String, so
                ' callers convert any numeric value to text before assigning it.
                Return Me.pais_codigoField
            End Get
            Set(ByVal value As String)
                Me.pais_codigoField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property zona_franca_extension_codigo() As String
            Get
                Return Me.zona_franca_extension_codigoField
            End Get
            Set(ByVal value As String)
                Me.zona_franca_extension_codigoField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property centro_exportacion_codigo() As String
            Get
                Return Me.centro_exportacion_codigoField
            End Get
            Set(ByVal value As String)
                Me.centro_exportacion_codigoField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property zona_franca_otra_codigo() As String
            Get
                Return Me.zona_franca_otra_codigoField
            End Get
            Set(ByVal value As String)
                Me.zona_franca_otra_codigoField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property glosa() As String
            Get
                Return Me.glosaField
            End Get
            Set(ByVal value As String)
                Me.glosaField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="integer", IsNullable:=True)> _
        Public Property usuario_rut_numero() As String
            Get
                ' Only the number half of the pair is typed as xs:integer; usuario_rut_dv below is
                ' plain text, so it may hold a letter as well as a digit.
                Return Me.usuario_rut_numeroField
            End Get
            Set(ByVal value As String)
                Me.usuario_rut_numeroField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property usuario_rut_dv() As String
            Get
                ' Returned without validation. Nothing here computes this value from
                ' usuario_rut_numero, so whatever the caller stored is serialized.
                Return Me.usuario_rut_dvField
            End Get
            Set(ByVal value As String)
                Me.usuario_rut_dvField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property puerto_embarque_codigo() As String
            Get
                Return Me.puerto_embarque_codigoField
            End Get
            Set(ByVal value As String)
                Me.puerto_embarque_codigoField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property tipo_tramite_codigo() As String
            Get
                Return Me.tipo_tramite_codigoField
            End Get
            Set(ByVal value As String)
                Me.tipo_tramite_codigoField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property ubicacion_destino_codigo() As String
            Get
                Return Me.ubicacion_destino_codigoField
            End Get
            Set(ByVal value As String)
                Me.ubicacion_destino_codigoField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property moneda_codigo() As String
            Get
                Return Me.moneda_codigoField
            End Get
            Set(ByVal value As String)
                Me.moneda_codigoField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property medio_transporte_codigo() As String
            Get
                Return Me.medio_transporte_codigoField
            End Get
            Set(ByVal value As String)
                Me.medio_transporte_codigoField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="integer", IsNullable:=True)> _
        Public Property pais_origen() As String
            Get
                ' pais_origen is an xs:integer string like pais_codigo, while the other code
                ' properties of the header are free text.
                Return Me.pais_origenField
            End Get
            Set(ByVal value As String)
                Me.pais_origenField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property valor_fob() As System.Nullable(Of Decimal)
            Get
                ' Returns Nothing until a value is set. The serializer reads this getter only when
                ' valor_fobSpecified is True.
                Return Me.valor_fobField
            End Get
            Set(ByVal value As System.Nullable(Of Decimal))
                ' Setting a value does not set valor_fobSpecified. Callers must set that flag as
                ' well, or the element is left out of the XML.
                Me.valor_fobField = value
            End Set
        End Property

        ''' <summary>
        ''' Defaults to False, so every optional decimal in a new object starts out absent from the
        ''' output.
        ''' </summary>
        Private valor_fobFieldSpecified As Boolean

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property valor_fobSpecified() As Boolean
            Get
                ' When deserializing, XmlSerializer sets this to True whenever a valor_fob element
                ' is read, including one marked nil, so callers can tell an absent element from an
                ' explicit nil.
                Return Me.valor_fobFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                ' For example, valor_fob = 1500.25 with this flag True writes
                ' <valor_fob>1500.25</valor_fob>. The same value with the flag False writes
                ' nothing. Nothing with the flag True writes a nil element.
                Me.valor_fobFieldSpecified = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property valor_flete() As System.Nullable(Of Decimal)
            Get
                ' Decimals are written with invariant formatting that keeps the scale, so 12345.50
                ' goes out as "12345.50", with a period separator and no exponent.
                Return Me.valor_fleteField
            End Get
            Set(ByVal value As System.Nullable(Of Decimal))
                Me.valor_fleteField = value
            End Set
        End Property

        ''' <summary>
        ''' Works like valor_fobFieldSpecified: it is False by default and decides whether
        ''' valor_flete appears at all.
        ''' </summary>
        Private valor_fleteFieldSpecified As Boolean

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property valor_fleteSpecified() As Boolean
            Get
                Return Me.valor_fleteFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                ' XmlIgnore keeps this flag from being written as an element; its only effect is
                ' to turn the valor_flete element on or off.
                Me.valor_fleteFieldSpecified = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property valor_seguro() As System.Nullable(Of Decimal)
            Get
                ' Returned as stored; valor_seguro is written only when valor_seguroSpecified is
                ' True.
                Return Me.valor_seguroField
            End Get
            Set(ByVal value As System.Nullable(Of Decimal))
                Me.valor_seguroField = value
            End Set
        End Property

        Private valor_seguroFieldSpecified As Boolean

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property valor_seguroSpecified() As Boolean
            Get
                Return Me.valor_seguroFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                ' Setting this to True while valor_seguro is Nothing writes a nil element instead
                ' of omitting it.
                Me.valor_seguroFieldSpecified = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property valor_cif() As System.Nullable(Of Decimal)
            Get
                ' No code here relates valor_cif to valor_fob, valor_flete and valor_seguro, so
                ' any total has to be computed before it is assigned.
                Return Me.valor_cifField
            End Get
            Set(ByVal value As System.Nullable(Of Decimal))
                Me.valor_cifField = value
            End Set
        End Property

        Private valor_cifFieldSpecified As Boolean

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property valor_cifSpecified() As Boolean
            Get
                Return Me.valor_cifFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                ' Must be set to True together with valor_cif, or the computed total is left out
                ' of the XML.
                Me.valor_cifFieldSpecified = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property monto_operacion() As System.Nullable(Of Decimal)
            Get
                Return Me.monto_operacionField
            End Get
            Set(ByVal value As System.Nullable(Of Decimal))
                ' Stored without any range check; negative amounts and zero are written as given
                ' when monto_operacionSpecified is True.
                Me.monto_operacionField = value
            End Set
        End Property

        Private monto_operacionFieldSpecified As Boolean

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property monto_operacionSpecified() As Boolean
            Get
                Return Me.monto_operacionFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                ' After a round trip this is True only if the incoming XML contained a
                ' monto_operacion element.
                Me.monto_operacionFieldSpecified = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property clausula() As String
            Get
                Return Me.clausulaField
            End Get
            Set(ByVal value As String)
                Me.clausulaField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property transbordo_nacional() As String
            Get
                Return Me.transbordo_nacionalField
            End Get
            Set(ByVal value As String)
                ' transbordo_nacional and transbordo_extranjero are independent strings; nothing
                ' here requires one when the other is set.
                Me.transbordo_nacionalField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property transbordo_extranjero() As String
            Get
                Return Me.transbordo_extranjeroField
            End Get
            Set(ByVal value As String)
                Me.transbordo_extranjeroField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property ingreso_documental() As String
            Get
                Return Me.ingreso_documentalField
            End Get
            Set(ByVal value As String)
                ' Stored as text. Nothing here limits it to particular values, so the caller
                ' decides its content.
                Me.ingreso_documentalField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property almacenista() As String
            Get
                Return Me.almacenistaField
            End Get
            Set(ByVal value As String)
                Me.almacenistaField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property ubicacion_zona_primaria() As String
            Get
                Return Me.ubicacion_zona_primariaField
            End Get
            Set(ByVal value As String)
                ' Last header property, so its element closes the cabecera sequence on output.
                Me.ubicacion_zona_primariaField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, Namespace:="http://garsaro.cl/sve/doc/ingreso"), _
     System.Xml.Serialization.XmlRootAttribute(Namespace:="http://garsaro.cl/sve/doc/ingreso", IsNullable:=False)> _
    Public Class documentoadjunto

        ''' <summary>
        ''' tipo_codigo and numero_documento carry no XmlElement attribute, so they are not
        ''' nillable: a Nothing value is simply left out on write, whereas the other members of this
        ''' class write a nil element.
        ''' </summary>
        Private tipo_codigoField As String

        Private numero_documentoField As String

        ''' <summary>
        ''' Nullable(Of Date) with DataType date, so only the calendar day is written. Any time of
        ''' day in the value is dropped and comes back as midnight after a round trip.
        ''' </summary>
        Private fecha_documentoField As System.Nullable(Of Date)

        Private emisorField As String

        Private aduana_origen_codigoField As String

        Private rut_numeroField As String

        Private rut_dvField As String

        '''<remarks/>
        Public Property tipo_codigo() As String
            Get
                Return Me.tipo_codigoField
            End Get
            Set(ByVal value As String)
                Me.tipo_codigoField = value
            End Set
        End Property

        '''<remarks/>
        Public Property numero_documento() As String
            Get
                ' Kept as text even if the document number is numeric, so leading zeros and
                ' separators pass through unchanged.
                Return Me.numero_documentoField
            End Get
            Set(ByVal value As String)
                Me.numero_documentoField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="date", IsNullable:=True)> _
        Public Property fecha_documento() As System.Nullable(Of Date)
            Get
                Return Me.fecha_documentoField
            End Get
            Set(ByVal value As System.Nullable(Of Date))
                ' Setting a date here does not make it appear in the output;
                ' fecha_documentoSpecified must also be True.
                Me.fecha_documentoField = value
            End Set
        End Property

        ''' <summary>
        ''' False by default, like the decimal flags, so fecha_documento is omitted until it is
        ''' enabled.
        ''' </summary>
        Private fecha_documentoFieldSpecified As Boolean

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property fecha_documentoSpecified() As Boolean
            Get
                Return Me.fecha_documentoFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                ' With this set to True and fecha_documento left as Nothing, the element is
                ' written as nil.
                Me.fecha_documentoFieldSpecified = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property emisor() As String
            Get
                Return Me.emisorField
            End Get
            Set(ByVal value As String)
                ' A Nothing emisor is written as a nil element, unlike a Nothing tipo_codigo,
                ' which is omitted.
                Me.emisorField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property aduana_origen_codigo() As String
            Get
                Return Me.aduana_origen_codigoField
            End Get
            Set(ByVal value As String)
                Me.aduana_origen_codigoField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="integer", IsNullable:=True)> _
        Public Property rut_numero() As String
            Get
                ' An xs:integer string for the number half, matching the usuario_rut_numero
                ' pattern in cabecera; rut_dv stays plain text.
                Return Me.rut_numeroField
            End Get
            Set(ByVal value As String)
                Me.rut_numeroField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property rut_dv() As String
            Get
                Return Me.rut_dvField
            End Get
            Set(ByVal value As String)
                ' Stored as given, with nothing here linking it to rut_numero.
                Me.rut_dvField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, Namespace:="http://garsaro.cl/sve/doc/ingreso"), _
     System.Xml.Serialization.XmlRootAttribute(Namespace:="http://garsaro.cl/sve/doc/ingreso", IsNullable:=False)> _
    Public Class bulto

        ''' <summary>
        ''' bulto pairs one code, an integer count kept as text, an optional decimal weight with a
        ''' Specified flag, and a description.
        ''' </summary>
        Private tipo_bulto_codigoField As String

        ''' <summary>
        ''' cantidad_bulto is a String mapped to xs:integer, so a count such as "25" is stored as
        ''' text and is never summed or checked here.
        ''' </summary>
        Private cantidad_bultoField As String

        ''' <summary>
        ''' peso_bulto follows the Nullable-plus-Specified pattern: the weight is written only when
        ''' peso_bultoSpecified is True.
        ''' </summary>
        Private peso_bultoField As System.Nullable(Of Decimal)

        Private descripcion_bultoField As String

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property tipo_bulto_codigo() As String
            Get
                Return Me.tipo_bulto_codigoField
            End Get
            Set(ByVal value As String)
                Me.tipo_bulto_codigoField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="integer", IsNullable:=True)> _
        Public Property cantidad_bulto() As String
            Get
                Return Me.cantidad_bultoField
            End Get
            Set(ByVal value As String)
                Me.cantidad_bultoField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property peso_bulto() As System.Nullable(Of Decimal)
            Get
                Return Me.peso_bultoField
            End Get
            Set(ByVal value As System.Nullable(Of Decimal))
                ' Assigning a weight does not enable the element; peso_bultoSpecified must also be
                ' set to True.
                Me.peso_bultoField = value
            End Set
        End Property

        Private peso_bultoFieldSpecified As Boolean

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property peso_bultoSpecified() As Boolean
            Get
                Return Me.peso_bultoFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                ' Set to True by the serializer when a peso_bulto element is read.
                Me.peso_bultoFieldSpecified = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property descripcion_bulto() As String
            Get
                Return Me.descripcion_bultoField
            End Get
            Set(ByVal value As String)
                ' Nothing is written as a nil element because IsNullable is True.
                Me.descripcion_bultoField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, Namespace:="http://garsaro.cl/sve/doc/ingreso"), _
     System.Xml.Serialization.XmlRootAttribute(Namespace:="http://garsaro.cl/sve/doc/ingreso", IsNullable:=False)> _
    Public Class contenedor

        ''' <summary>
        ''' Neither contenedor property has an XmlElement attribute, so both are non-nillable and
        ''' simply disappear from the output when left as Nothing.
        ''' </summary>
        Private contenedor_tipo_codigoField As String

        Private contenedor_numeroField As String

        '''<remarks/>
        Public Property contenedor_tipo_codigo() As String
            Get
                Return Me.contenedor_tipo_codigoField
            End Get
            Set(ByVal value As String)
                Me.contenedor_tipo_codigoField = value
            End Set
        End Property

        '''<remarks/>
        Public Property contenedor_numero() As String
            Get
                Return Me.contenedor_numeroField
            End Get
            Set(ByVal value As String)
                ' The container number is stored exactly as given, with no format check.
                Me.contenedor_numeroField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, Namespace:="http://garsaro.cl/sve/doc/ingreso"), _
     System.Xml.Serialization.XmlRootAttribute(Namespace:="http://garsaro.cl/sve/doc/ingreso", IsNullable:=False)> _
    Public Class item

        Private id_item_borradorField As String

        ''' <summary>
        ''' nro_item is an xs:integer string without IsNullable, so a Nothing value drops the
        ''' element instead of writing nil.
        ''' </summary>
        Private nro_itemField As String

        ''' <summary>
        ''' codigo_arancelario is also non-nillable text: it is omitted when Nothing and otherwise
        ''' written as given.
        ''' </summary>
        Private codigo_arancelarioField As String

        ''' <summary>
        ''' The four decimals from cantidad_unidad_medida_arancelaria to total_valor_ingreso each
        ''' have a Specified flag and appear in the XML only when that flag is True.
        ''' </summary>
        Private cantidad_unidad_medida_arancelariaField As System.Nullable(Of Decimal)

        Private unidad_medida_codigoField As String

        Private unidades_setField As System.Nullable(Of Decimal)

        Private cantidadField As System.Nullable(Of Decimal)

        Private total_valor_cifField As System.Nullable(Of Decimal)

        Private total_valor_ingresoField As System.Nullable(Of Decimal)

        ''' <summary>
        ''' The array is held by reference. The property returns this same array, so changing an
        ''' entry through the getter changes what the item will serialize.
        ''' </summary>
        Private autorizaciones_organismos_externosField() As autorizacion_organismos_externos

        Private pdm_codigoField As String

        Private descriptoresField() As descriptor

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="integer")> _
        Public Property nro_item() As String
            Get
                Return Me.nro_itemField
            End Get
            Set(ByVal value As String)
                Me.nro_itemField = value
            End Set
        End Property

        '''<remarks/>
        Public Property codigo_arancelario() As String
            Get
                Return Me.codigo_arancelarioField
            End Get
            Set(ByVal value As String)
                Me.codigo_arancelarioField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property cantidad_unidad_medida_arancelaria() As System.Nullable(Of Decimal)
            Get
                Return Me.cantidad_unidad_medida_arancelariaField
            End Get
            Set(ByVal value As System.Nullable(Of Decimal))
                Me.cantidad_unidad_medida_arancelariaField = value
            End Set
        End Property

        Private cantidad_unidad_medida_arancelariaFieldSpecified As Boolean

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property cantidad_unidad_medida_arancelariaSpecified() As Boolean
            Get
                ' Becomes True on read when the element exists, letting callers tell a missing
                ' quantity from a zero one.
                Return Me.cantidad_unidad_medida_arancelariaFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.cantidad_unidad_medida_arancelariaFieldSpecified = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property unidad_medida_codigo() As String
            Get
                Return Me.unidad_medida_codigoField
            End Get
            Set(ByVal value As String)
                Me.unidad_medida_codigoField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property unidades_set() As System.Nullable(Of Decimal)
            Get
                Return Me.unidades_setField
            End Get
            Set(ByVal value As System.Nullable(Of Decimal))
                Me.unidades_setField = value
            End Set
        End Property

        Private unidades_setFieldSpecified As Boolean

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property unidades_setSpecified() As Boolean
            Get
                Return Me.unidades_setFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                ' Must be set along with unidades_set, or the value stays out of the XML.
                Me.unidades_setFieldSpecified = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property cantidad() As System.Nullable(Of Decimal)
            Get
                Return Me.cantidadField
            End Get
            Set(ByVal value As System.Nullable(Of Decimal))
                Me.cantidadField = value
            End Set
        End Property

        Private cantidadFieldSpecified As Boolean

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property cantidadSpecified() As Boolean
            Get
                Return Me.cantidadFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.cantidadFieldSpecified = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property total_valor_cif() As System.Nullable(Of Decimal)
            Get
                Return Me.total_valor_cifField
            End Get
            Set(ByVal value As System.Nullable(Of Decimal))
                ' Nothing here totals the item values; total_valor_cif is whatever the caller
                ' assigns.
                Me.total_valor_cifField = value
            End Set
        End Property

        Private total_valor_cifFieldSpecified As Boolean

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property total_valor_cifSpecified() As Boolean
            Get
                Return Me.total_valor_cifFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.total_valor_cifFieldSpecified = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property total_valor_ingreso() As System.Nullable(Of Decimal)
            Get
                Return Me.total_valor_ingresoField
            End Get
            Set(ByVal value As System.Nullable(Of Decimal))
                Me.total_valor_ingresoField = value
            End Set
        End Property

        Private total_valor_ingresoFieldSpecified As Boolean

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property total_valor_ingresoSpecified() As Boolean
            Get
                Return Me.total_valor_ingresoFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                ' If this is left False, total_valor_ingreso is omitted even though a value was
                ' set.
                Me.total_valor_ingresoFieldSpecified = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=True), System.Xml.Serialization.XmlArrayItemAttribute("autorizacion_organismos_externos", IsNullable:=False)> _
        Public Property autorizaciones_organismos_externos() As autorizacion_organismos_externos()
            Get
                ' XmlArray wraps the entries in an autorizaciones_organismos_externos element with
                ' one autorizacion_organismos_externos child per entry. A Nothing array writes a
                ' nil wrapper because IsNullable is True, and an empty array writes an empty
                ' wrapper.
                Return Me.autorizaciones_organismos_externosField
            End Get
            Set(ByVal value As autorizacion_organismos_externos())
                Me.autorizaciones_organismos_externosField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property pdm_codigo() As String
            Get
                Return Me.pdm_codigoField
            End Get
            Set(ByVal value As String)
                ' pdm_codigo sits between the two arrays, so its element is written after the
                ' authorizations and before the descriptors.
                Me.pdm_codigoField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=True), System.Xml.Serialization.XmlArrayItemAttribute("descriptor", IsNullable:=False)> _
        Public Property descriptores() As descriptor()
            Get
                ' Same wrapping as the authorizations: a descriptores element holds one descriptor
                ' child per entry, and a Nothing array becomes a nil wrapper.
                Return Me.descriptoresField
            End Get
            Set(ByVal value As descriptor())
                Me.descriptoresField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, Namespace:="http://garsaro.cl/sve/doc/ingreso"), _
     System.Xml.Serialization.XmlRootAttribute(Namespace:="http://garsaro.cl/sve/doc/ingreso", IsNullable:=False)> _
    Public Class autorizacion_organismos_externos

        ''' <summary>
        ''' Every property except glosa_autorizacion lacks IsNullable, so a Nothing string here is
        ''' omitted rather than written as nil.
        ''' </summary>
        Private declara_certificadoField As String

        Private organismo_externo_codigoField As String

        Private tipoField As String

        Private numeroField As String

        ''' <summary>
        ''' fecha is a plain Date with no Specified flag, so it is always written. An unset value
        ''' goes out as the default Date, 0001-01-01.
        ''' </summary>
        Private fechaField As Date

        Private glosa_autorizacionField As String

        '''<remarks/>
        Public Property declara_certificado() As String
            Get
                Return Me.declara_certificadoField
            End Get
            Set(ByVal value As String)
                Me.declara_certificadoField = value
            End Set
        End Property

        '''<remarks/>
        Public Property organismo_externo_codigo() As String
            Get
                Return Me.organismo_externo_codigoField
            End Get
            Set(ByVal value As String)
                Me.organismo_externo_codigoField = value
            End Set
        End Property

        '''<remarks/>
        Public Property tipo() As String
            Get
                Return Me.tipoField
            End Get
            Set(ByVal value As String)
                Me.tipoField = value
            End Set
        End Property

        '''<remarks/>
        Public Property numero() As String
            Get
                Return Me.numeroField
            End Get
            Set(ByVal value As String)
                Me.numeroField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="date")> _
        Public Property fecha() As Date
            Get
                ' DataType date writes only the day, so any time part of the stored value is lost
                ' on serialization.
                Return Me.fechaField
            End Get
            Set(ByVal value As Date)
                Me.fechaField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property glosa_autorizacion() As String
            Get
                Return Me.glosa_autorizacionField
            End Get
            Set(ByVal value As String)
                ' The only nillable member of this class: a Nothing value is written as an xsi:nil
                ' element.
                Me.glosa_autorizacionField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, Namespace:="http://garsaro.cl/sve/doc/ingreso"), _
     System.Xml.Serialization.XmlRootAttribute(Namespace:="http://garsaro.cl/sve/doc/ingreso", IsNullable:=False)> _
    Public Class descriptor

        ''' <summary>
        ''' descriptor_codigo and descriptor_valor are both plain strings, so a value of any kind is
        ''' written as text, and a Nothing value is left out because neither is nillable.
        ''' </summary>
        Private descriptor_codigoField As String

        Private descriptor_valorField As String

        '''<remarks/>
        Public Property descriptor_codigo() As String
            Get
                Return Me.descriptor_codigoField
            End Get
            Set(ByVal value As String)
                Me.descriptor_codigoField = value
            End Set
        End Property

        '''<remarks/>
        Public Property descriptor_valor() As String
            Get
                Return Me.descriptor_valorField
            End Get
            Set(ByVal value As String)
                ' Stored unchanged. Grouping codes with values is left to the order of entries in
                ' the item's descriptores array.
                Me.descriptor_valorField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038"), _
    System.SerializableAttribute(), _
    System.Diagnostics.DebuggerStepThroughAttribute(), _
    System.ComponentModel.DesignerCategoryAttribute("code"), _
    System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
    System.Xml.Serialization.XmlRootAttribute(Namespace:="", IsNullable:=False)> _
    Public Class URI
    End Class
End Namespace
