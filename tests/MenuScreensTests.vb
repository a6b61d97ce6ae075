Imports System.Data.SqlClient
Imports System.Windows.Forms
Imports Renvalio

' The screens written for frmMenu, on the database of scripts/services.sh.
<Collection("WinForms")>
Public Class MenuScreensTests
    ''' <summary>
    ''' xUnit builds a new instance of the class for every test, so this connection setup runs again
    ''' before each test here.
    ''' </summary>
    Public Sub New()
        Conexion.Preparar()
    End Sub

    ''' <summary>
    ''' Find with True also searches nested containers. Indexing (0) throws when no control has that
    ''' name, and CType throws when the control found is not a T.
    ''' </summary>
    Private Shared Function Control(Of T As Control)(ByVal f As Form, ByVal nombre As String) As T
        Return CType(f.Controls.Find(nombre, True)(0), T)
    End Function

    Private Shared Function Consulta(ByVal sql As String, ByVal ParamArray valores() As Object) As DataTable
        Dim t As New DataTable
        Using cn As SqlConnection = Module1.getConnection()
            Dim cmd As New SqlCommand(sql, cn)
            For i As Integer = 0 To valores.Length - 1
                cmd.Parameters.AddWithValue("@" & i, valores(i))
            Next
            t.Load(cmd.ExecuteReader())
        End Using
        Return t
    End Function

    ' Tipos de Clientes: a new type keeps its name and percentage, with no brands yet, and the grid shows it.
    <Fact>
    Public Sub TipoClienteNuevoSeGraba()
        ' Removing row 987 first lets the insert succeed even if an earlier run stopped before its
        ' own cleanup.
        Consulta("Delete From tipos_clientes Where IdtipoCliente = @0", 987)
        Using f As New frmTiposClientes
            ' Show raises Load, which fills the grid and boxes that the rest of the test reads.
            f.Show()
            Control(Of TextBox)(f, "Txtcodigo").Text = "987"
            Control(Of TextBox)(f, "Txttipo").Text = "mayorista"
            Control(Of TextBox)(f, "Txtporcentaje").Text = "12.5"
            f.Grabar()
            ' Reads the saved row from the table bound to the grid. Single fails when zero rows or
            ' more than one row carry id 987.
            Dim r As DataRow = CType(Control(Of DataGridView)(f, "Datatipos").DataSource, DataTable).Select("IdtipoCliente = 987").Single()
            ' The name was typed as "mayorista" and is expected back as "MAYORISTA", so saving
            ' stores it in upper case.
            Assert.Equal("MAYORISTA", r("TipoCliente"))
            Assert.Equal(12.5D, CDec(r("porcentaje")))
            Assert.Equal("0", r("marcaCliente"))
            ' After a save the code box is expected to be emptied.
            Assert.Equal("", Control(Of TextBox)(f, "Txtcodigo").Text)
        End Using
        Consulta("Delete From tipos_clientes Where IdtipoCliente = @0", 987)
    End Sub

    ''' <summary>
    ''' Builds one &lt;item&gt; element with fixed tariff, unit and value fields. Only the item
    ''' number, the quantity and the two descriptor values (descriptor 1 takes nombre, descriptor 23
    ''' takes codigo) change between calls.
    ''' </summary>
    Private Shared Function Item(ByVal n As Integer, ByVal codigo As String, ByVal nombre As String, ByVal cantidad As String) As String
        Return "<item><nro_item>" & n & "</nro_item><arancel_codigo>84672100</arancel_codigo><unidad_medida_sigla>U</unidad_medida_sigla>" &
            "<unidades_set>1</unidades_set><cantidad>" & cantidad & "</cantidad><valor_cif_unitario>10.5</valor_cif_unitario>" &
            "<valor_ingreso_unitario>9</valor_ingreso_unitario><descriptores><descriptor><descriptor_codigo>1</descriptor_codigo>" &
            "<descriptor_valor>" & nombre & "</descriptor_valor></descriptor><descriptor><descriptor_codigo>23</descriptor_codigo>" &
            "<descriptor_valor>" & codigo & "</descriptor_valor></descriptor></descriptores></item>"
    End Function

    ' Importa Traspasos desde SVE (506) and Otros Ingresos (103): the document that SVE approved, brought by its customs
    ' code from the SVE stand-in, enters each item into the chosen warehouse as its own zeta.
    <Theory, InlineData(506), InlineData(103)>
    Public Sub DocumentoImportadoDeSveEntraAInventario(tipo As Integer)
        ' Empties warehouse 97 and recreates its modulo row, so the warehouse combo can list it
        ' and the row counts below start from zero.
        Consulta("Delete From saldos Where bodega = @0", 97)
        Consulta("Delete From modulo Where bodega = @0", 97)
        Consulta("Insert Into modulo (bodega, descrip, tipo) Values (@0, @1, @2)", 97, "BODEGA PRUEBA", 1)
        funciones.obtenerToken("PRUEBA", 76123456, "K", "clave")
        variables.musuario = "PRUEBA"
        ' Sends two items with quantities "4" and "2.5". The second one is the item whose saldo
        ' row is checked in detail.
        Dim r = SveTests.Enviar("<Document Type=""" & tipo & """><documento><cabecera><numero_interno_usuario>321</numero_interno_usuario><usuario_rut_numero>76123456</usuario_rut_numero>" &
                                "</cabecera><detalle>" & Item(1, "AB-1", "TALADRO", "4") & Item(2, "AB-2", "SIERRA", "2.5") & "</detalle></documento></Document>")
        SveTests.Resultado(r.NumeroAtencion)
        ' codigo is the code SVE gave the approved document. It is typed into the screen and later
        ' reappears in each zeta and, from index 7 on, as nrovis.
        Dim codigo As String = SveTests.Resultado(r.NumeroAtencion)("CODIGO")
        ' The screen is chosen by tipo, and either one is driven through the members of
        ' frmImportacion.
        Using f As frmImportacion = If(tipo = 506, New frmImportacion, New frmOtrosIngresos)
            f.Show()
            f.Txtcodigo.Text = codigo
            f.CboBodega.SelectedValue = 97
            ' Each dialog the import button raises is closed, so the click returns and Ingresar
            ' can run.
            OtherScreensTests.Clic(AddressOf f.BtoImportar.PerformClick, Sub(d) d.Close())
            f.Ingresar()
        End Using
        Dim t As DataTable = Consulta("Select zeta, codigo, descrip, saldofis, tipdoc, nrovis, fechavis From saldos Where bodega = @0 Order By zeta", 97)
        Assert.Equal(2, t.Rows.Count)
        ' Rows are sorted by zeta, so row 1 is item 2, whose zeta is the code plus "-002".
        Assert.Equal(codigo & "-002", t.Rows(1)("zeta"))
        Assert.Equal("AB-2", t.Rows(1)("codigo"))
        Assert.Equal("SIERRA", t.Rows(1)("descrip"))
        Assert.Equal(2.5D, CDec(t.Rows(1)("saldofis")))
        Assert.Equal(tipo, CInt(t.Rows(1)("tipdoc")))
        ' nrovis must equal the part of codigo from index 7 on, read as an integer.
        Assert.Equal(CInt(codigo.Substring(7)), CInt(t.Rows(1)("nrovis")))
        ' Only the date part of fechavis is compared, so the time of the run does not matter.
        Assert.Equal(Date.Today, CDate(t.Rows(1)("fechavis")).Date)
    End Sub

    ' Bandejas SVE: a note sent to SVE is in both trays, Ventas Pendientes and Pendientes de Visación, until SVE decides
    ' it; a transfer only in the second.
    Private Shared Function Bandeja(f As frmPendientesVentas) As List(Of Long)
        ' Shows the screen, has Consultar reload its grid, and returns each row's NRO_ATENCION as
        ' a Long. Because of this, calling it again after a change gives fresh contents.
        f.Show()
        f.Consultar()
        Return f.Datapendientes.Rows.Cast(Of DataGridViewRow).Select(Function(r) CLng(r.Cells("NRO_ATENCION").Value)).ToList()
    End Function

    <Fact>
    Public Sub VentaEnviadaEstaEnLasBandejasDePendientes()
        funciones.obtenerToken("PRUEBA", 76123456, "K", "clave")
        ' The sale is built from typed header and item objects, while the transfer is sent as a
        ' bare type 506 document. Each keeps only its NumeroAtencion.
        Dim venta = SveTests.Enviar(New CIDocSalida.cabecera With {.numero_interno_usuario = "000043", .usuario_rut_numero = "76123456"}, {New CIDocSalida.item With {.nro_item = "1", .cantidad = 1}}).NumeroAtencion
        Dim traspaso = SveTests.Enviar("<Document Type=""506""/>").NumeroAtencion
        Using ventas As New frmPendientesVentas, visacion As New frmPendientesdeVisacion
            ' visacion is passed where a frmPendientesVentas is expected, so both trays are loaded
            ' through the same Show and Consultar path.
            Dim v = Bandeja(ventas), p = Bandeja(visacion)
            Assert.Contains(venta, v) : Assert.DoesNotContain(traspaso, v)
            Assert.Contains(venta, p) : Assert.Contains(traspaso, p)
            ' Once SVE has decided the sale, reloading either tray must leave it out.
            SveTests.Resultado(venta)
            Assert.DoesNotContain(venta, Bandeja(ventas))
            Assert.DoesNotContain(venta, Bandeja(visacion))
        End Using
    End Sub
End Class
