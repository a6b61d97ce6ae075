' Windows form for viewing and editing the company data. On load it reads the recintos list and
' the first row of datos_emp into its controls, and on save it sends every field to the
' mod_empresa stored procedure. Cborecintos is bound before the stored row is applied, so the
' saved codubirec can be selected by value. The recinto focus handlers cache the selected
' recinto's description in mrecintos, and TxtDireccion_GotFocus appends that cache to the address
' it builds. KeyPress filters limit what can be typed, and Validating handlers turn blank numeric
' fields into "0", so Button1's numeric checks always receive a number.
Imports System.Data.SqlClient
Imports System.Threading

Namespace Renvalio
Public Class frmDatosEmpresa
    ''' <summary>
    ''' Check digit computed by Txtdig_Validating: "K", "0" or a single digit as text.
    ''' </summary>
    Dim Validar_Rut As String
    ''' <summary>
    ''' Description of the recinto found by the last successful lookup in the Cborecintos focus
    ''' handlers; Nothing until one succeeds.
    ''' </summary>
    Dim mrecintos As String
    Dim fifo As Integer
    Private Sub frmDatosEmpresa_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Sets en-US culture on the UI thread, so conversions such as CDbl of Txtiva and TxtLey
        ' read "." as the decimal separator whatever the machine's regional settings are.
        Thread.CurrentThread.CurrentCulture = New System.Globalization.CultureInfo("en-US", True)
        Dim cnn_recinto As SqlClient.SqlConnection
        cnn_recinto = getConnection()
        Dim cmd_recinto As New SqlCommand("recintos", cnn_recinto)
        Dim dt_r As New DataTable
        cmd_recinto.Connection = cnn_recinto
        cmd_recinto.CommandType = CommandType.StoredProcedure
        dt_r.TableName = "recinto"
        dt_r.Load(cmd_recinto.ExecuteReader)
        cnn_recinto.Close()
        ' Displays descrip and stores codigo as the value; this binding must happen before the
        ' stored codubirec is assigned to SelectedValue below.
        With Cborecintos
            .DataSource = dt_r
            .DisplayMember = "descrip"
            .ValueMember = "codigo"
        End With

        Dim cnn As SqlConnection
        cnn = getConnection()
        Sql = "Select * From datos_emp"
        Dim dr As SqlDataReader
        dr = execQuery(Sql, cnn)
        ' Only the first row is read; with no row, the controls keep their designer values.
        If dr.Read Then
            Txtnombre.Text = dr("nombre").ToString.Trim
            TxtDireccion.Text = dr("direccion").ToString.Trim


            Txtrut.Text = dr("rut").ToString.Trim
            Txtdig.Text = dr("digv").ToString.Trim
            TxtNumContrato.Text = dr("numcon").ToString.Trim
            DateContrato.Value = CDate(dr("feccon"))
            Txtnumgar.Text = dr("numgar").ToString.Trim
            TxtLey.Text = dr("impley").ToString.Trim
            Txtiva.Text = dr("iva").ToString.Trim
            TxtanioGarantia.Text = dr("anogar").ToString.Trim
            Cborecintos.SelectedValue = dr("codubirec")
            Txtgalpon.Text = dr("codubigal")
            Txtmanzana.Text = dr("codubiman")
            TxtnombreRep.Text = dr("nom1")
            TxtRutrep.Text = dr("rutr1")
            TxtdigRep.Text = dr("digr1")
            ' The descripr column is shown as the mail field and is saved back lowercased as
            ' @xDescripr.
            Txtcorreo.Text = dr("descripr")
            ' "GLOBAL" maps to item 0 and any other value to item 1; Button1 sends SelectedItem
            ' back as @xTipgar, so GLOBAL must stay the first item in the combo.
            If dr("tipgar").ToString.Trim = "GLOBAL" Then
                CbotipoGarantia.SelectedIndex = 0
            Else
                CbotipoGarantia.SelectedIndex = 1
            End If
            If dr("fifo") = True Then
                chFifo.Checked = True
            Else
                chFifo.Checked = False
            End If

        End If
        dr.Close()
        cnn.Close()


    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Lets digits and control characters such as backspace through and discards everything else,
    ''' so the RUT body holds only digits and the check digit goes in Txtdig.
    ''' </summary>
    Private Sub Txtrut_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Txtrut.KeyPress
        If Char.IsDigit(e.KeyChar) Then
            e.Handled = False
        ElseIf Char.IsControl(e.KeyChar) Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Computes the modulo-11 check digit of the RUT body and compares it with Txtdig.
    ''' </summary>
    Private Sub Txtdig_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Txtdig.Validating
        ' Compared as a number; a blank Txtrut has already been turned into "0" by
        ' Txtrut_Validating, so the check is skipped.
        If Txtrut.Text <> 0 Then
            ' Para calcular digito verificador 
            Dim M As Integer, T As Integer, C As Integer, P As Integer, D As Integer, I As Integer, U As Integer, W As Integer, X As Integer, Z As Integer
            Dim Rut_Cal As String
            Dim Digito As String
            ' Filled below as K(1..10) = 5,4,3,2,7,6,5,4,3,2.
            Dim K(10) As Integer
            Rut_Cal = Txtrut.Text.Trim
            C = 1
            For M = 5 To 2 Step -1
                K(C) = M
                C = C + 1
            Next
            For M = 7 To 2 Step -1
                K(C) = M
                C = C + 1
            Next
            ' Z aligns the last digit of the RUT with K(10), so weights run 2,3,4,5,6,7,2,3 from
            ' the right. Example: "12345678" gives Z = 3, and the sum is
            ' 1·3+2·2+3·7+4·6+5·5+6·4+7·3+8·2 = 138.
            Z = 10 - (Len(Rut_Cal) - 1)
            C = 1
            D = 0
            For M = Z To 10
                Digito = Mid(Rut_Cal, C, 1)
                D = D + K(M) * Val(Digito)
                C = C + 1
            Next
            ' Continuing the example, 138 Mod 11 = 6 and X = 11 - 6 = 5, which falls to Case Else
            ' and gives "5".
            X = D Mod 11
            X = 11 - X
            ' X ranges from 1 to 11: 10 gives "K", 11 (remainder 0) gives "0", and the other
            ' values give their own digit.
            Select Case X - 10
                Case 0
                    Validar_Rut = "K"
                Case 1
                    Validar_Rut = "0"
                Case Else
                    Validar_Rut = X
            End Select
            ' Uppercasing lets a typed "k" match. The event is not cancelled, so the message and
            ' the focus move are the only effect of a mismatch.
            If Validar_Rut <> Txtdig.Text.Trim.ToUpper Then
                MsgBox("Rut Invalido..", MsgBoxStyle.Exclamation, "Validación")
                Txtrut.Focus()
            End If


        End If
    End Sub

   
    ''' <summary>
    ''' Same digit-and-control-key filter as Txtrut.
    ''' </summary>
    Private Sub TxtNumContrato_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TxtNumContrato.KeyPress
        If Char.IsDigit(e.KeyChar) Then
            e.Handled = False
        ElseIf Char.IsControl(e.KeyChar) Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Same digit-and-control-key filter as Txtrut.
    ''' </summary>
    Private Sub TxtanioGarantia_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TxtanioGarantia.KeyPress
        If Char.IsDigit(e.KeyChar) Then
            e.Handled = False
        ElseIf Char.IsControl(e.KeyChar) Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Same digit-and-control-key filter as Txtrut.
    ''' </summary>
    Private Sub Txtnumgar_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Txtnumgar.KeyPress
        If Char.IsDigit(e.KeyChar) Then
            e.Handled = False
        ElseIf Char.IsControl(e.KeyChar) Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub

   
    Private Sub Txtiva_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Txtiva.KeyPress

        ' Counts the dots already typed by splitting: "19.5" splits into 2 parts, so iCantPuntos
        ' ends at 1.
        Dim str As String = Txtiva.Text
        Dim iCantPuntos As Byte = 0
        For Each parte As String In str.Split("."c)
            iCantPuntos += 1
        Next
        iCantPuntos -= 1

        ' A key is discarded when it is neither a digit nor the Delete character code, or when it
        ' is a dot and the text already holds one.
        If (Not Char.IsDigit(e.KeyChar) And e.KeyChar <> ChrW(Keys.Delete)) Or _
   (e.KeyChar = "."c And iCantPuntos <> 0) Then
            e.Handled = True
        End If

        ' Backspace is re-enabled after the checks, because as a non-digit it would otherwise be
        ' discarded.
        If e.KeyChar = ChrW(Keys.Back) Then e.Handled = False

    End Sub

    ''' <summary>
    ''' A blank field becomes "0" so that Button1's numeric comparison and CDbl get a number;
    ''' Button1 then rejects 0 as missing.
    ''' </summary>
    Private Sub Txtiva_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Txtiva.Validating
        If Txtiva.Text = Nothing Then
            Txtiva.Text = 0
        End If
    End Sub

    Private Sub TxtLey_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TxtLey.KeyPress
        ' Same dot-counting filter as Txtiva, applied to the Ley tax field.
        Dim str As String = TxtLey.Text
        Dim iCantPuntos As Byte = 0
        For Each parte As String In str.Split("."c)
            iCantPuntos += 1
        Next
        iCantPuntos -= 1

        If (Not Char.IsDigit(e.KeyChar) And e.KeyChar <> ChrW(Keys.Delete)) Or _
   (e.KeyChar = "."c And iCantPuntos <> 0) Then
            e.Handled = True
        End If

        If e.KeyChar = ChrW(Keys.Back) Then e.Handled = False

    End Sub

    ''' <summary>
    ''' Blank becomes "0", which Button1 then reports as a missing Ley 18211 value.
    ''' </summary>
    Private Sub TxtLey_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles TxtLey.Validating
        If TxtLey.Text = Nothing Then
            TxtLey.Text = 0
        End If
    End Sub

    Private Sub Txtnumgar_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Txtnumgar.Validating
        If Txtnumgar.Text = Nothing Then
            Txtnumgar.Text = 0
        End If
    End Sub

    ''' <summary>
    ''' Runs on Validated rather than Validating, but has the same blank-to-zero effect.
    ''' </summary>
    Private Sub TxtNumContrato_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles TxtNumContrato.Validated
        If TxtNumContrato.Text = Nothing Then
            TxtNumContrato.Text = 0
        End If
    End Sub

    Private Sub TxtanioGarantia_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles TxtanioGarantia.Validating
        If TxtanioGarantia.Text = Nothing Then
            TxtanioGarantia.Text = 0
        End If
    End Sub

    ''' <summary>
    ''' Rebuilds the address on every focus, replacing typed text when Txtmanzana has a value;
    ''' without one, only an empty address is filled.
    ''' Example: manzana "A", galpon "12", recinto "X" gives "MANZANA A  GALPON 12 X".
    ''' </summary>
    Private Sub TxtDireccion_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TxtDireccion.GotFocus
        If Txtmanzana.Text <> Nothing Then
            TxtDireccion.Text = " MANZANA " & Txtmanzana.Text.Trim & " "
        ElseIf TxtDireccion.Text <> Nothing Then
            Exit Sub
        End If
        If Txtgalpon.Text <> Nothing Then
            TxtDireccion.Text = TxtDireccion.Text.Trim & "  GALPON " & Txtgalpon.Text.Trim
        End If
        ' If no recinto lookup has succeeded yet, mrecintos is Nothing and only a trailing space
        ' is added; Button1 trims it before saving.
        TxtDireccion.Text = TxtDireccion.Text.Trim & " " & mrecintos
    End Sub

    Private Sub Cborecintos_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Cborecintos.GotFocus
        Dim cnn_recinto As SqlClient.SqlConnection = Nothing
        Try
            cnn_recinto = getConnection()
            Dim Cmd_rec As New SqlClient.SqlCommand("Buscar_recintos", cnn_recinto)
            Dim dr_rec As SqlDataReader
            Cmd_rec.Parameters.Add("@codigo", SqlDbType.Char, 4)
            Cmd_rec.Parameters("@codigo").Value = Cborecintos.SelectedValue
            Cmd_rec.Connection = cnn_recinto
            Cmd_rec.CommandType = CommandType.StoredProcedure
            dr_rec = Cmd_rec.ExecuteReader
            If dr_rec.Read Then
                mrecintos = dr_rec("descrip").ToString.Trim
            End If
        Catch ex As Exception
            MsgBox("Debe seleccionar Recinto ", vbExclamation, "Datos Empresa")
        Finally
            ' The connection is closed on both the success and the failure path.
            If cnn_recinto IsNot Nothing Then cnn_recinto.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Same lookup as Cborecintos_GotFocus, repeated after the user may have changed the selection.
    ''' </summary>
    Private Sub Cborecintos_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Cborecintos.LostFocus
        Dim cnn_recinto As SqlClient.SqlConnection = Nothing
        Try
            cnn_recinto = getConnection()
            Dim Cmd_rec As New SqlClient.SqlCommand("Buscar_recintos", cnn_recinto)
            Dim dr_rec As SqlDataReader
            Cmd_rec.Parameters.Add("@codigo", SqlDbType.Char, 4)
            Cmd_rec.Parameters("@codigo").Value = Cborecintos.SelectedValue
            Cmd_rec.Connection = cnn_recinto
            Cmd_rec.CommandType = CommandType.StoredProcedure
            dr_rec = Cmd_rec.ExecuteReader
            If dr_rec.Read Then
                mrecintos = dr_rec("descrip").ToString.Trim
            End If
        Catch ex As Exception
            MsgBox("Debe seleccionar Recinto ", vbExclamation, "Datos Empresa")
        Finally
            If cnn_recinto IsNot Nothing Then cnn_recinto.Close()
        End Try
    End Sub

  

    ''' <summary>
    ''' Checks run in a fixed order and stop at the first failure, moving focus to that field;
    ''' nothing is saved until all of them pass.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Numeric comparison; the Validating handlers guarantee "0" rather than blank text here.
        If Txtiva.Text = 0 Then
            MsgBox("Debe Ingresar Valor Impuesto Iva ", vbExclamation, "Datos Empresa")
            Txtiva.Focus()

        ElseIf TxtLey.Text = 0 Then
            MsgBox("Debe Ingresar Valor Impuesto Ley 18211 ", vbExclamation, "Datos Empresa")
            TxtLey.Focus()

        ElseIf Txtrut.Text = 0 Then
            MsgBox("Debe Ingresar Rut Valido ", vbExclamation, "Datos Empresa")
            Txtrut.Focus()
        ElseIf Txtnombre.Text = Nothing Then
            MsgBox("Debe Ingresar Razón Social Empresa ", vbExclamation, "Datos Empresa")
            Txtnombre.Focus()
        ElseIf TxtDireccion.Text = Nothing Then
            MsgBox("Debe Ingresar Dirección de Empresa ", vbExclamation, "Datos Empresa")
            TxtDireccion.Focus()

        Else
            ' mfifo is set before the save, so it changes even if the save then fails.
            If chFifo.Checked Then
                fifo = 1
                mfifo = True
            Else
                fifo = 0
                mfifo = False
            End If


            Dim cnn As SqlClient.SqlConnection
            cnn = getConnection()
            Dim cmd As New SqlClient.SqlCommand("mod_empresa", cnn)
            Try
                cmd.CommandType = CommandType.StoredProcedure
                With cmd.Parameters
                    .AddWithValue("@xNombre", Txtnombre.Text.Trim.ToUpper)
                    .AddWithValue("@xrut", Txtrut.Text)
                    .AddWithValue("@xDigv", Txtdig.Text.Trim.ToUpper)
                    .AddWithValue("@xRutr1", TxtRutrep.Text)
                    .AddWithValue("@xDigr1", TxtdigRep.Text)
                    .AddWithValue("@xNom1", TxtnombreRep.Text.ToUpper)
                    ' Second-representative fields and the descripg, descripm, codact and msub
                    ' values are always sent as zero or empty.
                    .AddWithValue("@xRutr2", 0)
                    .AddWithValue("@xDigr2", "")
                    .AddWithValue("@xNom2", "")
                    .AddWithValue("@xCodubirec", Cborecintos.SelectedValue)
                    .AddWithValue("@xCodubigal", Txtgalpon.Text.Trim.ToUpper)
                    .AddWithValue("@xDescripg", "")
                    .AddWithValue("@xDescripr", Txtcorreo.Text.ToLower)
                    .AddWithValue("@xDescripm", "")
                    .AddWithValue("@xCodubiman", Txtmanzana.Text.Trim.ToUpper)
                    ' CDbl follows the en-US culture set in Load.
                    .AddWithValue("@xImpley", CDbl(TxtLey.Text))
                    .AddWithValue("@xIva", CDbl(Txtiva.Text))
                    .AddWithValue("@xNumcon", TxtNumContrato.Text)
                    .AddWithValue("@xFeccon", DateContrato.Value)
                    ' Sends the selected item itself, "GLOBAL" or the other entry, matching the
                    ' test in Load.
                    .AddWithValue("@xTipgar", CbotipoGarantia.SelectedItem)
                    .AddWithValue("@xNumgar", Txtnumgar.Text)
                    .AddWithValue("@xAnogar", TxtanioGarantia.Text)
                    .AddWithValue("@xCodact", 0)
                    .AddWithValue("@xDireccion", TxtDireccion.Text.Trim.ToUpper)
                    .AddWithValue("@fifo", fifo)
                    .AddWithValue("@msub", "")
                End With

                ' The returned value is ignored; the success message is shown whenever no
                ' exception is raised.
                cmd.ExecuteScalar()
                cmd.Dispose()
                MsgBox("Datos Actualizados", vbExclamation, "Modificación Datos Empresa")

               
            Catch ex As Exception
                ' Any exception in the Try, whether from CDbl or from the database, ends here, and
                ' only a generic message is shown.
                MsgBox("Error al Actualizar datos ", vbExclamation, "Modificación Datos Empresa")
            Finally
                cmd.Dispose()
                ' The connection is closed on both the success and the failure path.
                cnn.Close()
            End Try
        End If
    End Sub

   
    ''' <summary>
    ''' A blank RUT becomes "0", so Txtdig_Validating skips the check-digit test and Button1 reports
    ''' the RUT as missing.
    ''' </summary>
    Private Sub Txtrut_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Txtrut.Validating
        If Txtrut.Text = Nothing Then
            Txtrut.Text = 0

        End If
    End Sub

    Private Sub Label2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label2.Click

    End Sub
End Class
End Namespace
