' Records the bundles that leave a document's storage locations, writes them to an XML file and
' sends that file to a web service. BucarUbicaciones loads the document's locations into "Salidas"
' and the combo. Button6_Click saves one bundle, then carga_grupo saves its item rows and calls
' CrearRegistro. CrearRegistro loads "Detasalidas" and "Registro" through cargardatos, serializes
' all three tables grouped by location, drops them and calls enviarRegistro. State shared across
' these steps includes dS, NumeroDocumento, mtipdoc and textvar, the file path that CrearRegistro
' sets and enviarRegistro reads. "Salidas" must be filled again before each CrearRegistro, because
' CrearRegistro removes it.
Imports System.Xml
Imports System.Xml.Serialization
Imports System.IO
Imports System.Text
Imports Renvalio.CIRegistroSalida
Imports System.Data.SqlClient

Namespace Renvalio
Partial Public Class frmConsultaResultados
    Inherits System.Windows.Forms.Form

    Public Sub BucarUbicaciones(ByVal NumeroDocumento)
        Dim DA_salida As SqlDataAdapter
        Dim Cmd_salida As SqlCommand
        Dim DBconnection = getConnection()
        Cmd_salida = New SqlCommand("SpBodegasSalida", DBconnection)
        Cmd_salida.Parameters.Add("@numdoc", SqlDbType.Int)
        Cmd_salida.Parameters("@numdoc").Value = NumeroDocumento
        Cmd_salida.Parameters.Add("@tipodoc", SqlDbType.Int)
        Cmd_salida.Parameters("@tipodoc").Value = mtipdoc
        Cmd_salida.CommandType = CommandType.StoredProcedure
        DA_salida = New SqlDataAdapter(Cmd_salida)
        ' The table is emptied before the new Fill so the combo lists only this document's
        ' locations and not rows left from an earlier search.
        If dS.Tables.Contains("Salidas") Then
            dS.Tables("Salidas").Clear()
        End If
        DA_salida.Fill(dS, "Salidas")
        With CboUbicaciones
            .DataSource = dS.Tables("Salidas")
            .DisplayMember = "ubicacion"
            .ValueMember = "bodega"
        End With
        DBconnection.Close()
    End Sub

    Public Sub CrearRegistro()

        ' Must run first, because the loops below read the "Registro" and "Detasalidas" tables
        ' that cargardatos fills.
        cargardatos()

        Dim salidauxiliar As String = ""
        ' The path depends only on the document number, so each send for the same invoice replaces
        ' the previous file, and enviarRegistro later reads the file back from this path (written
        ' C:/XML/, which File.Exists finds under Mono too).
        textvar = "C:/XML/DocRegistraSalida" & NumeroDocumento & ".xml" 'Nombre de Fichero. Ojo si existe lo reescribe.
        Dim NewXml As New XmlTextWriter(textvar, System.Text.Encoding.UTF8)
        Try
        Dim DocXml As New CIRegistroSalida.xml 'Clases de Objetos Serializados
        Dim SalidaBase As New CIRegistroSalida.salida
        Dim BultoBase As New bulto
        Dim ItemsBase As New items
        Dim Serial As New XmlSerializer(GetType(CIRegistroSalida.xml)) ' serial sobre Clase Xml
        '---- Creando Documento Root 
        ' crea XML' 
        With DocXml
            .usuario_rut_numero = rutusuario
            ' Maps the user's check-digit character to its enum member. Any value not listed, such
            ' as a lowercase "k", leaves usuario_rut_dv at its default.
            Select Case digusuario
                Case "1"
                    .usuario_rut_dv = CIRegistroSalida.usuario_rut_dv.Item1
                Case "2"
                    .usuario_rut_dv = CIRegistroSalida.usuario_rut_dv.Item2
                Case "3"
                    .usuario_rut_dv = CIRegistroSalida.usuario_rut_dv.Item3
                Case "4"
                    .usuario_rut_dv = CIRegistroSalida.usuario_rut_dv.Item4
                Case "5"
                    .usuario_rut_dv = CIRegistroSalida.usuario_rut_dv.Item5
                Case "6"
                    .usuario_rut_dv = CIRegistroSalida.usuario_rut_dv.Item6
                Case "7"
                    .usuario_rut_dv = CIRegistroSalida.usuario_rut_dv.Item7
                Case "8"
                    .usuario_rut_dv = CIRegistroSalida.usuario_rut_dv.Item8
                Case "9"
                    .usuario_rut_dv = CIRegistroSalida.usuario_rut_dv.Item9
                Case "0"
                    .usuario_rut_dv = CIRegistroSalida.usuario_rut_dv.Item0
                Case "K"
                    .usuario_rut_dv = CIRegistroSalida.usuario_rut_dv.k
            End Select
        End With
        Dim i As Integer = 0
        Dim j As Integer = 0
        ' A VB array declared with Rows.Count has Rows.Count + 1 slots. For 2 locations it has 3,
        ' and the last stays Nothing.
        Dim Salidainicial(dS.Tables("salidas").Rows.Count) As CIRegistroSalida.salida

        For Each codaut As DataRow In dS.Tables("salidas").Rows
            Dim n As Integer = 0
            Dim NuevaSalida As New CIRegistroSalida.salida
            With NuevaSalida
                .ubicacion_origen_codigo = codaut("ubicacion")
                ' Holds the "Registro" rows whose bodega matches this location, with one extra
                ' trailing slot as above. The filter string is built by concatenation, so bodega
                ' must read as a literal in a DataTable expression.
                Dim NuevosBultos(dS.Tables("registro").Select("bodega=" & codaut("bodega")).Length) As bulto

                For Each codobra As DataRow In dS.Tables("registro").Select("bodega=" & codaut("bodega"))
                    Dim PorBulto As New bulto
                    With PorBulto
                        .cantidad_bulto = codobra("cantidad")
                        .peso_bulto = codobra("peso")
                        .tipo_bulto_codigo = codobra("idbulto")
                        NuevosBultos(n) = PorBulto
                        ' The same array is assigned on every pass, so the salida always refers to
                        ' the bundles filled so far.
                        NuevaSalida.bulto = NuevosBultos
                    End With
                    ' A bundle's items are the "Detasalidas" rows that share its idsalida.
                    For Each codItem As DataRow In dS.Tables("detasalidas").Select("idsalida=" & codobra("idsalida"))
                        With PorBulto
                            ' j is not reset per bundle. It grows across all bundles and
                            ' locations, with an extra step after each bundle. Trace: a first
                            ' bundle with two items stores items(0) and items(1), then j ends at
                            ' 3. The next bundle's first item grows its array to items(0..4) and
                            ' stores it at items(3), so items(0..2) stay Nothing.
                            ReDim Preserve .items(j + 1)
                            ' The item code is codigo, four characters of fechavis starting at the
                            ' third, numvis padded to 6 digits and numite padded to 3, joined by
                            ' dashes. For example, numvis 42 and numite 7 become "000042" and
                            ' "007".
                            .items(j) = codItem("codigo") & "-" & Mid(codItem("fechavis"), 3, 4) & "-" & codItem("numvis").ToString.PadLeft(6, "0") & "-" & codItem("numite").ToString.PadLeft(3, "0")
                        End With
                        j = j + 1
                    Next

                    j = j + 1
                    n = n + 1

                Next

                Salidainicial(i) = NuevaSalida

                ' Reassigning the same array each time leaves DocXml.salida holding every location
                ' built so far.
                DocXml.salida = Salidainicial

            End With
            i = i + 1

        Next
        ' Writes the XML declaration with standalone="yes", then sets two-space indentation before
        ' serialization starts.
        NewXml.WriteStartDocument(True)
        NewXml.Formatting = Formatting.Indented
        NewXml.Indentation = 2
        Serial.Serialize(NewXml, DocXml)
        Finally
            ' Closing here flushes the file and frees it for enviarRegistro to read. If
            ' serialization throws, the message, the table removal and the send below are all
            ' skipped.
            NewXml.Close()
        End Try
        MsgBox("Archivo  Creado : " & textvar, 64, "Sistema SVE ")
        ' Dropping the tables lets the next cargardatos fill them from scratch, since Fill on an
        ' existing table would add rows to the old ones.
        dS.Tables.Remove("Detasalidas")
        dS.Tables.Remove("Registro")
        dS.Tables.Remove("salidas")
        enviarRegistro()

    End Sub

    ''' <summary>
    ''' Sends the file at textvar to importarRegistracionSalidaDeUbicacion. If the file does not
    ''' exist, the method returns without any message.
    ''' </summary>
    Public Sub enviarRegistro()
        Dim DBbuscarconnection = getConnection()
        Dim proxy As WsregistrarEntradas.OperacionesDocumentosClient = Nothing
        Try
            If Not File.Exists(textvar) Then
                Exit Sub
            End If
            Dim variablexml As String = ""
            Dim r As New StreamReader(textvar)
            variablexml = r.ReadToEnd
            r.Close()
            Dim archivo As New WsregistrarEntradas.importarRegistracionSalidaDeUbicacion
            Dim Result As New WsregistrarEntradas.Respuesta
            Dim Request As New WsregistrarEntradas.importarRegistracionSalidaDeUbicacionRequest
            Dim OptRespuesta = New WsregistrarEntradas.importarRegistracionSalidaDeUbicacionResponse
            proxy = New WsregistrarEntradas.OperacionesDocumentosClient()
            archivo.documentoXML = variablexml
            ' A token is requested only while mtoken is empty, so later sends reuse it.
            If mtoken = Nothing Then
                obtenerToken(musuario, rutusuario, digusuario, passsve, rutAgente, digAgente)
            End If
            With Request
                .token = mtoken
                .importarRegistracionSalidaDeUbicacion = archivo
            End With
            Result = proxy.importarRegistracionSalidaDeUbicacion(Request.token, archivo, OptRespuesta)

            ' The per-record answers are read from OptRespuesta after the call. The general
            ' message from Result is shown whether or not any answers came back.
            Dim arrayResp As WsregistrarEntradas.RespuestaRegistroSalidaUbicacionEO() = OptRespuesta.return
            Dim mgs = Result.resMensaje
            MsgBox(mgs, 48, "Sistema Sve")
            ' With no response array the method returns here, so the panel stays visible.
            If IsNothing(arrayResp) Then
                Exit Sub
            End If
            ' Only the first answer's code is checked, and "0" counts as acceptance. For tiposal
            ' 301 the goods are also entered into a warehouse. finalizadocto then marks the
            ' document TERMINADO, and listar runs last.
            If arrayResp(0).CodigoRespuesta = "0" Then
                If tiposal = 301 Then
                    ingresobodega()
                End If
                finalizadocto()
                listar()
            Else
                MsgBox("error " & arrayResp(0).TextoRespuesta, MsgBoxStyle.Critical)
            End If
            proxy.Close()
            ' The panel is hidden after both an accepted and a rejected answer, but not when an
            ' exception is caught.
            DatosSalida.Visible = False

        Catch ex As Exception
            MessageBox.Show(ex.Message.ToString, "error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            ' Abort runs on every path, including after a normal Close.
            If proxy IsNot Nothing Then
                proxy.Abort()
            End If
            If DBbuscarconnection.State = ConnectionState.Open Then
                DBbuscarconnection.Close()
                DBbuscarconnection.Dispose()
            End If
        End Try

    End Sub
    ''' <summary>
    ''' Fills "Detasalidas" from SpDetalleSalidas and "Registro" from SpRegistro, both for
    ''' NumeroDocumento. CrearRegistro turns these two tables into the bundle and item elements.
    ''' </summary>
    Public Sub cargardatos()

        'Rutina de Bloque que carga los datos de bultos registrados

        Dim DBbuscarconnection = getConnection()

        Dim comandoselect As SqlCommand
        Dim AdapterBeneficios As SqlDataAdapter
        Dim comando2 As SqlCommand
        Dim AdapterRegistro As SqlDataAdapter

        comando2 = New SqlCommand("SpRegistro", DBbuscarconnection)
        comandoselect = New SqlCommand("SpDetalleSalidas", DBbuscarconnection)

        comandoselect.Parameters.Add("@numdoc", SqlDbType.Int)
        comandoselect.Parameters("@numdoc").Value = NumeroDocumento
        comandoselect.CommandType = CommandType.StoredProcedure


        AdapterBeneficios = New SqlDataAdapter(comandoselect)

        comando2.Parameters.Add("@numdoc", SqlDbType.Int)
        comando2.Parameters("@numdoc").Value = NumeroDocumento
        comando2.CommandType = CommandType.StoredProcedure


        AdapterRegistro = New SqlDataAdapter(comando2)


        AdapterBeneficios.Fill(dS, "Detasalidas")

        AdapterRegistro.Fill(dS, "Registro")

        DBbuscarconnection.Close()

        'Termina Rutina
    End Sub

    ''' <summary>
    ''' Saves one bundle for the selected location. The combo must have a value, and both quantity
    ''' and weight must be nonzero.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click

        Dim comando As SqlCommand
        Dim DBconnection As SqlConnection = Nothing
        Dim Para As SqlParameter
        ' SelectedValue is Nothing when BucarUbicaciones found no locations for the document.
        If CboUbicaciones.SelectedValue = Nothing Then
            MsgBox("No Existe Ubicaciones para Factura Verifique ", MsgBoxStyle.Information, "Sistema SVE")
            Exit Sub
        End If

        ' The text is converted to a number for this comparison. Empty or non-numeric text counts
        ' as 0.
        If Val(Txtcantidadbul.Text) = 0 Then
            MsgBox("Debe Indicar Cantidad de Bultos ", MsgBoxStyle.Information, "Sistema SVE")

            Txtcantidadbul.Focus()
            Exit Sub
        End If

        If Val(Txtpeso.Text) = 0 Then
            MsgBox("Debe Indicar Peso Bultos ", MsgBoxStyle.Information, "Sistema SVE")

            Txtpeso.Focus()
            Exit Sub
        End If

        Try

            DBconnection = getConnection()

            comando = New SqlCommand("SPIngresoRegistroSalidas", DBconnection)

            comando.CommandType = CommandType.StoredProcedure

            ' After carga_grupo resets the field, this is sent as 0. The procedure's @id output
            ' then gives the new record number, which is written back to Txtregistro.
            Para = comando.Parameters.AddWithValue("@registro", Val(Txtregistro.Text))

            Para = comando.Parameters.AddWithValue("@factura", NumeroDocumento)
            Para = comando.Parameters.AddWithValue("@bodega", CboUbicaciones.SelectedValue)
            Para = comando.Parameters.AddWithValue("@tipobultos", cbotiposBultos.SelectedValue)
            Para = comando.Parameters.AddWithValue("@cantidad", Txtcantidadbul.Text)
            Para = comando.Parameters.AddWithValue("@peso", Txtpeso.Text)

            Para = comando.Parameters.Add("@id", SqlDbType.Int)
            Para.Direction = ParameterDirection.Output
            Para.Size = 9

            Para = comando.Parameters.AddWithValue("@msg", "")
            Para.Direction = ParameterDirection.Output
            Para.Size = 200
            ' The command is run only for its output parameters, and the scalar result is ignored.
            comando.ExecuteScalar()
            Txtregistro.Text = comando.Parameters.Item("@id").Value.ToString
            ' carga_grupo catches its own insert errors. An exception thrown later, from
            ' CrearRegistro or the send, reaches the Catch below.
            carga_grupo()


        Catch ex As Exception
            MsgBox("Error de Aplicación : " & ex.Message, MsgBoxStyle.Information, "Sistema SVE")
        Finally
            If DBconnection IsNot Nothing Then
                DBconnection.Close()
            End If
        End Try

    End Sub

    ''' <summary>
    ''' Gets the items for this document, type and location from DetalleGrupo. Each one is inserted
    ''' with SpIngresoDetalleSalidas under the record number in Txtregistro, then the XML is built
    ''' and sent.
    ''' </summary>
    Public Sub carga_grupo()
        '********************************************************
        '********************************************************
        'Carga a la Tabla de Detalle de Registro
        '********************************************************
        '********************************************************
        Dim datos As New DataTable()
        datos = DetalleGrupo(NumeroDocumento, mtipdoc, CboUbicaciones.SelectedValue)
        If datos.Rows.Count > 0 Then

            Dim tipodoc As Integer
            Dim fecha As Integer
            Dim numerovisa As Integer
            Dim itemvisa As Integer
            Dim DBconnection As SqlConnection = Nothing
            Try
                For Each Dr As DataRow In datos.Rows
                    tipodoc = mtipdoc
                    itemvisa = CInt(Dr.Item("numite"))
                    numerovisa = CInt(Dr.Item("numvis"))
                    fecha = CInt(Dr.Item("fechavis"))
                    ' Each row opens its own connection and closes it after its insert.
                    DBconnection = getConnection()

                    Dim comando As New SqlCommand("SpIngresoDetalleSalidas", DBconnection)

                    Dim Para As SqlParameter

                    comando.CommandType = CommandType.StoredProcedure

                    Para = comando.Parameters.AddWithValue("@registro", Txtregistro.Text)

                    Para = comando.Parameters.AddWithValue("@bodega", CboUbicaciones.SelectedValue)
                    Para = comando.Parameters.AddWithValue("@item", itemvisa)
                    Para = comando.Parameters.AddWithValue("@factura", NumeroDocumento)
                    ' Both @codigo and @tipodoc receive mtipdoc.
                    Para = comando.Parameters.AddWithValue("@codigo", tipodoc)
                    Para = comando.Parameters.AddWithValue("@numvis", numerovisa)
                    Para = comando.Parameters.AddWithValue("@tipodoc", mtipdoc)
                    Para = comando.Parameters.AddWithValue("@fechavis", fecha)
                    Para = comando.Parameters.AddWithValue("@msg", "")
                    Para.Direction = ParameterDirection.Output
                    Para.Size = 200

                    comando.ExecuteScalar()

                    DBconnection.Close()
                    ' Button2 becomes available once at least one detail row has been saved.
                    Button2.Enabled = True

                Next


            Catch ex As Exception
                If DBconnection IsNot Nothing Then
                    DBconnection.Close()
                End If
                MsgBox("Error de Aplicación : " & ex.Message, MsgBoxStyle.Information, "Sistema Control Renvalio-SVE")
                ' On a failed insert the method returns early. The XML is not built, and the
                ' fields are not reset.
                Exit Sub

            End Try
        End If

        ' The XML is built and sent even when no detail rows were found.
        MsgBox("Carga Completada", MsgBoxStyle.Exclamation)
        CrearRegistro()
        ' Resetting quantity and weight to 0 makes Button6_Click ask for new values before the
        ' next bundle. The record number of 0 lets the procedure assign a new one.
        Txtregistro.Text = 0
        Txtcantidadbul.Text = 0
        Txtpeso.Text = 0
    End Sub

    Public Sub finalizadocto()
        Dim DBconnection As SqlConnection = Nothing
        Try
            DBconnection = getConnection()

            Dim comando As New SqlCommand("Act_ventas", DBconnection)

            Dim EstadoDocto As String = "TERMINADO"
            comando.CommandType = CommandType.StoredProcedure

            Dim Para As SqlParameter = comando.Parameters.AddWithValue("@factura", NumeroDocumento)
            Para = comando.Parameters.AddWithValue("@estado", EstadoDocto)

            Para = comando.Parameters.AddWithValue("@msg", "")
            Para.Direction = ParameterDirection.Output
            Para.Size = 200

            comando.ExecuteScalar()
            MessageBox.Show(comando.Parameters.Item("@msg").Value.ToString, "Registro Creado", MessageBoxButtons.OK, MessageBoxIcon.Information)

        Catch ex As Exception

            MsgBox("Error de Aplicación : " & ex.Message, MsgBoxStyle.Information, "Sistema SVE")

        Finally
            If DBconnection IsNot Nothing Then
                DBconnection.Close()
            End If
        End Try

    End Sub

End Class
End Namespace
