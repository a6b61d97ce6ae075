' Declares the frmInformesaldos form, whose Load handler does nothing.
Namespace Renvalio
Public Class frmInformesaldos

    Private Sub frmInformesaldos_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
End Namespace
