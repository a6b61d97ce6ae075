Namespace Renvalio
Partial Class LibroCompras
End Class

Partial Class LibroCompras
    Partial Class libro_compraDataTable
    End Class
End Class
End Namespace
