Namespace Renvalio

    Partial Public Class frmDocumentosIngreso
        Inherits System.Windows.Forms.Form

        ''' <summary>
        ''' A form only receives KeyPress for keys typed into its child controls when KeyPreview is
        ''' True. Otherwise this runs only when the form itself has focus.
        ''' </summary>
        Private Sub frmDocumentosIngreso_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
            ' Enter (character 13) is marked handled so no line break or beep reaches the focused
            ' control. A Tab keystroke is then sent, moving focus forward in TabIndex order. Both
            ' statements after Then belong to the single-line If, so other keys pass through
            ' unchanged. SendKeys targets the active window, so this depends on the form still
            ' being active when the Tab arrives.
            If e.KeyChar = Chr(13) Then e.Handled = True : SendKeys.Send("{tab}")
        End Sub

#Region "Cabecera"

        ''' <summary>
        ''' Sets DisplayMember and ValueMember before DataSource. Binding raises the combo's
        ''' selection events, so any handler that runs then, such as
        ''' CboDestino_SelectedIndexChanged, already sees the intended display and value columns.
        ''' </summary>
        Sub llenar(ByVal cbo As ComboBox, ByVal dt As DataTable, ByVal texto As String, ByVal valor As String)
            cbo.DisplayMember = texto
            cbo.ValueMember = valor
            cbo.DataSource = dt
        End Sub

        ''' <summary>
        ''' When nothing is selected, SelectedValue is Nothing and the fallback is returned. For
        ''' example, Btograbar passes 13 for cboMoneda and "F" for CboClausula, so those values are
        ''' saved instead of a null.
        ''' </summary>
        Function sel(ByVal cbo As ComboBox, ByVal vacio As Object) As Object
            Return If(cbo.SelectedValue, vacio)
        End Function

        ''' <summary>
        ''' Items, packages, containers, authorisations and attachments hang on a saved header.
        ''' </summary>
        Function sinDocumento() As Boolean
            ' TextBox1 holds the document's internal number. Val gives 0 for blank or non-numeric
            ' text, so any value of 0 or less counts as an unsaved header. The True result tells
            ' each caller to stop.
            If Val(TextBox1.Text) > 0 Then Return False
            MsgBox("Debe Grabar Primero la Cabecera del Documento", MsgBoxStyle.Exclamation, "Ingreso Documentos")
            Return True
        End Function

        ''' <summary>
        ''' Fills every lookup combo, a fixed clause list and the company block. It then shows
        ''' either the foreign-entry or the rest-of-country fields, depending on mprocedencia, and
        ''' zeroes the numeric boxes. TextBox1 starts at 0, so sinDocumento blocks child records
        ''' until the header is saved.
        ''' </summary>
        Private Sub frmDocumentosIngreso_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
            llenar(cboOrigen, consulta("origen"), "Nombre", "sigla")
            llenar(cboTramite, consulta("tramite"), "descrip", "codigo")
            llenar(cboMoneda, consulta("moneda"), "descrip", "codigo")
            llenar(CbopaisProcedencia, consulta("paises"), "descrip", "codigo")
            llenar(cbopais, consulta("paises"), "descrip", "codigo")
            llenar(CboViatrans, consulta("via_transportes"), "descrip", "codigo")
            llenar(cbopto, consulta("puerto"), "descrip", "codigo")
            llenar(Cboregion, consulta("region"), "Nombre", "idregion")
            llenar(Cbocomuna, consulta("SpComunas"), "descrip", "codigo")
            llenar(Cboaduana, consulta("zonas_francas"), "nombre", "idzonafranca")
            llenar(CbozonaExtension, consulta("zonas_extension"), "nombre", "idzonaextension")
            llenar(CboProveedor, consulta("SpProveedores"), "descrip", "codigo")
            ' The rows bound here also carry the location columns codubimall, codubisecm,
            ' codubimod and subd, which CboDestino_SelectedIndexChanged copies into the location
            ' boxes.
            llenar(CboDestino, consulta("modulos", "@xbusq", 1), "descrip", "bodega")
            llenar(cboTipoAdjuntos, consulta("tiposAdjuntos"), "descrip", "codigo")
            llenar(CboaduanaAdj, consulta("adunas"), "descrip", "codigo")
            llenar(cbotiposBultos, consulta("tiposbultos"), "descrip", "codigo")
            ' This passes a plain SELECT rather than a procedure name. The display column is
            ' spelled numbre, as the table defines it.
            llenar(cbotipocontenedor, consulta("Select idcontenedor, numbre From contenedores Order By numbre"), "numbre", "idcontenedor")
            llenar(cboorganismos, consulta("organismos"), "descrip", "codigo")
            llenar(cboalmacenista, consulta("almacenistas"), "descrip", "codigo")
            ' The clauses that calcular and the XML of the declaration know: C (CIF), F (FOB), L (C&F).
            Dim cla As New DataTable
            cla.Columns.Add("codigo")
            cla.Columns.Add("descrip")
            cla.Rows.Add("C", "CIF")
            cla.Rows.Add("F", "FOB")
            cla.Rows.Add("L", "C&F")
            llenar(CboClausula, cla, "descrip", "codigo")
            ' These defaults apply before any document is loaded. buscar later overwrites them
            ' with the stored values.
            CboClausula.SelectedValue = "F"
            cboMoneda.SelectedValue = 13
            cboOrigen.SelectedValue = mprocedencia
            ' Only the first row of datos_emp is used. The contract date is assigned only when it
            ' is not DBNull, because a DateTimePicker cannot take DBNull as its Value.
            Dim emp As DataTable = consulta("Select * From datos_emp")
            If emp.Rows.Count > 0 Then
                Dim r As DataRow = emp.Rows(0)
                txtnombreemp.Text = r("nombre").ToString.Trim
                Txtdiremp.Text = r("direccion").ToString.Trim
                Txtrut.Text = r("rut")
                txtdigito.Text = r("digv").ToString.Trim
                Txtcontrato.Text = r("numcon").ToString
                If Not IsDBNull(r("feccon")) Then Datecontrato.Value = r("feccon")
                Txttipogar.Text = r("tipgar").ToString.Trim
                Txtgarantia.Text = r("numgar").ToString
                Txtanoga.Text = r("anogar").ToString
            End If
            ' An entry from abroad carries transport, port and FOB/CIF values; one from the rest of
            ' the country its region, commune and amount of the operation.
            Dim ext As Boolean = mprocedencia = "EXT"
            ' Every control in this list is visible only when mprocedencia is "EXT". Every control
            ' in the next list is visible only otherwise. The country combo at 222–223 stays
            ' visible in both cases.
            For Each c As Control In New Control() {Label6, Lprocedencia, CbopaisProcedencia, Ltransporte, CboViatrans, Label20, cbopto, Chextranjero, Chnac, Label14, CboClausula, Label15, txtfob, Label16, Txtflete, Label17, Txtseguro, Label18, txtcif, Label36, Txtfactura, Chflete, Chseguro}
                c.Visible = ext
            Next
            For Each c As Control In New Control() {Lresto, Cboregion, lbtcomuna, Cbocomuna, Lmonto, Txtmontooperacion}
                c.Visible = Not ext
            Next
            lpais.Visible = True
            cbopais.Visible = True
            ' Text = 0 relies on the implicit conversion to "0". A zero in TextBox1 is what
            ' sinDocumento and Btograbar treat as "no document yet".
            For Each c As TextBox In New TextBox() {TextBox1, txtfob, Txtflete, Txtseguro, txtcif, Txtfactura, Txtmontooperacion}
                c.Text = 0
            Next
        End Sub

        ''' <summary>
        ''' Handles both SelectedIndexChanged and Validating, so the four location boxes follow the
        ''' selection whether it changes by binding, by buscar or by the user leaving the combo.
        ''' TryCast yields Nothing when the item is not a DataRowView, and the handler then leaves
        ''' the boxes as they are.
        ''' </summary>
        Private Sub CboDestino_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CboDestino.SelectedIndexChanged, CboDestino.Validating
            Dim r As DataRowView = TryCast(CboDestino.SelectedItem, DataRowView)
            If r Is Nothing Then Exit Sub
            Txtrecinto.Text = r("codubimall").ToString.Trim
            Txtmanzana.Text = r("codubisecm").ToString.Trim
            Txtgalpon.Text = r("codubimod").ToString.Trim
            Txtsub.Text = r("subd").ToString.Trim
        End Sub

        ''' <summary>
        ''' Lists the zeta columns, 32 of them, in the exact order of the values passed at 260.
        ''' Btograbar builds both the Insert and the Update from this list. A new column must be
        ''' added here and its value inserted at the same position in that call, before the final
        ''' numint argument.
        ''' </summary>
        Const camposZeta As String = "tipdoc,doc,fecha,origen,glosa,adicional,region_codigo,comuna,paisprocedencia,paisor,pueemb,rutusu,digver,rutr2,tipotram,codubirec,codubiman,codubigal,boddes,codmon,codvia,tipcla,monto_operacion,trasext,traschile,ubic_zonaprimaria,valfob,valfle,valseg,valcifus,codigo_almacenista,almacenista"

        ''' <summary>
        ''' Saves the header. The destination is required. A stored state other than PENDIENTE
        ''' blocks any change. When there is no row for the number a new one is inserted, otherwise
        ''' it is updated.
        ''' </summary>
        Private Sub Btograbar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btograbar.Click
            If CboDestino.SelectedValue Is Nothing Then
                MsgBox("Debe Seleccionar Ubicación Destino", MsgBoxStyle.Exclamation, "Ingreso Documentos")
                CboDestino.Focus()
                Exit Sub
            End If
            Try
                ' With a new document the number is 0. The lookup then normally finds no row,
                ' which selects the insert path below.
                Dim estado As DataTable = consulta("Select estado From zeta Where numint = @p0", Val(TextBox1.Text))
                If estado.Rows.Count > 0 AndAlso estado.Rows(0)(0).ToString.Trim <> "PENDIENTE" Then
                    MsgBox("Documento Ha sido Enviado a Visar , Verifique", MsgBoxStyle.Exclamation, "Ingreso Documentos")
                    Exit Sub
                End If
                ' A new number is taken only when there is no row and the box holds 0. It is
                ' max(numint)+1, and coalesce makes it 1 on an empty table. A non-zero number with
                ' no row is kept and inserted as typed.
                If estado.Rows.Count = 0 And Val(TextBox1.Text) = 0 Then TextBox1.Text = consulta("Select coalesce(max(numint), 0) + 1 From zeta").Rows(0)(0)
                Dim c() As String = camposZeta.Split(","c)
                Dim sql As String
                If estado.Rows.Count = 0 Then
                    ' With 32 columns, Range(0, 33) yields @p0..@p32. @p32 is the numint appended
                    ' after the column list, matching the last argument at 260.
                    sql = "Insert Into zeta (" & camposZeta & ",numint) Values (" & String.Join(",", Enumerable.Range(0, c.Length + 1).Select(Function(i) "@p" & i)) & ")"
                Else
                    ' Yields "tipdoc=@p0,...,almacenista=@p31 Where numint=@p32". The same
                    ' argument list therefore works for both statements.
                    sql = "Update zeta Set " & String.Join(",", c.Select(Function(x, i) x & "=@p" & i)) & " Where numint=@p" & c.Length
                End If
                ' The 33 arguments line up with @p0..@p32 in order. They are 32 column values in
                ' camposZeta order, then the number from TextBox1. The check boxes are stored as
                ' "S" or "N", and money boxes are read through numero.
                consulta(sql, tiposal, tipodoc, Datedoc.Value, sel(cboOrigen, mprocedencia), Txtglosadoc.Text, txtadicional.Text, sel(Cboregion, ""), sel(Cbocomuna, 0), sel(CbopaisProcedencia, 0), sel(cbopais, 0), sel(cbopto, 0),
                         Val(Txtrut.Text), txtdigito.Text, CboProveedor.SelectedValue, sel(cboTramite, ""), Txtrecinto.Text, Txtmanzana.Text, Txtgalpon.Text, CboDestino.SelectedValue, sel(cboMoneda, 13), sel(CboViatrans, 0),
                         sel(CboClausula, "F"), numero(Txtmontooperacion), If(Chextranjero.Checked, "S", "N"), If(Chnac.Checked, "S", "N"), Txtdescripcion.Text,
                         numero(txtfob), numero(Txtflete), numero(Txtseguro), numero(txtcif), sel(cboalmacenista, 0), cboalmacenista.Text, Val(TextBox1.Text))
                MsgBox("Documento Grabado N° " & TextBox1.Text, MsgBoxStyle.Information, "Ingreso Documentos")
                ' Printing and signing are enabled only after a successful save or a load in
                ' buscar.
                btoimprimir.Enabled = True
                btoSolfirmar.Enabled = True
            Catch ex As Exception
                MsgBox("Error de Aplicación : " & ex.Message, MsgBoxStyle.Information, "Error")
            End Try
        End Sub

        ''' <summary>
        ''' Deletion requires an existing row in PENDIENTE state and a Yes answer. The child tables
        ''' are deleted first and the zeta header last. Each delete is its own consulta call.
        ''' </summary>
        Private Sub Btoeliminar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btoeliminar.Click
            Dim num As Integer = Val(TextBox1.Text)
            Dim estado As DataTable = consulta("Select estado From zeta Where numint = @p0", num)
            If estado.Rows.Count = 0 Then Exit Sub
            If estado.Rows(0)(0).ToString.Trim <> "PENDIENTE" Then
                MsgBox("Documento Ha sido Enviado a Visar , Verifique", MsgBoxStyle.Exclamation, "Eliminar Documento")
            ElseIf MsgBox("Elimina Documento N° " & num, MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Eliminar Documento") = MsgBoxResult.Yes Then
                For Each t As String In New String() {"zetadet", "zetabultos", "zetacont", "zetaorg", "zetaadj", "zeta"}
                    consulta("Delete From " & t & " Where numint = @p0", num)
                Next
                ' After the controls are cleared, the number is reset to 0. buscar then rebinds
                ' the items and the four child grids for number 0.
                funciones.clearControls(Me)
                TextBox1.Text = 0
                buscar()
            End If
        End Sub

        ''' <summary>
        ''' One handler serves both exit buttons.
        ''' </summary>
        Private Sub btosalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btosalir.Click, Btosalitem.Click
            Me.Close()
        End Sub

        ''' <summary>
        ''' BtoBuscar leaves the chosen number in TextBox1 and focuses it: leaving it loads the document.
        ''' </summary>
        Private Sub TextBox1_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox1.LostFocus
            ' A blank or zero number does not query, so tabbing through an empty box leaves the
            ' form unchanged.
            If Val(TextBox1.Text) > 0 Then buscar()
        End Sub

        ''' <summary>
        ''' Copies the header row from buscazeta into the controls when one exists. The items and
        ''' the packages, containers, authorisations and attachments grids are reloaded in every
        ''' case. Every child save and delete calls this to refresh, so header fields edited but not
        ''' saved are replaced by the stored values.
        ''' </summary>
        Sub buscar()
            Dim dt As DataTable = consulta("buscazeta", "@xbusq", Val(TextBox1.Text))
            If dt.Rows.Count > 0 Then
                Dim r As DataRow = dt.Rows(0)
                ' A DBNull date is skipped, because the DateTimePicker cannot take it.
                If Not IsDBNull(r("fecha")) Then Datedoc.Value = r("fecha")
                mestado = r("estado").ToString.Trim
                Txtglosadoc.Text = r("glosa").ToString
                txtadicional.Text = r("adicional").ToString
                Txtdescripcion.Text = r("ubic_zonaprimaria").ToString
                ' Going through ToString and Val turns a null or blank region into 0 before CInt,
                ' so the assignment never receives DBNull.
                Cboregion.SelectedValue = CInt(Val(r("region_codigo").ToString))
                Cbocomuna.SelectedValue = r("comuna")
                CbopaisProcedencia.SelectedValue = r("paisprocedencia")
                cbopais.SelectedValue = r("paisor")
                cbopto.SelectedValue = r("pueemb")
                CboProveedor.SelectedValue = r("rutr2")
                cboTramite.SelectedValue = r("tipotram")
                CboDestino.SelectedValue = r("boddes")
                cboMoneda.SelectedValue = r("codmon")
                CboViatrans.SelectedValue = r("codvia")
                cboalmacenista.SelectedValue = r("codigo_almacenista")
                CboClausula.SelectedValue = r("tipcla").ToString
                Chextranjero.Checked = r("trasext").ToString = "S"
                Chnac.Checked = r("traschile").ToString = "S"
                txtfob.Text = Format(r("valfob"), "###,###,##0.00")
                Txtflete.Text = Format(r("valfle"), "###,###,##0.00")
                Txtseguro.Text = Format(r("valseg"), "###,###,##0.00")
                txtcif.Text = Format(r("valcifus"), "###,###,##0.00")
                ' Txtcifdoc must be set before detalle runs at 331, because detalle computes the
                ' amount left to adjust from it.
                Txtcifdoc.Text = txtcif.Text
                Txtmontooperacion.Text = Format(r("monto_operacion"), "###,###,##0.00")
                btoimprimir.Enabled = True
                btoSolfirmar.Enabled = True
            End If
            detalle()
            ' The Left Join keeps packages whose type code has no match in tipo_bulto; their
            ' nombul is then empty. Rows follow insertion order by id.
            Databultos.DataSource = consulta("Select b.id, t.descrip As nombul, b.idbultos, b.cantidad, b.peso, b.descrip From zetabultos b Left Join tipo_bulto t On t.codigo = b.idbultos Where b.numint = @p0 Order By b.id", Val(TextBox1.Text))
            Datacont.DataSource = consulta("detallecont", "@numint", Val(TextBox1.Text))
            Dataorg.DataSource = consulta("detalleorg", "@numint", Val(TextBox1.Text))
            dataAdjuntos.DataSource = consulta("adjuntos", "@num", Val(TextBox1.Text))
        End Sub

#End Region

#Region "Itemes"

        ''' <summary>
        ''' Shows the items of the document, their total CIF and what is left to adjust against the
        ''' CIF of the header.
        ''' </summary>
        Sub detalle()
            ' Besides binding the grid, the same table feeds cboitemes. ToTable(False, "numite")
            ' copies just the item numbers and keeps duplicates. Authorisations pick their item
            ' from that combo.
            Dim dt As DataTable = consulta("busca_detalle_zeta", "@numint", Val(TextBox1.Text))
            Datadetalle.DataSource = dt
            llenar(cboitemes, dt.DefaultView.ToTable(False, "numite"), "numite", "numite")
            mtotalcif = 0
            For Each r As DataRow In dt.Rows
                ' Worked example: items with ciftot 400 and 550 give mtotalcif 950. With a header
                ' CIF of 1,000.00, Txtajustar shows 50.00. When the header CIF is 0, Txtajustar
                ' keeps whatever it held before.
                mtotalcif += r("ciftot")
            Next
            Txttotalcif.Text = Format(mtotalcif, "###,###,##0.00")
            If numero(Txtcifdoc) > 0 Then Txtajustar.Text = Format(numero(Txtcifdoc) - mtotalcif, "###,###,##0.00")
        End Sub

        ''' <summary>
        ''' Setting moditem back to 0 makes the next BtograbaItem insert a new item instead of
        ''' updating modcorre.
        ''' </summary>
        Sub limpiaritem()
            TxtCodigo.Text = ""
            txtunmedida.Text = ""
            txtuset.Text = ""
            txtcantidad.Text = 0
            TxtCantidaArancelaria.Text = 0
            Txtfobitem.Text = 0
            Txtcifitem.Text = 0
            Txtcifunitario.Text = 0
            moditem = 0
            BtoeliminaItem.Enabled = False
        End Sub

        ''' <summary>
        ''' Requires a code and a quantity above zero, and then a saved header. The quantity check
        ''' also keeps the division at 379 from dividing by zero.
        ''' </summary>
        Private Sub BtograbaItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtograbaItem.Click
            If TxtCodigo.Text.Trim = "" Or numero(txtcantidad) <= 0 Then
                MsgBox("Debe Ingresar Código y Cantidad del Item", MsgBoxStyle.Exclamation, "Ingreso Itemes")
                TxtCodigo.Focus()
                Exit Sub
            End If
            If sinDocumento() Then Exit Sub
            Try
                ' Unit CIF is the item CIF over quantity, rounded to 4 decimals. For example, 100
                ' over 3 gives 33.3333.
                Dim cifuni As Decimal = Math.Round(numero(Txtcifitem) / numero(txtcantidad), 4)
                If moditem = 1 Then
                    ' The edit path updates values through modifica_item, then quantity and
                    ' customs quantity directly. A customs quantity of 0 falls back to the
                    ' quantity: cantidad 10 with arancelaria 0 stores 10 in both.
                    consulta("modifica_item", "@xnum", Val(TextBox1.Text), "@xitem", modcorre, "@fob", numero(Txtfobitem), "@xcif", numero(Txtcifitem), "@mcifuni", cifuni)
                    consulta("Update zetadet Set cant = @p2, can_arancelaria = @p3 Where numint = @p0 And numite = @p1", Val(TextBox1.Text), modcorre, numero(txtcantidad), If(numero(TxtCantidaArancelaria) > 0, numero(TxtCantidaArancelaria), numero(txtcantidad)))
                Else
                    ' The insert path passes marancel as set by TxtCodigo_LostFocus, or "" when it
                    ' is Nothing. The destination warehouse comes from CboDestino, with 0 when
                    ' nothing is selected.
                    consulta("SPdetallezeta", "@i_Numint", Val(TextBox1.Text), "@i_Tipdoc", tiposal, "@xcodusu", TxtCodigo.Text.Trim.ToUpper, "@xumed", txtunmedida.Text, "@mcan", numero(txtcantidad),
                             "@xtotcif", numero(Txtcifitem), "@xcifuni", cifuni, "@mfob", numero(Txtfobitem), "@mset", numero(txtuset), "@xboddes", sel(CboDestino, 0), "@xshime", "", "@npart", "", "@i_Codara", If(marancel, ""), "@msg", "")
                End If
                ' Clearing first and then calling detalle shows the new totals and resets the form
                ' to insert mode.
                limpiaritem()
                detalle()
                TxtCodigo.Focus()
            Catch ex As Exception
                MsgBox("Error de Aplicación : " & ex.Message, MsgBoxStyle.Information, "Ingreso Itemes")
            End Try
        End Sub

        ''' <summary>
        ''' Clicks on the header row (index -1) are ignored. modcorre keeps the item number that the
        ''' later update or delete acts on, and moditem = 1 switches BtograbaItem to update.
        ''' </summary>
        Private Sub Datadetalle_CellContentDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Datadetalle.CellContentDoubleClick
            If e.RowIndex < 0 Then Exit Sub
            Dim f As DataGridViewRow = Datadetalle.Rows(e.RowIndex)
            modcorre = f.Cells("numite").Value
            TxtCodigo.Text = f.Cells("codprodint").Value.ToString.Trim
            txtunmedida.Text = f.Cells("unimed").Value.ToString.Trim
            txtuset.Text = f.Cells("uniporset").Value
            txtcantidad.Text = f.Cells("cant").Value
            TxtCantidaArancelaria.Text = f.Cells("can_arancelaria").Value
            Txtfobitem.Text = f.Cells("foitem").Value
            Txtcifitem.Text = f.Cells("ciftot").Value
            Txtcifunitario.Text = f.Cells("cifuni").Value
            moditem = 1
            BtoeliminaItem.Enabled = True
        End Sub

        ''' <summary>
        ''' The item's authorisations in zetaorg are deleted before the item itself. limpiaritem
        ''' runs whatever the answer, so the form always leaves edit mode.
        ''' </summary>
        Private Sub BtoeliminaItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtoeliminaItem.Click
            If MsgBox("Elimina Item N° " & modcorre, MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Ingreso Itemes") = MsgBoxResult.Yes Then
                consulta("Delete From zetaorg Where numint = @p0 And item = @p1", Val(TextBox1.Text), modcorre)
                consulta("Delete From zetadet Where numint = @p0 And numite = @p1", Val(TextBox1.Text), modcorre)
                detalle()
            End If
            limpiaritem()
        End Sub

        Private Sub BtoCarga_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtoCarga.Click
            ' BringToFront is needed so the panel draws over the controls that share its area.
            Pcarga.Visible = True
            Pcarga.BringToFront()
        End Sub

        Private Sub TxtCodigo_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles TxtCodigo.Validating
            ' TxtCodigo_LostFocus trims and upper-cases its own query argument, so the lookup does
            ' not depend on whether this handler runs before it.
            TxtCodigo.Text = TxtCodigo.Text.Trim.ToUpper
        End Sub

        Private Sub numeros_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtcantidad.KeyPress, Txtfobitem.KeyPress, Txtcifitem.KeyPress
            ' Keystroke filtering for these three boxes is handed to clValida.NumeroDec with the
            ' value 2.
            clValida.NumeroDec(e, sender, 2)
        End Sub

        ''' <summary>
        ''' Leaving the quantity or the item's CIF shows the unit CIF (CIF over quantity, 4 decimals).
        ''' </summary>
        Private Sub numeros_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtcantidad.LostFocus, Txtfobitem.LostFocus, Txtcifitem.LostFocus
            ' sender is late-bound, so one handler reformats whichever box lost focus. For
            ' example, "1234.5" becomes "1,234.50". With CIF 1,234.50 and quantity 4, the unit CIF
            ' shows 308.6250.
            sender.Text = Format(numero(sender), "###,###,##0.00")
            If numero(txtcantidad) > 0 Then Txtcifunitario.Text = Format(Math.Round(numero(Txtcifitem) / numero(txtcantidad), 4), "###,###,##0.0000")
        End Sub

        Private Sub txtcantidad_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtcantidad.Validating
            ' In VB an empty string equals Nothing, so a cleared box is set back to 0.
            If txtcantidad.Text = Nothing Then txtcantidad.Text = 0
        End Sub

#End Region

#Region "Bultos, contenedores, organismos y adjuntos"

        ''' <summary>
        ''' Saves a package. A type and a quantity above zero are required, then a saved header.
        ''' With modbul = 1 the row modibultos is updated, otherwise a row is inserted for the
        ''' current number. The inputs and the edit flag are then reset.
        ''' </summary>
        Private Sub BtoGrabarBul_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtoGrabarBul.Click
            If cbotiposBultos.SelectedValue Is Nothing Or numero(Txtcantidadbul) <= 0 Then
                MsgBox("Debe Ingresar Tipo y Cantidad de Bultos", MsgBoxStyle.Exclamation, "Bultos")
                Exit Sub
            End If
            If sinDocumento() Then Exit Sub
            If modbul = 1 Then
                consulta("Update zetabultos Set idbultos = @p1, cantidad = @p2, peso = @p3, descrip = @p4 Where id = @p0", modibultos, cbotiposBultos.SelectedValue, numero(Txtcantidadbul), numero(Txtpeso), txtdesbultos.Text)
            Else
                consulta("Insert Into zetabultos (numint, idbultos, cantidad, peso, descrip) Values (@p0, @p1, @p2, @p3, @p4)", Val(TextBox1.Text), cbotiposBultos.SelectedValue, numero(Txtcantidadbul), numero(Txtpeso), txtdesbultos.Text)
            End If
            modbul = 0
            BtoEliminaBul.Enabled = False
            Txtcantidadbul.Text = ""
            Txtpeso.Text = ""
            txtdesbultos.Text = ""
            buscar()
        End Sub

        ''' <summary>
        ''' Loads the clicked package into the inputs. modibultos keeps its id for the update or
        ''' delete, and modbul = 1 switches the save to update.
        ''' </summary>
        Private Sub Databultos_CellContentDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Databultos.CellContentDoubleClick
            If e.RowIndex < 0 Then Exit Sub
            Dim f As DataGridViewRow = Databultos.Rows(e.RowIndex)
            modibultos = f.Cells("id").Value
            cbotiposBultos.SelectedValue = f.Cells("idbultos").Value
            Txtcantidadbul.Text = f.Cells("cantidad").Value
            Txtpeso.Text = f.Cells("peso").Value
            txtdesbultos.Text = f.Cells("des").Value.ToString
            modbul = 1
            BtoEliminaBul.Enabled = True
        End Sub

        ''' <summary>
        ''' The delete button is enabled only after a row is chosen (477) and is disabled again at
        ''' 461 and 483, so modibultos refers to the last chosen package.
        ''' </summary>
        Private Sub BtoEliminaBul_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtoEliminaBul.Click
            consulta("Delete From zetabultos Where id = @p0", modibultos)
            modbul = 0
            BtoEliminaBul.Enabled = False
            buscar()
        End Sub

        ''' <summary>
        ''' Follows the same pattern as packages. The container number is trimmed and upper-cased on
        ''' both paths, so the stored value is consistent.
        ''' </summary>
        Private Sub btograbarcont_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btograbarcont.Click
            If cbotipocontenedor.SelectedValue Is Nothing Or Txtnumerocontenedor.Text.Trim = "" Then
                MsgBox("Debe Ingresar Tipo y Número de Contenedor", MsgBoxStyle.Exclamation, "Contenedores")
                Exit Sub
            End If
            If sinDocumento() Then Exit Sub
            If modicon = 1 Then
                consulta("Update zetacont Set idcontenedor = @p1, nrocont = @p2 Where idcont = @p0", modicontenedor, cbotipocontenedor.SelectedValue, Txtnumerocontenedor.Text.Trim.ToUpper)
            Else
                consulta("Insert Into zetacont (numint, idcontenedor, nrocont) Values (@p0, @p1, @p2)", Val(TextBox1.Text), cbotipocontenedor.SelectedValue, Txtnumerocontenedor.Text.Trim.ToUpper)
            End If
            modicon = 0
            btoeliminacont.Enabled = False
            Txtnumerocontenedor.Text = ""
            buscar()
        End Sub

        ''' <summary>
        ''' Both single and double clicks select a container for editing.
        ''' </summary>
        Private Sub Datacont_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Datacont.CellContentClick, Datacont.CellContentDoubleClick
            If e.RowIndex < 0 Then Exit Sub
            Dim f As DataGridViewRow = Datacont.Rows(e.RowIndex)
            modicontenedor = f.Cells("idcont").Value
            cbotipocontenedor.SelectedValue = f.Cells("idcontenedor").Value
            Txtnumerocontenedor.Text = f.Cells("nrocont").Value.ToString.Trim
            modicon = 1
            btoeliminacont.Enabled = True
        End Sub

        Private Sub btoeliminacont_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btoeliminacont.Click
            consulta("Delete From zetacont Where idcont = @p0", modicontenedor)
            modicon = 0
            btoeliminacont.Enabled = False
            buscar()
        End Sub

        ''' <summary>
        ''' An authorisation needs an item from cboitemes and an organism. When the typed organism
        ''' is not in the list, sel falls back to the text itself, so that text is stored as the
        ''' code.
        ''' </summary>
        Private Sub btograbaorg_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btograbaorg.Click
            If cboitemes.SelectedValue Is Nothing Or cboorganismos.Text = "" Then
                MsgBox("Debe Seleccionar Item y Organismo", MsgBoxStyle.Exclamation, "Autorización Itemes")
                Exit Sub
            End If
            If sinDocumento() Then Exit Sub
            ' One array serves both statements. The Insert uses @p0..@p8 and ignores @p9. The
            ' Update uses @p1..@p8 for the columns and @p9, the chosen row's id, in its Where
            ' clause, so @p0 goes unused.
            Dim v() As Object = {Val(TextBox1.Text), cboitemes.SelectedValue, sel(cboorganismos, cboorganismos.Text), cboorganismos.Text, Txttipo.Text.Trim.ToUpper, Val(Txtnumero.Text), Dateorg.Value.Date, Txtdeclara.Text.Trim.ToUpper, txtglosa.Text, modiorganismos}
            If modiorg = 1 Then
                consulta("Update zetaorg Set item = @p1, codigo = @p2, descrip = @p3, tipo = @p4, numero = @p5, fecha = @p6, declara = @p7, glosa = @p8 Where id = @p9", v)
            Else
                consulta("Insert Into zetaorg (numint, item, codigo, descrip, tipo, numero, fecha, declara, glosa) Values (@p0, @p1, @p2, @p3, @p4, @p5, @p6, @p7, @p8)", v)
            End If
            modiorg = 0
            btoeliminaorg.Enabled = False
            buscar()
        End Sub

        ''' <summary>
        ''' Loads the clicked authorisation on a single click. modiorganismos keeps the row id for
        ''' the update or delete.
        ''' </summary>
        Private Sub Dataorg_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Dataorg.CellContentClick
            If e.RowIndex < 0 Then Exit Sub
            Dim f As DataGridViewRow = Dataorg.Rows(e.RowIndex)
            modiorganismos = f.Cells("oid").Value
            cboitemes.SelectedValue = f.Cells("noitem").Value
            cboorganismos.SelectedValue = f.Cells("ocodigo").Value
            Txttipo.Text = f.Cells("otipo").Value.ToString.Trim
            Txtnumero.Text = f.Cells("onumero").Value
            ' A DBNull date is skipped, because the DateTimePicker cannot take it.
            If Not IsDBNull(f.Cells("ofecha").Value) Then Dateorg.Value = f.Cells("ofecha").Value
            Txtdeclara.Text = f.Cells("odeclara").Value.ToString.Trim
            txtglosa.Text = f.Cells("oglosa").Value.ToString.Trim
            modiorg = 1
            btoeliminaorg.Enabled = True
        End Sub

        Private Sub btoeliminaorg_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btoeliminaorg.Click
            consulta("Delete From zetaorg Where id = @p0", modiorganismos)
            modiorg = 0
            btoeliminaorg.Enabled = False
            buscar()
        End Sub

        ''' <summary>
        ''' Optional fields count only while their control is enabled. A disabled one is saved as ""
        ''' or 0, so values left over in it are not stored.
        ''' </summary>
        Private Sub BtoGrabarAd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtoGrabarAd.Click
            If cboTipoAdjuntos.SelectedValue Is Nothing Or TxtnumEmisor.Text.Trim = "" Then
                MsgBox("Debe Ingresar Tipo y Número del Documento Adjunto", MsgBoxStyle.Exclamation, "Documentos Adjuntos")
                Exit Sub
            End If
            If sinDocumento() Then Exit Sub
            ' The Insert uses @p0..@p7. The Update uses @p1..@p7 and matches the row by @p8, the
            ' id of the chosen attachment.
            Dim v() As Object = {Val(TextBox1.Text), cboTipoAdjuntos.SelectedValue, TxtnumEmisor.Text.Trim, dfecha.Value.Date, If(Txtemisor.Enabled, Txtemisor.Text.Trim, ""), If(Txtrutadj.Enabled, Val(Txtrutadj.Text), 0), If(txtdigadj.Enabled, txtdigadj.Text.Trim.ToUpper, ""), If(CboaduanaAdj.Enabled, sel(CboaduanaAdj, 0), 0), moditemadj}
            If modadj = 1 Then
                consulta("Update zetaadj Set codigo = @p1, nrodoc = @p2, fecha = @p3, emisor = @p4, rut = @p5, dig = @p6, aduana = @p7 Where id = @p8", v)
            Else
                consulta("Insert Into zetaadj (numint, codigo, nrodoc, fecha, emisor, rut, dig, aduana) Values (@p0, @p1, @p2, @p3, @p4, @p5, @p6, @p7)", v)
            End If
            modadj = 0
            btoEliminaAd.Enabled = False
            buscar()
        End Sub

        Private Sub dataAdjuntos_CellContentDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dataAdjuntos.CellContentDoubleClick
            If e.RowIndex < 0 Then Exit Sub
            Dim f As DataGridViewRow = dataAdjuntos.Rows(e.RowIndex)
            ' The id is read from the bound DataTable at the clicked index, so this relies on grid
            ' rows staying in the table's order.
            moditemadj = CType(dataAdjuntos.DataSource, DataTable).Rows(e.RowIndex)("id")
            cboTipoAdjuntos.SelectedValue = f.Cells("mcod").Value
            TxtnumEmisor.Text = f.Cells("nrodoc").Value.ToString.Trim
            If Not IsDBNull(f.Cells("fecha").Value) Then dfecha.Value = f.Cells("fecha").Value
            Txtemisor.Text = f.Cells("cemisor").Value.ToString.Trim
            Txtrutadj.Text = f.Cells("rut").Value
            txtdigadj.Text = f.Cells("dig").Value.ToString.Trim
            CboaduanaAdj.SelectedValue = f.Cells("caduana").Value
            modadj = 1
            btoEliminaAd.Enabled = True
        End Sub

        Private Sub btoEliminaAd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btoEliminaAd.Click
            ' Deletes the attachment chosen last, then leaves edit mode and reloads the grids.
            consulta("Delete From zetaadj Where id = @p0", moditemadj)
            modadj = 0
            btoEliminaAd.Enabled = False
            buscar()
        End Sub

#End Region


    End Class
End Namespace
