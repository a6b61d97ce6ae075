Imports System.Reflection
Imports System.Security.Cryptography.X509Certificates
Imports System.Security.Cryptography.Xml
Imports System.Windows.Forms
Imports System.Xml
Imports System.Xml.Serialization
Imports Renvalio

' One document of each kind that a job sends, from rows made as its screen makes them, built by
' CrearDocumentoXML, signed by FirmarXML with scripts/cert.sh's certificate (picked in the stand-in picker), then
' read from the file that the signed sending reads: each Document back into its classes, its signature checked.
<Collection("WinForms")>
Public Class SigningTests
    Const Firma As String = "CN=Renvalio Firma de Prueba"

    Public Sub New()
        Conexion.Preparar()
    End Sub

    Private Shared Function Q(sql As String, ParamArray v() As Object) As DataTable
        Return funciones.consulta(sql, v)
    End Function

    ' Does accion (OtherScreensTests.Clic), picking the test certificate in the picker and closing each message box;
    ' gives their texts.
    Private Shared Function Avisos(accion As Action) As List(Of String)
        Dim textos As New List(Of String)
        OtherScreensTests.Clic(accion, Sub(f)
                                           Dim lista = f.Controls.OfType(Of ListBox).FirstOrDefault()
                                           If lista Is Nothing Then
                                               textos.Add(CStr(f.GetType.GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f)))
                                               f.Close()
                                           Else
                                               lista.SelectedIndex = lista.Items.Cast(Of String).ToList().FindIndex(Function(s) s.StartsWith(Firma))
                                               CType(f.AcceptButton, Button).PerformClick()
                                           End If
                                       End Sub)
        Return textos
    End Function

    ' Warehouse 7301 holding 100 of product SG73-1 (two descriptors) in zeta 101-73-730100-001; then the document of
    ' the kind: entry 730100 (101) of 5 of it with a package; note 730000 + kind (201 and 203 invoiced as 830000 + kind;
    ' 301, 401, 402) of 2 out of that zeta; production report (104) of 1 of SG73-1-P out of 3 of it. Gives its number.
    Private Shared Function Documento(tipo As Integer) As Integer
        Q("Delete From zetadet Where numint = 730100; Delete From zetabultos Where numint = 730100; Delete From zeta Where numint = 730100;
           Delete From enviados Where numint Between 730000 And 839999; Delete From detfactura Where numdoc Between 830000 And 839999;
           Delete From factura Where numdoc Between 830000 And 839999; Delete From notabultos Where numint Between 730000 And 739999;
           Delete From detnota Where numint Between 730000 And 739999; Delete From nota Where numint Between 730000 And 739999;
           Delete From insumosinforme Where idinforme In (Select idinforme From informeprod Where idbodega = 7301);
           Delete From detinformeprod Where idinforme In (Select idinforme From informeprod Where idbodega = 7301);
           Delete From informeprod Where idbodega = 7301; Delete From saldos Where bodega = 7301; Delete From prod_descriptor Where codigo Like 'SG73-%';
           Delete From productos Where codigo Like 'SG73-%'; Delete From firmas Where rutfirma = 7301; Delete From modulo Where bodega = 7301;
           Delete From clientes Where nombres = 'CLIENTE FIRMA'")
        Q("Insert Into modulo (bodega, descrip, codubimall, codubisecm, codubimod, tipo) Values (7301, 'MODULO FIRMA', 'R73', 'M7', 'G3', 1);
           Insert Into productos (codigo, descrip, codara, umed, uporset) Values ('SG73-1', 'PRODUCTO FIRMA', '85171200', 10, 1), ('SG73-1-P', 'PRODUCTO HECHO', '85171200', 10, 1);
           Insert Into saldos (zeta, bodega, nroint, nrovis, fechavis, tipdoc, ano, item, codigo, descrip, umed, saldoini, saldodoc, saldofis, cifuni, costo, codara)
           Values ('101-73-730100-001', 7301, 730100, 730100, '2073-01-05', 101, 2073, 1, 'SG73-1', 'PRODUCTO FIRMA', 'U', 100, 100, 100, 2, 2.5, '85171200')")
        For Each d In {"1 TELEFONO", "4 MARCA FIRMA"}
            Q("moddescriptor", "@mcod", "SG73-1", "@mdes", d.Substring(2), "@mdescrip", CInt(d.Substring(0, 1)), "@npart", "")
        Next
        Select Case tipo
            Case 101
                ' frmDocumentosIngreso: the header (Btograbar), an item (BtograbaItem) and a package (BtoGrabarBul).
                Q("Insert Into zeta (tipdoc, doc, origen, glosa, rutusu, digver, codubirec, codubiman, codubigal, boddes, codmon, tipotram, numint) Values (101, 1, 'EXT', 'PRUEBA FIRMA', 76123456, '0', 'R73', 'M7', 'G3', 7301, 13, '1', 730100)")
                Q("SPdetallezeta", "@i_Numint", 730100, "@i_Tipdoc", 101, "@xcodusu", "SG73-1", "@xumed", "U", "@mcan", 5D, "@xtotcif", 50D, "@xcifuni", 0D, "@mfob", 40D,
                  "@mset", 1, "@xboddes", 7301, "@xshime", "", "@npart", "", "@i_Codara", "85171200", "@msg", "")
                Q("Insert Into zetabultos (numint, idbultos, cantidad, peso, descrip) Values (730100, 1, 2, 10.5, 'CAJAS')")
                Return 730100
            Case 104
                ' frmInformeProduccion: header (Btograbar), product (Btodetalle) and input (BtoAgregar).
                Q("Insert Into firmas (nombre, rutfirma, digfirma) Values ('FIRMA PRUEBA', 7301, 'K')")
                Dim id = Procedimiento("SpIng_Informe", "@xFecha", Date.Now, "@xorigen", "EXT", "@xidfirma", Q("SpFirmas").Select("rutfirma = 7301")(0)("idfirma"), "@xCodmon", 13,
                                       "@xbodega", 7301, "@estado", "PENDIENTE", "@tipdoc", 104, "@num", 0D, "@rutusuario", 76123456, "@digv", "0")
                Q("SpIng_detInforme", "@numint", id.ToString, "@idproducto", "SG73-1-P", "@cantidad", "1", "@descrip", "", "@msg", "")
                Q("SpIng_Insumos", "@numint", id.ToString, "@item", 1, "@cantidad", 3D, "@codprod", "SG73-1", "@cifuni", 2D, "@inguni", 2.5D, "@tipdoc", 101,
                  "@zeta", "101-73-730100-001", "@bodega", 7301, "@fecha", Date.Now, "@precio", 0D, "@msg", "")
                Return id
        End Select
        ' frmDcSalidaModulo.Btograbar and Btograbaitem: the note (to a client) and its line.
        Q("Insert Into clientes (nombres, sub, pais, comuna, numero) Values ('CLIENTE FIRMA', 1, 997, 1101, '123')")
        Q("Insert Into nota (tipdoc, doc, fecha, procedencia, destino, monorigen, dolar, bodega, boddes, codubirecc, codubimanc, codubigalc, Glosa, rutusuario, digv, nombre, direccion, codregion, idcliente, numint) " &
          "Select @p0, 8, Now(), 'EXT', 'RDP', 13, 800, 7301, 7301, 'R73', 'M7', 'G3', 'PRUEBA FIRMA', 76123456, '0', 'CLIENTE FIRMA', 'IQUIQUE', 1, codigo, @p1 From clientes Where nombres = 'CLIENTE FIRMA'", tipo, 730000 + tipo)
        Q("Insert Into detnota (numint, numite, codigo, descrip, umed, uset, cantidad, cifuni, vtauni, vtatot, zeta, tipdocing, anodocing, numdocing, itedocing, nrovis, fechavis, ano, item, bodega, boddes, codara) " &
          "Values (@p0, 1, 'SG73-1', 'PRODUCTO FIRMA', 'U', 1, 2, 2, 5, 10, '101-73-730100-001', 101, '73', 730100, 1, 730100, '2073-01-05', 2073, 1, 7301, 7301, '85171200')", 730000 + tipo)
        If tipo <> 201 And tipo <> 203 Then Return 730000 + tipo
        ' frmFacturas (its packages) and frmModificarValores.BtoAceptar: the note to its invoice.
        Q("Insert Into notabultos (numint, tipodoc, idbultos, cantidad, peso, descrip) Values (@p0, @p1, 1, 1, 3.5, 'CAJA')", 730000 + tipo, tipo)
        Procedimiento("SpEnviaAuxiliar", "@num", 730000 + tipo, "@xestado", "EN FACTURACION", "@xfolio", 830000 + tipo, "@xfechafac", Date.Now,
                      "@rutusu", "76123456", "@digusu", "0", "@xley", 3D, "@doc", 8, "@iva", 19D)
        Return 830000 + tipo
    End Function

    ' A procedure with the outputs @msg (and @id, given back) that the screens read.
    Private Shared Function Procedimiento(nombre As String, ParamArray v() As Object) As Object
        Using cn = Module1.getConnection(), c As New SqlClient.SqlCommand(nombre, cn) With {.CommandType = CommandType.StoredProcedure}
            For i = 0 To v.Length - 1 Step 2
                c.Parameters.AddWithValue(CStr(v(i)), v(i + 1))
            Next
            c.Parameters.Add("@msg", SqlDbType.VarChar, 200).Direction = ParameterDirection.Output
            If nombre = "SpIng_Informe" Then c.Parameters.Add("@id", SqlDbType.Int).Direction = ParameterDirection.Output
            c.ExecuteNonQuery()
            Return If(nombre = "SpIng_Informe", c.Parameters("@id").Value, c.Parameters("@msg").Value)
        End Using
    End Function

    <Theory>
    <InlineData(101), InlineData(201), InlineData(203), InlineData(301), InlineData(401), InlineData(402), InlineData(104)>
    Public Sub DocumentoSeCreaFirmaYRelee(tipo As Integer)
        Dim clases As New Dictionary(Of Integer, Type()) From {
            {101, {GetType(CIDocIngreso.Document), GetType(CIaduDocIngreso.Document)}}, {201, {GetType(CIDocSalida.Document), GetType(clsDocSalidaSva.Document)}},
            {203, {GetType(CIDocTraspaso.Document)}}, {301, {GetType(CIDocCambioUbicacion.Document)}}, {401, {GetType(CIActaDestruccion.Document)}},
            {402, {GetType(CIDocConsumo.Document)}}, {104, {GetType(CIDocinformeproduccion.Document)}}}
        Dim almacen As New X509Store(StoreName.My, StoreLocation.CurrentUser)
        almacen.Open(OpenFlags.ReadOnly)
        Dim cert = almacen.Certificates.Cast(Of X509Certificate2).First(Function(c) c.Subject = Firma)
        Dim num = Documento(tipo)
        variables.tiposal = tipo : variables.envio = 0 : variables.rutusuario = 76123456 : variables.digusuario = "0"
        Dim textos = Avisos(Sub()
                                Call New CrearDocumentoXML().CrearXML(tipo, num)
                                Dim f As New FirmarXML
                                f.Buscar_Firma(num.ToString)
                                If tipo = 101 Or tipo = 201 Then f.Buscar_FirmaAdu(num.ToString)
                            End Sub)
        Dim todo = String.Join(" | ", textos)
        Assert.True(variables.envio = 0 AndAlso textos.Contains("Documento SVE Firmado ") AndAlso Not textos.Any(Function(a) a.Contains("Error") Or a.EndsWith("...... ")), todo)
        ' The file that Cl_EnviarVisar sends signed.
        Dim x As New XmlDocument With {.PreserveWhitespace = True}
        x.Load(CStr(GetType(Cl_EnviarVisar).GetMethod("Archivo", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(New Cl_EnviarVisar, {num.ToString, tipo, 1})))
        Dim docs = x.GetElementsByTagName("Document").Cast(Of XmlElement).ToList()
        Assert.True(clases(tipo).Length = docs.Count, todo)
        For i = 0 To docs.Count - 1
            ' Each Document as the receiver takes it, on its own.
            Dim uno As New XmlDocument With {.PreserveWhitespace = True}
            uno.LoadXml(docs(i).OuterXml)
            Dim leido As Object = New XmlSerializer(clases(tipo)(i)).Deserialize(New XmlNodeReader(uno))
            Assert.Equal(tipo.ToString, leido.Type)
            Dim firmado = CType(uno.SelectSingleNode("//*[*[local-name() = 'Signature']]"), XmlElement)
            Assert.Equal(Format(num, "000000"), CallByName(leido.Content, firmado.LocalName, CallType.Get).documento.cabecera.numero_interno_usuario)
            Dim sx As New SignedXml(firmado)
            sx.LoadXml(CType(firmado.SelectSingleNode("*[local-name() = 'Signature']"), XmlElement))
            Assert.True(sx.CheckSignature(cert, True), firmado.LocalName & " " & todo)
        Next
        ' Sent signed to the SVE stand-in, its answer recorded as the document's enviados row.
        variables.musuario = "PRUEBA"
        Dim envio As New Cl_EnviarVisar
        envio.EnviarDocumento(num.ToString, tipo, 1)
        Dim fila = Q("Select estado, numeroat, numeropr From enviados Where numint = @p0 And tipodoc = @p1", num, tipo).Rows(0)
        Assert.Equal({"ENVIADO", envio.ValorNumeroAtencion.ToString, envio.ValorNumeroProvisorio.ToString}, {fila(0), fila(1).ToString, fila(2).ToString})
        Assert.Equal(Format(num, "000000"), SveTests.Resultado(envio.ValorNumeroAtencion)("NRO_COMERCIAL"))
    End Sub

    ' Entry 730100 of origin EXT, its item in unit 10 (not 33): its sve and adu documents hold the item's CIF total
    ' and leave out the units per set and the entry value, which do not apply.
    <Fact>
    Public Sub IngresoDejaFueraLosValoresQueNoAplican()
        Dim num = Documento(101)
        variables.tiposal = 101 : variables.envio = 0 : variables.rutusuario = 76123456 : variables.digusuario = "0"
        Avisos(Sub() Call New CrearDocumentoXML().CrearXML(101, num))
        For Each archivo In {"C:\XML\DocIngreso_sve_", "C:\XML\DocIngreso_adu_"}
            Dim x As New XmlDocument
            x.Load(archivo & num & ".xml")
            Assert.Equal({1, 0, 0}, {"total_valor_cif", "total_valor_ingreso", "unidades_set"}.Select(Function(e) x.GetElementsByTagName(e).Count))
        Next
    End Sub

    ' Invoice 830201 of note 730201, whose glosa is PRUEBA FIRMA and whose observation is empty: its adu document
    ' carries the glosa.
    <Fact>
    Public Sub SalidaAduConservaLaGlosa()
        Dim num = Documento(201)
        variables.tiposal = 201 : variables.envio = 0 : variables.rutusuario = 76123456 : variables.digusuario = "0"
        Avisos(Sub() Call New CrearDocumentoXML().CrearXML(201, num))
        Dim x As New XmlDocument
        x.Load("C:\XML\DocSalida_adu_" & num & ".xml")
        Assert.Equal("PRUEBA FIRMA", x.GetElementsByTagName("informacion_adicional")(0).InnerText)
    End Sub
End Class
