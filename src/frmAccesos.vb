Imports System.Threading
Imports System.Globalization
Imports System.Data.DataTable
Imports System.Data.DataRow
Imports System.Data.SqlClient.SqlConnection


Namespace Renvalio
Public Class frmAccesos
    Dim p As Date ' variable fecha actual
    Private Sub btosalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btosalir.Click
        Application.Exit()
    End Sub
 

    ''' <summary>
    ''' Loads the chosen user's row through the stored procedure claves, then checks in order that a
    ''' user is chosen, a password is typed, the password matches, and the rate is nonzero. Only
    ''' when every check passes does it read the company data, maybe store the rate, and open
    ''' frmMenu.
    ''' </summary>
    Private Sub btoIngresar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btoIngresar.Click
        Dim da As SqlClient.SqlDataAdapter
        Dim ds As New DataSet
        Dim cm As SqlClient.SqlCommand
        Dim dt As Data.DataRow
        Dim cn As SqlClient.SqlConnection

        cn = getConnection()
        cm = New SqlClient.SqlCommand("claves", cn)
        cm.CommandType = CommandType.StoredProcedure

        cm.Parameters.Add("@codigo", SqlDbType.Int)
        ' SelectedValue holds the codigo column, because the Load handler sets ValueMember to
        ' codigo.
        cm.Parameters("@codigo").Value = cboUsuarios.SelectedValue

        da = New SqlClient.SqlDataAdapter(cm)
        da.Fill(ds, "claves")
        cn.Close()
        ' If several rows come back, each one overwrites the same globals, so the last row wins.
        ' With no rows mclave is blank, so any typed password fails the match check below.
        If ds.Tables("claves").Rows.Count > 0 Then
            For Each dt In ds.Tables("claves").Rows
                mclave = dt.Item("clave")
                usuario = dt.Item("descrip")
                nivel = dt.Item("nivel")
                mvendedor = dt.Item("codigo")
                musuario = dt.Item("usuario").ToString.Trim
                passsve = dt.Item("pass").ToString.Trim
            Next
        Else
            mclave = ""
        End If

        If Trim(cboUsuarios.Text) = "" Then
            MsgBox("Debe seleccinar Usuario", vbInformation, "Error")
            cboUsuarios.Focus()
        ElseIf Trim(txtclave.Text) = "" Then
            MsgBox("Debe Ingresar Clave", vbInformation, "Error")
            txtclave.Focus()
        ElseIf Trim(mclave) <> txtclave.Text Then
            MsgBox("Clave no Corresponde", vbInformation, "Error")
            txtclave.Focus()
        ElseIf txtdolar.Text = 0 Then
            MsgBox("Debe Ingresar Dolar Observado ", vbInformation, "Ingreso Sistema")
        Else
            Dim dr As SqlClient.SqlDataReader
            Dim cncont As SqlClient.SqlConnection
            cncont = getConnection()
            Sql = "Select * From datos_emp"
            dr = execQuery(Sql, cncont)
            ' Only the first datos_emp row is read; an empty table leaves the company globals as
            ' they were.
            If dr.Read = True Then
                nombreempresa = dr.Item("nombre").ToString.Trim
                rutusuario = dr.Item("rut").ToString.Trim
                digusuario = dr.Item("digv").ToString.Trim
                mfifo = dr.Item("fifo")
                impuesto = dr.Item("impley")
                direccion = dr.Item("direccion").ToString.Trim.ToUpper
                email = dr.Item("descripr")
                numcontrato = dr("numcon")
                fechacontrato = dr("feccon")
                impuestosley = dr("impley")
                nom_representante = dr("nom1")
                rut_representante = dr("rutr1")
                dig_representante = dr("digr1")
            End If
            cncont.Close()
            dr.Close()

            ' The rate is passed to grabarDolar only while mdolar is still zero after the load
            ' lookup. The typed value is then put in mdolar in every case.
            If mdolar = 0 Then
                grabarDolar(p, CDec(txtdolar.Text))
            End If
            ' Under the en-US culture set in Load, 1234.5 is formatted as 1,234.50.
            mdolar = Format(CDbl(txtdolar.Text), "###,###,##0.00")
            ' ShowDialog blocks until the menu closes, and the menu is disposed after that. This
            ' form stays hidden and disabled.
            Me.Hide()
            Me.Enabled = False
            Dim f As New frmMenu
            f.Text = "Sistema Facturacion Renvalio-SVE   Usuario: " & usuario
            f.ShowDialog()
            f.Dispose()
        End If
    End Sub

    Private Sub frmAccesos_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
        ' Enter is swallowed and sent on as Tab, so it moves focus to the next control.
        If e.KeyChar = Chr(13) Then
            e.Handled = True
            SendKeys.Send("{tab}")
        End If

    End Sub

    Private Sub frmAccesos_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' en-US makes "." the decimal separator, which matches the key filter on txtdolar that
        ' only allows dots.
        Thread.CurrentThread.CurrentCulture = New CultureInfo("en-US", True)
        p = Date.Now
        BuscarDolar(p)
        ' With no rate found, the label and box are made visible and the box starts at 0.
        ' Otherwise the box shows the existing rate, formatted.
        If mdolar = 0 Then
            Label4.Visible = True
            txtdolar.Visible = True
            txtdolar.Text = mdolar

        Else
            txtdolar.Text = Format(mdolar, "###,###,##0.00")
        End If

        Try
            Dim dt As New DataTable
            Dim cncn As SqlClient.SqlConnection
            Dim cmd As New SqlClient.SqlCommand

            cncn = getConnection()
            cmd.Connection = cncn
            cmd.CommandText = "select * from vendedor "
            dt.TableName = "vendedor"
            ' All vendedor rows fill dt, which the combo then shows by descrip and keys by codigo.
            dt.Load(cmd.ExecuteReader)
            With cboUsuarios
                .DataSource = dt
                .DisplayMember = "descrip"
                .ValueMember = "codigo"
            End With
            cncn.Close()
        Catch ex As Exception
            ' On failure the combo stays unbound, so no user can be chosen.
            MsgBox("Error de Usuario " & ex.Message, vbInformation, "Ingreso Sistema")
        End Try
    End Sub

    Private Sub txtdolar_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtdolar.KeyPress

        Dim str As String
        Dim cnt As Byte
        str = txtdolar.Text
        cnt = 0
        Dim arrstr As Array
        Dim i As Integer
        ' Splitting gives one more piece than there are dots, so after the decrement cnt counts
        ' dots: "12.5" gives 2 pieces and cnt = 1.
        arrstr = str.Split(".")
        For i = 0 To arrstr.Length - 1
            cnt = cnt + 1
        Next
        cnt = cnt - 1
        ' Blocks any key that is not a digit or a dot, and blocks a second dot.
        If Not Char.IsDigit(e.KeyChar) And Not e.KeyChar = "." Or (e.KeyChar = "." And Not cnt = 0) Then
            e.Handled = True
        End If
        ' Backspace is allowed again, because the filter above rejects it as a non-digit.
        If e.KeyChar = Chr(8) Then
            e.Handled = False
        End If
    End Sub

    Private Sub txtdolar_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtdolar.Validating
        ' Empty text becomes 0, so the zero check below shows the prompt.
        If txtdolar.Text = Nothing Then
            txtdolar.Text = 0
        End If

        If txtdolar.Text = 0 Then
            MsgBox("Debe Ingresar Dolar Observado ", vbInformation, "Ingreso Sistema")
            txtdolar.Focus()
        End If


    End Sub

    Private Sub txtclave_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtclave.KeyPress
        ' Enter moves on to the rate box; Escape goes back to the user list.
        If e.KeyChar = ChrW(Keys.Enter) Then
           txtdolar.Focus()
        End If

        If e.KeyChar = ChrW(Keys.Escape) Then
            cboUsuarios.Focus()
        End If
    End Sub
End Class
End Namespace
