' Acts as the application's main menu. Each handler other than the exit prompt and the empty ones
' builds another form, shows it modally with ShowDialog and disposes it once the user closes it,
' so the menu is blocked while a child window is open. Some handlers first write shared variables
' that are not declared in this class, such as mdoc, tiposal, mtitulos, mtabla and procedimiento.
' They are written before the form is constructed, which lets one form class serve several
' entries. When the form loads, it switches the thread culture to en-US and then runs
' Pr_Recorrer_Menu, which enables or disables submenu items and the toolbar according to the value
' of nivel.
Imports System.Globalization.CultureInfo


Namespace Renvalio
Public Class frmMenu

    ''' <summary>
    ''' Sets mdoc to 1 before frmDocumentos is constructed, so the value is already in place when
    ''' the form's constructor and Load run. DeclaracionDeIngresoAZonaFrancaToolStripMenuItem_Click
    ''' does exactly the same, so the toolbar button and the menu entry lead to one result.
    ''' </summary>
    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        mdoc = 1
        Dim nfrm As Form = New frmDocumentos
        ' ShowDialog blocks until the form closes. A form shown modally is hidden rather than
        ' disposed when it closes, so the Dispose that follows releases its window and controls.
        ' Every opener in this class repeats this create, show, dispose sequence.
        nfrm.ShowDialog()
        nfrm.Dispose()
    End Sub

    Private Sub SalirToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SalirToolStripMenuItem.Click
        Dim msg As MsgBoxResult
        ' Only OK ends the application through Application.Exit; Cancel, or closing the box,
        ' returns OK-less and leaves the menu running.
        msg = MsgBox("Desea Salir del Sistema", MsgBoxStyle.Information + MsgBoxStyle.OkCancel, "Sistema Renvalio")
        If msg = MsgBoxResult.Ok Then
            Application.Exit()
        End If
    End Sub

    ''' <summary>
    ''' Empty handler; each toolbar button is served by its own Click handler instead.
    ''' </summary>
    Private Sub ToolStrip1_ItemClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles ToolStrip1.ItemClicked

    End Sub

    Private Sub DeclaracionDeIngresoAZonaFrancaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeclaracionDeIngresoAZonaFrancaToolStripMenuItem.Click

        ' Same effect as ToolStripButton1_Click: mdoc = 1 and a new frmDocumentos.
        mdoc = 1
        Dim nfrm As Form = New frmDocumentos
        nfrm.ShowDialog()
        nfrm.Dispose()

    End Sub

    ''' <summary>
    ''' Opens frmDocumentos with mdoc = 2, the value DocumentosDeSalidaToolStripMenuItem_Click also
    ''' uses; from this class frmDocumentos is reached with mdoc set to 1, 2 or 3.
    ''' </summary>
    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click
        mdoc = 2
        Dim nfrm As Form = New frmDocumentos
        nfrm.ShowDialog()
        nfrm.Dispose()
    End Sub

    Private Sub EnvioDocumentosAVisarToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EnvioDocumentosAVisarToolStripMenuItem.Click
        ' No shared variable is set first, so mdoc, tiposal and the others keep whatever values
        ' earlier handlers left; ToolStripButton4_Click opens the same form.
        Dim nfrm As Form = New frmtiposDocumentos
        nfrm.ShowDialog()
        nfrm.Dispose()

    End Sub

    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton3.Click
        ' AuxiliarADocumentoFacturaToolStripMenuItem_Click opens frmFacturas the same way.
        Dim nfrm As Form = New frmFacturas
        nfrm.ShowDialog()
        nfrm.Dispose()

    End Sub

    Private Sub ActualizaDocumentosVisadosToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ActualizaDocumentosVisadosToolStripMenuItem.Click
        ' ToolStripButton5_Click opens frmConsultaResultados the same way.
        Dim nfrm As Form = New frmConsultaResultados
        nfrm.ShowDialog()
        nfrm.Dispose()

    End Sub
    ''' <summary>
    ''' This handler has no Handles clause, so a click does not reach it unless it is attached with
    ''' AddHandler; the same applies to every other handler in this class declared without Handles.
    ''' </summary>
    Private Sub CausalesDeRechazoDocumentosToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim nfrm As Form = New frmConsultaRechazos
        nfrm.ShowDialog()
        nfrm.Dispose()

    End Sub
    Private Sub ToolStripButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton4.Click

        Dim nfrm As Form = New frmtiposDocumentos
        nfrm.ShowDialog()
        nfrm.Dispose()

    End Sub

    Private Sub IngresosAInventariosToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IngresosAInventariosToolStripMenuItem.Click
        Dim nfrm As Form = New frmTraspasoinventario
        nfrm.ShowDialog()
        nfrm.Dispose()
    End Sub

    Private Sub ClientesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClientesToolStripMenuItem.Click
        Dim nfrm As Form = New frmManClientes
        nfrm.ShowDialog()
        nfrm.Dispose()
    End Sub

    Private Sub ProductosNuevosToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ProductosNuevosToolStripMenuItem.Click
        Dim nfrm As Form = New frmProductos
        nfrm.ShowDialog()
        nfrm.Dispose()
    End Sub

    Private Sub InformeDeSaldosToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InformeDeSaldosToolStripMenuItem.Click
        Dim nfrm As Form = New frmImprimeSaldos
        nfrm.ShowDialog()
        nfrm.Dispose()
    End Sub

    ''' <summary>
    ''' No Handles clause. Unlike ImprimirDocumentosToolStripMenuItem_Click, it opens frmImprimirDoc
    ''' without assigning tiposal, which therefore keeps its last assigned value.
    ''' </summary>
    Private Sub DocumentosDeSalidaToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim nfrm As Form = New frmImprimirDoc
        nfrm.ShowDialog()
        nfrm.Dispose()
    End Sub

    Private Sub RegistraEntradasAGalpónToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RegistraEntradasAGalpónToolStripMenuItem.Click
        Dim nfrm As Form = New frmRegistroEntradas
        nfrm.ShowDialog()
        nfrm.Dispose()
    End Sub

    Private Sub DeclaraciónDeSalidaAModuloToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeclaraciónDeSalidaAModuloToolStripMenuItem.Click
        ' The third value used with frmDocumentos in this class.
        mdoc = 3
        Dim nfrm As Form = New frmDocumentos
        nfrm.ShowDialog()
        nfrm.Dispose()
    End Sub

    ''' <summary>
    ''' No Handles clause; opens frmImprimir_DocIngreso without the tiposal = 101 that
    ''' ImprimirDocumentosDeIngresoToolStripMenuItem_Click assigns first.
    ''' </summary>
    Private Sub DeclaraciónDeIngresoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim nfrm As Form = New frmImprimir_DocIngreso
        nfrm.ShowDialog()
        nfrm.Dispose()
    End Sub
    ''' <summary>
    ''' Empty handler; clicking the picture does nothing.
    ''' </summary>
    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click

    End Sub

    Private Sub EmisiónDeDocumentosToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EmisiónDeDocumentosToolStripMenuItem.Click
        Dim nfrm As Form = New frmEmisionDcto
        nfrm.ShowDialog()
        nfrm.Dispose()

    End Sub

    Private Sub RegToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RegToolStripMenuItem.Click
        Dim nfrm As Form = New frmRegsitroSalidas
        nfrm.ShowDialog()
        nfrm.Dispose()
    End Sub

    ''' <summary>
    ''' No Handles clause.
    ''' </summary>
    Private Sub ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim nfrm As Form = New frmInformeProduccion
        nfrm.ShowDialog()
        nfrm.Dispose()
    End Sub

    Private Sub DocumentosDeSalidaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DocumentosDeSalidaToolStripMenuItem.Click
        mdoc = 2
        Dim nfrm As Form = New frmDocumentos
        nfrm.ShowDialog()
        nfrm.Dispose()

    End Sub
    ''' <summary>
    ''' Empty body; clicking this entry does nothing.
    ''' </summary>
    Private Sub OtrasSalidasToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OtrasSalidasToolStripMenuItem.Click

    End Sub

    ''' <summary>
    ''' No Handles clause and an empty body.
    ''' </summary>
    Private Sub BandejaVentasPendientesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' No Handles clause. frmDocumentosFirmar is also opened by
    ''' PendientesDeFirmaToolStripMenuItem_Click, ToolStripMenuItem13_Click and
    ''' ToolStripButton6_Click, which are wired.
    ''' </summary>
    Private Sub BandejaDocumentosPendienteFirmaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim nfrm As Form = New frmDocumentosFirmar
        nfrm.ShowDialog()
        nfrm.Dispose()
    End Sub

    ''' <summary>
    ''' No Handles clause; PendientesDeVisaciónToolStripMenuItem_Click opens the same form and is
    ''' wired.
    ''' </summary>
    Private Sub BandejaPendientesDeVisaciónToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim nfrm As Form = New frmPendientesdeVisacion
        nfrm.ShowDialog()
        nfrm.Dispose()
    End Sub

    Private Sub OtrosIngresosToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OtrosIngresosToolStripMenuItem.Click
        Dim nfrm As Form = New frmOtrosIngresos
        nfrm.ShowDialog()
        nfrm.Dispose()
    End Sub

    ''' <summary>
    ''' No Handles clause.
    ''' </summary>
    Private Sub AuxiliaresToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim nfrm As Form = New frmImprimeAuxiliar
        nfrm.ShowDialog()
        nfrm.Dispose()
    End Sub

    Private Sub SaldosPorCódigoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaldosPorCódigoToolStripMenuItem.Click
        Dim nfrm As Form = New frmConsultaSaldos
        nfrm.ShowDialog()
        nfrm.Dispose()
    End Sub

    Private Sub ToolStripMenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem4.Click
        Dim nfrm As Form = New frmLibroVtas
        nfrm.ShowDialog()
        nfrm.Dispose()
    End Sub
    Private Sub ImprimirDocumentosToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImprimirDocumentosToolStripMenuItem.Click
        ' tiposal is shared state that is not declared here. Each wired printing entry assigns its
        ' own number before building its form, and entries that assign none leave the previous
        ' number in place.
        tiposal = 201
        Dim nfrm As Form = New frmImprimirDoc
        nfrm.ShowDialog()
        nfrm.Dispose()
    End Sub
    ''' <summary>
    ''' No Handles clause; ExportarToolStripMenuItem_Click has the same body.
    ''' </summary>
    Private Sub ExportarDocToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim nfrm As Form = New frmExportarDocumento
        nfrm.ShowDialog()
        nfrm.Dispose()
    End Sub

    Private Sub ImprimirDocumentosDeIngresoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImprimirDocumentosDeIngresoToolStripMenuItem.Click
        ' Assigned before frmImprimir_DocIngreso is constructed, so the value is set by the time
        ' the form's constructor and Load run.
        tiposal = 101
        Dim nfrm As Form = New frmImprimir_DocIngreso
        nfrm.ShowDialog()
        nfrm.Dispose()
    End Sub

    ''' <summary>
    ''' No Handles clause.
    ''' </summary>
    Private Sub ContabilizaciónAISToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim nfrm As Form = New frmContabilizacion
        nfrm.ShowDialog()
        nfrm.Dispose()
    End Sub

    ''' <summary>
    ''' Empty handler.
    ''' </summary>
    Private Sub Label2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label2.Click

    End Sub

    Private Sub ToolStripMenuItem5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem5.Click
        ' mtitulos, mtabla and procedimiento are shared values set before frmMantenedor is built.
        ' Every parameter entry in this class uses this same sequence with its own three strings,
        ' here "pais" and "paises".
        mtitulos = "Ingreso de Parametros Paises"
        mtabla = "pais"
        procedimiento = "paises"
        Dim nfrm As Form = New frmMantenedor
        ' Text is assigned after construction, so it replaces any caption set in the constructor;
        ' Load runs later, inside ShowDialog.
        nfrm.Text = mtitulos
        nfrm.ShowDialog()
        nfrm.Dispose()
    End Sub

    Private Sub ToolStripMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem3.Click
        mtitulos = "Ingreso de Parametros Puertos"
        mtabla = "puertos"
        procedimiento = "puerto"
        Dim nfrm As Form = New frmMantenedor
        nfrm.Text = mtitulos
        nfrm.ShowDialog()
        nfrm.Dispose()

    End Sub

    Private Sub ToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem2.Click
        ' Same sequence as the Paises entry; mtabla and procedimiento are passed exactly as
        ' written.
        mtitulos = "Ingreso de Parametros Aduanas"
        mtabla = "aduanas"
        procedimiento = "adunas"
        Dim nfrm As Form = New frmMantenedor
        nfrm.Text = mtitulos
        nfrm.ShowDialog()
        nfrm.Dispose()

    End Sub

    Private Sub ToolStripMenuItem6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem6.Click
        mtitulos = "Ingreso de Parametros Tipos de Bultos"
        mtabla = "tipo_bulto"
        procedimiento = "tiposbultos"
        Dim nfrm As Form = New frmMantenedor
        nfrm.Text = mtitulos
        nfrm.ShowDialog()
        nfrm.Dispose()

    End Sub

    Private Sub UsuariosDelSistemaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UsuariosDelSistemaToolStripMenuItem.Click
        Dim nfrm As Form = New frmUsuarios
        nfrm.ShowDialog()
        nfrm.Dispose()
    End Sub

    Private Sub ToolStripMenuItem7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem7.Click
        ' Same frmMantenedor sequence with the Supra-Familias strings.
        mtitulos = "Ingreso de Parametros Supra-Familias"
        mtabla = "SupraFamilia"
        procedimiento = "SpSupraFamilias"
        Dim nfrm As Form = New frmMantenedor
        nfrm.Text = mtitulos
        nfrm.ShowDialog()
        nfrm.Dispose()

    End Sub

    Private Sub ToolStripMenuItem8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem8.Click
        ' Same frmMantenedor sequence with the Familias strings.
        mtitulos = "Ingreso de Parametros Familias"
        mtabla = "Familias"
        procedimiento = "fami"
        Dim nfrm As Form = New frmMantenedor
        nfrm.Text = mtitulos
        nfrm.ShowDialog()
        nfrm.Dispose()

    End Sub

    Private Sub ToolStripMenuItem9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem9.Click
        ' Same frmMantenedor sequence with the Marcas strings.
        mtitulos = "Ingreso de Parametros Marcas"
        mtabla = "marcas"
        procedimiento = "marca"
        Dim nfrm As Form = New frmMantenedor
        nfrm.Text = mtitulos
        nfrm.ShowDialog()
        nfrm.Dispose()


    End Sub

    Private Sub AuxiliaresPendienteToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AuxiliaresPendienteToolStripMenuItem.Click
        Dim nfrm As Form = New frmConsultasPendientes
        nfrm.ShowDialog()
        nfrm.Dispose()

    End Sub

    Private Sub FacturasVisadasTerminadasToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FacturasVisadasTerminadasToolStripMenuItem.Click
        Dim nfrm As Form = New frmConsultaFacturas
        nfrm.ShowDialog()
        nfrm.Dispose()

    End Sub

    ''' <summary>
    ''' No Handles clause; ToolStripMenuItem12_Click opens frmAnulaciones and is wired.
    ''' </summary>
    Private Sub ToolStripMenuItem10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim nfrm As Form = New frmAnulaciones
        nfrm.ShowDialog()
        nfrm.Dispose()

    End Sub

    Private Sub DatosEmpresaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DatosEmpresaToolStripMenuItem.Click
        Dim nfrm As Form = New frmDatosEmpresa
        nfrm.ShowDialog()
        nfrm.Dispose()


    End Sub

    Private Sub BodegasToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BodegasToolStripMenuItem.Click
        Dim nfrm As Form = New frmBodegas
        nfrm.ShowDialog()
        nfrm.Dispose()


    End Sub

    ''' <summary>
    ''' The _1 suffix is needed because ToolStripMenuItem10_Click already exists; the Handles clause
    ''' is what ties this method to ToolStripMenuItem10.
    ''' </summary>
    Private Sub ToolStripMenuItem10_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem10.Click
        Dim nfrm As Form = New frmProve
        nfrm.ShowDialog()
        nfrm.Dispose()

    End Sub

    Private Sub ToolStripMenuItem11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem11.Click
        Dim nfrm As Form = New frmLibroCompras
        nfrm.ShowDialog()
        nfrm.Dispose()


    End Sub

    Private Sub ToolStripMenuItem12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem12.Click
        Dim nfrm As Form = New frmAnulaciones
        nfrm.ShowDialog()
        nfrm.Dispose()

    End Sub

    Private Sub ImprimirInformeProducciónToolStripMenuItem_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImprimirInformeProducciónToolStripMenuItem.Click
        ' Set before frmImprimeInformeProd is built, as the other printing entries do.
        tiposal = 104
        Dim nfrm As Form = New frmImprimeInformeProd
        nfrm.ShowDialog()
        nfrm.Dispose()


    End Sub

    ''' <summary>
    ''' No Handles clause.
    ''' </summary>
    Private Sub ExportarToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim nfrm As Form = New frmExportarDocumento
        nfrm.ShowDialog()
        nfrm.Dispose()


    End Sub

    Private Sub ImprimirTraspasosToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImprimirTraspasosToolStripMenuItem.Click
        Dim nfrm As Form = New frmImprimeTraspaso
        nfrm.ShowDialog()
        nfrm.Dispose()

    End Sub

    Private Sub BandejasControladosToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BandejasControladosToolStripMenuItem.Click
        Dim nfrm As Form = New frmConsultaBandejas
        nfrm.ShowDialog()
        nfrm.Dispose()

    End Sub

    Private Sub VentasPendientesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VentasPendientesToolStripMenuItem.Click
        Dim nfrm As Form = New frmPendientesVentas
        nfrm.ShowDialog()
        nfrm.Dispose()

    End Sub

    Private Sub PendientesDeFirmaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PendientesDeFirmaToolStripMenuItem.Click
        Dim nfrm As Form = New frmDocumentosFirmar
        nfrm.ShowDialog()
        nfrm.Dispose()

    End Sub

    Private Sub PendientesDeVisaciónToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PendientesDeVisaciónToolStripMenuItem.Click
        Dim nfrm As Form = New frmPendientesdeVisacion
        nfrm.ShowDialog()
        nfrm.Dispose()

    End Sub

    Private Sub ImportaTraspasosDesdeSVEToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImportaTraspasosDesdeSVEToolStripMenuItem.Click

        ' ToolStripButton7_Click opens frmImportacion the same way.
        Dim nfrm As Form = New frmImportacion
        nfrm.ShowDialog()
        nfrm.Dispose()


    End Sub

    Private Sub ImprimirCambiosDeUbicaciónToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImprimirCambiosDeUbicaciónToolStripMenuItem.Click
        ' frmImprimirCambios is shared by three entries. This one sets 301, while the destruction
        ' and consumed-goods entries both set 401.
        tiposal = 301
        Dim nfrm As Form = New frmImprimirCambios
        nfrm.ShowDialog()
        nfrm.Dispose()
    End Sub

    Private Sub ImprimirActasDestrucciónToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImprimirActasDestrucciónToolStripMenuItem.Click
        ' Same tiposal as ImprimirMercabciasConsumidasToolStripMenuItem_Click; in this class, the
        ' two entries differ only in the window Text.
        tiposal = 401
        Dim nfrm As Form = New frmImprimirCambios
        ' Assigned before ShowDialog, so Load runs with this caption already set; any caption
        ' assigned in Load replaces it.
        nfrm.Text = "Imprime Solicitud Actas de Destrucción"
        nfrm.ShowDialog()
        nfrm.Dispose()

    End Sub

    Private Sub ImprimirMercabciasConsumidasToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImprimirMercabciasConsumidasToolStripMenuItem.Click
        ' Only the title below distinguishes this entry from the destruction-records entry.
        tiposal = 401
        Dim nfrm As Form = New frmImprimirCambios
        nfrm.Text = "Imprime Mercancias Consumidas"
        nfrm.ShowDialog()
        nfrm.Dispose()

    End Sub
    Private Sub ToolStripButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton5.Click
        Dim nfrm As Form = New frmConsultaResultados
        nfrm.ShowDialog()
        nfrm.Dispose()
    End Sub

    Private Sub ToolStripMenuItem13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem13.Click
        Dim nfrm As Form = New frmDocumentosFirmar
        nfrm.ShowDialog()
        nfrm.Dispose()
    End Sub

    Private Sub IndicadoresEconómicosToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IndicadoresEconómicosToolStripMenuItem.Click
        Dim nfrm As Form = New frmIncadores
        nfrm.ShowDialog()
        nfrm.Dispose()
    End Sub

    Private Sub ModificaValoresFacturaAuxiliarToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ModificaValoresFacturaAuxiliarToolStripMenuItem.Click
        Dim nfrm As Form = New frmModificarValores
        nfrm.ShowDialog()
        nfrm.Dispose()

    End Sub

    ''' <summary>
    ''' No Handles clause.
    ''' </summary>
    Private Sub VentasAnualesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim nfrm As Form = New frmVentasAnios
        nfrm.ShowDialog()
        nfrm.Dispose()

    End Sub

    Private Sub VentasMesualesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VentasMesualesToolStripMenuItem.Click
        Dim nfrm As Form = New frmListadoMensual
        nfrm.ShowDialog()
        nfrm.Dispose()

    End Sub

    Private Sub AuxiliarADocumentoFacturaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AuxiliarADocumentoFacturaToolStripMenuItem.Click
        Dim nfrm As Form = New frmFacturas
        nfrm.ShowDialog()
        nfrm.Dispose()

    End Sub

    Private Sub ToolStripButton6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton6.Click
        Dim nfrm As Form = New frmDocumentosFirmar
        nfrm.ShowDialog()
        nfrm.Dispose()

    End Sub

    Private Sub ToolStripButton7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton7.Click
        Dim nfrm As Form = New frmImportacion
        nfrm.ShowDialog()
        nfrm.Dispose()


    End Sub

    ''' <summary>
    ''' No Handles clause; CargaInvenatrioInicialToolStripMenuItem_Click opens frmcarga and is
    ''' wired.
    ''' </summary>
    Private Sub CargasToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim nfrm As Form = New frmcarga
        nfrm.ShowDialog()
        nfrm.Dispose()

    End Sub

    ''' <summary>
    ''' Runs once when the menu form loads. The culture is set first and the menu permissions
    ''' second, so every form opened afterwards from this thread already runs under en-US.
    ''' </summary>
    Private Sub frmMenu_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' The True argument lets the Windows user's own overrides apply when en-US is the user's
        ' current culture. Only CurrentCulture changes, not CurrentUICulture. Child forms shown
        ' through ShowDialog run on this same thread, so their number and date parsing and
        ' formatting follow en-US, for example 1234.5 with a period as the decimal separator.
        Threading.Thread.CurrentThread.CurrentCulture = New System.Globalization.CultureInfo("en-US", True)
        ' This is the only call shown in this class, so the permissions are applied once per load;
        ' a later change to nivel does not affect the menus until this method runs again.
        Pr_Recorrer_Menu(MenuStrip1)
    End Sub


    ''' <summary>
    ''' Applies access rules by nivel to the top-level items of oMenu and to their direct children
    ''' only; deeper submenu items keep their own state, though disabling a child makes its submenu
    ''' unreachable. nivel - 1 selects the rule set: nivel 1 gives Case 0, nivel 2 gives Case 1, and
    ''' any other value leaves every item and the toolbar as designed.
    ''' </summary>
    Public Sub Pr_Recorrer_Menu(ByVal oMenu As MenuStrip)
        ' Any exception is shown in a message box and ends the walk, so top-level items after the
        ' failing one keep their designer state.
        Try
            ' Each entry of Items is cast to ToolStripMenuItem. A top-level item of another type,
            ' such as a separator or a combo box, raises InvalidCastException and ends the loop
            ' through the Catch.
            For Each mnuItem As ToolStripMenuItem In oMenu.Items
                Dim pp As String = mnuItem.Name.ToString
                ' Example: nivel = 1 gives 0 and the restrictive rules below; nivel = 2 gives 1
                ' and only the Manteciones restrictions; nivel = 3 matches no Case, so nothing
                ' changes.
                Select Case nivel - 1
                    Case 0
                        ' Disables the whole toolbar, so none of its buttons can be clicked at
                        ' this level. It is set again for each top-level item, which has no
                        ' further effect.
                        ToolStrip1.Enabled = False
                        ' Under Procesos, only three named children can come out enabled. activa
                        ' is a shared flag rather than a local variable, and a matching name sets
                        ' it to True.
                        If pp = "ProcesosToolStripMenuItem" Then
                            For itp As Integer = 0 To mnuItem.DropDownItems.Count - 1
                                Dim sp As String = mnuItem.DropDownItems(itp).Name.ToString()
                                ' Holds the same name as sp: one is used for the comparison and
                                ' the other for the lookup below.
                                Dim kp As String = mnuItem.DropDownItems(itp).Name.ToString()
                                If kp = "IngresosAInventariosToolStripMenuItem" Then
                                    activa = True
                                ElseIf kp = "RegistraEntradasAGalpónToolStripMenuItem" Then
                                    activa = True
                                ElseIf kp = "RegToolStripMenuItem" Then
                                    activa = True
                                End If
                                ' The child is looked up again by name, and the string indexer
                                ' returns the first item whose Name matches.
                                mnuItem.DropDownItems(sp).Enabled = activa
                                ' Reset after each child so a match does not carry over. For
                                ' example, children named IngresosAInventarios, X and
                                ' RegToolStripMenuItem come out enabled, disabled and enabled. A
                                ' first child outside the three takes whatever value activa held
                                ' on entry.
                                activa = False
                            Next
                        Else
                            ' Under this printing menu every child is enabled at nivel 1.
                            If pp = "ImpresiónDocumentosToolStripMenuItem" Then
                                For itp As Integer = 0 To mnuItem.DropDownItems.Count - 1
                                    activa = True
                                    Dim sp As String = mnuItem.DropDownItems(itp).Name.ToString()
                                    mnuItem.DropDownItems(sp).Enabled = activa
                                Next
                                ' Left False so the next top-level item starts from False.
                                activa = False
                            Else
                                ' Every other top-level menu at nivel 1 has all its children
                                ' disabled and their text painted cyan.
                                For it As Integer = 0 To mnuItem.DropDownItems.Count - 1
                                    Dim s As String = mnuItem.DropDownItems(it).Name.ToString()
                                    activa = False
                                    mnuItem.DropDownItems(s).ForeColor = Color.Cyan
                                    mnuItem.DropDownItems(s).Enabled = activa
                                Next
                            End If

                        End If
                    Case 1
                        ' At nivel 2, only the Manteciones menu is changed; every other menu and
                        ' the toolbar keep their designer state.
                        If pp = "MantecionesToolStripMenuItem" Then
                            For it As Integer = 0 To mnuItem.DropDownItems.Count - 1
                                Dim s As String = mnuItem.DropDownItems(it).Name.ToString()
                                Dim k As String = mnuItem.DropDownItems(it).Name.ToString()
                                If k = "UsuariosDelSistemaToolStripMenuItem" Then
                                    activa = False
                                ElseIf k = "DatosEmpresaToolStripMenuItem" Then
                                    activa = False
                                ElseIf k = "BodegasToolStripMenuItem" Then
                                    activa = False
                                End If
                                ' Disables the three named children. activa is set back to True
                                ' after each child, so every other child after the first is
                                ' enabled. The first child, if its name is not one of the three,
                                ' takes activa's value on entry.
                                mnuItem.DropDownItems(s).Enabled = activa

                                activa = True
                            Next
                        End If
                End Select
            Next
        Catch ex As Exception
            ' Only the message is shown; the menu form still opens with whatever enabling was
            ' applied before the failure.
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub TiposDeClientesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TiposDeClientesToolStripMenuItem.Click
        ' Opens frmTiposClientes modally with no shared values set first.
        Dim nfrm As Form = New frmTiposClientes
        nfrm.ShowDialog()
        nfrm.Dispose()

    End Sub

    Private Sub ListadoPreciosClientesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListadoPreciosClientesToolStripMenuItem.Click
        Dim nfrm As Form = New frmListaPreciosClientes
        nfrm.ShowDialog()
        nfrm.Dispose()

    End Sub

    Private Sub ToolStripMenuItem14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem14.Click
        ' Same frmMantenedor sequence with the Clientes Internos strings.
        mtitulos = "Ingreso de Parametros Clientes Internos"
        mtabla = "clientes_internos"
        procedimiento = "SpClientesInternos"
        Dim nfrm As Form = New frmMantenedor
        nfrm.Text = mtitulos
        nfrm.ShowDialog()
        nfrm.Dispose()
    End Sub

    Private Sub InventarioAFechaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InventarioAFechaToolStripMenuItem.Click
        Dim nfrm As Form = New frminventarioaFecha
        nfrm.ShowDialog()
        nfrm.Dispose()

    End Sub

    Private Sub ImportarVentasModuloToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImportarVentasModuloToolStripMenuItem.Click
        ' RecuperarVentasModulo is handled like any other Form: shown modally, then disposed.
        Dim nfrm As Form = New RecuperarVentasModulo
        nfrm.ShowDialog()
        nfrm.Dispose()
    End Sub

    Private Sub CargaInvenatrioInicialToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CargaInvenatrioInicialToolStripMenuItem.Click
        ' Also reached by CargasToolStripMenuItem_Click if that handler is attached.
        Dim nfrm As Form = New frmcarga
        nfrm.ShowDialog()
        nfrm.Dispose()

    End Sub

    Private Sub ExportarSalidasAModuloToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExportarSalidasAModuloToolStripMenuItem.Click
        Dim nfrm As Form = New frmExportaSalida
        nfrm.ShowDialog()
        nfrm.Dispose()

    End Sub

    Private Sub ImprimirBoletaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImprimirBoletaToolStripMenuItem.Click
        Dim nfrm As Form = New frmimprimirBoleta
        nfrm.ShowDialog()
        nfrm.Dispose()


    End Sub

    ''' <summary>
    ''' Empty handler; clicking this entry does nothing.
    ''' </summary>
    Private Sub ToolStripMenuItem15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem15.Click

    End Sub

    Private Sub ConsultasNotasDeVentasToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ConsultasNotasDeVentasToolStripMenuItem.Click
        Dim nfrm As Form = New frmConsultaNotas
        nfrm.ShowDialog()
        nfrm.Dispose()

    End Sub

    Private Sub PorCódigosToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PorCódigosToolStripMenuItem.Click
        Dim nfrm As Form = New frmInformeVentas
        nfrm.ShowDialog()
        nfrm.Dispose()

    End Sub

    Private Sub AgrupadosPorMarcasToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AgrupadosPorMarcasToolStripMenuItem.Click
        Dim nfrm As Form = New frmAnalisis
        nfrm.ShowDialog()
        nfrm.Dispose()

    End Sub

    Private Sub ProductosMásVendidosToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ProductosMásVendidosToolStripMenuItem.Click
        Dim nfrm As Form = New frmProductosMaximo
        nfrm.ShowDialog()
        nfrm.Dispose()

    End Sub

    Private Sub RecuperaNúmerosDeLegalizaciónToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RecuperaNúmerosDeLegalizaciónToolStripMenuItem.Click
        ' Opens Form2 modally and disposes it, like the other entries, with no shared values set
        ' first.
        Dim nfrm As Form = New Form2
        nfrm.ShowDialog()
        nfrm.Dispose()

    End Sub
End Class
End Namespace
