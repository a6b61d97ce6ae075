' Carries the sale amounts of the outgoing document: a currency code, the total in that currency,
' an exchange rate, a converted total and three optional Decimal figures. The total, rate and
' converted total have no Specified flag and are always written, so an unset amount appears as 0.
' valor_utm, valor_total_venta_utm and total_cif_dolar are written only when their matching
' Specified flag is True. Nothing here computes one amount from another, so the converted total is
' stored as given and is not derived from the rate.
Namespace Renvalio.clsDocSalidaSva
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038"), _
 System.SerializableAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, Namespace:="http://www.aduana.cl/xml/esquemas/zf/salida/v1"), _
 System.Xml.Serialization.XmlRootAttribute(Namespace:="http://www.aduana.cl/xml/esquemas/zf/salida/v1", IsNullable:=False)> _
Public Class montos_operacion

    Private moneda_venta_codigoField As String

    Private total_venta_moneda_ventaField As Decimal

    Private paridad_cambiariaField As Decimal

    Private total_venta_conversionField As Decimal

    Private valor_utmField As Decimal

    Private valor_utmFieldSpecified As Boolean

    Private valor_total_venta_utmField As Decimal

    Private valor_total_venta_utmFieldSpecified As Boolean

    Private total_cif_dolarField As Decimal

    Private total_cif_dolarFieldSpecified As Boolean

    ''' <summary>
    ''' Typed integer in the XML but stored as String, so it should hold only an integer's text.
    ''' Nothing leaves this element out, although the amounts that follow are still written.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer")> _
    Public Property moneda_venta_codigo() As String
        Get
            Return Me.moneda_venta_codigoField
        End Get
        Set(ByVal value As String)
            Me.moneda_venta_codigoField = value
        End Set
    End Property

    Public Property total_venta_moneda_venta() As Decimal
        Get
            Return Me.total_venta_moneda_ventaField
        End Get
        Set(ByVal value As Decimal)
            Me.total_venta_moneda_ventaField = value
        End Set
    End Property

    ''' <summary>
    ''' Stored independently of the totals; setting it does not update total_venta_conversion, which
    ''' must be assigned separately.
    ''' </summary>
    Public Property paridad_cambiaria() As Decimal
        Get
            Return Me.paridad_cambiariaField
        End Get
        Set(ByVal value As Decimal)
            Me.paridad_cambiariaField = value
        End Set
    End Property

    Public Property total_venta_conversion() As Decimal
        Get
            Return Me.total_venta_conversionField
        End Get
        Set(ByVal value As Decimal)
            Me.total_venta_conversionField = value
        End Set
    End Property

    ''' <summary>
    ''' Assigning a value here has no effect on the output until valor_utmSpecified is also set
    ''' True. For example, valor_utm = 5 with the flag still False writes no element.
    ''' </summary>
    Public Property valor_utm() As Decimal
        Get
            Return Me.valor_utmField
        End Get
        Set(ByVal value As Decimal)
            Me.valor_utmField = value
        End Set
    End Property

    '''<summary>
    '''Obtiene o establece un valor indicador de que se ha especificado el campo valor_utm
    '''</summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property valor_utmSpecified() As Boolean
        Get
            Return Me.valor_utmFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.valor_utmFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Same rule as valor_utm, tied to valor_total_venta_utmSpecified.
    ''' </summary>
    Public Property valor_total_venta_utm() As Decimal
        Get
            Return Me.valor_total_venta_utmField
        End Get
        Set(ByVal value As Decimal)
            Me.valor_total_venta_utmField = value
        End Set
    End Property

    '''<summary>
    '''Obtiene o establece un valor indicador de que se ha especificado el campo valor_total_venta_utm
    '''</summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property valor_total_venta_utmSpecified() As Boolean
        Get
            Return Me.valor_total_venta_utmFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.valor_total_venta_utmFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Same rule with total_cif_dolarSpecified. After reading XML that lacks this element, the flag
    ''' stays False and the value stays 0.
    ''' </summary>
    Public Property total_cif_dolar() As Decimal
        Get
            Return Me.total_cif_dolarField
        End Get
        Set(ByVal value As Decimal)
            Me.total_cif_dolarField = value
        End Set
    End Property

    '''<summary>
    '''Obtiene o establece un valor indicador de que se ha especificado el campo total_cif_dolar
    '''</summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property total_cif_dolarSpecified() As Boolean
        Get
            Return Me.total_cif_dolarFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.total_cif_dolarFieldSpecified = value
        End Set
    End Property
End Class
End Namespace
