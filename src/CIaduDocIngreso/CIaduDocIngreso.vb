' Holds the classes that XmlSerializer maps to and from a document shaped as a Document root with
' Domain and Type attributes. Under the root, a Signers branch runs through Signer to a PI text
' element, and a Content branch runs through adu to a documento with its URI, TmstFirma and
' Signature siblings. The classes only carry data: each property reads or writes its backing field
' with no checks. Reading a parsed document means walking Document.Content.adu.documento. A
' single-object property left as Nothing is not written.
Namespace Renvalio.CIaduDocIngreso
<Serializable()> _
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute([Namespace]:="", IsNullable:=False)> _
Partial Public Class Document

    ''' <summary>
    ''' Document is the root. XmlRoot with an empty namespace writes the root element without a
    ''' namespace, and AnonymousType keeps the class from being named as a schema type. Signers and
    ''' Content have no attributes, so they become child elements with the same names.
    ''' </summary>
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
    ''' Domain and Type are written as attributes of the root element, not as child elements. NCName
    ''' marks Domain's schema type as an XML name without a colon.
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
    ''' Type is kept as a String even though its schema type is integer. No .NET numeric conversion
    ''' happens in these accessors, so the field holds whatever text is given.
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

<Serializable()> _
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute([Namespace]:="", IsNullable:=False)> _
Partial Public Class Signers

    ''' <summary>
    ''' Signers holds a single Signer, not a collection, so it maps to one Signer child element.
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

<Serializable()> _
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute([Namespace]:="", IsNullable:=False)> _
Partial Public Class Signer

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

<Serializable()> _
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute([Namespace]:="", IsNullable:=False)> _
Partial Public Class PI

    ''' <summary>
    ''' PI becomes a PI element: Type is written as an attribute and Value as the element's text.
    ''' For example, Type "a" and Value "b" serialize as &lt;PI Type="a"&gt;b&lt;/PI&gt;.
    ''' </summary>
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

<Serializable()> _
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute([Namespace]:="", IsNullable:=False)> _
Partial Public Class Content

    Private aduField As adu

    Public Property adu() As adu
        Get
            Return Me.aduField
        End Get
        Set(ByVal value As adu)
            Me.aduField = value
        End Set
    End Property
End Class

<Serializable()> _
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute([Namespace]:="", IsNullable:=False)> _
Partial Public Class adu

    ''' <summary>
    ''' adu groups documento with its URI, TmstFirma and Signature siblings. Only documento and
    ''' Signature declare their own namespaces, so URI and TmstFirma stay in adu's empty namespace.
    ''' </summary>
    Private documentoField As documento

    Private uRIField As URI

    Private tmstFirmaField As TmstFirma

    Private signatureField() As Signature

    ''' <summary>
    ''' The namespace declared here matches the one on the documento class itself, so the element
    ''' and its type agree.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://www.aduana.cl/xml/esquemas/zf/ingreso/v2")> _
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
    ''' Each array entry is written as its own Signature element directly under adu, in the XML
    ''' Signature (xmldsig) namespace, with no wrapper element. When the array is Nothing, no
    ''' Signature element is written.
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

<Serializable()> _
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://www.aduana.cl/xml/esquemas/zf/ingreso/v2"), _
 System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://www.aduana.cl/xml/esquemas/zf/ingreso/v2", IsNullable:=False)> _
Public Partial Class documento

    ''' <summary>
    ''' The XmlType namespace on documento puts its child elements in that same namespace, whether
    ''' documento is the root or nested under adu.
    ''' </summary>
    Private cabeceraField As cabecera

    ''' <summary>
    ''' Each of the four arrays maps to a wrapper element with one child per entry. For example,
    ''' detalle with two entries writes a detalle element containing two item elements.
    ''' </summary>
    Private documentosadjuntosField() As documentoadjunto

    Private bultosField() As bulto

    Private contenedoresField() As contenedor

    Private detalleField() As item

    Private idField As documentoID

    Public Property cabecera() As cabecera
        Get
            Return Me.cabeceraField
        End Get
        Set(ByVal value As cabecera)
            Me.cabeceraField = value
        End Set
    End Property

    ''' <summary>
    ''' With IsNullable on the wrapper, a Nothing array is written as a wrapper marked xsi:nil
    ''' instead of being left out. With IsNullable:=False on the items, a Nothing entry is skipped.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("documentoadjunto", IsNullable:=False), _
     System.Xml.Serialization.XmlArrayAttribute(IsNullable:=True)> _
    Public Property documentosadjuntos() As documentoadjunto()
        Get
            Return Me.documentosadjuntosField
        End Get
        Set(ByVal value As documentoadjunto())
            Me.documentosadjuntosField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlArrayItemAttribute("bulto", IsNullable:=False), _
     System.Xml.Serialization.XmlArrayAttribute(IsNullable:=True)> _
    Public Property bultos() As bulto()
        Get
            Return Me.bultosField
        End Get
        Set(ByVal value As bulto())
            Me.bultosField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlArrayItemAttribute("contenedor", IsNullable:=False), _
     System.Xml.Serialization.XmlArrayAttribute(IsNullable:=True)> _
    Public Property contenedores() As contenedor()
        Get
            Return Me.contenedoresField
        End Get
        Set(ByVal value As contenedor())
            Me.contenedoresField = value
        End Set
    End Property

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
    ''' ID is written as an attribute of documento, so XmlSerializer needs documentoID to map to a
    ''' simple value.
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
