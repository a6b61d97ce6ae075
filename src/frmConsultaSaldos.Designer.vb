Namespace Renvalio
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmConsultaSaldos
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
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmConsultaSaldos))
        Me.CboDestino = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Txtcodigo = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.btobuscaprod = New System.Windows.Forms.Button()
        Me.btosalir = New System.Windows.Forms.Button()
        Me.Datasaldos = New System.Windows.Forms.DataGridView()
        Me.Zeta = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cifuni = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.costo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Saldoini = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Saldodoc = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Saldofis = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.totcif = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.totcos = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.nrovis = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.tipdoc = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.codigo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.pag1 = New System.Windows.Forms.TabPage()
        Me.txtSaldos = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.txtmodelo = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.CboMarcas = New System.Windows.Forms.ComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.cbomarca = New System.Windows.Forms.ComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Cbofamilia = New System.Windows.Forms.ComboBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.cbounmedida = New System.Windows.Forms.ComboBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Txtdescripcion = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.RTxtEspecificaciones = New System.Windows.Forms.RichTextBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.RTxtcaracteristicas = New System.Windows.Forms.RichTextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.RtxtDescripcion = New System.Windows.Forms.RichTextBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.pag2 = New System.Windows.Forms.TabPage()
        Me.pag3 = New System.Windows.Forms.TabPage()
        Me.DataPendientes = New System.Windows.Forms.DataGridView()
        Me.numint = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.item = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cliente = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cantidad = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.pag4 = New System.Windows.Forms.TabPage()
        Me.Datadetalle = New System.Windows.Forms.DataGridView()
        Me.fecha = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.tipo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.folio = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.nitem = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.documento = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.nombreCli = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cos = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cod = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.can = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Sal = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.disponible = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BindingDetalle = New System.Windows.Forms.BindingSource(Me.components)
        Me.pag5 = New System.Windows.Forms.TabPage()
        Me.Cboubicaciones = New System.Windows.Forms.ComboBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.RdModelo = New System.Windows.Forms.RadioButton()
        Me.Rbnombre = New System.Windows.Forms.RadioButton()
        Me.Rbpartida = New System.Windows.Forms.RadioButton()
        Me.Txtbuscar = New System.Windows.Forms.TextBox()
        Me.Dgvpartidas = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.zeta1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.stock = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.descrip = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.marca = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.modelo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.precio = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Cif = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Costo1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Button1 = New System.Windows.Forms.Button()
        CType(Me.Datasaldos, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.pag1.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pag2.SuspendLayout()
        Me.pag3.SuspendLayout()
        CType(Me.DataPendientes, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pag4.SuspendLayout()
        CType(Me.Datadetalle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingDetalle, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pag5.SuspendLayout()
        CType(Me.Dgvpartidas, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'CboDestino
        '
        Me.CboDestino.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CboDestino.FormattingEnabled = True
        Me.CboDestino.Location = New System.Drawing.Point(164, 15)
        Me.CboDestino.Name = "CboDestino"
        Me.CboDestino.Size = New System.Drawing.Size(318, 21)
        Me.CboDestino.TabIndex = 5
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(44, 18)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(95, 13)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "Ubicación Bodega"
        '
        'Txtcodigo
        '
        Me.Txtcodigo.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.Txtcodigo.Location = New System.Drawing.Point(164, 50)
        Me.Txtcodigo.Name = "Txtcodigo"
        Me.Txtcodigo.Size = New System.Drawing.Size(177, 20)
        Me.Txtcodigo.TabIndex = 7
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(44, 53)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(40, 13)
        Me.Label2.TabIndex = 8
        Me.Label2.Text = "Código"
        '
        'btobuscaprod
        '
        Me.btobuscaprod.Image = My.Resources.Resources.VIEW03B
        Me.btobuscaprod.Location = New System.Drawing.Point(347, 50)
        Me.btobuscaprod.Name = "btobuscaprod"
        Me.btobuscaprod.Size = New System.Drawing.Size(34, 23)
        Me.btobuscaprod.TabIndex = 39
        Me.btobuscaprod.UseVisualStyleBackColor = True
        '
        'btosalir
        '
        Me.btosalir.Image = My.Resources.Resources.SALIDA
        Me.btosalir.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btosalir.Location = New System.Drawing.Point(887, 486)
        Me.btosalir.Name = "btosalir"
        Me.btosalir.Size = New System.Drawing.Size(91, 58)
        Me.btosalir.TabIndex = 40
        Me.btosalir.Text = "Salir"
        Me.btosalir.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btosalir.UseVisualStyleBackColor = True
        '
        'Datasaldos
        '
        Me.Datasaldos.AllowUserToAddRows = False
        Me.Datasaldos.AllowUserToDeleteRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Datasaldos.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.Datasaldos.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Datasaldos.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Zeta, Me.cifuni, Me.costo, Me.Saldoini, Me.Saldodoc, Me.Saldofis, Me.totcif, Me.totcos, Me.nrovis, Me.tipdoc, Me.codigo})
        Me.Datasaldos.Location = New System.Drawing.Point(22, 33)
        Me.Datasaldos.Name = "Datasaldos"
        Me.Datasaldos.ReadOnly = True
        Me.Datasaldos.Size = New System.Drawing.Size(912, 394)
        Me.Datasaldos.TabIndex = 41
        '
        'Zeta
        '
        Me.Zeta.DataPropertyName = "zeta"
        Me.Zeta.HeaderText = "Zeta"
        Me.Zeta.Name = "Zeta"
        Me.Zeta.ReadOnly = True
        Me.Zeta.Width = 150
        '
        'cifuni
        '
        Me.cifuni.DataPropertyName = "cifuni"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.BottomRight
        DataGridViewCellStyle2.Format = "N4"
        DataGridViewCellStyle2.NullValue = Nothing
        Me.cifuni.DefaultCellStyle = DataGridViewCellStyle2
        Me.cifuni.HeaderText = "Cif Uni"
        Me.cifuni.Name = "cifuni"
        Me.cifuni.ReadOnly = True
        '
        'costo
        '
        Me.costo.DataPropertyName = "costo"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.BottomRight
        DataGridViewCellStyle3.Format = "N2"
        DataGridViewCellStyle3.NullValue = Nothing
        Me.costo.DefaultCellStyle = DataGridViewCellStyle3
        Me.costo.HeaderText = "Costo"
        Me.costo.Name = "costo"
        Me.costo.ReadOnly = True
        '
        'Saldoini
        '
        Me.Saldoini.DataPropertyName = "Saldoini"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.BottomRight
        DataGridViewCellStyle4.Format = "N2"
        DataGridViewCellStyle4.NullValue = Nothing
        Me.Saldoini.DefaultCellStyle = DataGridViewCellStyle4
        Me.Saldoini.HeaderText = "Saldo Ini."
        Me.Saldoini.Name = "Saldoini"
        Me.Saldoini.ReadOnly = True
        '
        'Saldodoc
        '
        Me.Saldodoc.DataPropertyName = "Saldodoc"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.BottomRight
        DataGridViewCellStyle5.Format = "N2"
        DataGridViewCellStyle5.NullValue = Nothing
        Me.Saldodoc.DefaultCellStyle = DataGridViewCellStyle5
        Me.Saldodoc.HeaderText = "Saldo Doc"
        Me.Saldodoc.Name = "Saldodoc"
        Me.Saldodoc.ReadOnly = True
        '
        'Saldofis
        '
        Me.Saldofis.DataPropertyName = "Saldofis"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.BottomRight
        DataGridViewCellStyle6.Format = "N2"
        DataGridViewCellStyle6.NullValue = Nothing
        Me.Saldofis.DefaultCellStyle = DataGridViewCellStyle6
        Me.Saldofis.HeaderText = "Saldo Fisico"
        Me.Saldofis.Name = "Saldofis"
        Me.Saldofis.ReadOnly = True
        '
        'totcif
        '
        Me.totcif.DataPropertyName = "totcif"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.BottomRight
        DataGridViewCellStyle7.Format = "N2"
        DataGridViewCellStyle7.NullValue = Nothing
        Me.totcif.DefaultCellStyle = DataGridViewCellStyle7
        Me.totcif.HeaderText = "Total Cif"
        Me.totcif.Name = "totcif"
        Me.totcif.ReadOnly = True
        '
        'totcos
        '
        Me.totcos.DataPropertyName = "totcos"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.BottomRight
        DataGridViewCellStyle8.Format = "N2"
        DataGridViewCellStyle8.NullValue = Nothing
        Me.totcos.DefaultCellStyle = DataGridViewCellStyle8
        Me.totcos.HeaderText = "Total Costo"
        Me.totcos.Name = "totcos"
        Me.totcos.ReadOnly = True
        '
        'nrovis
        '
        Me.nrovis.DataPropertyName = "nrovis"
        Me.nrovis.HeaderText = "nrovis"
        Me.nrovis.Name = "nrovis"
        Me.nrovis.ReadOnly = True
        Me.nrovis.Visible = False
        '
        'tipdoc
        '
        Me.tipdoc.DataPropertyName = "tipdoc"
        Me.tipdoc.HeaderText = "tipdoc"
        Me.tipdoc.Name = "tipdoc"
        Me.tipdoc.ReadOnly = True
        Me.tipdoc.Visible = False
        '
        'codigo
        '
        Me.codigo.DataPropertyName = "codigo"
        Me.codigo.HeaderText = "codigo"
        Me.codigo.Name = "codigo"
        Me.codigo.ReadOnly = True
        Me.codigo.Visible = False
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.pag1)
        Me.TabControl1.Controls.Add(Me.pag2)
        Me.TabControl1.Controls.Add(Me.pag3)
        Me.TabControl1.Controls.Add(Me.pag4)
        Me.TabControl1.Controls.Add(Me.pag5)
        Me.TabControl1.Location = New System.Drawing.Point(12, 12)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(1102, 459)
        Me.TabControl1.TabIndex = 44
        '
        'pag1
        '
        Me.pag1.BackColor = System.Drawing.Color.Beige
        Me.pag1.Controls.Add(Me.txtSaldos)
        Me.pag1.Controls.Add(Me.Label7)
        Me.pag1.Controls.Add(Me.Label15)
        Me.pag1.Controls.Add(Me.txtmodelo)
        Me.pag1.Controls.Add(Me.Label16)
        Me.pag1.Controls.Add(Me.CboMarcas)
        Me.pag1.Controls.Add(Me.Label3)
        Me.pag1.Controls.Add(Me.cbomarca)
        Me.pag1.Controls.Add(Me.Label4)
        Me.pag1.Controls.Add(Me.Cbofamilia)
        Me.pag1.Controls.Add(Me.Label6)
        Me.pag1.Controls.Add(Me.cbounmedida)
        Me.pag1.Controls.Add(Me.Label5)
        Me.pag1.Controls.Add(Me.Txtdescripcion)
        Me.pag1.Controls.Add(Me.Label21)
        Me.pag1.Controls.Add(Me.RTxtEspecificaciones)
        Me.pag1.Controls.Add(Me.Label20)
        Me.pag1.Controls.Add(Me.RTxtcaracteristicas)
        Me.pag1.Controls.Add(Me.Label19)
        Me.pag1.Controls.Add(Me.RtxtDescripcion)
        Me.pag1.Controls.Add(Me.GroupBox3)
        Me.pag1.Controls.Add(Me.CboDestino)
        Me.pag1.Controls.Add(Me.Label1)
        Me.pag1.Controls.Add(Me.Txtcodigo)
        Me.pag1.Controls.Add(Me.btobuscaprod)
        Me.pag1.Controls.Add(Me.Label2)
        Me.pag1.Location = New System.Drawing.Point(4, 22)
        Me.pag1.Name = "pag1"
        Me.pag1.Padding = New System.Windows.Forms.Padding(3)
        Me.pag1.Size = New System.Drawing.Size(1094, 433)
        Me.pag1.TabIndex = 0
        Me.pag1.Text = "Consulta General"
        '
        'txtSaldos
        '
        Me.txtSaldos.AutoCompleteCustomSource.AddRange(New String() {"mod1", "mod2", "mod3"})
        Me.txtSaldos.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.txtSaldos.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.txtSaldos.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtSaldos.ForeColor = System.Drawing.Color.Red
        Me.txtSaldos.Location = New System.Drawing.Point(47, 185)
        Me.txtSaldos.Name = "txtSaldos"
        Me.txtSaldos.ReadOnly = True
        Me.txtSaldos.Size = New System.Drawing.Size(113, 20)
        Me.txtSaldos.TabIndex = 62
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(44, 169)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(34, 13)
        Me.Label7.TabIndex = 61
        Me.Label7.Text = "Saldo"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(273, 119)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(42, 13)
        Me.Label15.TabIndex = 60
        Me.Label15.Text = "Modelo"
        '
        'txtmodelo
        '
        Me.txtmodelo.AutoCompleteCustomSource.AddRange(New String() {"mod1", "mod2", "mod3"})
        Me.txtmodelo.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.txtmodelo.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.txtmodelo.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtmodelo.Enabled = False
        Me.txtmodelo.Location = New System.Drawing.Point(276, 136)
        Me.txtmodelo.Name = "txtmodelo"
        Me.txtmodelo.Size = New System.Drawing.Size(113, 20)
        Me.txtmodelo.TabIndex = 54
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(144, 119)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(37, 13)
        Me.Label16.TabIndex = 59
        Me.Label16.Text = "Marca"
        '
        'CboMarcas
        '
        Me.CboMarcas.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CboMarcas.Enabled = False
        Me.CboMarcas.FormattingEnabled = True
        Me.CboMarcas.Location = New System.Drawing.Point(144, 135)
        Me.CboMarcas.Name = "CboMarcas"
        Me.CboMarcas.Size = New System.Drawing.Size(126, 21)
        Me.CboMarcas.TabIndex = 52
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(44, 119)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(94, 13)
        Me.Label3.TabIndex = 51
        Me.Label3.Text = "Unidad de Medida"
        '
        'cbomarca
        '
        Me.cbomarca.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbomarca.Enabled = False
        Me.cbomarca.FormattingEnabled = True
        Me.cbomarca.Location = New System.Drawing.Point(395, 136)
        Me.cbomarca.Name = "cbomarca"
        Me.cbomarca.Size = New System.Drawing.Size(133, 21)
        Me.cbomarca.TabIndex = 56
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(392, 119)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(54, 13)
        Me.Label4.TabIndex = 53
        Me.Label4.Text = "Categoría"
        '
        'Cbofamilia
        '
        Me.Cbofamilia.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cbofamilia.Enabled = False
        Me.Cbofamilia.FormattingEnabled = True
        Me.Cbofamilia.Location = New System.Drawing.Point(534, 135)
        Me.Cbofamilia.Name = "Cbofamilia"
        Me.Cbofamilia.Size = New System.Drawing.Size(155, 21)
        Me.Cbofamilia.TabIndex = 57
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(531, 119)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(76, 13)
        Me.Label6.TabIndex = 55
        Me.Label6.Text = "Sub-Categoría"
        '
        'cbounmedida
        '
        Me.cbounmedida.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbounmedida.Enabled = False
        Me.cbounmedida.FormattingEnabled = True
        Me.cbounmedida.Location = New System.Drawing.Point(47, 135)
        Me.cbounmedida.Name = "cbounmedida"
        Me.cbounmedida.Size = New System.Drawing.Size(91, 21)
        Me.cbounmedida.TabIndex = 49
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(44, 86)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(103, 13)
        Me.Label5.TabIndex = 48
        Me.Label5.Text = "Descripción General"
        '
        'Txtdescripcion
        '
        Me.Txtdescripcion.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.Txtdescripcion.Enabled = False
        Me.Txtdescripcion.Location = New System.Drawing.Point(164, 83)
        Me.Txtdescripcion.MaxLength = 80
        Me.Txtdescripcion.Name = "Txtdescripcion"
        Me.Txtdescripcion.Size = New System.Drawing.Size(525, 20)
        Me.Txtdescripcion.TabIndex = 47
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(675, 252)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(134, 13)
        Me.Label21.TabIndex = 46
        Me.Label21.Text = "Especificaciones Técnicas"
        '
        'RTxtEspecificaciones
        '
        Me.RTxtEspecificaciones.Location = New System.Drawing.Point(637, 274)
        Me.RTxtEspecificaciones.Name = "RTxtEspecificaciones"
        Me.RTxtEspecificaciones.ReadOnly = True
        Me.RTxtEspecificaciones.Size = New System.Drawing.Size(315, 166)
        Me.RTxtEspecificaciones.TabIndex = 44
        Me.RTxtEspecificaciones.Text = ""
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(342, 252)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(78, 13)
        Me.Label20.TabIndex = 45
        Me.Label20.Text = "Características"
        '
        'RTxtcaracteristicas
        '
        Me.RTxtcaracteristicas.Location = New System.Drawing.Point(329, 274)
        Me.RTxtcaracteristicas.Name = "RTxtcaracteristicas"
        Me.RTxtcaracteristicas.ReadOnly = True
        Me.RTxtcaracteristicas.Size = New System.Drawing.Size(302, 168)
        Me.RTxtcaracteristicas.TabIndex = 43
        Me.RTxtcaracteristicas.Text = ""
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(22, 252)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(66, 13)
        Me.Label19.TabIndex = 41
        Me.Label19.Text = "Descripción "
        '
        'RtxtDescripcion
        '
        Me.RtxtDescripcion.Location = New System.Drawing.Point(15, 274)
        Me.RtxtDescripcion.Name = "RtxtDescripcion"
        Me.RtxtDescripcion.ReadOnly = True
        Me.RtxtDescripcion.Size = New System.Drawing.Size(308, 166)
        Me.RtxtDescripcion.TabIndex = 42
        Me.RtxtDescripcion.Text = ""
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.PictureBox1)
        Me.GroupBox3.Location = New System.Drawing.Point(695, 3)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(261, 245)
        Me.GroupBox3.TabIndex = 40
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Imagen Producto"
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New System.Drawing.Point(19, 19)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(226, 220)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 26
        Me.PictureBox1.TabStop = False
        '
        'pag2
        '
        Me.pag2.BackColor = System.Drawing.Color.Beige
        Me.pag2.Controls.Add(Me.Datasaldos)
        Me.pag2.Location = New System.Drawing.Point(4, 22)
        Me.pag2.Name = "pag2"
        Me.pag2.Padding = New System.Windows.Forms.Padding(3)
        Me.pag2.Size = New System.Drawing.Size(1094, 433)
        Me.pag2.TabIndex = 1
        Me.pag2.Text = "Detalle"
        '
        'pag3
        '
        Me.pag3.BackColor = System.Drawing.Color.Beige
        Me.pag3.Controls.Add(Me.DataPendientes)
        Me.pag3.Location = New System.Drawing.Point(4, 22)
        Me.pag3.Name = "pag3"
        Me.pag3.Padding = New System.Windows.Forms.Padding(3)
        Me.pag3.Size = New System.Drawing.Size(1094, 433)
        Me.pag3.TabIndex = 2
        Me.pag3.Text = "Pendientes Facturación"
        '
        'DataPendientes
        '
        Me.DataPendientes.AllowUserToAddRows = False
        Me.DataPendientes.AllowUserToDeleteRows = False
        DataGridViewCellStyle9.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DataPendientes.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle9
        Me.DataPendientes.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataPendientes.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.numint, Me.item, Me.cliente, Me.cantidad})
        Me.DataPendientes.Location = New System.Drawing.Point(37, 41)
        Me.DataPendientes.Name = "DataPendientes"
        Me.DataPendientes.ReadOnly = True
        Me.DataPendientes.Size = New System.Drawing.Size(855, 386)
        Me.DataPendientes.TabIndex = 0
        '
        'numint
        '
        Me.numint.DataPropertyName = "numint"
        Me.numint.HeaderText = "N° Auxiliar"
        Me.numint.Name = "numint"
        Me.numint.ReadOnly = True
        '
        'item
        '
        Me.item.DataPropertyName = "numite"
        Me.item.HeaderText = "Item"
        Me.item.Name = "item"
        Me.item.ReadOnly = True
        '
        'cliente
        '
        Me.cliente.DataPropertyName = "nombre"
        Me.cliente.HeaderText = "Nombre Cliente"
        Me.cliente.Name = "cliente"
        Me.cliente.ReadOnly = True
        Me.cliente.Width = 250
        '
        'cantidad
        '
        Me.cantidad.DataPropertyName = "cantidad"
        Me.cantidad.HeaderText = "Cantidad"
        Me.cantidad.Name = "cantidad"
        Me.cantidad.ReadOnly = True
        '
        'pag4
        '
        Me.pag4.Controls.Add(Me.Datadetalle)
        Me.pag4.Location = New System.Drawing.Point(4, 22)
        Me.pag4.Name = "pag4"
        Me.pag4.Padding = New System.Windows.Forms.Padding(3)
        Me.pag4.Size = New System.Drawing.Size(1094, 433)
        Me.pag4.TabIndex = 3
        Me.pag4.Text = "Kardex por Código"
        Me.pag4.UseVisualStyleBackColor = True
        '
        'Datadetalle
        '
        Me.Datadetalle.AllowUserToAddRows = False
        Me.Datadetalle.AllowUserToDeleteRows = False
        DataGridViewCellStyle10.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Datadetalle.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle10
        Me.Datadetalle.AutoGenerateColumns = False
        Me.Datadetalle.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Datadetalle.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.fecha, Me.tipo, Me.folio, Me.nitem, Me.documento, Me.nombreCli, Me.cos, Me.cod, Me.can, Me.Sal, Me.disponible})
        Me.Datadetalle.DataSource = Me.BindingDetalle
        Me.Datadetalle.Location = New System.Drawing.Point(3, 0)
        Me.Datadetalle.Name = "Datadetalle"
        Me.Datadetalle.ReadOnly = True
        Me.Datadetalle.Size = New System.Drawing.Size(1072, 427)
        Me.Datadetalle.TabIndex = 0
        '
        'BindingDetalle
        '
        Me.BindingDetalle.DataSource = GetType(Clkardex)
        '
        'fecha
        '
        Me.fecha.DataPropertyName = "fecha"
        DataGridViewCellStyle11.Format = "g"
        DataGridViewCellStyle11.NullValue = Nothing
        Me.fecha.DefaultCellStyle = DataGridViewCellStyle11
        Me.fecha.HeaderText = "Fecha Visación"
        Me.fecha.Name = "fecha"
        Me.fecha.ReadOnly = True
        Me.fecha.Width = 80
        '
        'tipo
        '
        Me.tipo.DataPropertyName = "tipo"
        Me.tipo.HeaderText = "Tipo"
        Me.tipo.Name = "tipo"
        Me.tipo.ReadOnly = True
        Me.tipo.Width = 30
        '
        'folio
        '
        Me.folio.DataPropertyName = "folio"
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopRight
        Me.folio.DefaultCellStyle = DataGridViewCellStyle12
        Me.folio.HeaderText = "Factura/Nota"
        Me.folio.Name = "folio"
        Me.folio.ReadOnly = True
        Me.folio.Width = 80
        '
        'nitem
        '
        Me.nitem.DataPropertyName = "item"
        Me.nitem.HeaderText = "Item"
        Me.nitem.Name = "nitem"
        Me.nitem.ReadOnly = True
        Me.nitem.Width = 30
        '
        'documento
        '
        Me.documento.DataPropertyName = "documento"
        Me.documento.HeaderText = "Documento"
        Me.documento.Name = "documento"
        Me.documento.ReadOnly = True
        Me.documento.Width = 200
        '
        'nombreCli
        '
        Me.nombreCli.DataPropertyName = "descrip"
        Me.nombreCli.HeaderText = "Cliente/Proveedor"
        Me.nombreCli.Name = "nombreCli"
        Me.nombreCli.ReadOnly = True
        Me.nombreCli.Width = 250
        '
        'cos
        '
        Me.cos.DataPropertyName = "costo"
        Me.cos.HeaderText = "Costo/ValorUni"
        Me.cos.Name = "cos"
        Me.cos.ReadOnly = True
        Me.cos.Width = 80
        '
        'cod
        '
        Me.cod.DataPropertyName = "codigo"
        Me.cod.HeaderText = "Código Prod."
        Me.cod.Name = "cod"
        Me.cod.ReadOnly = True
        Me.cod.Width = 80
        '
        'can
        '
        Me.can.DataPropertyName = "cantidad"
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopRight
        Me.can.DefaultCellStyle = DataGridViewCellStyle13
        Me.can.HeaderText = "Cantidad"
        Me.can.Name = "can"
        Me.can.ReadOnly = True
        Me.can.Width = 70
        '
        'Sal
        '
        Me.Sal.DataPropertyName = "saldo"
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopRight
        Me.Sal.DefaultCellStyle = DataGridViewCellStyle14
        Me.Sal.HeaderText = "Saldo"
        Me.Sal.Name = "Sal"
        Me.Sal.ReadOnly = True
        Me.Sal.Width = 60
        '
        'disponible
        '
        Me.disponible.DataPropertyName = "stockDisponible"
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopRight
        Me.disponible.DefaultCellStyle = DataGridViewCellStyle15
        Me.disponible.HeaderText = "Stock Disponible"
        Me.disponible.Name = "disponible"
        Me.disponible.ReadOnly = True
        Me.disponible.Width = 60
        '
        'pag5
        '
        Me.pag5.Controls.Add(Me.Cboubicaciones)
        Me.pag5.Controls.Add(Me.Label8)
        Me.pag5.Controls.Add(Me.RdModelo)
        Me.pag5.Controls.Add(Me.Rbnombre)
        Me.pag5.Controls.Add(Me.Rbpartida)
        Me.pag5.Controls.Add(Me.Txtbuscar)
        Me.pag5.Controls.Add(Me.Dgvpartidas)
        Me.pag5.Location = New System.Drawing.Point(4, 22)
        Me.pag5.Name = "pag5"
        Me.pag5.Padding = New System.Windows.Forms.Padding(3)
        Me.pag5.Size = New System.Drawing.Size(1094, 433)
        Me.pag5.TabIndex = 4
        Me.pag5.Text = "Consulta Detalle"
        Me.pag5.UseVisualStyleBackColor = True
        '
        'Cboubicaciones
        '
        Me.Cboubicaciones.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cboubicaciones.FormattingEnabled = True
        Me.Cboubicaciones.Location = New System.Drawing.Point(138, 6)
        Me.Cboubicaciones.Name = "Cboubicaciones"
        Me.Cboubicaciones.Size = New System.Drawing.Size(318, 21)
        Me.Cboubicaciones.TabIndex = 14
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(27, 9)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(95, 13)
        Me.Label8.TabIndex = 15
        Me.Label8.Text = "Ubicación Bodega"
        '
        'RdModelo
        '
        Me.RdModelo.AutoSize = True
        Me.RdModelo.Location = New System.Drawing.Point(648, 7)
        Me.RdModelo.Name = "RdModelo"
        Me.RdModelo.Size = New System.Drawing.Size(60, 17)
        Me.RdModelo.TabIndex = 13
        Me.RdModelo.TabStop = True
        Me.RdModelo.Text = "Modelo"
        Me.RdModelo.UseVisualStyleBackColor = True
        '
        'Rbnombre
        '
        Me.Rbnombre.AutoSize = True
        Me.Rbnombre.Location = New System.Drawing.Point(561, 7)
        Me.Rbnombre.Name = "Rbnombre"
        Me.Rbnombre.Size = New System.Drawing.Size(81, 17)
        Me.Rbnombre.TabIndex = 12
        Me.Rbnombre.TabStop = True
        Me.Rbnombre.Text = "Descripción"
        Me.Rbnombre.UseVisualStyleBackColor = True
        '
        'Rbpartida
        '
        Me.Rbpartida.AutoSize = True
        Me.Rbpartida.Location = New System.Drawing.Point(497, 7)
        Me.Rbpartida.Name = "Rbpartida"
        Me.Rbpartida.Size = New System.Drawing.Size(58, 17)
        Me.Rbpartida.TabIndex = 11
        Me.Rbpartida.TabStop = True
        Me.Rbpartida.Text = "Código"
        Me.Rbpartida.UseVisualStyleBackColor = True
        '
        'Txtbuscar
        '
        Me.Txtbuscar.Location = New System.Drawing.Point(714, 7)
        Me.Txtbuscar.Name = "Txtbuscar"
        Me.Txtbuscar.Size = New System.Drawing.Size(345, 20)
        Me.Txtbuscar.TabIndex = 10
        '
        'Dgvpartidas
        '
        Me.Dgvpartidas.AllowUserToAddRows = False
        Me.Dgvpartidas.AllowUserToDeleteRows = False
        DataGridViewCellStyle16.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Dgvpartidas.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle16
        Me.Dgvpartidas.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Dgvpartidas.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Dgvpartidas.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.zeta1, Me.stock, Me.descrip, Me.marca, Me.modelo, Me.precio, Me.Cif, Me.Costo1})
        Me.Dgvpartidas.Location = New System.Drawing.Point(0, 45)
        Me.Dgvpartidas.Name = "Dgvpartidas"
        Me.Dgvpartidas.ReadOnly = True
        Me.Dgvpartidas.Size = New System.Drawing.Size(1088, 361)
        Me.Dgvpartidas.TabIndex = 9
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "codigo"
        Me.DataGridViewTextBoxColumn1.HeaderText = "Codigo "
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        '
        'zeta1
        '
        Me.zeta1.DataPropertyName = "zeta"
        Me.zeta1.HeaderText = "Zeta/Traspaso"
        Me.zeta1.Name = "zeta1"
        Me.zeta1.ReadOnly = True
        Me.zeta1.Width = 110
        '
        'stock
        '
        Me.stock.DataPropertyName = "stock"
        Me.stock.HeaderText = "Stock"
        Me.stock.Name = "stock"
        Me.stock.ReadOnly = True
        Me.stock.Width = 80
        '
        'descrip
        '
        Me.descrip.DataPropertyName = "descripcion"
        Me.descrip.HeaderText = "Descripción"
        Me.descrip.Name = "descrip"
        Me.descrip.ReadOnly = True
        Me.descrip.Width = 250
        '
        'marca
        '
        Me.marca.DataPropertyName = "marca"
        Me.marca.HeaderText = "Marca"
        Me.marca.Name = "marca"
        Me.marca.ReadOnly = True
        Me.marca.Width = 120
        '
        'modelo
        '
        Me.modelo.DataPropertyName = "modelo"
        Me.modelo.HeaderText = "Modelo"
        Me.modelo.Name = "modelo"
        Me.modelo.ReadOnly = True
        Me.modelo.Width = 150
        '
        'precio
        '
        Me.precio.DataPropertyName = "precio"
        Me.precio.HeaderText = "Precio"
        Me.precio.Name = "precio"
        Me.precio.ReadOnly = True
        Me.precio.Width = 60
        '
        'Cif
        '
        Me.Cif.DataPropertyName = "cifuni"
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopRight
        DataGridViewCellStyle17.Format = "N4"
        DataGridViewCellStyle17.NullValue = Nothing
        Me.Cif.DefaultCellStyle = DataGridViewCellStyle17
        Me.Cif.HeaderText = "CIF"
        Me.Cif.Name = "Cif"
        Me.Cif.ReadOnly = True
        Me.Cif.Width = 80
        '
        'Costo1
        '
        Me.Costo1.DataPropertyName = "costo"
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopRight
        DataGridViewCellStyle18.Format = "N2"
        DataGridViewCellStyle18.NullValue = Nothing
        Me.Costo1.DefaultCellStyle = DataGridViewCellStyle18
        Me.Costo1.HeaderText = "Costo"
        Me.Costo1.Name = "Costo1"
        Me.Costo1.ReadOnly = True
        Me.Costo1.Width = 80
        '
        'Button1
        '
        Me.Button1.Image = My.Resources.Resources.PRINTR011
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button1.Location = New System.Drawing.Point(19, 479)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(91, 58)
        Me.Button1.TabIndex = 45
        Me.Button1.Text = "Ver/Imprimir"
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button1.UseVisualStyleBackColor = True
        '
        'frmConsultaSaldos
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1146, 549)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.btosalir)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmConsultaSaldos"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Consulta  Saldos Por Bodegas"
        CType(Me.Datasaldos, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.pag1.ResumeLayout(False)
        Me.pag1.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pag2.ResumeLayout(False)
        Me.pag3.ResumeLayout(False)
        CType(Me.DataPendientes, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pag4.ResumeLayout(False)
        CType(Me.Datadetalle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingDetalle, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pag5.ResumeLayout(False)
        Me.pag5.PerformLayout()
        CType(Me.Dgvpartidas, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents CboDestino As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Txtcodigo As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents btobuscaprod As System.Windows.Forms.Button
    Friend WithEvents btosalir As System.Windows.Forms.Button
    Friend WithEvents Datasaldos As System.Windows.Forms.DataGridView
    Friend WithEvents Zeta As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cifuni As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents costo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Saldoini As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Saldodoc As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Saldofis As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents totcif As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents totcos As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents nrovis As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents tipdoc As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents codigo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents pag1 As System.Windows.Forms.TabPage
    Friend WithEvents pag2 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents RTxtEspecificaciones As System.Windows.Forms.RichTextBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents RTxtcaracteristicas As System.Windows.Forms.RichTextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents RtxtDescripcion As System.Windows.Forms.RichTextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Txtdescripcion As System.Windows.Forms.TextBox
    Friend WithEvents txtSaldos As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents txtmodelo As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents CboMarcas As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents cbomarca As System.Windows.Forms.ComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Cbofamilia As System.Windows.Forms.ComboBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents cbounmedida As System.Windows.Forms.ComboBox
    Friend WithEvents pag3 As System.Windows.Forms.TabPage
    Friend WithEvents DataPendientes As System.Windows.Forms.DataGridView
    Friend WithEvents numint As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents item As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cliente As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cantidad As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents pag4 As System.Windows.Forms.TabPage
    Friend WithEvents Datadetalle As System.Windows.Forms.DataGridView
    Friend WithEvents BindingDetalle As System.Windows.Forms.BindingSource
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents fecha As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents tipo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents folio As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents nitem As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents documento As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents nombreCli As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cos As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cod As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents can As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Sal As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents disponible As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents pag5 As System.Windows.Forms.TabPage
    Friend WithEvents Cboubicaciones As ComboBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents RdModelo As RadioButton
    Friend WithEvents Rbnombre As RadioButton
    Friend WithEvents Rbpartida As RadioButton
    Friend WithEvents Txtbuscar As TextBox
    Friend WithEvents Dgvpartidas As DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents zeta1 As DataGridViewTextBoxColumn
    Friend WithEvents stock As DataGridViewTextBoxColumn
    Friend WithEvents descrip As DataGridViewTextBoxColumn
    Friend WithEvents marca As DataGridViewTextBoxColumn
    Friend WithEvents modelo As DataGridViewTextBoxColumn
    Friend WithEvents precio As DataGridViewTextBoxColumn
    Friend WithEvents Cif As DataGridViewTextBoxColumn
    Friend WithEvents Costo1 As DataGridViewTextBoxColumn
End Class
End Namespace
