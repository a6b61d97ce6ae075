' Lists controlled documents from a tray-query web service in a grid, then registers a chosen
' document's entry in a location through a second web service. Button1 fills datapendiente.
' Double-clicking a row copies its CODIGO, NRO_ATENCION and NRO_COMERCIAL values into the form and
' enables BtoRegistro. BtoRegistro_Click calls crear to write an XML file named after ndocumento,
' reads that file back and sends its text. Both service calls use the shared token mtoken,
' fetching one with obtenerToken when none is held.
Imports System.Data.SqlClient
Imports system.xml.xmltextwriter
Imports System.Windows.Forms
Imports System.Xml
Imports System.Xml.Serialization
Imports System.io
Imports System.Text


Namespace Renvalio
Public Class frmConsultaBandejas
    Dim myfile As String
    ''' <summary>
    ''' Set from NRO_COMERCIAL on double-click and used in the file name by both crear and
    ''' BtoRegistro_Click, so it must not change between those two steps.
    ''' </summary>
    Dim ndocumento As String
    ''' <summary>
    ''' Built from the first row of datos_emp as rut, a hyphen, then digv; for example rut 12345678
    ''' and digv K give "12345678-K".
    ''' </summary>
    Dim mrutusu As String
    ''' <summary>
    ''' Disposed when the tray query returns a non-zero code or throws, but only if it is set.
    ''' </summary>
    Protected wfPrecarga As frmPreload

    Private Sub frmConsultaBandejas_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub


    ''' <summary>
    ''' Writes C:/XML/DocRegistra&lt;ndocumento&gt;.xml with the code in Txtcod as the only
    ''' document. The folder must already exist, and a file with the same name is overwritten.
    ''' Errors are shown here; the result says whether the file was written.
    ''' </summary>
    Function crear() As Boolean
        Try
            Dim ruta As String = ""
            ' For example, ndocumento "A12" gives C:/XML/DocRegistraA12.xml.
            ruta = "C:/XML/DocRegistra" + ndocumento + ".xml"


            ' Using disposes the writer even when serialization throws, so the file is not left
            ' open when BtoRegistro_Click reads it.
            Using xtw As New XmlTextWriter(ruta, System.Text.Encoding.UTF8)

            Dim cod_retiro As New CIRegistro.xml
            Dim prodocumentos As New CIRegistro.documentos
            Dim num As Integer
            ' A one-element array, so the serialized document carries exactly one code.
            Dim buscadatos(0) As String
            buscadatos(0) = Txtcod.Text

            Dim serializador As New XmlSerializer(GetType(CIRegistro.xml))
            Dim elemento As New CIRegistro.documentos

            With cod_retiro
                .usuario_rut_numero = rutusuario

                ' Maps the verification digit to its enum member. If digusuario matches no case,
                ' usuario_rut_dv keeps the value the new object started with.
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


                .documentos = buscadatos
                elemento.codigo_aduanero_documento = buscadatos
            End With

            ' Passing True writes an XML declaration with standalone="yes". Formatting set after
            ' this call still applies to the elements the serializer writes next.
            xtw.WriteStartDocument(True)
            xtw.Formatting = System.Xml.Formatting.Indented
            xtw.Indentation = 2

            serializador.Serialize(xtw, cod_retiro)

            xtw.Close()
            End Using

            MsgBox("Archivo  Creado : " + ruta, MsgBoxStyle.Information, "Sistema SVE ")
            Return True
        Catch ex As Exception
            MsgBox("Error de Aplicación : " + ex.Message, MsgBoxStyle.Information, "Sistema SVE ")
            Return False
        End Try
    End Function

    Private Sub datapendiente_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles datapendiente.CellDoubleClick
        Dim fila As Integer
        Try


            ' The row of the current cell is used, and the double-click has just made it current.
            ' A missing column name throws, and the Catch below reports it.
            fila = datapendiente.CurrentCellAddress.Y
            Txtcod.Text = datapendiente.Item("CODIGO", fila).Value
            TxtNumAt.Text = datapendiente.Item("NRO_ATENCION", fila).Value
            ndocumento = datapendiente.Item("NRO_COMERCIAL", fila).Value


        Catch ex As Exception

            MsgBox("Error de Aplicación : " + ex.Message, MsgBoxStyle.Information, "Zona Franca")
        End Try
        ' Runs after the Try, so the button is enabled whether or not the row values were read.
        BtoRegistro.Enabled = True
    End Sub

    Private Sub BtoRegistro_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtoRegistro.Click
        If TxtNumAt.Text = Nothing Then
            MsgBox("No Existe N° de Atención Valido", MsgBoxStyle.Exclamation, "Registrar Entradas")
        End If


        If Txtcod.Text = Nothing Then
            MsgBox("No Existe N° de Aprobación Valido", MsgBoxStyle.Exclamation, "Registrar Entradas")
            Exit Sub
        End If


        ' crear shows its own errors; when it fails, nothing is sent, not even a file with the same
        ' name left over from an earlier run.
        If Not crear() Then Exit Sub 'Crea xml para registrar
        Try
            Dim cn As SqlConnection = getConnection()
            ' Only the first row of datos_emp is used.
            Sql = "Select * From datos_emp"

            Dim r As SqlDataReader = execQuery(Sql, cn)

            If r.Read Then
                mrutusu = CStr(r.Item("rut")).ToString.Trim + "-" + r.Item("digv").ToString.Trim
            End If
            r.Close()
            cn.Close()
            Dim mdocumento As String = ""
            Dim mesop As Integer = 0
            Dim mrut As Long = 0
            Dim mrutsp As Long = 0
            ' Builds the same path as crear, so the file read here is the one just written for
            ' this ndocumento.
            myfile = "C:/XML/DocRegistra" + ndocumento + ".xml"
            If System.IO.File.Exists(myfile) = True Then
                Dim reader As StreamReader = New StreamReader(myfile)
                Try
                ' The whole file is read into a string, and that text, not the file, is sent as
                ' documentoXML.
                mdocumento = reader.ReadToEnd()

                Dim ws As New WsregistrarEntradas.importarRegistracionEntradaEnUbicacion
                Dim rpt As New WsregistrarEntradas.Respuesta
                Dim peticRegEntUbi As New WsregistrarEntradas.importarRegistracionEntradaEnUbicacionRequest
                Dim respRegEntUbi As New WsregistrarEntradas.importarRegistracionEntradaEnUbicacionResponse
                Dim req As New WsregistrarEntradas.OperacionesDocumentosClient
                Try
                ws.documentoXML = mdocumento
                ' mtoken is read right after this, so the request carries whatever value
                ' obtenerToken leaves in it.
                If mtoken = Nothing Then
                    obtenerToken(musuario, rutusuario, digusuario, passsve, rutAgente, digAgente)
                End If

                With peticRegEntUbi
                    .token = mtoken
                    .importarRegistracionEntradaEnUbicacion = ws
                End With

                ' rpt receives the overall code and message. respRegEntUbi is passed as the third
                ' argument and receives the detailed result array.
                rpt = req.importarRegistracionEntradaEnUbicacion(peticRegEntUbi.token, ws, respRegEntUbi)

                ' These overwrite the values picked from the grid, so the button stays disabled
                ' until a row is picked again.
                Txtcod.Text = rpt.resCodigo
                Txtmensaje.Text = rpt.resMensaje
                BtoRegistro.Enabled = False

                ' The return array may be Nothing, and only its first element is shown.
                Dim Mreporte As WsregistrarEntradas.RespuestaRegistroEntradaUbicacionEO() = respRegEntUbi.[return]

                If Not IsNothing(Mreporte) Then
                    TxtNumAt.Text = Mreporte(0).CodigoAduaneroDocumento
                    Txtmensaje.Text = Mreporte(0).TextoRespuesta

                    If Mreporte(0).CodigoRespuesta = "0" Then

                    End If
                End If


                Finally
                ' A faulted WCF client throws on Close, so it is aborted instead. Otherwise it is
                ' closed normally.
                If req.State = System.ServiceModel.CommunicationState.Faulted Then req.Abort() Else req.Close()
                End Try

                Finally
                ' Runs after the service call and its client cleanup, whether they succeeded or
                ' threw.
                reader.Close()
                End Try
            Else
                MsgBox("ERROR, Archivo no encontrado : " + myfile, MsgBoxStyle.Information, "Sistema SVE ")
            End If
        Catch ex As Exception
            MsgBox("Error de Aplicación : " + ex.Message, MsgBoxStyle.Information, "Sistema SVE ")
        End Try

    End Sub

    Private Sub BtoSalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtoSalir.Click
        Me.Close()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Set before the call, which blocks the handler. It is cleared at the end after either
        ' success or a caught error.
        mensaje.Text = "Consultando Espere............."
        Try

            Dim DocControlados As New WebBandejasF.obtenerDocumentosControlados
            Dim pdocControl As New WebBandejasF.obtenerDocumentosControladosResponse1
            Dim rebnd As New WebBandejasF.ConsultasBandejasClient
            Dim PmDocControl As New WebBandejasF.obtenerDocumentosControladosRequest
            ' The filter fields get empty arrays and empty strings. Only tipoDocumento carries
            ' values.
            Dim atencion As Nullable(Of Long)() = {}
            Dim provisorio As Nullable(Of Long)() = {}
            Dim Rutcomprador As String() = {}
            Dim rutempresas As String() = {}
            Dim agente As String() = {}
            Dim digagente As String() = {}
            Dim aduaneros As String() = {}


            With DocControlados
                .codigoAduanero = aduaneros
                .cuentaUsuario = ""
                .destinoDocumento = ""
                ' Every date bound in the query gets the same fixed value.
                .fechaControladoDesde = #1/1/1900#
                .fechaControladoHasta = #1/1/1900#
                .fechaIngresoDesde = #1/1/1900#
                .fechaIngresoHasta = #1/1/1900#
                .fechaVisacionDesde = #1/1/1900#
                .fechaVisacionHasta = #1/1/1900#
                .glosaDocumento = ""
                .nombreComprador = ""
                .numeroAtencion = atencion
                .numeroComercialDesde = ""
                .numeroComercialHasta = ""
                .numeroProvisorio = provisorio
                .procedenciaDocumento = ""
                .rutAgenteAduana = agente
                .rutComprador = Rutcomprador
                .rutEmpresaUsuaria = rutempresas
                ' The integer literals are converted to strings when the array is built.
                .tipoDocumento = New String() {301, 101, 103}
                .viaIngreso = ""
            End With


            If mtoken = Nothing Then
                obtenerToken(musuario, rutusuario, digusuario, passsve, rutAgente, variables.digAgente)
            End If

            With PmDocControl
                .obtenerDocumentosControlados = DocControlados
                .token = mtoken
            End With

            Try
            pdocControl = rebnd.obtenerDocumentosControlados(PmDocControl)

            If pdocControl.respuesta.resCodigo = "0" Then
                Dim set1 As New DataSet
                Dim pregunta1 As String = ""
                ' The token returned on success replaces mtoken, so later calls on this form send
                ' it.
                mtoken = pdocControl.token
                pregunta1 = pdocControl.obtenerDocumentosControladosResponse.[return]
                Dim resultado1 As New StringReader(pregunta1)
                ' ReadXml infers its tables from the returned XML text.
                set1.ReadXml(resultado1)

                ' The grid is rebound only when more than two tables were inferred, and then to
                ' the one named "row". Otherwise the grid keeps its previous source.
                If set1.Tables.Count > 2 Then
                    datapendiente.DataSource = set1.Tables("row").DefaultView
                End If
            Else

                If wfPrecarga IsNot Nothing Then wfPrecarga.Dispose()
                MsgBox(pdocControl.respuesta.resMensaje)
            End If
            Finally
            ' Same cleanup rule as the registration client: abort when faulted, close otherwise.
            If rebnd.State = System.ServiceModel.CommunicationState.Faulted Then rebnd.Abort() Else rebnd.Close()
            End Try

        Catch ex As Exception
            ' Catches errors from building the request, fetching the token, calling the service
            ' and reading the XML.
            If wfPrecarga IsNot Nothing Then wfPrecarga.Dispose()
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Consultas Bandejas a SVE")
        End Try
        mensaje.Text = ""
    End Sub
End Class
End Namespace
