Namespace Renvalio
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMenu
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMenu))
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton3 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton4 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton5 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton6 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton7 = New System.Windows.Forms.ToolStripButton
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.IngresoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DeclaracionDeIngresoAZonaFrancaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DocumentosDeSalidaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AuxiliarADocumentoFacturaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.OtrasSalidasToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DeclaraciónDeSalidaAModuloToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.ProductosNuevosToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.OtrosIngresosToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ImportaTraspasosDesdeSVEToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator
        Me.SaldosPorCódigoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AuxiliaresPendienteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.FacturasVisadasTerminadasToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ConsultasNotasDeVentasToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ProcesosToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.EnvioDocumentosAVisarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ActualizaDocumentosVisadosToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem13 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.IngresosAInventariosToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripMenuItem12 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator
        Me.RegistraEntradasAGalpónToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.RegToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator
        Me.ModificaValoresFacturaAuxiliarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ImportarVentasModuloToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ExportarSalidasAModuloToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.BandejasSVEToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.BandejasControladosToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.VentasPendientesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PendientesDeFirmaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PendientesDeVisaciónToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.InformesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem11 = New System.Windows.Forms.ToolStripMenuItem
        Me.InformeDeSaldosToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem15 = New System.Windows.Forms.ToolStripMenuItem
        Me.PorCódigosToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AgrupadosPorMarcasToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ProductosMásVendidosToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.VentasMesualesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ListadoPreciosClientesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.InventarioAFechaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ImprimirBoletaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ImpresiónDocumentosToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.EmisiónDeDocumentosToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ImprimirDocumentosToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ImprimirDocumentosDeIngresoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ImprimirInformeProducciónToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ImprimirTraspasosToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ImprimirCambiosDeUbicaciónToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ImprimirActasDestrucciónToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ImprimirMercabciasConsumidasToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MantecionesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem6 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem5 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem8 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem7 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem9 = New System.Windows.Forms.ToolStripMenuItem
        Me.TiposDeClientesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem14 = New System.Windows.Forms.ToolStripMenuItem
        Me.ClientesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem10 = New System.Windows.Forms.ToolStripMenuItem
        Me.UsuariosDelSistemaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DatosEmpresaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.BodegasToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.IndicadoresEconómicosToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CargaInvenatrioInicialToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SalirToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.RecuperaNúmerosDeLegalizaciónToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStrip1.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ToolStrip1
        '
        Me.ToolStrip1.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton1, Me.ToolStripButton2, Me.ToolStripButton3, Me.ToolStripButton4, Me.ToolStripButton5, Me.ToolStripButton6, Me.ToolStripButton7})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 28)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(1036, 59)
        Me.ToolStrip1.TabIndex = 0
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton1.Image = My.Resources.Resources.Ever3
        Me.ToolStripButton1.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 4)
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(52, 52)
        Me.ToolStripButton1.Text = "Documentos de Ingreso A Zona Franca "
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.AutoSize = False
        Me.ToolStripButton2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton2.Image = My.Resources.Resources.Document_2_Edit_2
        Me.ToolStripButton2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton2.Size = New System.Drawing.Size(36, 36)
        Me.ToolStripButton2.Text = "Crear Nota de Venta"
        '
        'ToolStripButton3
        '
        Me.ToolStripButton3.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton3.Image = My.Resources.Resources.Documents_Check
        Me.ToolStripButton3.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton3.Name = "ToolStripButton3"
        Me.ToolStripButton3.Size = New System.Drawing.Size(36, 56)
        Me.ToolStripButton3.Text = "Nota de Venta a Factura"
        '
        'ToolStripButton4
        '
        Me.ToolStripButton4.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton4.Image = My.Resources.Resources.sve2
        Me.ToolStripButton4.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton4.Name = "ToolStripButton4"
        Me.ToolStripButton4.Size = New System.Drawing.Size(36, 56)
        Me.ToolStripButton4.Text = "Envio Documentos a Visar"
        '
        'ToolStripButton5
        '
        Me.ToolStripButton5.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton5.Image = My.Resources.Resources.SATLITE
        Me.ToolStripButton5.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton5.Name = "ToolStripButton5"
        Me.ToolStripButton5.Size = New System.Drawing.Size(36, 56)
        Me.ToolStripButton5.Text = "Consulta Resultados de Visación"
        '
        'ToolStripButton6
        '
        Me.ToolStripButton6.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton6.Image = My.Resources.Resources.firma
        Me.ToolStripButton6.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton6.Name = "ToolStripButton6"
        Me.ToolStripButton6.Size = New System.Drawing.Size(36, 56)
        Me.ToolStripButton6.Text = "Pendientes de Firma"
        '
        'ToolStripButton7
        '
        Me.ToolStripButton7.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton7.Image = My.Resources.Resources.rss
        Me.ToolStripButton7.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton7.Name = "ToolStripButton7"
        Me.ToolStripButton7.Size = New System.Drawing.Size(36, 56)
        Me.ToolStripButton7.Text = "Importa Traspaso  desde SVE"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.IngresoToolStripMenuItem, Me.ToolStripMenuItem1, Me.ProcesosToolStripMenuItem, Me.BandejasSVEToolStripMenuItem, Me.InformesToolStripMenuItem, Me.ImpresiónDocumentosToolStripMenuItem, Me.MantecionesToolStripMenuItem, Me.SalirToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1036, 28)
        Me.MenuStrip1.TabIndex = 1
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'IngresoToolStripMenuItem
        '
        Me.IngresoToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DeclaracionDeIngresoAZonaFrancaToolStripMenuItem, Me.DocumentosDeSalidaToolStripMenuItem, Me.AuxiliarADocumentoFacturaToolStripMenuItem, Me.OtrasSalidasToolStripMenuItem, Me.ToolStripSeparator2, Me.ProductosNuevosToolStripMenuItem, Me.OtrosIngresosToolStripMenuItem, Me.ImportaTraspasosDesdeSVEToolStripMenuItem})
        Me.IngresoToolStripMenuItem.Name = "IngresoToolStripMenuItem"
        Me.IngresoToolStripMenuItem.Size = New System.Drawing.Size(70, 24)
        Me.IngresoToolStripMenuItem.Text = "Ingreso"
        '
        'DeclaracionDeIngresoAZonaFrancaToolStripMenuItem
        '
        Me.DeclaracionDeIngresoAZonaFrancaToolStripMenuItem.Image = My.Resources.Resources.Ever3
        Me.DeclaracionDeIngresoAZonaFrancaToolStripMenuItem.Name = "DeclaracionDeIngresoAZonaFrancaToolStripMenuItem"
        Me.DeclaracionDeIngresoAZonaFrancaToolStripMenuItem.Size = New System.Drawing.Size(330, 24)
        Me.DeclaracionDeIngresoAZonaFrancaToolStripMenuItem.Text = "Declaracion De Ingreso a Zona Franca"
        '
        'DocumentosDeSalidaToolStripMenuItem
        '
        Me.DocumentosDeSalidaToolStripMenuItem.Image = My.Resources.Resources.Document_2_Edit_2
        Me.DocumentosDeSalidaToolStripMenuItem.Name = "DocumentosDeSalidaToolStripMenuItem"
        Me.DocumentosDeSalidaToolStripMenuItem.Size = New System.Drawing.Size(330, 24)
        Me.DocumentosDeSalidaToolStripMenuItem.Text = "Nota de Venta "
        '
        'AuxiliarADocumentoFacturaToolStripMenuItem
        '
        Me.AuxiliarADocumentoFacturaToolStripMenuItem.Image = My.Resources.Resources.Documents_Check
        Me.AuxiliarADocumentoFacturaToolStripMenuItem.Name = "AuxiliarADocumentoFacturaToolStripMenuItem"
        Me.AuxiliarADocumentoFacturaToolStripMenuItem.Size = New System.Drawing.Size(330, 24)
        Me.AuxiliarADocumentoFacturaToolStripMenuItem.Text = "Nota Ventar a Documento Factura"
        '
        'OtrasSalidasToolStripMenuItem
        '
        Me.OtrasSalidasToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DeclaraciónDeSalidaAModuloToolStripMenuItem})
        Me.OtrasSalidasToolStripMenuItem.Image = My.Resources.Resources.DOC01
        Me.OtrasSalidasToolStripMenuItem.Name = "OtrasSalidasToolStripMenuItem"
        Me.OtrasSalidasToolStripMenuItem.Size = New System.Drawing.Size(330, 24)
        Me.OtrasSalidasToolStripMenuItem.Text = "Otras Salidas/Ingresos"
        '
        'DeclaraciónDeSalidaAModuloToolStripMenuItem
        '
        Me.DeclaraciónDeSalidaAModuloToolStripMenuItem.Name = "DeclaraciónDeSalidaAModuloToolStripMenuItem"
        Me.DeclaraciónDeSalidaAModuloToolStripMenuItem.Size = New System.Drawing.Size(372, 24)
        Me.DeclaraciónDeSalidaAModuloToolStripMenuItem.Text = "Cambios Ubicación/Actas Destrucción/Otros"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(327, 6)
        '
        'ProductosNuevosToolStripMenuItem
        '
        Me.ProductosNuevosToolStripMenuItem.Image = My.Resources.Resources.Data_2_List
        Me.ProductosNuevosToolStripMenuItem.Name = "ProductosNuevosToolStripMenuItem"
        Me.ProductosNuevosToolStripMenuItem.Size = New System.Drawing.Size(330, 24)
        Me.ProductosNuevosToolStripMenuItem.Text = "Productos Nuevos"
        '
        'OtrosIngresosToolStripMenuItem
        '
        Me.OtrosIngresosToolStripMenuItem.Image = My.Resources.Resources.rechazo
        Me.OtrosIngresosToolStripMenuItem.Name = "OtrosIngresosToolStripMenuItem"
        Me.OtrosIngresosToolStripMenuItem.Size = New System.Drawing.Size(330, 24)
        Me.OtrosIngresosToolStripMenuItem.Text = "Otros Ingresos"
        '
        'ImportaTraspasosDesdeSVEToolStripMenuItem
        '
        Me.ImportaTraspasosDesdeSVEToolStripMenuItem.Image = My.Resources.Resources.rss
        Me.ImportaTraspasosDesdeSVEToolStripMenuItem.Name = "ImportaTraspasosDesdeSVEToolStripMenuItem"
        Me.ImportaTraspasosDesdeSVEToolStripMenuItem.Size = New System.Drawing.Size(330, 24)
        Me.ImportaTraspasosDesdeSVEToolStripMenuItem.Text = "Importa Traspasos desde SVE"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripSeparator4, Me.SaldosPorCódigoToolStripMenuItem, Me.AuxiliaresPendienteToolStripMenuItem, Me.FacturasVisadasTerminadasToolStripMenuItem, Me.ConsultasNotasDeVentasToolStripMenuItem})
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(84, 24)
        Me.ToolStripMenuItem1.Text = "Consultas"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(264, 6)
        '
        'SaldosPorCódigoToolStripMenuItem
        '
        Me.SaldosPorCódigoToolStripMenuItem.Name = "SaldosPorCódigoToolStripMenuItem"
        Me.SaldosPorCódigoToolStripMenuItem.Size = New System.Drawing.Size(267, 24)
        Me.SaldosPorCódigoToolStripMenuItem.Text = "Saldos por Código"
        '
        'AuxiliaresPendienteToolStripMenuItem
        '
        Me.AuxiliaresPendienteToolStripMenuItem.Name = "AuxiliaresPendienteToolStripMenuItem"
        Me.AuxiliaresPendienteToolStripMenuItem.Size = New System.Drawing.Size(267, 24)
        Me.AuxiliaresPendienteToolStripMenuItem.Text = "Notas de Ventas  Pendiente"
        '
        'FacturasVisadasTerminadasToolStripMenuItem
        '
        Me.FacturasVisadasTerminadasToolStripMenuItem.Name = "FacturasVisadasTerminadasToolStripMenuItem"
        Me.FacturasVisadasTerminadasToolStripMenuItem.Size = New System.Drawing.Size(267, 24)
        Me.FacturasVisadasTerminadasToolStripMenuItem.Text = "Facturas Visadas/Terminadas"
        '
        'ConsultasNotasDeVentasToolStripMenuItem
        '
        Me.ConsultasNotasDeVentasToolStripMenuItem.Name = "ConsultasNotasDeVentasToolStripMenuItem"
        Me.ConsultasNotasDeVentasToolStripMenuItem.Size = New System.Drawing.Size(267, 24)
        Me.ConsultasNotasDeVentasToolStripMenuItem.Text = "Consultas Notas de Ventas"
        '
        'ProcesosToolStripMenuItem
        '
        Me.ProcesosToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.EnvioDocumentosAVisarToolStripMenuItem, Me.ActualizaDocumentosVisadosToolStripMenuItem, Me.ToolStripMenuItem13, Me.ToolStripSeparator1, Me.IngresosAInventariosToolStripMenuItem, Me.ToolStripSeparator3, Me.ToolStripMenuItem12, Me.ToolStripSeparator5, Me.RegistraEntradasAGalpónToolStripMenuItem, Me.RegToolStripMenuItem, Me.ToolStripSeparator6, Me.ModificaValoresFacturaAuxiliarToolStripMenuItem, Me.ImportarVentasModuloToolStripMenuItem, Me.ExportarSalidasAModuloToolStripMenuItem})
        Me.ProcesosToolStripMenuItem.Name = "ProcesosToolStripMenuItem"
        Me.ProcesosToolStripMenuItem.Size = New System.Drawing.Size(79, 24)
        Me.ProcesosToolStripMenuItem.Text = "Procesos"
        '
        'EnvioDocumentosAVisarToolStripMenuItem
        '
        Me.EnvioDocumentosAVisarToolStripMenuItem.Image = My.Resources.Resources.sve2
        Me.EnvioDocumentosAVisarToolStripMenuItem.Name = "EnvioDocumentosAVisarToolStripMenuItem"
        Me.EnvioDocumentosAVisarToolStripMenuItem.Size = New System.Drawing.Size(354, 24)
        Me.EnvioDocumentosAVisarToolStripMenuItem.Text = "Envio Documentos a Visar"
        '
        'ActualizaDocumentosVisadosToolStripMenuItem
        '
        Me.ActualizaDocumentosVisadosToolStripMenuItem.Image = My.Resources.Resources.SATLITE
        Me.ActualizaDocumentosVisadosToolStripMenuItem.Name = "ActualizaDocumentosVisadosToolStripMenuItem"
        Me.ActualizaDocumentosVisadosToolStripMenuItem.Size = New System.Drawing.Size(354, 24)
        Me.ActualizaDocumentosVisadosToolStripMenuItem.Text = "Consulta Resultados de Visación"
        '
        'ToolStripMenuItem13
        '
        Me.ToolStripMenuItem13.Image = My.Resources.Resources.firma
        Me.ToolStripMenuItem13.Name = "ToolStripMenuItem13"
        Me.ToolStripMenuItem13.Size = New System.Drawing.Size(354, 24)
        Me.ToolStripMenuItem13.Text = "Documentos por Firmar Electronicamente"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(351, 6)
        '
        'IngresosAInventariosToolStripMenuItem
        '
        Me.IngresosAInventariosToolStripMenuItem.Name = "IngresosAInventariosToolStripMenuItem"
        Me.IngresosAInventariosToolStripMenuItem.Size = New System.Drawing.Size(354, 24)
        Me.IngresosAInventariosToolStripMenuItem.Text = "Ingresos Zetas a Inventarios"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(351, 6)
        '
        'ToolStripMenuItem12
        '
        Me.ToolStripMenuItem12.Image = My.Resources.Resources.Error3
        Me.ToolStripMenuItem12.Name = "ToolStripMenuItem12"
        Me.ToolStripMenuItem12.Size = New System.Drawing.Size(354, 24)
        Me.ToolStripMenuItem12.Text = "Anulación de Documentos"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(351, 6)
        '
        'RegistraEntradasAGalpónToolStripMenuItem
        '
        Me.RegistraEntradasAGalpónToolStripMenuItem.Name = "RegistraEntradasAGalpónToolStripMenuItem"
        Me.RegistraEntradasAGalpónToolStripMenuItem.Size = New System.Drawing.Size(354, 24)
        Me.RegistraEntradasAGalpónToolStripMenuItem.Text = "Informa  Entrada a Galpón a Garsaro"
        '
        'RegToolStripMenuItem
        '
        Me.RegToolStripMenuItem.Name = "RegToolStripMenuItem"
        Me.RegToolStripMenuItem.Size = New System.Drawing.Size(354, 24)
        Me.RegToolStripMenuItem.Text = "Informar  Salida de Mercancias a SVE"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(351, 6)
        '
        'ModificaValoresFacturaAuxiliarToolStripMenuItem
        '
        Me.ModificaValoresFacturaAuxiliarToolStripMenuItem.Name = "ModificaValoresFacturaAuxiliarToolStripMenuItem"
        Me.ModificaValoresFacturaAuxiliarToolStripMenuItem.Size = New System.Drawing.Size(354, 24)
        Me.ModificaValoresFacturaAuxiliarToolStripMenuItem.Text = "Modifica Valores Factura Auxiliar"
        '
        'ImportarVentasModuloToolStripMenuItem
        '
        Me.ImportarVentasModuloToolStripMenuItem.Name = "ImportarVentasModuloToolStripMenuItem"
        Me.ImportarVentasModuloToolStripMenuItem.Size = New System.Drawing.Size(354, 24)
        Me.ImportarVentasModuloToolStripMenuItem.Text = "Importar Ventas Modulo"
        '
        'ExportarSalidasAModuloToolStripMenuItem
        '
        Me.ExportarSalidasAModuloToolStripMenuItem.Name = "ExportarSalidasAModuloToolStripMenuItem"
        Me.ExportarSalidasAModuloToolStripMenuItem.Size = New System.Drawing.Size(354, 24)
        Me.ExportarSalidasAModuloToolStripMenuItem.Text = "Exportar Salidas a Modulo"
        '
        'BandejasSVEToolStripMenuItem
        '
        Me.BandejasSVEToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BandejasControladosToolStripMenuItem, Me.VentasPendientesToolStripMenuItem, Me.PendientesDeFirmaToolStripMenuItem, Me.PendientesDeVisaciónToolStripMenuItem})
        Me.BandejasSVEToolStripMenuItem.Name = "BandejasSVEToolStripMenuItem"
        Me.BandejasSVEToolStripMenuItem.Size = New System.Drawing.Size(110, 24)
        Me.BandejasSVEToolStripMenuItem.Text = "Bandejas SVE"
        '
        'BandejasControladosToolStripMenuItem
        '
        Me.BandejasControladosToolStripMenuItem.Name = "BandejasControladosToolStripMenuItem"
        Me.BandejasControladosToolStripMenuItem.Size = New System.Drawing.Size(229, 24)
        Me.BandejasControladosToolStripMenuItem.Text = "Bandejas Controlados"
        '
        'VentasPendientesToolStripMenuItem
        '
        Me.VentasPendientesToolStripMenuItem.Name = "VentasPendientesToolStripMenuItem"
        Me.VentasPendientesToolStripMenuItem.Size = New System.Drawing.Size(229, 24)
        Me.VentasPendientesToolStripMenuItem.Text = "Ventas Pendientes"
        '
        'PendientesDeFirmaToolStripMenuItem
        '
        Me.PendientesDeFirmaToolStripMenuItem.Name = "PendientesDeFirmaToolStripMenuItem"
        Me.PendientesDeFirmaToolStripMenuItem.Size = New System.Drawing.Size(229, 24)
        Me.PendientesDeFirmaToolStripMenuItem.Text = "Pendientes de Firma"
        '
        'PendientesDeVisaciónToolStripMenuItem
        '
        Me.PendientesDeVisaciónToolStripMenuItem.Name = "PendientesDeVisaciónToolStripMenuItem"
        Me.PendientesDeVisaciónToolStripMenuItem.Size = New System.Drawing.Size(229, 24)
        Me.PendientesDeVisaciónToolStripMenuItem.Text = "Pendientes de Visación"
        '
        'InformesToolStripMenuItem
        '
        Me.InformesToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem4, Me.ToolStripMenuItem11, Me.InformeDeSaldosToolStripMenuItem, Me.ToolStripMenuItem15, Me.VentasMesualesToolStripMenuItem, Me.ListadoPreciosClientesToolStripMenuItem, Me.InventarioAFechaToolStripMenuItem, Me.ImprimirBoletaToolStripMenuItem})
        Me.InformesToolStripMenuItem.Name = "InformesToolStripMenuItem"
        Me.InformesToolStripMenuItem.Size = New System.Drawing.Size(79, 24)
        Me.InformesToolStripMenuItem.Text = "Informes"
        '
        'ToolStripMenuItem4
        '
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        Me.ToolStripMenuItem4.Size = New System.Drawing.Size(240, 24)
        Me.ToolStripMenuItem4.Text = "Libro Ventas"
        '
        'ToolStripMenuItem11
        '
        Me.ToolStripMenuItem11.Name = "ToolStripMenuItem11"
        Me.ToolStripMenuItem11.Size = New System.Drawing.Size(240, 24)
        Me.ToolStripMenuItem11.Text = "Libro de Compras"
        '
        'InformeDeSaldosToolStripMenuItem
        '
        Me.InformeDeSaldosToolStripMenuItem.Name = "InformeDeSaldosToolStripMenuItem"
        Me.InformeDeSaldosToolStripMenuItem.Size = New System.Drawing.Size(240, 24)
        Me.InformeDeSaldosToolStripMenuItem.Text = "Informe Saldos Bodegas"
        '
        'ToolStripMenuItem15
        '
        Me.ToolStripMenuItem15.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PorCódigosToolStripMenuItem, Me.AgrupadosPorMarcasToolStripMenuItem, Me.ProductosMásVendidosToolStripMenuItem})
        Me.ToolStripMenuItem15.Name = "ToolStripMenuItem15"
        Me.ToolStripMenuItem15.Size = New System.Drawing.Size(240, 24)
        Me.ToolStripMenuItem15.Text = "Informe Ventas"
        '
        'PorCódigosToolStripMenuItem
        '
        Me.PorCódigosToolStripMenuItem.Name = "PorCódigosToolStripMenuItem"
        Me.PorCódigosToolStripMenuItem.Size = New System.Drawing.Size(240, 24)
        Me.PorCódigosToolStripMenuItem.Text = "Por Productos"
        '
        'AgrupadosPorMarcasToolStripMenuItem
        '
        Me.AgrupadosPorMarcasToolStripMenuItem.Name = "AgrupadosPorMarcasToolStripMenuItem"
        Me.AgrupadosPorMarcasToolStripMenuItem.Size = New System.Drawing.Size(240, 24)
        Me.AgrupadosPorMarcasToolStripMenuItem.Text = "Agrupados por Marcas"
        '
        'ProductosMásVendidosToolStripMenuItem
        '
        Me.ProductosMásVendidosToolStripMenuItem.Name = "ProductosMásVendidosToolStripMenuItem"
        Me.ProductosMásVendidosToolStripMenuItem.Size = New System.Drawing.Size(240, 24)
        Me.ProductosMásVendidosToolStripMenuItem.Text = "Productos más Vendidos"
        '
        'VentasMesualesToolStripMenuItem
        '
        Me.VentasMesualesToolStripMenuItem.Name = "VentasMesualesToolStripMenuItem"
        Me.VentasMesualesToolStripMenuItem.Size = New System.Drawing.Size(240, 24)
        Me.VentasMesualesToolStripMenuItem.Text = "Ventas Mesuales"
        '
        'ListadoPreciosClientesToolStripMenuItem
        '
        Me.ListadoPreciosClientesToolStripMenuItem.Name = "ListadoPreciosClientesToolStripMenuItem"
        Me.ListadoPreciosClientesToolStripMenuItem.Size = New System.Drawing.Size(240, 24)
        Me.ListadoPreciosClientesToolStripMenuItem.Text = "Listado Precios Clientes"
        '
        'InventarioAFechaToolStripMenuItem
        '
        Me.InventarioAFechaToolStripMenuItem.Name = "InventarioAFechaToolStripMenuItem"
        Me.InventarioAFechaToolStripMenuItem.Size = New System.Drawing.Size(240, 24)
        Me.InventarioAFechaToolStripMenuItem.Text = "Inventario a Fecha"
        '
        'ImprimirBoletaToolStripMenuItem
        '
        Me.ImprimirBoletaToolStripMenuItem.Name = "ImprimirBoletaToolStripMenuItem"
        Me.ImprimirBoletaToolStripMenuItem.Size = New System.Drawing.Size(240, 24)
        Me.ImprimirBoletaToolStripMenuItem.Text = "Imprimir Boleta"
        '
        'ImpresiónDocumentosToolStripMenuItem
        '
        Me.ImpresiónDocumentosToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.EmisiónDeDocumentosToolStripMenuItem, Me.ImprimirDocumentosToolStripMenuItem, Me.ImprimirDocumentosDeIngresoToolStripMenuItem, Me.ImprimirInformeProducciónToolStripMenuItem, Me.ImprimirTraspasosToolStripMenuItem, Me.ImprimirCambiosDeUbicaciónToolStripMenuItem, Me.ImprimirActasDestrucciónToolStripMenuItem, Me.ImprimirMercabciasConsumidasToolStripMenuItem})
        Me.ImpresiónDocumentosToolStripMenuItem.Name = "ImpresiónDocumentosToolStripMenuItem"
        Me.ImpresiónDocumentosToolStripMenuItem.Size = New System.Drawing.Size(175, 24)
        Me.ImpresiónDocumentosToolStripMenuItem.Text = "Impresión Documentos"
        '
        'EmisiónDeDocumentosToolStripMenuItem
        '
        Me.EmisiónDeDocumentosToolStripMenuItem.Name = "EmisiónDeDocumentosToolStripMenuItem"
        Me.EmisiónDeDocumentosToolStripMenuItem.Size = New System.Drawing.Size(298, 24)
        Me.EmisiónDeDocumentosToolStripMenuItem.Text = "Emisión Documentos SVE"
        '
        'ImprimirDocumentosToolStripMenuItem
        '
        Me.ImprimirDocumentosToolStripMenuItem.Name = "ImprimirDocumentosToolStripMenuItem"
        Me.ImprimirDocumentosToolStripMenuItem.Size = New System.Drawing.Size(298, 24)
        Me.ImprimirDocumentosToolStripMenuItem.Text = "Imprimir Documentos 201"
        '
        'ImprimirDocumentosDeIngresoToolStripMenuItem
        '
        Me.ImprimirDocumentosDeIngresoToolStripMenuItem.Name = "ImprimirDocumentosDeIngresoToolStripMenuItem"
        Me.ImprimirDocumentosDeIngresoToolStripMenuItem.Size = New System.Drawing.Size(298, 24)
        Me.ImprimirDocumentosDeIngresoToolStripMenuItem.Text = "Imprimir Documentos de Ingreso"
        '
        'ImprimirInformeProducciónToolStripMenuItem
        '
        Me.ImprimirInformeProducciónToolStripMenuItem.Name = "ImprimirInformeProducciónToolStripMenuItem"
        Me.ImprimirInformeProducciónToolStripMenuItem.Size = New System.Drawing.Size(298, 24)
        Me.ImprimirInformeProducciónToolStripMenuItem.Text = "Imprimir Informe Producción"
        '
        'ImprimirTraspasosToolStripMenuItem
        '
        Me.ImprimirTraspasosToolStripMenuItem.Name = "ImprimirTraspasosToolStripMenuItem"
        Me.ImprimirTraspasosToolStripMenuItem.Size = New System.Drawing.Size(298, 24)
        Me.ImprimirTraspasosToolStripMenuItem.Text = "Imprimir Traspasos"
        '
        'ImprimirCambiosDeUbicaciónToolStripMenuItem
        '
        Me.ImprimirCambiosDeUbicaciónToolStripMenuItem.Name = "ImprimirCambiosDeUbicaciónToolStripMenuItem"
        Me.ImprimirCambiosDeUbicaciónToolStripMenuItem.Size = New System.Drawing.Size(298, 24)
        Me.ImprimirCambiosDeUbicaciónToolStripMenuItem.Text = "Imprimir Cambios de Ubicación"
        '
        'ImprimirActasDestrucciónToolStripMenuItem
        '
        Me.ImprimirActasDestrucciónToolStripMenuItem.Name = "ImprimirActasDestrucciónToolStripMenuItem"
        Me.ImprimirActasDestrucciónToolStripMenuItem.Size = New System.Drawing.Size(298, 24)
        Me.ImprimirActasDestrucciónToolStripMenuItem.Text = "Imprimir Actas Destrucción"
        '
        'ImprimirMercabciasConsumidasToolStripMenuItem
        '
        Me.ImprimirMercabciasConsumidasToolStripMenuItem.Name = "ImprimirMercabciasConsumidasToolStripMenuItem"
        Me.ImprimirMercabciasConsumidasToolStripMenuItem.Size = New System.Drawing.Size(298, 24)
        Me.ImprimirMercabciasConsumidasToolStripMenuItem.Text = "Imprimir Mercabcias Consumidas"
        '
        'MantecionesToolStripMenuItem
        '
        Me.MantecionesToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem3, Me.ToolStripMenuItem2, Me.ToolStripMenuItem6, Me.ToolStripMenuItem5, Me.ToolStripMenuItem8, Me.ToolStripMenuItem7, Me.ToolStripMenuItem9, Me.TiposDeClientesToolStripMenuItem, Me.ToolStripMenuItem14, Me.ClientesToolStripMenuItem, Me.ToolStripMenuItem10, Me.UsuariosDelSistemaToolStripMenuItem, Me.DatosEmpresaToolStripMenuItem, Me.BodegasToolStripMenuItem, Me.IndicadoresEconómicosToolStripMenuItem, Me.CargaInvenatrioInicialToolStripMenuItem, Me.RecuperaNúmerosDeLegalizaciónToolStripMenuItem})
        Me.MantecionesToolStripMenuItem.Name = "MantecionesToolStripMenuItem"
        Me.MantecionesToolStripMenuItem.Size = New System.Drawing.Size(113, 24)
        Me.MantecionesToolStripMenuItem.Text = "Mantenciones"
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(312, 24)
        Me.ToolStripMenuItem3.Text = "Puertos"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(312, 24)
        Me.ToolStripMenuItem2.Text = "Aduanas"
        '
        'ToolStripMenuItem6
        '
        Me.ToolStripMenuItem6.Name = "ToolStripMenuItem6"
        Me.ToolStripMenuItem6.Size = New System.Drawing.Size(312, 24)
        Me.ToolStripMenuItem6.Text = "Tipos de Bultos"
        '
        'ToolStripMenuItem5
        '
        Me.ToolStripMenuItem5.Name = "ToolStripMenuItem5"
        Me.ToolStripMenuItem5.Size = New System.Drawing.Size(312, 24)
        Me.ToolStripMenuItem5.Text = "Paises"
        '
        'ToolStripMenuItem8
        '
        Me.ToolStripMenuItem8.Name = "ToolStripMenuItem8"
        Me.ToolStripMenuItem8.Size = New System.Drawing.Size(312, 24)
        Me.ToolStripMenuItem8.Text = "SubCategorias"
        '
        'ToolStripMenuItem7
        '
        Me.ToolStripMenuItem7.Name = "ToolStripMenuItem7"
        Me.ToolStripMenuItem7.Size = New System.Drawing.Size(312, 24)
        Me.ToolStripMenuItem7.Text = "Categorías"
        '
        'ToolStripMenuItem9
        '
        Me.ToolStripMenuItem9.Name = "ToolStripMenuItem9"
        Me.ToolStripMenuItem9.Size = New System.Drawing.Size(312, 24)
        Me.ToolStripMenuItem9.Text = "Marcas"
        '
        'TiposDeClientesToolStripMenuItem
        '
        Me.TiposDeClientesToolStripMenuItem.Name = "TiposDeClientesToolStripMenuItem"
        Me.TiposDeClientesToolStripMenuItem.Size = New System.Drawing.Size(312, 24)
        Me.TiposDeClientesToolStripMenuItem.Text = "Tipos de Clientes"
        '
        'ToolStripMenuItem14
        '
        Me.ToolStripMenuItem14.Name = "ToolStripMenuItem14"
        Me.ToolStripMenuItem14.Size = New System.Drawing.Size(312, 24)
        Me.ToolStripMenuItem14.Text = "Clientes Internos"
        '
        'ClientesToolStripMenuItem
        '
        Me.ClientesToolStripMenuItem.Name = "ClientesToolStripMenuItem"
        Me.ClientesToolStripMenuItem.Size = New System.Drawing.Size(312, 24)
        Me.ClientesToolStripMenuItem.Text = "Clientes Facturación"
        '
        'ToolStripMenuItem10
        '
        Me.ToolStripMenuItem10.Name = "ToolStripMenuItem10"
        Me.ToolStripMenuItem10.Size = New System.Drawing.Size(312, 24)
        Me.ToolStripMenuItem10.Text = "Proveedores"
        '
        'UsuariosDelSistemaToolStripMenuItem
        '
        Me.UsuariosDelSistemaToolStripMenuItem.Name = "UsuariosDelSistemaToolStripMenuItem"
        Me.UsuariosDelSistemaToolStripMenuItem.Size = New System.Drawing.Size(312, 24)
        Me.UsuariosDelSistemaToolStripMenuItem.Text = "Usuarios del Sistema"
        '
        'DatosEmpresaToolStripMenuItem
        '
        Me.DatosEmpresaToolStripMenuItem.Name = "DatosEmpresaToolStripMenuItem"
        Me.DatosEmpresaToolStripMenuItem.Size = New System.Drawing.Size(312, 24)
        Me.DatosEmpresaToolStripMenuItem.Text = "Datos Empresa"
        '
        'BodegasToolStripMenuItem
        '
        Me.BodegasToolStripMenuItem.Name = "BodegasToolStripMenuItem"
        Me.BodegasToolStripMenuItem.Size = New System.Drawing.Size(312, 24)
        Me.BodegasToolStripMenuItem.Text = "Bodegas"
        '
        'IndicadoresEconómicosToolStripMenuItem
        '
        Me.IndicadoresEconómicosToolStripMenuItem.Name = "IndicadoresEconómicosToolStripMenuItem"
        Me.IndicadoresEconómicosToolStripMenuItem.Size = New System.Drawing.Size(312, 24)
        Me.IndicadoresEconómicosToolStripMenuItem.Text = "Indicadores Económicos"
        '
        'CargaInvenatrioInicialToolStripMenuItem
        '
        Me.CargaInvenatrioInicialToolStripMenuItem.Name = "CargaInvenatrioInicialToolStripMenuItem"
        Me.CargaInvenatrioInicialToolStripMenuItem.Size = New System.Drawing.Size(312, 24)
        Me.CargaInvenatrioInicialToolStripMenuItem.Text = "Carga Inventario Inicial"
        '
        'SalirToolStripMenuItem
        '
        Me.SalirToolStripMenuItem.Name = "SalirToolStripMenuItem"
        Me.SalirToolStripMenuItem.Size = New System.Drawing.Size(50, 24)
        Me.SalirToolStripMenuItem.Text = "Salir"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.Panel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.PictureBox1)
        Me.Panel1.Location = New System.Drawing.Point(68, 205)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(897, 202)
        Me.Panel1.TabIndex = 7
        '
        'Label4
        '
        Me.Label4.AutoEllipsis = True
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Label4.Font = New System.Drawing.Font("Segoe Script", 50.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(328, -2)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(525, 140)
        Me.Label4.TabIndex = 8
        Me.Label4.Text = "Renvalio-SVE"
        Me.Label4.Visible = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Label1.Font = New System.Drawing.Font("Segoe Script", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(316, 139)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(408, 54)
        Me.Label1.TabIndex = 7
        Me.Label1.Text = "Zona Franca Iquique"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Label2.Font = New System.Drawing.Font("Segoe Script", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(330, 101)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(382, 54)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "Sistema de Gestión "
        '
        'Label3
        '
        Me.Label3.AutoEllipsis = True
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Label3.Font = New System.Drawing.Font("Segoe Script", 50.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(304, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(703, 140)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "WinSicoz-SVE"
        '
        'PictureBox1
        '
        Me.PictureBox1.ErrorImage = Nothing
        Me.PictureBox1.Image = My.Resources.Resources.mibeno1
        Me.PictureBox1.Location = New System.Drawing.Point(-2, -2)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(300, 200)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 3
        Me.PictureBox1.TabStop = False
        '
        'RecuperaNúmerosDeLegalizaciónToolStripMenuItem
        '
        Me.RecuperaNúmerosDeLegalizaciónToolStripMenuItem.Name = "RecuperaNúmerosDeLegalizaciónToolStripMenuItem"
        Me.RecuperaNúmerosDeLegalizaciónToolStripMenuItem.Size = New System.Drawing.Size(312, 24)
        Me.RecuperaNúmerosDeLegalizaciónToolStripMenuItem.Text = "Recupera Números de Legalización"
        '
        'frmMenu
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(1036, 516)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "frmMenu"
        Me.Text = "Sistema Facturación  RENVALIO-SVE"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents IngresoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DeclaracionDeIngresoAZonaFrancaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DocumentosDeSalidaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ProcesosToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InformesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ImpresiónDocumentosToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SalirToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripButton2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents EnvioDocumentosAVisarToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripButton3 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ActualizaDocumentosVisadosToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripButton4 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents IngresosAInventariosToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MantecionesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ClientesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ProductosNuevosToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InformeDeSaldosToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents RegistraEntradasAGalpónToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OtrasSalidasToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DeclaraciónDeSalidaAModuloToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EmisiónDeDocumentosToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RegToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OtrosIngresosToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SaldosPorCódigoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AuxiliaresPendienteToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FacturasVisadasTerminadasToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UsuariosDelSistemaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ImprimirDocumentosToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ImprimirDocumentosDeIngresoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Private WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents ToolStripMenuItem5 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem6 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem7 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem8 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem9 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DatosEmpresaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BodegasToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem10 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem11 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem12 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ImprimirInformeProducciónToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ImprimirTraspasosToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BandejasSVEToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BandejasControladosToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VentasPendientesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PendientesDeFirmaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PendientesDeVisaciónToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ImportaTraspasosDesdeSVEToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ImprimirCambiosDeUbicaciónToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ImprimirActasDestrucciónToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ImprimirMercabciasConsumidasToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripButton5 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripMenuItem13 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents IndicadoresEconómicosToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ModificaValoresFacturaAuxiliarToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VentasMesualesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripButton6 As System.Windows.Forms.ToolStripButton
    Friend WithEvents AuxiliarADocumentoFacturaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripButton7 As System.Windows.Forms.ToolStripButton
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TiposDeClientesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ListadoPreciosClientesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem14 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InventarioAFechaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ImportarVentasModuloToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CargaInvenatrioInicialToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExportarSalidasAModuloToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ImprimirBoletaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem15 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ConsultasNotasDeVentasToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PorCódigosToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AgrupadosPorMarcasToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ProductosMásVendidosToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RecuperaNúmerosDeLegalizaciónToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
End Namespace
