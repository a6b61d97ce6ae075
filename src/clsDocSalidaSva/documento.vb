' Defines the envelope that XmlSerializer turns into the outgoing document. A root Document
' element with no namespace holds Signers, which nests Signer and then PI, and Content, which
' nests ds. Inside ds, the documento element switches to the namespace shared by cabecera,
' usuario, comprador and the related classes, while Signature elements use the XML Signature
' namespace. Each class is a plain property bag, so a caller builds a document by creating each
' level and assigning it, from Document down to documento's arrays. References left as Nothing
' produce no element, and elements come out in property declaration order.
Imports System.CodeDom.Compiler
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Renvalio.clsDocSalidaSva
''' <summary>
''' Root element named Document in the empty namespace. XmlRoot lets this type be passed directly to
''' XmlSerializer as the top-level type.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038"), _
 System.SerializableAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute(Namespace:="", IsNullable:=False)> _
Public Class Document

    Private signersField As Signers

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
    ''' Written as an attribute of Document, not as a child element. The NCName type means the value
    ''' should contain no spaces or colons and should not start with a digit.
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
    ''' Also an attribute. It is held as String but typed integer, so it must be an integer's text.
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

''' <summary>
''' Holds a single Signer; the property is not an array, so one Signer element at most is written
''' beneath Signers.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038"), _
 System.SerializableAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute(Namespace:="", IsNullable:=False)> _
Public Class Signers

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
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute(Namespace:="", IsNullable:=False)> _
Public Class Signer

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

''' <summary>
''' Carries its Type as an attribute and its Value as the element's text, so it serializes as one
''' element with text content and no children.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038"), _
 System.SerializableAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute(Namespace:="", IsNullable:=False)> _
Public Class PI

    Private typeField As String

    Private valueField As String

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
    ''' XmlText places this string directly inside the PI element instead of in a child element;
    ''' Nothing writes no text, and Type is still written if set.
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

''' <summary>
''' Only wraps ds, adding one level of nesting and no data of its own.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038"), _
 System.SerializableAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute(Namespace:="", IsNullable:=False)> _
Public Class Content

    Private dsField As ds

    Public Property ds() As ds
        Get
            Return Me.dsField
        End Get
        Set(ByVal value As ds)
            Me.dsField = value
        End Set
    End Property
End Class

''' <summary>
''' Combines documento with URI, TmstFirma and a Signature array, written in that order.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038"), _
 System.SerializableAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute(Namespace:="", IsNullable:=False)> _
Public Class ds

    Private documentoField As documento

    Private uRIField As URI

    Private tmstFirmaField As TmstFirma

    Private signatureField() As Signature

    ''' <summary>
    ''' Overrides the namespace for this one element, so documento is written in the namespace its
    ''' own classes declare while its sibling elements keep the empty namespace of ds.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Namespace:="http://www.aduana.cl/xml/esquemas/zf/salida/v1")> _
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
    ''' With no array wrapper, each entry becomes its own Signature element directly inside ds, in
    ''' the XML Signature namespace. Two entries write two sibling elements, and a Nothing array
    ''' writes none.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Signature", Namespace:="http://www.w3.org/2000/09/xmldsig#")> _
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
''' Body of the outgoing document. Its elements are written in this order: cabecera, usuario,
''' representantes, comprador, resolucion_sii, montos_operacion, cuentas, bultos, contenedores,
''' informacion_adicional and items. ID is carried separately as an attribute.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038"), _
 System.SerializableAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, Namespace:="http://www.aduana.cl/xml/esquemas/zf/salida/v1"), _
 System.Xml.Serialization.XmlRootAttribute(Namespace:="http://www.aduana.cl/xml/esquemas/zf/salida/v1", IsNullable:=False)> _
Public Class documento

    Private cabeceraField As cabecera

    Private usuarioField As usuario

    Private representantesField() As representante

    Private compradorField As comprador

    Private resolucion_siiField As resolucion_sii

    Private montos_operacionField As montos_operacion

    Private cuentasField() As cuenta

    Private bultosField() As bulto

    Private contenedoresField() As contenedor

    Private informacion_adicionalField As String

    Private itemsField() As item

    Private idField As documentoID

    Public Property cabecera() As cabecera
        Get
            Return Me.cabeceraField
        End Get
        Set(ByVal value As cabecera)
            Me.cabeceraField = value
        End Set
    End Property

    Public Property usuario() As usuario
        Get
            Return Me.usuarioField
        End Get
        Set(ByVal value As usuario)
            Me.usuarioField = value
        End Set
    End Property

    ''' <summary>
    ''' Written as a representantes wrapper holding one representante element per entry. A Nothing
    ''' array drops the wrapper, and with IsNullable False, Nothing entries are skipped rather than
    ''' written as nil.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("representante", IsNullable:=False)> _
    Public Property representantes() As representante()
        Get
            Return Me.representantesField
        End Get
        Set(ByVal value As representante())
            Me.representantesField = value
        End Set
    End Property

    Public Property comprador() As comprador
        Get
            Return Me.compradorField
        End Get
        Set(ByVal value As comprador)
            Me.compradorField = value
        End Set
    End Property

    Public Property resolucion_sii() As resolucion_sii
        Get
            Return Me.resolucion_siiField
        End Get
        Set(ByVal value As resolucion_sii)
            Me.resolucion_siiField = value
        End Set
    End Property

    Public Property montos_operacion() As montos_operacion
        Get
            Return Me.montos_operacionField
        End Get
        Set(ByVal value As montos_operacion)
            Me.montos_operacionField = value
        End Set
    End Property

    ''' <summary>
    ''' Same wrapper pattern as representantes: cuentas holds one cuenta element per entry.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("cuenta", IsNullable:=False)> _
    Public Property cuentas() As cuenta()
        Get
            Return Me.cuentasField
        End Get
        Set(ByVal value As cuenta())
            Me.cuentasField = value
        End Set
    End Property

    ''' <summary>
    ''' Same wrapper pattern, with one bulto element per entry.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("bulto", IsNullable:=False)> _
    Public Property bultos() As bulto()
        Get
            Return Me.bultosField
        End Get
        Set(ByVal value As bulto())
            Me.bultosField = value
        End Set
    End Property

    ''' <summary>
    ''' Same wrapper pattern, with one contenedor element per entry.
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
    ''' Plain free text placed between contenedores and items; Nothing omits it.
    ''' </summary>
    Public Property informacion_adicional() As String
        Get
            Return Me.informacion_adicionalField
        End Get
        Set(ByVal value As String)
            Me.informacion_adicionalField = value
        End Set
    End Property

    ''' <summary>
    ''' Written last among the child elements, after informacion_adicional, with one item element
    ''' per entry inside an items wrapper.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=False)> _
    Public Property items() As item()
        Get
            Return Me.itemsField
        End Get
        Set(ByVal value As item())
            Me.itemsField = value
        End Set
    End Property

    ''' <summary>
    ''' An attribute on the documento element, not a child, so it stands outside the element order
    ''' above.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute()> _
    Public Property ID() As documentoID
        Get
            Return Me.idField
        End Get
        Set(ByVal value As documentoID)
            Me.idField = value
        End Set
    End Property
End Class

End Namespace
