' Records the exit ("salida") of a selected document's packages from its storage locations, then
' builds an XML file from those records and sends it to a web service. A grid click loads the
' document number and type into shared fields and opens the DatosSalida panel. Button6 then saves
' a package record, and carga_grupo saves its detail rows. After that, CrearRegistro reads
' everything back into the shared DataSet dS, writes the XML, and hands off to enviarRegistro. The
' path of that XML travels in the shared field textvar. A successful reply closes the document
' through finalizadocto and refreshes the list.
Imports System.Text
Imports System.Xml

Imports System.Data.Sql
Imports System.Data.SqlClient
Imports System.IO
Imports System.Xml.Serialization

Imports Renvalio.WsregistrarEntradas

Imports Renvalio.Variables

Namespace Renvalio
Partial Public Class frmConsultaResultados2
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Only clicks on column 10 act. The row is taken from the grid's current cell, and that row
    ''' index feeds every lookup below.
    ''' </summary>
    Private Sub Dataprueba_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Dataprueba.CellContentClick

        Dim i As Integer = Dataprueba.CurrentCellAddress.Y
        Dim numdoc As String

        Dim rownew As Int32 = e.RowIndex
        ' A click on the column header arrives with row -1, so nothing is read.
        If rownew = -1 Then
            Exit Sub
        End If

        Select Case e.ColumnIndex


            Case 10 'salidas

                ' "No" in the salida column means no exit has been recorded for this row yet; any
                ' other value only shows a warning.
                If Dataprueba.Item("salida", i).Value = "No" Then

                    i = Dataprueba.CurrentCellAddress.Y
                    numdoc = Dataprueba.Item("salida", i).Value

                    ' These shared fields are read later by BucarUbicaciones, cargardatos,
                    ' carga_grupo and CrearRegistro. mtipdoc has to be set here, before
                    ' BucarUbicaciones, which sends it as @tipodoc.
                    NumeroDocumento = Dataprueba.Item("numint", i).Value
                    mtipdoc = Dataprueba.Item("tipodoc", i).Value

                    BucarUbicaciones(NumeroDocumento)
                    buscarBultos(NumeroDocumento, mtipdoc)

                    ' idbultos, cantidaBultos and pesoBultos are read right after buscarBultos and
                    ' prefill the package type, quantity and weight.
                    cbotiposBultos.SelectedValue = idbultos

                    Txtcantidadbul.Text = cantidaBultos
                    Txtpeso.Text = pesoBultos

                    DatosSalida.Visible = True
                Else
                    MsgBox("Registro Salida ya Realizado", MsgBoxStyle.Critical, "Sistema Renvalio-SVE")
                End If

        End Select
    End Sub
    ''' <summary>
    ''' Loads the locations that hold this document's goods into CboUbicaciones. The parameter is
    ''' untyped and goes into an Int parameter, so it must convert to an integer.
    ''' </summary>
    Public Sub BucarUbicaciones(ByVal NumeroDocumento) ' cargar Ubicación

        Dim connection As SqlConnection = getConnection()
        Dim da As SqlDataAdapter
        Dim cmdd As SqlCommand

        cmdd = New SqlCommand("SpBodegasSalida", connection)

        cmdd.Parameters.Add("@numdoc", SqlDbType.Int)
        cmdd.Parameters("@numdoc").Value = NumeroDocumento

        cmdd.Parameters.Add("@tipodoc", SqlDbType.Int)
        cmdd.Parameters("@tipodoc").Value = mtipdoc

        cmdd.CommandType = CommandType.StoredProcedure

        da = New SqlDataAdapter(cmdd)
        ' Fill appends to an existing table, so the old rows are cleared first. Without this,
        ' choosing a second document would show both documents' locations.
        If dS.Tables.Contains("Salidas") Then
            dS.Tables("Salidas").Clear()
        End If
        da.Fill(dS, "Salidas")

        With CboUbicaciones
            ' The shown text is ubicacion, but SelectedValue is bodega. Button6 and carga_grupo
            ' send that bodega value as @bodega.
            .DataSource = dS.Tables("Salidas")
            .DisplayMember = "ubicacion"
            .ValueMember = "bodega"
        End With

        connection.Close()

    End Sub


    ''' <summary>
    ''' Builds the CIRegistroSalida.xml object tree and serializes it to disk. There is one salida
    ''' per location row in "salidas", one bulto per matching "registro" row, and one item string
    ''' per matching "detasalidas" row.
    ''' </summary>
    Public Sub CrearRegistro()

        Dim textWriter As XmlTextWriter = Nothing
        Try
        cargardatos()

        Dim Doc As New CIRegistroSalida.xml
        Dim salida As New CIRegistroSalida.salida
        Dim bulto As New CIRegistroSalida.bulto
        Dim items As New CIRegistroSalida.items

        Dim i As Integer
        Dim i2 As Integer

        Dim arreglobultos() As CIRegistroSalida.bulto
        Dim arreglosalidas() As CIRegistroSalida.salida

        Dim rowsalidas As DataRow
        Dim numbulto As Integer
        Dim rowbultos As DataRow
        Dim rowdetasalidas As DataRow

        Dim str As String

        str = ""

        ' textvar is a shared field; enviarRegistro reads the file back from this exact path.
        textvar = "C:\XML\DocRegistraSalida" & NumeroDocumento & ".xml"

        textWriter = New XmlTextWriter(textvar, Encoding.UTF8)
        Dim xmlSerializer1 As XmlSerializer = New XmlSerializer(GetType(CIRegistroSalida.xml))

        'cargando datos del usuario
        With Doc
            .usuario_rut_numero = rutusuario

            ' Maps the check character to the enum member. A value outside 0–9 and "K", including
            ' a lowercase "k", matches no case and leaves the field at its default.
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

            i = 0
            i2 = 0


            ' ReDim takes an upper bound, so using the row count gives count+1 slots; only the
            ' first count slots are filled by the loop.
            ReDim arreglosalidas(dS.Tables("salidas").Rows.Count)

            For Each rowsalidas In dS.Tables("salidas").Rows

                numbulto = 0

                salida = New CIRegistroSalida.salida


                salida.ubicacion_origen_codigo = rowsalidas("ubicacion")


                ' The filter expression joins the row's bodega value straight into the text. For
                ' example, bodega 12 gives "bodega=12", which selects the registro rows for that
                ' location.
                ReDim arreglobultos(dS.Tables("registro").Select("bodega=" & rowsalidas("bodega")).Length)


                For Each rowbultos In dS.Tables("registro").Select("bodega=" & rowsalidas("bodega"))

                    bulto = New CIRegistroSalida.bulto

                    bulto.cantidad_bulto = rowbultos("cantidad")
                    bulto.peso_bulto = rowbultos("peso")
                    bulto.tipo_bulto_codigo = rowbultos("idbulto")


                    arreglobultos(numbulto) = bulto

                    salida.bulto = arreglobultos

                    ' ahora cargamos los items al arreglo, pero este item es la salida.


                    For Each rowdetasalidas In dS.Tables("detasalidas").Select("idsalida=" & rowbultos("idsalida"))

                        ' The items array is grown one slot at a time, with i2 as the index that
                        ' keeps running across bultos.
                        With bulto

                            ReDim Preserve .items(i2 + 1)

                        End With

                        ' Example: codigo 5, numvis 42 and numite 7 give "5-" + characters 3 to 6
                        ' of fechavis + "-000042-007". Mid starts at 1, and the padding keeps
                        ' numvis at 6 digits and numite at 3.
                        bulto.items(i2) = rowdetasalidas("codigo") & "-" & Mid(rowdetasalidas("fechavis"), 3, 4) & "-" & rowdetasalidas("numvis").ToString.PadLeft(6, "0") & "-" & rowdetasalidas("numite").ToString.PadLeft(3, "0")

                        i2 = i2 + 1

                    Next

                    i2 = i2 + 1

                    numbulto = numbulto + 1

                Next

                arreglosalidas(i) = salida

                ' The same array reference is assigned each pass, so after the last row it holds
                ' every salida built.
                .salida = arreglosalidas

                i = i + 1

            Next


        End With

        ' Writes an XML declaration with standalone="yes", then indents child elements by two
        ' spaces before the serializer writes Doc.
        textWriter.WriteStartDocument(True)
        textWriter.Formatting = Formatting.Indented
        textWriter.Indentation = 2
        xmlSerializer1.Serialize(textWriter, Doc)
        textWriter.Close()
        MsgBox("Archivo  Creado : " & textvar, MsgBoxStyle.Information, "Sistema SVE ")

        Finally
        ' This runs on success and on error. Dropping the three tables makes the next cargardatos
        ' and BucarUbicaciones start from empty tables instead of appending to old rows.
        If textWriter IsNot Nothing Then textWriter.Close()
        If dS.Tables.Contains("Detasalidas") Then dS.Tables.Remove("Detasalidas")
        If dS.Tables.Contains("Registro") Then dS.Tables.Remove("Registro")
        If dS.Tables.Contains("salidas") Then dS.Tables.Remove("salidas")
        End Try


        ' This is reached only if the Try block finished without an exception. A failure in
        ' writing propagates out and nothing is sent.
        enviarRegistro()


    End Sub
    ''' <summary>
    ''' Sends the XML file written by CrearRegistro as a string to
    ''' importarRegistracionSalidaDeUbicacion. On success it marks the document as finished and
    ''' refreshes the list.
    ''' </summary>
    Public Sub enviarRegistro()

        Dim connection As SqlConnection = getConnection()
        Dim Operaciones As WsregistrarEntradas.OperacionesDocumentosClient = Nothing

        Try

            ' If no file exists at textvar, nothing is sent; the Finally block still runs.
            If Not File.Exists(textvar) Then

                Exit Sub

            End If

            Dim str As String = ""
            Dim sR As StreamReader = New StreamReader(textvar)
            str = sR.ReadToEnd()
            sR.Close()

            Dim datos As New WsregistrarEntradas.importarRegistracionSalidaDeUbicacion
            Dim resultados As New WsregistrarEntradas.Respuesta
            Dim requestregistro As New WsregistrarEntradas.importarRegistracionSalidaDeUbicacionRequest
            Dim responseregistro As New WsregistrarEntradas.importarRegistracionSalidaDeUbicacionResponse
            Operaciones = New WsregistrarEntradas.OperacionesDocumentosClient

            datos.documentoXML = str

            ' A token is requested only when none is held yet; an existing mtoken is reused for
            ' later sends.
            If mtoken = Nothing Then
                obtenerToken(musuario, rutusuario, digusuario, passsve)
            End If

            With requestregistro
                .token = mtoken
                .importarRegistracionSalidaDeUbicacion = datos

            End With

            ' The returned Respuesta supplies the general message. The per-location results come
            ' back through responseregistro, which the call fills in.
            resultados = Operaciones.importarRegistracionSalidaDeUbicacion(requestregistro.token, datos, responseregistro)
            Dim listaresultados As WsregistrarEntradas.RespuestaRegistroSalidaUbicacionEO() = responseregistro.[return]

            Dim mensaje As String = resultados.resMensaje

            MsgBox(mensaje, MsgBoxStyle.Exclamation, "Sistema Sve")

            ' Exit Sub inside Try still runs Finally, so the client is aborted, but DatosSalida
            ' stays visible.
            If IsNothing(listaresultados) Then
                Exit Sub
            End If


            ' Only the first result decides success. Code "0" leads to finalizadocto and listar;
            ' anything else shows its TextoRespuesta.
            If listaresultados(0).CodigoRespuesta = "0" Then

                ' Only when tiposal is 301 does ingresobodega run, and it runs before the document
                ' is finished.
                If tiposal = 301 Then

                    ingresobodega()

                End If


                finalizadocto()

                listar()


            Else
                MsgBox("error " & listaresultados(0).TextoRespuesta, MsgBoxStyle.Critical)

            End If


            Operaciones.Close()

            DatosSalida.Visible = False

        Catch ex As Exception
            MessageBox.Show(ex.Message.ToString, "error", MessageBoxButtons.OK, MessageBoxIcon.Error)

        Finally

            If Operaciones IsNot Nothing Then
                ' Abort runs on every path, including after a normal Close, so the client never
                ' stays open past this method.
                Operaciones.Abort()
            End If

            ' The connection is closed only if getConnection returned it open; it is not used
            ' elsewhere in this method.
            If connection.State = ConnectionState.Open Then
                connection.Close()
                connection.Dispose()
            End If

        End Try


    End Sub


    ''' <summary>
    ''' Fills "Detasalidas" and "Registro" in dS for NumeroDocumento. CrearRegistro filters both
    ''' tables by bodega and idsalida.
    ''' </summary>
    Public Sub cargardatos()
        Dim da As SqlDataAdapter
        Dim da2 As SqlDataAdapter
        Dim cmdd As SqlCommand
        Dim cmd2 As SqlCommand

        Dim connection As SqlConnection = getConnection()

        cmd2 = New SqlCommand("SpRegistro", connection)
        cmdd = New SqlCommand("SpDetalleSalidas", connection)
        cmdd.Parameters.Add("@numdoc", SqlDbType.Int)
        cmdd.Parameters("@numdoc").Value = NumeroDocumento

        cmdd.CommandType = CommandType.StoredProcedure

        da = New SqlDataAdapter(cmdd)

        cmd2.Parameters.Add("@numdoc", SqlDbType.Int)
        cmd2.Parameters("@numdoc").Value = NumeroDocumento
        cmd2.CommandType = CommandType.StoredProcedure
        da2 = New SqlDataAdapter(cmd2)

        ' Fill appends to tables that already exist. Fresh results depend on CrearRegistro
        ' removing these tables in its Finally block.
        da.Fill(dS, "Detasalidas")
        da2.Fill(dS, "Registro")

        connection.Close()


    End Sub

    ''' <summary>
    ''' Validates the panel inputs, then saves one package record for the selected location and
    ''' starts carga_grupo.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click

        If CboUbicaciones.SelectedValue = Nothing Then
            MsgBox("No Existe Ubicaciones para Factura Verifique ", MsgBoxStyle.Information, "Sistema SVE")
            Exit Sub
        End If

        ' OrElse skips CDbl when the text is not numeric, so CDbl cannot throw here. A value such
        ' as "0.0" still counts as zero and is rejected.
        If Not IsNumeric(Txtcantidadbul.Text) OrElse CDbl(Txtcantidadbul.Text) = 0 Then
            MsgBox("Debe Indicar Cantidad de Bultos ", MsgBoxStyle.Information, "Sistema SVE")
            Txtcantidadbul.Focus()
            Exit Sub
        End If

        If Not IsNumeric(Txtpeso.Text) OrElse CDbl(Txtpeso.Text) = 0 Then
            MsgBox("Debe Indicar Peso Bultos ", MsgBoxStyle.Information, "Sistema SVE")
            Txtpeso.Focus()
            Exit Sub
        End If

        Dim connection As SqlConnection = Nothing
        Try
            connection = getConnection()

            Dim comm As New SqlCommand("SPIngresoRegistroSalidas", connection)

            comm.CommandType = CommandType.StoredProcedure

            Dim param As SqlParameter

            ' Val returns 0 for empty or non-numeric text. A fresh panel therefore sends 0, and
            ' the procedure returns the new id in @id.
            param = comm.Parameters.AddWithValue("@registro", Val(Txtregistro.Text))
            param = comm.Parameters.AddWithValue("@factura", NumeroDocumento)
            param = comm.Parameters.AddWithValue("@bodega", CboUbicaciones.SelectedValue)
            param = comm.Parameters.AddWithValue("@tipobultos", cbotiposBultos.SelectedValue)
            param = comm.Parameters.AddWithValue("@cantidad", Txtcantidadbul.Text)
            param = comm.Parameters.AddWithValue("@peso", Txtpeso.Text)

            param = comm.Parameters.Add("@id", SqlDbType.Int)

            param.Direction = ParameterDirection.Output
            param.Size = 9

            param = comm.Parameters.AddWithValue("@msg", "")
            param.Direction = ParameterDirection.Output
            param.Size = 200
            ' ExecuteScalar needs an open connection, so getConnection is expected to return one.
            ' The returned scalar is ignored; only the output parameters are read.
            comm.ExecuteScalar()
            ' The new id is written back to Txtregistro because carga_grupo sends that text as
            ' @registro for each detail row.
            Txtregistro.Text = comm.Parameters("@id").Value.ToString

            carga_grupo()

        Catch ex As Exception
            MsgBox("Error de Aplicación : " & ex.Message, MsgBoxStyle.Information, "Sistema SVE")
        Finally
            If connection IsNot Nothing Then
                connection.Close()
            End If
        End Try

    End Sub


    ''' <summary>
    ''' Saves each row that DetalleGrupo returns for the document, type and selected bodega as a
    ''' detail of the record in Txtregistro. Then it shows a completion message and runs
    ''' CrearRegistro, which also sends the file.
    ''' </summary>
    Public Sub carga_grupo()

        Dim dtGrupo As New DataTable
        Dim codigo As Integer
        Dim numvis As Integer
        Dim numite As Integer
        Dim fechavis As Integer

        dtGrupo = DetalleGrupo(NumeroDocumento, mtipdoc, CboUbicaciones.SelectedValue)

        If dtGrupo.Rows.Count > 0 Then

            Dim connection As SqlConnection = Nothing
            Try
                connection = getConnection()
                For Each row As DataRow In dtGrupo.Rows

                    ' codigo always equals mtipdoc, so @codigo and @tipodoc carry the same value.
                    codigo = mtipdoc

                    numite = row("numite")
                    numvis = row("numvis")
                    fechavis = row("fechavis")

                    Dim comm As New SqlCommand("SpIngresoDetalleSalidas", connection)

                    comm.CommandType = CommandType.StoredProcedure

                    Dim param As SqlParameter
                    param = comm.Parameters.AddWithValue("@registro", Txtregistro.Text)
                    param = comm.Parameters.AddWithValue("@bodega", CboUbicaciones.SelectedValue)
                    param = comm.Parameters.AddWithValue("@item", numite)
                    param = comm.Parameters.AddWithValue("@factura", NumeroDocumento)
                    param = comm.Parameters.AddWithValue("@codigo", codigo)
                    param = comm.Parameters.AddWithValue("@numvis", numvis)
                    param = comm.Parameters.AddWithValue("@tipodoc", mtipdoc)
                    param = comm.Parameters.AddWithValue("@fechavis", fechavis)


                    param = comm.Parameters.AddWithValue("@msg", "")
                    param.Direction = ParameterDirection.Output
                    param.Size = 200
                    comm.ExecuteScalar()


                    ' Button2 becomes enabled once at least one detail row has been saved.
                    Button2.Enabled = True

                Next

            Catch ex As Exception
                MsgBox("Error de Aplicación : " & ex.Message, MsgBoxStyle.Information, "Sistema Control Renvalio-SVE")
                ' After a failed insert, Exit Sub skips the completion message, CrearRegistro and
                ' the reset of the text boxes.
                Exit Sub
            Finally
                If connection IsNot Nothing Then
                    connection.Close()
                End If
            End Try
        Else

        End If


        ' This line is reached even when DetalleGrupo returned no rows, so the XML is still built
        ' and sent.
        MsgBox("Carga Completada", MsgBoxStyle.Exclamation)

        CrearRegistro()

        ' The boxes are reset only after CrearRegistro and enviarRegistro have returned, which
        ' leaves the panel ready for a new record.
        Txtregistro.Text = 0
        Txtcantidadbul.Text = 0
        Txtpeso.Text = 0

    End Sub


    Sub finalizadocto()

        Dim connection As SqlConnection = Nothing
        Try
            Dim estado As String

            connection = getConnection()

            Dim comm As New SqlCommand("Act_ventas", connection)

            estado = "TERMINADO"
            comm.CommandType = CommandType.StoredProcedure

            Dim param As SqlParameter
            param = comm.Parameters.AddWithValue("@factura", NumeroDocumento)
            param = comm.Parameters.AddWithValue("@estado", estado)

            param = comm.Parameters.AddWithValue("@msg", "")
            param.Direction = ParameterDirection.Output
            param.Size = 200
            comm.ExecuteScalar()

            ' @msg holds up to 200 characters of the procedure's reply and is shown whether or not
            ' the update changed anything.
            MessageBox.Show(comm.Parameters("@msg").Value.ToString, "Registro Creado", MessageBoxButtons.OK, MessageBoxIcon.Information)

        Catch ex As Exception

            MsgBox("Error de Aplicación : " & ex.Message, MsgBoxStyle.Information, "Sistema SVE")
        Finally
            If connection IsNot Nothing Then
                connection.Close()
            End If
        End Try

    End Sub

End Class
End Namespace
