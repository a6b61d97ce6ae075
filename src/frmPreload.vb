Namespace Renvalio
Public Class frmPreload

    Public Sub New(ByVal padre As Form)
        InitializeComponent()
        ' Setting Owner keeps this form above padre and closes it with padre.
        Me.Owner = padre
    End Sub

End Class
End Namespace
