Namespace Renvalio
Partial Class frmDocumentosIngreso
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle29 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle27 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle24 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle23 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle22 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle30 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle28 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle25 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle26 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle31 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle32 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle33 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle34 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle35 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle36 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle37 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle38 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle39 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle40 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmDocumentosIngreso))
        Me.paginas = New System.Windows.Forms.TabControl()
        Me.Cabecera = New System.Windows.Forms.TabPage()
        Me.Panel16 = New System.Windows.Forms.Panel()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.Txtglosadoc = New System.Windows.Forms.TextBox()
        Me.btoimprimir = New System.Windows.Forms.Button()
        Me.btoSolfirmar = New System.Windows.Forms.Button()
        Me.Btofirmar = New System.Windows.Forms.Button()
        Me.BtoBuscar = New System.Windows.Forms.Button()
        Me.Btogenerar = New System.Windows.Forms.Button()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.txtadicional = New System.Windows.Forms.TextBox()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.cboalmacenista = New System.Windows.Forms.ComboBox()
        Me.Btoeliminar = New System.Windows.Forms.Button()
        Me.Btograbar = New System.Windows.Forms.Button()
        Me.btosalir = New System.Windows.Forms.Button()
        Me.Txtdescripcion = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Panel15 = New System.Windows.Forms.Panel()
        Me.Txttipogar = New System.Windows.Forms.TextBox()
        Me.Txtanoga = New System.Windows.Forms.TextBox()
        Me.Txtgarantia = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Panel20 = New System.Windows.Forms.Panel()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Txtgalpon = New System.Windows.Forms.TextBox()
        Me.Txtmanzana = New System.Windows.Forms.TextBox()
        Me.Txtrecinto = New System.Windows.Forms.TextBox()
        Me.Txtsub = New System.Windows.Forms.TextBox()
        Me.CboDestino = New System.Windows.Forms.ComboBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Panel17 = New System.Windows.Forms.Panel()
        Me.txtnombreemp = New System.Windows.Forms.TextBox()
        Me.Panel18 = New System.Windows.Forms.Panel()
        Me.Panel14 = New System.Windows.Forms.Panel()
        Me.Cbocomuna = New System.Windows.Forms.ComboBox()
        Me.cbopto = New System.Windows.Forms.ComboBox()
        Me.lbtcomuna = New System.Windows.Forms.Label()
        Me.cbopais = New System.Windows.Forms.ComboBox()
        Me.CbozonaExtension = New System.Windows.Forms.ComboBox()
        Me.LzonaExt = New System.Windows.Forms.Label()
        Me.Cboregion = New System.Windows.Forms.ComboBox()
        Me.Lresto = New System.Windows.Forms.Label()
        Me.Cboaduana = New System.Windows.Forms.ComboBox()
        Me.Lzona = New System.Windows.Forms.Label()
        Me.CboViatrans = New System.Windows.Forms.ComboBox()
        Me.CbopaisProcedencia = New System.Windows.Forms.ComboBox()
        Me.Chnac = New System.Windows.Forms.CheckBox()
        Me.Chextranjero = New System.Windows.Forms.CheckBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Ltransporte = New System.Windows.Forms.Label()
        Me.Lprocedencia = New System.Windows.Forms.Label()
        Me.lpais = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Panel12 = New System.Windows.Forms.Panel()
        Me.Datecontrato = New System.Windows.Forms.DateTimePicker()
        Me.Txtcontrato = New System.Windows.Forms.TextBox()
        Me.Txtdiremp = New System.Windows.Forms.TextBox()
        Me.Panel13 = New System.Windows.Forms.Panel()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.txtdigito = New System.Windows.Forms.TextBox()
        Me.Txtrut = New System.Windows.Forms.TextBox()
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.CboProveedor = New System.Windows.Forms.ComboBox()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Txtfactura = New System.Windows.Forms.TextBox()
        Me.Lmonto = New System.Windows.Forms.Label()
        Me.Txtmontooperacion = New System.Windows.Forms.TextBox()
        Me.Chseguro = New System.Windows.Forms.CheckBox()
        Me.Chflete = New System.Windows.Forms.CheckBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.txtcif = New System.Windows.Forms.TextBox()
        Me.Txtseguro = New System.Windows.Forms.TextBox()
        Me.Txtflete = New System.Windows.Forms.TextBox()
        Me.txtfob = New System.Windows.Forms.TextBox()
        Me.CboClausula = New System.Windows.Forms.ComboBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.cboMoneda = New System.Windows.Forms.ComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Datedoc = New System.Windows.Forms.DateTimePicker()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.cboTramite = New System.Windows.Forms.ComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.cboOrigen = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.itemesd = New System.Windows.Forms.TabPage()
        Me.Lbmedida = New System.Windows.Forms.Label()
        Me.TxtCantidaArancelaria = New System.Windows.Forms.TextBox()
        Me.Pcarga = New System.Windows.Forms.Panel()
        Me.BtoAgregar = New System.Windows.Forms.Button()
        Me.txtPathArchivo = New System.Windows.Forms.TextBox()
        Me.btnSaveFile = New System.Windows.Forms.Button()
        Me.DataCarga = New System.Windows.Forms.DataGridView()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.barra = New System.Windows.Forms.ProgressBar()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.Btoquitar = New System.Windows.Forms.Button()
        Me.BtoDescriptor = New System.Windows.Forms.Button()
        Me.Btogrbar = New System.Windows.Forms.Button()
        Me.Datadescriptores = New System.Windows.Forms.DataGridView()
        Me.Nombre = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Valor = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.descriptor = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.codigo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.arancel = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.lista = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.Txtcifdoc = New System.Windows.Forms.TextBox()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.ms = New System.Windows.Forms.Label()
        Me.Lpor = New System.Windows.Forms.Label()
        Me.BtoRecalcular = New System.Windows.Forms.Button()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.Txtajustar = New System.Windows.Forms.TextBox()
        Me.Pbarra = New System.Windows.Forms.Panel()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.Txtembarque = New System.Windows.Forms.TextBox()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.Txttotalcif = New System.Windows.Forms.TextBox()
        Me.txtuset = New System.Windows.Forms.TextBox()
        Me.txtunmedida = New System.Windows.Forms.TextBox()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.txtcantidad = New System.Windows.Forms.TextBox()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Datadetalle = New System.Windows.Forms.DataGridView()
        Me.numite = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.can_arancelaria = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.codprodint = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cant = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cifuni = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.totcif = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.unimed = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ciftot = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.foitem = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uniporset = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Txtcifunitario = New System.Windows.Forms.TextBox()
        Me.Txtcifitem = New System.Windows.Forms.TextBox()
        Me.Txtfobitem = New System.Windows.Forms.TextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.TxtCodigo = New System.Windows.Forms.TextBox()
        Me.Btosalitem = New System.Windows.Forms.Button()
        Me.BtoeliminaItem = New System.Windows.Forms.Button()
        Me.BtograbaItem = New System.Windows.Forms.Button()
        Me.BtoCarga = New System.Windows.Forms.Button()
        Me.BtobProd = New System.Windows.Forms.Button()
        Me.Adjunto = New System.Windows.Forms.TabPage()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Txtcantidadbul = New System.Windows.Forms.TextBox()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.txtdesbultos = New System.Windows.Forms.TextBox()
        Me.BtoEliminaBul = New System.Windows.Forms.Button()
        Me.BtoGrabarBul = New System.Windows.Forms.Button()
        Me.Databultos = New System.Windows.Forms.DataGridView()
        Me.id = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.nombul = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.idbultos = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cantidad = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.peso = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.des = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Txtpeso = New System.Windows.Forms.TextBox()
        Me.cbotiposBultos = New System.Windows.Forms.ComboBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.txtdigadj = New System.Windows.Forms.TextBox()
        Me.Txtrutadj = New System.Windows.Forms.TextBox()
        Me.btoEliminaAd = New System.Windows.Forms.Button()
        Me.cboTipoAdjuntos = New System.Windows.Forms.ComboBox()
        Me.BtoGrabarAd = New System.Windows.Forms.Button()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.dataAdjuntos = New System.Windows.Forms.DataGridView()
        Me.tipdoc = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.nrodoc = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.fecha = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cemisor = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.nomadu = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.mauto = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.mcod = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.rut = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dig = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.caduana = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.nomadj = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.CboaduanaAdj = New System.Windows.Forms.ComboBox()
        Me.dfecha = New System.Windows.Forms.DateTimePicker()
        Me.TxtnumEmisor = New System.Windows.Forms.TextBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Txtemisor = New System.Windows.Forms.TextBox()
        Me.contenedor = New System.Windows.Forms.TabPage()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.btoeliminacont = New System.Windows.Forms.Button()
        Me.btograbarcont = New System.Windows.Forms.Button()
        Me.Datacont = New System.Windows.Forms.DataGridView()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Txtnumerocontenedor = New System.Windows.Forms.TextBox()
        Me.cbotipocontenedor = New System.Windows.Forms.ComboBox()
        Me.autorizacion = New System.Windows.Forms.TabPage()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.btoeliminaorg = New System.Windows.Forms.Button()
        Me.btograbaorg = New System.Windows.Forms.Button()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.txtglosa = New System.Windows.Forms.TextBox()
        Me.Dateorg = New System.Windows.Forms.DateTimePicker()
        Me.Txtnumero = New System.Windows.Forms.TextBox()
        Me.Txttipo = New System.Windows.Forms.TextBox()
        Me.cboorganismos = New System.Windows.Forms.ComboBox()
        Me.Txtdeclara = New System.Windows.Forms.TextBox()
        Me.cboitemes = New System.Windows.Forms.ComboBox()
        Me.Dataorg = New System.Windows.Forms.DataGridView()
        Me.odescrip = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.noitem = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.onumero = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ofecha = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.odeclara = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.oglosa = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.otipo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.oid = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ocodigo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.nomcont = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.nrocont = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.idcont = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.idcontenedor = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.sello = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.paginas.SuspendLayout()
        Me.Cabecera.SuspendLayout()
        Me.Panel16.SuspendLayout()
        Me.Panel15.SuspendLayout()
        Me.Panel20.SuspendLayout()
        Me.Panel17.SuspendLayout()
        Me.Panel14.SuspendLayout()
        Me.Panel12.SuspendLayout()
        Me.Panel10.SuspendLayout()
        Me.Panel9.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.itemesd.SuspendLayout()
        Me.Pcarga.SuspendLayout()
        CType(Me.DataCarga, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Datadescriptores, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Pbarra.SuspendLayout()
        CType(Me.Datadetalle, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Adjunto.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.Databultos, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.dataAdjuntos, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.contenedor.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.Datacont, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.autorizacion.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        CType(Me.Dataorg, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'paginas
        '
        Me.paginas.Controls.Add(Me.Cabecera)
        Me.paginas.Controls.Add(Me.itemesd)
        Me.paginas.Controls.Add(Me.Adjunto)
        Me.paginas.Controls.Add(Me.contenedor)
        Me.paginas.Controls.Add(Me.autorizacion)
        Me.paginas.Location = New System.Drawing.Point(0, 4)
        Me.paginas.Margin = New System.Windows.Forms.Padding(4)
        Me.paginas.Name = "paginas"
        Me.paginas.SelectedIndex = 0
        Me.paginas.Size = New System.Drawing.Size(1195, 726)
        Me.paginas.TabIndex = 0
        '
        'Cabecera
        '
        Me.Cabecera.Controls.Add(Me.Panel16)
        Me.Cabecera.Controls.Add(Me.Panel15)
        Me.Cabecera.Controls.Add(Me.Panel20)
        Me.Cabecera.Controls.Add(Me.Panel17)
        Me.Cabecera.Controls.Add(Me.Panel14)
        Me.Cabecera.Controls.Add(Me.Panel12)
        Me.Cabecera.Controls.Add(Me.Panel10)
        Me.Cabecera.Controls.Add(Me.Panel9)
        Me.Cabecera.Controls.Add(Me.Panel7)
        Me.Cabecera.Controls.Add(Me.Panel5)
        Me.Cabecera.Controls.Add(Me.Panel4)
        Me.Cabecera.Controls.Add(Me.Panel3)
        Me.Cabecera.Controls.Add(Me.Panel2)
        Me.Cabecera.Controls.Add(Me.Panel1)
        Me.Cabecera.Location = New System.Drawing.Point(4, 25)
        Me.Cabecera.Margin = New System.Windows.Forms.Padding(4)
        Me.Cabecera.Name = "Cabecera"
        Me.Cabecera.Padding = New System.Windows.Forms.Padding(4)
        Me.Cabecera.Size = New System.Drawing.Size(1187, 697)
        Me.Cabecera.TabIndex = 0
        Me.Cabecera.Text = "Datos Ingreso"
        Me.Cabecera.UseVisualStyleBackColor = True
        '
        'Panel16
        '
        Me.Panel16.BackColor = System.Drawing.Color.LavenderBlush
        Me.Panel16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel16.Controls.Add(Me.Label60)
        Me.Panel16.Controls.Add(Me.Txtglosadoc)
        Me.Panel16.Controls.Add(Me.btoimprimir)
        Me.Panel16.Controls.Add(Me.btoSolfirmar)
        Me.Panel16.Controls.Add(Me.Btofirmar)
        Me.Panel16.Controls.Add(Me.BtoBuscar)
        Me.Panel16.Controls.Add(Me.Btogenerar)
        Me.Panel16.Controls.Add(Me.Label53)
        Me.Panel16.Controls.Add(Me.txtadicional)
        Me.Panel16.Controls.Add(Me.Label35)
        Me.Panel16.Controls.Add(Me.cboalmacenista)
        Me.Panel16.Controls.Add(Me.Btoeliminar)
        Me.Panel16.Controls.Add(Me.Btograbar)
        Me.Panel16.Controls.Add(Me.btosalir)
        Me.Panel16.Controls.Add(Me.Txtdescripcion)
        Me.Panel16.Controls.Add(Me.Label21)
        Me.Panel16.Location = New System.Drawing.Point(-5, 458)
        Me.Panel16.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel16.Name = "Panel16"
        Me.Panel16.Size = New System.Drawing.Size(1189, 236)
        Me.Panel16.TabIndex = 6
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Location = New System.Drawing.Point(13, 71)
        Me.Label60.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(45, 17)
        Me.Label60.TabIndex = 73
        Me.Label60.Text = "Glosa"
        '
        'Txtglosadoc
        '
        Me.Txtglosadoc.Location = New System.Drawing.Point(80, 71)
        Me.Txtglosadoc.Margin = New System.Windows.Forms.Padding(4)
        Me.Txtglosadoc.Name = "Txtglosadoc"
        Me.Txtglosadoc.Size = New System.Drawing.Size(1080, 22)
        Me.Txtglosadoc.TabIndex = 72
        '
        'btoimprimir
        '
        Me.btoimprimir.Enabled = False
        Me.btoimprimir.Image = My.Resources.Resources.PRINTR01
        Me.btoimprimir.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btoimprimir.Location = New System.Drawing.Point(445, 117)
        Me.btoimprimir.Margin = New System.Windows.Forms.Padding(4)
        Me.btoimprimir.Name = "btoimprimir"
        Me.btoimprimir.Size = New System.Drawing.Size(116, 70)
        Me.btoimprimir.TabIndex = 69
        Me.btoimprimir.Text = "ver/Imprimir"
        Me.btoimprimir.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btoimprimir.UseVisualStyleBackColor = True
        '
        'btoSolfirmar
        '
        Me.btoSolfirmar.Enabled = False
        Me.btoSolfirmar.Image = My.Resources.Resources.rechazo
        Me.btoSolfirmar.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btoSolfirmar.Location = New System.Drawing.Point(691, 113)
        Me.btoSolfirmar.Margin = New System.Windows.Forms.Padding(4)
        Me.btoSolfirmar.Name = "btoSolfirmar"
        Me.btoSolfirmar.Size = New System.Drawing.Size(111, 73)
        Me.btoSolfirmar.TabIndex = 34
        Me.btoSolfirmar.Text = "Solicitar Firmar"
        Me.btoSolfirmar.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btoSolfirmar.UseVisualStyleBackColor = True
        '
        'Btofirmar
        '
        Me.Btofirmar.Image = My.Resources.Resources.ifirma
        Me.Btofirmar.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Btofirmar.Location = New System.Drawing.Point(933, 112)
        Me.Btofirmar.Margin = New System.Windows.Forms.Padding(4)
        Me.Btofirmar.Name = "Btofirmar"
        Me.Btofirmar.Size = New System.Drawing.Size(121, 73)
        Me.Btofirmar.TabIndex = 33
        Me.Btofirmar.Text = "Enviar Firmado a SVE"
        Me.Btofirmar.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Btofirmar.UseVisualStyleBackColor = True
        '
        'BtoBuscar
        '
        Me.BtoBuscar.Image = My.Resources.Resources.VIEW03B
        Me.BtoBuscar.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.BtoBuscar.Location = New System.Drawing.Point(304, 114)
        Me.BtoBuscar.Margin = New System.Windows.Forms.Padding(4)
        Me.BtoBuscar.Name = "BtoBuscar"
        Me.BtoBuscar.Size = New System.Drawing.Size(117, 73)
        Me.BtoBuscar.TabIndex = 32
        Me.BtoBuscar.Text = "Buscar"
        Me.BtoBuscar.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.BtoBuscar.UseVisualStyleBackColor = True
        '
        'Btogenerar
        '
        Me.Btogenerar.Image = My.Resources.Resources.sve2
        Me.Btogenerar.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Btogenerar.Location = New System.Drawing.Point(809, 113)
        Me.Btogenerar.Margin = New System.Windows.Forms.Padding(4)
        Me.Btogenerar.Name = "Btogenerar"
        Me.Btogenerar.Size = New System.Drawing.Size(117, 73)
        Me.Btogenerar.TabIndex = 31
        Me.Btogenerar.Text = "Enviar"
        Me.Btogenerar.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Btogenerar.UseVisualStyleBackColor = True
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Location = New System.Drawing.Point(705, 6)
        Me.Label53.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(142, 17)
        Me.Label53.TabIndex = 30
        Me.Label53.Text = "Información Adicional"
        '
        'txtadicional
        '
        Me.txtadicional.Location = New System.Drawing.Point(703, 26)
        Me.txtadicional.Margin = New System.Windows.Forms.Padding(4)
        Me.txtadicional.Name = "txtadicional"
        Me.txtadicional.Size = New System.Drawing.Size(457, 22)
        Me.txtadicional.TabIndex = 2
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(8, 5)
        Me.Label35.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(84, 17)
        Me.Label35.TabIndex = 28
        Me.Label35.Text = "Almacenista"
        '
        'cboalmacenista
        '
        Me.cboalmacenista.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboalmacenista.FormattingEnabled = True
        Me.cboalmacenista.Location = New System.Drawing.Point(12, 25)
        Me.cboalmacenista.Margin = New System.Windows.Forms.Padding(4)
        Me.cboalmacenista.Name = "cboalmacenista"
        Me.cboalmacenista.Size = New System.Drawing.Size(237, 24)
        Me.cboalmacenista.TabIndex = 0
        '
        'Btoeliminar
        '
        Me.Btoeliminar.Image = My.Resources.Resources.Error3
        Me.Btoeliminar.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Btoeliminar.Location = New System.Drawing.Point(155, 117)
        Me.Btoeliminar.Margin = New System.Windows.Forms.Padding(4)
        Me.Btoeliminar.Name = "Btoeliminar"
        Me.Btoeliminar.Size = New System.Drawing.Size(121, 70)
        Me.Btoeliminar.TabIndex = 4
        Me.Btoeliminar.Text = "Eliminar"
        Me.Btoeliminar.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Btoeliminar.UseVisualStyleBackColor = True
        '
        'Btograbar
        '
        Me.Btograbar.Image = My.Resources.Resources.Floppy
        Me.Btograbar.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Btograbar.Location = New System.Drawing.Point(25, 117)
        Me.Btograbar.Margin = New System.Windows.Forms.Padding(4)
        Me.Btograbar.Name = "Btograbar"
        Me.Btograbar.Size = New System.Drawing.Size(121, 70)
        Me.Btograbar.TabIndex = 3
        Me.Btograbar.Text = "Grabar"
        Me.Btograbar.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Btograbar.UseVisualStyleBackColor = True
        '
        'btosalir
        '
        Me.btosalir.Image = My.Resources.Resources.SALIDA
        Me.btosalir.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btosalir.Location = New System.Drawing.Point(1063, 113)
        Me.btosalir.Margin = New System.Windows.Forms.Padding(4)
        Me.btosalir.Name = "btosalir"
        Me.btosalir.Size = New System.Drawing.Size(121, 71)
        Me.btosalir.TabIndex = 5
        Me.btosalir.Text = "Salir"
        Me.btosalir.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btosalir.UseVisualStyleBackColor = True
        '
        'Txtdescripcion
        '
        Me.Txtdescripcion.Location = New System.Drawing.Point(301, 26)
        Me.Txtdescripcion.Margin = New System.Windows.Forms.Padding(4)
        Me.Txtdescripcion.Name = "Txtdescripcion"
        Me.Txtdescripcion.Size = New System.Drawing.Size(368, 22)
        Me.Txtdescripcion.TabIndex = 1
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(300, 5)
        Me.Label21.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(163, 17)
        Me.Label21.TabIndex = 8
        Me.Label21.Text = "Ubicacion Zona Primaria"
        '
        'Panel15
        '
        Me.Panel15.BackColor = System.Drawing.Color.LavenderBlush
        Me.Panel15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel15.Controls.Add(Me.Txttipogar)
        Me.Panel15.Controls.Add(Me.Txtanoga)
        Me.Panel15.Controls.Add(Me.Txtgarantia)
        Me.Panel15.Controls.Add(Me.Label8)
        Me.Panel15.Location = New System.Drawing.Point(-3, 332)
        Me.Panel15.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Size = New System.Drawing.Size(327, 128)
        Me.Panel15.TabIndex = 5
        '
        'Txttipogar
        '
        Me.Txttipogar.BackColor = System.Drawing.Color.LavenderBlush
        Me.Txttipogar.Enabled = False
        Me.Txttipogar.Location = New System.Drawing.Point(9, 30)
        Me.Txttipogar.Margin = New System.Windows.Forms.Padding(4)
        Me.Txttipogar.Name = "Txttipogar"
        Me.Txttipogar.Size = New System.Drawing.Size(133, 22)
        Me.Txttipogar.TabIndex = 11
        '
        'Txtanoga
        '
        Me.Txtanoga.BackColor = System.Drawing.Color.LavenderBlush
        Me.Txtanoga.Enabled = False
        Me.Txtanoga.Location = New System.Drawing.Point(152, 64)
        Me.Txtanoga.Margin = New System.Windows.Forms.Padding(4)
        Me.Txtanoga.Name = "Txtanoga"
        Me.Txtanoga.Size = New System.Drawing.Size(95, 22)
        Me.Txtanoga.TabIndex = 10
        '
        'Txtgarantia
        '
        Me.Txtgarantia.BackColor = System.Drawing.Color.LavenderBlush
        Me.Txtgarantia.Enabled = False
        Me.Txtgarantia.Location = New System.Drawing.Point(9, 64)
        Me.Txtgarantia.Margin = New System.Windows.Forms.Padding(4)
        Me.Txtgarantia.Name = "Txtgarantia"
        Me.Txtgarantia.Size = New System.Drawing.Size(133, 22)
        Me.Txtgarantia.TabIndex = 9
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(5, 4)
        Me.Label8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(63, 17)
        Me.Label8.TabIndex = 8
        Me.Label8.Text = "Garantia"
        '
        'Panel20
        '
        Me.Panel20.BackColor = System.Drawing.Color.LavenderBlush
        Me.Panel20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel20.Controls.Add(Me.Label34)
        Me.Panel20.Controls.Add(Me.Label33)
        Me.Panel20.Controls.Add(Me.Label27)
        Me.Panel20.Controls.Add(Me.Txtgalpon)
        Me.Panel20.Controls.Add(Me.Txtmanzana)
        Me.Panel20.Controls.Add(Me.Txtrecinto)
        Me.Panel20.Controls.Add(Me.Txtsub)
        Me.Panel20.Controls.Add(Me.CboDestino)
        Me.Panel20.Controls.Add(Me.Label7)
        Me.Panel20.Location = New System.Drawing.Point(0, 193)
        Me.Panel20.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel20.Name = "Panel20"
        Me.Panel20.Size = New System.Drawing.Size(325, 140)
        Me.Panel20.TabIndex = 4
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(136, 68)
        Me.Label34.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(61, 17)
        Me.Label34.TabIndex = 15
        Me.Label34.Text = "Gal/Sitio"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(5, 66)
        Me.Label33.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(56, 17)
        Me.Label33.TabIndex = 14
        Me.Label33.Text = "Recinto"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(72, 68)
        Me.Label27.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(66, 17)
        Me.Label27.TabIndex = 13
        Me.Label27.Text = "Manzana"
        '
        'Txtgalpon
        '
        Me.Txtgalpon.BackColor = System.Drawing.Color.LavenderBlush
        Me.Txtgalpon.Enabled = False
        Me.Txtgalpon.Location = New System.Drawing.Point(140, 87)
        Me.Txtgalpon.Margin = New System.Windows.Forms.Padding(4)
        Me.Txtgalpon.Name = "Txtgalpon"
        Me.Txtgalpon.Size = New System.Drawing.Size(59, 22)
        Me.Txtgalpon.TabIndex = 12
        '
        'Txtmanzana
        '
        Me.Txtmanzana.BackColor = System.Drawing.Color.LavenderBlush
        Me.Txtmanzana.Enabled = False
        Me.Txtmanzana.Location = New System.Drawing.Point(75, 87)
        Me.Txtmanzana.Margin = New System.Windows.Forms.Padding(4)
        Me.Txtmanzana.Name = "Txtmanzana"
        Me.Txtmanzana.Size = New System.Drawing.Size(60, 22)
        Me.Txtmanzana.TabIndex = 11
        '
        'Txtrecinto
        '
        Me.Txtrecinto.BackColor = System.Drawing.Color.LavenderBlush
        Me.Txtrecinto.Enabled = False
        Me.Txtrecinto.Location = New System.Drawing.Point(5, 87)
        Me.Txtrecinto.Margin = New System.Windows.Forms.Padding(4)
        Me.Txtrecinto.Name = "Txtrecinto"
        Me.Txtrecinto.Size = New System.Drawing.Size(67, 22)
        Me.Txtrecinto.TabIndex = 10
        '
        'Txtsub
        '
        Me.Txtsub.BackColor = System.Drawing.Color.LavenderBlush
        Me.Txtsub.Enabled = False
        Me.Txtsub.Location = New System.Drawing.Point(203, 87)
        Me.Txtsub.Margin = New System.Windows.Forms.Padding(4)
        Me.Txtsub.Name = "Txtsub"
        Me.Txtsub.Size = New System.Drawing.Size(52, 22)
        Me.Txtsub.TabIndex = 9
        '
        'CboDestino
        '
        Me.CboDestino.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CboDestino.FormattingEnabled = True
        Me.CboDestino.Location = New System.Drawing.Point(8, 26)
        Me.CboDestino.Margin = New System.Windows.Forms.Padding(4)
        Me.CboDestino.Name = "CboDestino"
        Me.CboDestino.Size = New System.Drawing.Size(307, 24)
        Me.CboDestino.TabIndex = 4
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(1, 6)
        Me.Label7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(122, 17)
        Me.Label7.TabIndex = 2
        Me.Label7.Text = "Ubicación Destino"
        '
        'Panel17
        '
        Me.Panel17.BackColor = System.Drawing.Color.LavenderBlush
        Me.Panel17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel17.Controls.Add(Me.txtnombreemp)
        Me.Panel17.Controls.Add(Me.Panel18)
        Me.Panel17.Location = New System.Drawing.Point(0, 97)
        Me.Panel17.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel17.Name = "Panel17"
        Me.Panel17.Size = New System.Drawing.Size(514, 48)
        Me.Panel17.TabIndex = 9
        '
        'txtnombreemp
        '
        Me.txtnombreemp.BackColor = System.Drawing.Color.LavenderBlush
        Me.txtnombreemp.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtnombreemp.Location = New System.Drawing.Point(9, 15)
        Me.txtnombreemp.Margin = New System.Windows.Forms.Padding(4)
        Me.txtnombreemp.Name = "txtnombreemp"
        Me.txtnombreemp.Size = New System.Drawing.Size(489, 23)
        Me.txtnombreemp.TabIndex = 5
        '
        'Panel18
        '
        Me.Panel18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel18.Location = New System.Drawing.Point(-3, 50)
        Me.Panel18.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel18.Name = "Panel18"
        Me.Panel18.Size = New System.Drawing.Size(409, 48)
        Me.Panel18.TabIndex = 4
        '
        'Panel14
        '
        Me.Panel14.BackColor = System.Drawing.Color.LavenderBlush
        Me.Panel14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel14.Controls.Add(Me.Cbocomuna)
        Me.Panel14.Controls.Add(Me.cbopto)
        Me.Panel14.Controls.Add(Me.lbtcomuna)
        Me.Panel14.Controls.Add(Me.cbopais)
        Me.Panel14.Controls.Add(Me.CbozonaExtension)
        Me.Panel14.Controls.Add(Me.LzonaExt)
        Me.Panel14.Controls.Add(Me.Cboregion)
        Me.Panel14.Controls.Add(Me.Lresto)
        Me.Panel14.Controls.Add(Me.Cboaduana)
        Me.Panel14.Controls.Add(Me.Lzona)
        Me.Panel14.Controls.Add(Me.CboViatrans)
        Me.Panel14.Controls.Add(Me.CbopaisProcedencia)
        Me.Panel14.Controls.Add(Me.Chnac)
        Me.Panel14.Controls.Add(Me.Chextranjero)
        Me.Panel14.Controls.Add(Me.Label20)
        Me.Panel14.Controls.Add(Me.Ltransporte)
        Me.Panel14.Controls.Add(Me.Lprocedencia)
        Me.Panel14.Controls.Add(Me.lpais)
        Me.Panel14.Controls.Add(Me.Label6)
        Me.Panel14.Location = New System.Drawing.Point(324, 193)
        Me.Panel14.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(375, 267)
        Me.Panel14.TabIndex = 5
        '
        'Cbocomuna
        '
        Me.Cbocomuna.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cbocomuna.FormattingEnabled = True
        Me.Cbocomuna.Location = New System.Drawing.Point(143, 126)
        Me.Cbocomuna.Margin = New System.Windows.Forms.Padding(4)
        Me.Cbocomuna.Name = "Cbocomuna"
        Me.Cbocomuna.Size = New System.Drawing.Size(218, 24)
        Me.Cbocomuna.TabIndex = 25
        '
        'cbopto
        '
        Me.cbopto.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.cbopto.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cbopto.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbopto.DropDownWidth = 20
        Me.cbopto.FormattingEnabled = True
        Me.cbopto.Location = New System.Drawing.Point(143, 192)
        Me.cbopto.Margin = New System.Windows.Forms.Padding(4)
        Me.cbopto.Name = "cbopto"
        Me.cbopto.Size = New System.Drawing.Size(217, 24)
        Me.cbopto.TabIndex = 23
        Me.cbopto.Visible = False
        '
        'lbtcomuna
        '
        Me.lbtcomuna.AutoSize = True
        Me.lbtcomuna.Location = New System.Drawing.Point(9, 129)
        Me.lbtcomuna.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbtcomuna.Name = "lbtcomuna"
        Me.lbtcomuna.Size = New System.Drawing.Size(60, 17)
        Me.lbtcomuna.TabIndex = 24
        Me.lbtcomuna.Text = "Comuna"
        '
        'cbopais
        '
        Me.cbopais.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.cbopais.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cbopais.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbopais.DropDownWidth = 20
        Me.cbopais.FormattingEnabled = True
        Me.cbopais.Location = New System.Drawing.Point(144, 92)
        Me.cbopais.Margin = New System.Windows.Forms.Padding(4)
        Me.cbopais.Name = "cbopais"
        Me.cbopais.Size = New System.Drawing.Size(217, 24)
        Me.cbopais.TabIndex = 22
        Me.cbopais.Visible = False
        '
        'CbozonaExtension
        '
        Me.CbozonaExtension.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CbozonaExtension.FormattingEnabled = True
        Me.CbozonaExtension.Location = New System.Drawing.Point(176, 28)
        Me.CbozonaExtension.Margin = New System.Windows.Forms.Padding(4)
        Me.CbozonaExtension.Name = "CbozonaExtension"
        Me.CbozonaExtension.Size = New System.Drawing.Size(187, 24)
        Me.CbozonaExtension.TabIndex = 1
        Me.CbozonaExtension.Visible = False
        '
        'LzonaExt
        '
        Me.LzonaExt.AutoSize = True
        Me.LzonaExt.Location = New System.Drawing.Point(12, 33)
        Me.LzonaExt.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LzonaExt.Name = "LzonaExt"
        Me.LzonaExt.Size = New System.Drawing.Size(93, 17)
        Me.LzonaExt.TabIndex = 21
        Me.LzonaExt.Text = "Zona Franca "
        Me.LzonaExt.Visible = False
        '
        'Cboregion
        '
        Me.Cboregion.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cboregion.FormattingEnabled = True
        Me.Cboregion.Location = New System.Drawing.Point(143, 62)
        Me.Cboregion.Margin = New System.Windows.Forms.Padding(4)
        Me.Cboregion.Name = "Cboregion"
        Me.Cboregion.Size = New System.Drawing.Size(221, 24)
        Me.Cboregion.TabIndex = 2
        Me.Cboregion.Visible = False
        '
        'Lresto
        '
        Me.Lresto.AutoSize = True
        Me.Lresto.Location = New System.Drawing.Point(8, 62)
        Me.Lresto.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lresto.Name = "Lresto"
        Me.Lresto.Size = New System.Drawing.Size(107, 17)
        Me.Lresto.TabIndex = 19
        Me.Lresto.Text = "Nombre Región"
        Me.Lresto.Visible = False
        '
        'Cboaduana
        '
        Me.Cboaduana.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cboaduana.FormattingEnabled = True
        Me.Cboaduana.Location = New System.Drawing.Point(176, 30)
        Me.Cboaduana.Margin = New System.Windows.Forms.Padding(4)
        Me.Cboaduana.Name = "Cboaduana"
        Me.Cboaduana.Size = New System.Drawing.Size(187, 24)
        Me.Cboaduana.TabIndex = 1
        Me.Cboaduana.Visible = False
        '
        'Lzona
        '
        Me.Lzona.AutoSize = True
        Me.Lzona.Location = New System.Drawing.Point(8, 33)
        Me.Lzona.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lzona.Name = "Lzona"
        Me.Lzona.Size = New System.Drawing.Size(41, 17)
        Me.Lzona.TabIndex = 17
        Me.Lzona.Text = "Zona"
        Me.Lzona.Visible = False
        '
        'CboViatrans
        '
        Me.CboViatrans.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CboViatrans.FormattingEnabled = True
        Me.CboViatrans.Location = New System.Drawing.Point(143, 159)
        Me.CboViatrans.Margin = New System.Windows.Forms.Padding(4)
        Me.CboViatrans.Name = "CboViatrans"
        Me.CboViatrans.Size = New System.Drawing.Size(217, 24)
        Me.CboViatrans.TabIndex = 5
        Me.CboViatrans.Visible = False
        '
        'CbopaisProcedencia
        '
        Me.CbopaisProcedencia.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.CbopaisProcedencia.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.CbopaisProcedencia.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CbopaisProcedencia.DropDownWidth = 20
        Me.CbopaisProcedencia.FormattingEnabled = True
        Me.CbopaisProcedencia.Location = New System.Drawing.Point(143, 126)
        Me.CbopaisProcedencia.Margin = New System.Windows.Forms.Padding(4)
        Me.CbopaisProcedencia.Name = "CbopaisProcedencia"
        Me.CbopaisProcedencia.Size = New System.Drawing.Size(217, 24)
        Me.CbopaisProcedencia.TabIndex = 4
        Me.CbopaisProcedencia.Visible = False
        '
        'Chnac
        '
        Me.Chnac.AutoSize = True
        Me.Chnac.Location = New System.Drawing.Point(176, 235)
        Me.Chnac.Margin = New System.Windows.Forms.Padding(4)
        Me.Chnac.Name = "Chnac"
        Me.Chnac.Size = New System.Drawing.Size(89, 21)
        Me.Chnac.TabIndex = 8
        Me.Chnac.Text = "[TR.NAC]"
        Me.Chnac.UseVisualStyleBackColor = True
        Me.Chnac.Visible = False
        '
        'Chextranjero
        '
        Me.Chextranjero.AutoSize = True
        Me.Chextranjero.Location = New System.Drawing.Point(12, 235)
        Me.Chextranjero.Margin = New System.Windows.Forms.Padding(4)
        Me.Chextranjero.Name = "Chextranjero"
        Me.Chextranjero.Size = New System.Drawing.Size(88, 21)
        Me.Chextranjero.TabIndex = 7
        Me.Chextranjero.Text = "[TR.EXT]"
        Me.Chextranjero.UseVisualStyleBackColor = True
        Me.Chextranjero.Visible = False
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(8, 196)
        Me.Label20.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(126, 17)
        Me.Label20.TabIndex = 10
        Me.Label20.Text = "Pto. de Embarque "
        Me.Label20.Visible = False
        '
        'Ltransporte
        '
        Me.Ltransporte.AutoSize = True
        Me.Ltransporte.Location = New System.Drawing.Point(8, 162)
        Me.Ltransporte.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Ltransporte.Name = "Ltransporte"
        Me.Ltransporte.Size = New System.Drawing.Size(102, 17)
        Me.Ltransporte.TabIndex = 9
        Me.Ltransporte.Text = "Via Transporte"
        Me.Ltransporte.Visible = False
        '
        'Lprocedencia
        '
        Me.Lprocedencia.AutoSize = True
        Me.Lprocedencia.Location = New System.Drawing.Point(4, 129)
        Me.Lprocedencia.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lprocedencia.Name = "Lprocedencia"
        Me.Lprocedencia.Size = New System.Drawing.Size(138, 17)
        Me.Lprocedencia.TabIndex = 8
        Me.Lprocedencia.Text = "País de Procedencia"
        Me.Lprocedencia.Visible = False
        '
        'lpais
        '
        Me.lpais.AutoSize = True
        Me.lpais.Location = New System.Drawing.Point(8, 96)
        Me.lpais.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lpais.Name = "lpais"
        Me.lpais.Size = New System.Drawing.Size(82, 17)
        Me.lpais.TabIndex = 7
        Me.lpais.Text = "País Origen"
        Me.lpais.Visible = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(8, 2)
        Me.Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(145, 17)
        Me.Label6.TabIndex = 0
        Me.Label6.Text = "Origen de Transporte"
        Me.Label6.Visible = False
        '
        'Panel12
        '
        Me.Panel12.BackColor = System.Drawing.Color.LavenderBlush
        Me.Panel12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel12.Controls.Add(Me.Datecontrato)
        Me.Panel12.Controls.Add(Me.Txtcontrato)
        Me.Panel12.Controls.Add(Me.Txtdiremp)
        Me.Panel12.Controls.Add(Me.Panel13)
        Me.Panel12.Location = New System.Drawing.Point(0, 144)
        Me.Panel12.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(699, 50)
        Me.Panel12.TabIndex = 7
        '
        'Datecontrato
        '
        Me.Datecontrato.CalendarMonthBackground = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Datecontrato.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Datecontrato.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.Datecontrato.Location = New System.Drawing.Point(575, 14)
        Me.Datecontrato.Margin = New System.Windows.Forms.Padding(4)
        Me.Datecontrato.Name = "Datecontrato"
        Me.Datecontrato.Size = New System.Drawing.Size(117, 23)
        Me.Datecontrato.TabIndex = 9
        '
        'Txtcontrato
        '
        Me.Txtcontrato.BackColor = System.Drawing.Color.LavenderBlush
        Me.Txtcontrato.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txtcontrato.Location = New System.Drawing.Point(479, 12)
        Me.Txtcontrato.Margin = New System.Windows.Forms.Padding(4)
        Me.Txtcontrato.Name = "Txtcontrato"
        Me.Txtcontrato.Size = New System.Drawing.Size(87, 23)
        Me.Txtcontrato.TabIndex = 8
        '
        'Txtdiremp
        '
        Me.Txtdiremp.BackColor = System.Drawing.Color.LavenderBlush
        Me.Txtdiremp.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txtdiremp.Location = New System.Drawing.Point(11, 12)
        Me.Txtdiremp.Margin = New System.Windows.Forms.Padding(4)
        Me.Txtdiremp.Name = "Txtdiremp"
        Me.Txtdiremp.Size = New System.Drawing.Size(463, 23)
        Me.Txtdiremp.TabIndex = 6
        '
        'Panel13
        '
        Me.Panel13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel13.Location = New System.Drawing.Point(-3, 50)
        Me.Panel13.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(409, 48)
        Me.Panel13.TabIndex = 4
        '
        'Panel10
        '
        Me.Panel10.BackColor = System.Drawing.Color.LavenderBlush
        Me.Panel10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel10.Controls.Add(Me.txtdigito)
        Me.Panel10.Controls.Add(Me.Txtrut)
        Me.Panel10.Controls.Add(Me.Panel11)
        Me.Panel10.Location = New System.Drawing.Point(513, 97)
        Me.Panel10.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(186, 48)
        Me.Panel10.TabIndex = 6
        '
        'txtdigito
        '
        Me.txtdigito.BackColor = System.Drawing.Color.LavenderBlush
        Me.txtdigito.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtdigito.Location = New System.Drawing.Point(123, 14)
        Me.txtdigito.Margin = New System.Windows.Forms.Padding(4)
        Me.txtdigito.Name = "txtdigito"
        Me.txtdigito.Size = New System.Drawing.Size(51, 23)
        Me.txtdigito.TabIndex = 8
        '
        'Txtrut
        '
        Me.Txtrut.BackColor = System.Drawing.Color.LavenderBlush
        Me.Txtrut.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txtrut.Location = New System.Drawing.Point(7, 14)
        Me.Txtrut.Margin = New System.Windows.Forms.Padding(4)
        Me.Txtrut.Name = "Txtrut"
        Me.Txtrut.Size = New System.Drawing.Size(108, 23)
        Me.Txtrut.TabIndex = 7
        Me.Txtrut.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Panel11
        '
        Me.Panel11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel11.Location = New System.Drawing.Point(-3, 50)
        Me.Panel11.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(409, 48)
        Me.Panel11.TabIndex = 4
        '
        'Panel9
        '
        Me.Panel9.BackColor = System.Drawing.Color.LavenderBlush
        Me.Panel9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel9.Controls.Add(Me.CboProveedor)
        Me.Panel9.Controls.Add(Me.Label58)
        Me.Panel9.Controls.Add(Me.Label36)
        Me.Panel9.Controls.Add(Me.Txtfactura)
        Me.Panel9.Controls.Add(Me.Lmonto)
        Me.Panel9.Controls.Add(Me.Txtmontooperacion)
        Me.Panel9.Controls.Add(Me.Chseguro)
        Me.Panel9.Controls.Add(Me.Chflete)
        Me.Panel9.Controls.Add(Me.Label18)
        Me.Panel9.Controls.Add(Me.Label17)
        Me.Panel9.Controls.Add(Me.Label16)
        Me.Panel9.Controls.Add(Me.Label15)
        Me.Panel9.Controls.Add(Me.Label14)
        Me.Panel9.Controls.Add(Me.txtcif)
        Me.Panel9.Controls.Add(Me.Txtseguro)
        Me.Panel9.Controls.Add(Me.Txtflete)
        Me.Panel9.Controls.Add(Me.txtfob)
        Me.Panel9.Controls.Add(Me.CboClausula)
        Me.Panel9.Controls.Add(Me.Label5)
        Me.Panel9.Location = New System.Drawing.Point(699, 144)
        Me.Panel9.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(485, 316)
        Me.Panel9.TabIndex = 3
        '
        'CboProveedor
        '
        Me.CboProveedor.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CboProveedor.FormattingEnabled = True
        Me.CboProveedor.Location = New System.Drawing.Point(225, 33)
        Me.CboProveedor.Margin = New System.Windows.Forms.Padding(4)
        Me.CboProveedor.Name = "CboProveedor"
        Me.CboProveedor.Size = New System.Drawing.Size(227, 24)
        Me.CboProveedor.TabIndex = 23
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Location = New System.Drawing.Point(69, 33)
        Me.Label58.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(74, 17)
        Me.Label58.TabIndex = 22
        Me.Label58.Text = "Proveedor"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(72, 287)
        Me.Label36.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(93, 17)
        Me.Label36.TabIndex = 21
        Me.Label36.Text = "Valor Factura"
        Me.Label36.Visible = False
        '
        'Txtfactura
        '
        Me.Txtfactura.Location = New System.Drawing.Point(229, 283)
        Me.Txtfactura.Margin = New System.Windows.Forms.Padding(4)
        Me.Txtfactura.Name = "Txtfactura"
        Me.Txtfactura.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Txtfactura.Size = New System.Drawing.Size(227, 22)
        Me.Txtfactura.TabIndex = 6
        Me.Txtfactura.Visible = False
        '
        'Lmonto
        '
        Me.Lmonto.AutoSize = True
        Me.Lmonto.Location = New System.Drawing.Point(72, 93)
        Me.Lmonto.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lmonto.Name = "Lmonto"
        Me.Lmonto.Size = New System.Drawing.Size(117, 17)
        Me.Lmonto.TabIndex = 19
        Me.Lmonto.Text = "Monto Operación"
        Me.Lmonto.Visible = False
        '
        'Txtmontooperacion
        '
        Me.Txtmontooperacion.Location = New System.Drawing.Point(225, 92)
        Me.Txtmontooperacion.Margin = New System.Windows.Forms.Padding(4)
        Me.Txtmontooperacion.Name = "Txtmontooperacion"
        Me.Txtmontooperacion.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Txtmontooperacion.Size = New System.Drawing.Size(228, 22)
        Me.Txtmontooperacion.TabIndex = 1
        Me.Txtmontooperacion.Visible = False
        '
        'Chseguro
        '
        Me.Chseguro.AutoSize = True
        Me.Chseguro.Location = New System.Drawing.Point(167, 219)
        Me.Chseguro.Margin = New System.Windows.Forms.Padding(4)
        Me.Chseguro.Name = "Chseguro"
        Me.Chseguro.Size = New System.Drawing.Size(50, 21)
        Me.Chseguro.TabIndex = 17
        Me.Chseguro.Text = "2%"
        Me.Chseguro.UseVisualStyleBackColor = True
        Me.Chseguro.Visible = False
        '
        'Chflete
        '
        Me.Chflete.AutoSize = True
        Me.Chflete.Location = New System.Drawing.Point(167, 187)
        Me.Chflete.Margin = New System.Windows.Forms.Padding(4)
        Me.Chflete.Name = "Chflete"
        Me.Chflete.Size = New System.Drawing.Size(50, 21)
        Me.Chflete.TabIndex = 16
        Me.Chflete.Text = "5%"
        Me.Chflete.UseVisualStyleBackColor = True
        Me.Chflete.Visible = False
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(72, 255)
        Me.Label18.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(24, 17)
        Me.Label18.TabIndex = 15
        Me.Label18.Text = "Cif"
        Me.Label18.Visible = False
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(69, 220)
        Me.Label17.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(54, 17)
        Me.Label17.TabIndex = 14
        Me.Label17.Text = "Seguro"
        Me.Label17.Visible = False
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(72, 188)
        Me.Label16.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(39, 17)
        Me.Label16.TabIndex = 13
        Me.Label16.Text = "Flete"
        Me.Label16.Visible = False
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(72, 158)
        Me.Label15.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(32, 17)
        Me.Label15.TabIndex = 12
        Me.Label15.Text = "Fob"
        Me.Label15.Visible = False
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(72, 121)
        Me.Label14.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(86, 17)
        Me.Label14.TabIndex = 11
        Me.Label14.Text = "Tipo Clasula"
        Me.Label14.Visible = False
        '
        'txtcif
        '
        Me.txtcif.Location = New System.Drawing.Point(228, 251)
        Me.txtcif.Margin = New System.Windows.Forms.Padding(4)
        Me.txtcif.Name = "txtcif"
        Me.txtcif.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtcif.Size = New System.Drawing.Size(228, 22)
        Me.txtcif.TabIndex = 5
        Me.txtcif.Visible = False
        '
        'Txtseguro
        '
        Me.Txtseguro.Location = New System.Drawing.Point(228, 217)
        Me.Txtseguro.Margin = New System.Windows.Forms.Padding(4)
        Me.Txtseguro.Name = "Txtseguro"
        Me.Txtseguro.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Txtseguro.Size = New System.Drawing.Size(228, 22)
        Me.Txtseguro.TabIndex = 4
        Me.Txtseguro.Visible = False
        '
        'Txtflete
        '
        Me.Txtflete.Location = New System.Drawing.Point(228, 185)
        Me.Txtflete.Margin = New System.Windows.Forms.Padding(4)
        Me.Txtflete.Name = "Txtflete"
        Me.Txtflete.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Txtflete.Size = New System.Drawing.Size(228, 22)
        Me.Txtflete.TabIndex = 3
        Me.Txtflete.Visible = False
        '
        'txtfob
        '
        Me.txtfob.Location = New System.Drawing.Point(228, 153)
        Me.txtfob.Margin = New System.Windows.Forms.Padding(4)
        Me.txtfob.Name = "txtfob"
        Me.txtfob.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtfob.Size = New System.Drawing.Size(228, 22)
        Me.txtfob.TabIndex = 2
        Me.txtfob.Visible = False
        '
        'CboClausula
        '
        Me.CboClausula.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CboClausula.FormattingEnabled = True
        Me.CboClausula.Location = New System.Drawing.Point(227, 117)
        Me.CboClausula.Margin = New System.Windows.Forms.Padding(4)
        Me.CboClausula.Name = "CboClausula"
        Me.CboClausula.Size = New System.Drawing.Size(227, 24)
        Me.CboClausula.TabIndex = 0
        Me.CboClausula.Visible = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(72, 9)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(215, 17)
        Me.Label5.TabIndex = 5
        Me.Label5.Text = "Monto de Ingreso a Zona Franca"
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.Color.LavenderBlush
        Me.Panel7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel7.Controls.Add(Me.cboMoneda)
        Me.Panel7.Controls.Add(Me.Label4)
        Me.Panel7.Controls.Add(Me.Panel8)
        Me.Panel7.Location = New System.Drawing.Point(699, 97)
        Me.Panel7.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(485, 48)
        Me.Panel7.TabIndex = 2
        '
        'cboMoneda
        '
        Me.cboMoneda.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboMoneda.FormattingEnabled = True
        Me.cboMoneda.Location = New System.Drawing.Point(228, 7)
        Me.cboMoneda.Margin = New System.Windows.Forms.Padding(4)
        Me.cboMoneda.Name = "cboMoneda"
        Me.cboMoneda.Size = New System.Drawing.Size(227, 24)
        Me.cboMoneda.TabIndex = 0
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(72, 5)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(59, 17)
        Me.Label4.TabIndex = 1
        Me.Label4.Text = "Moneda"
        '
        'Panel8
        '
        Me.Panel8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel8.Location = New System.Drawing.Point(-3, 50)
        Me.Panel8.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(409, 48)
        Me.Panel8.TabIndex = 4
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.LavenderBlush
        Me.Panel5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel5.Controls.Add(Me.Label11)
        Me.Panel5.Controls.Add(Me.Label10)
        Me.Panel5.Location = New System.Drawing.Point(191, 50)
        Me.Panel5.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(509, 48)
        Me.Panel5.TabIndex = 4
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(8, 1)
        Me.Label11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(189, 17)
        Me.Label11.TabIndex = 7
        Me.Label11.Text = "Aduana en que se Presenta "
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(207, 16)
        Me.Label10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(250, 17)
        Me.Label10.TabIndex = 2
        Me.Label10.Text = "IQUIQUE                                07"
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.LavenderBlush
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel4.Controls.Add(Me.Datedoc)
        Me.Panel4.Controls.Add(Me.Label26)
        Me.Panel4.Controls.Add(Me.TextBox1)
        Me.Panel4.Controls.Add(Me.Label13)
        Me.Panel4.Location = New System.Drawing.Point(0, 4)
        Me.Panel4.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(191, 94)
        Me.Panel4.TabIndex = 4
        '
        'Datedoc
        '
        Me.Datedoc.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.Datedoc.Location = New System.Drawing.Point(69, 44)
        Me.Datedoc.Margin = New System.Windows.Forms.Padding(4)
        Me.Datedoc.Name = "Datedoc"
        Me.Datedoc.Size = New System.Drawing.Size(108, 22)
        Me.Datedoc.TabIndex = 11
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(3, 46)
        Me.Label26.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(47, 17)
        Me.Label26.TabIndex = 10
        Me.Label26.Text = "Fecha"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(73, 6)
        Me.TextBox1.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(103, 22)
        Me.TextBox1.TabIndex = 9
        Me.TextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(0, 9)
        Me.Label13.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(72, 17)
        Me.Label13.TabIndex = 8
        Me.Label13.Text = "N° Interno"
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.LavenderBlush
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.cboTramite)
        Me.Panel3.Controls.Add(Me.Label3)
        Me.Panel3.Controls.Add(Me.Panel6)
        Me.Panel3.Location = New System.Drawing.Point(699, 50)
        Me.Panel3.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(485, 48)
        Me.Panel3.TabIndex = 1
        '
        'cboTramite
        '
        Me.cboTramite.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboTramite.FormattingEnabled = True
        Me.cboTramite.Location = New System.Drawing.Point(228, 10)
        Me.cboTramite.Margin = New System.Windows.Forms.Padding(4)
        Me.cboTramite.Name = "cboTramite"
        Me.cboTramite.Size = New System.Drawing.Size(227, 24)
        Me.cboTramite.TabIndex = 0
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(72, 4)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(88, 17)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "Tipo Tramite"
        '
        'Panel6
        '
        Me.Panel6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel6.Location = New System.Drawing.Point(-3, 50)
        Me.Panel6.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(409, 48)
        Me.Panel6.TabIndex = 4
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.LavenderBlush
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.cboOrigen)
        Me.Panel2.Controls.Add(Me.Label2)
        Me.Panel2.Location = New System.Drawing.Point(699, 4)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(485, 48)
        Me.Panel2.TabIndex = 0
        '
        'cboOrigen
        '
        Me.cboOrigen.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboOrigen.Enabled = False
        Me.cboOrigen.FormattingEnabled = True
        Me.cboOrigen.Location = New System.Drawing.Point(228, 9)
        Me.cboOrigen.Margin = New System.Windows.Forms.Padding(4)
        Me.cboOrigen.Name = "cboOrigen"
        Me.cboOrigen.Size = New System.Drawing.Size(227, 24)
        Me.cboOrigen.TabIndex = 0
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(72, 15)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(127, 17)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "Origen Mercancias"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.LavenderBlush
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.Label9)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Location = New System.Drawing.Point(191, 4)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(510, 48)
        Me.Panel1.TabIndex = 1
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(68, 15)
        Me.Label9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(346, 17)
        Me.Label9.TabIndex = 1
        Me.Label9.Text = "DECLARACION DE INGRESO A ZONA FRANCA"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(69, 15)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(346, 17)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "DECLARACION DE INGRESO A ZONA FRANCA"
        '
        'itemesd
        '
        Me.itemesd.BackColor = System.Drawing.Color.LavenderBlush
        Me.itemesd.Controls.Add(Me.Lbmedida)
        Me.itemesd.Controls.Add(Me.TxtCantidaArancelaria)
        Me.itemesd.Controls.Add(Me.Pcarga)
        Me.itemesd.Controls.Add(Me.Label61)
        Me.itemesd.Controls.Add(Me.Btoquitar)
        Me.itemesd.Controls.Add(Me.BtoDescriptor)
        Me.itemesd.Controls.Add(Me.Btogrbar)
        Me.itemesd.Controls.Add(Me.Datadescriptores)
        Me.itemesd.Controls.Add(Me.Label59)
        Me.itemesd.Controls.Add(Me.Txtcifdoc)
        Me.itemesd.Controls.Add(Me.Button7)
        Me.itemesd.Controls.Add(Me.Button6)
        Me.itemesd.Controls.Add(Me.ms)
        Me.itemesd.Controls.Add(Me.Lpor)
        Me.itemesd.Controls.Add(Me.BtoRecalcular)
        Me.itemesd.Controls.Add(Me.Label56)
        Me.itemesd.Controls.Add(Me.Txtajustar)
        Me.itemesd.Controls.Add(Me.Pbarra)
        Me.itemesd.Controls.Add(Me.Button4)
        Me.itemesd.Controls.Add(Me.Label55)
        Me.itemesd.Controls.Add(Me.Txtembarque)
        Me.itemesd.Controls.Add(Me.Label54)
        Me.itemesd.Controls.Add(Me.Txttotalcif)
        Me.itemesd.Controls.Add(Me.txtuset)
        Me.itemesd.Controls.Add(Me.txtunmedida)
        Me.itemesd.Controls.Add(Me.Label39)
        Me.itemesd.Controls.Add(Me.txtcantidad)
        Me.itemesd.Controls.Add(Me.Label38)
        Me.itemesd.Controls.Add(Me.Label37)
        Me.itemesd.Controls.Add(Me.Datadetalle)
        Me.itemesd.Controls.Add(Me.Label25)
        Me.itemesd.Controls.Add(Me.Label24)
        Me.itemesd.Controls.Add(Me.Label23)
        Me.itemesd.Controls.Add(Me.Txtcifunitario)
        Me.itemesd.Controls.Add(Me.Txtcifitem)
        Me.itemesd.Controls.Add(Me.Txtfobitem)
        Me.itemesd.Controls.Add(Me.Label22)
        Me.itemesd.Controls.Add(Me.TxtCodigo)
        Me.itemesd.Controls.Add(Me.Btosalitem)
        Me.itemesd.Controls.Add(Me.BtoeliminaItem)
        Me.itemesd.Controls.Add(Me.BtograbaItem)
        Me.itemesd.Controls.Add(Me.BtoCarga)
        Me.itemesd.Controls.Add(Me.BtobProd)
        Me.itemesd.Location = New System.Drawing.Point(4, 25)
        Me.itemesd.Margin = New System.Windows.Forms.Padding(4)
        Me.itemesd.Name = "itemesd"
        Me.itemesd.Padding = New System.Windows.Forms.Padding(4)
        Me.itemesd.Size = New System.Drawing.Size(1187, 697)
        Me.itemesd.TabIndex = 1
        Me.itemesd.Text = "Itemes Documentos"
        '
        'Lbmedida
        '
        Me.Lbmedida.AutoSize = True
        Me.Lbmedida.Location = New System.Drawing.Point(652, 31)
        Me.Lbmedida.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbmedida.Name = "Lbmedida"
        Me.Lbmedida.Size = New System.Drawing.Size(0, 17)
        Me.Lbmedida.TabIndex = 51
        '
        'TxtCantidaArancelaria
        '
        Me.TxtCantidaArancelaria.Location = New System.Drawing.Point(559, 26)
        Me.TxtCantidaArancelaria.Margin = New System.Windows.Forms.Padding(4)
        Me.TxtCantidaArancelaria.Name = "TxtCantidaArancelaria"
        Me.TxtCantidaArancelaria.Size = New System.Drawing.Size(85, 22)
        Me.TxtCantidaArancelaria.TabIndex = 3
        Me.TxtCantidaArancelaria.Text = "0"
        Me.TxtCantidaArancelaria.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Pcarga
        '
        Me.Pcarga.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pcarga.Controls.Add(Me.BtoAgregar)
        Me.Pcarga.Controls.Add(Me.txtPathArchivo)
        Me.Pcarga.Controls.Add(Me.btnSaveFile)
        Me.Pcarga.Controls.Add(Me.DataCarga)
        Me.Pcarga.Controls.Add(Me.Button5)
        Me.Pcarga.Controls.Add(Me.Button3)
        Me.Pcarga.Controls.Add(Me.Button2)
        Me.Pcarga.Controls.Add(Me.Button1)
        Me.Pcarga.Controls.Add(Me.barra)
        Me.Pcarga.Location = New System.Drawing.Point(50, 119)
        Me.Pcarga.Margin = New System.Windows.Forms.Padding(4)
        Me.Pcarga.Name = "Pcarga"
        Me.Pcarga.Size = New System.Drawing.Size(997, 489)
        Me.Pcarga.TabIndex = 28
        Me.Pcarga.Visible = False
        '
        'BtoAgregar
        '
        Me.BtoAgregar.Location = New System.Drawing.Point(227, 418)
        Me.BtoAgregar.Margin = New System.Windows.Forms.Padding(4)
        Me.BtoAgregar.Name = "BtoAgregar"
        Me.BtoAgregar.Size = New System.Drawing.Size(188, 62)
        Me.BtoAgregar.TabIndex = 37
        Me.BtoAgregar.Text = "Agregar Datos"
        Me.BtoAgregar.UseVisualStyleBackColor = True
        '
        'txtPathArchivo
        '
        Me.txtPathArchivo.Location = New System.Drawing.Point(29, 395)
        Me.txtPathArchivo.Margin = New System.Windows.Forms.Padding(4)
        Me.txtPathArchivo.Name = "txtPathArchivo"
        Me.txtPathArchivo.Size = New System.Drawing.Size(139, 22)
        Me.txtPathArchivo.TabIndex = 36
        Me.txtPathArchivo.Visible = False
        '
        'btnSaveFile
        '
        Me.btnSaveFile.Location = New System.Drawing.Point(21, 421)
        Me.btnSaveFile.Margin = New System.Windows.Forms.Padding(4)
        Me.btnSaveFile.Name = "btnSaveFile"
        Me.btnSaveFile.Size = New System.Drawing.Size(188, 62)
        Me.btnSaveFile.TabIndex = 35
        Me.btnSaveFile.Text = "Busca Archivo"
        Me.btnSaveFile.UseVisualStyleBackColor = True
        '
        'DataCarga
        '
        Me.DataCarga.AllowUserToAddRows = False
        Me.DataCarga.AllowUserToDeleteRows = False
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle17.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle17.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle17.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle17.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle17.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataCarga.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle17
        Me.DataCarga.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle21.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle21.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle21.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle21.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle21.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle21.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataCarga.DefaultCellStyle = DataGridViewCellStyle21
        Me.DataCarga.Location = New System.Drawing.Point(21, 9)
        Me.DataCarga.Margin = New System.Windows.Forms.Padding(4)
        Me.DataCarga.Name = "DataCarga"
        Me.DataCarga.ReadOnly = True
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle19.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle19.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle19.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle19.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle19.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataCarga.RowHeadersDefaultCellStyle = DataGridViewCellStyle19
        Me.DataCarga.Size = New System.Drawing.Size(937, 389)
        Me.DataCarga.TabIndex = 34
        '
        'Button5
        '
        Me.Button5.Image = My.Resources.Resources.Error3
        Me.Button5.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button5.Location = New System.Drawing.Point(853, 405)
        Me.Button5.Margin = New System.Windows.Forms.Padding(4)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(105, 75)
        Me.Button5.TabIndex = 33
        Me.Button5.Text = "Cerrar"
        Me.Button5.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(789, 576)
        Me.Button3.Margin = New System.Windows.Forms.Padding(4)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(199, 47)
        Me.Button3.TabIndex = 3
        Me.Button3.Text = "Cerrar"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(29, 574)
        Me.Button2.Margin = New System.Windows.Forms.Padding(4)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(199, 47)
        Me.Button2.TabIndex = 2
        Me.Button2.Text = "Selecciona Archivo"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(311, 576)
        Me.Button1.Margin = New System.Windows.Forms.Padding(4)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(199, 47)
        Me.Button1.TabIndex = 0
        Me.Button1.Text = "Aceptar"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'barra
        '
        Me.barra.Location = New System.Drawing.Point(423, 429)
        Me.barra.Margin = New System.Windows.Forms.Padding(4)
        Me.barra.Name = "barra"
        Me.barra.Size = New System.Drawing.Size(422, 33)
        Me.barra.TabIndex = 0
        Me.barra.Visible = False
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Location = New System.Drawing.Point(559, 4)
        Me.Label61.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(121, 17)
        Me.Label61.TabIndex = 50
        Me.Label61.Text = "Cant. Med. Aranc."
        Me.Label61.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Btoquitar
        '
        Me.Btoquitar.Image = My.Resources.Resources.TRASH1
        Me.Btoquitar.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Btoquitar.Location = New System.Drawing.Point(1036, 207)
        Me.Btoquitar.Margin = New System.Windows.Forms.Padding(4)
        Me.Btoquitar.Name = "Btoquitar"
        Me.Btoquitar.Size = New System.Drawing.Size(143, 64)
        Me.Btoquitar.TabIndex = 48
        Me.Btoquitar.Text = "Quitar Descriptor"
        Me.Btoquitar.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Btoquitar.UseVisualStyleBackColor = True
        '
        'BtoDescriptor
        '
        Me.BtoDescriptor.Image = My.Resources.Resources.BACKUP
        Me.BtoDescriptor.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.BtoDescriptor.Location = New System.Drawing.Point(1041, 137)
        Me.BtoDescriptor.Margin = New System.Windows.Forms.Padding(4)
        Me.BtoDescriptor.Name = "BtoDescriptor"
        Me.BtoDescriptor.Size = New System.Drawing.Size(138, 64)
        Me.BtoDescriptor.TabIndex = 47
        Me.BtoDescriptor.Text = "Agrega Descriptor"
        Me.BtoDescriptor.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.BtoDescriptor.UseVisualStyleBackColor = True
        '
        'Btogrbar
        '
        Me.Btogrbar.Image = My.Resources.Resources.Floppy
        Me.Btogrbar.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Btogrbar.Location = New System.Drawing.Point(1041, 56)
        Me.Btogrbar.Margin = New System.Windows.Forms.Padding(4)
        Me.Btogrbar.Name = "Btogrbar"
        Me.Btogrbar.Size = New System.Drawing.Size(135, 73)
        Me.Btogrbar.TabIndex = 46
        Me.Btogrbar.Text = "Mod.Descriptor"
        Me.Btogrbar.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Btogrbar.UseVisualStyleBackColor = True
        '
        'Datadescriptores
        '
        Me.Datadescriptores.AllowUserToAddRows = False
        Me.Datadescriptores.AllowUserToDeleteRows = False
        Me.Datadescriptores.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle18.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle18.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle18.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle18.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle18.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Datadescriptores.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle18
        Me.Datadescriptores.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Datadescriptores.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Nombre, Me.Valor, Me.descriptor, Me.codigo, Me.arancel, Me.lista})
        DataGridViewCellStyle29.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle29.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle29.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle29.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle29.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle29.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle29.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Datadescriptores.DefaultCellStyle = DataGridViewCellStyle29
        Me.Datadescriptores.Location = New System.Drawing.Point(28, 56)
        Me.Datadescriptores.Margin = New System.Windows.Forms.Padding(4)
        Me.Datadescriptores.Name = "Datadescriptores"
        DataGridViewCellStyle27.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle27.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle27.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle27.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle27.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle27.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle27.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Datadescriptores.RowHeadersDefaultCellStyle = DataGridViewCellStyle27
        Me.Datadescriptores.Size = New System.Drawing.Size(994, 217)
        Me.Datadescriptores.TabIndex = 43
        '
        'Nombre
        '
        Me.Nombre.DataPropertyName = "nombre"
        Me.Nombre.Frozen = True
        Me.Nombre.HeaderText = "Nombre"
        Me.Nombre.Name = "Nombre"
        Me.Nombre.ReadOnly = True
        Me.Nombre.Width = 200
        '
        'Valor
        '
        Me.Valor.DataPropertyName = "descrip"
        Me.Valor.FillWeight = 500.0!
        Me.Valor.HeaderText = "Valor"
        Me.Valor.Name = "Valor"
        Me.Valor.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Valor.Width = 300
        '
        'descriptor
        '
        Me.descriptor.DataPropertyName = "descriptor"
        Me.descriptor.HeaderText = "descriptor"
        Me.descriptor.Name = "descriptor"
        Me.descriptor.ReadOnly = True
        Me.descriptor.Visible = False
        '
        'codigo
        '
        Me.codigo.DataPropertyName = "codigo"
        Me.codigo.HeaderText = "codigo"
        Me.codigo.Name = "codigo"
        Me.codigo.Visible = False
        '
        'arancel
        '
        Me.arancel.DataPropertyName = "arancel"
        Me.arancel.HeaderText = "Arancel"
        Me.arancel.Name = "arancel"
        '
        'lista
        '
        Me.lista.DataPropertyName = "lista"
        Me.lista.HeaderText = "lista"
        Me.lista.Name = "lista"
        Me.lista.Visible = False
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Location = New System.Drawing.Point(323, 553)
        Me.Label59.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(72, 17)
        Me.Label59.TabIndex = 42
        Me.Label59.Text = "Diferencia"
        Me.Label59.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Txtcifdoc
        '
        Me.Txtcifdoc.Location = New System.Drawing.Point(71, 550)
        Me.Txtcifdoc.Margin = New System.Windows.Forms.Padding(4)
        Me.Txtcifdoc.Name = "Txtcifdoc"
        Me.Txtcifdoc.ReadOnly = True
        Me.Txtcifdoc.Size = New System.Drawing.Size(173, 22)
        Me.Txtcifdoc.TabIndex = 41
        Me.Txtcifdoc.Text = "0"
        Me.Txtcifdoc.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Button7
        '
        Me.Button7.Image = My.Resources.Resources.CalculatorC
        Me.Button7.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Button7.Location = New System.Drawing.Point(460, 601)
        Me.Button7.Margin = New System.Windows.Forms.Padding(4)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(207, 77)
        Me.Button7.TabIndex = 40
        Me.Button7.Text = "Ajusta Diferencia"
        Me.Button7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.Image = My.Resources.Resources.checkOk
        Me.Button6.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button6.Location = New System.Drawing.Point(851, 544)
        Me.Button6.Margin = New System.Windows.Forms.Padding(4)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(62, 42)
        Me.Button6.TabIndex = 38
        Me.Button6.Text = "Actualizar"
        Me.Button6.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button6.UseVisualStyleBackColor = True
        Me.Button6.Visible = False
        '
        'ms
        '
        Me.ms.AutoSize = True
        Me.ms.Location = New System.Drawing.Point(752, 510)
        Me.ms.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.ms.Name = "ms"
        Me.ms.Size = New System.Drawing.Size(0, 17)
        Me.ms.TabIndex = 36
        '
        'Lpor
        '
        Me.Lpor.AutoSize = True
        Me.Lpor.Location = New System.Drawing.Point(585, 566)
        Me.Lpor.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lpor.Name = "Lpor"
        Me.Lpor.Size = New System.Drawing.Size(0, 17)
        Me.Lpor.TabIndex = 1
        '
        'BtoRecalcular
        '
        Me.BtoRecalcular.Enabled = False
        Me.BtoRecalcular.Image = My.Resources.Resources.CalculatorC
        Me.BtoRecalcular.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.BtoRecalcular.Location = New System.Drawing.Point(1117, 640)
        Me.BtoRecalcular.Margin = New System.Windows.Forms.Padding(4)
        Me.BtoRecalcular.Name = "BtoRecalcular"
        Me.BtoRecalcular.Size = New System.Drawing.Size(59, 47)
        Me.BtoRecalcular.TabIndex = 35
        Me.BtoRecalcular.Text = "Re-Calcular"
        Me.BtoRecalcular.UseVisualStyleBackColor = True
        Me.BtoRecalcular.Visible = False
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Location = New System.Drawing.Point(29, 553)
        Me.Label56.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(24, 17)
        Me.Label56.TabIndex = 34
        Me.Label56.Text = "Cif"
        Me.Label56.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Txtajustar
        '
        Me.Txtajustar.Location = New System.Drawing.Point(404, 550)
        Me.Txtajustar.Margin = New System.Windows.Forms.Padding(4)
        Me.Txtajustar.Name = "Txtajustar"
        Me.Txtajustar.ReadOnly = True
        Me.Txtajustar.Size = New System.Drawing.Size(173, 22)
        Me.Txtajustar.TabIndex = 33
        Me.Txtajustar.Text = "0"
        Me.Txtajustar.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Pbarra
        '
        Me.Pbarra.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Pbarra.Controls.Add(Me.Label57)
        Me.Pbarra.Location = New System.Drawing.Point(87, 367)
        Me.Pbarra.Margin = New System.Windows.Forms.Padding(4)
        Me.Pbarra.Name = "Pbarra"
        Me.Pbarra.Size = New System.Drawing.Size(608, 110)
        Me.Pbarra.TabIndex = 4
        Me.Pbarra.Visible = False
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Location = New System.Drawing.Point(25, 6)
        Me.Label57.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(184, 17)
        Me.Label57.TabIndex = 36
        Me.Label57.Text = "Agregando Datos Espere...."
        Me.Label57.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Button4
        '
        Me.Button4.Image = My.Resources.Resources.checkOk
        Me.Button4.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button4.Location = New System.Drawing.Point(921, 544)
        Me.Button4.Margin = New System.Windows.Forms.Padding(4)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(42, 42)
        Me.Button4.TabIndex = 32
        Me.Button4.Text = "Calcular"
        Me.Button4.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button4.UseVisualStyleBackColor = True
        Me.Button4.Visible = False
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Location = New System.Drawing.Point(1028, 5)
        Me.Label55.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(93, 17)
        Me.Label55.TabIndex = 31
        Me.Label55.Text = "N° Embarque"
        Me.Label55.Visible = False
        '
        'Txtembarque
        '
        Me.Txtembarque.Enabled = False
        Me.Txtembarque.Location = New System.Drawing.Point(1036, 26)
        Me.Txtembarque.Margin = New System.Windows.Forms.Padding(4)
        Me.Txtembarque.Name = "Txtembarque"
        Me.Txtembarque.Size = New System.Drawing.Size(11, 22)
        Me.Txtembarque.TabIndex = 30
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.Location = New System.Drawing.Point(967, 601)
        Me.Label54.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(103, 29)
        Me.Label54.TabIndex = 27
        Me.Label54.Text = "Total Cif"
        '
        'Txttotalcif
        '
        Me.Txttotalcif.Enabled = False
        Me.Txttotalcif.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txttotalcif.ForeColor = System.Drawing.Color.Red
        Me.Txttotalcif.Location = New System.Drawing.Point(970, 634)
        Me.Txttotalcif.Margin = New System.Windows.Forms.Padding(4)
        Me.Txttotalcif.Name = "Txttotalcif"
        Me.Txttotalcif.Size = New System.Drawing.Size(209, 41)
        Me.Txttotalcif.TabIndex = 26
        Me.Txttotalcif.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtuset
        '
        Me.txtuset.Enabled = False
        Me.txtuset.Location = New System.Drawing.Point(450, 26)
        Me.txtuset.Margin = New System.Windows.Forms.Padding(4)
        Me.txtuset.Name = "txtuset"
        Me.txtuset.Size = New System.Drawing.Size(87, 22)
        Me.txtuset.TabIndex = 2
        '
        'txtunmedida
        '
        Me.txtunmedida.Enabled = False
        Me.txtunmedida.Location = New System.Drawing.Point(228, 26)
        Me.txtunmedida.Margin = New System.Windows.Forms.Padding(4)
        Me.txtunmedida.Name = "txtunmedida"
        Me.txtunmedida.Size = New System.Drawing.Size(85, 22)
        Me.txtunmedida.TabIndex = 23
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(321, 4)
        Me.Label39.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(130, 17)
        Me.Label39.TabIndex = 22
        Me.Label39.Text = "Cantidad Comercial"
        '
        'txtcantidad
        '
        Me.txtcantidad.Location = New System.Drawing.Point(335, 26)
        Me.txtcantidad.Margin = New System.Windows.Forms.Padding(4)
        Me.txtcantidad.Name = "txtcantidad"
        Me.txtcantidad.Size = New System.Drawing.Size(112, 22)
        Me.txtcantidad.TabIndex = 1
        Me.txtcantidad.Text = "0"
        Me.txtcantidad.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(218, 4)
        Me.Label38.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(103, 17)
        Me.Label38.TabIndex = 20
        Me.Label38.Text = "Unidad Medida"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(448, 4)
        Me.Label37.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(103, 17)
        Me.Label37.TabIndex = 19
        Me.Label37.Text = "Unidades x Set"
        '
        'Datadetalle
        '
        Me.Datadetalle.AllowUserToAddRows = False
        Me.Datadetalle.AllowUserToDeleteRows = False
        DataGridViewCellStyle20.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle20.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle20.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle20.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle20.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle20.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Datadetalle.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle20
        Me.Datadetalle.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Datadetalle.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.numite, Me.can_arancelaria, Me.codprodint, Me.cant, Me.cifuni, Me.totcif, Me.unimed, Me.ciftot, Me.foitem, Me.uniporset})
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle16.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle16.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle16.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle16.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle16.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Datadetalle.DefaultCellStyle = DataGridViewCellStyle16
        Me.Datadetalle.Location = New System.Drawing.Point(27, 279)
        Me.Datadetalle.Margin = New System.Windows.Forms.Padding(4)
        Me.Datadetalle.Name = "Datadetalle"
        DataGridViewCellStyle30.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle30.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle30.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle30.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle30.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle30.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle30.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Datadetalle.RowHeadersDefaultCellStyle = DataGridViewCellStyle30
        Me.Datadetalle.Size = New System.Drawing.Size(1144, 253)
        Me.Datadetalle.TabIndex = 12
        '
        'numite
        '
        Me.numite.DataPropertyName = "numite"
        Me.numite.HeaderText = "N°Item"
        Me.numite.Name = "numite"
        Me.numite.ReadOnly = True
        Me.numite.ToolTipText = "Doble Click en Código para Modificar"
        '
        'can_arancelaria
        '
        Me.can_arancelaria.DataPropertyName = "can_arancelaria"
        Me.can_arancelaria.HeaderText = "canaran"
        Me.can_arancelaria.Name = "can_arancelaria"
        Me.can_arancelaria.Visible = False
        '
        'codprodint
        '
        Me.codprodint.DataPropertyName = "codprodint"
        Me.codprodint.HeaderText = "Código"
        Me.codprodint.Name = "codprodint"
        Me.codprodint.ReadOnly = True
        Me.codprodint.ToolTipText = "Doble Click en Código para Modificar"
        '
        'cant
        '
        Me.cant.DataPropertyName = "cant"
        DataGridViewCellStyle28.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle28.Format = "N2"
        DataGridViewCellStyle28.NullValue = Nothing
        Me.cant.DefaultCellStyle = DataGridViewCellStyle28
        Me.cant.HeaderText = "Cantidad"
        Me.cant.Name = "cant"
        Me.cant.ReadOnly = True
        '
        'cifuni
        '
        Me.cifuni.DataPropertyName = "cifuni"
        DataGridViewCellStyle25.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle25.Format = "N4"
        DataGridViewCellStyle25.NullValue = Nothing
        Me.cifuni.DefaultCellStyle = DataGridViewCellStyle25
        Me.cifuni.HeaderText = "Cif Unitario"
        Me.cifuni.Name = "cifuni"
        Me.cifuni.ReadOnly = True
        '
        'totcif
        '
        Me.totcif.DataPropertyName = "ciftot"
        DataGridViewCellStyle24.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle24.Format = "N2"
        DataGridViewCellStyle24.NullValue = Nothing
        Me.totcif.DefaultCellStyle = DataGridViewCellStyle24
        Me.totcif.HeaderText = "Total Cif"
        Me.totcif.Name = "totcif"
        '
        'unimed
        '
        Me.unimed.DataPropertyName = "unimed"
        Me.unimed.HeaderText = "unimed"
        Me.unimed.Name = "unimed"
        Me.unimed.ReadOnly = True
        Me.unimed.Visible = False
        '
        'ciftot
        '
        Me.ciftot.DataPropertyName = "ciftot"
        DataGridViewCellStyle23.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle23.Format = "N2"
        DataGridViewCellStyle23.NullValue = Nothing
        Me.ciftot.DefaultCellStyle = DataGridViewCellStyle23
        Me.ciftot.HeaderText = "ciftot"
        Me.ciftot.Name = "ciftot"
        Me.ciftot.ReadOnly = True
        Me.ciftot.Visible = False
        '
        'foitem
        '
        Me.foitem.DataPropertyName = "fobite"
        Me.foitem.HeaderText = "fobitem"
        Me.foitem.Name = "foitem"
        Me.foitem.Visible = False
        '
        'uniporset
        '
        Me.uniporset.DataPropertyName = "uniporset"
        Me.uniporset.HeaderText = "uniporset"
        Me.uniporset.Name = "uniporset"
        Me.uniporset.Visible = False
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(930, 5)
        Me.Label25.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(77, 17)
        Me.Label25.TabIndex = 7
        Me.Label25.Text = "Cif Unitario"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(816, 5)
        Me.Label24.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(90, 17)
        Me.Label24.TabIndex = 6
        Me.Label24.Text = "Cif Total Item"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(686, 5)
        Me.Label23.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(122, 17)
        Me.Label23.TabIndex = 5
        Me.Label23.Text = "Total Item Factura"
        '
        'Txtcifunitario
        '
        Me.Txtcifunitario.Enabled = False
        Me.Txtcifunitario.Location = New System.Drawing.Point(930, 26)
        Me.Txtcifunitario.Margin = New System.Windows.Forms.Padding(4)
        Me.Txtcifunitario.Name = "Txtcifunitario"
        Me.Txtcifunitario.Size = New System.Drawing.Size(90, 22)
        Me.Txtcifunitario.TabIndex = 6
        Me.Txtcifunitario.Text = "0"
        Me.Txtcifunitario.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txtcifitem
        '
        Me.Txtcifitem.Location = New System.Drawing.Point(819, 26)
        Me.Txtcifitem.Margin = New System.Windows.Forms.Padding(4)
        Me.Txtcifitem.Name = "Txtcifitem"
        Me.Txtcifitem.Size = New System.Drawing.Size(94, 22)
        Me.Txtcifitem.TabIndex = 5
        Me.Txtcifitem.Text = "0"
        Me.Txtcifitem.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txtfobitem
        '
        Me.Txtfobitem.Location = New System.Drawing.Point(701, 26)
        Me.Txtfobitem.Margin = New System.Windows.Forms.Padding(4)
        Me.Txtfobitem.Name = "Txtfobitem"
        Me.Txtfobitem.Size = New System.Drawing.Size(79, 22)
        Me.Txtfobitem.TabIndex = 4
        Me.Txtfobitem.Text = "0"
        Me.Txtfobitem.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(24, 4)
        Me.Label22.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(113, 17)
        Me.Label22.TabIndex = 1
        Me.Label22.Text = "Código Producto"
        '
        'TxtCodigo
        '
        Me.TxtCodigo.Location = New System.Drawing.Point(28, 26)
        Me.TxtCodigo.Margin = New System.Windows.Forms.Padding(4)
        Me.TxtCodigo.Name = "TxtCodigo"
        Me.TxtCodigo.Size = New System.Drawing.Size(143, 22)
        Me.TxtCodigo.TabIndex = 0
        '
        'Btosalitem
        '
        Me.Btosalitem.Image = My.Resources.Resources.SALIDA
        Me.Btosalitem.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Btosalitem.Location = New System.Drawing.Point(688, 599)
        Me.Btosalitem.Margin = New System.Windows.Forms.Padding(4)
        Me.Btosalitem.Name = "Btosalitem"
        Me.Btosalitem.Size = New System.Drawing.Size(208, 76)
        Me.Btosalitem.TabIndex = 25
        Me.Btosalitem.Text = "Salir"
        Me.Btosalitem.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Btosalitem.UseVisualStyleBackColor = True
        '
        'BtoeliminaItem
        '
        Me.BtoeliminaItem.Enabled = False
        Me.BtoeliminaItem.Image = My.Resources.Resources.Error3
        Me.BtoeliminaItem.Location = New System.Drawing.Point(244, 599)
        Me.BtoeliminaItem.Margin = New System.Windows.Forms.Padding(4)
        Me.BtoeliminaItem.Name = "BtoeliminaItem"
        Me.BtoeliminaItem.Size = New System.Drawing.Size(208, 79)
        Me.BtoeliminaItem.TabIndex = 5
        Me.BtoeliminaItem.Text = "Eliminar"
        Me.BtoeliminaItem.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.BtoeliminaItem.UseVisualStyleBackColor = True
        '
        'BtograbaItem
        '
        Me.BtograbaItem.Image = My.Resources.Resources.Floppy
        Me.BtograbaItem.Location = New System.Drawing.Point(28, 599)
        Me.BtograbaItem.Margin = New System.Windows.Forms.Padding(4)
        Me.BtograbaItem.Name = "BtograbaItem"
        Me.BtograbaItem.Size = New System.Drawing.Size(208, 79)
        Me.BtograbaItem.TabIndex = 4
        Me.BtograbaItem.Text = "Grabar"
        Me.BtograbaItem.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.BtograbaItem.UseVisualStyleBackColor = True
        '
        'BtoCarga
        '
        Me.BtoCarga.Image = My.Resources.Resources.BACKUP
        Me.BtoCarga.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.BtoCarga.Location = New System.Drawing.Point(32, 598)
        Me.BtoCarga.Margin = New System.Windows.Forms.Padding(4)
        Me.BtoCarga.Name = "BtoCarga"
        Me.BtoCarga.Size = New System.Drawing.Size(204, 77)
        Me.BtoCarga.TabIndex = 29
        Me.BtoCarga.Text = "Carga Datos Excel"
        Me.BtoCarga.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.BtoCarga.UseVisualStyleBackColor = True
        '
        'BtobProd
        '
        Me.BtobProd.Image = My.Resources.Resources.VIEW03B
        Me.BtobProd.Location = New System.Drawing.Point(180, 20)
        Me.BtobProd.Margin = New System.Windows.Forms.Padding(4)
        Me.BtobProd.Name = "BtobProd"
        Me.BtobProd.Size = New System.Drawing.Size(47, 31)
        Me.BtobProd.TabIndex = 37
        Me.BtobProd.UseVisualStyleBackColor = True
        '
        'Adjunto
        '
        Me.Adjunto.BackColor = System.Drawing.Color.LavenderBlush
        Me.Adjunto.Controls.Add(Me.GroupBox2)
        Me.Adjunto.Controls.Add(Me.GroupBox1)
        Me.Adjunto.Location = New System.Drawing.Point(4, 25)
        Me.Adjunto.Margin = New System.Windows.Forms.Padding(4)
        Me.Adjunto.Name = "Adjunto"
        Me.Adjunto.Padding = New System.Windows.Forms.Padding(4)
        Me.Adjunto.Size = New System.Drawing.Size(1187, 697)
        Me.Adjunto.TabIndex = 2
        Me.Adjunto.Text = "Documentos Adjuntos"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label42)
        Me.GroupBox2.Controls.Add(Me.Txtcantidadbul)
        Me.GroupBox2.Controls.Add(Me.Label41)
        Me.GroupBox2.Controls.Add(Me.txtdesbultos)
        Me.GroupBox2.Controls.Add(Me.BtoEliminaBul)
        Me.GroupBox2.Controls.Add(Me.BtoGrabarBul)
        Me.GroupBox2.Controls.Add(Me.Databultos)
        Me.GroupBox2.Controls.Add(Me.Label19)
        Me.GroupBox2.Controls.Add(Me.Txtpeso)
        Me.GroupBox2.Controls.Add(Me.cbotiposBultos)
        Me.GroupBox2.Controls.Add(Me.Label12)
        Me.GroupBox2.Location = New System.Drawing.Point(19, 370)
        Me.GroupBox2.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox2.Size = New System.Drawing.Size(1156, 251)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Tipos de Bultos"
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(328, 16)
        Me.Label42.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(107, 17)
        Me.Label42.TabIndex = 31
        Me.Label42.Text = "Cantidad Bultos"
        '
        'Txtcantidadbul
        '
        Me.Txtcantidadbul.Location = New System.Drawing.Point(332, 39)
        Me.Txtcantidadbul.Margin = New System.Windows.Forms.Padding(4)
        Me.Txtcantidadbul.Name = "Txtcantidadbul"
        Me.Txtcantidadbul.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Txtcantidadbul.Size = New System.Drawing.Size(133, 22)
        Me.Txtcantidadbul.TabIndex = 1
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Location = New System.Drawing.Point(679, 16)
        Me.Label41.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(175, 17)
        Me.Label41.TabIndex = 29
        Me.Label41.Text = "Identificación de los Bultos"
        '
        'txtdesbultos
        '
        Me.txtdesbultos.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtdesbultos.Location = New System.Drawing.Point(683, 39)
        Me.txtdesbultos.Margin = New System.Windows.Forms.Padding(4)
        Me.txtdesbultos.Name = "txtdesbultos"
        Me.txtdesbultos.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtdesbultos.Size = New System.Drawing.Size(313, 22)
        Me.txtdesbultos.TabIndex = 3
        '
        'BtoEliminaBul
        '
        Me.BtoEliminaBul.Enabled = False
        Me.BtoEliminaBul.Image = My.Resources.Resources.Error3
        Me.BtoEliminaBul.Location = New System.Drawing.Point(1037, 165)
        Me.BtoEliminaBul.Margin = New System.Windows.Forms.Padding(4)
        Me.BtoEliminaBul.Name = "BtoEliminaBul"
        Me.BtoEliminaBul.Size = New System.Drawing.Size(111, 79)
        Me.BtoEliminaBul.TabIndex = 17
        Me.BtoEliminaBul.Text = "Eliminar"
        Me.BtoEliminaBul.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.BtoEliminaBul.UseVisualStyleBackColor = True
        '
        'BtoGrabarBul
        '
        Me.BtoGrabarBul.Image = My.Resources.Resources.Floppy
        Me.BtoGrabarBul.Location = New System.Drawing.Point(1037, 66)
        Me.BtoGrabarBul.Margin = New System.Windows.Forms.Padding(4)
        Me.BtoGrabarBul.Name = "BtoGrabarBul"
        Me.BtoGrabarBul.Size = New System.Drawing.Size(111, 79)
        Me.BtoGrabarBul.TabIndex = 4
        Me.BtoGrabarBul.Text = "Grabar"
        Me.BtoGrabarBul.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.BtoGrabarBul.UseVisualStyleBackColor = True
        '
        'Databultos
        '
        Me.Databultos.AllowUserToAddRows = False
        Me.Databultos.AllowUserToDeleteRows = False
        Me.Databultos.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle22.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle22.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle22.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle22.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle22.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle22.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Databultos.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle22
        Me.Databultos.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Databultos.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.id, Me.nombul, Me.idbultos, Me.cantidad, Me.peso, Me.des})
        DataGridViewCellStyle26.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle26.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle26.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle26.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle26.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle26.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Databultos.DefaultCellStyle = DataGridViewCellStyle26
        Me.Databultos.Location = New System.Drawing.Point(20, 81)
        Me.Databultos.Margin = New System.Windows.Forms.Padding(4)
        Me.Databultos.Name = "Databultos"
        Me.Databultos.ReadOnly = True
        DataGridViewCellStyle31.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle31.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle31.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle31.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle31.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle31.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle31.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Databultos.RowHeadersDefaultCellStyle = DataGridViewCellStyle31
        Me.Databultos.Size = New System.Drawing.Size(977, 162)
        Me.Databultos.TabIndex = 27
        '
        'id
        '
        Me.id.DataPropertyName = "id"
        Me.id.HeaderText = "id"
        Me.id.Name = "id"
        Me.id.ReadOnly = True
        Me.id.Visible = False
        '
        'nombul
        '
        Me.nombul.DataPropertyName = "nombul"
        Me.nombul.HeaderText = "Tipo Bultos"
        Me.nombul.Name = "nombul"
        Me.nombul.ReadOnly = True
        '
        'idbultos
        '
        Me.idbultos.DataPropertyName = "idbultos"
        Me.idbultos.HeaderText = "Id Bultos"
        Me.idbultos.Name = "idbultos"
        Me.idbultos.ReadOnly = True
        '
        'cantidad
        '
        Me.cantidad.DataPropertyName = "cantidad"
        Me.cantidad.HeaderText = "Cantidad"
        Me.cantidad.Name = "cantidad"
        Me.cantidad.ReadOnly = True
        '
        'peso
        '
        Me.peso.DataPropertyName = "peso"
        Me.peso.HeaderText = "Peso"
        Me.peso.Name = "peso"
        Me.peso.ReadOnly = True
        '
        'des
        '
        Me.des.DataPropertyName = "descrip"
        Me.des.HeaderText = "Descipción"
        Me.des.Name = "des"
        Me.des.ReadOnly = True
        Me.des.Width = 300
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(516, 16)
        Me.Label19.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(40, 17)
        Me.Label19.TabIndex = 26
        Me.Label19.Text = "Peso"
        '
        'Txtpeso
        '
        Me.Txtpeso.Location = New System.Drawing.Point(520, 39)
        Me.Txtpeso.Margin = New System.Windows.Forms.Padding(4)
        Me.Txtpeso.Name = "Txtpeso"
        Me.Txtpeso.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Txtpeso.Size = New System.Drawing.Size(133, 22)
        Me.Txtpeso.TabIndex = 2
        '
        'cbotiposBultos
        '
        Me.cbotiposBultos.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbotiposBultos.FormattingEnabled = True
        Me.cbotiposBultos.Location = New System.Drawing.Point(103, 39)
        Me.cbotiposBultos.Margin = New System.Windows.Forms.Padding(4)
        Me.cbotiposBultos.Name = "cbotiposBultos"
        Me.cbotiposBultos.Size = New System.Drawing.Size(187, 24)
        Me.cbotiposBultos.TabIndex = 0
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(15, 39)
        Me.Label12.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(79, 17)
        Me.Label12.TabIndex = 23
        Me.Label12.Text = "Tipo Bultos"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label40)
        Me.GroupBox1.Controls.Add(Me.txtdigadj)
        Me.GroupBox1.Controls.Add(Me.Txtrutadj)
        Me.GroupBox1.Controls.Add(Me.btoEliminaAd)
        Me.GroupBox1.Controls.Add(Me.cboTipoAdjuntos)
        Me.GroupBox1.Controls.Add(Me.BtoGrabarAd)
        Me.GroupBox1.Controls.Add(Me.Label28)
        Me.GroupBox1.Controls.Add(Me.Label30)
        Me.GroupBox1.Controls.Add(Me.dataAdjuntos)
        Me.GroupBox1.Controls.Add(Me.Label29)
        Me.GroupBox1.Controls.Add(Me.CboaduanaAdj)
        Me.GroupBox1.Controls.Add(Me.dfecha)
        Me.GroupBox1.Controls.Add(Me.TxtnumEmisor)
        Me.GroupBox1.Controls.Add(Me.Label32)
        Me.GroupBox1.Controls.Add(Me.Label31)
        Me.GroupBox1.Controls.Add(Me.Txtemisor)
        Me.GroupBox1.Location = New System.Drawing.Point(11, 14)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox1.Size = New System.Drawing.Size(1164, 350)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Documentos Adjuntos"
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Location = New System.Drawing.Point(925, 69)
        Me.Label40.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(30, 17)
        Me.Label40.TabIndex = 19
        Me.Label40.Text = "Rut"
        '
        'txtdigadj
        '
        Me.txtdigadj.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtdigadj.Location = New System.Drawing.Point(1064, 98)
        Me.txtdigadj.Margin = New System.Windows.Forms.Padding(4)
        Me.txtdigadj.Name = "txtdigadj"
        Me.txtdigadj.Size = New System.Drawing.Size(45, 22)
        Me.txtdigadj.TabIndex = 6
        '
        'Txtrutadj
        '
        Me.Txtrutadj.Location = New System.Drawing.Point(929, 98)
        Me.Txtrutadj.Margin = New System.Windows.Forms.Padding(4)
        Me.Txtrutadj.Name = "Txtrutadj"
        Me.Txtrutadj.Size = New System.Drawing.Size(125, 22)
        Me.Txtrutadj.TabIndex = 5
        '
        'btoEliminaAd
        '
        Me.btoEliminaAd.Enabled = False
        Me.btoEliminaAd.Image = My.Resources.Resources.Error3
        Me.btoEliminaAd.Location = New System.Drawing.Point(1045, 258)
        Me.btoEliminaAd.Margin = New System.Windows.Forms.Padding(4)
        Me.btoEliminaAd.Name = "btoEliminaAd"
        Me.btoEliminaAd.Size = New System.Drawing.Size(111, 79)
        Me.btoEliminaAd.TabIndex = 16
        Me.btoEliminaAd.Text = "Eliminar"
        Me.btoEliminaAd.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btoEliminaAd.UseVisualStyleBackColor = True
        '
        'cboTipoAdjuntos
        '
        Me.cboTipoAdjuntos.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboTipoAdjuntos.FormattingEnabled = True
        Me.cboTipoAdjuntos.Location = New System.Drawing.Point(205, 23)
        Me.cboTipoAdjuntos.Margin = New System.Windows.Forms.Padding(4)
        Me.cboTipoAdjuntos.Name = "cboTipoAdjuntos"
        Me.cboTipoAdjuntos.Size = New System.Drawing.Size(349, 24)
        Me.cboTipoAdjuntos.TabIndex = 0
        '
        'BtoGrabarAd
        '
        Me.BtoGrabarAd.Image = My.Resources.Resources.Floppy
        Me.BtoGrabarAd.Location = New System.Drawing.Point(1045, 151)
        Me.BtoGrabarAd.Margin = New System.Windows.Forms.Padding(4)
        Me.BtoGrabarAd.Name = "BtoGrabarAd"
        Me.BtoGrabarAd.Size = New System.Drawing.Size(111, 79)
        Me.BtoGrabarAd.TabIndex = 7
        Me.BtoGrabarAd.Text = "Grabar"
        Me.BtoGrabarAd.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.BtoGrabarAd.UseVisualStyleBackColor = True
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(16, 27)
        Me.Label28.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(153, 17)
        Me.Label28.TabIndex = 1
        Me.Label28.Text = "Tipo Docuento Adjunto"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(201, 69)
        Me.Label30.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(47, 17)
        Me.Label30.TabIndex = 8
        Me.Label30.Text = "Fecha"
        '
        'dataAdjuntos
        '
        Me.dataAdjuntos.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.dataAdjuntos.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridViewCellStyle32.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle32.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle32.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle32.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle32.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle32.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle32.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dataAdjuntos.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle32
        Me.dataAdjuntos.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.dataAdjuntos.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.tipdoc, Me.nrodoc, Me.fecha, Me.cemisor, Me.nomadu, Me.mauto, Me.mcod, Me.rut, Me.dig, Me.caduana, Me.nomadj})
        DataGridViewCellStyle33.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle33.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle33.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle33.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle33.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle33.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle33.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dataAdjuntos.DefaultCellStyle = DataGridViewCellStyle33
        Me.dataAdjuntos.GridColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.dataAdjuntos.Location = New System.Drawing.Point(8, 151)
        Me.dataAdjuntos.Margin = New System.Windows.Forms.Padding(4)
        Me.dataAdjuntos.Name = "dataAdjuntos"
        Me.dataAdjuntos.ReadOnly = True
        Me.dataAdjuntos.RightToLeft = System.Windows.Forms.RightToLeft.No
        DataGridViewCellStyle34.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle34.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle34.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle34.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle34.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle34.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle34.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dataAdjuntos.RowHeadersDefaultCellStyle = DataGridViewCellStyle34
        Me.dataAdjuntos.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dataAdjuntos.Size = New System.Drawing.Size(997, 186)
        Me.dataAdjuntos.TabIndex = 12
        '
        'tipdoc
        '
        Me.tipdoc.DataPropertyName = "nombre"
        Me.tipdoc.Frozen = True
        Me.tipdoc.HeaderText = "Documento"
        Me.tipdoc.Name = "tipdoc"
        Me.tipdoc.ReadOnly = True
        Me.tipdoc.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.tipdoc.ToolTipText = "Tipo Documento"
        Me.tipdoc.Visible = False
        '
        'nrodoc
        '
        Me.nrodoc.DataPropertyName = "nrodoc"
        Me.nrodoc.Frozen = True
        Me.nrodoc.HeaderText = "Numero Doc."
        Me.nrodoc.Name = "nrodoc"
        Me.nrodoc.ReadOnly = True
        Me.nrodoc.ToolTipText = "Doble Click sobre el Némero Doc. para Modificar"
        '
        'fecha
        '
        Me.fecha.DataPropertyName = "fecha"
        Me.fecha.Frozen = True
        Me.fecha.HeaderText = "Fecha"
        Me.fecha.Name = "fecha"
        Me.fecha.ReadOnly = True
        '
        'cemisor
        '
        Me.cemisor.DataPropertyName = "emisor"
        Me.cemisor.Frozen = True
        Me.cemisor.HeaderText = "Emisor"
        Me.cemisor.Name = "cemisor"
        Me.cemisor.ReadOnly = True
        '
        'nomadu
        '
        Me.nomadu.DataPropertyName = "nomadu"
        Me.nomadu.Frozen = True
        Me.nomadu.HeaderText = "Aduana"
        Me.nomadu.Name = "nomadu"
        Me.nomadu.ReadOnly = True
        '
        'mauto
        '
        Me.mauto.DataPropertyName = "auto"
        Me.mauto.Frozen = True
        Me.mauto.HeaderText = "auto"
        Me.mauto.Name = "mauto"
        Me.mauto.ReadOnly = True
        Me.mauto.Visible = False
        '
        'mcod
        '
        Me.mcod.DataPropertyName = "codigo"
        Me.mcod.Frozen = True
        Me.mcod.HeaderText = "Codigo"
        Me.mcod.Name = "mcod"
        Me.mcod.ReadOnly = True
        Me.mcod.Visible = False
        '
        'rut
        '
        Me.rut.DataPropertyName = "rut"
        Me.rut.Frozen = True
        Me.rut.HeaderText = "Rut"
        Me.rut.Name = "rut"
        Me.rut.ReadOnly = True
        Me.rut.Width = 50
        '
        'dig
        '
        Me.dig.DataPropertyName = "dig"
        Me.dig.Frozen = True
        Me.dig.HeaderText = "Digito"
        Me.dig.Name = "dig"
        Me.dig.ReadOnly = True
        Me.dig.Width = 50
        '
        'caduana
        '
        Me.caduana.DataPropertyName = "aduana"
        Me.caduana.Frozen = True
        Me.caduana.HeaderText = "Aduana"
        Me.caduana.Name = "caduana"
        Me.caduana.ReadOnly = True
        Me.caduana.Visible = False
        '
        'nomadj
        '
        Me.nomadj.DataPropertyName = "nomadj"
        Me.nomadj.Frozen = True
        Me.nomadj.HeaderText = "Nombre Doc"
        Me.nomadj.Name = "nomadj"
        Me.nomadj.ReadOnly = True
        Me.nomadj.Width = 200
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(16, 69)
        Me.Label29.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(58, 17)
        Me.Label29.TabIndex = 7
        Me.Label29.Text = "Número"
        '
        'CboaduanaAdj
        '
        Me.CboaduanaAdj.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CboaduanaAdj.Enabled = False
        Me.CboaduanaAdj.FormattingEnabled = True
        Me.CboaduanaAdj.Location = New System.Drawing.Point(652, 97)
        Me.CboaduanaAdj.Margin = New System.Windows.Forms.Padding(4)
        Me.CboaduanaAdj.Name = "CboaduanaAdj"
        Me.CboaduanaAdj.Size = New System.Drawing.Size(253, 24)
        Me.CboaduanaAdj.TabIndex = 4
        '
        'dfecha
        '
        Me.dfecha.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dfecha.Location = New System.Drawing.Point(205, 98)
        Me.dfecha.Margin = New System.Windows.Forms.Padding(4)
        Me.dfecha.Name = "dfecha"
        Me.dfecha.Size = New System.Drawing.Size(164, 22)
        Me.dfecha.TabIndex = 2
        '
        'TxtnumEmisor
        '
        Me.TxtnumEmisor.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TxtnumEmisor.Location = New System.Drawing.Point(20, 98)
        Me.TxtnumEmisor.Margin = New System.Windows.Forms.Padding(4)
        Me.TxtnumEmisor.Name = "TxtnumEmisor"
        Me.TxtnumEmisor.Size = New System.Drawing.Size(176, 22)
        Me.TxtnumEmisor.TabIndex = 1
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(648, 73)
        Me.Label32.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(57, 17)
        Me.Label32.TabIndex = 10
        Me.Label32.Text = "Aduana"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(375, 73)
        Me.Label31.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(51, 17)
        Me.Label31.TabIndex = 9
        Me.Label31.Text = "Emisor"
        '
        'Txtemisor
        '
        Me.Txtemisor.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.Txtemisor.Location = New System.Drawing.Point(379, 98)
        Me.Txtemisor.Margin = New System.Windows.Forms.Padding(4)
        Me.Txtemisor.Name = "Txtemisor"
        Me.Txtemisor.Size = New System.Drawing.Size(264, 22)
        Me.Txtemisor.TabIndex = 3
        '
        'contenedor
        '
        Me.contenedor.BackColor = System.Drawing.Color.LavenderBlush
        Me.contenedor.Controls.Add(Me.GroupBox3)
        Me.contenedor.Location = New System.Drawing.Point(4, 25)
        Me.contenedor.Margin = New System.Windows.Forms.Padding(4)
        Me.contenedor.Name = "contenedor"
        Me.contenedor.Padding = New System.Windows.Forms.Padding(4)
        Me.contenedor.Size = New System.Drawing.Size(1187, 697)
        Me.contenedor.TabIndex = 3
        Me.contenedor.Text = "Contenedores"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.btoeliminacont)
        Me.GroupBox3.Controls.Add(Me.btograbarcont)
        Me.GroupBox3.Controls.Add(Me.Datacont)
        Me.GroupBox3.Controls.Add(Me.Label44)
        Me.GroupBox3.Controls.Add(Me.Label43)
        Me.GroupBox3.Controls.Add(Me.Txtnumerocontenedor)
        Me.GroupBox3.Controls.Add(Me.cbotipocontenedor)
        Me.GroupBox3.Location = New System.Drawing.Point(60, 20)
        Me.GroupBox3.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox3.Size = New System.Drawing.Size(1080, 530)
        Me.GroupBox3.TabIndex = 0
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Contenedores"
        '
        'btoeliminacont
        '
        Me.btoeliminacont.Enabled = False
        Me.btoeliminacont.Image = My.Resources.Resources.Error3
        Me.btoeliminacont.Location = New System.Drawing.Point(929, 169)
        Me.btoeliminacont.Margin = New System.Windows.Forms.Padding(4)
        Me.btoeliminacont.Name = "btoeliminacont"
        Me.btoeliminacont.Size = New System.Drawing.Size(111, 79)
        Me.btoeliminacont.TabIndex = 18
        Me.btoeliminacont.Text = "Eliminar"
        Me.btoeliminacont.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btoeliminacont.UseVisualStyleBackColor = True
        '
        'btograbarcont
        '
        Me.btograbarcont.Image = My.Resources.Resources.Floppy
        Me.btograbarcont.Location = New System.Drawing.Point(929, 62)
        Me.btograbarcont.Margin = New System.Windows.Forms.Padding(4)
        Me.btograbarcont.Name = "btograbarcont"
        Me.btograbarcont.Size = New System.Drawing.Size(111, 80)
        Me.btograbarcont.TabIndex = 17
        Me.btograbarcont.Text = "Grabar"
        Me.btograbarcont.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btograbarcont.UseVisualStyleBackColor = True
        '
        'Datacont
        '
        Me.Datacont.AllowUserToAddRows = False
        Me.Datacont.AllowUserToDeleteRows = False
        Me.Datacont.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle35.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle35.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle35.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle35.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle35.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle35.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle35.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Datacont.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle35
        Me.Datacont.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Datacont.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.nomcont, Me.nrocont, Me.idcont, Me.idcontenedor, Me.sello})
        DataGridViewCellStyle36.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle36.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle36.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle36.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle36.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle36.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle36.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Datacont.DefaultCellStyle = DataGridViewCellStyle36
        Me.Datacont.Location = New System.Drawing.Point(51, 129)
        Me.Datacont.Margin = New System.Windows.Forms.Padding(4)
        Me.Datacont.Name = "Datacont"
        Me.Datacont.ReadOnly = True
        DataGridViewCellStyle37.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle37.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle37.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle37.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle37.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle37.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle37.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Datacont.RowHeadersDefaultCellStyle = DataGridViewCellStyle37
        Me.Datacont.Size = New System.Drawing.Size(792, 303)
        Me.Datacont.TabIndex = 4
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Location = New System.Drawing.Point(47, 32)
        Me.Label44.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(130, 17)
        Me.Label44.TabIndex = 3
        Me.Label44.Text = "Codigo Contenedor"
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Location = New System.Drawing.Point(455, 32)
        Me.Label43.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(136, 17)
        Me.Label43.TabIndex = 2
        Me.Label43.Text = "Número Contenedor"
        '
        'Txtnumerocontenedor
        '
        Me.Txtnumerocontenedor.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.Txtnumerocontenedor.Location = New System.Drawing.Point(459, 63)
        Me.Txtnumerocontenedor.Margin = New System.Windows.Forms.Padding(4)
        Me.Txtnumerocontenedor.Name = "Txtnumerocontenedor"
        Me.Txtnumerocontenedor.Size = New System.Drawing.Size(383, 22)
        Me.Txtnumerocontenedor.TabIndex = 1
        '
        'cbotipocontenedor
        '
        Me.cbotipocontenedor.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbotipocontenedor.FormattingEnabled = True
        Me.cbotipocontenedor.Location = New System.Drawing.Point(51, 62)
        Me.cbotipocontenedor.Margin = New System.Windows.Forms.Padding(4)
        Me.cbotipocontenedor.Name = "cbotipocontenedor"
        Me.cbotipocontenedor.Size = New System.Drawing.Size(295, 24)
        Me.cbotipocontenedor.TabIndex = 0
        '
        'autorizacion
        '
        Me.autorizacion.BackColor = System.Drawing.Color.LavenderBlush
        Me.autorizacion.Controls.Add(Me.GroupBox5)
        Me.autorizacion.Location = New System.Drawing.Point(4, 25)
        Me.autorizacion.Margin = New System.Windows.Forms.Padding(4)
        Me.autorizacion.Name = "autorizacion"
        Me.autorizacion.Size = New System.Drawing.Size(1187, 697)
        Me.autorizacion.TabIndex = 4
        Me.autorizacion.Text = "Autorización Itemes"
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.btoeliminaorg)
        Me.GroupBox5.Controls.Add(Me.btograbaorg)
        Me.GroupBox5.Controls.Add(Me.Label52)
        Me.GroupBox5.Controls.Add(Me.Label51)
        Me.GroupBox5.Controls.Add(Me.Label50)
        Me.GroupBox5.Controls.Add(Me.Label49)
        Me.GroupBox5.Controls.Add(Me.Label48)
        Me.GroupBox5.Controls.Add(Me.Label47)
        Me.GroupBox5.Controls.Add(Me.Label46)
        Me.GroupBox5.Controls.Add(Me.Label45)
        Me.GroupBox5.Controls.Add(Me.txtglosa)
        Me.GroupBox5.Controls.Add(Me.Dateorg)
        Me.GroupBox5.Controls.Add(Me.Txtnumero)
        Me.GroupBox5.Controls.Add(Me.Txttipo)
        Me.GroupBox5.Controls.Add(Me.cboorganismos)
        Me.GroupBox5.Controls.Add(Me.Txtdeclara)
        Me.GroupBox5.Controls.Add(Me.cboitemes)
        Me.GroupBox5.Controls.Add(Me.Dataorg)
        Me.GroupBox5.Location = New System.Drawing.Point(59, 30)
        Me.GroupBox5.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox5.Size = New System.Drawing.Size(1080, 587)
        Me.GroupBox5.TabIndex = 2
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Autorizacion Organismos Externos"
        '
        'btoeliminaorg
        '
        Me.btoeliminaorg.Enabled = False
        Me.btoeliminaorg.Image = My.Resources.Resources.Error3
        Me.btoeliminaorg.Location = New System.Drawing.Point(217, 500)
        Me.btoeliminaorg.Margin = New System.Windows.Forms.Padding(4)
        Me.btoeliminaorg.Name = "btoeliminaorg"
        Me.btoeliminaorg.Size = New System.Drawing.Size(111, 79)
        Me.btoeliminaorg.TabIndex = 21
        Me.btoeliminaorg.Text = "Eliminar"
        Me.btoeliminaorg.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btoeliminaorg.UseVisualStyleBackColor = True
        '
        'btograbaorg
        '
        Me.btograbaorg.Image = My.Resources.Resources.Floppy
        Me.btograbaorg.Location = New System.Drawing.Point(51, 500)
        Me.btograbaorg.Margin = New System.Windows.Forms.Padding(4)
        Me.btograbaorg.Name = "btograbaorg"
        Me.btograbaorg.Size = New System.Drawing.Size(111, 80)
        Me.btograbaorg.TabIndex = 20
        Me.btograbaorg.Text = "Grabar"
        Me.btograbaorg.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btograbaorg.UseVisualStyleBackColor = True
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Location = New System.Drawing.Point(47, 121)
        Me.Label52.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(271, 17)
        Me.Label52.TabIndex = 19
        Me.Label52.Text = "Glosa (En caso que requiera y no Tenga)"
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Location = New System.Drawing.Point(901, 49)
        Me.Label51.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(47, 17)
        Me.Label51.TabIndex = 18
        Me.Label51.Text = "Fecha"
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Location = New System.Drawing.Point(687, 49)
        Me.Label50.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(58, 17)
        Me.Label50.TabIndex = 17
        Me.Label50.Text = "Número"
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Location = New System.Drawing.Point(463, 49)
        Me.Label49.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(214, 17)
        Me.Label49.TabIndex = 16
        Me.Label49.Text = "Tipo (M= Manual  E=Electrónico)"
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Location = New System.Drawing.Point(252, 49)
        Me.Label48.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(77, 17)
        Me.Label48.TabIndex = 15
        Me.Label48.Text = "Organismo"
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Location = New System.Drawing.Point(168, 33)
        Me.Label47.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(57, 17)
        Me.Label47.TabIndex = 14
        Me.Label47.Text = "Declara"
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Location = New System.Drawing.Point(168, 49)
        Me.Label46.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(75, 17)
        Me.Label46.TabIndex = 13
        Me.Label46.Text = "Certificado"
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Location = New System.Drawing.Point(47, 49)
        Me.Label45.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(50, 17)
        Me.Label45.TabIndex = 12
        Me.Label45.Text = "N°Item"
        '
        'txtglosa
        '
        Me.txtglosa.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtglosa.Location = New System.Drawing.Point(51, 140)
        Me.txtglosa.Margin = New System.Windows.Forms.Padding(4)
        Me.txtglosa.Name = "txtglosa"
        Me.txtglosa.Size = New System.Drawing.Size(987, 22)
        Me.txtglosa.TabIndex = 11
        '
        'Dateorg
        '
        Me.Dateorg.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.Dateorg.Location = New System.Drawing.Point(905, 70)
        Me.Dateorg.Margin = New System.Windows.Forms.Padding(4)
        Me.Dateorg.Name = "Dateorg"
        Me.Dateorg.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Dateorg.Size = New System.Drawing.Size(132, 22)
        Me.Dateorg.TabIndex = 10
        Me.Dateorg.Value = New Date(2020, 6, 7, 0, 0, 0, 0)
        '
        'Txtnumero
        '
        Me.Txtnumero.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.Txtnumero.Location = New System.Drawing.Point(691, 69)
        Me.Txtnumero.Margin = New System.Windows.Forms.Padding(4)
        Me.Txtnumero.Name = "Txtnumero"
        Me.Txtnumero.Size = New System.Drawing.Size(172, 22)
        Me.Txtnumero.TabIndex = 9
        '
        'Txttipo
        '
        Me.Txttipo.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.Txttipo.Location = New System.Drawing.Point(467, 69)
        Me.Txttipo.Margin = New System.Windows.Forms.Padding(4)
        Me.Txttipo.MaxLength = 10
        Me.Txttipo.Name = "Txttipo"
        Me.Txttipo.Size = New System.Drawing.Size(215, 22)
        Me.Txttipo.TabIndex = 8
        '
        'cboorganismos
        '
        Me.cboorganismos.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboorganismos.FormattingEnabled = True
        Me.cboorganismos.Location = New System.Drawing.Point(252, 69)
        Me.cboorganismos.Margin = New System.Windows.Forms.Padding(4)
        Me.cboorganismos.Name = "cboorganismos"
        Me.cboorganismos.Size = New System.Drawing.Size(192, 24)
        Me.cboorganismos.TabIndex = 7
        '
        'Txtdeclara
        '
        Me.Txtdeclara.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.Txtdeclara.Location = New System.Drawing.Point(172, 70)
        Me.Txtdeclara.Margin = New System.Windows.Forms.Padding(4)
        Me.Txtdeclara.Name = "Txtdeclara"
        Me.Txtdeclara.Size = New System.Drawing.Size(53, 22)
        Me.Txtdeclara.TabIndex = 6
        '
        'cboitemes
        '
        Me.cboitemes.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboitemes.FormattingEnabled = True
        Me.cboitemes.Location = New System.Drawing.Point(51, 69)
        Me.cboitemes.Margin = New System.Windows.Forms.Padding(4)
        Me.cboitemes.Name = "cboitemes"
        Me.cboitemes.Size = New System.Drawing.Size(97, 24)
        Me.cboitemes.TabIndex = 5
        '
        'Dataorg
        '
        Me.Dataorg.AllowUserToAddRows = False
        Me.Dataorg.AllowUserToDeleteRows = False
        Me.Dataorg.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle38.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle38.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle38.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle38.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle38.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle38.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle38.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Dataorg.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle38
        Me.Dataorg.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Dataorg.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.odescrip, Me.noitem, Me.onumero, Me.ofecha, Me.odeclara, Me.oglosa, Me.otipo, Me.oid, Me.ocodigo})
        DataGridViewCellStyle39.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle39.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle39.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle39.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle39.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle39.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle39.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Dataorg.DefaultCellStyle = DataGridViewCellStyle39
        Me.Dataorg.Location = New System.Drawing.Point(51, 183)
        Me.Dataorg.Margin = New System.Windows.Forms.Padding(4)
        Me.Dataorg.Name = "Dataorg"
        Me.Dataorg.ReadOnly = True
        DataGridViewCellStyle40.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle40.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle40.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle40.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle40.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle40.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle40.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Dataorg.RowHeadersDefaultCellStyle = DataGridViewCellStyle40
        Me.Dataorg.Size = New System.Drawing.Size(988, 298)
        Me.Dataorg.TabIndex = 5
        '
        'odescrip
        '
        Me.odescrip.DataPropertyName = "descrip"
        Me.odescrip.HeaderText = "Organismo"
        Me.odescrip.Name = "odescrip"
        Me.odescrip.ReadOnly = True
        '
        'noitem
        '
        Me.noitem.DataPropertyName = "item"
        Me.noitem.HeaderText = "N°Item"
        Me.noitem.Name = "noitem"
        Me.noitem.ReadOnly = True
        Me.noitem.Width = 50
        '
        'onumero
        '
        Me.onumero.DataPropertyName = "numero"
        Me.onumero.HeaderText = "Número"
        Me.onumero.Name = "onumero"
        Me.onumero.ReadOnly = True
        '
        'ofecha
        '
        Me.ofecha.DataPropertyName = "fecha"
        Me.ofecha.HeaderText = "Fecha"
        Me.ofecha.Name = "ofecha"
        Me.ofecha.ReadOnly = True
        '
        'odeclara
        '
        Me.odeclara.DataPropertyName = "declara"
        Me.odeclara.HeaderText = "Declara"
        Me.odeclara.Name = "odeclara"
        Me.odeclara.ReadOnly = True
        '
        'oglosa
        '
        Me.oglosa.DataPropertyName = "glosa"
        Me.oglosa.HeaderText = "Glosa"
        Me.oglosa.Name = "oglosa"
        Me.oglosa.ReadOnly = True
        Me.oglosa.Width = 250
        '
        'otipo
        '
        Me.otipo.DataPropertyName = "tipo"
        Me.otipo.HeaderText = "Tipo"
        Me.otipo.Name = "otipo"
        Me.otipo.ReadOnly = True
        '
        'oid
        '
        Me.oid.DataPropertyName = "id"
        Me.oid.HeaderText = "id"
        Me.oid.Name = "oid"
        Me.oid.ReadOnly = True
        Me.oid.Visible = False
        '
        'ocodigo
        '
        Me.ocodigo.DataPropertyName = "codigo"
        Me.ocodigo.HeaderText = "codigo"
        Me.ocodigo.Name = "ocodigo"
        Me.ocodigo.ReadOnly = True
        Me.ocodigo.Visible = False
        '
        'nomcont
        '
        Me.nomcont.DataPropertyName = "numbre"
        Me.nomcont.HeaderText = "Contenedor"
        Me.nomcont.Name = "nomcont"
        Me.nomcont.ReadOnly = True
        '
        'nrocont
        '
        Me.nrocont.DataPropertyName = "nrocont"
        Me.nrocont.HeaderText = "N°Contenedor"
        Me.nrocont.Name = "nrocont"
        Me.nrocont.ReadOnly = True
        Me.nrocont.Width = 250
        '
        'idcont
        '
        Me.idcont.DataPropertyName = "idcont"
        Me.idcont.HeaderText = "idcont"
        Me.idcont.Name = "idcont"
        Me.idcont.ReadOnly = True
        Me.idcont.Visible = False
        '
        'idcontenedor
        '
        Me.idcontenedor.DataPropertyName = "idcontenedor"
        Me.idcontenedor.HeaderText = "idcontenedor"
        Me.idcontenedor.Name = "idcontenedor"
        Me.idcontenedor.ReadOnly = True
        Me.idcontenedor.Visible = False
        '
        'sello
        '
        Me.sello.DataPropertyName = "sellocont"
        Me.sello.HeaderText = "sello"
        Me.sello.Name = "sello"
        Me.sello.ReadOnly = True
        Me.sello.Visible = False
        '
        'frmDocumentosIngreso
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1224, 729)
        Me.Controls.Add(Me.paginas)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "frmDocumentosIngreso"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Crear Documentos Ingreso"
        Me.paginas.ResumeLayout(False)
        Me.Cabecera.ResumeLayout(False)
        Me.Panel16.ResumeLayout(False)
        Me.Panel16.PerformLayout()
        Me.Panel15.ResumeLayout(False)
        Me.Panel15.PerformLayout()
        Me.Panel20.ResumeLayout(False)
        Me.Panel20.PerformLayout()
        Me.Panel17.ResumeLayout(False)
        Me.Panel17.PerformLayout()
        Me.Panel14.ResumeLayout(False)
        Me.Panel14.PerformLayout()
        Me.Panel12.ResumeLayout(False)
        Me.Panel12.PerformLayout()
        Me.Panel10.ResumeLayout(False)
        Me.Panel10.PerformLayout()
        Me.Panel9.ResumeLayout(False)
        Me.Panel9.PerformLayout()
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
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
        Me.itemesd.ResumeLayout(False)
        Me.itemesd.PerformLayout()
        Me.Pcarga.ResumeLayout(False)
        Me.Pcarga.PerformLayout()
        CType(Me.DataCarga, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Datadescriptores, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Pbarra.ResumeLayout(False)
        Me.Pbarra.PerformLayout()
        CType(Me.Datadetalle, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Adjunto.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.Databultos, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.dataAdjuntos, System.ComponentModel.ISupportInitialize).EndInit()
        Me.contenedor.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.Datacont, System.ComponentModel.ISupportInitialize).EndInit()
        Me.autorizacion.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        CType(Me.Dataorg, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
End Namespace
