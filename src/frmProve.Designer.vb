Namespace Renvalio
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmProve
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmProve))
        Me.Txtcodigo = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.DateIngreso = New System.Windows.Forms.DateTimePicker
        Me.Label3 = New System.Windows.Forms.Label
        Me.Txtnombre = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.Txtdireccion = New System.Windows.Forms.TextBox
        Me.TxtTelefono = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.Txtemail = New System.Windows.Forms.TextBox
        Me.Cbopais = New System.Windows.Forms.ComboBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Btobuscar = New System.Windows.Forms.Button
        Me.Btoeliminar = New System.Windows.Forms.Button
        Me.Btograbar = New System.Windows.Forms.Button
        Me.Btosalir = New System.Windows.Forms.Button
        Me.Label8 = New System.Windows.Forms.Label
        Me.Txtrut = New System.Windows.Forms.TextBox
        Me.Txtdv = New System.Windows.Forms.TextBox
        Me.SuspendLayout()
        '
        'Txtcodigo
        '
        Me.Txtcodigo.Location = New System.Drawing.Point(81, 21)
        Me.Txtcodigo.Name = "Txtcodigo"
        Me.Txtcodigo.Size = New System.Drawing.Size(100, 20)
        Me.Txtcodigo.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(25, 24)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(47, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "* Código"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(256, 24)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(75, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Fecha Ingreso"
        '
        'DateIngreso
        '
        Me.DateIngreso.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateIngreso.Location = New System.Drawing.Point(349, 21)
        Me.DateIngreso.Name = "DateIngreso"
        Me.DateIngreso.Size = New System.Drawing.Size(98, 20)
        Me.DateIngreso.TabIndex = 1
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(25, 92)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(51, 13)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "* Nombre"
        '
        'Txtnombre
        '
        Me.Txtnombre.Location = New System.Drawing.Point(81, 89)
        Me.Txtnombre.Name = "Txtnombre"
        Me.Txtnombre.Size = New System.Drawing.Size(447, 20)
        Me.Txtnombre.TabIndex = 4
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(25, 127)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(59, 13)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "* Dirección"
        '
        'Txtdireccion
        '
        Me.Txtdireccion.Location = New System.Drawing.Point(81, 120)
        Me.Txtdireccion.Name = "Txtdireccion"
        Me.Txtdireccion.Size = New System.Drawing.Size(447, 20)
        Me.Txtdireccion.TabIndex = 5
        '
        'TxtTelefono
        '
        Me.TxtTelefono.Location = New System.Drawing.Point(81, 160)
        Me.TxtTelefono.Name = "TxtTelefono"
        Me.TxtTelefono.Size = New System.Drawing.Size(133, 20)
        Me.TxtTelefono.TabIndex = 6
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(256, 167)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(35, 13)
        Me.Label6.TabIndex = 10
        Me.Label6.Text = "E-mail"
        '
        'Txtemail
        '
        Me.Txtemail.Location = New System.Drawing.Point(314, 160)
        Me.Txtemail.Name = "Txtemail"
        Me.Txtemail.Size = New System.Drawing.Size(133, 20)
        Me.Txtemail.TabIndex = 7
        '
        'Cbopais
        '
        Me.Cbopais.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cbopais.FormattingEnabled = True
        Me.Cbopais.Location = New System.Drawing.Point(81, 202)
        Me.Cbopais.Name = "Cbopais"
        Me.Cbopais.Size = New System.Drawing.Size(141, 21)
        Me.Cbopais.TabIndex = 8
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(25, 167)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(49, 13)
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "Teléfono"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(25, 205)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(39, 13)
        Me.Label7.TabIndex = 13
        Me.Label7.Text = " * País"
        '
        'Btobuscar
        '
        Me.Btobuscar.Image = My.Resources.Resources.VIEW03B
        Me.Btobuscar.Location = New System.Drawing.Point(187, 19)
        Me.Btobuscar.Name = "Btobuscar"
        Me.Btobuscar.Size = New System.Drawing.Size(37, 23)
        Me.Btobuscar.TabIndex = 29
        Me.Btobuscar.UseVisualStyleBackColor = True
        '
        'Btoeliminar
        '
        Me.Btoeliminar.Enabled = False
        Me.Btoeliminar.Image = My.Resources.Resources.Error3
        Me.Btoeliminar.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Btoeliminar.Location = New System.Drawing.Point(119, 248)
        Me.Btoeliminar.Name = "Btoeliminar"
        Me.Btoeliminar.Size = New System.Drawing.Size(75, 67)
        Me.Btoeliminar.TabIndex = 10
        Me.Btoeliminar.Text = "Eliminar"
        Me.Btoeliminar.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Btoeliminar.UseVisualStyleBackColor = True
        '
        'Btograbar
        '
        Me.Btograbar.Image = My.Resources.Resources.Floppy
        Me.Btograbar.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Btograbar.Location = New System.Drawing.Point(7, 248)
        Me.Btograbar.Name = "Btograbar"
        Me.Btograbar.Size = New System.Drawing.Size(75, 67)
        Me.Btograbar.TabIndex = 9
        Me.Btograbar.Text = "Grabar"
        Me.Btograbar.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Btograbar.UseVisualStyleBackColor = True
        '
        'Btosalir
        '
        Me.Btosalir.Image = My.Resources.Resources.SALIDA
        Me.Btosalir.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Btosalir.Location = New System.Drawing.Point(484, 248)
        Me.Btosalir.Name = "Btosalir"
        Me.Btosalir.Size = New System.Drawing.Size(75, 67)
        Me.Btosalir.TabIndex = 11
        Me.Btosalir.Text = "Salir"
        Me.Btosalir.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Btosalir.UseVisualStyleBackColor = True
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(25, 56)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(24, 13)
        Me.Label8.TabIndex = 30
        Me.Label8.Text = "Rut"
        '
        'Txtrut
        '
        Me.Txtrut.Location = New System.Drawing.Point(81, 56)
        Me.Txtrut.Name = "Txtrut"
        Me.Txtrut.Size = New System.Drawing.Size(133, 20)
        Me.Txtrut.TabIndex = 2
        '
        'Txtdv
        '
        Me.Txtdv.Location = New System.Drawing.Point(220, 56)
        Me.Txtdv.MaxLength = 1
        Me.Txtdv.Name = "Txtdv"
        Me.Txtdv.Size = New System.Drawing.Size(38, 20)
        Me.Txtdv.TabIndex = 3
        '
        'frmProve
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(571, 327)
        Me.Controls.Add(Me.Txtdv)
        Me.Controls.Add(Me.Txtrut)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Btobuscar)
        Me.Controls.Add(Me.Btoeliminar)
        Me.Controls.Add(Me.Btograbar)
        Me.Controls.Add(Me.Btosalir)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Cbopais)
        Me.Controls.Add(Me.Txtemail)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.TxtTelefono)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Txtdireccion)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Txtnombre)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.DateIngreso)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Txtcodigo)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmProve"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Ingreso Proveedores"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Txtcodigo As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents DateIngreso As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Txtnombre As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Txtdireccion As System.Windows.Forms.TextBox
    Friend WithEvents TxtTelefono As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Txtemail As System.Windows.Forms.TextBox
    Friend WithEvents Cbopais As System.Windows.Forms.ComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Btoeliminar As System.Windows.Forms.Button
    Friend WithEvents Btograbar As System.Windows.Forms.Button
    Friend WithEvents Btosalir As System.Windows.Forms.Button
    Friend WithEvents Btobuscar As System.Windows.Forms.Button
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Txtrut As System.Windows.Forms.TextBox
    Friend WithEvents Txtdv As System.Windows.Forms.TextBox
End Class
End Namespace
