Imports CrystalDecisions.CrystalReports.Engine

Namespace Renvalio
' The reports that the forms create and no file held, each a typed report named after its .rpt like
' ZetaBorrador. Each shows the data set its form fills, under the parameters that form sets.

''' <summary>Sales by brand, category or client (SpVentasMarcas): frmAnalisis.</summary>
Public Class AnalisisMarca
    Inherits ReportClass
End Class

''' <summary>Sales of a category by code (SpVentasCategorias): frmCategoriasCodigo.</summary>
Public Class reportCategorias
    Inherits ReportClass
End Class

''' <summary>Stock movements of one zeta (SaldosMovimientos): frmConsultaSaldos.</summary>
Public Class reportKardex
    Inherits ReportClass
End Class

''' <summary>Movements of one product code, from a list of Clkardex: frmConsultaSaldos.</summary>
Public Class KardexCodigos
    Inherits ReportClass
End Class

''' <summary>An auxiliary sales note (cabecera, detalle): frmImprimeAuxiliar, frmConsultaNotas,
''' frmConsultasPendientes, frmModificarValores.</summary>
Public Class Imprimir_Auxiliar
    Inherits ReportClass
End Class

''' <summary>Stock balances of a warehouse (SpSaldos): frmImprimeSaldos.</summary>
Public Class ReporSaldos
    Inherits ReportClass
End Class

''' <summary>Accumulated stock balances of a warehouse (SpsaldosAcumulados): frmImprimeSaldos.</summary>
Public Class reporSaldosAcumulados
    Inherits ReportClass
End Class

''' <summary>The book of sales (libro_ventas): frmLibroVtas.</summary>
Public Class ReportLibroVtas
    Inherits ReportClass
End Class

''' <summary>The book of purchases (libro_compra): frmLibroCompras.</summary>
Public Class reportLibroCom
    Inherits ReportClass
End Class

''' <summary>The lines of one purchase (detalle_compra): frmLibroCompras.</summary>
Public Class reportDetalleCompra
    Inherits ReportClass
End Class

''' <summary>Cost of sales (CostoVentas): frmInformeVentas.</summary>
Public Class reportCostoVentas
    Inherits ReportClass
End Class

''' <summary>Inventory between two dates (Invertario_a): frminventarioaFecha.</summary>
Public Class reportInventarioA
    Inherits ReportClass
End Class

''' <summary>Sales by year (Spvanios): frmVentasAnios.</summary>
Public Class reportListadoAnios
    Inherits ReportClass
End Class

''' <summary>Sales by month of a year: frmListadoMensual.</summary>
Public Class reportVentasMensuales
    Inherits ReportClass
End Class

''' <summary>Products under their minimum stock (StockCritico): frmStockmin.</summary>
Public Class reportStockMinimo
    Inherits ReportClass
End Class

''' <summary>Profit by category (Utilidades): frmUtilidadesCategorias.</summary>
Public Class reportUtiludadesCategorias
    Inherits ReportClass
End Class

''' <summary>The products of a supplier (SpConsultaProductosProvee): frmConsultaProveedor.</summary>
Public Class ProductosProveedor
    Inherits ReportClass
End Class

' The documents that ClImprimir prints; their drafts are ZetaBorrador and rptInformeProdBorrador.
''' <summary>An entry declaration (zeta), from DocuentoIngreso.</summary>
Public Class rptZeta
    Inherits ReportClass
End Class

''' <summary>A production report.</summary>
Public Class rptInformeProd
    Inherits ReportClass
End Class

''' <summary>An exit or transfer document, from Imprimirdoc.</summary>
Public Class rptDocSalida
    Inherits ReportClass
End Class
End Namespace
