' Holds one line item of an entry document and the descriptors attached to it, as plain objects
' that XmlSerializer fills from XML and writes back. documentoItem carries tariff, unit, quantity
' and value data and owns an array of documentoItemDescriptor, each a code, label, name and value
' record. Neither class validates or computes anything: every property only stores what it is
' given, so ranges, totals and consistency between fields are left to the caller. Element names
' come from the property names and output order from their declaration order. The descriptor class
' is also reused by the exit-document item in Renvalio.ClaseEsalida.
Option Strict On
Option Explicit On

Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace Renvalio.ClaseEDocingreso
''' <summary>
''' The type is anonymous, so the element holding an item is named by whatever property refers to
''' it, not by this class. Serializable lets binary formatting copy the private fields directly, and
''' DebuggerStepThrough makes the debugger step over these accessors.
''' </summary>
<Serializable(),  _
 DesignerCategoryAttribute("code"),  _
 DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038"),  _
 XmlTypeAttribute(AnonymousType:=true)>  _
Public Class documentoItem
Inherits Object
    
    ''' <summary>
    ''' Byte keeps item numbers within 0–255. XML text such as 256 makes deserialization fail
    ''' instead of wrapping, and under Option Strict an Integer must go through CByte, which throws
    ''' for the same value.
    ''' </summary>
    Private nro_itemField As Byte
    
    Private arancel_codigoField As UInteger
    
    Private arancel_nombreField As String
    
    ''' <summary>
    ''' The tariff unit of measure and the item's own unit of measure further down are separate
    ''' groups of fields. Nothing here converts cantidad between them or applies
    ''' arancel_unidad_medida_cantidad.
    ''' </summary>
    Private arancel_unidad_medida_codigoField As Byte
    
    Private arancel_unidad_medida_nombreField As String
    
    Private arancel_unidad_medida_siglaField As String
    
    Private arancel_unidad_medida_cantidadField As Decimal
    
    Private unidad_medida_codigoField As Byte
    
    Private unidad_medida_nombreField As String
    
    Private unidad_medida_siglaField As String
    
    Private unidades_setField As Object
    
    Private cantidadField As Decimal
    
    Private valor_cif_unitarioField As Decimal
    
    ''' <summary>
    ''' Totals are stored independently of cantidad and the unit values, and nothing multiplies
    ''' them. With cantidad 4 and valor_cif_unitario 2.5, this stays whatever the caller set, not
    ''' 10.
    ''' </summary>
    Private valor_cif_totalField As Decimal
    
    Private valor_ingreso_unitarioField As Decimal
    
    Private valor_ingreso_totalField As Decimal
    
    Private autorizaciones_organismos_externosField As Object
    
    Private descriptoresField() As documentoItemDescriptor
    
    Public Property nro_item() As Byte
        Get
            Return Me.nro_itemField
        End Get
        Set
            Me.nro_itemField = value
        End Set
    End Property
    
    Public Property arancel_codigo() As UInteger
        Get
            Return Me.arancel_codigoField
        End Get
        Set
            Me.arancel_codigoField = value
        End Set
    End Property
    
    Public Property arancel_nombre() As String
        Get
            Return Me.arancel_nombreField
        End Get
        Set
            Me.arancel_nombreField = value
        End Set
    End Property
    
    Public Property arancel_unidad_medida_codigo() As Byte
        Get
            Return Me.arancel_unidad_medida_codigoField
        End Get
        Set
            Me.arancel_unidad_medida_codigoField = value
        End Set
    End Property
    
    Public Property arancel_unidad_medida_nombre() As String
        Get
            Return Me.arancel_unidad_medida_nombreField
        End Get
        Set
            Me.arancel_unidad_medida_nombreField = value
        End Set
    End Property
    
    Public Property arancel_unidad_medida_sigla() As String
        Get
            Return Me.arancel_unidad_medida_siglaField
        End Get
        Set
            Me.arancel_unidad_medida_siglaField = value
        End Set
    End Property
    
    Public Property arancel_unidad_medida_cantidad() As Decimal
        Get
            Return Me.arancel_unidad_medida_cantidadField
        End Get
        Set
            Me.arancel_unidad_medida_cantidadField = value
        End Set
    End Property
    
    Public Property unidad_medida_codigo() As Byte
        Get
            Return Me.unidad_medida_codigoField
        End Get
        Set
            Me.unidad_medida_codigoField = value
        End Set
    End Property
    
    Public Property unidad_medida_nombre() As String
        Get
            Return Me.unidad_medida_nombreField
        End Get
        Set
            Me.unidad_medida_nombreField = value
        End Set
    End Property
    
    Public Property unidad_medida_sigla() As String
        Get
            Return Me.unidad_medida_siglaField
        End Get
        Set
            Me.unidad_medida_siglaField = value
        End Set
    End Property
    
    ''' <summary>
    ''' The type is Object and marked IsNullable, so Nothing is written as an empty element with
    ''' xsi:nil="true" instead of being dropped. Text read into it without an xsi:type arrives as an
    ''' XmlNode array, not as a number or string.
    ''' </summary>
    <XmlElementAttribute(IsNullable:=true)>  _
    Public Property unidades_set() As Object
        Get
            Return Me.unidades_setField
        End Get
        Set
            Me.unidades_setField = value
        End Set
    End Property
    
    Public Property cantidad() As Decimal
        Get
            Return Me.cantidadField
        End Get
        Set
            Me.cantidadField = value
        End Set
    End Property
    
    Public Property valor_cif_unitario() As Decimal
        Get
            Return Me.valor_cif_unitarioField
        End Get
        Set
            Me.valor_cif_unitarioField = value
        End Set
    End Property
    
    Public Property valor_cif_total() As Decimal
        Get
            Return Me.valor_cif_totalField
        End Get
        Set
            Me.valor_cif_totalField = value
        End Set
    End Property
    
    Public Property valor_ingreso_unitario() As Decimal
        Get
            Return Me.valor_ingreso_unitarioField
        End Get
        Set
            Me.valor_ingreso_unitarioField = value
        End Set
    End Property
    
    Public Property valor_ingreso_total() As Decimal
        Get
            Return Me.valor_ingreso_totalField
        End Get
        Set
            Me.valor_ingreso_totalField = value
        End Set
    End Property
    
    ''' <summary>
    ''' This is an Object without IsNullable, so when it is Nothing its element is omitted
    ''' altogether. An assigned value is written with an xsi:type attribute naming its runtime type.
    ''' </summary>
    Public Property autorizaciones_organismos_externos() As Object
        Get
            Return Me.autorizaciones_organismos_externosField
        End Get
        Set
            Me.autorizaciones_organismos_externosField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Written as a descriptores wrapper with one descriptor child per entry, and Nothing entries
    ''' are skipped. A Nothing array omits the wrapper, and reading XML without the wrapper leaves
    ''' the property Nothing rather than an empty array.
    ''' </summary>
    <XmlArrayItemAttribute("descriptor", IsNullable:=false)>  _
    Public Property descriptores() As documentoItemDescriptor()
        Get
            Return Me.descriptoresField
        End Get
        Set
            Me.descriptoresField = value
        End Set
    End Property
