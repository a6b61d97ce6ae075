' Registers a customs entry for a row the user picks: the load step fills a list of recintos and a
' grid of documents in VISADO state, and picking a row fills the auxiliary number, document code
' and attention number, partly through the shared variables module. On registration, crear
' serializes an XML document to disk, and the click handler reads that file back and sends it with
' a session token to the registration web service. A response code of "0" then runs finaliza,
' which marks the record TERMINADO through a stored procedure. A row must be chosen before
' registering, and the file must be written before it is sent.
Imports System.Windows.Forms
Imports System.Data.SqlClient
Imports System.Xml
Imports System.Xml.XPath
Namespace Renvalio
Public Class frmRegistroEntradas

    ''' <summary>
    ''' Path of the XML file to send, rebuilt on each click from the auxiliary number; crear
    ''' declares its own local variable with the same name.
    ''' </summary>
    Private myfile As String
    ''' <summary>
    ''' Location text built when the recintos combo loses focus: the three module codes joined by
    ''' hyphens.
    ''' </summary>
    Private ubicacion As String
    Private mrutusu As String

    Private Sub Btoregistrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btoregistrar.Click
        ' Empty text is set to 0 so that the next check rejects it with a message instead of CDbl
        ' failing on empty input.
        If DecIDGlobal.Text = Nothing Then
            DecIDGlobal.Text = 0
        End If

        If CDbl(DecIDGlobal.Text) = 0 Then
            MsgBox("N° Auxiliar no Valido", MsgBoxStyle.Exclamation, "Registrar Entradas Zetas")
            DecIDGlobal.Focus()
            Exit Sub
        End If

        ' Holds the customs document code written into the XML by crear; after the call it is
        ' overwritten with the service's response code.
        If Txtcod.Text = Nothing Then
            MsgBox("No Existe N° de Aprobación Valido", MsgBoxStyle.Exclamation, "Registrar Entradas Zetas")
            DecIDGlobal.Focus()
            Exit Sub

        End If

        If TxtNumAt.Text = Nothing Then
            MsgBox("No existe N° de Atención para Informar", MsgBoxStyle.Exclamation, "Registrar Entradas Zetas")
            DecIDGlobal.Focus()
            Exit Sub
        End If

        ' crear writes the file that is read and sent below, and when it fails nothing is sent,
        ' not even a file left by an earlier attempt. Both build the path from DecIDGlobal.Text,
        ' so changing the name in one place means the send finds no file or sends a different one.
        If Not crear() Then Exit Sub


        Try
            Dim cnn As SqlConnection
            Dim dr As SqlDataReader

            cnn = getConnection()
            Sql = "Select * From datos_emp"
            dr = execQuery(Sql, cnn)

            ' Only the first row of datos_emp is read; if the table is empty, mrutusu keeps
            ' whatever value it had before.
            If dr.Read Then
                mrutusu = CStr(dr("rut")).ToString.Trim & "-" & dr("digv").ToString.Trim
            End If

            Dim Inputxml As String = ""
            Dim r As Integer = 0
            Dim int1 As Long = 0
            Dim int2 As Long = 0


            ' For example, an auxiliary number of 1234 gives C:/XML/DocRegistra1234.xml, the same
            ' name crear wrote.
            myfile = "C:/XML/DocRegistra" & DecIDGlobal.Text & ".xml"

            If System.IO.File.Exists(myfile) = True Then

                Dim objReader As New System.IO.StreamReader(myfile)
                Inputxml = objReader.ReadToEnd()

                Dim wsregistraentrada As New WsregistrarEntradas.importarRegistracionEntradaEnUbicacion

                Dim ress As New WsregistrarEntradas.Respuesta
                Dim request As New WsregistrarEntradas.importarRegistracionEntradaEnUbicacionRequest
                Dim response As New WsregistrarEntradas.importarRegistracionEntradaEnUbicacionResponse

                Dim regentra As New WsregistrarEntradas.OperacionesDocumentosClient
                wsregistraentrada.documentoXML = Inputxml
                ' A token is requested only when none is stored, so once one is set it is reused
                ' for later sends.
                If variables.mtoken = Nothing Then
                    Call obtenerToken(musuario, rutusuario, digusuario, passsve, rutAgente, digAgente)
                End If
                With request
                    .token = variables.mtoken
                    .importarRegistracionEntradaEnUbicacion = wsregistraentrada
                End With

                ' The per-document result array is read from response after this call, while ress
                ' carries only the general code and message.
                ress = regentra.importarRegistracionEntradaEnUbicacion(request.token, wsregistraentrada, response)

                ' These general values are shown first and are replaced by the first document's
                ' data when a result array comes back.
                Txtcod.Text = ress.resCodigo
                Txtmensaje.Text = ress.resMensaje

                Dim resultado() As WsregistrarEntradas.RespuestaRegistroEntradaUbicacionEO = response.return

                If Not IsNothing(resultado) Then
                    ' Only the first element is used; an empty array raises an error that the
                    ' Catch below shows as a message.
                    TxtNumAt.Text = resultado(0).CodigoAduaneroDocumento
                    Txtmensaje.Text = resultado(0).TextoRespuesta
                    ' Only code "0" counts as success; any other code leaves the record's state
                    ' unchanged, so it can be sent again.
                    If resultado(0).CodigoRespuesta = "0" Then
                        Call finaliza()
                    End If

                End If

                regentra.Close()
                objReader.Close()
            Else
                MsgBox("ERROR, Archivo no encontrado : " & myfile, MsgBoxStyle.Information, "Sistema SVE ")
                Exit Sub
            End If


        Catch ex As Exception
            MsgBox("Error de Aplicación : " & ex.Message, MsgBoxStyle.Information, "Sistema SVE ")
        End Try
    End Sub


    Public Sub finaliza()
        Try
            Dim cnn As SqlConnection
            Dim cms As SqlCommand
            cnn = getConnection()
            cms = New SqlCommand("Act_zeta", cnn)
            Dim estado As String = "TERMINADO"

            cms.CommandType = CommandType.StoredProcedure
            cms.Parameters.AddWithValue("@factura", DecIDGlobal.Text)
            cms.Parameters.AddWithValue("@estado", estado)
            With cms.Parameters.AddWithValue("@msg", "")
                .Direction = ParameterDirection.Output
                ' An output string parameter needs an explicit size; the empty value would give it
                ' size 0, and ADO.NET rejects that when the command runs.
                .Size = 200
            End With

            ' The scalar result is ignored; only the output parameter is read.
            cms.ExecuteScalar()
            MessageBox.Show(cms.Parameters("@msg").Value.ToString(), "Registro Creado", MessageBoxButtons.OK, MessageBoxIcon.Information)

        Catch ex As Exception
            MsgBox("Error de Aplicación : " & ex.Message, MsgBoxStyle.Information, "Sistema SVE")
        End Try

    End Sub
    Private Sub frmRegistroEntradas_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Dim cnn As SqlConnection
        Dim cms As SqlCommand
        Dim ds As New DataSet
        Dim dss As DataSet
        Dim dat1 As SqlDataAdapter
        Dim ds1 As New DataSet
        Dim dt As DataTable
        Dim dtt As DataTable
        Dim tipdoc As Integer

        tipdoc = 101
        
        cnn = getConnection()

        Dim dr As SqlDataReader
        Dim cnn6 As SqlConnection


        cnn6 = getConnection()
        Sql = "Select * From datos_emp"
        dr = execQuery(Sql, cnn6)

        If dr.Read Then
            ' mrut comes from the first datos_emp row, like mrutusu in the registration handler.
            mrut = dr("rut").ToString.Trim
        End If
        dr.Close()
        cnn6.Close()

        dtt = New DataTable
        ' The modulos procedure with @xbusq = 1 supplies the recintos, with descrip shown and
        ' bodega as the value.
        Dim cms2 As New SqlCommand("modulos", cnn)
        cms2.Parameters.Add("@xbusq", SqlDbType.Int)
        cms2.Parameters("@xbusq").Value = 1
        cms2.Connection = cnn
        cms2.CommandType = CommandType.StoredProcedure
        dtt.TableName = "recintos"
        dtt.Load(cms2.ExecuteReader)
        With Cborecintos
            .DataSource = dtt
            .DisplayMember = "descrip"
            .ValueMember = "bodega"
            ' Starts with no recinto selected, so the location lookup finds nothing until the user
            ' picks one.
            .SelectedIndex = -1
        End With

        mestado = "VISADO"
        dss = New DataSet
        cms = New SqlCommand("resultados", cnn)
        cms.Parameters.Add("@estado", SqlDbType.Char, 15)
        cms.Parameters.Add("@tipdoc", SqlDbType.Int)
        cms.Parameters("@estado").Value = mestado
        cms.Parameters("@tipdoc").Value = tipdoc

        dt = New DataTable
        cms.Connection = cnn
        cms.CommandType = CommandType.StoredProcedure
        dt.TableName = "envios"
        dt.Load(cms.ExecuteReader)
        Try
            ' The adapter runs the resultados procedure a second time into dss, while the grid
            ' stays bound to dt.
            dat1 = New SqlDataAdapter(cms)
            Dataenvios.DataSource = dt
            dat1.Fill(dss, "envios")
            cnn.Close()
        Catch ex As Exception
            ' Only the original message is kept in the rethrown exception.
            Throw New ApplicationException(ex.Message.ToString())

        End Try

    End Sub

    ''' <summary>
    ''' Uses the row of the current cell; the columns numint, numeroat, numeropr and doc must exist
    ''' in the resultados output. The values go into the shared variables, where crear reads
    ''' codaduanero.
    ''' </summary>
    Private Sub Dataenvios_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Dataenvios.CellDoubleClick
        Dim punt As Integer
        punt = Dataenvios.CurrentCellAddress.Y
        variables.mnumint = Dataenvios.Item("numint", punt).Value
        variables.mnumatencion = Dataenvios.Item("numeroat", punt).Value
        variables.mnunprovisorio = Dataenvios.Item("numeropr", punt).Value
        variables.codaduanero = Dataenvios.Item("doc", punt).Value
        DecIDGlobal.Text = variables.mnumint
        Txtcod.Text = variables.codaduanero
        TxtNumAt.Text = variables.mnumatencion
    End Sub

    ''' <summary>
    ''' Builds a CIRegistro.xml with the user's rut, check digit and a single document code, writes
    ''' it to the file the registration handler sends, and returns False after showing a message on
    ''' any error.
    ''' </summary>
    Public Function crear() As Boolean
        Try
            Dim myfile As String = ""
            myfile = "C:/XML/DocRegistra" & DecIDGlobal.Text & ".xml"
            Dim writer As New XmlTextWriter(myfile, System.Text.Encoding.UTF8)
            Dim docxml As New CIRegistro.xml
            Dim doc As New CIRegistro.documentos
            Dim n As Integer = 0
            Dim dd(0) As String
            Dim x As System.Xml.Serialization.XmlSerializer
            dd(0) = codaduanero
            x = New System.Xml.Serialization.XmlSerializer(GetType(CIRegistro.xml))
            Dim proreg As New CIRegistro.documentos

            With docxml
                .usuario_rut_numero = rutusuario

                ' The digit is mapped to enum members; a value matching no Case leaves
                ' usuario_rut_dv at its default.
                Select Case digusuario
                    Case 1
                        .usuario_rut_dv = CIRegistro.usuario_rut_dv.Item1
                    Case 2
                        .usuario_rut_dv = CIRegistro.usuario_rut_dv.Item2
                    Case 3
                        .usuario_rut_dv = CIRegistro.usuario_rut_dv.Item3
                    Case 4
                        .usuario_rut_dv = CIRegistro.usuario_rut_dv.Item4
                    Case 5
                        .usuario_rut_dv = CIRegistro.usuario_rut_dv.Item5
                    Case 6
                        .usuario_rut_dv = CIRegistro.usuario_rut_dv.Item6
                    Case 7
                        .usuario_rut_dv = CIRegistro.usuario_rut_dv.Item7
                    Case 8
                        .usuario_rut_dv = CIRegistro.usuario_rut_dv.Item8
                    Case 9
                        .usuario_rut_dv = CIRegistro.usuario_rut_dv.Item9
                    Case 0
                        .usuario_rut_dv = CIRegistro.usuario_rut_dv.Item0
                    Case "K"
                        .usuario_rut_dv = CIRegistro.usuario_rut_dv.K
                End Select

                .documentos = dd
                proreg.codigo_aduanero_documento = dd
            End With

            With writer
                ' True writes standalone="yes" in the declaration, and the serializer then writes
                ' the root element after it.
                .WriteStartDocument(True)
                .Formatting = Formatting.Indented
                .Indentation = 2
                x.Serialize(writer, docxml)
                ' Closing flushes and releases the file, which the registration handler opens with
                ' a StreamReader right after this returns.
                .Close()
            End With
            MsgBox("Archivo  Creado : " & myfile, MsgBoxStyle.Information, "Sistema SVE ")
            Return True
        Catch ex As Exception
            MsgBox("Error de Aplicación : " & ex.Message, MsgBoxStyle.Information, "Sistema SVE ")
            Return False
        End Try


    End Function

    ''' <summary>
    ''' After the dialog closes, the number and code it left in the shared variables are copied into
    ''' the form; TxtNumAt is not refreshed here, unlike on a double-click.
    ''' </summary>
    Private Sub Btoconsulta_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btoconsulta.Click
        variables.mestado = "VISADO"

        Dim frm As New frmConsultaEnvios
        frm.ShowDialog()
        frm.Dispose()
        DecIDGlobal.Text = variables.mnumint
        Txtcod.Text = variables.codaduanero
        DecIDGlobal.Focus()

    End Sub

    Private Sub Cborecintos_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Cborecintos.LostFocus
        Dim cnn6 As SqlConnection
        Dim cms6 As New SqlCommand
        Dim dr6 As SqlDataReader

        cnn6 = getConnection()

        Sql = "Select * From modulo where bodega=@bodega"
        cms6.Connection = cnn6
        cms6.CommandText = Sql
        ' With no selection, SelectedValue is Nothing and DBNull is sent; bodega = NULL matches no
        ' row, so ubicacion keeps its previous value.
        cms6.Parameters.AddWithValue("@bodega", If(Cborecintos.SelectedValue, DBNull.Value))
        dr6 = cms6.ExecuteReader()

        If dr6.Read Then
            ubicacion = dr6("codubimall").ToString.Trim & "-" & dr6("codubisecm").ToString.Trim & "-" & dr6("codubimod").ToString.Trim

        End If
        cnn6.Close()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

End Class
End Namespace
