' Windows form for entering an exit document: a header row in table nota and item rows in detnota,
' each line drawing a quantity of a product from a zeta's stock in saldos. The user saves the
' header first with Btograbar, which enables the items tab. Product lookup on TxtCodigo fills the
' zeta and unit CIF that Btograbaitem later checks against saldos and copies into the line.
' detalle rebuilds the grid and totals after every insert or delete and after a saved document is
' loaded. Shared values (codproducto, mzeta, mbode, xpart, item) carry data between handlers and
' dialogs.
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Namespace Renvalio
Partial Public Class frmDcSalidaModulo
    Inherits System.Windows.Forms.Form

    Private Sub frmDcSalidaModulo_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
        ' Enter moves focus to the next control in tab order; the key is marked handled so the
        ' control does not also act on it.
        If e.KeyChar = Chr(13) Then
            e.Handled = True
            SendKeys.Send("{tab}")
        End If
    End Sub
    ''' <summary>
    ''' Fills TxtCodigo's autocomplete list with every product code read from productos.
    ''' </summary>
    Sub productos()
        Dim dtrecep As New DataTable
        Dim constring As SqlClient.SqlConnection
        Dim comando As SqlClient.SqlCommand
        constring = getConnection()
        comando = New SqlClient.SqlCommand
        comando.Connection = constring
        comando.CommandText = "select codigo from productos"
        dtrecep.TableName = "productos"
        dtrecep.Load(comando.ExecuteReader)

        ' The array has one slot per row; rows with a null code are skipped and leave their slot
        ' unfilled.
        Dim codigos(dtrecep.Rows.Count - 1) As String
        Dim k As Integer = 0

        For Each r As DataRow In dtrecep.Rows
            If Not IsDBNull(r("codigo")) Then
                codigos(k) = CStr(r("codigo"))
                k += 1
            End If
        Next

        With TxtCodigo
            .AutoCompleteMode = AutoCompleteMode.SuggestAppend
            .AutoCompleteSource = AutoCompleteSource.CustomSource
            .AutoCompleteCustomSource.AddRange(codigos)
        End With

        ' The connection is closed only after the reader's rows are in dtrecep and copied to the
        ' autocomplete source.
        constring.Close()
    End Sub

    Private Sub btobuscaprod_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btobuscaprod.Click
        Dim np As New frmBuscar_productos
        np.ShowDialog()
        np.Dispose()
        ' Takes whatever codproducto holds once the search dialog has closed.
        TxtCodigo.Text = codproducto
        TxtCodigo.Focus()
    End Sub

    Private Sub TxtCodigo_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles TxtCodigo.Validating
        ' LostFocus also trims and uppercases on its own, because whether Validating runs before
        ' or after LostFocus depends on how focus leaves the box.
        TxtCodigo.Text = TxtCodigo.Text.Trim.ToUpper
    End Sub

    ''' <summary>
    ''' Shows the product and the oldest zeta that still holds it in the origin warehouse, with its
    ''' unit CIF. Where Load lists no origin (the sales kinds), the user picks the zeta in
    ''' frmsaldos, and the line takes its goods from that zeta's own warehouse (mbode).
    ''' </summary>
    Private Sub TxtCodigo_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TxtCodigo.LostFocus
        If TxtCodigo.Text.Trim = "" Then Exit Sub
        Dim p As DataTable = funciones.consulta("productos1", "@xbusq", TxtCodigo.Text.Trim.ToUpper)
        If p.Rows.Count = 0 Then
            MsgBox("Código Producto No Existe", MsgBoxStyle.Exclamation, lbtitulo.Text)
            Exit Sub
        End If
        Txtdescripcion.Text = p.Rows(0)("descrip").ToString.Trim
        TxtUnidad.Text = p.Rows(0)("desunidad").ToString.Trim
        Txtuniset.Text = p.Rows(0)("uporset")
        xpart = p.Rows(0)("npart").ToString.Trim
        Dim z As DataTable
        If CboOrigen.DataSource Is Nothing Then
            ' codproducto and tipobodega are set before frmsaldos opens; after it closes, mzeta
            ' and mbode pick the zeta and warehouse for the lookup.
            codproducto = TxtCodigo.Text.Trim.ToUpper
            tipobodega = 1
            Dim m As New frmsaldos
            m.ShowDialog()
            m.Dispose()
            z = funciones.consulta("buscar_zeta", "@xzeta", mzeta, "@bodega", mbode)
        Else
            ' With no origin selected, 0 is passed as the warehouse.
            z = funciones.consulta("codigo_saldos", "@bod", TxtCodigo.Text.Trim.ToUpper, "@xbodega", If(CboOrigen.SelectedValue, 0))
        End If
        If z.Rows.Count = 0 Then
            ' Clearing the zeta makes Btograbaitem refuse a line until a code with stock is
            ' entered.
            txtzeta.Text = ""
            txtcif.Text = 0
            MsgBox("Código sin Saldo en Ubicación Origen", MsgBoxStyle.Exclamation, lbtitulo.Text)
        Else
            txtzeta.Text = z.Rows(0)("zeta").ToString.Trim
            ' Four decimals; for example 1234.5 shows as 1,234.5000.
            txtcif.Text = Format(z.Rows(0)("cifuni"), "###,###,##0.0000")
        End If
    End Sub

    Private Sub txtprecio_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtprecio.KeyPress
        ' Accepts digits, backspace and a single dot: after typing 12.5, a second dot is rejected.
        ' And binds tighter than Or, so the Contains test applies only to the dot.
        If Not (Char.IsDigit(e.KeyChar) Or e.KeyChar = "." And Not sender.Text.Contains(".") Or e.KeyChar = ChrW(Keys.Back)) Then e.Handled = True
    End Sub

    Private Sub txtprecio_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtprecio.LostFocus
        ' Redisplays with two decimals; for example 1234.5 becomes 1,234.50.
        txtprecio.Text = Format(funciones.numero(txtprecio), "###,###,##0.00")
    End Sub

    Private Sub txtprecio_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtprecio.Validating
        ' In VB an empty string equals Nothing, so an empty box becomes 0.
        If txtprecio.Text = Nothing Then txtprecio.Text = 0
    End Sub

    ''' <summary>
    ''' The destination's location (precinct, block, shed) comes from its warehouse.
    ''' </summary>
    Private Sub Cborecintos_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Cborecintos.LostFocus
        ' When the warehouse has no modulo row, the three location boxes keep their previous
        ' values.
        Dim m As DataTable = funciones.consulta("Select codubimall, codubisecm, codubimod From modulo Where bodega = @p0", Cborecintos.SelectedValue)
        If m.Rows.Count > 0 Then
            Txtrecinto.Text = m.Rows(0)("codubimall").ToString.Trim
            Txtmanzana.Text = m.Rows(0)("codubisecm").ToString.Trim
            Txtgalpon.Text = m.Rows(0)("codubimod").ToString.Trim
        End If
    End Sub

    Const camposNota As String = "tipdoc,doc,impuesto,fecha,procedencia,destino,forpag,monorigen,dolar,bodega,boddes,codubirecc,codubimanc,codubigalc,Glosa,rutusuario,digv,nombre,direccion,paides,aduana,avanzada,viatra,codregion,zonaextension,otrazonas"

    ''' <summary>
    ''' Saves the header of the exit document (a new one takes the next number) and opens its items.
    ''' An origin and a destination are asked for only where Load gives their lists rows.
    ''' </summary>
    Private Sub Btograbar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btograbar.Click
        ' The origin is required only when its list has rows. The destination is required only
        ' when its combo is visible and has rows.
        If CboOrigen.Items.Count > 0 And CboOrigen.SelectedValue Is Nothing Or Cborecintos.Visible And Cborecintos.Items.Count > 0 And Cborecintos.SelectedValue Is Nothing Then
            MsgBox("Debe Seleccionar Ubicación Origen y Destino", MsgBoxStyle.Exclamation, lbtitulo.Text)
            Exit Sub
        End If
        Try
            Dim estado As DataTable = funciones.consulta("Select estado From nota Where numint = @p0", Val(Txtfactura.Text))
            ' A document can be edited only while its estado is PENDIENTE; any other value blocks
            ' the save.
            If estado.Rows.Count > 0 AndAlso estado.Rows(0)(0).ToString.Trim <> "PENDIENTE" Then
                MsgBox("Documento Ha sido Enviado a Visar , Verifique", MsgBoxStyle.Exclamation, lbtitulo.Text)
                Exit Sub
            End If
            ' A number with no nota row gets the next free number, max(numint)+1, or 1 for an
            ' empty table.
            If estado.Rows.Count = 0 Then Txtfactura.Text = funciones.consulta("Select coalesce(max(numint), 0) + 1 From nota").Rows(0)(0)
            Dim c() As String = camposNota.Split(","c)
            Dim sql As String
            If estado.Rows.Count = 0 Then
                ' With 26 fields this builds Values (@p0 … @p26), @p26 being numint. The update
                ' below sets tipdoc=@p0 … otrazonas=@p25 Where numint=@p26, so one argument list
                ' serves both.
                sql = "Insert Into nota (" & camposNota & ",numint) Values (" & String.Join(",", Enumerable.Range(0, c.Length + 1).Select(Function(i) "@p" & i)) & ")"
            Else
                sql = "Update nota Set " & String.Join(",", c.Select(Function(x, i) x & "=@p" & i)) & " Where numint=@p" & c.Length
            End If
            ' Arguments must keep camposNota's order. Unselected combos fall back to fixed
            ' defaults (empty text, 0, or 13 for the currency).
            funciones.consulta(sql, tiposal, tipodoc, impuestos, DateFactura.Value, If(cboProcedencias.SelectedValue, ""), If(CboDestino.SelectedValue, ""), If(Cboformasdepagos.SelectedValue, 0), If(CboMoneda.SelectedValue, 13),
                     funciones.numero(txtdolar), If(CboOrigen.SelectedValue, 0), If(Cborecintos.SelectedValue, 0), Txtrecinto.Text, Txtmanzana.Text, Txtgalpon.Text, Txtglosa.Text, Val(Txtrut.Text), Txtdigito.Text, Txtnombreemp.Text, Txtdiremp.Text,
                     If(Cbopaisdestino.SelectedValue, 0), If(CboAduana.SelectedValue, 0), If(CboAvanzadas.SelectedValue, 0), If(Cbotransporte.SelectedValue, 0), If(Cboregion.SelectedValue, 0), If(Cbootraszonas.SelectedValue, 0), If(Cbozonafranca.SelectedValue, 0), Val(Txtfactura.Text))
            ' Items can be added only after a header exists for Txtfactura's number.
            tbpagina2.Enabled = True
            BtoVisar.Enabled = True
            PaginaCabecera.SelectedTab = tbpagina2
        Catch ex As Exception
            MsgBox("Error de Aplicación : " & ex.Message, MsgBoxStyle.Information, "Error")
        End Try
    End Sub

    ''' <summary>
    ''' Adds a line: a quantity of the product taken from its zeta in the origin warehouse (or, with
    ''' no origin list, in the zeta's own warehouse), no more than the zeta still holds there.
    ''' </summary>
    Private Sub Btograbaitem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btograbaitem.Click
        If TxtCodigo.Text.Trim = "" Or txtzeta.Text.Trim = "" Or funciones.numero(txtcant) <= 0 Then
            MsgBox("Debe Ingresar Código, Zeta y Cantidad", MsgBoxStyle.Exclamation, lbtitulo.Text)
            TxtCodigo.Focus()
            Exit Sub
        End If
        Try
            ' The warehouse is the selected origin, or mbode (the zeta's warehouse chosen in
            ' frmsaldos) when no origin is selected.
            Dim s As DataTable = funciones.consulta("Select * From saldos Where zeta = @p0 And bodega = @p1", txtzeta.Text.Trim, If(CboOrigen.SelectedValue, mbode))
            ' Rejects the line when the zeta has no balance row there or its saldodoc is below the
            ' quantity; for example a saldodoc of 10 accepts 10 and rejects 12.
            If s.Rows.Count = 0 OrElse s.Rows(0)("saldodoc") < funciones.numero(txtcant) Then
                MsgBox("Cantidad Mayor al Saldo de la Zeta", MsgBoxStyle.Exclamation, lbtitulo.Text)
                txtcant.Focus()
                Exit Sub
            End If
            Dim r As DataRow = s.Rows(0)
            Dim cant As Decimal = funciones.numero(txtcant)
            Dim precio As Decimal = funciones.numero(txtprecio)
            item = funciones.consulta("Select coalesce(max(numite), 0) + 1 From detnota Where numint = @p0", Val(Txtfactura.Text)).Rows(0)(0)
            ' vtatot is rounded to two decimals with Decimal's round-half-to-even; for example 3 ×
            ' 1.255 = 3.765 gives 3.76. anodocing keeps the last two characters of the zeta's ano.
            ' bodega comes from the saldos row, boddes from the destination combo.
            funciones.consulta("Insert Into detnota (numint, numite, codigo, npart, descrip, umed, uset, cantidad, cifuni, vtauni, vtatot, zeta, tipdocing, anodocing, numdocing, itedocing, nrovis, fechavis, ano, item, bodega, boddes, codara) " &
                     "Values (@p0, @p1, @p2, @p3, @p4, @p5, @p6, @p7, @p8, @p9, @p10, @p11, @p12, @p13, @p14, @p15, @p16, @p17, @p18, @p19, @p20, @p21, @p22)",
                     Val(Txtfactura.Text), item, TxtCodigo.Text.Trim.ToUpper, xpart, Txtdescripcion.Text, TxtUnidad.Text, funciones.numero(Txtuniset), cant, r("cifuni"), precio, Math.Round(cant * precio, 2), r("zeta"),
                     r("tipdoc"), Strings.Right(r("ano").ToString, 2), r("nrovis"), r("item"), r("nrovis"), r("fechavis"), r("ano"), r("item"), r("bodega"), If(Cborecintos.SelectedValue, 0), r("codara"))
            TxtCodigo.Text = ""
            txtzeta.Text = ""
            txtcant.Text = 0
            txtprecio.Text = 0
            ' Refreshes the grid and totals so the new line appears.
            detalle()
            TxtCodigo.Focus()
        Catch ex As Exception
            MsgBox("Error de Aplicación : " & ex.Message, MsgBoxStyle.Information, "Error")
        End Try
    End Sub

    ''' <summary>
    ''' The lines of the document and their totals of sale and CIF.
    ''' </summary>
    Sub detalle()
        Dim dt As DataTable = funciones.consulta("Select numite, codigo, descrip, zeta, cifuni, umed, uset, cantidad, vtauni, vtatot, cliitem, valfob, valfle, valseg, bodega, iso From detnota Where numint = @p0 Order By numite", Val(Txtfactura.Text))
        Datadetalle.DataSource = dt
        mtotalvta = 0
        mtotalcif = 0
        For Each r As DataRow In dt.Rows
            mtotalvta += r("vtatot")
            ' Each line's CIF is rounded before summing; for example cantidad 3 and cifuni 1.2345
            ' give 3.7035, which adds 3.70.
            mtotalcif += Math.Round(r("cantidad") * r("cifuni"), 2)
        Next
        txttotal.Text = Format(mtotalvta, "###,###,##0.00")
        Txttotalcif.Text = Format(mtotalcif, "###,###,##0.00")
    End Sub

    Private Sub Datadetalle_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Datadetalle.CellContentClick
        ' Acts only on clicks in a data row of the "ele" column; header clicks have RowIndex -1.
        If e.RowIndex < 0 OrElse Datadetalle.Columns(e.ColumnIndex).Name <> "ele" Then Exit Sub
        eliminaitem = Datadetalle.Rows(e.RowIndex).Cells("numite").Value
        If MsgBox("Elimina Item N° " & eliminaitem, MsgBoxStyle.Question + MsgBoxStyle.YesNo, lbtitulo.Text) = MsgBoxResult.Yes Then
            ' Deletes by document and line number, then rebuilds the grid and totals.
            funciones.consulta("Delete From detnota Where numint = @p0 And numite = @p1", Val(Txtfactura.Text), eliminaitem)
            detalle()
        End If
    End Sub

    ''' <summary>
    ''' Typing the number of a saved document and leaving the box loads it.
    ''' </summary>
    Private Sub Txtfactura_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txtfactura.LostFocus
        Dim n As DataTable = funciones.consulta("Select * From nota Where numint = @p0", Val(Txtfactura.Text))
        ' An unknown number leaves the form unchanged, so Btograbar will later treat it as a new
        ' document.
        If n.Rows.Count = 0 Then Exit Sub
        Dim r As DataRow = n.Rows(0)
        DateFactura.Value = r("fecha")
        CboOrigen.SelectedValue = r("bodega")
        Cborecintos.SelectedValue = r("boddes")
        Txtrecinto.Text = r("codubirecc").ToString.Trim
        Txtmanzana.Text = r("codubimanc").ToString.Trim
        Txtgalpon.Text = r("codubigalc").ToString.Trim
        Txtglosa.Text = r("Glosa").ToString
        Cboformasdepagos.SelectedValue = r("forpag")
        CboMoneda.SelectedValue = r("monorigen")
        ' A loaded document opens its items tab and lines directly, without a new save.
        tbpagina2.Enabled = True
        BtoVisar.Enabled = True
        detalle()
    End Sub
End Class
End Namespace
