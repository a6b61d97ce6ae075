Imports System.Data.SqlClient
Imports System.Windows.Forms
Imports Renvalio

' The procedures of db/ behind the master tables, entries and stock, against scripts/services.sh:
' each screen's procedures called as its code calls them (names, parameter names and types), on rows
' made here and removed before and after each test: codes 98xx and 981, numint 9800xx, products
' TAB-*, names PRUEBA AB*.
<Collection("WinForms")>
Public Class DatabaseMaestrosEIngresosTests
    Implements IDisposable

    ''' <summary>
    ''' xUnit builds a new instance of the class for each test, so this runs before every test. The
    ''' connection string is prepared before any database call, and the rows with the test codes are
    ''' removed first. Without that, a run that stopped halfway would leave rows whose fixed codes
    ''' make the next inserts fail.
    ''' </summary>
    Public Sub New()
        Conexion.Preparar()
        Limpiar()
    End Sub

    ''' <summary>
    ''' Runs after each test, so the 98xx and 9800xx rows made here do not stay in the shared
    ''' database for the other classes of the WinForms collection.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        Limpiar()
    End Sub

    ''' <summary>
    ''' One batch removes every kind of row the tests make. Detail rows go before the rows they hang
    ''' from: saldos and movimientos before modulo, the zeta's detail tables before zeta, and
    ''' prod_descriptor before productos. Because it only deletes, it works on an empty database and
    ''' can run twice.
    ''' </summary>
    Private Shared Sub Limpiar()
        Q("Delete From saldos Where bodega Between 9800 And 9899; Delete From movimientos Where bodega Between 9800 And 9899;
           Delete From inventario_mod Where bodega Between 9800 And 9899; Delete From tras_descriptor Where codigo Like '%-000981-%';
           Delete From modulo Where bodega Between 9800 And 9899 Or bodega = 98; Delete From recintos Where codigo = '98';
           Delete From zetadet Where numint Between 980000 And 980099; Delete From zetabultos Where numint Between 980000 And 980099;
           Delete From zetacont Where numint Between 980000 And 980099; Delete From zetaorg Where numint Between 980000 And 980099;
           Delete From zetaadj Where numint Between 980000 And 980099; Delete From enviados Where numint Between 980000 And 980099;
           Delete From zeta Where numint Between 980000 And 980099; Delete From prod_descriptor Where codigo Like 'TAB-%';
           Delete From productos Where codigo Like 'TAB-%'; Delete From proveedores Where codigo Between 9800 And 9899;
           Delete From clientes Where nombres Like 'PRUEBA AB%'; Delete From vendedor Where descrip Like 'PRUEBA AB%';
           Delete From datos_emp Where rut = 99000981; Delete From indicadores Where anio = 1990;
           Delete From contenedores Where idcontenedor = '981'; Delete From tipos_adjuntos Where codigo = '981';
           Delete From tipo_bulto Where codigo = 981; Delete From descriptor Where codigo = 981; Delete From lista_valores Where lista = 'Z9'")
        ' The catalogue tables are cleared by code 981 or by description. Familias is given its
        ' code by the procedure, not by the test (MantenedorDeCadaTabla sends an empty code for
        ' it), so its row can only be found by the PRUEBA AB description.
        For Each t In {"pais", "puertos", "aduanas", "tipo_bulto", "suprafamilia", "familias", "marcas"}
            Q("Delete From " & t & " Where codigo = 981 Or descrip Like 'PRUEBA AB%'")
        Next
    End Sub

    ' Runs a procedure; its parameters are SqlParameter objects, or a name and a value as AddWithValue takes them.
    Private Shared Function Sp(nombre As String, ParamArray a() As Object) As DataTable
        ' The name is the procedure's, and it is run through the same argument rules as Run.
        Return Run(New SqlCommand(nombre) With {.CommandType = CommandType.StoredProcedure}, a)
    End Function

    ''' <summary>
    ''' Runs a text batch. Several statements separated by semicolons go in one call, with the same
    ''' argument rules.
    ''' </summary>
    Private Shared Function Q(sql As String, ParamArray a() As Object) As DataTable
        Return Run(New SqlCommand(sql), a)
    End Function

    ''' <summary>
    ''' Shared by Sp and Q. It opens its own connection for each call, so no test keeps a connection
    ''' between steps.
    ''' </summary>
    Private Shared Function Run(cmd As SqlCommand, a() As Object) As DataTable
        Dim i = 0
        Do While i < a.Length
            ' An argument that is already a SqlParameter takes one slot; any other argument is a
            ' name whose value comes next. For example, ("@n", 980004) adds one parameter, and
            ' ("@mnum", "980002", outputParam) adds two. A name must always be followed by its
            ' value, or a(i + 1) falls outside the array.
            If TypeOf a(i) Is SqlParameter Then cmd.Parameters.Add(a(i)) : i += 1 Else cmd.Parameters.AddWithValue(a(i), a(i + 1)) : i += 2
        Loop
        Dim t As New DataTable
        ' The connection is disposed at the end of the block. It goes back to the pool before Run
        ' returns.
        Using cn = Module1.getConnection()
            cmd.Connection = cn
            ' The reader is closed before Run returns. SqlClient fills output parameters only
            ' then, which is why callers can read num.Value or msg.Value right after Sp.
            Using dr = cmd.ExecuteReader()
                ' Statements with no result set, such as deletes, updates and most writing
                ' procedures, give FieldCount 0. Load is skipped and an empty table comes back
                ' instead of an error.
                If dr.FieldCount > 0 Then t.Load(dr)
            End Using
        End Using
        ' The table is filled and detached from the closed reader, so callers can Select on it
        ' after the connection is gone.
        Return t
    End Function

    ''' <summary>
    ''' Builds a parameter with the type and size the screens declare, for calls whose behaviour
    ''' depends on that typing. The value is set after construction.
    ''' </summary>
    Private Shared Function P(nombre As String, tipo As SqlDbType, valor As Object, Optional tam As Integer = 0) As SqlParameter
        Return New SqlParameter(nombre, tipo, tam) With {.Value = valor}
    End Function

    ' A product as frmCargaCodigos saves a row of its sheet (Excel gives numbers as Double).
    Private Shared Sub Producto(codigo As String, Optional proveedor As Double = 0, Optional familia As Double = 0)
        ' Str gives a positive Double a leading space, so Trim(Str(84713000.0)) sends "84713000"
        ' and Trim(Str(3.0)) sends "3". That is the tariff code productos1 returns later. The code
        ' goes in upper case, so lookups by "TAB-…" find it.
        Sp("grabacod", "@xCodigo", codigo.ToUpper, "@xDescrip", "PRUEBA AB " & codigo, "@xCodfam", familia, "@xFechaing", Date.Now,
           "@xStockmin", 0, "@xUmed", 10.0, "@xUporset", 0.0, "@xCodprov", proveedor, "@xcodara", Trim(Str(84713000.0)),
           "@xsupra", Trim(Str(3.0)), "@xnpart", "", "@xcodproveedor", "X-" & codigo, "@xmodifica", 0, "@xori", 1, "@precio", 12.5,
           "@marca", 0.0, "@modelo", "MOD-" & codigo, "@rdescrip", "INFO " & codigo, "@rcaracteristica", "", "@respecificaciones", "")
    End Sub

    ' A warehouse as FrmBodegas saves it (its boxes' text; the precinct is the combo's value).
    Private Shared Sub Bodega(numero As Integer, Optional tipo As Integer = 1, Optional proc As String = "Ingreso_modulos")
        ' The default procedure adds the warehouse. Passing "modifica_modulo" updates the same
        ' number with the same fields. The number goes as text, as the screen's box gives it.
        Sp(proc, "@xCodubimod", "12", "@xCodubisecmod", "A", "@xCodubimall", "98", "@xBodega", numero.ToString,
           "@xDescrip", "PRUEBA AB BODEGA " & numero, "@ndeposito", "55", "@fdeposito", #1/2/2020#, "@xTipo", tipo, "@xCodigo", "", "@xsubd", "")
    End Sub

    ' Entry declaration numint into warehouse 9802: products TAB-Z1 (10 at FOB 700) and TAB-Z2 (4 at FOB 300) of
    ' supplier 9801, loaded as frmDocumentosIngreso.cargaembarque loads its sheet under clause F.
    Private Shared Sub Declaracion(numint As Integer)
        ' The warehouse is made only when it is missing, because Ingreso_modulos refuses a number
        ' that already exists (BodegaSeIngresaModificaYElimina expects a SqlException on the
        ' second add).
        If Q("Select 1 From modulo Where bodega = 9802").Rows.Count = 0 Then Bodega(9802)
        ' The products must be in the catalogue before their items: Item reads their unit, set,
        ' part number and tariff from productos1.
        Producto("TAB-Z1", 9801) : Producto("TAB-Z2", 9801)
        ' The two lines add up to an FOB of 7000 + 1200? No: the FOB values are 700 and 300, which
        ' add up to 1000. That is the total FobSeguroYFleteDanElCifDeCadaItem expects from
        ' SpCalculoFob.
        Item(numint, "TAB-Z1", 10D, 700D) : Item(numint, "TAB-Z2", 4D, 300D)
    End Sub

    Private Shared Sub Item(numint As Integer, codigo As String, cantidad As Decimal, fob As Decimal)
        ' These are the item fields the sheet gives. CIF goes in as zero because it is computed
        ' later, by SpDatocabecera or by Visar.
        Dim a As New List(Of Object) From {P("@i_Numint", SqlDbType.Int, numint.ToString), P("@i_Tipdoc", SqlDbType.Int, 101),
            P("@xcodusu", SqlDbType.Char, codigo, 16), P("@mcan", SqlDbType.Decimal, cantidad, 15), P("@mfob", SqlDbType.Decimal, fob, 15),
            P("@xtotcif", SqlDbType.Decimal, 0, 15), P("@xcifuni", SqlDbType.Decimal, 0D, 15), P("@xboddes", SqlDbType.Int, 9802),
            P("@xshime", SqlDbType.Char, "", 20), P("@msg", SqlDbType.Char, "", 200)}
        ' This loop runs once for a catalogued product. For an unknown code it adds nothing,
        ' SPdetallezeta gets no unit, set, part number or tariff, and the call raises the
        ' SqlException that DeclaracionDeIngresoGuardaSusItems expects.
        For Each r As DataRow In Sp("productos1", P("xbusq", SqlDbType.Char, codigo, 16)).Rows
            a.AddRange({P("@xumed", SqlDbType.Char, r("desunidad"), 5), P("@mset", SqlDbType.Int, r("uporset")),
                        P("@npart", SqlDbType.Char, r("npart"), 16), P("@i_Codara", SqlDbType.Char, r("codara"), 8)})
        Next
        ' The first item opens the declaration's header (tipdoc 101, PENDIENTE) and each call
        ' numbers its item in order, so TAB-Z1 is item 1 and TAB-Z2 is item 2.
        Sp("SPdetallezeta", a.ToArray())
    End Sub

    ' What SVE's approval leaves: visa 981 of 1990-03-05, items' CIF at 1.07 times FOB.
    Private Shared Sub Visar(numint As Integer)
        ' CIF is set to FOB times 1.07, and the unit CIF is rounded to 4 places. For example,
        ' TAB-Z1 gives 700 × 1.07 = 749 and 749 / 10 = 74.9, and TAB-Z2 gives 321 and 80.25. These
        ' are the values the inventory tests read back.
        Q("Update zeta Set numvis = 981, fechavis = '1990-03-05' Where numint = @n;
           Update zetadet Set ciftot = fobite * 1.07, cifuni = round(fobite * 1.07 / cant, 4) Where numint = @n", "@n", numint)
    End Sub

    ' frmTraspasoinventario: the header and items as Txtnumint_LostFocus reads them, each item into ingreso_zeta_saldos
    ' as Button1 sends it, under the zeta code it builds. Returns those codes.
    Private Shared Function Inventario(numint As Integer) As List(Of String)
        ' Rows(0) throws if buscazeta finds no declaration, so Visar must have run for the visa
        ' number and date read next to exist.
        Dim z = Sp("buscazeta", P("@xbusq", SqlDbType.Int, numint.ToString)).Rows(0)
        Dim numvis As String = z("numvis"), fechavis As Date = z("fechavis"), numeroLegal As String = z("numlegal")
        ' A null rutr2 becomes supplier 2. That is the prove value
        ' ZetaVisadaEntraAInventarioUnaSolaVez finds in saldos.
        Dim mmoneda As String = z("codmon"), mprove = If(IsDBNull(z("rutr2")), 2, z("rutr2")), tipodocumento As Integer = z("tipdoc")
        ' Called before the items, as the screen does. @doc below then takes variables.mdoc as
        ' that call leaves it.
        Call New ClTipoDoc().buscatipodoc(z("origen"))
        Dim zetas As New List(Of String)
        For Each d As DataRow In Sp("busca_detalle_zeta", P("@numint", SqlDbType.Int, numint.ToString)).Rows
            ' The zeta code is the document type, the visa year from its third digit on (the last
            ' two digits of a four-digit year), the visa number padded to 6, and the item padded
            ' to 3. With type 101 and visa 981, item 1 ends in "-000981-001".
            Dim zeta = tipodocumento & "-" & Mid(Year(fechavis), 3, 4) & "-" & numvis.PadLeft(6, "0") & "-" & Format(d("numite"), "000")
            ' A positive units-per-set value appends " n (UN x SET) " (Str adds its own leading
            ' space), and a non-null organismo is appended after a space.
            Dim descrip = RTrim(d("descrip")) & If(d("uporset") > 0, " " & Str(d("uporset")) & " (UN x SET) ", "") &
                          If(IsDBNull(d("organismo")), "", " " & RTrim(d("organismo")))
            ' All three balances (initial, document and physical) start at the item's quantity,
            ' and cost and price at its unit CIF. The dollar is fixed at 850. The procedure
            ' refuses a declaration already entered, so a second run fails on its first item and
            ' adds nothing.
            Sp("ingreso_zeta_saldos", P("@xNroint", SqlDbType.Int, numint.ToString), P("@xNrovis", SqlDbType.Int, numvis),
               P("@xFecha", SqlDbType.DateTime, z("fecha")), P("@xFechavis", SqlDbType.DateTime, fechavis), P("@xTipdoc", SqlDbType.Int, tipodocumento),
               P("@xAno", SqlDbType.Int, Year(fechavis)), P("@xItem", SqlDbType.Int, d("numite")), P("@xSaldoini", SqlDbType.Decimal, d("cant"), 10),
               P("@xSaldodoc", SqlDbType.Decimal, d("cant"), 10), P("@xSaldofis", SqlDbType.Decimal, d("cant"), 10),
               P("@xCifuni", SqlDbType.Decimal, d("cifuni"), 15), P("@xCosto", SqlDbType.Decimal, d("cifuni"), 15), P("@xCifpesos", SqlDbType.Int, 0),
               P("@xCostopes", SqlDbType.Int, 0), P("@xCodigo", SqlDbType.Char, d("codprodint"), 16), P("@xUmed", SqlDbType.Char, d("unimed"), 10),
               P("@xDescrip", SqlDbType.Char, descrip, 200), P("@xBodega", SqlDbType.Int, d("boddes")), P("@xUset", SqlDbType.Int, d("uporset")),
               P("@xCodara", SqlDbType.Char, d("codara"), 8), P("@xdolar", SqlDbType.Decimal, 850D, 10), P("@xzeta", SqlDbType.Char, zeta, 17),
               P("@xmoneda", SqlDbType.Int, mmoneda), P("@prove", SqlDbType.Int, mprove), P("@doc", SqlDbType.Int, variables.mdoc),
               P("@precio", SqlDbType.Decimal, d("cifuni"), 18), P("@paisproc", SqlDbType.Int, d("paisprocedencia")), P("@Totbultos", SqlDbType.Int, 0),
               P("@CantBultos", SqlDbType.Int, 0), P("@PesoBultos", SqlDbType.Decimal, 0), P("@numlegal", SqlDbType.VarChar, numeroLegal, 15))
            ' Codes are collected in busca_detalle_zeta's order, so index 0 is item 1 and index 1
            ' is item 2.
            zetas.Add(zeta)
        Next
        Return zetas
    End Function

    ''' <summary>
    ''' Used where the procedures take the document number as an Int rather than as text.
    ''' </summary>
    Private Shared Function Num(nombre As String, numint As Integer) As SqlParameter
        Return P(nombre, SqlDbType.Int, numint)
    End Function

    <Fact>
    Public Sub AccesoConElUsuarioInicialYLaEmpresa()
        ' frmAccesos and frmCambioEmpresa: the seed user through claves, the company row as the login reads it.
        Dim u = Sp("claves", P("@codigo", SqlDbType.Int, 1)).Rows(0)
        ' The seed user, code 1, has the key "admin". A login with any other key would fail
        ' against this database.
        Assert.Equal("admin", Trim(u("clave")))
        ' Fills the session variables as the login screen does. Later code in the same process
        ' reads them.
        variables.usuario = u("descrip") : variables.nivel = u("nivel") : variables.mvendedor = u("codigo")
        variables.rutAgente = u("rutAgente") : variables.digAgente = u("digAgente") : variables.agente = u("valAgente")
        Assert.Equal(1, variables.mvendedor) : Assert.Equal("admin", u("usuario").ToString.Trim) : Assert.Equal("admin", u("pass").ToString.Trim)
        ' An unknown code gives no rows rather than an error, which is how the login tells a wrong
        ' user apart.
        Assert.Empty(Sp("claves", P("@codigo", SqlDbType.Int, 98999)).Rows)
        ' The reader is disposed before the connection that execQuery used, because Using releases
        ' its resources in reverse order.
        Using cn = Module1.getConnection(), dr = Module1.execQuery("Select * From datos_emp", cn)
            Assert.True(dr.Read())
            variables.rutusuario = dr.Item("rut").ToString.Trim : variables.mfifo = dr.Item("fifo") : variables.impuesto = dr.Item("impley")
            variables.email = dr.Item("descripr") : variables.numcontrato = dr("numcon") : variables.fechacontrato = dr("feccon")
            variables.nom_representante = dr("nom1") : variables.rut_representante = dr("rutr1") : variables.dig_representante = dr("digr1")
            Assert.Equal(76123456, variables.rutusuario)
            Assert.True(variables.mfifo)
            Assert.Equal("EMPRESA USUARIA ZONA FRANCA", dr.Item("nombre").ToString.Trim)
        End Using
    End Sub

    <Fact>
    Public Sub DatosEmpresaSeGuardan()
        ' frmDatosEmpresa: mod_empresa adds the company of that rut, then updates it; its precinct by Buscar_recintos.
        Q("Insert Into recintos (codigo, descrip) Values ('98', 'RECINTO PRUEBA')")
        ' The same rut is saved twice. The first call adds the company and the second updates it,
        ' which is why exactly one row named DOS remains.
        For Each nombre In {"EMPRESA PRUEBA AB", "EMPRESA PRUEBA AB DOS"}
            Sp("mod_empresa", "@xNombre", nombre, "@xrut", "99000981", "@xDigv", "K", "@xRutr1", "12345678", "@xDigr1", "5",
               "@xNom1", "REPRESENTANTE", "@xRutr2", 0, "@xDigr2", "", "@xNom2", "", "@xCodubirec", "98", "@xCodubigal", "12",
               "@xDescripg", "", "@xDescripr", "correo@empresa.cl", "@xDescripm", "", "@xCodubiman", "A", "@xImpley", 19.0, "@xIva", 19.0,
               "@xNumcon", "4455", "@xFeccon", #3/4/2021#, "@xTipgar", "GLOBAL", "@xNumgar", "77", "@xAnogar", "2021", "@xCodact", 0,
               "@xDireccion", "MANZANA A GALPON 12", "@fifo", 0, "@msub", "")
        Next
        Dim e = Q("Select * From datos_emp where rut=@rut", "@rut", 99000981)
        Assert.Equal(1, e.Rows.Count)
        Assert.Equal("EMPRESA PRUEBA AB DOS", e.Rows(0)("nombre"))
        Assert.Equal(#3/4/2021#, CDate(e.Rows(0)("feccon")))
        Assert.False(CBool(e.Rows(0)("fifo")))
        Assert.Equal("GLOBAL", e.Rows(0)("tipgar").ToString.Trim)
        Assert.Equal("98", e.Rows(0)("codubirec"))
        ' Buscar_recintos finds the precinct through the code stored in codubirec, so the
        ' company's precinct and its description come from two tables.
        Assert.Equal("RECINTO PRUEBA", Sp("Buscar_recintos", P("@codigo", SqlDbType.Char, "98", 4)).Rows(0)("descrip").ToString.Trim)
        Assert.Equal(1, Sp("datos_empresa", "@empresa", 99000981).Rows.Count)
    End Sub

    <Fact>
    Public Sub UsuarioSeCreaSeModificaYEntra()
        ' frmUsuarios: code 0 adds a user, its code updates it; the grid reads vendedores by column index.
        Dim grabar = Sub(codigo As String, clave As String) Sp("ing_vendedor", "@xcodigo", codigo, "@descrip", "PRUEBA AB USUARIO",
                         "@comision", 0, "@nivel", 2D, "@clave", clave, "@userSve", "usve", "@PassSve", "psve")
        ' Code "0" tells ing_vendedor to add. Any other code updates the user with that code.
        grabar("0", "uno")
        ' Single fails if the save made no row or made duplicates. The grid reads columns by
        ' position: 3 is the level, 4 the key, 6 and 7 the SVE user and password.
        Dim fila = Sp("vendedores").Select("descrip = 'PRUEBA AB USUARIO'").Single()
        Assert.Equal("uno", fila(4)) : Assert.Equal(2, CInt(fila(3))) : Assert.Equal("usve", fila(6)) : Assert.Equal("psve", fila(7))
        ' The new code is passed back as text, so this save updates the user. The single row at
        ' 503 shows that no second one was added.
        grabar(fila(0).ToString, "dos")
        Assert.Single(Sp("vendedores").Select("descrip = 'PRUEBA AB USUARIO'"))
        Assert.Equal("dos", Sp("claves", P("@codigo", SqlDbType.Int, fila(0))).Rows(0)("clave"))
    End Sub

    <Fact>
    Public Sub BodegaSeIngresaModificaYElimina()
        ' FrmBodegas: the grid reads modulos by column index (ndeposito and fdeposito after the designer's eight).
        Dim existe = Function() Q("Select 1  From modulo where bodega = @bodega", "@bodega", "9801").Rows.Count > 0
        Assert.False(existe())
        Bodega(9801)
        Assert.True(existe())
        ' @xbusq selects the warehouse type. The new type-1 warehouse appears in list 1 and not in
        ' list 2, which is checked at 517.
        Dim fila = Sp("modulos", P("@xbusq", SqlDbType.Int, 1)).Select("bodega = 9801").Single()
        Assert.Equal("98", fila(2)) : Assert.Equal("A", fila(3)) : Assert.Equal("12", fila(4)) : Assert.Equal(1, fila(5))
        Assert.Equal(55, CInt(fila(8))) : Assert.Equal(#1/2/2020#, CDate(fila(9)))
        Assert.Empty(Sp("modulos", P("@xbusq", SqlDbType.Int, 2)).Select("bodega = 9801"))
        ' Adding an existing number raises a SqlException, not a silent duplicate.
        Assert.Throws(Of SqlException)(Sub() Bodega(9801))
        ' The update changes the type to 2, moving the warehouse into list 2.
        Bodega(9801, 2, "modifica_modulo")
        Assert.Single(Sp("modulos", P("@xbusq", SqlDbType.Int, 2)).Select("bodega = 9801"))
        Sp("elimina_modulo", "@xbod", "9801")
        Assert.False(existe())
    End Sub

    <Fact>
    Public Sub ClienteSeIngresaBuscaYElimina()
        ' frmManClientes: code 0 adds a client and gives its code back in @num; Busca_cli loads it; eliminar_cli.
        Dim num As SqlParameter = Nothing
        Dim grabar = Sub(cod As String, nombre As String)
                         ' A new output parameter is made for each save, because a SqlParameter
                         ' already added to one command's collection cannot be added to another.
                         ' The variable outside the lambda keeps the last one so the caller can
                         ' read its value.
                         num = New SqlParameter("@num", SqlDbType.Int) With {.Direction = ParameterDirection.Output, .Size = 9}
                         Sp("ing_clientes", "@xnombres", nombre, "@xrut", "11222333", "@xdig", "4", "@xpasaporte", "0", "@xrecinto", "03",
                            "@tipocliente", 1, "@aduana", 0, "@avanzada", 0, "@via", 0, "@xmanzana", "B", "@xgalpon", "7",
                            "@xdireccion", "CALLE UNO", "@mark", "MK", "@pais", 997, "@xcodigo", cod, "@numero", "45",
                            "@comuna", 1, "@tipocomprador", 2, num)
                     End Sub
        ' Code "0" adds the client, and @num returns the code it was given. The value is read only
        ' after Run has closed its reader.
        grabar("0", "PRUEBA AB CLIENTE")
        Dim codigo = num.Value.ToString()
        ' Saving with that code updates the same client. The search then finds the second name.
        grabar(codigo, "PRUEBA AB CLIENTE DOS")
        Dim buscar = Function() Sp("Busca_cli", P("@xbus", SqlDbType.Int, codigo))
        Dim c = buscar().Rows(0)
        Assert.Equal("PRUEBA AB CLIENTE DOS", c("nombres")) : Assert.Equal(11222333, c("rut")) : Assert.Equal("03", c("recinto"))
        Assert.Equal(997, c("pais")) : Assert.Equal("45", c("numero")) : Assert.Equal(2, c("sub")) : Assert.Equal("MK", c("marketunit"))
        ' Deleting by code leaves Busca_cli with no rows, which is checked at 544.
        Sp("eliminar_cli", P("@xcod", SqlDbType.Int, codigo))
        Assert.Empty(buscar().Rows)
    End Sub

    <Fact>
    Public Sub ProveedorSeAgregaModificaYElimina()
        ' frmProve: its country combo gives and shows the country's name; agrepro3 adds, Buspro loads the supplier
        ' when Txtcodigo is left, modpro1 updates, eliminapro deletes.
        Using f As New frmProve
            f.Show()
            For Each nombre In {"PRUEBA AB PROVEEDOR", "PRUEBA AB PROVEEDOR DOS"}
                ' The Validating handlers of the code box load the supplier. In the first pass
                ' nothing is found, so Btograbar adds; in the second pass the supplier is found,
                ' so it updates.
                f.Txtcodigo.Text = "9801" : Validar(f.Txtcodigo)
                f.Txtnombre.Text = nombre : f.Txtdireccion.Text = "AV. UNO 100" : f.Cbopais.SelectedValue = "CHILE"
                ' The message box shown after saving is closed by the handler, so the click
                ' returns.
                OtherScreensTests.Clic(AddressOf f.Btograbar.PerformClick, Sub(m) m.Close())
            Next
            f.Txtcodigo.Text = "9801" : Validar(f.Txtcodigo)
            ' The country is saved and shown by name, so the combo's text after reloading equals
            ' the value set before saving.
            Assert.Equal("PRUEBA AB PROVEEDOR DOS", f.Txtnombre.Text) : Assert.Equal("CHILE", f.Cbopais.Text)
        End Using
        Dim buscar = Function() Sp("Buspro", P("@mcod", SqlDbType.Int, "9801"))
        Assert.Equal("CHILE", buscar().Rows(0)("pais"))
        Sp("eliminapro", P("@mcod", SqlDbType.Int, "9801"))
        Assert.Empty(buscar().Rows)
    End Sub

    <Fact>
    Public Sub ProveedorNuevoTrasEliminarOtroSeAgrega()
        ' frmProve: a supplier loaded and deleted, then a new code typed and saved, adds that supplier.
        Using f As New frmProve
            f.Show()
            Dim grabar = Sub(codigo As String)
                             f.Txtcodigo.Text = codigo : Validar(f.Txtcodigo)
                             f.Txtnombre.Text = "PRUEBA AB PROVEEDOR " & codigo : f.Txtdireccion.Text = "AV. UNO 100" : f.Cbopais.SelectedValue = "CHILE"
                             OtherScreensTests.Clic(AddressOf f.Btograbar.PerformClick, Sub(m) m.Close())
                         End Sub
            grabar("9801")
            f.Txtcodigo.Text = "9801" : Validar(f.Txtcodigo)
            ' The confirmation is answered with OK, so the delete goes ahead.
            OtherScreensTests.Clic(AddressOf f.Btoeliminar.PerformClick, Sub(m) m.DialogResult = DialogResult.OK)
            ' This save follows a delete on the same form. Supplier 9802 being found and 9801 not
            ' shows that the form adds the new code rather than acting on the deleted supplier.
            grabar("9802")
        End Using
        Assert.Empty(Sp("Buspro", P("@mcod", SqlDbType.Int, "9801")).Rows)
        Assert.Equal("PRUEBA AB PROVEEDOR 9802", Sp("Buspro", P("@mcod", SqlDbType.Int, "9802")).Rows(0)("descrip"))
    End Sub

    Private Shared Sub Validar(c As Control)
        ' The protected OnValidating is called by reflection to raise the control's Validating
        ' handlers without moving focus between controls.
        GetType(Control).GetMethod("OnValidating", System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Instance) _
            .Invoke(c, {New System.ComponentModel.CancelEventArgs})
    End Sub

    <Fact>
    Public Sub ClienteSeBuscaPorSuRut()
        ' frmManClientes' search (frmBuscarPartnumber) by Código filters cliente's rut as text.
        Q("Insert Into clientes (nombres, rut, direccion) Values ('PRUEBA AB BUSCADO', 98198198, 'CALLE UNO')")
        Using f As New frmManClientes
            f.Show()
            OtherScreensTests.Clic(AddressOf f.Btobuscar.PerformClick,
                 Sub(b)
                     Dim s = CType(b, frmBuscarPartnumber)
                     ' "981981" is only part of the rut 98198198. The search matches it because
                     ' the rut is filtered as text. Double-clicking row 0 then takes the first
                     ' match.
                     s.Rbcodigo.Checked = True : s.Txtbuscar.Text = "981981"
                     OtherScreensTests.DobleClic(s.Dgvproveedores, 0)
                 End Sub)
            ' The code box must hold the code of the client with that rut, read back from the
            ' table rather than assumed.
            Assert.Equal(Q("Select codigo From clientes Where rut = 98198198").Rows(0)(0).ToString, f.txtcodcliente.Text)
        End Using
    End Sub

    <Fact>
    Public Sub IndicadoresDelMesSeGuardanYCorrigen()
        ' frmIncadores: id 0 stores the month, the grid's id (column 0) corrects it; the documents read SpDatosIndicadores.
        Dim grabar = Sub(id As Integer, utm As String, dolar As String) Sp("SpIndicadores", "@id", id, "@fecha", #7/15/1990#,
                         "@Valor_utm", utm, "@Valor_dolar", dolar)
        ' Id 0 adds the month's row. The values go as text, as the screen's boxes give them.
        grabar(0, "61234.5", "850.25")
        ' The year and month come from the date passed. Columns 3 and 4 hold UTM and dollar, and
        ' column 0 holds the id used to correct the row.
        Dim fila = Sp("SpbuscaIndicadores").Select("anio = 1990 And mes = 7").Single()
        Assert.Equal(61234.5D, CDec(fila(3))) : Assert.Equal(850.25D, CDec(fila(4)))
        ' Passing the row's id updates that month instead of adding a second row.
        ' SpDatosIndicadores then finds one row with the new values.
        grabar(fila(0), "61300", "851")
        Dim m = Sp("SpDatosIndicadores", P("@mes", SqlDbType.Int, 7), P("@anio", SqlDbType.Int, 1990)).Rows
        Assert.Equal(1, m.Count)
        Assert.Equal(61300D, CDec(m(0)("UTM"))) : Assert.Equal(851D, CDec(m(0)("daduana")))
    End Sub

    <Fact>
    Public Sub IndicadoresConDolarDeMilSeGuardan()
        ' frmIncadores: a dollar of 1000 or more, grouped when its box is left, is stored as its number.
        Using f As New frmIncadores
            f.Show()
            f.Dfecha.Value = #7/15/1990# : f.Txtvalor_utm.Text = "61234" : f.Txtvalor_dolar.Text = "1234.5"
            ' LostFocus formats the dollar in the box. The save must still store 1234.5, not the
            ' formatted text.
            DocumentosIngresoTests.Evento(f.Txtvalor_dolar, "LostFocus")
            OtherScreensTests.Clic(AddressOf f.BtograbaItem.PerformClick, Sub(m) m.Close())
        End Using
        Assert.Equal(1234.5D, CDec(Sp("SpbuscaIndicadores").Select("anio = 1990 And mes = 7").Single()(4)))
    End Sub

    <Fact>
    Public Sub MantenedorDeCadaTabla()
        ' frmMantenedor as each menu item opens it (mtabla, procedimiento): add, find by the typed code, modify, delete.
        For Each par In {"pais paises", "puertos puerto", "aduanas adunas", "tipo_bulto tiposbultos", "SupraFamilia SpSupraFamilias",
                         "Familias fami", "marcas marca"}
            ' Each pair names the table and the list procedure its grid reads, for example "pais
            ' paises". The description is made from the table name so each row is unique.
            Dim tabla = par.Split(" "c)(0), nombre = "PRUEBA AB " & tabla.ToUpper
            ' For Familias the empty code pads to "000". The code the row actually has is read
            ' back from the list by description.
            Sp("mantenedor", "@xcodigo", If(tabla = "Familias", "", "981").PadLeft(3, "0"c), "@desc", nombre, "@tabla", tabla)
            Dim codigo = Sp(par.Split(" "c)(1)).Select("descrip = '" & nombre & "'").Single()("codigo").ToString
            ' The table name is put into the text because a parameter cannot name a table. Val
            ' turns the code read as text into a number for the comparison.
            Dim buscar = Function() Q("Select * From " + tabla + " where codigo = @codigo", "@codigo", Val(codigo))
            Assert.Equal(nombre, buscar().Rows(0)("descrip"))
            Sp("modifca_mantenedor", "@xcodigo", codigo, "@desc", "PRUEBA AB OTRO", "@tabla", tabla)
            Assert.Equal("PRUEBA AB OTRO", buscar().Rows(0)("descrip"))
            ' A family used by a product cannot be deleted. Once the product is removed, the
            ' delete at 650 succeeds.
            If tabla = "Familias" Then
                Producto("TAB-FAM", 0, Val(codigo))
                Assert.Throws(Of SqlException)(Sub() Sp("elimina_mantenedor", "@xcodigo", codigo, "@tabla", tabla))
                Q("Delete From productos Where codigo = 'TAB-FAM'")
            End If
            Sp("elimina_mantenedor", "@xcodigo", codigo, "@tabla", tabla)
            Assert.Empty(buscar().Rows)
        Next
    End Sub

    <Fact>
    Public Sub ProductoConSusDescriptores()
        ' frmCargaCodigos: the product, then agrecurdes for each descriptor that SpDescriptores gives its tariff code;
        ' read by productos1, busca_descriptor (frmDocumentosIngreso) and lista_productos (frmBuscar_productos);
        ' moddescriptor sets a value; agregarDes of a descriptor the product has is refused.
        Producto("TAB-P1")
        ' For each descriptor that SpDescriptores gives for this tariff and type M, a row is added
        ' to the product.
        For Each d As DataRow In Sp("SpDescriptores", P("@arancel", SqlDbType.VarChar, "84713000", 8), P("@tipo", SqlDbType.Char, "M", 1)).Rows
            ' Only descriptors 1, 2 and 23 get a value. The others are added without @valor.
            Dim a As New List(Of Object) From {"@mcod", "TAB-P1", "@descriptor", d("codigo"), "@maran", "84713000", "@npart", ""}
            Select Case d("codigo")
                Case 1 : a.AddRange({"@valor", "PRUEBA AB TAB-P1"})
                Case 2 : a.AddRange({"@valor", "MOD-TAB-P1"})
                Case 23 : a.AddRange({"@valor", "TAB-P1"})
            End Select
            Sp("agrecurdes", a.ToArray())
        Next
        Dim pr = Sp("productos1", P("xbusq", SqlDbType.Char, "TAB-P1", 16)).Rows(0)
        Assert.Equal("U", pr("desunidad")) : Assert.Equal("84713000", pr("codara")) : Assert.Equal("MOD-TAB-P1", pr("codmod"))
        Assert.Equal(3, pr("mark")) : Assert.Equal("INFO TAB-P1", pr("rdescripcion"))
        Dim des = Function() Sp("busca_descriptor", P("@xbu", SqlDbType.Char, "TAB-P1"))
        ' The product's descriptors must number exactly as many as the type-M descriptors, so none
        ' is skipped or doubled.
        Assert.Equal(Sp("SpTipodescriptores").Select("tipo = 'M'").Length, des().Rows.Count)
        Assert.Equal("MOD-TAB-P1", des().Select("descriptor = 2").Single()("descrip"))
        Sp("moddescriptor", P("@mcod", SqlDbType.Char, "TAB-P1", 16), P("@mdes", SqlDbType.Char, "OTRO MODELO", 100),
           P("@mdescrip", SqlDbType.Int, 2), P("@npart", SqlDbType.Char, "", 16))
        ' Char columns come back padded, hence the Trim before comparing.
        Assert.Equal("OTRO MODELO", des().Select("descriptor = 2").Single()("descrip").ToString.Trim)
        ' Adding descriptor 2 again raises a SqlException because the product already has it.
        Assert.Throws(Of SqlException)(Sub() Sp("agrecurdes", P("@mcod", SqlDbType.Char, "TAB-P1", 16), P("@descriptor", SqlDbType.Int, 2),
            P("@maran", SqlDbType.Char, "84713000", 8), P("@npart", SqlDbType.Char, "TAB-P1", 16), P("@valor", SqlDbType.VarChar, "", 50)))
        Assert.Equal("PRUEBA AB TAB-P1", Sp("lista_productos").Select("codigo = 'TAB-P1'").Single()("descripcion"))
    End Sub

    <Fact>
    Public Sub ListasQueEnlazanLasPantallas()
        ' The combos of frmDcSalidaModulo, frmFacturas, frmManClientes and frmConsultaSaldos: each list has the value and
        ' display columns they bind; the rows that the code names by number are there (currency 13, units 10/11/33, EXT).
        For Each l In {"forma_pagos codigo descrip", "avan codigo descrip", "adunas codigo descrip", "origen sigla Nombre",
                       "moneda codigo descrip", "region idregion Nombre", "paises codigo descrip", "zonas_francas idzonafranca nombre",
                       "zonas_extension idzonaextension nombre", "via_transportes codigo descrip", "SpComunas codigo descrip",
                       "SpTiposClientes IdtipoCliente TipoCliente", "recintos codigo descrip", "unidades codigo descrip",
                       "SpOrimercaderia codigo descrip", "tiposbultos codigo descrip"}
            ' Each entry is "procedure value-column display-column". The entry itself is passed as
            ' the assertion message, so a failure names the list.
            Dim c = l.Split(" "c), t = Sp(c(0))
            Assert.True(t.Columns.Contains(c(1)) AndAlso t.Columns.Contains(c(2)), l)
        Next
        Assert.Single(Sp("moneda").Select("codigo = 13"))
        Assert.Equal(3, Sp("unidades").Select("codigo In (10, 11, 33)").Length)
        Assert.Single(Sp("origen").Select("sigla = 'EXT'"))
    End Sub

    <Fact>
    Public Sub DeclaracionDeIngresoGuardaSusItems()
        ' frmDocumentosIngreso.cargaembarque: SPdetallezeta opens the declaration and numbers its items, as
        ' busca_detalle_zeta and buscazeta give them back; a product not in the catalogue is refused.
        Declaracion(980001)
        Dim d = Sp("busca_detalle_zeta", Num("@numint", 980001)).Rows
        ' Both items are there. d(1) is TAB-Z2, numbered 2, with the unit "U" and the tariff taken
        ' from the catalogue.
        Assert.Equal(2, d.Count)
        Assert.Equal("TAB-Z2", d(1)("codprodint")) : Assert.Equal(2, CInt(d(1)("numite"))) : Assert.Equal(4D, CDec(d(1)("cant")))
        Assert.Equal(300D, CDec(d(1)("fobite"))) : Assert.Equal("U", d(1)("unimed")) : Assert.Equal("84713000", d(1)("codara"))
        ' The refused item leaves the declaration as it was: the count at 713 is still 2.
        Assert.Throws(Of SqlException)(Sub() Item(980001, "TAB-NO-EXISTE", 1D, 1D))
        Dim z = Sp("buscazeta", Num("@xbusq", 980001)).Rows(0)
        Assert.Equal(101, CInt(z("tipdoc"))) : Assert.Equal("PENDIENTE", z("estado")) : Assert.Equal("9802", z("bod"))
        Assert.Equal(2, Sp("busca_detalle_zeta", Num("@numint", 980001)).Rows.Count)
    End Sub

    <Fact>
    Public Sub DeclaracionSeImprime()
        ' frmImprimir_DocIngreso: its search (tiposal 101) picks a visaed declaration, ClImprimir fills DocuentoIngreso's
        ' cabecera from buscazeta: the guarantee type's letter, the warehouse's number (over the typed DataSet's 2) and its
        ' galpon whole, and a glosa over its 40.
        Q("Insert Ignore Into indicadores (anio, mes, UTM, daduana) Values (@a, @m, 65000, 900)", "@a", Now.Year, "@m", Now.Month)
        ' Warehouse 9898 has a four-digit number and a seven-character galpon. The glosa is 'GLOSA
        ' ' repeated 9 times, 54 characters. Each of these is longer than the typed DataSet's
        ' columns, and the report must keep them whole. The VISADO row in enviados lets the search
        ' list the declaration.
        Q("Insert Into modulo (bodega, descrip, codubimall, codubisecm, codubimod) Values (9898, 'PRUEBA AB BODEGA 9898', '03', 'MZ', '1234567');
           Insert Into zeta (numint, fecha, rutusu, boddes, glosa) Values (980050, NOW(), 76123456, 9898, REPEAT('GLOSA ', 9));
           Insert Into enviados (numint, tipodoc, estado) Values (980050, 101, 'VISADO')")
        ' The row is taken inside the preview's handler while the form is open, and checked after
        ' it closes.
        Dim c As DataRow = Nothing
        Using f As New frmImprimir_DocIngreso
            f.Show()
            OtherScreensTests.Clic(AddressOf f.Button3.PerformClick,
                 Sub(b)
                     Dim g = CType(b, frmBuscaImpresion).Dataprueba
                     ' The row of 980050 is found by number, so other visaed declarations in the
                     ' list do not matter.
                     OtherScreensTests.DobleClic(g, OtherScreensTests.Fila(g, "numint", 980050))
                 End Sub)
            OtherScreensTests.Clic(AddressOf f.Btoimprimir.PerformClick,
                 Sub(v)
                     c = CType(v, frmImprimirVista).ReportVista.ReportSource.Data.Tables("cabecera").Rows(0)
                     v.Close()
                 End Sub)
        End Using
        Assert.Equal("G", c("tipogaran")) : Assert.Equal("9898", c("bod")) : Assert.Equal(54, c("glosa").ToString.Length) : Assert.Equal("MZ", c("codubisecm")) : Assert.Equal("1234567", c("codubimod"))
    End Sub

    <Fact>
    Public Sub DeclaracionSinNumeroNoSeImprime()
        ' frmImprimir_DocIngreso: with the number box cleared, printing only says so.
        Q("Insert Ignore Into indicadores (anio, mes, UTM, daduana) Values (@a, @m, 65000, 900)", "@a", Now.Year, "@m", Now.Month)
        Dim avisos As New List(Of String)
        Using f As New frmImprimir_DocIngreso
            f.Show()
            f.Txtfactura.Text = ""
            OtherScreensTests.Clic(AddressOf f.Btoimprimir.PerformClick,
                 Sub(d)
                     ' The caption is recorded. The single "Sistema" entry shows that one message
                     ' appeared and no preview was opened.
                     avisos.Add(d.Text)
                     d.Close()
                 End Sub)
        End Using
        Assert.Equal({"Sistema"}, avisos)
    End Sub

    <Fact>
    Public Sub FobSeguroYFleteDanElCifDeCadaItem()
        ' frmDocumentosIngreso.calcular under clause F: SpCalculoFob's total, freight 5% and insurance 2% of it, the
        ' factor CIF/FOB stored by SpDatocabecera and spread over the items; an unknown document is refused.
        Declaracion(980002)
        ' The total comes from the procedure's result row; the output @fob is only declared.
        ' TAB-Z1 and TAB-Z2 give 700 + 300 = 1000.
        Dim total As Decimal = Sp("SpCalculoFob", "@mnum", "980002", "@cla", "2", "@xajustar", 0D,
                                  New SqlParameter("@fob", 0D) With {.Direction = ParameterDirection.Output}).Rows(0)("fob")
        ' Freight and insurance are computed in Double and rounded to 2 places. With a total of
        ' 1000 they are 50 and 20.
        Dim flete As Decimal = Math.Round(Convert.ToDouble(total) * 0.05, 2), seguro As Decimal = Math.Round(Convert.ToDouble(total) * 0.02, 2)
        ' The CIF is 1000 + 20 + 50 = 1070, and the factor is 1070 / 1000 = 1.07, kept to 18
        ' places.
        Dim mcif = Math.Round((total + seguro) + flete, 2), factor = Math.Round(mcif / total, 18)
        Dim cabecera = Sub(n As String) Sp("SpDatocabecera", "@mnum", n, "@tfob", total, "@mseguro", seguro, "@mflete", flete,
                                           "@mtocif", mcif, "@factor", factor, "@clausula", "F")
        cabecera("980002")
        Assert.Equal(1000D, total)
        Dim z = Sp("buscazeta", Num("@xbusq", 980002)).Rows(0)
        ' The header keeps the CIF of 1070, the freight of 50 and the clause F.
        Assert.Equal(1070D, CDec(z("valcifus"))) : Assert.Equal(50D, CDec(z("valfle"))) : Assert.Equal("F", z("tipcla"))
        Dim d = Sp("busca_detalle_zeta", Num("@numint", 980002)).Rows
        ' Spreading the factor gives 700 × 1.07 = 749 and 300 × 1.07 = 321, and a unit CIF of 321
        ' / 4 = 80.25.
        Assert.Equal(749D, CDec(d(0)("ciftot"))) : Assert.Equal(321D, CDec(d(1)("ciftot"))) : Assert.Equal(80.25D, CDec(d(1)("cifuni")))
        ' An unknown number raises a SqlException instead of storing a header without a
        ' declaration.
        Assert.Throws(Of SqlException)(Sub() cabecera("980099"))
    End Sub

    <Fact>
    Public Sub ItemSeCorrigeYLaDiferenciaSeAjusta()
        ' frmDocumentosIngreso: an edited item through modifica_item (FOB as Int), then Button7's SpAjustarZeta puts the
        ' difference on the item of largest CIF; a document without items is refused.
        Declaracion(980003)
        ' Item 2 gets FOB 310 as an Int and CIF 333.5. Item 1 keeps CIF 0 because no header
        ' calculation ran.
        Sp("modifica_item", P("@xnum", SqlDbType.Int, "980003"), P("@xitem", SqlDbType.Int, 2), P("@fob", SqlDbType.Int, 310D),
           P("@xcif", SqlDbType.Decimal, 333.5D), P("@mcifuni", SqlDbType.Decimal, Math.Round(333.5D / 4D, 4)))
        ' CDbl gives a Double, which is sent as a Decimal parameter of size 10.
        Dim ajustar = Sub(n As String) Sp("SpAjustarZeta", P("@numint", SqlDbType.Int, Val(n)), P("@ajustar", SqlDbType.Decimal, CDbl("0.5"), 10))
        ajustar("980003")
        Dim d = Sp("busca_detalle_zeta", Num("@numint", 980003)).Rows
        ' The 0.5 goes to item 2, whose 333.5 is the largest CIF against item 1's 0. Its total
        ' becomes 334, and its unit CIF is recomputed as 334 / 4 = 83.5.
        Assert.Equal(310D, CDec(d(1)("fobite"))) : Assert.Equal(334D, CDec(d(1)("ciftot"))) : Assert.Equal(83.5D, CDec(d(1)("cifuni")))
        Assert.Equal(0D, CDec(d(0)("ciftot")))
        ' A document with no items raises a SqlException.
        Assert.Throws(Of SqlException)(Sub() ajustar("980098"))
    End Sub

    <Fact>
    Public Sub BultosContenedoresAutorizacionesYAdjuntosParaElXml()
        ' Rows as frmDocumentosIngreso saves them, read back as CrearDocumentoXML.CrearXML(101) reads them, and the
        ' packages as Module1.buscarBultos sums them (SpCantidadBultos).
        Declaracion(980004)
        ' The two package rows, 3 packages at 45.5 and 2 at 4.5, are what buscarBultos should sum
        ' to 5 and 50 at 820.
        Q("Insert Into tipo_bulto (codigo, descrip) Values (981, 'CAJA'); Insert Into contenedores (idcontenedor, numbre) Values ('981', 'CONT 40');
           Insert Into tipos_adjuntos (codigo, descrip) Values ('981', 'FACTURA');
           Insert Into zetabultos (numint, idbultos, cantidad, peso, descrip) Values (@n, 981, 3, 45.5, 'CAJAS'), (@n, 981, 2, 4.5, 'CAJAS');
           Insert Into zetacont (numint, idcontenedor, nrocont) Values (@n, '981', 'ABCU1234567');
           Insert Into zetaorg (numint, item, codigo, descrip, tipo, numero, fecha, declara, glosa) Values (@n, 1, 'SAG', 'SAG', 'C', 55, '1990-02-01', 'S', '');
           Insert Into zetaadj (numint, codigo, nrodoc, fecha, emisor, rut, dig, aduana) Values (@n, '981', 'F-77', '1990-01-20', 'EMISOR', 7654321, 'K', 3)",
          "@n", 980004)
        ' Descriptor 1 of TAB-Z1 is set to NOTEBOOK before the declaration's descriptors are read,
        ' so descriptor_zeta is shown to take it from the product.
        Sp("moddescriptor", P("@mcod", SqlDbType.Char, "TAB-Z1", 16), P("@mdes", SqlDbType.Char, "NOTEBOOK", 100),
           P("@mdescrip", SqlDbType.Int, 1), P("@npart", SqlDbType.Char, "", 16))
        Dim adj = Sp("adjuntos", Num("@num", 980004)).Rows(0)
        Assert.Equal("981", adj("codigo")) : Assert.Equal("F-77", adj("nrodoc")) : Assert.Equal(#1/20/1990#, CDate(adj("fecha"))) : Assert.Equal(7654321, adj("rut"))
        ' Ordering by id gives the first row inserted, the one with 3 packages.
        Dim bul = Q("Select * From zetabultos Where numint = @numint order by id", Num("@numint", 980004)).Rows
        Assert.Equal("3", CStr(bul(0)("cantidad"))) : Assert.Equal(45.5D, CDec(bul(0)("peso")))
        Dim cont = Sp("detallecont", Num("@numint", 980004)).Rows(0)
        Assert.Equal("ABCU1234567", cont("nrocont").ToString.Trim) : Assert.Equal("981", CStr(cont("idcontenedor")))
        Dim org = Sp("detalleorg", Num("@numint", 980004)).Select("Item = 1").Single()
        Assert.Equal(#2/1/1990#, CDate(org("fecha"))) : Assert.Equal("S", CStr(org("declara"))) : Assert.Equal("55", CStr(org("numero")))
        Dim des = Sp("descriptor_zeta", Num("@numint", 980004)).Select("item = 1")
        Assert.Equal("NOTEBOOK", des.Single(Function(r) Val(r("descriptor")) = 1)("descrip").ToString.Trim)
        ' The authorisation's organismo appears on item 1 of busca_detalle_zeta. Inventario
        ' appends it to the stock description.
        Assert.Equal("SAG", Sp("busca_detalle_zeta", Num("@numint", 980004)).Rows(0)("organismo"))
        ' buscarBultos returns nothing. It leaves its results in Module1's fields, which are read
        ' next.
        Module1.buscarBultos(980004, 101)
        Assert.Equal(981, Module1.idbultos) : Assert.Equal(5D, Module1.cantidaBultos) : Assert.Equal(50D, Module1.pesoBultos)
    End Sub

    <Fact>
    Public Sub ZetaVisadaEntraAInventarioUnaSolaVez()
        ' frmTraspasoinventario: each item of the visaed declaration enters its warehouse under its zeta code; a second
        ' time is refused ("Error al Ingresar Documento: Documento ya ha sido ingresado a Inventario").
        Declaracion(980005) : Visar(980005)
        Dim zetas = Inventario(980005)
        ' The document's two items give two codes, ending in -001 and -002, in item order.
        Assert.Equal({"101-90-000981-001", "101-90-000981-002"}, zetas)
        Dim s = Q("Select * From saldos Where zeta = @z", "@z", zetas(0)).Rows
        Assert.Equal(1, s.Count)
        Assert.Equal(9802, s(0)("bodega")) : Assert.Equal("TAB-Z1", s(0)("codigo")) : Assert.Equal(10D, CDec(s(0)("saldofis")))
        ' The unit CIF of 74.9 is the one Visar set. Prove 2 comes from the null rutr2, and doc
        ' comes from variables.mdoc.
        Assert.Equal(74.9D, CDec(s(0)("cifuni"))) : Assert.Equal(2, s(0)("prove")) : Assert.Equal(1, s(0)("doc"))
        ' The second entry is refused, and the count at 835 shows it added no rows.
        Assert.Throws(Of SqlException)(Sub() Inventario(980005))
        Assert.Equal(2, Q("Select * From saldos Where zeta Like '101-90-000981-%'").Rows.Count)
    End Sub

    <Fact>
    Public Sub SaldosPorBodega()
        ' frmConsultaSaldos (a product's zetas, its stock, the list of partidas), frmImprimeSaldos (by zeta and by product),
        ' frmStockmin (under the minimum) and FrmBodegas (a warehouse with stock stays) on a zeta in inventory.
        Declaracion(980006) : Visar(980006) : Dim zetas = Inventario(980006)
        ' @bod carries the product code here, as the screen passes it. @xbodega carries the
        ' warehouse.
        Dim cs = Sp("codigo_saldos", P("@bod", SqlDbType.Char, "TAB-Z1", 16), P("@xbodega", SqlDbType.Int, 9802)).Rows
        Assert.Equal(zetas(0), cs.Cast(Of DataRow).Single()("zeta")) : Assert.Equal(10D, CDec(cs(0)("saldofis")))
        Dim stock = Function(c As String) Sp("Sp_VerificaSaldos1", "@xbusq", c, "@tipobodega", 9802).Rows(0)("Csaldos")
        Assert.Equal(4D, CDec(stock("TAB-Z2")))
        ' A product with no stock gives a null sum, not zero.
        Assert.True(IsDBNull(stock("TAB-NO-EXISTE")))
        Assert.Equal(10D, CDec(Sp("SpListadetallecodigo", "@bodega", 9802).Select("codigo = 'TAB-Z1'").Single()("stock")))
        ' Both zetas appear, each carrying the warehouse's description in descrip1.
        Dim porZeta = Sp("SpSaldos", P("@bodega", SqlDbType.Int, 9802)).Select("codigo Like 'TAB-Z%'")
        Assert.Equal(2, porZeta.Length) : Assert.Equal("PRUEBA AB BODEGA 9802", porZeta(0)("descrip1"))
        Assert.Equal(4D, CDec(Sp("SpSaldosAcumulados", P("@bodega", SqlDbType.Int, 9802)).Select("codigo = 'TAB-Z2'").Single()("saldo")))
        Q("Update productos Set stockmin = 10 Where codigo = 'TAB-Z1'")
        ' TAB-Z1 has a stock of 10 at a minimum of 10 and is listed. TAB-Z2, with 4 over a minimum
        ' of 0, is not.
        Assert.Equal({"TAB-Z1"}, Sp("SpStockCritico", P("@bodega", SqlDbType.Int, 9802)).Select("codigo Like 'TAB-%'").Select(Function(r) r("codigo")))
        Assert.NotEmpty(Q("Select 1  From saldos where bodega = @bodega", "@bodega", "9802").Rows)
        ' A warehouse still holding stock cannot be deleted.
        Assert.Throws(Of SqlException)(Sub() Sp("elimina_modulo", "@xbod", "9802"))
    End Sub

    <Fact>
    Public Sub KardexEInventarioAFecha()
        ' frmConsultaSaldos.buscarKardex (the procedure by the warehouse's type, its columns read by position), its
        ' zeta's movements (SPGeneraConsultaMovimientosInventario) and frminventarioaFecha before and after the entry.
        Declaracion(980007) : Visar(980007) : Dim zetas = Inventario(980007)
        ' Warehouse 9802 was made with the default type 1, so the procedure chosen is
        ' SpKardexCodigo.
        Using cn = Module1.getConnection(), cmd As New SqlCommand(If(funciones.FtipoBodega(9802) = 1, "SpKardexCodigo", "SpKardexCodigo1"), cn)
            cmd.CommandType = CommandType.StoredProcedure
            cmd.Parameters.Add(P("@codigo", SqlDbType.VarChar, "TAB-Z1", 16)) : cmd.Parameters.Add(P("@bodega", SqlDbType.Int, 9802))
            Using dr = cmd.ExecuteReader()
                Assert.True(dr.Read())
                ' Each column is read by position with a typed getter, so a column that moved or
                ' changed type fails here, as it would in the screen.
                Dim k As New Clkardex With {.Fecha = dr.GetDateTime(0), .Tipo = dr.GetString(1), .Folio = dr.GetInt32(2), .Item = dr.GetDecimal(3),
                    .Documento = dr.GetString(4), .descrip = dr.GetString(5), .Costo = dr.GetDecimal(6), .Codigo = dr.GetString(7),
                    .Cantidad = dr.GetDecimal(8), .Saldo = dr.GetDecimal(9), .StockDisponible = dr.GetDecimal(10)}
                ' The single movement carries the visa date set by Visar, the declaration's number
                ' as folio, and a balance of 10.
                Assert.Equal(#3/5/1990#, k.Fecha) : Assert.Equal(980007, k.Folio) : Assert.Equal(10D, k.Saldo) : Assert.Equal(10D, k.StockDisponible)
                Assert.False(dr.Read())
            End Using
        End Using
        Assert.Single(Sp("SPGeneraConsultaMovimientosInventario", P("@CodigoGarsaroID", SqlDbType.Char, zetas(1), 17), P("@bodega", SqlDbType.Int, 9802)).Rows)
        Dim aFecha = Function(h As Date) Sp("Invertario_a", P("@h", SqlDbType.DateTime, h), P("@bodega", SqlDbType.Int, 9802)).Rows.Count
        ' Just before the visa day nothing is in inventory. On the morning of that day both items
        ' are.
        Assert.Equal(0, aFecha(#3/4/1990 6:00:00 PM#))
        Assert.Equal(2, aFecha(#3/5/1990 9:00:00 AM#))
    End Sub

    <Fact>
    Public Sub CambioDeBodegaTipoYBorradoDeUnDocumento()
        ' frmCambioBodega, frmCambiarZeta and frmborrarDoc take the document's number (506-17-123456: all its items).
        Declaracion(980008) : Visar(980008) : Inventario(980008)
        Bodega(9803, 2)
        ' The prefix without an item number moves every item of the document, as the screen takes
        ' it.
        Sp("spcambiobodega", "@zeta", "101-90-000981", "@bodega", 9803)
        Assert.Equal({9803, 9803}, Q("Select bodega From saldos Where zeta Like '101-90-000981-%'").Rows.Cast(Of DataRow).Select(Function(r) CInt(r(0))))
        ' A document with no stock raises a SqlException.
        Assert.Throws(Of SqlException)(Sub() Sp("spcambiobodega", "@zeta", "101-90-000982", "@bodega", 9803))
        ' The type part of the code changes from 101 to 506 on all items. SpBorraTraspaso then
        ' removes them under the new code.
        Sp("SpCambioTraspaso", "@zeta", "101-90-000981", "@tipo", "506")
        Assert.Equal(2, Q("Select 1 From saldos Where zeta Like '506-90-000981-%'").Rows.Count)
        Sp("SpBorraTraspaso", "@zeta", "506-90-000981")
        Assert.Empty(Q("Select 1 From saldos Where zeta Like '%-90-000981-%'").Rows)
    End Sub

    <Fact>
    Public Sub DescriptoresDeUnaZeta()
        ' frmZetadescriptores: a zeta's descriptors start as its product's (SpDescriptorZetas), agrecurdes1 adds one and
        ' sets values, its delete removes one; a descriptor with a list gets its values from SpListaValores.
        Declaracion(980009) : Visar(980009) : Dim zeta = Inventario(980009)(0)
        Sp("moddescriptor", P("@mcod", SqlDbType.Char, "TAB-Z1", 16), P("@mdes", SqlDbType.Char, "NOTEBOOK", 100),
           P("@mdescrip", SqlDbType.Int, 1), P("@npart", SqlDbType.Char, "", 16))
        ' The descriptors are read for this zeta and this company's rut. The same rut is passed
        ' when saving.
        Dim leer = Function() Sp("SpDescriptorZetas", P("@xbu", SqlDbType.Char, zeta, 17), P("@empresa", SqlDbType.Int, 76123456))
        Dim grabar = Sub(descriptor As Integer, valor As String) Sp("agrecurdes1", P("@mcod", SqlDbType.Char, zeta, 18),
            P("@descriptor", SqlDbType.Int, descriptor), P("@maran", SqlDbType.Char, "84713000", 8), P("@npart", SqlDbType.Char, "", 16),
            P("@des", SqlDbType.VarChar, valor, 100), P("@empresa", SqlDbType.Int, 76123456))
        Assert.Equal("NOTEBOOK", leer().Select("descriptor = 1").Single()("vista"))
        Assert.Equal("84713000", leer().Rows(0)("arancel"))
        ' The first call adds descriptor 2 to the zeta with no value. The second call, on the same
        ' descriptor, sets its value.
        grabar(2, "") : grabar(2, "X200")
        ' The value is read by position, column 4, as the screen's grid reads it.
        Assert.Equal("X200", leer().Select("descriptor = 2").Single()(4))
        ' The delete is sent as SQL text, as the screen sends it, with the zeta, descriptor and
        ' company as keys.
        Q("delete from  tras_descriptor  where codigo = @codigo and   descriptor = @descriptor and empresa= @empresa",
          "@codigo", zeta, "@descriptor", 2, "@empresa", 76123456)
        Assert.Empty(leer().Select("descriptor = 2"))
        ' Descriptor 981 takes its values from list Z9, which holds one value.
        Q("Insert Into descriptor (codigo, descrip, tipo, lista) Values (981, 'COLOR', 'O', 'Z9'); Insert Into lista_valores Values ('Z9', '01', 'ROJO')")
        grabar(981, "")
        ' The row's tipo column is what the screen passes to SpListaValores. Here it leads to list
        ' Z9's value ROJO.
        Dim tipo = leer().Select("codigo = 981").Single()("tipo")
        Assert.Equal("ROJO", Sp("SpListaValores", P("@valor", SqlDbType.Char, tipo, 2)).Select("codigo = '01'").Single()("nombre"))
    End Sub
    <Fact>
    Public Sub ProductosDeUnProveedorConYSinSaldo()
        ' frmConsultaProveedor: the supplier from SpProveedores, its products by zeta read by position with typed getters
        ' (detalle); @sinsaldos 1 also lists a zeta sold out.
        Q("Insert Into proveedores (codigo, descrip) Values (9801, 'PRUEBA AB PROVEEDOR')")
        Declaracion(980010) : Visar(980010) : Dim zetas = Inventario(980010)
        ' Item 2's zeta is left with no stock, so each @sinsaldos value gives a different count.
        Q("Update saldos Set saldofis = 0 Where zeta = @z", "@z", zetas(1))
        Dim proveedor = Sp("SpProveedores").Select("descrip = 'PRUEBA AB PROVEEDOR'").Single()("codigo")
        ' Columns are read by position with typed getters, as the screen's detalle reads them. A
        ' type change makes the getter throw.
        Dim leer = Function(ss As Integer)
                       Dim filas As New List(Of Object())
                       Using cn = Module1.getConnection(), cm As New SqlCommand("SpConsultaProductosProvee", cn)
                           cm.CommandType = CommandType.StoredProcedure
                           cm.Parameters.Add(P("@codproveedor", SqlDbType.Int, proveedor)) : cm.Parameters.Add(P("@sinsaldos", SqlDbType.Int, ss))
                           Using dr = cm.ExecuteReader()
                               While dr.Read()
                                   filas.Add({dr.GetString(0), dr.GetString(1), dr.GetInt32(2), dr.GetDateTime(3), dr.GetString(4),
                                              dr.GetDecimal(5), dr.GetDecimal(6), dr.GetDecimal(7), dr.GetDecimal(8)})
                               End While
                           End Using
                       End Using
                       Return filas
                   End Function
        ' With @sinsaldos 0 only the zeta with stock is listed, so Single holds.
        Dim con = leer(0).Single()
        ' The row holds the product, its description, visa 981, the visa date, the zeta, two
        ' balances of 10 and unit CIF 74.9 twice.
        Assert.Equal({"TAB-Z1", "PRUEBA AB TAB-Z1", 981, #3/5/1990#, zetas(0), 10D, 10D, 74.9D, 74.9D}, con)
        ' With @sinsaldos 1 the sold-out zeta is listed too.
        Assert.Equal(2, leer(1).Count)
    End Sub

    <Fact>
    Public Sub RegistroYLegalizacionDeLaDeclaracion()
        ' frmRegistroEntradas.finaliza: Act_zeta leaves the declaration TERMINADO and tells so in @msg, as it tells of an
        ' unknown number. Form2.legalizacion: SpNumlegal stores the legal number on the declaration and its zetas.
        Declaracion(980011) : Visar(980011) : Inventario(980011)
        ' SpNumlegal finds the declaration by this customs code, so it must be set first.
        Q("Update zeta Set codaduanero = 'ADU981' Where numint = 980011")
        Dim fin = Function(n As String)
                      ' A new output parameter is made for each call, because one parameter cannot
                      ' join two commands' collections. Its text is read after Run closes the
                      ' reader.
                      Dim msg = New SqlParameter("@msg", "") With {.Direction = ParameterDirection.Output, .Size = 200}
                      Sp("Act_zeta", "@factura", n, "@estado", "TERMINADO", msg)
                      Return msg.Value.ToString()
                  End Function
        Assert.Contains("TERMINADO", fin("980011"))
        ' An unknown number does not raise an error. It answers in @msg that the document does not
        ' exist.
        Assert.Contains("no existe", fin("980097"))
        Sp("SpNumlegal", P("@numerolegal", SqlDbType.VarChar, "L-981", 30), P("@zeta", SqlDbType.Char, "ADU981", 13))
        Dim z = Sp("buscazeta", Num("@xbusq", 980011)).Rows(0)
        Assert.Equal("TERMINADO", z("estado")) : Assert.Equal("L-981", z("numlegal"))
        ' The legal number reaches both stock rows of the declaration's zetas as well as its
        ' header.
        Assert.Equal(2, Q("Select 1 From saldos Where numlegal = 'L-981'").Rows.Count)
    End Sub
End Class
