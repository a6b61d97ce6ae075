' Lets the user choose a note by number, view its item lines in a grid, edit unit sale prices and
' descriptions, print it, and send it to invoicing. Company data and tax values are read once when
' the form loads and kept in fields for the print and send steps. Leaving the note-number box runs
' detalle, which fills the grid and the CIF and sale totals; saving edits or sending runs detalle
' again. Sending takes two steps: Button4 asks for confirmation and shows the invoice panel, then
' BtoAceptar takes the invoice number and runs the send procedure.
Imports System.Data.SqlClient
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions
Namespace Renvalio
Public Class frmModificarValores
    ''' <summary>
    ''' Running totals for the current note, reset to zero at the start of every detalle call.
    ''' </summary>
    Dim mtotalcif As Decimal
    Dim mtotalvta As Decimal
    ''' <summary>
    ''' Set in Load; all three go to the printed report, and the first eight characters of
    ''' rut_empresa also go to the send procedure.
    ''' </summary>
    Dim empresa As String
    Dim direccion_empresa As String
    Dim rut_empresa As String
    Dim ley18211 As Decimal
    Dim clValida As New ClValidacion.ValidaTexts
    Private Sub frmModificarValores_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
        ' Enter is swallowed and replaced by a Tab keystroke, so focus moves to the next control.
        If e.KeyChar = ChrW(Keys.Enter) Then
            e.Handled = True
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub frmModificarValores_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' Starts at zero so that losing focus before a note is chosen still gives detalle_nota a
        ' whole number.
        Txtfactura.Text = 0
        Dim cn As SqlConnection = getConnection()
        Dim cmd As New SqlCommand("datos_empresa", cn)
        Dim dr As SqlDataReader
        cmd.CommandType = CommandType.StoredProcedure
        ' ExecuteReader needs an open connection, so getConnection must hand one back already
        ' opened.
        dr = cmd.ExecuteReader()

        ' Only the first row is read; if none comes back, the fields stay empty and variables.miva
        ' keeps its earlier value.
        If dr.Read Then
            empresa = dr("nombre").ToString().Trim
            direccion_empresa = dr("direccion").ToString().Trim
            ' For example, rut "12345678" and digv "9" give "12345678-9".
            rut_empresa = dr("rut").ToString().Trim + "-" + dr("digv").ToString().Trim
            ley18211 = dr("impley")
            ' Kept in the shared variables module, where BtoAceptar reads it back as @iva.
            variables.miva = dr("iva")
        End If
        dr.Close()
        cn.Close()
    End Sub
    Private Sub Button3_Click(sender As System.Object, e As System.EventArgs) Handles Button3.Click
        Dim Fnotaspendientes As New frm_notaspendientes
        Fnotaspendientes.ShowDialog()
        Fnotaspendientes.Dispose()
        ' The dialog leaves its choice in variables.mnota; giving the box focus means the next
        ' loss of focus loads that note.
        Txtfactura.Text = variables.mnota
        Txtfactura.Focus()
    End Sub

    Private Sub Txtfactura_LostFocus(sender As Object, e As System.EventArgs) Handles Txtfactura.LostFocus
        detalle()
    End Sub
    ''' <summary>
    ''' Binds the note's lines to the grid and recomputes both totals. It is called on leaving the
    ''' note box, after saving edits and after sending.
    ''' </summary>
    Public Sub detalle()
        mtotalcif = 0
        mtotalvta = 0
        Dim cmd As SqlCommand
        Dim cn As SqlConnection
        Dim ds As New DataSet
        cn = getConnection()
        Dim dt As New DataTable
        Dim dtDeitem As New DataTable

        cmd = New SqlCommand("detalle_nota", cn)
        cmd.Parameters.Add("@xbus", SqlDbType.Int)
        cmd.Parameters("@xbus").Value = Txtfactura.Text
        cmd.CommandType = CommandType.StoredProcedure

        dt.TableName = "detallenota"
        dtDeitem.TableName = "deitem"
        ' Each load, and the adapter fill below, runs detalle_nota again on the same command. The
        ' grid shows the first result, while the totals are summed from the adapter's copy.
        dt.Load(cmd.ExecuteReader)
        dtDeitem.Load(cmd.ExecuteReader)


        Try
            Dim da As New SqlDataAdapter(cmd)
            Dim dtm, dtv As DataTable
            Dim cb As Object
            dtm = dt
            dtv = dt

            Datadetalle.DataSource = dt
            da.Fill(ds, "detalle")
            For Each cb In ds.Tables("detalle").Rows
                ' Each line is rounded to cents before it is added. For example, lines (1.25 × 4)
                ' and (2.10 × 3) give 5.00 + 6.30 = 11.30.
                mtotalcif = mtotalcif + Math.Round(cb("cifuni") * cb("cantidad"), 2)
                mtotalvta = mtotalvta + Math.Round(cb("vtauni") * cb("cantidad"), 2)
            Next

        Catch ex As Exception
            MsgBox("Error de Aplicación : " + ex.Message, MsgBoxStyle.Information, "Sistema SVE")
        End Try
        ' Separators follow the current culture, so 1234.5 shows as "1,234.50" under a US culture.
        Txttotalcif.Text = Format(mtotalcif, "###,###,##0.00")
        txttotal.Text = Format(mtotalvta, "###,###,##0.00")
        cn.Close()
    End Sub

    Private Sub BtoSalir_Click(sender As Object, e As System.EventArgs) Handles BtoSalir.Click
        Me.Close()
    End Sub

    Private Sub Txtfactura_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles Txtfactura.KeyPress
        clValida.NumeroEnt(e, Txtfactura)
    End Sub

    Private Sub Datadetalle_EditingControlShowing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewEditingControlShowingEventArgs) Handles Datadetalle.EditingControlShowing
        Dim veditar As TextBox
        veditar = CType(e.Control, TextBox)
        AddHandler veditar.KeyPress, AddressOf validar_Keypress
    End Sub
    Private Sub validar_Keypress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        Dim columna As Integer
        columna = Datadetalle.CurrentCell.ColumnIndex()
        Dim decimales As String
        decimales = Threading.Thread.CurrentThread.CurrentCulture.NumberFormat.NumberDecimalSeparator
        ' Only cells in columns 0 and 8 are filtered; keys typed in other columns pass through
        ' unchanged.
        If columna = 8 Or columna = 0 Then
            Const KEYCHAR_BACKSPACE As Char = ChrW(Keys.Back)
            Dim caracter As Char = e.KeyChar
            Dim texto As TextBox = CType(sender, TextBox)
            ' And binds tighter than Or, so a digit or backspace is always allowed, while the
            ' decimal separator is allowed only if the text does not already hold one.
            If Char.IsNumber(caracter) Or caracter = KEYCHAR_BACKSPACE Or caracter = decimales And Not texto.Text.Contains(decimales) Then
                e.Handled = False
            Else
                e.Handled = True
            End If
        End If
    End Sub

    Private Sub BtoActualizar_Click(sender As System.Object, e As System.EventArgs) Handles BtoActualizar.Click
        Dim cn As SqlConnection = getConnection()
        Dim cmd As SqlCommand
        Dim patam As SqlParameter
        ' Writes every grid row back through SpmidificaAuxiliar, one command per row, keyed by
        ' note number and item.
        For Each f As DataGridViewRow In Datadetalle.Rows
            cmd = New SqlCommand("SpmidificaAuxiliar", cn)
            cmd.CommandType = CommandType.StoredProcedure
            patam = cmd.Parameters.AddWithValue("@numint", Txtfactura.Text)
            patam = cmd.Parameters.AddWithValue("@item", f.Cells("numite").Value)
            patam = cmd.Parameters.AddWithValue("@vtauni", f.Cells("vtauni").Value)
            patam = cmd.Parameters.AddWithValue("@des", RTrim(f.Cells("descrip").Value))
            cmd.ExecuteScalar()
            cmd.Dispose()
        Next
        cn.Close()
        ' Reloads from the database so the grid and totals show the saved values.
        detalle()
    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        '1ro , se conecta sql server 
        Dim cn As SqlConnection = getConnection()
        ''2do : se define el comando que ejecutara la contulta
        Dim cmd As SqlCommand = New SqlCommand("imprimir_Decsalida", cn)
        ''3ro , se define como un procedimiento almacendo 
        cmd.CommandType = CommandType.StoredProcedure
        ''5to se definen los parametros 
        cmd.Parameters.Add("@x_factura", SqlDbType.Int)
        cmd.Parameters("@x_factura").Value = Txtfactura.Text
        Dim da As New SqlDataAdapter(cmd)
        '-----------------------------------------------------------------
        Dim cmds As SqlCommand = New SqlCommand("imprimir_Decdetalle", cn)
        cmds.CommandType = CommandType.StoredProcedure
        cmds.Parameters.Add("@x_factura", SqlDbType.Int)
        cmds.Parameters("@x_factura").Value = Txtfactura.Text
        Dim das As New SqlDataAdapter(cmds)
        '4 to se definen los DataAdapter 
        Dim ds As New DataSet
        ' The header and detail results go into separate tables of one DataSet, which becomes the
        ' report's data source.
        da.Fill(ds, "cabecera")
        das.Fill(ds, "detalle")
        cn.Close()
        ''9no se imprime
        Dim rArti As New Imprimir_Auxiliar
        rArti.SetDataSource(ds)
        ' Company values cached in Load are passed as report parameters.
        rArti.SetParameterValue("empresa", empresa)
        rArti.SetParameterValue("direccion_empresa", direccion_empresa)
        rArti.SetParameterValue("rut_empresa", rut_empresa)
        frmImprimirVista.ReportVista.ReportSource = rArti
        frmImprimirVista.ShowDialog()
    End Sub

    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    Private Sub BtoAceptar_Click(sender As System.Object, e As System.EventArgs) Handles BtoAceptar.Click
        ' Val reads leading digits only, so "abc" gives 0 and is rejected, while "12x" gives 12
        ' and is accepted.
        If Val(Txtfac.Text) = 0 Then
            MsgBox("Valor de ingreso No Valido", MsgBoxStyle.Exclamation, "N° Factura no Valida")
            Txtfac.Focus()
            Exit Sub
        End If
        ' The panel is hidden before the send runs, so it stays hidden even if the call fails.
        Pfactura.Visible = False
        Dim cn As SqlConnection = Nothing
        Try
            cn = getConnection()
            Dim cmd As New SqlCommand("SpEnviaAuxiliar", cn)
            Dim param As SqlParameter
            cmd.CommandType = CommandType.StoredProcedure
            param = cmd.Parameters.AddWithValue("@num", Txtfactura.Text)
            param = cmd.Parameters.AddWithValue("@xestado", "EN FACTURACION")
            param = cmd.Parameters.AddWithValue("@xfolio", Txtfac.Text)
            param = cmd.Parameters.AddWithValue("@xfechafac", Date.Now)
            ' For example, "12345678-9" gives "12345678".
            param = cmd.Parameters.AddWithValue("@rutusu", Mid(rut_empresa, 1, 8))
            param = cmd.Parameters.AddWithValue("@digusu", variables.digusuario)
            param = cmd.Parameters.AddWithValue("@xley", ley18211)
            param = cmd.Parameters.AddWithValue("@doc", variables.tipodoc)
            param = cmd.Parameters.AddWithValue("@iva", variables.miva)
            ' Output parameter holding up to 200 characters; the procedure's message is shown to
            ' the user after the call.
            param = cmd.Parameters.AddWithValue("@msg", "")
            param.Direction = ParameterDirection.Output
            param.Size = 200
            cmd.ExecuteScalar()
            ' Refreshes the grid and totals before the confirmation message and the form closes.
            detalle()
            MessageBox.Show(cmd.Parameters("@msg").Value.ToString, _
                          "Actualización Registros", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Me.Close()
        Catch ex As Exception
            MsgBox("Error de Aplicación : " + ex.Message, MsgBoxStyle.Information, "Error")
        Finally
            If cn IsNot Nothing Then cn.Close()
        End Try
    End Sub

    Private Sub Button4_Click(sender As System.Object, e As System.EventArgs) Handles Button4.Click
        Dim result As MsgBoxResult = MsgBox("Envia Auxiliar :" + Txtfactura.Text + " Factura", MsgBoxStyle.YesNo + MsgBoxStyle.Exclamation, "Enviar Auxiliar")
        If result = MsgBoxResult.Yes Then
            envio()
        End If
    End Sub
    Public Sub envio()
        ' Showing the panel only exposes the invoice-number entry; nothing is sent until
        ' BtoAceptar runs.
        Pfactura.Visible = True
    End Sub
End Class
End Namespace
