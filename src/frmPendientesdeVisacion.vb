Namespace Renvalio
''' <summary>
''' The SVE tray of documents pending approval, shown as frmPendientesVentas shows its tray.
''' </summary>
Public Class frmPendientesdeVisacion

    Protected Overrides Function Bandeja(ByVal bandejas As WebBandejasF.ConsultasBandejasClient, ByRef xml As String) As WebBandejasF.Respuesta
        Dim pendientes As WebBandejasF.obtenerDocumentosPendientesVisacionResponse = Nothing
        Dim r As WebBandejasF.Respuesta = bandejas.obtenerDocumentosPendientesVisacion(mtoken, New WebBandejasF.obtenerDocumentosPendientesVisacion With {.fechaIngresoDesde = #1/1/1900#, .fechaIngresoHasta = #1/1/1900#}, pendientes)
        If pendientes IsNot Nothing Then xml = pendientes.[return]
        Return r
    End Function
End Class
End Namespace
