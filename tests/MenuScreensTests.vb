Imports System.Data.SqlClient
Imports System.Windows.Forms
Imports Renvalio

' The screens written for frmMenu (issue 12), on the database of scripts/services.sh.
<Collection("WinForms")>
Public Class MenuScreensTests
    Public Sub New()
        Conexion.Preparar()
    End Sub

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
        Consulta("Delete From tipos_clientes Where IdtipoCliente = @0", 987)
        Using f As New frmTiposClientes
            f.Show()
            Control(Of TextBox)(f, "Txtcodigo").Text = "987"
            Control(Of TextBox)(f, "Txttipo").Text = "mayorista"
            Control(Of TextBox)(f, "Txtporcentaje").Text = "12.5"
            f.Grabar()
            Dim r As DataRow = CType(Control(Of DataGridView)(f, "Datatipos").DataSource, DataTable).Select("IdtipoCliente = 987").Single()
            Assert.Equal("MAYORISTA", r("TipoCliente"))
            Assert.Equal(12.5D, CDec(r("porcentaje")))
            Assert.Equal("0", r("marcaCliente"))
            Assert.Equal("", Control(Of TextBox)(f, "Txtcodigo").Text)
        End Using
        Consulta("Delete From tipos_clientes Where IdtipoCliente = @0", 987)
    End Sub

    Private Shared Function Item(ByVal n As Integer, ByVal codigo As String, ByVal nombre As String, ByVal cantidad As String) As String
        Return "<item><nro_item>" & n & "</nro_item><arancel_codigo>84672100</arancel_codigo><unidad_medida_sigla>U</unidad_medida_sigla>" &
            "<unidades_set>1</unidades_set><cantidad>" & cantidad & "</cantidad><valor_cif_unitario>10.5</valor_cif_unitario>" &
            "<valor_ingreso_unitario>9</valor_ingreso_unitario><descriptores><descriptor><descriptor_codigo>1</descriptor_codigo>" &
            "<descriptor_valor>" & nombre & "</descriptor_valor></descriptor><descriptor><descriptor_codigo>23</descriptor_codigo>" &
            "<descriptor_valor>" & codigo & "</descriptor_valor></descriptor></descriptores></item>"
    End Function

    ' Importa Traspasos desde SVE: the transfer as RDatosDocSalida saves it enters each item into the chosen warehouse
    ' as its own zeta. The screen's code joins the build with RecuperarDatosXML, hence the late binding.
    <Fact>
    Public Sub TraspasoImportadoEntraAInventario()
        Consulta("Delete From saldos Where zeta Like @0", "506-17-000321%")
        Consulta("Delete From modulo Where bodega = @0", 97)
        Consulta("Insert Into modulo (bodega, descrip, tipo) Values (@0, @1, @2)", 97, "BODEGA PRUEBA", 1)
        Dim archivo As String = IO.Path.GetTempFileName()
        Using w As New IO.BinaryWriter(IO.File.Open(archivo, IO.FileMode.Create))
            w.Write("<documento><encabezado><numero_visacion>321</numero_visacion><fecha_visacion>2017-05-03</fecha_visacion></encabezado><detalle>" &
                    Item(1, "AB-1", "TALADRO", "4") & Item(2, "AB-2", "SIERRA", "2.5") & "</detalle></documento>")
        End Using
        Dim f As Object = New frmImportacion
        f.Show()
        Control(Of TextBox)(f, "Txtcodigo").Text = "506-17-000321"
        Control(Of ComboBox)(f, "CboBodega").SelectedValue = 97
        f.Cargar(archivo)
        f.Ingresar()
        f.Dispose()
        IO.File.Delete(archivo)
        Dim t As DataTable = Consulta("Select zeta, codigo, descrip, saldofis, bodega, tipdoc, nrovis From saldos Where zeta Like @0 Order By zeta", "506-17-000321%")
        Assert.Equal(2, t.Rows.Count)
        Assert.Equal("506-17-000321-002", t.Rows(1)("zeta"))
        Assert.Equal("AB-2", t.Rows(1)("codigo"))
        Assert.Equal("SIERRA", t.Rows(1)("descrip"))
        Assert.Equal(2.5D, CDec(t.Rows(1)("saldofis")))
        Assert.Equal(97, CInt(t.Rows(1)("bodega")))
        Assert.Equal(506, CInt(t.Rows(1)("tipdoc")))
        Assert.Equal(321, CInt(t.Rows(1)("nrovis")))
    End Sub
End Class
