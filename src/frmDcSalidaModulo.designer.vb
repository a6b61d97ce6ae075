Namespace Renvalio
Partial Class frmDcSalidaModulo
    Inherits System.Windows.Forms.Form

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        DataGridViewCellStyle1 = New System.Windows.Forms.DataGridViewCellStyle
        DataGridViewCellStyle2 = New System.Windows.Forms.DataGridViewCellStyle
        DataGridViewCellStyle3 = New System.Windows.Forms.DataGridViewCellStyle
        DataGridViewCellStyle4 = New System.Windows.Forms.DataGridViewCellStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmDcSalidaModulo))
        Me.PaginaCabecera = New System.Windows.Forms.TabControl
        Me.TabPagina1 = New System.Windows.Forms.TabPage
        Me.Btofirmar = New System.Windows.Forms.Button
        Me.BtoVisar = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.btosalir = New System.Windows.Forms.Button
        Me.Btoeliminar = New System.Windows.Forms.Button
        Me.Btograbar = New System.Windows.Forms.Button
        Me.Txtfactura = New System.Windows.Forms.TextBox
        Me.Panel14 = New System.Windows.Forms.Panel
        Me.CboDestino = New System.Windows.Forms.ComboBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Panel12 = New System.Windows.Forms.Panel
        Me.txtdolar = New System.Windows.Forms.TextBox
        Me.Label24 = New System.Windows.Forms.Label
        Me.CboMoneda = New System.Windows.Forms.ComboBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.Panel11 = New System.Windows.Forms.Panel
        Me.Label11 = New System.Windows.Forms.Label
        Me.CboOrigen = New System.Windows.Forms.ComboBox
        Me.Labelglosa = New System.Windows.Forms.Label
        Me.Txtglosa = New System.Windows.Forms.TextBox
        Me.Txtgalpon = New System.Windows.Forms.TextBox
        Me.Txtmanzana = New System.Windows.Forms.TextBox
        Me.Txtrecinto = New System.Windows.Forms.TextBox
        Me.Cborecintos = New System.Windows.Forms.ComboBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.Panel10 = New System.Windows.Forms.Panel
        Me.Txtcontrato = New System.Windows.Forms.TextBox
        Me.Datecontrato = New System.Windows.Forms.DateTimePicker
        Me.Label10 = New System.Windows.Forms.Label
        Me.Panel9 = New System.Windows.Forms.Panel
        Me.Txtdigito = New System.Windows.Forms.TextBox
        Me.Txtrut = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.Panel8 = New System.Windows.Forms.Panel
        Me.Txtdiremp = New System.Windows.Forms.TextBox
        Me.Txtnombreemp = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.Panel7 = New System.Windows.Forms.Panel
        Me.DateFactura = New System.Windows.Forms.DateTimePicker
        Me.Label7 = New System.Windows.Forms.Label
        Me.Panel6 = New System.Windows.Forms.Panel
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.lbtitulo = New System.Windows.Forms.Label
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.TxttotalUtm = New System.Windows.Forms.TextBox
        Me.Label20 = New System.Windows.Forms.Label
        Me.Cborestopais = New System.Windows.Forms.ComboBox
        Me.Txtutm = New System.Windows.Forms.TextBox
        Me.Label19 = New System.Windows.Forms.Label
        Me.Datesii = New System.Windows.Forms.DateTimePicker
        Me.Txtnumsii = New System.Windows.Forms.TextBox
        Me.Lbsii = New System.Windows.Forms.Label
        Me.Txtnumresol = New System.Windows.Forms.TextBox
        Me.DateResol = New System.Windows.Forms.DateTimePicker
        Me.lbresol = New System.Windows.Forms.Label
        Me.Cbootraszonas = New System.Windows.Forms.ComboBox
        Me.Cboregion = New System.Windows.Forms.ComboBox
        Me.Cbozonafranca = New System.Windows.Forms.ComboBox
        Me.txtCodplazo = New System.Windows.Forms.TextBox
        Me.lbdias = New System.Windows.Forms.Label
        Me.txtPlazo = New System.Windows.Forms.TextBox
        Me.Cbotransporte = New System.Windows.Forms.ComboBox
        Me.CboAvanzadas = New System.Windows.Forms.ComboBox
        Me.CboAduana = New System.Windows.Forms.ComboBox
        Me.Cbopaisdestino = New System.Windows.Forms.ComboBox
        Me.Lbplazo = New System.Windows.Forms.Label
        Me.lbtransporte = New System.Windows.Forms.Label
        Me.lbavanzada = New System.Windows.Forms.Label
        Me.lbaduana = New System.Windows.Forms.Label
        Me.lbdestino = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Label21 = New System.Windows.Forms.Label
        Me.Cboformasdepagos = New System.Windows.Forms.ComboBox
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.cboProcedencias = New System.Windows.Forms.ComboBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.tbpagina2 = New System.Windows.Forms.TabPage
        Me.Datadetalle = New System.Windows.Forms.DataGridView
        Me.numite = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.codigo = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.descrip = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.zeta = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.cifuni = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.umed = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.uset = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.cantidad = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.vtauni = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.vtatot = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.cliitem = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ele = New System.Windows.Forms.DataGridViewButtonColumn
        Me.valfob = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.valfle = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.valseg = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.bo = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.iso = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.txtprecio = New System.Windows.Forms.TextBox
        Me.Label32 = New System.Windows.Forms.Label
        Me.Label43 = New System.Windows.Forms.Label
        Me.Label42 = New System.Windows.Forms.Label
        Me.Txtiva = New System.Windows.Forms.TextBox
        Me.Txtley = New System.Windows.Forms.TextBox
        Me.Label41 = New System.Windows.Forms.Label
        Me.Label40 = New System.Windows.Forms.Label
        Me.Txttotalcif = New System.Windows.Forms.TextBox
        Me.txttotal = New System.Windows.Forms.TextBox
        Me.Label38 = New System.Windows.Forms.Label
        Me.Label37 = New System.Windows.Forms.Label
        Me.Label36 = New System.Windows.Forms.Label
        Me.Label34 = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.Txtitemcliente = New System.Windows.Forms.TextBox
        Me.Txtvalseguro = New System.Windows.Forms.TextBox
        Me.Txtvalflete = New System.Windows.Forms.TextBox
        Me.Txtvalfob = New System.Windows.Forms.TextBox
        Me.Txtuniset = New System.Windows.Forms.TextBox
        Me.TxtUnidad = New System.Windows.Forms.TextBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.txtzeta = New System.Windows.Forms.TextBox
        Me.Txtdescripcion = New System.Windows.Forms.TextBox
        Me.Label35 = New System.Windows.Forms.Label
        Me.txtcif = New System.Windows.Forms.TextBox
        Me.txtcant = New System.Windows.Forms.TextBox
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.TxtCodigo = New System.Windows.Forms.TextBox
        Me.btobuscaprod = New System.Windows.Forms.Button
        Me.Btograbaitem = New System.Windows.Forms.Button
        Me.PaginaCabecera.SuspendLayout()
        Me.TabPagina1.SuspendLayout()
        Me.Panel14.SuspendLayout()
        Me.Panel12.SuspendLayout()
        Me.Panel11.SuspendLayout()
        Me.Panel10.SuspendLayout()
        Me.Panel9.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.tbpagina2.SuspendLayout()
        CType(Me.Datadetalle, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PaginaCabecera
        '
        Me.PaginaCabecera.Controls.Add(Me.TabPagina1)
        Me.PaginaCabecera.Controls.Add(Me.tbpagina2)
        Me.PaginaCabecera.Location = New System.Drawing.Point(0, 3)
        Me.PaginaCabecera.Name = "PaginaCabecera"
        Me.PaginaCabecera.SelectedIndex = 0
        Me.PaginaCabecera.Size = New System.Drawing.Size(1181, 562)
        Me.PaginaCabecera.TabIndex = 1
        '
        'TabPagina1
        '
        Me.TabPagina1.BackColor = System.Drawing.SystemColors.Info
        Me.TabPagina1.Controls.Add(Me.Btofirmar)
        Me.TabPagina1.Controls.Add(Me.BtoVisar)
        Me.TabPagina1.Controls.Add(Me.Button3)
        Me.TabPagina1.Controls.Add(Me.btosalir)
        Me.TabPagina1.Controls.Add(Me.Btoeliminar)
        Me.TabPagina1.Controls.Add(Me.Btograbar)
        Me.TabPagina1.Controls.Add(Me.Txtfactura)
        Me.TabPagina1.Controls.Add(Me.Panel14)
        Me.TabPagina1.Controls.Add(Me.Label1)
        Me.TabPagina1.Controls.Add(Me.Panel12)
        Me.TabPagina1.Controls.Add(Me.Panel11)
        Me.TabPagina1.Controls.Add(Me.Panel10)
        Me.TabPagina1.Controls.Add(Me.Panel9)
        Me.TabPagina1.Controls.Add(Me.Panel8)
        Me.TabPagina1.Controls.Add(Me.Panel7)
        Me.TabPagina1.Controls.Add(Me.Panel6)
        Me.TabPagina1.Controls.Add(Me.Panel5)
        Me.TabPagina1.Controls.Add(Me.Panel4)
        Me.TabPagina1.Controls.Add(Me.Panel3)
        Me.TabPagina1.Controls.Add(Me.Panel2)
        Me.TabPagina1.Controls.Add(Me.Panel1)
        Me.TabPagina1.Location = New System.Drawing.Point(4, 22)
        Me.TabPagina1.Name = "TabPagina1"
        Me.TabPagina1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPagina1.Size = New System.Drawing.Size(1173, 536)
        Me.TabPagina1.TabIndex = 0
        Me.TabPagina1.Text = "Cabezeta Documento"
        '
        'Btofirmar
        '
        Me.Btofirmar.Image = My.Resources.Resources.ifirma
        Me.Btofirmar.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Btofirmar.Location = New System.Drawing.Point(365, 446)
        Me.Btofirmar.Name = "Btofirmar"
        Me.Btofirmar.Size = New System.Drawing.Size(90, 56)
        Me.Btofirmar.TabIndex = 21
        Me.Btofirmar.Text = "Enviar Firmado a SVE"
        Me.Btofirmar.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Btofirmar.UseVisualStyleBackColor = True
        '
        'BtoVisar
        '
        Me.BtoVisar.Enabled = False
        Me.BtoVisar.Image = My.Resources.Resources.sve2
        Me.BtoVisar.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.BtoVisar.Location = New System.Drawing.Point(244, 447)
        Me.BtoVisar.Name = "BtoVisar"
        Me.BtoVisar.Size = New System.Drawing.Size(92, 57)
        Me.BtoVisar.TabIndex = 18
        Me.BtoVisar.Text = "Enviar SVE"
        Me.BtoVisar.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.BtoVisar.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Image = My.Resources.Resources.VIEW03B
        Me.Button3.Location = New System.Drawing.Point(120, 25)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(34, 23)
        Me.Button3.TabIndex = 16
        Me.Button3.UseVisualStyleBackColor = True
        '
        'btosalir
        '
        Me.btosalir.Image = My.Resources.Resources.SALIDA
        Me.btosalir.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btosalir.Location = New System.Drawing.Point(770, 446)
        Me.btosalir.Name = "btosalir"
        Me.btosalir.Size = New System.Drawing.Size(91, 58)
        Me.btosalir.TabIndex = 8
        Me.btosalir.Text = "Salir"
        Me.btosalir.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btosalir.UseVisualStyleBackColor = True
        '
        'Btoeliminar
        '
        Me.Btoeliminar.Enabled = False
        Me.Btoeliminar.Image = My.Resources.Resources.Error3
        Me.Btoeliminar.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Btoeliminar.Location = New System.Drawing.Point(126, 446)
        Me.Btoeliminar.Name = "Btoeliminar"
        Me.Btoeliminar.Size = New System.Drawing.Size(91, 57)
        Me.Btoeliminar.TabIndex = 7
        Me.Btoeliminar.Text = "Eliminar"
        Me.Btoeliminar.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Btoeliminar.UseVisualStyleBackColor = True
        '
        'Btograbar
        '
        Me.Btograbar.Image = My.Resources.Resources.Floppy
        Me.Btograbar.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Btograbar.Location = New System.Drawing.Point(10, 446)
        Me.Btograbar.Name = "Btograbar"
        Me.Btograbar.Size = New System.Drawing.Size(91, 57)
        Me.Btograbar.TabIndex = 6
        Me.Btograbar.Text = "Grabar"
        Me.Btograbar.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Btograbar.UseVisualStyleBackColor = True
        '
        'Txtfactura
        '
        Me.Txtfactura.Location = New System.Drawing.Point(7, 26)
        Me.Txtfactura.Name = "Txtfactura"
        Me.Txtfactura.Size = New System.Drawing.Size(107, 20)
        Me.Txtfactura.TabIndex = 1
        Me.Txtfactura.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Panel14
        '
        Me.Panel14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel14.Controls.Add(Me.CboDestino)
        Me.Panel14.Controls.Add(Me.Label14)
        Me.Panel14.Location = New System.Drawing.Point(849, 105)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(271, 51)
        Me.Panel14.TabIndex = 2
        '
        'CboDestino
        '
        Me.CboDestino.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CboDestino.FormattingEnabled = True
        Me.CboDestino.Location = New System.Drawing.Point(85, 19)
        Me.CboDestino.Name = "CboDestino"
        Me.CboDestino.Size = New System.Drawing.Size(181, 21)
        Me.CboDestino.TabIndex = 0
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(3, 3)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(132, 13)
        Me.Label14.TabIndex = 1
        Me.Label14.Text = "Destino de las Mercancias"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(5, 7)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(55, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "N° Auxiliar"
        '
        'Panel12
        '
        Me.Panel12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel12.Controls.Add(Me.txtdolar)
        Me.Panel12.Controls.Add(Me.Label24)
        Me.Panel12.Controls.Add(Me.CboMoneda)
        Me.Panel12.Controls.Add(Me.Label15)
        Me.Panel12.Location = New System.Drawing.Point(3, 360)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(847, 69)
        Me.Panel12.TabIndex = 6
        '
        'txtdolar
        '
        Me.txtdolar.Location = New System.Drawing.Point(179, 33)
        Me.txtdolar.Name = "txtdolar"
        Me.txtdolar.Size = New System.Drawing.Size(113, 20)
        Me.txtdolar.TabIndex = 2
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(176, 17)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(87, 13)
        Me.Label24.TabIndex = 7
        Me.Label24.Text = "Dolar Observado"
        '
        'CboMoneda
        '
        Me.CboMoneda.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CboMoneda.FormattingEnabled = True
        Me.CboMoneda.Location = New System.Drawing.Point(7, 33)
        Me.CboMoneda.Name = "CboMoneda"
        Me.CboMoneda.Size = New System.Drawing.Size(135, 21)
        Me.CboMoneda.TabIndex = 0
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(4, 17)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(138, 13)
        Me.Label15.TabIndex = 2
        Me.Label15.Text = "Moneda Origen Mercancias"
        '
        'Panel11
        '
        Me.Panel11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel11.Controls.Add(Me.Label11)
        Me.Panel11.Controls.Add(Me.CboOrigen)
        Me.Panel11.Controls.Add(Me.Labelglosa)
        Me.Panel11.Controls.Add(Me.Txtglosa)
        Me.Panel11.Controls.Add(Me.Txtgalpon)
        Me.Panel11.Controls.Add(Me.Txtmanzana)
        Me.Panel11.Controls.Add(Me.Txtrecinto)
        Me.Panel11.Controls.Add(Me.Cborecintos)
        Me.Panel11.Controls.Add(Me.Label4)
        Me.Panel11.Location = New System.Drawing.Point(0, 205)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(850, 156)
        Me.Panel11.TabIndex = 5
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(12, 7)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(89, 13)
        Me.Label11.TabIndex = 21
        Me.Label11.Text = "Ubicación Origen"
        '
        'CboOrigen
        '
        Me.CboOrigen.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CboOrigen.FormattingEnabled = True
        Me.CboOrigen.Location = New System.Drawing.Point(10, 27)
        Me.CboOrigen.Name = "CboOrigen"
        Me.CboOrigen.Size = New System.Drawing.Size(422, 21)
        Me.CboOrigen.TabIndex = 20
        '
        'Labelglosa
        '
        Me.Labelglosa.AutoSize = True
        Me.Labelglosa.Location = New System.Drawing.Point(7, 111)
        Me.Labelglosa.Name = "Labelglosa"
        Me.Labelglosa.Size = New System.Drawing.Size(94, 13)
        Me.Labelglosa.TabIndex = 19
        Me.Labelglosa.Text = "Glosa Destrucción"
        '
        'Txtglosa
        '
        Me.Txtglosa.Location = New System.Drawing.Point(9, 127)
        Me.Txtglosa.MaxLength = 50
        Me.Txtglosa.Name = "Txtglosa"
        Me.Txtglosa.Size = New System.Drawing.Size(587, 20)
        Me.Txtglosa.TabIndex = 18
        '
        'Txtgalpon
        '
        Me.Txtgalpon.BackColor = System.Drawing.Color.LightYellow
        Me.Txtgalpon.Enabled = False
        Me.Txtgalpon.Location = New System.Drawing.Point(547, 80)
        Me.Txtgalpon.Name = "Txtgalpon"
        Me.Txtgalpon.Size = New System.Drawing.Size(43, 20)
        Me.Txtgalpon.TabIndex = 17
        '
        'Txtmanzana
        '
        Me.Txtmanzana.BackColor = System.Drawing.Color.LightYellow
        Me.Txtmanzana.Enabled = False
        Me.Txtmanzana.Location = New System.Drawing.Point(498, 80)
        Me.Txtmanzana.Name = "Txtmanzana"
        Me.Txtmanzana.Size = New System.Drawing.Size(46, 20)
        Me.Txtmanzana.TabIndex = 16
        '
        'Txtrecinto
        '
        Me.Txtrecinto.BackColor = System.Drawing.Color.LightYellow
        Me.Txtrecinto.Enabled = False
        Me.Txtrecinto.Location = New System.Drawing.Point(446, 80)
        Me.Txtrecinto.Name = "Txtrecinto"
        Me.Txtrecinto.Size = New System.Drawing.Size(49, 20)
        Me.Txtrecinto.TabIndex = 15
        '
        'Cborecintos
        '
        Me.Cborecintos.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cborecintos.FormattingEnabled = True
        Me.Cborecintos.Location = New System.Drawing.Point(10, 80)
        Me.Cborecintos.Name = "Cborecintos"
        Me.Cborecintos.Size = New System.Drawing.Size(422, 21)
        Me.Cborecintos.TabIndex = 13
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(13, 58)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(94, 13)
        Me.Label4.TabIndex = 14
        Me.Label4.Text = "Ubicación Destino"
        '
        'Panel10
        '
        Me.Panel10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel10.Controls.Add(Me.Txtcontrato)
        Me.Panel10.Controls.Add(Me.Datecontrato)
        Me.Panel10.Controls.Add(Me.Label10)
        Me.Panel10.Location = New System.Drawing.Point(500, 153)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(350, 53)
        Me.Panel10.TabIndex = 2
        '
        'Txtcontrato
        '
        Me.Txtcontrato.Location = New System.Drawing.Point(7, 25)
        Me.Txtcontrato.Name = "Txtcontrato"
        Me.Txtcontrato.Size = New System.Drawing.Size(53, 20)
        Me.Txtcontrato.TabIndex = 20
        '
        'Datecontrato
        '
        Me.Datecontrato.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.Datecontrato.Location = New System.Drawing.Point(62, 25)
        Me.Datecontrato.Name = "Datecontrato"
        Me.Datecontrato.Size = New System.Drawing.Size(77, 20)
        Me.Datecontrato.TabIndex = 3
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(3, 3)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(128, 13)
        Me.Label10.TabIndex = 1
        Me.Label10.Text = "Número y Fecha Contrato"
        '
        'Panel9
        '
        Me.Panel9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel9.Controls.Add(Me.Txtdigito)
        Me.Panel9.Controls.Add(Me.Txtrut)
        Me.Panel9.Controls.Add(Me.Label9)
        Me.Panel9.Location = New System.Drawing.Point(500, 103)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(350, 51)
        Me.Panel9.TabIndex = 2
        '
        'Txtdigito
        '
        Me.Txtdigito.Location = New System.Drawing.Point(99, 20)
        Me.Txtdigito.Name = "Txtdigito"
        Me.Txtdigito.Size = New System.Drawing.Size(25, 20)
        Me.Txtdigito.TabIndex = 20
        '
        'Txtrut
        '
        Me.Txtrut.Location = New System.Drawing.Point(6, 20)
        Me.Txtrut.Name = "Txtrut"
        Me.Txtrut.Size = New System.Drawing.Size(87, 20)
        Me.Txtrut.TabIndex = 0
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(3, 3)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(30, 13)
        Me.Label9.TabIndex = 1
        Me.Label9.Text = "RUT"
        '
        'Panel8
        '
        Me.Panel8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel8.Controls.Add(Me.Txtdiremp)
        Me.Panel8.Controls.Add(Me.Txtnombreemp)
        Me.Panel8.Controls.Add(Me.Label8)
        Me.Panel8.Location = New System.Drawing.Point(0, 102)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(501, 104)
        Me.Panel8.TabIndex = 4
        '
        'Txtdiremp
        '
        Me.Txtdiremp.Location = New System.Drawing.Point(8, 62)
        Me.Txtdiremp.Name = "Txtdiremp"
        Me.Txtdiremp.Size = New System.Drawing.Size(421, 20)
        Me.Txtdiremp.TabIndex = 1
        '
        'Txtnombreemp
        '
        Me.Txtnombreemp.Location = New System.Drawing.Point(8, 30)
        Me.Txtnombreemp.Name = "Txtnombreemp"
        Me.Txtnombreemp.Size = New System.Drawing.Size(421, 20)
        Me.Txtnombreemp.TabIndex = 0
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(3, 3)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(136, 13)
        Me.Label8.TabIndex = 1
        Me.Label8.Text = "Nombre Usuario/ Dirección"
        '
        'Panel7
        '
        Me.Panel7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel7.Controls.Add(Me.DateFactura)
        Me.Panel7.Controls.Add(Me.Label7)
        Me.Panel7.Location = New System.Drawing.Point(2, 54)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(159, 49)
        Me.Panel7.TabIndex = 2
        '
        'DateFactura
        '
        Me.DateFactura.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateFactura.Location = New System.Drawing.Point(5, 18)
        Me.DateFactura.Name = "DateFactura"
        Me.DateFactura.Size = New System.Drawing.Size(146, 20)
        Me.DateFactura.TabIndex = 2
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(2, 2)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(37, 13)
        Me.Label7.TabIndex = 1
        Me.Label7.Text = "Fecha"
        '
        'Panel6
        '
        Me.Panel6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel6.Controls.Add(Me.Label16)
        Me.Panel6.Controls.Add(Me.Label6)
        Me.Panel6.Location = New System.Drawing.Point(499, 58)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(351, 46)
        Me.Panel6.TabIndex = 3
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(38, 24)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(21, 13)
        Me.Label16.TabIndex = 4
        Me.Label16.Text = "07"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(3, 3)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(40, 13)
        Me.Label6.TabIndex = 1
        Me.Label6.Text = "Código"
        '
        'Panel5
        '
        Me.Panel5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel5.Controls.Add(Me.Label13)
        Me.Panel5.Controls.Add(Me.Label5)
        Me.Panel5.Location = New System.Drawing.Point(160, 57)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(340, 46)
        Me.Panel5.TabIndex = 2
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(111, 24)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(183, 13)
        Me.Label13.TabIndex = 3
        Me.Label13.Text = "IQUIQUE                               "
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(3, 3)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(139, 13)
        Me.Label5.TabIndex = 1
        Me.Label5.Text = "Aduana en que se Presenta"
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.SystemColors.Info
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel4.Controls.Add(Me.lbtitulo)
        Me.Panel4.Location = New System.Drawing.Point(160, 0)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(690, 59)
        Me.Panel4.TabIndex = 0
        '
        'lbtitulo
        '
        Me.lbtitulo.AutoSize = True
        Me.lbtitulo.Location = New System.Drawing.Point(41, 25)
        Me.lbtitulo.Name = "lbtitulo"
        Me.lbtitulo.Size = New System.Drawing.Size(0, 13)
        Me.lbtitulo.TabIndex = 0
        '
        'Panel3
        '
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.TxttotalUtm)
        Me.Panel3.Controls.Add(Me.Label20)
        Me.Panel3.Controls.Add(Me.Cborestopais)
        Me.Panel3.Controls.Add(Me.Txtutm)
        Me.Panel3.Controls.Add(Me.Label19)
        Me.Panel3.Controls.Add(Me.Datesii)
        Me.Panel3.Controls.Add(Me.Txtnumsii)
        Me.Panel3.Controls.Add(Me.Lbsii)
        Me.Panel3.Controls.Add(Me.Txtnumresol)
        Me.Panel3.Controls.Add(Me.DateResol)
        Me.Panel3.Controls.Add(Me.lbresol)
        Me.Panel3.Controls.Add(Me.Cbootraszonas)
        Me.Panel3.Controls.Add(Me.Cboregion)
        Me.Panel3.Controls.Add(Me.Cbozonafranca)
        Me.Panel3.Controls.Add(Me.txtCodplazo)
        Me.Panel3.Controls.Add(Me.lbdias)
        Me.Panel3.Controls.Add(Me.txtPlazo)
        Me.Panel3.Controls.Add(Me.Cbotransporte)
        Me.Panel3.Controls.Add(Me.CboAvanzadas)
        Me.Panel3.Controls.Add(Me.CboAduana)
        Me.Panel3.Controls.Add(Me.Cbopaisdestino)
        Me.Panel3.Controls.Add(Me.Lbplazo)
        Me.Panel3.Controls.Add(Me.lbtransporte)
        Me.Panel3.Controls.Add(Me.lbavanzada)
        Me.Panel3.Controls.Add(Me.lbaduana)
        Me.Panel3.Controls.Add(Me.lbdestino)
        Me.Panel3.Controls.Add(Me.Label3)
        Me.Panel3.Location = New System.Drawing.Point(849, 154)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(271, 275)
        Me.Panel3.TabIndex = 3
        '
        'TxttotalUtm
        '
        Me.TxttotalUtm.Location = New System.Drawing.Point(78, 238)
        Me.TxttotalUtm.Name = "TxttotalUtm"
        Me.TxttotalUtm.Size = New System.Drawing.Size(123, 20)
        Me.TxttotalUtm.TabIndex = 47
        Me.TxttotalUtm.Visible = False
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(5, 241)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(64, 13)
        Me.Label20.TabIndex = 51
        Me.Label20.Text = "Total U.T.M"
        Me.Label20.Visible = False
        '
        'Cborestopais
        '
        Me.Cborestopais.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cborestopais.FormattingEnabled = True
        Me.Cborestopais.Location = New System.Drawing.Point(85, 15)
        Me.Cborestopais.Name = "Cborestopais"
        Me.Cborestopais.Size = New System.Drawing.Size(178, 21)
        Me.Cborestopais.TabIndex = 26
        Me.Cborestopais.Visible = False
        '
        'Txtutm
        '
        Me.Txtutm.AcceptsTab = True
        Me.Txtutm.Location = New System.Drawing.Point(77, 214)
        Me.Txtutm.Name = "Txtutm"
        Me.Txtutm.Size = New System.Drawing.Size(124, 20)
        Me.Txtutm.TabIndex = 46
        Me.Txtutm.Visible = False
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(5, 217)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(37, 13)
        Me.Label19.TabIndex = 50
        Me.Label19.Text = "U.T.M"
        Me.Label19.Visible = False
        '
        'Datesii
        '
        Me.Datesii.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.Datesii.Location = New System.Drawing.Point(167, 190)
        Me.Datesii.Name = "Datesii"
        Me.Datesii.Size = New System.Drawing.Size(77, 20)
        Me.Datesii.TabIndex = 45
        Me.Datesii.Visible = False
        '
        'Txtnumsii
        '
        Me.Txtnumsii.Location = New System.Drawing.Point(78, 190)
        Me.Txtnumsii.Name = "Txtnumsii"
        Me.Txtnumsii.Size = New System.Drawing.Size(66, 20)
        Me.Txtnumsii.TabIndex = 44
        Me.Txtnumsii.Visible = False
        '
        'Lbsii
        '
        Me.Lbsii.AutoSize = True
        Me.Lbsii.Location = New System.Drawing.Point(2, 193)
        Me.Lbsii.Name = "Lbsii"
        Me.Lbsii.Size = New System.Drawing.Size(54, 13)
        Me.Lbsii.TabIndex = 49
        Me.Lbsii.Text = "N°Res.SII"
        Me.Lbsii.Visible = False
        '
        'Txtnumresol
        '
        Me.Txtnumresol.Location = New System.Drawing.Point(78, 166)
        Me.Txtnumresol.Name = "Txtnumresol"
        Me.Txtnumresol.Size = New System.Drawing.Size(66, 20)
        Me.Txtnumresol.TabIndex = 42
        Me.Txtnumresol.Visible = False
        '
        'DateResol
        '
        Me.DateResol.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateResol.Location = New System.Drawing.Point(168, 166)
        Me.DateResol.Name = "DateResol"
        Me.DateResol.Size = New System.Drawing.Size(77, 20)
        Me.DateResol.TabIndex = 43
        Me.DateResol.Visible = False
        '
        'lbresol
        '
        Me.lbresol.AutoSize = True
        Me.lbresol.Location = New System.Drawing.Point(2, 168)
        Me.lbresol.Name = "lbresol"
        Me.lbresol.Size = New System.Drawing.Size(72, 13)
        Me.lbresol.TabIndex = 48
        Me.lbresol.Text = "N°Resuloción"
        Me.lbresol.Visible = False
        '
        'Cbootraszonas
        '
        Me.Cbootraszonas.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cbootraszonas.FormattingEnabled = True
        Me.Cbootraszonas.Location = New System.Drawing.Point(85, 15)
        Me.Cbootraszonas.Name = "Cbootraszonas"
        Me.Cbootraszonas.Size = New System.Drawing.Size(177, 21)
        Me.Cbootraszonas.TabIndex = 28
        Me.Cbootraszonas.Visible = False
        '
        'Cboregion
        '
        Me.Cboregion.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cboregion.FormattingEnabled = True
        Me.Cboregion.Location = New System.Drawing.Point(85, 15)
        Me.Cboregion.Name = "Cboregion"
        Me.Cboregion.Size = New System.Drawing.Size(181, 21)
        Me.Cboregion.TabIndex = 30
        Me.Cboregion.Visible = False
        '
        'Cbozonafranca
        '
        Me.Cbozonafranca.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cbozonafranca.FormattingEnabled = True
        Me.Cbozonafranca.Location = New System.Drawing.Point(85, 15)
        Me.Cbozonafranca.Name = "Cbozonafranca"
        Me.Cbozonafranca.Size = New System.Drawing.Size(179, 21)
        Me.Cbozonafranca.TabIndex = 32
        Me.Cbozonafranca.Visible = False
        '
        'txtCodplazo
        '
        Me.txtCodplazo.Enabled = False
        Me.txtCodplazo.Location = New System.Drawing.Point(78, 139)
        Me.txtCodplazo.Name = "txtCodplazo"
        Me.txtCodplazo.Size = New System.Drawing.Size(59, 20)
        Me.txtCodplazo.TabIndex = 40
        Me.txtCodplazo.Visible = False
        '
        'lbdias
        '
        Me.lbdias.AutoSize = True
        Me.lbdias.Location = New System.Drawing.Point(142, 140)
        Me.lbdias.Name = "lbdias"
        Me.lbdias.Size = New System.Drawing.Size(30, 13)
        Me.lbdias.TabIndex = 36
        Me.lbdias.Text = "Días"
        Me.lbdias.Visible = False
        '
        'txtPlazo
        '
        Me.txtPlazo.Enabled = False
        Me.txtPlazo.Location = New System.Drawing.Point(178, 139)
        Me.txtPlazo.Name = "txtPlazo"
        Me.txtPlazo.Size = New System.Drawing.Size(66, 20)
        Me.txtPlazo.TabIndex = 41
        Me.txtPlazo.Visible = False
        '
        'Cbotransporte
        '
        Me.Cbotransporte.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cbotransporte.FormattingEnabled = True
        Me.Cbotransporte.Location = New System.Drawing.Point(85, 107)
        Me.Cbotransporte.Name = "Cbotransporte"
        Me.Cbotransporte.Size = New System.Drawing.Size(180, 21)
        Me.Cbotransporte.TabIndex = 39
        Me.Cbotransporte.Visible = False
        '
        'CboAvanzadas
        '
        Me.CboAvanzadas.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CboAvanzadas.FormattingEnabled = True
        Me.CboAvanzadas.Location = New System.Drawing.Point(85, 74)
        Me.CboAvanzadas.Name = "CboAvanzadas"
        Me.CboAvanzadas.Size = New System.Drawing.Size(180, 21)
        Me.CboAvanzadas.TabIndex = 37
        Me.CboAvanzadas.Visible = False
        '
        'CboAduana
        '
        Me.CboAduana.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CboAduana.FormattingEnabled = True
        Me.CboAduana.Location = New System.Drawing.Point(84, 42)
        Me.CboAduana.Name = "CboAduana"
        Me.CboAduana.Size = New System.Drawing.Size(180, 21)
        Me.CboAduana.TabIndex = 34
        Me.CboAduana.Visible = False
        '
        'Cbopaisdestino
        '
        Me.Cbopaisdestino.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cbopaisdestino.FormattingEnabled = True
        Me.Cbopaisdestino.Location = New System.Drawing.Point(85, 15)
        Me.Cbopaisdestino.Name = "Cbopaisdestino"
        Me.Cbopaisdestino.Size = New System.Drawing.Size(179, 21)
        Me.Cbopaisdestino.TabIndex = 27
        Me.Cbopaisdestino.Visible = False
        '
        'Lbplazo
        '
        Me.Lbplazo.AutoSize = True
        Me.Lbplazo.Location = New System.Drawing.Point(1, 140)
        Me.Lbplazo.Name = "Lbplazo"
        Me.Lbplazo.Size = New System.Drawing.Size(58, 13)
        Me.Lbplazo.TabIndex = 38
        Me.Lbplazo.Text = "Cod. Plazo"
        Me.Lbplazo.Visible = False
        '
        'lbtransporte
        '
        Me.lbtransporte.AutoSize = True
        Me.lbtransporte.Location = New System.Drawing.Point(0, 115)
        Me.lbtransporte.Name = "lbtransporte"
        Me.lbtransporte.Size = New System.Drawing.Size(78, 13)
        Me.lbtransporte.TabIndex = 35
        Me.lbtransporte.Text = "Vía Transporte"
        Me.lbtransporte.Visible = False
        '
        'lbavanzada
        '
        Me.lbavanzada.AutoSize = True
        Me.lbavanzada.Location = New System.Drawing.Point(0, 82)
        Me.lbavanzada.Name = "lbavanzada"
        Me.lbavanzada.Size = New System.Drawing.Size(55, 13)
        Me.lbavanzada.TabIndex = 33
        Me.lbavanzada.Text = "Avanzada"
        Me.lbavanzada.Visible = False
        '
        'lbaduana
        '
        Me.lbaduana.AutoSize = True
        Me.lbaduana.Location = New System.Drawing.Point(2, 48)
        Me.lbaduana.Name = "lbaduana"
        Me.lbaduana.Size = New System.Drawing.Size(44, 13)
        Me.lbaduana.TabIndex = 31
        Me.lbaduana.Text = "Aduana"
        Me.lbaduana.Visible = False
        '
        'lbdestino
        '
        Me.lbdestino.AutoSize = True
        Me.lbdestino.Location = New System.Drawing.Point(2, 18)
        Me.lbdestino.Name = "lbdestino"
        Me.lbdestino.Size = New System.Drawing.Size(66, 13)
        Me.lbdestino.TabIndex = 29
        Me.lbdestino.Text = "País destino"
        Me.lbdestino.Visible = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(-1, 3)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(101, 13)
        Me.Label3.TabIndex = 1
        Me.Label3.Text = "Otros Antecedentes"
        '
        'Panel2
        '
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.Label21)
        Me.Panel2.Controls.Add(Me.Cboformasdepagos)
        Me.Panel2.Location = New System.Drawing.Point(849, 3)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(271, 56)
        Me.Panel2.TabIndex = 0
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(3, 2)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(111, 13)
        Me.Label21.TabIndex = 0
        Me.Label21.Text = "Condiciones de Venta"
        '
        'Cboformasdepagos
        '
        Me.Cboformasdepagos.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cboformasdepagos.FormattingEnabled = True
        Me.Cboformasdepagos.Location = New System.Drawing.Point(85, 18)
        Me.Cboformasdepagos.Name = "Cboformasdepagos"
        Me.Cboformasdepagos.Size = New System.Drawing.Size(178, 21)
        Me.Cboformasdepagos.TabIndex = 0
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.cboProcedencias)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Location = New System.Drawing.Point(849, 58)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(271, 47)
        Me.Panel1.TabIndex = 1
        '
        'cboProcedencias
        '
        Me.cboProcedencias.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboProcedencias.FormattingEnabled = True
        Me.cboProcedencias.Location = New System.Drawing.Point(85, 19)
        Me.cboProcedencias.Name = "cboProcedencias"
        Me.cboProcedencias.Size = New System.Drawing.Size(181, 21)
        Me.cboProcedencias.TabIndex = 0
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(3, 3)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(128, 13)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Procedencia Mercaderias"
        '
        'tbpagina2
        '
        Me.tbpagina2.BackColor = System.Drawing.SystemColors.Info
        Me.tbpagina2.Controls.Add(Me.Datadetalle)
        Me.tbpagina2.Controls.Add(Me.txtprecio)
        Me.tbpagina2.Controls.Add(Me.Label32)
        Me.tbpagina2.Controls.Add(Me.Label43)
        Me.tbpagina2.Controls.Add(Me.Label42)
        Me.tbpagina2.Controls.Add(Me.Txtiva)
        Me.tbpagina2.Controls.Add(Me.Txtley)
        Me.tbpagina2.Controls.Add(Me.Label41)
        Me.tbpagina2.Controls.Add(Me.Label40)
        Me.tbpagina2.Controls.Add(Me.Txttotalcif)
        Me.tbpagina2.Controls.Add(Me.txttotal)
        Me.tbpagina2.Controls.Add(Me.Label38)
        Me.tbpagina2.Controls.Add(Me.Label37)
        Me.tbpagina2.Controls.Add(Me.Label36)
        Me.tbpagina2.Controls.Add(Me.Label34)
        Me.tbpagina2.Controls.Add(Me.Label33)
        Me.tbpagina2.Controls.Add(Me.Label28)
        Me.tbpagina2.Controls.Add(Me.Txtitemcliente)
        Me.tbpagina2.Controls.Add(Me.Txtvalseguro)
        Me.tbpagina2.Controls.Add(Me.Txtvalflete)
        Me.tbpagina2.Controls.Add(Me.Txtvalfob)
        Me.tbpagina2.Controls.Add(Me.Txtuniset)
        Me.tbpagina2.Controls.Add(Me.TxtUnidad)
        Me.tbpagina2.Controls.Add(Me.Label12)
        Me.tbpagina2.Controls.Add(Me.txtzeta)
        Me.tbpagina2.Controls.Add(Me.Txtdescripcion)
        Me.tbpagina2.Controls.Add(Me.Label35)
        Me.tbpagina2.Controls.Add(Me.txtcif)
        Me.tbpagina2.Controls.Add(Me.txtcant)
        Me.tbpagina2.Controls.Add(Me.Label31)
        Me.tbpagina2.Controls.Add(Me.Label30)
        Me.tbpagina2.Controls.Add(Me.Label29)
        Me.tbpagina2.Controls.Add(Me.TxtCodigo)
        Me.tbpagina2.Controls.Add(Me.btobuscaprod)
        Me.tbpagina2.Controls.Add(Me.Btograbaitem)
        Me.tbpagina2.Location = New System.Drawing.Point(4, 22)
        Me.tbpagina2.Name = "tbpagina2"
        Me.tbpagina2.Padding = New System.Windows.Forms.Padding(3)
        Me.tbpagina2.Size = New System.Drawing.Size(1173, 536)
        Me.tbpagina2.TabIndex = 1
        Me.tbpagina2.Text = "Detalle Salidas"
        '
        'Datadetalle
        '
        Me.Datadetalle.AllowUserToAddRows = False
        Me.Datadetalle.AllowUserToDeleteRows = False
        DataGridViewCellStyle7.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Datadetalle.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle7
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle8.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle8.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Datadetalle.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle8
        Me.Datadetalle.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Datadetalle.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.numite, Me.codigo, Me.descrip, Me.zeta, Me.cifuni, Me.umed, Me.uset, Me.cantidad, Me.vtauni, Me.vtatot, Me.cliitem, Me.ele, Me.valfob, Me.valfle, Me.valseg, Me.bo, Me.iso})
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Datadetalle.DefaultCellStyle = DataGridViewCellStyle5
        Me.Datadetalle.Location = New System.Drawing.Point(20, 65)
        Me.Datadetalle.Name = "Datadetalle"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle6.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Datadetalle.RowHeadersDefaultCellStyle = DataGridViewCellStyle6
        Me.Datadetalle.Size = New System.Drawing.Size(1132, 349)
        Me.Datadetalle.TabIndex = 69
        '
        'numite
        '
        Me.numite.DataPropertyName = "numite"
        Me.numite.HeaderText = "Item"
        Me.numite.Name = "numite"
        Me.numite.ReadOnly = True
        Me.numite.ToolTipText = "Haga Doble Click para Eliminar Item"
        Me.numite.Width = 30
        '
        'codigo
        '
        Me.codigo.DataPropertyName = "codigo"
        Me.codigo.HeaderText = "Código"
        Me.codigo.Name = "codigo"
        Me.codigo.ReadOnly = True
        Me.codigo.ToolTipText = "Haga Doble Click para Eliminar Item"
        '
        'descrip
        '
        Me.descrip.DataPropertyName = "descrip"
        Me.descrip.HeaderText = "Descripción"
        Me.descrip.Name = "descrip"
        Me.descrip.ReadOnly = True
        Me.descrip.ToolTipText = "Haga Doble Click para Eliminar Item"
        Me.descrip.Width = 380
        '
        'zeta
        '
        Me.zeta.DataPropertyName = "zeta"
        Me.zeta.HeaderText = "Zeta"
        Me.zeta.Name = "zeta"
        Me.zeta.ReadOnly = True
        Me.zeta.Width = 120
        '
        'cifuni
        '
        Me.cifuni.DataPropertyName = "cifuni"
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.BottomRight
        DataGridViewCellStyle1.Format = "N4"
        DataGridViewCellStyle1.NullValue = Nothing
        Me.cifuni.DefaultCellStyle = DataGridViewCellStyle1
        Me.cifuni.HeaderText = "Cif Unitario"
        Me.cifuni.Name = "cifuni"
        Me.cifuni.ReadOnly = True
        Me.cifuni.Width = 80
        '
        'umed
        '
        Me.umed.DataPropertyName = "umed"
        Me.umed.HeaderText = "Un. Med."
        Me.umed.Name = "umed"
        Me.umed.ReadOnly = True
        Me.umed.Width = 20
        '
        'uset
        '
        Me.uset.DataPropertyName = "uset"
        Me.uset.HeaderText = "Un Set"
        Me.uset.Name = "uset"
        Me.uset.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.uset.Width = 35
        '
        'cantidad
        '
        Me.cantidad.DataPropertyName = "cantidad"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.BottomRight
        DataGridViewCellStyle2.Format = "N2"
        DataGridViewCellStyle2.NullValue = "0"
        Me.cantidad.DefaultCellStyle = DataGridViewCellStyle2
        Me.cantidad.HeaderText = "Cantidad"
        Me.cantidad.Name = "cantidad"
        Me.cantidad.Width = 50
        '
        'vtauni
        '
        Me.vtauni.DataPropertyName = "vtauni"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.BottomRight
        DataGridViewCellStyle3.Format = "N2"
        DataGridViewCellStyle3.NullValue = "0"
        Me.vtauni.DefaultCellStyle = DataGridViewCellStyle3
        Me.vtauni.HeaderText = "Vta.Unitaria"
        Me.vtauni.Name = "vtauni"
        Me.vtauni.ReadOnly = True
        '
        'vtatot
        '
        Me.vtatot.DataPropertyName = "vtatot"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.BottomRight
        DataGridViewCellStyle4.Format = "N2"
        DataGridViewCellStyle4.NullValue = "0"
        Me.vtatot.DefaultCellStyle = DataGridViewCellStyle4
        Me.vtatot.HeaderText = "Vta. Total"
        Me.vtatot.Name = "vtatot"
        Me.vtatot.ReadOnly = True
        '
        'cliitem
        '
        Me.cliitem.DataPropertyName = "cliitem"
        Me.cliitem.HeaderText = "ItemCli"
        Me.cliitem.Name = "cliitem"
        Me.cliitem.ReadOnly = True
        Me.cliitem.Visible = False
        '
        'ele
        '
        Me.ele.HeaderText = ""
        Me.ele.Name = "ele"
        Me.ele.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ele.Text = "Elimina"
        Me.ele.ToolTipText = "Elimina"
        Me.ele.UseColumnTextForButtonValue = True
        Me.ele.Width = 50
        '
        'valfob
        '
        Me.valfob.DataPropertyName = "valfob"
        Me.valfob.HeaderText = "valfob"
        Me.valfob.Name = "valfob"
        Me.valfob.Visible = False
        '
        'valfle
        '
        Me.valfle.DataPropertyName = "valfle"
        Me.valfle.HeaderText = "valfle"
        Me.valfle.Name = "valfle"
        Me.valfle.ReadOnly = True
        Me.valfle.Visible = False
        '
        'valseg
        '
        Me.valseg.DataPropertyName = "valseg"
        Me.valseg.HeaderText = "valseg"
        Me.valseg.Name = "valseg"
        Me.valseg.ReadOnly = True
        Me.valseg.Visible = False
        '
        'bo
        '
        Me.bo.DataPropertyName = "bodega"
        Me.bo.HeaderText = "bo"
        Me.bo.Name = "bo"
        Me.bo.ReadOnly = True
        Me.bo.Visible = False
        '
        'iso
        '
        Me.iso.DataPropertyName = "iso"
        Me.iso.HeaderText = "iso"
        Me.iso.Name = "iso"
        Me.iso.ReadOnly = True
        Me.iso.Visible = False
        '
        'txtprecio
        '
        Me.txtprecio.Location = New System.Drawing.Point(20, 86)
        Me.txtprecio.Name = "txtprecio"
        Me.txtprecio.Size = New System.Drawing.Size(131, 20)
        Me.txtprecio.TabIndex = 67
        Me.txtprecio.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtprecio.Visible = False
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(17, 70)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(76, 13)
        Me.Label32.TabIndex = 68
        Me.Label32.Text = "Precio Unitario"
        Me.Label32.Visible = False
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Location = New System.Drawing.Point(1026, 469)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(22, 13)
        Me.Label43.TabIndex = 66
        Me.Label43.Text = "Iva"
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(894, 467)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(77, 13)
        Me.Label42.TabIndex = 65
        Me.Label42.Text = "Imp.Ley 18211"
        '
        'Txtiva
        '
        Me.Txtiva.Location = New System.Drawing.Point(1015, 483)
        Me.Txtiva.Name = "Txtiva"
        Me.Txtiva.Size = New System.Drawing.Size(125, 20)
        Me.Txtiva.TabIndex = 64
        Me.Txtiva.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txtley
        '
        Me.Txtley.Location = New System.Drawing.Point(884, 483)
        Me.Txtley.Name = "Txtley"
        Me.Txtley.Size = New System.Drawing.Size(125, 20)
        Me.Txtley.TabIndex = 63
        Me.Txtley.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Location = New System.Drawing.Point(1026, 428)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(62, 13)
        Me.Label41.TabIndex = 62
        Me.Label41.Text = "Total Venta"
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Location = New System.Drawing.Point(892, 428)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(46, 13)
        Me.Label40.TabIndex = 61
        Me.Label40.Text = "Total Cif"
        '
        'Txttotalcif
        '
        Me.Txttotalcif.Location = New System.Drawing.Point(884, 446)
        Me.Txttotalcif.Name = "Txttotalcif"
        Me.Txttotalcif.Size = New System.Drawing.Size(125, 20)
        Me.Txttotalcif.TabIndex = 60
        Me.Txttotalcif.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txttotal
        '
        Me.txttotal.Location = New System.Drawing.Point(1015, 446)
        Me.txttotal.Name = "txttotal"
        Me.txttotal.Size = New System.Drawing.Size(125, 20)
        Me.txttotal.TabIndex = 59
        Me.txttotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(707, 70)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(62, 13)
        Me.Label38.TabIndex = 51
        Me.Label38.Text = "Item Cliente"
        Me.Label38.Visible = False
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(552, 70)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(68, 13)
        Me.Label37.TabIndex = 50
        Me.Label37.Text = "Valor Seguro"
        Me.Label37.Visible = False
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(403, 70)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(57, 13)
        Me.Label36.TabIndex = 49
        Me.Label36.Text = "Valor Flete"
        Me.Label36.Visible = False
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(241, 70)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(52, 13)
        Me.Label34.TabIndex = 48
        Me.Label34.Text = "Valor Fob"
        Me.Label34.Visible = False
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(153, 70)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(71, 13)
        Me.Label33.TabIndex = 47
        Me.Label33.Text = "Unidades Set"
        Me.Label33.Visible = False
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(381, 20)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(79, 13)
        Me.Label28.TabIndex = 46
        Me.Label28.Text = "Unidad Medida"
        '
        'Txtitemcliente
        '
        Me.Txtitemcliente.Location = New System.Drawing.Point(710, 86)
        Me.Txtitemcliente.Name = "Txtitemcliente"
        Me.Txtitemcliente.Size = New System.Drawing.Size(131, 20)
        Me.Txtitemcliente.TabIndex = 3
        Me.Txtitemcliente.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Txtitemcliente.Visible = False
        '
        'Txtvalseguro
        '
        Me.Txtvalseguro.Enabled = False
        Me.Txtvalseguro.Location = New System.Drawing.Point(555, 86)
        Me.Txtvalseguro.Name = "Txtvalseguro"
        Me.Txtvalseguro.Size = New System.Drawing.Size(131, 20)
        Me.Txtvalseguro.TabIndex = 44
        Me.Txtvalseguro.Visible = False
        '
        'Txtvalflete
        '
        Me.Txtvalflete.Enabled = False
        Me.Txtvalflete.Location = New System.Drawing.Point(406, 86)
        Me.Txtvalflete.Name = "Txtvalflete"
        Me.Txtvalflete.Size = New System.Drawing.Size(131, 20)
        Me.Txtvalflete.TabIndex = 43
        Me.Txtvalflete.Visible = False
        '
        'Txtvalfob
        '
        Me.Txtvalfob.Enabled = False
        Me.Txtvalfob.Location = New System.Drawing.Point(231, 86)
        Me.Txtvalfob.Name = "Txtvalfob"
        Me.Txtvalfob.Size = New System.Drawing.Size(131, 20)
        Me.Txtvalfob.TabIndex = 42
        Me.Txtvalfob.Visible = False
        '
        'Txtuniset
        '
        Me.Txtuniset.Enabled = False
        Me.Txtuniset.Location = New System.Drawing.Point(153, 86)
        Me.Txtuniset.Name = "Txtuniset"
        Me.Txtuniset.Size = New System.Drawing.Size(74, 20)
        Me.Txtuniset.TabIndex = 41
        Me.Txtuniset.Visible = False
        '
        'TxtUnidad
        '
        Me.TxtUnidad.Enabled = False
        Me.TxtUnidad.Location = New System.Drawing.Point(384, 36)
        Me.TxtUnidad.Name = "TxtUnidad"
        Me.TxtUnidad.Size = New System.Drawing.Size(131, 20)
        Me.TxtUnidad.TabIndex = 40
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(228, 21)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(29, 13)
        Me.Label12.TabIndex = 37
        Me.Label12.Text = "Zeta"
        '
        'txtzeta
        '
        Me.txtzeta.Enabled = False
        Me.txtzeta.Location = New System.Drawing.Point(231, 36)
        Me.txtzeta.Name = "txtzeta"
        Me.txtzeta.ReadOnly = True
        Me.txtzeta.Size = New System.Drawing.Size(131, 20)
        Me.txtzeta.TabIndex = 36
        '
        'Txtdescripcion
        '
        Me.Txtdescripcion.Location = New System.Drawing.Point(19, 138)
        Me.Txtdescripcion.Name = "Txtdescripcion"
        Me.Txtdescripcion.ReadOnly = True
        Me.Txtdescripcion.Size = New System.Drawing.Size(822, 20)
        Me.Txtdescripcion.TabIndex = 33
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(17, 122)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(63, 13)
        Me.Label35.TabIndex = 32
        Me.Label35.Text = "Descripción"
        '
        'txtcif
        '
        Me.txtcif.Enabled = False
        Me.txtcif.Location = New System.Drawing.Point(708, 36)
        Me.txtcif.Name = "txtcif"
        Me.txtcif.ReadOnly = True
        Me.txtcif.Size = New System.Drawing.Size(131, 20)
        Me.txtcif.TabIndex = 29
        '
        'txtcant
        '
        Me.txtcant.Location = New System.Drawing.Point(542, 36)
        Me.txtcant.Name = "txtcant"
        Me.txtcant.Size = New System.Drawing.Size(131, 20)
        Me.txtcant.TabIndex = 1
        Me.txtcant.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(705, 20)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(58, 13)
        Me.Label31.TabIndex = 26
        Me.Label31.Text = "Cif Unitario"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(539, 20)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(49, 13)
        Me.Label30.TabIndex = 25
        Me.Label30.Text = "Cantidad"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(17, 21)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(86, 13)
        Me.Label29.TabIndex = 24
        Me.Label29.Text = "Código Producto"
        '
        'TxtCodigo
        '
        Me.TxtCodigo.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.TxtCodigo.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.TxtCodigo.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TxtCodigo.Location = New System.Drawing.Point(19, 36)
        Me.TxtCodigo.Name = "TxtCodigo"
        Me.TxtCodigo.Size = New System.Drawing.Size(131, 20)
        Me.TxtCodigo.TabIndex = 0
        '
        'btobuscaprod
        '
        Me.btobuscaprod.Image = My.Resources.Resources.VIEW03B
        Me.btobuscaprod.Location = New System.Drawing.Point(156, 36)
        Me.btobuscaprod.Name = "btobuscaprod"
        Me.btobuscaprod.Size = New System.Drawing.Size(34, 23)
        Me.btobuscaprod.TabIndex = 38
        Me.btobuscaprod.UseVisualStyleBackColor = True
        '
        'Btograbaitem
        '
        Me.Btograbaitem.Image = My.Resources.Resources.Floppy
        Me.Btograbaitem.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Btograbaitem.Location = New System.Drawing.Point(20, 446)
        Me.Btograbaitem.Name = "Btograbaitem"
        Me.Btograbaitem.Size = New System.Drawing.Size(91, 69)
        Me.Btograbaitem.TabIndex = 4
        Me.Btograbaitem.Text = "Grabar"
        Me.Btograbaitem.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Btograbaitem.UseVisualStyleBackColor = True
        '
        'frmDcSalidaModulo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1193, 568)
        Me.Controls.Add(Me.PaginaCabecera)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Name = "frmDcSalidaModulo"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Cambios de Ubicación"
        Me.PaginaCabecera.ResumeLayout(False)
        Me.TabPagina1.ResumeLayout(False)
        Me.TabPagina1.PerformLayout()
        Me.Panel14.ResumeLayout(False)
        Me.Panel14.PerformLayout()
        Me.Panel12.ResumeLayout(False)
        Me.Panel12.PerformLayout()
        Me.Panel11.ResumeLayout(False)
        Me.Panel11.PerformLayout()
        Me.Panel10.ResumeLayout(False)
        Me.Panel10.PerformLayout()
        Me.Panel9.ResumeLayout(False)
        Me.Panel9.PerformLayout()
        Me.Panel8.ResumeLayout(False)
        Me.Panel8.PerformLayout()
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.tbpagina2.ResumeLayout(False)
        Me.tbpagina2.PerformLayout()
        CType(Me.Datadetalle, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
End Namespace
