' Builds the type 201 exit document for one invoice number as an XML file. Four stored procedures
' and one query fill a DataSet with the header, items, tax totals, descriptors, packages and
' containers. The header row's Procedencia/Destino pair then picks the operation code and which
' buyer, address and amount fields get filled. The clsDocSalidaSva object graph is assembled in
' one With block on the root Document and written by XmlSerializer through an XmlTextWriter opened
' here. Problems end in a message box rather than an exception. The method reads shared members it
' does not own: mdolar_aduana, tiposal, impuestosley, variables, and envio.
Imports System.Xml

Namespace Renvalio
Partial Public Class CrearDocumentoXML

    ''' <summary>
    ''' Numdocumento is the key for the header, item, tax and descriptor lookups. The package and
    ''' container lookups are keyed on the header's numint column instead. Nothing is returned; the
    ''' outcome is the file on disk, any message boxes, and envio set to 1 only when no header row
    ''' exists.
    ''' </summary>
    Public Sub create201XML_adu(ByVal Numdocumento As Integer)

        ' One connection serves every command. SqlDataAdapter.Fill opens a closed connection and
        ' closes it again afterwards, so the later fills still work after the explicit Close calls
        ' below.
        Dim CnRENVALIO As SqlClient.SqlConnection = getConnection()
        ' This is declared outside the Try so the Catch can close it. It stays Nothing until the
        ' path reaches file creation, which is why the Catch tests for Nothing first.
        Dim ArchivoCreado201 As XmlTextWriter = Nothing

        Try

            ' The first row returned by imprimir_factura becomes DtCabDoc201, and its columns
            ' drive every later branch.
            Dim myCommand201 As New SqlClient.SqlCommand("imprimir_factura", CnRENVALIO)
            myCommand201.CommandType = CommandType.StoredProcedure
            myCommand201.Parameters.Add("@x_factura", SqlDbType.Int)
            myCommand201.Parameters("@x_factura").Value = Numdocumento

            Dim adaptador201 As New SqlClient.SqlDataAdapter(myCommand201)

            Dim ComandodetZFR As New SqlClient.SqlCommand("imprimir_detalle", CnRENVALIO)
            ComandodetZFR.CommandType = CommandType.StoredProcedure
            ComandodetZFR.Parameters.Add("@x_factura", SqlDbType.Int)
            ComandodetZFR.Parameters("@x_factura").Value = Numdocumento
            Dim adaptadorItm201 As New SqlClient.SqlDataAdapter(ComandodetZFR)

            ' SpCalculaIMpuestos receives the document number and mdolar_aduana, the latter
            ' declared as Int. Only its first row is read, for the impdolar and imppeso values
            ' used by account 227.
            Dim ComandoMp201 As New SqlClient.SqlCommand("SpCalculaIMpuestos", CnRENVALIO)
            ComandoMp201.CommandType = CommandType.StoredProcedure
            ComandoMp201.Parameters.Add("@num", SqlDbType.Int)
            ComandoMp201.Parameters.Add("@mdolar", SqlDbType.Int)
            ComandoMp201.Parameters("@num").Value = Numdocumento
            ComandoMp201.Parameters("@mdolar").Value = mdolar_aduana
            Dim adaptadorMp201 As New SqlClient.SqlDataAdapter(ComandoMp201)

            ' Setting CommandType after the parameters is fine, because nothing runs until Fill.
            Dim myCommandDescriptores As New SqlClient.SqlCommand("descriptor_factura", CnRENVALIO)
            myCommandDescriptores.Parameters.Add("@numint", SqlDbType.Int)
            myCommandDescriptores.Parameters("@numint").Value = Numdocumento
            myCommandDescriptores.CommandType = CommandType.StoredProcedure
            Dim adaptadorDescriptores As New SqlClient.SqlDataAdapter(myCommandDescriptores)

            ' Each Fill adds a table under the name given. The code below looks tables up by these
            ' exact names.
            Dim DocumentoZf As New DataSet()
            adaptador201.Fill(DocumentoZf, "Factura")
            adaptadorItm201.Fill(DocumentoZf, "Items")
            adaptadorMp201.Fill(DocumentoZf, "Impuestos")
            adaptadorDescriptores.Fill(DocumentoZf, "Descriptores")

            CnRENVALIO.Close()

            ' Only this early exit sets envio to 1. It returns before any file is created.
            If DocumentoZf.Tables.Item("Factura").Rows.Count = 0 Then
                MsgBox("No existe documento a Generar", MsgBoxStyle.Information, "Error Datos ")
                envio = 1
                Exit Sub
            End If


            Dim campoImpuesto201 As Decimal
            Dim campoUsd As Integer
            ' If the Impuestos result is empty, Rows(0) throws and the Catch shows the message.
            ' imppeso is stored into an Integer, so any fraction is rounded away by the implicit
            ' VB conversion.
            Dim ImpuestosDocs201 As DataRow = DocumentoZf.Tables("Impuestos").Rows(0)
            campoImpuesto201 = ImpuestosDocs201("impdolar")
            campoUsd = ImpuestosDocs201("imppeso")

            Dim DtCabDoc201 = DocumentoZf.Tables("Factura").Rows(0)
            ' The packages and containers are keyed on the header's numint column, not on
            ' Numdocumento.
            Dim Numero_int201 As Integer = DtCabDoc201("numint")

            ' The package query fixes tipodoc at 201 in its SQL text, while notadetallecont
            ' receives tiposal as its document type. Rows come back ordered by id, and that order
            ' sets their sequence numbers below.
            Dim COMANDO_BULTO As New SqlClient.SqlDataAdapter("Select * From notabultos Where numint = @numint and tipodoc=201 order by id", CnRENVALIO)
            COMANDO_BULTO.SelectCommand.Parameters.AddWithValue("@numint", Numero_int201)
            Dim COMANDO_Contendor201 As New SqlClient.SqlCommand("notadetallecont", CnRENVALIO)
            COMANDO_Contendor201.Parameters.Add("@numint", SqlDbType.Int)
            COMANDO_Contendor201.Parameters("@numint").Value = Numero_int201
            COMANDO_Contendor201.Parameters.Add("@tipodoc", SqlDbType.Int)
            COMANDO_Contendor201.Parameters("@tipodoc").Value = tiposal
            COMANDO_Contendor201.CommandType = CommandType.StoredProcedure

            Dim ADAPTADOR_Contenedor201 As New SqlClient.SqlDataAdapter(COMANDO_Contendor201)
            ' These fills run after the connection was closed; Fill reopens it and closes it
            ' again, so the Close that follows has nothing left to do.
            COMANDO_BULTO.Fill(DocumentoZf, "Bultos")
            ADAPTADOR_Contenedor201.Fill(DocumentoZf, "Contenedor")
            CnRENVALIO.Close()
            ' With no packages the method stops before any file exists, and envio is left
            ' unchanged.
            If DocumentoZf.Tables.Item("Bultos").Rows.Count = 0 Then
                MsgBox("No existen Bultos asociados a esta Factura ID: " & Numdocumento, MsgBoxStyle.Exclamation)
                Exit Sub
            End If

            Dim ArchivoXML201 As String
            ArchivoXML201 = ""

            ' The path is fixed apart from the number; for example, 1534 gives
            ' C:\XML\DocSalida_adu_1534.xml. XmlTextWriter overwrites an existing file. A missing
            ' folder throws, and the Catch reports it.
            ArchivoXML201 = "C:\XML\DocSalida_adu_" & Numdocumento & ".xml"

            ' The file is created at this point. Any later exit, including the missing-descriptor
            ' case, leaves a file on disk.
            ArchivoCreado201 = New XmlTextWriter(ArchivoXML201, System.Text.Encoding.UTF8)

            ' These parts are created empty up front and linked beneath the root inside the With
            ' block. Only objects attached there reach the serialized output.
            Dim doc_Salida201 As New Renvalio.clsDocSalidaSva.Document()
            Dim ds_ContenidoDoc_201 As New Renvalio.clsDocSalidaSva.Content()
            Dim doc_Completo201 As New Renvalio.clsDocSalidaSva.documento()
            Dim signatues_201 As New Renvalio.clsDocSalidaSva.Signers()
            Dim Firma201 As New Renvalio.clsDocSalidaSva.ds()
            Dim signature_201 As New Renvalio.clsDocSalidaSva.Signer()
            Dim tipo_pro_201 As New Renvalio.clsDocSalidaSva.PI()
            Dim cab_documento201 As New Renvalio.clsDocSalidaSva.cabecera()
            Dim usuario_201 As New Renvalio.clsDocSalidaSva.usuario()
            Dim dataciones_201 As New Renvalio.clsDocSalidaSva.comprador
            Dim suspesiones_201 As New Renvalio.clsDocSalidaSva.resolucion_sii()
            Dim commprador_201 As New Renvalio.clsDocSalidaSva.direccion_comprador()
            Dim montosOperac_201 As New Renvalio.clsDocSalidaSva.montos_operacion()
            Dim firmadoComen_201 As New Renvalio.clsDocSalidaSva.URI()
            Dim TiempoFIRma_201 As New Renvalio.clsDocSalidaSva.TmstFirma()

            ' The serializer is built for the root Document type, so everything reachable from
            ' doc_Salida201 is written using that type's XML mapping.
            Dim Serializador201 As New System.Xml.Serialization.XmlSerializer(GetType(Renvalio.clsDocSalidaSva.Document))

            Dim ContadorBulto201 As Integer = 0
            Dim contador_deDesc201 As Integer = 0

            ' Passing True writes standalone="yes" in the XML declaration. The declaration is
            ' written before the serializer adds the root element. Output is indented two spaces
            ' per level.
            ArchivoCreado201.WriteStartDocument(True)
            ArchivoCreado201.Formatting = Formatting.Indented
            ArchivoCreado201.Indentation = 2

            With doc_Salida201

                ' The signer type "Rut", domain "GarsaroSVE" and document type "201" are the same
                ' for every document produced here.
                tipo_pro_201.Type = "Rut"
                signature_201.PI = tipo_pro_201
                signatues_201.Signer = signature_201
                .Signers = signatues_201
                .Domain = "GarsaroSVE"
                .Type = "201"
                .Content = ds_ContenidoDoc_201
                .Content.ds = Firma201
                .Content.ds.URI = firmadoComen_201
                .Content.ds.TmstFirma = TiempoFIRma_201
                .Content.ds.documento = doc_Completo201
                .Content.ds.documento.cabecera = cab_documento201
                ' The document type code is always enum member S. Just below,
                ' numero_interno_usuario pads numdoc to six digits, so 42 becomes 000042.
                .Content.ds.documento.cabecera.tipo_documento_codigo = clsDocSalidaSva.tipo_documento_codigo.S

                '**************************************************************
                .Content.ds.documento.cabecera.numero_interno_usuario = Format(DtCabDoc201("numdoc"), "000000")

                ' The origin/destination pair picks the operation code. EXT→ZFE gives 551 (handled
                ' by this separate If), EXT→EXT 552, EXT→OZF 553, EXT→RDP 554, RDP→EXT 555,
                ' RDP→RDP 556, and RDP→ZFE 557. Any other pair leaves the code unset. For 551 the
                ' extension zone is "ZFE" joined to zonaextencion; for example, 1 gives ZFE1.
                If DtCabDoc201("Procedencia").ToString = "EXT" And DtCabDoc201("Destino").ToString = "ZFE" Then
                    .Content.ds.documento.cabecera.tipo_operacion_codigo = "551"
                    .Content.ds.documento.cabecera.zona_franca_extension_codigo = "ZFE" & DtCabDoc201("zonaextencion")
                End If

                If DtCabDoc201("Procedencia").ToString = "EXT" And DtCabDoc201("Destino").ToString = "EXT" Then
                    .Content.ds.documento.cabecera.tipo_operacion_codigo = "552"
                    .Content.ds.documento.cabecera.pais_destino_codigo = DtCabDoc201("codpaides")
                    .Content.ds.documento.cabecera.medio_transporte_codigo = DtCabDoc201("codvia")
                    .Content.ds.documento.cabecera.presentacion_punto_control_codigo = DtCabDoc201("puntoControl")
                ElseIf DtCabDoc201("Procedencia").ToString = "EXT" And DtCabDoc201("Destino").ToString = "OZF" Then
                    .Content.ds.documento.cabecera.tipo_operacion_codigo = "553"
                    .Content.ds.documento.cabecera.presentacion_punto_control_codigo = DtCabDoc201("puntoControl")
                    ' A codvia of 0 means no transport mode, so the element is left out.
                    If Not (DtCabDoc201("codvia") = 0) Then .Content.ds.documento.cabecera.medio_transporte_codigo = DtCabDoc201("codvia")
                    ' The free-zone presentation code is set only when codpaides is 0. An
                    ' otrazonas value of 953 becomes ZFR82; any other value is copied as is.
                    If (DtCabDoc201("codpaides") = 0) Then
                        If (DtCabDoc201("otrazonas") = 953) Then
                            .Content.ds.documento.cabecera.presentacion_zona_franca_codigo = "ZFR82"
                        Else
                            .Content.ds.documento.cabecera.presentacion_zona_franca_codigo = DtCabDoc201("otrazonas")
                        End If
                    End If

                ElseIf DtCabDoc201("Procedencia").ToString = "EXT" And DtCabDoc201("Destino").ToString = "RDP" Then
                    .Content.ds.documento.cabecera.tipo_operacion_codigo = "554"
                    .Content.ds.documento.cabecera.presentacion_punto_control_codigo = DtCabDoc201("puntoControl")

                ElseIf DtCabDoc201("Procedencia").ToString = "RDP" And DtCabDoc201("Destino").ToString = "EXT" Then
                    .Content.ds.documento.cabecera.tipo_operacion_codigo = "555"
                    .Content.ds.documento.cabecera.presentacion_punto_control_codigo = DtCabDoc201("puntoControl")
                    If Not (DtCabDoc201("codvia") = 0) Then .Content.ds.documento.cabecera.medio_transporte_codigo = DtCabDoc201("codvia")

                ElseIf DtCabDoc201("Procedencia").ToString = "RDP" And DtCabDoc201("Destino").ToString = "RDP" Then
                    .Content.ds.documento.cabecera.tipo_operacion_codigo = "556"
                    ' For RDP→RDP the control point comes from codava, not puntoControl, and is
                    ' skipped when codava is 0.
                    If Not (DtCabDoc201("codava") = 0) Then .Content.ds.documento.cabecera.presentacion_punto_control_codigo = DtCabDoc201("codava")

                ElseIf DtCabDoc201("Procedencia").ToString = "RDP" And DtCabDoc201("Destino").ToString = "ZFE" Then
                    .Content.ds.documento.cabecera.tipo_operacion_codigo = "557"
                    .Content.ds.documento.cabecera.zona_franca_extension_codigo = "ZFE81"
                    ' The SII resolution block is attached only when resol_sii is non-zero. Its
                    ' date is written as yyyy-MM-dd.
                    If Not (DtCabDoc201("resol_sii") = 0) Then
                        .Content.ds.documento.resolucion_sii = suspesiones_201
                        .Content.ds.documento.resolucion_sii.resolucion_sii_numero = DtCabDoc201("resol_sii")
                        .Content.ds.documento.resolucion_sii.resolucion_sii_fecha = Format(DtCabDoc201("fecha_sii"), "yyyy-MM-dd")
                    End If
                End If

                ' These four header values are set for every document, whatever branch ran above.
                .Content.ds.documento.cabecera.origen_zona_franca_codigo = "ZFR81"
                .Content.ds.documento.cabecera.procedencia_codigo = DtCabDoc201("Procedencia")
                .Content.ds.documento.cabecera.destino_mercancia_codigo = DtCabDoc201("Destino")
                .Content.ds.documento.cabecera.origen_aduana_codigo = "07"

                '**************************************************************tipo 1
                .Content.ds.documento.usuario = usuario_201

                ' The user block comes entirely from the shared variables object. Name and address
                ' are trimmed, and the contract date is formatted as yyyy-MM-dd.
                .Content.ds.documento.usuario.usuario_nombre = Trim(variables.nombreempresa)
                .Content.ds.documento.usuario.usuario_direccion = Trim(variables.direccion)
                .Content.ds.documento.usuario.usuario_rut_numero = variables.rutusuario
                .Content.ds.documento.usuario.usuario_rut_dv = variables.digusuario
                .Content.ds.documento.usuario.usuario_correo = variables.email
                .Content.ds.documento.usuario.usuario_contrato_numero = variables.numcontrato
                .Content.ds.documento.usuario.usuario_contrato_fecha = Format(variables.fechacontrato, "yyyy-MM-dd")

                '********************************************************************
                Dim Representante_Doc201(1) As Renvalio.clsDocSalidaSva.representante
                ' A single representative of type RPRE is built from the shared variables and
                ' placed in the first slot of the array.
                Dim Dt_Representate201 As New clsDocSalidaSva.representante()

                Dt_Representate201.representante_tipo = "RPRE"
                Dt_Representate201.representante_nombre = variables.nom_representante
                Dt_Representate201.representante_rut = variables.rut_representante
                Dt_Representate201.representante_rut_dv = variables.dig_representante
                Representante_Doc201(0) = Dt_Representate201
                .Content.ds.documento.representantes = Representante_Doc201
                '************************************************************************
                .Content.ds.documento.comprador = dataciones_201

                ' The buyer id comes from rutadq and digveradq for EXT→RDP, EXT→ZFE, RDP→EXT and
                ' EXT→OZF. For EXT→EXT it comes from clipasaporte, with no check digit. For
                ' RDP→RDP, RDP→ZFE and any other pair, no id fields are set; only name and street
                ' are filled below.
                If DtCabDoc201("Procedencia").ToString = "EXT" And DtCabDoc201("Destino").ToString = "RDP" Then
                    .Content.ds.documento.comprador.id_comprador_tipo = DtCabDoc201("tipocomprador")
                    .Content.ds.documento.comprador.id_comprador = DtCabDoc201("rutadq")
                    .Content.ds.documento.comprador.comprador_rut_dv = DtCabDoc201("digveradq")

                ElseIf DtCabDoc201("Procedencia").ToString = "EXT" And DtCabDoc201("Destino").ToString = "ZFE" Then
                    .Content.ds.documento.comprador.id_comprador_tipo = DtCabDoc201("tipocomprador")
                    .Content.ds.documento.comprador.id_comprador = DtCabDoc201("rutadq")
                    .Content.ds.documento.comprador.comprador_rut_dv = DtCabDoc201("digveradq")

                ElseIf DtCabDoc201("Procedencia").ToString = "RDP" And DtCabDoc201("Destino").ToString = "EXT" Then

                    .Content.ds.documento.comprador.id_comprador_tipo = DtCabDoc201("tipocomprador")
                    .Content.ds.documento.comprador.id_comprador = DtCabDoc201("rutadq")
                    .Content.ds.documento.comprador.comprador_rut_dv = DtCabDoc201("digveradq")

                ElseIf DtCabDoc201("Procedencia").ToString = "EXT" And DtCabDoc201("Destino").ToString = "EXT" Then
                    .Content.ds.documento.comprador.id_comprador_tipo = DtCabDoc201("tipocomprador")
                    .Content.ds.documento.comprador.id_comprador = DtCabDoc201("clipasaporte")

                ElseIf DtCabDoc201("Procedencia").ToString = "EXT" And DtCabDoc201("Destino").ToString = "OZF" Then
                    .Content.ds.documento.comprador.id_comprador_tipo = DtCabDoc201("tipocomprador")
                    .Content.ds.documento.comprador.id_comprador = DtCabDoc201("rutadq")
                    .Content.ds.documento.comprador.comprador_rut_dv = DtCabDoc201("digveradq")
                End If

                .Content.ds.documento.comprador.comprador_nombre = Trim(DtCabDoc201("nombre"))
                .Content.ds.documento.comprador.direccion_comprador = commprador_201
                .Content.ds.documento.comprador.direccion_comprador.comprador_direccion_calle = Trim(DtCabDoc201("Direccion"))

                ' The address detail depends on the pair. RDP→EXT gets no street number, and
                ' EXT→EXT gets no comuna. Pairs not listed keep only the street set above.
                If DtCabDoc201("Procedencia").ToString = "EXT" And DtCabDoc201("Destino").ToString = "RDP" Then
                    .Content.ds.documento.comprador.direccion_comprador.comprador_direccion_numero = Trim(DtCabDoc201("numero"))
                    .Content.ds.documento.comprador.direccion_comprador.comprador_comuna_codigo = DtCabDoc201("clicomuna")
                    .Content.ds.documento.comprador.direccion_comprador.comprador_pais_codigo = DtCabDoc201("clipais")
                ElseIf DtCabDoc201("Procedencia").ToString = "EXT" And DtCabDoc201("Destino").ToString = "ZFE" Then
                    .Content.ds.documento.comprador.direccion_comprador.comprador_direccion_numero = Trim(DtCabDoc201("numero"))
                    .Content.ds.documento.comprador.direccion_comprador.comprador_comuna_codigo = DtCabDoc201("clicomuna")
                    .Content.ds.documento.comprador.direccion_comprador.comprador_pais_codigo = DtCabDoc201("clipais")
                ElseIf DtCabDoc201("Procedencia").ToString = "RDP" And DtCabDoc201("Destino").ToString = "EXT" Then
                    .Content.ds.documento.comprador.direccion_comprador.comprador_comuna_codigo = DtCabDoc201("clicomuna")
                    .Content.ds.documento.comprador.direccion_comprador.comprador_pais_codigo = DtCabDoc201("clipais")
                ElseIf DtCabDoc201("Procedencia").ToString = "EXT" And DtCabDoc201("Destino").ToString = "EXT" Then
                    .Content.ds.documento.comprador.direccion_comprador.comprador_direccion_numero = Trim(DtCabDoc201("numero"))
                    .Content.ds.documento.comprador.direccion_comprador.comprador_pais_codigo = DtCabDoc201("clipais")
                ElseIf DtCabDoc201("Procedencia").ToString = "EXT" And DtCabDoc201("Destino").ToString = "OZF" Then
                    .Content.ds.documento.comprador.direccion_comprador.comprador_direccion_numero = Trim(DtCabDoc201("numero"))
                    .Content.ds.documento.comprador.direccion_comprador.comprador_comuna_codigo = DtCabDoc201("clicomuna")
                    .Content.ds.documento.comprador.direccion_comprador.comprador_pais_codigo = DtCabDoc201("clipais")
                End If
                .Content.ds.documento.montos_operacion = montosOperac_201
                ' The sale total uses two decimals; for example, 1234.5 is written as 1234.50 in a
                ' culture that uses a period as the decimal separator.
                .Content.ds.documento.montos_operacion.moneda_venta_codigo = DtCabDoc201("Modven")
                .Content.ds.documento.montos_operacion.total_venta_moneda_venta = Format(DtCabDoc201("totvta"), "##0.00")


                ' Modven 13 multiplies the total by mdolar_aduana: 100 × 800 gives 80000.0000.
                ' Modven 200 divides instead: 80000 / 800 gives 100.0000. Any other currency
                ' leaves both the exchange rate and the conversion unset.
                If (DtCabDoc201("Modven").ToString = 13) Then
                    .Content.ds.documento.montos_operacion.paridad_cambiaria = Format(CType(mdolar_aduana, Object), "##0.00")
                    .Content.ds.documento.montos_operacion.total_venta_conversion = Format(DtCabDoc201("totvta") * mdolar_aduana, "##0.0000")
                ElseIf (DtCabDoc201("Modven").ToString = 200) Then
                    If (IsDBNull(mdolar_aduana) = False) Then
                        .Content.ds.documento.montos_operacion.paridad_cambiaria = Format(CType(mdolar_aduana, Object), "##0.00")
                        .Content.ds.documento.montos_operacion.total_venta_conversion = Format(DtCabDoc201("totvta") / mdolar_aduana, "##0.0000")
                        ' UTM values are written only for Modven 200 on RDP→RDP or RDP→ZFE.
                        ' valor_utm is rounded to a whole number. The UTM total is totvta /
                        ' valor_utm; for example, 500000 / 50000 gives 10.00.
                        If (DtCabDoc201("Procedencia").ToString = "RDP" And (DtCabDoc201("Destino").ToString = "RDP" Or DtCabDoc201("Destino").ToString = "ZFE")) Then
                            ' With XmlSerializer, a member named XSpecified controls whether X is
                            ' written. Each optional value in this file is emitted only when its
                            ' flag is True.
                            .Content.ds.documento.montos_operacion.valor_utmSpecified = True
                            .Content.ds.documento.montos_operacion.valor_utm = Format(DtCabDoc201("valor_utm"), "##0")
                            .Content.ds.documento.montos_operacion.valor_total_venta_utmSpecified = True
                            .Content.ds.documento.montos_operacion.valor_total_venta_utm = Format(DtCabDoc201("totvta") / DtCabDoc201("valor_utm"), "##0.00")
                        End If
                    End If
                End If

                'TIPO Y Valor de Seguro
                If (IsDBNull(DtCabDoc201("totcif")) = False) Then
                    ' The CIF total is emitted, with four decimals, only when the header's totcif
                    ' is not null.
                    .Content.ds.documento.montos_operacion.total_cif_dolarSpecified = True
                    .Content.ds.documento.montos_operacion.total_cif_dolar = Format(DtCabDoc201("totcif"), "##0.0000")
                End If

                '********************************'
                If (DtCabDoc201("Procedencia").ToString = "EXT" And DtCabDoc201("Destino").ToString = "ZFE") Then
                    ' Account 227 is added only for EXT→ZFE. Modven 200 takes the rounded imppeso
                    ' value; Modven 13 takes impdolar with four decimals. Any other currency
                    ' leaves the account value empty.
                    Dim Impuestos_201(1) As Renvalio.clsDocSalidaSva.cuenta
                    Dim dt_Imp201 As New Renvalio.clsDocSalidaSva.cuenta
                    dt_Imp201.cuenta_numero_total = "227"

                    If (DtCabDoc201("modven").ToString = 200) Then
                        dt_Imp201.cuenta_valor_total = Format(campoUsd, "##0")

                    ElseIf (DtCabDoc201("modven").ToString() = 13) Then
                        dt_Imp201.cuenta_valor_total = Format(campoImpuesto201, "##0.0000")

                    End If
                    Impuestos_201(1) = dt_Imp201

                    .Content.ds.documento.cuentas = Impuestos_201
                End If
                '*************************************
                If (IsDBNull(DtCabDoc201("glosa")) = False) Then
                    ' glosa takes precedence for the additional information. obser is used later
                    ' only if this leaves it empty.
                    .Content.ds.documento.informacion_adicional = DtCabDoc201("glosa").ToString
                End If
                '***************************************************************************
                ContadorBulto201 = 1
                ' A VB array bound is the upper index, so this array has Count+1 slots. Containers
                ' are stored from slot 1, so each slot index equals the sequence number written.
                Dim Contene201(CType(DocumentoZf.Tables("Contenedor").Rows.Count, Integer)) As Renvalio.clsDocSalidaSva.contenedor


                If (DocumentoZf.Tables("Contenedor").Rows.Count > 0) Then
                    For Each ConteDtr201 In DocumentoZf.Tables("Contenedor").Rows

                        Dim Temporal As New Renvalio.clsDocSalidaSva.contenedor
                        ' The container sequence is the running counter, 1 for the first row, 2
                        ' for the next, and so on, following the order of the notadetallecont
                        ' result.
                        Temporal.contenedor_tipo_codigo = ConteDtr201("idcontenedor")
                        Temporal.contenedor_secuencia = ContadorBulto201
                        Temporal.contenedor_identificador = ConteDtr201("nrocont")

                        Contene201(ContadorBulto201) = Temporal
                        ' The same array reference is assigned on every pass, so after the loop
                        ' the document holds every container stored.
                        .Content.ds.documento.contenedores = Contene201
                        ContadorBulto201 = ContadorBulto201 + 1
                    Next

                End If

                ' The counter restarts at 1, so package sequences follow the query's id order and
                ' begin at 1, whatever the containers used.
                ContadorBulto201 = 1
                Dim Dt_bulto201(CType(DocumentoZf.Tables("Bultos").Rows.Count, Integer)) As Renvalio.clsDocSalidaSva.bulto

                For Each bulto201 In DocumentoZf.Tables("Bultos").Rows
                    Dim Temporal As New Renvalio.clsDocSalidaSva.bulto
                    Temporal.tipo_bulto_secuencia = ContadorBulto201
                    Temporal.tipo_bulto_codigo = bulto201("idbultos")
                    Temporal.cantidad_bulto = bulto201("Cantidad")
                    Temporal.peso_bultoSpecified = True
                    ' The weight format includes group separators; for example, 1234.5 becomes
                    ' 1,234.5000 in a culture using commas for grouping.
                    Temporal.peso_bulto = Format(bulto201("Peso"), "#,##0.0000")
                    Dt_bulto201(ContadorBulto201) = Temporal
                    .Content.ds.documento.bultos = Dt_bulto201
                    ContadorBulto201 = ContadorBulto201 + 1
                Next
                '******************************************************************************
                If (IsDBNull(DtCabDoc201("obser")) = False) AndAlso String.IsNullOrEmpty(.Content.ds.documento.informacion_adicional) Then
                    ' obser fills the additional information only when glosa was null or empty.
                    .Content.ds.documento.informacion_adicional = DtCabDoc201("obser")
                End If

                ' Items are stored from slot 0. nro_item comes from the numite column, not from
                ' this counter.
                ContadorBulto201 = 0
                Dim Item_Doc201(CType(DocumentoZf.Tables("Items").Rows.Count, Integer)) As Renvalio.clsDocSalidaSva.item
                For Each ItmDc201 As DataRow In DocumentoZf.Tables("Items").Rows
                    Dim temporalitem As New Renvalio.clsDocSalidaSva.item()

                    temporalitem.nro_item = ItmDc201("numite")
                    temporalitem.unidad_medida_venta_codigo = ItmDc201("umedcod")
                    temporalitem.cantidad = Format(ItmDc201("cantidad"), "##0.00")

                    ' An item needs at least one descriptor row. With none, the whole document is
                    ' abandoned: the item's zeta is shown, the writer is closed, and the file keeps
                    ' only the XML declaration written earlier.
                    If DocumentoZf.Tables("Descriptores").Select("Item = " & ItmDc201("numite")).Length > 0 Then
                        ' The descriptor counter restarts for each item, so every item's
                        ' descriptor array fills from slot 0.
                        contador_deDesc201 = 0
                        Dim Descripcction_201(CType(DocumentoZf.Tables("Descriptores").Select("Item = " & ItmDc201("numite")).Length, Integer)) As Renvalio.clsDocSalidaSva.descriptor
                        ' The filter matches on the Item column; for example, numite 7 builds
                        ' "Item = 7" and returns that item's descriptor rows in table order.
                        Dim campoDescriptor() = DocumentoZf.Tables("Descriptores").Select("Item = " & ItmDc201("numite"))
                        For has As Integer = 0 To campoDescriptor.Length - 1

                            Dim rowDescr = campoDescriptor(has)
                            Dim DtcDescriptores201 As New Renvalio.clsDocSalidaSva.descriptor()

                            DtcDescriptores201.descriptor_codigo = rowDescr("descriptor")
                            DtcDescriptores201.descriptor_valor = rowDescr("descrip")
                            Descripcction_201(contador_deDesc201) = DtcDescriptores201
                            temporalitem.descriptores = Descripcction_201
                            contador_deDesc201 = contador_deDesc201 + 1
                        Next
                    Else
                        MsgBox("No existen Descriptores asociados al item: " & ItmDc201("zeta").ToString(), MsgBoxStyle.Exclamation)
                        ArchivoCreado201.Close()
                        Exit Sub
                    End If

                    ' The tariff-unit quantity is assigned, but its Specified flag is False, so
                    ' the serializer does not write it.
                    temporalitem.codigo_arancelario = ItmDc201("codara")
                    temporalitem.cantidad_unidad_medida_arancelariaSpecified = False
                    temporalitem.cantidad_unidad_medida_arancelaria = Format(ItmDc201("Cantidad"), "##0.0000")

                    ' The origin country depends on Procedencia. For EXT it is pais_proc_codigo,
                    ' or 905 when that is null. For RDP it is always 997. Any other origin leaves
                    ' it unset.
                    If (DtCabDoc201("Procedencia").ToString = "EXT") Then
                        If (IsDBNull(ItmDc201("pais_proc_codigo")) = False) Then
                            temporalitem.pais_origen_codigo = ItmDc201("pais_proc_codigo")
                        Else
                            temporalitem.pais_origen_codigo = "905"
                        End If
                    ElseIf (DtCabDoc201("Procedencia").ToString = "RDP") Then
                        temporalitem.pais_origen_codigo = "997"
                    End If

                    ' The entry document is numerolegal when present; otherwise it is the first 13
                    ' characters of zeta.
                    If (IsDBNull(ItmDc201("numerolegal")) = False) Then
                        temporalitem.documento_ingreso_mercancia = ItmDc201("numerolegal")
                    Else
                        temporalitem.documento_ingreso_mercancia = Mid(ItmDc201("zeta"), 1, 13)
                    End If

                    ' The entry item is characters 15 to 17 of zeta with every 0 removed; for
                    ' example, 005 becomes 5.
                    temporalitem.documento_ingreso_mercancia_item = Replace(Mid(ItmDc201("zeta"), 15, 3), "0", "")
                    ' The location joins the three trimmed parts with dashes; for example, ubic A,
                    ' manz 3 and gal 7 give A-3-7.
                    temporalitem.ubicacion_origen_codigo = Trim(ItmDc201("ubic")) & "-" & Trim(ItmDc201("manz")) & "-" & Trim(ItmDc201("gal"))
                    temporalitem.valor_venta_unitario = Format(ItmDc201("vtauni"), "##0.00")
                    temporalitem.valor_venta_item = Format(ItmDc201("vtatot"), "##0.00")

                    ' DataRow column lookup by name ignores case, so CifTotal and ciftotal refer
                    ' to the same column.
                    If (IsDBNull(ItmDc201("CifTotal")) = False) Then
                        temporalitem.total_valor_cif_itemSpecified = True
                        temporalitem.total_valor_cif_item = Format(ItmDc201("ciftotal"), "##0.0000")
                    Else
                        temporalitem.total_valor_cif_itemSpecified = False
                    End If

                    ' The FOB value is written only for TipoProducto V. Otherwise it is set to 0
                    ' and marked unspecified, so it is left out.
                    If (IsDBNull(ItmDc201("TipoProducto")) = False) Then
                        If (ItmDc201("TipoProducto") = "V") Then
                            temporalitem.valor_fob_itemSpecified = True
                            temporalitem.valor_fob_item = Format(ItmDc201("valfob"), "##0.0000")
                        Else
                            temporalitem.valor_fob_itemSpecified = False
                            temporalitem.valor_fob_item = 0
                        End If
                    Else
                        temporalitem.valor_fob_itemSpecified = False
                        temporalitem.valor_fob_item = 0
                    End If

                    ' For EXT→ZFE each item gets its own account 227, with the rate taken from
                    ' impuestosley. The value is impuestopes rounded to a whole number for Modven
                    ' 200, or imp with four decimals for Modven 13.
                    If (DtCabDoc201("Procedencia").ToString = "EXT" And DtCabDoc201("Destino").ToString = "ZFE") Then
                        Dim Impuestos_item201(1) As Renvalio.clsDocSalidaSva.cuenta_item
                        Dim ITm_Imp201 As New Renvalio.clsDocSalidaSva.cuenta_item()
                        ITm_Imp201.cuenta_numero_item = "227"
                        ITm_Imp201.cuenta_tasa = Format(impuestosley, "##0.00")

                        If (DtCabDoc201("modven").ToString = 200) Then
                            ITm_Imp201.cuenta_valor_item = Format(ItmDc201("impuestopes"), "##0")

                        ElseIf (DtCabDoc201("modven").ToString = 13) Then
                            ITm_Imp201.cuenta_valor_item = Format(ItmDc201("imp"), "##0.0000")
                        End If
                        Impuestos_item201(1) = ITm_Imp201
                        temporalitem.cuentas_item = Impuestos_item201
                    End If
                    ' The item goes into the slot given by the counter. The document's items
                    ' property is reassigned on each pass, so it ends up holding the full array.
                    Item_Doc201(ContadorBulto201) = temporalitem


                    .Content.ds.documento.items = Item_Doc201
                    ContadorBulto201 = ContadorBulto201 + 1
                Next
                '****************************************************************************************************
                Dim Firma_helo201(0) As Renvalio.clsDocSalidaSva.Signature
                ' The Signature block names the XML-DSig canonicalization, RSA-SHA1 signature and
                ' SHA1 digest algorithms. The digest, signature value, key and certificate are all
                ' written as empty strings; this method computes no signature.
                Dim Dt_Firma_helo201 As New clsDocSalidaSva.Signature()
                Dim Dt_Firmain201(0) As Renvalio.clsDocSalidaSva.SignedInfo
                Dim Dt_FirmainTemp201 As New clsDocSalidaSva.SignedInfo()
                Dim Dt_canonicalization201 As New clsDocSalidaSva.CanonicalizationMethod()
                Dim Dt_Signalmethod201 As New clsDocSalidaSva.SignatureMethod()
                Dim Dt_Reference201 As New clsDocSalidaSva.Reference()
                Dim Dt_DigestMethod201 As New clsDocSalidaSva.DigestMethod()
                Dim Dt_Keyinfo201 As New clsDocSalidaSva.KeyInfo()
                Dim Dt_KeyValue201 As New clsDocSalidaSva.KeyValue()
                Dim dt_x509data201 As New clsDocSalidaSva.X509Data()
                Dim Dt_RSAKEY_201 As New clsDocSalidaSva.RSAKeyValue()

                Dt_FirmainTemp201.CanonicalizationMethod = Dt_canonicalization201
                Dt_FirmainTemp201.CanonicalizationMethod.Algorithm = "http://www.w3.org/TR/2001/REC-xml-c14n-20010315"
                Dt_FirmainTemp201.SignatureMethod = Dt_Signalmethod201
                Dt_FirmainTemp201.SignatureMethod.Algorithm = "http://www.w3.org/2000/09/xmldsig#rsa-sha1"
                Dt_FirmainTemp201.Reference = Dt_Reference201
                Dt_FirmainTemp201.Reference.DigestMethod = Dt_DigestMethod201
                Dt_FirmainTemp201.Reference.DigestMethod.Algorithm = "http://www.w3.org/2000/09/xmldsig#sha1"
                Dt_FirmainTemp201.Reference.DigestValue = ""
                Dt_Firma_helo201.SignedInfo = Dt_FirmainTemp201

                Dt_Firma_helo201.SignatureValue = ""
                Dt_Firma_helo201.KeyInfo = Dt_Keyinfo201
                Dt_Firma_helo201.KeyInfo.KeyValue = Dt_KeyValue201
                Dt_Firma_helo201.KeyInfo.KeyValue.RSAKeyValue = Dt_RSAKEY_201
                Dt_Firma_helo201.KeyInfo.KeyValue.RSAKeyValue.Exponent = ""
                Dt_Firma_helo201.KeyInfo.KeyValue.RSAKeyValue.Modulus = ""
                Dt_Firma_helo201.KeyInfo.X509Data = dt_x509data201
                Dt_Firma_helo201.KeyInfo.X509Data.X509Certificate = ""
                Firma_helo201(0) = Dt_Firma_helo201
                .Content.ds.Signature = Firma_helo201

            End With

            ' Serialization runs only after the whole graph is built. It writes the root element
            ' after the declaration, and the writer is closed to flush the file.
            Serializador201.Serialize(ArchivoCreado201, doc_Salida201)
            ArchivoCreado201.Close()
            '**********************************************************************************************
            DocumentoZf.Clear()
        Catch ex As Exception
            ' Any exception from the queries, conversions or file access lands here. The writer is
            ' closed if it was opened, the message is shown, and nothing is rethrown. envio is not
            ' changed on this path.
            If ArchivoCreado201 IsNot Nothing Then ArchivoCreado201.Close()
            MsgBox("Error de Aplicación : " & ex.Message, MsgBoxStyle.Information, "Zona Franca")
        End Try
    End Sub

End Class
End Namespace
