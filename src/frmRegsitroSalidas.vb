' Records how an invoice's goods leave their warehouse locations, then reports that exit to an
' external web service. Picking an invoice, through the lookup dialog or by typing it and leaving
' DecIDGlobal, loads its warehouses, groups and group detail. For a chosen warehouse, Button6
' saves one registration with bundle count and weight, and BtoDetalle and BtoAgregar attach
' checked items to it. Button2 then reads the saved data into the form-level dS, serializes it to
' an XML file whose path it keeps in textvar, and hands that file to enviarRegistro.
' enviarRegistro calls the web service and, on success, finalizadocto marks the invoice as
' finished.
Imports System.Xml
Namespace Renvalio
Public Class frmRegsitroSalidas
    ''' <summary>
    ''' Filled only by ingresobodega. Its Cabecera and Detalle tables are never cleared, so each
    ''' call adds rows to the ones already there.
    ''' </summary>
    Dim drca As New DataSet
    ''' <summary>
    ''' dvw views the groups of the current invoice and dvgrupo the detail of the selected group.
    ''' Each is replaced on every reload.
    ''' </summary>
    Dim dvw, dvgrupo As DataView
    ''' <summary>
    ''' Shared by the LostFocus handler, cargardatos and Button2. It holds the Salidas, Detasalidas
    ''' and Registro tables that Button2 reads together and then drops.
    ''' </summary>
    Dim dS As New DataSet
    ''' <summary>
    ''' Path of the last XML file written by Button2, which enviarRegistro reads back.
    ''' </summary>
    Dim textvar As String = ""
    ''' <summary>
    ''' No Open call is made before the readers run, so this code relies on getConnection returning
    ''' an already open connection. Both combos are loaded one after the other over that one
    ''' connection.
    ''' </summary>
    Private Sub frmRegsitroSalidas_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The three boxes start at zero so Button6's numeric checks have a value to compare. A
        ' registration number of 0 is what Button6 sends for the next registration.
        Txtregistro.Text = 0
        Txtcantidadbul.Text = 0
        Txtpeso.Text = 0
        TabPage2.Enabled = False
        'Cargar combos
        Dim cbocn As SqlClient.SqlConnection = getConnection()
        Dim sqlcom As SqlClient.SqlCommand = New SqlClient.SqlCommand
        sqlcom.Connection = cbocn
        ' carga documentos
        Dim Cbovend As New DataTable
        sqlcom.CommandText = "select * from documentos "
        Cbovend.TableName = "vendedor"
        Cbovend.Load(sqlcom.ExecuteReader())
        With cbodocumentos
            .DataSource = Cbovend
            .DisplayMember = "nombre"
            .ValueMember = "documentos"
        End With
        'carga tipos bultos
        Dim dsbultos As New DataTable
        Dim sqlcmd As New SqlClient.SqlCommand("tiposbultos", cbocn)
        sqlcmd.Connection = cbocn
        sqlcmd.CommandType = CommandType.StoredProcedure
        dsbultos.TableName = "tiposbultos"
        dsbultos.Load(sqlcmd.ExecuteReader())
        ' The bundle type combo's SelectedValue is the codigo column, which Button6 sends as
        ' @tipobultos.
        With cbotiposBultos
            .DataSource = dsbultos
            .DisplayMember = "descrip"
            .ValueMember = "codigo"
        End With
        cbocn.Close()
    End Sub
    ''' <summary>
    ''' Runs on leaving the invoice box. It loads the warehouse locations for this invoice and the
    ''' document type in mtipdoc, then refreshes the group list and the group detail.
    ''' </summary>
    Private Sub DecIDGlobal_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles DecIDGlobal.LostFocus
        Dim cbocn As SqlClient.SqlConnection = getConnection()
        Dim sqlcmd As New SqlClient.SqlCommand("SpBodegasSalida", cbocn)
        Dim adpt As SqlClient.SqlDataAdapter
        sqlcmd.Parameters.Add("@numdoc", SqlDbType.Int)
        ' The text is assigned to an Int parameter, so a non-numeric invoice number fails when the
        ' procedure runs, not here.
        sqlcmd.Parameters("@numdoc").Value = DecIDGlobal.Text
        sqlcmd.Parameters.Add("@tipodoc", SqlDbType.Int)
        sqlcmd.Parameters("@tipodoc").Value = mtipdoc
        sqlcmd.CommandType = CommandType.StoredProcedure
        adpt = New SqlClient.SqlDataAdapter(sqlcmd)
        ' Fill adds rows to the form-level Salidas table, so it is emptied first: leaving the box
        ' again, or for another invoice, lists only this invoice's warehouses. Button2_Click drops it
        ' after the XML is written.
        If dS.Tables.Contains("Salidas") Then dS.Tables("Salidas").Clear()
        adpt.Fill(dS, "Salidas")
        With CboUbicaciones
            ' The bodega column becomes SelectedValue, which Button6, BtoAgregar and BtoDetalle
            ' send as the warehouse.
            .DataSource = dS.Tables("Salidas")
            .DisplayMember = "ubicacion"
            .ValueMember = "bodega"
        End With
        cbocn.Close()
        ' carga_grupo runs before detallegrupo, and detallegrupo uses whatever group is in mgrupo
        ' at that moment, which may have been set for an earlier invoice.
        carga_grupo()
        detallegrupo()
    End Sub
    ''' <summary>
    ''' Loads the groups saved for the invoice into Datagrupo through a fresh DataSet, so earlier
    ''' groups never accumulate.
    ''' </summary>
    Sub carga_grupo()
        'carga basica de grupos
        Dim dsgru As New DataSet
        Dim adap As SqlClient.SqlDataAdapter
        Dim cn As SqlClient.SqlConnection
        cn = getConnection()
        Dim cmd As New SqlClient.SqlCommand("SpgruposSalidaBodegas", cn)
        cmd.Parameters.Add("@numdoc", SqlDbType.Int)
        cmd.Parameters("@numdoc").Value = DecIDGlobal.Text
        cmd.CommandType = CommandType.StoredProcedure
        adap = New SqlClient.SqlDataAdapter(cmd)
        adap.Fill(dsgru)
        dvw = dsgru.Tables(0).DefaultView
        With Datagrupo
            .DataSource = dvw
            ' The detail button is only ever switched on here. An invoice with no groups leaves it
            ' in whatever state it was already in.
            If dvw.Count > 0 Then
                BtoDetalle.Enabled = True
            End If
        End With
        cn.Close()
    End Sub
    ''' <summary>
    ''' Fills dS with the item rows (Detasalidas) and the registrations (Registro) for the invoice.
    ''' Fill appends rows, so Button2 must drop these tables after use or the next run would hold
    ''' duplicates.
    ''' </summary>
    Sub cargardatos()
        Dim cbocn As SqlClient.SqlConnection = getConnection()
        Dim adapt, adapt2 As SqlClient.SqlDataAdapter
        Dim sqlcmd, sqlcmd2 As SqlClient.SqlCommand
        sqlcmd2 = New SqlClient.SqlCommand("SpRegistro", cbocn)
        sqlcmd = New SqlClient.SqlCommand("SpDetalleSalidas", cbocn)
        sqlcmd.Parameters.Add("@numdoc", SqlDbType.Int)
        sqlcmd.Parameters("@numdoc").Value = DecIDGlobal.Text
        sqlcmd.CommandType = CommandType.StoredProcedure
        adapt = New SqlClient.SqlDataAdapter(sqlcmd)
        sqlcmd2.Parameters.Add("@numdoc", SqlDbType.Int)
        sqlcmd2.Parameters("@numdoc").Value = DecIDGlobal.Text
        sqlcmd2.CommandType = CommandType.StoredProcedure
        adapt2 = New SqlClient.SqlDataAdapter(sqlcmd2)
        adapt.Fill(dS, "Detasalidas")
        adapt2.Fill(dS, "Registro")
        cbocn.Close()
    End Sub
    ''' <summary>
    ''' Builds the XML for the whole invoice. Each row of Salidas becomes one salida, each Registro
    ''' row of that warehouse becomes one bulto, and each Detasalidas row of that registration
    ''' becomes one item string. The file is then written and sent.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        cargardatos()
        'GENERACION DE LA ESTRUCTURA PARA  xml
        Dim flagxml As String = ""
        ' The file name carries the invoice number. Invoice 1234 gives DocRegistraSalida1234.xml,
        ' and an earlier file for the same invoice is overwritten.
        textvar = "C:/XML/DocRegistraSalida" & Me.DecIDGlobal.Text & ".xml"
        Dim XTW As XmlTextWriter = New XmlTextWriter(textvar, System.Text.Encoding.UTF8)
        Dim raiz As New Renvalio.CIRegistroSalida.xml
        Dim dato As New Renvalio.CIRegistroSalida.salida
        Dim bulto As New Renvalio.CIRegistroSalida.bulto
        Dim ite As New Renvalio.CIRegistroSalida.items
        Dim CFile As System.Xml.Serialization.XmlSerializer
        CFile = New System.Xml.Serialization.XmlSerializer(GetType(Renvalio.CIRegistroSalida.xml))
        ' Registro
        With raiz
            .usuario_rut_numero = rutusuario
            ' Maps the check character held in digusuario to the matching enum member. Any value
            ' outside these eleven, such as a lowercase k, matches no case and leaves the property
            ' at its default.
            Select Case digusuario
                Case "1" : .usuario_rut_dv = CIRegistroSalida.usuario_rut_dv.Item1
                Case "2" : .usuario_rut_dv = CIRegistroSalida.usuario_rut_dv.Item2
                Case "3" : .usuario_rut_dv = CIRegistroSalida.usuario_rut_dv.Item3
                Case "4" : .usuario_rut_dv = CIRegistroSalida.usuario_rut_dv.Item4
                Case "5" : .usuario_rut_dv = CIRegistroSalida.usuario_rut_dv.Item5
                Case "6" : .usuario_rut_dv = CIRegistroSalida.usuario_rut_dv.Item6
                Case "7" : .usuario_rut_dv = CIRegistroSalida.usuario_rut_dv.Item7
                Case "8" : .usuario_rut_dv = CIRegistroSalida.usuario_rut_dv.Item8
                Case "9" : .usuario_rut_dv = CIRegistroSalida.usuario_rut_dv.Item9
                Case "0" : .usuario_rut_dv = CIRegistroSalida.usuario_rut_dv.Item0
                Case "K" : .usuario_rut_dv = CIRegistroSalida.usuario_rut_dv.k

            End Select
            Dim i, j As Integer
            i = 0
            j = 0
            ' The table was filled as "Salidas". DataSet table lookup ignores case when only one
            ' name matches, so "salidas" still finds it.
            Dim arrSalida(dS.Tables("salidas").Rows.Count) As Renvalio.CIRegistroSalida.salida
            For Each x As DataRow In dS.Tables("salidas").Rows
                Dim k As Integer = 0
                Dim p As New Renvalio.CIRegistroSalida.salida
                p.ubicacion_origen_codigo = x("ubicacion")
                ' The bodega value is joined into a filter expression, so warehouse 5 gives
                ' "bodega=5", which selects the registrations saved for that warehouse.
                Dim arrBulto(dS.Tables("registro").Select("bodega=" & x("bodega")).Length) As Renvalio.CIRegistroSalida.bulto
                For Each q As DataRow In dS.Tables("registro").Select("bodega=" & x("bodega"))
                    Dim r As New Renvalio.CIRegistroSalida.bulto
                    r.cantidad_bulto = q("cantidad")
                    r.peso_bulto = q("peso")
                    r.tipo_bulto_codigo = q("idbulto")
                    arrBulto(k) = r
                    ' The same array is assigned on every pass. Because an array is a reference,
                    ' the salida ends up holding every bulto filled so far.
                    p.bulto = arrBulto
                    ' Item rows are linked to their registration through idsalida, built the same
                    ' way as the bodega filter.
                    For Each w As DataRow In dS.Tables("detasalidas").Select("idsalida=" & q("idsalida"))
                        With r
                            ReDim Preserve .items(j + 1)
                        End With
                        ' Each item becomes code, four characters of fechavis starting at its
                        ' third, the visa number padded to six digits and the item number padded
                        ' to three. For example, codigo 12, numvis 345 and numite 7 give
                        ' "12-xxxx-000345-007", where xxxx is that slice of fechavis.
                        r.items(j) = w("codigo") & "-" & Mid(w("fechavis"), 3, 4) & "-" & w("numvis").ToString.PadLeft(6, "0") & "-" & w("numite").ToString.PadLeft(3, "0")
                        j = j + 1
                    Next
                    j = j + 1
                    k = k + 1
                Next
                arrSalida(i) = p
                .salida = arrSalida
                i = i + 1
            Next
        End With
        'fin registro
        XTW.WriteStartDocument(True)
        XTW.Formatting = Formatting.Indented
        XTW.Indentation = 2
        CFile.Serialize(XTW, raiz)
        XTW.Close()
        MsgBox("Archivo  Creado : " & textvar, MsgBoxStyle.Information, "Sistema SVE ")
        ' Dropping the three tables lets the next run refill them from scratch, since cargardatos
        ' and the LostFocus handler would otherwise add to them.
        dS.Tables.Remove("Detasalidas")
        dS.Tables.Remove("Registro")
        Me.dS.Tables.Remove("salidas")
        ' Sending happens after the tables are dropped. It works only from the file named in
        ' textvar, not from dS.
        enviarRegistro()
        ' Once the file is sent, both buttons stay off until a group is selected or its detail
        ' reloads, which switch them back on.
        Button2.Enabled = False
        BtoeliGrupo.Enabled = False

    End Sub
    ''' <summary>
    ''' Sends the XML text of textvar to the web service. A missing file ends the call silently, and
    ''' any exception is shown in a message box.
    ''' </summary>
    Sub enviarRegistro()
        Dim cbocn As SqlClient.SqlConnection
        cbocn = getConnection()
        Dim msj As String
        Try
            If Not IO.File.Exists(textvar) Then
                Exit Sub
            End If
            Dim texto As String = ""
            Dim sr As New IO.StreamReader(textvar)
            texto = sr.ReadToEnd()
            sr.Close()
            Dim Entrada As New WsregistrarEntradas.importarRegistracionSalidaDeUbicacion
            Dim resp As New WsregistrarEntradas.Respuesta
            Dim entr As New WsregistrarEntradas.importarRegistracionSalidaDeUbicacionRequest
            Dim llamaws As New WsregistrarEntradas.importarRegistracionSalidaDeUbicacionResponse
            Dim regform As New WsregistrarEntradas.OperacionesDocumentosClient
            'asignacion de valores
            'seguro que el documento tenga sólo 1 salida
            Entrada.documentoXML = texto

            'llamada al ws
            If mtoken = Nothing Then
                obtenerToken(musuario, rutusuario, digusuario, passsve, rutAgente, digAgente)
            End If
            With entr
                .token = mtoken
                .importarRegistracionSalidaDeUbicacion = Entrada
            End With
            ' llamaws is passed in to receive the response. Its return array is read right after,
            ' while resMensaje from the returned Respuesta is always shown first.
            resp = regform.importarRegistracionSalidaDeUbicacion(entr.token, Entrada, llamaws)
            Dim s As WsregistrarEntradas.RespuestaRegistroSalidaUbicacionEO() = llamaws.[return]
            msj = resp.resMensaje
            MsgBox(msj, MsgBoxStyle.Exclamation, "Sistema Sve")
            If IsNothing(s) Then
                Exit Sub
            End If
            ' Only the first response entry is checked. A code of "0" counts as success and closes
            ' the invoice through finalizadocto, and any other code shows that entry's text.
            If s(0).CodigoRespuesta = "0" Then
                If tiposal = 301 Then
                End If
                finalizadocto()
            Else
                MsgBox("error " & s(0).TextoRespuesta, MsgBoxStyle.Critical)
            End If
            regform.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message.ToString, "error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            If cbocn.State = ConnectionState.Open Then
                cbocn.Close()
                cbocn.Dispose()
            End If
        End Try
    End Sub
    ''' <summary>
    ''' Sets the document type from cbodocumentos and opens the lookup dialog. The chosen invoice
    ''' number comes back through mnumint.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        mestado = "VISADO"
        mtipdoc = cbodocumentos.SelectedValue

        Dim ayuda As New frmConsultaEnvios
        ayuda.ShowDialog()
        ayuda.Dispose()
        Me.DecIDGlobal.Text = mnumint
        ' Focusing the box means the next focus change fires its LostFocus handler, which loads
        ' the invoice's warehouses and groups.
        Me.DecIDGlobal.Focus()
    End Sub
    Sub finalizadocto()
        Try
            Dim cbocn As SqlClient.SqlConnection = getConnection()
            Dim vparame As SqlClient.SqlParameter
            Dim Cmdinsert As New SqlClient.SqlCommand("Act_ventas", cbocn)
            Dim estad As String = "TERMINADO"
            Cmdinsert.CommandType = CommandType.StoredProcedure

            vparame = Cmdinsert.Parameters.AddWithValue("@factura", DecIDGlobal.Text)
            vparame = Cmdinsert.Parameters.AddWithValue("@estado", estad)
            vparame = Cmdinsert.Parameters.AddWithValue("@msg", "")
            vparame.Direction = ParameterDirection.Output
            vparame.Size = 200
            Cmdinsert.ExecuteScalar()
            cbocn.Close()
            MessageBox.Show(Cmdinsert.Parameters("@msg").Value.ToString, "Registro Creado", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Catch ex As Exception
            MsgBox("Error de Aplicación : " & ex.Message, MsgBoxStyle.Information, "Sistema SVE")
        End Try
    End Sub
    ''' <summary>
    ''' Checks that an invoice, a warehouse, a bundle count and a weight are present before saving a
    ''' registration for the selected warehouse.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        If DecIDGlobal.Text = Nothing Then
            MsgBox("Debe Ingresar N° Factura ", MsgBoxStyle.Information, "Sistema SVE")
            DecIDGlobal.Focus()
            Exit Sub
        End If
        If CboUbicaciones.SelectedValue = Nothing Then
            MsgBox("No Existe Ubicaciones para Factura Verifique ", MsgBoxStyle.Information, "Sistema SVE")
            DecIDGlobal.Focus()
            Exit Sub
        End If
        ' The text is compared with the number 0, so "0" or "0.0" are both turned away. The
        ' Validating handlers turn an empty box into 0 before this check.
        If Txtcantidadbul.Text = 0 Then
            MsgBox("Debe Indicar Cantidad de Bultos ", MsgBoxStyle.Information, "Sistema SVE")
            Txtcantidadbul.Focus()
            Exit Sub
        End If
        If Txtpeso.Text = 0 Then
            MsgBox("Debe Indicar Peso Bultos ", MsgBoxStyle.Information, "Sistema SVE")
            Txtpeso.Focus()
            Exit Sub
        End If
        'ahora que siga el registro 
        Try
            Dim cbocn As SqlClient.SqlConnection = getConnection()
            Dim vparame As SqlClient.SqlParameter
            Dim Cmdinsert As New SqlClient.SqlCommand("SPIngresoRegistroSalidas", cbocn)
            Cmdinsert.CommandType = CommandType.StoredProcedure
            ' Val turns the box into a number, giving 0 for the value set on load and after
            ' BtoAgregar.
            vparame = Cmdinsert.Parameters.AddWithValue("@registro", Val(Txtregistro.Text))
            vparame = Cmdinsert.Parameters.AddWithValue("@factura", DecIDGlobal.Text)
            vparame = Cmdinsert.Parameters.AddWithValue("@bodega", CboUbicaciones.SelectedValue)
            vparame = Cmdinsert.Parameters.AddWithValue("@tipobultos", cbotiposBultos.SelectedValue)
            vparame = Cmdinsert.Parameters.AddWithValue("@cantidad", Txtcantidadbul.Text)
            vparame = Cmdinsert.Parameters.AddWithValue("@peso", Txtpeso.Text)
            vparame = Cmdinsert.Parameters.Add("@id", SqlDbType.Int)
            vparame.Direction = ParameterDirection.Output
            vparame.Size = 9
            vparame = Cmdinsert.Parameters.AddWithValue("@msg", "")
            vparame.Direction = ParameterDirection.Output
            vparame.Size = 200
            ' The procedure returns the registration id in @id. It is written to Txtregistro so
            ' BtoAgregar files the selected items under that registration.
            Cmdinsert.ExecuteScalar()
            cbocn.Close()
            Txtregistro.Text = Cmdinsert.Parameters("@id").Value.ToString
            MessageBox.Show(Cmdinsert.Parameters("@msg").Value.ToString, "Registro Creado", MessageBoxButtons.OK, MessageBoxIcon.Information)
            BtoDetalle.Enabled = True
            carga_grupo()
        Catch ex As Exception
            MsgBox("Error de Aplicación : " & ex.Message, MsgBoxStyle.Information, "Sistema SVE")
        End Try

    End Sub

    ''' <summary>
    ''' For every grid row whose Seleccion box is ticked, it saves the item under the current
    ''' registration and warehouse. It then resets the form for the next registration.
    ''' </summary>
    Private Sub BtoAgregar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtoAgregar.Click
        If DataCarga.Rows.Count > 0 Then
            Dim cn As SqlClient.SqlConnection = Nothing
            Try
                For i = 0 To DataCarga.Rows.Count - 1
                    Dim codigo As Integer = DataCarga.Item("codigo", i).Value
                    Dim ite As Integer = DataCarga.Item("numite", i).Value
                    Dim noon As Integer = DataCarga.Item("numvis", i).Value
                    Dim fech As Integer = DataCarga.Item("fechavis", i).Value
                    Dim marcado As Boolean = DataCarga.Item("Seleccion", i).Value
                    ' A new connection is taken for each row and closed at the end of the pass.
                    ' The Finally block closes the last one if an insert fails midway.
                    cn = getConnection()
                    Dim paramete As SqlClient.SqlParameter
                    Dim cmdgua As New SqlClient.SqlCommand("SpIngresoDetalleSalidas", cn)
                    If marcado Then
                        cmdgua.CommandType = CommandType.StoredProcedure
                        paramete = cmdgua.Parameters.AddWithValue("@registro", Txtregistro.Text)
                        paramete = cmdgua.Parameters.AddWithValue("@bodega", CboUbicaciones.SelectedValue)
                        paramete = cmdgua.Parameters.AddWithValue("@item", ite)
                        paramete = cmdgua.Parameters.AddWithValue("@factura", DecIDGlobal.Text)
                        paramete = cmdgua.Parameters.AddWithValue("@codigo", codigo)
                        paramete = cmdgua.Parameters.AddWithValue("@numvis", noon)
                        paramete = cmdgua.Parameters.AddWithValue("@tipodoc", mtipdoc)
                        paramete = cmdgua.Parameters.AddWithValue("@fechavis", fech)
                        paramete = cmdgua.Parameters.AddWithValue("@msg", "")
                        paramete.Direction = ParameterDirection.Output
                        paramete.Size = 200
                        cmdgua.ExecuteScalar()
                        ' Sending becomes possible as soon as one item is saved.
                        Button2.Enabled = True
                    End If
                    cn.Close()
                Next
            Catch ex As Exception
                MsgBox("Error de Aplicación : " & ex.Message, MsgBoxStyle.Information, "Sistema Control Gruas")
            Finally
                If cn IsNot Nothing Then cn.Close()
            End Try
        End If

        ' These lines run whether or not the grid had rows or an insert failed. Resetting
        ' Txtregistro to 0 keeps later items from joining the registration just finished.
        MsgBox("Carga Completada", MsgBoxStyle.Exclamation)
        Txtregistro.Text = 0
        Txtcantidadbul.Text = 0
        Txtpeso.Text = 0

        Pcarga.Visible = False
    End Sub

    ''' <summary>
    ''' Lists the invoice items held in the selected warehouse and shows the selection panel where
    ''' BtoAgregar picks them up.
    ''' </summary>
    Private Sub BtoDetalle_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtoDetalle.Click
        Dim dsX As New DataSet
        Dim adapt As SqlClient.SqlDataAdapter
        Dim cn As SqlClient.SqlConnection
        cn = getConnection()
        Dim cmd As New SqlClient.SqlCommand("SpDetsalida", cn)
        cmd.Parameters.Add("@numdoc", SqlDbType.Int)
        cmd.Parameters("@numdoc").Value = DecIDGlobal.Text
        cmd.Parameters.Add("@tipodoc", SqlDbType.Int)
        cmd.Parameters("@tipodoc").Value = mtipdoc
        cmd.Parameters.Add("@bodega", SqlDbType.Int)
        cmd.Parameters("@bodega").Value = CboUbicaciones.SelectedValue
        cmd.CommandType = CommandType.StoredProcedure
        adapt = New SqlClient.SqlDataAdapter(cmd)
        adapt.Fill(dsX, "ItemesSalidas")
        cn.Close()
        With DataCarga
            .DataSource = dsX.Tables("ItemesSalidas")
        End With
        Pcarga.Visible = True
    End Sub

    ''' <summary>
    ''' Ticks every row so BtoAgregar saves them all.
    ''' </summary>
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        Dim marcado As Boolean = True
        For i = 0 To DataCarga.Rows.Count - 1
            DataCarga.Item("Seleccion", i).Value = marcado
        Next
    End Sub

    ''' <summary>
    ''' Clears every tick so no row is saved until chosen again.
    ''' </summary>
    Private Sub BtoNoselecion_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtoNoselecion.Click
        Dim marcado As Boolean = False
        For i = 0 To DataCarga.Rows.Count - 1
            DataCarga.Item("Seleccion", i).Value = marcado
        Next
    End Sub

    Private Sub BtoSalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtoSalir.Click
        Pcarga.Visible = False
    End Sub

    ''' <summary>
    ''' Lets through digits, one decimal point and backspace. The number of dots already typed is
    ''' the number of pieces after splitting, minus one. With "12.5" in the box, splitting gives two
    ''' pieces, so a second "." is refused.
    ''' </summary>
    Private Sub Txtcantidadbul_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Txtcantidadbul.KeyPress
        Dim arreglo() As String = Txtcantidadbul.Text.Split("."c)
        Dim count As Byte = 0
        For i As Integer = 0 To arreglo.Length - 1
            count += 1
        Next
        count = count - 1
        ' In Visual Basic And binds tighter than Or. A key is refused when it is neither a digit
        ' nor a dot, or when it is a dot and the text already has one.
        If (Not Char.IsDigit(e.KeyChar) And Not e.KeyChar = "." Or e.KeyChar = "." And count <> 0) Then
            e.Handled = True
        End If
        'Obliga a que borre al poder digitar datos
        If e.KeyChar = ChrW(Keys.Back) Then e.Handled = False
    End Sub

    ''' <summary>
    ''' Same key filter as the bundle count box. It checks the whole text, so a dot is refused even
    ''' when the existing one is selected for replacement.
    ''' </summary>
    Private Sub Txtpeso_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Txtpeso.KeyPress
        Dim arreglo() As String = Txtpeso.Text.Split("."c)
        Dim count As Byte = 0
        For i As Integer = 0 To arreglo.Length - 1
            count += 1
        Next
        count = count - 1
        If (Not Char.IsDigit(e.KeyChar) And Not e.KeyChar = "." Or e.KeyChar = "." And count <> 0) Then
            e.Handled = True
        End If
        'Obliga a que borre al poder digitar datos
        If e.KeyChar = ChrW(Keys.Back) Then e.Handled = False
    End Sub

    ''' <summary>
    ''' Warns when the invoice box is left empty. e.Cancel is not set, so focus can still move on.
    ''' </summary>
    Private Sub DecIDGlobal_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles DecIDGlobal.Validating

        If DecIDGlobal.Text = Nothing Then
            MsgBox("Debe Ingresar Valor")
            DecIDGlobal.Focus()
        End If
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Remembers the group in the first column of the clicked row in mgrupo. It also turns on group
    ''' deletion, which works on the invoice and document type, not on mgrupo.
    ''' </summary>
    Private Sub Datagrupo_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Datagrupo.CellClick
        BtoeliGrupo.Enabled = True
        Dim f As Integer
        f = Datagrupo.CurrentCellAddress.Y
        mgrupo = CInt(Datagrupo.Item(0, f).Value)
    End Sub

    ''' <summary>
    ''' Like the click handler, but also reloads the detail grid for that group.
    ''' </summary>
    Private Sub Datagrupo_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Datagrupo.DoubleClick
        Dim f As Integer
        f = Datagrupo.CurrentCellAddress.Y
        mgrupo = CInt(Datagrupo.Item(0, f).Value)
        detallegrupo()
    End Sub
    ''' <summary>
    ''' The local dS hides the form field of the same name. This fill therefore never touches the
    ''' Salidas, Detasalidas or Registro tables that Button2 relies on.
    ''' </summary>
    Sub detallegrupo()
        Dim dS As New DataSet
        Dim cbocn As SqlClient.SqlConnection
        Dim adpt1 As SqlClient.SqlDataAdapter

        cbocn = getConnection()
        Dim sqlCom1 As New SqlClient.SqlCommand("SpVistaDetalleGrupo", cbocn)
        sqlCom1.Parameters.Add("@num", SqlDbType.Int)
        sqlCom1.Parameters("@num").Value = mgrupo
        sqlCom1.CommandType = CommandType.StoredProcedure
        adpt1 = New SqlClient.SqlDataAdapter(sqlCom1)
        adpt1.Fill(dS, "Detgrupo")
        dvgrupo = dS.Tables(0).DefaultView
        ' A group that has detail rows re-enables sending. An empty group leaves the button as it
        ' was.
        If dvgrupo.Table.Rows.Count > 0 Then
            Me.Button2.Enabled = True
        End If
        With DataDetGrupo
            .DataSource = dvgrupo
        End With
        cbocn.Close()
    End Sub

    ''' <summary>
    ''' After confirmation, it calls SpEliGrupoRegistroSalida with the invoice and document type,
    ''' shows the returned message and reloads the group list.
    ''' </summary>
    Private Sub BtoeliGrupo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtoeliGrupo.Click
        Dim con As MsgBoxResult
        con = MsgBox("Elimina Grupo", MsgBoxStyle.OkCancel + MsgBoxStyle.Question + MsgBoxStyle.Critical)
        If con = MsgBoxResult.Ok Then
            Try
                Dim cbocn As SqlClient.SqlConnection = getConnection()
                Dim vparame As SqlClient.SqlParameter
                Dim Cmdinsert As New SqlClient.SqlCommand("SpEliGrupoRegistroSalida", cbocn)
                Cmdinsert.CommandType = CommandType.StoredProcedure
                vparame = Cmdinsert.Parameters.AddWithValue("@mnum", Me.DecIDGlobal.Text)
                vparame = Cmdinsert.Parameters.AddWithValue("@tipodoc", mtipdoc)
                vparame = Cmdinsert.Parameters.AddWithValue("@msg", "")
                vparame.Direction = ParameterDirection.Output
                vparame.Size = 200
                Cmdinsert.Connection = cbocn
                Cmdinsert.ExecuteScalar()
                cbocn.Close()
                MessageBox.Show(Cmdinsert.Parameters("@msg").Value.ToString, "Registro Eliminado", MessageBoxButtons.OK, MessageBoxIcon.Information)
                carga_grupo()
            Catch ex As Exception
                MsgBox("Error de Aplicación : " & ex.Message, MsgBoxStyle.Information, "Sistema SVE")
            End Try
        Else
            MsgBox("Acción Cancelada", MsgBoxStyle.Critical)

        End If
    End Sub

    ''' <summary>
    ''' Takes the group from Datagrupo's current row, the same as the Datagrupo handlers, and does
    ''' not reload the detail.
    ''' </summary>
    Private Sub DataDetGrupo_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataDetGrupo.DoubleClick
        Dim f As Integer
        f = Datagrupo.CurrentCellAddress.Y
        mgrupo = CInt(Datagrupo.Item(0, f).Value)
    End Sub

    ''' <summary>
    ''' Loads header and detail rows for the invoice into drca. It then calls ingreso_zeta_modulos
    ''' once per detail row, reusing one command whose parameter values are overwritten each pass.
    ''' </summary>
    Sub ingresobodega()
        Dim nombre As String = ""
        Dim DecCon2 As SqlClient.SqlConnection
        Dim adp, adp2 As SqlClient.SqlDataAdapter
        Dim cmdX, cmdX2, sqlidet As SqlClient.SqlCommand
        DecCon2 = getConnection()

        cmdX2 = New SqlClient.SqlCommand("imprimir_Decdetalle", DecCon2)
        cmdX2.Parameters.Add("@x_factura", SqlDbType.Int)
        cmdX2.Parameters("@x_factura").Value = DecIDGlobal.Text
        cmdX2.Connection = DecCon2
        cmdX2.CommandType = CommandType.StoredProcedure
        adp = New SqlClient.SqlDataAdapter(cmdX2)

        cmdX = New SqlClient.SqlCommand("imprimir_Decsalida", DecCon2)
        cmdX.Parameters.Add("@x_factura", SqlDbType.Int)
        cmdX.Parameters("@x_factura").Value = DecIDGlobal.Text
        cmdX.Connection = DecCon2
        cmdX.CommandType = CommandType.StoredProcedure
        adp2 = New SqlClient.SqlDataAdapter(cmdX)

        adp2.Fill(drca, "Cabecera")
        adp.Fill(drca, "Detalle")

        '' para que corra siempre y cuando existe la descarga trasladoingreso 
        cmdX = New SqlClient.SqlCommand("ingreso_zeta_modulos", DecCon2)
        cmdX.CommandType = CommandType.StoredProcedure
        cmdX.Parameters.Add("@xNroint", SqlDbType.Int)
        cmdX.Parameters.Add("@xNrovis", SqlDbType.Int)
        cmdX.Parameters.Add("@xFecha", SqlDbType.DateTime)
        cmdX.Parameters.Add("@xFechavis", SqlDbType.DateTime)
        cmdX.Parameters.Add("@xTipdoc", SqlDbType.Int)
        cmdX.Parameters.Add("@xAno", SqlDbType.Int)
        cmdX.Parameters.Add("@xItem", SqlDbType.Int)
        cmdX.Parameters.Add("@xSaldoini", SqlDbType.Decimal, 10, 2)
        cmdX.Parameters.Add("@xSaldodoc", SqlDbType.Decimal, 10, 2)
        cmdX.Parameters.Add("@xSaldofis", SqlDbType.Decimal, 10, 2)
        cmdX.Parameters.Add("@xCifuni", SqlDbType.Decimal, 15, 4)
        cmdX.Parameters.Add("@xCosto", SqlDbType.Decimal, 15, 2)
        cmdX.Parameters.Add("@xCifpesos", SqlDbType.Int)
        cmdX.Parameters.Add("@xCostopes", SqlDbType.Int)
        cmdX.Parameters.Add("@xCodigo", SqlDbType.Char, 16)
        cmdX.Parameters.Add("@xUmed", SqlDbType.Char, 10)
        cmdX.Parameters.Add("@xDescrip", SqlDbType.Char, 200)
        cmdX.Parameters.Add("@xBodega", SqlDbType.Int)
        cmdX.Parameters.Add("@xUset", SqlDbType.Int)
        cmdX.Parameters.Add("@xCodara", SqlDbType.Char, 8)
        cmdX.Parameters.Add("@xdolar", SqlDbType.Decimal, 10, 2)
        cmdX.Parameters.Add("@xzeta", SqlDbType.Char, 17)
        cmdX.Parameters.Add("@xmoneda", SqlDbType.Int)

        Try
            Dim xfecha As Date
            Dim xfechavis As Date
            Dim xcifpesos As Decimal
            Dim xcostopes As Decimal
            ' Reads the Detalle table, which keeps the rows of earlier calls because drca is never
            ' cleared.
            For Each X As DataRow In Me.drca.Tables("detalle").Rows
                cmdX.Parameters("@xNroint").Value = Me.DecIDGlobal.Text
                cmdX.Parameters("@xNrovis").Value = X("nrovis")
                cmdX.Parameters("@xFecha").Value = X("fecha")
                cmdX.Parameters("@xFechavis").Value = X("fechavis")
                ' The document type is the first three characters of the zeta value.
                cmdX.Parameters("@xTipdoc").Value = Mid(CStr(X("zeta")), 1, 3)
                cmdX.Parameters("@xAno").Value = X("ano")
                cmdX.Parameters("@xItem").Value = X("item")
                cmdX.Parameters("@xSaldoini").Value = X("cantidad")
                cmdX.Parameters("@xSaldodoc").Value = X("cantidad")
                cmdX.Parameters("@xSaldofis").Value = X("cantidad")
                cmdX.Parameters("@xCifuni").Value = X("cifuni")
                cmdX.Parameters("@xCosto").Value = X("cifuni")
                ' Math.Round with no mode rounds halves to even. For example, cifuni 1.25 times
                ' mdolar 3 is 3.75, which becomes 4, while 2.5 would become 2.
                xcifpesos = Math.Round(CDbl(X("cifuni")) * CDbl(mdolar), 0)
                cmdX.Parameters("@xCifpesos").Value = xcifpesos
                ' Only rows whose moneda is 13 have their cost converted by mdolar. Every other
                ' row passes cifuni through unchanged as the cost.
                If X("moneda") = 13 Then
                    xcostopes = Math.Round(CDbl(X("cifuni") * mdolar), 0)
                    cmdX.Parameters("@xCostopes").Value = xcostopes
                Else
                    cmdX.Parameters("@xCostopes").Value = X("cifuni")

                End If
                cmdX.Parameters("@xCodigo").Value = X("codigo")
                ' The description found here is kept in nombre. @xDescrip is still taken from the
                ' detail row.
                Dim sqlcmd2 As New SqlClient.SqlCommand("SpDesCodigo", DecCon2)
                sqlcmd2.Parameters.Add("@xbusq", SqlDbType.Char, 16)
                sqlcmd2.Parameters("@xbusq").Value = X("codigo")
                sqlcmd2.Connection = DecCon2
                sqlcmd2.CommandType = CommandType.StoredProcedure
                Dim dr2 As SqlClient.SqlDataReader
                dr2 = sqlcmd2.ExecuteReader
                If dr2.Read Then
                    nombre = dr2("descrip")
                End If
                dr2.Close()

                cmdX.Parameters("@xUmed").Value = X("umed")
                cmdX.Parameters("@xDescrip").Value = X("descrip")
                cmdX.Parameters("@xBodega").Value = X("boddes")
                cmdX.Parameters("@xUset").Value = X("uset")
                cmdX.Parameters("@xCodara").Value = X("codara")
                cmdX.Parameters("@xdolar").Value = CDec(mdolar)
                cmdX.Parameters("@xzeta").Value = X("zeta")
                cmdX.Parameters("@xmoneda").Value = X("moneda")
                cmdX.ExecuteScalar()
                cmdX.Dispose()
            Next

        Catch ex As Exception
            MsgBox("Error de Aplicación : " & ex.Message, MsgBoxStyle.Information, "Error")
        End Try

        DecCon2.Close()
    End Sub
    ''' <summary>
    ''' An empty count becomes 0, so Button6's numeric check always has a number to compare.
    ''' </summary>
    Private Sub Txtcantidadbul_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Txtcantidadbul.Validating
        If Txtcantidadbul.Text = Nothing Then
            Txtcantidadbul.Text = 0
        End If
    End Sub

    ''' <summary>
    ''' Same defaulting for the weight box.
    ''' </summary>
    Private Sub Txtpeso_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Txtpeso.Validating
        If Txtpeso.Text = Nothing Then
            Txtpeso.Text = 0
        End If
    End Sub

    ''' <summary>
    ''' Passes the invoice number and the fixed code 301 to CreaEnvioModulo.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        CreaEnvioModulo(DecIDGlobal.Text, 301)
    End Sub

    Private Sub GroupBox2_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox2.Enter

    End Sub
End Class
End Namespace
