Namespace Renvalio
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmtiposDocumentos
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmtiposDocumentos))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cbodocumentos = New System.Windows.Forms.ComboBox()
        Me.btoaceptar = New System.Windows.Forms.Button()
        Me.btocancelar = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Red
        Me.Label1.Location = New System.Drawing.Point(101, 20)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(240, 25)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Tipos de Documentos"
        '
        'cbodocumentos
        '
        Me.cbodocumentos.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbodocumentos.FormattingEnabled = True
        Me.cbodocumentos.Location = New System.Drawing.Point(78, 73)
        Me.cbodocumentos.Name = "cbodocumentos"
        Me.cbodocumentos.Size = New System.Drawing.Size(292, 21)
        Me.cbodocumentos.TabIndex = 1
        '
        'btoaceptar
        '
        Me.btoaceptar.Image = My.Resources.Resources.checkOk
        Me.btoaceptar.Location = New System.Drawing.Point(78, 134)
        Me.btoaceptar.Name = "btoaceptar"
        Me.btoaceptar.Size = New System.Drawing.Size(86, 75)
        Me.btoaceptar.TabIndex = 2
        Me.btoaceptar.Text = "Aceptar"
        Me.btoaceptar.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btoaceptar.UseVisualStyleBackColor = True
        '
        'btocancelar
        '
        Me.btocancelar.Image = My.Resources.Resources.SALIDA
        Me.btocancelar.Location = New System.Drawing.Point(284, 134)
        Me.btocancelar.Name = "btocancelar"
        Me.btocancelar.Size = New System.Drawing.Size(86, 75)
        Me.btocancelar.TabIndex = 3
        Me.btocancelar.Text = "Cancelar"
        Me.btocancelar.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btocancelar.UseVisualStyleBackColor = True
        '
        'frmtiposDocumentos
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(443, 212)
        Me.Controls.Add(Me.btocancelar)
        Me.Controls.Add(Me.btoaceptar)
        Me.Controls.Add(Me.cbodocumentos)
        Me.Controls.Add(Me.Label1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmtiposDocumentos"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Selecionar Tipos de Documentos"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cbodocumentos As System.Windows.Forms.ComboBox
    Friend WithEvents btoaceptar As System.Windows.Forms.Button
    Friend WithEvents btocancelar As System.Windows.Forms.Button
End Class
End Namespace
