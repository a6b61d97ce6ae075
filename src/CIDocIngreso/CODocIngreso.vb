' Defines the classes that XmlSerializer maps to and from an XML document. The root Document
' element carries Domain and Type attributes and has two branches. Signers leads to a single PI
' whose attribute and text are kept as strings. Content holds one sve element, which nests a
' documento in its own namespace next to URI, TmstFirma and any number of Signature elements in
' the XML Digital Signature namespace. Inside documento, a cabecera and four lists carry the
' payload. The classes hold no logic, so every shape rule comes from the serialization attributes.
' Optional decimals and dates are written only when their paired Specified flag is also set to
' True.
Namespace Renvalio.CIDocIngreso
''' <summary>
''' An empty namespace with IsNullable False makes Document a root element with no namespace.
''' AnonymousType keeps the class from appearing as a named schema type. SerializableAttribute also
''' lets binary serialization copy the private fields.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038"), _
System.SerializableAttribute(), _
System.Diagnostics.DebuggerStepThroughAttribute(), _
System.ComponentModel.DesignerCategoryAttribute("code"), _
System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
System.Xml.Serialization.XmlRootAttribute([Namespace]:="", IsNullable:=False)> _
Public Class Document

    ''' <summary>
    ''' Holds one Signers object. It has no XmlElement nullable marking, so a Nothing value leaves
    ''' the Signers element out of the output instead of writing an xsi:nil element.
    ''' </summary>
    Private signersField As Signers

    ''' <summary>
    ''' Same rule as signersField: when this is Nothing, the Content element is omitted, along with
    ''' everything beneath it.
    ''' </summary>
    Private contentField As Content

    Private domainField As String

    Private typeField As String

    Public Property Signers() As Signers
        Get
            Return Me.signersField
        End Get
        Set(ByVal value As Signers)
            Me.signersField = value
        End Set
    End Property

    Public Property Content() As Content
        Get
            Return Me.contentField
        End Get
        Set(ByVal value As Content)
            Me.contentField = value
        End Set
    End Property

    ''' <summary>
    ''' Written as an attribute of the Document element, not as a child element. The NCName data
    ''' type means the text must be a name without colons and must not start with a digit for the
    ''' output to match that type. A Nothing value leaves the attribute out.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute(DataType:="NCName")> _
    Public Property Domain() As String
        Get
            Return Me.domainField
        End Get
        Set(ByVal value As String)
            Me.domainField = value
        End Set
    End Property

    ''' <summary>
    ''' Kept as a String even though the XML type is integer. Digit strings of any length therefore
    ''' pass through this class without numeric conversion or range checks, and a Nothing value
    ''' drops the attribute.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute(DataType:="integer")> _
    Public Property Type() As String
        Get
            Return Me.typeField
        End Get
        Set(ByVal value As String)
            Me.typeField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038"), _
System.SerializableAttribute(), _
System.Diagnostics.DebuggerStepThroughAttribute(), _
System.ComponentModel.DesignerCategoryAttribute("code"), _
System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
System.Xml.Serialization.XmlRootAttribute([Namespace]:="", IsNullable:=False)> _
Public Class Signers

    ''' <summary>
    ''' Holds one Signer rather than a list, so only one Signer element can be built from this
    ''' object.
    ''' </summary>
    Private signerField As Signer

    Public Property Signer() As Signer
        Get
            Return Me.signerField
        End Get
        Set(ByVal value As Signer)
            Me.signerField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038"), _
