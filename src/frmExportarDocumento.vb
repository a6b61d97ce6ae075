' Fetches customs documents from the emission web service by fixed document code and reads their
' XML back in for the form. Each of the three export handlers first calls obtenerToken, then sends
' an exportarDocumento request carrying mtoken. Only on result code "0" does it write the returned
' payload to C:\xml\export\exporta.xml, replacing the previous file. That file is then reread,
' either as a DataSet bound to the grid or deserialized into the Clasetraspaso or ClaseEsalida
' document classes. Button2 fills rutfirmante and digfirmante, and the recover button shows those
' fields after calling RDatosDocSalida.
Namespace Renvalio
Public Class frmExportarDocumento

    Private Sub frmExportarDocumento_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    ''' <summary>
    ''' Exports document 201-13-000026, loads the saved XML into a DataSet and binds its second
    ''' table to Data1. The signer RUT comes from the first row of the fourth table, so the export
    ''' must yield at least four tables and that row, or the indexing throws.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Dim Xmlexporta As String = ""
        Dim rw As System.IO.BinaryWriter
        Dim ds As DataSet
        Dim export As New WSEmisionDocumentos.exportarDocumento()
        Dim exportResponse As New WSEmisionDocumentos.exportarDocumentoResponse1
        Dim wsEmision As New WSEmisionDocumentos.EmisionClient()
        Dim request As New WSEmisionDocumentos.exportarDocumentoRequest()
        Dim xml As String
        Dim fd As OpenFileDialog
        Dim buffer As System.IO.StringReader
        Dim ruta_actual As String
        ' Runs before the request is built, because mtoken is read into the request a few lines
        ' below.
        obtenerToken(musuario, rutusuario, digusuario, passsve, RutAgente, digAgente)
        With export
            .codigoAduaneroDoc = "201-13-000026"
            ' versionDoc is only serialized when its Specified companion is True, following the
            ' XmlSerializer convention for optional value members.
            .versionDocSpecified = True
            .versionDoc = 1
        End With
        With request
            .exportarDocumento = export
            .token = mtoken
        End With
        xml = ""
        exportResponse = wsEmision.exportarDocumento(request)
        ' Each click builds its own client and closes it right after the single call.
        wsEmision.Close()
        ' Only result code "0" counts as success. Any other code shows resMensaje, and nothing is
        ' written to disk.
        If exportResponse.respuesta.resCodigo = "0" Then
            ruta_actual = System.IO.Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly.Location)
            ' FileMode.Create truncates an existing exporta.xml, so each successful export
            ' replaces the file that all three handlers read back.
            rw = New System.IO.BinaryWriter(System.IO.File.Open("C:\xml\export\exporta.xml", IO.FileMode.Create))
            rw.Write(exportResponse.exportarDocumentoResponse.[return])
            rw.Close()
            rw = Nothing

            Xmlexporta = "c:\xml\export\exporta.xml"

            fd = New OpenFileDialog()
            fd.InitialDirectory = "c:\xml\export"
            fd.Filter = "Archivos|*.xml"
            fd.Title = "Selecione Archivo"

            ds = New DataSet()
            Dim reader As New System.IO.StreamReader(Xmlexporta)

            xml = reader.ReadToEnd()
            reader.Close()
            buffer = New System.IO.StringReader(xml)
            ' ReadXml infers the tables from the element structure, and the table indexes used
            ' below depend on that inferred order.
            ds.ReadXml(buffer)
            Data1.DataSource = ds.Tables(1)
            TextBox1.Text = CStr(ds.Tables(3).Rows(0).Item("firmante_rut_numero"))

        Else
            MsgBox(exportResponse.respuesta.resMensaje)
        End If


    End Sub

    ''' <summary>
    ''' Exports document 203-13-000085 and deserializes it into Clasetraspaso.documento. It then
    ''' copies the header fields and, item by item, the detail fields into locals.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim Xmlexporta As String = ""
        Dim rw As System.IO.BinaryWriter
        Dim arancel As String
        Dim textodescriptor As String = ""
        Dim codigo_aduanero As String
        Dim ubicacion_destino As String
        Dim ds As DataSet
        Dim export As New WSEmisionDocumentos.exportarDocumento()
        Dim exportResponse As New WSEmisionDocumentos.exportarDocumentoResponse1
        Dim wsEmision As New WSEmisionDocumentos.EmisionClient()
        Dim request As New WSEmisionDocumentos.exportarDocumentoRequest()
        Dim xml As String
        Dim cantidad As Double
        Dim fecha_visacion As Date
        Dim rut As Integer
        Dim direccion As String

        Dim documento As Clasetraspaso.documento
        Dim documentoEncabezado As Clasetraspaso.documentoEncabezado
        Dim numero_visacion As Integer
        Dim dv As String
        Dim fd As OpenFileDialog
        Dim ruta_actual As String
        Dim documentoSerializers As System.Xml.Serialization.XmlSerializer
        Dim flujo As System.IO.FileStream
        Dim nitem As Integer
        Dim unidad_medida_codigo As Integer
        Dim unidad_medida_sigla As String
        Dim unidades_set As Integer
        Dim valor_ingreso_unitario As Double
        Dim valor_cif_unitario As Double
        Dim valor_venta_unitario As Double
        Dim iterador As Integer
        Dim limite As Integer
        obtenerToken(musuario, rutusuario, digusuario, passsve, RutAgente, digAgente)
        With export
            .codigoAduaneroDoc = "203-13-000085"
            .versionDocSpecified = True
            .versionDoc = 1
        End With
        With request
            .exportarDocumento = export
            .token = mtoken
        End With
        xml = ""
        exportResponse = wsEmision.exportarDocumento(request)
        wsEmision.Close()
        If exportResponse.respuesta.resCodigo = "0" Then
            ruta_actual = System.IO.Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly.Location)
            rw = New System.IO.BinaryWriter(System.IO.File.Open("C:\xml\export\exporta.xml", IO.FileMode.Create))
            rw.Write(exportResponse.exportarDocumentoResponse.[return])
            rw.Close()
            rw = Nothing

            Xmlexporta = "c:\xml\export\exporta.xml"

            fd = New OpenFileDialog()
            fd.InitialDirectory = "c:\xml\export"
            fd.Filter = "Archivos|*.xml"
            fd.Title = "Selecione Archivo"


            ds = New DataSet()
            ' The stream is opened before the Try, so the Finally closes it even when
            ' deserialization throws. The exception still reaches the caller.
            flujo = New System.IO.FileStream(Xmlexporta, IO.FileMode.Open)
            Try
            documentoSerializers = New System.Xml.Serialization.XmlSerializer(GetType(Clasetraspaso.documento))

            documento = New Clasetraspaso.documento()
            ' Deserialize returns Object, which is narrowed implicitly to the document type here.
            ' The instance created on the line above is replaced.
            documento = documentoSerializers.Deserialize(flujo)
            Finally
                flujo.Close()
            End Try
            documentoEncabezado = New Clasetraspaso.documentoEncabezado()
            With documento.encabezado
                numero_visacion = .numero_visacion
                fecha_visacion = .fecha_visacion
                ' Removes the dots between the groups: "12.345.678" gives 12345678 and
                ' "9.876.543" gives 9876543.
                rut = CInt(Replace(CStr(.vendedor_rut_numero), ".", ""))
                dv = .vendedor_rut_dv
                direccion = .vendedor_direccion
                codigo_aduanero = .ubicacion_destino_codigo

                ubicacion_destino = .ubicacion_destino_codigo


            End With
            Dim itemdocumento As Clasetraspaso.documentoItem = New Clasetraspaso.documentoItem()
            ' Each detail item overwrites the same locals, so after the loop they hold the last
            ' item's values.
            For Each itemdocumento In documento.detalle()
                With itemdocumento
                    arancel = CStr(.arancel_codigo)
                    nitem = .nro_item
                    unidad_medida_codigo = .unidad_medida_codigo
                    unidad_medida_sigla = .unidad_medida_sigla
                    unidades_set = Convert.ToInt32(.unidades_set)
                    cantidad = Convert.ToDouble(.cantidad)
                    valor_ingreso_unitario = Convert.ToDouble(.valor_ingreso_unitario)
                    valor_cif_unitario = Convert.ToDouble(.valor_cif_unitario)
                    valor_venta_unitario = Convert.ToDouble(.valor_venta_unitario)
                    ' The count is taken once before the loop. An item with no descriptors skips
                    ' the loop and leaves textodescriptor empty.
                    limite = itemdocumento.descriptores.Count
                    iterador = 0
                    Do While iterador < limite
                        ' Each descriptor appends a space, its label, a colon and its value. For
                        ' example, labels A and B with values 1 and 2 give " A: 1 B: 2".
                        textodescriptor = textodescriptor & " " & itemdocumento.descriptores(iterador).descriptor_etiqueta & ": " & itemdocumento.descriptores(iterador).descriptor_valor
                        iterador = iterador + 1
                    Loop
                    ' Cleared so the next item starts its text fresh instead of carrying this
                    ' item's descriptors.
                    textodescriptor = ""
                End With
            Next


        End If
    End Sub

    ''' <summary>
    ''' Exports document 201-12-000847 as ClaseEsalida.documento and keeps the signer's RUT number,
    ''' without its dots, and check digit in rutfirmante and digfirmante.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim Xmlexporta As String = ""
        Dim rw As System.IO.BinaryWriter
        Dim ds As DataSet
        Dim export As New WSEmisionDocumentos.exportarDocumento()
        Dim exportResponse As New WSEmisionDocumentos.exportarDocumentoResponse1
        Dim wsEmision As New WSEmisionDocumentos.EmisionClient()
        Dim request As New WSEmisionDocumentos.exportarDocumentoRequest()
        Dim xml As String

        Dim documento As ClaseEsalida.documento
        Dim documentoEncabezado As ClaseEsalida.documentoEncabezado
        Dim fd As OpenFileDialog
        Dim ruta_actual As String
        Dim documentoSerializer As System.Xml.Serialization.XmlSerializer
        Dim flujo As System.IO.FileStream
        obtenerToken(musuario, rutusuario, digusuario, passsve, RutAgente, digAgente)
        With export
            .codigoAduaneroDoc = "201-12-000847"
            .versionDocSpecified = True
            .versionDoc = 1
        End With
        With request
            .exportarDocumento = export
            .token = mtoken
        End With
        xml = ""
        exportResponse = wsEmision.exportarDocumento(request)
        wsEmision.Close()
        If exportResponse.respuesta.resCodigo = "0" Then
            ruta_actual = System.IO.Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly.Location)
            rw = New System.IO.BinaryWriter(System.IO.File.Open("C:\xml\export\exporta.xml", IO.FileMode.Create))
            rw.Write(exportResponse.exportarDocumentoResponse.[return])
            rw.Close()
            rw = Nothing

            Xmlexporta = "c:\xml\export\exporta.xml"

            fd = New OpenFileDialog()
            fd.InitialDirectory = "c:\xml\export"
            fd.Filter = "Archivos|*.xml"
            fd.Title = "Selecione Archivo"


            ds = New DataSet()
            flujo = New System.IO.FileStream(Xmlexporta, IO.FileMode.Open)
            Try
            documentoSerializer = New System.Xml.Serialization.XmlSerializer(GetType(ClaseEsalida.documento))

            documento = New ClaseEsalida.documento()
            documento = documentoSerializer.Deserialize(flujo)
            Finally
                flujo.Close()
            End Try
            documentoEncabezado = New ClaseEsalida.documentoEncabezado()
            With documento.firmantes
                rutfirmante = CInt(.firmante.firmante_rut_numero)
                ' The signer's check digit is kept apart from digusuario, which every handler
                ' passes to obtenerToken.
                digfirmante = .firmante.firmante_rut_dv
                ' Rebuilds the number from fixed positions around the dots. A 10-character value
                ' such as "12.345.678" takes characters 1-2, 4-6 and 8-10, giving 12345678. Any
                ' other length is read as 9 characters, so "9.876.543" takes 1, 3-5 and 7-9,
                ' giving 9876543.
                If Len(.firmante.firmante_rut_numero) = 10 Then
                    rutfirmante = CInt(Mid(CStr(.firmante.firmante_rut_numero), 1, 2) & Mid(CStr(.firmante.firmante_rut_numero), 4, 3) & Mid(CStr(.firmante.firmante_rut_numero), 8, 3))
                Else
                    rutfirmante = CInt(Mid(CStr(.firmante.firmante_rut_numero), 1, 1) & Mid(CStr(.firmante.firmante_rut_numero), 3, 3) & Mid(CStr(.firmante.firmante_rut_numero), 7, 3))
                End If


            End With

        End If
    End Sub


    ''' <summary>
    ''' Handles BtoRecuperar. It calls RDatosDocSalida with 201 and the same document code that
    ''' Button2 exports, then shows rutfirmante and digfirmante in the two text boxes.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtoRecuperar.Click
        RDatosDocSalida(201, "201-12-000847")
        TextBox1.Text = rutfirmante
        TextBox2.Text = digfirmante
    End Sub

    Private Sub BtoImportar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtoImportar.Click

    End Sub
End Class
End Namespace
