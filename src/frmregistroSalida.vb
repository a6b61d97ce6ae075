' Declares frmregistroSalida, whose handler for the base Load event has no statements.
Namespace Renvalio
Public Class frmregistroSalida

    Private Sub frmregistroSalida_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub
End Class
End Namespace
