Namespace Renvalio
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class cargadescripcion
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Txttexto = New System.Windows.Forms.TextBox()
        Me.Rbozeta = New System.Windows.Forms.RadioButton()
        Me.BtoImprimir = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.CboDestino = New System.Windows.Forms.ComboBox()
        Me.SuspendLayout
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(402, 264)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(272, 88)
        Me.Button1.TabIndex = 0
        Me.Button1.Text = "Button1"
        Me.Button1.UseVisualStyleBackColor = true
        '
        'Txttexto
        '
        Me.Txttexto.Location = New System.Drawing.Point(12, 12)
        Me.Txttexto.Name = "Txttexto"
        Me.Txttexto.Size = New System.Drawing.Size(359, 22)
        Me.Txttexto.TabIndex = 1
        '
        'Rbozeta
        '
        Me.Rbozeta.AutoSize = true
        Me.Rbozeta.Location = New System.Drawing.Point(230, 166)
        Me.Rbozeta.Margin = New System.Windows.Forms.Padding(4)
        Me.Rbozeta.Name = "Rbozeta"
        Me.Rbozeta.Size = New System.Drawing.Size(102, 21)
        Me.Rbozeta.TabIndex = 47
        Me.Rbozeta.TabStop = true
        Me.Rbozeta.Text = "Orden Zeta"
        Me.Rbozeta.UseVisualStyleBackColor = true
        '
        'BtoImprimir
        '
        Me.BtoImprimir.Image = My.Resources.Resources.PRINTR01
        Me.BtoImprimir.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.BtoImprimir.Location = New System.Drawing.Point(229, 213)
        Me.BtoImprimir.Margin = New System.Windows.Forms.Padding(4)
        Me.BtoImprimir.Name = "BtoImprimir"
        Me.BtoImprimir.Size = New System.Drawing.Size(121, 71)
        Me.BtoImprimir.TabIndex = 46
        Me.BtoImprimir.Text = "Ver/Imprimir"
        Me.BtoImprimir.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.BtoImprimir.UseVisualStyleBackColor = true
        '
        'Label1
        '
        Me.Label1.AutoSize = true
        Me.Label1.Location = New System.Drawing.Point(42, 88)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(123, 17)
        Me.Label1.TabIndex = 45
        Me.Label1.Text = "Ubicación Bodega"
        '
        'CboDestino
        '
        Me.CboDestino.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CboDestino.FormattingEnabled = true
        Me.CboDestino.Location = New System.Drawing.Point(202, 84)
        Me.CboDestino.Margin = New System.Windows.Forms.Padding(4)
        Me.CboDestino.Name = "CboDestino"
        Me.CboDestino.Size = New System.Drawing.Size(423, 24)
        Me.CboDestino.TabIndex = 44
        '
        'cargadescripcion
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8!, 16!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(720, 377)
        Me.Controls.Add(Me.Rbozeta)
        Me.Controls.Add(Me.BtoImprimir)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.CboDestino)
        Me.Controls.Add(Me.Txttexto)
        Me.Controls.Add(Me.Button1)
        Me.Name = "cargadescripcion"
        Me.Text = "cargadescripcion"
        Me.ResumeLayout(false)
        Me.PerformLayout

End Sub
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Txttexto As System.Windows.Forms.TextBox
    Friend WithEvents Rbozeta As System.Windows.Forms.RadioButton
    Friend WithEvents BtoImprimir As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents CboDestino As System.Windows.Forms.ComboBox
End Class
End Namespace
