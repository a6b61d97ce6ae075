Namespace Renvalio
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmExportarDocumento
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
        Me.Button3 = New System.Windows.Forms.Button
        Me.Data1 = New System.Windows.Forms.DataGridView
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.BtoRecuperar = New System.Windows.Forms.Button
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.BtoImportar = New System.Windows.Forms.Button
        CType(Me.Data1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Button3
        '
        Me.Button3.Image = My.Resources.Resources.SALIDA
        Me.Button3.Location = New System.Drawing.Point(54, 411)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(106, 68)
        Me.Button3.TabIndex = 6
        Me.Button3.Text = "Salir"
        Me.Button3.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Data1
        '
        Me.Data1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Data1.Location = New System.Drawing.Point(75, 292)
        Me.Data1.Name = "Data1"
        Me.Data1.Size = New System.Drawing.Size(586, 60)
        Me.Data1.TabIndex = 7
        '
        'Button1
        '
        Me.Button1.Image = My.Resources.Resources.rechazo
        Me.Button1.Location = New System.Drawing.Point(213, 411)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(106, 68)
        Me.Button1.TabIndex = 8
        Me.Button1.Text = "Salir"
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Image = My.Resources.Resources.rechazo
        Me.Button2.Location = New System.Drawing.Point(325, 411)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(106, 68)
        Me.Button2.TabIndex = 9
        Me.Button2.Text = "DocSalidas"
        Me.Button2.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button2.UseVisualStyleBackColor = True
        '
        'BtoRecuperar
        '
        Me.BtoRecuperar.Image = My.Resources.Resources.rechazo
        Me.BtoRecuperar.Location = New System.Drawing.Point(616, 411)
        Me.BtoRecuperar.Name = "BtoRecuperar"
        Me.BtoRecuperar.Size = New System.Drawing.Size(106, 68)
        Me.BtoRecuperar.TabIndex = 10
        Me.BtoRecuperar.Text = "Importar"
        Me.BtoRecuperar.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.BtoRecuperar.UseVisualStyleBackColor = True
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(219, 372)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(100, 20)
        Me.TextBox1.TabIndex = 11
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(325, 372)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(36, 20)
        Me.TextBox2.TabIndex = 12
        '
        'BtoImportar
        '
        Me.BtoImportar.Image = My.Resources.Resources.rechazo
        Me.BtoImportar.Location = New System.Drawing.Point(461, 410)
        Me.BtoImportar.Name = "BtoImportar"
        Me.BtoImportar.Size = New System.Drawing.Size(106, 68)
        Me.BtoImportar.TabIndex = 13
        Me.BtoImportar.Text = "DocSalidas"
        Me.BtoImportar.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.BtoImportar.UseVisualStyleBackColor = True
        '
        'frmExportarDocumento
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(797, 490)
        Me.Controls.Add(Me.BtoImportar)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.BtoRecuperar)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Data1)
        Me.Controls.Add(Me.Button3)
        Me.Name = "frmExportarDocumento"
        Me.Text = "frmExportarDocumento"
        CType(Me.Data1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Data1 As System.Windows.Forms.DataGridView
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents BtoRecuperar As System.Windows.Forms.Button
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents BtoImportar As System.Windows.Forms.Button
End Class
End Namespace
