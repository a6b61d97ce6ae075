' Lists the documents sent within a date range and reconciles each one with a remote visa-result
' web service. Load reads the customs dollar for the current month, closing the form if there is
' none, fills the package-type combo and calls listar. listar runs vista_enviados into the grid
' and also into the "envios" table of dsdoc. Btoconsultas walks that table, queries the service
' for each row, writes the outcome through act_documento and then lists again. Grid clicks copy
' the selected row into text boxes and shared class fields (estados, tiposal, mtipdoc), which the
' rejection-cause, delete, print and warehouse-exit handlers read later, so a row must be clicked
' before those buttons act on it.
Imports System.IO
Imports System.Security.Cryptography
Imports System.Data
Imports System.Data.SqlClient
Imports System.Collections.Generic
Imports System.Web.Services.Protocols
Imports System.Web.Services
Imports System.ServiceModel
Imports System.Web
Imports System.Drawing.Bitmap


Namespace Renvalio
Partial Public Class frmConsultaResultados
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The month and year parameters come from Date.Now, so the form needs a customs-dollar row for
    ''' the current calendar month. Only the first row's daduana is kept, in mdolar_aduana, which
    ''' Btoimp later passes to printing. With no row, the reader and connection are closed and the
    ''' handler leaves, so the combo and the listing are never loaded.
    ''' </summary>
    Private Sub frmConsultaResultados_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim cmdruf, cmd As SqlCommand
        Dim cdn As SqlConnection
        Dim tabla, tresult As DataTable
        cdn = getConnection()
        cmdruf = New SqlCommand("SpDatosIndicadores", cdn)
        cmdruf.CommandType = CommandType.StoredProcedure
        cmdruf.Parameters.Add("@mes", SqlDbType.Int)
        cmdruf.Parameters.Add("@anio", SqlDbType.Int)
        cmdruf.Parameters("@anio").Value = Year(Date.Now)
        cmdruf.Parameters("@mes").Value = Month(Date.Now)
        Dim dareader As SqlDataReader = cmdruf.ExecuteReader()
        If dareader.Read Then
            mdolar_aduana = dareader("daduana")
        Else
            MsgBox("No existe Valor Dolar Aduanero del Mes en Curso, debe Ingresar", MsgBoxStyle.Critical, "Sistema")
            Me.Close()
            dareader.Close()
            cdn.Close()
            Exit Sub
        End If
        dareader.Close()
        ' Both query buttons stay off until listar finds rows.
        Me.Btoconsultas.Enabled = False
        Me.Btorechazos.Enabled = False
        tresult = New DataTable
        cmd = New SqlCommand("tiposbultos", cdn)
        cmd.Connection = cdn
        cmd.CommandType = CommandType.StoredProcedure
        tresult.TableName = "tiposbultos"
        ' Load reads the reader to its end, so the connection can be closed right after and the
        ' combo binds to in-memory data.
        tresult.Load(cmd.ExecuteReader())
        cdn.Close()
        With Me.cbotiposBultos
            .DataSource = tresult
            .DisplayMember = "descrip"
            .ValueMember = "codigo"
            ' Preselects the package type whose codigo is 92.
            .SelectedValue = 92
        End With
        listar()
    End Sub
    ''' <summary>
    ''' Runs vista_enviados for the DateEnvio..DateHasta day range, with the times dropped by .Date
    ''' and the state parameter TERMINADO. It runs twice: once into tabla, which the grid shows, and
    ''' once through the adapter into dsdoc's "envios" table, which Btoconsultas iterates. These are
    ''' separate DataTable objects, so a change to one does not reach the other.
    ''' </summary>
    Public Sub listar()
        Dim cmd As SqlCommand
        Dim cdn As SqlConnection
        Dim tabla As DataTable
        Dim da As SqlDataAdapter
        ' Fill adds rows to an existing table of the same name, so the old "envios" table is
        ' dropped first. The check goes by the grid's row count, not by whether dsdoc holds the
        ' table.
        If Dataprueba.RowCount > 0 Then
            dsdoc.Tables.Remove("envios")
        End If
        cdn = getConnection()
        cmd = New SqlCommand("vista_enviados", cdn)
        cmd.Parameters.Add("@xfechaenv", SqlDbType.DateTime)
        cmd.Parameters.Add("@xhasta", SqlDbType.DateTime)
        cmd.Parameters.Add("@est", SqlDbType.Char, 15)
        cmd.Parameters("@xfechaenv").Value = Me.DateEnvio.Value.Date
        cmd.Parameters("@xhasta").Value = Me.DateHasta.Value.Date
        cmd.Parameters("@est").Value = "TERMINADO"
        tabla = New DataTable
        cmd.Connection = cdn
        cmd.CommandType = CommandType.StoredProcedure
        tabla.TableName = "envios"
        tabla.Load(cmd.ExecuteReader())
        ' The query and rejection buttons are enabled only when the range returned rows.
        If tabla.Rows.Count > 0 Then
            Me.Btoconsultas.Enabled = True
            Me.Btorechazos.Enabled = True
        Else
            Me.Btoconsultas.Enabled = False
            Me.Btorechazos.Enabled = False
        End If
        Try

            Lmsg.Text = ""
            ' The adapter reuses cmd with its parameters on the still-open connection, so the
            ' procedure executes a second time.
            da = New SqlDataAdapter(cmd)
            Dataprueba.DataSource = tabla
            da.Fill(dsdoc, "envios")
            cdn.Close()
        Catch ex As Exception
            ' Only the message text is carried into the new exception.
            Throw New ApplicationException(ex.Message.ToString)
        End Try
    End Sub
    ''' <summary>
    ''' Leaving the end-date picker reloads the list; changing only the start date does not.
    ''' </summary>
    Private Sub DateHasta_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles DateHasta.LostFocus
        listar()
    End Sub

    ''' <summary>
    ''' Rows whose estado is neither PENDIENTE nor ENVIADO, and whose tipodoc is not 101, are
    ''' skipped. Each processed row gets one act_documento call with the state it ends in. An
    ''' exception anywhere stops the loop and shows a message; rows already processed stay written,
    ''' and listar is not run.
    ''' </summary>
    Private Sub Btoconsultas_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btoconsultas.Click
        Dim channel As New WsResultadosVisacion.ConsultasResultadosVisacionService
        Lmsg.Text = "Consultando Estado de Documentos Espere......."
        Lmsg.Refresh()

        Try
            If dsdoc.Tables("envios").Rows.Count > 0 Then
                Dim filasenviados As DataRow
                Dim dataSet As DataSet
                Dim ravis As String()
                Dim numeroAtencion As Long?()
                Dim numeroProvisorio As Long?()
                Dim sr As IO.StringReader
                Dim consultax As String
                Dim EstadoComercio As String()
                Dim CodigoAduanero As String()
                Dim NumeroVisacion As String()
                Dim vtoken As String()
                Dim cmd, cmd9 As SqlCommand
                Dim cdn, cnx As SqlConnection
                Dim lst As Integer
                For Each filasenviados In dsdoc.Tables("envios").Rows

                    ' The per-row arrays are rebuilt for each row, but the service call below
                    ' builds its own array for the attention number.
                    ravis = New String() {}
                    NumeroVisacion = New String() {}
                    CodigoAduanero = New String() {}
                    EstadoComercio = New String() {}
                    vtoken = New String() {""}
                    numeroAtencion = New Long?(0) {}
                    numeroProvisorio = New Long?(0) {}
                    dataSet = New DataSet
                    ' Row values go into class fields, so the current row's values reach the
                    ' helper calls and act_documento below.
                    numeroAtencion(0) = CLng(filasenviados("numeroat").ToString())
                    facturaActualizar = CInt(filasenviados("numint"))
                    facturarNumeroAtencion = CDec(filasenviados("numeroat"))
                    EstadoEnvio = RTrim(filasenviados("estado"))
                    tdocumento = CInt(filasenviados("tipodoc"))

                    channel.SoapVersion = SoapProtocolVersion.Soap11

                    If EstadoEnvio = "PENDIENTE" Or EstadoEnvio = "ENVIADO" Or tdocumento = 101 Then
                        ' A fresh token is fetched for every queried row and set in the SOAP token
                        ' header as a one-element string array.
                        obtenerToken(musuario, rutusuario, digusuario, passsve, rutAgente, digAgente)
                        vtoken(0) = mtoken
                        channel.token = New WsResultadosVisacion.[string]
                        channel.token.Text = vtoken
                        ' Queries by attention number alone: both dates are 1/1/1900 and the other
                        ' filters are empty. The reply is an XML string, and ReadXml turns its
                        ' "row" elements into a "row" table.
                        consultax = channel.obtenerResultadoProcesoVisacion(#1/1/1900#, #1/1/1900#, New Long?() {CLng(filasenviados("numeroat").ToString())}, New Long?() {}, New Long?() {}, New String() {""}, 0, False)
                        sr = New System.IO.StringReader(consultax)
                        dataSet.ReadXml(sr)

                        ' The result must be bound to Datarechazo, because the customs code and
                        ' the state are read from its cells below rather than from the table.
                        Datarechazo.DataSource = dataSet.Tables("row")

                        ' A reply whose second column is ESTADO_ACTUAL is treated as a visa
                        ' result; any other shape goes to the Else branch, which stores "Error
                        ' Exception".
                        If dataSet.Tables("row").Columns(1).Caption = "ESTADO_ACTUAL" Then
                            Dim myCurrentPoint As Point
                            ' lsts is the row index of Datarechazo's current cell; column 0 of
                            ' that row gives the customs code and column 1 the state.
                            myCurrentPoint = Me.Datarechazo.CurrentCellAddress
                            Dim lsts As Integer = myCurrentPoint.Y
                            nrovisacion = CStr(dataSet.Tables("row").Rows(0)("NRO_VISACION"))
                            If mtipdoc = 101 Then
                            Else
                            End If

                            codaduanero = Datarechazo(0, lsts).Value
                            estados = Datarechazo(1, lsts).Value
                            ' States without a visa store the date 1/1/1900, zero for the visa
                            ' number and customs code, and empty buyer, signer and legalization
                            ' values, with mtipdoc taken from the row's tipodoc.
                            If estados = "RECHAZADO" Or estados = "PENDIENTE DE VISACIÓN" Or estados = "PENDIENTE" Then
                                fechavisacion = DateTime.Parse("1/1/1900")
                                nrovisacion = 0
                                codaduanero = 0
                                mtipdoc = tdocumento
                                numeroLegal = ""
                                RecuperarDatosXML.nombrefirmantecomprador = ""
                                RecuperarDatosXML.rutcomprador = 0
                                RecuperarDatosXML.digcomprador = ""
                                RecuperarDatosXML.rutfirmante = 0
                                RecuperarDatosXML.digfirmante = ""
                                RecuperarDatosXML.comprador_contrato_numero = ""
                                RecuperarDatosXML.comprador_contrato_fecha = ""
                                If estados = "PENDIENTE DE VISACIÓN" Then
                                    mtipdoc = tdocumento
                                End If
                                If estados = "PENDIENTE" Then
                                    mtipdoc = tdocumento

                                    fechavisacion = DateTime.Parse("1/1/1900")
                                    nrovisacion = 0
                                    codaduanero = 0
                                    RecuperarDatosXML.nombrefirmantecomprador = ""
                                    RecuperarDatosXML.rutcomprador = 0
                                    RecuperarDatosXML.digcomprador = ""
                                End If
                            Else
                                ' The document type is the first three characters of the customs
                                ' code; for example, a code starting "104" gives 104, which later
                                ' triggers the production-report update.
                                mtipdoc = CInt(Mid(Datarechazo(0, lsts).Value, 1, 3))
                                ' The fr-FR culture reads the date as day/month, so "05/03" is the
                                ' 5th of March.
                                fechavisacion = DateTime.Parse( _
                                dataSet.Tables("row").Rows(0)("FECHA_VISACION"), New System.Globalization.CultureInfo("fr-FR", True))

                                ' Both helpers receive the type and the customs code; the buyer,
                                ' signer and contract values sent below are read from
                                ' RecuperarDatosXML afterwards.
                                RecuperarDatosXML.RDatosDocSalida(mtipdoc, codaduanero)
                                BuscarNumeroLegalizacion(mtipdoc, codaduanero)
                            End If
                            cdn = getConnection()
                            cmd = New SqlCommand("act_documento", cdn)
                            cmd.CommandType = CommandType.StoredProcedure
                            cmd.CommandType = CommandType.StoredProcedure
                            ' Both branches add the same fechavisacion value.
                            If estados = "RECHAZADO" Or estados = "PENDIENTE DE VISACIÓN" Or estados = "PENDIENTE" Then
                                cmd.Parameters.AddWithValue("@xfechacum", fechavisacion)
                            Else
                                cmd.Parameters.AddWithValue("@xfechacum", fechavisacion)
                            End If

                            cmd.Parameters.AddWithValue("@x_dolar", mdolar)
                            cmd.Parameters.AddWithValue("@xnroint", facturaActualizar)
                            cmd.Parameters.AddWithValue("@xnrovis", nrovisacion)
                            cmd.Parameters.AddWithValue("@xcodi", mtipdoc)
                            cmd.Parameters.AddWithValue("@numeroat", facturarNumeroAtencion)
                            cmd.Parameters.AddWithValue("@estado", estados.ToUpper.Trim)
                            cmd.Parameters.AddWithValue("@codaduanero", codaduanero)
                            cmd.Parameters.AddWithValue("@nrolegal", numeroLegal)
                            ' In VB, = Nothing on a String is also true for "", so both null and
                            ' empty values are sent as "".
                            If RecuperarDatosXML.nombrefirmantecomprador = Nothing Then
                                RecuperarDatosXML.nombrefirmantecomprador = ""
                                cmd.Parameters.AddWithValue("@nombreFcomprador", RecuperarDatosXML.nombrefirmantecomprador)
                            Else
                                cmd.Parameters.AddWithValue("@nombreFcomprador", RecuperarDatosXML.nombrefirmantecomprador)
                            End If
                            'Datos Del Comprador
                            If RecuperarDatosXML.rutcomprador > 0 Then
                                cmd.Parameters.AddWithValue("@rutcomprador", RecuperarDatosXML.rutcomprador)
                            Else
                                ' RecuperarDatosXML fields are shared and keep their values
                                ' between loop iterations. The states without a visa above clear
                                ' the buyer fields.
                                RecuperarDatosXML.rutcomprador = 0
                                cmd.Parameters.AddWithValue("@rutcomprador", RecuperarDatosXML.rutcomprador)
                            End If
                            If RecuperarDatosXML.digcomprador = Nothing Then
                                RecuperarDatosXML.digcomprador = ""
                                cmd.Parameters.AddWithValue("@digcomprador", RecuperarDatosXML.digcomprador)
                            Else
                                cmd.Parameters.AddWithValue("@digcomprador", RecuperarDatosXML.digcomprador)
                            End If

                            cmd.Parameters.AddWithValue("@rutfirma", RecuperarDatosXML.rutfirmante)
                            ' mprocedencia is not assigned in this handler; whatever value it
                            ' holds in the class is sent, with null turned into "".
                            If mprocedencia = Nothing Then
                                mprocedencia = ""
                            End If
                            cmd.Parameters.AddWithValue("@procedencia", mprocedencia)
                            If RecuperarDatosXML.digfirmante = Nothing Then
                                RecuperarDatosXML.digfirmante = ""
                            End If
                            cmd.Parameters.AddWithValue("@digfirma", RecuperarDatosXML.digfirmante)
                            ' The contract date is reset together with the number, so a missing
                            ' number also blanks any date.
                            If RecuperarDatosXML.comprador_contrato_numero = Nothing Then
                                RecuperarDatosXML.comprador_contrato_numero = ""
                                RecuperarDatosXML.comprador_contrato_fecha = ""
                            End If
                            cmd.Parameters.AddWithValue("@ncontrato", RecuperarDatosXML.comprador_contrato_numero)
                            cmd.Parameters.AddWithValue("@fcontrato", RecuperarDatosXML.comprador_contrato_fecha)
                            cmd.Parameters.AddWithValue("@rutusuario", rutusuario)
                            ' ExecuteScalar only runs the procedure here; its result is discarded.
                            cmd.ExecuteScalar()
                            cmd.Dispose()
                            cdn.Close()
                            cnx = getConnection()
                            ' A finished type-104 document also posts its production report to
                            ' inventory through Actualizar_InformeProd, using the same mdolar, and
                            ' the user is told.
                            If mtipdoc = 104 And estados = "TERMINADO" Then
                                cmd9 = New SqlCommand("Actualizar_InformeProd", cnx)
                                cmd9.CommandType = CommandType.StoredProcedure
                                cmd9.Parameters.AddWithValue("@numint", facturaActualizar)
                                cmd9.Parameters.AddWithValue("@dolar", mdolar)
                                cmd9.ExecuteScalar()
                                cmd9.Dispose()
                                MsgBox("Informe Producción Visado e Ingresado a Inventario", MsgBoxStyle.Exclamation, "Visación Innforme Producción")
                            End If
                            cnx.Close()
                            ' Cleared so the next row does not send this legalization number; the
                            ' error branch below does not reset it itself.
                            numeroLegal = ""
                            If mtipdoc = 301 And Not nrovisacion = "0" Then

                            End If
                        Else
                            ' The reply had an unexpected shape. The row is stored as "Error
                            ' Exception", which ToUpper turns into "ERROR EXCEPTION", the value
                            ' CellClick checks to enable the delete and rejection buttons. Buyer,
                            ' signer and contract parameters are not sent in this call.
                            Hora_visacion = 0
                            fechavisacion = DateTime.Parse("1/1/1900")
                            nrovisacion = 0
                            codaduanero = 0
                            estados = "Error Exception"
                            mtipdoc = tdocumento
                            cnx = getConnection()
                            cmd = New SqlCommand("act_documento", cnx)
                            cmd.CommandType = CommandType.StoredProcedure
                            cmd.CommandType = CommandType.StoredProcedure
                            ' In this branch the date is the fechavisacion set above.
                            cmd.Parameters.AddWithValue("@xfechacum", fechavisacion)
                            cmd.Parameters.AddWithValue("@x_dolar", mdolar)
                            cmd.Parameters.AddWithValue("@xnroint", facturaActualizar)
                            cmd.Parameters.AddWithValue("@xnrovis", nrovisacion)
                            cmd.Parameters.AddWithValue("@xcodi", mtipdoc)
                            cmd.Parameters.AddWithValue("@numeroat", facturarNumeroAtencion)
                            cmd.Parameters.AddWithValue("@estado", estados.ToUpper.Trim)
                            cmd.Parameters.AddWithValue("@codaduanero", codaduanero)
                            cmd.Parameters.AddWithValue("@rutusuario", rutusuario)
                            cmd.Parameters.AddWithValue("@nrolegal", numeroLegal)
                            ' Finally closes the connection even when the procedure fails; the
                            ' exception still reaches the outer Catch and ends the loop.
                            Try
                                cmd.ExecuteScalar()
                            Finally
                                cmd.Dispose()
                                cnx.Close()
                            End Try

                            If mtipdoc = 301 And Not nrovisacion = "0" Then

                            End If

                        End If
                    End If
                Next
            End If
            ' Reloads the list so the grid shows the states just written.
            listar()

        Catch ex As Exception
            ' Errors are shown to the user, not re-thrown.
            MsgBox("Error de Aplicación : " + ex.Message, MsgBoxStyle.Information, "Zona Franca")
        End Try
    End Sub
    ''' <summary>
    ''' Writes the current shared visa fields through act_documento with only eight parameters,
    ''' without buyer, signer, legalization or user values, so those fields must already hold the
    ''' intended document's data. Errors appear in a message box.
    ''' </summary>
    Public Sub actualizar()
        Try
            Dim cmd As SqlCommand
            Dim cdn As SqlConnection
            Dim lst As Integer
            cdn = getConnection()
            cmd = New SqlCommand("act_documento", cdn)
            cmd.CommandType = CommandType.StoredProcedure
            cmd.CommandType = CommandType.StoredProcedure
            cmd.Parameters.AddWithValue("@xfechacum", fechavisacion)
            cmd.Parameters.AddWithValue("@x_dolar", mdolar)
            cmd.Parameters.AddWithValue("@xnroint", facturaActualizar)
            cmd.Parameters.AddWithValue("@xnrovis", nrovisacion)
            cmd.Parameters.AddWithValue("@xcodi", mtipdoc)
            cmd.Parameters.AddWithValue("@numeroat", facturarNumeroAtencion)
            cmd.Parameters.AddWithValue("@estado", estados.ToUpper.Trim)
            cmd.Parameters.AddWithValue("@codaduanero", codaduanero)
            cmd.ExecuteScalar()
            cmd.Dispose()
            cdn.Close()
            If mtipdoc = 301 And Not nrovisacion = "0" Then

            End If
        Catch ex As Exception
            MsgBox("Error de Aplicación : " + ex.Message, MsgBoxStyle.Information, "Zona Franca")
        End Try
    End Sub

    ''' <summary>
    ''' Cells are read by the designer's column names. The printing buttons are switched off on every
    ''' click and on again only for a visaed or finished row.
    ''' </summary>
    Private Sub Dataprueba_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Dataprueba.CellClick
        Try
            Dim lst As Integer
            ' The row index is taken from the grid's current cell rather than from the event
            ' arguments.
            lst = Dataprueba.CurrentCellAddress.Y
            Txtfactura.Text = Dataprueba.Item("numint", lst).Value
            Txtnumeroat.Text = Dataprueba.Item("numeroat", lst).Value
            Txtnumeropr.Text = Dataprueba.Item("numeropr", lst).Value
            ' Overwrites the shared estados field, which Btoconsultas also assigns. tiposal is
            ' read later by Btoactualizar and Btoimp.
            estados = CStr(Dataprueba.Item("estado", lst).Value.ToString.Trim)
            tiposal = CInt(Dataprueba.Item("tipodoc", lst).Value)
            Me.Btoimp.Enabled = False
            Me.Button3.Enabled = False
            ' "ERROR EXCEPTION" matches the upper-cased state that Btoconsultas writes for an
            ' unexpected reply.
            If estados = "RECHAZADO" Or estados = "ERROR EXCEPTION" Then
                Btoactualizar.Enabled = True
                Btorechazos.Enabled = True
            Else
                Me.Btoactualizar.Enabled = False
                Me.Btorechazos.Enabled = False
                If estados = "VISADO" Or estados = "TERMINADO" Then

                    Me.Btoimp.Enabled = True
                    Me.Button3.Enabled = True

                End If
            End If
        Catch ex As Exception
            MsgBox("Error de Aplicación : " + ex.Message, MsgBoxStyle.Information, "Zona Franca")
        End Try

    End Sub

    Private Sub Lmsg_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Lmsg.TextChanged
        ' Assigns the label its own current text, so what is shown does not change.
        Lmsg.Text = Me.Lmsg.Text

    End Sub

    ''' <summary>
    ''' Asks the rejection-cause service about the attention and provisional numbers that CellClick
    ''' put into the text boxes. An empty Txtnumeroat stops the handler with a message; an empty or
    ''' non-numeric Txtnumeropr makes CLng throw, which the Catch below reports.
    ''' </summary>
    Private Sub Btorechazos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btorechazos.Click
        If Me.Txtnumeroat.Text = Nothing Then
            MsgBox("Debe Seleccionar una Factura a Consultar ", MsgBoxStyle.Information, "Zona Franca")
        Else
            Dim clientecausales As WebResultadoVisacion.ConsultasResultadosVisacionClient
            Dim resultado As WebResultadoVisacion.Respuesta
            Dim objcausales() As WebResultadoVisacion.obtenerCausalesRechazo
            Dim objcausal As WebResultadoVisacion.obtenerCausalesRechazo
            Dim dsrechazos As DataSet
            Dim solctct As WebResultadoVisacion.obtenerCausalesRechazoRequest
            Dim nder As WebResultadoVisacion.obtenerCausalesRechazoResponse
            Dim causalrechazosRespuesta As String
            Dim sr As IO.StringReader
            Lmsg.Text = "Consultado Causales de Rechazos Espere......."
            Lmsg.Refresh()
            Try
                clientecausales = New WebResultadoVisacion.ConsultasResultadosVisacionClient
                objcausal = New WebResultadoVisacion.obtenerCausalesRechazo
                objcausales = New WebResultadoVisacion.obtenerCausalesRechazo(0) {}
                solctct = New WebResultadoVisacion.obtenerCausalesRechazoRequest
                resultado = New WebResultadoVisacion.Respuesta
                nder = New WebResultadoVisacion.obtenerCausalesRechazoResponse
                causalrechazosRespuesta = ""
                Dim NumeroAtencion As Long?() = New Long?(0) {}
                Dim NumeroProvisorio As Long?() = New Long?(0) {}
                objcausales(0) = objcausal
                objcausales(0).numeroAtencion = NumeroAtencion
                objcausales(0).numeroProvisorio = NumeroProvisorio
                ' The request holds one attention number and one provisional number, each in a
                ' one-element array.
                objcausales(0).numeroAtencion(0) = CLng(Me.Txtnumeroat.Text)
                objcausales(0).numeroProvisorio(0) = CLng(Me.Txtnumeropr.Text)

                ' The token is fetched only when mtoken is empty; otherwise the last one obtained,
                ' for example by Btoconsultas, is reused.
                If mtoken = Nothing Then
                    obtenerToken(musuario, rutusuario, digusuario, passsve, rutAgente, digAgente)
                End If
                With solctct
                    .token = mtoken
                    .obtenerCausalesRechazo = objcausales(0)
                    .obtenerCausalesRechazo.numeroAtencion = objcausales(0).numeroAtencion
                    .obtenerCausalesRechazo.numeroProvisorio = objcausales(0).numeroProvisorio
                End With
                ' The causes come back as XML in nder.[return]; resultado is not read.
                resultado = clientecausales.obtenerCausalesRechazo(solctct.token, objcausal, nder)
                causalrechazosRespuesta = nder.[return]
                dsrechazos = New DataSet
                sr = New IO.StringReader(causalrechazosRespuesta)
                dsrechazos.ReadXml(sr)
                ' The "row" table is bound to the Datarechazos grid inside the gCausales panel,
                ' which is made visible afterwards.
                Me.Datarechazos.DataSource = dsrechazos.Tables("row")
                clientecausales.Close()
                Lmsg.Text = ""
                Me.gCausales.Visible = True
            Catch ex As Exception
                ' On error the client is aborted rather than closed, since Close on a faulted WCF
                ' channel throws. The Nothing check covers a failure in the constructor itself.
                If clientecausales IsNot Nothing Then
                    clientecausales.Abort()
                End If
                MsgBox("Error de Aplicación : " + ex.Message, MsgBoxStyle.Information, "Zona Franca")
            End Try
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Hides the rejection-cause panel.
        Me.gCausales.Visible = False
    End Sub

    Private Sub btosalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btosalir.Click
        Me.Close()

    End Sub

    ''' <summary>
    ''' Runs elimina_enviados with the document number from Txtfactura and tiposal from the last
    ''' clicked row, then lists again. Val returns 0 for non-numeric text. CellClick enables this
    ''' button only for RECHAZADO or ERROR EXCEPTION rows.
    ''' </summary>
    Private Sub Btoactualizar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btoactualizar.Click
        Try
            Dim cmd As SqlCommand
            Dim cdn As SqlConnection
            cdn = getConnection()
            cmd = New SqlCommand("elimina_enviados", cdn)
            cmd.CommandType = CommandType.StoredProcedure
            cmd.Parameters.Add("@xnumdoc", SqlDbType.Int)
            cmd.Parameters("@xnumdoc").Value = Val(Txtfactura.Text)
            cmd.Parameters.Add("@tipodoc", SqlDbType.Int)
            cmd.Parameters("@tipodoc").Value = tiposal
            cmd.ExecuteScalar()
            cmd.Dispose()
            cdn.Close()
            Me.Btoactualizar.Enabled = False
            listar()
        Catch ex As Exception
            MsgBox("Error de Aplicación : " + ex.Message, MsgBoxStyle.Information, "Zona Franca")
        End Try

    End Sub

    Private Sub Btoimp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btoimp.Click
        Dim lstdoc As Integer
        Dim numint As String
        ' The "doc" cell comes from the grid's current row, while Txtfactura and tiposal hold
        ' values from the last CellClick.
        lstdoc = Dataprueba.CurrentCellAddress.Y
        numint = Dataprueba.Item("doc", lstdoc).Value
        Dim imprirdocumento As New ClImprimir
        ' Types 101 and 201 print the legal document by the "doc" value. Every other type prints
        ' by internal number with tiposal, the customs dollar read at load, and 1. Each branch
        ' switches the button off after printing.
        If tiposal = 101 Or tiposal = 201 Then
            imprirdocumento.imprimirDocLegal(numint)
            Me.Btoimp.Enabled = False
        Else
            imprirdocumento.ImprimirDoc(CInt(Txtfactura.Text), tiposal, mdolar_aduana, 1)
            Me.Btoimp.Enabled = False
        End If
    End Sub

    Private Sub Dataprueba_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Dataprueba.CellContentClick
        Dim lst As Integer
        Dim stds As String
        lst = Dataprueba.CurrentCellAddress.Y
        ' A header click gives RowIndex -1 and is ignored.
        If (e.RowIndex <> -1) Then
            Select Case e.ColumnIndex
                ' The "salida" button column. A warehouse exit can be recorded only while it
                ' reads "No".
                Case Dataprueba.Columns("salida").Index

                    If Dataprueba.Item("salida", lst).Value = "No" Then
                        lst = Dataprueba.CurrentCellAddress.Y

                        stds = CStr(Dataprueba.Item("salida", lst).Value)
                        NumeroDocumento = CInt(Dataprueba.Item("numint", lst).Value)
                        mtipdoc = CInt(Dataprueba.Item("tipodoc", lst).Value)
                        ' NumeroDocumento and mtipdoc are set as class fields before
                        ' BucarUbicaciones is called; the DatosSalida panel is shown afterwards.
                        Call BucarUbicaciones(NumeroDocumento)
                        Me.DatosSalida.Visible = True
                    Else
                        MsgBox("Registro Salida Bodega ya Realizado", MsgBoxStyle.Critical, "Sistema Renvalio-SVE")
                    End If
            End Select
        End If
    End Sub

End Class
End Namespace
