' Declares a form class whose body adds no members or handlers.
Namespace Renvalio
Public Class frmImprimirVista

End Class
End Namespace