End Class

''' <summary>
''' The exit-document item shares this class, so renaming or retyping a property here changes the
''' descriptor XML of both document kinds. The Byte code limits descriptor codes to 0–255.
''' </summary>
<Serializable(),  _
 DesignerCategoryAttribute("code"),  _
 DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038"),  _
 XmlTypeAttribute(AnonymousType:=true)>  _
Public Class documentoItemDescriptor
Inherits Object
    
    Private descriptor_codigoField As Byte
    
    Private descriptor_etiquetaField As String
    
    Private descriptor_nombreField As String
    
    Private descriptor_valorField As String
    
    Private descriptor_valor_codigoField As Object
    
    Public Property descriptor_codigo() As Byte
        Get
            Return Me.descriptor_codigoField
        End Get
        Set
            Me.descriptor_codigoField = value
        End Set
    End Property
    
    Public Property descriptor_etiqueta() As String
        Get
            Return Me.descriptor_etiquetaField
        End Get
        Set
            Me.descriptor_etiquetaField = value
        End Set
    End Property
    
    Public Property descriptor_nombre() As String
        Get
            Return Me.descriptor_nombreField
        End Get
        Set
            Me.descriptor_nombreField = value
        End Set
    End Property
    
    Public Property descriptor_valor() As String
        Get
            Return Me.descriptor_valorField
        End Get
        Set
            Me.descriptor_valorField = value
        End Set
    End Property
    
    ''' <summary>
    ''' This code is a nullable Object while descriptor_valor is a String. An absent code is written
    ''' as xsi:nil, whereas a Nothing descriptor_valor simply drops its element.
    ''' </summary>
    <XmlElementAttribute(IsNullable:=true)>  _
    Public Property descriptor_valor_codigo() As Object
        Get
            Return Me.descriptor_valor_codigoField
        End Get
        Set
            Me.descriptor_valor_codigoField = value
        End Set
    End Property
End Class

End Namespace
