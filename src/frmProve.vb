' Manages supplier records on a form, adding, looking up, changing and deleting them through
' stored procedures. The modifica field ties the handlers together. When leaving the code box
' finds a supplier, the record is loaded and modifica becomes 1, so the save button calls the
' modify procedure instead of the insert procedure. Saving or deleting sets it back to 0 and
' resets the form. The search button takes a code from another dialog and places it in the code
' box, so the code box's Validating handler performs the lookup.
Imports ClValidacion

Namespace Renvalio
Public Class frmProve
    Dim clValida As New ValidaTexts
    ''' <summary>
    ''' Mode flag where 0 makes the next save insert through agrepro3 and 1 makes it modify through
    ''' modpro1. Only a successful lookup sets it to 1.
    ''' </summary>
    Dim modifica As Integer = 0

    Private Sub frmProve_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Starting the code at 0 means Txtcodigo_Validating runs no lookup until a positive code
        ' is entered.
        Txtrut.Text = 0
        Txtcodigo.Text = 0

        Dim cx As SqlClient.SqlConnection = getConnection()

        Dim cmd As New SqlClient.SqlCommand("paises", cx)

        Dim tbl As New DataTable
        cmd.Connection = cx
        cmd.CommandType = CommandType.StoredProcedure
        tbl.TableName = "paisorigen"
        tbl.Load(cmd.ExecuteReader)
        With Cbopais
            .DataSource = tbl
            ' Display and value both use "descrip", so SelectedValue is the country text itself.
            ' That text is what gets sent as @mpai and what the lookup's "pais" column is matched
            ' against.
            .DisplayMember = "descrip"
            .ValueMember = "descrip"
        End With

    End Sub

    Private Sub Btobuscar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btobuscar.Click

        Dim con As New frmprov
        con.ShowDialog()
        con.Dispose()
        ' variables.idcliente is read only after the dialog has closed. Giving focus to the code
        ' box lets its Validating handler load that supplier once focus moves on.
        Txtcodigo.Text = variables.idcliente
        Txtcodigo.Focus()
    End Sub

    Private Sub Btograbar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btograbar.Click
        ' Name is checked before address, and the first empty field stops the save and takes
        ' focus.
        If Txtnombre.Text = Nothing Or Txtnombre.Text = "" Then
            MsgBox("Nombre Proveedor no Valido", MsgBoxStyle.Critical, "Error")
            Txtnombre.Focus()

        Else
            If Txtdireccion.Text = Nothing Or Txtdireccion.Text = "" Then
                MsgBox("Dirección Proveedor no Valido", MsgBoxStyle.Critical, "Error")
                Txtdireccion.Focus()

            Else

                Dim cx As SqlClient.SqlConnection = getConnection()
                Dim sql As String
                Dim cmd As SqlClient.SqlCommand
                Dim pa As SqlClient.SqlParameter

                ' The procedure is picked by mode. For example, after loading code 15 modifica is
                ' 1, so modpro1 runs with @mcod 15.
                If modifica = 0 Then
                    sql = "agrepro3"

                Else
                    sql = "modpro1"

                End If

                cmd = New SqlClient.SqlCommand(sql, cx)
                Try
                    cmd.CommandType = CommandType.StoredProcedure

                    ' Both procedures receive the same parameters. City is sent as an empty string
                    ' and @id as 0 in both modes.
                    pa = cmd.Parameters.AddWithValue("@mcod", Txtcodigo.Text)
                    pa = cmd.Parameters.AddWithValue("@nom", Txtnombre.Text.ToUpper)
                    pa = cmd.Parameters.AddWithValue("@mdir", Txtdireccion.Text.ToUpper)
                    pa = cmd.Parameters.AddWithValue("@mfon", TxtTelefono.Text)
                    pa = cmd.Parameters.AddWithValue("@mciu", "")
                    pa = cmd.Parameters.AddWithValue("@mpai", Cbopais.SelectedValue)
                    pa = cmd.Parameters.AddWithValue("@mmail", Txtemail.Text)
                    pa = cmd.Parameters.AddWithValue("@mfec", DateIngreso.Value)
                    pa = cmd.Parameters.AddWithValue("@mrut", Txtrut.Text)
                    pa = cmd.Parameters.AddWithValue("@dv", Txtdv.Text)
                    pa = cmd.Parameters.AddWithValue("@id", 0)


                    cmd.ExecuteScalar()
                    MsgBox("Proveedor Ingresado", MsgBoxStyle.Information, "Ingreso")
                    ' After the call succeeds, the form goes back to insert mode so the next save
                    ' adds a new supplier.
                    modifica = 0
                    clearControls(Me)
                    Txtcodigo.Focus()

                Catch ex As Exception

                    ' Any exception during binding or execution ends here, and the form keeps its
                    ' values and mode so the save can be retried.
                    MsgBox("Error al intentar Agregar Proveedor", MsgBoxStyle.Exclamation, "Error")
                End Try

            End If
        End If

    End Sub

    Private Sub Txtcodigo_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Txtcodigo.KeyPress
        clValida.NumeroEnt(e, Txtcodigo)
    End Sub

    Private Sub Txtcodigo_Validating(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Txtcodigo.Validating
        ' Empty text is replaced with 0 before the numeric comparison below, so an empty box skips
        ' the lookup.
        If Txtcodigo.Text = Nothing Then
            Txtcodigo.Text = 0
        End If
        ' The text is converted implicitly for the comparison, so only codes above 0 query Buspro.
        If Txtcodigo.Text > 0 Then
            Dim cx As SqlClient.SqlConnection = getConnection()
            Dim cmd As New SqlClient.SqlCommand("Buspro", cx)

            cmd.Parameters.Add("@mcod", SqlDbType.Int)
            cmd.Parameters("@mcod").Value = Txtcodigo.Text
            cmd.Connection = cx
            cmd.CommandType = CommandType.StoredProcedure
            Dim reader As SqlClient.SqlDataReader = cmd.ExecuteReader
            ' When no row matches, the fields, mode and delete button stay as they were.
            If reader.Read = True Then

                Txtnombre.Text = reader.Item("descrip")
                Txtrut.Text = reader.Item("rut")
                Txtdv.Text = reader.Item("dv")
                Txtdireccion.Text = reader.Item("direccion")
                TxtTelefono.Text = reader.Item("telefono")
                Cbopais.SelectedValue = reader.Item("pais")
                Txtemail.Text = reader.Item("email")
                DateIngreso.Value = reader.Item("fechaing")
                modifica = 1
                ' Delete is enabled only after a record has been found.
                Btoeliminar.Enabled = True
            End If
            reader.Close()
            cx.Close()
        End If

    End Sub

    Private Sub Btosalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btosalir.Click
        Me.Close()
    End Sub

    Private Sub Btoeliminar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btoeliminar.Click
        Dim box As DialogResult
        box = MsgBox("Esta Seguro de Eliminar Proveedor?", MsgBoxStyle.OkCancel + MsgBoxStyle.Information, "Eliminar")

        ' Only OK runs eliminapro with the current code.
        If box = DialogResult.OK Then


            Dim cx As SqlClient.SqlConnection = getConnection()
            Dim cmd As New SqlClient.SqlCommand("eliminapro", cx)
            cmd.Parameters.Add("@mcod", SqlDbType.Int)
            cmd.Parameters("@mcod").Value = Txtcodigo.Text
            cmd.Connection = cx
            cmd.CommandType = CommandType.StoredProcedure

            cmd.ExecuteNonQuery()

            MsgBox("Proveedor Eliminado", MsgBoxStyle.Information, "Eliminar")
            modifica = 0
            clearControls(Me)
            Txtcodigo.Focus()
        Else
            MsgBox("Acción Cancelada", MsgBoxStyle.Information, "Eliminar")
        End If
        ' Delete is disabled in both branches, so a new lookup is needed before deleting again.
        Btoeliminar.Enabled = False

    End Sub

    ''' <summary>
    ''' The phone box uses the same integer key filter as the code and rut boxes.
    ''' </summary>
    Private Sub TxtTelefono_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TxtTelefono.KeyPress
        clValida.NumeroEnt(e, TxtTelefono)
    End Sub

    Private Sub Txtrut_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Txtrut.KeyPress
        clValida.NumeroEnt(e, Txtrut)
    End Sub

End Class
End Namespace
