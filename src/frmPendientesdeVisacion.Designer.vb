Namespace Renvalio
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPendientesdeVisacion
    Inherits frmPendientesVentas

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPendientesdeVisacion))
        Me.SuspendLayout()
        '
        'frmPendientesdeVisacion
        '
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmPendientesdeVisacion"
        Me.Text = "Bandeja SVE Pendientes de Visación"
        Me.ResumeLayout(False)

    End Sub
End Class
End Namespace
