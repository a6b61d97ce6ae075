Imports System.Reflection
Imports System.Windows.Forms
Imports Renvalio

' frmDocumentosIngreso as frmDocumentos opens it for an entry from abroad (101), through its own
' handlers and the SQL Server stand-in (scripts/services.sh first); needs a display (xvfb-run).
<Collection("WinForms")>
Public Class DocumentosIngresoTests
    Implements IDisposable
    ' Closes each message box that the form shows and keeps its text.
    Private ReadOnly avisos As New List(Of String)
    ''' <summary>
    ''' Polls every 50 ms for open message boxes. A Windows Forms timer ticks through the message
    ''' loop, so it still fires while a modal box runs its own loop and would otherwise block the
    ''' test.
    ''' </summary>
    Private WithEvents reloj As New Timer With {.Interval = 50}

    Private Sub reloj_Tick(sender As Object, e As EventArgs) Handles reloj.Tick
        ' ToList takes a snapshot first, because closing a form changes Application.OpenForms
        ' while it is being enumerated.
        For Each f In Application.OpenForms.Cast(Of Form).Where(Function(x) x.GetType.Name = "MessageBoxForm").ToList()
            ' Reads the box's text from its non-public instance field by reflection. If no field
            ' has that name, GetField returns Nothing and the call throws.
            avisos.Add(CStr(f.GetType.GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f)))
            f.Close()
        Next
    End Sub

    ''' <summary>
    ''' Stops and releases the timer that NuevoDocumento started.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        reloj.Dispose()
    End Sub

    ' Raises the control's event (Click, LostFocus, CellClick...), so that it reaches the form's handler as the form joins it.
    Friend Shared Sub Evento(c As Control, nombre As String, Optional e As EventArgs = Nothing)
        e = If(e, EventArgs.Empty)
        ' GetMethod matches the On method whose single parameter is exactly e's runtime type.
        ' EventArgs.Empty finds OnClick or OnLostFocus, while CellEndEdit needs a
        ' DataGridViewCellEventArgs. Invoking the protected method raises the event, so the form's
        ' handlers run.
        c.GetType.GetMethod("On" & nombre, BindingFlags.NonPublic Or BindingFlags.Instance, Nothing, {e.GetType}, Nothing).Invoke(c, {e})
    End Sub

    ' A warehouse, two products, a package type and a container type; a saved header.
    Private Function NuevoDocumento() As frmDocumentosIngreso
        Conexion.Preparar()
        ' Each fixed row is deleted before it is inserted, so repeated runs start from the same
        ' data. Detail, package and container rows whose numint is no longer in zeta are also
        ' removed.
        For Each sql In {"Delete From modulo Where bodega = 9101", "Insert Into modulo (bodega, descrip, codubimall, codubisecm, codubimod, tipo) Values (9101, 'BODEGA PRUEBA', 'R1', 'M2', 'G3', 1)",
                         "Delete From productos Where codigo In ('DI-A', 'DI-B')", "Insert Into productos (codigo, descrip, umed) Values ('DI-A', 'PRODUCTO A', 10), ('DI-B', 'PRODUCTO B', 10)",
                         "Delete From tipo_bulto Where codigo = 91", "Insert Into tipo_bulto (codigo, descrip) Values (91, 'CAJAS')",
                         "Delete From zetadet Where numint Not In (Select numint From zeta)", "Delete From zetabultos Where numint Not In (Select numint From zeta)",
                         "Delete From zetacont Where numint Not In (Select numint From zeta)", "Delete From contenedores Where idcontenedor = 'TC40'", "Insert Into contenedores (idcontenedor, numbre) Values ('TC40', 'CONTENEDOR 40')"}
            funciones.consulta(sql)
        Next
        ' These globals are set before New, so they are already in place while the form is
        ' constructed and loaded.
        variables.tiposal = 101
        variables.tipodoc = 1
        variables.mprocedencia = "EXT"
        ' Started before Show, so message boxes raised during Load are closed as well.
        reloj.Start()
        Dim frm As New frmDocumentosIngreso
        frm.Show()
        frm.CboDestino.SelectedValue = 9101
        frm.Cboregion.SelectedValue = 13
        frm.Txtglosadoc.Text = "PRUEBA INGRESO"
        ' Saving the header puts the document number in TextBox1; the tests later use it as
        ' numint.
        Evento(frm.Btograbar, "Click")
        Return frm
    End Function

    ''' <summary>
    ''' Fills code, quantity and CIF, then presses the item save button as a user would.
    ''' </summary>
    Private Shared Sub Item(frm As frmDocumentosIngreso, codigo As String, cantidad As String, cif As String)
        frm.TxtCodigo.Text = codigo
        frm.txtcantidad.Text = cantidad
        frm.Txtcifitem.Text = cif
        Evento(frm.BtograbaItem, "Click")
    End Sub

    <Fact>
    Public Sub DeclaracionConDosItemesBultoYContenedorSeGrabaYSeRelee()
        Dim num As Integer
        Using frm = NuevoDocumento()
            ' The document number is taken after the header save and before the items are added.
            num = CInt(frm.TextBox1.Text)
            Item(frm, "DI-A", "10", "150")
            Item(frm, "DI-B", "4", "80")
            frm.cbotiposBultos.SelectedValue = 91
            frm.Txtcantidadbul.Text = "14"
            frm.Txtpeso.Text = "35.5"
            Evento(frm.BtoGrabarBul, "Click")
            frm.cbotipocontenedor.SelectedValue = "TC40"
            frm.Txtnumerocontenedor.Text = "mscu1234567"
            Evento(frm.btograbarcont, "Click")
        End Using
        ' A separate form rereads the saved document: TextBox1 receives the number, and losing
        ' focus loads everything from the database.
        Using frm As New frmDocumentosIngreso
            frm.Show()
            frm.TextBox1.Text = num
            Evento(frm.TextBox1, "LostFocus")
            Assert.Equal("PRUEBA INGRESO", frm.Txtglosadoc.Text)
            Assert.Equal("R1", frm.Txtrecinto.Text)
            Assert.Equal("XIII METROPOLITANA", frm.Cboregion.Text)
            Dim items = CType(frm.Datadetalle.DataSource, DataTable).Rows
            Assert.Equal({"DI-A", "DI-B"}, items.Cast(Of DataRow).Select(Function(r) r("codprodint").ToString))
            ' Unit CIF is the item CIF over its quantity: 150 / 10 = 15, and for the second item
            ' 80 / 4 = 20.
            Assert.Equal(15D, CDec(items(0)("cifuni")))
            Assert.Equal(20D, CDec(items(1)("cifuni")))
            ' The total adds the item CIFs, 150 + 80 = 230, shown with two decimals.
            Assert.Equal("230.00", frm.Txttotalcif.Text)
            Dim bulto = CType(frm.Databultos.DataSource, DataTable).Rows.Cast(Of DataRow).Single()
            Assert.Equal("CAJAS", bulto("nombul"))
            Assert.Equal(14, CInt(bulto("cantidad")))
            Assert.Equal(35.5D, CDec(bulto("peso")))
            ' The number was entered in lowercase and comes back in uppercase.
            Assert.Equal("MSCU1234567", CType(frm.Datacont.DataSource, DataTable).Rows.Cast(Of DataRow).Single()("nrocont"))
        End Using
        ' Across both forms, the only message expected is the one from the header save.
        Assert.Equal({"Documento Grabado N° " & num}, avisos)
    End Sub

    ' An item's FOB corrected in the detail grid (CellEndEdit, modifica_item) is saved with its cents.
    <Fact>
    Public Sub FobCorregidoEnLaGrillaSeGrabaConCentavos()
        Using frm = NuevoDocumento()
            Item(frm, "DI-A", "10", "150")
            frm.Datadetalle.Rows(0).Cells("foitem").Value = 140.75D
            ' The edited value goes into the cell before CellEndEdit is raised for that column and
            ' row 0.
            Evento(frm.Datadetalle, "CellEndEdit", New DataGridViewCellEventArgs(frm.Datadetalle.Columns("foitem").Index, 0))
            ' Reads the database directly, so the 75 cents must survive the save, not only the
            ' grid.
            Assert.Equal(140.75D, CDec(funciones.consulta("Select fobite From zetadet Where numint = @p0", CInt(frm.TextBox1.Text)).Rows(0)(0)))
        End Using
    End Sub

    <Fact>
    Public Sub ItemSinCodigoOSinCantidadSeRechaza()
        Using frm = NuevoDocumento()
            Item(frm, "", "5", "100")
            ' An empty code and a zero quantity are each rejected by the same check.
            Item(frm, "DI-A", "0", "100")
            Assert.Equal(0, funciones.consulta("Select * From zetadet Where numint = @p0", CInt(frm.TextBox1.Text)).Rows.Count)
        End Using
        Assert.Equal(2, avisos.Where(Function(a) a = "Debe Ingresar Código y Cantidad del Item").Count)
    End Sub

    <Fact>
    Public Sub OrganismoDeLaListaAutorizaUnItem()
        Using frm = NuevoDocumento()
            ' The custodian list must already be filled when the form opens.
            Assert.NotEqual(0, frm.cboalmacenista.Items.Count)
            Item(frm, "DI-A", "10", "150")
            frm.cboorganismos.SelectedValue = "1"
            Evento(frm.btograbaorg, "Click")
            Dim org = CType(frm.Dataorg.DataSource, DataTable).Rows.Cast(Of DataRow).Single()
            Assert.Equal({"1", "SAG"}, {org("codigo"), org("descrip")})
        End Using
        ' Only the header save notice appears, so adding the item and the agency shows no message.
        Assert.Equal(1, avisos.Count)
    End Sub

    <Fact>
    Public Sub CifCalculadoYAlmacenistaSeGrabanConLaCabecera()
        Using frm = NuevoDocumento()
            frm.txtfob.Text = "1000"
            frm.Chflete.Checked = True
            ' Validating is raised after checking the box, because a checked state by itself
            ' raises no handler here.
            Evento(frm.Chflete, "Validating", New System.ComponentModel.CancelEventArgs)
            frm.Chseguro.Checked = True
            frm.cboalmacenista.SelectedValue = 2
            Evento(frm.Btograbar, "Click")
            ' The stored procedure buscazeta, called with @xbusq, returns the saved header.
            Dim r = funciones.consulta("buscazeta", "@xbusq", CInt(frm.TextBox1.Text)).Rows(0)
            ' With FOB 1000, the expected freight is 50 and insurance 20, so CIF is 1000 + 50 + 20
            ' = 1070.
            Assert.Equal({1000D, 50D, 20D, 1070D}, {r("valfob"), r("valfle"), r("valseg"), r("valcifus")}.Select(Function(v) CDec(v)))
            Assert.Equal({"2", "ALMACENISTA ZONA FRANCA"}, {CStr(r("codigo_almacenista")), r("almacenista")})
        End Using
    End Sub
End Class
