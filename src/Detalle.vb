' Data holders built from auto-implemented properties. CEnvioDetalle describes one detail row,
' detalleEnvio groups such rows in a list, and CabeceraDetalle carries header values.
Namespace Renvalio
Public Class CEnvioDetalle
    Public Property idenvio As Integer
    Public Property item As Integer
    Public Property cantidad As Decimal
    Public Property zeta As String
    Public Property bodega As String
    Public Property valor As Decimal
End Class

Public Class detalleEnvio
    ''' <summary>
    ''' The list is Nothing until it is assigned, so callers must create it before adding rows.
    ''' </summary>
    Public Property detalle As List(Of Renvalio.CEnvioDetalle)
End Class


Public Class CabeceraDetalle
    Public Property glosa As String
    Public Property informacion As String
    Public Property MonedaIngreso As Integer
    Public Property MonedaVenta As Integer
    Public Property PeriodoInicial As Date
    Public Property PeriodoFinal As Date
    Public Property CantBoletas As Integer
    Public Property CantFacturas As Integer
    Public Property Procedencia As String
End Class
End Namespace
