Namespace Renvalio
''' <summary>
''' A sales document of a sales module, as its XML file carries it (VentasGalpon, PersistenciaModulo).
''' </summary>
<Serializable()> _
Public Class DocumentoVenta
    ''' <summary>
    ''' Every member is a plain auto-property with no checks, so Neto, Iva, Total and the Detalles
    ''' lines are stored exactly as assigned and nothing here keeps them consistent.
    ''' </summary>
    Public Property IdDoc As Integer
    Public Property CodTipoDocumento As Integer
    Public Property NombreTipoDoc As String
    Public Property RutCliente As String
    Public Property Nombre As String
    Public Property Direccion As String
    Public Property NumeroDocumento As Integer
    ''' <summary>
    ''' A Date that is never assigned keeps Date's minimum value rather than Nothing.
    ''' </summary>
    Public Property FechaEmision As Date
    Public Property CodVendedor As Integer
    Public Property IncluyeIva As Boolean
    Public Property Comentario As String
    Public Property Neto As Decimal
    Public Property Iva As Decimal
    Public Property Total As Decimal
    Public Property TotalCosto As Decimal
    Public Property TotalCif As Decimal
    Public Property ImpuestoLeyCif As Decimal
    Public Property Nulo As Boolean
    Public Property CodigoBodega As Integer
    Public Property ValorIva As Decimal
    Public Property Dolar As Decimal
    ''' <summary>
    ''' Created empty with each instance, so callers can add lines without a null check; binary
    ''' serialization walks this list too, which is why the detail type also carries Serializable.
    ''' </summary>
    Public Property Detalles As New List(Of DocumentoVentaDetalle)
End Class

<Serializable()> _
Public Class DocumentoVentaDetalle
    ''' <summary>
    ''' These repeat the header's IdDoc and CodigoBodega; nothing in these classes ties them to the
    ''' parent's values.
    ''' </summary>
    Public Property IdDoc As Integer
    Public Property CodigoBodega As Integer
    Public Property IdDetalle As Integer
    Public Property CodigoProducto As String
    Public Property Cantidad As Decimal
    Public Property PrecioUnitario As Decimal
    Public Property Unidad As String
    Public Property Descripcion As String
    Public Property CifUnitario As Decimal
    Public Property DocumentoZeta As String
    Public Property Precio As Decimal
    Public Property Cif As Decimal
End Class
End Namespace
