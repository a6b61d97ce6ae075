Imports System.IO
Imports System.Xml
Imports System.Xml.Serialization
Imports System.Security.Cryptography
Imports System.Security.Cryptography.Xml
Imports Renvalio

' Each document is built as CrearDocumentoXML builds it (its rows come from the database there),
' written through the same XmlTextWriter and XmlSerializer steps, signed on the element that
' FirmarXML signs, checked in place as the receiver reads the signed text, and read back.
Public Class XmlDocumentTests
    ''' <summary>
    ''' Runs a document through the write, sign, verify and read steps. It serializes the document
    ''' with an indented UTF-8 XmlTextWriter, signs the first element named elemento with a new RSA
    ''' key, checks that signature after reparsing the text, and deserializes the Document element
    ''' back to T for the caller's asserts. tipo picks the reference URI, for example 201 gives
    ''' #Documento201. documents wraps the output in a Documents element.
    ''' </summary>
    Private Shared Function Enviar(Of T)(doc As T, tipo As Integer, elemento As String, Optional documents As Boolean = True) As T
        Dim ms As New MemoryStream
        Dim tw As New XmlTextWriter(ms, Text.Encoding.UTF8)
        ' True writes standalone="yes" in the declaration. The declaration goes out before the
        ' optional wrapper, so the serialized Document sits inside the wrapper.
        tw.WriteStartDocument(True)
        tw.Formatting = Formatting.Indented
        If documents Then tw.WriteStartElement("Documents")
        Dim xs As New XmlSerializer(GetType(T))
        ' The serializer writes into the already open writer rather than starting a document of
        ' its own.
        xs.Serialize(tw, doc)
        If documents Then tw.WriteEndElement()
        ' Flush pushes buffered text into the stream before it is rewound and loaded; without it
        ' the load would see a truncated document.
        tw.Flush()
        ms.Position = 0
        ' PreserveWhitespace keeps the indentation as whitespace nodes, so the signed content
        ' matches the text that the reparse below reads.
        Dim x As New XmlDocument With {.PreserveWhitespace = True}
        x.Load(ms)
        Dim ns As New XmlNamespaceManager(x.NameTable)
        ns.AddNamespace("ds", SignedXml.XmlDsigNamespaceUrl)
        ' Takes the first element with that tag, the one that also holds the empty Signature
        ' element written from the Signature object.
        Dim ele = CType(x.GetElementsByTagName(elemento)(0), XmlElement)
        Dim clave = RSA.Create()
        ' The key is generated per call and used both to sign and to check.
        Dim firma As New SignedXml(ele) With {.SigningKey = clave}
        firma.AddReference(New Reference("#Documento" & tipo))
        ' The public key goes into KeyInfo, and the 101 test reads its Modulus back through the
        ' deserialized Signature.
        firma.KeyInfo.AddClause(New RSAKeyValue(clave))
        firma.ComputeSignature()
        ' The computed signature takes the place of the empty one. ReplaceChild throws if the
        ' first ds:Signature in the document is not a direct child of the signed element.
        ele.ReplaceChild(firma.GetXml(), x.SelectSingleNode("//ds:Signature", ns))
        ' Reparsing from the outer text means the check below runs on freshly parsed nodes, as a
        ' receiver that gets only the signed text would.
        x.LoadXml(x.OuterXml)
        ' The old element reference belongs to the discarded tree, so the element must be looked
        ' up again.
        ele = CType(x.GetElementsByTagName(elemento)(0), XmlElement)
        Dim lector As New SignedXml(ele)
        lector.LoadXml(CType(ele.SelectSingleNode("ds:Signature", ns), XmlElement))
        ' Verifying with the same key shows that the digest over the referenced content survived
        ' the reparse.
        Assert.True(lector.CheckSignature(clave))
        ' Reads from the Document element, so the Documents wrapper, when present, is skipped. The
        ' returned object includes the signature written above.
        Return CType(xs.Deserialize(New XmlNodeReader(x.SelectSingleNode("//Document"))), T)
    End Function

    <Fact>
    Public Sub Ingreso101SveYAdu()
        ' 42 is zero-padded to 000042. valor_fob goes in as grouped text, such as 1,234,567.50
        ' under comma grouping, is converted by VB under the current culture, and reads back as
        ' 1234567.5. valor_fobSpecified lets the serializer write it.
        Dim cab As New CIDocIngreso.cabecera With {.procedencia_codigo = "EXT", .numero_interno_usuario = "42".PadLeft(6, "0"), .usuario_rut_numero = 76123456, .usuario_rut_dv = "K", .ingreso_documental = "N", .valor_fobSpecified = True, .valor_fob = Format(1234567.5, "###,###,##0.00")}
        ' Each array ends with a Nothing entry, which is not written, so the .Single reads below
        ' find exactly one entry.
        Dim det As New CIDocIngreso.item With {.nro_item = 1, .codigo_arancelario = "85171200", .cantidadSpecified = True, .cantidad = Format(2500, "###,###,##0.00"), .unidades_setSpecified = True, .descriptores = {New CIDocIngreso.descriptor With {.descriptor_codigo = 1, .descriptor_valor = "MARCA"}, Nothing}}
        ' URI, TmstFirma and the Signature array are empty objects. The Signature one is written
        ' as the ds:Signature element that Enviar replaces.
        Dim sve As New CIDocIngreso.sve With {.URI = New CIDocIngreso.URI, .TmstFirma = New CIDocIngreso.TmstFirma, .Signature = {New CIDocIngreso.Signature}, .documento = New CIDocIngreso.documento With {.ID = "Documento101", .cabecera = cab, .bultos = {New CIDocIngreso.bulto With {.tipo_bulto_codigo = "CAJ", .cantidad_bulto = "3"}, Nothing}, .detalle = {det, Nothing}}}
        ' Sent without the Documents wrapper and signed on the sve element.
        Dim doc = Enviar(New CIDocIngreso.Document With {.Domain = "GarsaroSVE", .Type = "101", .Content = New CIDocIngreso.Content With {.sve = sve}}, 101, "sve", False)
        Assert.Equal("000042", doc.Content.sve.documento.cabecera.numero_interno_usuario)
        Assert.Equal(1234567.5D, doc.Content.sve.documento.cabecera.valor_fob.Value)
        Assert.Equal(2500D, doc.Content.sve.documento.detalle(0).cantidad)
        Assert.Equal("MARCA", doc.Content.sve.documento.detalle(0).descriptores.Single.descriptor_valor)
        Assert.NotEmpty(doc.Content.sve.Signature(0).KeyInfo.KeyValue.RSAKeyValue.Modulus)

        ' The customs part goes in a separate document, in the ZFranca domain, signed on its adu
        ' element.
        Dim adu As New CIaduDocIngreso.adu With {.TmstFirma = New CIaduDocIngreso.TmstFirma, .Signature = {New CIaduDocIngreso.Signature}, .documento = New CIaduDocIngreso.documento With {.cabecera = New CIaduDocIngreso.cabecera With {.tipo_tramite_codigo = "1", .clausula = "5"}}}
        Dim doc2 = Enviar(New CIaduDocIngreso.Document With {.Domain = "ZFranca", .Type = "101", .Content = New CIaduDocIngreso.Content With {.adu = adu}}, 101, "adu", False)
        Assert.Equal("5", doc2.Content.adu.documento.cabecera.clausula)
    End Sub

    <Fact>
    Public Sub Salida201SveYAdu()
        ' The Specified flags are set for the customs resolution date and the IVA total so they
        ' are written. resolucion_sii_fecha has no flag here and is still read back as a value.
        Dim cab As New CIDocSalida.cabecera With {.procedencia_codigo = "RDP", .destino_codigo = "RDP", .comprador_rut_numero = 9876543, .comprador_rut_dv = "3", .resolucion_aduanera_fechaSpecified = True, .resolucion_aduanera_fecha = #3/15/2024#, .resolucion_sii_fecha = #1/2/2024#, .total_ivaSpecified = True, .total_iva = 190}
        ' Quantity and sale value go in as formatted text, 3 as 3.00 and 1000 as 1,000.00 under
        ' comma grouping, and come back as numbers.
        Dim sve As New CIDocSalida.sve With {.TmstFirma = New CIDocSalida.TmstFirma, .Signature = {New CIDocSalida.Signature}, .documento = New CIDocSalida.documento With {.ID = "Documento201", .cabecera = cab, .detalle = {New CIDocSalida.item With {.nro_item = 1, .cantidad = Format(3, "#,###,##0.00"), .valor_venta = Format(1000, "###,###,##0.00")}, Nothing}}}
        Dim doc = Enviar(New CIDocSalida.Document With {.Domain = "GarsaroSVE", .Type = "201", .Content = New CIDocSalida.Content With {.sve = sve}}, 201, "sve", False)
        Assert.Equal(#1/2/2024#, doc.Content.sve.documento.cabecera.resolucion_sii_fecha.Value)
        Assert.Equal(190D, doc.Content.sve.documento.cabecera.total_iva)
        Assert.Equal(1000D, doc.Content.sve.documento.detalle.Single.valor_venta)

        ' This variant signs an element named ds, which Enviar finds by tag name just like sve or
        ' adu.
        Dim ds As New clsDocSalidaSva.ds With {.Signature = {New clsDocSalidaSva.Signature}, .documento = New clsDocSalidaSva.documento With {.cabecera = New clsDocSalidaSva.cabecera With {.numero_interno_usuario = "000007"}}}
        Dim doc2 = Enviar(New clsDocSalidaSva.Document With {.Domain = "GarsaroSVE", .Type = "201", .Content = New clsDocSalidaSva.Content With {.ds = ds}}, 201, "ds", False)
        Assert.Equal("000007", doc2.Content.ds.documento.cabecera.numero_interno_usuario)
    End Sub

    <Fact>
    Public Sub Traspaso203()
        Dim d As New CIDocTraspaso.documento With {.ID = "Documento203", .cabecera = New CIDocTraspaso.cabecera With {.glosa = "DOCUMENTO TRASPASO", .comprador_rut_numero = 1234567, .comprador_rut_dv = "4"}, .detalle = {New CIDocTraspaso.item With {.nro_item = 2, .cantidad = Format(1500.25, "#,###,##0.00")}, Nothing}}
        ' Here the default documents argument wraps the output in a Documents element, and no
        ' Domain is set.
        Dim doc = Enviar(New CIDocTraspaso.Document With {.Type = "203", .Content = New CIDocTraspaso.Content With {.sve = New CIDocTraspaso.sve With {.documento = d, .Signature = {New CIDocTraspaso.Signature}}}}, 203, "sve")
        ' The buyer RUT, given as a number, is read back as the text 1234567.
        Assert.Equal("1234567", doc.Content.sve.documento.cabecera.comprador_rut_numero)
        ' 1500.25, formatted with grouping, must read back as exactly 1500.25.
        Assert.Equal(1500.25D, doc.Content.sve.documento.detalle.Single.cantidad)
    End Sub

    <Fact>
    Public Sub CambioUbicacion301()
        Dim d As New CIDocCambioUbicacion.documento With {.ID = "Documento301", .cabecera = New CIDocCambioUbicacion.cabecera With {.ubicacion_destino_codigo = "A-12-3"}, .detalle = {New CIDocCambioUbicacion.item With {.nro_item = 1, .ubicacion_origen_codigo = "B-1-1", .cantidad = 5}, Nothing}}
        Dim doc = Enviar(New CIDocCambioUbicacion.Document With {.Type = "301", .Content = New CIDocCambioUbicacion.Content With {.sve = New CIDocCambioUbicacion.sve With {.documento = d, .Signature = {New CIDocCambioUbicacion.Signature}}}}, 301, "sve")
        Assert.Equal("A-12-3", doc.Content.sve.documento.cabecera.ubicacion_destino_codigo)
        Assert.Equal("B-1-1", doc.Content.sve.documento.detalle.Single.ubicacion_origen_codigo)
    End Sub

    <Fact>
    Public Sub Destruccion401()
        ' The format 000000 pads 8 to 000008, the same six-digit form used for the internal number
        ' elsewhere.
        Dim d As New CIActaDestruccion.documento With {.ID = "Documento401", .cabecera = New CIActaDestruccion.cabecera With {.glosa_destruccion = "VENCIDOS", .numero_interno_usuario = Format(8, "000000")}, .detalle = {New CIActaDestruccion.item With {.nro_item = 1, .cantidad = 2}, Nothing}}
        Dim doc = Enviar(New CIActaDestruccion.Document With {.Type = "401", .Content = New CIActaDestruccion.Content With {.sve = New CIActaDestruccion.sve With {.documento = d, .Signature = {New CIActaDestruccion.Signature}}}}, 401, "sve")
        Assert.Equal("VENCIDOS", doc.Content.sve.documento.cabecera.glosa_destruccion)
        Assert.Equal(2D, doc.Content.sve.documento.detalle.Single.cantidad)
    End Sub

    <Fact>
    Public Sub Consumo402()
        Dim d As New CIDocConsumo.documento With {.ID = "Documento402", .cabecera = New CIDocConsumo.cabecera With {.moneda_ingreso_codigo = "13"}, .detalle = {New CIDocConsumo.item With {.nro_item = 1, .cantidad = 4}, Nothing}}
        Dim doc = Enviar(New CIDocConsumo.Document With {.Type = "402", .Content = New CIDocConsumo.Content With {.sve = New CIDocConsumo.sve With {.documento = d, .URI = New CIDocConsumo.URI, .Signature = {New CIDocConsumo.Signature}}}}, 402, "sve")
        Assert.Equal("13", doc.Content.sve.documento.cabecera.moneda_ingreso_codigo)
    End Sub

    <Fact>
    Public Sub InformeProduccion104()
        ' unidades_set needs unidades_setSpecified, or it would not be written and could not read
        ' back as 12. cantidad 2500 goes in as formatted text.
        Dim p As New CIDocinformeproduccion.producto With {.nro_item = 1, .unidad_medida_codigo = 33, .unidades_setSpecified = True, .unidades_set = 12, .cantidad = Format(2500, "###,##0.00"), .descriptores = {New CIDocinformeproduccion.descriptor With {.descriptor_codigo = "7", .descriptor_valor = "AZUL"}, Nothing}}
        ' A finished-goods group nests its products and its consumed inputs, each array again
        ' ending in a Nothing entry.
        Dim g As New CIDocinformeproduccion.productos_terminados With {.grupo = 1, .productos = {p, Nothing}, .insumos = {New CIDocinformeproduccion.insumo With {.item_inventario_codigo = "Z-1", .cantidad = 3}, Nothing}}
        Dim d As New CIDocinformeproduccion.documento With {.ID = "Documento104", .cabecera = New CIDocinformeproduccion.cabecera With {.glosa = "INFORME DE PRODUCCION"}, .detalle = {g, Nothing}}
        Dim doc = Enviar(New CIDocinformeproduccion.Document With {.Type = "104", .Content = New CIDocinformeproduccion.Content With {.sve = New CIDocinformeproduccion.sve With {.documento = d, .Signature = {New CIDocinformeproduccion.Signature}}}}, 104, "sve")
        ' Single on detalle here, and on productos, descriptores and insumos below, confirms that
        ' each trailing Nothing was dropped.
        Dim leido = doc.Content.sve.documento.detalle.Single
        Assert.Equal(12D, leido.productos.Single.unidades_set)
        Assert.Equal("AZUL", leido.productos.Single.descriptores.Single.descriptor_valor)
        Assert.Equal("Z-1", leido.insumos.Single.item_inventario_codigo)
    End Sub

    <Fact>
    Public Sub RegistrosDeEntradaYSalida()
        Dim r As New CIRegistro.xml With {.usuario_rut_numero = 76123456, .usuario_rut_dv = CIRegistro.usuario_rut_dv.K, .documentos = {"101-24-000042"}}
        Dim sw As New StringWriter
        Dim xs As New XmlSerializer(GetType(CIRegistro.xml))
        xs.Serialize(sw, r)
        ' The registration files are serialized and read back through a plain StringWriter, with
        ' no signing step.
        Dim r2 = CType(xs.Deserialize(New StringReader(sw.ToString)), CIRegistro.xml)
        Assert.Equal("101-24-000042", r2.documentos.Single)
        Assert.Equal(CIRegistro.usuario_rut_dv.K, r2.usuario_rut_dv)

        Dim b As New CIRegistroSalida.bulto With {.cantidad_bulto = "4", .peso_bulto = 3.4, .tipo_bulto_codigo = "22"}
        ' ReDim Preserve makes items a two-slot array, indexes 0 and 1. Only slot 0 is filled, and
        ' items reads back with one entry.
        ReDim Preserve b.items(1)
        b.items(0) = "15-3456-000042-007"
        ' This type's check-digit enum spells k in lower case, unlike K in CIRegistro.
        Dim s As New CIRegistroSalida.xml With {.usuario_rut_numero = 76123456, .usuario_rut_dv = CIRegistroSalida.usuario_rut_dv.k, .salida = {New CIRegistroSalida.salida With {.ubicacion_origen_codigo = "FFFF", .bulto = {b}}, Nothing}}
        sw = New StringWriter
        xs = New XmlSerializer(GetType(CIRegistroSalida.xml))
        xs.Serialize(sw, s)
        Dim s2 = CType(xs.Deserialize(New StringReader(sw.ToString)), CIRegistroSalida.xml)
        Assert.Equal("15-3456-000042-007", s2.salida.Single.bulto.Single.items.Single)
        Assert.Equal(3.4D, s2.salida.Single.bulto.Single.peso_bulto)
    End Sub
End Class
