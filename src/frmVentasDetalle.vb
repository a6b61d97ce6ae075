' Builds a sales-detail report for a date range, saves it as a numbered header with lines, and
' passes it on to XML creation, sending and signing. Load fills the origin, two currency and
' warehouse lists from stored procedures. Buscar counts invoices and receipts in the range and
' collects the lines into itemLista, and Grabar writes a header and then one row per collected
' line under a new number. A saved report is reopened by typing or picking its number, which
' reloads its header and lines into the controls. Visar and Firmar act on the number in Txtfactura
' and then clear the form, so a save or a reload must come first.
Imports System.Data.SqlClient
Namespace Renvalio
Public Class frmVentasDetalle

    ''' <summary>
    ''' Lines gathered by the last Buscar, numbered from 1 in the order the procedure returns them;
    ''' Grabar writes exactly these rows.
    ''' </summary>
    Private itemLista As New List(Of CEnvioDetalle)
    ''' <summary>
    ''' Result of the last date-range check; any value above 0 keeps Buscar disabled.
    ''' </summary>
    Private informes As Integer = 0


    Private Sub frmVentasDetalle_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Both count boxes start at 0 so that Grabar's CDbl on them has a number even before any
        ' search.
        TxtcantBoletas.Text = 0
        TxtCantFacturas.Text = 0
        Dim comando As SqlCommand
        Dim comando2 As SqlCommand
        Dim datos2 As DataTable
        Dim datos As DataTable
        Dim conexion As SqlConnection
        ' ExecuteReader is called without Open, so this relies on getConnection handing back an
        ' open connection; the same connection serves every command in this method.
        conexion = getConnection()
        datos = New DataTable
        datos2 = New DataTable
        Dim datos3 As New DataTable

        comando = New SqlCommand("origen", conexion)
        comando2 = New SqlCommand("moneda", conexion)

        comando.Connection = conexion
        comando.CommandType = CommandType.StoredProcedure

        datos.TableName = "origenes"

        ' DataTable.Load reads the reader to its end and closes it, which is what lets the next
        ' command run on this connection.
        datos.Load(comando.ExecuteReader())
        With cboProcedencias
            .DataSource = datos
            .DisplayMember = "Nombre"

            ' The sigla is what Grabar sends as @Procedencia.
            .ValueMember = "sigla"

        End With

        comando2.Connection = conexion
        comando2.CommandType = CommandType.StoredProcedure

        datos2.TableName = "monedas"

        datos2.Load(comando2.ExecuteReader())
        With CboMoneda
            .DataSource = datos2
            .DisplayMember = "descrip"
            .ValueMember = "codigo"
            ' Preselects the entry whose codigo is 13 as the origin currency.
            .SelectedValue = 13
        End With


        ' The currency procedure runs a second time into its own table, so the sale-currency list
        ' does not share a data source, and with it a selection, with the origin list.
        comando2.Connection = conexion
        comando2.CommandType = CommandType.StoredProcedure
        datos3.TableName = "monedas"

        datos3.Load(comando2.ExecuteReader())
        With Cbomodedaventa
            .DataSource = datos3
            .DisplayMember = "descrip"
            .ValueMember = "codigo"
            ' Preselects the entry whose codigo is 200 as the sale currency.
            .SelectedValue = 200
        End With
        conexion.Close()
        ' Runs after this connection is closed; recintos takes its own.
        recintos()


    End Sub

    ''' <summary>
    ''' Fills the two document counts and the detail lines for the range Pinicial to Pfinal; both
    ''' procedures get the same two dates.
    ''' </summary>
    Private Sub btobuscaprod_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btobuscaprod.Click

        Dim comando As SqlCommand
        Dim comando2 As SqlCommand
        Dim contador As Integer
        Dim conexion As SqlConnection
        conexion = getConnection()
        comando2 = New SqlCommand("SpCantidadDocumentos", conexion)

        Dim datos As DataTable
        datos = New DataTable


        comando2.Parameters.Add("@d", SqlDbType.DateTime)
        comando2.Parameters.Add("@h", SqlDbType.DateTime)

        comando2.Parameters("@d").Value = Pinicial.Value
        comando2.Parameters("@h").Value = Pfinal.Value
        comando2.CommandType = CommandType.StoredProcedure
        datos.TableName = "detallesalida"
        datos.Load(comando2.ExecuteReader())
        TxtCantFacturas.Text = 0
        TxtcantBoletas.Text = 0
        For Each fila In datos.Rows
            ' Only types 1 and 2 are read. If no row comes back for a type, its box stays at
            ' 0.
            If fila("ID_TIPODOC") = 1 Then
                TxtCantFacturas.Text = IIf(fila("ID_TIPODOC") = 1, fila("CantDocumentos"), 0)

            ElseIf fila("ID_TIPODOC") = 2 Then


                TxtcantBoletas.Text = IIf(fila("ID_TIPODOC") = 2, fila("CantDocumentos"), 0)

            End If
        Next


        ' The same connection can be reused because DataTable.Load already closed the first
        ' reader.
        comando = New SqlCommand("SpDetalleEnvio", conexion)
        comando.Parameters.Add("@d", SqlDbType.DateTime)
        comando.Parameters.Add("@h", SqlDbType.DateTime)

        comando.Parameters("@d").Value = Pinicial.Value
        comando.Parameters("@h").Value = Pfinal.Value

        comando.CommandType = CommandType.StoredProcedure
        Dim readerm As SqlDataReader
        readerm = comando.ExecuteReader()
        ' A new list replaces the previous one, so an empty result leaves the grid empty rather
        ' than showing old lines.
        itemLista = New List(Of CEnvioDetalle)
        If readerm.HasRows Then
            contador = 1
            While readerm.Read
                Dim itemdetalle As New CEnvioDetalle
                ' Columns are read by position: 4 warehouse, 0 quantity, 2 zeta and 3 value, with
                ' column 1 not read. GetString and GetDecimal throw on a NULL or on a column of
                ' another type.
                itemdetalle.bodega = readerm.GetString(4)
                itemdetalle.cantidad = readerm.GetDecimal(0)
                itemdetalle.zeta = readerm.GetString(2)
                itemdetalle.valor = readerm.GetDecimal(3)
                ' Item numbers run 1, 2, 3 in read order; Grabar sends them as @Item_detalle.
                itemdetalle.item = contador
                itemLista.Add(itemdetalle)
                contador += 1
            End While
        End If
        CEnvioDetalleBindingSource.DataSource = itemLista
        readerm.Close()
        conexion.Close()
    End Sub

    ''' <summary>
    ''' Resets every control through clearControls and drops the held lines, leaving the form ready
    ''' for a new report.
    ''' </summary>
    Sub limpiar()

        funciones.clearControls(Me)
        ' itemLista is also made anew at the start of each Buscar, so a search replaces the
        ' lines already held.
        itemLista.Clear()
        CEnvioDetalleBindingSource.Clear()

    End Sub

    ''' <summary>
    ''' Sends the number in Txtfactura to signing with the sale type from variables.tiposal and the
    ''' fixed third argument 3.
    ''' </summary>
    Private Sub Btofirmar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btofirmar.Click
        Try
            Dim Oenvio As Cl_EnviarVisar
            Oenvio = New Cl_EnviarVisar
            With Oenvio
                .Enviar_A_Firmar(Txtfactura.Text, variables.tiposal, 3)
            End With

            'deja envio en 0
            variables.envio = 0
            ' Reached only after a successful call; on an exception the form keeps its data so the
            ' action can be repeated.
            limpiar()
        Catch ex As Exception
            MsgBox("Error de Aplicación : " + ex.Message, vbInformation, "Error")
        End Try
    End Sub

    Private Sub Btograbar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btograbar.Click
        ' Both text fields are required; the first empty one gets focus and nothing is saved.
        If Txtglosa.Text = "" Then
            MsgBox("Error de Aplicación : Debe Ingresar Glosa ", vbInformation, "Error")
            Txtglosa.Focus()
        ElseIf Txtinformacion.Text = "" Then
            MsgBox("Error de Aplicación : Debe Ingresar Infofrmación a dicional ", vbInformation, "Error")
            Txtinformacion.Focus()

        Else
            ' The new number is the value from ObtenerNumeroVentasalDetalle plus one, e.g. 41
            ' gives 42. It is shown in Txtfactura before the insert, so it stays there even if the
            ' save fails.
            Txtfactura.Text = funciones.ObtenerNumeroVentasalDetalle() + 1
            Dim estado As String
            estado = "PENDIENTE"
            Dim conexion As SqlConnection
            conexion = getConnection()
            Try
            Dim comando As SqlCommand = New SqlCommand("SpIngCabDetalleVta", conexion)
            comando.CommandType = CommandType.StoredProcedure
            Dim param As SqlParameter
            ' Declared as the procedure's return value; its value is not read afterwards.
            param = comando.Parameters.Add("@@xNumint", SqlDbType.Int)
            param.Direction = ParameterDirection.ReturnValue
            comando.Parameters.Add("@numeroInterno", SqlDbType.Int)
            comando.Parameters.Add("@FechaDoc", SqlDbType.DateTime)
            comando.Parameters.Add("@FechaInicio", SqlDbType.DateTime)
            comando.Parameters.Add("@FechaTermino", SqlDbType.DateTime)
            comando.Parameters.Add("@Glosa", SqlDbType.VarChar, 100)
            comando.Parameters.Add("@InfAdicional", SqlDbType.VarChar, 100)
            comando.Parameters.Add("@Estado", SqlDbType.VarChar, 30)
            comando.Parameters.Add("@tipodoc", SqlDbType.Int)
            comando.Parameters.Add("@MonedaOrigen", SqlDbType.Int)
            comando.Parameters.Add("@MonedaVenta", SqlDbType.Int)
            comando.Parameters.Add("@Procedencia", SqlDbType.VarChar, 10)
            comando.Parameters.Add("@CantidadBoletas", SqlDbType.Int)
            comando.Parameters.Add("@CantidadFacturas", SqlDbType.Int)
            comando.Parameters.Add("@bodega", SqlDbType.Int)

            comando.Parameters("@numeroInterno").Value = CDbl(Txtfactura.Text)
            comando.Parameters("@FechaDoc").Value = DateFactura.Value
            comando.Parameters("@FechaInicio").Value = Pinicial.Value
            comando.Parameters("@FechaTermino").Value = Pfinal.Value

            comando.Parameters("@Glosa").Value = Txtglosa.Text
            comando.Parameters("@InfAdicional").Value = Txtinformacion.Text
            comando.Parameters("@Estado").Value = estado
            comando.Parameters("@tipodoc").Value = variables.tiposal

            comando.Parameters("@MonedaOrigen").Value = CboMoneda.SelectedValue
            comando.Parameters("@MonedaVenta").Value = Cbomodedaventa.SelectedValue
            ' cboProcedencias holds sigla values, which fit the VarChar(10) parameter.
            comando.Parameters("@Procedencia").Value = cboProcedencias.SelectedValue
            comando.Parameters("@CantidadBoletas").Value = CDbl(TxtcantBoletas.Text)
            comando.Parameters("@CantidadFacturas").Value = CDbl(TxtCantFacturas.Text)
            comando.Parameters("@bodega").Value = Cborecintos.SelectedValue

            ' The header goes in first, and each line below is then stored under the same number.
            comando.ExecuteScalar()
            comando.Dispose()
            ' One procedure call per line, each with a fresh command carrying the line's item
            ' number, quantity, zeta, warehouse and value.
            For Each item In itemLista
                Dim comando2 As SqlCommand = New SqlCommand("IngDetalleVtas ", conexion)
                comando2.CommandType = CommandType.StoredProcedure
                Dim param2 As SqlParameter
                param2 = comando2.Parameters.AddWithValue("@NumeroInterno", CDbl(Txtfactura.Text))
                param2 = comando2.Parameters.AddWithValue("@Item_detalle", item.item)
                param2 = comando2.Parameters.AddWithValue("@Cantidad_detalle", item.cantidad)
                param2 = comando2.Parameters.AddWithValue("@Zeta_detalle", item.zeta)
                param2 = comando2.Parameters.AddWithValue("@bodega_detalle", item.bodega)
                param2 = comando2.Parameters.AddWithValue("@Valor_detalle", item.valor)
                comando2.ExecuteScalar()
                comando2.Dispose()

            Next
            Finally
                ' The connection is closed even when an insert throws; the exception is not caught
                ' here, so the button states below are then left as they were.
                conexion.Close()
            End Try
            ' After a save, Grabar is turned off so the same lines cannot be stored again under a
            ' second number, and Visar and Firmar are turned on.
            BtoVisar.Enabled = True
            Btofirmar.Enabled = True
            Btograbar.Enabled = False
        End If

    End Sub


    Sub recintos()


        Dim conexion As SqlConnection
        conexion = getConnection()
        Dim com As SqlCommand
        Dim dts As DataTable

        'Begin Primera ComboBox
        dts = New DataTable

        com = New SqlCommand("modulos", conexion)
        com.Parameters.Add("@xbusq", SqlDbType.Int)
        com.Parameters("@xbusq").Value = 2
        com.Connection = conexion
        com.CommandType = CommandType.StoredProcedure
        dts.TableName = "recintos"
        dts.Load(com.ExecuteReader())
        With Cborecintos
            .DataSource = dts
            .DisplayMember = "descrip"
            .ValueMember = "bodega"
            .SelectedValue = 2
        End With
        conexion.Close()

    End Sub

    ''' <summary>
    ''' Builds the XML for the current number and type, then sends it unless variables.envio is 1
    ''' once CrearXML returns. In that case it reports the number as not found and resets the flag.
    ''' </summary>
    Private Sub BtoVisar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtoVisar.Click
        Try
            Dim vdte As CrearDocumentoXML
            vdte = New CrearDocumentoXML
            Dim Oenvio As Cl_EnviarVisar = New Cl_EnviarVisar

            With vdte
                .CrearXML(variables.tiposal, Txtfactura.Text)
            End With

            If variables.envio <> 1 Then
                With Oenvio
                    .EnviarDocumento(Txtfactura.Text, variables.tiposal, 0)
                End With
            Else
                MsgBox("Accción Cancelada, N° Factura no encontrada", MsgBoxStyle.Exclamation, "Crear XML")
                variables.envio = 0
            End If

            ' The form is cleared in both branches, but not when an exception is caught.
            limpiar()
        Catch ex As Exception
            MsgBox("Error de Aplicación : " + ex.Message, vbInformation, "Error")
        End Try

    End Sub

    Private Sub btosalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btosalir.Click
        Me.Close()
    End Sub


    Private Sub Datadetalle_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Datadetalle.CellClick

    End Sub
    ''' <summary>
    ''' Renumbers the held lines from 1 in list order, e.g. after the second of three lines is
    ''' removed the other two get 1 and 2.
    ''' </summary>
    Sub actualizaritemes()
        Dim contador As Integer = 1
        For Each item In itemLista
            item.item = contador
            contador += 1
        Next
    End Sub

    ''' <summary>
    ''' Lets the user pick a pending report in a modal form, then copies the number it left in
    ''' variables.mnota into Txtfactura.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Dim mmm As frmpendientesDetalle
        mmm = New frmpendientesDetalle
        mmm.ShowDialog()
        mmm.Dispose()
        Txtfactura.Text = variables.mnota
        ' With focus in the box, its LostFocus handler runs when focus leaves it, and that handler
        ' loads the header and lines for the number.
        Txtfactura.Focus()
        funciones.moverEnfoque()

    End Sub

    ''' <summary>
    ''' Reopens a saved report by reading its header into the controls and then its lines into the
    ''' grid.
    ''' </summary>
    Private Sub Txtfactura_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Txtfactura.LostFocus
        ' An empty or non-numeric box becomes 0 so that CDbl does not throw. With 0 the header is
        ' not read, but the lines are still loaded and the send buttons are still enabled.
        If Txtfactura.Text = Nothing OrElse Not IsNumeric(Txtfactura.Text) Then
            Txtfactura.Text = 0
        End If

        If CDbl(Txtfactura.Text) > 0 Then
            Dim conexion As SqlConnection
            conexion = getConnection()
            Dim comando As SqlCommand = New SqlCommand("SpDatosCabeceraDetalle", conexion)

            comando.Parameters.Add("@x_factura", SqlDbType.Int)
            comando.Parameters("@x_factura").Value = Txtfactura.Text
            comando.CommandType = CommandType.StoredProcedure
            comando.Connection = conexion
            Dim reader As SqlDataReader
            reader = comando.ExecuteReader()
            ' Only the first row is read; if none comes back, the controls keep their current
            ' values.
            If reader.Read Then
                Cborecintos.SelectedValue = reader("bodega")
                cboProcedencias.SelectedValue = reader("procedencia")
                DateFactura.Value = reader("fechadoc")
                Pinicial.Value = reader("fechaInicio")
                Pfinal.Value = reader("fechaTermino")
                TxtcantBoletas.Text = reader("CantidadBoletas")
                TxtCantFacturas.Text = reader("CantidadFacturas")
                CboMoneda.SelectedValue = reader("monedaOrigen")
                Cbomodedaventa.SelectedValue = reader("monedaVenta")
                Txtglosa.Text = reader("glosa")
                Txtinformacion.Text = reader("InfAdicional")

            End If
            reader.Close()
            conexion.Close()
        End If

        ' Lines are loaded even when no header was found. Grabar is turned off because the shown
        ' data belongs to an existing number.
        detalle()
        Btograbar.Enabled = False
        BtoVisar.Enabled = True
        Btofirmar.Enabled = True
    End Sub

    ''' <summary>
    ''' Loads the stored lines for the number in Txtfactura, reading columns by position: 2 item, 3
    ''' quantity, 4 zeta, 5 warehouse and 6 value.
    ''' </summary>
    Sub detalle()
        ' The lines go into this local list, not itemLista, so the grid shows the stored lines
        ' while itemLista keeps whatever the last Buscar held.
        Dim itemle As New List(Of CEnvioDetalle)
        Dim conexion As SqlConnection
        conexion = getConnection()
        Dim comando As SqlCommand = New SqlCommand("SpDatosDetalleventas", conexion)

        comando.CommandType = CommandType.StoredProcedure
        comando.Parameters.Add("@x_factura", SqlDbType.Int)
        comando.Parameters("@x_factura").Value = Txtfactura.Text

        Dim reader As SqlDataReader
        reader = comando.ExecuteReader()
        If reader.HasRows Then

            While reader.Read
                Dim detalle As New CEnvioDetalle

                detalle.bodega = reader.GetString(5)
                detalle.cantidad = reader.GetDecimal(3)
                detalle.zeta = reader.GetString(4)
                detalle.valor = reader.GetDecimal(6)
                detalle.item = reader.GetInt32(2)
                itemle.Add(detalle)

            End While

        End If
        CEnvioDetalleBindingSource.DataSource = itemle
        ' Closing the connection also closes the reader.
        conexion.Close()

    End Sub

    ''' <summary>
    ''' Checks the chosen range against reports already made. A result above 0 blocks Buscar and
    ''' sends focus back to the start date, while 0 enables it again. e.Cancel is not set, so the
    ''' chosen date is kept either way.
    ''' </summary>
    Private Sub Pfinal_Validating(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Pfinal.Validating
        informes = funciones.VerificarFecha(Pinicial.Value, Pfinal.Value)
        If informes > 0 Then
            MsgBox("Existe Rango de Fechas ya informada", vbExclamation, "Informe Detalle Ventas")

            btobuscaprod.Enabled = False
            Pinicial.Focus()

        Else
            btobuscaprod.Enabled = True
        End If
    End Sub
End Class
End Namespace
