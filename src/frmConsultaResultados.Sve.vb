' Polls a SOAP visa-results service for each document row in the form's "envios" table whose state
' is PENDIENTE or ENVIADO, and writes the returned status back through the act_documento stored
' procedure. For each row it gets a token through funciones.obtenerToken and queries the service
' by attention number. It loads the XML reply into a DataSet bound to the Datarechazo grid, then
' fills the shared fields in variables and RecuperarDatosXML that become the procedure's
' parameters. A finished document of type 104 also runs Actualizar_InformeProd. After the loop,
' listar refreshes the form.
Imports System.IO
Imports System.Data.SqlClient
Namespace Renvalio
Partial Public Class frmConsultaResultados
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' One Try wraps the whole loop, so an exception on any row stops the remaining rows and skips
    ''' listar. Rows already processed keep their database updates.
    ''' </summary>
    Private Sub BtonSve_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtonSve.Click
        ' One service proxy is reused for every row. Only its token header is replaced on each
        ' pass.
        Dim consultacertificados As New WsResultadosVisacion.ConsultasResultadosVisacionService
        Lmsg.Text = "Consultando Estado de Documentos Espere......."
        ' Refresh repaints the label at once, because the web and database calls below run on the
        ' UI thread and block further painting.
        Lmsg.Refresh()
        Try
            ' If the DataSet has no "envios" table, Tables returns Nothing and reading Rows
            ' throws. The outer Catch reports that error.
            If dsdoc.Tables("envios").Rows.Count > 0 Then
                For Each miFila As DataRow In dsdoc.Tables("envios").Rows
                    Dim visacionestado() As String = {}
                    Dim visado() As String = {}
                    Dim rechazado() As String = {}
                    Dim tipos() As String = {}
                    ' This is a one-element array because the service header's Text takes a string
                    ' array. The element is filled after a token is obtained.
                    Dim token() As String = {String.Empty}
                    Dim objetivo As String

                    Dim tados(0) As Long?
                    Dim tados1(0) As Long?
                    Dim newdoc As New DataSet
                    tados(0) = miFila("numeroat").ToString
                    ' These form-level fields carry the row's internal number, attention number
                    ' and trimmed state into the procedure parameters below.
                    facturaActualizar = miFila("numint")
                    facturarNumeroAtencion = miFila("numeroat")
                    ' RTrim removes right-hand padding from a fixed-width column, so the
                    ' comparison with "PENDIENTE" or "ENVIADO" still matches.
                    EstadoEnvio = RTrim(CStr(miFila("estado")))

                    tdocumento = CInt(miFila("tipodoc"))

                    consultacertificados.SoapVersion = Web.Services.Protocols.SoapProtocolVersion.Soap11

                    ' Rows in any other state are skipped without a service call or database
                    ' update.
                    If EstadoEnvio = "PENDIENTE" Or EstadoEnvio = "ENVIADO" Then

                        ' The next line reads the token from variables.mtoken, so this call must
                        ' come first on every row.
                        Call funciones.obtenerToken(variables.musuario, variables.rutusuario, variables.digusuario, variables.passsve, variables.rutAgente, variables.digAgente)
                        token(0) = variables.mtoken
                        consultacertificados.token = New WsResultadosVisacion.[string]()
                        consultacertificados.token.Text = token
                        ' The row's attention number is converted implicitly to Long? and is the
                        ' only id passed. A non-numeric value throws here and ends the loop.
                        objetivo = consultacertificados.obtenerResultadoProcesoVisacion(New DateTime(1900, 1, 1, 0, 0, 0, 0), New DateTime(1900, 1, 1, 0, 0, 0, 0), New Long?() {miFila("numeroat").ToString}, New Long?() {}, New Long?() {}, New String() {""}, 0, False)
                        Dim xml As New StringReader(objetivo)
                        ' ReadXml infers its tables from the reply, and repeated "row" elements
                        ' become the table "row" used below. If the reply has none, the next lines
                        ' throw.
                        newdoc.ReadXml(xml)
                        Datarechazo.DataSource = newdoc.Tables("row")
                        ' A reply whose second column is ESTADO_ACTUAL is treated as a result. Any
                        ' other shape goes to the Else branch, which records the state "ERROR
                        ' EXCEPTION".
                        If newdoc.Tables("row").Columns(1).Caption = "ESTADO_ACTUAL" Then
                            Dim intColumna As Integer
                            Dim x As Point
                            ' CurrentCellAddress.Y is the grid's current row index. Right after
                            ' binding, with the first cell current, it is 0, so columns 0 and 1 of
                            ' the first result row give the customs code and the state.
                            x = Datarechazo.CurrentCellAddress
                            intColumna = x.Y
                            ' This is read from the first result row. The rejected and pending
                            ' branch below overwrites it with 0.
                            variables.nrovisacion = newdoc.Tables("row").Rows(0)("NRO_VISACION")
                            codaduanero = Datarechazo.Item(0, intColumna).Value
                            estados = Datarechazo.Item(1, intColumna).Value

                            ' For rejected or pending documents, the visa date, visa number,
                            ' customs code and buyer and signer data are reset. act_documento then
                            ' stores empty or zero values for them.
                            If estados = "RECHAZADO" Or estados = "PENDIENTE DE VISACIÓN" Or estados = "PENDIENTE" Then
                                variables.fechavisacion = DateTime.Parse("1/1/1900")
                                variables.nrovisacion = 0
                                codaduanero = 0
                                variables.mtipdoc = tdocumento
                                RecuperarDatosXML.nombrefirmantecomprador = ""
                                RecuperarDatosXML.rutcomprador = 0
                                RecuperarDatosXML.digcomprador = ""
                                RecuperarDatosXML.rutfirmante = 0
                                RecuperarDatosXML.digfirmante = ""
                                RecuperarDatosXML.comprador_contrato_numero = ""
                                RecuperarDatosXML.comprador_contrato_fecha = ""
                                If estados = "PENDIENTE DE VISACIÓN" Then
                                    variables.mtipdoc = tdocumento
                                End If
                                If estados = "PENDIENTE" Then
                                    variables.mtipdoc = tdocumento
                                    variables.fechavisacion = DateTime.Parse("1/1/1900")
                                    variables.nrovisacion = 0
                                    codaduanero = 0
                                    ' The buyer fields are cleared again for PENDIENTE.
                                    RecuperarDatosXML.nombrefirmantecomprador = ""
                                    RecuperarDatosXML.rutcomprador = 0
                                    RecuperarDatosXML.digcomprador = ""

                                End If
                            Else
                                ' The document type is taken from the first three characters of
                                ' the column-0 code. For example, a code starting "104" gives 104,
                                ' which the inventory check below compares against.
                                variables.mtipdoc = Mid(Datarechazo.Item(0, intColumna).Value, 1, 3)
                                ' The fr-FR culture reads dates day first, so "05/03" is parsed as
                                ' day 5 of month 3.
                                variables.fechavisacion = DateTime.Parse(newdoc.Tables("row").Rows(0)("FECHA_VISACION"), New System.Globalization.CultureInfo("fr-FR", True))
                                ' The RecuperarDatosXML fields read below hold whatever this call
                                ' leaves in them for the type and customs code.
                                Call RecuperarDatosXML.RDatosDocSalida(variables.mtipdoc, codaduanero)
                            End If

                            Dim consulta As SqlCommand
                            Dim conn1 As SqlConnection
                            ' No Open is called here, so ExecuteScalar depends on getConnection
                            ' returning an open connection.
                            conn1 = getConnection()
                            consulta = New SqlCommand("act_documento", conn1)
                            consulta.CommandType = CommandType.StoredProcedure
                            consulta.CommandType = CommandType.StoredProcedure
                            If estados = "RECHAZADO" Or estados = "PENDIENTE DE VISACIÓN" Or estados = "PENDIENTE" Then
                                consulta.Parameters.AddWithValue("@xfechacum", variables.fechavisacion)
                            Else
                                consulta.Parameters.AddWithValue("@xfechacum", variables.fechavisacion)
                            End If
                            consulta.Parameters.AddWithValue("@x_dolar", variables.mdolar)
                            consulta.Parameters.AddWithValue("@xnroint", facturaActualizar)
                            consulta.Parameters.AddWithValue("@xnrovis", variables.nrovisacion)
                            consulta.Parameters.AddWithValue("@xcodi", variables.mtipdoc)
                            consulta.Parameters.AddWithValue("@numeroat", facturarNumeroAtencion)
                            ' The service's state text is uppercased and trimmed before it is
                            ' stored.
                            consulta.Parameters.AddWithValue("@estado", estados.ToUpper.Trim())
                            consulta.Parameters.AddWithValue("@codaduanero", codaduanero)
                            ' In VB, comparing a String to Nothing with = is true for both Nothing
                            ' and "". Either way, an empty string is sent.
                            If RecuperarDatosXML.nombrefirmantecomprador = Nothing Then
                                RecuperarDatosXML.nombrefirmantecomprador = ""
                                consulta.Parameters.AddWithValue("@nombreFcomprador", RecuperarDatosXML.nombrefirmantecomprador)
                            Else
                                consulta.Parameters.AddWithValue("@nombreFcomprador", RecuperarDatosXML.nombrefirmantecomprador)
                            End If
                            ' A zero or negative buyer RUT is sent as 0.
                            If RecuperarDatosXML.rutcomprador > 0 Then
                                consulta.Parameters.AddWithValue("@rutcomprador", RecuperarDatosXML.rutcomprador)
                            Else
                                RecuperarDatosXML.rutcomprador = 0
                                consulta.Parameters.AddWithValue("@rutcomprador", RecuperarDatosXML.rutcomprador)
                            End If

                            If RecuperarDatosXML.digcomprador = Nothing Then
                                RecuperarDatosXML.digcomprador = ""
                                consulta.Parameters.AddWithValue("@digcomprador", RecuperarDatosXML.digcomprador)
                            Else
                                consulta.Parameters.AddWithValue("@digcomprador", RecuperarDatosXML.digcomprador)
                            End If
                            consulta.Parameters.AddWithValue("@rutfirma", RecuperarDatosXML.rutfirmante)
                            If variables.mprocedencia = Nothing Then
                                variables.mprocedencia = ""
                            End If
                            consulta.Parameters.AddWithValue("@procedencia", variables.mprocedencia)
                            If RecuperarDatosXML.digfirmante = Nothing Then
                                RecuperarDatosXML.digfirmante = ""
                            End If
                            consulta.Parameters.AddWithValue("@digfirma", RecuperarDatosXML.digfirmante)
                            ' When the contract number is empty, the contract date is cleared as
                            ' well, even if it had a value.
                            If RecuperarDatosXML.comprador_contrato_numero = Nothing Then
                                RecuperarDatosXML.comprador_contrato_numero = ""
                                RecuperarDatosXML.comprador_contrato_fecha = ""
                            End If
                            consulta.Parameters.AddWithValue("@ncontrato", RecuperarDatosXML.comprador_contrato_numero)
                            consulta.Parameters.AddWithValue("@fcontrato", RecuperarDatosXML.comprador_contrato_fecha)
                            consulta.Parameters.AddWithValue("@rutusuario", variables.rutusuario)
                            ' The scalar result is not used. The call matters only for its update.
                            consulta.ExecuteScalar()
                            consulta.Dispose()
                            conn1.Close()
                            Dim mconninventario As SqlConnection
                            mconninventario = getConnection()

                            ' Inventory is updated only for document type 104 in the TERMINADO
                            ' state. Every other result only closes the connection opened above.
                            If variables.mtipdoc = 104 And estados = "TERMINADO" Then
                                Dim cinventario As SqlCommand
                                cinventario = New SqlCommand("Actualizar_InformeProd", mconninventario)
                                cinventario.CommandType = CommandType.StoredProcedure
                                Dim prm As SqlParameter
                                prm = cinventario.Parameters.AddWithValue("@numint", facturaActualizar)
                                prm = cinventario.Parameters.AddWithValue("@dolar", variables.mdolar)
                                cinventario.ExecuteScalar()
                                cinventario.Dispose()
                                ' This message appears once for each such row, in the middle of
                                ' the loop.
                                MsgBox("Informe Producción Visado e Ingresado a Inventario", MsgBoxStyle.Exclamation, "Visación Innforme Producción")

                            End If
                            mconninventario.Close()

                        Else
                            ' The reply was not a result table. The document is stored with zeroed
                            ' visa data, the row's own document type and the state "ERROR
                            ' EXCEPTION".
                            variables.Hora_visacion = 0
                            variables.fechavisacion = DateTime.Parse("1/1/1900")
                            variables.nrovisacion = 0
                            codaduanero = 0
                            estados = "Error Exception"
                            variables.mtipdoc = tdocumento

                            Dim consulta As SqlCommand

                            Dim conn1 As SqlConnection
                            conn1 = getConnection()


                            consulta = New SqlCommand("act_documento", conn1)
                            consulta.CommandType = CommandType.StoredProcedure
                            consulta.CommandType = CommandType.StoredProcedure

                            Dim parm As SqlParameter
                            ' In this branch the date is the fechavisacion set above.
                            parm = consulta.Parameters.AddWithValue("@xfechacum", variables.fechavisacion)
                            parm = consulta.Parameters.AddWithValue("@x_dolar", variables.mdolar)
                            parm = consulta.Parameters.AddWithValue("@xnroint", facturaActualizar)
                            parm = consulta.Parameters.AddWithValue("@xnrovis", variables.nrovisacion)
                            parm = consulta.Parameters.AddWithValue("@xcodi", variables.mtipdoc)
                            parm = consulta.Parameters.AddWithValue("@numeroat", facturarNumeroAtencion)
                            parm = consulta.Parameters.AddWithValue("@estado", estados.ToUpper.Trim())
                            parm = consulta.Parameters.AddWithValue("@codaduanero", codaduanero)
                            parm = consulta.Parameters.AddWithValue("@rutusuario", variables.rutusuario)
                            ' Finally releases the command and connection even if the procedure
                            ' fails. The exception still reaches the outer Catch and stops the
                            ' loop.
                            Try
                                consulta.ExecuteScalar()
                            Finally
                                consulta.Dispose()
                                conn1.Close()
                            End Try

                        End If

                    End If
                Next

            End If
            ' listar runs only after every row has been processed without an exception.
            listar()
        Catch ex As Exception
            ' Any failure, whether from the service, XML parsing, date parsing or SQL, ends up
            ' here with its message shown.
            MsgBox("Error de Aplicación : " & ex.Message, MsgBoxStyle.Information, "Zona Franca")

        End Try
    End Sub

    Private Sub Btoconsulta_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btoconsulta.Click
    End Sub


End Class
End Namespace
