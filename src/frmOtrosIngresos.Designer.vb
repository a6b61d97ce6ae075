Namespace Renvalio
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmOtrosIngresos
    Inherits frmImportacion

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmOtrosIngresos))
        Me.SuspendLayout()
        '
        'frmOtrosIngresos
        '
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmOtrosIngresos"
        Me.Text = "Otros Ingresos"
        Me.ResumeLayout(False)

    End Sub
End Class
End Namespace