System.SerializableAttribute(), _
System.Diagnostics.DebuggerStepThroughAttribute(), _
System.ComponentModel.DesignerCategoryAttribute("code"), _
System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
System.Xml.Serialization.XmlRootAttribute([Namespace]:="", IsNullable:=False)> _
Public Class Signer

    ''' <summary>
    ''' Holds one PI; when this is Nothing, Signer is written as an empty element.
    ''' </summary>
    Private piField As PI

    Public Property PI() As PI
        Get
            Return Me.piField
        End Get
        Set(ByVal value As PI)
            Me.piField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038"), _
System.SerializableAttribute(), _
System.Diagnostics.DebuggerStepThroughAttribute(), _
System.ComponentModel.DesignerCategoryAttribute("code"), _
System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
System.Xml.Serialization.XmlRootAttribute([Namespace]:="", IsNullable:=False)> _
Public Class PI

    Private typeField As String

    Private valueField As String

    ''' <summary>
    ''' Type becomes an attribute of the PI element and Value becomes its text content. So an
    ''' element PI with attribute Type set to x and text v maps to Type "x" and Value "v".
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute()> _
    Public Property Type() As String
        Get
            Return Me.typeField
        End Get
        Set(ByVal value As String)
            Me.typeField = value
        End Set
    End Property

    ''' <summary>
    ''' XmlText puts the string inside the PI element with no child element name. An element with no
    ''' text reads back as an empty string rather than Nothing.
    ''' </summary>
    <System.Xml.Serialization.XmlTextAttribute()> _
    Public Property Value() As String
        Get
            Return Me.valueField
        End Get
        Set(ByVal value As String)
            Me.valueField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038"), _
System.SerializableAttribute(), _
System.Diagnostics.DebuggerStepThroughAttribute(), _
System.ComponentModel.DesignerCategoryAttribute("code"), _
System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
System.Xml.Serialization.XmlRootAttribute([Namespace]:="", IsNullable:=False)> _
Public Class Content

    ''' <summary>
    ''' The only member, so Content contributes nothing to the XML but a wrapper element around sve.
    ''' </summary>
    Private sveField As sve

    Public Property sve() As sve
        Get
            Return Me.sveField
        End Get
        Set(ByVal value As sve)
            Me.sveField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038"), _
System.SerializableAttribute(), _
System.Diagnostics.DebuggerStepThroughAttribute(), _
System.ComponentModel.DesignerCategoryAttribute("code"), _
System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
System.Xml.Serialization.XmlRootAttribute([Namespace]:="", IsNullable:=False)> _
Public Class sve

    Private documentoField As documento

    Private uRIField As URI

    Private tmstFirmaField As TmstFirma

    ''' <summary>
    ''' Plain array field backing Signature. The property exposes the array itself, so changes
    ''' callers make through it show in the next serialization.
    ''' </summary>
    Private signatureField() As Signature

    ''' <summary>
    ''' This element is placed in a different namespace from its siblings, and that namespace
    ''' matches the one declared on the documento class. Input must qualify documento with it, or
    ''' the element is not bound to this property. URI and TmstFirma carry no namespace override
    ''' here.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://garsaro.cl/sve/doc/ingreso")> _
    Public Property documento() As documento
        Get
            Return Me.documentoField
        End Get
        Set(ByVal value As documento)
            Me.documentoField = value
        End Set
    End Property

    Public Property URI() As URI
        Get
            Return Me.uRIField
        End Get
        Set(ByVal value As URI)
            Me.uRIField = value
        End Set
    End Property

    Public Property TmstFirma() As TmstFirma
        Get
            Return Me.tmstFirmaField
        End Get
        Set(ByVal value As TmstFirma)
            Me.tmstFirmaField = value
        End Set
    End Property

    ''' <summary>
    ''' XmlElement on an array, not XmlArray, writes each entry as its own Signature element
    ''' directly under sve, with no wrapper. For example, two entries give two consecutive Signature
    ''' siblings. A Nothing or empty array writes none.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Signature", [Namespace]:="http://www.w3.org/2000/09/xmldsig#")> _
    Public Property Signature() As Signature()
        Get
            Return Me.signatureField
        End Get
        Set(ByVal value As Signature())
            Me.signatureField = value
        End Set
    End Property
End Class

