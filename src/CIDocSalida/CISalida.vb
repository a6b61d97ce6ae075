' Defines the classes that map a "salida" (outgoing) document to XML through XmlSerializer,
' holding data only and no logic. The item class is one detail line: fixed-type codes, quantity
' and sale value, plus four optional cost amounts. Each optional amount is paired with a Boolean
' flag that the serializer reads to decide whether that element is written at all. The detalle
' class wraps an array of item objects, and URI is an empty root type. Callers fill the
' properties, set the flags for the optional amounts they want emitted, and pass the root object
' to XmlSerializer.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Renvalio.CIDocSalida
''' <summary>
''' Marked as a root element in the same namespace as detalle, so a single item can be serialized on
''' its own as well as inside a detalle.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://garsaro.cl/sve/doc/salida", AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute(Namespace:="http://garsaro.cl/sve/doc/salida", IsNullable:=False)> _
Public Class item

    Private nro_itemField As String

    Private item_inventario_codigoField As String

    Private ubicacion_origen_codigoField As String

    ''' <summary>
    ''' A plain Decimal, so it is always written, as 0 if never assigned; valor_venta behaves the
    ''' same way.
    ''' </summary>
    Private cantidadField As Decimal

    Private valor_ventaField As Decimal

    ''' <summary>
    ''' The value and its Specified flag act as a pair; the serializer looks at the flag, not at
    ''' whether the value is Nothing.
    ''' </summary>
    Private valor_fobField As Nullable(Of Decimal)

    Private valor_fobFieldSpecified As Boolean

    Private valor_fleteField As Nullable(Of Decimal)

    Private valor_fleteFieldSpecified As Boolean

    Private valor_seguroField As Nullable(Of Decimal)

    Private valor_seguroFieldSpecified As Boolean

    Private valor_cifField As Nullable(Of Decimal)

    Private valor_cifFieldSpecified As Boolean

    ''' <summary>
    ''' Kept as a String while the schema type is xsd:integer, so digit strings of any length pass
    ''' through without conversion to a numeric type.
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

    Public Property item_inventario_codigo() As String
        Get
            Return Me.item_inventario_codigoField
        End Get
        Set(ByVal value As String)
            Me.item_inventario_codigoField = value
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

    Public Property cantidad() As Decimal
        Get
            Return Me.cantidadField
        End Get
        Set(ByVal value As Decimal)
            Me.cantidadField = value
        End Set
    End Property

    Public Property valor_venta() As Decimal
        Get
            Return Me.valor_ventaField
        End Get
        Set(ByVal value As Decimal)
            Me.valor_ventaField = value
        End Set
    End Property

    ''' <summary>
    ''' The element is written only when valor_fobSpecified is True. With the flag True and the
    ''' value Nothing, IsNullable makes it an empty element marked xsi:nil. With the flag False and
    ''' a value of 12.5, the element is left out entirely and 12.5 is lost.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
    Public Property valor_fob() As Nullable(Of Decimal)
        Get
            Return Me.valor_fobField
        End Get
        Set(ByVal value As Nullable(Of Decimal))
            Me.valor_fobField = value
        End Set
    End Property

    ''' <summary>
    ''' XmlIgnore keeps the flag itself out of the XML. On deserialization the serializer sets it to
    ''' True when a valor_fob element is present, including a nil one.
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
    ''' Same pairing as valor_fob: written only when valor_fleteSpecified is True, and nil when the
    ''' value is Nothing.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
    Public Property valor_flete() As Nullable(Of Decimal)
        Get
            Return Me.valor_fleteField
        End Get
        Set(ByVal value As Nullable(Of Decimal))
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
    ''' Same pairing, controlled by valor_seguroSpecified.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
    Public Property valor_seguro() As Nullable(Of Decimal)
        Get
            Return Me.valor_seguroField
        End Get
        Set(ByVal value As Nullable(Of Decimal))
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
    ''' Same pairing, controlled by valor_cifSpecified; this is the last of the four optional
    ''' amounts.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
    Public Property valor_cif() As Nullable(Of Decimal)
        Get
            Return Me.valor_cifField
        End Get
        Set(ByVal value As Nullable(Of Decimal))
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

End Class

''' <summary>
''' Has no members and an empty root namespace, so it serializes as an empty URI element outside the
''' salida namespace.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute(Namespace:="", IsNullable:=False)> _
Public Class URI

End Class

''' <summary>
''' The root allows nil, so a detalle reference of Nothing serialized as the root produces a nil
''' element rather than an error.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://garsaro.cl/sve/doc/salida", AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute(Namespace:="http://garsaro.cl/sve/doc/salida", IsNullable:=True)> _
Public Class detalle

    Private itemField() As item

    ''' <summary>
    ''' Each array entry is written as its own item element directly under detalle, with no wrapper
    ''' element. A Nothing array produces no item children, and on reading, repeated item elements
    ''' are collected back into this array in document order.
    ''' </summary>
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
