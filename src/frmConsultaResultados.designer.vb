Namespace Renvalio
Partial Class frmConsultaResultados
    Inherits System.Windows.Forms.Form

    'NOTA: el Diseñador de Windows Forms requiere el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmConsultaResultados))
        Me.tabresul = New System.Windows.Forms.TabControl()
        Me.Tabresultados = New System.Windows.Forms.TabPage()
        Me.DatosSalida = New System.Windows.Forms.GroupBox()
        Me.Txtregistro = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Txtpeso = New System.Windows.Forms.TextBox()
        Me.Txtcantidadbul = New System.Windows.Forms.TextBox()
        Me.CboUbicaciones = New System.Windows.Forms.ComboBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.cbotiposBultos = New System.Windows.Forms.ComboBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.gCausales = New System.Windows.Forms.GroupBox()
        Me.Datarechazos = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Lmsg = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.DateHasta = New System.Windows.Forms.DateTimePicker()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.DateEnvio = New System.Windows.Forms.DateTimePicker()
        Me.Dataprueba = New System.Windows.Forms.DataGridView()
        Me.numint = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.estado = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.numeroat = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.numeropr = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.numerovis = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.fechavis = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.tipodoc = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.doc = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.fechaenv = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.nrolegal = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.nombre = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.salida = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Txtnumeropr = New System.Windows.Forms.TextBox()
        Me.Txtnumeroat = New System.Windows.Forms.TextBox()
        Me.Txtfactura = New System.Windows.Forms.TextBox()
        Me.Datarechazo = New System.Windows.Forms.DataGridView()
        Me.BtonSve = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Btoimp = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Btoconsultas = New System.Windows.Forms.Button()
        Me.btosalir = New System.Windows.Forms.Button()
        Me.Btoactualizar = New System.Windows.Forms.Button()
        Me.Btoconsulta = New System.Windows.Forms.Button()
        Me.Btorechazos = New System.Windows.Forms.Button()
        Me.tabresul.SuspendLayout()
        Me.Tabresultados.SuspendLayout()
        Me.DatosSalida.SuspendLayout()
        Me.gCausales.SuspendLayout()
        CType(Me.Datarechazos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Dataprueba, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Datarechazo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'tabresul
        '
        Me.tabresul.Controls.Add(Me.Tabresultados)
        Me.tabresul.Location = New System.Drawing.Point(39, 15)
        Me.tabresul.Margin = New System.Windows.Forms.Padding(4)
        Me.tabresul.Name = "tabresul"
        Me.tabresul.SelectedIndex = 0
        Me.tabresul.Size = New System.Drawing.Size(1526, 672)
        Me.tabresul.TabIndex = 1
        '
        'Tabresultados
        '
        Me.Tabresultados.Controls.Add(Me.BtonSve)
        Me.Tabresultados.Controls.Add(Me.Button3)
        Me.Tabresultados.Controls.Add(Me.DatosSalida)
        Me.Tabresultados.Controls.Add(Me.Btoimp)
        Me.Tabresultados.Controls.Add(Me.gCausales)
        Me.Tabresultados.Controls.Add(Me.Lmsg)
        Me.Tabresultados.Controls.Add(Me.Label5)
        Me.Tabresultados.Controls.Add(Me.DateHasta)
        Me.Tabresultados.Controls.Add(Me.Label4)
        Me.Tabresultados.Controls.Add(Me.DateEnvio)
        Me.Tabresultados.Controls.Add(Me.Dataprueba)
        Me.Tabresultados.Controls.Add(Me.Btoconsultas)
        Me.Tabresultados.Controls.Add(Me.btosalir)
        Me.Tabresultados.Controls.Add(Me.Btoactualizar)
        Me.Tabresultados.Controls.Add(Me.Btoconsulta)
        Me.Tabresultados.Controls.Add(Me.Label3)
        Me.Tabresultados.Controls.Add(Me.Label2)
        Me.Tabresultados.Controls.Add(Me.Label1)
        Me.Tabresultados.Controls.Add(Me.Txtnumeropr)
        Me.Tabresultados.Controls.Add(Me.Txtnumeroat)
        Me.Tabresultados.Controls.Add(Me.Txtfactura)
        Me.Tabresultados.Controls.Add(Me.Btorechazos)
        Me.Tabresultados.Controls.Add(Me.Datarechazo)
        Me.Tabresultados.Location = New System.Drawing.Point(4, 25)
        Me.Tabresultados.Margin = New System.Windows.Forms.Padding(4)
        Me.Tabresultados.Name = "Tabresultados"
        Me.Tabresultados.Padding = New System.Windows.Forms.Padding(4)
        Me.Tabresultados.Size = New System.Drawing.Size(1518, 643)
        Me.Tabresultados.TabIndex = 0
        Me.Tabresultados.Text = "Resultados de Visación"
        Me.Tabresultados.UseVisualStyleBackColor = True
        '
        'DatosSalida
        '
        Me.DatosSalida.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DatosSalida.Controls.Add(Me.Txtregistro)
        Me.DatosSalida.Controls.Add(Me.Button2)
        Me.DatosSalida.Controls.Add(Me.Button6)
        Me.DatosSalida.Controls.Add(Me.Label19)
        Me.DatosSalida.Controls.Add(Me.Label42)
        Me.DatosSalida.Controls.Add(Me.Txtpeso)
        Me.DatosSalida.Controls.Add(Me.Txtcantidadbul)
        Me.DatosSalida.Controls.Add(Me.CboUbicaciones)
        Me.DatosSalida.Controls.Add(Me.Label6)
        Me.DatosSalida.Controls.Add(Me.cbotiposBultos)
        Me.DatosSalida.Controls.Add(Me.Label12)
        Me.DatosSalida.ForeColor = System.Drawing.SystemColors.ControlText
        Me.DatosSalida.Location = New System.Drawing.Point(417, 57)
        Me.DatosSalida.Name = "DatosSalida"
        Me.DatosSalida.Size = New System.Drawing.Size(562, 359)
        Me.DatosSalida.TabIndex = 54
        Me.DatosSalida.TabStop = False
        Me.DatosSalida.Text = "Datos Registro Salida"
        Me.DatosSalida.Visible = False
        '
        'Txtregistro
        '
        Me.Txtregistro.Enabled = False
        Me.Txtregistro.Location = New System.Drawing.Point(205, 204)
        Me.Txtregistro.Margin = New System.Windows.Forms.Padding(4)
        Me.Txtregistro.Name = "Txtregistro"
        Me.Txtregistro.ReadOnly = True
        Me.Txtregistro.Size = New System.Drawing.Size(132, 22)
        Me.Txtregistro.TabIndex = 50
        Me.Txtregistro.Visible = False
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(76, 167)
        Me.Label19.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(40, 17)
        Me.Label19.TabIndex = 46
        Me.Label19.Text = "Peso"
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(76, 134)
        Me.Label42.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(107, 17)
        Me.Label42.TabIndex = 47
        Me.Label42.Text = "Cantidad Bultos"
        '
        'Txtpeso
        '
        Me.Txtpeso.Location = New System.Drawing.Point(204, 167)
        Me.Txtpeso.Margin = New System.Windows.Forms.Padding(4)
        Me.Txtpeso.Name = "Txtpeso"
        Me.Txtpeso.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Txtpeso.Size = New System.Drawing.Size(227, 22)
        Me.Txtpeso.TabIndex = 45
        '
        'Txtcantidadbul
        '
        Me.Txtcantidadbul.Location = New System.Drawing.Point(204, 131)
        Me.Txtcantidadbul.Margin = New System.Windows.Forms.Padding(4)
        Me.Txtcantidadbul.Name = "Txtcantidadbul"
        Me.Txtcantidadbul.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Txtcantidadbul.Size = New System.Drawing.Size(227, 22)
        Me.Txtcantidadbul.TabIndex = 44
        '
        'CboUbicaciones
        '
        Me.CboUbicaciones.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CboUbicaciones.FormattingEnabled = True
        Me.CboUbicaciones.Location = New System.Drawing.Point(204, 43)
        Me.CboUbicaciones.Margin = New System.Windows.Forms.Padding(4)
        Me.CboUbicaciones.Name = "CboUbicaciones"
        Me.CboUbicaciones.Size = New System.Drawing.Size(227, 24)
        Me.CboUbicaciones.TabIndex = 42
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(75, 43)
        Me.Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(89, 17)
        Me.Label6.TabIndex = 43
        Me.Label6.Text = "Ubicaciones "
        '
        'cbotiposBultos
        '
        Me.cbotiposBultos.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbotiposBultos.FormattingEnabled = True
        Me.cbotiposBultos.Location = New System.Drawing.Point(204, 79)
        Me.cbotiposBultos.Margin = New System.Windows.Forms.Padding(4)
        Me.cbotiposBultos.Name = "cbotiposBultos"
        Me.cbotiposBultos.Size = New System.Drawing.Size(227, 24)
        Me.cbotiposBultos.TabIndex = 40
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(76, 79)
        Me.Label12.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(79, 17)
        Me.Label12.TabIndex = 41
        Me.Label12.Text = "Tipo Bultos"
        '
        'gCausales
        '
        Me.gCausales.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.gCausales.Controls.Add(Me.Button1)
        Me.gCausales.Controls.Add(Me.Datarechazos)
        Me.gCausales.Location = New System.Drawing.Point(217, 69)
        Me.gCausales.Margin = New System.Windows.Forms.Padding(4)
        Me.gCausales.Name = "gCausales"
        Me.gCausales.Padding = New System.Windows.Forms.Padding(4)
        Me.gCausales.Size = New System.Drawing.Size(1029, 482)
        Me.gCausales.TabIndex = 51
        Me.gCausales.TabStop = False
        Me.gCausales.Text = "Causales de Rechazo"
        Me.gCausales.Visible = False
        '
        'Datarechazos
        '
        Me.Datarechazos.AllowUserToAddRows = False
        Me.Datarechazos.AllowUserToDeleteRows = False
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Datarechazos.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.Datarechazos.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Datarechazos.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn15, Me.DataGridViewTextBoxColumn16, Me.DataGridViewTextBoxColumn17, Me.DataGridViewTextBoxColumn18, Me.DataGridViewTextBoxColumn19})
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Datarechazos.DefaultCellStyle = DataGridViewCellStyle2
        Me.Datarechazos.Location = New System.Drawing.Point(23, 33)
        Me.Datarechazos.Margin = New System.Windows.Forms.Padding(4)
        Me.Datarechazos.Name = "Datarechazos"
        Me.Datarechazos.ReadOnly = True
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Datarechazos.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.Datarechazos.Size = New System.Drawing.Size(984, 362)
        Me.Datarechazos.TabIndex = 31
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "codi_tdoc"
        Me.DataGridViewTextBoxColumn1.HeaderText = "codi_tdoc"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Visible = False
        Me.DataGridViewTextBoxColumn1.Width = 200
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "cont_vali"
        Me.DataGridViewTextBoxColumn2.HeaderText = "cont_vali"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Visible = False
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "crec_codi"
        Me.DataGridViewTextBoxColumn3.HeaderText = "crec_codi"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.Visible = False
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "crmd_fech_crea"
        Me.DataGridViewTextBoxColumn4.HeaderText = "crmd_fech_crea"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        Me.DataGridViewTextBoxColumn4.Visible = False
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "texto_rechazo"
        Me.DataGridViewTextBoxColumn5.FillWeight = 200.0!
        Me.DataGridViewTextBoxColumn5.HeaderText = "Cuasales"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.Width = 750
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "crmd_nro_item"
        Me.DataGridViewTextBoxColumn6.HeaderText = "crmd_nro_item"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        Me.DataGridViewTextBoxColumn6.Visible = False
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "ltip_nomb"
        Me.DataGridViewTextBoxColumn7.HeaderText = "ltip_nomb"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        Me.DataGridViewTextBoxColumn7.Visible = False
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "mdoc_fech_ing"
        Me.DataGridViewTextBoxColumn8.HeaderText = "mdoc_fech_ing"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        Me.DataGridViewTextBoxColumn8.Visible = False
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "mdoc_id"
        Me.DataGridViewTextBoxColumn9.HeaderText = "mdoc_id"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.ReadOnly = True
        Me.DataGridViewTextBoxColumn9.Visible = False
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "mdoc_ndoc_usua"
        Me.DataGridViewTextBoxColumn10.HeaderText = "mdoc_ndoc_usua"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.ReadOnly = True
        Me.DataGridViewTextBoxColumn10.Visible = False
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "nume_prov"
        Me.DataGridViewTextBoxColumn11.HeaderText = "nume_prov"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.ReadOnly = True
        Me.DataGridViewTextBoxColumn11.Visible = False
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "rut"
        Me.DataGridViewTextBoxColumn12.HeaderText = "rut"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.ReadOnly = True
        Me.DataGridViewTextBoxColumn12.Visible = False
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "usua_id"
        Me.DataGridViewTextBoxColumn13.HeaderText = "usua_id"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn13.ReadOnly = True
        Me.DataGridViewTextBoxColumn13.Visible = False
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.HeaderText = "fechaing"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        Me.DataGridViewTextBoxColumn14.ReadOnly = True
        Me.DataGridViewTextBoxColumn14.Visible = False
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "texecuteSql"
        Me.DataGridViewTextBoxColumn15.HeaderText = "texecutSql"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        Me.DataGridViewTextBoxColumn15.ReadOnly = True
        Me.DataGridViewTextBoxColumn15.Visible = False
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "tgetconnection"
        Me.DataGridViewTextBoxColumn16.HeaderText = "tgetconnection"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        Me.DataGridViewTextBoxColumn16.ReadOnly = True
        Me.DataGridViewTextBoxColumn16.Visible = False
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.DataPropertyName = "tpopulate"
        Me.DataGridViewTextBoxColumn17.HeaderText = "tpopulate"
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        Me.DataGridViewTextBoxColumn17.ReadOnly = True
        Me.DataGridViewTextBoxColumn17.Visible = False
        '
        'DataGridViewTextBoxColumn18
        '
        Me.DataGridViewTextBoxColumn18.DataPropertyName = "tsqlparser"
        Me.DataGridViewTextBoxColumn18.HeaderText = "tsqlparser"
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        Me.DataGridViewTextBoxColumn18.ReadOnly = True
        Me.DataGridViewTextBoxColumn18.Visible = False
        '
        'DataGridViewTextBoxColumn19
        '
        Me.DataGridViewTextBoxColumn19.DataPropertyName = "txmlparser"
        Me.DataGridViewTextBoxColumn19.HeaderText = "txmlparser"
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        Me.DataGridViewTextBoxColumn19.ReadOnly = True
        Me.DataGridViewTextBoxColumn19.Visible = False
        '
        'Lmsg
        '
        Me.Lmsg.AutoSize = True
        Me.Lmsg.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lmsg.ForeColor = System.Drawing.Color.Red
        Me.Lmsg.Location = New System.Drawing.Point(353, 514)
        Me.Lmsg.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lmsg.Name = "Lmsg"
        Me.Lmsg.Size = New System.Drawing.Size(0, 29)
        Me.Lmsg.TabIndex = 50
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(259, 5)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(45, 17)
        Me.Label5.TabIndex = 46
        Me.Label5.Text = "Hasta"
        '
        'DateHasta
        '
        Me.DateHasta.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateHasta.Location = New System.Drawing.Point(263, 28)
        Me.DateHasta.Margin = New System.Windows.Forms.Padding(4)
        Me.DateHasta.Name = "DateHasta"
        Me.DateHasta.Size = New System.Drawing.Size(175, 22)
        Me.DateHasta.TabIndex = 45
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(37, 5)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(133, 17)
        Me.Label4.TabIndex = 44
        Me.Label4.Text = "Fecha  Envio desde"
        '
        'DateEnvio
        '
        Me.DateEnvio.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateEnvio.Location = New System.Drawing.Point(43, 27)
        Me.DateEnvio.Margin = New System.Windows.Forms.Padding(4)
        Me.DateEnvio.Name = "DateEnvio"
        Me.DateEnvio.Size = New System.Drawing.Size(175, 22)
        Me.DateEnvio.TabIndex = 43
        '
        'Dataprueba
        '
        Me.Dataprueba.AllowUserToAddRows = False
        Me.Dataprueba.AllowUserToDeleteRows = False
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle9.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle9.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle9.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle9.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle9.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Dataprueba.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle9
        Me.Dataprueba.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Dataprueba.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.numint, Me.estado, Me.numeroat, Me.numeropr, Me.numerovis, Me.fechavis, Me.tipodoc, Me.doc, Me.fechaenv, Me.nrolegal, Me.nombre, Me.salida})
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Dataprueba.DefaultCellStyle = DataGridViewCellStyle4
        Me.Dataprueba.Location = New System.Drawing.Point(8, 60)
        Me.Dataprueba.Margin = New System.Windows.Forms.Padding(4)
        Me.Dataprueba.Name = "Dataprueba"
        Me.Dataprueba.ReadOnly = True
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Dataprueba.RowHeadersDefaultCellStyle = DataGridViewCellStyle5
        Me.Dataprueba.Size = New System.Drawing.Size(1502, 438)
        Me.Dataprueba.TabIndex = 42
        '
        'numint
        '
        Me.numint.DataPropertyName = "numint"
        Me.numint.HeaderText = "N°Interno /Factura"
        Me.numint.Name = "numint"
        Me.numint.ReadOnly = True
        Me.numint.Width = 80
        '
        'estado
        '
        Me.estado.DataPropertyName = "estado"
        Me.estado.HeaderText = "Estado"
        Me.estado.Name = "estado"
        Me.estado.ReadOnly = True
        '
        'numeroat
        '
        Me.numeroat.DataPropertyName = "numeroat"
        Me.numeroat.HeaderText = "N° Atención"
        Me.numeroat.Name = "numeroat"
        Me.numeroat.ReadOnly = True
        '
        'numeropr
        '
        Me.numeropr.DataPropertyName = "numeropr"
        Me.numeropr.HeaderText = "N° Provisorio"
        Me.numeropr.Name = "numeropr"
        Me.numeropr.ReadOnly = True
        '
        'numerovis
        '
        Me.numerovis.DataPropertyName = "numerovis"
        Me.numerovis.HeaderText = "N° Visación"
        Me.numerovis.Name = "numerovis"
        Me.numerovis.ReadOnly = True
        Me.numerovis.Width = 80
        '
        'fechavis
        '
        Me.fechavis.DataPropertyName = "fechavis"
        DataGridViewCellStyle6.Format = "g"
        DataGridViewCellStyle6.NullValue = Nothing
        Me.fechavis.DefaultCellStyle = DataGridViewCellStyle6
        Me.fechavis.HeaderText = "Fecha Visación"
        Me.fechavis.Name = "fechavis"
        Me.fechavis.ReadOnly = True
        '
        'tipodoc
        '
        Me.tipodoc.DataPropertyName = "tipodoc"
        Me.tipodoc.HeaderText = "Tipo Doc."
        Me.tipodoc.Name = "tipodoc"
        Me.tipodoc.ReadOnly = True
        Me.tipodoc.Width = 40
        '
        'doc
        '
        Me.doc.DataPropertyName = "doc"
        Me.doc.HeaderText = "Documento"
        Me.doc.Name = "doc"
        Me.doc.ReadOnly = True
        Me.doc.Width = 80
        '
        'fechaenv
        '
        Me.fechaenv.DataPropertyName = "fechaenv"
        Me.fechaenv.HeaderText = "fechaenvio"
        Me.fechaenv.Name = "fechaenv"
        Me.fechaenv.ReadOnly = True
        Me.fechaenv.Visible = False
        '
        'nrolegal
        '
        Me.nrolegal.DataPropertyName = "numlegal"
        Me.nrolegal.HeaderText = "N°Legalización"
        Me.nrolegal.Name = "nrolegal"
        Me.nrolegal.ReadOnly = True
        '
        'nombre
        '
        Me.nombre.DataPropertyName = "nombre"
        Me.nombre.HeaderText = "Nombre Tipo Documento"
        Me.nombre.Name = "nombre"
        Me.nombre.ReadOnly = True
        Me.nombre.Width = 200
        '
        'salida
        '
        Me.salida.DataPropertyName = "salida"
        Me.salida.HeaderText = "Salida Bodega"
        Me.salida.Name = "salida"
        Me.salida.ReadOnly = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(967, 9)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(91, 17)
        Me.Label3.TabIndex = 37
        Me.Label3.Text = "N° Provisorio"
        Me.Label3.Visible = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(769, 9)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(83, 17)
        Me.Label2.TabIndex = 36
        Me.Label2.Text = "N° Atención"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(581, 10)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(76, 17)
        Me.Label1.TabIndex = 35
        Me.Label1.Text = "N° Factura"
        '
        'Txtnumeropr
        '
        Me.Txtnumeropr.Location = New System.Drawing.Point(971, 28)
        Me.Txtnumeropr.Margin = New System.Windows.Forms.Padding(4)
        Me.Txtnumeropr.Name = "Txtnumeropr"
        Me.Txtnumeropr.Size = New System.Drawing.Size(132, 22)
        Me.Txtnumeropr.TabIndex = 34
        Me.Txtnumeropr.Visible = False
        '
        'Txtnumeroat
        '
        Me.Txtnumeroat.Enabled = False
        Me.Txtnumeroat.Location = New System.Drawing.Point(773, 28)
        Me.Txtnumeroat.Margin = New System.Windows.Forms.Padding(4)
        Me.Txtnumeroat.Name = "Txtnumeroat"
        Me.Txtnumeroat.Size = New System.Drawing.Size(132, 22)
        Me.Txtnumeroat.TabIndex = 33
        '
        'Txtfactura
        '
        Me.Txtfactura.Enabled = False
        Me.Txtfactura.Location = New System.Drawing.Point(571, 30)
        Me.Txtfactura.Margin = New System.Windows.Forms.Padding(4)
        Me.Txtfactura.Name = "Txtfactura"
        Me.Txtfactura.Size = New System.Drawing.Size(132, 22)
        Me.Txtfactura.TabIndex = 32
        '
        'Datarechazo
        '
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle7.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Datarechazo.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle7
        Me.Datarechazo.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle8.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle8.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Datarechazo.DefaultCellStyle = DataGridViewCellStyle8
        Me.Datarechazo.Location = New System.Drawing.Point(25, 303)
        Me.Datarechazo.Margin = New System.Windows.Forms.Padding(4)
        Me.Datarechazo.Name = "Datarechazo"
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle10.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle10.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle10.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle10.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle10.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Datarechazo.RowHeadersDefaultCellStyle = DataGridViewCellStyle10
        Me.Datarechazo.Size = New System.Drawing.Size(1121, 137)
        Me.Datarechazo.TabIndex = 47
        '
        'BtonSve
        '
        Me.BtonSve.Image = My.Resources.Resources.checkOk
        Me.BtonSve.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.BtonSve.Location = New System.Drawing.Point(8, 514)
        Me.BtonSve.Margin = New System.Windows.Forms.Padding(4)
        Me.BtonSve.Name = "BtonSve"
        Me.BtonSve.Size = New System.Drawing.Size(67, 70)
        Me.BtonSve.TabIndex = 57
        Me.BtonSve.Text = "Consulta Resultados"
        Me.BtonSve.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.BtonSve.UseVisualStyleBackColor = True
        Me.BtonSve.Visible = False
        '
        'Button3
        '
        Me.Button3.Enabled = False
        Me.Button3.Image = My.Resources.Resources.PRINTR01
        Me.Button3.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button3.Location = New System.Drawing.Point(797, 559)
        Me.Button3.Margin = New System.Windows.Forms.Padding(4)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(133, 78)
        Me.Button3.TabIndex = 55
        Me.Button3.Text = "Lista Empaque"
        Me.Button3.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Image = My.Resources.Resources.SALIDA
        Me.Button2.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button2.Location = New System.Drawing.Point(380, 282)
        Me.Button2.Margin = New System.Windows.Forms.Padding(4)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(143, 70)
        Me.Button2.TabIndex = 49
        Me.Button2.Text = "Cerrar"
        Me.Button2.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.Image = My.Resources.Resources._21_ico_4
        Me.Button6.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button6.Location = New System.Drawing.Point(54, 282)
        Me.Button6.Margin = New System.Windows.Forms.Padding(4)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(203, 71)
        Me.Button6.TabIndex = 48
        Me.Button6.Text = "Enviar Registro a SVE"
        Me.Button6.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Btoimp
        '
        Me.Btoimp.Enabled = False
        Me.Btoimp.Image = My.Resources.Resources.PRINTR01
        Me.Btoimp.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Btoimp.Location = New System.Drawing.Point(584, 558)
        Me.Btoimp.Margin = New System.Windows.Forms.Padding(4)
        Me.Btoimp.Name = "Btoimp"
        Me.Btoimp.Size = New System.Drawing.Size(133, 80)
        Me.Btoimp.TabIndex = 53
        Me.Btoimp.Text = "Imprimir Documento"
        Me.Btoimp.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Btoimp.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Image = My.Resources.Resources.Documents_Check
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button1.Location = New System.Drawing.Point(865, 401)
        Me.Button1.Margin = New System.Windows.Forms.Padding(4)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(121, 74)
        Me.Button1.TabIndex = 41
        Me.Button1.Text = "Cerrar"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Btoconsultas
        '
        Me.Btoconsultas.Image = My.Resources.Resources.checkOk
        Me.Btoconsultas.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Btoconsultas.Location = New System.Drawing.Point(83, 559)
        Me.Btoconsultas.Margin = New System.Windows.Forms.Padding(4)
        Me.Btoconsultas.Name = "Btoconsultas"
        Me.Btoconsultas.Size = New System.Drawing.Size(132, 74)
        Me.Btoconsultas.TabIndex = 41
        Me.Btoconsultas.Text = "Consulta Resultados"
        Me.Btoconsultas.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Btoconsultas.UseVisualStyleBackColor = True
        '
        'btosalir
        '
        Me.btosalir.Image = My.Resources.Resources.SALIDA
        Me.btosalir.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btosalir.Location = New System.Drawing.Point(1025, 559)
        Me.btosalir.Margin = New System.Windows.Forms.Padding(4)
        Me.btosalir.Name = "btosalir"
        Me.btosalir.Size = New System.Drawing.Size(121, 78)
        Me.btosalir.TabIndex = 40
        Me.btosalir.Text = "Salir"
        Me.btosalir.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btosalir.UseVisualStyleBackColor = True
        '
        'Btoactualizar
        '
        Me.Btoactualizar.Enabled = False
        Me.Btoactualizar.Image = My.Resources.Resources.Error3
        Me.Btoactualizar.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Btoactualizar.Location = New System.Drawing.Point(417, 558)
        Me.Btoactualizar.Margin = New System.Windows.Forms.Padding(4)
        Me.Btoactualizar.Name = "Btoactualizar"
        Me.Btoactualizar.Size = New System.Drawing.Size(133, 74)
        Me.Btoactualizar.TabIndex = 39
        Me.Btoactualizar.Text = "Eliminar"
        Me.Btoactualizar.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Btoactualizar.UseVisualStyleBackColor = True
        '
        'Btoconsulta
        '
        Me.Btoconsulta.Image = My.Resources.Resources.VIEW03B
        Me.Btoconsulta.Location = New System.Drawing.Point(712, 26)
        Me.Btoconsulta.Margin = New System.Windows.Forms.Padding(4)
        Me.Btoconsulta.Name = "Btoconsulta"
        Me.Btoconsulta.Size = New System.Drawing.Size(45, 28)
        Me.Btoconsulta.TabIndex = 38
        Me.Btoconsulta.UseVisualStyleBackColor = True
        Me.Btoconsulta.Visible = False
        '
        'Btorechazos
        '
        Me.Btorechazos.Image = My.Resources.Resources.rechazo
        Me.Btorechazos.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Btorechazos.Location = New System.Drawing.Point(244, 558)
        Me.Btorechazos.Margin = New System.Windows.Forms.Padding(4)
        Me.Btorechazos.Name = "Btorechazos"
        Me.Btorechazos.Size = New System.Drawing.Size(133, 75)
        Me.Btorechazos.TabIndex = 31
        Me.Btorechazos.Text = "Causales de Rechazos"
        Me.Btorechazos.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Btorechazos.UseVisualStyleBackColor = True
        '
        'frmConsultaResultados
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1578, 690)
        Me.Controls.Add(Me.tabresul)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "frmConsultaResultados"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Consulta Resultados de Visación"
        Me.tabresul.ResumeLayout(False)
        Me.Tabresultados.ResumeLayout(False)
        Me.Tabresultados.PerformLayout()
        Me.DatosSalida.ResumeLayout(False)
        Me.DatosSalida.PerformLayout()
        Me.gCausales.ResumeLayout(False)
        CType(Me.Datarechazos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Dataprueba, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Datarechazo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
End Namespace
