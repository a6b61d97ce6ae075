' Prepares the form when it opens by filling a read-only company header, binding eleven lookup
' combos and, for some document types, two more, then showing or hiding destination controls.
' Every lookup except the company row runs on one shared connection from getConnection, one after
' another. Each lookup's rows go into their own DataTable, which is bound through DataSource,
' DisplayMember and ValueMember, and the connection is closed once the last lookup is in.
' Module-level values (mdolar, mprocedencia, mdestino, mtitulo, tipodoc, tiposal) decide what is
' loaded and shown, so they must be set before the form loads. The visibility rules run only after
' the origin and destination combos hold their preset values, because the tiposal 201 rules read
' those selections back.
Imports System.Data.SqlClient

Namespace Renvalio
Partial Public Class frmDcSalidaModulo
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs once when the form loads. Database work happens in a fixed order: the company row on
    ''' its own connection first, then every lookup on cmndxx, and only then the visibility rules,
    ''' which need no database access.
    ''' </summary>
    Private Sub frmDcSalidaModulo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call productos()

        Dim cmnd As SqlCommand
        Dim buscacmnd As SqlCommand
        Dim regcmndy As SqlCommand
        Dim origencmnd As SqlCommand
        Dim monedacmnd As SqlCommand
        Dim pagocmnd As SqlCommand
        Dim empresacmnd As SqlCommand
        Dim regionescmnd As SqlCommand
        Dim paiscmnd As SqlCommand
        Dim paisdestcmnd As SqlCommand
        Dim Zonacmnd As SqlCommand
        Dim zonaexcmnd As SqlCommand
        Dim viacmnd As SqlCommand
        Dim tipoadjcmnd As SqlCommand
        Dim aduanacmnd As SqlCommand
        Dim avanzacmnd As SqlCommand
        ' cmndxx is the single connection shared by every lookup command below. None of them opens
        ' it, so each ExecuteReader relies on getConnection returning an open connection, and it
        ' stays open until the Close after the tipodoc branch.
        Dim cmndxx As SqlConnection = getConnection()
        ' cmd and cmnd both call modulos; having two command objects keeps the two @xbusq values
        ' in separate parameter collections, so neither call carries the other's parameter.
        Dim cmd As New SqlCommand("modulos", cmndxx)
        Dim miconeexion As SqlConnection
        Dim micomando As SqlCommand

        Dim datos As DataSet
        Dim datos2 As DataSet
        Dim lector As SqlDataReader

        Dim tablapagos As DataTable
        Dim tablabusca As DataTable
        Dim tablaorigen As DataTable
        Dim tablamonedas As DataTable
        Dim tablaregiones As DataTable
        Dim tablapaises As DataTable
        Dim tablapaisesorigen As DataTable
        Dim tabladestino As DataTable
        Dim tablazonasfrancas As DataTable
        Dim tablazonasext As DataTable
        Dim tablavia As DataTable
        Dim tablaAduadj As DataTable
        Dim tablaAdvan As DataTable
        Dim tablabusca1 As DataTable
        Dim tablaorigen1 As DataTable
        Dim recintos As New DataTable

        ' The second tab page starts disabled. The numeric text boxes start as the text "0" rather
        ' than blank, and the exchange figure is copied from the module-level mdolar.
        Me.tbpagina2.Enabled = False
        Me.txtdolar.Text = mdolar
        Me.Txtnumresol.Text = ""
        Me.Txtfactura.Text = CStr(0)
        Me.TxttotalUtm.Text = CStr(0)
        Me.Txtnumsii.Text = CStr(0)
        Me.Txtutm.Text = CStr(0)
        Me.txtcant.Text = CStr(0)
        Me.Txtvalflete.Text = CStr(0)
        Me.Txtvalfob.Text = CStr(0)
        Me.Txtvalseguro.Text = CStr(0)
        Me.Txtitemcliente.Text = CStr(0)
        Me.Txtuniset.Text = CStr(0)
        Me.txtCodplazo.Text = CStr(0)

        tablabusca = New DataTable
        tablaorigen = New DataTable
        tablamonedas = New DataTable
        tablaregiones = New DataTable
        tablaAdvan = New DataTable
        tablavia = New DataTable
        tablabusca1 = New DataTable
        tablaorigen1 = New DataTable
        tablapagos = New DataTable
        tablapaises = New DataTable
        tablapaisesorigen = New DataTable
        tabladestino = New DataTable
        tablazonasfrancas = New DataTable
        tablazonasext = New DataTable
        tablaAduadj = New DataTable

        pagocmnd = New SqlCommand("forma_pagos", cmndxx)
        buscacmnd = New SqlCommand("busca_tipos", cmndxx)
        origencmnd = New SqlCommand("origen", cmndxx)
        monedacmnd = New SqlCommand("moneda", cmndxx)
        regcmndy = New SqlCommand("tramite", cmndxx)
        empresacmnd = New SqlCommand("datos_empresa", cmndxx)
        regionescmnd = New SqlCommand("region", cmndxx)
        paiscmnd = New SqlCommand("paises", cmndxx)
        paisdestcmnd = New SqlCommand("paises", cmndxx)
        Zonacmnd = New SqlCommand("zonas_francas", cmndxx)
        zonaexcmnd = New SqlCommand("zonas_extension", cmndxx)
        viacmnd = New SqlCommand("via_transportes", cmndxx)
        tipoadjcmnd = New SqlCommand("tiposAdjuntos", cmndxx)
        aduanacmnd = New SqlCommand("adunas", cmndxx)
        avanzacmnd = New SqlCommand("avan", cmndxx)
        cmnd = New SqlCommand("modulos", cmndxx)
        micomando = New SqlCommand
        datos = New DataSet
        datos2 = New DataSet

        ' The company header is read with plain SQL on a separate connection through execQuery,
        ' and both reader and connection are closed before any lookup uses cmndxx.
        miconeexion = getConnection()
        Sql = "Select * From datos_emp"
        lector = execQuery(Sql, miconeexion)
        ' The header boxes are disabled whether or not a row comes back, so they are display only;
        ' with no row in datos_emp they keep whatever they already held.
        Me.Txtnombreemp.Enabled = False
        Me.Txtdiremp.Enabled = False
        Me.Txtrut.Enabled = False
        Me.Txtdigito.Enabled = False
        Me.Txtcontrato.Enabled = False
        Me.Datecontrato.Enabled = False
        ' Only the first row is read and any further rows are ignored. Name, address, check digit
        ' and contract number are trimmed, while rut and feccon are assigned as they come.
        If lector.Read Then
            Me.Txtnombreemp.Text = lector("nombre").ToString.Trim
            Me.Txtdiremp.Text = lector("direccion").ToString.Trim
            Me.Txtrut.Text = lector("rut")
            Me.Txtdigito.Text = lector("digv").ToString.Trim
            Me.Txtcontrato.Text = lector("numcon").ToString.Trim
            Me.Datecontrato.Value = lector("feccon")
        End If
        lector.Close()
        miconeexion.Close()

        ' This lookup is plain SQL text rather than a stored procedure, so CommandType stays at
        ' its default. Each DataTable.Load consumes the whole reader before the next command runs
        ' on the same cmndxx connection.
        micomando = New SqlCommand
        micomando.Connection = cmndxx
        micomando.CommandText = "select * from procedencias"
        tabladestino.TableName = "destino"
        tabladestino.Load(micomando.ExecuteReader)
        ' CboDestino shows Nombre and yields sigla; its selection is set later from mdestino, once
        ' every list is bound.
        With CboDestino
            .DataSource = tabladestino
            .DisplayMember = "Nombre"
            .ValueMember = "sigla"
        End With

        ' Every lookup from here on follows one pattern: attach cmndxx, mark the command as a
        ' stored procedure, load its rows into a named DataTable, then bind the combo with a
        ' display column and a value column.
        pagocmnd.Connection = cmndxx
        pagocmnd.CommandType = CommandType.StoredProcedure

        tablapagos.TableName = "pagos"
        tablapagos.Load(pagocmnd.ExecuteReader)
        With Cboformasdepagos
            .DataSource = tablapagos
            .DisplayMember = "descrip"
            .ValueMember = "codigo"
        End With

        avanzacmnd.Connection = cmndxx
        avanzacmnd.CommandType = CommandType.StoredProcedure

        tablaAdvan.TableName = "avanzadas"
        tablaAdvan.Load(avanzacmnd.ExecuteReader)
        ' Setting SelectedValue to -1 leaves the combo with no item chosen unless some row's
        ' codigo is -1, so the user has to pick one.
        With CboAvanzadas
            .DataSource = tablaAdvan
            .DisplayMember = "descrip"
            .ValueMember = "codigo"
            .SelectedValue = -1
        End With


        aduanacmnd.Connection = cmndxx
        aduanacmnd.CommandType = CommandType.StoredProcedure

        tablaAduadj.TableName = "aduadj"
        tablaAduadj.Load(aduanacmnd.ExecuteReader)
        ' Unlike the combo above, the first row is preselected here, so the procedure must return
        ' at least one row, because selecting index 0 of an empty list throws.
        With CboAduana
            .DataSource = tablaAduadj
            .DisplayMember = "descrip"
            .ValueMember = "codigo"
            .SelectedIndex = 0
        End With

        origencmnd.Connection = cmndxx
        origencmnd.CommandType = CommandType.StoredProcedure

        tablaorigen.TableName = "origenes"
        tablaorigen.Load(origencmnd.ExecuteReader)
        ' cboProcedencias and CboDestino both show Nombre and carry a sigla value; the tiposal 201
        ' rules below compare those sigla strings.
        With cboProcedencias
            .DataSource = tablaorigen
            .DisplayMember = "Nombre"
            .ValueMember = "sigla"
        End With

        monedacmnd.Connection = cmndxx
        monedacmnd.CommandType = CommandType.StoredProcedure

        tablamonedas.TableName = "monedas"
        tablamonedas.Load(monedacmnd.ExecuteReader)
        ' Preselects the row whose codigo is 13; if no row has that code, nothing is selected.
        With CboMoneda
            .DataSource = tablamonedas
            .DisplayMember = "descrip"
            .ValueMember = "codigo"
            .SelectedValue = 13
        End With

        regionescmnd.Connection = cmndxx
        regionescmnd.CommandType = CommandType.StoredProcedure
        tablaregiones.TableName = "regiones"
        tablaregiones.Load(regionescmnd.ExecuteReader)
        ' SelectedIndex -1 clears the first-row selection that binding makes on its own, so
        ' region, destination country and transport all start empty.
        With Cboregion
            .DataSource = tablaregiones
            .DisplayMember = "Nombre"
            .ValueMember = "idregion"
            .SelectedIndex = -1
        End With


        paiscmnd.Connection = cmndxx
        paiscmnd.CommandType = CommandType.StoredProcedure
        tablapaisesorigen.TableName = "paisorigen"
        tablapaisesorigen.Load(paiscmnd.ExecuteReader)
        ' This list fills the destination country combo, which is shown only in the EXT to EXT and
        ' RDP to EXT cases below.
        With Cbopaisdestino
            .DataSource = tablapaisesorigen
            .DisplayMember = "descrip"
            .ValueMember = "codigo"
            .SelectedIndex = -1
        End With


        Zonacmnd.Connection = cmndxx
        Zonacmnd.CommandType = CommandType.StoredProcedure

        tablazonasfrancas.TableName = "zonas"
        tablazonasfrancas.Load(Zonacmnd.ExecuteReader)
        ' Neither zone combo resets SelectedIndex, so both keep the first row that binding
        ' selects.
        With Cbozonafranca
            .DataSource = tablazonasfrancas
            .DisplayMember = "nombre"
            .ValueMember = "idzonafranca"
        End With


        zonaexcmnd.Connection = cmndxx
        zonaexcmnd.CommandType = CommandType.StoredProcedure

        tablazonasext.TableName = "zonasext"
        tablazonasext.Load(zonaexcmnd.ExecuteReader)
        With Cbootraszonas
            .DataSource = tablazonasext
            .DisplayMember = "nombre"
            .ValueMember = "idzonaextension"
        End With


        viacmnd.Connection = cmndxx
        viacmnd.CommandType = CommandType.StoredProcedure

        tablavia.TableName = "vias"
        tablavia.Load(viacmnd.ExecuteReader)
        With Cbotransporte
            .DataSource = tablavia
            .DisplayMember = "descrip"
            .ValueMember = "codigo"
            .SelectedIndex = -1
        End With

        ' These presets must come after both lists are bound, because SelectedValue can only match
        ' rows already in the DataSource. The tiposal 201 checks below read these selections back,
        ' and mtitulo supplies the heading.
        cboProcedencias.SelectedValue = mprocedencia
        CboDestino.SelectedValue = mdestino
        Me.lbtitulo.Text = mtitulo

        ' tipodoc decides which list feeds CboOrigen and which feeds Cborecintos. For 7, 16, 35
        ' and 17, origin gets modulos with @xbusq 1 and Cborecintos gets 2; for 5 the two values
        ' swap. For any other tipodoc neither procedure runs and both combos stay unbound.
        If tipodoc = 7 Or tipodoc = 16 Or tipodoc = 35 Or tipodoc = 17 Then
            cmnd.Parameters.Add("@xbusq", SqlDbType.Int)
            cmnd.Parameters("@xbusq").Value = 1
            cmnd.Connection = cmndxx
            cmnd.CommandType = CommandType.StoredProcedure
            tablabusca1.TableName = "origen"
            tablabusca1.Load(cmnd.ExecuteReader)
            With CboOrigen
                .DataSource = tablabusca1
                .DisplayMember = "descrip"
                .ValueMember = "bodega"
            End With

            ' Cborecintos starts with nothing selected, while CboOrigen keeps the first row that
            ' binding picks.
            cmd.Parameters.Add("@xbusq", SqlDbType.Int)
            cmd.Parameters("@xbusq").Value = 2
            cmd.Connection = cmndxx
            cmd.CommandType = CommandType.StoredProcedure
            recintos.TableName = "recintos"
            recintos.Load(cmd.ExecuteReader)
            With Cborecintos
                .DataSource = recintos
                .DisplayMember = "descrip"
                .ValueMember = "bodega"
                .SelectedIndex = -1
            End With
        ElseIf tipodoc = 5 Then
            cmnd.Parameters.Add("@xbusq", SqlDbType.Int)
            cmnd.Parameters("@xbusq").Value = 2
            cmnd.Connection = cmndxx
            cmnd.CommandType = CommandType.StoredProcedure
            tablabusca1.TableName = "origen"
            tablabusca1.Load(cmnd.ExecuteReader)
            With CboOrigen
                .DataSource = tablabusca1
                .DisplayMember = "descrip"
                .ValueMember = "bodega"
            End With
            cmd.Parameters.Add("@xbusq", SqlDbType.Int)
            cmd.Parameters("@xbusq").Value = 1
            cmd.Connection = cmndxx
            cmd.CommandType = CommandType.StoredProcedure
            recintos.TableName = "recintos"
            recintos.Load(cmd.ExecuteReader)
            With Cborecintos
                .DataSource = recintos
                .DisplayMember = "descrip"
                .ValueMember = "bodega"
                .SelectedIndex = -1
            End With
        End If
        ' Every lookup is loaded by now, so the shared connection is closed; everything after this
        ' only changes control visibility and text.
        cmndxx.Close()
        ' For tiposal 201 the layout follows the (procedencia, destino) sigla pair. The checks are
        ' separate Ifs, but at most one pair can match; for any other pair the controls keep their
        ' designer visibility. Example: with mprocedencia "EXT" and mdestino "OZF", only the
        ' fourth block runs.
        If tiposal = 201 Then
            ' EXT to EXT shows the full set: destination country, customs, advanced, transport and
            ' term fields, with every zone and region combo hidden. The caption is not set here,
            ' so lbdestino keeps whatever text it already has.
            If cboProcedencias.SelectedValue = "EXT" And CboDestino.SelectedValue = "EXT" Then
                Me.Cbopaisdestino.Visible = True
                Me.CboAduana.Visible = True
                Me.CboAvanzadas.Visible = True
                Me.Cbotransporte.Visible = True
                Me.txtCodplazo.Visible = True
                Me.txtPlazo.Visible = True
                Me.lbdestino.Visible = True
                Me.lbavanzada.Visible = True
                Me.lbtransporte.Visible = True
                Me.Lbplazo.Visible = True
                Me.lbdias.Visible = True
                Me.lbaduana.Visible = True
                Me.Cbozonafranca.Visible = False
                Me.Cborestopais.Visible = False
                Me.Cbootraszonas.Visible = False
                Me.Cboregion.Visible = False
            End If
            ' EXT to ZFE shows only the extension-zone combo under the "Zona Extensión" caption,
            ' and leaves Cbozonafranca's visibility as it was.
            If cboProcedencias.SelectedValue = "EXT" And CboDestino.SelectedValue = "ZFE" Then
                Me.Cbopaisdestino.Visible = False
                Me.CboAduana.Visible = False
                Me.CboAvanzadas.Visible = False
                Me.Cbotransporte.Visible = False
                Me.txtCodplazo.Visible = False
                Me.txtPlazo.Visible = False
                Me.lbdestino.Visible = True
                Me.lbdestino.Text = "Zona Extensión"
                Me.lbavanzada.Visible = False
                Me.lbtransporte.Visible = False
                Me.Lbplazo.Visible = False
                Me.lbdias.Visible = False
                Me.lbaduana.Visible = False
                Me.Cbootraszonas.Visible = True
                Me.Cborestopais.Visible = False
                Me.Cboregion.Visible = False
            End If
            ' EXT to RDP and RDP to RDP both show only the region combo, while RDP to EXT shows
            ' only the destination country combo.
            If cboProcedencias.SelectedValue = "EXT" And CboDestino.SelectedValue = "RDP" Then
                Me.Cbopaisdestino.Visible = False
                Me.CboAduana.Visible = False
                Me.CboAvanzadas.Visible = False
                Me.Cbotransporte.Visible = False
                Me.txtCodplazo.Visible = False
                Me.txtPlazo.Visible = False
                Me.lbdestino.Visible = True
                Me.lbdestino.Text = "Región Destino"
                Me.lbavanzada.Visible = False
                Me.lbtransporte.Visible = False
                Me.Lbplazo.Visible = False
                Me.lbdias.Visible = False
                Me.lbaduana.Visible = False
                Me.Cbozonafranca.Visible = False
                Me.Cborestopais.Visible = False
                Me.Cbootraszonas.Visible = False
                Me.Cboregion.Visible = True
            End If
            ' EXT to OZF is the only pair that shows Cbozonafranca together with the customs,
            ' advanced, transport and term fields; the destination country combo stays hidden.
            If cboProcedencias.SelectedValue = "EXT" And CboDestino.SelectedValue = "OZF" Then
                Me.Cbopaisdestino.Visible = False
                Me.CboAduana.Visible = True
                Me.CboAvanzadas.Visible = True
                Me.Cbotransporte.Visible = True
                Me.txtCodplazo.Visible = True
                Me.txtPlazo.Visible = True
                Me.lbdestino.Visible = True
                Me.lbdestino.Text = "Zona Franca"
                Me.lbavanzada.Visible = True
                Me.lbtransporte.Visible = True
                Me.Lbplazo.Visible = True
                Me.lbdias.Visible = True
                Me.lbaduana.Visible = True
                Me.Cbozonafranca.Visible = True
                Me.Cborestopais.Visible = False
                Me.Cbootraszonas.Visible = False
                Me.Cboregion.Visible = False
            End If
            If cboProcedencias.SelectedValue = "RDP" And CboDestino.SelectedValue = "EXT" Then
                Me.Cbopaisdestino.Visible = True
                Me.CboAduana.Visible = False
                Me.CboAvanzadas.Visible = False
                Me.Cbotransporte.Visible = False
                Me.txtCodplazo.Visible = False
                Me.txtPlazo.Visible = False
                Me.lbdestino.Visible = True
                Me.lbdestino.Text = "País Destino"
                Me.lbavanzada.Visible = False
                Me.lbtransporte.Visible = False
                Me.Lbplazo.Visible = False
                Me.lbdias.Visible = False
                Me.lbaduana.Visible = False
                Me.Cbozonafranca.Visible = False
                Me.Cborestopais.Visible = False
                Me.Cbootraszonas.Visible = False
                Me.Cboregion.Visible = False
            End If
            If cboProcedencias.SelectedValue = "RDP" And CboDestino.SelectedValue = "RDP" Then
                Me.Cbopaisdestino.Visible = False
                Me.CboAduana.Visible = False
                Me.CboAvanzadas.Visible = False
                Me.Cbotransporte.Visible = False
                Me.txtCodplazo.Visible = False
                Me.txtPlazo.Visible = False
                Me.lbdestino.Visible = True
                Me.lbdestino.Text = "Region Destino"
                Me.lbavanzada.Visible = False
                Me.lbtransporte.Visible = False
                Me.Lbplazo.Visible = False
                Me.lbdias.Visible = False
                Me.lbaduana.Visible = False
                Me.Cbozonafranca.Visible = False
                Me.Cborestopais.Visible = False
                Me.Cbootraszonas.Visible = False
                Me.Cboregion.Visible = True
            End If
        End If
        ' tiposal 203 shows the extension-zone combo under "Localidad Destino". Unlike the 201
        ' cases, it leaves Cboregion and Cbozonafranca as they were.
        If tiposal = 203 Then
            Me.Cbopaisdestino.Visible = False
            Me.CboAduana.Visible = False
            Me.CboAvanzadas.Visible = False
            Me.Cbotransporte.Visible = False
            Me.txtCodplazo.Visible = False
            Me.txtPlazo.Visible = False
            Me.lbdestino.Visible = True
            Me.lbdestino.Text = "Localidad Destino"
            Me.lbavanzada.Visible = False
            Me.lbtransporte.Visible = False
            Me.Lbplazo.Visible = False
            Me.lbdias.Visible = False
            Me.lbaduana.Visible = False
            Me.Cbootraszonas.Visible = True
            Me.Cborestopais.Visible = False
        End If
        ' Types 301 and 202 produce the same layout: Txtglosa is locked, and Cbozonafranca is the
        ' only destination control shown, under the "Zona Franca" caption.
        If tiposal = 301 Then ''' mcambio zona franca
            Me.Txtglosa.Enabled = False
            Me.Cbopaisdestino.Visible = False
            Me.CboAduana.Visible = False
            Me.CboAvanzadas.Visible = False
            Me.Cbotransporte.Visible = False
            Me.txtCodplazo.Visible = False
            Me.txtPlazo.Visible = False
            Me.lbdestino.Visible = True
            Me.lbdestino.Text = "Zona Franca"
            Me.lbavanzada.Visible = False
            Me.lbtransporte.Visible = False
            Me.Lbplazo.Visible = False
            Me.lbdias.Visible = False
            Me.lbaduana.Visible = False
            Me.Cbozonafranca.Visible = True ''' 27-06-2011
            Me.Cborestopais.Visible = False
        End If
        If tiposal = 202 Then
            Me.Txtglosa.Enabled = False
            Me.Cbopaisdestino.Visible = False
            Me.CboAduana.Visible = False
            Me.CboAvanzadas.Visible = False
            Me.Cbotransporte.Visible = False
            Me.txtCodplazo.Visible = False
            Me.txtPlazo.Visible = False
            Me.lbdestino.Visible = True
            Me.lbdestino.Text = "Zona Franca"
            Me.lbavanzada.Visible = False
            Me.lbtransporte.Visible = False
            Me.Lbplazo.Visible = False
            Me.lbdias.Visible = False
            Me.lbaduana.Visible = False
            Me.Cbozonafranca.Visible = True ''' 27-06-2011
            Me.Cborestopais.Visible = False
        End If
        ' Types 401 and 402 unlock Txtglosa and hide Cborecintos, even if the tipodoc branch has
        ' already bound a list to it.
        If tiposal = 401 Then
            Me.Txtglosa.Enabled = True
            Me.Cbopaisdestino.Visible = False
            Me.CboAduana.Visible = False
            Me.CboAvanzadas.Visible = False
            Me.Cbotransporte.Visible = False
            Me.Cborecintos.Visible = False
            Me.txtCodplazo.Visible = False
            Me.txtPlazo.Visible = False
            Me.lbdestino.Visible = True
            Me.lbdestino.Text = "Zona Franca"
            Me.lbavanzada.Visible = False
            Me.lbtransporte.Visible = False
            Me.Lbplazo.Visible = False
            Me.lbdias.Visible = False
            Me.lbaduana.Visible = False
            Me.Cbozonafranca.Visible = True ''' 27-06-2011
            Me.Cborestopais.Visible = False
        End If
        ' Apart from also hiding Label4, this block matches the 401 layout.
        If tiposal = 402 Then
            Label4.Visible = False
            Me.Cborecintos.Visible = False
            Me.Txtglosa.Enabled = True
            Me.Cbopaisdestino.Visible = False
            Me.CboAduana.Visible = False
            Me.CboAvanzadas.Visible = False
            Me.Cbotransporte.Visible = False
            Me.txtCodplazo.Visible = False
            Me.txtPlazo.Visible = False
            Me.lbdestino.Visible = True
            Me.lbdestino.Text = "Zona Franca"
            Me.lbavanzada.Visible = False
            Me.lbtransporte.Visible = False
            Me.Lbplazo.Visible = False
            Me.lbdias.Visible = False
            Me.lbaduana.Visible = False
            Me.Cbozonafranca.Visible = True '''27-06-2011
            Me.Cborestopais.Visible = False
        End If


    End Sub

    ''' <summary>
    ''' Closes the form; nothing in this handler reads or stores the fields.
    ''' </summary>
    Private Sub btosalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btosalir.Click
        Me.Close()
    End Sub

End Class
End Namespace
