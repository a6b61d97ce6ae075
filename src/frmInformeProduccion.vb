' Records a production report in three levels: a header, the products it produces and, for each
' product line, the input items consumed from stock lots. Saving the header calls SpIng_Informe,
' which returns the new report number into Txtnum. That number then keys every later insert,
' delete and grid reload. The form-level mitem holds the selected detail line, and each input
' insert or reload is tied to it. Other dialogs pass values back through shared variables such as
' codproducto, mzeta, mbode and mnumint, which this form reads right after each dialog closes.
Namespace Renvalio
''' <summary>
''' descripcion is filled by the product lookup in TxtCodigo_LostFocus and later sent by
''' Btodetalle_Click, so the last looked-up code's description is what gets saved; mitem is set from
''' column 0 of the clicked detail row.
''' </summary>
Public Class frmInformeProduccion
    Dim descripcion As String
    Dim mitem As Integer

    ''' <summary>
    ''' Opens the product search dialog, then copies codproducto into the input code box.
    ''' moverEnfoque then moves focus, and the focus change triggers the stock lookup in
    ''' TxtCodigoInsumo_LostFocus.
    ''' </summary>
    Private Sub btobuscaprod_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btobuscaprod.Click
        Dim m As New frmBuscar_productos
        m.ShowDialog()
        m.Dispose()
        TxtCodigoInsumo.Text = codproducto
        TxtCodigoInsumo.Focus()
        moverEnfoque()
    End Sub
    ''' <summary>
    ''' Looks up stock for the typed input code. codproducto and tipobodega are set before frmsaldos
    ''' opens, and mzeta and mbode are read after it closes. An empty mzeta means no balances, so
    ''' the code is cleared and focus returns to it. Otherwise buscar_zeta fills the lot, warehouse,
    ''' unit CIF, peso value and upper-cased description. With an empty box nothing is queried and
    ''' focus simply moves on to the quantity.
    ''' </summary>
    Private Sub TxtCodigoInsumo_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TxtCodigoInsumo.LostFocus
        Try
            If TxtCodigoInsumo.Text <> "" Then
                codproducto = TxtCodigoInsumo.Text
                tipobodega = 1
                Dim m As New frmsaldos
                m.ShowDialog()
                m.Dispose()

                Dim Cn As SqlClient.SqlConnection = getConnection()
                Dim sqlzeta As New SqlClient.SqlCommand("buscar_zeta", Cn)
                sqlzeta.Parameters.Add("@xzeta", SqlDbType.Char, 17)
                sqlzeta.Parameters.Add("@bodega", SqlDbType.Int)
                ' The parameters are bound before the empty check, but the procedure only runs
                ' when mzeta holds a value.
                sqlzeta.Parameters("@xzeta").Value = mzeta
                sqlzeta.Parameters("@bodega").Value = mbode
                sqlzeta.Connection = Cn
                sqlzeta.CommandType = CommandType.StoredProcedure

                If mzeta <> "" Then
                    Dim dr As SqlClient.SqlDataReader = sqlzeta.ExecuteReader
                    If dr.Read Then
                        txtzeta.Text = dr!zeta
                        ' mbode is overwritten with the warehouse the procedure returns, and
                        ' BtoAgregar_Click later sends that value as @bodega.
                        mbode = dr!bodega
                        txtcif.Text = dr!cifuni
                        Txting.Text = dr!cifpesos
                        TxtDescripcion.Text = dr!descrip.ToString.ToUpper
                    End If
                    dr.Close()
                Else
                    MsgBox("Código No Tiene Saldos.....Verifique", MsgBoxStyle.Exclamation, "Saldos Código")
                    TxtCodigoInsumo.Text = ""
                    Cn.Close()
                    TxtCodigoInsumo.Focus()
                    Exit Sub
                End If
                Cn.Close()
            End If
            txtcant.Focus()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Saldos Código")
        End Try

    End Sub

    Private Sub TxtCodigoInsumo_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TxtCodigoInsumo.TextChanged

    End Sub

    ''' <summary>
    ''' Checks the current month's customs dollar first, then disables the detail tab until a header
    ''' exists. It then fills the destination, origin, signer and currency combos from stored
    ''' procedures on one shared connection. Each DataTable is fully loaded before the next reader
    ''' opens, which lets the combos share that connection.
    ''' </summary>
    Private Sub frmInformeProduccion_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        indicadores()
        TabPage2.Enabled = False
        Txtnum.Text = 0
        txtcant.Text = 0
        Dim dt As New DataTable
        Dim dt1 As New DataTable
        Dim dt2 As New DataTable
        Dim dt3 As New DataTable
        Dim cn As SqlClient.SqlConnection = getConnection()
        Dim sqlorigen As New SqlClient.SqlCommand("origen", cn)
        Dim sql1 As New SqlClient.SqlCommand("moneda", cn)
        Dim sql2 As New SqlClient.SqlCommand("modulos", cn)
        Dim sql3 As New SqlClient.SqlCommand("SpFirmas", cn)

        Dim cn1 As SqlClient.SqlConnection = getConnection()
        Sql = "Select * From datos_emp"
        Dim dr As SqlClient.SqlDataReader = execQuery(Sql, cn1)
        Dim rut As Integer
        Dim digc As String
        ' Only the first row of datos_emp is read, and rut and digc stay at their defaults when
        ' the table is empty.
        If dr.Read Then
            rut = dr!rut.ToString.Trim
            digc = dr!digv.ToString.Trim
        End If
        cn1.Close()

        ' The value 1 passed as @xbusq selects which set of warehouses the modulos procedure
        ' returns for the destination combo.
        sql2.Parameters.Add("@xbusq", SqlDbType.Int)
        sql2.Parameters("@xbusq").Value = 1
        sql2.Connection = cn
        sql2.CommandType = CommandType.StoredProcedure
        dt2.TableName = "recintos"
        dt2.Load(sql2.ExecuteReader)
        With CboDestino
            .DataSource = dt2
            .DisplayMember = "descrip"
            .ValueMember = "bodega"
        End With

        sqlorigen.CommandType = CommandType.StoredProcedure
        dt1.TableName = "origenes"
        dt1.Load(sqlorigen.ExecuteReader)
        With cboOrigen
            .DataSource = dt1
            .DisplayMember = "Nombre"
            .ValueMember = "sigla"
            ' Preselection by SelectedValue works only after DataSource and ValueMember are set,
            ' so these lines must stay in this order.
            .SelectedValue = "EXT"
        End With

        sqlorigen.CommandType = CommandType.StoredProcedure
        dt.TableName = "firmas"
        dt.Load(sql3.ExecuteReader)
        With CboFirma
            .DataSource = dt
            .DisplayMember = "Nombre"
            .ValueMember = "idfirma"
        End With

        sql1.Connection = cn
        sql1.CommandType = CommandType.StoredProcedure
        dt3.TableName = "monedas"
        dt3.Load(sql1.ExecuteReader)
        With cboMoneda
            .DataSource = dt3
            .DisplayMember = "descrip"
            .ValueMember = "codigo"
            ' Preselects the currency whose codigo is 13. If no row has that code, the combo keeps
            ' its default selection.
            .SelectedValue = 13
        End With
        cn.Close()
    End Sub
    ''' <summary>
    ''' Reads the customs dollar for the current month and year from SpDatosIndicadores into
    ''' mdolar_aduana, which btoimprimir_Click later passes to printing. When no row exists the form
    ''' is asked to close, but the rest of the Load handler still runs after this returns.
    ''' </summary>
    Sub indicadores()
        Dim cn As SqlClient.SqlConnection = getConnection()
        Dim cmd As New SqlClient.SqlCommand("SpDatosIndicadores", cn)
        cmd.CommandType = CommandType.StoredProcedure
        cmd.Parameters.Add("@mes", SqlDbType.Int)
        cmd.Parameters.Add("@anio", SqlDbType.Int)
        cmd.Parameters("@anio").Value = Year(Date.Now)
        cmd.Parameters("@mes").Value = Month(Date.Now)
        Dim dr As SqlClient.SqlDataReader = cmd.ExecuteReader
        If dr.Read Then
            mdolar_aduana = dr!daduana
        Else
            MsgBox("No existe Valor Dolar Aduanero del Mes en Curso, debe Ingresar", MsgBoxStyle.Critical, "Sistema")
            Me.Close()
        End If
        dr.Close()
        cn.Close()
    End Sub
    ''' <summary>
    ''' Validates the produced product code when the box loses focus. SpDesCodigo supplies
    ''' descripcion (empty when not found), and busca_descriptor decides whether the code is
    ''' registered. An unregistered code or a row with an empty desunidad offers to open
    ''' frmProductos, and answering No returns focus to the code. A blank box does nothing.
    ''' </summary>
    Private Sub TxtCodigo_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TxtCodigo.LostFocus

        If TxtCodigo.Text <> Nothing Then
            Dim dtbuscas As New DataTable
            Dim dt2 As New DataTable
            Dim Cn1 As SqlClient.SqlConnection = getConnection()
            Dim sqlbuscaunidad As New SqlClient.SqlCommand("productos1", Cn1)
            Dim sdedesc As New SqlClient.SqlCommand("busca_descriptor", Cn1)
            Dim sqlst As New SqlClient.SqlCommand("SpDesCodigo", Cn1)
            sqlst.CommandType = CommandType.StoredProcedure
            sqlst.Parameters.Add("xbusq", SqlDbType.Char, 16)
            sqlst.Parameters("xbusq").Value = TxtCodigo.Text
            sqlst.Connection = Cn1
            sqlbuscaunidad.Parameters.Add("xbusq", SqlDbType.Char, 16)
            sqlbuscaunidad.Parameters("xbusq").Value = TxtCodigo.Text
            sdedesc.Parameters.Add("@xbu", SqlDbType.Char)
            sdedesc.Parameters("@xbu").Value = TxtCodigo.Text
            sdedesc.Connection = Cn1
            sdedesc.CommandType = CommandType.StoredProcedure
            dtbuscas.TableName = "descriptor"
            dtbuscas.Load(sdedesc.ExecuteReader)

            ' The descriptor table is loaded fully before this reader opens, so both commands can
            ' use Cn1 in turn.
            Dim drst As SqlClient.SqlDataReader = sqlst.ExecuteReader
            If drst.Read Then
                descripcion = drst!descrip
            Else
                descripcion = ""
            End If
            drst.Close()
            Txtdescrear.Text = descripcion
            Dim da As SqlClient.SqlDataAdapter
            Dim dt As DataTable
            Try
                ' The adapter and dt are assigned but never read afterwards. The Finally block
                ' clears sdedesc's parameters after dtbuscas is already loaded, so the lookup
                ' result is unaffected.
                da = New SqlClient.SqlDataAdapter(sdedesc)
                dt = dtbuscas

            Catch ex As Exception
                Throw New ApplicationException(ex.Message.ToString)
            Finally
                sdedesc.Parameters.Clear()
            End Try
            If dtbuscas.Rows.Count = 0 Then
                Dim res As MsgBoxResult = MsgBox("Código Producto No Registrado desea Agregar Producto", MsgBoxStyle.Exclamation + MsgBoxStyle.YesNo, "Datos no Existen")
                If res = MsgBoxResult.Yes Then
                    Dim f As New frmProductos
                    f.ShowDialog()
                    f.Dispose()
                    TxtCodigo.Focus()
                Else
                    TxtCodigo.Focus()
                    Exit Sub
                End If
            End If
            sqlbuscaunidad.Connection = Cn1
            sqlbuscaunidad.CommandType = CommandType.StoredProcedure
            Dim dr As SqlClient.SqlDataReader = sqlbuscaunidad.ExecuteReader
            If dr.Read Then
                ' Compared with Nothing, a database null or an empty unit description counts as
                ' missing, and the user is offered the product form.
                If dr!desunidad = Nothing Then
                    Dim res As MsgBoxResult = MsgBox("Código Producto No Registrado desea Agregar Producto", MsgBoxStyle.Exclamation + MsgBoxStyle.YesNo, "Datos no Existen")
                    If res = MsgBoxResult.Yes Then
                        Dim f As New frmProductos
                        f.ShowDialog()
                        f.Dispose()

                    Else
                        TxtCodigo.Focus()
                        Exit Sub
                    End If
                    TxtCodigo.Focus()
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' Saves the report header through SpIng_Informe. The fecha, origin, signer, currency,
    ''' destination, status PENDIENTE, document type, current number and user identity are sent in.
    ''' The procedure returns the new id and a message. The id replaces Txtnum, and the form then
    ''' enables the detail tab and switches to it (tab index 1). Any failure is shown as a message,
    ''' and the tab stays as it was.
    ''' </summary>
    Private Sub Btograbar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btograbar.Click
        Try

            ' A blank number becomes 0 so that CDbl below does not throw. For a new report the
            ' header is therefore sent with @num = 0.
            If Txtnum.Text = Nothing Then
                Txtnum.Text = 0
            End If
            Dim Cn As SqlClient.SqlConnection = getConnection()
            Dim cmd As New SqlClient.SqlCommand("SpIng_Informe", Cn)
            cmd.CommandType = CommandType.StoredProcedure
            Dim estado As String = "PENDIENTE"


            Dim paramfecha As SqlClient.SqlParameter = _
               cmd.Parameters.AddWithValue("@xFecha", Datedoc.Value)
            Dim paramcifprom As SqlClient.SqlParameter = _
               cmd.Parameters.AddWithValue("@xorigen", cboOrigen.SelectedValue)
            Dim paramcodigo As SqlClient.SqlParameter = _
               cmd.Parameters.AddWithValue("@xidfirma", CboFirma.SelectedValue)
            Dim parammon As SqlClient.SqlParameter = _
               cmd.Parameters.AddWithValue("@xCodmon", cboMoneda.SelectedValue)
            Dim parambop As SqlClient.SqlParameter = _
               cmd.Parameters.AddWithValue("@xbodega", CboDestino.SelectedValue)
            Dim estadof As SqlClient.SqlParameter = _
             cmd.Parameters.AddWithValue("@estado", estado)
            Dim paramtipdoc As SqlClient.SqlParameter = _
             cmd.Parameters.AddWithValue("@tipdoc", tiposal)
            Dim paramnum As SqlClient.SqlParameter = _
            cmd.Parameters.AddWithValue("@num", CDbl(Txtnum.Text))
            Dim userclient As SqlClient.SqlParameter = _
           cmd.Parameters.AddWithValue("@rutusuario", rutusuario)
            Dim ident As SqlClient.SqlParameter = _
           cmd.Parameters.AddWithValue("@digv", digusuario)

            ' @id is declared as an Int output, and its value is read back as text once the
            ' procedure finishes.
            Dim param3 As SqlClient.SqlParameter = _
              cmd.Parameters.Add("@id", SqlDbType.Int)
            param3.Direction = ParameterDirection.Output
            param3.Size = 9
            Dim param2 As SqlClient.SqlParameter = _
               cmd.Parameters.AddWithValue("@msg", "")
            param2.Direction = ParameterDirection.Output
            param2.Size = 200
            cmd.Connection = Cn
            cmd.ExecuteScalar()
            Txtnum.Text = cmd.Parameters("@id").Value.ToString
            MessageBox.Show(cmd.Parameters("@msg").Value.ToString, _
                      "Registro Creado", MessageBoxButtons.OK, _
                      MessageBoxIcon.Information)
            TabPage2.Enabled = True
            paginas.SelectedIndex = 1



        Catch ex As Exception
            MsgBox("Error de Aplicación : " + ex.Message, vbInformation, "Sistema SVE")
        End Try

    End Sub
    ''' <summary>
    ''' Adds a produced product line to the current report through SpIng_detInforme, using Txtnum,
    ''' the product code, the quantity and the description found by TxtCodigo_LostFocus. On success
    ''' the entry boxes are reset for the next line. Muestradetalle runs outside the Try, so the
    ''' grid is reloaded whether or not the insert worked.
    ''' </summary>
    Private Sub Btodetalle_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btodetalle.Click

        Try
            Dim Cn As SqlClient.SqlConnection = getConnection()
            Dim cmd As New SqlClient.SqlCommand("SpIng_detInforme", Cn)
            cmd.CommandType = CommandType.StoredProcedure

            Dim param2 As SqlClient.SqlParameter = _
                cmd.Parameters.AddWithValue("@numint", Txtnum.Text)
            Dim param3 As SqlClient.SqlParameter = _
                cmd.Parameters.AddWithValue("@idproducto", TxtCodigo.Text)
            Dim param4 As SqlClient.SqlParameter = _
                cmd.Parameters.AddWithValue("@cantidad", txtcantidad.Text)
            Dim param5 As SqlClient.SqlParameter = _
                cmd.Parameters.AddWithValue("@descrip", descripcion)
            Dim param1 As SqlClient.SqlParameter = _
              cmd.Parameters.AddWithValue("@msg", "")
            param1.Direction = ParameterDirection.Output
            param1.Size = 200
            cmd.Connection = Cn
            cmd.ExecuteScalar()
            MessageBox.Show(cmd.Parameters("@msg").Value.ToString, _
                       "Registro Creado", MessageBoxButtons.OK, _
                       MessageBoxIcon.Information)
            TxtCodigo.Text = ""
            Txtdescrear.Text = ""

            txtcantidad.Text = 0
            TxtCodigo.Focus()
        Catch ex As Exception
            MsgBox("Error de Aplicación : " + ex.Message, vbInformation, "Sistema SVE")
        End Try
        Muestradetalle()
    End Sub
    ''' <summary>
    ''' Reloads the detail grid for the report number in Txtnum. The grid's first column must hold
    ''' the line item, because the click handlers read mitem from column 0. Finding any rows enables
    ''' the detail tab, so reopening a saved report with lines unlocks it even though
    ''' Btograbar_Click was not used.
    ''' </summary>
    Sub Muestradetalle()
        Dim dt4 As New DataTable
        Dim Cn As SqlClient.SqlConnection = getConnection()
        Dim cmd As New SqlClient.SqlCommand("SpDetalleInforme", Cn)
        cmd.CommandType = CommandType.StoredProcedure
        cmd.Parameters.Add("numint", SqlDbType.Int)
        ' The text is converted to Int when the command runs, so Txtnum must hold a whole number.
        ' The validating handler turns blank into 0 for that reason.
        cmd.Parameters("numint").Value = Txtnum.Text
        cmd.Connection = Cn
        dt4.TableName = "Det_informe"
        dt4.Load(cmd.ExecuteReader)
        Cn.Close()
        If dt4.Rows.Count > 0 Then
            TabPage2.Enabled = True


        End If
        Datadetalle.DataSource = dt4
    End Sub
    ''' <summary>
    ''' Copies the saved header (date, destination, signer, currency) of the report in Txtnum back
    ''' into the form's controls. When no header matches, the controls keep their current values.
    ''' </summary>
    Sub Cargacabecera()
        Dim dt4 As New DataTable
        Dim Cn As SqlClient.SqlConnection = getConnection()
        Dim cmd As New SqlClient.SqlCommand("SpCabe_Informe", Cn)
        cmd.CommandType = CommandType.StoredProcedure
        cmd.Parameters.Add("numint", SqlDbType.Int)
        cmd.Parameters("numint").Value = Txtnum.Text
        cmd.Connection = Cn
        Dim dr As SqlClient.SqlDataReader = cmd.ExecuteReader
        If dr.Read Then
            Datedoc.Value = dr!fecha
            CboDestino.SelectedValue = dr!idbodega
            CboFirma.SelectedValue = dr!idfirma
            cboMoneda.SelectedValue = dr!idmoneda
        End If

        dr.Close()
        Cn.Close()
    End Sub

    ''' <summary>
    ''' Reloads the input grid for the selected line (Txtnum plus mitem), then shows per-unit totals
    ''' from BuscaCifItem. Each row divides acif and itotal by cantidad; for example acif 100,
    ''' itotal 1000 and cantidad 8 show 12.5 and 125. With several rows, the last row's values
    ''' remain on screen.
    ''' </summary>
    Sub MuestraInsumos()
        Dim dt As New DataTable
        Dim Cn As SqlClient.SqlConnection = getConnection()
        Dim cmd As New SqlClient.SqlCommand("SpDetalleInsumosInforme", Cn)
        cmd.CommandType = CommandType.StoredProcedure
        cmd.Parameters.Add("@numint", SqlDbType.Int)
        cmd.Parameters("@numint").Value = Txtnum.Text
        cmd.Parameters.Add("@item", SqlDbType.Int)
        cmd.Parameters("@item").Value = mitem
        cmd.Connection = Cn
        dt.TableName = "Det_insumos"
        dt.Load(cmd.ExecuteReader)
        Cn.Close()
        DataInsumos.DataSource = dt
        Dim dt1 As New DataTable
        dt1 = Buscadatos.BuscaCifItem(Txtnum.Text, mitem)
        'Total Cif  Unitario y Pesos
        For Each fila In dt1.Rows
            Txtcifcreado.Text = Math.Round(fila("acif") / fila("cantidad"), 4)
            TxtIngresoCreado.Text = Math.Round(fila("itotal") / fila("cantidad"), 2)
        Next
    End Sub
    ''' <summary>
    ''' Loading the header before the detail means that leaving the number box, for example after
    ''' Btobuscar_Click fills it, brings up a whole saved report.
    ''' </summary>
    Private Sub Txtnum_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txtnum.LostFocus
        Try
            Cargacabecera()

            Muestradetalle()
        Catch ex As Exception
            MsgBox("Error de Aplicación : " + ex.Message, vbInformation, "Sistema SVE")
        End Try

    End Sub


    ''' <summary>
    ''' Adds an input consumption to the selected product line through SpIng_Insumos. It uses the
    ''' lot, warehouse, unit CIF and unit value filled by TxtCodigoInsumo_LostFocus together with
    ''' the quantity. After success the input fields are cleared, and the input grid reloads in
    ''' every case because the reload sits outside the Try.
    ''' </summary>
    Private Sub BtoAgregar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtoAgregar.Click
        Try
            Dim Cn As SqlClient.SqlConnection = getConnection()
            Dim cmd As New SqlClient.SqlCommand("SpIng_Insumos", Cn)
            cmd.CommandType = CommandType.StoredProcedure
            ' The text is compared numerically, so "0" and the formatted "0.00" both stop the
            ' insert before any parameters are built.
            If txtcant.Text = 0 Then
                MsgBox("Valor Cantidad no puede ser 0, Verifique", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "Error de Ingreso")
                txtcant.Focus()
                Cn.Close()
                Exit Sub
            End If
            Dim param1 As SqlClient.SqlParameter = _
               cmd.Parameters.AddWithValue("@numint", Txtnum.Text)
            Dim param2 As SqlClient.SqlParameter = _
               cmd.Parameters.AddWithValue("@item", mitem)
            Dim param3 As SqlClient.SqlParameter = _
            cmd.Parameters.AddWithValue("@cantidad", CDbl(txtcant.Text))


            Dim param4 As SqlClient.SqlParameter = _
           cmd.Parameters.AddWithValue("@codprod", TxtCodigoInsumo.Text)

            Dim param5 As SqlClient.SqlParameter = _
            cmd.Parameters.AddWithValue("@cifuni", CDbl(txtcif.Text))

            Dim param6 As SqlClient.SqlParameter = _
           cmd.Parameters.AddWithValue("@inguni", CDbl(Txting.Text))

            Dim param7 As SqlClient.SqlParameter = _
          cmd.Parameters.AddWithValue("@tipdoc", tipodoc)

            Dim param8 As SqlClient.SqlParameter = _
         cmd.Parameters.AddWithValue("@zeta", txtzeta.Text)

            Dim param9 As SqlClient.SqlParameter = _
            cmd.Parameters.AddWithValue("@bodega", mbode)

            Dim param10 As SqlClient.SqlParameter = _
         cmd.Parameters.AddWithValue("@fecha", Datedoc.Value)

            ' The price is always sent as 0 from this form.
            Dim param11 As SqlClient.SqlParameter = _
           cmd.Parameters.AddWithValue("@precio", CDbl("0"))

            Dim param12 As SqlClient.SqlParameter = _
         cmd.Parameters.AddWithValue("@msg", "")
            param12.Direction = ParameterDirection.Output
            param12.Size = 200
            cmd.Connection = Cn
            cmd.ExecuteScalar()
            Cn.Close()
            MessageBox.Show(cmd.Parameters("@msg").Value.ToString, _
                       "Registro Ingrezado", MessageBoxButtons.OK, _
                       MessageBoxIcon.Information)
            limpiar()
        Catch ex As Exception
            MsgBox("Error de Aplicación : " + ex.Message, vbInformation, "Sistema SVE")
        End Try

        MuestraInsumos()


    End Sub
    ''' <summary>
    ''' Resets the input entry fields to blank or 0 and returns focus to the input code.
    ''' txtcantidad, the produced-quantity box, is reset here as well.
    ''' </summary>
    Sub limpiar()
        TxtCodigoInsumo.Text = ""
        txtcantidad.Text = 0
        txtcif.Text = 0
        txtzeta.Text = ""
        Txting.Text = 0
        txtcant.Text = 0
        TxtDescripcion.Text = ""
        TxtCodigoInsumo.Focus()
    End Sub

    ''' <summary>
    ''' Selects a product line. Column 0 of the current row becomes mitem, the line's inputs are
    ''' reloaded, and the line delete button is enabled.
    ''' </summary>
    Private Sub Datadetalle_CellClick(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs) Handles Datadetalle.CellClick
        Dim rowindex As Integer = 0
        rowindex = Datadetalle.CurrentCellAddress.Y

        mitem = CInt(Datadetalle(0, rowindex).Value)

        MuestraInsumos()
        Bto_Eregistro.Enabled = True
    End Sub

    ''' <summary>
    ''' Same selection as a cell click, but it does not reload the inputs grid.
    ''' </summary>
    Private Sub Datadetalle_CellContentClick(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs) Handles Datadetalle.CellContentClick
        Dim rowindex As Integer = 0
        rowindex = Datadetalle.CurrentCellAddress.Y

        mitem = CInt(Datadetalle(0, rowindex).Value)
        Bto_Eregistro.Enabled = True
    End Sub

    ''' <summary>
    ''' A double click records the line in mitem and shows the Pcarga panel, which Btocierra_Click
    ''' hides again.
    ''' </summary>
    Private Sub Datadetalle_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Datadetalle.DoubleClick
        Dim rowindex As Integer = 0
        rowindex = Datadetalle.CurrentCellAddress.Y

        'Asigna Valores a Variable
        mitem = CInt(Datadetalle(0, rowindex).Value)
        Pcarga.Visible = True


    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Close()

    End Sub


    Private Sub Btocierra_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btocierra.Click

        Pcarga.Visible = False
    End Sub

    Private Sub btosalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btosalir.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Records the clicked input row: column 0 goes to midinsumos and column 1 to mitem_insumos.
    ''' Both are needed by Bto_Einsumos_Click, which is enabled here.
    ''' </summary>
    Private Sub DataInsumos_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataInsumos.Click
        Dim rowindex As Integer = 0
        rowindex = DataInsumos.CurrentCellAddress.Y

        'Asigna Valores a Variable
        midinsumos = CInt(DataInsumos(0, rowindex).Value)
        mitem_insumos = CInt(DataInsumos(1, rowindex).Value)

        Bto_Einsumos.Enabled = True
    End Sub

    Private Sub Bto_Einsumos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bto_Einsumos.Click
        Dim result As MsgBoxResult = MsgBox("Elimina Registro", MsgBoxStyle.Exclamation + MsgBoxStyle.OkCancel)
        If result = MsgBoxResult.Ok Then
            Try
                Dim Cn As SqlClient.SqlConnection = getConnection()
                Dim cmd As New SqlClient.SqlCommand("SpEli_Insumos", Cn)
                cmd.CommandType = CommandType.StoredProcedure
                Dim param1 As SqlClient.SqlParameter = _
                  cmd.Parameters.AddWithValue("@idinsumo", midinsumos)
                Dim param2 As SqlClient.SqlParameter = _
                 cmd.Parameters.AddWithValue("@item", mitem_insumos)

                Dim param4 As SqlClient.SqlParameter = _
               cmd.Parameters.AddWithValue("@tipo", tipodoc)


                Dim param3 As SqlClient.SqlParameter = _
                    cmd.Parameters.AddWithValue("@msg", "")
                param3.Direction = ParameterDirection.Output
                param3.Size = 200
                cmd.Connection = Cn
                cmd.ExecuteScalar()
                MessageBox.Show(cmd.Parameters("@msg").Value.ToString, _
                          "Registro Eliminado", MessageBoxButtons.OK, _
                          MessageBoxIcon.Information)
                Bto_Einsumos.Enabled = False
            Catch ex As Exception
                MsgBox("Error de Aplicación : " + ex.Message, vbInformation, "Sistema SVE")
            End Try
            MuestraInsumos()
        Else
            MsgBox("Acción Cancelada", MsgBoxStyle.Critical)
            Bto_Einsumos.Enabled = False
        End If
    End Sub

    Private Sub BtoVisar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtoVisar.Click
        Try
            Dim XML As New CrearDocumentoXML
            Dim visading As New Cl_EnviarVisar
            With XML
                .CrearXML(tiposal, Txtnum.Text)
            End With
            With visading
                .EnviarDocumento(Txtnum.Text, tiposal, 0)
            End With
        Catch ex As Exception
            MsgBox("Error de Aplicación : " + ex.Message, vbInformation, "Error")
        End Try
    End Sub
    ''' <summary>
    ''' Allows only digits and a single decimal point in the quantity box. Splitting the text on "."
    ''' gives the number of points already typed: "12" splits into 1 part, so n = 0 and a point is
    ''' allowed; "12.5" splits into 2 parts, so n = 1 and another point is blocked. Backspace
    ''' (Chr(8)) is always let through, even after the block above.
    ''' </summary>
    Private Sub txtcant_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtcant.KeyPress
        Dim cdp As String = txtcant.Text
        Dim i As Integer
        Dim n As Byte
        Dim st() As String = cdp.Split(".")
        n = 0
        For i = 0 To st.Length - 1
            n = n + 1
        Next
        n = n - 1
        If (Not Char.IsDigit(e.KeyChar) And Not e.KeyChar = "." Or (e.KeyChar = "." And n <> 0)) Then
            e.Handled = True
        End If
        If e.KeyChar = Chr(8) Then
            e.Handled = False
        End If
    End Sub

    ''' <summary>
    ''' Reformats the quantity with thousands separators and two decimals, so 1234.5 becomes
    ''' "1,234.50". BtoAgregar_Click later reads this text back with CDbl.
    ''' </summary>
    Private Sub txtcant_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtcant.LostFocus
        If txtcant.Text <> "" Then
            txtcant.Text = Format(CDbl(txtcant.Text), "###,###,##0.00")
        End If
    End Sub

    Private Sub txtcant_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtcant.TextChanged


    End Sub

    ''' <summary>
    ''' After OK, deletes the selected product line (mitem) of the current report through
    ''' SpEli_ProductoInforme, then reloads the detail grid. The input delete button is disabled on
    ''' both paths.
    ''' </summary>
    Private Sub Bto_Eregistro_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bto_Eregistro.Click
        Dim result As MsgBoxResult = MsgBox("Elimina Registro", MsgBoxStyle.Exclamation + MsgBoxStyle.OkCancel)
        If result = MsgBoxResult.Ok Then
            Dim Cn As SqlClient.SqlConnection = getConnection()
            Dim cmd As New SqlClient.SqlCommand("SpEli_ProductoInforme", Cn)
            cmd.CommandType = CommandType.StoredProcedure
            Try
                Dim param1 As SqlClient.SqlParameter = _
             cmd.Parameters.AddWithValue("@idinforme", Txtnum.Text)
                Dim param2 As SqlClient.SqlParameter = _
                 cmd.Parameters.AddWithValue("@item", mitem)

                Dim params As SqlClient.SqlParameter = _
               cmd.Parameters.AddWithValue("@tipo", tipodoc)

                Dim param3 As SqlClient.SqlParameter = _
                    cmd.Parameters.AddWithValue("@msg", "")
                param3.Direction = ParameterDirection.Output
                param3.Size = 200
                cmd.Connection = Cn
                cmd.ExecuteScalar()
                MessageBox.Show(cmd.Parameters("@msg").Value.ToString, _
                          "Registro Eliminado", MessageBoxButtons.OK, _
                          MessageBoxIcon.Information)
                Bto_Einsumos.Enabled = False
            Catch ex As Exception
                MsgBox("Error de Aplicación : " + ex.Message, vbInformation, "Sistema SVE")
            End Try
            Muestradetalle()
        Else
            MsgBox("Acción Cancelada", MsgBoxStyle.Critical)
            Bto_Einsumos.Enabled = False
        End If


    End Sub

    ''' <summary>
    ''' After OK, deletes the whole report in Txtnum through SpEli_InformeProd, then reloads both
    ''' grids for the same number. The grids come back empty unless the procedure kept some rows.
    ''' </summary>
    Private Sub Btoeliminar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btoeliminar.Click
        Dim result As MsgBoxResult = MsgBox("Elimina Registro", MsgBoxStyle.Exclamation + MsgBoxStyle.OkCancel)
        If result = MsgBoxResult.Ok Then
            Dim Cn As SqlClient.SqlConnection = getConnection()
            Dim cmd As New SqlClient.SqlCommand("SpEli_InformeProd", Cn)
            cmd.CommandType = CommandType.StoredProcedure
            Try
                Dim param2 As SqlClient.SqlParameter = _
                  cmd.Parameters.AddWithValue("@idinforme", Txtnum.Text)


                Dim param3 As SqlClient.SqlParameter = _
                    cmd.Parameters.AddWithValue("@msg", "")
                param3.Direction = ParameterDirection.Output
                param3.Size = 200
                cmd.Connection = Cn
                cmd.ExecuteScalar()
                MessageBox.Show(cmd.Parameters("@msg").Value.ToString, _
                          "Registro Eliminado", MessageBoxButtons.OK, _
                          MessageBoxIcon.Information)
                Bto_Einsumos.Enabled = False
            Catch ex As Exception
                MsgBox("Error de Aplicación : " + ex.Message, vbInformation, "Sistema SVE")
            End Try
            Muestradetalle()
            MuestraInsumos()
        Else
            MsgBox("Acción Cancelada", MsgBoxStyle.Critical)
            Bto_Einsumos.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' A blank number becomes 0, so the Int conversion in Cargacabecera and Muestradetalle has a
    ''' value to work with.
    ''' </summary>
    Private Sub Txtnum_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Txtnum.Validating
        If Txtnum.Text = Nothing Then
            Txtnum.Text = 0
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim m As New frmBuscar_productos
        m.ShowDialog()
        m.Dispose()
        TxtCodigo.Text = codproducto
        TxtCodigo.Focus()

    End Sub

    Private Sub txtcantidad_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtcantidad.Validating
        If txtcantidad.Text = Nothing Then
            txtcantidad.Text = 0
        End If
    End Sub

    ''' <summary>
    ''' Rejects an empty or zero quantity and then checks it against mcansalida, the available
    ''' balance. For example, a balance of 5 with 6 typed shows the insufficient-balance message,
    ''' resets the quantity to 0 and sends focus back to the input code.
    ''' </summary>
    Private Sub txtcant_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtcant.Validating
        If txtcant.Text = "" OrElse CDbl(txtcant.Text) = 0 Then
            MsgBox("Debe Ingresar Valor mayor que 0", MsgBoxStyle.Exclamation)
            txtcant.Text = 0
            TxtCodigoInsumo.Focus()
        End If
        If (Convert.ToDouble(mcansalida) < Val(txtcant.Text)) Then
            MsgBox("Zeta tiene Saldo Insuficiente", MsgBoxStyle.Exclamation)
            txtcant.Text = 0
            TxtCodigoInsumo.Focus()
        End If

    End Sub
    ''' <summary>
    ''' Opens the product search and puts the chosen codproducto into the produced-product box.
    ''' Leaving that box afterwards runs TxtCodigo_LostFocus.
    ''' </summary>
    Private Sub Button1_Click_2(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim m As New frmBuscar_productos
        m.ShowDialog()
        m.Dispose()
        TxtCodigo.Text = codproducto
        TxtCodigo.Focus()
    End Sub


    ''' <summary>
    ''' InitializeComponent creates the designer controls and must run before any handler here
    ''' touches them.
    ''' </summary>
    Public Sub New()
        ' Llamada necesaria para el Diseñador de Windows Forms
        InitializeComponent()

        ' Agregue cualquier inicialización después de la llamada a InitializeComponent().

    End Sub

    ''' <summary>
    ''' Builds the outgoing XML for the current report, signs it through Buscar_Firma and then sends
    ''' it with flag 1. The steps stay in this order because signing and sending work on the
    ''' document CrearXML has just produced. Any failure stops the sequence at that step and shows
    ''' the error.
    ''' </summary>
    Private Sub Btofirmar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btofirmar.Click
        Try
            Dim XML As New CrearDocumentoXML
            Dim visading As New Cl_EnviarVisar
            Dim firm As New FirmarXML
            With XML
                .CrearXML(tiposal, Txtnum.Text)
            End With
            'Firma el Documento de Salida
            With firm
                .Buscar_Firma(Txtnum.Text)
            End With
            With visading
                .EnviarDocumento(Txtnum.Text, tiposal, 1)
            End With
            MsgBox("Documento Enviado : ", MsgBoxStyle.Information, "Renvalio")

        Catch ex As Exception
            MsgBox("Error de Aplicación : " + ex.Message, vbInformation, "Error")
        End Try

    End Sub

    Private Sub TxtCodigo_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TxtCodigo.TextChanged

    End Sub

    ''' <summary>
    ''' Lets the user pick a report from frmZetasaVisar and places mnumint in the number box. The
    ''' report itself loads when focus later leaves Txtnum.
    ''' </summary>
    Private Sub Btobuscar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btobuscar.Click
        Dim form = New frmZetasaVisar
        form.ShowDialog()
        form.Dispose()
        Txtnum.Text = mnumint
        Txtnum.Focus()
    End Sub

    ''' <summary>
    ''' Sends the current report to be signed with flag 3, then resets the shared envio value to 0.
    ''' On failure, envio keeps its previous value.
    ''' </summary>
    Private Sub btoSolfirmar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btoSolfirmar.Click
        Try
            Dim visading As New Cl_EnviarVisar
            With visading
                .Enviar_A_Firmar(Txtnum.Text, tiposal, 3)
            End With
            envio = 0
        Catch ex As Exception
            MsgBox("Error de Aplicación : " + ex.Message, vbInformation, "Error")
        End Try
    End Sub

    ''' <summary>
    ''' Prints the report using the customs dollar loaded at startup. Nothing in this form enables
    ''' the button again afterwards, so each opening of the form allows one print.
    ''' </summary>
    Private Sub btoimprimir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btoimprimir.Click
        Dim imp As New ClImprimir
        With imp
            .ImprimirDoc(Txtnum.Text, tiposal, mdolar_aduana, 2)
        End With
        btoimprimir.Enabled = False
    End Sub


End Class
End Namespace