''' <summary>
''' The namespace on both XmlType and XmlRoot matches the one used by sve.documento. The child
''' classes below declare it too, so their elements stay qualified all the way down.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038"), _
System.SerializableAttribute(), _
System.Diagnostics.DebuggerStepThroughAttribute(), _
System.ComponentModel.DesignerCategoryAttribute("code"), _
System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://garsaro.cl/sve/doc/ingreso"), _
System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://garsaro.cl/sve/doc/ingreso", IsNullable:=False)> _
Public Class documento

    Private cabeceraField As cabecera

    ''' <summary>
    ''' The four array fields back list properties. Each property returns the stored array itself,
    ''' so callers that change an element change what will be serialized.
    ''' </summary>
    Private documentosadjuntosField() As documentoadjunto

    Private bultosField() As bulto

    Private contenedoresField() As contenedor

    Private detalleField() As item

    Private idField As String

    Public Property cabecera() As cabecera
        Get
            Return Me.cabeceraField
        End Get
        Set(ByVal value As cabecera)
            Me.cabeceraField = value
        End Set
    End Property

    ''' <summary>
    ''' XmlArrayItem turns this into a documentosadjuntos wrapper element with one documentoadjunto
    ''' child per entry. No XmlArray IsNullable is set, so a Nothing array leaves the wrapper out
    ''' entirely.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("documentoadjunto", IsNullable:=False)> _
    Public Property documentosadjuntos() As documentoadjunto()
        Get
            Return Me.documentosadjuntosField
        End Get
        Set(ByVal value As documentoadjunto())
            Me.documentosadjuntosField = value
        End Set
    End Property

    ''' <summary>
    ''' Unlike documentosadjuntos and contenedores, XmlArray IsNullable True means a Nothing array
    ''' is still written, as an empty bultos element marked xsi:nil. An empty array writes a bultos
    ''' element with no children.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=True), _
    System.Xml.Serialization.XmlArrayItemAttribute("bulto", IsNullable:=False)> _
    Public Property bultos() As bulto()
        Get
            Return Me.bultosField
        End Get
        Set(ByVal value As bulto())
            Me.bultosField = value
        End Set
    End Property

    ''' <summary>
    ''' Behaves like documentosadjuntos: a contenedores wrapper holding contenedor children, omitted
    ''' completely when the array is Nothing.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("contenedor", IsNullable:=False)> _
    Public Property contenedores() As contenedor()
        Get
            Return Me.contenedoresField
        End Get
        Set(ByVal value As contenedor())
            Me.contenedoresField = value
        End Set
    End Property

    ''' <summary>
    ''' Same nillable wrapper rule as bultos. The wrapper is named detalle and holds item children,
    ''' and a Nothing array still produces a detalle element marked xsi:nil.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=False), _
    System.Xml.Serialization.XmlArrayAttribute(IsNullable:=True)> _
    Public Property detalle() As item()
        Get
            Return Me.detalleField
        End Get
        Set(ByVal value As item())
            Me.detalleField = value
        End Set
    End Property

    ''' <summary>
    ''' Serialized as an attribute of the documento element, under the name ID, so a Nothing value
    ''' leaves the attribute out.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute()> _
    Public Property ID() As String
        Get
            Return Me.idField
        End Get
        Set(ByVal value As String)
            Me.idField = value
        End Set
    End Property
End Class

