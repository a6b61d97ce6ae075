' Declares enumerations that XmlSerializer maps to and from XML text, with no logic of their own.
' The first maps each of the characters 0 to 9 and K to a member. The second holds a single
' document identifier in its own XML namespace.
Option Strict Off
Imports System

Namespace Renvalio.CIRegistroSalida

    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038"), _
     System.SerializableAttribute(), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
     System.Xml.Serialization.XmlRootAttribute([Namespace]:="", IsNullable:=False)> _
    Public Enum usuario_rut_dv

        ''' <summary>
        ''' XmlEnum makes each ItemN member read and write as its bare digit, because a member name
        ''' cannot start with a digit; text other than 0-9 and K fails deserialization.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("0")> _
        Item0

        <System.Xml.Serialization.XmlEnumAttribute("1")> _
        Item1

        <System.Xml.Serialization.XmlEnumAttribute("2")> _
        Item2

        <System.Xml.Serialization.XmlEnumAttribute("3")> _
        Item3

        <System.Xml.Serialization.XmlEnumAttribute("4")> _
        Item4

        <System.Xml.Serialization.XmlEnumAttribute("5")> _
        Item5

        <System.Xml.Serialization.XmlEnumAttribute("6")> _
        Item6

        <System.Xml.Serialization.XmlEnumAttribute("7")> _
        Item7

        <System.Xml.Serialization.XmlEnumAttribute("8")> _
        Item8

        <System.Xml.Serialization.XmlEnumAttribute("9")> _
        Item9

        ''' <summary>
        ''' XmlEnum maps this member onto the uppercase text "K", for both writing and reading.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("K")> _
        k
    End Enum
End Namespace

Namespace Renvalio.CIaduDocIngreso

    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038"), _
     System.SerializableAttribute(), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://www.aduana.cl/xml/esquemas/zf/ingreso/v2")> _
    Public Enum documentoID

        ''' <summary>
        ''' Sole member, written under its own name because no XmlEnum renames it.
        ''' </summary>
        Documento101
    End Enum
End Namespace
