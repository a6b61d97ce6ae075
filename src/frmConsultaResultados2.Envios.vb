' Lists the documents sent within a date range, asks a customs visa web service for each listed
' row's current result, and writes that result back to SQL Server. Load reads the customs dollar
' for the current month and fills the packaging combo, then listar fills the grid through a
' DataTable and dsdoc's "envios" table through an adapter; Btoconsultas loops over the dsdoc copy.
' Values pass between steps through shared fields (variables, RecuperarDatosXML, codaduanero,
' estados, facturaActualizar and others), not through parameters, so each must be set before the
' act_documento call that reads it. Clicking a grid row sets estados and variables.tiposal and
' decides which of Btoactualizar, Btorechazos and Btoimp are enabled; those handlers then use the
' text boxes and fields it filled.
Imports System.IO
Imports System.Data.SqlClient

Namespace Renvalio
Partial Public Class frmConsultaResultados2
    Inherits System.Windows.Forms.Form

    Private Sub frmConsultaResultados_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' getConnection must hand back an open connection, because no Open is called before
        ' ExecuteReader. This one connection serves both queries and is closed only after the
        ' packaging types load.
        Dim cn As SqlConnection = getConnection()
        Dim cm As New SqlCommand("SpDatosIndicadores", cn)

        cm.CommandType = CommandType.StoredProcedure

        cm.Parameters.Add("@mes", SqlDbType.Int)
        cm.Parameters.Add("@anio", SqlDbType.Int)

        ' The lookup is keyed to today's year and month, so the customs dollar is the one for the
        ' current calendar month.
        cm.Parameters("@anio").Value = Year(Date.Now)
        cm.Parameters("@mes").Value = Month(Date.Now)

        Dim dr As SqlDataReader = cm.ExecuteReader
        ' Only the first row's daduana is used; mdolar_aduana is later passed to ImprimirDoc. When
        ' no row exists, a message shows and Close is requested, but the rest of this handler
        ' still runs to its end.
        If dr.Read Then
            mdolar_aduana = CDec(dr("daduana"))
        Else
            MsgBox("No existe Valor Dolar Aduanero del Mes en Curso, debe Ingresar", MsgBoxStyle.Critical, "Sistema")
            Me.Close()
        End If
        ' The reader must be closed before the same connection runs tiposbultos, since a
        ' connection without multiple active result sets allows one open reader at a time.
        dr.Close()

        ' Both service buttons start disabled; listar enables them only when the date range
        ' returns rows.
        Btoconsultas.Enabled = False

        Btorechazos.Enabled = False


        Dim dttipos As New DataTable
        Dim cmtipos As New SqlCommand("tiposbultos", cn)
        cmtipos.Connection = cn
        cmtipos.CommandType = CommandType.StoredProcedure
        dttipos.TableName = "tiposbultos"
        dttipos.Load(cmtipos.ExecuteReader)
        cn.Close()

        With cbotiposBultos
            .DataSource = dttipos
            .DisplayMember = "descrip"
            .ValueMember = "codigo"
            .SelectedValue = 22
        End With

        ' The first listing uses the pickers' initial values.
        listar()
    End Sub
    ''' <summary>
    ''' Reloads the sent documents for the DateEnvio to DateHasta range. The procedure runs twice:
    ''' once through ExecuteReader into dt, which the grid shows, and once through the adapter into
    ''' dsdoc's "envios" table, which Btoconsultas loops over. It is called from Load, from
    ''' DateHasta losing focus, after Btoconsultas and after Btoactualizar.
    ''' </summary>
    Public Sub listar()
        Dim cn As SqlConnection, cm As SqlCommand, dt As DataTable, da As SqlDataAdapter
        Dim lleno As Boolean
        ' The old "envios" table is dropped only when the grid shows rows. Fill into an existing
        ' table without a primary key appends rows, so without this removal each refresh would add
        ' a second copy of the list to dsdoc.
        lleno = Dataprueba.RowCount > 0
        If lleno Then
            dsdoc.Tables.Remove("envios")
        End If
        cn = getConnection()
        cm = New SqlCommand("vista_enviados", cn)
        cm.Parameters.Add("@xfechaenv", SqlDbType.DateTime)
        cm.Parameters.Add("@xhasta", SqlDbType.DateTime)
        ' @est is fixed at TERMINADO for every call.
        cm.Parameters.Add("@est", SqlDbType.Char, 15)

        ' Only the date part of both pickers is sent, so both bounds go at midnight with the time
        ' of day dropped.
        cm.Parameters("@xfechaenv").Value = DateEnvio.Value.Date
        cm.Parameters("@xhasta").Value = DateHasta.Value.Date
        cm.Parameters("@est").Value = "TERMINADO"
        dt = New DataTable
        cm.Connection = cn
        cm.CommandType = CommandType.StoredProcedure
        dt.TableName = "envios"
        dt.Load(cm.ExecuteReader)

        ' Both query buttons follow the result: an empty range leaves nothing to consult and no
        ' rejection causes to ask for.
        lleno = dt.Rows.Count > 0
        If lleno Then
            Btoconsultas.Enabled = True
            Btorechazos.Enabled = True
        Else
            Btoconsultas.Enabled = False
            Btorechazos.Enabled = False
        End If
        Try
            Lmsg.Text = ""
            ' Building the adapter on the same command runs vista_enviados again, with the same
            ' parameters, for the Fill into dsdoc.
            da = New SqlDataAdapter(cm)
            ' The grid and dsdoc hold separate tables, so a change made to one does not appear in
            ' the other.
            Dataprueba.DataSource = dt
            da.Fill(dsdoc, "envios")
            cn.Close()
        Catch ex As Exception
            ' Any failure is rethrown as an ApplicationException that carries only the message.
            ' Btoconsultas and Btoactualizar show it in their own Catch blocks; Load and the
            ' LostFocus handler do not catch it.
            Throw New ApplicationException(ex.Message.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Leaving the end-date picker re-queries. Changing only DateEnvio does not refresh the list
    ''' until DateHasta loses focus or another action calls listar.
    ''' </summary>
    Private Sub DateHasta_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles DateHasta.LostFocus
        listar()
    End Sub

    ''' <summary>
    ''' For each row of dsdoc "envios", asks the visa service for the row's current result and
    ''' stores it through act_documento. One proxy instance serves all rows, and a fresh token is
    ''' requested before each call. Any exception stops the loop at that row: earlier rows stay
    ''' written, later ones are not tried, and the list is not refreshed.
    ''' </summary>
    Private Sub Btoconsultas_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btoconsultas.Click
        Dim wsresp As New WsResultadosVisacion.ConsultasResultadosVisacionService

        Lmsg.Text = "Consultando Estado de Documentos Espere......."
        Lmsg.Refresh()

        Try
            If dsdoc.Tables("envios").Rows.Count > 0 Then
                ' Recorre el DataSet rellenado y llama a la WS de consulta guardando en la Tabla Sqlserver
                Dim filaResultado As DataRow
                For Each filaResultado In dsdoc.Tables("envios").Rows ' Recorre
                    Dim codAduaneroResponse() As String = {}
                    Dim tiposVisacion() As String = {}
                    Dim descripcionEstado() As String = {}
                    Dim textResp As String
                    'declarar array numeroAtencion
                    Dim numeroAtencion(0) As Nullable(Of Long)
                    Dim numeroProvisorio(0) As Nullable(Of Long)


                    Dim tokenCdo() As String = {""}
                    Dim ds As New Data.DataSet

                    numeroAtencion(0) = CLng(filaResultado("numeroat").ToString)
                    ' These shared fields hold the current row's internal number, attention
                    ' number, state and document type; act_documento later reads facturaActualizar
                    ' and facturarNumeroAtencion from here, not from the row.
                    facturaActualizar = CInt(filaResultado("numint"))
                    facturarNumeroAtencion = CDec(filaResultado("numeroat"))
                    ' RTrim drops trailing padding from the estado column so the comparisons below
                    ' match exactly.
                    EstadoEnvio = RTrim(filaResultado("estado"))

                    tdocumento = CInt(filaResultado("tipodoc"))

                    wsresp.SoapVersion = System.Web.Services.Protocols.SoapProtocolVersion.Soap11

                    ' Only rows still awaiting a result (PENDIENTE, ENVIADO, ACEPTADO) and rows of
                    ' document type 101 in any state are queried; every other row is skipped
                    ' untouched.
                    If EstadoEnvio = "PENDIENTE" Or EstadoEnvio = "ENVIADO" Or tdocumento = 101 Or EstadoEnvio = "ACEPTADO" Then

                        ' obtenerToken leaves the token in variables.mtoken, which the next line
                        ' reads.
                        funciones.obtenerToken(variables.musuario, variables.rutusuario, variables.digusuario, variables.passsve)
                        tokenCdo(0) = variables.mtoken
                        'creamos variable para almacenar el valor devuelto por el metodo, se puede acceder con la propiedad
                        'Text ---> wsresp.token.Text
                        wsresp.token = New WsResultadosVisacion.String
                        wsresp.token.Text = tokenCdo

                        'invocamos el metodo del WS
                        textResp = wsresp.obtenerResultadoProcesoVisacion(#1/1/1900#, #1/1/1900#, New Nullable(Of Long)() {CLng(filaResultado("numeroat").ToString)}, {}, {}, {""}, 0, False)

                        'llenamos el DataSet con los datos del XML
                        Dim reader As New StringReader(textResp)
                        ' ReadXml turns repeated elements into tables, and the result rows are
                        ' read from the table named "row".
                        ds.ReadXml(reader)

                        Datarechazo.DataSource = ds.Tables("row")

                        ' The reply's shape picks the branch. A second column captioned
                        ' ESTADO_ACTUAL marks a status reply; anything else is stored as "Error
                        ' Exception". If the reply has no row table or fewer than two columns,
                        ' this access throws and the outer Catch ends the whole loop.
                        If ds.Tables("row").Columns(1).Caption = "ESTADO_ACTUAL" Then
                            ' The customs code and state are read from columns 0 and 1 of
                            ' Datarechazo's current row after rebinding, while NRO_VISACION comes
                            ' straight from the first data row.
                            Dim selectedRowIndex As Integer = Datarechazo.CurrentCellAddress.Y

                            variables.nrovisacion = ds.Tables("row").Rows(0)("NRO_VISACION")

                            codaduanero = CStr(Datarechazo(0, selectedRowIndex).Value)
                            estados = CStr(Datarechazo(1, selectedRowIndex).Value)

                            ' States without a final visa clear every visa, buyer and signer
                            ' field, so values left by the previous row cannot reach this row's
                            ' update. ACEPTADO is cleared here but is not in the list at the later
                            ' check, so its legal number stays an empty string rather than 0.
                            If estados = "RECHAZADO" Or estados = "PENDIENTE DE VISACIÓN" Or estados = "PENDIENTE" Or estados = "ACEPTADO" Then
                                variables.fechavisacion = "1/1/1900"
                                variables.nrovisacion = 0
                                codaduanero = ""
                                variables.numeroLegal = ""
                                RecuperarDatosXML.nombrefirmantecomprador = ""
                                RecuperarDatosXML.rutcomprador = 0
                                RecuperarDatosXML.digcomprador = ""
                                RecuperarDatosXML.rutfirmante = 0
                                RecuperarDatosXML.digfirmante = ""
                                RecuperarDatosXML.comprador_contrato_numero = ""
                                RecuperarDatosXML.comprador_contrato_fecha = ""

                                variables.mtipdoc = tdocumento

                                If estados = "PENDIENTE DE VISACIÓN" Then
                                    variables.mtipdoc = tdocumento
                                End If

                                ' For PENDIENTE, codaduanero receives 0 in place of the empty
                                ' string set above.
                                If estados = "PENDIENTE" Then
                                    variables.mtipdoc = tdocumento
                                    variables.fechavisacion = "1/1/1900"
                                    variables.nrovisacion = 0
                                    codaduanero = 0


                                    RecuperarDatosXML.nombrefirmantecomprador = ""
                                    RecuperarDatosXML.rutcomprador = 0
                                    RecuperarDatosXML.digcomprador = ""
                                    variables.numeroLegal = ""

                                End If

                            Else
                                ' Any other state counts as visaed. The document type is the first
                                ' three characters of the customs code, so a code starting with
                                ' 104 yields 104; with state TERMINADO, that type later triggers
                                ' the production-report update.
                                variables.mtipdoc = Mid(Datarechazo(0, selectedRowIndex).Value, 1, 3)
                                ' FECHA_VISACION is parsed with French culture, so the text is
                                ' read day first, then month.
                                variables.fechavisacion = Date.Parse(CStr(ds.Tables("row").Rows(0)("FECHA_VISACION")), New System.Globalization.CultureInfo("fr-FR", True))
                                ' Both lookups run with the type and code just read, before
                                ' act_documento builds its parameters.
                                RecuperarDatosXML.RDatosDocSalida(variables.mtipdoc, codaduanero)

                                funciones.BuscarNumeroLegalizacion(variables.mtipdoc, codaduanero)
                            End If

                            ' act_documento stores the result for this row, keyed by
                            ' facturaActualizar and facturarNumeroAtencion; the state is sent
                            ' upper-cased and trimmed.
                            Dim cn As SqlConnection = getConnection()
                            Dim cm As New SqlCommand("act_documento", cn)
                            cm.CommandType = CommandType.StoredProcedure
                            Dim parameter As SqlParameter
                            cm.CommandType = CommandType.StoredProcedure
                            ' For rejected or pending states, the legal number goes as 0 and the
                            ' customs code as empty, whatever earlier assignments left in them.
                            If estados = "RECHAZADO" Or estados = "PENDIENTE DE VISACIÓN" Or estados = "PENDIENTE" Then
                                parameter = cm.Parameters.AddWithValue("@xfechacum", variables.fechavisacion)
                                variables.numeroLegal = 0
                                codaduanero = ""
                            Else
                                parameter = cm.Parameters.AddWithValue("@xfechacum", variables.fechavisacion)
                            End If
                            ' variables.mdolar is sent here, not the mdolar_aduana read at load.
                            parameter = cm.Parameters.AddWithValue("@x_dolar", variables.mdolar)
                            parameter = cm.Parameters.AddWithValue("@xnroint", facturaActualizar)
                            parameter = cm.Parameters.AddWithValue("@xnrovis", variables.nrovisacion)
                            parameter = cm.Parameters.AddWithValue("@xcodi", variables.mtipdoc)
                            parameter = cm.Parameters.AddWithValue("@numeroat", facturarNumeroAtencion)
                            parameter = cm.Parameters.AddWithValue("@estado", estados.ToUpper.Trim)
                            parameter = cm.Parameters.AddWithValue("@codaduanero", codaduanero)
                            parameter = cm.Parameters.AddWithValue("@nrolegal", variables.numeroLegal)

                            ' AddWithValue with a value of Nothing leaves the parameter unsent,
                            ' and the procedure then fails for lack of it, so each optional buyer
                            ' and signer field is turned into "" or 0 first. These shared fields
                            ' are reset for the states without a final visa, so only visaed
                            ' states send what RDatosDocSalida stored.
                            If RecuperarDatosXML.nombrefirmantecomprador = Nothing Then
                                RecuperarDatosXML.nombrefirmantecomprador = ""
                                parameter = cm.Parameters.AddWithValue("@nombreFcomprador", RecuperarDatosXML.nombrefirmantecomprador)
                            Else
                                parameter = cm.Parameters.AddWithValue("@nombreFcomprador", RecuperarDatosXML.nombrefirmantecomprador)
                            End If
                            ' A buyer RUT of zero or less is sent as 0.
                            If RecuperarDatosXML.rutcomprador > 0 Then
                                parameter = cm.Parameters.AddWithValue("@rutcomprador", RecuperarDatosXML.rutcomprador)
                            Else
                                RecuperarDatosXML.rutcomprador = 0
                                parameter = cm.Parameters.AddWithValue("@rutcomprador", RecuperarDatosXML.rutcomprador)
                            End If
                            If RecuperarDatosXML.digcomprador = Nothing Then
                                RecuperarDatosXML.digcomprador = ""
                                parameter = cm.Parameters.AddWithValue("@digcomprador", RecuperarDatosXML.digcomprador)
                            Else
                                parameter = cm.Parameters.AddWithValue("@digcomprador", RecuperarDatosXML.digcomprador)
                            End If
                            parameter = cm.Parameters.AddWithValue("@rutfirma", RecuperarDatosXML.rutfirmante)
                            ' variables.mprocedencia is not set in this handler; an unset value is
                            ' sent as "".
                            If variables.mprocedencia = Nothing Then
                                variables.mprocedencia = ""
                            End If
                            parameter = cm.Parameters.AddWithValue("@procedencia", variables.mprocedencia)
                            If RecuperarDatosXML.digfirmante = Nothing Then RecuperarDatosXML.digfirmante = ""
                            parameter = cm.Parameters.AddWithValue("@digfirma", RecuperarDatosXML.digfirmante)

                            ' When the contract number is unset, the contract date is blanked too,
                            ' even if it held a value.
                            If RecuperarDatosXML.comprador_contrato_numero = Nothing Then
                                RecuperarDatosXML.comprador_contrato_numero = ""
                                RecuperarDatosXML.comprador_contrato_fecha = ""

                            End If
                            parameter = cm.Parameters.AddWithValue("@ncontrato", RecuperarDatosXML.comprador_contrato_numero)
                            parameter = cm.Parameters.AddWithValue("@fcontrato", RecuperarDatosXML.comprador_contrato_fecha)
                            parameter = cm.Parameters.AddWithValue("@rutusuario", variables.rutusuario)
                            ' ExecuteScalar only runs the procedure; its result is discarded.
                            cm.ExecuteScalar()
                            cm.Dispose()
                            cn.Close()

                            Dim cn2 As SqlConnection = getConnection()

                            ' Only a type-104 document reaching TERMINADO updates the production
                            ' report and inventory. cn2 is opened for every status reply, even
                            ' when this update does not run.
                            If variables.mtipdoc = 104 And estados = "TERMINADO" Then

                                Dim cm2 As New SqlCommand("Actualizar_InformeProd", cn2)
                                cm2.CommandType = CommandType.StoredProcedure
                                parameter = cm2.Parameters.AddWithValue("@numint", facturaActualizar)
                                parameter = cm2.Parameters.AddWithValue("@dolar", variables.mdolar)
                                cm2.ExecuteScalar()

                                MsgBox("Informe Producción Visado e Ingresado a Inventario", MsgBoxStyle.Exclamation, "Visación Innforme Producción")
                            End If
                            cn2.Close()

                        Else

                            ' A reply without ESTADO_ACTUAL stores the row as "Error Exception",
                            ' with the placeholder date and a zero visa number, while keeping the
                            ' row's own document type. This shorter call leaves out the buyer,
                            ' signer, origin and contract parameters.
                            variables.Hora_visacion = 0
                            variables.fechavisacion = "1/1/1900"
                            variables.nrovisacion = 0
                            codaduanero = 0
                            estados = "Error Exception"
                            variables.mtipdoc = tdocumento

                            Dim cn As SqlConnection = getConnection()
                            Dim cm As New SqlCommand("act_documento", cn)
                            cm.CommandType = CommandType.StoredProcedure
                            Dim parameter As SqlParameter
                            cm.CommandType = CommandType.StoredProcedure

                            parameter = cm.Parameters.AddWithValue("@xfechacum", variables.fechavisacion)

                            parameter = cm.Parameters.AddWithValue("@x_dolar", variables.mdolar)
                            parameter = cm.Parameters.AddWithValue("@xnroint", facturaActualizar)
                            parameter = cm.Parameters.AddWithValue("@xnrovis", variables.nrovisacion)
                            parameter = cm.Parameters.AddWithValue("@xcodi", variables.mtipdoc)
                            parameter = cm.Parameters.AddWithValue("@numeroat", facturarNumeroAtencion)
                            parameter = cm.Parameters.AddWithValue("@estado", estados.ToUpper.Trim)
                            parameter = cm.Parameters.AddWithValue("@codaduanero", codaduanero)
                            parameter = cm.Parameters.AddWithValue("@rutusuario", variables.rutusuario)
                            parameter = cm.Parameters.AddWithValue("@nrolegal", variables.numeroLegal)

                            cm.ExecuteScalar()
                            cm.Dispose()
                            cn.Close()

                        End If


                    End If


                Next

            End If

            ' Refreshing reloads both the grid and dsdoc so the new states appear, and it also
            ' clears Lmsg.
            listar()

        Catch ex As Exception
            MsgBox("Error de Aplicación : " & ex.Message, 0 + 64 + 0, "Zona Franca")
        End Try

    End Sub
    ''' <summary>
    ''' Sends the core act_documento update from shared fields alone, so facturaActualizar,
    ''' facturarNumeroAtencion, estados, codaduanero and the variables fields must be set first.
    ''' Errors show a message instead of propagating.
    ''' </summary>
    Public Sub actualizar()
        Try
            Dim cn As SqlConnection = getConnection()
            Dim cm As New SqlCommand("act_documento", cn)
            cm.CommandType = CommandType.StoredProcedure
            Dim parameter As SqlParameter
            cm.CommandType = CommandType.StoredProcedure
            parameter = cm.Parameters.AddWithValue("@xfechacum", variables.fechavisacion)
            parameter = cm.Parameters.AddWithValue("@x_dolar", variables.mdolar)
            parameter = cm.Parameters.AddWithValue("@xnroint", facturaActualizar)
            parameter = cm.Parameters.AddWithValue("@xnrovis", variables.nrovisacion)
            parameter = cm.Parameters.AddWithValue("@xcodi", variables.mtipdoc)
            parameter = cm.Parameters.AddWithValue("@numeroat", facturarNumeroAtencion)
            parameter = cm.Parameters.AddWithValue("@estado", estados.ToUpper.Trim)
            parameter = cm.Parameters.AddWithValue("@codaduanero", codaduanero)
            parameter = cm.Parameters.AddWithValue("@nrolegal", variables.numeroLegal)

            cm.ExecuteScalar()
            cm.Dispose()
            cn.Close()

        Catch ex As Exception
            MsgBox("Error de Aplicación : " & ex.Message, 0 + 64 + 0, "Zona Franca")
        End Try
    End Sub
    ''' <summary>
    ''' Copies the clicked row into the text boxes and shared fields that the other buttons read:
    ''' columns 0 to 2 go to the invoice, attention and provisional number boxes, column 3 to
    ''' estados, and column 6 to variables.tiposal. The row is taken from CurrentCellAddress, not
    ''' from e.
    ''' </summary>
    Private Sub Dataprueba_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Dataprueba.CellClick

        Try

            Dim selectedRowIndex As Integer = Dataprueba.CurrentCellAddress.Y
            Txtfactura.Text = CStr(Dataprueba(0, selectedRowIndex).Value)
            Txtnumeroat.Text = CStr(Dataprueba(1, selectedRowIndex).Value)
            Txtnumeropr.Text = CStr(Dataprueba(2, selectedRowIndex).Value)
            estados = Dataprueba(3, selectedRowIndex).Value.ToString.Trim
            variables.tiposal = CInt(Dataprueba(6, selectedRowIndex).Value)
            Btoimp.Enabled = False
            ' "ERROR EXCEPTION" matches the upper-cased "Error Exception" that Btoconsultas sends
            ' to act_documento. Only rejected or failed rows can go to elimina_enviados or have
            ' their causes requested, which narrows the list-wide enabling that listar does.
            If estados = "RECHAZADO" Or estados = "ERROR EXCEPTION" Then
                Btoactualizar.Enabled = True
                Btorechazos.Enabled = True
            Else
                Btoactualizar.Enabled = False
                Btorechazos.Enabled = False
                ' Btoimp is disabled on every click above and enabled here only for these
                ' states.
                If estados = "VISADO" Or estados = "TERMINADO" Then
                    Btoimp.Enabled = True
                End If
            End If

        Catch ex As Exception
            MsgBox("Error de Aplicación : " & ex.Message, 0 + 64 + 0, "Zona Franca")
        End Try

    End Sub

    Private Sub Lmsg_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Lmsg.TextChanged
        Lmsg.Text = Lmsg.Text
    End Sub

    ''' <summary>
    ''' Fetches the rejection causes for the attention and provisional numbers in the text boxes and
    ''' shows them in the gCausales panel. In VB string comparison an empty Txtnumeroat equals
    ''' Nothing, so a blank box also gets the message.
    ''' </summary>
    Private Sub Btorechazos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btorechazos.Click

        If Txtnumeroat.Text = Nothing Then
            MsgBox("Debe Seleccionar una Factura a Consultar ", 0 + 64 + 0, "Zona Franca")
        Else

            Lmsg.Text = "Consultado Causales de Rechazos Espere......."
            Lmsg.Refresh()
            Dim soapClient As WebResultadoVisacion.ConsultasResultadosVisacionClient = Nothing


            Try
                soapClient = New WebResultadoVisacion.ConsultasResultadosVisacionClient

                Dim objcausalRechazo As New WebResultadoVisacion.obtenerCausalesRechazo
                Dim array_objcausalRechazo(0) As WebResultadoVisacion.obtenerCausalesRechazo 'declaro el array de un elemento
                Dim request As New WebResultadoVisacion.obtenerCausalesRechazoRequest
                Dim response As New WebResultadoVisacion.Respuesta
                Dim responseReply As New WebResultadoVisacion.obtenerCausalesRechazoResponse

                Dim textoxml As String
                textoxml = ""

                Dim numeroAtencion(0) As Nullable(Of Long)
                Dim numeroProvisorio(0) As Nullable(Of Long)

                array_objcausalRechazo(0) = objcausalRechazo 'paso el objeto que contiene el valor al primer elemento del array
                'como hay un solo valor nada mas necesito un array de uno, si hubiera dos numeroAtencion dos valores tendria
                '(1) elementos el array, un elemento -> valor
                array_objcausalRechazo(0).numeroAtencion = numeroAtencion
                array_objcausalRechazo(0).numeroProvisorio = numeroProvisorio

                ' CType throws on text that is not a whole number; the Catch reports it and aborts
                ' the client.
                array_objcausalRechazo(0).numeroAtencion(0) = CType(Txtnumeroat.Text, Long)
                array_objcausalRechazo(0).numeroProvisorio(0) = CType(Txtnumeropr.Text, Long)

                ' Unlike Btoconsultas, a token is requested only when none is held, so an earlier
                ' token is reused.
                If variables.mtoken = Nothing Then
                    funciones.obtenerToken(variables.musuario, variables.rutusuario, variables.digusuario, variables.passsve)
                End If
                request.token = variables.mtoken
                request.obtenerCausalesRechazo = array_objcausalRechazo(0)
                request.obtenerCausalesRechazo.numeroAtencion = array_objcausalRechazo(0).numeroAtencion
                request.obtenerCausalesRechazo.numeroProvisorio = array_objcausalRechazo(0).numeroProvisorio

                ' The XML result comes back through responseReply, not through the returned
                ' Respuesta.
                response = soapClient.obtenerCausalesRechazo(request.token, objcausalRechazo, responseReply)

                textoxml = responseReply.[return]

                Dim dsrespuesta As New Data.DataSet
                Dim readerxml As New StringReader(textoxml)
                dsrespuesta.ReadXml(readerxml)

                Datarechazos.DataSource = dsrespuesta.Tables("row")

                soapClient.Close()

                Lmsg.Text = ""
                gCausales.Visible = True
            Catch ex As Exception
                ' Abort is used on failure, since Close on a faulted client can itself throw.
                If soapClient IsNot Nothing Then soapClient.Abort()
                MsgBox("Error de Aplicación : " & ex.Message, 0 + 64 + 0, "Zona Franca")
            End Try

        End If

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Hides the causes panel that Btorechazos shows.
        gCausales.Visible = False
    End Sub

    Private Sub btosalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btosalir.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Runs elimina_enviados for the invoice in Txtfactura and the type from the last clicked row,
    ''' then reloads the list. Val gives 0 for a blank or non-numeric box, so 0 is sent rather than
    ''' an error raised.
    ''' </summary>
    Private Sub Btoactualizar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btoactualizar.Click
        Try

            Dim cn As SqlConnection = getConnection()
            Dim cm As New SqlCommand("elimina_enviados", cn)
            cm.CommandType = CommandType.StoredProcedure
            cm.Parameters.Add("@xnumdoc", SqlDbType.Int)

            cm.Parameters("@xnumdoc").Value = Val(Txtfactura.Text)

            cm.Parameters.Add("@tipodoc", SqlDbType.Int)
            cm.Parameters("@tipodoc").Value = CType(variables.tiposal, Integer)

            cm.ExecuteScalar()
            cm.Dispose()
            cn.Close()

            ' The button stays off until a RECHAZADO or ERROR EXCEPTION row is clicked again.
            Btoactualizar.Enabled = False

            listar()
        Catch ex As Exception
            MsgBox("Error de Aplicación : " & ex.Message, 0 + 64 + 0, "Zona Franca")
        End Try
    End Sub

    ''' <summary>
    ''' Printing needs the warehouse exit first. A row with salida "No" is refused unless its
    ''' tipodoc is 101, 401 or 402, or estados is TERMINADO. For example, salida "No" with tipodoc
    ''' 102 and state VISADO shows the message, while the same row with tipodoc 401 prints.
    ''' </summary>
    Private Sub Btoimp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btoimp.Click
        Dim codigodoc As String

        Dim selectedRowIndex As Integer = Dataprueba.CurrentCellAddress.Y
        codigodoc = CStr(Dataprueba("doc", selectedRowIndex).Value)
        If Dataprueba("salida", selectedRowIndex).Value = "No" And Dataprueba("tipodoc", selectedRowIndex).Value <> 101 And Dataprueba("tipodoc", selectedRowIndex).Value <> 402 And Dataprueba("tipodoc", selectedRowIndex).Value <> 401 And estados <> "TERMINADO" Then
            MsgBox("Antes de Imprimir debe Realizar Salida de Bodega", MsgBoxStyle.Exclamation, "Renvalio-SVE")
        Else
            Dim clasedocumento As New ClImprimir

            ' Types 101 and 201 print the legal document by its doc code; every other type prints
            ' by invoice number, with the customs dollar read at load and 1 as the last argument.
            ' Either way the button is disabled until a row click re-enables it.
            If variables.tiposal = 101 Or variables.tiposal = 201 Then
                clasedocumento.imprimirDocLegal(codigodoc)
                Btoimp.Enabled = False
            Else

                clasedocumento.ImprimirDoc(CInt(Txtfactura.Text), variables.tiposal, mdolar_aduana, 1)
                Btoimp.Enabled = False
            End If
        End If
    End Sub

End Class
End Namespace
