Imports System.Data.SqlClient
Imports System.Reflection
Imports Renvalio

' The procedures of db/ (sales notes, invoices, approval, exits; books, reports, production) through the calls of the
' screens that use them, with their names and parameter types, on rows made here: warehouse 7701, products CD77-n,
' notes n (77xxxx) and their invoices n + 100000, n + 200000 ..., dates in 2077.
Public Class DatabaseVentasEInformesTests
    Public Sub New()
        Conexion.Preparar()
    End Sub

    ' A command as the screens build it: a procedure when the text is one word; each pair a name and an AddWithValue
    ' value, or a SqlParameter as given.
    Private Shared Function Cmd(texto As String, ParamArray a() As Object) As SqlCommand
        Dim c As New SqlCommand(texto, Module1.getConnection())
        If Not texto.Trim().Contains(" ") Then c.CommandType = CommandType.StoredProcedure
        Return Pares(c, a)
    End Function

    Private Shared Function Pares(c As SqlCommand, ParamArray a() As Object) As SqlCommand
        Dim i = 0
        While i < a.Length
            If TypeOf a(i) Is SqlParameter Then
                c.Parameters.Add(a(i)) : i += 1
            Else
                c.Parameters.AddWithValue(a(i), a(i + 1)) : i += 2
            End If
        End While
        Return c
    End Function

    Private Shared Function P(nombre As String, tipo As SqlDbType, valor As Object, Optional largo As Integer = 0) As SqlParameter
        Return New SqlParameter(nombre, tipo, largo) With {.Value = valor}
    End Function

    Private Shared Function Tabla(c As SqlCommand) As DataTable
        Dim t As New DataTable
        Using c.Connection
            t.Load(c.ExecuteReader())
        End Using
        Return t
    End Function

    Private Shared Function Uno(texto As String, ParamArray a() As Object) As Object
        Return Correr(Cmd(texto, a))
    End Function

    Private Shared Function Correr(c As SqlCommand) As Object
        Using c.Connection
            Return c.ExecuteScalar()
        End Using
    End Function

    Private Shared Sub Llenar(ds As DataSet, tabla As String, c As SqlCommand)
        Using c.Connection
            Call New SqlDataAdapter(c).Fill(ds, tabla)
        End Using
    End Sub

    ' Runs c with the output @msg the screens add (Size 200) and gives its value.
    Private Shared Function Msg(c As SqlCommand) As String
        Dim m = c.Parameters.AddWithValue("@msg", "")
        m.Direction = ParameterDirection.Output
        m.Size = 200
        Using c.Connection
            c.ExecuteScalar()
        End Using
        Return m.Value.ToString()
    End Function

    ' Each value expected against the one read, converted to the expected one's type as the screens read it.
    Private Shared Sub Igual(esperado As Object, real As Object)
        If TypeOf esperado Is Array Then
            Dim e = CType(esperado, IEnumerable).Cast(Of Object)().ToArray(), r = CType(real, IEnumerable).Cast(Of Object)().ToArray()
            Assert.Equal(e.Length, r.Length)
            For i = 0 To e.Length - 1
                Igual(e(i), r(i))
            Next
        Else
            Assert.Equal(esperado, Convert.ChangeType(real, esperado.GetType()))
        End If
    End Sub

    Private Shared Function Filas(t As DataTable, columna As String, valor As Object) As DataRow()
        Return t.Rows.Cast(Of DataRow)().Where(Function(r) r(columna).ToString().Trim() = valor.ToString()).ToArray()
    End Function

    ' ClImprimir's own private filling of the typed DataSet a document prints from.
    Private Shared Function Imprimir(metodo As String, ParamArray a() As Object) As Object
        Return GetType(ClImprimir).GetMethod(metodo, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(New ClImprimir, a)
    End Function

    Private Shared Function Cod(n As Integer) As String
        Return "CD77-" & n
    End Function

    Private Shared Function Zeta(n As Integer) As String
        Return "101-77-" & n.ToString("000000") & "-001"
    End Function

    ' Product CD77-n (brand and category 7701) with a balance of 10 in zeta 101-77-n-001 of warehouse 7701, reservado of
    ' it held by documents, at CIF 2 and cost 2.5 a unit; the rows of an earlier run of note n are gone.
    Private Shared Sub Saldo(n As Integer, reservado As Decimal)
        For Each t In {"DELETE FROM enviados WHERE numint IN (@n, @n + 100000, @n + 200000, @n + 300000)",
                       "DELETE FROM detregistrosalida WHERE numdoc IN (@n, @n + 100000)",
                       "DELETE FROM registrosalida WHERE numdoc IN (@n, @n + 100000)",
                       "DELETE FROM detfactura WHERE numint = @n", "DELETE FROM factura WHERE numint = @n",
                       "DELETE FROM detnota WHERE numint = @n", "DELETE FROM nota WHERE numint = @n",
                       "DELETE FROM notabultos WHERE numint = @n", "DELETE FROM zeta WHERE numint = @n",
                       "DELETE FROM saldos WHERE codigo = @c", "DELETE FROM movimientos WHERE codigo = @c",
                       "DELETE FROM productos WHERE codigo = @c", "DELETE FROM prod_descriptor WHERE codigo = @c",
                       "INSERT IGNORE INTO modulo (bodega, descrip, codubimall, codubisecm, codubimod) VALUES (7701, 'MODULO CD', '7701', 'A', '01')",
                       "INSERT IGNORE INTO marcas (codigo, descrip) VALUES (7701, 'MARCA CD')",
                       "INSERT IGNORE INTO suprafamilia (codigo, descrip) VALUES (7701, 'CATEGORIA CD')",
                       "INSERT INTO productos (codigo, descrip, codmar, mark, codara, umed) VALUES (@c, 'PRODUCTO CD', 7701, 7701, '85171200', 10)",
                       "INSERT INTO saldos (zeta, bodega, nroint, nrovis, fechavis, tipdoc, ano, item, codigo, descrip, umed, saldoini, saldodoc, saldofis, cifuni, costo) " &
                       "VALUES (@z, 7701, @n, @n, '2077-01-05', 101, 2077, 1, @c, 'PRODUCTO CD', 'U', 10, 10 - @r, 10, 2, 2.5)"}
            Uno(t, "@n", n, "@c", Cod(n), "@z", Zeta(n), "@r", reservado)
        Next
    End Sub

    ' Note n (SVE type tipo, tipodoc.doc doc, to the rest of the country) of cant of that product at 5 a unit (taken from
    ' the balance when its invoice is made).
    Private Shared Sub Nota(n As Integer, cant As Decimal, Optional tipo As Integer = 201, Optional doc As Integer = 8)
        Saldo(n, 0)
        Uno("INSERT INTO nota (numint, fecha, tipdoc, doc, impuesto, nombre, iso, procedencia, destino, dolar, bodega, boddes) " &
            "VALUES (@n, '2077-03-10', @t, @d, 1, 'CLIENTE CD', 'CD', 'EXT', 'RDP', 800, 7701, 7701)", "@n", n, "@t", tipo, "@d", doc)
        Uno("INSERT INTO detnota (numint, numite, codigo, descrip, umed, cantidad, cifuni, costo, vtauni, vtatot, zeta, bodega, nrovis, fechavis, ano, item) " &
            "VALUES (@n, 1, @c, 'PRODUCTO CD', 'U', @k, 2, 2.5, 5, 5 * @k, @z, 7701, @n, '2077-01-05', 2077, 1)", "@n", n, "@c", Cod(n), "@k", cant, "@z", Zeta(n))
    End Sub

    ' frmModificarValores.BtoAceptar: note n goes to invoice folio, with the company's ley 18211 (3%) and VAT.
    Private Shared Function Enviar(n As Integer, folio As Integer) As String
        Return Msg(Cmd("SpEnviaAuxiliar", "@num", CStr(n), "@xestado", "EN FACTURACION", "@xfolio", CStr(folio), "@xfechafac", Date.Now,
                       "@rutusu", "76123456", "@digusu", "K", "@xley", 3D, "@doc", 8, "@iva", 19D))
    End Function

    ' Note n, sent to its invoice n + 100000 dated fecha.
    Private Shared Function Factura(n As Integer, cant As Decimal, fecha As Date) As Integer
        Nota(n, cant)
        Enviar(n, n + 100000)
        Uno("UPDATE factura SET fechadoc = @f WHERE numdoc = @n", "@f", fecha, "@n", n + 100000)
        Return n + 100000
    End Function

    ' Cl_EnviarVisar.Registrar: SVE's answer to the sending of document num.
    Private Shared Sub Enviado(num As Integer, tipo As Integer)
        Uno("ing_enviados", "@xnumdoc", num, "@tipodoc", tipo, "@numeroat", 5550L, "@numeropr", 0L, "@estado", "ENVIADO", "@msg", "OK")
    End Sub

    ' frmConsultaResultados.consultar: SVE's result of approval of document num, as act_documento gets it.
    Private Shared Sub Resultado(num As Integer, tipo As Integer, estado As String)
        Uno("act_documento", "@xfechacum", #4/1/2077#, "@x_dolar", 800D, "@xnroint", num, "@xnrovis", "4242", "@xcodi", tipo,
            "@numeroat", 5550D, "@estado", estado, "@codaduanero", "ADU" & num, "@nrolegal", "", "@nombreFcomprador", "",
            "@rutcomprador", 0, "@digcomprador", "", "@rutfirma", 0, "@procedencia", "", "@digfirma", "", "@ncontrato", "",
            "@fcontrato", "", "@rutusuario", 76123456)
    End Sub

    ' frmModificarValores, frmFacturas (with its advance post's term) and the lists of frmBuscarNotas,
    ' frm_notaspendientes and fmrBuscarFacturas: a pending note's lines take a new price, the note becomes its invoice; an
    ' unknown or sent note only gets a message.
    <Fact>
    Public Sub NotaSeModificaYPasaAFactura()
        Nota(770001, 3)
        Assert.Single(Filas(Tabla(Cmd("Spbuscanotapendiente")), "numint", 770001))
        Igual("CD", Tabla(Cmd("busca_nota", P("xbusq", SqlDbType.Int, "770001"))).Rows(0)("iso"))
        Dim det = Tabla(Cmd("detalle_nota", P("@xbus", SqlDbType.Int, "770001")))
        Igual(3D, det.Rows(0)("cantidad"))
        Uno("SpmidificaAuxiliar", "@numint", "770001", "@item", det.Rows(0)("numite"), "@vtauni", 6.5D, "@des", "PRODUCTO CAMBIADO")
        Igual("Auxiliar N° 770001 enviado a Factura N° 870001", Enviar(770001, 870001))
        Dim lin = Tabla(Cmd("SpFactura", P("@xbus", SqlDbType.Int, "870001")))
        Igual(19.5D, lin.Rows(0)("vtatot"))
        Igual("PRODUCTO CAMBIADO", lin.Rows(0)("descrip"))
        Dim cab = Tabla(Cmd("datosfacturar", P("@xnum", SqlDbType.Int, "870001"), P("@xest", SqlDbType.Char, "EN FACTURACION", 20)))
        Igual(201, cab.Rows(0)("doc"))
        Igual(19.5D, cab.Rows(0)("totvta"))
        Igual(0.18D, cab.Rows(0)("ley18211"))
        Uno("INSERT IGNORE INTO avanzadas (codigo, descrip, codsalida) VALUES (7701, 'AVANZADA CD', 7701)")
        Uno("INSERT IGNORE INTO codsalida (codplacum, descrip, dias) VALUES (7701, 'PLAZO CD', 30)")
        Dim plazo = Tabla(Cmd("avanzada", P("@xcodigo", SqlDbType.Int, 7701))).Rows(0)("codsalida")
        Igual(30, Tabla(Cmd("Select * from codsalida where codplacum=@codplacum", "@codplacum", plazo.ToString())).Rows(0)("dias"))
        Igual("EN FACTURACION", Filas(Tabla(Cmd("busca_nota_pendiente")), "numint", 770001).Single()("estado"))
        Assert.Empty(Filas(Tabla(Cmd("Spbuscanotapendiente")), "numint", 770001))
        Igual(770001, Filas(Tabla(Cmd("buscar_docto")), "numdoc", 870001).Single()("numint"))
        Assert.Contains("no esta pendiente", Enviar(770001, 970001))
        Assert.Contains("no existe", Enviar(779999, 970001))
    End Sub

    ' frmModificarValores.BtoAceptar: a note sent with the invoice number left empty only gets the message.
    <Fact>
    Public Sub NotaSinFolioSoloRecibeElAviso()
        Dim avisos As New List(Of String)
        Using f As New frmModificarValores
            f.Show()
            f.envio()
            f.Txtfac.Text = ""
            OtherScreensTests.Clic(AddressOf f.BtoAceptar.PerformClick, Sub(d)
                                                                          avisos.Add(d.Text)
                                                                          d.Close()
                                                                      End Sub)
        End Using
        Assert.Equal({"N° Factura no Valida"}, avisos)
    End Sub

    ' frmAnulaciones.CrearFactura and frmComplementaria.cambioFolio: an invoice passes to a new folio (the old one
    ' annulled, the goods kept) or takes another number; a folio in use or an unknown invoice only gets a message.
    <Fact>
    Public Sub FolioNuevoYCambioDeFolio()
        Nota(770002, 2)
        Enviar(770002, 870002)
        Dim nuevo = Function(folio As String, ant As String) Msg(Cmd("SpCreaFolio", "@num", "770002", "@xfolio", folio, "@xfolioant", ant,
            "@rutusu", "76123456", "@digusu", "K", "@xley", 3D, "@doc", 8, "@iva", 19D))
        Assert.Contains("traspasada a Factura N° 970002", nuevo("970002", "870002"))
        Igual("ANULADA", Uno("SELECT estado FROM factura WHERE numdoc = 870002"))
        Igual(870002, Uno("SELECT folioant FROM factura WHERE numdoc = 970002 AND estado = 'EN FACTURACION'"))
        Igual(2D, Uno("SELECT cantidad FROM detfactura WHERE numdoc = 970002"))
        Igual(8D, Uno("SELECT saldodoc FROM saldos WHERE codigo = 'CD77-770002'"))
        Assert.Contains("ya existe", nuevo("970002", "970002"))
        Dim cambio = Function(folio As String, ant As String) Msg(Cmd("SpCambioFolio", "@num", "770002", "@xfolio", folio, "@xfolioant", ant, "@rutusu", 76123456))
        Igual("Folio cambiado de 970002 a 1070002", cambio("1070002", "970002"))
        Igual(1070002, Uno("SELECT numdoc FROM nota WHERE numint = 770002"))
        Igual(1L, Uno("SELECT count(*) FROM detfactura WHERE numdoc = 1070002"))
        Assert.Contains("no existe", cambio("1170002", "970002"))
    End Sub

    ' frmRebajaFactura: the unit prices (and CIF) of an invoice are left at the percentage sent; a visaed one refuses.
    <Fact>
    Public Sub RebajaDeFactura()
        Nota(770003, 4)
        Enviar(770003, 870003)
        Dim rebaja = Sub() Uno("Sprebaja", P("@num", SqlDbType.Int, "870003"), P("@rebaja", SqlDbType.Decimal, 100 - CDbl("15")), P("@rcif", SqlDbType.Int, 1))
        rebaja()
        Dim lin = Tabla(Cmd("SpFactura", P("@xbus", SqlDbType.Int, "870003"))).Rows(0)
        Igual(4.25D, lin("vtauni"))
        Igual(1.7D, lin("cifuni"))
        Igual(17D, Uno("SELECT totvta FROM factura WHERE numdoc = 870003"))
        Igual(6.8D, Uno("SELECT totcif FROM factura WHERE numdoc = 870003"))
        Uno("UPDATE factura SET estado = 'VISADO' WHERE numdoc = 870003")
        Assert.Throws(Of SqlException)(rebaja)
    End Sub

    ' frmComplementaria.CrearFactura: a complementary invoice charges the commission (sent as text) of the sale and no CIF;
    ' no commission only gets a message.
    <Fact>
    Public Sub FacturaComplementaria()
        Nota(770004, 2)
        Enviar(770004, 870004)
        Dim crear = Function(comision As String) Msg(Cmd("SpCreaFacturaComplementaria", "@num", "770004", "@xfolio", "970004",
            "@xfolioant", "870004", "@rutusu", 76123456, "@digusu", "K", "@xley", 3D, "@doc", 8, "@iva", 19D, "@comision", comision))
        Assert.Contains("Debe indicar comision", crear("0"))
        Assert.Contains("Complementaria N° 970004", crear("10"))
        Dim f = Tabla(Cmd("SELECT complementaria, totvta, totcif FROM factura WHERE numdoc = 970004")).Rows(0)
        Igual({1, 1D, 0D}, {f(0), f(1), f(2)})
        Igual("EN FACTURACION", Uno("SELECT estado FROM factura WHERE numdoc = 870004"))
    End Sub

    ' frmBuscarAnulaciones and frmAnulaciones.anular: an annulled invoice gives its goods back to the balance and leaves
    ' the list; annulling it again, or an invoice of another note, fails.
    <Fact>
    Public Sub AnulacionDevuelveElSaldo()
        Nota(770005, 3)
        Enviar(770005, 870005)
        Igual(770005, Filas(Tabla(Cmd("doc_anular", "@xcod", 8)), "numdoc", 870005).Single()("numint"))
        Dim anular = Sub(nota As String) Uno("devuelve_saldo1", "@mnum", nota, "@factura", "870005", "@xcodi", 8, "@ma", 3)
        Assert.Throws(Of SqlException)(Sub() anular("770004"))
        Igual(7D, Uno("SELECT saldodoc FROM saldos WHERE codigo = 'CD77-770005'"))
        anular("770005")
        Igual(10D, Uno("SELECT saldodoc FROM saldos WHERE codigo = 'CD77-770005'"))
        Igual("ANULADA", Uno("SELECT estado FROM nota WHERE numint = 770005"))
        Igual("ANULACION", Uno("SELECT tipo FROM movimientos WHERE codigo = 'CD77-770005' ORDER BY id DESC LIMIT 1"))
        Assert.Empty(Filas(Tabla(Cmd("doc_anular", "@xcod", 8)), "numdoc", 870005))
        Assert.Throws(Of SqlException)(Sub() anular("770005"))
    End Sub

    ' ClImprimir: an invoice (201) fills Imprimirdoc, a note of another type datosAuxiliares, from the imprimir_* procedures.
    <Fact>
    Public Sub ImpresionDeFacturaYAuxiliar()
        Nota(770006, 2)
        Enviar(770006, 870006)
        Dim doc = CType(Imprimir("LeerSalida", 870006), Imprimirdoc)
        Igual("CLIENTE CD", doc.cabe(0).nombre)
        Igual("7701", doc.cabe(0).codubimall)
        Igual(2D, doc.detalle(0).cantidad)
        Igual("7701-A-01", doc.detalle(0).ubicacion)
        Dim aux As New datosAuxiliares
        Imprimir("Llenar", aux, "cabecera", "imprimir_Decsalida", "@x_factura", 770006)
        Imprimir("Llenar", aux, "detalle", "imprimir_Decdetalle", "@x_factura", 770006)
        Igual("SALIDA AL RESTO DEL PAIS", aux.Tables("cabecera").Rows(0)("descrip"))
        Igual(10, aux.Tables("detalle").Rows(0)("medmod"))
        Igual("MARCA CD", aux.Tables("detalle").Rows(0)("desmar"))
    End Sub

    ' CrearDocumentoXML.create201XML_adu: an invoice's taxes at the customs dollar, its items' descriptors (the zeta's
    ' before the product's), packages and containers.
    <Fact>
    Public Sub DatosDelDocumentoDeSalida()
        Nota(770007, 2)
        Uno("DELETE FROM tras_descriptor WHERE codigo = @z", "@z", Zeta(770007)) : Uno("DELETE FROM notacontenedor WHERE numint = 770007")
        Uno("INSERT INTO prod_descriptor (codigo, descriptor, descrip) VALUES ('CD77-770007', 1, 'NOMBRE CD'), ('CD77-770007', 4, 'MARCA PRODUCTO')")
        Uno("INSERT INTO tras_descriptor (codigo, descriptor, descrip) VALUES (@z, 4, 'MARCA ZETA')", "@z", Zeta(770007))
        Uno("INSERT INTO notabultos (numint, tipodoc, idbultos, cantidad, peso) VALUES (770007, 201, 7701, 2, 15.5)")
        Uno("INSERT INTO notacontenedor (numint, tipodoc, idcontenedor, nrocont, sello) VALUES (770007, 201, '20', 'CDU7700071', 'S1')")
        Enviar(770007, 870007)
        Dim imp = Tabla(Cmd("SpCalculaIMpuestos", P("@num", SqlDbType.Int, 870007), P("@mdolar", SqlDbType.Int, 800))).Rows(0)
        Igual({0.12D, 96D}, {imp("impdolar"), imp("imppeso")})
        Dim des = Tabla(Cmd("descriptor_factura", P("@numint", SqlDbType.Int, 870007)))
        Igual({"NOMBRE CD", "MARCA ZETA"}, des.Rows.Cast(Of DataRow).Select(Function(r) r("descrip")))
        Igual(2, Uno("SELECT cantbul FROM factura WHERE numdoc = 870007"))
        Igual(15.5D, Tabla(Cmd("Select * From notabultos Where numint = @numint and tipodoc=201 order by id", "@numint", 770007)).Rows(0)("peso"))
        Igual("CDU7700071", Tabla(Cmd("notadetallecont", P("@numint", SqlDbType.Int, 770007), P("@tipodoc", SqlDbType.Int, 201))).Rows(0)("nrocont"))
    End Sub

    ' Cl_EnviarVisar.Enviar_A_Firmar and frmDocumentosFirmar: an invoice waits for signature in the day's batch; the
    ' signer's rejection takes it back to invoicing, and cannot be done twice.
    <Fact>
    Public Sub FirmaYRechazo()
        Nota(770008, 1)
        Enviar(770008, 870008)
        Call New Cl_EnviarVisar().Enviar_A_Firmar("870008", 201, 3)
        Igual("POR FIRMAR", Uno("SELECT estado FROM factura WHERE numdoc = 870008"))
        Dim lote = Tabla(Cmd("visa_lotes", P("@xfechaenv", SqlDbType.DateTime, Date.Now.Date), P("@xhasta", SqlDbType.DateTime, Date.Now.Date),
                             P("@est", SqlDbType.Char, "POR FIRMAR", 15)))
        Igual(201, Filas(lote, "numint", 870008).Single()("tipodoc"))
        Dim rechazar = Sub() Uno("SpDocumentoRechazados", P("@docre", SqlDbType.Int, 870008), P("@tipre", SqlDbType.Int, 201))
        rechazar()
        Igual("EN FACTURACION", Uno("SELECT estado FROM factura WHERE numdoc = 870008"))
        Assert.Throws(Of SqlException)(rechazar)
    End Sub

    ' frmDocumentosFirmar.BtonRechazar: both invoices ticked in the day's batch go back to invoicing.
    <Fact>
    Public Sub RechazoDeVariosDocumentosPorFirmar()
        For Each n In {770026, 770027}
            Nota(n, 1)
            Enviar(n, n + 100000)
            Call New Cl_EnviarVisar().Enviar_A_Firmar(CStr(n + 100000), 201, 3)
        Next
        Uno("INSERT IGNORE INTO indicadores (anio, mes, UTM, daduana) VALUES (@a, @m, 65000, 900)", "@a", Now.Year, "@m", Now.Month)
        Using frm As New frmDocumentosFirmar
            frm.Show()
            For Each n In {870026, 870027}
                frm.Datafirma.Item("sel", OtherScreensTests.Fila(frm.Datafirma, "doc", n)).Value = True
            Next
            OtherScreensTests.Clic(AddressOf frm.BtonRechazar.PerformClick, Sub(d) d.Close())
        End Using
        Igual({"EN FACTURACION", "EN FACTURACION"}, Tabla(Cmd("SELECT estado FROM factura WHERE numdoc IN (870026, 870027)")).Rows.Cast(Of DataRow).Select(Function(r) r(0)))
    End Sub

    ' frmConsultaResultados (vista_enviados, act_documento), frmEmisionDcto, frmConsultaFacturas and frmConsultaEnvios:
    ' a sent invoice is visaed, its note invoiced; a visaed sending cannot be withdrawn, an unsent one has no result.
    <Fact>
    Public Sub ResultadoDeVisacion()
        Nota(770009, 2)
        Enviar(770009, 870009)
        Enviado(870009, 201)
        Dim hoy = P("@xfechaenv", SqlDbType.DateTime, Date.Now.Date)
        Dim vista = Tabla(Cmd("vista_enviados", hoy, P("@xhasta", SqlDbType.DateTime, Date.Now.Date), P("@est", SqlDbType.Char, "TERMINADO", 15)))
        Igual("ENVIADO", Filas(vista, "numint", 870009).Single()("estado"))
        Resultado(870009, 201, "VISADO")
        Dim f = Tabla(Cmd("SELECT estado, numvis, codaduanero FROM factura WHERE numdoc = 870009")).Rows(0)
        Igual({"VISADO", "4242", "ADU870009"}, {f(0), f(1), f(2)})
        Igual("FACTURADA", Uno("SELECT estado FROM nota WHERE numint = 770009"))
        Igual("ADU870009", Filas(Tabla(Cmd("Vista_doctos", P("@tipodoc", SqlDbType.Int, 201))), "numint", 870009).Single()("doc"))
        Assert.Single(Filas(Tabla(Cmd("SpVistadoctos", "@tipodoc", 201, "@d", #3/31/2077 10:00#, "@h", #4/1/2077 9:00#)), "numint", 870009))
        Assert.Single(Filas(Tabla(Cmd("resultados", P("@estado", SqlDbType.Char, "VISADO", 15), P("@tipdoc", SqlDbType.Int, 201))), "numint", 870009))
        Assert.Throws(Of SqlException)(Sub() Uno("elimina_enviados", P("@xnumdoc", SqlDbType.Int, Val("870009")), P("@tipodoc", SqlDbType.Int, 201)))
        Assert.Throws(Of SqlException)(Sub() Resultado(879999, 201, "VISADO"))
    End Sub

    ' frmConsultaFacturas: a query that finds a visaed invoice leaves Imprimir off until a row is picked, so a document
    ' picked before is not printed.
    <Fact>
    Public Sub ConsultaFacturasImprimeSoloLaFilaElegida()
        Nota(770026, 1)
        Enviar(770026, 870026)
        Enviado(870026, 201)
        Resultado(870026, 201, "VISADO")
        Uno("INSERT IGNORE INTO indicadores (anio, mes, UTM, daduana) VALUES (YEAR(NOW()), MONTH(NOW()), 65000, 900)")
        Using f As New frmConsultaFacturas
            f.Show()
            f.cbodocumentos.SelectedValue = 201
            f.DateDesde.Value = #4/1/2077# : f.DateHasta.Value = #4/1/2077#
            OtherScreensTests.Clic(AddressOf f.Btoconsultar.PerformClick, Sub(d) d.Close())
            Assert.Single(Filas(CType(f.Dataprueba.DataSource, DataTable), "numint", 870026))
            Assert.False(f.btoimprimir.Enabled)
        End Using
    End Sub

    ' frmConsultaResultados.Btoeliminar: a rejected sending is withdrawn and the invoice can be sent again.
    <Fact>
    Public Sub EnvioRechazadoSeElimina()
        Nota(770010, 1)
        Enviar(770010, 870010)
        Enviado(870010, 201)
        Resultado(870010, 201, "RECHAZADO")
        Igual("RECHAZADO", Filas(Tabla(Cmd("buscar_docto")), "numdoc", 870010).Single()("estado"))
        Uno("elimina_enviados", P("@xnumdoc", SqlDbType.Int, Val("870010")), P("@tipodoc", SqlDbType.Int, 201))
        Igual(0L, Uno("SELECT count(*) FROM enviados WHERE numint = 870010"))
        Igual("EN FACTURACION", Uno("SELECT estado FROM factura WHERE numdoc = 870010"))
    End Sub

    ' frmRegsitroSalidas: a visaed invoice's packages leave its warehouse in a group with its items; the exit registered,
    ' the goods leave the physical balance and the group can no longer be deleted; annulled then (frmComplementaria.anular)
    ' the invoice gives them back.
    <Fact>
    Public Sub RegistroDeSalida()
        Nota(770011, 3)
        Enviar(770011, 870011)
        Enviado(870011, 201)
        Resultado(870011, 201, "VISADO")
        Dim bod = Tabla(Cmd("SpBodegasSalida", P("@numdoc", SqlDbType.Int, "870011"), P("@tipodoc", SqlDbType.Int, 201))).Rows(0)
        Igual("7701-A-01", bod("ubicacion"))
        Assert.Empty(Tabla(Cmd("SpBodegasSalida", P("@numdoc", SqlDbType.Int, "879999"), P("@tipodoc", SqlDbType.Int, 201))).Rows)
        Dim grupo = Function() Cmd("SPIngresoRegistroSalidas", "@registro", Val("0"), "@factura", "870011", "@bodega", bod("bodega"),
            "@tipobultos", 7701, "@cantidad", "2", "@peso", "15.5", New SqlParameter("@id", SqlDbType.Int) With {.Direction = ParameterDirection.Output})
        Dim c = grupo()
        Assert.Contains("creado", Msg(c))
        Dim id = c.Parameters("@id").Value.ToString()
        Igual(15.5D, Filas(Tabla(Cmd("SpgruposSalidaBodegas", P("@numdoc", SqlDbType.Int, "870011"))), "idsalida", id).Single()("peso"))
        Dim it = Tabla(Cmd("SpDetsalida", P("@numdoc", SqlDbType.Int, "870011"), P("@tipodoc", SqlDbType.Int, 201), P("@bodega", SqlDbType.Int, 7701))).Rows(0)
        Igual({201, 4242, 2077}, {it("codigo"), it("numvis"), it("fechavis")})
        Dim agregar = Function() Msg(Cmd("SpIngresoDetalleSalidas", "@registro", id, "@bodega", 7701, "@item", CInt(it("numite")), "@factura", "870011",
            "@codigo", CInt(it("codigo")), "@numvis", CInt(it("numvis")), "@tipodoc", 201, "@fechavis", CInt(it("fechavis"))))
        Assert.Contains("registrado", agregar())
        Assert.Contains("ya esta registrado", agregar())
        Assert.Single(Tabla(Cmd("SpVistaDetalleGrupo", P("@num", SqlDbType.Int, CInt(id)))).Rows)
        Assert.Single(Tabla(Cmd("SpDetalleSalidas", P("@numdoc", SqlDbType.Int, "870011"))).Rows)
        Igual(2, Tabla(Cmd("SpRegistro", P("@numdoc", SqlDbType.Int, "870011"))).Rows(0)("cantidad"))
        Assert.Contains("registrada", Msg(Cmd("Act_ventas", "@factura", "870011", "@estado", "TERMINADO")))
        Igual(7D, Uno("SELECT saldofis FROM saldos WHERE codigo = 'CD77-770011'"))
        Igual("Si", Uno("SELECT salida FROM enviados WHERE numint = 870011"))
        Igual("TERMINADO", Uno("SELECT estado FROM factura WHERE numdoc = 870011"))
        Assert.Contains("ya fue registrada", Msg(Cmd("SpEliGrupoRegistroSalida", "@mnum", "870011", "@tipodoc", 201)))
        Assert.Contains("no esta visado", Msg(grupo()))
        Assert.Contains("no tiene registro", Msg(Cmd("Act_ventas", "@factura", "870011", "@estado", "TERMINADO")))
        Uno("devuelve_saldo1", "@mnum", "770011", "@factura", "870011", "@xcodi", 8, "@ma", 3, "@empresa", 76123456)
        Igual({10D, 10D}, Tabla(Cmd("SELECT saldodoc, saldofis FROM saldos WHERE codigo = 'CD77-770011'")).Rows(0).ItemArray)
    End Sub


    ' SalidasZeta (GuardarVenta, ExisteVenta, AnularVenta), Module1.ModificaVtasModulo, frmimprimirBoleta and
    ' frmVentasDetalle.btobuscaprod: a module's sales of a day take its dollar; the documents and zetas sold in the
    ' period leave the void one out.
    <Fact>
    Public Sub VentasDelModulo()
        Uno("DELETE FROM MOD_DETALLEDOCVTA WHERE CODIGO_BODEGA = 7701") : Uno("DELETE FROM MOD_DOCVTA WHERE CODIGO_BODEGA = 7701")
        For Each v In {New Object() {7701001, 1, 2D}, New Object() {7701002, 2, 1D}, New Object() {7701003, 2, 4D}}
            Using cn = Module1.getConnection(), tx = cn.BeginTransaction()
                Pares(New SqlCommand("INSERT INTO MOD_DOCVTA (ID_DOC,ID_TIPODOC,RUT,NUMERO_DOC,FECHA_DOC,COD_VENDEDOR,INCLUYE_IVA,COMENTARIO_DOC,NETO_DOC,IVA_DOC,TOTAL_DOC,CIF_DOC,IMPUESTOCIF_DOC,NULO_DOC,CODIGO_BODEGA,IVA_DIA_DOC,NOMBRE_CLIENTE,DIRECCION_CLIENTE,USD_DOC)  " &
                    " VALUES (@ID_DOC,@ID_TIPODOC,@RUT,@NUMERO_DOC,@FECHA_DOC,@COD_VENDEDOR,@INCLUYE_IVA,@COMENTARIO_DOC,@NETO_DOC,@IVA_DOC,@TOTAL_DOC,@CIF_DOC,@IMPUESTOCIF_DOC,@NULO_DOC,@CODIGO_BODEGA,@IVA_DIA_DOC,@NOMBRE_CLIENTE,@DIRECCION_CLIENTE,@USD_DOC)", cn, tx),
                    "@ID_DOC", v(0), "@ID_TIPODOC", v(1), "@RUT", DBNull.Value, "@NOMBRE_CLIENTE", DBNull.Value, "@DIRECCION_CLIENTE", DBNull.Value,
                    "@NUMERO_DOC", v(0), "@FECHA_DOC", #5/2/2077 11:30:00 AM#, "@COD_VENDEDOR", 1, "@INCLUYE_IVA", True, "@COMENTARIO_DOC", "",
                    "@NETO_DOC", 5D * v(2), "@IVA_DOC", 0D, "@TOTAL_DOC", 5D * v(2), "@CIF_DOC", 2D * v(2), "@IMPUESTOCIF_DOC", 0D,
                    "@NULO_DOC", False, "@CODIGO_BODEGA", 7701, "@IVA_DIA_DOC", 19D, "@USD_DOC", 0D).ExecuteNonQuery()
                Pares(New SqlCommand("INSERT INTO MOD_DETALLEDOCVTA (ID_DOC,CODIGO_BODEGA,ID_DETALLE,CODIGO_PRODUCTO,CANTIDAD_DETALLE,PRECIO_UNI,UNIDAD_DETALLE,DESCRIPCION_DETALLE,CIF_UNI,ZETA_DETALLE,SUBTOTAL_DETALLE,SUBCIF_DETALLE)" &
                    " VALUES (@ID_DOC,@CODIGO_BODEGA,@ID_DETALLE,@CODIGO_PRODUCTO,@CANTIDAD_DETALLE,@PRECIO_UNI,@UNIDAD_DETALLE,@DESCRIPCION_DETALLE,@CIF_UNI,@ZETA_DETALLE,@SUBTOTAL_DETALLE,@SUBCIF_DETALLE)", cn, tx),
                    "@ID_DOC", v(0), "@CODIGO_BODEGA", 7701, "@ID_DETALLE", 1, "@CODIGO_PRODUCTO", "CD77-770012", "@CANTIDAD_DETALLE", v(2),
                    "@PRECIO_UNI", 5D, "@UNIDAD_DETALLE", "U", "@DESCRIPCION_DETALLE", "PRODUCTO CD", "@CIF_UNI", 2D, "@ZETA_DETALLE", Zeta(770012),
                    "@SUBTOTAL_DETALLE", 5D * v(2), "@SUBCIF_DETALLE", 2D * v(2)).ExecuteNonQuery()
                tx.Commit()
            End Using
        Next
        Assert.Single(Tabla(Cmd("SELECT TOP 1 * FROM MOD_DOCVTA WHERE CODIGO_BODEGA = @BODEGA AND ID_DOC = @ID_DOC", "@BODEGA", 7701, "@ID_DOC", 7701002)).Rows)
        Uno("UPDATE MOD_DOCVTA SET NULO_DOC = @NULO_DOC WHERE ID_DOC = @ID_DOC AND CODIGO_BODEGA = @BODEGA ", "@BODEGA", 7701, "@ID_DOC", 7701003, "@NULO_DOC", 1)
        Module1.ModificaVtasModulo(#5/2/2077#, 850D, 7701)
        Igual(850D, Uno("SELECT MIN(USD_DOC) FROM MOD_DOCVTA WHERE CODIGO_BODEGA = 7701"))
        Igual(4D, Tabla(Cmd("SELECT * FROM MOD_DETALLEDOCVTA WHERE ID_DOC = @ID_DOC", "@ID_DOC", 7701003)).Rows(0)("cantidad_detalle"))
        Dim cant = Tabla(Cmd("SpCantidadDocumentos", P("@d", SqlDbType.DateTime, #5/1/2077 10:00:00 AM#), P("@h", SqlDbType.DateTime, #5/31/2077 9:00:00 AM#)))
        Igual({1L, 1L}, {Filas(cant, "ID_TIPODOC", 1).Single()("CantDocumentos"), Filas(cant, "ID_TIPODOC", 2).Single()("CantDocumentos")})
        Dim env = Cmd("SpDetalleEnvio", P("@d", SqlDbType.DateTime, #5/1/2077 10:00:00 AM#), P("@h", SqlDbType.DateTime, #5/31/2077 9:00:00 AM#))
        Using env.Connection
            Using r = env.ExecuteReader()
                Assert.True(r.Read())
                Igual({"7701", Zeta(770012)}, {r.GetString(4), r.GetString(2)})
                Igual({3D, 15D}, {r.GetDecimal(0), r.GetDecimal(3)})
            End Using
        End Using
    End Sub

    ' frmVentasDetalle.Btograbar and its search, frmpendientesDetalle: the declaration of a module's sales of a period
    ' under the next number, with its lines; another one over the same days fails.
    <Fact>
    Public Sub DeclaracionDeVentas()
        Uno("DELETE FROM detalleventas WHERE numero_interno IN (SELECT numero_interno FROM cab_detalle_vta WHERE bodega = 7701)")
        Uno("DELETE FROM cab_detalle_vta WHERE bodega = 7701")
        Dim grabar = Function() Correr(Cmd("SpIngCabDetalleVta", New SqlParameter("@@xNumint", SqlDbType.Int) With {.Direction = ParameterDirection.ReturnValue},
            P("@numeroInterno", SqlDbType.Int, CDbl(funciones.ObtenerNumeroVentasalDetalle() + 1)), P("@FechaDoc", SqlDbType.DateTime, #6/1/2077 10:00:00 AM#),
            P("@FechaInicio", SqlDbType.DateTime, #5/1/2077 9:00:00 AM#), P("@FechaTermino", SqlDbType.DateTime, #5/31/2077 9:00:00 AM#),
            P("@Glosa", SqlDbType.VarChar, "VENTAS MAYO", 100), P("@InfAdicional", SqlDbType.VarChar, "MODULO CD", 100), P("@Estado", SqlDbType.VarChar, "PENDIENTE", 30),
            P("@tipodoc", SqlDbType.Int, 202), P("@MonedaOrigen", SqlDbType.Int, 13), P("@MonedaVenta", SqlDbType.Int, 200), P("@Procedencia", SqlDbType.VarChar, "EXT", 10),
            P("@CantidadBoletas", SqlDbType.Int, CDbl("1")), P("@CantidadFacturas", SqlDbType.Int, CDbl("1")), P("@bodega", SqlDbType.Int, 7701)))
        grabar()
        Dim num = funciones.ObtenerNumeroVentasalDetalle()
        Uno("IngDetalleVtas ", "@NumeroInterno", CDbl(num), "@Item_detalle", 1, "@Cantidad_detalle", 3D, "@Zeta_detalle", Zeta(770012), "@bodega_detalle", "7701", "@Valor_detalle", 15D)
        Dim cab = Tabla(Cmd("SpDatosCabeceraDetalle", P("@x_factura", SqlDbType.Int, CStr(num)))).Rows(0)
        Igual({"VENTAS MAYO", #5/1/2077 9:00:00 AM#, 200}, {cab("glosa"), cab("fechaInicio"), cab("monedaVenta")})
        Dim det = Cmd("SpDatosDetalleventas", P("@x_factura", SqlDbType.Int, CStr(num)))
        Using det.Connection
            Using r = det.ExecuteReader()
                Assert.True(r.Read())
                Igual({"7701", Zeta(770012)}, {r.GetString(5), r.GetString(4)})
                Igual({3D, 15D}, {r.GetDecimal(3), r.GetDecimal(6)})
                Igual(1, r.GetInt32(2))
            End Using
        End Using
        Igual("VENTAS MAYO", Filas(Tabla(Cmd("SpPendienteDetalle")), "numint", num).Single()("nombre"))
        Assert.Throws(Of SqlException)(Sub() grabar())
    End Sub

    ' frmVentasDetalle: a second search, over a day with fewer zetas and no invoice, is what Grabar saves: neither the
    ' first day's invoice count nor its lines.
    <Fact>
    Public Sub DeclaracionDeVentasGuardaLaUltimaBusqueda()
        Uno("DELETE FROM detalleventas WHERE numero_interno IN (SELECT numero_interno FROM cab_detalle_vta WHERE fecha_inicio >= '2077-12-01')")
        Uno("DELETE FROM cab_detalle_vta WHERE fecha_inicio >= '2077-12-01'")
        Uno("DELETE FROM MOD_DETALLEDOCVTA WHERE CODIGO_BODEGA = 7703") : Uno("DELETE FROM MOD_DOCVTA WHERE CODIGO_BODEGA = 7703")
        Uno("INSERT INTO MOD_DOCVTA (ID_DOC, CODIGO_BODEGA, ID_TIPODOC, FECHA_DOC) VALUES (7703001, 7703, 1, '2077-12-05'), (7703002, 7703, 2, '2077-12-20')")
        Uno("INSERT INTO MOD_DETALLEDOCVTA (ID_DOC, CODIGO_BODEGA, ID_DETALLE, ZETA_DETALLE, CANTIDAD_DETALLE, SUBTOTAL_DETALLE) " &
            "VALUES (7703001, 7703, 1, @z1, 1, 5), (7703001, 7703, 2, @z2, 1, 5), (7703002, 7703, 1, @z1, 2, 10)", "@z1", Zeta(770031), "@z2", Zeta(770032))
        Dim num As Integer
        Using f As New frmVentasDetalle
            f.Show()
            For Each dia In {#12/5/2077#, #12/20/2077#}
                f.Pinicial.Value = dia : f.Pfinal.Value = dia
                DocumentosIngresoTests.Evento(f.Pfinal, "Validating", New ComponentModel.CancelEventArgs)
                f.btobuscaprod.PerformClick()
            Next
            Igual(1, f.Datadetalle.RowCount)
            f.Txtglosa.Text = "VENTAS DICIEMBRE" : f.Txtinformacion.Text = "MODULO CD"
            f.Btograbar.PerformClick()
            num = CInt(f.Txtfactura.Text)
        End Using
        Igual(0, Uno("SELECT CantidadFacturas FROM cab_detalle_vta WHERE numero_interno = @n", "@n", num))
        Igual({Zeta(770031)}, Tabla(Cmd("SELECT zeta FROM detalleventas WHERE numero_interno = @n", "@n", num)).Rows.Cast(Of DataRow).Select(Function(r) r(0)))
    End Sub

    ' frmLibroVtas: the sales book of a month shows each invoice's totals and taxes, an annulled one void.
    <Fact>
    Public Sub LibroDeVentas()
        Factura(770013, 2, #6/10/2077#)
        Factura(770014, 1, #6/11/2077#)
        Uno("devuelve_saldo1", "@mnum", "770014", "@factura", "870014", "@xcodi", 8, "@ma", 3)
        Dim libro = Tabla(Cmd("Libro_Ventas", P("@d", SqlDbType.DateTime, #6/1/2077 10:00:00 AM#), P("@h", SqlDbType.DateTime, #6/30/2077 9:00:00 AM#)))
        Dim f = Filas(libro, "numdoc", 870013).Single()
        Igual({"CLIENTE CD", 4D, 10D, 0.12D}, {f("nombre"), f("totalcif"), f("totalvta"), f("totimp")})
        f = Filas(libro, "numdoc", 870014).Single()
        Igual({"NULA", 0D}, {f("nombre"), f("totalvta")})
    End Sub

    ' frmLibroCompras: the purchase book of a month values each visaed entry from the balances it brought in; its items
    ' by visa number and year (grid columns 3 and 1); an unknown visa has none.
    <Fact>
    Public Sub LibroDeCompras()
        Saldo(770015, 0)
        Uno("INSERT INTO zeta (numint, tipdoc, doc, boddes, monto_operacion, numvis, fechavis) VALUES (770015, 101, 1, 7701, 25, 770015, '2077-07-07')")
        Dim libro = Tabla(Cmd("libro_compra", P("@d", SqlDbType.DateTime, #7/1/2077 10:00:00 AM#), P("@h", SqlDbType.DateTime, #7/31/2077 9:00:00 AM#)))
        Dim f = Filas(libro, "nrovis", 770015).Single()
        Igual({"INGRESO DESDE EL EXTRANJERO", 20D, 25D, 25D}, {f("descrip"), f("ciftotal"), f("Ing_total"), f("compra_tot")})
        Dim det = Function(num As Integer, fecha As Date) Tabla(Cmd("detalle_compra", P("@num", SqlDbType.Int, num), P("@ano", SqlDbType.Int, Year(fecha))))
        Igual(Cod(770015), det(CInt(f(3)), CDate(f(1))).Rows(0)("codigo"))
        Assert.Empty(det(779999, #7/7/2077#).Rows)
    End Sub

    ' frmInformeVentas, frmProductosMaximo, frmListadoMensual and frmVentasAnios: quantity, cost and value sold of a
    ' product out of a warehouse in a period, by month and by year.
    <Fact>
    Public Sub InformesDeVentasPorProducto()
        Factura(770016, 3, #8/15/2077#)
        Dim rango = Function() New Object() {P("@bodega", SqlDbType.Int, 7701), P("@d", SqlDbType.DateTime, #8/1/2077 10:00:00 AM#), P("@h", SqlDbType.DateTime, #8/31/2077 9:00:00 AM#)}
        Dim costo = Filas(Tabla(Cmd("SpCostoVentas", rango())), "codigo", Cod(770016)).Single()
        Igual({3D, 7.5D, 15D}, {costo("cantidad"), costo("CostoVenta"), costo("VentaTotal")})
        Dim max = Tabla(Cmd("SpMaximos", rango().Concat({P("@numero", SqlDbType.Int, "5")}).ToArray()))
        Igual("MARCA CD", Filas(max, "codigo", Cod(770016)).Single()("marca"))
        Igual(3D, Filas(Tabla(Cmd("SpMensual", P("@anio", SqlDbType.Int, "2077"))), "Codigo", Cod(770016)).Single()("8"))
        Dim anio = Filas(Tabla(Cmd("SpVanios")), "codigo", Cod(770016)).Single()
        Igual({2077, 3D}, {anio("anio"), anio("cantidad")})
    End Sub

    ' frmAnalisis (by brand, category and client), frmCategoriasCodigo and frmUtilidadesCategorias: the sales of a period
    ' grouped, and each zeta of a category with its balance and what was sold of it.
    <Fact>
    Public Sub InformesPorMarcaYCategoria()
        Factura(770017, 3, #9/20/2077#)
        Dim rango = Function() New Object() {P("@d", SqlDbType.DateTime, #9/1/2077 10:00:00 AM#), P("@h", SqlDbType.DateTime, #9/30/2077 9:00:00 AM#)}
        Dim analisis = Function(consulta As Integer) Tabla(Cmd("SpVentasMarcas", rango().Concat({P("@consulta", SqlDbType.Int, consulta)}).ToArray())).Rows(0)
        Igual({"MARCA CD", 15D}, {analisis(1)("descrip"), analisis(1)("VentaTotal")})
        Igual("CATEGORIA CD", analisis(2)("descrip"))
        Igual("CLIENTE CD", analisis(3)("descrip"))
        Dim cat = Tabla(Cmd("SpVentasCategoriasCodigo", rango().Concat({P("@bodega", SqlDbType.Int, 7701), P("@categoria", SqlDbType.Int, 7701),
                                                                        P("@codigo", SqlDbType.Char, Cod(770017))}).ToArray())).Rows.Cast(Of DataRow).Single()
        Igual({Zeta(770017), 10D, 3D}, {cat("zeta"), cat("saldofis"), cat("ventacas")})
        Dim uti = Filas(Tabla(Cmd("SpUtilidadCategorias", rango().Concat({P("@bodega", SqlDbType.Int, 7701), P("@categoria", SqlDbType.Int, 7701)}).ToArray())), "zeta", Zeta(770017)).Single()
        Igual({3D, 15D, 7.5D}, {uti("ventacas"), uti("valorVenta"), uti("costoventas")})
    End Sub

    ' frmConsultaNotas: the notes of a period with the invoice each became.
    <Fact>
    Public Sub ConsultaDeNotas()
        Nota(770018, 1)
        Enviar(770018, 870018)
        Dim n = Filas(Tabla(Cmd("SpConsultaNotas", "@d", #3/1/2077 10:00:00 AM#, "@h", #3/31/2077 9:00:00 AM#)), "numint", 770018).Single()
        Igual({870018, "EN FACTURACION", 201, "SALIDA AL RESTO DEL PAIS"}, {n("numdoc"), n("estado"), n("doc"), n("docu")})
    End Sub

    ' frmContabilizacion: the invoices of a period not yet booked give a debit and a credit line of their cost, which
    ' booked as BtoEnviadbs sends them leave the list.
    <Fact>
    Public Sub Contabilizacion()
        Factura(770019, 2, #10/10/2077#)
        Uno("DELETE FROM contabilizacion WHERE numdoc = 870019")
        Uno("INSERT IGNORE INTO ctas_contables (cargadebcre, cuenta, tipcomp) VALUES ('D', '510101', 'VT'), ('C', '110501', 'VT')")
        Dim buscar = Function() Filas(Tabla(Cmd("SpContabilizacion", P("@d", SqlDbType.DateTime, #10/1/2077 10:00:00 AM#), P("@h", SqlDbType.DateTime, #10/31/2077 9:00:00 AM#))), "docu", 870019)
        Dim lineas = buscar()
        Igual({"D", "C"}, lineas.Select(Function(r) r("cCargaDebCre").ToString()))
        For Each dr In lineas
            Uno("Sp_ContabiliazarDBS", "@vTipoCuenta", dr("cTipCompCtble"), "@vNumDocVenta", dr("iNumDocVenta"), "@vCuenta", dr("cEle1_CtaCble"),
                "@vElemento2", dr("cEle2_Sucursal"), "@vElemento3", dr("cEle3_CodMU_DBS"), "@vElemento4", dr("cEle4_Marca"), "@vTipoEntrada", dr("cCargaDebCre"),
                "@vMonto", dr("mciftotal"), "@vMonedaDBS", dr("cCodMonedaDBS"), "@vValor", "0", "@vFechaVenta", dr("iFecha"), "@xnumdoc", dr("docu"))
        Next
        Dim d = Tabla(Cmd("SELECT mMonto, iFecha, cEle4_Marca FROM contabilizacion WHERE numdoc = 870019 AND cCargaDebCre = 'D'")).Rows(0)
        Igual({4D, 20771010, "MARCA CD"}, {d(0), d(1), d(2)})
        Assert.Empty(buscar())
    End Sub

    ' frmInformeProduccion.Btograbar, Btodetalle and BtoAgregar: production report of warehouse 7701, signed by a signer
    ' SpFirmas lists, making 4 of CD77-n-P out of 3 of zeta n.
    Private Shared Function Informe(n As Integer) As String
        Saldo(n, 0)
        For Each t In {"DELETE FROM insumosinforme WHERE idinforme IN (SELECT idinforme FROM informeprod WHERE idbodega = 7701)",
                       "DELETE FROM detinformeprod WHERE idinforme IN (SELECT idinforme FROM informeprod WHERE idbodega = 7701)",
                       "DELETE FROM enviados WHERE tipodoc = 104 AND numint IN (SELECT idinforme FROM informeprod WHERE idbodega = 7701)",
                       "DELETE FROM informeprod WHERE idbodega = 7701", "DELETE FROM saldos WHERE tipdoc = 104 AND bodega = 7701",
                       "DELETE FROM productos WHERE codigo = @p", "DELETE FROM firmas WHERE rutfirma = 7701",
                       "INSERT INTO productos (codigo, descrip, codara, umed, uporset) VALUES (@p, 'PRODUCTO HECHO CD', '85171200', 10, 1)",
                       "INSERT INTO firmas (nombre, rutfirma, digfirma) VALUES ('FIRMA CD', 7701, 'K')"}
            Uno(t, "@p", Cod(n) & "-P")
        Next
        Dim firmas = Tabla(Cmd("SpFirmas"))
        Dim c = Cmd("SpIng_Informe", "@xFecha", #11/2/2077#, "@xorigen", "EXT", "@xidfirma", Filas(firmas, "rutfirma", 7701).Single()("idfirma"), "@xCodmon", 13, "@xbodega", 7701,
                    "@estado", "PENDIENTE", "@tipdoc", 104, "@num", CDbl("0"), "@rutusuario", 76123456, "@digv", "K",
                    New SqlParameter("@id", SqlDbType.Int) With {.Direction = ParameterDirection.Output})
        Assert.Contains("creado", Msg(c))
        Dim id = c.Parameters("@id").Value.ToString()
        Assert.Contains("Item 1 agregado", Msg(Cmd("SpIng_detInforme", "@numint", id, "@idproducto", Cod(n) & "-P", "@cantidad", "4", "@descrip", "")))
        Assert.Contains("agregado", Insumo(id, n, "3"))
        Return id
    End Function

    ' frmInformeProduccion.BtoAgregar: cant of zeta n as an input of item 1 of report id.
    Private Shared Function Insumo(id As String, n As Integer, cant As String) As String
        Return Msg(Cmd("SpIng_Insumos", "@numint", id, "@item", 1, "@cantidad", CDbl(cant), "@codprod", Cod(n), "@cifuni", CDbl("2"), "@inguni", CDbl("2.5"),
                       "@tipdoc", 101, "@zeta", Zeta(n), "@bodega", 7701, "@fecha", #11/2/2077#, "@precio", CDbl("0")))
    End Function

    ' frmInformeProduccion, Buscadatos.BuscaCifItem and ClImprimir (104): a report's header, products and inputs, the
    ' inputs reserved out of their balance; an input beyond the balance or of a zeta without one only gets a message.
    <Fact>
    Public Sub InformeDeProduccion()
        Dim id = Informe(770020)
        Igual(7D, Uno("SELECT saldodoc FROM saldos WHERE zeta = @z", "@z", Zeta(770020)))
        Assert.Contains("saldo insuficiente", Insumo(id, 770020, "8"))
        Assert.Contains("no tiene saldo", Insumo(id, 779999, "1"))
        Igual("PENDIENTE", Tabla(Cmd("SpCabe_Informe", P("numint", SqlDbType.Int, id))).Rows(0)("estado"))
        Igual(4D, Tabla(Cmd("SpDetalleInforme", P("numint", SqlDbType.Int, id))).Rows(0)("cantidad"))
        Igual(6D, Tabla(Cmd("SpDetalleInsumosInforme", P("@numint", SqlDbType.Int, id), P("@item", SqlDbType.Int, 1))).Rows.Cast(Of DataRow).Single()("ciftotal"))
        Igual(7.5D, Buscadatos.BuscaCifItem(id, 1).Rows(0)("itotal"))
        Dim ds As New DataSet
        For Each t In {"cab SpCab_i_informe", "Items SpdetalleInformeProd", "Descriptores SpDescriptor_informe", "Insumos SpDetalleInsumos"}
            Imprimir("Llenar", ds, t.Split(" "c)(0), t.Split(" "c)(1), "@numint", CInt(id))
        Next
        Igual({"7701-A-01", "FIRMA CD"}, {ds.Tables("cab").Rows(0)("Ubicacion"), ds.Tables("cab").Rows(0)("nombre")})
        Igual(6D, ds.Tables("Items").Rows(0)("CifTot"))
        Igual(Zeta(770020), ds.Tables("Insumos").Rows(0)("zeta"))
    End Sub

    ' Buscadatos.BuscaCifItem: a report number that the procedure can't take reaches the caller as the procedure's error,
    ' not as a report without rows.
    <Fact>
    Public Sub BuscaCifItemDaElErrorDelProcedimiento()
        Assert.Throws(Of SqlException)(Sub() Buscadatos.BuscaCifItem("X", 1))
    End Sub

    ' frmConsultaResultados: a production report visaed (act_documento, then Actualizar_InformeProd) enters the
    ' inventory: its inputs leave their balance, its product enters as a zeta of its own at its inputs' CIF.
    <Fact>
    Public Sub InformeVisadoEntraAlInventario()
        Dim id = Informe(770021)
        Enviado(CInt(id), 104)
        Resultado(CInt(id), 104, "TERMINADO")
        Uno("Actualizar_InformeProd", "@numint", CInt(id), "@dolar", 800D)
        Igual(7D, Uno("SELECT saldofis FROM saldos WHERE zeta = @z", "@z", Zeta(770021)))
        Dim s = Tabla(Cmd("SELECT zeta, saldofis, cifuni FROM saldos WHERE codigo = @c", "@c", Cod(770021) & "-P")).Rows(0)
        Igual({"104-77-004242-001", 4D, 1.5D}, {s(0), s(1), s(2)})
        Igual("TERMINADO", Uno("SELECT estado FROM informeprod WHERE idinforme = @i", "@i", id))
        Assert.Contains("ya fue enviado", Msg(Cmd("SpEli_InformeProd", "@idinforme", id)))
    End Sub

    ' frmInformeProduccion (an input's, the item's and the report's deletion): each gives its inputs' reservation back.
    <Fact>
    Public Sub InformeSeEliminaDevolviendoReserva()
        Dim id = Informe(770022)
        Insumo(id, 770022, "2")
        Dim reservado = Function() Uno("SELECT saldodoc FROM saldos WHERE zeta = @z", "@z", Zeta(770022))
        Igual(5D, reservado())
        Dim ins = Tabla(Cmd("SpDetalleInsumosInforme", P("@numint", SqlDbType.Int, id), P("@item", SqlDbType.Int, 1)))
        Assert.Contains("eliminado", Msg(Cmd("SpEli_Insumos", "@idinsumo", ins.Rows(1)("idinsumos"), "@item", 1, "@tipo", 104)))
        Igual(7D, reservado())
        Assert.Contains("eliminado", Msg(Cmd("SpEli_ProductoInforme", "@idinforme", id, "@item", 1, "@tipo", 104)))
        Igual(10D, reservado())
        Assert.Contains("eliminado", Msg(Cmd("SpEli_InformeProd", "@idinforme", id)))
        Assert.Contains("no existe", Msg(Cmd("SpEli_InformeProd", "@idinforme", id)))
    End Sub

    ' A change of location (301) sent and visaed (its exit leaving warehouse 7701), in the typed DataSet
    ' DatoCambioUbicacion: its header with its visa and who signs it, its items, the signer and the company; a note of an
    ' invoice (201) is none.
    <Fact>
    Public Sub CambioDeUbicacion()
        Nota(770023, 2, 301, 7)
        Uno("DELETE FROM firmas WHERE rutfirma = 7702")
        Uno("INSERT INTO firmas (nombre, rutfirma, digfirma) VALUES ('FIRMA CAMBIO', 7702, '1')")
        Dim firma = Uno("SELECT MAX(idfirma) FROM firmas WHERE rutfirma = 7702")
        Uno("UPDATE nota SET idfirma = @f, destino = 'ZFE' WHERE numint = 770023", "@f", firma)
        Enviado(770023, 301)
        Resultado(770023, 301, "VISADO")
        Igual({"VISADO", 4242}, Tabla(Cmd("SELECT estado, nrovis FROM nota WHERE numint = 770023")).Rows(0).ItemArray)
        Igual(7701, Tabla(Cmd("SpBodegasSalida", P("@numdoc", SqlDbType.Int, 770023), P("@tipodoc", SqlDbType.Int, 301))).Rows(0)("bodega"))
        Dim ds As New DatoCambioUbicacion
        Llenar(ds, "Sp_CabCambios", Cmd("Sp_CabCambios", "@numint", 770023))
        Llenar(ds, "Sp_DetCabCambios", Cmd("Sp_DetCabCambios", "@numint", 770023))
        Llenar(ds, "SpFirmas", Cmd("SpFirmas", "@xbusq", firma))
        Llenar(ds, "datos_empresa", Cmd("datos_empresa"))
        Dim cab = ds.Tables("Sp_CabCambios").Rows(0)
        Igual({7702, "ZONA FRANCA DE EXTENSION", "7701-A-01", 301, "4242", "ADU770023"}, {cab("rutfirma"), cab("Nombre"), cab("ubidestino"), cab("tipodoc"), cab("numerovis"), cab("doc")})
        Igual(4D, ds.Tables("Sp_DetCabCambios").Rows(0)("Ciftot"))
        Igual("FIRMA CAMBIO", ds.Tables("SpFirmas").Rows(0)("nombre"))
        Assert.Single(ds.Tables("datos_empresa").Rows)
        Uno("UPDATE nota SET tipdoc = 201 WHERE numint = 770023")
        Assert.Empty(Tabla(Cmd("Sp_CabCambios", "@numint", 770023)).Rows)
    End Sub

    ' frmExportaSalida.Btogenerar: exit 770024 (301) enters its line of 4 into module 7702; exported again it gets the
    ' screen's error message and adds nothing, while exit 770025 of the same zeta adds its 2.
    <Fact>
    Public Sub SalidaSeExportaAlModuloUnaVez()
        Nota(770024, 4, 301, 7)
        Nota(770025, 2, 301, 7)
        Uno("UPDATE detnota SET codigo = @c, zeta = @z, boddes = 7702 WHERE numint IN (770024, 770025)", "@c", Cod(770024), "@z", Zeta(770024))
        Dim avisos As New List(Of String)
        Using frm As New frmExportaSalida
            frm.Show()
            For Each salida In {"770024", "770024", "770025"}
                frm.TxtSalida.Text = salida
                OtherScreensTests.Clic(Sub() DocumentosIngresoTests.Evento(frm.Btogenerar, "Click"),
                                       Sub(d)
                                           avisos.Add(d.Text)
                                           d.Close()
                                       End Sub)
            Next
        End Using
        Igual({"Renvalio-SVE", "Error", "Renvalio-SVE"}, avisos)
        Igual(6D, Uno("SELECT saldofis FROM saldos WHERE zeta = @z AND bodega = 7702", "@z", Zeta(770024)))
    End Sub
End Class
