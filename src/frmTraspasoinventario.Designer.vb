Namespace Renvalio
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmTraspasoinventario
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmTraspasoinventario))
        Me.DateCumplido = New System.Windows.Forms.DateTimePicker
        Me.Txtnumint = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Txtdolar = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Txtnumerovis = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.Datefechavis = New System.Windows.Forms.DateTimePicker
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.barraprogreso = New System.Windows.Forms.ProgressBar
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.Btobuscar = New System.Windows.Forms.Button
        Me.Label7 = New System.Windows.Forms.Label
        Me.Datedocumento = New System.Windows.Forms.DateTimePicker
        Me.SuspendLayout()
        '
        'DateCumplido
        '
        Me.DateCumplido.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateCumplido.Location = New System.Drawing.Point(179, 99)
        Me.DateCumplido.Name = "DateCumplido"
        Me.DateCumplido.Size = New System.Drawing.Size(100, 20)
        Me.DateCumplido.TabIndex = 1
        '
        'Txtnumint
        '
        Me.Txtnumint.Location = New System.Drawing.Point(179, 61)
        Me.Txtnumint.Name = "Txtnumint"
        Me.Txtnumint.Size = New System.Drawing.Size(100, 20)
        Me.Txtnumint.TabIndex = 2
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(85, 64)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(55, 13)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "N° Auxiliar"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(85, 105)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(83, 13)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "Fecha Cumplido"
        '
        'Txtdolar
        '
        Me.Txtdolar.Enabled = False
        Me.Txtdolar.Location = New System.Drawing.Point(179, 139)
        Me.Txtdolar.Name = "Txtdolar"
        Me.Txtdolar.Size = New System.Drawing.Size(100, 20)
        Me.Txtdolar.TabIndex = 5
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(85, 142)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(66, 13)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "Tipo Cambio"
        '
        'Txtnumerovis
        '
        Me.Txtnumerovis.Enabled = False
        Me.Txtnumerovis.Location = New System.Drawing.Point(179, 176)
        Me.Txtnumerovis.Name = "Txtnumerovis"
        Me.Txtnumerovis.Size = New System.Drawing.Size(100, 20)
        Me.Txtnumerovis.TabIndex = 7
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(85, 179)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(62, 13)
        Me.Label4.TabIndex = 9
        Me.Label4.Text = "N° Visación"
        '
        'Datefechavis
        '
        Me.Datefechavis.Enabled = False
        Me.Datefechavis.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.Datefechavis.Location = New System.Drawing.Point(179, 207)
        Me.Datefechavis.Name = "Datefechavis"
        Me.Datefechavis.Size = New System.Drawing.Size(100, 20)
        Me.Datefechavis.TabIndex = 10
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(85, 213)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(80, 13)
        Me.Label5.TabIndex = 11
        Me.Label5.Text = "Fecha Visación"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Times New Roman", 18.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Red
        Me.Label6.Location = New System.Drawing.Point(96, 9)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(215, 28)
        Me.Label6.TabIndex = 12
        Me.Label6.Text = "Ingreso a Invenatrio"
        '
        'barraprogreso
        '
        Me.barraprogreso.Location = New System.Drawing.Point(93, 268)
        Me.barraprogreso.Name = "barraprogreso"
        Me.barraprogreso.Size = New System.Drawing.Size(267, 23)
        Me.barraprogreso.TabIndex = 13
        Me.barraprogreso.Visible = False
        '
        'Button2
        '
        Me.Button2.Image = My.Resources.Resources.SALIDA
        Me.Button2.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button2.Location = New System.Drawing.Point(285, 297)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 67)
        Me.Button2.TabIndex = 15
        Me.Button2.Text = "Salir"
        Me.Button2.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Image = My.Resources.Resources.checkOk
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button1.Location = New System.Drawing.Point(88, 297)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 67)
        Me.Button1.TabIndex = 14
        Me.Button1.Text = "Ingreso"
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Btobuscar
        '
        Me.Btobuscar.Image = My.Resources.Resources.VIEW03B
        Me.Btobuscar.Location = New System.Drawing.Point(285, 59)
        Me.Btobuscar.Name = "Btobuscar"
        Me.Btobuscar.Size = New System.Drawing.Size(37, 23)
        Me.Btobuscar.TabIndex = 0
        Me.Btobuscar.UseVisualStyleBackColor = True
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(85, 242)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(95, 13)
        Me.Label7.TabIndex = 16
        Me.Label7.Text = "Fecha Documento"
        '
        'Datedocumento
        '
        Me.Datedocumento.Enabled = False
        Me.Datedocumento.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.Datedocumento.Location = New System.Drawing.Point(179, 236)
        Me.Datedocumento.Name = "Datedocumento"
        Me.Datedocumento.Size = New System.Drawing.Size(100, 20)
        Me.Datedocumento.TabIndex = 17
        '
        'frmTraspasoinventario
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(428, 366)
        Me.Controls.Add(Me.Datedocumento)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.barraprogreso)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Datefechavis)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Txtnumerovis)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Txtdolar)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Txtnumint)
        Me.Controls.Add(Me.DateCumplido)
        Me.Controls.Add(Me.Btobuscar)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmTraspasoinventario"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Ingreso a Inventario"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Btobuscar As System.Windows.Forms.Button
    Friend WithEvents DateCumplido As System.Windows.Forms.DateTimePicker
    Friend WithEvents Txtnumint As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Txtdolar As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Txtnumerovis As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Datefechavis As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents barraprogreso As System.Windows.Forms.ProgressBar
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Datedocumento As System.Windows.Forms.DateTimePicker
End Class
End Namespace
