' Builds the type 101 customs entry XML for one internal document number and writes it to
' C:\xml\DocIngreso_adu_<number>.xml. Six stored procedures and one inline SELECT fill named
' tables of a single DataSet. The header table is filled and checked first, and the other tables
' are filled only when the document exists and is not already sent, finished or approved. The
' header row and child tables are then copied into a CIaduDocIngreso.Document object graph, and
' the origin code (EXT, RDP or other) decides which header and item fields are set. XmlSerializer
' writes the graph through an indented UTF-8 XmlTextWriter; an exception raised after the writer
' exists closes it, deletes the partial file and shows the message in a dialog.
Imports System.Xml
Imports System.Xml.Serialization
Imports System.Data.SqlClient
Imports System.Data.OleDb
Namespace Renvalio
Partial Public Class CrearDocumentoXML
    ''' <summary>
    ''' Numdocumento is the parameter of every per-document query and part of the output file name.
    ''' Early exits set the envio field to 1 and jump to finpro, skipping serialization. The results
    ''' are the file on disk and the message boxes, since nothing is returned.
    ''' </summary>
    Public Sub create101XML_adu(ByVal Numdocumento As Integer)
        ' Declared outside the Try so the Catch block can reach it. It stays Nothing until the
        ' output path is known, which is how the Catch tells whether a file may exist.
        Dim t As XmlTextWriter = Nothing
        ' Holds the output path for the Catch block's delete; it stays empty until just before the
        ' writer is created.
        Dim cual As String = ""
        Try
            Dim Conn As SqlConnection
            ' Every adapter shares this connection. SqlDataAdapter.Fill opens a closed connection
            ' for each fill and closes it again, so the code never opens it explicitly.
            Conn = getConnection()
            Dim dtsDocIngreso As DataSet
            'Crea el dataset
            Dim comm_cabe As New SqlCommand("datos_empresa", Conn) 'nombre del store procedure
            Dim adpt_empresa As SqlDataAdapter
            comm_cabe.CommandType = CommandType.StoredProcedure

            adpt_empresa = New SqlDataAdapter(comm_cabe)
            ' Header query; its result decides whether the other queries run at all.
            Dim comm_cabeceracia As New SqlCommand("buscazeta", Conn)
            Dim comm_cabeid As SqlDataAdapter
            comm_cabeceracia.Parameters.Add("@xbusq", SqlDbType.Int)
            comm_cabeceracia.Parameters("@xbusq").Value = Numdocumento
            comm_cabeceracia.Connection = Conn
            comm_cabeceracia.CommandType = CommandType.StoredProcedure
            comm_cabeid = New SqlDataAdapter(comm_cabeceracia)
            Dim Comm_Adjuntos As New SqlCommand("adjuntos", Conn)
            Dim adpt_Adjuntos As SqlDataAdapter
            Comm_Adjuntos.Parameters.Add("@num", SqlDbType.Int)
            Comm_Adjuntos.Parameters("@num").Value = Numdocumento
            Comm_Adjuntos.CommandType = CommandType.StoredProcedure
            adpt_Adjuntos = New SqlDataAdapter(Comm_Adjuntos)

            ' Inline query with a bound parameter, returning package rows in id order, which fixes
            ' their order in the bultos array.
            Dim adp_bultos As New SqlDataAdapter(
      "Select * From zetabultos Where numint = @numint" &
      " order by id", Conn)
            adp_bultos.SelectCommand.Parameters.Add("@numint", SqlDbType.Int).Value = Numdocumento

            ' The container, item, external-agency and descriptor queries all take the same
            ' document number as @numint.
            Dim Comm_Cantendor As New SqlCommand("detallecont", Conn)
            Dim adpt_detallecontdet As SqlDataAdapter
            Comm_Cantendor.Parameters.Add("@numint", SqlDbType.Int)
            Comm_Cantendor.Parameters("@numint").Value = Numdocumento
            Comm_Cantendor.CommandType = CommandType.StoredProcedure
            adpt_detallecontdet = New SqlDataAdapter(Comm_Cantendor)

            Dim comm_det_zeta As New SqlCommand("busca_detalle_zeta", Conn)
            Dim Adp_Detalles As SqlDataAdapter
            comm_det_zeta.Parameters.Add("@numint", SqlDbType.Int)
            comm_det_zeta.Parameters("@numint").Value = Numdocumento
            comm_det_zeta.CommandType = CommandType.StoredProcedure

            Adp_Detalles = New SqlDataAdapter(comm_det_zeta)

            Dim Comm_OEX As New SqlCommand("detalleorg", Conn)
            Dim Adp_OEX As SqlDataAdapter

            Comm_OEX.Parameters.Add("@numint", SqlDbType.Int)
            Comm_OEX.Parameters("@numint").Value = Numdocumento
            Comm_OEX.CommandType = CommandType.StoredProcedure
            Adp_OEX = New SqlDataAdapter(Comm_OEX)

            Dim Comm_dem As New SqlCommand("descriptor_zeta", Conn)
            Dim Adp_Desc As SqlDataAdapter
            Comm_dem.Parameters.Add("@numint", SqlDbType.Int)
            Comm_dem.Parameters("@numint").Value = Numdocumento
            Comm_dem.CommandType = CommandType.StoredProcedure
            Adp_Desc = New SqlDataAdapter(Comm_dem)




            dtsDocIngreso = New DataSet
            'Llenado del Dataset

            comm_cabeid.Fill(dtsDocIngreso, "cabecera")
            ' Only the header has been filled at this point, so a missing or locked document costs
            ' a single query. A missing header shows a warning and sets envio to 1 before leaving.
            If dtsDocIngreso.Tables("cabecera").Rows.Count = 0 Then
                MsgBox("Documento No existe , Verifique", MsgBoxStyle.Exclamation, "Crear XML")
                envio = 1
                GoTo finpro
            End If
            Dim rowCab As DataRow
            rowCab = dtsDocIngreso.Tables("cabecera").Rows(0)
            ' Status is right-trimmed before the comparison, so a space-padded ENVIADO still
            ' blocks regeneration.
            If RTrim(rowCab!estado) = "ENVIADO" Or RTrim(rowCab!estado) = "TERMINADO" Or RTrim(rowCab!estado) = "VISADO" Then
                MsgBox("Documento Ha sido Enviado a Visar , Verifique", MsgBoxStyle.Exclamation, "Crear XML")
                envio = 1
                GoTo finpro
            End If


            ' The remaining tables are filled only now. These table names are the keys used by
            ' every later lookup.
            adpt_Adjuntos.Fill(dtsDocIngreso, "Adjuntos")

            adp_bultos.Fill(dtsDocIngreso, "Bultos")
            adpt_detallecontdet.Fill(dtsDocIngreso, "contenedor")
            Adp_Detalles.Fill(dtsDocIngreso, "detalle")
            Adp_OEX.Fill(dtsDocIngreso, "organismos")
            Adp_Desc.Fill(dtsDocIngreso, "descriptor")

            adpt_empresa.Fill(dtsDocIngreso, "empresa")

            ' The path becomes C:\xml\DocIngreso_adu_<number>.xml, e.g. number 512 gives
            ' DocIngreso_adu_512.xml. The writer created from it overwrites any earlier file with
            ' that name.
            cual = ""
            '/*  .::: De aqui ya se puede llamar a la funcion de serializar creando el documento XML :::.  */
            'Primero le pasamos el objeto y la ruta donde generaremos el XML
            cual = "C:\xml\DocIngreso_adu_" & Numdocumento & ".xml"
            'Lo Primero que hacemos es declarar y asignar un objeto de tipo XmlTextWriter a nuestro proceso
            t = New XmlTextWriter(cual, System.Text.Encoding.UTF8)

            'Declaramos el objeto Documento
            Dim Documento As New CIaduDocIngreso.Document

            'Le empezamos a pasar todos los valores que contendrá este grupo de etiquetas al Documento
            Dim objContent As New CIaduDocIngreso.Content
            ' Part objects are created empty here and linked into Document below; only the linked
            ' ones produce elements when serialized.
            Dim objDocumento As New CIaduDocIngreso.documento
            Dim objAutorizaciones As New CIaduDocIngreso.autorizaciones_organismos_externos
            Dim objSigners As New CIaduDocIngreso.Signers
            Dim objAdu As New CIaduDocIngreso.adu
            Dim objSigner As New CIaduDocIngreso.Signer
            Dim objPI As New CIaduDocIngreso.PI
            Dim objCabecera As New CIaduDocIngreso.cabecera
            Dim objURI As New CIaduDocIngreso.URI
            Dim objTmstFirma As New CIaduDocIngreso.TmstFirma

            ' The serializer is built for the root Document type and reaches nested types through
            ' its members.
            Dim serializador1 As New XmlSerializer(GetType(CIaduDocIngreso.Document))

            ' WriteStartDocument(True) emits the XML declaration with standalone="yes". The
            ' formatting set next indents child elements by two spaces.
            t.WriteStartDocument(True)
            ' Establecia identación del archivo en las etiquetas. Probando lo pude corroborar
            t.Formatting = Formatting.Indented
            t.Indentation = 2

            With Documento

                ' The signer identity type is fixed to Rut, and no identity value is set here.
                objPI.Type = "Rut"
                objSigner.PI = objPI
                objSigners.Signer = objSigner
                .Signers = objSigners

                ' Domain and Type are constants for this document kind.
                .Domain = "ZFranca"
                .Type = "101"
                .Content = objContent
                .Content.adu = objAdu
                .Content.adu.URI = objURI
                .Content.adu.TmstFirma = objTmstFirma
                .Content.adu.documento = objDocumento
                .Content.adu.documento.cabecera = objCabecera
                If dtsDocIngreso.Tables("cabecera").Rows.Count = 0 Then
                    MsgBox("No Existe documento a Generar", MsgBoxStyle.Information, "Zona Franca")
                    GoTo finpro
                End If

                .Content.adu.documento.cabecera.informacion_adicional = Trim(rowCab!adicional.ToString)
                ' Region and origin country come from the header only for RDP origin. EXT sets
                ' pais_origen again further down, and other origins leave both unset.
                If rowCab!origen = "RDP" Then
                    .Content.adu.documento.cabecera.region_codigo = Val(rowCab!region_codigo)
                    .Content.adu.documento.cabecera.pais_origen = Val(rowCab!paisor)
                Else
                End If

                .Content.adu.documento.cabecera.procedencia_codigo = rowCab!origen
                ' numint is zero-padded to six digits, so 123 becomes 000123; longer numbers are
                ' left unchanged.
                .Content.adu.documento.cabecera.numero_interno_usuario = rowCab!numint.ToString.PadLeft(6, "0")
                ' The country of provenance is written only for EXT origin.
                If rowCab!origen = "EXT" Then
                    .Content.adu.documento.cabecera.pais_codigo = Val(rowCab!paisprocedencia)
                Else

                End If

                .Content.adu.documento.cabecera.usuario_rut_numero = rowCab!rutusu
                .Content.adu.documento.cabecera.usuario_rut_dv = rowCab!digver
                ' The port of shipment comes from pueemb for EXT and from comuna for every other
                ' origin. Both go through Val, so non-numeric text becomes 0.
                If rowCab!origen = "EXT" Then

                    .Content.adu.documento.cabecera.puerto_embarque_codigo = Val(rowCab!pueemb)
                Else
                    .Content.adu.documento.cabecera.puerto_embarque_codigo = Val(rowCab!comuna)
                End If
                .Content.adu.documento.cabecera.tipo_tramite_codigo = rowCab!Tipotram.ToString.Trim

                ' The destination location joins three trimmed codes with dashes, e.g. 01, A and 3
                ' give 01-A-3.
                .Content.adu.documento.cabecera.ubicacion_destino_codigo = rowCab!codubirec.ToString.Trim & "-" & rowCab!codubiman.ToString.Trim & "-" & rowCab!codubigal.ToString.Trim
                ' The currency code is parsed with Val and left-padded to two digits: 13 stays 13,
                ' 5 becomes 05, and an empty value becomes 00.
                .Content.adu.documento.cabecera.moneda_codigo = (Val(rowCab!codmon)).ToString.PadLeft(2, "0")
                ' The EXT branch fills transport and the FOB, freight, insurance and CIF values,
                ' each with its Specified flag set so the serializer writes it.
                If rowCab!origen = "EXT" Then

                    .Content.adu.documento.cabecera.medio_transporte_codigo = Val(rowCab!codvia)
                    .Content.adu.documento.cabecera.pais_origen = Val(rowCab!paisor)


                    .Content.adu.documento.cabecera.valor_fobSpecified = True
                    ' FOB is parsed with Val and formatted with two decimals and the current
                    ' culture's separators, e.g. 1234.5 becomes 1,234.50 under a culture with
                    ' comma grouping and a dot decimal.
                    .Content.adu.documento.cabecera.valor_fob = Format(Val(rowCab!valfob), "###,###,##0.00")


                    .Content.adu.documento.cabecera.valor_fleteSpecified = True
                    .Content.adu.documento.cabecera.valor_flete = Val(rowCab!valfle)

                    .Content.adu.documento.cabecera.valor_seguroSpecified = True
                    .Content.adu.documento.cabecera.valor_seguro = Val(rowCab!valseg)
                    .Content.adu.documento.cabecera.valor_cifSpecified = True


                    .Content.adu.documento.cabecera.valor_cif = Format(Val(rowCab!valcifus), "###,###,##0.00")

                    ' Clause letters map C to 1, F to 5 and L to 2; any other letter leaves
                    ' clausula unset.
                    If rowCab!tipcla.ToString = "C" Then
                        .Content.adu.documento.cabecera.clausula = "1"
                    ElseIf rowCab!tipcla.ToString = "F" Then
                        .Content.adu.documento.cabecera.clausula = "5"
                    ElseIf rowCab!tipcla.ToString = "L" Then
                        .Content.adu.documento.cabecera.clausula = "2"
                    End If
                    .Content.adu.documento.cabecera.transbordo_extranjero = rowCab!trasext
                    .Content.adu.documento.cabecera.transbordo_nacional = rowCab!traschile
                Else
                    ' Non-EXT documents send monto_operacion instead. Freight, insurance and CIF
                    ' get zero here without their Specified flags being set.
                    .Content.adu.documento.cabecera.monto_operacionSpecified = True
                    .Content.adu.documento.cabecera.monto_operacion = Val(rowCab!monto_operacion)
                    .Content.adu.documento.cabecera.valor_flete = 0
                    .Content.adu.documento.cabecera.valor_seguro = 0
                    .Content.adu.documento.cabecera.valor_cif = 0
                End If
                ' The warehouse code is written only when codigo_almacenista is greater than 1,
                ' and its text comes from cod_almacenista.
                If rowCab!codigo_almacenista > 1 Then
                    .Content.adu.documento.cabecera.almacenista = rowCab!cod_almacenista.ToString.Trim
                Else
                End If
                ' VB treats Nothing as an empty string in this comparison, so the primary-zone
                ' location is copied only when the trimmed text is non-empty.
                If rowCab!ubic_zonaprimaria.ToString.Trim <> Nothing Then
                    .Content.adu.documento.cabecera.ubicacion_zona_primaria = rowCab!ubic_zonaprimaria.ToString.Trim

                Else
                End If
                ' Attachments: citera is the next free slot in the adjuntos array.
                Dim citera As Integer = 0
                Dim rowod As DataRow
                ' A VB array bound is its last index, so this array has one slot more than there
                ' are rows, and the last slot stays Nothing.
                Dim adjuntos(dtsDocIngreso.Tables("Adjuntos").Rows.Count) As CIaduDocIngreso.documentoadjunto
                For Each rowod In dtsDocIngreso.Tables("Adjuntos").Rows
                    Dim uno As New CIaduDocIngreso.documentoadjunto
                    uno.tipo_codigo = rowod!codigo
                    ' Aduana 0 leaves the origin customs code unset.
                    If rowod!aduana = 0 Then
                    Else
                        uno.aduana_origen_codigo = Val(rowod!Aduana)
                    End If

                    ' Attachment type ADJ013 is sent without a date by clearing its Specified
                    ' flag. Every other type needs a fecha that CDate can parse; if it cannot, the
                    ' exception sends control to the Catch block, which deletes the file.
                    If rowod!codigo.ToString = "ADJ013" Then
                        uno.fecha_documentoSpecified = False
                    Else
                        uno.fecha_documentoSpecified = True
                        uno.fecha_documento = CDate(rowod!fecha.ToString)
                    End If

                    ' The RUT and its check digit are copied only when rut is non-null and
                    ' positive.
                    If Not IsDBNull(rowod!rut) Then
                        If rowod!rut > 0 Then
                            uno.rut_numero = rowod!rut.ToString.Trim
                            uno.rut_dv = rowod!dig.ToString.Trim
                        End If
                    End If

                    If rowod!emisor.ToString.Trim = Nothing Then
                    Else
                        uno.emisor = rowod!emisor.ToString.Trim
                    End If

                    uno.numero_documento = rowod!nrodoc.ToString.Trim
                    adjuntos(citera) = uno
                    ' The property is reassigned on every pass but always points to the same
                    ' array. With no attachment rows it is never assigned and stays Nothing.
                    .Content.adu.documento.documentosadjuntos = adjuntos
                    citera += 1
                Next
                Dim i As Integer = 0
                Dim rowBul As DataRow

                ' The array is sized from bultos while the loop reads Bultos; DataSet table lookup
                ' falls back to a case-insensitive match, so both names refer to the same table.
                Dim bultos(dtsDocIngreso.Tables("bultos").Rows.Count) As CIaduDocIngreso.bulto
                For Each rowBul In dtsDocIngreso.Tables("Bultos").Rows

                    Dim unot As New CIaduDocIngreso.bulto

                    unot.tipo_bulto_codigo = rowBul!idbultos.ToString.Trim
                    unot.cantidad_bulto = CStr(rowBul!cantidad)
                    unot.descripcion_bulto = rowBul!descrip.ToString.Trim
                    unot.peso_bultoSpecified = True
                    ' The weight is copied from the column as it is, and its Specified flag is set
                    ' so it is always written.
                    unot.peso_bulto = rowBul!peso
                    bultos(i) = unot
                    .Content.adu.documento.bultos = bultos
                    i += 1
                Next

                ' Containers are taken in query order up to the first TCON_CAMI row. That row and
                ' every row after it are left out, so a TCON_CAMI first row yields no
                ' contenedores.
                If dtsDocIngreso.Tables("contenedor").Rows.Count <> 0 Then
                    Dim xx As Integer = 0
                    Dim rowcod As DataRow
                    Dim contenedores(dtsDocIngreso.Tables("contenedor").Rows.Count) As CIaduDocIngreso.contenedor
                    For Each rowcod In dtsDocIngreso.Tables("contenedor").Rows
                        If rowcod!idcontenedor = "TCON_CAMI" Then
                            Exit For
                        End If
                        Dim cond As New CIaduDocIngreso.contenedor
                        cond.contenedor_numero = rowcod!nrocont.ToString.Trim
                        cond.contenedor_tipo_codigo = rowcod!idcontenedor
                        contenedores(xx) = cond
                        .Content.adu.documento.contenedores = contenedores

                        xx += 1
                    Next
                Else

                End If
                Dim rowdet As DataRow
                Dim cont As Integer = 0
                ' One item is built per detail row, in query order, and this array has the same
                ' extra trailing slot as the others.
                Dim detalles(dtsDocIngreso.Tables("detalle").Rows.Count) As CIaduDocIngreso.item
                For Each rowdet In dtsDocIngreso.Tables("detalle").Rows
                    Dim todo As New CIaduDocIngreso.item()

                    todo.nro_item = Val(rowdet!numite)
                    todo.codigo_arancelario = rowdet!codara
                    ' Both origins format the tariff quantity the same way, with two decimals and
                    ' group separators.
                    If rowCab!origen = "EXT" Then

                        todo.cantidad_unidad_medida_arancelariaSpecified = True
                        todo.cantidad_unidad_medida_arancelaria = Format(Val(rowdet!can_arancelaria), "###,###,##0.00")
                    Else
                        todo.cantidad_unidad_medida_arancelariaSpecified = True
                        todo.cantidad_unidad_medida_arancelaria = Format(Val(rowdet!can_arancelaria), "###,###,##0.00")

                    End If
                    todo.cantidad = Format(Val(rowdet!cant), "###,###,##0.00")

                    todo.unidad_medida_codigo = Val(rowdet!umed)

                    ' unidades_set is flagged and filled only for unit code 33.
                    If todo.unidad_medida_codigo = 33.0 Then
                        todo.unidades_setSpecified = True
                        todo.unidades_set = Val(rowdet!uporset)
                    End If

                    ' EXT items flag and fill only total_valor_cif. Other items flag and fill only
                    ' total_valor_ingreso, as a raw number.
                    If rowCab!origen = "EXT" Then
                        todo.total_valor_cifSpecified = True
                        todo.total_valor_cif = Format(Val(rowdet!ciftot), "###,###,##0.00")
                    Else
                        todo.total_valor_ingresoSpecified = True
                        todo.total_valor_ingreso = Val(rowdet!ciftot)
                    End If

                    Dim rowcer As DataRow
                    Dim x As Integer = 0
                    Dim codorg As String
                    ' The agency authorizations for this item come from filtering the organismos
                    ' table on its Item column, with the filter text built from numite, e.g. Item
                    ' = 3.
                    Dim organismos(dtsDocIngreso.Tables("organismos").Select("Item = " & rowdet!numite).Length) As CIaduDocIngreso.autorizacion_organismos_externos
                    ' Length = Nothing compares the count against 0, so items without
                    ' authorizations skip the loop and keep autorizaciones_organismos_externos
                    ' unset.
                    If dtsDocIngreso.Tables("organismos").Select("Item = " & rowdet!numite).Length = Nothing Then
                    Else
                        Dim fies() As DataRow
                        fies = dtsDocIngreso.Tables("organismos").Select("Item = " & rowdet!numite)

                        For Each rowcer In fies
                            Dim uno As New CIaduDocIngreso.autorizacion_organismos_externos
                            codorg = rowcer!codigo
                            uno.declara_certificado = rowcer!declara
                            ' fecha, tipo and numero are copied without conversion, so late
                            ' binding has to fit each value to its target type.
                            uno.fecha = rowcer!fecha
                            uno.organismo_externo_codigo = rowcer!codigo
                            uno.tipo = rowcer!tipo
                            uno.numero = rowcer!numero
                            ' The glosa is copied only when it compares unequal to Nothing; an
                            ' empty string counts as Nothing here.
                            If Not rowcer!glosa = Nothing Then
                                uno.glosa_autorizacion = rowcer!glosa
                            End If
                            organismos(x) = uno
                            todo.autorizaciones_organismos_externos = organismos
                            x = x + 1
                        Next
                    End If
                    ' cod is a member field of the class; after the loop it holds the number of
                    ' the last item.
                    cod = Val(rowdet!numite)
                    Dim xx As Integer = 0
                    Dim descriptores(dtsDocIngreso.Tables("descriptor").Select("Item = " & rowdet!numite).Length) As CIaduDocIngreso.descriptor
                    Dim rowse() As DataRow
                    ' Descriptors are selected by the numeric value of numite. With no matching
                    ' rows, descriptores stays unset on the item.
                    rowse = dtsDocIngreso.Tables("descriptor").Select("item = " & Val(rowdet!numite))
                    For Each rowcer In rowse
                        Dim uno As New CIaduDocIngreso.descriptor
                        uno.descriptor_codigo = Val(rowcer!descriptor)
                        uno.descriptor_valor = rowcer!descrip.ToString.Trim

                        descriptores(xx) = uno
                        todo.descriptores = descriptores
                        xx = xx + 1
                    Next
                    ' Each finished item goes into the next slot, and the detalle property is
                    ' pointed at the shared array on every pass.
                    detalles(cont) = todo
                    .Content.adu.documento.detalle = detalles
                    cont = cont + 1
                Next
                ' The signature part is a one-element Signature array that carries only the XML
                ' signature structure: the canonical XML 1.0, RSA-SHA1 and SHA-1 algorithm
                ' identifiers. The digest, signature value, key modulus, exponent and certificate
                ' are all written as empty strings.
                Dim firmas(0) As CIaduDocIngreso.Signature
                Dim firma As New CIaduDocIngreso.Signature
                Dim infoFirmadas(0) As CIaduDocIngreso.SignedInfo
                Dim infoFirma As New CIaduDocIngreso.SignedInfo
                Dim canonicalizacion As New CIaduDocIngreso.CanonicalizationMethod
                Dim metodoFirma As New CIaduDocIngreso.SignatureMethod
                Dim referencia As New CIaduDocIngreso.Reference
                Dim metodoDigest As New CIaduDocIngreso.DigestMethod
                Dim infoClave As New CIaduDocIngreso.KeyInfo
                Dim valorClave As New CIaduDocIngreso.KeyValue
                Dim datosX509 As New CIaduDocIngreso.X509Data
                Dim claveRsa As New CIaduDocIngreso.RSAKeyValue

                infoFirma.CanonicalizationMethod = canonicalizacion
                infoFirma.CanonicalizationMethod.Algorithm = "http://www.w3.org/TR/2001/REC-xml-c14n-20010315"

                infoFirma.SignatureMethod = metodoFirma
                infoFirma.SignatureMethod.Algorithm = "http://www.w3.org/2000/09/xmldsig#rsa-sha1"
                infoFirma.Reference = referencia
                infoFirma.Reference.DigestMethod = metodoDigest
                infoFirma.Reference.DigestMethod.Algorithm = "http://www.w3.org/2000/09/xmldsig#sha1"

                infoFirma.Reference.DigestValue = ""
                firma.SignedInfo = infoFirma
                firma.SignatureValue = ""
                firma.KeyInfo = infoClave
                firma.KeyInfo.KeyValue = valorClave
                firma.KeyInfo.KeyValue.RSAKeyValue = claveRsa
                firma.KeyInfo.KeyValue.RSAKeyValue.Exponent = ""
                firma.KeyInfo.KeyValue.RSAKeyValue.Modulus = ""
                firma.KeyInfo.X509Data = datosX509
                firma.KeyInfo.X509Data.X509Certificate = ""
                firmas(0) = firma
                .Content.adu.Signature = firmas
            End With

            ' Serialization runs only after the whole graph is built. Closing the writer flushes
            ' the output and releases the file.
            serializador1.Serialize(t, Documento)
            t.Close()

' Early exits jump here, past serialization, and leave the Try normally.
finpro:
        Catch ex As Exception
            ' An open writer is closed before the delete so the file is no longer held open.
            ' Failures raised before the writer exists only show the message.
            If t IsNot Nothing Then
                t.Close()
                System.IO.File.Delete(cual)
            End If
            MsgBox("Error de Aplicación : " & ex.Message, MsgBoxStyle.Information, "Zona Franca")
        End Try
    End Sub

End Class
End Namespace
