Imports System.Data.SqlClient
Imports Renvalio

' db/ groups A and B (issues 15, 16) against scripts/services.sh: each screen's procedures called as
' its code calls them (names, parameter names and types), on rows made here and removed before and
' after each test: codes 98xx and 981, numint 9800xx, products TAB-*, names PRUEBA AB*.
<Collection("WinForms")>
Public Class DatabaseABTests
    Implements IDisposable

    Public Sub New()
        Conexion.Preparar()
        Limpiar()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Limpiar()
    End Sub

    Private Shared Sub Limpiar()
        Q("Delete From saldos Where bodega Between 9800 And 9899; Delete From movimientos Where bodega Between 9800 And 9899;
           Delete From inventario_mod Where bodega Between 9800 And 9899; Delete From tras_descriptor Where codigo Like '%-000981-%';
           Delete From modulo Where bodega Between 9800 And 9899; Delete From recintos Where codigo = '98';
           Delete From zetadet Where numint Between 980000 And 980099; Delete From zetabultos Where numint Between 980000 And 980099;
           Delete From zetacont Where numint Between 980000 And 980099; Delete From zetaorg Where numint Between 980000 And 980099;
           Delete From zetaadj Where numint Between 980000 And 980099; Delete From enviados Where numint Between 980000 And 980099;
           Delete From zeta Where numint Between 980000 And 980099; Delete From prod_descriptor Where codigo Like 'TAB-%';
           Delete From productos Where codigo Like 'TAB-%'; Delete From proveedores Where codigo Between 9800 And 9899;
           Delete From clientes Where nombres Like 'PRUEBA AB%'; Delete From vendedor Where descrip Like 'PRUEBA AB%';
           Delete From datos_emp Where rut = 99000981; Delete From indicadores Where anio = 1990;
           Delete From contenedores Where idcontenedor = '981'; Delete From tipos_adjuntos Where codigo = '981';
           Delete From tipo_bulto Where codigo = 981")
        For Each t In {"pais", "puertos", "aduanas", "tipo_bulto", "suprafamilia", "familias", "marcas"}
            Q("Delete From " & t & " Where codigo = 981 Or descrip Like 'PRUEBA AB%'")
        Next
    End Sub

    ' Runs a procedure; its parameters are SqlParameter objects, or a name and a value as AddWithValue takes them.
    Private Shared Function Sp(nombre As String, ParamArray a() As Object) As DataTable
        Return Run(New SqlCommand(nombre) With {.CommandType = CommandType.StoredProcedure}, a)
    End Function

    Private Shared Function Q(sql As String, ParamArray a() As Object) As DataTable
        Return Run(New SqlCommand(sql), a)
    End Function

    Private Shared Function Run(cmd As SqlCommand, a() As Object) As DataTable
        Dim i = 0
        Do While i < a.Length
            If TypeOf a(i) Is SqlParameter Then cmd.Parameters.Add(a(i)) : i += 1 Else cmd.Parameters.AddWithValue(a(i), a(i + 1)) : i += 2
        Loop
        Dim t As New DataTable
        Using cn = Module1.getConnection()
            cmd.Connection = cn
            Using dr = cmd.ExecuteReader()
                If dr.FieldCount > 0 Then t.Load(dr)
            End Using
        End Using
        Return t
    End Function

    Private Shared Function P(nombre As String, tipo As SqlDbType, valor As Object, Optional tam As Integer = 0) As SqlParameter
        Return New SqlParameter(nombre, tipo, tam) With {.Value = valor}
    End Function

    ' A product as frmCargaCodigos saves a row of its sheet (Excel gives numbers as Double).
    Private Shared Sub Producto(codigo As String, Optional proveedor As Double = 0, Optional familia As Double = 0)
        Sp("grabacod", "@xCodigo", codigo.ToUpper, "@xDescrip", "PRUEBA AB " & codigo, "@xCodfam", familia, "@xFechaing", Date.Now,
           "@xStockmin", 0, "@xUmed", 10.0, "@xUporset", 0.0, "@xCodprov", proveedor, "@xcodara", Trim(Str(84713000.0)),
           "@xsupra", Trim(Str(3.0)), "@xnpart", "", "@xcodproveedor", "X-" & codigo, "@xmodifica", 0, "@xori", 1, "@precio", 12.5,
           "@marca", 0.0, "@modelo", "MOD-" & codigo, "@rdescrip", "INFO " & codigo, "@rcaracteristica", "", "@respecificaciones", "")
    End Sub

    ' A warehouse as FrmBodegas saves it (its boxes' text; the precinct is the combo's value).
    Private Shared Sub Bodega(numero As Integer, Optional tipo As Integer = 1, Optional proc As String = "Ingreso_modulos")
        Sp(proc, "@xCodubimod", "12", "@xCodubisecmod", "A", "@xCodubimall", "98", "@xBodega", numero.ToString,
           "@xDescrip", "PRUEBA AB BODEGA " & numero, "@ndeposito", "55", "@fdeposito", #1/2/2020#, "@xTipo", tipo, "@xCodigo", "", "@xsubd", "")
    End Sub

    <Fact>
    Public Sub AccesoConElUsuarioInicialYLaEmpresa()
        ' frmAccesos and frmCambioEmpresa: the seed user through claves, the company row as the login reads it.
        Dim u = Sp("claves", P("@codigo", SqlDbType.Int, 1)).Rows(0)
        Assert.Equal("admin", Trim(u("clave")))
        variables.usuario = u("descrip") : variables.nivel = u("nivel") : variables.mvendedor = u("codigo")
        variables.rutAgente = u("rutAgente") : variables.digAgente = u("digAgente") : variables.agente = u("valAgente")
        Assert.Equal("admin", u("usuario").ToString.Trim & u("pass").ToString.Trim.Substring(5))
        Assert.Equal(1, variables.mvendedor)
        Assert.Empty(Sp("claves", P("@codigo", SqlDbType.Int, 98999)).Rows)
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
        Assert.Equal("RECINTO PRUEBA", Sp("Buscar_recintos", P("@codigo", SqlDbType.Char, "98", 4)).Rows(0)("descrip").ToString.Trim)
        Assert.Equal(1, Sp("datos_empresa", "@empresa", 99000981).Rows.Count)
    End Sub

    <Fact>
    Public Sub UsuarioSeCreaSeModificaYEntra()
        ' frmUsuarios: code 0 adds a user, its code updates it; the grid reads vendedores by column index.
        Dim grabar = Sub(codigo As String, clave As String) Sp("ing_vendedor", "@xcodigo", codigo, "@descrip", "PRUEBA AB USUARIO",
                         "@comision", 0, "@nivel", 2D, "@clave", clave, "@userSve", "usve", "@PassSve", "psve")
        grabar("0", "uno")
        Dim fila = Sp("vendedores").Select("descrip = 'PRUEBA AB USUARIO'").Single()
        Assert.Equal("uno", fila(4)) : Assert.Equal(2, CInt(fila(3))) : Assert.Equal("usve", fila(6)) : Assert.Equal("psve", fila(7))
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
        Dim fila = Sp("modulos", P("@xbusq", SqlDbType.Int, 1)).Select("bodega = 9801").Single()
        Assert.Equal("98", fila(2)) : Assert.Equal("A", fila(3)) : Assert.Equal("12", fila(4)) : Assert.Equal(1, fila(5))
        Assert.Equal(55, CInt(fila(8))) : Assert.Equal(#1/2/2020#, CDate(fila(9)))
        Assert.Empty(Sp("modulos", P("@xbusq", SqlDbType.Int, 2)).Select("bodega = 9801"))
        Assert.Throws(Of SqlException)(Sub() Bodega(9801))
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
                         num = New SqlParameter("@num", SqlDbType.Int) With {.Direction = ParameterDirection.Output, .Size = 9}
                         Sp("ing_clientes", "@xnombres", nombre, "@xrut", "11222333", "@xdig", "4", "@xpasaporte", "0", "@xrecinto", "03",
                            "@tipocliente", 1, "@aduana", 0, "@avanzada", 0, "@via", 0, "@xmanzana", "B", "@xgalpon", "7",
                            "@xdireccion", "CALLE UNO", "@mark", "MK", "@pais", 997, "@xcodigo", cod, "@numero", "45",
                            "@comuna", 1, "@tipocomprador", 2, num)
                     End Sub
        grabar("0", "PRUEBA AB CLIENTE")
        Dim codigo = num.Value.ToString()
        grabar(codigo, "PRUEBA AB CLIENTE DOS")
        Dim buscar = Function() Sp("Busca_cli", P("@xbus", SqlDbType.Int, codigo))
        Dim c = buscar().Rows(0)
        Assert.Equal("PRUEBA AB CLIENTE DOS", c("nombres")) : Assert.Equal(11222333, c("rut")) : Assert.Equal("03", c("recinto"))
        Assert.Equal(997, c("pais")) : Assert.Equal("45", c("numero")) : Assert.Equal(2, c("sub")) : Assert.Equal("MK", c("marketunit"))
        Sp("eliminar_cli", P("@xcod", SqlDbType.Int, codigo))
        Assert.Empty(buscar().Rows)
    End Sub

    <Fact>
    Public Sub ProveedorSeAgregaModificaYElimina()
        ' frmProve: agrepro3 adds, Buspro loads (into its country combo of paises), modpro1 updates, eliminapro deletes.
        Dim grabar = Sub(proc As String, nombre As String) Sp(proc, "@mcod", "9801", "@nom", nombre, "@mdir", "AV. UNO 100",
                         "@mfon", "5557", "@mciu", "", "@mpai", 997, "@mmail", "p@x.cl", "@mfec", #5/6/2022#, "@mrut", "7654321",
                         "@dv", "K", "@id", 0)
        grabar("agrepro3", "PRUEBA AB PROVEEDOR")
        Assert.Throws(Of SqlException)(Sub() grabar("agrepro3", "PRUEBA AB PROVEEDOR"))
        grabar("modpro1", "PRUEBA AB PROVEEDOR DOS")
        Dim buscar = Function() Sp("Buspro", P("@mcod", SqlDbType.Int, "9801"))
        Dim r = buscar().Rows(0)
        Assert.Equal("PRUEBA AB PROVEEDOR DOS", r("descrip")) : Assert.Equal(7654321, r("rut")) : Assert.Equal(#5/6/2022#, r("fechaing"))
        Assert.Equal(Sp("paises").Select("codigo = 997").Single()("codigo"), r("pais"))
        Sp("eliminapro", P("@mcod", SqlDbType.Int, "9801"))
        Assert.Empty(buscar().Rows)
    End Sub

    <Fact>
    Public Sub IndicadoresDelMesSeGuardanYCorrigen()
        ' frmIncadores: id 0 stores the month, the grid's id (column 0) corrects it; the documents read SpDatosIndicadores.
        Dim grabar = Sub(id As Integer, utm As String, dolar As String) Sp("SpIndicadores", "@id", id, "@fecha", #7/15/1990#,
                         "@Valor_utm", utm, "@Valor_dolar", dolar)
        grabar(0, "61234.5", "850.25")
        Dim fila = Sp("SpbuscaIndicadores").Select("anio = 1990 And mes = 7").Single()
        Assert.Equal(61234.5D, CDec(fila(3))) : Assert.Equal(850.25D, CDec(fila(4)))
        grabar(fila(0), "61300", "851")
        Dim m = Sp("SpDatosIndicadores", P("@mes", SqlDbType.Int, 7), P("@anio", SqlDbType.Int, 1990)).Rows
        Assert.Equal(1, m.Count)
        Assert.Equal(61300D, CDec(m(0)("UTM"))) : Assert.Equal(851D, CDec(m(0)("daduana")))
    End Sub

    <Fact>
    Public Sub MantenedorDeCadaTabla()
        ' frmMantenedor as each menu item opens it (mtabla, procedimiento): add, find by the typed code, modify, delete.
        For Each par In {"pais paises", "puertos puerto", "aduanas adunas", "tipo_bulto tiposbultos", "SupraFamilia SpSupraFamilias",
                         "Familias fami", "marcas marca"}
            Dim tabla = par.Split(" "c)(0), nombre = "PRUEBA AB " & tabla.ToUpper
            Sp("mantenedor", "@xcodigo", If(tabla = "Familias", "", "981").PadLeft(3, "0"c), "@desc", nombre, "@tabla", tabla)
            Dim codigo = Sp(par.Split(" "c)(1)).Select("descrip = '" & nombre & "'").Single()("codigo").ToString
            Dim buscar = Function() Q("Select * From " + tabla + " where codigo = @codigo", "@codigo", Val(codigo))
            Assert.Equal(nombre, buscar().Rows(0)("descrip"))
            Sp("modifca_mantenedor", "@xcodigo", codigo, "@desc", "PRUEBA AB OTRO", "@tabla", tabla)
            Assert.Equal("PRUEBA AB OTRO", buscar().Rows(0)("descrip"))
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
        For Each d As DataRow In Sp("SpDescriptores", P("@arancel", SqlDbType.VarChar, "84713000", 8), P("@tipo", SqlDbType.Char, "M", 1)).Rows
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
        Assert.Equal(Sp("SpTipodescriptores").Select("tipo = 'M'").Length, des().Rows.Count)
        Assert.Equal("MOD-TAB-P1", des().Select("descriptor = 2").Single()("descrip"))
        Sp("moddescriptor", P("@mcod", SqlDbType.Char, "TAB-P1", 16), P("@mdes", SqlDbType.Char, "OTRO MODELO", 100),
           P("@mdescrip", SqlDbType.Int, 2), P("@npart", SqlDbType.Char, "", 16))
        Assert.Equal("OTRO MODELO", des().Select("descriptor = 2").Single()("descrip").ToString.Trim)
        Assert.Throws(Of SqlException)(Sub() Sp("agrecurdes", P("@mcod", SqlDbType.Char, "TAB-P1", 16), P("@descriptor", SqlDbType.Int, 2),
            P("@maran", SqlDbType.Char, "84713000", 8), P("@npart", SqlDbType.Char, "TAB-P1", 16), P("@valor", SqlDbType.VarChar, "", 50)))
        Assert.Equal("PRUEBA AB TAB-P1", Sp("lista_productos").Select("codigo = 'TAB-P1'").Single()("descripcion"))
    End Sub
End Class
