' Queries the visación web service for each document in dsdoc's "envios" table whose state is
' PENDIENTE or ENVIADO, and writes the result back to the database. For each such row it gets a
' token and calls the service with the row's attention number. It then loads the XML reply into a
' DataSet bound to the Datarechazo grid and reads the state and customs code from that grid. The
' act_documento stored procedure stores the date, visación number, type, state and
' buyer/signer/contract values, which are passed through class fields and members of variables and
' RecuperarDatosXML. A single Try wraps the loop, so the first exception ends all remaining rows
' and skips listar.
Imports System.Data
Imports System.Data.SqlClient
Namespace Renvalio
Partial Public Class frmConsultaResultados2
    Inherits System.Windows.Forms.Form

    Private Sub BtonSve_Click(sender As System.Object, e As System.EventArgs)
        ' One service client is created per click and reused for every row; its token is replaced
        ' before each call.
        Dim wsv As New WsResultadosVisacion.ConsultasResultadosVisacionService()

        Dim datter As String

        Dim dr As DataRow


        ' Refresh repaints the label right away, because the service calls below run on the UI
        ' thread and would otherwise delay the message until the click ends.
        Lmsg.Text = "Consultando Estado de Documentos Espere......."
        Lmsg.Refresh()

        Try


             ' A missing "envios" table throws here and lands in the Catch, which shows only the
             ' message.
             If dsdoc.Tables("envios").Rows.Count > 0 Then

                For Each dr In dsdoc.Tables("envios").Rows

                    Dim revision() As String = New String() {}
                    Dim resultados() As String = New String() {}
                    Dim decreto() As String = New String() {}
                    Dim numerosDau() As String = New String() {}
                    Dim aduanero() As String = New String(0) {""}

                    Dim numerosat(0) As Long?
                    Dim atencion(0) As Long?
                    Dim dataresult As New DataSet()

                    ' Assigning the text to a Long? relies on VB's implicit string-to-number
                    ' conversion; a non-numeric value throws.
                    numerosat(0) = dr("numeroat").ToString

                    ' These values go into class-level fields rather than locals, and the stored
                    ' procedure calls later in the same iteration read them as parameters.
                    facturaActualizar = CInt(dr("numint"))
                    facturarNumeroAtencion = CDec(dr("numeroat"))
                    ' RTrim removes trailing spaces so the exact comparisons with "PENDIENTE" and
                    ' "ENVIADO" can match a space-padded column value.
                    EstadoEnvio = RTrim(CStr(dr("estado")))
                    tdocumento = dr("tipodoc")

                    wsv.SoapVersion = System.Web.Services.Protocols.SoapProtocolVersion.Soap11

                    ' Rows in any other state are skipped with no service call and no database
                    ' write.
                    If EstadoEnvio = "PENDIENTE" Or EstadoEnvio = "ENVIADO" Then
                        'Actualizar informacion
                        'Actualiza estado del documento enviado a Visacion
                        'Actualiza Estado, Fecha de Visacion,numero de visacion, decreto y numero de atencion
                        'al termina la llamda a al servicio se recorre el dataset  

                        funciones.obtenerToken(variables.musuario, variables.rutusuario, variables.digusuario, variables.passsve)

                        ' The token obtained just above is wrapped in a one-element string array,
                        ' because the header's Text takes an array.
                        aduanero(0) = variables.mtoken
                        wsv.token = New WsResultadosVisacion.[string]
                        wsv.token.Text = aduanero

                        ' The query filters only by this row's attention number. Both date bounds
                        ' are 1/1/1900, and the other id arrays are empty.
                        datter = wsv.obtenerResultadoProcesoVisacion(#1/1/1900#, #1/1/1900#, New System.Nullable(Of Long)() {dr("numeroat").ToString}, New System.Nullable(Of Long)() {}, New System.Nullable(Of Long)() {}, New String() {""}, 0, False)

                        Dim fs As New System.IO.StringReader(datter)

                        ' ReadXml turns each repeated XML element into a table, so the reply's
                        ' result records become the "row" table used below.
                        dataresult.ReadXml(fs)

                        Datarechazo.DataSource = dataresult.Tables("row")
                        ' A reply is treated as a real result only when its second column is
                        ' ESTADO_ACTUAL. A missing "row" table or one with fewer than two columns
                        ' throws into the Catch instead.
                        If dataresult.Tables("row").Columns(1).Caption = "ESTADO_ACTUAL" Then

                            ' The customs code and state are read from the grid's current row,
                            ' while the visación number and date below come from row 0 of the
                            ' table.
                            Dim ind As Point = Datarechazo.CurrentCellAddress
                            Dim indiceFila As Integer = ind.Y


                            variables.nrovisacion = dataresult.Tables("row").Rows(0).Item("NRO_VISACION")
                            codaduanero = CStr(Datarechazo(0, indiceFila).Value)
                            estados = CStr(Datarechazo(1, indiceFila).Value)


                            ' Rejected or pending documents are saved with date 1/1/1900 and
                            ' visación number and customs code 0, so no approval is recorded.
                            ' Buyer, signer and contract fields are cleared for all three
                            ' states.
                            If estados = "RECHAZADO" Or estados = "PENDIENTE DE VISACIÓN" Or estados = "PENDIENTE" Then
                                ' 1/1/1900 is the marker date for "no approval". Zeroing the
                                ' number and customs code makes the saved record carry no visación
                                ' data.
                                variables.fechavisacion = CDate(Date.Parse("1/1/1900"))
                                variables.nrovisacion = 0
                                codaduanero = 0

                                RecuperarDatosXML.nombrefirmantecomprador = ""
                                RecuperarDatosXML.rutcomprador = 0
                                RecuperarDatosXML.digcomprador = ""
                                RecuperarDatosXML.rutfirmante = 0
                                RecuperarDatosXML.digfirmante = ""
                                RecuperarDatosXML.comprador_contrato_numero = ""
                                RecuperarDatosXML.comprador_contrato_fecha = ""

                                ' The document type comes from the envios row here, because a
                                ' rejected or pending reply has no usable code to take it from.
                                variables.mtipdoc = CInt(tdocumento)

                                If estados = "PENDIENTE DE VISACIÓN" Then
                                    variables.mtipdoc = CInt(tdocumento)
                                End If

                                If estados = "PENDIENTE" Then

                                    variables.mtipdoc = CInt(tdocumento)
                                    variables.fechavisacion = CDate(Date.Parse("1/1/1900"))
                                    variables.nrovisacion = 0
                                    codaduanero = 0

                                    RecuperarDatosXML.nombrefirmantecomprador = ""
                                    RecuperarDatosXML.rutcomprador = 0
                                    RecuperarDatosXML.digcomprador = ""

                                End If

                            Else
                                ' Mid is 1-based, so this takes the first three characters of the
                                ' customs code. A code beginning "104" gives type 104, and a
                                ' non-numeric prefix throws.
                                variables.mtipdoc = CInt(Mid(Datarechazo(0, indiceFila).Value, 1, 3))

                                ' The fr-FR culture makes Date.Parse read the day before the
                                ' month, matching how the service formats FECHA_VISACION.
                                variables.fechavisacion = CDate(Date.Parse(dataresult.Tables("row").Rows(0).Item("FECHA_VISACION"), New System.Globalization.CultureInfo("fr-FR", True)))

                                ' RDatosDocSalida fills the RecuperarDatosXML buyer, signer and
                                ' contract members that are sent to act_documento below.
                                RecuperarDatosXML.RDatosDocSalida(variables.mtipdoc, codaduanero)

                            End If



                            Dim cnr As SqlClient.SqlConnection
                            cnr = getConnection()

                            Dim Oact As New SqlClient.SqlCommand("act_documento", cnr)
                            Oact.CommandType = CommandType.StoredProcedure
                            Oact.CommandType = CommandType.StoredProcedure

                            If estados = "RECHAZADO" Or estados = "PENDIENTE DE VISACIÓN" Or estados = "PENDIENTE" Then
                                Oact.Parameters.AddWithValue("@xfechacum", CDate(variables.fechavisacion))
                            Else
                                Oact.Parameters.AddWithValue("@xfechacum", CDate(variables.fechavisacion))
                            End If
                            Oact.Parameters.AddWithValue("@x_dolar", variables.mdolar)
                            Oact.Parameters.AddWithValue("@xnroint", facturaActualizar)
                            Oact.Parameters.AddWithValue("@xnrovis", variables.nrovisacion)
                            Oact.Parameters.AddWithValue("@xcodi", variables.mtipdoc)
                            Oact.Parameters.AddWithValue("@numeroat", facturarNumeroAtencion)
                            ' The state is upper-cased and trimmed, so the database receives the
                            ' same form whatever casing the service returns.
                            Oact.Parameters.AddWithValue("@estado", estados.ToUpper().Trim())
                            Oact.Parameters.AddWithValue("@codaduanero", codaduanero)


                            ' In VB, comparing a String to Nothing with = also matches "", so both
                            ' null and empty values are sent as "".
                            If RecuperarDatosXML.nombrefirmantecomprador = Nothing Then
                                RecuperarDatosXML.nombrefirmantecomprador = ""
                                Oact.Parameters.AddWithValue("@nombreFcomprador", RecuperarDatosXML.nombrefirmantecomprador)
                            Else
                                Oact.Parameters.AddWithValue("@nombreFcomprador", RecuperarDatosXML.nombrefirmantecomprador)
                            End If

                            ' Any value that is not positive, including negatives, is sent as 0.
                            If RecuperarDatosXML.rutcomprador > 0 Then
                                Oact.Parameters.AddWithValue("@rutcomprador", RecuperarDatosXML.rutcomprador)
                            Else
                                RecuperarDatosXML.rutcomprador = 0
                                Oact.Parameters.AddWithValue("@rutcomprador", RecuperarDatosXML.rutcomprador)
                            End If
                            If RecuperarDatosXML.digcomprador = Nothing Then
                                RecuperarDatosXML.digcomprador = ""
                                Oact.Parameters.AddWithValue("@digcomprador", RecuperarDatosXML.digcomprador)
                            Else
                                Oact.Parameters.AddWithValue("@digcomprador", RecuperarDatosXML.digcomprador)
                            End If

                            Oact.Parameters.AddWithValue("@rutfirma", RecuperarDatosXML.rutfirmante)

                            If variables.mprocedencia = Nothing Then
                                variables.mprocedencia = ""
                            End If
                            Oact.Parameters.AddWithValue("@procedencia", variables.mprocedencia)
                            If RecuperarDatosXML.digfirmante = Nothing Then
                                RecuperarDatosXML.digfirmante = ""
                            End If
                            Oact.Parameters.AddWithValue("@digfirma", RecuperarDatosXML.digfirmante)
                            ' When the contract number is empty, the contract date is cleared too,
                            ' even if it held a value, so the two are always stored together.
                            If RecuperarDatosXML.comprador_contrato_numero = Nothing Then
                                RecuperarDatosXML.comprador_contrato_numero = ""
                                RecuperarDatosXML.comprador_contrato_fecha = ""
                            End If
                            Oact.Parameters.AddWithValue("@ncontrato", RecuperarDatosXML.comprador_contrato_numero)
                            Oact.Parameters.AddWithValue("@fcontrato", RecuperarDatosXML.comprador_contrato_fecha)

                            Oact.Parameters.AddWithValue("@rutusuario", variables.rutusuario)

                            ' The scalar result is not used; the call runs only for the update.
                            Oact.ExecuteScalar()
                            Oact.Dispose()
                            cnr.Close()

                            Dim cnx2 As SqlClient.SqlConnection
                            cnx2 = getConnection()

                            ' Only a type 104 document whose reply state is TERMINADO runs
                            ' Actualizar_InformeProd with the internal number and the dollar
                            ' value; the message box then confirms the inventory entry.
                            If variables.mtipdoc = 104 And estados = "TERMINADO" Then
                                Dim ocmd As New SqlClient.SqlCommand("Actualizar_InformeProd", cnx2)
                                ocmd.CommandType = CommandType.StoredProcedure
                                Dim oparam As SqlClient.SqlParameter
                                oparam = ocmd.Parameters.AddWithValue("@numint", facturaActualizar)
                                oparam = ocmd.Parameters.AddWithValue("@dolar", variables.mdolar)
                                ocmd.ExecuteScalar()

                                MsgBox("Informe Producción Visado e Ingresado a Inventario", MsgBoxStyle.Exclamation, "Visación Innforme Producción")
                            End If
                            cnx2.Close()

                            If variables.mtipdoc = 301 And variables.nrovisacion <> "0" Then

                            End If


                        Else

                            ' The response had no result columns. The state is saved as "Error
                            ' Exception" with date 1/1/1900 and number and code 0.
                            variables.Hora_visacion = 0
                            ' Same marker values as the rejected path, but the saved state is
                            ' "ERROR EXCEPTION" after the ToUpper below, which keeps these rows
                            ' apart from real rejections.
                            variables.fechavisacion = CDate(Date.Parse("1/1/1900"))
                            variables.nrovisacion = 0
                            codaduanero = 0
                            estados = "Error Exception"
                            variables.mtipdoc = CInt(tdocumento)

                            Dim cnx11 As SqlClient.SqlConnection
                            cnx11 = getConnection()

                            ' This call sends only the core parameters and leaves out the buyer,
                            ' signer, contract and origin values.
                            Dim Oact As New SqlClient.SqlCommand("act_documento", cnx11)
                            Oact.CommandType = CommandType.StoredProcedure
                            Oact.CommandType = CommandType.StoredProcedure
                            Oact.Parameters.AddWithValue("@xfechacum", CDate(variables.fechavisacion))
                            Oact.Parameters.AddWithValue("@x_dolar", variables.mdolar)
                            Oact.Parameters.AddWithValue("@xnroint", facturaActualizar)
                            Oact.Parameters.AddWithValue("@xnrovis", variables.nrovisacion)
                            Oact.Parameters.AddWithValue("@xcodi", variables.mtipdoc)
                            Oact.Parameters.AddWithValue("@numeroat", facturarNumeroAtencion)
                            Oact.Parameters.AddWithValue("@estado", estados.ToUpper().Trim())
                            Oact.Parameters.AddWithValue("@codaduanero", codaduanero)
                            Oact.Parameters.AddWithValue("@rutusuario", variables.rutusuario)
                            Oact.ExecuteScalar()
                            Oact.Dispose()
                            cnx11.Close()

                            If variables.mtipdoc = 301 And variables.nrovisacion <> "0" Then

                            End If

                        End If
                    End If
                Next
             End If

            ' listar runs once after all rows are processed, and only when no exception occurred.
            listar()

        Catch ex As Exception
            ' Any failure in any row ends up here, so rows after the failing one in that click are
            ' not queried or updated.
            MsgBox("Error de Aplicación : " & ex.Message, MsgBoxStyle.Information, "Zona Franca")

        End Try
    End Sub
End Class
End Namespace
