Namespace Renvalio
''' <summary>
''' Enters an import (document 103) from the SVE, the entry frmDocumentos sends here, as
''' frmImportacion enters a transfer.
''' </summary>
Public Class frmOtrosIngresos

    Protected Overrides ReadOnly Property TipoDocumento() As Integer
        Get
            Return 103
        End Get
    End Property
End Class
End Namespace
