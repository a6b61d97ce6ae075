Namespace Renvalio
''' <summary>
''' One row of frmConsultaProveedor's grid: a supplier's product in stock under one zeta.
''' </summary>
Public Class ClConsultaSaldosProveedor
    Public Property codigo As String
    Public Property descripcion As String
    Public Property nvisacion As Integer
    Public Property fechavis As Date
    Public Property zeta As String
    Public Property saldoini As Decimal
    Public Property saldosfis As Decimal
    Public Property cif As Decimal
    Public Property costo As Decimal
End Class
End Namespace
