' Builds one XML file for a stored document of type 101, 201, 203, 301, 401, 402 or 104, chosen by
' tiposal and looked up by Numdocumento. Each branch loads header and detail rows from SQL Server
' stored procedures or queries into a disconnected DataSet. It then checks that the header exists
' and that its estado allows generation, and otherwise sets envio to 1 and returns. Next it copies
' the row values into the serializable object tree of the matching CI namespace, adds a Signature
' skeleton whose Reference points back at the documento ID, and writes the tree with XmlSerializer
' through an XmlTextWriter. Branches 101 and 201 then pass the same number to create101XML_adu or
' create201XML_adu.
Option Strict Off
Option Explicit On

Imports System
Imports System.DateTime
Imports System.Data
Imports System.Data.SqlClient
Imports System.Xml
Imports System.Xml.XPath
Imports System.Xml.Serialization
Namespace Renvalio
Partial Public Class CrearDocumentoXML
    'Funcion que me va permitir enviar un documento a ZETA
    '101 Ingreso de mercancias
    '201 Salida a Zona Franca
    '203 Traspaso entre Zonas Francas
    '301 Cambio de Ubicacion
    '401 Solicitud de Destruccion de Mercancias
    '402 Informe de Mercancias Consumidas
    Public Sub CrearXML(ByVal tiposal As Integer, ByVal Numdocumento As Integer)
        ' Declared outside every branch so the code at the salto label can still close the file if
        ' a branch fails after creating it. Any other tiposal value leaves it Nothing, and no file
        ' is written.
        Dim tw As XmlTextWriter = Nothing

        'Funcion que me va a crear un documento de ingreso a zeta
        If tiposal = 101 Then
            ' Any failure from a query, a conversion or a write is caught below and shown in a
            ' message box, not rethrown. envio is left unchanged on that path, so it marks only
            ' the explicit rejections.
            Try
                ' All commands in this branch share this one connection. SqlDataAdapter.Fill opens
                ' a closed connection and closes it again afterwards, and it leaves an already
                ' open connection open.
                Dim sql_con As SqlConnection = getConnection
                ' This stored procedure takes no parameters. Its rows are read only for the
                ' guarantee number of EXT documents further down.
                Dim cmd  As New SqlCommand("datos_empresa", sql_con)
                cmd.CommandType = CommandType.StoredProcedure
                Dim da100 As New SqlDataAdapter(cmd)
                ' The header lookup. Its rows decide whether the document exists and whether its
                ' estado still allows generation.
                Dim cmd2 As New SqlCommand("buscazeta", sql_con)
                cmd2.Parameters.Add("@xbusq", SqlDbType.Int)
                cmd2.Parameters.Item("@xbusq").Value = Numdocumento
                cmd2.Connection = sql_con
                cmd2.CommandType = CommandType.StoredProcedure
                Dim da102 As New SqlDataAdapter(cmd2)
                ' Attachment rows for the document. Each one becomes one documentoadjunto entry.
                Dim cmd3 As New SqlCommand("adjuntos", sql_con)
                cmd3.Parameters.Add("@num", SqlDbType.Int)
                cmd3.Parameters.Item("@num").Value = Numdocumento
                cmd3.CommandType = CommandType.StoredProcedure
                Dim da106 As New SqlDataAdapter(cmd3)
                ' A parameterized text query instead of a procedure. ORDER BY id fixes the order
                ' in which the package entries appear in the XML.
                Dim cmdBultos As New SqlCommand("Select * From zetabultos Where numint = @numint order by id", sql_con)
                cmdBultos.Parameters.Add("@numint", SqlDbType.Int)
                cmdBultos.Parameters.Item("@numint").Value = Numdocumento
                Dim da101 As New SqlDataAdapter(cmdBultos)
                ' Container rows. They are written only when at least one exists.
                Dim cmd4  As New SqlCommand("detallecont", sql_con)
                cmd4.Parameters.Add("@numint", SqlDbType.Int)
                cmd4.Parameters.Item("@numint").Value = Numdocumento
                cmd4.CommandType = CommandType.StoredProcedure
                Dim da103 As New SqlDataAdapter(cmd4)
                ' Item detail rows. Each one becomes an item, and its numite value is the key used
                ' to pick its authorizations and descriptors.
                Dim cmd6 As New SqlCommand("busca_detalle_zeta", sql_con)
                cmd6.Parameters.Add("@numint", SqlDbType.Int)
                cmd6.Parameters.Item("@numint").Value = Numdocumento
                cmd6.CommandType = CommandType.StoredProcedure
                Dim da104 As New SqlDataAdapter(cmd6)
                ' External agency authorization rows. They are later filtered per item on the Item
                ' column.
                Dim cmd5 As New SqlCommand("detalleorg", sql_con)
                cmd5.Parameters.Add("@numint", SqlDbType.Int)
                cmd5.Parameters.Item("@numint").Value = Numdocumento
                cmd5.CommandType = CommandType.StoredProcedure
                Dim da108 As New SqlDataAdapter(cmd5)
                ' Descriptor rows. Like the authorizations, they are filtered per item on the item
                ' column.
                Dim cmd1 As New SqlCommand("descriptor_zeta", sql_con)
                cmd1.Parameters.Add("@numint", SqlDbType.Int)
                cmd1.Parameters.Item("@numint").Value = Numdocumento
                cmd1.CommandType = CommandType.StoredProcedure
                Dim da105 As New SqlDataAdapter(cmd1)
                'Creación del Dataset
                Dim ds As New DataSet
                ' The header is loaded before any other table so that the existence and state
                ' checks cost only one query when the document is rejected.
                da102.Fill(ds, "cabecera")
                If ds.Tables("cabecera").Rows.Count = 0 Then
                    MsgBox("Documento No existe , Verifique", MsgBoxStyle.Exclamation, "Crear XML")
                    ' envio is a member outside this method. Each rejection sets it to 1, and this
                    ' method never sets it back.
                    envio = 1
                    Exit Sub
                End If

                ' Only the first header row is used. Every later reference to row101 reads from
                ' it.
                Dim row101 As DataRow = ds.Tables("cabecera").Rows(0)
                ' RTrim removes trailing padding before the comparison, so "ENVIADO   " is also
                ' rejected. Documents in any of these three states produce no file.
                If RTrim(row101("estado")) = "ENVIADO" Or RTrim(row101("estado")) = "TERMINADO" Or RTrim(row101("estado")) = "VISADO" Then
                    MsgBox("Documento Ha sido Enviado a Visar , Verifique", MsgBoxStyle.Exclamation, "Crear XML")
                    envio = 1
                    Exit Sub
                End If

                ' The table names given here are looked up later. DataSet.Tables falls back to a
                ' case-insensitive match, so "bultos" further down finds the "Bultos" table.
                da106.Fill(ds, "Adjuntos")
                da101.Fill(ds, "Bultos")
                da103.Fill(ds, "contenedor")
                da104.Fill(ds, "detalle")
                da108.Fill(ds, "organismos")
                da105.Fill(ds, "descriptor")
                da100.Fill(ds, "empresa")
                Dim XmlName As String = ""
                ' The output path is built from the document number. For example, Numdocumento 57
                ' gives C:\xml\DocIngreso_sve_57.xml. Generating the same number again replaces
                ' the earlier file.
                XmlName = "C:\xml\DocIngreso_sve_" & Numdocumento & ".xml"
                ' The XmlTextWriter constructor creates the file, or truncates an existing one, in
                ' UTF-8. A missing C:\xml folder throws here and lands in the Catch.
                tw = New XmlTextWriter(XmlName, System.Text.Encoding.UTF8)
                Dim doc As New CIDocIngreso.Document
                Dim cont As New CIDocIngreso.Content
                Dim dec As New CIDocIngreso.documento
                Dim auth As New CIDocIngreso.autorizaciones_organismos_externos
                Dim sinp As New CIDocIngreso.Signers
                Dim sve As New CIDocIngreso.sve
                Dim sig As New CIDocIngreso.Signer
                Dim pi As New CIDocIngreso.PI
                Dim Cab As New CIDocIngreso.cabecera
                Dim uri As New CIDocIngreso.URI
                Dim TmstF As New CIDocIngreso.TmstFirma
                ' The serializer is bound to the root type. Only members reachable from
                ' CIDocIngreso.Document end up in the file.
                Dim xsi As New System.Xml.Serialization.XmlSerializer(GetType(CIDocIngreso.Document))

                'Mediante xmlTextWriter creamos la estructura
                tw.WriteStartDocument(True)
                ' Output is indented by two spaces per level. This affects only layout, not the
                ' content that is serialized.
                tw.Formatting = Formatting.Indented
                tw.Indentation = 2

                With doc
                    ' The signer identity block declares only its PI type. No signer number is
                    ' filled in here.
                    pi.Type = "Rut"
                    sig.PI = pi
                    sinp.Signer = sig

                    .Signers = sinp
                    .Domain = "GarsaroSVE"
                    ' Must match the branch's code, and every branch sets Domain to the same
                    ' "GarsaroSVE".
                    .Type = "101"
                    ' Each parent object is attached before its children are assigned through the
                    ' chain. Reversing the order would dereference a member that is still Nothing.
                    .Content = cont
                    .Content.sve = sve
                    .Content.sve.URI = uri
                    .Content.sve.TmstFirma = TmstF
                    .Content.sve.documento = dec
                    ' The ID must equal the Reference URI set in the signature section without its
                    ' leading '#'. Changing one without the other breaks the link between them.
                    .Content.sve.documento.ID = "Documento101"
                    .Content.sve.documento.cabecera = Cab
                    ' For EXT documents the guarantee number is copied from every empresa row in
                    ' turn, so with several rows the last one wins. For other origins it is never
                    ' set.
                    If ds.Tables("empresa").Rows.Count > 0 Then
                        If row101("origen") = "EXT" Then
                            Dim dr As DataRow
                            For Each dr In ds.Tables("empresa").Rows
                                .Content.sve.documento.cabecera.garantia_numero = dr("numgar")
                            Next
                        Else
                        End If
                    End If

                    If ds.Tables("cabecera").Rows.Count = 0 Then
                        MsgBox("No Existe documento a Generar", MsgBoxStyle.Information, "Zona Franca")
                        GoTo salto
                    End If
                    ' ToString turns a DBNull column into an empty string, so a null glosa or
                    ' adicional is sent as empty text rather than failing.
                    .Content.sve.documento.cabecera.glosa = Trim(row101("glosa").ToString)
                    .Content.sve.documento.cabecera.informacion_adicional = Trim(row101("adicional").ToString)
                    ' Only RDP-origin documents carry a region code. Val turns a non-numeric value
                    ' into 0.
                    If row101("origen") = "RDP" Then
                        .Content.sve.documento.cabecera.region_codigo = Val(row101("region_codigo"))
                    Else
                    End If
                    .Content.sve.documento.cabecera.procedencia_codigo = row101("origen")
                    ' The internal number is zero-padded to six characters. For example, numint 57
                    ' becomes "000057". A value longer than six digits is left as it is.
                    .Content.sve.documento.cabecera.numero_interno_usuario = row101("numint").ToString.PadLeft(6, "0")
                    If row101("origen") = "EXT" Then
                        .Content.sve.documento.cabecera.pais_codigo = Val(row101("paisprocedencia"))
                    Else
                    End If
                    ' The user RUT number and check digit are copied as stored, with no trimming
                    ' or formatting.
                    .Content.sve.documento.cabecera.usuario_rut_numero = row101("rutusu")
                    .Content.sve.documento.cabecera.usuario_rut_dv = row101("digver")
                    If row101("origen") = "EXT" Then
                        .Content.sve.documento.cabecera.puerto_embarque_codigo = Val(row101("pueemb"))
                    End If
                    ' Every type 101 document is marked as non-documentary intake with the fixed
                    ' value "N".
                    .Content.sve.documento.cabecera.ingreso_documental = "N"
                    .Content.sve.documento.cabecera.tipo_tramite_codigo = row101("Tipotram").ToString.Trim
                    ' The destination location joins three trimmed codes with hyphens. For
                    ' example, "12 ", "3" and "4" give "12-3-4", and an empty code leaves two
                    ' hyphens next to each other.
                    .Content.sve.documento.cabecera.ubicacion_destino_codigo = CStr(row101("codubirec").ToString.Trim) & "-" & CStr(row101("codubiman").ToString.Trim) & "-" & CStr(row101("codubigal").ToString.Trim)
                    ' The currency code is normalised to at least two digits. For example, "7"
                    ' becomes "07" and "13" stays "13". A non-numeric value becomes "00".
                    .Content.sve.documento.cabecera.moneda_codigo = Val(row101("codmon")).ToString.PadLeft(2, "0")
                    ' For foreign-origin documents each value is paired with its Specified flag.
                    ' XmlSerializer writes an optional member only when the matching Specified
                    ' flag is True.
                    If row101("origen") = "EXT" Then
                        .Content.sve.documento.cabecera.medio_transporte_codigo = Val(row101("codvia"))
                        .Content.sve.documento.cabecera.pais_origen = Val(row101("paisor"))
                        .Content.sve.documento.cabecera.valor_fobSpecified = True
                        ' Format uses the current culture's separators. For example, 1234.5 gives
                        ' "1,234.50" under a culture with comma grouping and a period decimal, and
                        ' 0 gives "0.00".
                        .Content.sve.documento.cabecera.valor_fob = Format(Val(row101("valfob")), "###,###,##0.00")
                        .Content.sve.documento.cabecera.valor_fleteSpecified = True
                        .Content.sve.documento.cabecera.valor_flete = Val(row101("valfle"))
                        .Content.sve.documento.cabecera.valor_seguroSpecified = True
                        .Content.sve.documento.cabecera.valor_seguro = Val(row101("valseg"))
                        .Content.sve.documento.cabecera.valor_cifSpecified = True
                        .Content.sve.documento.cabecera.valor_cif = Format(Val(row101("valcifus")), "###,###,##0.00")
                        .Content.sve.documento.cabecera.clausula = row101("tipcla")
                        .Content.sve.documento.cabecera.transbordo_extranjero = row101("trasext")
                        .Content.sve.documento.cabecera.transbordo_nacional = row101("traschile")
                    Else
                        ' Non-EXT documents flag only monto_operacion. The freight, insurance and
                        ' CIF values are set to 0, but their Specified flags keep their default
                        ' False, so they are not written.
                        .Content.sve.documento.cabecera.monto_operacionSpecified = True
                        .Content.sve.documento.cabecera.monto_operacion = Val(row101("monto_operacion"))
                        .Content.sve.documento.cabecera.valor_flete = Val("0.00")
                        .Content.sve.documento.cabecera.valor_seguro = Val("0.00")
                        .Content.sve.documento.cabecera.valor_cif = Val("0.00")
                    End If
                    ' The warehouse name is sent only when codigo_almacenista is 2 or more. A
                    ' value of 0 or 1 leaves it out.
                    If row101("codigo_almacenista") > 1 Then
                        .Content.sve.documento.cabecera.almacenista = row101("almacenista").ToString.Trim
                    Else
                    End If

                    ' In Visual Basic, comparing a string to Nothing treats Nothing as an empty
                    ' string. A blank or all-space primary zone value is therefore skipped.
                    If Not row101("ubic_zonaprimaria").ToString.Trim = Nothing Then
                        .Content.sve.documento.cabecera.ubicacion_zona_primaria = row101("ubic_zonaprimaria").ToString.Trim
                    Else
                    End If
                    ' xi_adju is the next free slot in the attachment array and is advanced once
                    ' per row.
                    Dim xi_adju As Integer = 0
                    Dim documentosadjuntos(ds.Tables("Adjuntos").Rows.Count) As CIDocIngreso.documentoadjunto
                    For Each dradju As DataRow In ds.Tables("Adjuntos").Rows
                        Dim Adjunto As New CIDocIngreso.documentoadjunto
                        ' Every attachment carries its code. The code also decides below whether
                        ' the RUT and issuer are sent.
                        Adjunto.tipo_codigo = CStr(dradju("codigo"))
                        ' An aduana value of 0 means no customs office is written. Any other value
                        ' is passed through Val.
                        If dradju("aduana") = 0 Then
                        Else
                            Adjunto.aduana_origen_codigo = Val(dradju("Aduana"))
                        End If
                        ' Both branches end with fecha_documentoSpecified True, so every
                        ' attachment carries its date as the column's text form.
                        If dradju("codigo").ToString = "ADJ013" Then
                            Adjunto.fecha_documentoSpecified = False
                            Adjunto.fecha_documentoSpecified = True
                            Adjunto.fecha_documento = dradju("fecha").ToString
                        Else
                            Adjunto.fecha_documentoSpecified = True
                            Adjunto.fecha_documento = dradju("fecha").ToString
                        End If

                        ' The RUT is sent only when it is not null, is greater than zero, the code
                        ' is not ADJ009, and the header origin is EXT. The check digit travels
                        ' with it.
                        If Not IsDBNull(dradju("rut")) Then ' Puedo ingresar por que la columna no aceptara valores nulos
                            If dradju("rut") > 0 And Not dradju("codigo").ToString = "ADJ009" And row101("origen") = "EXT" Then
                                Adjunto.rut_numero = dradju("rut").ToString.Trim
                                Adjunto.rut_dv = dradju("dig").ToString.Trim

                            End If
                        End If

                        ' The issuer is omitted when it is blank or when the code is ADJ009.
                        ' Otherwise it is sent trimmed.
                        If dradju("emisor").ToString.Trim = Nothing Or dradju("codigo").ToString = "ADJ009" Then
                        Else
                            Adjunto.emisor = dradju("emisor").ToString.Trim
                        End If
                        Adjunto.numero_documento = dradju("nrodoc").ToString.Trim
                        documentosadjuntos(xi_adju) = Adjunto

                        ' The same array object is reassigned on every pass, so after the loop it
                        ' holds all attachments. When there are no attachment rows this line never
                        ' runs and the member stays unset.
                        .Content.sve.documento.documentosadjuntos = documentosadjuntos

                        xi_adju = xi_adju + 1
                    Next

                    'Seccion Bultos 
                    Dim xicont As Integer = 0
                    ' One package entry is built per row, in the id order of the query.
                    Dim bultos(ds.Tables("bultos").Rows.Count) As CIDocIngreso.bulto
                    For Each dr2 As DataRow In ds.Tables("Bultos").Rows
                        Dim bulto As New CIDocIngreso.bulto
                        bulto.tipo_bulto_codigo = dr2("idbultos").ToString.Trim
                        ' The quantity is sent as the column's plain string form. The weight is
                        ' always flagged as present.
                        bulto.cantidad_bulto = CStr(dr2("cantidad"))
                        bulto.descripcion_bulto = dr2("descrip").ToString.Trim
                        bulto.peso_bultoSpecified = True
                        bulto.peso_bulto = dr2("peso")
                        bultos(xicont) = bulto

                        ' As with attachments, an empty Bultos table means the bultos member is
                        ' never assigned.
                        .Content.sve.documento.bultos = bultos
                        xicont = xicont + 1
                    Next
                    'Contenedores
                    If Not ds.Tables("contenedor").Rows.Count = 0 Then
                        Dim ixcont As Integer = 0
                        Dim cont_xdec(ds.Tables("contenedor").Rows.Count) As CIDocIngreso.contenedor
                        For Each drc2 As DataRow In ds.Tables("contenedor").Rows
                            Dim cont_dec As New CIDocIngreso.contenedor
                            ' The container number is trimmed. The type code is sent as the string
                            ' form of idcontenedor.
                            cont_dec.contenedor_numero = drc2("nrocont").ToString.Trim
                            cont_dec.contenedor_tipo_codigo = CStr(drc2("idcontenedor"))

                            cont_xdec(ixcont) = cont_dec
                            .Content.sve.documento.contenedores = cont_xdec
                            ixcont = ixcont + 1
                        Next
                    Else
                    End If

                    ' Seccion Detalle
                    Dim xi_item As Integer = 0
                    ' One item is built per detail row. xi_item counts the slots filled.
                    Dim itemx(ds.Tables("detalle").Rows.Count) As CIDocIngreso.item
                    For Each dr3 As DataRow In ds.Tables("detalle").Rows
                        Dim det As New CIDocIngreso.item
                        ' nro_item comes from numite through Val, and the same numite is used to
                        ' filter authorizations and descriptors for this item.
                        det.nro_item = Val(dr3("numite"))
                        det.codigo_arancelario = CStr(dr3("codara"))
                        ' The quantity in tariff units is flagged and written only for EXT
                        ' documents, with the same culture-based format as the other amounts.
                        If row101("origen") = "EXT" Then
                            det.cantidad_unidad_medida_arancelariaSpecified = True
                            det.cantidad_unidad_medida_arancelaria = Format(Val(dr3("can_arancelaria")), "###,###,##0.00")
                        End If
                        det.cantidadSpecified = True
                        ' The quantity is always flagged and uses the same format. For example, 12
                        ' gives "12.00".
                        det.cantidad = Format(Val(dr3("cant")), "###,###,##0.00")
                        ' The flag is set and unidades_set gets a value only for unit code 33.
                        ' For any other unit the field is left out.
                        det.unidad_medida_codigo = Val(dr3("umed"))
                        If det.unidad_medida_codigo = 33 Then
                            det.unidades_setSpecified = True
                            det.unidades_set = Val(dr3("uporset"))
                        End If

                        ' EXT flags and fills only total_valor_cif and other origins flag and
                        ' fill only total_valor_ingreso, so the other one is left out.
                        If row101("origen") = "EXT" Then
                            det.total_valor_cifSpecified = True
                            det.total_valor_cif = Format(Val(dr3("ciftot")), "###,###,##0.00")
                        Else
                            det.total_valor_ingresoSpecified = True
                            det.total_valor_ingreso = Val(dr3("ciftot"))
                        End If

                        Dim xi_auth As Integer = 0
                        ' The filter string is built from numite. For example, numite 3 gives
                        ' "Item = 3". The same filter is evaluated again on the next two uses.
                        Dim autorizaciones(ds.Tables("organismos").Select("Item = " & dr3("numite")).Length) As CIDocIngreso.autorizacion_organismos_externos

                        If Not ds.Tables("organismos").Select("Item = " & dr3("numite")).Length = 0 Then

                            Dim iteraux As DataRow() = ds.Tables("organismos").Select("Item = " & dr3("numite"))
                            ' Each matching organismos row becomes one authorization. An item with
                            ' no matching rows gets no autorizaciones_organismos_externos member
                            ' at all.
                            For x = 0 To iteraux.Length - 1

                                Dim drrx As DataRow = iteraux(x)

                                Dim auth201 As New CIDocIngreso.autorizacion_organismos_externos
                                Dim codigoxi As String = CStr(drrx("codigo"))
                                auth201.declara_certificado = CStr(drrx("declara"))
                                ' CDate fails on a null or unparseable fecha. The exception skips
                                ' the rest of the branch, so the file created above never receives
                                ' the document body.
                                auth201.fecha = CDate(drrx("fecha"))
                                auth201.organismo_externo_codigo = CStr(drrx("codigo"))
                                auth201.tipo = CStr(drrx("tipo"))
                                auth201.numero = CStr(drrx("numero"))
                                If Not (drrx("glosa") = Nothing) Then
                                    auth201.glosa_autorizacion = CStr(drrx("glosa"))
                                End If
                                autorizaciones(xi_auth) = auth201
                                ' The item's authorization list is the shared array, reassigned on
                                ' each pass, so after the loop it holds every matching row in
                                ' filter order.
                                det.autorizaciones_organismos_externos = autorizaciones

                                xi_auth = xi_auth + 1
                            Next
                        End If

                        'Seccion Diferente de producción
                        Dim xi_desc As Integer = 0
                        cod = Val(dr3("numite"))
                        ' Descriptors use a filter built with Val(numite). For example, numite "3"
                        ' gives "item = 3". The column name matches Item because DataTable column
                        ' lookup ignores case.
                        Dim descr(ds.Tables("descriptor").Select("Item = " & dr3("numite")).Length) As CIDocIngreso.descriptor
                        Dim sqlchain As String = "item = " & Val(dr3("numite"))
                        For Each drr2 As DataRow In ds.Tables("descriptor").Select(sqlchain)

                            Dim drx As DataRow = drr2
                            Dim descriptor_de_detalle_de_ingreso As New CIDocIngreso.descriptor
                            ' The descriptor code goes through Val, and the value is trimmed text.
                            ' A non-numeric code becomes 0.
                            descriptor_de_detalle_de_ingreso.descriptor_codigo = Val(drx("descriptor"))
                            descriptor_de_detalle_de_ingreso.descriptor_valor = drx("descrip").ToString.Trim
                            descr(xi_desc) = descriptor_de_detalle_de_ingreso
                            ' An item whose number matches no descriptor row never gets its
                            ' descriptores member set.
                            det.descriptores = descr
                            xi_desc = xi_desc + 1

                        Next

                        itemx(xi_item) = det
                        ' The detail array is reattached after each item. When the detalle table
                        ' is empty this line never runs and detalle stays unset.
                        .Content.sve.documento.detalle = itemx

                        xi_item = xi_item + 1
                    Next

                    'Seccion Flimasr
                    Dim fIrm(0) As CIDocIngreso.Signature
                    ' A Signature skeleton is built with the structure of an XML digital
                    ' signature. Every value field is written as an empty string, and this code
                    ' computes no digest or signature.
                    Dim firma As New CIDocIngreso.Signature
                    Dim sinf(0) As CIDocIngreso.SignedInfo
                    Dim si As New CIDocIngreso.SignedInfo
                    Dim Can As New CIDocIngreso.CanonicalizationMethod
                    Dim siM As New CIDocIngreso.SignatureMethod
                    Dim Ref As New CIDocIngreso.Reference
                    Dim DM As New CIDocIngreso.DigestMethod
                    Dim kif As New CIDocIngreso.KeyInfo
                    Dim Kv As New CIDocIngreso.KeyValue
                    Dim X509 As New CIDocIngreso.X509Data
                    Dim rsa As New CIDocIngreso.RSAKeyValue

                    ' The algorithm identifiers name Canonical XML 1.0 for canonicalization, RSA
                    ' with SHA-1 for the signature method, and SHA-1 for the digest.
                    With si
                        .CanonicalizationMethod = Can
                        .CanonicalizationMethod.Algorithm = "http://www.w3.org/TR/2001/REC-xml-c14n-20010315"
                        .SignatureMethod = siM
                        .SignatureMethod.Algorithm = "http://www.w3.org/2000/09/xmldsig#rsa-sha1"
                        .Reference = Ref
                        ' This reference must equal "#" followed by the documento ID assigned
                        ' earlier in this branch.
                        .Reference.URI = "#Documento101"
                        .Reference.DigestMethod = DM
                        .Reference.DigestMethod.Algorithm = "http://www.w3.org/2000/09/xmldsig#sha1"
                        .Reference.DigestValue = ""
                    End With

                    ' The key information carries empty RSA exponent, modulus and certificate
                    ' strings, and a single-element array holds this one signature.
                    With firma
                        .SignedInfo = si
                        .SignatureValue = ""
                        .KeyInfo = kif
                        .KeyInfo.KeyValue = Kv
                        .KeyInfo.KeyValue.RSAKeyValue = rsa
                        .KeyInfo.KeyValue.RSAKeyValue.Exponent = ""
                        .KeyInfo.KeyValue.RSAKeyValue.Modulus = ""
                        .KeyInfo.X509Data = X509
                        .KeyInfo.X509Data.X509Certificate = ""

                        fIrm(0) = firma  ' Agregamos la Firma al Array 
                    End With

                    ' Agrego el Array de firmas desde el ultimo Objeto 
                    .Content.sve.Signature = fIrm
                End With
                ' The whole object tree is serialized into the already started writer. Close then
                ' flushes the buffered output and releases the file.
                xsi.Serialize(tw, doc)
                tw.Close()
                ' This follow-up call is made only after the file is closed and receives the same
                ' document number. This branch shows no success message of its own.
                create101XML_adu(Numdocumento)
            Catch ex As Exception
                ' Any failure in this branch ends here with only a message. Control then falls
                ' through to salto, which closes the writer if it was opened.
                MsgBox("Error de Aplicación : " & ex.Message, MsgBoxStyle.Information, "Zona Franca")
            End Try
            'Salidas
        ElseIf tiposal = 201 Then
            Try
                Dim sql_con As SqlConnection = getConnection
                ' The header comes from imprimir_factura and the lines from imprimir_detalle, both
                ' keyed by @x_factura.
                Dim cmd1 As New SqlCommand("imprimir_factura", sql_con)
                cmd1.CommandType = CommandType.StoredProcedure
                cmd1.Parameters.Add("@x_factura", SqlDbType.Int)
                cmd1.Parameters.Item("@x_factura").Value = Numdocumento

                Dim da1 As New SqlDataAdapter(cmd1)
                Dim cmd2 As New SqlCommand("imprimir_detalle", sql_con)
                cmd2.CommandType = CommandType.StoredProcedure
                cmd2.Parameters.Add("@x_factura", SqlDbType.Int)
                cmd2.Parameters.Item("@x_factura").Value = Numdocumento
                Dim da2 As New SqlDataAdapter(cmd2)

                Dim ds As New DataSet
                da1.Fill(ds, "Factura")
                da2.Fill(ds, "Items")
                ' The connection is closed once both tables are filled. Everything after this
                ' point works only on the disconnected DataSet.
                sql_con.Close()
                ' A missing header sets envio to 1 and returns before any file is created.
                If ds.Tables("Factura").Rows.Count = 0 Then
                    MsgBox("No existe documento a Generar", MsgBoxStyle.Information, "Error Datos ")
                    envio = 1
                    Exit Sub
                End If
                Dim r As DataRow = ds.Tables("Factura").Rows(0)
                ' Unlike the other types, this one is generated only while estado is EN
                ' FACTURACION or POR FIRMAR. Any other state goes to the Else below.
                If RTrim(r("estado")) = "EN FACTURACION" Or RTrim(r("estado")) = "POR FIRMAR" Then
                    'Nombre de XML Generado
                    Dim XmlName As String = ""
                    ' For example, Numdocumento 57 gives C:\XML\DocSalida_sve_57.xml. Any earlier
                    ' file with that name is overwritten.
                    XmlName = "C:\XML\DocSalida_sve_" & Numdocumento & ".xml"
                    tw = New XmlTextWriter(XmlName, System.Text.Encoding.UTF8)

                    Dim doc As New CIDocSalida.Document
                    Dim cont As New CIDocSalida.Content
                    Dim dec As New CIDocSalida.documento
                    Dim sinp As New CIDocSalida.Signers
                    Dim sve As New CIDocSalida.sve
                    Dim sig As New CIDocSalida.Signer
                    Dim pi As New CIDocSalida.PI
                    Dim Cab As New CIDocSalida.cabecera
                    Dim uri As New CIDocSalida.URI
                    Dim TmstF As New CIDocSalida.TmstFirma
                    Dim xsi As New System.Xml.Serialization.XmlSerializer(GetType(CIDocSalida.Document))
                    Dim xi_cont As Integer = 0
                    Dim xicont As Integer = 0
                    ' Creación de Instancias de Clases 
                    tw.WriteStartDocument(True)
                    tw.Formatting = Formatting.Indented
                    tw.Indentation = 2

                    ' The object tree is wired in the same order as for type 101, so every parent
                    ' exists before its children are assigned.
                    With doc
                        pi.Type = "Rut"
                        sig.PI = pi
                        sinp.Signer = sig

                        .Signers = sinp
                        .Domain = "GarsaroSVE"
                        .Type = "201"
                        .Content = cont
                        .Content.sve = sve
                        .Content.sve.URI = uri
                        .Content.sve.TmstFirma = TmstF
                        .Content.sve.documento = dec
                        ' The ID must match the Reference URI "#Documento201" in the signature
                        ' section.
                        .Content.sve.documento.ID = "Documento201"
                        .Content.sve.documento.cabecera = Cab
                        ' No se requiere numero de cliente
                        .Content.sve.documento.cabecera.procedencia_codigo = r("Procedencia")
                        ' Format with "000000" pads numdoc to six digits. For example, 57 gives
                        ' "000057".
                        .Content.sve.documento.cabecera.numero_interno_usuario = Format(r("numdoc"), "000000")
                        .Content.sve.documento.cabecera.glosa = "DECLARACION DE SALIDA A ZONA FRANCA" ' Glosa Fija para utilizarlo en las Facturas 
                        ' The sale and origin currency codes are copied as stored, without the
                        ' two-digit padding used by type 101.
                        .Content.sve.documento.cabecera.moneda_venta_codigo = r("Modven")
                        .Content.sve.documento.cabecera.moneda_ingreso_codigo = r("Monorigen")
                        .Content.sve.documento.cabecera.destino_codigo = r("Destino")
                        ' EXT to EXT fills the destination country, customs office and transport
                        ' mode. Pairs not matched by any of these blocks get none of the optional
                        ' destination fields.
                        If r("Procedencia") = "EXT" And r("Destino") = "EXT" Then
                            .Content.sve.documento.cabecera.pais_destino_codigo = r("codpaides")
                            .Content.sve.documento.cabecera.avanzada_aduana_codigo = r("codava")
                            .Content.sve.documento.cabecera.medio_transporte_codigo = r("codvia") ' Nueva Etiqueta para las Exportaciones 
                        End If
                        ' EXT to OZF names the buyer, the destination free zone and the customs
                        ' office. The item lines later get zero-valued FOB, freight, insurance and
                        ' CIF for this pair.
                        If r("Procedencia") = "EXT" And r("Destino") = "OZF" Then
                            .Content.sve.documento.cabecera.comprador_rut_numero = r("rutadq")
                            .Content.sve.documento.cabecera.comprador_rut_dv = r("digveradq")
                            .Content.sve.documento.cabecera.zona_franca_destino_codigo = r("otrazonas")
                            .Content.sve.documento.cabecera.avanzada_aduana_codigo = r("codava")
                        End If
                        ' EXT to RDP names the buyer, region and sale condition.
                        If r("Procedencia") = "EXT" And r("Destino") = "RDP" Then  ' Ingreso Extrangero a Ventas Locales
                            .Content.sve.documento.cabecera.comprador_rut_numero = r("rutadq")
                            .Content.sve.documento.cabecera.comprador_rut_dv = r("digveradq")
                            .Content.sve.documento.cabecera.region_codigo = r("codregion")
                            .Content.sve.documento.cabecera.condicion_venta_codigo = r("venta")

                        End If
                        ' EXT to ZFE names the buyer, the extension zone code and the sale
                        ' condition.
                        If r("Procedencia") = "EXT" And r("Destino") = "ZFE" Then
                            .Content.sve.documento.cabecera.comprador_rut_numero = r("rutadq")
                            .Content.sve.documento.cabecera.comprador_rut_dv = r("digveradq")
                            .Content.sve.documento.cabecera.zona_franca_extension_codigo = r("zonaextencion")
                            .Content.sve.documento.cabecera.condicion_venta_codigo = r("venta")
                        End If

                        ' Salidas de la zona franca
                        If r("Procedencia") = "RDP" And r("Destino") = "EXT" Then
                            ' RDP to EXT sends only the destination country and transport mode,
                            ' with no buyer RUT.
                            .Content.sve.documento.cabecera.pais_destino_codigo = r("codpaides")
                            .Content.sve.documento.cabecera.medio_transporte_codigo = r("codvia") ' Nueva Etiqueta para las Exportaciones 
                        End If
                        ' RDP to RDP names the buyer and region. This pair is also the only one
                        ' that sends total IVA below.
                        If r("Procedencia") = "RDP" And r("Destino") = "RDP" Then
                            .Content.sve.documento.cabecera.comprador_rut_numero = r("rutadq")
                            .Content.sve.documento.cabecera.comprador_rut_dv = r("digveradq")
                            .Content.sve.documento.cabecera.region_codigo = r("codregion")
                        End If
                        ' RDP to ZFE sends only the buyer RUT and check digit.
                        If r("Procedencia") = "RDP" And r("Destino") = "ZFE" Then
                            .Content.sve.documento.cabecera.comprador_rut_numero = r("rutadq")
                            .Content.sve.documento.cabecera.comprador_rut_dv = r("digveradq")
                        End If

                        ' The user RUT comes from the header row here, whereas types 401, 402, 301
                        ' and 104 take it from rutusuario and digusuario.
                        .Content.sve.documento.cabecera.usuario_rut_numero = r("rutusu")
                        .Content.sve.documento.cabecera.usuario_rut_dv = r("digver")

                        If r("Pasaporte") <> 0 Then
                        End If
                        ' Buyer name and address are copied for every destination pair, not only
                        ' for those that send a buyer RUT.
                        .Content.sve.documento.cabecera.comprador_nombre = r("Nombre")
                        .Content.sve.documento.cabecera.comprador_direccion = r("Direccion")
                        ' The customs resolution is sent only when resadu is non-blank. Its date
                        ' is then flagged and taken from fecha_resol.
                        If Not (r("resadu").ToString.Trim = Nothing) Then
                            .Content.sve.documento.cabecera.resolucion_aduanera_fechaSpecified = True
                            .Content.sve.documento.cabecera.resolucion_aduanera_fecha = r("fecha_resol")
                            .Content.sve.documento.cabecera.resolucion_aduanera_numero = r("resadu")
                        End If

                        ' The tax resolution number and date are sent only when resol_sii is
                        ' greater than zero.
                        If r("resol_sii") > 0 Then
                            .Content.sve.documento.cabecera.resolucion_sii_numero = r("resol_sii")
                            .Content.sve.documento.cabecera.resolucion_sii_fecha = r("fecha_sii")
                        Else
                        End If

                        ' otros_impuestos is assigned only when valotrimpt is not null.
                        If Not IsDBNull(r("valotrimpt")) Then
                            .Content.sve.documento.cabecera.otros_impuestos = r("valotrimpt")  ' Nueva etiqueta 
                        Else
                        End If
                        If r("Procedencia") = "RDP" And r("Destino") = "RDP" Then
                            .Content.sve.documento.cabecera.total_ivaSpecified = True
                            .Content.sve.documento.cabecera.total_iva = r("valiva")
                        End If
                        'Detalle
                        xi_cont = 0
                        ' One item is built per Items row, in the order the procedure returns
                        ' them.
                        Dim items(ds.Tables("Items").Rows.Count) As CIDocSalida.item
                        For Each r2 As DataRow In ds.Tables("Items").Rows
                            Dim detalle As New CIDocSalida.item
                            detalle.nro_item = r2("numite")
                            detalle.item_inventario_codigo = r2("zeta")
                            ' The origin location joins three trimmed codes with hyphens. For
                            ' example, "12", "3" and "4" give "12-3-4".
                            detalle.ubicacion_origen_codigo = r2("ubic").ToString.Trim & "-" & r2("manz").ToString.Trim & "-" & r2("gal").ToString.Trim
                            ' The quantity uses "#,###,##0.00" and the sale value uses
                            ' "###,###,##0.00". Both follow the current culture, for example 1500
                            ' gives "1,500.00".
                            detalle.cantidad = Format(r2("Cantidad"), "#,###,##0.00")
                            detalle.valor_venta = Format(r2("vtatot"), "###,###,##0.00")
                            '----------------------------------------------------------------------------------------
                            If r("Procedencia") = "EXT" And r("Destino") = "OZF" Then
                                detalle.valor_fobSpecified = True
                                detalle.valor_fob = 0
                                detalle.valor_fleteSpecified = True
                                detalle.valor_flete = 0
                                detalle.valor_seguroSpecified = True
                                detalle.valor_seguro = 0
                                detalle.valor_cifSpecified = True
                                detalle.valor_cif = 0
                            End If

                            items(xi_cont) = detalle
                            ' The detail array is reattached after each line. An empty Items table
                            ' leaves detalle unset.
                            .Content.sve.documento.detalle = items
                            xi_cont = xi_cont + 1
                        Next
                        'Firma
                        Dim fIrm(0) As CIDocSalida.Signature
                        ' The same empty signature skeleton as type 101 is built here, with only
                        ' the reference changed.
                        Dim firma As New CIDocSalida.Signature
                        Dim sinf(0) As CIDocSalida.SignedInfo
                        Dim si As New CIDocSalida.SignedInfo
                        Dim Can As New CIDocSalida.CanonicalizationMethod
                        Dim siM As New CIDocSalida.SignatureMethod
                        Dim Ref As New CIDocSalida.Reference
                        Dim DM As New CIDocSalida.DigestMethod
                        Dim kif As New CIDocSalida.KeyInfo
                        Dim Kv As New CIDocSalida.KeyValue
                        Dim X509 As New CIDocSalida.X509Data
                        Dim rsa As New CIDocSalida.RSAKeyValue

                        With si
                            .CanonicalizationMethod = Can
                            .CanonicalizationMethod.Algorithm = "http://www.w3.org/TR/2001/REC-xml-c14n-20010315"
                            .SignatureMethod = siM
                            .SignatureMethod.Algorithm = "http://www.w3.org/2000/09/xmldsig#rsa-sha1"
                            .Reference = Ref
                            ' This reference must stay in step with the documento ID
                            ' "Documento201" set above.
                            .Reference.URI = "#Documento201"
                            .Reference.DigestMethod = DM
                            .Reference.DigestMethod.Algorithm = "http://www.w3.org/2000/09/xmldsig#sha1"
                            .Reference.DigestValue = ""
                        End With

                        With firma
                            .SignedInfo = si
                            .SignatureValue = ""
                            .KeyInfo = kif
                            .KeyInfo.KeyValue = Kv
                            .KeyInfo.KeyValue.RSAKeyValue = rsa
                            .KeyInfo.KeyValue.RSAKeyValue.Exponent = ""
                            .KeyInfo.KeyValue.RSAKeyValue.Modulus = ""
                            .KeyInfo.X509Data = X509
                            .KeyInfo.X509Data.X509Certificate = ""

                            fIrm(0) = firma  ' Agregamos la Firma al Array 
                        End With

                        ' Agrego el Array de firmas desde el ultimo Objeto 
                        .Content.sve.Signature = fIrm
                    End With
                    ' The tree is serialized and the file closed before the follow-up call, so
                    ' that call runs after the file is complete.
                    xsi.Serialize(tw, doc)
                    tw.Close()
                    ' Clearing the DataSet drops the loaded rows once the file is written.
                    ds.Clear()
                    ' This follow-up call happens only on the success path, before the
                    ' confirmation message.
                    create201XML_adu(Numdocumento)
                    MsgBox("Documento Generado Correctamente ID: " & Numdocumento, MsgBoxStyle.Information, "Datos de Envio")
                Else
                    ' Any header state other than the two allowed ones lands here, sets envio to 1
                    ' and writes no file.
                    MsgBox("Documento Ha sido Enviado a Visar , Verifique", MsgBoxStyle.Exclamation, "Crear XML")
                    envio = 1
                    Exit Sub
                End If
            Catch ex As Exception
                MsgBox("Error de Aplicación : " & ex.Message, MsgBoxStyle.Information, "Error")

            End Try
        ElseIf tiposal = 203 Then

            Try

                Dim sql_con As SqlConnection = getConnection
                ' This branch uses the same two procedures and parameter as type 201, with the
                ' same disconnected DataSet pattern.
                Dim cmd1 As New SqlCommand("imprimir_factura", sql_con)
                cmd1.CommandType = CommandType.StoredProcedure
                cmd1.Parameters.Add("@x_factura", SqlDbType.Int)
                cmd1.Parameters.Item("@x_factura").Value = Numdocumento
                Dim da1 As New SqlDataAdapter(cmd1)
                Dim cmd2 As New SqlCommand("imprimir_detalle", sql_con)
                cmd2.CommandType = CommandType.StoredProcedure
                cmd2.Parameters.Add("@x_factura", SqlDbType.Int)
                cmd2.Parameters.Item("@x_factura").Value = Numdocumento
                Dim da2 As New SqlDataAdapter(cmd2)
                Dim ds As New DataSet
                da1.Fill(ds, "Factura")
                da2.Fill(ds, "Items")
                sql_con.Close()
                ' A missing header sets envio to 1 and returns before a file is opened.
                If ds.Tables("Factura").Rows.Count = 0 Then
                    MsgBox("No existe documento a Generar", MsgBoxStyle.Information, "Error Datos ")
                    envio = 1
                    Exit Sub
                End If
                Dim r As DataRow = ds.Tables("Factura").Rows(0)
                ' Transfers are generated only while estado is exactly EN FACTURACION after
                ' trailing spaces are trimmed. POR FIRMAR is rejected here, unlike in type 201.
                If Not RTrim(r("estado")) = "EN FACTURACION" Then
                    MsgBox("Documento Ha sido Enviado a Visar , Verifique", MsgBoxStyle.Exclamation, "Crear XML")
                    envio = 1
                    Exit Sub
                End If


                'Nombre de XML Generado
                Dim XmlName As String = ""
                ' This name has no underscore before the number. For example, 57 gives
                ' C:\XML\DocTraspaso57.xml.
                XmlName = "C:\XML\DocTraspaso" & Numdocumento & ".xml"
                tw = New XmlTextWriter(XmlName, System.Text.Encoding.UTF8)

                Dim doc As New CIDocTraspaso.Document
                Dim cont As New CIDocTraspaso.Content
                Dim dec As New CIDocTraspaso.documento
                Dim sinp As New CIDocTraspaso.Signers
                Dim sve As New CIDocTraspaso.sve
                Dim sig As New CIDocTraspaso.Signer
                Dim pi As New CIDocTraspaso.PI
                Dim Cab As New CIDocTraspaso.cabecera
                Dim uri As New CIDocTraspaso.URI
                Dim TmstF As New CIDocTraspaso.TmstFirma
                Dim xsi As New System.Xml.Serialization.XmlSerializer(GetType(CIDocTraspaso.Document))

                Dim xi_cont As Integer = 0
                Dim xicont As Integer = 0
                ' Creación de Instancias de Clases 
                tw.WriteStartDocument(True)
                tw.Formatting = Formatting.Indented
                tw.Indentation = 2
                ' This branch wraps the serialized document in an outer Documents element. It is
                ' opened here and closed by WriteEndElement after Serialize.
                tw.WriteStartElement("Documents")

                With doc
                    pi.Type = "Rut"
                    sig.PI = pi
                    sinp.Signer = sig

                    .Signers = sinp
                    .Domain = "GarsaroSVE"
                    .Type = "203"
                    .Content = cont
                    .Content.sve = sve
                    .Content.sve.URI = uri
                    .Content.sve.TmstFirma = TmstF
                    .Content.sve.documento = dec
                    ' The ID must match the Reference URI "#Documento203" below.
                    .Content.sve.documento.ID = "Documento203"
                    .Content.sve.documento.cabecera = Cab
                    .Content.sve.documento.cabecera.procedencia_codigo = r("Procedencia")
                    ' The document number is padded to six digits. For example, 57 gives "000057".
                    .Content.sve.documento.cabecera.numero_interno_usuario = Format(r("numdoc"), "000000")
                    ' The glosa is a fixed text instead of a value from the header row.
                    .Content.sve.documento.cabecera.glosa = "DOCUMENTO TRASPASO"
                    .Content.sve.documento.cabecera.moneda_venta_codigo = r("Modven")
                    .Content.sve.documento.cabecera.moneda_ingreso_codigo = r("Monorigen")

                    If r("Procedencia") = "EXT" And r("Destino") = "EXT" Then

                    End If
                    If r("Procedencia") = "EXT" And r("Destino") = "OZF" Then
                    End If
                    If r("Procedencia") = "EXT" And r("Destino") = "RDP" Then  ' Ingreso Extrangero a Ventas Locales
                    End If
                    If r("Procedencia") = "EXT" And r("Destino") = "ZFE" Then
                    End If

                    If r("Procedencia") = "RDP" And r("Destino") = "EXT" Then
                    End If
                    If r("Procedencia") = "RDP" And r("Destino") = "RDP" Then
                    End If
                    If r("Procedencia") = "RDP" And r("Destino") = "ZFE" Then
                    End If

                    ' The destination location uses the codubirecc, codubimanc and codubigalc
                    ' columns, joined with hyphens. For example, "12", "3" and "4" give "12-3-4".
                    .Content.sve.documento.cabecera.ubicacion_destino_codigo = r("codubirecc").ToString.Trim & "-" & r("codubimanc").ToString.Trim & "-" & r("codubigalc").ToString.Trim

                    .Content.sve.documento.cabecera.usuario_rut_numero = r("rutusu")
                    .Content.sve.documento.cabecera.usuario_rut_dv = r("digver")
                    ' The buyer RUT and check digit are sent only when rutadq is greater than
                    ' zero.
                    If r("rutadq") > 0 Then
                        .Content.sve.documento.cabecera.comprador_rut_numero = r("rutadq")
                        .Content.sve.documento.cabecera.comprador_rut_dv = r("digveradq")
                    End If

                    xi_cont = 0
                    ' The item fields match the type 201 lines, without the FOB, freight,
                    ' insurance and CIF block.
                    Dim items(ds.Tables("Items").Rows.Count) As CIDocTraspaso.item
                    For Each r2 As DataRow In ds.Tables("Items").Rows
                        Dim detalle As New CIDocTraspaso.item
                        detalle.nro_item = r2("numite")
                        detalle.item_inventario_codigo = r2("zeta")
                        detalle.ubicacion_origen_codigo = r2("ubic").ToString.Trim & "-" & r2("manz").ToString.Trim & "-" & r2("gal").ToString.Trim
                        detalle.cantidad = Format(r2("Cantidad"), "#,###,##0.00")
                        ' The sale value uses "###,###,##0.00" with the current culture's
                        ' separators.
                        detalle.valor_venta = Format(r2("vtatot"), "###,###,##0.00")
                        '----------------------------------------------------------------------------------------

                        items(xi_cont) = detalle
                        .Content.sve.documento.detalle = items
                        xi_cont = xi_cont + 1
                    Next
                    'Firma
                    Dim fIrm(0) As CIDocTraspaso.Signature
                    Dim firma As New CIDocTraspaso.Signature
                    Dim sinf(0) As CIDocTraspaso.SignedInfo
                    Dim si As New CIDocTraspaso.SignedInfo
                    Dim Can As New CIDocTraspaso.CanonicalizationMethod
                    Dim siM As New CIDocTraspaso.SignatureMethod
                    Dim Ref As New CIDocTraspaso.Reference
                    Dim DM As New CIDocTraspaso.DigestMethod
                    Dim kif As New CIDocTraspaso.KeyInfo
                    Dim Kv As New CIDocTraspaso.KeyValue
                    Dim X509 As New CIDocTraspaso.X509Data
                    Dim rsa As New CIDocTraspaso.RSAKeyValue

                    With si
                        .CanonicalizationMethod = Can
                        .CanonicalizationMethod.Algorithm = "http://www.w3.org/TR/2001/REC-xml-c14n-20010315"
                        .SignatureMethod = siM
                        .SignatureMethod.Algorithm = "http://www.w3.org/2000/09/xmldsig#rsa-sha1"
                        .Reference = Ref
                        ' This reference must match the documento ID "Documento203" set above.
                        .Reference.URI = "#Documento203"
                        .Reference.DigestMethod = DM
                        .Reference.DigestMethod.Algorithm = "http://www.w3.org/2000/09/xmldsig#sha1"
                        .Reference.DigestValue = ""
                    End With

                    With firma
                        .SignedInfo = si
                        .SignatureValue = ""
                        .KeyInfo = kif
                        .KeyInfo.KeyValue = Kv
                        .KeyInfo.KeyValue.RSAKeyValue = rsa
                        .KeyInfo.KeyValue.RSAKeyValue.Exponent = ""
                        .KeyInfo.KeyValue.RSAKeyValue.Modulus = ""
                        .KeyInfo.X509Data = X509
                        .KeyInfo.X509Data.X509Certificate = ""

                        fIrm(0) = firma  ' Agregamos la Firma al Array 
                    End With

                    ' Agrego el Array de firmas desde el ultimo Objeto 
                    .Content.sve.Signature = fIrm
                End With
                ' Serialize writes inside the open Documents element, and WriteEndElement closes
                ' it before the writer is closed.
                xsi.Serialize(tw, doc)
                tw.WriteEndElement()
                tw.Close()
                ds.Clear()
                ' Unlike types 101 and 201, this branch makes no follow-up call after writing.
                MsgBox("Documento Generado Correctamente : " & Numdocumento, MsgBoxStyle.Information, "Datos de Envio")
            Catch ex As Exception
                MsgBox("Error de Aplicación : " & ex.Message, MsgBoxStyle.Information, "Error")
            End Try



        ElseIf tiposal = 401 Then
            Try
                Dim sql_con As SqlConnection = getConnection
                ' Types 401, 402 and 301 all read the header from imprimir_Decsalida and the lines
                ' from imprimir_Decdetalle.
                Dim cmd1 As New SqlCommand("imprimir_Decsalida", sql_con)
                cmd1.CommandType = CommandType.StoredProcedure
                cmd1.Parameters.Add("@x_factura", SqlDbType.Int)
                cmd1.Parameters.Item("@x_factura").Value = Numdocumento
                Dim da1 As New SqlDataAdapter(cmd1)
                Dim cmd2 As New SqlCommand("imprimir_Decdetalle", sql_con)
                cmd2.CommandType = CommandType.StoredProcedure
                cmd2.Parameters.Add("@x_factura", SqlDbType.Int)
                cmd2.Parameters.Item("@x_factura").Value = Numdocumento
                Dim da2 As New SqlDataAdapter(cmd2)
                Dim cmd6 As New SqlCommand("datos_empresa", sql_con)
                cmd6.CommandType = CommandType.StoredProcedure
                Dim da3 As New SqlDataAdapter(cmd6)
                Dim ds As New DataSet
                da1.Fill(ds, "Factura")
                da2.Fill(ds, "Items")
                da3.Fill(ds, "datos_empresa")
                sql_con.Close()
                If ds.Tables("Factura").Rows.Count = 0 Then
                    MsgBox("No existe documento a Generar", MsgBoxStyle.Information, "Error Datos ")
                    envio = 1
                    Exit Sub
                End If
                Dim r As DataRow = ds.Tables("Factura").Rows(0)
                ' Destruction requests are generated only while estado is PENDIENTE after trailing
                ' spaces are trimmed. Any other state sets envio to 1 and returns.
                If Not RTrim(r("estado")) = "PENDIENTE" Then
                    MsgBox("Documento Ha sido Enviado a Visar , Verifique", MsgBoxStyle.Exclamation, "Crear XML")
                    envio = 1
                    Exit Sub
                End If

                'Nombre de XML Generado
                Dim XmlName As String = ""
                ' For example, 57 gives C:\XML\DocActaDes57.xml.
                XmlName = "C:\XML\DocActaDes" & Numdocumento & ".xml"
                tw = New XmlTextWriter(XmlName, System.Text.Encoding.UTF8)

                Dim doc As New CIActaDestruccion.Document
                Dim cont As New CIActaDestruccion.Content
                Dim dec As New CIActaDestruccion.documento
                Dim sinp As New CIActaDestruccion.Signers
                Dim sve As New CIActaDestruccion.sve
                Dim sig As New CIActaDestruccion.Signer
                Dim pi As New CIActaDestruccion.PI
                Dim Cab As New CIActaDestruccion.cabecera
                Dim uri As New CIActaDestruccion.URI
                Dim TmstF As New CIActaDestruccion.TmstFirma
                Dim xsi As New System.Xml.Serialization.XmlSerializer(GetType(CIActaDestruccion.Document))

                Dim xi_cont As Integer = 0
                Dim xicont As Integer = 0
                ' Creación de Instancias de Clases 
                tw.WriteStartDocument(True)
                tw.Formatting = Formatting.Indented
                tw.Indentation = 2
                ' The result is wrapped in a Documents element, closed after serialization.
                tw.WriteStartElement("Documents")

                With doc
                    pi.Type = "Rut"
                    sig.PI = pi
                    sinp.Signer = sig

                    .Signers = sinp
                    .Domain = "GarsaroSVE"
                    .Type = "401"
                    .Content = cont
                    .Content.sve = sve
                    .Content.sve.URI = uri
                    .Content.sve.TmstFirma = TmstF
                    .Content.sve.documento = dec
                    ' The ID must match the Reference URI "#Documento401" below.
                    .Content.sve.documento.ID = "Documento401"
                    .Content.sve.documento.cabecera = Cab
                    ' The destruction glosa is upper-cased from the row. The general glosa is a
                    ' fixed text.
                    .Content.sve.documento.cabecera.glosa_destruccion = r("glosa").ToString.ToUpper
                    ' The number here comes from the numint column, padded to six digits.
                    .Content.sve.documento.cabecera.numero_interno_usuario = Format(r("numint"), "000000")
                    .Content.sve.documento.cabecera.glosa = "SOLICITUD DE DESTRUCCION DE MERCANCIAS"
                    .Content.sve.documento.cabecera.procedencia_codigo = r("Procedencia")
                    .Content.sve.documento.cabecera.moneda_ingreso_codigo = r("Monorigen")
                    ' The user RUT and check digit come from members outside this method rather
                    ' than from the header row.
                    .Content.sve.documento.cabecera.usuario_rut_numero = rutusuario
                    .Content.sve.documento.cabecera.usuario_rut_dv = digusuario

                    xi_cont = 0
                    ' These items carry a number, an inventory code, an origin location and a
                    ' quantity, with no sale value.
                    Dim items(ds.Tables("Items").Rows.Count) As CIActaDestruccion.item
                    For Each r2 As DataRow In ds.Tables("Items").Rows
                        Dim detalle As New CIActaDestruccion.item
                        detalle.nro_item = r2("numite")
                        detalle.item_inventario_codigo = r2("zeta")
                        detalle.ubicacion_origen_codigo = r2("ubic").ToString.Trim & "-" & r2("manz").ToString.Trim & "-" & r2("gal").ToString.Trim
                        ' The quantity uses "#,###,##0.00". For example, 2.5 gives "2.50".
                        detalle.cantidad = Format(r2("Cantidad"), "#,###,##0.00")
                        '----------------------------------------------------------------------------------------

                        items(xi_cont) = detalle
                        .Content.sve.documento.detalle = items
                        xi_cont = xi_cont + 1
                    Next
                    'Firma
                    Dim fIrm(0) As CIActaDestruccion.Signature
                    Dim firma As New CIActaDestruccion.Signature
                    Dim sinf(0) As CIActaDestruccion.SignedInfo
                    Dim si As New CIActaDestruccion.SignedInfo
                    Dim Can As New CIActaDestruccion.CanonicalizationMethod
                    Dim siM As New CIActaDestruccion.SignatureMethod
                    Dim Ref As New CIActaDestruccion.Reference
                    Dim DM As New CIActaDestruccion.DigestMethod
                    Dim kif As New CIActaDestruccion.KeyInfo
                    Dim Kv As New CIActaDestruccion.KeyValue
                    Dim X509 As New CIActaDestruccion.X509Data
                    Dim rsa As New CIActaDestruccion.RSAKeyValue

                    With si
                        .CanonicalizationMethod = Can
                        .CanonicalizationMethod.Algorithm = "http://www.w3.org/TR/2001/REC-xml-c14n-20010315"
                        .SignatureMethod = siM
                        .SignatureMethod.Algorithm = "http://www.w3.org/2000/09/xmldsig#rsa-sha1"
                        .Reference = Ref
                        ' This reference must match the documento ID "Documento401" set above.
                        .Reference.URI = "#Documento401"
                        .Reference.DigestMethod = DM
                        .Reference.DigestMethod.Algorithm = "http://www.w3.org/2000/09/xmldsig#sha1"
                        .Reference.DigestValue = ""
                    End With

                    With firma
                        .SignedInfo = si
                        .SignatureValue = ""
                        .KeyInfo = kif
                        .KeyInfo.KeyValue = Kv
                        .KeyInfo.KeyValue.RSAKeyValue = rsa
                        .KeyInfo.KeyValue.RSAKeyValue.Exponent = ""
                        .KeyInfo.KeyValue.RSAKeyValue.Modulus = ""
                        .KeyInfo.X509Data = X509
                        .KeyInfo.X509Data.X509Certificate = ""

                        fIrm(0) = firma  ' Agregamos la Firma al Array 
                    End With

                    ' Agrego el Array de firmas desde el ultimo Objeto 
                    .Content.sve.Signature = fIrm
                End With
                ' The end element closes the Documents wrapper before the file is closed.
                xsi.Serialize(tw, doc)
                tw.WriteEndElement()
                tw.Close()
                ds.Clear()
                MsgBox("Documento Generado Correctamente : " & Numdocumento, MsgBoxStyle.Information, "Datos de Envio")
            Catch ex As Exception
                MsgBox("Error de Aplicación : " & ex.Message, MsgBoxStyle.Information, "Error")

            End Try
        ElseIf tiposal = 402 Then
            Try
                Dim sql_con As SqlConnection = getConnection
                ' This branch loads the same data as type 401, including the datos_empresa table.
                Dim cmd1 As New SqlCommand("imprimir_Decsalida", sql_con)
                cmd1.CommandType = CommandType.StoredProcedure
                cmd1.Parameters.Add("@x_factura", SqlDbType.Int)
                cmd1.Parameters.Item("@x_factura").Value = Numdocumento
                Dim da1 As New SqlDataAdapter(cmd1)
                Dim cmd2 As New SqlCommand("imprimir_Decdetalle", sql_con)
                cmd2.CommandType = CommandType.StoredProcedure
                cmd2.Parameters.Add("@x_factura", SqlDbType.Int)
                cmd2.Parameters.Item("@x_factura").Value = Numdocumento
                Dim da2 As New SqlDataAdapter(cmd2)
                Dim cmd6 As New SqlCommand("datos_empresa", sql_con)
                cmd6.CommandType = CommandType.StoredProcedure
                Dim da3 As New SqlDataAdapter(cmd6)
                Dim ds As New DataSet
                da1.Fill(ds, "Factura")
                da2.Fill(ds, "Items")
                da3.Fill(ds, "datos_empresa")
                sql_con.Close()
                If ds.Tables("Factura").Rows.Count = 0 Then
                    MsgBox("No existe documento a Generar", MsgBoxStyle.Information, "Error Datos ")
                    envio = 1
                    Exit Sub
                End If
                Dim r As DataRow = ds.Tables("Factura").Rows(0)
                ' Only PENDIENTE documents are written. Any other state sets envio to 1.
                If Not RTrim(r("estado")) = "PENDIENTE" Then
                    MsgBox("Documento Ha sido Enviado a Visar , Verifique", MsgBoxStyle.Exclamation, "Crear XML")
                    envio = 1
                    Exit Sub
                End If
                'Nombre de XML Generado
                Dim XmlName As String = ""
                ' For example, 57 gives C:\XML\DocConsumo57.xml.
                XmlName = "C:\XML\DocConsumo" & Numdocumento & ".xml"
                tw = New XmlTextWriter(XmlName, System.Text.Encoding.UTF8)

                Dim doc As New CIDocConsumo.Document
                Dim cont As New CIDocConsumo.Content
                Dim dec As New CIDocConsumo.documento
                Dim sinp As New CIDocConsumo.Signers
                Dim sve As New CIDocConsumo.sve
                Dim sig As New CIDocConsumo.Signer
                Dim pi As New CIDocConsumo.PI
                Dim Cab As New CIDocConsumo.cabecera
                Dim uri As New CIDocConsumo.URI
                Dim TmstF As New CIDocConsumo.TmstFirma
                Dim xsi As New System.Xml.Serialization.XmlSerializer(GetType(CIDocConsumo.Document))

                Dim xi_cont As Integer = 0
                Dim xicont As Integer = 0
                ' Creación de Instancias de Clases 
                tw.WriteStartDocument(True)
                tw.Formatting = Formatting.Indented
                tw.Indentation = 2
                tw.WriteStartElement("Documents")

                With doc
                    pi.Type = "Rut"
                    sig.PI = pi
                    sinp.Signer = sig

                    .Signers = sinp
                    .Domain = "GarsaroSVE"
                    .Type = "402"
                    .Content = cont
                    .Content.sve = sve
                    .Content.sve.URI = uri
                    .Content.sve.TmstFirma = TmstF
                    .Content.sve.documento = dec
                    ' The ID must match the Reference URI "#Documento402" below.
                    .Content.sve.documento.ID = "Documento402"
                    .Content.sve.documento.cabecera = Cab

                    ' The number comes from numint, padded to six digits.
                    .Content.sve.documento.cabecera.numero_interno_usuario = Format(r("numint"), "000000")
                    .Content.sve.documento.cabecera.glosa = "DOCUMENTO INFORME MERCANCIAS CONSUMIDAS"
                    .Content.sve.documento.cabecera.procedencia_codigo = r("Procedencia")
                    .Content.sve.documento.cabecera.moneda_ingreso_codigo = r("Monorigen") 'U.S. Dolar NO SE ACEPTA VALORES NULOS 
                    ' As in type 401, the user RUT comes from members outside this method.
                    .Content.sve.documento.cabecera.usuario_rut_numero = rutusuario
                    .Content.sve.documento.cabecera.usuario_rut_dv = digusuario

                    xi_cont = 0
                    ' The item fields match those of type 401.
                    Dim items(ds.Tables("Items").Rows.Count) As CIDocConsumo.item
                    For Each r2 As DataRow In ds.Tables("Items").Rows
                        Dim detalle As New CIDocConsumo.item
                        detalle.nro_item = r2("numite")
                        detalle.item_inventario_codigo = r2("zeta")
                        detalle.ubicacion_origen_codigo = r2("ubic").ToString.Trim & "-" & r2("manz").ToString.Trim & "-" & r2("gal").ToString.Trim
                        detalle.cantidad = Format(r2("Cantidad"), "#,###,##0.00")
                        '----------------------------------------------------------------------------------------

                        items(xi_cont) = detalle
                        .Content.sve.documento.detalle = items
                        xi_cont = xi_cont + 1
                    Next
                    'Firma
                    Dim fIrm(0) As CIDocConsumo.Signature
                    Dim firma As New CIDocConsumo.Signature
                    Dim sinf(0) As CIDocConsumo.SignedInfo
                    Dim si As New CIDocConsumo.SignedInfo
                    Dim Can As New CIDocConsumo.CanonicalizationMethod
                    Dim siM As New CIDocConsumo.SignatureMethod
                    Dim Ref As New CIDocConsumo.Reference
                    Dim DM As New CIDocConsumo.DigestMethod
                    Dim kif As New CIDocConsumo.KeyInfo
                    Dim Kv As New CIDocConsumo.KeyValue
                    Dim X509 As New CIDocConsumo.X509Data
                    Dim rsa As New CIDocConsumo.RSAKeyValue

                    With si
                        .CanonicalizationMethod = Can
                        .CanonicalizationMethod.Algorithm = "http://www.w3.org/TR/2001/REC-xml-c14n-20010315"
                        .SignatureMethod = siM
                        .SignatureMethod.Algorithm = "http://www.w3.org/2000/09/xmldsig#rsa-sha1"
                        .Reference = Ref
                        ' This reference must match the documento ID "Documento402" set above.
                        .Reference.URI = "#Documento402"
                        .Reference.DigestMethod = DM
                        .Reference.DigestMethod.Algorithm = "http://www.w3.org/2000/09/xmldsig#sha1"
                        .Reference.DigestValue = ""
                    End With

                    With firma
                        .SignedInfo = si
                        .SignatureValue = ""
                        .KeyInfo = kif
                        .KeyInfo.KeyValue = Kv
                        .KeyInfo.KeyValue.RSAKeyValue = rsa
                        .KeyInfo.KeyValue.RSAKeyValue.Exponent = ""
                        .KeyInfo.KeyValue.RSAKeyValue.Modulus = ""
                        .KeyInfo.X509Data = X509
                        .KeyInfo.X509Data.X509Certificate = ""

                        fIrm(0) = firma  ' Agregamos la Firma al Array 
                    End With

                    ' Agrego el Array de firmas desde el ultimo Objeto 
                    .Content.sve.Signature = fIrm
                End With
                ' The Documents wrapper is closed after serialization and before the writer is
                ' closed.
                xsi.Serialize(tw, doc)
                tw.WriteEndElement()
                tw.Close()
                ds.Clear()
                MsgBox("Documento Generado Correctamente : " & Numdocumento, MsgBoxStyle.Information, "Datos de Envio")
            Catch ex As Exception
                MsgBox("Error de Aplicación : " & ex.Message, MsgBoxStyle.Information, "Error")

            End Try

        ElseIf tiposal = 301 Then
            Try
                Dim sql_con As SqlConnection = getConnection
                ' The header and lines come from the same procedures as types 401 and 402.
                Dim cmd1 As New SqlCommand("imprimir_Decsalida", sql_con)
                cmd1.CommandType = CommandType.StoredProcedure
                cmd1.Parameters.Add("@x_factura", SqlDbType.Int)
                cmd1.Parameters.Item("@x_factura").Value = Numdocumento
                Dim da1 As New SqlDataAdapter(cmd1)
                Dim cmd2 As New SqlCommand("imprimir_Decdetalle", sql_con)
                cmd2.CommandType = CommandType.StoredProcedure
                cmd2.Parameters.Add("@x_factura", SqlDbType.Int)
                cmd2.Parameters.Item("@x_factura").Value = Numdocumento
                Dim da2 As New SqlDataAdapter(cmd2)
                Dim cmd6 As New SqlCommand("datos_empresa", sql_con)
                cmd6.CommandType = CommandType.StoredProcedure
                Dim da3 As New SqlDataAdapter(cmd6)
                Dim ds As New DataSet
                da1.Fill(ds, "Factura")
                da2.Fill(ds, "Items")
                da3.Fill(ds, "datos_empresa")
                sql_con.Close()
                If ds.Tables("Factura").Rows.Count = 0 Then
                    MsgBox("No existe documento a Generar", MsgBoxStyle.Information, "Error Datos ")
                    envio = 1
                    Exit Sub
                End If
                Dim r As DataRow = ds.Tables("Factura").Rows(0)
                ' Only PENDIENTE documents are written. Any other state sets envio to 1.
                If Not RTrim(r("estado")) = "PENDIENTE" Then
                    MsgBox("Documento Ha sido Enviado a Visar , Verifique", MsgBoxStyle.Exclamation, "Crear XML")
                    envio = 1
                    Exit Sub
                End If
                'Nombre de XML Generado
                Dim XmlName As String = ""
                ' For example, 57 gives C:\XML\DocCambio57.xml.
                XmlName = "C:\XML\DocCambio" & Numdocumento & ".xml"
                tw = New XmlTextWriter(XmlName, System.Text.Encoding.UTF8)

                Dim doc As New CIDocCambioUbicacion.Document
                Dim cont As New CIDocCambioUbicacion.Content
                Dim dec As New CIDocCambioUbicacion.documento
                Dim sinp As New CIDocCambioUbicacion.Signers
                Dim sve As New CIDocCambioUbicacion.sve
                Dim sig As New CIDocCambioUbicacion.Signer
                Dim pi As New CIDocCambioUbicacion.PI
                Dim Cab As New CIDocCambioUbicacion.cabecera
                Dim uri As New CIDocCambioUbicacion.URI
                Dim TmstF As New CIDocCambioUbicacion.TmstFirma
                Dim xsi As New System.Xml.Serialization.XmlSerializer(GetType(CIDocCambioUbicacion.Document))

                Dim xi_cont As Integer = 0
                Dim xicont As Integer = 0

                tw.WriteStartDocument(True)
                tw.Formatting = Formatting.Indented
                tw.Indentation = 2
                tw.WriteStartElement("Documents")

                With doc
                    pi.Type = "Rut"
                    sig.PI = pi
                    sinp.Signer = sig

                    .Signers = sinp
                    .Domain = "GarsaroSVE"
                    .Type = "301"
                    .Content = cont
                    .Content.sve = sve
                    .Content.sve.URI = uri
                    .Content.sve.TmstFirma = TmstF
                    .Content.sve.documento = dec
                    ' The ID must match the Reference URI "#Documento301" below.
                    .Content.sve.documento.ID = "Documento301"
                    .Content.sve.documento.cabecera = Cab

                    ' The number is taken from numint and padded to six digits. No procedencia
                    ' code is set for this type.
                    .Content.sve.documento.cabecera.numero_interno_usuario = Format(r("numint"), "000000")
                    .Content.sve.documento.cabecera.glosa = "DOCUMENTO CAMBIO UBICACIÓN"
                    .Content.sve.documento.cabecera.moneda_ingreso_codigo = r("Monorigen") 'U.S. Dolar NO SE ACEPTA VALORES NULOS 
                    ' The new location is built from the same three columns as type 203, joined
                    ' with hyphens. Each line's current location is written in
                    ' ubicacion_origen_codigo.
                    .Content.sve.documento.cabecera.ubicacion_destino_codigo = r("codubirecc").ToString.Trim & "-" & r("codubimanc").ToString.Trim & "-" & r("codubigalc").ToString.Trim
                    ' The user RUT comes from members outside this method.
                    .Content.sve.documento.cabecera.usuario_rut_numero = rutusuario
                    .Content.sve.documento.cabecera.usuario_rut_dv = digusuario

                    xi_cont = 0
                    ' Each line records its inventory code, its current location and its quantity.
                    Dim items(ds.Tables("Items").Rows.Count) As CIDocCambioUbicacion.item
                    For Each r2 As DataRow In ds.Tables("Items").Rows
                        Dim detalle As New CIDocCambioUbicacion.item
                        detalle.nro_item = r2("numite")
                        detalle.item_inventario_codigo = r2("zeta")
                        detalle.ubicacion_origen_codigo = r2("ubic").ToString.Trim & "-" & r2("manz").ToString.Trim & "-" & r2("gal").ToString.Trim
                        detalle.cantidad = Format(r2("Cantidad"), "#,###,##0.00")
                        '----------------------------------------------------------------------------------------

                        items(xi_cont) = detalle
                        .Content.sve.documento.detalle = items
                        xi_cont = xi_cont + 1
                    Next
                    'Firma
                    Dim fIrm(0) As CIDocCambioUbicacion.Signature
                    Dim firma As New CIDocCambioUbicacion.Signature
                    Dim sinf(0) As CIDocCambioUbicacion.SignedInfo
                    Dim si As New CIDocCambioUbicacion.SignedInfo
                    Dim Can As New CIDocCambioUbicacion.CanonicalizationMethod
                    Dim siM As New CIDocCambioUbicacion.SignatureMethod
                    Dim Ref As New CIDocCambioUbicacion.Reference
                    Dim DM As New CIDocCambioUbicacion.DigestMethod
                    Dim kif As New CIDocCambioUbicacion.KeyInfo
                    Dim Kv As New CIDocCambioUbicacion.KeyValue
                    Dim X509 As New CIDocCambioUbicacion.X509Data
                    Dim rsa As New CIDocCambioUbicacion.RSAKeyValue

                    With si
                        .CanonicalizationMethod = Can
                        .CanonicalizationMethod.Algorithm = "http://www.w3.org/TR/2001/REC-xml-c14n-20010315"
                        .SignatureMethod = siM
                        .SignatureMethod.Algorithm = "http://www.w3.org/2000/09/xmldsig#rsa-sha1"
                        .Reference = Ref
                        ' This reference must match the documento ID "Documento301" set above.
                        .Reference.URI = "#Documento301"
                        .Reference.DigestMethod = DM
                        .Reference.DigestMethod.Algorithm = "http://www.w3.org/2000/09/xmldsig#sha1"
                        .Reference.DigestValue = ""
                    End With

                    With firma
                        .SignedInfo = si
                        .SignatureValue = ""
                        .KeyInfo = kif
                        .KeyInfo.KeyValue = Kv
                        .KeyInfo.KeyValue.RSAKeyValue = rsa
                        .KeyInfo.KeyValue.RSAKeyValue.Exponent = ""
                        .KeyInfo.KeyValue.RSAKeyValue.Modulus = ""
                        .KeyInfo.X509Data = X509
                        .KeyInfo.X509Data.X509Certificate = ""

                        fIrm(0) = firma  ' Agregamos la Firma al Array 
                    End With

                    ' Agrego el Array de firmas desde el ultimo Objeto 
                    .Content.sve.Signature = fIrm
                End With
                ' The Documents wrapper is closed after serialization and before the writer is
                ' closed.
                xsi.Serialize(tw, doc)
                tw.WriteEndElement()
                tw.Close()
                ds.Clear()
                MsgBox("Documento Generado Correctamente : " & Numdocumento, MsgBoxStyle.Information, "Datos de Envio")
            Catch ex As Exception
                MsgBox("Error de Aplicación : " & ex.Message, MsgBoxStyle.Information, "Error")

            End Try
        ElseIf tiposal = 104 Then
            Try
                Dim sql_con As SqlConnection = getConnection
                ' Type 104 reads a header, product lines, descriptors and input materials, each
                ' keyed by @numint.
                Dim cmd3 As New SqlCommand("SpCab_i_informe", sql_con)
                cmd3.CommandType = CommandType.StoredProcedure
                cmd3.Parameters.Add("@numint", SqlDbType.Int)
                cmd3.Parameters.Item("@numint").Value = Numdocumento
                Dim da3 As New SqlDataAdapter(cmd3)
                Dim cmd4 As New SqlCommand("SpdetalleInformeProd", sql_con)
                cmd4.CommandType = CommandType.StoredProcedure
                cmd4.Parameters.Add("@numint", SqlDbType.Int)
                cmd4.Parameters.Item("@numint").Value = Numdocumento
                Dim da4 As New SqlDataAdapter(cmd4)
                Dim cmd5 As New SqlCommand("SpDescriptor_informe", sql_con)
                cmd5.CommandType = CommandType.StoredProcedure
                cmd5.Parameters.Add("@numint", SqlDbType.Int)
                cmd5.Parameters.Item("@numint").Value = Numdocumento
                Dim da5 As New SqlDataAdapter(cmd5)
                Dim cmd6 As New SqlCommand("SpDetalleInsumos", sql_con)
                cmd6.CommandType = CommandType.StoredProcedure
                cmd6.Parameters.Add("@numint", SqlDbType.Int)
                cmd6.Parameters.Item("@numint").Value = Numdocumento
                Dim da6 As New SqlDataAdapter(cmd6)
                Dim cmd7 As New SqlCommand("datos_empresa", sql_con)
                cmd7.CommandType = CommandType.StoredProcedure
                Dim da7 As New SqlDataAdapter(cmd7)
                Dim ds As New DataSet
                ' All five tables are filled before the existence check, so a missing document
                ' still costs every query.
                da3.Fill(ds, "cab")
                da4.Fill(ds, "Items")
                da7.Fill(ds, "datos_empresa")
                da5.Fill(ds, "Descriptores")
                da6.Fill(ds, "Insumos")
                sql_con.Close()
                ' A missing header sets envio to 1 and returns before the file is created.
                If ds.Tables("cab").Rows.Count = 0 Then
                    MsgBox("No existe documento a Generar", MsgBoxStyle.Information, "Error Datos ")
                    envio = 1
                    Exit Sub
                End If
                Dim r As DataRow = ds.Tables("cab").Rows(0)
                ' As for type 101, only the ENVIADO, TERMINADO and VISADO states block generation.
                If RTrim(r("estado")) = "ENVIADO" Or RTrim(r("estado")) = "TERMINADO" Or RTrim(r("estado")) = "VISADO" Then
                    MsgBox("Documento Ha sido Enviado a Visar , Verifique", MsgBoxStyle.Exclamation, "Crear XML")
                    envio = 1
                    Exit Sub
                End If
                'Nombre de XML Generado

                Dim doc As New CIDocinformeproduccion.Document
                Dim cont As New CIDocinformeproduccion.Content
                Dim dec As New CIDocinformeproduccion.documento
                Dim sinp As New CIDocinformeproduccion.Signers
                Dim sve As New CIDocinformeproduccion.sve
                Dim sig As New CIDocinformeproduccion.Signer
                Dim pi As New CIDocinformeproduccion.PI
                Dim Cab As New CIDocinformeproduccion.cabecera
                Dim uri As New CIDocinformeproduccion.URI
                Dim TmstF As New CIDocinformeproduccion.TmstFirma

                Dim XmlName As String = ""
                ' For example, 57 gives C:\XML\DocInforme57.xml.
                XmlName = "C:\XML\DocInforme" & Numdocumento & ".xml"
                tw = New XmlTextWriter(XmlName, System.Text.Encoding.UTF8)
                Dim xsi As New System.Xml.Serialization.XmlSerializer(GetType(CIDocinformeproduccion.Document))
                Dim xi_cont As Integer = 0

                Dim xicont As Integer = 0
                ' x is reused as the fill position for both the descriptor and the input arrays
                ' and is reset before each of them.
                Dim x As Integer = 0

                tw.WriteStartDocument(True)
                tw.Formatting = Formatting.Indented
                tw.Indentation = 2
                ' The result is wrapped in a Documents element, closed after serialization.
                tw.WriteStartElement("Documents")

                With doc
                    pi.Type = "Rut"
                    sig.PI = pi
                    sinp.Signer = sig

                    .Signers = sinp
                    .Domain = "GarsaroSVE"
                    .Type = "104"
                    .Content = cont
                    .Content.sve = sve
                    .Content.sve.URI = uri
                    .Content.sve.TmstFirma = TmstF
                    .Content.sve.documento = dec
                    ' The ID must match the Reference URI "#Documento104" below.
                    .Content.sve.documento.ID = "Documento104"
                    .Content.sve.documento.cabecera = Cab
                    ' Both the glosa and the additional information carry the same fixed text.
                    .Content.sve.documento.cabecera.glosa = "INFORME DE PRODUCCION"
                    .Content.sve.documento.cabecera.informacion_adicional = "INFORME DE PRODUCCION"
                    ' The number comes from the Numdocumento argument, not from a column. For
                    ' example, 57 gives "000057".
                    .Content.sve.documento.cabecera.numero_interno_usuario = Format(Numdocumento, "000000")
                    .Content.sve.documento.cabecera.usuario_rut_numero = rutusuario
                    .Content.sve.documento.cabecera.usuario_rut_dv = digusuario
                    ' The location and currency codes are copied from the header as stored.
                    .Content.sve.documento.cabecera.ubicacion_codigo = r("Ubicacion")
                    .Content.sve.documento.cabecera.moneda_codigo = r("Idmoneda")

                    '''''' Seccion para Productos

                    xi_cont = 0
                    ' Groups are stored from slot 0 in the order their Item value first appears.
                    ' xi_cont counts groups, not rows.
                    Dim det_produ(ds.Tables("Items").Rows.Count) As CIDocinformeproduccion.productos_terminados
                    ' One productos_terminados entry is built per distinct Item value. For each
                    ' entry, every Items row with the same Item value is gathered into it.
                    Dim grupos_vistos As New System.Collections.Generic.List(Of String)
                    For Each jdr As Object In ds.Tables("Items").Rows
                        If grupos_vistos.Contains(CStr(jdr("Item"))) Then Continue For
                        grupos_vistos.Add(CStr(jdr("Item")))
                        Dim xdet_prodt As New CIDocinformeproduccion.productos_terminados
                        ' The group number is the shared Item value.
                        xdet_prodt.grupo = jdr("Item")
                        xicont = 0
                        ' Every row of the current group becomes one product. For example, Items
                        ' rows with Item values 1, 1 and 2 give two groups, and the first holds
                        ' two products.
                        Dim productos_xdet(ds.Tables("Items").Select("Item = " & jdr("Item")).Length) As CIDocinformeproduccion.producto
                        Dim row As DataRow() = ds.Tables("Items").Select("Item = " & jdr("Item"))
                        For rj = 0 To row.Length - 1

                            Dim r2 As DataRow = row(rj)

                            Dim det_x_prod As New CIDocinformeproduccion.producto
                            ' The product number is the group's Item value, so every product in a
                            ' group carries the same nro_item.
                            det_x_prod.nro_item = CStr(r2("Item"))
                            det_x_prod.codigo_arancelario = CStr(r2("codara"))
                            det_x_prod.unidad_medida_codigo = r2("umed")
                            ' For unit code 33 a null units-per-set is sent as 0. Other units
                            ' leave unidades_set out.
                            If r2("umed") = 33 Then
                                det_x_prod.unidades_setSpecified = True
                                If Not IsDBNull(r2("uporset")) Then
                                    det_x_prod.unidades_set = Val(r2("uporset"))
                                Else
                                    det_x_prod.unidades_set = 0
                                End If
                            End If
                            ' The quantity uses "###,##0.00", which still groups every three
                            ' digits. For example, 1234567.8 gives "1,234,567.80".
                            det_x_prod.cantidad = Format(r2("Cantidad"), "###,##0.00")
                            ' The CIF total is written only when it is non-null and greater than
                            ' zero. AndAlso keeps the comparison from running on a null.
                            If Not IsDBNull(r2("CifTot")) AndAlso r2("Ciftot") > 0 Then
                                det_x_prod.total_valor_cifSpecified = True
                                det_x_prod.total_valor_cif = Format(r2("CifTot"), "#,###,##0.00")
                            End If

                            ' The intake total is written only when it is positive, with no
                            ' decimals. For example, 1500.6 rounds to "1,501".
                            If Not IsDBNull(r2("IngTotal")) AndAlso r2("IngTotal") > 0 Then
                                det_x_prod.total_valor_ingresoSpecified = True
                                det_x_prod.total_valor_ingreso = Format(r2("Ingtotal"), "###,###,##0")
                            End If

                            productos_xdet(xicont) = det_x_prod
                            ' The group's product list is the shared array, reassigned after each
                            ' product is added.
                            xdet_prodt.productos = productos_xdet
                            xicont = xicont + 1

                            x = 0
                            ' Descriptors are filtered by the group's Item value, not by the row,
                            ' so every product in a group receives an identical descriptor list.
                            Dim descriptores_xdec(ds.Tables("descriptores").Select("Item = " & jdr("Item")).Length) As CIDocinformeproduccion.descriptor
                            Dim row2 As DataRow() = ds.Tables("descriptores").Select("Item = " & jdr("Item"))
                            For rx = 0 To row2.Length - 1
                                Dim dr3 As DataRow = row2(rx)
                                Dim des As New CIDocinformeproduccion.descriptor
                                des.descriptor_codigo = CStr(dr3("Descriptor"))
                                des.descriptor_valor = dr3("descrip").ToString.Trim
                                descriptores_xdec(x) = des
                                det_x_prod.descriptores = descriptores_xdec

                                x = x + 1
                            Next

                            x = 0
                            ' Inputs are also filtered by group and attached to the group. Each
                            ' product row rebuilds the same list, and the last one built stays
                            ' attached.
                            Dim cx_det_insumos(ds.Tables("insumos").Select("Item = " & jdr("Item")).Length) As CIDocinformeproduccion.insumo
                            Dim vw As DataRow() = ds.Tables("Insumos").Select("Item = " & jdr("Item"))
                            For e = 0 To vw.Length - 1
                                Dim drx As DataRow = vw(e)
                                Dim xinsumos As New CIDocinformeproduccion.insumo
                                xinsumos.item_inventario_codigo = CStr(drx("zeta"))
                                xinsumos.cantidad = Format(drx("Cantidad"), "#,###,##0.00")
                                cx_det_insumos(x) = xinsumos
                                xdet_prodt.insumos = cx_det_insumos
                                x = x + 1
                            Next


                        Next
                        ' Each distinct group fills one slot in det_produ, which is then
                        ' reattached as the document detail.
                        det_produ(xi_cont) = xdet_prodt
                        .Content.sve.documento.detalle = det_produ
                        xi_cont = xi_cont + 1
                    Next

                    'Firma
                    Dim fIrm(0) As CIDocinformeproduccion.Signature
                    Dim firma As New CIDocinformeproduccion.Signature
                    Dim sinf(0) As CIDocinformeproduccion.SignedInfo
                    Dim si As New CIDocinformeproduccion.SignedInfo
                    Dim Can As New CIDocinformeproduccion.CanonicalizationMethod
                    Dim siM As New CIDocinformeproduccion.SignatureMethod
                    Dim Ref As New CIDocinformeproduccion.Reference
                    Dim DM As New CIDocinformeproduccion.DigestMethod
                    Dim kif As New CIDocinformeproduccion.KeyInfo
                    Dim Kv As New CIDocinformeproduccion.KeyValue
                    Dim X509 As New CIDocinformeproduccion.X509Data
                    Dim rsa As New CIDocinformeproduccion.RSAKeyValue

                    With si
                        .CanonicalizationMethod = Can
                        .CanonicalizationMethod.Algorithm = "http://www.w3.org/TR/2001/REC-xml-c14n-20010315"
                        .SignatureMethod = siM
                        .SignatureMethod.Algorithm = "http://www.w3.org/2000/09/xmldsig#rsa-sha1"
                        .Reference = Ref
                        ' This reference must match the documento ID "Documento104" set above.
                        .Reference.URI = "#Documento104"
                        .Reference.DigestMethod = DM
                        .Reference.DigestMethod.Algorithm = "http://www.w3.org/2000/09/xmldsig#sha1"
                        .Reference.DigestValue = ""
                    End With

                    With firma
                        .SignedInfo = si
                        .SignatureValue = ""
                        .KeyInfo = kif
                        .KeyInfo.KeyValue = Kv
                        .KeyInfo.KeyValue.RSAKeyValue = rsa
                        .KeyInfo.KeyValue.RSAKeyValue.Exponent = ""
                        .KeyInfo.KeyValue.RSAKeyValue.Modulus = ""
                        .KeyInfo.X509Data = X509
                        .KeyInfo.X509Data.X509Certificate = ""

                        fIrm(0) = firma  ' Agregamos la Firma al Array 
                    End With

                    ' Agrego el Array de firmas desde el ultimo Objeto 
                    .Content.sve.Signature = fIrm
                End With
                ' The Documents wrapper is closed after serialization, and Close then flushes and
                ' releases the file.
                xsi.Serialize(tw, doc)
                tw.WriteEndElement()

                tw.Close()
                ds.Clear()
                MsgBox("Documento Generado Correctamente : " & Numdocumento, MsgBoxStyle.Information, "Datos de Envio")
            Catch ex As Exception
                MsgBox("Error de Aplicación : " & ex.Message, MsgBoxStyle.Information, "Error")

            End Try
        End If
' Every branch reaches this label after finishing or after its Catch, and the type 101 check can
' also jump here.
salto:
        ' This closes the writer when a branch opened it, including when an exception stopped that
        ' branch before its own Close.
        If tw IsNot Nothing Then tw.Close()
    End Sub

End Class
End Namespace
