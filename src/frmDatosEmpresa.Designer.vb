Namespace Renvalio
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDatosEmpresa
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmDatosEmpresa))
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Txtnombre = New System.Windows.Forms.TextBox
        Me.Txtdig = New System.Windows.Forms.TextBox
        Me.Txtrut = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Txtgalpon = New System.Windows.Forms.TextBox
        Me.Txtmanzana = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.Cborecintos = New System.Windows.Forms.ComboBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.TxtDireccion = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.TxtLey = New System.Windows.Forms.TextBox
        Me.Txtiva = New System.Windows.Forms.TextBox
        Me.TxtNumContrato = New System.Windows.Forms.TextBox
        Me.DateContrato = New System.Windows.Forms.DateTimePicker
        Me.CbotipoGarantia = New System.Windows.Forms.ComboBox
        Me.Txtnumgar = New System.Windows.Forms.TextBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.TxtanioGarantia = New System.Windows.Forms.TextBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.chFifo = New System.Windows.Forms.CheckBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.TxtnombreRep = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.TxtRutrep = New System.Windows.Forms.TextBox
        Me.TxtdigRep = New System.Windows.Forms.TextBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.Txtcorreo = New System.Windows.Forms.TextBox
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Button2
        '
        Me.Button2.Image = My.Resources.Resources.SALIDA1
        Me.Button2.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button2.Location = New System.Drawing.Point(764, 555)
        Me.Button2.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(115, 89)
        Me.Button2.TabIndex = 3
        Me.Button2.Text = "Salir"
        Me.Button2.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Image = My.Resources.Resources.Floppy
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button1.Location = New System.Drawing.Point(56, 555)
        Me.Button1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(115, 89)
        Me.Button1.TabIndex = 2
        Me.Button1.Text = "Grabar"
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(19, 37)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(91, 17)
        Me.Label1.TabIndex = 7
        Me.Label1.Text = "Razon Social"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(19, 76)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(90, 17)
        Me.Label3.TabIndex = 9
        Me.Label3.Text = "Rut Empresa"
        '
        'Txtnombre
        '
        Me.Txtnombre.Location = New System.Drawing.Point(168, 33)
        Me.Txtnombre.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Txtnombre.Name = "Txtnombre"
        Me.Txtnombre.Size = New System.Drawing.Size(668, 22)
        Me.Txtnombre.TabIndex = 0
        '
        'Txtdig
        '
        Me.Txtdig.Location = New System.Drawing.Point(279, 73)
        Me.Txtdig.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Txtdig.MaxLength = 1
        Me.Txtdig.Name = "Txtdig"
        Me.Txtdig.Size = New System.Drawing.Size(33, 22)
        Me.Txtdig.TabIndex = 2
        '
        'Txtrut
        '
        Me.Txtrut.Location = New System.Drawing.Point(168, 73)
        Me.Txtrut.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Txtrut.MaxLength = 10
        Me.Txtrut.Name = "Txtrut"
        Me.Txtrut.Size = New System.Drawing.Size(101, 22)
        Me.Txtrut.TabIndex = 1
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(468, 177)
        Me.Label8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(54, 17)
        Me.Label8.TabIndex = 22
        Me.Label8.Text = "Galpón"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(319, 177)
        Me.Label7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(66, 17)
        Me.Label7.TabIndex = 21
        Me.Label7.Text = "Manzana"
        '
        'Txtgalpon
        '
        Me.Txtgalpon.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.Txtgalpon.Location = New System.Drawing.Point(472, 197)
        Me.Txtgalpon.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Txtgalpon.MaxLength = 7
        Me.Txtgalpon.Name = "Txtgalpon"
        Me.Txtgalpon.Size = New System.Drawing.Size(123, 22)
        Me.Txtgalpon.TabIndex = 9
        '
        'Txtmanzana
        '
        Me.Txtmanzana.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.Txtmanzana.Location = New System.Drawing.Point(323, 198)
        Me.Txtmanzana.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Txtmanzana.MaxLength = 2
        Me.Txtmanzana.Name = "Txtmanzana"
        Me.Txtmanzana.Size = New System.Drawing.Size(123, 22)
        Me.Txtmanzana.TabIndex = 8
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(17, 177)
        Me.Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(56, 17)
        Me.Label6.TabIndex = 20
        Me.Label6.Text = "Recinto"
        '
        'Cborecintos
        '
        Me.Cborecintos.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cborecintos.FormattingEnabled = True
        Me.Cborecintos.Location = New System.Drawing.Point(21, 197)
        Me.Cborecintos.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Cborecintos.Name = "Cborecintos"
        Me.Cborecintos.Size = New System.Drawing.Size(276, 24)
        Me.Cborecintos.TabIndex = 7
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(20, 242)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(67, 17)
        Me.Label5.TabIndex = 23
        Me.Label5.Text = "Dirección"
        '
        'TxtDireccion
        '
        Me.TxtDireccion.Location = New System.Drawing.Point(168, 242)
        Me.TxtDireccion.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TxtDireccion.Name = "TxtDireccion"
        Me.TxtDireccion.Size = New System.Drawing.Size(668, 22)
        Me.TxtDireccion.TabIndex = 10
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(8, 32)
        Me.Label9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(136, 17)
        Me.Label9.TabIndex = 25
        Me.Label9.Text = "Impuesto Ley 18211"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(164, 32)
        Me.Label10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(26, 17)
        Me.Label10.TabIndex = 26
        Me.Label10.Text = "Iva"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(232, 32)
        Me.Label11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(82, 17)
        Me.Label11.TabIndex = 27
        Me.Label11.Text = "N° Contrato"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(347, 32)
        Me.Label12.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(105, 17)
        Me.Label12.TabIndex = 28
        Me.Label12.Text = "Fecha Contrato"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(467, 32)
        Me.Label14.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(83, 17)
        Me.Label14.TabIndex = 30
        Me.Label14.Text = "N° Garantia"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(731, 32)
        Me.Label15.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(95, 17)
        Me.Label15.TabIndex = 31
        Me.Label15.Text = "Tipo Garantia"
        '
        'TxtLey
        '
        Me.TxtLey.Location = New System.Drawing.Point(7, 65)
        Me.TxtLey.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TxtLey.Name = "TxtLey"
        Me.TxtLey.Size = New System.Drawing.Size(107, 22)
        Me.TxtLey.TabIndex = 0
        '
        'Txtiva
        '
        Me.Txtiva.Location = New System.Drawing.Point(141, 65)
        Me.Txtiva.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Txtiva.Name = "Txtiva"
        Me.Txtiva.Size = New System.Drawing.Size(76, 22)
        Me.Txtiva.TabIndex = 1
        '
        'TxtNumContrato
        '
        Me.TxtNumContrato.Location = New System.Drawing.Point(232, 65)
        Me.TxtNumContrato.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TxtNumContrato.Name = "TxtNumContrato"
        Me.TxtNumContrato.Size = New System.Drawing.Size(84, 22)
        Me.TxtNumContrato.TabIndex = 2
        '
        'DateContrato
        '
        Me.DateContrato.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateContrato.Location = New System.Drawing.Point(351, 65)
        Me.DateContrato.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.DateContrato.Name = "DateContrato"
        Me.DateContrato.Size = New System.Drawing.Size(111, 22)
        Me.DateContrato.TabIndex = 3
        '
        'CbotipoGarantia
        '
        Me.CbotipoGarantia.DisplayMember = "GLOBAL"
        Me.CbotipoGarantia.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CbotipoGarantia.FormattingEnabled = True
        Me.CbotipoGarantia.Items.AddRange(New Object() {"GLOBAL", "OCACIONAL"})
        Me.CbotipoGarantia.Location = New System.Drawing.Point(735, 65)
        Me.CbotipoGarantia.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.CbotipoGarantia.Name = "CbotipoGarantia"
        Me.CbotipoGarantia.Size = New System.Drawing.Size(127, 24)
        Me.CbotipoGarantia.TabIndex = 6
        '
        'Txtnumgar
        '
        Me.Txtnumgar.Location = New System.Drawing.Point(471, 65)
        Me.Txtnumgar.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Txtnumgar.MaxLength = 10
        Me.Txtnumgar.Name = "Txtnumgar"
        Me.Txtnumgar.Size = New System.Drawing.Size(104, 22)
        Me.Txtnumgar.TabIndex = 4
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(579, 32)
        Me.Label13.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(92, 17)
        Me.Label13.TabIndex = 38
        Me.Label13.Text = "Año Garantia"
        '
        'TxtanioGarantia
        '
        Me.TxtanioGarantia.Location = New System.Drawing.Point(585, 65)
        Me.TxtanioGarantia.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TxtanioGarantia.Name = "TxtanioGarantia"
        Me.TxtanioGarantia.Size = New System.Drawing.Size(84, 22)
        Me.TxtanioGarantia.TabIndex = 5
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Txtcorreo)
        Me.GroupBox1.Controls.Add(Me.Label16)
        Me.GroupBox1.Controls.Add(Me.TxtdigRep)
        Me.GroupBox1.Controls.Add(Me.TxtRutrep)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.TxtnombreRep)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Txtnombre)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Txtrut)
        Me.GroupBox1.Controls.Add(Me.Txtdig)
        Me.GroupBox1.Controls.Add(Me.Cborecintos)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Txtmanzana)
        Me.GroupBox1.Controls.Add(Me.Txtgalpon)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.TxtDireccion)
        Me.GroupBox1.Location = New System.Drawing.Point(29, 28)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox1.Size = New System.Drawing.Size(875, 295)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Datos Generales"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.chFifo)
        Me.GroupBox2.Controls.Add(Me.DateContrato)
        Me.GroupBox2.Controls.Add(Me.Label9)
        Me.GroupBox2.Controls.Add(Me.TxtanioGarantia)
        Me.GroupBox2.Controls.Add(Me.Label10)
        Me.GroupBox2.Controls.Add(Me.Label13)
        Me.GroupBox2.Controls.Add(Me.Label11)
        Me.GroupBox2.Controls.Add(Me.Txtnumgar)
        Me.GroupBox2.Controls.Add(Me.Label12)
        Me.GroupBox2.Controls.Add(Me.CbotipoGarantia)
        Me.GroupBox2.Controls.Add(Me.Label14)
        Me.GroupBox2.Controls.Add(Me.Label15)
        Me.GroupBox2.Controls.Add(Me.TxtNumContrato)
        Me.GroupBox2.Controls.Add(Me.TxtLey)
        Me.GroupBox2.Controls.Add(Me.Txtiva)
        Me.GroupBox2.Location = New System.Drawing.Point(29, 348)
        Me.GroupBox2.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox2.Size = New System.Drawing.Size(875, 155)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Parametros Empresa"
        '
        'chFifo
        '
        Me.chFifo.AutoSize = True
        Me.chFifo.Location = New System.Drawing.Point(7, 111)
        Me.chFifo.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.chFifo.Name = "chFifo"
        Me.chFifo.Size = New System.Drawing.Size(109, 21)
        Me.chFifo.TabIndex = 4
        Me.chFifo.Text = "Rebaja FIFO"
        Me.chFifo.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(19, 126)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(141, 17)
        Me.Label2.TabIndex = 24
        Me.Label2.Text = "Representante Legal"
        '
        'TxtnombreRep
        '
        Me.TxtnombreRep.Location = New System.Drawing.Point(167, 126)
        Me.TxtnombreRep.Margin = New System.Windows.Forms.Padding(4)
        Me.TxtnombreRep.Name = "TxtnombreRep"
        Me.TxtnombreRep.Size = New System.Drawing.Size(383, 22)
        Me.TxtnombreRep.TabIndex = 4
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(582, 126)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(99, 17)
        Me.Label4.TabIndex = 26
        Me.Label4.Text = "Rut Rep.Legal"
        '
        'TxtRutrep
        '
        Me.TxtRutrep.Location = New System.Drawing.Point(689, 126)
        Me.TxtRutrep.Margin = New System.Windows.Forms.Padding(4)
        Me.TxtRutrep.MaxLength = 10
        Me.TxtRutrep.Name = "TxtRutrep"
        Me.TxtRutrep.Size = New System.Drawing.Size(101, 22)
        Me.TxtRutrep.TabIndex = 5
        '
        'TxtdigRep
        '
        Me.TxtdigRep.Location = New System.Drawing.Point(798, 126)
        Me.TxtdigRep.Margin = New System.Windows.Forms.Padding(4)
        Me.TxtdigRep.MaxLength = 1
        Me.TxtdigRep.Name = "TxtdigRep"
        Me.TxtdigRep.Size = New System.Drawing.Size(33, 22)
        Me.TxtdigRep.TabIndex = 6
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(372, 78)
        Me.Label16.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(107, 17)
        Me.Label16.TabIndex = 27
        Me.Label16.Text = "E-mail Empresa"
        '
        'Txtcorreo
        '
        Me.Txtcorreo.Location = New System.Drawing.Point(484, 73)
        Me.Txtcorreo.Margin = New System.Windows.Forms.Padding(4)
        Me.Txtcorreo.Name = "Txtcorreo"
        Me.Txtcorreo.Size = New System.Drawing.Size(352, 22)
        Me.Txtcorreo.TabIndex = 3
        '
        'frmDatosEmpresa
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(968, 679)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Name = "frmDatosEmpresa"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Datos Empresa"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Txtnombre As System.Windows.Forms.TextBox
    Friend WithEvents Txtdig As System.Windows.Forms.TextBox
    Friend WithEvents Txtrut As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Txtgalpon As System.Windows.Forms.TextBox
    Friend WithEvents Txtmanzana As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Cborecintos As System.Windows.Forms.ComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TxtDireccion As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents TxtLey As System.Windows.Forms.TextBox
    Friend WithEvents Txtiva As System.Windows.Forms.TextBox
    Friend WithEvents TxtNumContrato As System.Windows.Forms.TextBox
    Friend WithEvents DateContrato As System.Windows.Forms.DateTimePicker
    Friend WithEvents CbotipoGarantia As System.Windows.Forms.ComboBox
    Friend WithEvents Txtnumgar As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents TxtanioGarantia As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents chFifo As System.Windows.Forms.CheckBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TxtdigRep As System.Windows.Forms.TextBox
    Friend WithEvents TxtRutrep As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TxtnombreRep As System.Windows.Forms.TextBox
    Friend WithEvents Txtcorreo As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
End Class
End Namespace
