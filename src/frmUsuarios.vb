Imports System.Data.SqlClient
Namespace Renvalio
Public Class frmUsuarios

    ''' <summary>
    ''' The code box starts at 0 before the grid loads, so a save made without picking a row sends
    ''' code 0 to ing_vendedor.
    ''' </summary>
    Private Sub frmUsuarios_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Txtcodigo.Text = 0
        cargar()
    End Sub
    ''' <summary>
    ''' Runs the stored procedure vendedores and binds its whole result to Datadatos. It runs on
    ''' load and again after each successful save, so the grid shows the stored rows. The
    ''' double-click handler reads this result by column position (0, 1, 3, 4, 6, 7), so the
    ''' procedure's column order must stay the same.
    ''' </summary>
    Sub cargar()
        Dim conn As SqlConnection
        Dim cmm As SqlCommand
        Dim dtt As DataTable
        conn = getConnection()
        cmm = New SqlCommand("vendedores", conn)
        dtt = New DataTable
        cmm.Connection = conn
        cmm.CommandType = CommandType.StoredProcedure
        dtt.TableName = "usuarios"
        dtt.Load(cmm.ExecuteReader)
        With Datadatos
            .DataSource = dtt
        End With
    End Sub

    Private Sub Datadatos_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Datadatos.CellContentClick

    End Sub

    ''' <summary>
    ''' Lets digits and control keys such as Backspace through and drops every other typed key, so
    ''' typing keeps Txtcodigo numeric.
    ''' </summary>
    Private Sub Txtcodigo_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Txtcodigo.KeyPress
        If Char.IsDigit(e.KeyChar) Then
            e.Handled = False
        ElseIf Char.IsControl(e.KeyChar) Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' If the code box is left empty when focus leaves it, it is set back to 0, the same value that
    ''' load and limpiar give it.
    ''' </summary>
    Private Sub Txtcodigo_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Txtcodigo.Validating
        If Txtcodigo.Text = Nothing Then
            Txtcodigo.Text = 0
        End If
    End Sub

    ''' <summary>
    ''' The checks run in this order: the two password boxes match, the first is not empty, the
    ''' second is not empty, then name, SVE user and SVE password. The first check that fails shows
    ''' a message and focuses its box, and ing_vendedor runs only when all of them pass. For
    ''' example, "abc" against "abd" stops at the first check.
    ''' </summary>
    Private Sub Btograbar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btograbar.Click
        If Txtcla.Text <> txtcla1.Text Then
            MsgBox("Claves no Coinciden", MsgBoxStyle.Exclamation, "Ingreso Usuarios")
            Txtcla.Focus()
        Else
            If Txtcla.Text = Nothing Then
                MsgBox("Debe Ingresar Clave", MsgBoxStyle.Exclamation, "Ingreso Usuarios")
                Txtcla.Focus()
                Exit Sub
            End If
            If txtcla1.Text = Nothing Then
                MsgBox("Debe Ingresar Clave", MsgBoxStyle.Exclamation, "Ingreso Usuarios")
                Txtcla.Focus()
                Exit Sub
            End If
            If txtnombre.Text = Nothing Then
                MsgBox("Debe Ingresar Nombre de Usuario", MsgBoxStyle.Exclamation, "Ingreso Usuarios")
                txtnombre.Focus()
            Else
                Dim conn As SqlConnection
                Dim cmm As SqlCommand
                If TxtUsve.Text = Nothing Then
                    MsgBox("Debe Ingresar Usuario SVE", MsgBoxStyle.Exclamation, "Ingreso Usuarios")
                    TxtUsve.Focus()
                Else
                    If Txtpsve.Text = Nothing Then
                        MsgBox("Debe Indicar Password SVE de Usuario", MsgBoxStyle.Exclamation, "Ingreso Usuarios")
                        Txtpsve.Focus()
                    Else
                        conn = getConnection()
                        cmm = New SqlCommand("ing_vendedor", conn)
                        Try
                            cmm.CommandType = CommandType.StoredProcedure
                            ' Each parameter takes its value straight from its control: the code
                            ' is sent as the box text, the level comes from Nnivel, and the
                            ' commission is always 0.
                            Dim pv As SqlParameter = cmm.Parameters.AddWithValue("@xcodigo", Txtcodigo.Text)
                            pv = cmm.Parameters.AddWithValue("@descrip", txtnombre.Text)
                            pv = cmm.Parameters.AddWithValue("@comision", 0)
                            pv = cmm.Parameters.AddWithValue("@nivel", Nnivel.Value)
                            pv = cmm.Parameters.AddWithValue("@clave", Txtcla.Text)
                            pv = cmm.Parameters.AddWithValue("@userSve", TxtUsve.Text)
                            pv = cmm.Parameters.AddWithValue("@PassSve", Txtpsve.Text)
                            ' After the procedure runs, the grid reloads before limpiar clears the
                            ' boxes, so the next save starts again from code 0. An exception from
                            ' the procedure or from the reload goes to the catch block, which
                            ' shows its message.
                            cmm.ExecuteScalar()
                            cmm.Dispose()
                            cargar()
                            limpiar()
                            MsgBox("Datos Ingresados", MsgBoxStyle.Exclamation, "Ingreso Bodegas")
                        Catch y As Exception
                            MsgBox("Error al Actualizar datos : " & y.Message, MsgBoxStyle.Exclamation, "Ingreso Bodegas")
                        End Try
                    End If
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Clears the form through clearControls, then sets the code back to 0 so the box holds the
    ''' same starting value it has on load.
    ''' </summary>
    Public Sub limpiar()
        clearControls(Me)
        Txtcodigo.Text = 0
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Repeats the password match check when focus leaves the second box, so a mismatch is shown
    ''' before saving and focus returns to the first box.
    ''' </summary>
    Private Sub txtcla1_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtcla1.Validated
        If Txtcla.Text <> txtcla1.Text Then
            MsgBox("Claves no Coinciden", MsgBoxStyle.Exclamation, "Ingreso Usuarios")
            Txtcla.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Copies the current row into the edit boxes by column position: 0 is the code, 1 the name, 3
    ''' the level, and 4 the password, which goes into both password boxes so they match. Columns 6
    ''' and 7 fill the SVE boxes. A cell value that cannot be assigned to its control is caught and
    ''' shown in a message.
    ''' </summary>
    Private Sub Datadatos_CellContentDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Datadatos.CellContentDoubleClick
        Dim fila As Integer

        Try
            fila = Datadatos.CurrentCellAddress.Y
            Txtcodigo.Text = Datadatos.Item(0, fila).Value
            txtnombre.Text = Datadatos.Item(1, fila).Value
            Txtcla.Text = Datadatos.Item(4, fila).Value
            txtcla1.Text = Datadatos.Item(4, fila).Value
            Nnivel.Value = Datadatos.Item(3, fila).Value
            TxtUsve.Text = Datadatos.Item(6, fila).Value
            Txtpsve.Text = Datadatos.Item(7, fila).Value
            txtnombre.Focus()
        Catch ex As Exception
            MsgBox("Error de Aplicación : " & ex.Message, MsgBoxStyle.Information, "Zona Franca")
        End Try
    End Sub

End Class
End Namespace
