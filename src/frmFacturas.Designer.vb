Namespace Renvalio
Partial Class frmFacturas
    Inherits System.Windows.Forms.Form

    Friend WithEvents Cboregion As System.Windows.Forms.ComboBox
    Friend WithEvents Cbozonafranca As System.Windows.Forms.ComboBox
    Friend WithEvents txtCodplazo As System.Windows.Forms.TextBox
    Friend WithEvents lbdias As System.Windows.Forms.Label
    Friend WithEvents txtPlazo As System.Windows.Forms.TextBox
    Friend WithEvents Cbotransporte As System.Windows.Forms.ComboBox
    Friend WithEvents CboAvanzadas As System.Windows.Forms.ComboBox
    Friend WithEvents CboAduana As System.Windows.Forms.ComboBox
    Friend WithEvents Cbopaisdestino As System.Windows.Forms.ComboBox
    Friend WithEvents Lbplazo As System.Windows.Forms.Label
    Friend WithEvents lbtransporte As System.Windows.Forms.Label
    Friend WithEvents lbavanzada As System.Windows.Forms.Label
    Friend WithEvents lbaduana As System.Windows.Forms.Label
    Friend WithEvents lbdestino As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Cboformasdepagos As System.Windows.Forms.ComboBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents cboProcedencias As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents tbpagina2 As System.Windows.Forms.TabPage
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Txtitemcliente As System.Windows.Forms.TextBox
    Friend WithEvents Txtvalseguro As System.Windows.Forms.TextBox
    Friend WithEvents Txtvalflete As System.Windows.Forms.TextBox
    Friend WithEvents Txtvalfob As System.Windows.Forms.TextBox
    Friend WithEvents Txtuniset As System.Windows.Forms.TextBox
    Friend WithEvents TxtUnidad As System.Windows.Forms.TextBox
    Friend WithEvents txttotal As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents txtzeta As System.Windows.Forms.TextBox
    Friend WithEvents Txtdescripcion As System.Windows.Forms.TextBox
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Datadetalle As System.Windows.Forms.DataGridView
    Friend WithEvents txtprecio As System.Windows.Forms.TextBox
    Friend WithEvents txtcif As System.Windows.Forms.TextBox
    Friend WithEvents txtcant As System.Windows.Forms.TextBox
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents TxtCodigo As System.Windows.Forms.TextBox
    Friend WithEvents btobuscaprod As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Datefolio As System.Windows.Forms.DateTimePicker
    Friend WithEvents Txtfolio As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Txttotalcif As System.Windows.Forms.TextBox
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Txtiva As System.Windows.Forms.TextBox
    Friend WithEvents Txtley As System.Windows.Forms.TextBox
    Friend WithEvents BtoVisar As System.Windows.Forms.Button
    Friend WithEvents Txtgalpon As System.Windows.Forms.TextBox
    Friend WithEvents Txtmanzana As System.Windows.Forms.TextBox
    Friend WithEvents Cborecintos As System.Windows.Forms.ComboBox
    Friend WithEvents numite As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents codigo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents descrip As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents zeta As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cifuni As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents umed As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uset As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cantidad As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents vtauni As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents vtatot As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cliitem As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button

    'Requerido por el Diseñador de Windows Forms
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.PaginaCabecera = New TabControl : Me.TabPagina1 = New TabPage : Me.tbpagina2 = New TabPage : Me.TabPage1 = New TabPage
        Me.Panel1 = New Panel : Me.Panel2 = New Panel : Me.Panel3 = New Panel : Me.Panel4 = New Panel : Me.Panel5 = New Panel
        Me.Panel6 = New Panel : Me.Panel7 = New Panel : Me.Panel8 = New Panel : Me.Panel9 = New Panel : Me.Panel10 = New Panel
        Me.Panel11 = New Panel : Me.Panel12 = New Panel : Me.Panel14 = New Panel : Me.GroupBox2 = New GroupBox : Me.GroupBox3 = New GroupBox
        Me.Datadetalle = New DataGridView : Me.Databultos = New DataGridView : Me.Datacont = New DataGridView
        Me.Txtfactura = New TextBox : Me.Txtfolio = New TextBox : Me.Txtnombreemp = New TextBox : Me.Txtdiremp = New TextBox
        Me.Txtrut = New TextBox : Me.Txtdigito = New TextBox : Me.Txtcontrato = New TextBox : Me.txtcliente = New TextBox
        Me.txtrutAdq = New TextBox : Me.Txtdigadq = New TextBox : Me.txtdircli = New TextBox : Me.Txtpasaporte = New TextBox
        Me.Txtmanzana = New TextBox : Me.Txtgalpon = New TextBox : Me.txtdolar = New TextBox : Me.Txtorden = New TextBox
        Me.Txtordbu = New TextBox : Me.txtsrf = New TextBox : Me.txtCodplazo = New TextBox : Me.txtPlazo = New TextBox
        Me.Txtnumresol = New TextBox : Me.Txtnumsii = New TextBox : Me.Txtutm = New TextBox : Me.TxttotalUtm = New TextBox
        Me.Txttotalcif = New TextBox : Me.txttotal = New TextBox : Me.Txtley = New TextBox : Me.Txtiva = New TextBox
        Me.txtglosa = New TextBox : Me.TxtCodigo = New TextBox : Me.Txtdescripcion = New TextBox : Me.txtzeta = New TextBox
        Me.txtcant = New TextBox : Me.txtcif = New TextBox : Me.txtprecio = New TextBox : Me.TxtUnidad = New TextBox
        Me.Txtuniset = New TextBox : Me.Txtvalfob = New TextBox : Me.Txtvalflete = New TextBox : Me.Txtvalseguro = New TextBox
        Me.Txtitemcliente = New TextBox : Me.Txtcantidadbul = New TextBox : Me.Txtpeso = New TextBox : Me.txtdesbultos = New TextBox
        Me.Txtnumerocontenedor = New TextBox
        Me.CboDestino = New ComboBox : Me.cboProcedencias = New ComboBox : Me.Cboformasdepagos = New ComboBox : Me.CboMoneda = New ComboBox
        Me.Cbomodedaventa = New ComboBox : Me.Cborecintos = New ComboBox : Me.Cbopaisdestino = New ComboBox : Me.Cbozonafranca = New ComboBox
        Me.Cboregion = New ComboBox : Me.Cbootraszonas = New ComboBox : Me.Cborestopais = New ComboBox : Me.CboAduana = New ComboBox
        Me.CboAvanzadas = New ComboBox : Me.Cbotransporte = New ComboBox : Me.cbopuntosControl = New ComboBox
        Me.cbotiposBultos = New ComboBox : Me.cbotipocontenedor = New ComboBox
        Me.DateFactura = New DateTimePicker : Me.Datecontrato = New DateTimePicker : Me.Datefolio = New DateTimePicker
        Me.DateResol = New DateTimePicker : Me.Datesii = New DateTimePicker
        For Each d As DateTimePicker In New DateTimePicker() {DateFactura, Datecontrato, Datefolio, DateResol, Datesii}
            d.Format = DateTimePickerFormat.Short
        Next
        Me.Btonotas = New Button : Me.Button3 = New Button : Me.Btograbar = New Button : Me.Btoeliminar = New Button
        Me.btoimprimir = New Button : Me.BtoVisar = New Button : Me.Btofirmar = New Button : Me.btoSolfirmar = New Button
        Me.Button4 = New Button : Me.btosalir = New Button : Me.BtoGrabarBul = New Button : Me.BtoEliminaBul = New Button
        Me.Button5 = New Button : Me.Button6 = New Button : Me.btograbarcont = New Button : Me.btoeliminacont = New Button
        Me.Button7 = New Button : Me.Button8 = New Button
        Me.Label1 = New Label : Me.Label2 = New Label : Me.Label3 = New Label : Me.Label4 = New Label : Me.Label5 = New Label
        Me.Label6 = New Label : Me.Label7 = New Label : Me.Label8 = New Label : Me.Label9 = New Label : Me.Label10 = New Label
        Me.Label11 = New Label : Me.Label12 = New Label : Me.Label13 = New Label : Me.Label14 = New Label : Me.Label15 = New Label
        Me.Label16 = New Label : Me.Label17 = New Label : Me.Label18 = New Label : Me.Label19 = New Label : Me.Label20 = New Label
        Me.Label21 = New Label : Me.Label22 = New Label : Me.Label23 = New Label : Me.Label24 = New Label : Me.Label25 = New Label
        Me.Label26 = New Label : Me.Label27 = New Label : Me.Label28 = New Label : Me.Label29 = New Label : Me.Label30 = New Label
        Me.Label31 = New Label : Me.Label32 = New Label : Me.Label33 = New Label : Me.Label34 = New Label : Me.Label35 = New Label
        Me.Label36 = New Label : Me.Label37 = New Label : Me.Label38 = New Label : Me.Label39 = New Label : Me.Label40 = New Label
        Me.Label41 = New Label : Me.Label42 = New Label : Me.Label43 = New Label : Me.Label53 = New Label : Me.Label54 = New Label
        Me.Label55 = New Label : Me.Label56 = New Label : Me.Label57 = New Label : Me.Label58 = New Label
        Me.lbtitulo = New Label : Me.lbdestino = New Label : Me.lbaduana = New Label : Me.lbavanzada = New Label : Me.lbtransporte = New Label
        Me.Lbplazo = New Label : Me.lbdias = New Label : Me.punto = New Label : Me.lbresol = New Label : Me.Lbsii = New Label
        Me.numite = New DataGridViewTextBoxColumn : Me.codigo = New DataGridViewTextBoxColumn : Me.descrip = New DataGridViewTextBoxColumn
        Me.zeta = New DataGridViewTextBoxColumn : Me.cifuni = New DataGridViewTextBoxColumn : Me.umed = New DataGridViewTextBoxColumn
        Me.uset = New DataGridViewTextBoxColumn : Me.cantidad = New DataGridViewTextBoxColumn : Me.vtauni = New DataGridViewTextBoxColumn
        Me.vtatot = New DataGridViewTextBoxColumn : Me.cliitem = New DataGridViewTextBoxColumn
        Me.id = New DataGridViewTextBoxColumn : Me.nombul = New DataGridViewTextBoxColumn : Me.idbultos = New DataGridViewTextBoxColumn
        Me.canti = New DataGridViewTextBoxColumn : Me.peso = New DataGridViewTextBoxColumn : Me.des = New DataGridViewTextBoxColumn
        Me.mtipodoc = New DataGridViewTextBoxColumn : Me.numint = New DataGridViewTextBoxColumn
        Me.nomcont = New DataGridViewTextBoxColumn : Me.nrocont = New DataGridViewTextBoxColumn : Me.idcont = New DataGridViewTextBoxColumn
        Me.idcontenedor = New DataGridViewTextBoxColumn : Me.sello = New DataGridViewTextBoxColumn
        Me.SuspendLayout()
        '
        'PaginaCabecera: cabecera del documento, lineas de la nota, bultos y contenedores
        '
        Me.PaginaCabecera.Dock = DockStyle.Fill
        Me.PaginaCabecera.Name = "PaginaCabecera"
        Poner(PaginaCabecera, TabPagina1, "TabPagina1", 0, 0, 0, "Cabecera Documento")
        Poner(PaginaCabecera, tbpagina2, "tbpagina2", 0, 0, 0, "Detalle")
        Poner(PaginaCabecera, TabPage1, "TabPage1", 0, 0, 0, "Bultos y Contenedores")
        Poner(TabPagina1, Label1, "Label1", 8, 12, 80, "N° Auxiliar")
        Poner(TabPagina1, Txtfactura, "Txtfactura", 90, 8, 80)
        Poner(TabPagina1, Btonotas, "Btonotas", 175, 6, 70, "Notas", 26)
        Poner(TabPagina1, Label39, "Label39", 260, 12, 80, "N° Factura")
        Poner(TabPagina1, Txtfolio, "Txtfolio", 340, 8, 90)
        Poner(TabPagina1, Label4, "Label4", 440, 12, 90, "Fecha Factura")
        Poner(TabPagina1, Datefolio, "Datefolio", 530, 8, 110)
        Poner(TabPagina1, Button3, "Button3", 650, 6, 110, "Buscar Factura", 26)
        Poner(TabPagina1, Panel4, "Panel4", 800, 4, 180, Nothing, 30)
        Poner(Panel4, lbtitulo, "lbtitulo", 4, 6, 170, "FACTURA")
        Poner(TabPagina1, Panel5, "Panel5", 8, 40, 300, Nothing, 44)
        Poner(Panel5, Label5, "Label5", 4, 4, 200, "Aduana en que se Presenta")
        Poner(Panel5, Label13, "Label13", 4, 20, 200, "IQUIQUE")
        Poner(TabPagina1, Panel6, "Panel6", 312, 40, 80, Nothing, 44)
        Poner(Panel6, Label6, "Label6", 4, 4, 70, "Código")
        Poner(Panel6, Label16, "Label16", 4, 20, 70, "07")
        Poner(TabPagina1, Panel7, "Panel7", 396, 40, 150, Nothing, 44)
        Poner(Panel7, Label7, "Label7", 4, 4, 100, "Fecha")
        Poner(Panel7, DateFactura, "DateFactura", 4, 20, 140)
        Poner(TabPagina1, Panel9, "Panel9", 550, 40, 200, Nothing, 44)
        Poner(Panel9, Label9, "Label9", 4, 4, 100, "RUT")
        Poner(Panel9, Txtrut, "Txtrut", 4, 20, 100)
        Poner(Panel9, Txtdigito, "Txtdigito", 108, 20, 24)
        Poner(TabPagina1, Panel10, "Panel10", 754, 40, 230, Nothing, 44)
        Poner(Panel10, Label10, "Label10", 4, 4, 200, "Número y Fecha Contrato")
        Poner(Panel10, Txtcontrato, "Txtcontrato", 4, 20, 100)
        Poner(Panel10, Datecontrato, "Datecontrato", 108, 20, 115)
        Poner(TabPagina1, Panel8, "Panel8", 8, 88, 480, Nothing, 70)
        Poner(Panel8, Label8, "Label8", 4, 4, 300, "Nombre Usuario / Dirección")
        Poner(Panel8, Txtnombreemp, "Txtnombreemp", 4, 22, 470)
        Poner(Panel8, Txtdiremp, "Txtdiremp", 4, 44, 470)
        Poner(TabPagina1, Panel11, "Panel11", 492, 88, 492, Nothing, 70)
        Poner(Panel11, Label11, "Label11", 4, 4, 60, "Cliente")
        Poner(Panel11, txtcliente, "txtcliente", 66, 2, 250)
        Poner(Panel11, Label17, "Label17", 322, 4, 40, "RUT")
        Poner(Panel11, txtrutAdq, "txtrutAdq", 364, 2, 80)
        Poner(Panel11, Txtdigadq, "Txtdigadq", 448, 2, 24)
        Poner(Panel11, Label23, "Label23", 4, 26, 60, "Dirección")
        Poner(Panel11, txtdircli, "txtdircli", 66, 24, 250)
        Poner(Panel11, Label18, "Label18", 322, 26, 70, "Pasaporte")
        Poner(Panel11, Txtpasaporte, "Txtpasaporte", 394, 24, 78)
        Poner(Panel11, Cborecintos, "Cborecintos", 66, 46, 150)
        Poner(Panel11, Txtmanzana, "Txtmanzana", 220, 46, 45)
        Poner(Panel11, Txtgalpon, "Txtgalpon", 270, 46, 45)
        Poner(TabPagina1, Panel12, "Panel12", 8, 162, 976, Nothing, 48)
        Poner(Panel12, Label15, "Label15", 4, 4, 150, "Moneda Origen")
        Poner(Panel12, CboMoneda, "CboMoneda", 4, 22, 150)
        Poner(Panel12, Label22, "Label22", 160, 4, 150, "Moneda Venta")
        Poner(Panel12, Cbomodedaventa, "Cbomodedaventa", 160, 22, 150)
        Poner(Panel12, Label24, "Label24", 316, 4, 84, "Dolar Observado")
        Poner(Panel12, txtdolar, "txtdolar", 316, 22, 80)
        Poner(Panel12, Label25, "Label25", 420, 4, 100, "Orden Compra")
        Poner(Panel12, Txtorden, "Txtorden", 420, 22, 100)
        Poner(Panel12, Label26, "Label26", 526, 4, 100, "Orden Venta")
        Poner(Panel12, Txtordbu, "Txtordbu", 526, 22, 100)
        Poner(Panel12, Label27, "Label27", 632, 4, 100, "N° SRF")
        Poner(Panel12, txtsrf, "txtsrf", 632, 22, 100)
        Poner(TabPagina1, Panel1, "Panel1", 8, 214, 240, Nothing, 48)
        Poner(Panel1, Label2, "Label2", 4, 4, 200, "Procedencia")
        Poner(Panel1, cboProcedencias, "cboProcedencias", 4, 22, 230)
        Poner(TabPagina1, Panel14, "Panel14", 252, 214, 240, Nothing, 48)
        Poner(Panel14, Label14, "Label14", 4, 4, 200, "Destino de las Mercancias")
        Poner(Panel14, CboDestino, "CboDestino", 4, 22, 230)
        Poner(TabPagina1, Panel2, "Panel2", 496, 214, 240, Nothing, 48)
        Poner(Panel2, Label21, "Label21", 4, 4, 200, "Forma de Pago")
        Poner(Panel2, Cboformasdepagos, "Cboformasdepagos", 4, 22, 230)
        ' The destination combos share one place: the note's origin and destination show one of them.
        Poner(TabPagina1, Panel3, "Panel3", 8, 266, 976, Nothing, 108)
        Poner(Panel3, Label3, "Label3", 4, 4, 200, "Datos del Destino")
        Poner(Panel3, lbdestino, "lbdestino", 4, 26, 104, "País Destino")
        Poner(Panel3, Cbopaisdestino, "Cbopaisdestino", 110, 22, 200)
        Poner(Panel3, Cbozonafranca, "Cbozonafranca", 110, 22, 200)
        Poner(Panel3, Cboregion, "Cboregion", 110, 22, 200)
        Poner(Panel3, Cbootraszonas, "Cbootraszonas", 110, 22, 200)
        Poner(Panel3, Cborestopais, "Cborestopais", 110, 22, 200)
        Poner(Panel3, lbaduana, "lbaduana", 320, 26, 58, "Aduana")
        Poner(Panel3, CboAduana, "CboAduana", 380, 22, 180)
        Poner(Panel3, lbavanzada, "lbavanzada", 570, 26, 86, "Avanzada")
        Poner(Panel3, CboAvanzadas, "CboAvanzadas", 658, 22, 180)
        Poner(Panel3, lbtransporte, "lbtransporte", 4, 54, 104, "Vía Transporte")
        Poner(Panel3, Cbotransporte, "Cbotransporte", 110, 50, 200)
        Poner(Panel3, Lbplazo, "Lbplazo", 320, 54, 58, "Plazo")
        Poner(Panel3, txtCodplazo, "txtCodplazo", 380, 50, 60)
        Poner(Panel3, txtPlazo, "txtPlazo", 444, 50, 50)
        Poner(Panel3, lbdias, "lbdias", 498, 54, 40, "Días")
        Poner(Panel3, punto, "punto", 570, 54, 86, "Punto Control")
        Poner(Panel3, cbopuntosControl, "cbopuntosControl", 658, 50, 180)
        Poner(Panel3, lbresol, "lbresol", 4, 82, 104, "N° Resolución")
        Poner(Panel3, Txtnumresol, "Txtnumresol", 110, 78, 90)
        Poner(Panel3, DateResol, "DateResol", 204, 78, 106)
        Poner(Panel3, Lbsii, "Lbsii", 320, 82, 58, "N° Res. SII")
        Poner(Panel3, Txtnumsii, "Txtnumsii", 380, 78, 80)
        Poner(Panel3, Datesii, "Datesii", 464, 78, 106)
        Poner(Panel3, Label19, "Label19", 580, 82, 50, "U.T.M")
        Poner(Panel3, Txtutm, "Txtutm", 632, 78, 80)
        Poner(Panel3, Label20, "Label20", 720, 82, 80, "Total U.T.M")
        Poner(Panel3, TxttotalUtm, "TxttotalUtm", 802, 78, 100)
        Poner(TabPagina1, Label40, "Label40", 8, 384, 70, "Total CIF")
        Poner(TabPagina1, Txttotalcif, "Txttotalcif", 80, 380, 100)
        Poner(TabPagina1, Label41, "Label41", 190, 384, 78, "Total Venta")
        Poner(TabPagina1, txttotal, "txttotal", 270, 380, 100)
        Poner(TabPagina1, Label42, "Label42", 380, 384, 68, "Ley 18211")
        Poner(TabPagina1, Txtley, "Txtley", 450, 380, 90)
        Poner(TabPagina1, Label43, "Label43", 550, 384, 48, "I.V.A.")
        Poner(TabPagina1, Txtiva, "Txtiva", 600, 380, 90)
        Poner(TabPagina1, Label58, "Label58", 8, 414, 70, "Glosa")
        Poner(TabPagina1, txtglosa, "txtglosa", 80, 410, 610, Nothing, 40)
        Me.txtglosa.Multiline = True
        Poner(TabPagina1, Btograbar, "Btograbar", 8, 470, 116, "Grabar", 36)
        Poner(TabPagina1, Btoeliminar, "Btoeliminar", 129, 470, 116, "Eliminar", 36)
        Poner(TabPagina1, btoimprimir, "btoimprimir", 250, 470, 116, "Imprimir", 36)
        Poner(TabPagina1, BtoVisar, "BtoVisar", 371, 470, 116, "Enviar SVE", 36)
        Poner(TabPagina1, Btofirmar, "Btofirmar", 492, 470, 116, "Enviar Firmado SVE", 36)
        Poner(TabPagina1, btoSolfirmar, "btoSolfirmar", 613, 470, 116, "Solicitar Firma", 36)
        Poner(TabPagina1, Button4, "Button4", 734, 470, 116, "Actualizar Detalle", 36)
        Poner(TabPagina1, btosalir, "btosalir", 855, 470, 116, "Salir", 36)
        ' Eliminar, Imprimir and the SVE buttons wait until an invoice has been found (buscarfactura, detalle).
        Me.Btoeliminar.Enabled = False : Me.btoimprimir.Enabled = False : Me.BtoVisar.Enabled = False
        Me.Btofirmar.Enabled = False : Me.btoSolfirmar.Enabled = False
        '
        'tbpagina2: las lineas de la nota (SpFactura)
        '
        Poner(tbpagina2, Datadetalle, "Datadetalle", 8, 8, 970, Nothing, 300)
        Columna(Datadetalle, numite, "numite", "numite", "Item")
        Columna(Datadetalle, codigo, "codigo", "codigo", "Código")
        Columna(Datadetalle, descrip, "descrip", "descrip", "Descripción")
        Columna(Datadetalle, zeta, "zeta", "zeta", "Zeta")
        Columna(Datadetalle, cifuni, "cifuni", "cifuni", "CIF Unit.")
        Columna(Datadetalle, umed, "umed", "umed", "U. Med.")
        Columna(Datadetalle, uset, "uset", "uset", "Uni/Set")
        Columna(Datadetalle, cantidad, "cantidad", "cantidad", "Cantidad")
        Columna(Datadetalle, vtauni, "vtauni", "vtauni", "Precio Unit.")
        Columna(Datadetalle, vtatot, "vtatot", "vtatot", "Total")
        Columna(Datadetalle, cliitem, "cliitem", "cliitem", "Item Cliente")
        Poner(tbpagina2, Label29, "Label29", 8, 318, 150, "Código")
        Poner(tbpagina2, TxtCodigo, "TxtCodigo", 8, 336, 150)
        Poner(tbpagina2, Label35, "Label35", 168, 318, 150, "Descripción")
        Poner(tbpagina2, Txtdescripcion, "Txtdescripcion", 168, 336, 310)
        Poner(tbpagina2, Label12, "Label12", 488, 318, 150, "Zeta")
        Poner(tbpagina2, txtzeta, "txtzeta", 488, 336, 150)
        Poner(tbpagina2, Label30, "Label30", 648, 318, 100, "Cantidad")
        Poner(tbpagina2, txtcant, "txtcant", 648, 336, 100)
        Poner(tbpagina2, Label31, "Label31", 758, 318, 100, "CIF Unit.")
        Poner(tbpagina2, txtcif, "txtcif", 758, 336, 100)
        Poner(tbpagina2, Label32, "Label32", 868, 318, 100, "Precio")
        Poner(tbpagina2, txtprecio, "txtprecio", 868, 336, 100)
        Poner(tbpagina2, Label33, "Label33", 8, 366, 100, "U. Medida")
        Poner(tbpagina2, TxtUnidad, "TxtUnidad", 8, 384, 100)
        Poner(tbpagina2, Label34, "Label34", 118, 366, 100, "Uni. x Set")
        Poner(tbpagina2, Txtuniset, "Txtuniset", 118, 384, 100)
        Poner(tbpagina2, Label36, "Label36", 228, 366, 100, "FOB")
        Poner(tbpagina2, Txtvalfob, "Txtvalfob", 228, 384, 100)
        Poner(tbpagina2, Label37, "Label37", 338, 366, 100, "Flete")
        Poner(tbpagina2, Txtvalflete, "Txtvalflete", 338, 384, 100)
        Poner(tbpagina2, Label38, "Label38", 448, 366, 100, "Seguro")
        Poner(tbpagina2, Txtvalseguro, "Txtvalseguro", 448, 384, 100)
        Poner(tbpagina2, Label28, "Label28", 558, 366, 100, "Item Cliente")
        Poner(tbpagina2, Txtitemcliente, "Txtitemcliente", 558, 384, 100)
        '
        'TabPage1: bultos y contenedores de la nota
        '
        Poner(TabPage1, GroupBox2, "GroupBox2", 8, 8, 970, "Tipos de Bultos", 260)
        Poner(GroupBox2, Label55, "Label55", 10, 24, 78, "Tipo Bulto")
        Poner(GroupBox2, cbotiposBultos, "cbotiposBultos", 90, 20, 200)
        Poner(GroupBox2, Label53, "Label53", 300, 24, 66, "Cantidad")
        Poner(GroupBox2, Txtcantidadbul, "Txtcantidadbul", 368, 20, 70)
        Poner(GroupBox2, Label54, "Label54", 448, 24, 40, "Peso")
        Poner(GroupBox2, Txtpeso, "Txtpeso", 490, 20, 80)
        Poner(GroupBox2, txtdesbultos, "txtdesbultos", 580, 20, 220)
        Poner(GroupBox2, BtoGrabarBul, "BtoGrabarBul", 810, 14, 75, "Grabar", 28)
        Poner(GroupBox2, BtoEliminaBul, "BtoEliminaBul", 890, 14, 75, "Eliminar", 28)
        Poner(GroupBox2, Button5, "Button5", 810, 46, 75, "Nuevo", 28)
        Poner(GroupBox2, Button6, "Button6", 890, 46, 75, "Actualizar", 28)
        Me.BtoEliminaBul.Enabled = False
        Poner(GroupBox2, Databultos, "Databultos", 10, 84, 950, Nothing, 165)
        Columna(Databultos, id, "id", "id", "id", False)
        Columna(Databultos, nombul, "nombul", "nombul", "Tipo Bultos")
        Columna(Databultos, idbultos, "idbultos", "idbultos", "Id Bultos")
        Columna(Databultos, canti, "canti", "cantidad", "Cantidad")
        Columna(Databultos, peso, "peso", "peso", "Peso")
        Columna(Databultos, des, "des", "descrip", "Descripción")
        Columna(Databultos, mtipodoc, "mtipodoc", "tipodoc", "Tipo Doc.", False)
        Columna(Databultos, numint, "numint", "numint", "N° Auxiliar", False)
        Poner(TabPage1, GroupBox3, "GroupBox3", 8, 276, 970, "Contenedores", 260)
        Poner(GroupBox3, Label56, "Label56", 10, 24, 98, "Tipo Contenedor")
        Poner(GroupBox3, cbotipocontenedor, "cbotipocontenedor", 110, 20, 200)
        Poner(GroupBox3, Label57, "Label57", 320, 24, 88, "N° Contenedor")
        Poner(GroupBox3, Txtnumerocontenedor, "Txtnumerocontenedor", 410, 20, 150)
        Poner(GroupBox3, btograbarcont, "btograbarcont", 810, 14, 75, "Grabar", 28)
        Poner(GroupBox3, btoeliminacont, "btoeliminacont", 890, 14, 75, "Eliminar", 28)
        Poner(GroupBox3, Button7, "Button7", 810, 46, 75, "Nuevo", 28)
        Poner(GroupBox3, Button8, "Button8", 890, 46, 75, "Actualizar", 28)
        Me.btoeliminacont.Enabled = False
        Me.Txtnumerocontenedor.CharacterCasing = CharacterCasing.Upper
        Poner(GroupBox3, Datacont, "Datacont", 10, 84, 950, Nothing, 165)
        Columna(Datacont, nomcont, "nomcont", "nomcont", "Tipo Contenedor")
        Columna(Datacont, nrocont, "nrocont", "nrocont", "N° Contenedor")
        Columna(Datacont, idcont, "idcont", "idcont", "id", False)
        Columna(Datacont, idcontenedor, "idcontenedor", "idcontenedor", "Código")
        Columna(Datacont, sello, "sello", "sello", "Sello")
        '
        'frmFacturas
        '
        Me.ClientSize = New System.Drawing.Size(1000, 560)
        Me.Controls.Add(Me.PaginaCabecera)
        Me.Name = "frmFacturas"
        Me.StartPosition = FormStartPosition.CenterScreen
        Me.Text = "Nota de Venta a Factura"
        Me.ResumeLayout(False)
    End Sub

    ''' <summary>Adds control c, named nombre, to padre at (x, y), ancho wide and alto high (its own height when 0; a label takes its text's size).</summary>
    Private Sub Poner(ByVal padre As Control, ByVal c As Control, ByVal nombre As String, ByVal x As Integer, ByVal y As Integer, ByVal ancho As Integer, Optional ByVal texto As String = Nothing, Optional ByVal alto As Integer = 0)
        c.Name = nombre
        c.AutoSize = TypeOf c Is Label
        If ancho > 0 Then c.SetBounds(x, y, ancho, If(alto > 0, alto, c.Height))
        If texto IsNot Nothing Then c.Text = texto
        padre.Controls.Add(c)
    End Sub

    ''' <summary>Adds column col, bound to the result column propiedad, to grid g, which shows only its own columns and is read only.</summary>
    Private Sub Columna(ByVal g As DataGridView, ByVal col As DataGridViewTextBoxColumn, ByVal nombre As String, ByVal propiedad As String, ByVal titulo As String, Optional ByVal visible As Boolean = True)
        g.AutoGenerateColumns = False
        g.AllowUserToAddRows = False
        g.ReadOnly = True
        col.Name = nombre
        col.DataPropertyName = propiedad
        col.HeaderText = titulo
        col.Visible = visible
        g.Columns.Add(col)
    End Sub
End Class
End Namespace
