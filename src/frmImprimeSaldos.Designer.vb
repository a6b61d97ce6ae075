Namespace Renvalio
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmImprimeSaldos
    Inherits System.Windows.Forms.Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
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

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmImprimeSaldos))
        Me.Label1 = New System.Windows.Forms.Label
        Me.CboDestino = New System.Windows.Forms.ComboBox
        Me.btosalir = New System.Windows.Forms.Button
        Me.BtoImprimir = New System.Windows.Forms.Button
        Me.Rbozeta = New System.Windows.Forms.RadioButton
        Me.Rbocod = New System.Windows.Forms.RadioButton
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(20, 51)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(95, 13)
        Me.Label1.TabIndex = 8
        Me.Label1.Text = "Ubicación Bodega"
        '
        'CboDestino
        '
        Me.CboDestino.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CboDestino.FormattingEnabled = True
        Me.CboDestino.Location = New System.Drawing.Point(140, 48)
        Me.CboDestino.Name = "CboDestino"
        Me.CboDestino.Size = New System.Drawing.Size(318, 21)
        Me.CboDestino.TabIndex = 7
        '
        'btosalir
        '
        Me.btosalir.Image = My.Resources.Resources.SALIDA
        Me.btosalir.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btosalir.Location = New System.Drawing.Point(367, 132)
        Me.btosalir.Name = "btosalir"
        Me.btosalir.Size = New System.Drawing.Size(91, 58)
        Me.btosalir.TabIndex = 41
        Me.btosalir.Text = "Salir"
        Me.btosalir.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btosalir.UseVisualStyleBackColor = True
        '
        'BtoImprimir
        '
        Me.BtoImprimir.Image = My.Resources.Resources.PRINTR01
        Me.BtoImprimir.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.BtoImprimir.Location = New System.Drawing.Point(140, 132)
        Me.BtoImprimir.Name = "BtoImprimir"
        Me.BtoImprimir.Size = New System.Drawing.Size(91, 58)
        Me.BtoImprimir.TabIndex = 42
        Me.BtoImprimir.Text = "Ver/Imprimir"
        Me.BtoImprimir.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.BtoImprimir.UseVisualStyleBackColor = True
        '
        'Rbozeta
        '
        Me.Rbozeta.AutoSize = True
        Me.Rbozeta.Location = New System.Drawing.Point(141, 88)
        Me.Rbozeta.Name = "Rbozeta"
        Me.Rbozeta.Size = New System.Drawing.Size(79, 17)
        Me.Rbozeta.TabIndex = 43
        Me.Rbozeta.TabStop = True
        Me.Rbozeta.Text = "Orden Zeta"
        Me.Rbozeta.UseVisualStyleBackColor = True
        '
        'Rbocod
        '
        Me.Rbocod.AutoSize = True
        Me.Rbocod.Location = New System.Drawing.Point(238, 88)
        Me.Rbocod.Name = "Rbocod"
        Me.Rbocod.Size = New System.Drawing.Size(114, 17)
        Me.Rbocod.TabIndex = 44
        Me.Rbocod.TabStop = True
        Me.Rbocod.Text = "Acumulado Código"
        Me.Rbocod.UseVisualStyleBackColor = True
        '
        'frmImprimeSaldos
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(509, 219)
        Me.Controls.Add(Me.Rbocod)
        Me.Controls.Add(Me.Rbozeta)
        Me.Controls.Add(Me.BtoImprimir)
        Me.Controls.Add(Me.btosalir)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.CboDestino)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmImprimeSaldos"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Imprime Saldos por Bodegas"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents CboDestino As System.Windows.Forms.ComboBox
    Friend WithEvents btosalir As System.Windows.Forms.Button
    Friend WithEvents BtoImprimir As System.Windows.Forms.Button
    Friend WithEvents Rbozeta As System.Windows.Forms.RadioButton
    Friend WithEvents Rbocod As System.Windows.Forms.RadioButton
End Class
End Namespace
