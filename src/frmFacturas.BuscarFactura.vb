' Loads a note for invoicing into the form and lets the user edit its packages and containers.
' buscarfactura reads the header through the datosfacturar procedure and shows or hides the export
' controls by document type and by origin and destination codes. It fills the boxes, looks up the
' advance office and its term, and ends with detalle, which fills the line grid and computes
' totals into form-level fields. Packages and containers are keyed on the number in Txtfactura
' plus the note's document type. A double click loads a grid row and sets modbul or modicon, which
' makes the next save an update instead of an insert.
Imports System.Data.SqlClient
Imports System.Data.OleDb
Imports iTextSharp.text
Imports iTextSharp.text.pdf
Imports System.Text.ASCIIEncoding
Imports System.Security.Permissions
Imports System.Security.AccessControl
Namespace Renvalio
Partial Public Class frmFacturas
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Opens the pending-notes dialog modally and disposes it only after it closes, so the number
    ''' it leaves in mnota can be read safely afterwards.
    ''' </summary>
    Private Sub Btonotas_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Btonotas.Click
        Dim f As New frm_notaspendientes
        f.ShowDialog()
        f.Dispose()
        ' An empty mnota compares equal to Nothing in Visual Basic, so the box gets "0" rather
        ' than staying blank.
        Txtfactura.Text = mnota
        If Txtfactura.Text = Nothing Then
            Txtfactura.Text = 0

        End If
        ' Focusing the box raises GotFocus when focus actually moves, which reloads the package
        ' and container grids for the chosen number.
        Txtfactura.Focus()

    End Sub

    ''' <summary>
    ''' Runs only when Txtfactura is not empty, but the header key comes from Txtfolio. If no row is
    ''' found it only warns. If a row is found it fills the form, runs detalle and enables the
    ''' delete, approve and sign buttons.
    ''' </summary>
    Public Sub buscarfactura()
        If Txtfactura.Text <> "" Then

            Dim cnn As SqlConnection = getConnection()
            Dim cmd As New SqlCommand("datosfacturar", cnn)
            Dim dr As SqlDataReader

            cmd.Parameters.Add("@xnum", SqlDbType.Int)
            cmd.Parameters.Add("@xest", SqlDbType.Char, 20)

            ' The procedure parameter is an Int, so Txtfolio must hold a whole number or
            ' ExecuteReader raises a conversion error.
            cmd.Parameters("@xnum").Value = Txtfolio.Text
            cmd.Parameters("@xest").Value = "EN FACTURACION"

            cmd.CommandType = CommandType.StoredProcedure
            cmd.Connection = cnn
            dr = cmd.ExecuteReader()
            ' These run while dr is still open on cnn, which works because each of them takes its
            ' own connection from getConnection.
            detallebul()
            detallecont()
            If dr.Read = True Then

                ' tiposal is form-level state: 201 and 301 choose the control layout below, and it
                ' is also the tipodoc written for new packages and containers.
                tiposal = dr.Item("doc")


                'verifica si es una factura expo

                If tiposal = 201 Then
                    ' Each Procedencia/Destino pair sets its own layout. For a pair not listed
                    ' here, and for controls a branch does not name, visibility stays as the
                    ' previous search left it.
                    If dr.Item("Procedencia") = "EXT" And dr.Item("Destino") = "EXT" Then
                        cbopuntosControl.Visible = True
                        punto.Visible = True
                        Cbopaisdestino.Visible = True
                        CboAduana.Visible = True
                        CboAvanzadas.Visible = True
                        Cbotransporte.Visible = True
                        txtCodplazo.Visible = True
                        txtPlazo.Visible = True
                        lbdestino.Visible = True
                        lbavanzada.Visible = True
                        lbtransporte.Visible = True
                        Lbplazo.Visible = True
                        lbdias.Visible = True
                        lbaduana.Visible = True

                        Cbozonafranca.Visible = False
                        Cborestopais.Visible = False
                        Cbootraszonas.Visible = False
                        Cboregion.Visible = False
                    End If
                    If dr.Item("Procedencia") = "EXT" And dr.Item("Destino") = "ZFE" Then
                        cbopuntosControl.Visible = False
                        punto.Visible = False
                        Cbopaisdestino.Visible = False
                        CboAduana.Visible = False
                        CboAvanzadas.Visible = False
                        Cbotransporte.Visible = False
                        txtCodplazo.Visible = False
                        txtPlazo.Visible = False
                        lbdestino.Visible = True
                        lbdestino.Text = "Zona Extensión"
                        lbavanzada.Visible = False
                        lbtransporte.Visible = False
                        Lbplazo.Visible = False
                        lbdias.Visible = False
                        lbaduana.Visible = False

                        Cbootraszonas.Visible = True
                        Cborestopais.Visible = False
                        Cboregion.Visible = False
                    End If
                    ' Unlike the other branches, this one leaves cbopuntosControl and punto as
                    ' they were.
                    If dr.Item("Procedencia") = "EXT" And dr.Item("Destino") = "RDP" Then
                        Cbopaisdestino.Visible = False
                        CboAduana.Visible = False
                        CboAvanzadas.Visible = False
                        Cbotransporte.Visible = False
                        txtCodplazo.Visible = False
                        txtPlazo.Visible = False
                        lbdestino.Visible = True
                        lbdestino.Text = "Región Destino"
                        lbavanzada.Visible = False
                        lbtransporte.Visible = False
                        Lbplazo.Visible = False
                        lbdias.Visible = False
                        lbaduana.Visible = False

                        Cbozonafranca.Visible = False
                        Cborestopais.Visible = False
                        Cbootraszonas.Visible = False
                        Cboregion.Visible = True

                    End If
                    If dr.Item("Procedencia") = "EXT" And dr.Item("Destino") = "OZF" Then
                        cbopuntosControl.Visible = False
                        punto.Visible = False
                        Cbopaisdestino.Visible = False
                        CboAduana.Visible = True
                        CboAvanzadas.Visible = True
                        Cbotransporte.Visible = True
                        txtCodplazo.Visible = True
                        txtPlazo.Visible = True
                        lbdestino.Visible = True
                        lbdestino.Text = "Zona Franca"
                        lbavanzada.Visible = True
                        lbtransporte.Visible = True
                        Lbplazo.Visible = True
                        lbdias.Visible = True
                        lbaduana.Visible = True

                        Cbozonafranca.Visible = True
                        Cborestopais.Visible = False
                        Cbootraszonas.Visible = False
                        Cboregion.Visible = False

                    End If
                    If dr.Item("Procedencia") = "RDP" And dr.Item("Destino") = "EXT" Then
                        cbopuntosControl.Visible = True
                        punto.Visible = True
                        Cbopaisdestino.Visible = True
                        CboAduana.Visible = False
                        CboAvanzadas.Visible = False
                        Cbotransporte.Visible = True
                        txtCodplazo.Visible = False
                        txtPlazo.Visible = False
                        lbdestino.Visible = True
                        lbdestino.Text = "País Destino"
                        lbavanzada.Visible = False
                        lbtransporte.Visible = True
                        Lbplazo.Visible = False
                        lbdias.Visible = False
                        lbaduana.Visible = False

                        Cbozonafranca.Visible = False
                        Cborestopais.Visible = False
                        Cbootraszonas.Visible = False
                        Cboregion.Visible = False

                    End If
                    If dr.Item("Procedencia") = "RDP" And dr.Item("Destino") = "RDP" Then
                        cbopuntosControl.Visible = True
                        punto.Visible = True
                        Cbopaisdestino.Visible = False
                        CboAduana.Visible = False
                        CboAvanzadas.Visible = False
                        Cbotransporte.Visible = True
                        txtCodplazo.Visible = False
                        txtPlazo.Visible = False
                        lbdestino.Visible = True
                        lbdestino.Text = "Region Destino"
                        lbavanzada.Visible = False
                        lbtransporte.Visible = True
                        Lbplazo.Visible = False
                        lbdias.Visible = False
                        lbaduana.Visible = False

                        Cbozonafranca.Visible = False
                        Cborestopais.Visible = False
                        Cbootraszonas.Visible = False
                        Cboregion.Visible = True

                    End If
                End If

                ' Type 203 only fills the client name and address and shows the enclosure list. It
                ' has no Case in the Select below.
                If tiposal = 203 Then
                    txtcliente.Text = dr.Item("nombre").ToString.ToUpper
                    txtdircli.Text = dr.Item("direccion").ToString.ToUpper
                    Cborecintos.Visible = True
                End If
                ' Type 301 hides the address and the export controls and shows only the free-zone
                ' and enclosure lists.
                If tiposal = 301 Then
                    Cborecintos.Visible = True
                    txtdircli.Visible = False
                    Cbopaisdestino.Visible = False
                    CboAduana.Visible = False
                    CboAvanzadas.Visible = False
                    Cbotransporte.Visible = False
                    txtCodplazo.Visible = False
                    txtPlazo.Visible = False
                    lbdestino.Visible = True
                    lbdestino.Text = "Zona Franca"
                    lbavanzada.Visible = False
                    lbtransporte.Visible = False
                    Lbplazo.Visible = False
                    lbdias.Visible = False
                    lbaduana.Visible = False

                    Cbootraszonas.Visible = False
                    Cbozonafranca.Visible = True
                    Cbozonafranca.SelectedValue = dr.Item("otrazonas")
                    Cborestopais.Visible = False

                    Cborecintos.SelectedValue = dr.Item("boddes")

                End If
                ' These columns are assigned without a DBNull check, so a null value in any of
                ' them raises an error at that assignment.
                DateFactura.Value = dr.Item("fechadoc")
                tipodoc = dr.Item("tipdoc")
                cabimp = dr.Item("impuesto")
                codcli = dr.Item("idcliente")
                txtrutAdq.Text = dr.Item("rutadq")
                Txtdigadq.Text = dr.Item("digveradq")
                ' Type 201 fills the client here; 301 repeats the visibility set earlier. Other
                ' types fall through without changes.
                Select Case (tiposal)
                    Case 201
                        txtcliente.Text = dr.Item("nombre").ToString.ToUpper
                        txtdircli.Text = dr.Item("direccion").ToString.ToUpper
                        txtdircli.Visible = True
                        Cborecintos.Visible = False
                    Case 301
                        Cborecintos.Visible = True
                        txtdircli.Visible = False

                End Select

                ' This runs for every type after the 301 branch, so codubirecc replaces the boddes
                ' value chosen there.
                Cborecintos.SelectedValue = dr.Item("codubirecc")

                Txtmanzana.Text = dr.Item("codubimanc")
                Txtgalpon.Text = dr.Item("codubigalc")
                Cboformasdepagos.SelectedValue = dr.Item("venta")
                tipdoc = dr.Item("tipdoc")
                CboMoneda.SelectedValue = dr.Item("monorigen")
                Cbomodedaventa.SelectedValue = dr.Item("modven")

                ' The dollar rate comes from the form-level mdolar, not from the row.
                txtdolar.Text = mdolar

                'segunda parte    




                cboProcedencias.SelectedValue = dr.Item("procedencia")
                ' These selections run for every type, even when the target list is hidden. For
                ' 301, Cbozonafranca is set again from the same otrazonas column.
                CboDestino.SelectedValue = dr.Item("destino")
                Cbopaisdestino.SelectedValue = dr.Item("codpaides")
                CboAduana.SelectedValue = dr.Item("codadu")
                CboAvanzadas.SelectedValue = dr.Item("codava")
                Cbotransporte.SelectedValue = dr.Item("codvia")

                Cbootraszonas.SelectedValue = dr.Item("zonaextencion")
                Cbozonafranca.SelectedValue = dr.Item("otrazonas")
                Cborestopais.SelectedValue = dr.Item("restopais")
                Cboregion.SelectedValue = dr.Item("codregion")
                Txtpasaporte.Text = dr.Item("pasaporte")

                Txtnumsii.Text = dr.Item("resol_sii")
                Datesii.Value = dr.Item("fecha_sii")
                Txtnumresol.Text = dr.Item("resadu")
                DateResol.Value = dr.Item("fecha_resol")
                Txtutm.Text = dr.Item("valor_utm")
                TxttotalUtm.Text = dr.Item("total_utm")
                cbopuntosControl.SelectedValue = dr.Item("puntoControl")

                ' Only obser is checked for DBNull; an empty note shows as an empty string.
                txtglosa.Text = IIf(IsDBNull(dr.Item("obser")) = True, "", dr.Item("obser"))

                ' The first reader is closed before the next command runs on the same connection,
                ' because a SqlConnection allows only one open reader at a time. codava is read
                ' before the close, and the lookup is keyed on it.
                If dr.Item("codava") > 0 Then
                    Dim codAvanzada As Object = dr.Item("codava")
                    dr.Close()
                    Dim ecmd As New SqlCommand("avanzada", cnn)
                    Dim ddr As SqlDataReader

                    ecmd.Parameters.Add("@xcodigo", SqlDbType.Int)
                    ecmd.Parameters("@xcodigo").Value = codAvanzada
                    ecmd.Connection = cnn

                    ecmd.CommandType = CommandType.StoredProcedure
                    ddr = ecmd.ExecuteReader
                    If ddr.Read = True Then
                        txtCodplazo.Text = ddr.Item("codsalida")
                    Else
                        txtCodplazo.Text = ""
                        txtPlazo.Text = ""
                    End If

                    ddr.Close()

                    ' The term in days is read over a fresh connection from codsalida, keyed on
                    ' the code just placed in txtCodplazo.
                    Dim cnn1 As SqlConnection = getConnection()

                    Sql = "Select * from codsalida where codplacum=@codplacum"
                    Dim cmdPlazo As New SqlCommand(Sql, cnn1)
                    ' When avanzada returned no row the key is an empty string, and txtPlazo stays
                    ' cleared unless codsalida has a row with that empty key.
                    cmdPlazo.Parameters.AddWithValue("@codplacum", txtCodplazo.Text)

                    Dim dr2 As SqlDataReader = cmdPlazo.ExecuteReader()
                    If dr2.Read = True Then
                        txtPlazo.Text = dr2.Item("dias")
                    End If
                    dr2.Close()
                    cnn1.Close()
                End If

                ' detalle opens its own connection, so it does not depend on dr having been
                ' closed. In the codava-zero path dr is still open here.
                detalle()

                Btoeliminar.Enabled = True
                BtoVisar.Enabled = True
                Btofirmar.Enabled = True
                btoSolfirmar.Enabled = True

            Else
                MsgBox("No se ha Encontrado datos", MsgBoxStyle.Exclamation)
            End If
            ' When codava is zero or less, txtCodplazo and txtPlazo keep the text from the
            ' previous search.
            cnn.Close()

        End If

    End Sub
    ''' <summary>
    ''' Entering the box turns an empty value into "0" and reloads both grids, so they always match
    ''' the number shown.
    ''' </summary>
    Private Sub Txtfactura_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txtfactura.GotFocus
        If Txtfactura.Text = Nothing Then
            Txtfactura.Text = 0
        End If
        detallebul()
        detallecont()
    End Sub

    ''' <summary>
    ''' Accepts only digits and a single decimal point; any other key is swallowed by setting
    ''' Handled.
    ''' </summary>
    Private Sub Txtfactura_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Txtfactura.KeyPress

        Dim Texto As String
        Dim Contador As Byte
        Texto = Txtfactura.Text
        Contador = 0
        ' Contador ends as the number of dots already typed: "12.5" splits into two pieces, giving
        ' 1, so a second "." is rejected.
        For i = 0 To Texto.Split(".").Length - 1
            Contador += 1
        Next
        Contador -= 1
        If (Not Char.IsDigit(e.KeyChar) And e.KeyChar <> ".") Or
                        (e.KeyChar = "." And Contador <> 0) Then
            e.Handled = True
        End If
        ' Backspace is always let through, even though the first test rejects it as a non-digit.
        If e.KeyChar = Chr(8) Then
            e.Handled = False
        End If
    End Sub

    ''' <summary>
    ''' Loads the note's lines from SpFactura keyed on Txtfolio into the grid, then sums the CIF and
    ''' sale totals and the tax that cabimp selects.
    ''' </summary>
    Public Sub detalle()
        Dim cnn As SqlConnection = getConnection()
        dSDoc = New DataSet : mtotalcif = 0 : mtotalvta = 0
        Dim dtdetalle As New DataTable
        Dim dtdeitem As New DataTable
        Dim dr2 As DataRow
        Dim cmd As New SqlCommand("SpFactura", cnn)
        cmd.Parameters.Add("@xbus", SqlDbType.Int)
        cmd.Parameters("@xbus").Value = Txtfolio.Text
        cmd.CommandType = CommandType.StoredProcedure
        dtdetalle.TableName = "detallenota"
        dtdeitem.TableName = "deitem"
        dtdetalle.Load(cmd.ExecuteReader())
        dtdeitem.Load(cmd.ExecuteReader())
        Try
            Dim da As New SqlDataAdapter(cmd)
            Dim ddatadeta As DataTable
            Dim ditems As DataTable
            ddatadeta = dtdetalle
            ditems = dtdetalle
            If dtdetalle.Rows.Count > 0 Then
                btoimprimir.Enabled = True
            End If
            Datadetalle.DataSource = dtdetalle
            ' The totals are summed from dSDoc's "detalle" table, not from the grid's dtdetalle.
            ' Each call starts from an empty table and totals, so a second search doesn't add twice.
            da.Fill(dSDoc, "detalle")
            For Each dr2 In dSDoc.Tables("detalle").Rows

                ' Each line is rounded to two decimals before it is added. For example, 2.5 × 3 =
                ' 7.5 and 1.333 × 3 = 3.999 → 4.00 give a CIF total of 11.5.
                mtotalcif += Math.Round(dr2.Item("cifuni") * dr2.Item("cantidad"), 2)
                mtotalvta += Math.Round(dr2.Item("vtauni") * dr2.Item("cantidad"), 2)
            Next

            ' Type 1 applies the imley18211 percentage to the CIF total; with a rate of 10, a CIF
            ' of 11.5 gives 1.15. Type 2 applies imiva to the sale total. For any other value
            ' neither field changes, so both keep earlier values.
            Select Case (cabimp)
                Case 1
                    ley18211 = Math.Round(((mtotalcif * imley18211) / 100), 2)
                    mtotiva = 0
                Case 2
                    ley18211 = 0
                    mtotiva = Math.Round(((mtotalvta * imiva) / 100), 2)
            End Select

        Catch ex As Exception
            ' Any failure is rethrown with its message after Finally closes the connection, so the
            ' total boxes below are not updated.
            Throw New ApplicationException(ex.Message.ToString)
        Finally
            cnn.Close()
        End Try
        ' The boxes are set only after a successful load, from the form-level totals computed
        ' above.
        Txttotalcif.Text = mtotalcif
        txttotal.Text = mtotalvta
        Txtiva.Text = mtotiva
        Txtley.Text = ley18211

    End Sub


    ''' <summary>
    ''' The packages of the note in Txtfactura for the document type of the note (its own, not the
    ''' global tiposal that buscarfactura sets only later), with the name of each package type.
    ''' </summary>
    Public Sub detallebul()
        Dim cnn As SqlConnection = getConnection()
        Dim dtbultos As New DataTable
        Dim cmd As New SqlCommand("Select b.id, t.descrip As nombul, b.idbultos, b.cantidad, b.peso, b.descrip, b.tipodoc, b.numint " &
            "From notabultos b Left Join tipo_bulto t On t.codigo = b.idbultos Where b.numint = @numint And b.tipodoc = @tipodoc Order By b.id", cnn)
        ' Val reads the leading number, so "12abc" queries note 12, while text with no leading
        ' digits queries note 0.
        cmd.Parameters.AddWithValue("@numint", Val(Txtfactura.Text))
        cmd.Parameters.AddWithValue("@tipodoc", tipoNota())
        dtbultos.Load(cmd.ExecuteReader())
        Databultos.DataSource = dtbultos
        cnn.Close()
    End Sub

    ''' <summary>The containers of the note in Txtfactura for the document type of the note.</summary>
    Public Sub detallecont()
        Dim cnn As SqlConnection = getConnection()
        Dim dtcont As New DataTable
        Dim cmd As New SqlCommand("notadetallecont", cnn)
        cmd.CommandType = CommandType.StoredProcedure
        cmd.Parameters.Add("@numint", SqlDbType.Int).Value = Val(Txtfactura.Text)
        cmd.Parameters.Add("@tipodoc", SqlDbType.Int).Value = tipoNota()
        dtcont.Load(cmd.ExecuteReader())
        Datacont.DataSource = dtcont
        cnn.Close()
    End Sub

    ''' <summary>The document type (nota.tipdoc) of the note in Txtfactura; tiposal while there is none.</summary>
    Private Function tipoNota() As Integer
        Dim t As DataTable = funciones.consulta("Select tipdoc From nota Where numint = @p0", Val(Txtfactura.Text))
        ' The first column of the first row is the note's type. Before the note exists, the
        ' current tiposal is used instead.
        Return If(t.Rows.Count > 0, t.Rows(0)(0), tiposal)
    End Function


    ''' <summary>A double click takes the package to the boxes above the grid, to be changed or deleted.</summary>
    Private Sub Databultos_CellContentDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Databultos.CellContentDoubleClick
        ' A double click on the header row gives a negative index and is ignored.
        If e.RowIndex < 0 Then Exit Sub
        Dim fila As DataGridViewRow = Databultos.Rows(e.RowIndex)
        modbul = 1
        ' The grid columns are read by their own names (canti, des), which are not the query's
        ' column names.
        modibultos = fila.Cells("id").Value
        cbotiposBultos.SelectedValue = fila.Cells("idbultos").Value
        Txtcantidadbul.Text = fila.Cells("canti").Value
        Txtpeso.Text = fila.Cells("peso").Value
        txtdesbultos.Text = fila.Cells("des").Value.ToString
        BtoEliminaBul.Enabled = True
    End Sub

    ''' <summary>Saves the package in the boxes: a new one, or the one taken from the grid (modbul 1).</summary>
    Private Sub BtoGrabarBul_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtoGrabarBul.Click
        ' Saving needs a non-zero number in Txtfactura, because new rows are tied to it.
        If Val(Txtfactura.Text) = 0 Then
            MsgBox("Debe Ingresar N° Auxiliar ", MsgBoxStyle.Critical, "Bultos")
            Exit Sub
        End If
        Try
            Dim cnn As SqlConnection = getConnection()
            Dim cmd As New SqlCommand("Insert Into notabultos (numint, tipodoc, idbultos, cantidad, peso, descrip) Values (@numint, @tipodoc, @idbultos, @cantidad, @peso, @descrip)", cnn)
            ' In edit mode the insert text is replaced and only the row id is bound, so an update
            ' keeps the package's note and type.
            If modbul = 1 Then
                cmd.CommandText = "Update notabultos Set idbultos = @idbultos, cantidad = @cantidad, peso = @peso, descrip = @descrip Where id = @id"
                cmd.Parameters.AddWithValue("@id", modibultos)
            Else
                cmd.Parameters.AddWithValue("@numint", Val(Txtfactura.Text))
                ' A new package is stored with tiposal as its type. The grid reload filters by
                ' tipoNota, so the row appears only when both give the same type.
                cmd.Parameters.AddWithValue("@tipodoc", tiposal)
            End If
            cmd.Parameters.AddWithValue("@idbultos", cbotiposBultos.SelectedValue)
            cmd.Parameters.AddWithValue("@cantidad", Val(Txtcantidadbul.Text))
            cmd.Parameters.AddWithValue("@peso", CDec(Val(Txtpeso.Text)))
            cmd.Parameters.AddWithValue("@descrip", txtdesbultos.Text)
            cmd.ExecuteNonQuery()
            cnn.Close()
            ' Clearing the boxes resets modbul to 0, so the next save inserts unless a row is
            ' double-clicked again.
            Button5_Click(sender, e)
            detallebul()
        Catch ex As Exception
            MsgBox("Error de Aplicación : " & ex.Message, MsgBoxStyle.Information, "Error")
        End Try
    End Sub

    ''' <summary>
    ''' Deletes the row whose id is in modibultos. The button is enabled only after a double click
    ''' loads a row.
    ''' </summary>
    Private Sub BtoEliminaBul_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtoEliminaBul.Click
        Dim cnn As SqlConnection = getConnection()
        Dim cmd As New SqlCommand("Delete From notabultos Where id = @id", cnn)
        cmd.Parameters.AddWithValue("@id", modibultos)
        cmd.ExecuteNonQuery()
        cnn.Close()
        Button5_Click(sender, e)
        detallebul()
    End Sub

    ''' <summary>Clears the package boxes for a new package.</summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        ' Resetting the mode and the id here is what turns the next save back into an insert.
        modbul = 0
        modibultos = 0
        Txtcantidadbul.Text = "0"
        Txtpeso.Text = "0"
        txtdesbultos.Text = ""
        BtoEliminaBul.Enabled = False
    End Sub

    ''' <summary>
    ''' Reloads the package grid without changing the edit boxes.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        detallebul()
    End Sub

    ''' <summary>A double click takes the container to the boxes above the grid, to be changed or deleted.</summary>
    Private Sub Datacont_CellContentDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Datacont.CellContentDoubleClick
        ' A double click on the header row gives a negative index and is ignored.
        If e.RowIndex < 0 Then Exit Sub
        Dim fila As DataGridViewRow = Datacont.Rows(e.RowIndex)
        modicon = 1
        modicontenedor = fila.Cells("idcont").Value
        cbotipocontenedor.SelectedValue = fila.Cells("idcontenedor").Value
        Txtnumerocontenedor.Text = fila.Cells("nrocont").Value.ToString
        btoeliminacont.Enabled = True
    End Sub

    ''' <summary>Saves the container in the boxes: a new one, or the one taken from the grid (modicon 1).</summary>
    Private Sub btograbarcont_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btograbarcont.Click
        ' Saving needs a non-zero number in Txtfactura, because new containers are tied to it.
        If Val(Txtfactura.Text) = 0 Then
            MsgBox("Debe Ingresar N° Auxiliar ", MsgBoxStyle.Critical, "Contenedores")
            Exit Sub
        End If
        Try
            Dim cnn As SqlConnection = getConnection()
            Dim cmd As New SqlCommand("Insert Into notacontenedor (numint, tipodoc, idcontenedor, nrocont) Values (@numint, @tipodoc, @idcontenedor, @nrocont)", cnn)
            ' In edit mode only idcont is bound, so the update keeps the container's note and
            ' type; new containers take tiposal as their type.
            If modicon = 1 Then
                cmd.CommandText = "Update notacontenedor Set idcontenedor = @idcontenedor, nrocont = @nrocont Where idcont = @idcont"
                cmd.Parameters.AddWithValue("@idcont", modicontenedor)
            Else
                cmd.Parameters.AddWithValue("@numint", Val(Txtfactura.Text))
                cmd.Parameters.AddWithValue("@tipodoc", tiposal)
            End If
            cmd.Parameters.AddWithValue("@idcontenedor", cbotipocontenedor.SelectedValue)
            cmd.Parameters.AddWithValue("@nrocont", Txtnumerocontenedor.Text)
            cmd.ExecuteNonQuery()
            cnn.Close()
            Button7_Click(sender, e)
            detallecont()
        Catch ex As Exception
            MsgBox("Error de Aplicación : " & ex.Message, MsgBoxStyle.Information, "Error")
        End Try
    End Sub

    ''' <summary>
    ''' Deletes the container whose id is in modicontenedor. The button is enabled only after a
    ''' double click loads a row.
    ''' </summary>
    Private Sub btoeliminacont_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btoeliminacont.Click
        Dim cnn As SqlConnection = getConnection()
        Dim cmd As New SqlCommand("Delete From notacontenedor Where idcont = @idcont", cnn)
        cmd.Parameters.AddWithValue("@idcont", modicontenedor)
        cmd.ExecuteNonQuery()
        cnn.Close()
        Button7_Click(sender, e)
        detallecont()
    End Sub

    ''' <summary>Clears the container boxes for a new container.</summary>
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        ' Resetting modicon and modicontenedor here makes the next save an insert again.
        modicon = 0
        modicontenedor = 0
        Txtnumerocontenedor.Text = ""
        btoeliminacont.Enabled = False
    End Sub

    ''' <summary>
    ''' Reloads the container grid without changing the edit boxes.
    ''' </summary>
    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        detallecont()
    End Sub
 
End Class
End Namespace
