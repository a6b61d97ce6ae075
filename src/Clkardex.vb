' Holds one row of dated, numbered entries with quantity, cost and balance values as plain
' auto-properties and no logic; detalleEnvio wraps a List of these rows so they travel as one
' object.
Namespace Renvalio
Public Class Clkardex
    Public Class detalleEnvio
        Public Property DetalleKardex As List(Of Clkardex)
    End Class


    Public Property Fecha As DateTime
    Public Property Tipo As String
    Public Property Folio As Integer
    Public Property Item As Integer
    Public Property Documento As String
    Public Property descrip As String
    Public Property Costo As Decimal
    Public Property Codigo As String
    Public Property Cantidad As Decimal
    Public Property Saldo As Decimal
    Public Property StockDisponible As Decimal
End Class
End Namespace
