' This form lets a user look up a product code's stock in a chosen warehouse and browse a
' filterable product listing for a location. On load it fills every combo box from stored
' procedures and binds the listing through the shared DataView dvw. Leaving Txtcodigo runs the
' main lookup: balances grid, balance total, pending rows, kardex rows, then product details, each
' through its own connection from getConnection. The kardex rows also collect in itemListaprint,
' which Button1_Click prints, while clicks on the balances grid set mzeta and mcansalida for the
' zeta movement report.
Imports System.Data.SqlClient

Namespace Renvalio
Public Class frmConsultaSaldos
    ''' <summary>
    ''' Built by cargarDatos from the listing for Cboubicaciones and narrowed by
    ''' txtBuscar_TextChanged; it must exist before the user types in Txtbuscar.
    ''' </summary>
    Dim dvw As DataView
    Private partidaglobal As String
    Private Sub frmConsultaSaldos_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' Sets the es-ES culture with user overrides for this thread, so bound dates and numbers
        ' use Spanish formatting, for example a comma as the decimal separator.
        Threading.Thread.CurrentThread.CurrentCulture = New System.Globalization.CultureInfo("es-ES", True)
        ' One connection serves every load query below and is closed only at the end of this
        ' handler.
        Dim conx As SqlConnection = getConnection()
        Dim recintos As New DataTable()
        ' "modulos" with @xbusq = 1 returns the locations, with columns descrip and bodega.
        Dim comando0 As New SqlCommand("modulos", conx)
        comando0.Parameters.Add("@xbusq", SqlDbType.Int)
        comando0.Parameters("@xbusq").Value = 1
        comando0.Connection = conx
        comando0.CommandType = CommandType.StoredProcedure
        recintos.TableName = "recintos"
        recintos.Load(comando0.ExecuteReader())
        ' CboDestino's bodega value is the warehouse parameter for every product lookup in the
        ' form.
        With CboDestino
            .DataSource = recintos
            .DisplayMember = "descrip"
            .ValueMember = "bodega"
        End With

        'Ubicaciones
        Dim ubicacion As New DataTable
        Dim comando_bodega1 As New SqlCommand("modulos", conx)
        comando_bodega1.Parameters.Add("@xbusq", SqlDbType.Int)
        comando_bodega1.Parameters("@xbusq").Value = 1
        comando_bodega1.Connection = conx
        comando_bodega1.CommandType = CommandType.StoredProcedure
        ubicacion.TableName = "recintos"
        ubicacion.Load(comando0.ExecuteReader())
        With Cboubicaciones
            .DataSource = ubicacion
            .DisplayMember = "descrip"
            .ValueMember = "bodega"
            ' Preselects bodega 1 before cargarDatos runs below, so the first listing is for that
            ' location.
            .SelectedValue = 1
        End With
        Dim unidades As New DataTable
        Dim marcas As New DataTable
        Dim familias As New DataTable
        Dim unidademision As New DataTable
        Dim categoria As New DataTable
        Dim proveedor As New DataTable


        Dim comando1 As New SqlCommand("unidades", conx)
        Dim comando2 As New SqlCommand("marca", conx)
        Dim comando3 As New SqlCommand("fami", conx)
        Dim comando6 As New SqlCommand("SpSupraFamilias", conx)
        Dim comando4 As New SqlCommand("SpOrimercaderia", conx)
        Dim comando5 As New SqlCommand("SpProveedores", conx)
        comando6.CommandType = CommandType.StoredProcedure
        ' SpSupraFamilias feeds cbomarca, which the product lookup fills from the mark column.
        categoria.TableName = "Medidas"
        categoria.Load(comando6.ExecuteReader())
        With cbomarca
            .DataSource = categoria
            .DisplayMember = "descrip"
            .ValueMember = "codigo"
        End With
        comando1.CommandType = CommandType.StoredProcedure
        unidades.TableName = "Medidas"
        unidades.Load(comando1.ExecuteReader())
        With cbounmedida
            .DataSource = unidades
            .DisplayMember = "descrip"
            .ValueMember = "codigo"
            ' Unit code 10 is only the default until a product lookup sets the unit from its row.
            .SelectedValue = 10
        End With
        'MARCAS
        comando2.CommandType = CommandType.StoredProcedure
        marcas.TableName = "marcas"
        marcas.Load(comando2.ExecuteReader())
        With CboMarcas
            .DataSource = marcas
            .DisplayMember = "descrip"
            .ValueMember = "codigo"
        End With
        'FAMILIAS
        comando3.CommandType = CommandType.StoredProcedure
        familias.TableName = "familias"
        familias.Load(comando3.ExecuteReader())
        With Cbofamilia
            .DataSource = familias
            .DisplayMember = "descrip"
            .ValueMember = "codigo"
        End With
        ' Name search, a contains match on descripcion, is the default search mode.
        Rbnombre.Checked = True
        ' cargarDatos must run first because it builds the dvw that EnlazarDatos binds.
        cargarDatos()
        EnlazarDatos()
        conx.Close()
    End Sub

    Private Sub Txtcodigo_LostFocus(sender As System.Object, e As System.EventArgs) Handles Txtcodigo.LostFocus
        ' Emptied on every lookup, so the printed kardex holds only rows that buscarKardex appends
        ' for the current code.
        itemListaprint.Clear()

        Dim tabla As New DataTable()
        Dim con As SqlConnection = getConnection()
        Dim comando As New SqlCommand("codigo_saldos", con)
        comando.Parameters.Add("@bod", SqlDbType.Char, 16)
        comando.Parameters.Add("@xbodega", SqlDbType.Int)
        comando.Parameters("@bod").Value = Txtcodigo.Text
        ' The balances come from codigo_saldos for the typed code in the CboDestino warehouse.
        comando.Parameters("@xbodega").Value = CboDestino.SelectedValue
        comando.CommandType = CommandType.StoredProcedure
        tabla.TableName = "saldos"
        tabla.Load(comando.ExecuteReader())
        Try
            ' Any binding error is rethrown as an ApplicationException that keeps only the
            ' original message.
            Datasaldos.DataSource = tabla
        Catch ex As Exception
            Throw New ApplicationException(ex.Message.ToString)
        Finally

        End Try
        ' VB treats Nothing as an empty string here, so an empty code still refreshes the balances
        ' grid but skips everything else.
        If Not Txtcodigo.Text = Nothing Then
            ' The Double from verificarsaldos comes back as an Integer, so any fraction is lost
            ' before it is shown.
            txtSaldos.Text = Me.verificarsaldos(Txtcodigo.Text, 1)
            BuscarPendientes()

            buscarKardex()

            Try
                ' Product details use the upper-cased code on the same connection, and only the
                ' first returned row is read.
                Dim comand As New SqlCommand("productos1", con)
                comand.CommandType = CommandType.StoredProcedure
                comand.Parameters.Add("@xbusq", SqlDbType.Char, 16)
                comand.Parameters("@xbusq").Value = Txtcodigo.Text.ToUpper
                Dim dr As SqlDataReader
                dr = comand.ExecuteReader
                If dr.Read Then
                    Txtdescripcion.Text = dr("descrip").ToString.Trim
                    Cbofamilia.SelectedValue = dr("codfam") 'Familia
                    cbounmedida.SelectedValue = dr("umed") 'Unidad de Medida
                    cbomarca.SelectedValue = dr("mark") 'Categoria
                    CboMarcas.SelectedValue = dr("codmar") 'Marca
                    txtmodelo.Text = dr("codmod") 'MODELO:
                    ' These three rich-text fields may be NULL in the row and are shown empty in
                    ' that case.
                    If IsDBNull(dr("rcaracteristica")) Then
                        RTxtcaracteristicas.Text = ""
                    Else
                        RTxtcaracteristicas.Text = dr("rcaracteristica")
                    End If
                    If IsDBNull(dr("rdescripcion")) Then
                        RtxtDescripcion.Text = ""
                    Else
                        RtxtDescripcion.Text = dr("rdescripcion")
                    End If
                    If IsDBNull(dr("rtecnicas")) Then
                        RTxtEspecificaciones.Text = ""
                    Else
                        RTxtEspecificaciones.Text = dr("rtecnicas")
                    End If
                    PictureBox1.Image = funciones.ObtenerBitmapdeBDD(Txtcodigo.Text)
                End If
                con.Close()
            Catch ex As Exception
                ' Errors in the detail lookup are only reported, so the grids already filled above
                ' keep their data.
                MsgBox("Error de Aplicación : " & ex.Message, MsgBoxStyle.Information, "Zona Franca")
            End Try

        End If
        ' Also closes the connection on the empty-code path, which never reaches the close inside
        ' the Try.
        con.Close()
    End Sub
    ''' <summary>
    ''' Filled only by buscarKardex and read only by Button1_Click.
    ''' </summary>
    Private itemListaprint As New List(Of Clkardex)
    Sub buscarKardex()
        Dim xdestino As Integer = funciones.FtipoBodega(Me.CboDestino.SelectedValue)
        Dim xconsult As String
        ' A value of 1 for the selected warehouse selects SpKardexCodigo, and any other value
        ' selects SpKardexCodigo1; both take the same two parameters.
        If xdestino = 1 Then xconsult = "SpKardexCodigo" Else xconsult = "SpKardexCodigo1"
        Dim lista As New List(Of Clkardex)
        Dim con As SqlConnection = getConnection()
        Dim cmd As New SqlCommand(xconsult, con)
        cmd.Parameters.Add("@codigo", SqlDbType.VarChar, 16)
        cmd.Parameters.Add("@bodega", SqlDbType.Int)
        cmd.Parameters("@codigo").Value = Me.Txtcodigo.Text.ToUpper
        cmd.Parameters("@bodega").Value = Me.CboDestino.SelectedValue
        cmd.CommandType = CommandType.StoredProcedure
        Dim dr As SqlDataReader
        Try
        dr = cmd.ExecuteReader()
        If dr.HasRows Then

            Dim kardex As Clkardex
            While dr.Read
                kardex = New Clkardex
                ' Columns are read by ordinal, so the procedure must return these eleven columns
                ' in this order. A NULL in any of them makes its Get call throw, and the exception
                ' leaves after Finally closes the connection.
                kardex.Fecha = dr.GetDateTime(0)
                kardex.Tipo = dr.GetString(1)
                kardex.Folio = dr.GetInt32(2)
                kardex.Item = dr.GetDecimal(3)
                kardex.Documento = dr.GetString(4)
                kardex.descrip = dr.GetString(5)
                kardex.Costo = dr.GetDecimal(6)
                kardex.Codigo = dr.GetString(7)
                kardex.Cantidad = dr.GetDecimal(8)
                kardex.Saldo = dr.GetDecimal(9)
                kardex.StockDisponible = dr.GetDecimal(10)
                ' The same object goes into both lists, so the grid and the print list share
                ' instances.
                lista.Add(kardex)
                itemListaprint.Add(kardex)
            End While
        End If
        ' Bound even when no rows return, so an empty list clears the previous code's kardex.
        Me.BindingDetalle.DataSource = lista
        Finally
        con.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Fills DataPendientes with only the rows whose estado is PENDIENTE for the typed code, which
    ''' is not upper-cased here.
    ''' </summary>
    Sub BuscarPendientes()
        Dim tabla As New DataTable()
        Dim con As SqlConnection = getConnection()
        Dim comando As New SqlCommand("SpCodigosPendientes", con)
        comando.Parameters.Add("@codigo", SqlDbType.Char, 16)
        comando.Parameters.Add("@estado", SqlDbType.VarChar, 20)
        comando.Parameters("@codigo").Value = Txtcodigo.Text
        comando.Parameters("@estado").Value = "PENDIENTE"
        comando.CommandType = CommandType.StoredProcedure
        tabla.TableName = "pendientes"
        tabla.Load(comando.ExecuteReader())
        ' The DataTable already holds the rows, so the connection closes before binding.
        con.Close()
        Try
            Me.DataPendientes.DataSource = tabla
        Catch ex As Exception
            Throw New ApplicationException(ex.Message.ToString)
        Finally

        End Try
    End Sub
    Private Sub btobuscaprod_Click(sender As System.Object, e As System.EventArgs) Handles btobuscaprod.Click
        Dim frm As New frmBuscar_productos
        frm.ShowDialog()
        frm.Dispose()
        ' codproducto is read after the modal dialog closes, then cleared so a later search starts
        ' empty.
        Txtcodigo.Text = codproducto
        ' With focus in Txtcodigo, the next focus change raises Txtcodigo_LostFocus and runs the
        ' lookup for the chosen code.
        Txtcodigo.Focus()
        codproducto = ""
        moverEnfoque()
    End Sub

    Private Sub btosalir_Click(sender As System.Object, e As System.EventArgs) Handles btosalir.Click
        Me.Close()
    End Sub

    Private Sub Datasaldos_CellClick(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Datasaldos.CellClick
        Dim fila As Integer = e.RowIndex
        ' Header clicks arrive with row index -1 and are ignored.
        If fila <> -1 Then
            ' mzeta holds the selected row's zeta for BtoImprimir_Click; mcansalida holds its
            ' saldofis.
            mzeta = Me.Datasaldos.Rows(fila).Cells("zeta").Value
            mcansalida = Me.Datasaldos.Rows(fila).Cells("saldofis").Value
        End If
    End Sub

    ''' <summary>
    ''' A double-click both selects the row and opens the movement report for that zeta in the
    ''' CboDestino warehouse.
    ''' </summary>
    Private Sub Datasaldos_CellDoubleClick(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Datasaldos.CellDoubleClick
        Dim fila As Integer = e.RowIndex
        If fila <> -1 Then
            Try
                mzeta = Me.Datasaldos.Rows(fila).Cells("zeta").Value
                mcansalida = Me.Datasaldos.Rows(fila).Cells("saldofis").Value
                Dim con As SqlConnection = getConnection()
                Dim comando As New SqlCommand("SPGeneraConsultaMovimientosInventario", con)
                comando.Parameters.Add("@CodigoGarsaroID", SqlDbType.Char, 17)
                comando.Parameters.Add("@bodega", SqlDbType.Int)
                comando.Parameters("@CodigoGarsaroID").Value = mzeta
                comando.Parameters("@bodega").Value = Me.CboDestino.SelectedValue
                comando.CommandType = CommandType.StoredProcedure
                Dim da As New SqlClient.SqlDataAdapter(comando)
                Dim ds As New DataSet
                da.Fill(ds, "SaldosMovimientos")
                con.Close()
                Dim rv As New reportKardex
                rv.SetDataSource(ds)
                ' frmImprimirVista is used through its VB default instance and shown modally, so
                ' this handler waits until the preview closes.
                frmImprimirVista.ReportVista.ReportSource = rv
                frmImprimirVista.ShowDialog()
            Catch ex As Exception
                'TOMA EL MENSAJE DE ERROR Y LO MUESTRA.
                MsgBox("Error de Aplicación : " & ex.Message, MsgBoxStyle.Information, "Sistema SVE")
            End Try
        End If
    End Sub

    Private Sub BtoImprimir_Click(sender As System.Object, e As System.EventArgs)
        ' A zeta has to be picked in the balances grid first; otherwise focus goes back to the
        ' code box.
        If mzeta = Nothing Then
            MsgBox("Debe Selecionar un N° Zeta Valido desde la Lista", MsgBoxStyle.Exclamation, "Error de Selección de Datos")
            Txtcodigo.Focus()
        Else
            Dim con As SqlConnection = getConnection()
            Dim comando As New SqlCommand("SPGeneraConsultaMovimientosInventario", con)
            comando.Parameters.Add("@CodigoGarsaroID", SqlDbType.Char, 17)
            comando.Parameters.Add("@bodega", SqlDbType.Int)
            comando.Parameters("@CodigoGarsaroID").Value = mzeta
            comando.Parameters("@bodega").Value = Me.CboDestino.SelectedValue
            comando.CommandType = CommandType.StoredProcedure
            Dim da As New SqlClient.SqlDataAdapter(comando)
            Dim ds As New DataSet
            da.Fill(ds, "SaldosMovimientos")
            Dim rv As New reportKardex
            rv.SetDataSource(ds)
            ' The formula text is an expression, so the inner single quotes make empresa.JPG a
            ' string literal.
            rv.DataDefinition.FormulaFields("empresa").Text = "'empresa.JPG'"
            frmImprimirVista.ReportVista.ReportSource = rv
            frmImprimirVista.ShowDialog()
        End If
    End Sub

    ''' <summary>
    ''' Returns the Csaldos of the procedure's first row. A NULL Csaldos shows a message and gives
    ''' 0, and no row at all also gives 0 without a message.
    ''' </summary>
    Function verificarsaldos(ByVal xcodigo As String, ByVal tipobodega As Int32) As Integer
        Dim con As SqlConnection = getConnection()
        Dim comando As SqlCommand
        Dim dr As SqlDataReader
        Dim sCsaldos As Double = 0
        Dim conbusq As String = Me.Txtcodigo.Text
        comando = New SqlCommand("Sp_VerificaSaldos1", con)
        comando.CommandType = CommandType.StoredProcedure
        comando.Connection = con
        Dim parametro As SqlParameter
        parametro = comando.Parameters.AddWithValue("@xbusq", conbusq)
        ' The warehouse comes from CboDestino, whatever tipobodega is passed.
        parametro = comando.Parameters.AddWithValue("@tipobodega", Me.CboDestino.SelectedValue)
        comando.CommandType = CommandType.StoredProcedure
        dr = comando.ExecuteReader
        If dr.Read = True Then
            If IsDBNull(dr("Csaldos")) Then
                MsgBox("Producto no registrado")
                sCsaldos = 0
            Else
                sCsaldos = dr("Csaldos")
            End If
        End If
        dr.Close()
        con.Close()
        ' The Double becomes an Integer by rounding to even, so 12.5 gives 12 and 13.5 gives 14.
        verificarsaldos = sCsaldos
    End Function

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Try
            Dim rv As New KardexCodigos
            ' Prints the kardex rows collected by the last lookup, or an empty report if none has
            ' run since load.
            rv.SetDataSource(itemListaprint)
            rv.DataDefinition.FormulaFields("empresa").Text = "'empresa.JPG'"
            ' The report's descripCodigo parameter shows the product description in upper case.
            rv.SetParameterValue("descripCodigo", Txtdescripcion.Text.ToUpper)
            frmImprimirVista.ReportVista.ReportSource = rv
            frmImprimirVista.ShowDialog()
        Catch ex As Exception
            MsgBox("Error de Aplicación : " & ex.Message, MsgBoxStyle.Information, "Sistema SVE")
        End Try
    End Sub

#Region " Buqueda Partidas "
    ''' <summary>
    ''' A new DataSet and DefaultView replace dvw on each call, so any RowFilter already applied is
    ''' dropped.
    ''' </summary>
    Private Sub cargarDatos()
        Dim conx As SqlConnection = getConnection()
        Dim comando As New SqlCommand("SpListadetallecodigo", conx)
        Dim parametro As SqlParameter
        parametro = comando.Parameters.AddWithValue("@bodega", Me.Cboubicaciones.SelectedValue)
        comando.CommandType = CommandType.StoredProcedure
        Dim da As New SqlClient.SqlDataAdapter(comando)
        Dim ds As New DataSet
        da.Fill(ds, "productos")
        conx.Close()
        dvw = ds.Tables(0).DefaultView

    End Sub
    Private Sub EnlazarDatos()
        Dgvpartidas.DataSource = dvw
    End Sub
    ''' <summary>
    ''' Handles Rbpartida and Rbnombre only, not RdModelo.
    ''' </summary>
    Private Sub Ordenar(sender As Object, e As EventArgs) Handles Rbpartida.CheckedChanged, Rbnombre.CheckedChanged
        ' Clearing the box raises TextChanged; with a filter already active, that resets it to a
        ' match on an empty pattern, so every non-null value shows again.
        Txtbuscar.Text = ""
        Txtbuscar.Focus()
    End Sub
    Private Sub txtBuscar_TextChanged(sender As Object, e As EventArgs) Handles Txtbuscar.TextChanged
        ' The handler runs when there is text or an active filter, so an emptied box still resets
        ' the filter.
        If Txtbuscar.Text <> "" Or dvw.RowFilter <> "" Then
            If RdModelo.Checked = True Then
                ' A lone quote is rejected; the trim applies only to this check, not to the filter
                ' text.
                If Txtbuscar.Text.Trim = "'" Then
                    MsgBox("Caracter no Valido", MsgBoxStyle.Critical, "Dato no Valido")
                    Exit Sub
                End If
                ' Prefix match on modelo. This is a separate If, so a checked Rbpartida or
                ' Rbnombre below overwrites it.
                dvw.RowFilter = "modelo Like '" & EscaparFiltro(Txtbuscar.Text) & "%'"
            End If
            If Rbpartida.Checked = True Then

                If Txtbuscar.Text.Trim = "'" Then
                    MsgBox("Caracter no Valido", MsgBoxStyle.Critical, "Dato no Valido")
                    Exit Sub
                End If
                ' Prefix match: only codes that start with the typed text remain.
                dvw.RowFilter = "codigo Like '" & EscaparFiltro(Txtbuscar.Text) & "%'"
            ElseIf Rbnombre.Checked = True Then
                If Txtbuscar.Text.Trim = "'" Then
                    MsgBox("Caracter no Valido", MsgBoxStyle.Critical, "Dato no Valido")
                    Exit Sub
                End If
                ' Contains match: the text may appear anywhere in descripcion.
                dvw.RowFilter = "descripcion Like '%" & EscaparFiltro(Txtbuscar.Text) & "%'"

            End If
            Dgvpartidas.DataSource = dvw
        End If
    End Sub

    Private Sub Cboubicaciones_LostFocus(sender As Object, e As EventArgs) Handles Cboubicaciones.LostFocus
        ' Reloads the listing for the new location, while Txtbuscar keeps its text even though the
        ' new view is unfiltered.
        cargarDatos()
        EnlazarDatos()
    End Sub
#End Region
End Class
End Namespace
