Namespace Renvalio
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmInformeProduccion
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        DataGridViewCellStyle6 = New System.Windows.Forms.DataGridViewCellStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmInformeProduccion))
        Me.paginas = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.btoimprimir = New System.Windows.Forms.Button
        Me.btoSolfirmar = New System.Windows.Forms.Button
        Me.Btobuscar = New System.Windows.Forms.Button
        Me.Btofirmar = New System.Windows.Forms.Button
        Me.BtoVisar = New System.Windows.Forms.Button
        Me.Btoeliminar = New System.Windows.Forms.Button
        Me.Btograbar = New System.Windows.Forms.Button
        Me.btosalir = New System.Windows.Forms.Button
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.cboOrigen = New System.Windows.Forms.ComboBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Panel7 = New System.Windows.Forms.Panel
        Me.cboMoneda = New System.Windows.Forms.ComboBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.Panel8 = New System.Windows.Forms.Panel
        Me.Panel20 = New System.Windows.Forms.Panel
        Me.Label5 = New System.Windows.Forms.Label
        Me.CboFirma = New System.Windows.Forms.ComboBox
        Me.Label34 = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.Txtgalpon = New System.Windows.Forms.TextBox
        Me.Txtmanzana = New System.Windows.Forms.TextBox
        Me.Txtrecinto = New System.Windows.Forms.TextBox
        Me.Txtsub = New System.Windows.Forms.TextBox
        Me.CboDestino = New System.Windows.Forms.ComboBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.Datedoc = New System.Windows.Forms.DateTimePicker
        Me.Label26 = New System.Windows.Forms.Label
        Me.Txtnum = New System.Windows.Forms.TextBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Label9 = New System.Windows.Forms.Label
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.Pcarga = New System.Windows.Forms.Panel
        Me.TxtIngresoCreado = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.Txtcifcreado = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.TxtDescripcion = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Txting = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.txtzeta = New System.Windows.Forms.TextBox
        Me.txtcif = New System.Windows.Forms.TextBox
        Me.txtcant = New System.Windows.Forms.TextBox
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.TxtCodigoInsumo = New System.Windows.Forms.TextBox
        Me.btobuscaprod = New System.Windows.Forms.Button
        Me.Btocierra = New System.Windows.Forms.Button
        Me.Bto_Einsumos = New System.Windows.Forms.Button
        Me.BtoAgregar = New System.Windows.Forms.Button
        Me.DataInsumos = New System.Windows.Forms.DataGridView
        Me.idinsumos = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ciftotal = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.inguni = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ingtot = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.bodega = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.cifuni = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Zeta = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Cantidad = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.codigo = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.codara = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.idinforme = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.mtipodoc = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Datadetalle = New System.Windows.Forms.DataGridView
        Me.numite = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.codprodint = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.cant = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.numint = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Label39 = New System.Windows.Forms.Label
        Me.txtcantidad = New System.Windows.Forms.TextBox
        Me.Label22 = New System.Windows.Forms.Label
        Me.TxtCodigo = New System.Windows.Forms.TextBox
        Me.Bto_Eregistro = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.Btodetalle = New System.Windows.Forms.Button
        Me.Txtdescrear = New System.Windows.Forms.TextBox
        Me.paginas.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.Panel20.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.Pcarga.SuspendLayout()
        CType(Me.DataInsumos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Datadetalle, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'paginas
        '
        Me.paginas.Controls.Add(Me.TabPage1)
        Me.paginas.Controls.Add(Me.TabPage2)
        Me.paginas.Location = New System.Drawing.Point(12, 12)
        Me.paginas.Name = "paginas"
        Me.paginas.SelectedIndex = 0
        Me.paginas.Size = New System.Drawing.Size(899, 472)
        Me.paginas.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.LavenderBlush
        Me.TabPage1.Controls.Add(Me.btoimprimir)
        Me.TabPage1.Controls.Add(Me.btoSolfirmar)
        Me.TabPage1.Controls.Add(Me.Btobuscar)
        Me.TabPage1.Controls.Add(Me.Btofirmar)
        Me.TabPage1.Controls.Add(Me.BtoVisar)
        Me.TabPage1.Controls.Add(Me.Btoeliminar)
        Me.TabPage1.Controls.Add(Me.Btograbar)
        Me.TabPage1.Controls.Add(Me.btosalir)
        Me.TabPage1.Controls.Add(Me.Panel2)
        Me.TabPage1.Controls.Add(Me.Panel7)
        Me.TabPage1.Controls.Add(Me.Panel20)
        Me.TabPage1.Controls.Add(Me.Panel5)
        Me.TabPage1.Controls.Add(Me.Panel4)
        Me.TabPage1.Controls.Add(Me.Panel1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(891, 446)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Cabecera"
        '
        'btoimprimir
        '
        Me.btoimprimir.Image = My.Resources.Resources.PRINTR01
        Me.btoimprimir.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btoimprimir.Location = New System.Drawing.Point(299, 369)
        Me.btoimprimir.Name = "btoimprimir"
        Me.btoimprimir.Size = New System.Drawing.Size(90, 55)
        Me.btoimprimir.TabIndex = 69
        Me.btoimprimir.Text = "ver/Imprimir"
        Me.btoimprimir.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btoimprimir.UseVisualStyleBackColor = True
        '
        'btoSolfirmar
        '
        Me.btoSolfirmar.Image = My.Resources.Resources.rechazo
        Me.btoSolfirmar.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btoSolfirmar.Location = New System.Drawing.Point(395, 368)
        Me.btoSolfirmar.Name = "btoSolfirmar"
        Me.btoSolfirmar.Size = New System.Drawing.Size(83, 57)
        Me.btoSolfirmar.TabIndex = 35
        Me.btoSolfirmar.Text = "Solicitar Firmar"
        Me.btoSolfirmar.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btoSolfirmar.UseVisualStyleBackColor = True
        '
        'Btobuscar
        '
        Me.Btobuscar.Image = My.Resources.Resources.VIEW03B
        Me.Btobuscar.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Btobuscar.Location = New System.Drawing.Point(207, 368)
        Me.Btobuscar.Name = "Btobuscar"
        Me.Btobuscar.Size = New System.Drawing.Size(86, 57)
        Me.Btobuscar.TabIndex = 20
        Me.Btobuscar.Text = "Buscar"
        Me.Btobuscar.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Btobuscar.UseVisualStyleBackColor = True
        '
        'Btofirmar
        '
        Me.Btofirmar.Image = My.Resources.Resources.ifirma
        Me.Btofirmar.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Btofirmar.Location = New System.Drawing.Point(614, 368)
        Me.Btofirmar.Name = "Btofirmar"
        Me.Btofirmar.Size = New System.Drawing.Size(91, 57)
        Me.Btofirmar.TabIndex = 19
        Me.Btofirmar.Text = "Enviar Firmado a SVE"
        Me.Btofirmar.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Btofirmar.UseVisualStyleBackColor = True
        '
        'BtoVisar
        '
        Me.BtoVisar.Image = My.Resources.Resources.sve2
        Me.BtoVisar.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.BtoVisar.Location = New System.Drawing.Point(497, 368)
        Me.BtoVisar.Name = "BtoVisar"
        Me.BtoVisar.Size = New System.Drawing.Size(91, 57)
        Me.BtoVisar.TabIndex = 18
        Me.BtoVisar.Text = "Enviar SVE"
        Me.BtoVisar.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.BtoVisar.UseVisualStyleBackColor = True
        '
        'Btoeliminar
        '
        Me.Btoeliminar.Image = My.Resources.Resources.Error3
        Me.Btoeliminar.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Btoeliminar.Location = New System.Drawing.Point(110, 368)
        Me.Btoeliminar.Name = "Btoeliminar"
        Me.Btoeliminar.Size = New System.Drawing.Size(91, 57)
        Me.Btoeliminar.TabIndex = 12
        Me.Btoeliminar.Text = "Eliminar"
        Me.Btoeliminar.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Btoeliminar.UseVisualStyleBackColor = True
        '
        'Btograbar
        '
        Me.Btograbar.Image = My.Resources.Resources.Floppy
        Me.Btograbar.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Btograbar.Location = New System.Drawing.Point(13, 368)
        Me.Btograbar.Name = "Btograbar"
        Me.Btograbar.Size = New System.Drawing.Size(91, 57)
        Me.Btograbar.TabIndex = 11
        Me.Btograbar.Text = "Grabar"
        Me.Btograbar.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Btograbar.UseVisualStyleBackColor = True
        '
        'btosalir
        '
        Me.btosalir.Image = My.Resources.Resources.SALIDA
        Me.btosalir.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btosalir.Location = New System.Drawing.Point(779, 369)
        Me.btosalir.Name = "btosalir"
        Me.btosalir.Size = New System.Drawing.Size(91, 58)
        Me.btosalir.TabIndex = 13
        Me.btosalir.Text = "Salir"
        Me.btosalir.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btosalir.UseVisualStyleBackColor = True
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.LavenderBlush
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.cboOrigen)
        Me.Panel2.Controls.Add(Me.Label2)
        Me.Panel2.Location = New System.Drawing.Point(527, 4)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(364, 39)
        Me.Panel2.TabIndex = 5
        '
        'cboOrigen
        '
        Me.cboOrigen.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboOrigen.FormattingEnabled = True
        Me.cboOrigen.Location = New System.Drawing.Point(171, 7)
        Me.cboOrigen.Name = "cboOrigen"
        Me.cboOrigen.Size = New System.Drawing.Size(171, 21)
        Me.cboOrigen.TabIndex = 0
        Me.cboOrigen.Visible = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(54, 12)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(96, 13)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "Origen Mercancias"
        Me.Label2.Visible = False
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.Color.LavenderBlush
        Me.Panel7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel7.Controls.Add(Me.cboMoneda)
        Me.Panel7.Controls.Add(Me.Label4)
        Me.Panel7.Controls.Add(Me.Panel8)
        Me.Panel7.Location = New System.Drawing.Point(527, 42)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(364, 39)
        Me.Panel7.TabIndex = 7
        '
        'cboMoneda
        '
        Me.cboMoneda.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboMoneda.FormattingEnabled = True
        Me.cboMoneda.Location = New System.Drawing.Point(171, 6)
        Me.cboMoneda.Name = "cboMoneda"
        Me.cboMoneda.Size = New System.Drawing.Size(171, 21)
        Me.cboMoneda.TabIndex = 0
        Me.cboMoneda.Visible = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(54, 4)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(46, 13)
        Me.Label4.TabIndex = 1
        Me.Label4.Text = "Moneda"
        Me.Label4.Visible = False
        '
        'Panel8
        '
        Me.Panel8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel8.Location = New System.Drawing.Point(-2, 41)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(307, 39)
        Me.Panel8.TabIndex = 4
        '
        'Panel20
        '
        Me.Panel20.BackColor = System.Drawing.Color.LavenderBlush
        Me.Panel20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel20.Controls.Add(Me.Label5)
        Me.Panel20.Controls.Add(Me.CboFirma)
        Me.Panel20.Controls.Add(Me.Label34)
        Me.Panel20.Controls.Add(Me.Label33)
        Me.Panel20.Controls.Add(Me.Label27)
        Me.Panel20.Controls.Add(Me.Txtgalpon)
        Me.Panel20.Controls.Add(Me.Txtmanzana)
        Me.Panel20.Controls.Add(Me.Txtrecinto)
        Me.Panel20.Controls.Add(Me.Txtsub)
        Me.Panel20.Controls.Add(Me.CboDestino)
        Me.Panel20.Controls.Add(Me.Label7)
        Me.Panel20.Location = New System.Drawing.Point(4, 80)
        Me.Panel20.Name = "Panel20"
        Me.Panel20.Size = New System.Drawing.Size(887, 117)
        Me.Panel20.TabIndex = 8
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(281, 5)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(173, 13)
        Me.Label5.TabIndex = 17
        Me.Label5.Text = "Persona que Presenta Documento."
        Me.Label5.Visible = False
        '
        'CboFirma
        '
        Me.CboFirma.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CboFirma.FormattingEnabled = True
        Me.CboFirma.Location = New System.Drawing.Point(284, 21)
        Me.CboFirma.Name = "CboFirma"
        Me.CboFirma.Size = New System.Drawing.Size(231, 21)
        Me.CboFirma.TabIndex = 16
        Me.CboFirma.Visible = False
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(102, 55)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(48, 13)
        Me.Label34.TabIndex = 15
        Me.Label34.Text = "Gal/Sitio"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(4, 54)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(44, 13)
        Me.Label33.TabIndex = 14
        Me.Label33.Text = "Recinto"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(54, 55)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(51, 13)
        Me.Label27.TabIndex = 13
        Me.Label27.Text = "Manzana"
        '
        'Txtgalpon
        '
        Me.Txtgalpon.BackColor = System.Drawing.Color.LavenderBlush
        Me.Txtgalpon.Enabled = False
        Me.Txtgalpon.Location = New System.Drawing.Point(105, 71)
        Me.Txtgalpon.Name = "Txtgalpon"
        Me.Txtgalpon.Size = New System.Drawing.Size(43, 20)
        Me.Txtgalpon.TabIndex = 12
        '
        'Txtmanzana
        '
        Me.Txtmanzana.BackColor = System.Drawing.Color.LavenderBlush
        Me.Txtmanzana.Enabled = False
        Me.Txtmanzana.Location = New System.Drawing.Point(56, 71)
        Me.Txtmanzana.Name = "Txtmanzana"
        Me.Txtmanzana.Size = New System.Drawing.Size(46, 20)
        Me.Txtmanzana.TabIndex = 11
        '
        'Txtrecinto
        '
        Me.Txtrecinto.BackColor = System.Drawing.Color.LavenderBlush
        Me.Txtrecinto.Enabled = False
        Me.Txtrecinto.Location = New System.Drawing.Point(4, 71)
        Me.Txtrecinto.Name = "Txtrecinto"
        Me.Txtrecinto.Size = New System.Drawing.Size(51, 20)
        Me.Txtrecinto.TabIndex = 10
        '
        'Txtsub
        '
        Me.Txtsub.BackColor = System.Drawing.Color.LavenderBlush
        Me.Txtsub.Enabled = False
        Me.Txtsub.Location = New System.Drawing.Point(152, 71)
        Me.Txtsub.Name = "Txtsub"
        Me.Txtsub.Size = New System.Drawing.Size(40, 20)
        Me.Txtsub.TabIndex = 9
        '
        'CboDestino
        '
        Me.CboDestino.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CboDestino.FormattingEnabled = True
        Me.CboDestino.Location = New System.Drawing.Point(4, 21)
        Me.CboDestino.Name = "CboDestino"
        Me.CboDestino.Size = New System.Drawing.Size(262, 21)
        Me.CboDestino.TabIndex = 4
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(1, 5)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(94, 13)
        Me.Label7.TabIndex = 2
        Me.Label7.Text = "Ubicación Destino"
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.LavenderBlush
        Me.Panel5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel5.Controls.Add(Me.Label11)
        Me.Panel5.Controls.Add(Me.Label10)
        Me.Panel5.Location = New System.Drawing.Point(171, 42)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(358, 39)
        Me.Panel5.TabIndex = 10
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(46, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(142, 13)
        Me.Label11.TabIndex = 7
        Me.Label11.Text = "Aduana en que se Presenta "
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(155, 13)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(201, 13)
        Me.Label10.TabIndex = 2
        Me.Label10.Text = "IQUIQUE                                07"
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.LavenderBlush
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel4.Controls.Add(Me.Datedoc)
        Me.Panel4.Controls.Add(Me.Label26)
        Me.Panel4.Controls.Add(Me.Txtnum)
        Me.Panel4.Controls.Add(Me.Label13)
        Me.Panel4.Location = New System.Drawing.Point(3, 4)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(169, 77)
        Me.Panel4.TabIndex = 9
        '
        'Datedoc
        '
        Me.Datedoc.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.Datedoc.Location = New System.Drawing.Point(52, 36)
        Me.Datedoc.Name = "Datedoc"
        Me.Datedoc.Size = New System.Drawing.Size(82, 20)
        Me.Datedoc.TabIndex = 11
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(2, 37)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(37, 13)
        Me.Label26.TabIndex = 10
        Me.Label26.Text = "Fecha"
        '
        'Txtnum
        '
        Me.Txtnum.Location = New System.Drawing.Point(55, 5)
        Me.Txtnum.Name = "Txtnum"
        Me.Txtnum.Size = New System.Drawing.Size(78, 20)
        Me.Txtnum.TabIndex = 9
        Me.Txtnum.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(0, 7)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(55, 13)
        Me.Label13.TabIndex = 8
        Me.Label13.Text = "N° Interno"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.LavenderBlush
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.Label9)
        Me.Panel1.Location = New System.Drawing.Point(146, 4)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(383, 39)
        Me.Panel1.TabIndex = 6
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(51, 12)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(170, 13)
        Me.Label9.TabIndex = 1
        Me.Label9.Text = "INFORME DE PRODUCCION"
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.Pcarga)
        Me.TabPage2.Controls.Add(Me.Datadetalle)
        Me.TabPage2.Controls.Add(Me.Label39)
        Me.TabPage2.Controls.Add(Me.txtcantidad)
        Me.TabPage2.Controls.Add(Me.Label22)
        Me.TabPage2.Controls.Add(Me.TxtCodigo)
        Me.TabPage2.Controls.Add(Me.Bto_Eregistro)
        Me.TabPage2.Controls.Add(Me.Button1)
        Me.TabPage2.Controls.Add(Me.Btodetalle)
        Me.TabPage2.Controls.Add(Me.Txtdescrear)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(891, 446)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Productos Terminado"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'Pcarga
        '
        Me.Pcarga.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Pcarga.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Pcarga.Controls.Add(Me.TxtIngresoCreado)
        Me.Pcarga.Controls.Add(Me.Label8)
        Me.Pcarga.Controls.Add(Me.Txtcifcreado)
        Me.Pcarga.Controls.Add(Me.Label6)
        Me.Pcarga.Controls.Add(Me.TxtDescripcion)
        Me.Pcarga.Controls.Add(Me.Label1)
        Me.Pcarga.Controls.Add(Me.Txting)
        Me.Pcarga.Controls.Add(Me.Label3)
        Me.Pcarga.Controls.Add(Me.Label12)
        Me.Pcarga.Controls.Add(Me.txtzeta)
        Me.Pcarga.Controls.Add(Me.txtcif)
        Me.Pcarga.Controls.Add(Me.txtcant)
        Me.Pcarga.Controls.Add(Me.Label31)
        Me.Pcarga.Controls.Add(Me.Label30)
        Me.Pcarga.Controls.Add(Me.Label29)
        Me.Pcarga.Controls.Add(Me.TxtCodigoInsumo)
        Me.Pcarga.Controls.Add(Me.btobuscaprod)
        Me.Pcarga.Controls.Add(Me.Btocierra)
        Me.Pcarga.Controls.Add(Me.Bto_Einsumos)
        Me.Pcarga.Controls.Add(Me.BtoAgregar)
        Me.Pcarga.Controls.Add(Me.DataInsumos)
        Me.Pcarga.Location = New System.Drawing.Point(91, 6)
        Me.Pcarga.Name = "Pcarga"
        Me.Pcarga.Size = New System.Drawing.Size(668, 437)
        Me.Pcarga.TabIndex = 45
        Me.Pcarga.Visible = False
        '
        'TxtIngresoCreado
        '
        Me.TxtIngresoCreado.Location = New System.Drawing.Point(330, 394)
        Me.TxtIngresoCreado.Name = "TxtIngresoCreado"
        Me.TxtIngresoCreado.Size = New System.Drawing.Size(116, 20)
        Me.TxtIngresoCreado.TabIndex = 66
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(260, 397)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(64, 13)
        Me.Label8.TabIndex = 65
        Me.Label8.Text = "Ing. Unitario"
        '
        'Txtcifcreado
        '
        Me.Txtcifcreado.Location = New System.Drawing.Point(114, 394)
        Me.Txtcifcreado.Name = "Txtcifcreado"
        Me.Txtcifcreado.Size = New System.Drawing.Size(116, 20)
        Me.Txtcifcreado.TabIndex = 64
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(43, 397)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(65, 13)
        Me.Label6.TabIndex = 63
        Me.Label6.Text = "Cif Producto"
        '
        'TxtDescripcion
        '
        Me.TxtDescripcion.Enabled = False
        Me.TxtDescripcion.Location = New System.Drawing.Point(46, 121)
        Me.TxtDescripcion.Name = "TxtDescripcion"
        Me.TxtDescripcion.ReadOnly = True
        Me.TxtDescripcion.Size = New System.Drawing.Size(598, 20)
        Me.TxtDescripcion.TabIndex = 62
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(43, 66)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(64, 13)
        Me.Label1.TabIndex = 61
        Me.Label1.Text = "Ing. Unitario"
        '
        'Txting
        '
        Me.Txting.Enabled = False
        Me.Txting.Location = New System.Drawing.Point(45, 85)
        Me.Txting.Name = "Txting"
        Me.Txting.ReadOnly = True
        Me.Txting.Size = New System.Drawing.Size(131, 20)
        Me.Txting.TabIndex = 60
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(41, 11)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(104, 13)
        Me.Label3.TabIndex = 59
        Me.Label3.Text = "Insumos para el Item"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(241, 29)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(29, 13)
        Me.Label12.TabIndex = 58
        Me.Label12.Text = "Zeta"
        '
        'txtzeta
        '
        Me.txtzeta.Enabled = False
        Me.txtzeta.Location = New System.Drawing.Point(244, 45)
        Me.txtzeta.Name = "txtzeta"
        Me.txtzeta.ReadOnly = True
        Me.txtzeta.Size = New System.Drawing.Size(131, 20)
        Me.txtzeta.TabIndex = 57
        '
        'txtcif
        '
        Me.txtcif.Enabled = False
        Me.txtcif.Location = New System.Drawing.Point(246, 85)
        Me.txtcif.Name = "txtcif"
        Me.txtcif.ReadOnly = True
        Me.txtcif.Size = New System.Drawing.Size(131, 20)
        Me.txtcif.TabIndex = 56
        '
        'txtcant
        '
        Me.txtcant.Location = New System.Drawing.Point(419, 45)
        Me.txtcant.Name = "txtcant"
        Me.txtcant.Size = New System.Drawing.Size(131, 20)
        Me.txtcant.TabIndex = 53
        Me.txtcant.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(243, 66)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(58, 13)
        Me.Label31.TabIndex = 55
        Me.Label31.Text = "Cif Unitario"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(416, 29)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(49, 13)
        Me.Label30.TabIndex = 54
        Me.Label30.Text = "Cantidad"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(41, 30)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(77, 13)
        Me.Label29.TabIndex = 51
        Me.Label29.Text = "Código Insumo"
        '
        'TxtCodigoInsumo
        '
        Me.TxtCodigoInsumo.Location = New System.Drawing.Point(44, 45)
        Me.TxtCodigoInsumo.Name = "TxtCodigoInsumo"
        Me.TxtCodigoInsumo.Size = New System.Drawing.Size(131, 20)
        Me.TxtCodigoInsumo.TabIndex = 50
        '
        'btobuscaprod
        '
        Me.btobuscaprod.Image = My.Resources.Resources.VIEW03B
        Me.btobuscaprod.Location = New System.Drawing.Point(181, 42)
        Me.btobuscaprod.Name = "btobuscaprod"
        Me.btobuscaprod.Size = New System.Drawing.Size(34, 23)
        Me.btobuscaprod.TabIndex = 52
        Me.btobuscaprod.UseVisualStyleBackColor = True
        '
        'Btocierra
        '
        Me.Btocierra.Image = My.Resources.Resources.SALIDA
        Me.Btocierra.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Btocierra.Location = New System.Drawing.Point(522, 324)
        Me.Btocierra.Name = "Btocierra"
        Me.Btocierra.Size = New System.Drawing.Size(122, 59)
        Me.Btocierra.TabIndex = 48
        Me.Btocierra.Text = "Cerrar"
        Me.Btocierra.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Btocierra.UseVisualStyleBackColor = True
        '
        'Bto_Einsumos
        '
        Me.Bto_Einsumos.Enabled = False
        Me.Bto_Einsumos.Image = My.Resources.Resources.Error3
        Me.Bto_Einsumos.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Bto_Einsumos.Location = New System.Drawing.Point(522, 237)
        Me.Bto_Einsumos.Name = "Bto_Einsumos"
        Me.Bto_Einsumos.Size = New System.Drawing.Size(122, 59)
        Me.Bto_Einsumos.TabIndex = 47
        Me.Bto_Einsumos.Text = "Eliminar"
        Me.Bto_Einsumos.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Bto_Einsumos.UseVisualStyleBackColor = True
        '
        'BtoAgregar
        '
        Me.BtoAgregar.Image = My.Resources.Resources.BACKUP
        Me.BtoAgregar.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.BtoAgregar.Location = New System.Drawing.Point(522, 161)
        Me.BtoAgregar.Name = "BtoAgregar"
        Me.BtoAgregar.Size = New System.Drawing.Size(122, 59)
        Me.BtoAgregar.TabIndex = 44
        Me.BtoAgregar.Text = "Agregar"
        Me.BtoAgregar.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.BtoAgregar.UseVisualStyleBackColor = True
        '
        'DataInsumos
        '
        Me.DataInsumos.AllowUserToAddRows = False
        Me.DataInsumos.AllowUserToDeleteRows = False
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataInsumos.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.DataInsumos.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataInsumos.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.idinsumos, Me.DataGridViewTextBoxColumn1, Me.ciftotal, Me.inguni, Me.ingtot, Me.bodega, Me.cifuni, Me.Zeta, Me.Cantidad, Me.codigo, Me.codara, Me.idinforme, Me.mtipodoc})
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataInsumos.DefaultCellStyle = DataGridViewCellStyle2
        Me.DataInsumos.Location = New System.Drawing.Point(45, 161)
        Me.DataInsumos.Name = "DataInsumos"
        Me.DataInsumos.ReadOnly = True
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataInsumos.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.DataInsumos.Size = New System.Drawing.Size(409, 216)
        Me.DataInsumos.TabIndex = 43
        '
        'idinsumos
        '
        Me.idinsumos.DataPropertyName = "idinsumos"
        Me.idinsumos.HeaderText = "idinsumos"
        Me.idinsumos.Name = "idinsumos"
        Me.idinsumos.ReadOnly = True
        Me.idinsumos.Visible = False
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "item"
        Me.DataGridViewTextBoxColumn1.HeaderText = "Item"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Visible = False
        Me.DataGridViewTextBoxColumn1.Width = 50
        '
        'ciftotal
        '
        Me.ciftotal.DataPropertyName = "ciftotal"
        Me.ciftotal.HeaderText = "ciftotal"
        Me.ciftotal.Name = "ciftotal"
        Me.ciftotal.ReadOnly = True
        Me.ciftotal.Visible = False
        '
        'inguni
        '
        Me.inguni.DataPropertyName = "inguni"
        Me.inguni.HeaderText = "inguni"
        Me.inguni.Name = "inguni"
        Me.inguni.ReadOnly = True
        Me.inguni.Visible = False
        '
        'ingtot
        '
        Me.ingtot.DataPropertyName = "ingtot"
        Me.ingtot.HeaderText = "ingtot"
        Me.ingtot.Name = "ingtot"
        Me.ingtot.ReadOnly = True
        Me.ingtot.Visible = False
        '
        'bodega
        '
        Me.bodega.DataPropertyName = "bodega"
        Me.bodega.HeaderText = "bodega"
        Me.bodega.Name = "bodega"
        Me.bodega.ReadOnly = True
        Me.bodega.Visible = False
        '
        'cifuni
        '
        Me.cifuni.DataPropertyName = "cifuni"
        Me.cifuni.HeaderText = "cifuni"
        Me.cifuni.Name = "cifuni"
        Me.cifuni.ReadOnly = True
        Me.cifuni.Visible = False
        '
        'Zeta
        '
        Me.Zeta.DataPropertyName = "zeta"
        Me.Zeta.HeaderText = "Zeta"
        Me.Zeta.Name = "Zeta"
        Me.Zeta.ReadOnly = True
        '
        'Cantidad
        '
        Me.Cantidad.DataPropertyName = "cantidad"
        Me.Cantidad.HeaderText = "Cantidad"
        Me.Cantidad.Name = "Cantidad"
        Me.Cantidad.ReadOnly = True
        Me.Cantidad.Width = 70
        '
        'codigo
        '
        Me.codigo.DataPropertyName = "codinsumo"
        Me.codigo.HeaderText = "Código"
        Me.codigo.Name = "codigo"
        Me.codigo.ReadOnly = True
        '
        'codara
        '
        Me.codara.DataPropertyName = "codara"
        Me.codara.HeaderText = "codara"
        Me.codara.Name = "codara"
        Me.codara.ReadOnly = True
        Me.codara.Visible = False
        '
        'idinforme
        '
        Me.idinforme.DataPropertyName = "idinforme"
        Me.idinforme.HeaderText = "idinforme"
        Me.idinforme.Name = "idinforme"
        Me.idinforme.ReadOnly = True
        Me.idinforme.Visible = False
        '
        'mtipodoc
        '
        Me.mtipodoc.DataPropertyName = "tipodoc"
        Me.mtipodoc.HeaderText = "tipodoc"
        Me.mtipodoc.Name = "mtipodoc"
        Me.mtipodoc.ReadOnly = True
        Me.mtipodoc.Visible = False
        '
        'Datadetalle
        '
        Me.Datadetalle.AllowUserToAddRows = False
        Me.Datadetalle.AllowUserToDeleteRows = False
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Datadetalle.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.Datadetalle.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Datadetalle.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.numite, Me.codprodint, Me.cant, Me.numint})
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle6.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Datadetalle.DefaultCellStyle = DataGridViewCellStyle6
        Me.Datadetalle.Location = New System.Drawing.Point(52, 72)
        Me.Datadetalle.Name = "Datadetalle"
        Me.Datadetalle.ReadOnly = True
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Datadetalle.RowHeadersDefaultCellStyle = DataGridViewCellStyle5
        Me.Datadetalle.Size = New System.Drawing.Size(489, 226)
        Me.Datadetalle.TabIndex = 27
        '
        'numite
        '
        Me.numite.DataPropertyName = "item"
        Me.numite.HeaderText = "Item"
        Me.numite.Name = "numite"
        Me.numite.ReadOnly = True
        Me.numite.ToolTipText = "Doble Click en Código para Modificar"
        Me.numite.Width = 50
        '
        'codprodint
        '
        Me.codprodint.DataPropertyName = "idproducto"
        Me.codprodint.HeaderText = "Código"
        Me.codprodint.Name = "codprodint"
        Me.codprodint.ReadOnly = True
        Me.codprodint.ToolTipText = "Doble Click en Código para Modificar"
        Me.codprodint.Width = 150
        '
        'cant
        '
        Me.cant.DataPropertyName = "cantidad"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle7.Format = "N2"
        DataGridViewCellStyle7.NullValue = Nothing
        Me.cant.DefaultCellStyle = DataGridViewCellStyle7
        Me.cant.HeaderText = "Cantidad"
        Me.cant.Name = "cant"
        Me.cant.ReadOnly = True
        '
        'numint
        '
        Me.numint.DataPropertyName = "idinforme"
        Me.numint.HeaderText = "numint"
        Me.numint.Name = "numint"
        Me.numint.ReadOnly = True
        Me.numint.Visible = False
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(198, 32)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(49, 13)
        Me.Label39.TabIndex = 26
        Me.Label39.Text = "Cantidad"
        '
        'txtcantidad
        '
        Me.txtcantidad.Location = New System.Drawing.Point(254, 29)
        Me.txtcantidad.Name = "txtcantidad"
        Me.txtcantidad.Size = New System.Drawing.Size(131, 20)
        Me.txtcantidad.TabIndex = 25
        Me.txtcantidad.Text = "0"
        Me.txtcantidad.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(49, 13)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(86, 13)
        Me.Label22.TabIndex = 24
        Me.Label22.Text = "Código Producto"
        '
        'TxtCodigo
        '
        Me.TxtCodigo.Location = New System.Drawing.Point(52, 29)
        Me.TxtCodigo.Name = "TxtCodigo"
        Me.TxtCodigo.Size = New System.Drawing.Size(102, 20)
        Me.TxtCodigo.TabIndex = 23
        '
        'Bto_Eregistro
        '
        Me.Bto_Eregistro.Enabled = False
        Me.Bto_Eregistro.Image = My.Resources.Resources.Error3
        Me.Bto_Eregistro.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Bto_Eregistro.Location = New System.Drawing.Point(547, 151)
        Me.Bto_Eregistro.Name = "Bto_Eregistro"
        Me.Bto_Eregistro.Size = New System.Drawing.Size(91, 59)
        Me.Bto_Eregistro.TabIndex = 50
        Me.Bto_Eregistro.Text = "Elimina Registro"
        Me.Bto_Eregistro.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Bto_Eregistro.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Image = My.Resources.Resources.VIEW03B
        Me.Button1.Location = New System.Drawing.Point(160, 27)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(36, 23)
        Me.Button1.TabIndex = 51
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Btodetalle
        '
        Me.Btodetalle.Image = My.Resources.Resources.checkOk
        Me.Btodetalle.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Btodetalle.Location = New System.Drawing.Point(547, 72)
        Me.Btodetalle.Name = "Btodetalle"
        Me.Btodetalle.Size = New System.Drawing.Size(91, 57)
        Me.Btodetalle.TabIndex = 46
        Me.Btodetalle.Text = "Agregar"
        Me.Btodetalle.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Btodetalle.UseVisualStyleBackColor = True
        '
        'Txtdescrear
        '
        Me.Txtdescrear.Enabled = False
        Me.Txtdescrear.Location = New System.Drawing.Point(405, 29)
        Me.Txtdescrear.Name = "Txtdescrear"
        Me.Txtdescrear.ReadOnly = True
        Me.Txtdescrear.Size = New System.Drawing.Size(480, 20)
        Me.Txtdescrear.TabIndex = 63
        '
        'frmInformeProduccion
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(950, 523)
        Me.Controls.Add(Me.paginas)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmInformeProduccion"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Crea Informe de Producción"
        Me.paginas.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        Me.Panel20.ResumeLayout(False)
        Me.Panel20.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.Pcarga.ResumeLayout(False)
        Me.Pcarga.PerformLayout()
        CType(Me.DataInsumos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Datadetalle, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents paginas As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents cboOrigen As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents cboMoneda As System.Windows.Forms.ComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents Panel20 As System.Windows.Forms.Panel
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Txtgalpon As System.Windows.Forms.TextBox
    Friend WithEvents Txtmanzana As System.Windows.Forms.TextBox
    Friend WithEvents Txtrecinto As System.Windows.Forms.TextBox
    Friend WithEvents Txtsub As System.Windows.Forms.TextBox
    Friend WithEvents CboDestino As System.Windows.Forms.ComboBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Datedoc As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Txtnum As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Btoeliminar As System.Windows.Forms.Button
    Friend WithEvents Btograbar As System.Windows.Forms.Button
    Friend WithEvents btosalir As System.Windows.Forms.Button
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents txtcantidad As System.Windows.Forms.TextBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents TxtCodigo As System.Windows.Forms.TextBox
    Friend WithEvents Datadetalle As System.Windows.Forms.DataGridView
    Friend WithEvents Pcarga As System.Windows.Forms.Panel
    Friend WithEvents Btocierra As System.Windows.Forms.Button
    Friend WithEvents Bto_Einsumos As System.Windows.Forms.Button
    Friend WithEvents BtoAgregar As System.Windows.Forms.Button
    Friend WithEvents DataInsumos As System.Windows.Forms.DataGridView
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents TxtCodigoInsumo As System.Windows.Forms.TextBox
    Friend WithEvents btobuscaprod As System.Windows.Forms.Button
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents txtzeta As System.Windows.Forms.TextBox
    Friend WithEvents txtcif As System.Windows.Forms.TextBox
    Friend WithEvents txtcant As System.Windows.Forms.TextBox
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents CboFirma As System.Windows.Forms.ComboBox
    Friend WithEvents Btodetalle As System.Windows.Forms.Button
    Friend WithEvents numite As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents codprodint As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cant As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents numint As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Txting As System.Windows.Forms.TextBox
    Friend WithEvents Bto_Eregistro As System.Windows.Forms.Button
    Friend WithEvents BtoVisar As System.Windows.Forms.Button
    Friend WithEvents idinsumos As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ciftotal As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents inguni As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ingtot As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents bodega As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cifuni As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Zeta As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Cantidad As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents codigo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents codara As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents idinforme As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents mtipodoc As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Btofirmar As System.Windows.Forms.Button
    Friend WithEvents Btobuscar As System.Windows.Forms.Button
    Friend WithEvents btoSolfirmar As System.Windows.Forms.Button
    Friend WithEvents btoimprimir As System.Windows.Forms.Button
    Friend WithEvents TxtDescripcion As System.Windows.Forms.TextBox
    Friend WithEvents Txtdescrear As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Txtcifcreado As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents TxtIngresoCreado As System.Windows.Forms.TextBox
End Class
End Namespace
