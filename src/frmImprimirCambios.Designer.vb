Namespace Renvalio
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmImprimirCambios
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmImprimirCambios))
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Btoimprimir = New System.Windows.Forms.Button()
        Me.Txtfactura = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'Button3
        '
        Me.Button3.Image = Global.My.Resources.Resources.VIEW03B
        Me.Button3.Location = New System.Drawing.Point(349, 70)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(46, 30)
        Me.Button3.TabIndex = 10
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(94, 79)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(77, 13)
        Me.Label1.TabIndex = 9
        Me.Label1.Text = "N° Documento"
        '
        'Button2
        '
        Me.Button2.Image = Global.My.Resources.Resources.SALIDA
        Me.Button2.Location = New System.Drawing.Point(344, 208)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(106, 68)
        Me.Button2.TabIndex = 8
        Me.Button2.Text = "Salir"
        Me.Button2.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Btoimprimir
        '
        Me.Btoimprimir.Image = Global.My.Resources.Resources.PRINTR01
        Me.Btoimprimir.Location = New System.Drawing.Point(71, 208)
        Me.Btoimprimir.Name = "Btoimprimir"
        Me.Btoimprimir.Size = New System.Drawing.Size(106, 68)
        Me.Btoimprimir.TabIndex = 7
        Me.Btoimprimir.Text = "Ver/Imprimir"
        Me.Btoimprimir.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Btoimprimir.UseVisualStyleBackColor = True
        '
        'Txtfactura
        '
        Me.Txtfactura.Location = New System.Drawing.Point(176, 72)
        Me.Txtfactura.Name = "Txtfactura"
        Me.Txtfactura.Size = New System.Drawing.Size(167, 20)
        Me.Txtfactura.TabIndex = 6
        Me.Txtfactura.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'frmImprimirCambios
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(519, 320)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Btoimprimir)
        Me.Controls.Add(Me.Txtfactura)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmImprimirCambios"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Imprimir Cambios de Ubicación"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Btoimprimir As System.Windows.Forms.Button
    Friend WithEvents Txtfactura As System.Windows.Forms.TextBox
End Class
End Namespace
