Imports System.Data.SqlClient
Imports System.Reflection
Imports System.Windows.Forms
Imports Renvalio

' Through frmFacturas' own code against stubs/SqlServer and MariaDB with db/ loaded (scripts/services.sh first).
<Collection("WinForms")>
Public Class FacturasTests
    Public Sub New()
        Conexion.Preparar()
    End Sub

    Private Shared Function Valor(sql As String, ParamArray p() As Object) As Object
        Using cn = Module1.getConnection()
            Dim cmd As New SqlCommand(sql, cn)
            For i = 0 To p.Length - 1
                cmd.Parameters.AddWithValue("@p" & i, p(i))
            Next
            Return cmd.ExecuteScalar()
        End Using
    End Function

    ' Raises the control's event, so that it reaches the form's handler as the form joins it.
    Private Shared Sub Evento(c As Control, metodo As String)
        GetType(Control).GetMethod(metodo, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(c, {EventArgs.Empty})
    End Sub

    ' A note of two lines (ley 18211, impuesto 1) found, given a folio and saved: the invoice holds the
    ' note's lines, and the form shows the CIF total, the sale and the tax rounded line by line.
    <Fact>
    Public Sub UnaNotaDeVentaSeFactura()
        If CInt(Valor("Select count(*) From indicadores Where anio = @p0 And mes = @p1", Now.Year, Now.Month)) = 0 Then
            Valor("Insert Into indicadores (anio, mes, UTM, daduana) Values (@p0, @p1, 65000, 900)", Now.Year, Now.Month)
        End If
        If CInt(Valor("Select count(*) From aduanas")) = 0 Then Valor("Insert Into aduanas (codigo, descrip) Values (7, 'IQUIQUE')")
        Dim nota As Integer = Valor("Select coalesce(max(numint), 0) + 1 From nota")
        Dim folio As Integer = Valor("Select coalesce(max(numdoc), 0) + 1 From factura")
        Valor("Insert Into nota (numint, estado, procedencia, destino, tipdoc, doc, impuesto, rutclie, digv, nombre, direccion, dolar) " &
              "Values (@p0, 'PENDIENTE', 'EXT', 'RDP', 201, 8, 1, 12345678, '5', 'Cliente Uno', 'Iquique', 900)", nota)
        For Each l In {New Object() {1, 12.3456D, 3D, 20D}, New Object() {2, 10.5D, 2D, 15D}}
            Valor("Insert Into detnota (numint, numite, codigo, descrip, cantidad, cifuni, vtauni, zeta, bodega) " &
                  "Values (@p0, @p1, 'A1', 'Producto', @p2, @p3, @p4, '101-24-000777-01', 1)", nota, l(0), l(2), l(1), l(3))
        Next
        Dim ley As Decimal = Valor("Select impley From datos_emp")

        Dim f As New frmFacturas
        Dim avisos As New List(Of String)
        Dim t As New Timer With {.Interval = 100}
        AddHandler t.Tick, Sub()
                               For Each d In Application.OpenForms.Cast(Of Form)().Where(Function(x) x.Modal).ToList()
                                   avisos.Add(d.Text) : d.Close()
                               Next
                           End Sub
        t.Start()
        Try
            f.Show()
            Dim control = Function(n As String) f.Controls.Find(n, True)(0)
            control("Txtfactura").Text = nota
            Evento(control("Txtfactura"), "OnLostFocus")
            control("Txtfolio").Text = folio
            CType(control("Btograbar"), Button).PerformClick()

            Assert.Equal({"Creación Factura"}, avisos)
            Assert.Equal(nota, Valor("Select numint From factura Where numdoc = @p0 And estado = 'EN FACTURACION'", folio))
            Assert.Equal(2, Valor("Select count(*) From detfactura Where numdoc = @p0", folio))
            Assert.Equal(folio, Valor("Select numdoc From nota Where numint = @p0", nota))
            Dim texto = Function(n As String) CDec(control(n).Text)
            Assert.Equal(58.04D, texto("Txttotalcif"))
            Assert.Equal(90D, texto("txttotal"))
            Assert.Equal(Math.Round(58.04D * ley / 100, 2), texto("Txtley"))
            Assert.Equal(0D, texto("Txtiva"))
            Assert.Equal(2, CType(control("Datadetalle"), DataGridView).Rows.Count)
            Assert.True(control("BtoVisar").Enabled)
        Finally
            t.Stop()
            f.Close()
        End Try
    End Sub
End Class
