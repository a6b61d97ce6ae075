Namespace Renvalio
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPreload
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Lmensaje = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'Lmensaje
        '
        Me.Lmensaje.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Lmensaje.Name = "Lmensaje"
        Me.Lmensaje.Text = "Procesando, espere un momento..."
        Me.Lmensaje.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'frmPreload
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(260, 60)
        Me.ControlBox = False
        Me.Controls.Add(Me.Lmensaje)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "frmPreload"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Sistema SVE"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Lmensaje As System.Windows.Forms.Label
End Class
End Namespace
