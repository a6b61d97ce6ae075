Namespace Renvalio
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmImprimeInformeProd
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmImprimeInformeProd))
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Txtfactura = New System.Windows.Forms.TextBox()
        Me.Btoimprimir = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Button3
        '
        Me.Button3.Image = My.Resources.Resources.VIEW03B
        Me.Button3.Location = New System.Drawing.Point(282, 48)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(46, 30)
        Me.Button3.TabIndex = 11
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Image = My.Resources.Resources.SALIDA
        Me.Button2.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button2.Location = New System.Drawing.Point(274, 176)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(106, 58)
        Me.Button2.TabIndex = 10
        Me.Button2.Text = "Salir"
        Me.Button2.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(71, 52)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(95, 13)
        Me.Label1.TabIndex = 9
        Me.Label1.Text = "Número de Auxiliar"
        '
        'Txtfactura
        '
        Me.Txtfactura.Location = New System.Drawing.Point(172, 49)
        Me.Txtfactura.Name = "Txtfactura"
        Me.Txtfactura.Size = New System.Drawing.Size(104, 20)
        Me.Txtfactura.TabIndex = 8
        '
        'Btoimprimir
        '
        Me.Btoimprimir.Image = My.Resources.Resources.PRINTR01
        Me.Btoimprimir.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Btoimprimir.Location = New System.Drawing.Point(51, 177)
        Me.Btoimprimir.Name = "Btoimprimir"
        Me.Btoimprimir.Size = New System.Drawing.Size(115, 57)
        Me.Btoimprimir.TabIndex = 7
        Me.Btoimprimir.Text = "Ver/Imprir"
        Me.Btoimprimir.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Btoimprimir.UseVisualStyleBackColor = True
        '
        'frmImprimeInformeProd
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(431, 282)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Txtfactura)
        Me.Controls.Add(Me.Btoimprimir)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmImprimeInformeProd"
        Me.Text = "Imprimr Informe Producción"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Txtfactura As System.Windows.Forms.TextBox
    Friend WithEvents Btoimprimir As System.Windows.Forms.Button
End Class
End Namespace