''' <summary>
''' A flat record of header values. The five amounts are Nullable decimals, each paired with a
''' Specified flag; every other value is a String, including those typed as integer in XML.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038"), _
System.SerializableAttribute(), _
System.Diagnostics.DebuggerStepThroughAttribute(), _
System.ComponentModel.DesignerCategoryAttribute("code"), _
System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://garsaro.cl/sve/doc/ingreso"), _
System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://garsaro.cl/sve/doc/ingreso", IsNullable:=False)> _
Public Class cabecera

    ''' <summary>
    ''' Properties marked IsNullable True write an xsi:nil element when their value is Nothing.
    ''' Unmarked properties such as procedencia_codigo, glosa and usuario_rut_dv simply omit the
    ''' element.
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
    ''' Each Nullable decimal has a Boolean companion that starts as False. The serializer checks
    ''' the companion, so assigning the amount alone does not put it in the output.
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
    Private ingreso_documentalField As String
    Private almacenistaField As String
    Private ubicacion_zona_primariaField As String

    ''' <summary>
    ''' Integer in XML but a String here, with IsNullable True. A Nothing value is written as an
    ''' element marked xsi:nil instead of being dropped.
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
    ''' Has no XmlElement attribute, so when it is Nothing the procedencia_codigo element is absent
    ''' from the output rather than nil.
    ''' </summary>
    Public Property procedencia_codigo() As String
        Get
            Return Me.procedencia_codigoField
        End Get
        Set(ByVal value As String)
            Me.procedencia_codigoField = value
        End Set
    End Property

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

    Public Property glosa() As String
        Get
            Return Me.glosaField
        End Get
        Set(ByVal value As String)
            Me.glosaField = value
        End Set
    End Property

    ''' <summary>
    ''' Integer in XML but not nillable, so Nothing omits the element. Any text set here is emitted
    ''' as-is, without a digit check in this class.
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
    ''' Written only when valor_fobSpecified is True. For example, setting valor_fob to 1500.25
    ''' alone leaves the element out, while also setting the flag writes 1500.25. With the flag True
    ''' and the value Nothing, IsNullable writes an xsi:nil element.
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
    ''' XmlIgnore keeps the flag out of the XML itself. The serializer pairs it with valor_fob by
    ''' the member name plus the Specified suffix, so renaming either member breaks that pairing.
    ''' When reading, the flag is set to True if the element is present.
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

    ''' <summary>
    ''' Same Specified pairing as valor_fob: valor_fleteSpecified must be True for this element to
    ''' be written.
    ''' </summary>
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

    ''' <summary>
    ''' Written only when valor_seguroSpecified is True. A True flag with a Nothing value produces
    ''' an xsi:nil element.
    ''' </summary>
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
    ''' Uses the same flag rule through valor_cifSpecified. No value here is derived from the other
    ''' amounts, so each must be set on its own.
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
    ''' Emitted only when monto_operacionSpecified is True, in the same way as the other four
    ''' decimals.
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

    ''' <summary>
    ''' Not marked nillable, unlike the values around it, so Nothing leaves out the
    ''' ingreso_documental element.
    ''' </summary>
    Public Property ingreso_documental() As String
        Get
            Return Me.ingreso_documentalField
        End Get
        Set(ByVal value As String)
            Me.ingreso_documentalField = value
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
''' One entry of documento.documentosadjuntos, written as a documentoadjunto element in the same
''' namespace as documento.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038"), _
System.SerializableAttribute(), _
System.Diagnostics.DebuggerStepThroughAttribute(), _
System.ComponentModel.DesignerCategoryAttribute("code"), _
System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://garsaro.cl/sve/doc/ingreso"), _
System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://garsaro.cl/sve/doc/ingreso", IsNullable:=False)> _
Public Class documentoadjunto

    Private tipo_codigoField As String

    Private numero_documentoField As String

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
    ''' The date data type writes only the calendar date and drops any time of day, so a value read
    ''' back has a zero time. The element appears only when fecha_documentoSpecified is True.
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

    ''' <summary>
    ''' Companion flag for fecha_documento. It starts as False, so a date assigned without setting
    ''' this flag is never written.
    ''' </summary>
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
    ''' Integer in XML but a String here, with IsNullable True, so Nothing becomes an xsi:nil
    ''' element rather than a missing one.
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
''' One entry of documento.bultos. Only peso_bulto uses the Specified pattern; the other members are
''' strings.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038"), _
System.SerializableAttribute(), _
System.Diagnostics.DebuggerStepThroughAttribute(), _
System.ComponentModel.DesignerCategoryAttribute("code"), _
System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://garsaro.cl/sve/doc/ingreso"), _
System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://garsaro.cl/sve/doc/ingreso", IsNullable:=False)> _
Public Class bulto

    Private tipo_bulto_codigoField As String

    Private cantidad_bultoField As String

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
    ''' Integer in XML but not nillable. A Nothing value omits cantidad_bulto, and the text is not
    ''' checked for digits by this class.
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
    ''' Written only when peso_bultoSpecified is True. A True flag with a Nothing value writes an
    ''' xsi:nil element.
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

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property peso_bultoSpecified() As Boolean
        Get
            Return Me.peso_bultoFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.peso_bultoFieldSpecified = value
        End Set
    End Property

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
''' One entry of documento.contenedores with two unmarked strings, so either value being Nothing
''' simply omits its element.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038"), _
System.SerializableAttribute(), _
System.Diagnostics.DebuggerStepThroughAttribute(), _
System.ComponentModel.DesignerCategoryAttribute("code"), _
System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://garsaro.cl/sve/doc/ingreso"), _
System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://garsaro.cl/sve/doc/ingreso", IsNullable:=False)> _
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

End Namespace
