Namespace Renvalio
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmManClientes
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmManClientes))
        Me.txtcodcliente = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Txtrut = New System.Windows.Forms.TextBox
        Me.Txtdig = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Txtpasaporte = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.Txtnombre = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.Cborecintos = New System.Windows.Forms.ComboBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.Txtmanzana = New System.Windows.Forms.TextBox
        Me.Txtgalpon = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.TxtDireccion = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.Btobuscar = New System.Windows.Forms.Button
        Me.Btograbar = New System.Windows.Forms.Button
        Me.Btosalir = New System.Windows.Forms.Button
        Me.Label10 = New System.Windows.Forms.Label
        Me.Txtmark = New System.Windows.Forms.TextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.CbopaisProcedencia = New System.Windows.Forms.ComboBox
        Me.Btoeliminar = New System.Windows.Forms.Button
        Me.CboTiposclientes = New System.Windows.Forms.ComboBox
        Me.Cbotransporte = New System.Windows.Forms.ComboBox
        Me.CboAvanzadas = New System.Windows.Forms.ComboBox
        Me.CboAduana = New System.Windows.Forms.ComboBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Txtnumero = New System.Windows.Forms.TextBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.cboTipoComprador = New System.Windows.Forms.ComboBox
        Me.cbocomuna = New System.Windows.Forms.ComboBox
        Me.SuspendLayout()
        '
        'txtcodcliente
        '
        Me.txtcodcliente.Location = New System.Drawing.Point(20, 31)
        Me.txtcodcliente.Margin = New System.Windows.Forms.Padding(4)
        Me.txtcodcliente.Name = "txtcodcliente"
        Me.txtcodcliente.Size = New System.Drawing.Size(101, 22)
        Me.txtcodcliente.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(21, 11)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(106, 17)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Código Clientes"
        '
        'Txtrut
        '
        Me.Txtrut.Location = New System.Drawing.Point(195, 31)
        Me.Txtrut.Margin = New System.Windows.Forms.Padding(4)
        Me.Txtrut.MaxLength = 10
        Me.Txtrut.Name = "Txtrut"
        Me.Txtrut.Size = New System.Drawing.Size(101, 22)
        Me.Txtrut.TabIndex = 1
        '
        'Txtdig
        '
        Me.Txtdig.Location = New System.Drawing.Point(305, 31)
        Me.Txtdig.Margin = New System.Windows.Forms.Padding(4)
        Me.Txtdig.MaxLength = 1
        Me.Txtdig.Name = "Txtdig"
        Me.Txtdig.Size = New System.Drawing.Size(33, 22)
        Me.Txtdig.TabIndex = 2
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(191, 11)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(77, 17)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "Rut Cliente"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(301, 11)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(44, 17)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "Digito"
        '
        'Txtpasaporte
        '
        Me.Txtpasaporte.Location = New System.Drawing.Point(376, 31)
        Me.Txtpasaporte.Margin = New System.Windows.Forms.Padding(4)
        Me.Txtpasaporte.Name = "Txtpasaporte"
        Me.Txtpasaporte.Size = New System.Drawing.Size(189, 22)
        Me.Txtpasaporte.TabIndex = 3
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(372, 11)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(73, 17)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "Pasaporte"
        '
        'Txtnombre
        '
        Me.Txtnombre.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.Txtnombre.Location = New System.Drawing.Point(20, 110)
        Me.Txtnombre.Margin = New System.Windows.Forms.Padding(4)
        Me.Txtnombre.MaxLength = 100
        Me.Txtnombre.Name = "Txtnombre"
        Me.Txtnombre.Size = New System.Drawing.Size(639, 22)
        Me.Txtnombre.TabIndex = 5
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(16, 79)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(157, 17)
        Me.Label5.TabIndex = 9
        Me.Label5.Text = "Nombre o Razon Social"
        '
        'Cborecintos
        '
        Me.Cborecintos.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cborecintos.FormattingEnabled = True
        Me.Cborecintos.Location = New System.Drawing.Point(20, 234)
        Me.Cborecintos.Margin = New System.Windows.Forms.Padding(4)
        Me.Cborecintos.Name = "Cborecintos"
        Me.Cborecintos.Size = New System.Drawing.Size(413, 24)
        Me.Cborecintos.TabIndex = 8
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(24, 215)
        Me.Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(56, 17)
        Me.Label6.TabIndex = 11
        Me.Label6.Text = "Recinto"
        '
        'Txtmanzana
        '
        Me.Txtmanzana.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.Txtmanzana.Location = New System.Drawing.Point(460, 234)
        Me.Txtmanzana.Margin = New System.Windows.Forms.Padding(4)
        Me.Txtmanzana.MaxLength = 2
        Me.Txtmanzana.Name = "Txtmanzana"
        Me.Txtmanzana.Size = New System.Drawing.Size(123, 22)
        Me.Txtmanzana.TabIndex = 9
        '
        'Txtgalpon
        '
        Me.Txtgalpon.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.Txtgalpon.Location = New System.Drawing.Point(678, 236)
        Me.Txtgalpon.Margin = New System.Windows.Forms.Padding(4)
        Me.Txtgalpon.MaxLength = 10
        Me.Txtgalpon.Name = "Txtgalpon"
        Me.Txtgalpon.Size = New System.Drawing.Size(182, 22)
        Me.Txtgalpon.TabIndex = 10
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(456, 213)
        Me.Label7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(66, 17)
        Me.Label7.TabIndex = 14
        Me.Label7.Text = "Manzana"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(674, 217)
        Me.Label8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(54, 17)
        Me.Label8.TabIndex = 15
        Me.Label8.Text = "Galpon"
        '
        'TxtDireccion
        '
        Me.TxtDireccion.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TxtDireccion.Location = New System.Drawing.Point(23, 168)
        Me.TxtDireccion.Margin = New System.Windows.Forms.Padding(4)
        Me.TxtDireccion.MaxLength = 100
        Me.TxtDireccion.Name = "TxtDireccion"
        Me.TxtDireccion.Size = New System.Drawing.Size(644, 22)
        Me.TxtDireccion.TabIndex = 6
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(35, 137)
        Me.Label9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(67, 17)
        Me.Label9.TabIndex = 17
        Me.Label9.Text = "Dirección"
        '
        'Btobuscar
        '
        Me.Btobuscar.Image = My.Resources.Resources.VIEW03B
        Me.Btobuscar.Location = New System.Drawing.Point(125, 27)
        Me.Btobuscar.Margin = New System.Windows.Forms.Padding(4)
        Me.Btobuscar.Name = "Btobuscar"
        Me.Btobuscar.Size = New System.Drawing.Size(49, 28)
        Me.Btobuscar.TabIndex = 20
        Me.Btobuscar.UseVisualStyleBackColor = True
        '
        'Btograbar
        '
        Me.Btograbar.Image = My.Resources.Resources.Floppy
        Me.Btograbar.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Btograbar.Location = New System.Drawing.Point(15, 477)
        Me.Btograbar.Margin = New System.Windows.Forms.Padding(4)
        Me.Btograbar.Name = "Btograbar"
        Me.Btograbar.Size = New System.Drawing.Size(100, 82)
        Me.Btograbar.TabIndex = 14
        Me.Btograbar.Text = "Grabar"
        Me.Btograbar.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Btograbar.UseVisualStyleBackColor = True
        '
        'Btosalir
        '
        Me.Btosalir.Image = My.Resources.Resources.SALIDA
        Me.Btosalir.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Btosalir.Location = New System.Drawing.Point(722, 477)
        Me.Btosalir.Margin = New System.Windows.Forms.Padding(4)
        Me.Btosalir.Name = "Btosalir"
        Me.Btosalir.Size = New System.Drawing.Size(100, 82)
        Me.Btosalir.TabIndex = 16
        Me.Btosalir.Text = "Salir"
        Me.Btosalir.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Btosalir.UseVisualStyleBackColor = True
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(576, 11)
        Me.Label10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(83, 17)
        Me.Label10.TabIndex = 21
        Me.Label10.Text = "Tipo Cliente"
        '
        'Txtmark
        '
        Me.Txtmark.Location = New System.Drawing.Point(804, 2)
        Me.Txtmark.Margin = New System.Windows.Forms.Padding(4)
        Me.Txtmark.Name = "Txtmark"
        Me.Txtmark.Size = New System.Drawing.Size(61, 22)
        Me.Txtmark.TabIndex = 4
        Me.Txtmark.Visible = False
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(20, 360)
        Me.Label11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(35, 17)
        Me.Label11.TabIndex = 24
        Me.Label11.Text = "Pais"
        '
        'CbopaisProcedencia
        '
        Me.CbopaisProcedencia.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.CbopaisProcedencia.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.CbopaisProcedencia.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CbopaisProcedencia.FormattingEnabled = True
        Me.CbopaisProcedencia.Location = New System.Drawing.Point(19, 381)
        Me.CbopaisProcedencia.Margin = New System.Windows.Forms.Padding(4)
        Me.CbopaisProcedencia.Name = "CbopaisProcedencia"
        Me.CbopaisProcedencia.Size = New System.Drawing.Size(344, 24)
        Me.CbopaisProcedencia.Sorted = True
        Me.CbopaisProcedencia.TabIndex = 14
        '
        'Btoeliminar
        '
        Me.Btoeliminar.Image = My.Resources.Resources.Error3
        Me.Btoeliminar.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Btoeliminar.Location = New System.Drawing.Point(164, 477)
        Me.Btoeliminar.Margin = New System.Windows.Forms.Padding(4)
        Me.Btoeliminar.Name = "Btoeliminar"
        Me.Btoeliminar.Size = New System.Drawing.Size(100, 82)
        Me.Btoeliminar.TabIndex = 15
        Me.Btoeliminar.Text = "Eliminar"
        Me.Btoeliminar.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Btoeliminar.UseVisualStyleBackColor = True
        '
        'CboTiposclientes
        '
        Me.CboTiposclientes.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.CboTiposclientes.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.CboTiposclientes.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CboTiposclientes.FormattingEnabled = True
        Me.CboTiposclientes.Location = New System.Drawing.Point(575, 30)
        Me.CboTiposclientes.Margin = New System.Windows.Forms.Padding(4)
        Me.CboTiposclientes.Name = "CboTiposclientes"
        Me.CboTiposclientes.Size = New System.Drawing.Size(285, 24)
        Me.CboTiposclientes.TabIndex = 4
        '
        'Cbotransporte
        '
        Me.Cbotransporte.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cbotransporte.FormattingEnabled = True
        Me.Cbotransporte.Location = New System.Drawing.Point(677, 301)
        Me.Cbotransporte.Margin = New System.Windows.Forms.Padding(4)
        Me.Cbotransporte.Name = "Cbotransporte"
        Me.Cbotransporte.Size = New System.Drawing.Size(183, 24)
        Me.Cbotransporte.TabIndex = 13
        '
        'CboAvanzadas
        '
        Me.CboAvanzadas.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CboAvanzadas.FormattingEnabled = True
        Me.CboAvanzadas.Location = New System.Drawing.Point(408, 301)
        Me.CboAvanzadas.Margin = New System.Windows.Forms.Padding(4)
        Me.CboAvanzadas.Name = "CboAvanzadas"
        Me.CboAvanzadas.Size = New System.Drawing.Size(210, 24)
        Me.CboAvanzadas.TabIndex = 12
        '
        'CboAduana
        '
        Me.CboAduana.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CboAduana.FormattingEnabled = True
        Me.CboAduana.Location = New System.Drawing.Point(20, 301)
        Me.CboAduana.Margin = New System.Windows.Forms.Padding(4)
        Me.CboAduana.Name = "CboAduana"
        Me.CboAduana.Size = New System.Drawing.Size(343, 24)
        Me.CboAduana.TabIndex = 11
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(25, 282)
        Me.Label12.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(57, 17)
        Me.Label12.TabIndex = 30
        Me.Label12.Text = "Aduana"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(404, 282)
        Me.Label13.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(71, 17)
        Me.Label13.TabIndex = 31
        Me.Label13.Text = "Avanzada"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(674, 280)
        Me.Label14.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(102, 17)
        Me.Label14.TabIndex = 32
        Me.Label14.Text = "Via Transporte"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(414, 362)
        Me.Label15.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(60, 17)
        Me.Label15.TabIndex = 34
        Me.Label15.Text = "Comuna"
        '
        'Txtnumero
        '
        Me.Txtnumero.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.Txtnumero.Location = New System.Drawing.Point(702, 168)
        Me.Txtnumero.Margin = New System.Windows.Forms.Padding(4)
        Me.Txtnumero.MaxLength = 6
        Me.Txtnumero.Name = "Txtnumero"
        Me.Txtnumero.Size = New System.Drawing.Size(158, 22)
        Me.Txtnumero.TabIndex = 7
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(706, 146)
        Me.Label16.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(58, 17)
        Me.Label16.TabIndex = 36
        Me.Label16.Text = "Número"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(688, 79)
        Me.Label17.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(110, 17)
        Me.Label17.TabIndex = 37
        Me.Label17.Text = "Tipo Comprador"
        '
        'cboTipoComprador
        '
        Me.cboTipoComprador.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboTipoComprador.FormattingEnabled = True
        Me.cboTipoComprador.Location = New System.Drawing.Point(678, 110)
        Me.cboTipoComprador.Margin = New System.Windows.Forms.Padding(4)
        Me.cboTipoComprador.Name = "cboTipoComprador"
        Me.cboTipoComprador.Size = New System.Drawing.Size(183, 24)
        Me.cboTipoComprador.TabIndex = 38
        '
        'cbocomuna
        '
        Me.cbocomuna.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbocomuna.FormattingEnabled = True
        Me.cbocomuna.Location = New System.Drawing.Point(417, 382)
        Me.cbocomuna.Name = "cbocomuna"
        Me.cbocomuna.Size = New System.Drawing.Size(248, 24)
        Me.cbocomuna.TabIndex = 39
        '
        'frmManClientes
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(875, 572)
        Me.Controls.Add(Me.cbocomuna)
        Me.Controls.Add(Me.cboTipoComprador)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Txtnumero)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Cbotransporte)
        Me.Controls.Add(Me.CboAvanzadas)
        Me.Controls.Add(Me.CboAduana)
        Me.Controls.Add(Me.CboTiposclientes)
        Me.Controls.Add(Me.Btoeliminar)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.CbopaisProcedencia)
        Me.Controls.Add(Me.Txtmark)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Btobuscar)
        Me.Controls.Add(Me.Btograbar)
        Me.Controls.Add(Me.Btosalir)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.TxtDireccion)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Txtgalpon)
        Me.Controls.Add(Me.Txtmanzana)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Cborecintos)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Txtnombre)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Txtpasaporte)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Txtdig)
        Me.Controls.Add(Me.Txtrut)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txtcodcliente)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "frmManClientes"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Mantenedor de Clientes"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtcodcliente As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Txtrut As System.Windows.Forms.TextBox
    Friend WithEvents Txtdig As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Txtpasaporte As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Txtnombre As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Cborecintos As System.Windows.Forms.ComboBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Txtmanzana As System.Windows.Forms.TextBox
    Friend WithEvents Txtgalpon As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents TxtDireccion As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Btosalir As System.Windows.Forms.Button
    Friend WithEvents Btograbar As System.Windows.Forms.Button
    Friend WithEvents Btobuscar As System.Windows.Forms.Button
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Txtmark As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents CbopaisProcedencia As System.Windows.Forms.ComboBox
    Friend WithEvents Btoeliminar As System.Windows.Forms.Button
    Friend WithEvents CboTiposclientes As System.Windows.Forms.ComboBox
    Friend WithEvents Cbotransporte As System.Windows.Forms.ComboBox
    Friend WithEvents CboAvanzadas As System.Windows.Forms.ComboBox
    Friend WithEvents CboAduana As System.Windows.Forms.ComboBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Txtnumero As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents cboTipoComprador As System.Windows.Forms.ComboBox
    Friend WithEvents cbocomuna As System.Windows.Forms.ComboBox
End Class
End Namespace
