Namespace Renvalio
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmVentasDetalle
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
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmVentasDetalle))
        Me.TabPagina1 = New System.Windows.Forms.TabPage()
        Me.Btoeliminar = New System.Windows.Forms.Button()
        Me.Btograbar = New System.Windows.Forms.Button()
        Me.Datadetalle = New System.Windows.Forms.DataGridView()
        Me.btobuscaprod = New System.Windows.Forms.Button()
        Me.Pfinal = New System.Windows.Forms.DateTimePicker()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Pinicial = New System.Windows.Forms.DateTimePicker()
        Me.Btofirmar = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.BtoVisar = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.btosalir = New System.Windows.Forms.Button()
        Me.Txtfactura = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.Txtinformacion = New System.Windows.Forms.TextBox()
        Me.Cbomodedaventa = New System.Windows.Forms.ComboBox()
        Me.Labelglosa = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Txtglosa = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.CboMoneda = New System.Windows.Forms.ComboBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.DateFactura = New System.Windows.Forms.DateTimePicker()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Cborecintos = New System.Windows.Forms.ComboBox()
        Me.lbtitulo = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.cboProcedencias = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.TxtCantFacturas = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.TxtcantBoletas = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.PaginaCabecera = New System.Windows.Forms.TabControl()
        Me.IdenvioDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ItemDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CantidadDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ZetaDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BodegaDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ValorDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CEnvioDetalleBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TabPagina1.SuspendLayout()
        CType(Me.Datadetalle, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel8.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.PaginaCabecera.SuspendLayout()
        CType(Me.CEnvioDetalleBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TabPagina1
        '
        Me.TabPagina1.BackColor = System.Drawing.SystemColors.Info
        Me.TabPagina1.Controls.Add(Me.Btoeliminar)
        Me.TabPagina1.Controls.Add(Me.Btograbar)
        Me.TabPagina1.Controls.Add(Me.Datadetalle)
        Me.TabPagina1.Controls.Add(Me.btobuscaprod)
        Me.TabPagina1.Controls.Add(Me.Pfinal)
        Me.TabPagina1.Controls.Add(Me.Label4)
        Me.TabPagina1.Controls.Add(Me.Pinicial)
        Me.TabPagina1.Controls.Add(Me.Btofirmar)
        Me.TabPagina1.Controls.Add(Me.Label3)
        Me.TabPagina1.Controls.Add(Me.BtoVisar)
        Me.TabPagina1.Controls.Add(Me.Button3)
        Me.TabPagina1.Controls.Add(Me.btosalir)
        Me.TabPagina1.Controls.Add(Me.Txtfactura)
        Me.TabPagina1.Controls.Add(Me.Label1)
        Me.TabPagina1.Controls.Add(Me.Panel8)
        Me.TabPagina1.Controls.Add(Me.Panel7)
        Me.TabPagina1.Controls.Add(Me.Panel4)
        Me.TabPagina1.Controls.Add(Me.Panel2)
        Me.TabPagina1.Controls.Add(Me.Panel1)
        Me.TabPagina1.Location = New System.Drawing.Point(4, 22)
        Me.TabPagina1.Name = "TabPagina1"
        Me.TabPagina1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPagina1.Size = New System.Drawing.Size(884, 536)
        Me.TabPagina1.TabIndex = 0
        Me.TabPagina1.Text = "Cabezeta Documento"
        '
        'Btoeliminar
        '
        Me.Btoeliminar.Enabled = False
        Me.Btoeliminar.Image = My.Resources.Resources.Error3
        Me.Btoeliminar.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Btoeliminar.Location = New System.Drawing.Point(120, 472)
        Me.Btoeliminar.Name = "Btoeliminar"
        Me.Btoeliminar.Size = New System.Drawing.Size(91, 57)
        Me.Btoeliminar.TabIndex = 78
        Me.Btoeliminar.Text = "Eliminar"
        Me.Btoeliminar.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Btoeliminar.UseVisualStyleBackColor = True
        '
        'Btograbar
        '
        Me.Btograbar.Image = My.Resources.Resources.Floppy
        Me.Btograbar.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Btograbar.Location = New System.Drawing.Point(9, 472)
        Me.Btograbar.Name = "Btograbar"
        Me.Btograbar.Size = New System.Drawing.Size(91, 57)
        Me.Btograbar.TabIndex = 77
        Me.Btograbar.Text = "Grabar"
        Me.Btograbar.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Btograbar.UseVisualStyleBackColor = True
        '
        'Datadetalle
        '
        Me.Datadetalle.AllowUserToAddRows = False
        Me.Datadetalle.AllowUserToDeleteRows = False
        Me.Datadetalle.AutoGenerateColumns = False
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Datadetalle.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.Datadetalle.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Datadetalle.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IdenvioDataGridViewTextBoxColumn, Me.ItemDataGridViewTextBoxColumn, Me.CantidadDataGridViewTextBoxColumn, Me.ZetaDataGridViewTextBoxColumn, Me.BodegaDataGridViewTextBoxColumn, Me.ValorDataGridViewTextBoxColumn})
        Me.Datadetalle.DataSource = Me.CEnvioDetalleBindingSource
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Datadetalle.DefaultCellStyle = DataGridViewCellStyle2
        Me.Datadetalle.Location = New System.Drawing.Point(9, 193)
        Me.Datadetalle.Name = "Datadetalle"
        Me.Datadetalle.ReadOnly = True
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Datadetalle.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.Datadetalle.Size = New System.Drawing.Size(869, 273)
        Me.Datadetalle.TabIndex = 76
        '
        'btobuscaprod
        '
        Me.btobuscaprod.Enabled = False
        Me.btobuscaprod.Image = My.Resources.Resources.VIEW03B
        Me.btobuscaprod.ImageAlign = System.Drawing.ContentAlignment.TopRight
        Me.btobuscaprod.Location = New System.Drawing.Point(490, 58)
        Me.btobuscaprod.Name = "btobuscaprod"
        Me.btobuscaprod.Size = New System.Drawing.Size(112, 39)
        Me.btobuscaprod.TabIndex = 71
        Me.btobuscaprod.Text = "Buscar"
        Me.btobuscaprod.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btobuscaprod.UseVisualStyleBackColor = True
        '
        'Pfinal
        '
        Me.Pfinal.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.Pfinal.Location = New System.Drawing.Point(338, 73)
        Me.Pfinal.Name = "Pfinal"
        Me.Pfinal.Size = New System.Drawing.Size(146, 20)
        Me.Pfinal.TabIndex = 73
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(335, 59)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(68, 13)
        Me.Label4.TabIndex = 75
        Me.Label4.Text = "Periodo Final"
        '
        'Pinicial
        '
        Me.Pinicial.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.Pinicial.Location = New System.Drawing.Point(184, 73)
        Me.Pinicial.Name = "Pinicial"
        Me.Pinicial.Size = New System.Drawing.Size(146, 20)
        Me.Pinicial.TabIndex = 72
        '
        'Btofirmar
        '
        Me.Btofirmar.Enabled = False
        Me.Btofirmar.Image = My.Resources.Resources.ifirma
        Me.Btofirmar.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Btofirmar.Location = New System.Drawing.Point(617, 474)
        Me.Btofirmar.Name = "Btofirmar"
        Me.Btofirmar.Size = New System.Drawing.Size(90, 56)
        Me.Btofirmar.TabIndex = 21
        Me.Btofirmar.Text = "Enviar Firmado a SVE"
        Me.Btofirmar.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Btofirmar.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(200, 59)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(73, 13)
        Me.Label3.TabIndex = 74
        Me.Label3.Text = "Periodo Inicial"
        '
        'BtoVisar
        '
        Me.BtoVisar.Enabled = False
        Me.BtoVisar.Image = My.Resources.Resources.sve2
        Me.BtoVisar.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.BtoVisar.Location = New System.Drawing.Point(499, 473)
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
        Me.btosalir.Location = New System.Drawing.Point(771, 472)
        Me.btosalir.Name = "btosalir"
        Me.btosalir.Size = New System.Drawing.Size(91, 58)
        Me.btosalir.TabIndex = 8
        Me.btosalir.Text = "Salir"
        Me.btosalir.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btosalir.UseVisualStyleBackColor = True
        '
        'Txtfactura
        '
        Me.Txtfactura.Location = New System.Drawing.Point(7, 26)
        Me.Txtfactura.Name = "Txtfactura"
        Me.Txtfactura.Size = New System.Drawing.Size(107, 20)
        Me.Txtfactura.TabIndex = 1
        Me.Txtfactura.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(5, 7)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(55, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "N° Interno"
        '
        'Panel8
        '
        Me.Panel8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel8.Controls.Add(Me.Txtinformacion)
        Me.Panel8.Controls.Add(Me.Cbomodedaventa)
        Me.Panel8.Controls.Add(Me.Labelglosa)
        Me.Panel8.Controls.Add(Me.Label8)
        Me.Panel8.Controls.Add(Me.Txtglosa)
        Me.Panel8.Controls.Add(Me.Label11)
        Me.Panel8.Controls.Add(Me.CboMoneda)
        Me.Panel8.Controls.Add(Me.Label15)
        Me.Panel8.Location = New System.Drawing.Point(0, 100)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(884, 76)
        Me.Panel8.TabIndex = 4
        '
        'Txtinformacion
        '
        Me.Txtinformacion.Location = New System.Drawing.Point(486, 33)
        Me.Txtinformacion.Name = "Txtinformacion"
        Me.Txtinformacion.Size = New System.Drawing.Size(391, 20)
        Me.Txtinformacion.TabIndex = 0
        '
        'Cbomodedaventa
        '
        Me.Cbomodedaventa.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cbomodedaventa.FormattingEnabled = True
        Me.Cbomodedaventa.Location = New System.Drawing.Point(119, 40)
        Me.Cbomodedaventa.Name = "Cbomodedaventa"
        Me.Cbomodedaventa.Size = New System.Drawing.Size(168, 21)
        Me.Cbomodedaventa.TabIndex = 4
        '
        'Labelglosa
        '
        Me.Labelglosa.AutoSize = True
        Me.Labelglosa.Location = New System.Drawing.Point(368, 36)
        Me.Labelglosa.Name = "Labelglosa"
        Me.Labelglosa.Size = New System.Drawing.Size(108, 13)
        Me.Labelglosa.TabIndex = 19
        Me.Labelglosa.Text = "Informacion Adicional"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(368, 6)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(34, 13)
        Me.Label8.TabIndex = 1
        Me.Label8.Text = "Glosa"
        '
        'Txtglosa
        '
        Me.Txtglosa.Location = New System.Drawing.Point(486, 6)
        Me.Txtglosa.MaxLength = 50
        Me.Txtglosa.Name = "Txtglosa"
        Me.Txtglosa.Size = New System.Drawing.Size(391, 20)
        Me.Txtglosa.TabIndex = 18
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(5, 44)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(82, 13)
        Me.Label11.TabIndex = 3
        Me.Label11.Text = "Moneda Ventas"
        '
        'CboMoneda
        '
        Me.CboMoneda.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CboMoneda.FormattingEnabled = True
        Me.CboMoneda.Location = New System.Drawing.Point(119, 8)
        Me.CboMoneda.Name = "CboMoneda"
        Me.CboMoneda.Size = New System.Drawing.Size(168, 21)
        Me.CboMoneda.TabIndex = 0
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(4, 8)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(80, 13)
        Me.Label15.TabIndex = 2
        Me.Label15.Text = "Moneda Origen"
        '
        'Panel7
        '
        Me.Panel7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel7.Controls.Add(Me.DateFactura)
        Me.Panel7.Controls.Add(Me.Label7)
        Me.Panel7.Location = New System.Drawing.Point(2, 54)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(159, 47)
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
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.SystemColors.Info
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel4.Controls.Add(Me.Cborecintos)
        Me.Panel4.Controls.Add(Me.lbtitulo)
        Me.Panel4.Controls.Add(Me.Label5)
        Me.Panel4.Location = New System.Drawing.Point(160, 0)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(458, 56)
        Me.Panel4.TabIndex = 0
        '
        'Cborecintos
        '
        Me.Cborecintos.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cborecintos.FormattingEnabled = True
        Me.Cborecintos.Location = New System.Drawing.Point(33, 25)
        Me.Cborecintos.Name = "Cborecintos"
        Me.Cborecintos.Size = New System.Drawing.Size(408, 21)
        Me.Cborecintos.TabIndex = 14
        '
        'lbtitulo
        '
        Me.lbtitulo.AutoSize = True
        Me.lbtitulo.Location = New System.Drawing.Point(41, 25)
        Me.lbtitulo.Name = "lbtitulo"
        Me.lbtitulo.Size = New System.Drawing.Size(0, 13)
        Me.lbtitulo.TabIndex = 0
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(30, 6)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(138, 13)
        Me.Label5.TabIndex = 1
        Me.Label5.Text = "Seleccione Bodega Módulo"
        '
        'Panel2
        '
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.cboProcedencias)
        Me.Panel2.Controls.Add(Me.Label2)
        Me.Panel2.Location = New System.Drawing.Point(617, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(271, 56)
        Me.Panel2.TabIndex = 0
        '
        'cboProcedencias
        '
        Me.cboProcedencias.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboProcedencias.FormattingEnabled = True
        Me.cboProcedencias.Location = New System.Drawing.Point(8, 26)
        Me.cboProcedencias.Name = "cboProcedencias"
        Me.cboProcedencias.Size = New System.Drawing.Size(236, 21)
        Me.cboProcedencias.TabIndex = 0
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(3, 6)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(128, 13)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Procedencia Mercaderias"
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.TxtCantFacturas)
        Me.Panel1.Controls.Add(Me.Label12)
        Me.Panel1.Controls.Add(Me.TxtcantBoletas)
        Me.Panel1.Controls.Add(Me.Label14)
        Me.Panel1.Location = New System.Drawing.Point(617, 54)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(271, 47)
        Me.Panel1.TabIndex = 1
        '
        'TxtCantFacturas
        '
        Me.TxtCantFacturas.Location = New System.Drawing.Point(144, 21)
        Me.TxtCantFacturas.Name = "TxtCantFacturas"
        Me.TxtCantFacturas.Size = New System.Drawing.Size(100, 20)
        Me.TxtCantFacturas.TabIndex = 77
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(141, 4)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(93, 13)
        Me.Label12.TabIndex = 76
        Me.Label12.Text = "Cantidad Facturas"
        '
        'TxtcantBoletas
        '
        Me.TxtcantBoletas.Location = New System.Drawing.Point(8, 22)
        Me.TxtcantBoletas.Name = "TxtcantBoletas"
        Me.TxtcantBoletas.Size = New System.Drawing.Size(100, 20)
        Me.TxtcantBoletas.TabIndex = 75
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(5, 4)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(87, 13)
        Me.Label14.TabIndex = 74
        Me.Label14.Text = "Cantidad Boletas"
        '
        'PaginaCabecera
        '
        Me.PaginaCabecera.Controls.Add(Me.TabPagina1)
        Me.PaginaCabecera.Location = New System.Drawing.Point(12, 3)
        Me.PaginaCabecera.Name = "PaginaCabecera"
        Me.PaginaCabecera.SelectedIndex = 0
        Me.PaginaCabecera.Size = New System.Drawing.Size(892, 562)
        Me.PaginaCabecera.TabIndex = 1
        '
        'IdenvioDataGridViewTextBoxColumn
        '
        Me.IdenvioDataGridViewTextBoxColumn.DataPropertyName = "idenvio"
        Me.IdenvioDataGridViewTextBoxColumn.HeaderText = "idenvio"
        Me.IdenvioDataGridViewTextBoxColumn.Name = "IdenvioDataGridViewTextBoxColumn"
        Me.IdenvioDataGridViewTextBoxColumn.ReadOnly = True
        Me.IdenvioDataGridViewTextBoxColumn.Visible = False
        '
        'ItemDataGridViewTextBoxColumn
        '
        Me.ItemDataGridViewTextBoxColumn.DataPropertyName = "item"
        DataGridViewCellStyle4.Format = "N0"
        DataGridViewCellStyle4.NullValue = Nothing
        Me.ItemDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle4
        Me.ItemDataGridViewTextBoxColumn.HeaderText = "N° Item"
        Me.ItemDataGridViewTextBoxColumn.Name = "ItemDataGridViewTextBoxColumn"
        Me.ItemDataGridViewTextBoxColumn.ReadOnly = True
        '
        'CantidadDataGridViewTextBoxColumn
        '
        Me.CantidadDataGridViewTextBoxColumn.DataPropertyName = "cantidad"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopRight
        Me.CantidadDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle5
        Me.CantidadDataGridViewTextBoxColumn.HeaderText = "Cantidad"
        Me.CantidadDataGridViewTextBoxColumn.Name = "CantidadDataGridViewTextBoxColumn"
        Me.CantidadDataGridViewTextBoxColumn.ReadOnly = True
        '
        'ZetaDataGridViewTextBoxColumn
        '
        Me.ZetaDataGridViewTextBoxColumn.DataPropertyName = "zeta"
        Me.ZetaDataGridViewTextBoxColumn.HeaderText = "Zeta"
        Me.ZetaDataGridViewTextBoxColumn.Name = "ZetaDataGridViewTextBoxColumn"
        Me.ZetaDataGridViewTextBoxColumn.ReadOnly = True
        Me.ZetaDataGridViewTextBoxColumn.Width = 120
        '
        'BodegaDataGridViewTextBoxColumn
        '
        Me.BodegaDataGridViewTextBoxColumn.DataPropertyName = "bodega"
        Me.BodegaDataGridViewTextBoxColumn.HeaderText = "Bodega"
        Me.BodegaDataGridViewTextBoxColumn.Name = "BodegaDataGridViewTextBoxColumn"
        Me.BodegaDataGridViewTextBoxColumn.ReadOnly = True
        '
        'ValorDataGridViewTextBoxColumn
        '
        Me.ValorDataGridViewTextBoxColumn.DataPropertyName = "valor"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopRight
        DataGridViewCellStyle6.Format = "N0"
        DataGridViewCellStyle6.NullValue = Nothing
        Me.ValorDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle6
        Me.ValorDataGridViewTextBoxColumn.HeaderText = "Valor Vta."
        Me.ValorDataGridViewTextBoxColumn.Name = "ValorDataGridViewTextBoxColumn"
        Me.ValorDataGridViewTextBoxColumn.ReadOnly = True
        '
        'CEnvioDetalleBindingSource
        '
        Me.CEnvioDetalleBindingSource.DataSource = GetType(Renvalio.CEnvioDetalle)
        '
        'frmVentasDetalle
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(906, 567)
        Me.Controls.Add(Me.PaginaCabecera)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmVentasDetalle"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Ventas al Detalle"
        Me.TabPagina1.ResumeLayout(False)
        Me.TabPagina1.PerformLayout()
        CType(Me.Datadetalle, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel8.ResumeLayout(False)
        Me.Panel8.PerformLayout()
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.PaginaCabecera.ResumeLayout(False)
        CType(Me.CEnvioDetalleBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TabPagina1 As System.Windows.Forms.TabPage
    Friend WithEvents Btoeliminar As System.Windows.Forms.Button
    Friend WithEvents Btograbar As System.Windows.Forms.Button
    Friend WithEvents Datadetalle As System.Windows.Forms.DataGridView
    Friend WithEvents btobuscaprod As System.Windows.Forms.Button
    Friend WithEvents Pfinal As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Pinicial As System.Windows.Forms.DateTimePicker
    Friend WithEvents Btofirmar As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents BtoVisar As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents btosalir As System.Windows.Forms.Button
    Friend WithEvents Txtfactura As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents Txtinformacion As System.Windows.Forms.TextBox
    Friend WithEvents Cbomodedaventa As System.Windows.Forms.ComboBox
    Friend WithEvents Labelglosa As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Txtglosa As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents CboMoneda As System.Windows.Forms.ComboBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents DateFactura As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents lbtitulo As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents cboProcedencias As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents TxtCantFacturas As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents TxtcantBoletas As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents PaginaCabecera As System.Windows.Forms.TabControl
    Friend WithEvents CEnvioDetalleBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Cborecintos As System.Windows.Forms.ComboBox
    Friend WithEvents IdenvioDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ItemDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CantidadDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ZetaDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BodegaDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ValorDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
End Namespace
