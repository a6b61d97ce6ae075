Imports System.Xml.Serialization

Namespace Renvalio.CIActaDestruccion
    ''' <summary>
    ''' URI and TmstFirma have no members, so an instance that is not Nothing serializes as an empty
    ''' element, and a Nothing property leaves the element out entirely. Whether the element is
    ''' present is the only information either one carries.
    ''' </summary>
    <XmlType(AnonymousType:=True)> Public Class URI
    End Class

    <XmlType(AnonymousType:=True)> Public Class TmstFirma
    End Class

    ''' <summary>
    ''' One XML-DSig signature block. The type namespace places the SignedInfo, SignatureValue and
    ''' KeyInfo child elements in the xmldsig namespace, so they never need a namespace of their
    ''' own.
    ''' </summary>
    <XmlType(AnonymousType:=True, [Namespace]:="http://www.w3.org/2000/09/xmldsig#")> Public Class Signature
        Public Property SignedInfo As SignedInfo
        ''' <summary>
        ''' SignatureValue and DigestValue are plain strings, so the already encoded text assigned
        ''' to them is written as given; nothing here encodes or checks it.
        ''' </summary>
        Public Property SignatureValue As String
        Public Property KeyInfo As KeyInfo
    End Class

    <XmlType(AnonymousType:=True, [Namespace]:="http://www.w3.org/2000/09/xmldsig#")> Public Class SignedInfo
        Public Property CanonicalizationMethod As CanonicalizationMethod
        Public Property SignatureMethod As SignatureMethod
        ''' <summary>
        ''' Holds a single Reference, so each signature can describe only one referenced part.
        ''' </summary>
        Public Property Reference As Reference
    End Class

    <XmlType(AnonymousType:=True, [Namespace]:="http://www.w3.org/2000/09/xmldsig#")> Public Class CanonicalizationMethod
        ''' <summary>
        ''' Algorithm is written as an XML attribute and not as a child element, giving
        ''' &lt;CanonicalizationMethod Algorithm="..."/&gt;.
        ''' </summary>
        <XmlAttribute()> Public Property Algorithm As String
    End Class

    <XmlType(AnonymousType:=True, [Namespace]:="http://www.w3.org/2000/09/xmldsig#")> Public Class SignatureMethod
        <XmlAttribute()> Public Property Algorithm As String
    End Class

    <XmlType(AnonymousType:=True, [Namespace]:="http://www.w3.org/2000/09/xmldsig#")> Public Class Reference
        Public Property DigestMethod As DigestMethod
        Public Property DigestValue As String
        ''' <summary>
        ''' This URI is a String attribute on Reference and is unrelated to the empty URI class
        ''' above, despite the shared name.
        ''' </summary>
        <XmlAttribute()> Public Property URI As String
    End Class

    <XmlType(AnonymousType:=True, [Namespace]:="http://www.w3.org/2000/09/xmldsig#")> Public Class DigestMethod
        <XmlAttribute()> Public Property Algorithm As String
    End Class

    <XmlType(AnonymousType:=True, [Namespace]:="http://www.w3.org/2000/09/xmldsig#")> Public Class KeyInfo
        ''' <summary>
        ''' KeyValue and X509Data are independent optional children, and either one left Nothing is
        ''' omitted from the output.
        ''' </summary>
        Public Property KeyValue As KeyValue
        Public Property X509Data As X509Data
    End Class

    <XmlType(AnonymousType:=True, [Namespace]:="http://www.w3.org/2000/09/xmldsig#")> Public Class KeyValue
        Public Property RSAKeyValue As RSAKeyValue
    End Class

    <XmlType(AnonymousType:=True, [Namespace]:="http://www.w3.org/2000/09/xmldsig#")> Public Class RSAKeyValue
        Public Property Modulus As String
        Public Property Exponent As String
    End Class

    <XmlType(AnonymousType:=True, [Namespace]:="http://www.w3.org/2000/09/xmldsig#")> Public Class X509Data
        Public Property X509Certificate As String
    End Class
End Namespace
