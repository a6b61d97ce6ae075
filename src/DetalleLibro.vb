Namespace Renvalio
Partial Class DetalleLibro
    Partial Public Class Detalle_compraDataTable

    End Class

End Class
End Namespace
