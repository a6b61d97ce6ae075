' Lets the user pick an existing invoice of a chosen document type and then either create a
' complementary invoice carrying a commission or change that invoice's folio, both through stored
' procedures. Button3 opens a search dialog and copies the internal number and folio it leaves in
' the shared variables module into TxtAuxiliar and Txtfolio. Button1 or BtoFolio sets the mode
' field cambio and shows Grupo1. Button2 checks the inputs and calls CrearFactura or cambioFolio,
' each of which shows the procedure's @msg output and closes the form.
Imports System.Data.SqlClient

Namespace Renvalio
Public Class frmComplementaria
    Dim empresa As String
    Dim direccion_empresa As String
    Dim rut_empresa As String
    Dim ley18211 As Decimal
    Dim cambio As Integer = 0

    ''' <summary>
    ''' The selected document type goes into variables.tipodoc before the dialog opens, and
    ''' CrearFactura and anular later read it.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        variables.tipodoc = cbodocumentos.SelectedValue
        Dim eregistro As New frmBuscarAnulaciones
        eregistro.ShowDialog()
        eregistro.Dispose()
        ' Setting Txtfolio raises its TextChanged handler, which enables Button1 once a folio is
        ' present.
        Txtfolio.Text = variables.mnumint
        TxtAuxiliar.Text = variables.mnota
        ' The shared values are reset to 0 so the next search starts without the previous
        ' selection.
        variables.mnumint = 0
        variables.mnota = 0
    End Sub

    Private Sub Btosalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btosalir.Click
        Me.Close()
    End Sub

    Private Sub Label4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label4.Click

    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' Hides the input group but leaves cambio unchanged, so Button2 keeps the last chosen
        ' mode.
        Grupo1.Visible = False
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Switches the group to create mode, and this happens before the prompts, so the label and
        ' mode change even if the user then declines.
        Label4.Text = "A N° Factura Complementaria"
        Button2.Text = "Crear "
        Txtcomision.Enabled = True
        cambio = 0
        Dim eresp As MsgBoxResult = MsgBox("Desea Crear Factura Complementaria ? " & Txtfolio.Text, MsgBoxStyle.Information + MsgBoxStyle.YesNo, "Facturas Complementarias")
        If eresp = MsgBoxResult.Yes Then
            eresp = MsgBox("Datos correctos?", MsgBoxStyle.Information + MsgBoxStyle.YesNo, "Facturas Complementarias")
            If eresp = MsgBoxResult.Yes Then
                ' The group is shown only after both questions get Yes; a No on the second
                ' question leaves it hidden with no message.
                Grupo1.Visible = True
                TextFactura.Text = Txtfolio.Text
            Else

            End If
        Else
            MsgBox("Acción Cancelada ", MsgBoxStyle.Exclamation, "Anulación Facturas")
        End If

    End Sub

    ''' <summary>
    ''' Runs devuelve_saldo1 with the internal number, the folio, the document type, the fixed code
    ''' 3 and the user's company, and ignores the scalar result. Any exception is replaced by a
    ''' generic error box.
    ''' </summary>
    Sub anular()
        Try

            Dim cn As SqlConnection = Module1.getConnection()
            Dim Micmd As New SqlCommand("devuelve_saldo1", cn)
            Micmd.CommandType = CommandType.StoredProcedure
            Micmd.Connection = cn

            With Micmd.Parameters
                .AddWithValue("@mnum", TxtAuxiliar.Text)
                .AddWithValue("@factura", Txtfolio.Text)
                .AddWithValue("@xcodi", variables.tipodoc)
                .AddWithValue("@ma", 3)
                .AddWithValue("@empresa", variables.rutusuario)
            End With

            Micmd.ExecuteScalar()
            MsgBox("Documento Anulado ", MsgBoxStyle.Exclamation, "Anulación Facturas")
        Catch ex As Exception
            MsgBox("Error al Anular Factura", vbCritical, "Anulación de Facturas")
        End Try


    End Sub


    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' cambio picks the action. 0 creates a complementary invoice, and 1, set by BtoFolio,
        ' changes the folio. Button1 sets it back to 0, as does a pass that reaches the end.
        If cambio = 0 Then
            ' An empty Text equals Nothing in VB, so a blank box becomes "0" here and then fails
            ' the zero check below.
            If TxtNfactura.Text = Nothing Then
                TxtNfactura.Text = 0
            End If
            If Txtcomision.Text = Nothing Then
                Txtcomision.Text = 0
            End If
            ' Text is converted to a number for this comparison, so "0", "00" and "0.0" all count
            ' as no invoice number.
            If TxtNfactura.Text = 0 Then
                MsgBox("Debe Indicar N° Factura a Crear", vbCritical, "Crea Facturas Complementarias")

                TxtNfactura.Focus()
                Exit Sub
            End If
            If Txtcomision.Text = 0 Then
                MsgBox("Debe Indicar comision", vbCritical, "Crea Facturas Complementarias")

                Txtcomision.Focus()
                Exit Sub
            End If
            CrearFactura()
        Else
            'Cambio de Folio
            If TxtNfactura.Text = Nothing Then
                TxtNfactura.Text = 0
            End If

            If TxtNfactura.Text = 0 Then
                MsgBox("Debe Indicar N° Factura a Crear", vbCritical, "Cambio Folio")

                TxtNfactura.Focus()
                Exit Sub
            End If
            cambioFolio()

        End If


        ' Only reached after CrearFactura or cambioFolio returns. This line hides the group and
        ' puts the form back in create mode.
        Grupo1.Visible = False
        cambio = 0

    End Sub

    Sub cambioFolio()
        Dim cn As SqlConnection = Nothing
        Try
            cn = Module1.getConnection()
            Dim Micmd As New SqlCommand("SpCambioFolio", cn)

            Micmd.CommandType = CommandType.StoredProcedure

            With Micmd.Parameters
                .AddWithValue("@num", TxtAuxiliar.Text)
                .AddWithValue("@xfolio", TxtNfactura.Text)
                .AddWithValue("@xfolioant", Txtfolio.Text)
                .AddWithValue("@rutusu", variables.rutusuario)
                .AddWithValue("@msg", "")
                With .Item("@msg")
                    .Direction = ParameterDirection.Output
                    .Size = 200
                End With
            End With
            Micmd.ExecuteScalar()
            ' Output parameters are only filled after execution, so this read must follow
            ' ExecuteScalar.
            Dim cuadro As String = Micmd.Parameters("@msg").Value.ToString

            MessageBox.Show(cuadro, "Cambio Realizado", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Me.Close()

        Catch ex As Exception
            MsgBox("Error de Aplicación : " & ex.Message, vbInformation, "Error")
        Finally
            If cn IsNot Nothing Then cn.Close()
        End Try

    End Sub

    ''' <summary>
    ''' Reads the first row for the user's company and joins rut and digv with a dash, so "1234" and
    ''' "5" give "1234-5". It also sets the shared variables.miva. When no row comes back, the
    ''' fields keep their earlier values.
    ''' </summary>
    Sub Busca_datos_empresa()

        Dim cn As SqlConnection = Module1.getConnection()
        Dim micmd As New SqlClient.SqlCommand("datos_empresa", cn)
        Dim lector As SqlClient.SqlDataReader
        Dim pram1 As SqlClient.SqlParameter = micmd.Parameters.AddWithValue("@empresa", variables.rutusuario)
        micmd.CommandType = CommandType.StoredProcedure


        lector = micmd.ExecuteReader()
        If lector.Read = True Then
            empresa = lector("nombre").ToString.Trim
            direccion_empresa = lector("direccion").ToString.Trim
            rut_empresa = lector("rut").ToString.Trim & "-" & lector("digv").ToString.Trim
            ley18211 = lector("impley")
            variables.miva = lector("iva")

        End If
        lector.Close()
        cn.Close()

    End Sub
    Sub CrearFactura()
        Dim cn As SqlConnection = Nothing
        Try
            cn = Module1.getConnection()
            Dim Micmd As New SqlCommand("SpCreaFacturaComplementaria", cn)

            Micmd.CommandType = CommandType.StoredProcedure
            With Micmd.Parameters

                .AddWithValue("@num", TxtAuxiliar.Text)
                .AddWithValue("@xfolio", TxtNfactura.Text)
                .AddWithValue("@xfolioant", Txtfolio.Text)
                .AddWithValue("@rutusu", variables.rutusuario)
                .AddWithValue("@digusu", variables.digusuario)
                .AddWithValue("@xley", ley18211)
                .AddWithValue("@doc", variables.tipodoc)
                .AddWithValue("@iva", variables.miva)
                .AddWithValue("@comision", Txtcomision.Text)
                .AddWithValue("@msg", "")
                With .Item("@msg")
                    .Direction = ParameterDirection.Output
                    .Size = 200
                End With
            End With
            Micmd.ExecuteScalar()
            Dim cuadro As String = Micmd.Parameters("@msg").Value.ToString

            MessageBox.Show(cuadro, "Actualización Registros", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Me.Close()
        Catch ex As Exception
            MsgBox("Error de Aplicación : " & ex.Message, vbInformation, "Error")
        Finally
            If cn IsNot Nothing Then cn.Close()
        End Try

    End Sub

    Private Sub TxtNfactura_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TxtNfactura.KeyPress
        ' The dot count is the number of split pieces minus one, so "12.5" splits into 2 pieces
        ' and gives 1.
        Dim myContador As New Byte
        Dim CantKeys As String() = TxtNfactura.Text.Split(New Char() {"."c})
        For i As Integer = 0 To CantKeys.Length - 1
            'acumulador de coma = contador 
            myContador = myContador + 1
        Next
        myContador = myContador - 1
        ' And binds tighter than Or, so a key is rejected when it is neither a digit nor a dot, or
        ' when it is a dot and the text already has one.
        If Not Char.IsDigit(e.KeyChar) And e.KeyChar <> "." Or e.KeyChar = "." And myContador <> 0 Then
            e.Handled = True
        End If
        ' Backspace is let through afterwards because the test above would otherwise reject it as
        ' a non-digit.
        If e.KeyChar = ChrW(8) Then
            e.Handled = False
        End If
    End Sub


    Private Sub TxtNfactura_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles TxtNfactura.Validated
        ' A box left empty is refilled with "0" when focus leaves it.
        If TxtNfactura.Text = Nothing Then
            TxtNfactura.Text = 0
        End If
    End Sub

    Private Sub Txtfolio_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Txtfolio.TextChanged
        ' Button1 stays disabled while there is no folio, so create mode can't start without a
        ' selected invoice.
        If Txtfolio.Text <> Nothing Then
            Button1.Enabled = True
        Else
            Button1.Enabled = False
        End If

    End Sub

    Private Sub frmComplementaria_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim tabladocs As New DataTable
        Dim con As SqlConnection
        Dim cmd As SqlCommand
        con = Module1.getConnection
        cmd = New SqlCommand
        BtoFolio.Enabled = True
        cmd.Connection = con
        ' Only document types with tipo 2 are listed. The combo shows descrip and returns doc as
        ' SelectedValue, which Button3 stores.
        cmd.CommandText = "select descrip,doc from tipodoc where tipo=2 "
        tabladocs.TableName = "documentos"

        tabladocs.Load(cmd.ExecuteReader)
        With cbodocumentos
            .DataSource = tabladocs
            .DisplayMember = "descrip"
            .ValueMember = "doc"
        End With
        con.Close()

    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtoFolio.Click
        Label4.Text = "Nuevo Folio"
        Txtcomision.Enabled = False
        Button2.Text = "Cambiar Folio"
        ' The mode is set to 1 before the prompt, so answering No still leaves folio-change mode
        ' active until Button1 resets it.
        cambio = 1
        Dim eresp As MsgBoxResult = MsgBox("Cambia Folio de Factura?", MsgBoxStyle.Information + MsgBoxStyle.YesNo, "Cambio de Folios")
        If eresp = MsgBoxResult.Yes Then
            Grupo1.Visible = True
            TextFactura.Text = Txtfolio.Text
        Else

        End If

    End Sub
    ''' <summary>
    ''' Uses the same digits-and-one-dot filter as TxtNfactura, with backspace always allowed.
    ''' </summary>
    Private Sub Txtcomision_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Txtcomision.KeyPress
        Dim myContador As New Byte
        Dim CantKeys As String() = Txtcomision.Text.Split(New Char() {"."c})
        For i As Integer = 0 To CantKeys.Length - 1
            'acumulador de coma = contador 
            myContador = myContador + 1
        Next
        myContador = myContador - 1
        If Not Char.IsDigit(e.KeyChar) And e.KeyChar <> "." Or e.KeyChar = "." And myContador <> 0 Then
            e.Handled = True
        End If
        If e.KeyChar = ChrW(8) Then
            e.Handled = False
        End If
    End Sub


End Class
End Namespace
