Namespace Renvalio
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class dgvItems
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
        Me.Button1 = New System.Windows.Forms.Button
        Me.txtPathArchivo = New System.Windows.Forms.TextBox
        Me.btonload = New System.Windows.Forms.Button
        Me.btnSaveFile = New System.Windows.Forms.Button
        Me.dgv = New System.Windows.Forms.DataGridView
        CType(Me.dgv, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Button1
        '
        Me.Button1.Image = My.Resources.Resources.BACKUP
        Me.Button1.Location = New System.Drawing.Point(486, 318)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 89)
        Me.Button1.TabIndex = 0
        Me.Button1.Text = "Button1"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'txtPathArchivo
        '
        Me.txtPathArchivo.Location = New System.Drawing.Point(396, 125)
        Me.txtPathArchivo.Name = "txtPathArchivo"
        Me.txtPathArchivo.Size = New System.Drawing.Size(100, 20)
        Me.txtPathArchivo.TabIndex = 1
        '
        'btonload
        '
        Me.btonload.Location = New System.Drawing.Point(323, 351)
        Me.btonload.Name = "btonload"
        Me.btonload.Size = New System.Drawing.Size(75, 23)
        Me.btonload.TabIndex = 3
        Me.btonload.Text = "load"
        Me.btonload.UseVisualStyleBackColor = True
        '
        'btnSaveFile
        '
        Me.btnSaveFile.Location = New System.Drawing.Point(180, 351)
        Me.btnSaveFile.Name = "btnSaveFile"
        Me.btnSaveFile.Size = New System.Drawing.Size(75, 23)
        Me.btnSaveFile.TabIndex = 4
        Me.btnSaveFile.Text = "graba"
        Me.btnSaveFile.UseVisualStyleBackColor = True
        '
        'dgv
        '
        Me.dgv.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv.Location = New System.Drawing.Point(121, 155)
        Me.dgv.Name = "dgv"
        Me.dgv.Size = New System.Drawing.Size(240, 150)
        Me.dgv.TabIndex = 5
        '
        'dgvItems
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(669, 419)
        Me.Controls.Add(Me.dgv)
        Me.Controls.Add(Me.btnSaveFile)
        Me.Controls.Add(Me.btonload)
        Me.Controls.Add(Me.txtPathArchivo)
        Me.Controls.Add(Me.Button1)
        Me.Name = "dgvItems"
        Me.Text = "Form1"
        CType(Me.dgv, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents txtPathArchivo As System.Windows.Forms.TextBox
    Friend WithEvents btonload As System.Windows.Forms.Button
    Friend WithEvents btnSaveFile As System.Windows.Forms.Button

    Friend WithEvents dgv As System.Windows.Forms.DataGridView

End Class
End Namespace
