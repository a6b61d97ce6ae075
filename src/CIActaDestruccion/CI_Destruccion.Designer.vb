Option Strict Off
Option Explicit On

Namespace Renvalio.CIActaDestruccion

    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlType(AnonymousType:=True), _
     System.Xml.Serialization.XmlRootAttribute([Namespace]:="", IsNullable:=False)> _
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

        <System.Xml.Serialization.XmlAttributeAttribute(DataType:="NCName")> _
        Public Property Domain() As String
            Get
                Return Me.domainField
            End Get
            Set(ByVal value As String)
                Me.domainField = value
            End Set
        End Property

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
     System.Xml.Serialization.XmlType(AnonymousType:=True), _
     System.Xml.Serialization.XmlRootAttribute([Namespace]:="", IsNullable:=False)> _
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
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlType(AnonymousType:=True), _
     System.Xml.Serialization.XmlRootAttribute([Namespace]:="", IsNullable:=False)> _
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

End Namespace
