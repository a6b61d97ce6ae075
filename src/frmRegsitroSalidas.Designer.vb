Namespace Renvalio
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmRegsitroSalidas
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
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmRegsitroSalidas))
        Me.DecIDGlobal = New System.Windows.Forms.TextBox
        Me.Label42 = New System.Windows.Forms.Label
        Me.Txtcantidadbul = New System.Windows.Forms.TextBox
        Me.Label19 = New System.Windows.Forms.Label
        Me.Txtpeso = New System.Windows.Forms.TextBox
        Me.cbotiposBultos = New System.Windows.Forms.ComboBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.CboUbicaciones = New System.Windows.Forms.ComboBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Datagrupo = New System.Windows.Forms.DataGridView
        Me.grupo = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.bod = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.doc = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.idbul = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.can = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.pes = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.codbul = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.des = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ubic = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.DataCarga = New System.Windows.Forms.DataGridView
        Me.numite = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Cantidad = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.descrip = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.bodega = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.codigo = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.numvis = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.fechavis = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Seleccion = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.Pcarga = New System.Windows.Forms.Panel
        Me.BtoSalir = New System.Windows.Forms.Button
        Me.BtoNoselecion = New System.Windows.Forms.Button
        Me.Button7 = New System.Windows.Forms.Button
        Me.Label3 = New System.Windows.Forms.Label
        Me.BtoAgregar = New System.Windows.Forms.Button
        Me.Button6 = New System.Windows.Forms.Button
        Me.BtoDetalle = New System.Windows.Forms.Button
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.cbodocumentos = New System.Windows.Forms.ComboBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.Txtregistro = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.Button1 = New System.Windows.Forms.Button
        Me.Pagina2 = New System.Windows.Forms.TabControl
        Me.Pagina1 = New System.Windows.Forms.TabPage
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.DataDetGrupo = New System.Windows.Forms.DataGridView
        Me.idsalida = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.item = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.docu = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.cod = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.visacion = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ubicsal = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.fvis = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.BtoeliGrupo = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button4 = New System.Windows.Forms.Button
        CType(Me.Datagrupo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.DataCarga, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Pcarga.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.Pagina2.SuspendLayout()
        Me.Pagina1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        CType(Me.DataDetGrupo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DecIDGlobal
        '
        Me.DecIDGlobal.Location = New System.Drawing.Point(160, 121)
        Me.DecIDGlobal.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.DecIDGlobal.Name = "DecIDGlobal"
        Me.DecIDGlobal.Size = New System.Drawing.Size(132, 22)
        Me.DecIDGlobal.TabIndex = 1
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(32, 238)
        Me.Label42.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(107, 17)
        Me.Label42.TabIndex = 37
        Me.Label42.Text = "Cantidad Bultos"
        '
        'Txtcantidadbul
        '
        Me.Txtcantidadbul.Location = New System.Drawing.Point(160, 238)
        Me.Txtcantidadbul.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Txtcantidadbul.Name = "Txtcantidadbul"
        Me.Txtcantidadbul.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Txtcantidadbul.Size = New System.Drawing.Size(227, 22)
        Me.Txtcantidadbul.TabIndex = 33
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(32, 274)
        Me.Label19.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(40, 17)
        Me.Label19.TabIndex = 36
        Me.Label19.Text = "Peso"
        '
        'Txtpeso
        '
        Me.Txtpeso.Location = New System.Drawing.Point(160, 274)
        Me.Txtpeso.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Txtpeso.Name = "Txtpeso"
        Me.Txtpeso.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Txtpeso.Size = New System.Drawing.Size(227, 22)
        Me.Txtpeso.TabIndex = 34
        '
        'cbotiposBultos
        '
        Me.cbotiposBultos.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbotiposBultos.FormattingEnabled = True
        Me.cbotiposBultos.Location = New System.Drawing.Point(160, 197)
        Me.cbotiposBultos.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cbotiposBultos.Name = "cbotiposBultos"
        Me.cbotiposBultos.Size = New System.Drawing.Size(227, 24)
        Me.cbotiposBultos.TabIndex = 32
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(32, 197)
        Me.Label12.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(79, 17)
        Me.Label12.TabIndex = 35
        Me.Label12.Text = "Tipo Bultos"
        '
        'CboUbicaciones
        '
        Me.CboUbicaciones.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CboUbicaciones.FormattingEnabled = True
        Me.CboUbicaciones.Location = New System.Drawing.Point(160, 161)
        Me.CboUbicaciones.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.CboUbicaciones.Name = "CboUbicaciones"
        Me.CboUbicaciones.Size = New System.Drawing.Size(227, 24)
        Me.CboUbicaciones.TabIndex = 38
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(31, 161)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(89, 17)
        Me.Label1.TabIndex = 39
        Me.Label1.Text = "Ubicaciones "
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(32, 124)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(76, 17)
        Me.Label2.TabIndex = 40
        Me.Label2.Text = "Factura N°"
        '
        'Datagrupo
        '
        Me.Datagrupo.AllowUserToAddRows = False
        Me.Datagrupo.AllowUserToDeleteRows = False
        Me.Datagrupo.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Datagrupo.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.grupo, Me.bod, Me.doc, Me.idbul, Me.can, Me.pes, Me.codbul, Me.des, Me.ubic})
        Me.Datagrupo.Location = New System.Drawing.Point(27, 31)
        Me.Datagrupo.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Datagrupo.Name = "Datagrupo"
        Me.Datagrupo.ReadOnly = True
        Me.Datagrupo.Size = New System.Drawing.Size(856, 148)
        Me.Datagrupo.TabIndex = 41
        '
        'grupo
        '
        Me.grupo.DataPropertyName = "idsalida"
        Me.grupo.HeaderText = "N° Grupo"
        Me.grupo.Name = "grupo"
        Me.grupo.ReadOnly = True
        '
        'bod
        '
        Me.bod.DataPropertyName = "bodega"
        Me.bod.HeaderText = "Bodega"
        Me.bod.Name = "bod"
        Me.bod.ReadOnly = True
        Me.bod.Visible = False
        '
        'doc
        '
        Me.doc.DataPropertyName = "numdoc"
        Me.doc.HeaderText = "doc"
        Me.doc.Name = "doc"
        Me.doc.ReadOnly = True
        Me.doc.Visible = False
        '
        'idbul
        '
        Me.idbul.DataPropertyName = "idbulto"
        Me.idbul.HeaderText = "idbul"
        Me.idbul.Name = "idbul"
        Me.idbul.ReadOnly = True
        Me.idbul.Visible = False
        '
        'can
        '
        Me.can.DataPropertyName = "cantidad"
        Me.can.HeaderText = "Cantidad Bultos"
        Me.can.Name = "can"
        Me.can.ReadOnly = True
        '
        'pes
        '
        Me.pes.DataPropertyName = "peso"
        Me.pes.HeaderText = "Peso Bultos"
        Me.pes.Name = "pes"
        Me.pes.ReadOnly = True
        '
        'codbul
        '
        Me.codbul.DataPropertyName = "codigo"
        Me.codbul.HeaderText = "codbul"
        Me.codbul.Name = "codbul"
        Me.codbul.ReadOnly = True
        Me.codbul.Visible = False
        '
        'des
        '
        Me.des.DataPropertyName = "descrip"
        Me.des.HeaderText = "Descripción"
        Me.des.Name = "des"
        Me.des.ReadOnly = True
        '
        'ubic
        '
        Me.ubic.DataPropertyName = "nomubic"
        Me.ubic.HeaderText = "Ubicación"
        Me.ubic.Name = "ubic"
        Me.ubic.ReadOnly = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Datagrupo)
        Me.GroupBox1.Location = New System.Drawing.Point(53, 368)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox1.Size = New System.Drawing.Size(883, 186)
        Me.GroupBox1.TabIndex = 42
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Grupos de Bultos --  Doble Click para Seleccionar Grupo"
        '
        'DataCarga
        '
        Me.DataCarga.AllowUserToAddRows = False
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataCarga.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.DataCarga.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataCarga.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.numite, Me.Cantidad, Me.descrip, Me.bodega, Me.codigo, Me.numvis, Me.fechavis, Me.Seleccion})
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataCarga.DefaultCellStyle = DataGridViewCellStyle5
        Me.DataCarga.Location = New System.Drawing.Point(57, 44)
        Me.DataCarga.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.DataCarga.Name = "DataCarga"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle6.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataCarga.RowHeadersDefaultCellStyle = DataGridViewCellStyle6
        Me.DataCarga.Size = New System.Drawing.Size(756, 437)
        Me.DataCarga.TabIndex = 43
        '
        'numite
        '
        Me.numite.DataPropertyName = "numite"
        Me.numite.HeaderText = "Item"
        Me.numite.Name = "numite"
        Me.numite.ReadOnly = True
        Me.numite.Width = 50
        '
        'Cantidad
        '
        Me.Cantidad.DataPropertyName = "cantidad"
        Me.Cantidad.HeaderText = "Cantidad"
        Me.Cantidad.Name = "Cantidad"
        Me.Cantidad.ReadOnly = True
        Me.Cantidad.Width = 70
        '
        'descrip
        '
        Me.descrip.DataPropertyName = "descrip"
        Me.descrip.HeaderText = "Descripción"
        Me.descrip.Name = "descrip"
        Me.descrip.ReadOnly = True
        Me.descrip.Width = 250
        '
        'bodega
        '
        Me.bodega.DataPropertyName = "bodega"
        Me.bodega.HeaderText = "bodega"
        Me.bodega.Name = "bodega"
        Me.bodega.ReadOnly = True
        Me.bodega.Visible = False
        '
        'codigo
        '
        Me.codigo.DataPropertyName = "codigo"
        Me.codigo.HeaderText = "codigo"
        Me.codigo.Name = "codigo"
        Me.codigo.ReadOnly = True
        Me.codigo.Visible = False
        '
        'numvis
        '
        Me.numvis.DataPropertyName = "numvis"
        Me.numvis.HeaderText = "numvis"
        Me.numvis.Name = "numvis"
        Me.numvis.ReadOnly = True
        Me.numvis.Visible = False
        '
        'fechavis
        '
        Me.fechavis.DataPropertyName = "fechavis"
        Me.fechavis.HeaderText = "fechavis"
        Me.fechavis.Name = "fechavis"
        Me.fechavis.ReadOnly = True
        Me.fechavis.Visible = False
        '
        'Seleccion
        '
        Me.Seleccion.DataPropertyName = "seleccion"
        Me.Seleccion.FalseValue = "false"
        Me.Seleccion.HeaderText = "Selección"
        Me.Seleccion.IndeterminateValue = "false"
        Me.Seleccion.Name = "Seleccion"
        Me.Seleccion.TrueValue = "true"
        Me.Seleccion.Width = 80
        '
        'Pcarga
        '
        Me.Pcarga.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Pcarga.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Pcarga.Controls.Add(Me.BtoSalir)
        Me.Pcarga.Controls.Add(Me.BtoNoselecion)
        Me.Pcarga.Controls.Add(Me.Button7)
        Me.Pcarga.Controls.Add(Me.Label3)
        Me.Pcarga.Controls.Add(Me.BtoAgregar)
        Me.Pcarga.Controls.Add(Me.DataCarga)
        Me.Pcarga.Location = New System.Drawing.Point(39, 23)
        Me.Pcarga.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Pcarga.Name = "Pcarga"
        Me.Pcarga.Size = New System.Drawing.Size(1025, 562)
        Me.Pcarga.TabIndex = 44
        Me.Pcarga.Visible = False
        '
        'BtoSalir
        '
        Me.BtoSalir.Image = My.Resources.Resources.SALIDA
        Me.BtoSalir.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.BtoSalir.Location = New System.Drawing.Point(821, 409)
        Me.BtoSalir.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.BtoSalir.Name = "BtoSalir"
        Me.BtoSalir.Size = New System.Drawing.Size(163, 73)
        Me.BtoSalir.TabIndex = 48
        Me.BtoSalir.Text = "Salir"
        Me.BtoSalir.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.BtoSalir.UseVisualStyleBackColor = True
        '
        'BtoNoselecion
        '
        Me.BtoNoselecion.Image = My.Resources.Resources.Error3
        Me.BtoNoselecion.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.BtoNoselecion.Location = New System.Drawing.Point(821, 126)
        Me.BtoNoselecion.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.BtoNoselecion.Name = "BtoNoselecion"
        Me.BtoNoselecion.Size = New System.Drawing.Size(163, 73)
        Me.BtoNoselecion.TabIndex = 47
        Me.BtoNoselecion.Text = "Cancelar-Seleccionar Todo"
        Me.BtoNoselecion.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.BtoNoselecion.UseVisualStyleBackColor = True
        '
        'Button7
        '
        Me.Button7.Image = My.Resources.Resources.checkOk
        Me.Button7.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button7.Location = New System.Drawing.Point(821, 44)
        Me.Button7.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(163, 73)
        Me.Button7.TabIndex = 46
        Me.Button7.Text = "Seleccionar Todo"
        Me.Button7.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(21, 20)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(198, 17)
        Me.Label3.TabIndex = 45
        Me.Label3.Text = "Seleccione Itemes para Bultos"
        '
        'BtoAgregar
        '
        Me.BtoAgregar.Image = My.Resources.Resources.BACKUP
        Me.BtoAgregar.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.BtoAgregar.Location = New System.Drawing.Point(821, 295)
        Me.BtoAgregar.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.BtoAgregar.Name = "BtoAgregar"
        Me.BtoAgregar.Size = New System.Drawing.Size(163, 73)
        Me.BtoAgregar.TabIndex = 44
        Me.BtoAgregar.Text = "Agregar"
        Me.BtoAgregar.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.BtoAgregar.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.Image = My.Resources.Resources._21_ico_4
        Me.Button6.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button6.Location = New System.Drawing.Point(480, 250)
        Me.Button6.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(180, 62)
        Me.Button6.TabIndex = 45
        Me.Button6.Text = "Crear Grupo"
        Me.Button6.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button6.UseVisualStyleBackColor = True
        '
        'BtoDetalle
        '
        Me.BtoDetalle.Enabled = False
        Me.BtoDetalle.Image = My.Resources.Resources.BACKUP
        Me.BtoDetalle.Location = New System.Drawing.Point(668, 249)
        Me.BtoDetalle.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.BtoDetalle.Name = "BtoDetalle"
        Me.BtoDetalle.Size = New System.Drawing.Size(180, 63)
        Me.BtoDetalle.TabIndex = 47
        Me.BtoDetalle.Text = "Detalle Grupo"
        Me.BtoDetalle.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.BtoDetalle.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.cbodocumentos)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.Txtregistro)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.BtoDetalle)
        Me.GroupBox2.Controls.Add(Me.DecIDGlobal)
        Me.GroupBox2.Controls.Add(Me.Button6)
        Me.GroupBox2.Controls.Add(Me.Button1)
        Me.GroupBox2.Controls.Add(Me.CboUbicaciones)
        Me.GroupBox2.Controls.Add(Me.Label19)
        Me.GroupBox2.Controls.Add(Me.Label42)
        Me.GroupBox2.Controls.Add(Me.Txtpeso)
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Controls.Add(Me.Txtcantidadbul)
        Me.GroupBox2.Controls.Add(Me.cbotiposBultos)
        Me.GroupBox2.Controls.Add(Me.Label12)
        Me.GroupBox2.Location = New System.Drawing.Point(39, 41)
        Me.GroupBox2.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox2.Size = New System.Drawing.Size(897, 319)
        Me.GroupBox2.TabIndex = 48
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Datos Grupo Salida"
        '
        'cbodocumentos
        '
        Me.cbodocumentos.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbodocumentos.FormattingEnabled = True
        Me.cbodocumentos.Location = New System.Drawing.Point(160, 30)
        Me.cbodocumentos.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cbodocumentos.Name = "cbodocumentos"
        Me.cbodocumentos.Size = New System.Drawing.Size(383, 24)
        Me.cbodocumentos.TabIndex = 51
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(37, 39)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(112, 17)
        Me.Label5.TabIndex = 50
        Me.Label5.Text = "Tipo Documento"
        '
        'Txtregistro
        '
        Me.Txtregistro.Enabled = False
        Me.Txtregistro.Location = New System.Drawing.Point(160, 85)
        Me.Txtregistro.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Txtregistro.Name = "Txtregistro"
        Me.Txtregistro.ReadOnly = True
        Me.Txtregistro.Size = New System.Drawing.Size(132, 22)
        Me.Txtregistro.TabIndex = 49
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(32, 89)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(72, 17)
        Me.Label4.TabIndex = 48
        Me.Label4.Text = " N° Grupo"
        '
        'Button1
        '
        Me.Button1.Image = My.Resources.Resources.VIEW03B
        Me.Button1.Location = New System.Drawing.Point(316, 118)
        Me.Button1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(47, 28)
        Me.Button1.TabIndex = 2
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Pagina2
        '
        Me.Pagina2.Controls.Add(Me.Pagina1)
        Me.Pagina2.Controls.Add(Me.TabPage2)
        Me.Pagina2.Location = New System.Drawing.Point(16, 15)
        Me.Pagina2.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Pagina2.Name = "Pagina2"
        Me.Pagina2.SelectedIndex = 0
        Me.Pagina2.Size = New System.Drawing.Size(1105, 598)
        Me.Pagina2.TabIndex = 50
        '
        'Pagina1
        '
        Me.Pagina1.Controls.Add(Me.Pcarga)
        Me.Pagina1.Controls.Add(Me.GroupBox2)
        Me.Pagina1.Controls.Add(Me.GroupBox1)
        Me.Pagina1.Location = New System.Drawing.Point(4, 25)
        Me.Pagina1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Pagina1.Name = "Pagina1"
        Me.Pagina1.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Pagina1.Size = New System.Drawing.Size(1097, 569)
        Me.Pagina1.TabIndex = 0
        Me.Pagina1.Text = "Grupo"
        Me.Pagina1.UseVisualStyleBackColor = True
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.DataDetGrupo)
        Me.TabPage2.Location = New System.Drawing.Point(4, 25)
        Me.TabPage2.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TabPage2.Size = New System.Drawing.Size(1097, 569)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Detalle de Grupo"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'DataDetGrupo
        '
        Me.DataDetGrupo.AllowUserToAddRows = False
        Me.DataDetGrupo.AllowUserToDeleteRows = False
        Me.DataDetGrupo.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataDetGrupo.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.idsalida, Me.item, Me.docu, Me.cod, Me.visacion, Me.ubicsal, Me.fvis})
        Me.DataDetGrupo.Location = New System.Drawing.Point(56, 41)
        Me.DataDetGrupo.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.DataDetGrupo.Name = "DataDetGrupo"
        Me.DataDetGrupo.ReadOnly = True
        Me.DataDetGrupo.Size = New System.Drawing.Size(915, 497)
        Me.DataDetGrupo.TabIndex = 0
        '
        'idsalida
        '
        Me.idsalida.DataPropertyName = "idsalida"
        Me.idsalida.HeaderText = "idsalida"
        Me.idsalida.Name = "idsalida"
        Me.idsalida.ReadOnly = True
        Me.idsalida.Visible = False
        '
        'item
        '
        Me.item.DataPropertyName = "numite"
        Me.item.HeaderText = "Item"
        Me.item.Name = "item"
        Me.item.ReadOnly = True
        '
        'docu
        '
        Me.docu.DataPropertyName = "numdoc"
        Me.docu.HeaderText = "Documento"
        Me.docu.Name = "docu"
        Me.docu.ReadOnly = True
        '
        'cod
        '
        Me.cod.DataPropertyName = "codigo"
        Me.cod.HeaderText = "Código"
        Me.cod.Name = "cod"
        Me.cod.ReadOnly = True
        Me.cod.Visible = False
        '
        'visacion
        '
        Me.visacion.DataPropertyName = "numvis"
        Me.visacion.HeaderText = "Visación"
        Me.visacion.Name = "visacion"
        Me.visacion.ReadOnly = True
        '
        'ubicsal
        '
        Me.ubicsal.DataPropertyName = "bodega"
        Me.ubicsal.HeaderText = "Bodega"
        Me.ubicsal.Name = "ubicsal"
        Me.ubicsal.ReadOnly = True
        Me.ubicsal.Visible = False
        '
        'fvis
        '
        Me.fvis.DataPropertyName = "fechavis"
        Me.fvis.HeaderText = "Fecha Visación"
        Me.fvis.Name = "fvis"
        Me.fvis.ReadOnly = True
        '
        'BtoeliGrupo
        '
        Me.BtoeliGrupo.Enabled = False
        Me.BtoeliGrupo.Image = My.Resources.Resources.Error3
        Me.BtoeliGrupo.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.BtoeliGrupo.Location = New System.Drawing.Point(247, 636)
        Me.BtoeliGrupo.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.BtoeliGrupo.Name = "BtoeliGrupo"
        Me.BtoeliGrupo.Size = New System.Drawing.Size(163, 73)
        Me.BtoeliGrupo.TabIndex = 51
        Me.BtoeliGrupo.Text = "Eliminar Grupo"
        Me.BtoeliGrupo.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.BtoeliGrupo.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Image = My.Resources.Resources.SALIDA
        Me.Button3.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button3.Location = New System.Drawing.Point(668, 635)
        Me.Button3.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(163, 73)
        Me.Button3.TabIndex = 49
        Me.Button3.Text = "Salir"
        Me.Button3.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Enabled = False
        Me.Button2.Image = My.Resources.Resources.SATLITE
        Me.Button2.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button2.Location = New System.Drawing.Point(43, 635)
        Me.Button2.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(171, 74)
        Me.Button2.TabIndex = 3
        Me.Button2.Text = "Registro Salidas"
        Me.Button2.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(496, 655)
        Me.Button4.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(100, 28)
        Me.Button4.TabIndex = 52
        Me.Button4.Text = "Button4"
        Me.Button4.UseVisualStyleBackColor = True
        Me.Button4.Visible = False
        '
        'frmRegsitroSalidas
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1356, 741)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.BtoeliGrupo)
        Me.Controls.Add(Me.Pagina2)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Name = "frmRegsitroSalidas"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Regsitro Salidas desde Bodega"
        CType(Me.Datagrupo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.DataCarga, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Pcarga.ResumeLayout(False)
        Me.Pcarga.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.Pagina2.ResumeLayout(False)
        Me.Pagina1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        CType(Me.DataDetGrupo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents DecIDGlobal As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Txtcantidadbul As System.Windows.Forms.TextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Txtpeso As System.Windows.Forms.TextBox
    Friend WithEvents cbotiposBultos As System.Windows.Forms.ComboBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents CboUbicaciones As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Datagrupo As System.Windows.Forms.DataGridView
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents DataCarga As System.Windows.Forms.DataGridView
    Friend WithEvents Pcarga As System.Windows.Forms.Panel
    Friend WithEvents BtoAgregar As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents BtoDetalle As System.Windows.Forms.Button
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Txtregistro As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents numite As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Cantidad As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents descrip As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents bodega As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents codigo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents numvis As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents fechavis As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Seleccion As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents BtoSalir As System.Windows.Forms.Button
    Friend WithEvents BtoNoselecion As System.Windows.Forms.Button
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents cbodocumentos As System.Windows.Forms.ComboBox
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Pagina2 As System.Windows.Forms.TabControl
    Friend WithEvents Pagina1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents DataDetGrupo As System.Windows.Forms.DataGridView
    Friend WithEvents grupo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents bod As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents doc As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents idbul As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents can As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents pes As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents codbul As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents des As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ubic As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BtoeliGrupo As System.Windows.Forms.Button
    Friend WithEvents idsalida As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents item As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents docu As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cod As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents visacion As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ubicsal As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents fvis As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Button4 As System.Windows.Forms.Button
End Class
End Namespace
