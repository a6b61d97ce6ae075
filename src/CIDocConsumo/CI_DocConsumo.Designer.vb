Option Strict Off
Option Explicit On

Namespace Renvalio.CIDocConsumo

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

    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlType(AnonymousType:=True), _
     System.Xml.Serialization.XmlRootAttribute([Namespace]:="", IsNullable:=False)> _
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
     System.Xml.Serialization.XmlType(AnonymousType:=True), _
     System.Xml.Serialization.XmlRootAttribute([Namespace]:="", IsNullable:=False)> _
    Public Class Content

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
     System.Xml.Serialization.XmlType(AnonymousType:=True), _
     System.Xml.Serialization.XmlRootAttribute([Namespace]:="", IsNullable:=False)> _
    Public Class sve

        Private documentoField As documento

        Private uRIField As URI

        Private tmstFirmaField As TmstFirma

        Private signatureField() As Signature

        <System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://garsaro.cl/sve/doc/consumo")> _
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

    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlType(AnonymousType:=True, [Namespace]:="http://garsaro.cl/sve/doc/consumo"), _
     System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://garsaro.cl/sve/doc/consumo", IsNullable:=False)> _
    Public Class documento

        Private cabeceraField As cabecera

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

    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlType(AnonymousType:=True, [Namespace]:="http://garsaro.cl/sve/doc/consumo"), _
     System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://garsaro.cl/sve/doc/consumo", IsNullable:=False)> _
    Public Class cabecera

        Private procedencia_codigoField As String

        Private numero_interno_usuarioField As String

        Private glosaField As String

        Private informacion_adicionalField As String

        Private numero_provisorioField As String

        Private usuario_rut_numeroField As String

        Private usuario_rut_dvField As String

        Private moneda_ingreso_codigoField As String

        Public Property procedencia_codigo() As String
            Get
                Return Me.procedencia_codigoField
            End Get
            Set(ByVal value As String)
                Me.procedencia_codigoField = value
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

        Public Property glosa() As String
            Get
                Return Me.glosaField
            End Get
            Set(ByVal value As String)
                Me.glosaField = value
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

        <System.Xml.Serialization.XmlElementAttribute(DataType:="integer", IsNullable:=True)> _
        Public Property numero_provisorio() As String
            Get
                Return Me.numero_provisorioField
            End Get
            Set(ByVal value As String)
                Me.numero_provisorioField = value
            End Set
        End Property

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

        Public Property moneda_ingreso_codigo() As String
            Get
                Return Me.moneda_ingreso_codigoField
            End Get
            Set(ByVal value As String)
                Me.moneda_ingreso_codigoField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlType(AnonymousType:=True, [Namespace]:="http://garsaro.cl/sve/doc/consumo"), _
     System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://garsaro.cl/sve/doc/consumo", IsNullable:=False)> _
    Public Class item

        Private nro_itemField As String

        Private item_inventario_codigoField As String

        Private cantidadField As Decimal

        Private ubicacion_origen_codigoField As String

        <System.Xml.Serialization.XmlElementAttribute(DataType:="integer")> _
        Public Property nro_item() As String
            Get
                Return Me.nro_itemField
            End Get
            Set(ByVal value As String)
                Me.nro_itemField = value
            End Set
        End Property

        Public Property item_inventario_codigo() As String
            Get
                Return Me.item_inventario_codigoField
            End Get
            Set(ByVal value As String)
                Me.item_inventario_codigoField = value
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

        Public Property ubicacion_origen_codigo() As String
            Get
                Return Me.ubicacion_origen_codigoField
            End Get
            Set(ByVal value As String)
                Me.ubicacion_origen_codigoField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlType(AnonymousType:=True, [Namespace]:="http://garsaro.cl/sve/doc/consumo"), _
     System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://garsaro.cl/sve/doc/consumo", IsNullable:=True)> _
    Public Class detalle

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
    End Class

End Namespace
