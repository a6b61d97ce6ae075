' Maintains the rows of a code-and-description table whose name is held in mtabla. A grid lists
' the rows through the stored procedure named by procedimiento. The form inserts, updates or
' deletes one row through stored procedures that receive that table name. The field modifica picks
' insert (0) or update (1); picking a grid row or entering an existing code sets update, and each
' successful write resets it and reloads the grid through cargar. For "Familias" the code box is
' disabled and the code check is skipped, so only a description is entered.
Imports System.Data.SqlClient

Namespace Renvalio
Public Class frmMantenedor

    ''' <summary>
    ''' Declared without a type, so it is an Object holding 0 (insert) or 1 (update); Button1_Click
    ''' branches on it to choose the stored procedure.
    ''' </summary>
    Dim modifica = 0
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    Private Sub frmMantenedor_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
        ' Turns Enter into a Tab keystroke so that Enter moves focus to the next control.
        If e.KeyChar = Convert.ToChar(Keys.Enter) Then
            SendKeys.Send("{TAB}")
        End If
    End Sub

    Private Sub frmMantenedor_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If mtabla = "Familias" Then
            Txtcodigo.Enabled = False
            ms.Text = "Para crear una Nueva Familia sólo Debe Ingresar  Descripción "
        Else
            ms.Text = ""
            Txtcodigo.Enabled = True
        End If
        Txtcodigo.Focus()
        cargar()
    End Sub
    ''' <summary>
    ''' Runs the stored procedure named by procedimiento with no parameters and binds the result to
    ''' Datadatos; it is called on load and after every save or delete. ExecuteReader is called
    ''' without opening the connection, so getConnection must hand back an open one.
    ''' </summary>
    Sub cargar()
        Dim dt As New DataTable
        Dim cn As SqlConnection
        cn = getConnection()
        Dim cmd As New SqlCommand(procedimiento, cn)
        cmd.CommandType = CommandType.StoredProcedure
        cmd.Connection = cn
        dt.TableName = "datos1"
        dt.Load(cmd.ExecuteReader())
        With Datadatos
            .DataSource = dt
        End With
    End Sub
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim cn As SqlConnection
        Dim cmd As SqlClient.SqlCommand
        Dim par As SqlParameter
        If mtabla <> "Familias" Then
            ' An empty code becomes "0", which Val reads as 0 and rejects below; likewise "abc"
            ' gives 0 and is rejected, while "12" passes.
            If Txtcodigo.Text = Nothing Then Txtcodigo.Text = 0
            If Val(Txtcodigo.Text) = 0 Then
                MsgBox("Debe Ingresar Código", MsgBoxStyle.Exclamation, "Error")
                Txtcodigo.Focus()
                Exit Sub
            End If
        End If
        If Txtdescripcion.Text = Nothing Then
            MsgBox("Debe Ingresar Descripción", MsgBoxStyle.Exclamation, "Error")
            Txtcodigo.Focus()
            Exit Sub
        End If
        Try
            If modifica = 0 Then
                cn = getConnection()
                cmd = New SqlCommand("mantenedor", cn)
                cmd.CommandType = CommandType.StoredProcedure
                ' Inserts left-pad the code with zeros to three characters, so "7" is sent as
                ' "007", while "1234" is sent unchanged.
                par = cmd.Parameters.AddWithValue("@xcodigo", Txtcodigo.Text.ToString.PadLeft(3, "0"))
                par = cmd.Parameters.AddWithValue("@desc", Txtdescripcion.Text.ToUpper)
                par = cmd.Parameters.AddWithValue("@tabla", mtabla)
                cmd.ExecuteScalar()
                MsgBox("Datos Ingresados Correctamente", MsgBoxStyle.Exclamation, "Ingreso Datos")
                Txtcodigo.Text = ""
                Txtdescripcion.Text = ""
            Else

                Dim cn3 As SqlConnection
                cn3 = getConnection()
                Dim cmd3 As New SqlCommand("modifca_mantenedor", cn3)
                cmd3.CommandType = CommandType.StoredProcedure
                ' Updates send the code uppercased but unpadded, as it was loaded from the grid or
                ' the lookup.
                par = cmd3.Parameters.AddWithValue("@xcodigo", Txtcodigo.Text.ToUpper)
                par = cmd3.Parameters.AddWithValue("@desc", Txtdescripcion.Text.ToUpper)
                par = cmd3.Parameters.AddWithValue("@tabla", mtabla)
                cmd3.ExecuteScalar()
                MsgBox("Datos Modificados Correctamente", MsgBoxStyle.Exclamation, "Ingreso Datos")
                Txtcodigo.Text = ""
                Txtdescripcion.Text = ""
            End If
            ' Only reached when the write succeeded; it puts the form back in insert mode for the
            ' next entry.
            modifica = 0
            Me.Button1.Text = "Grabar"
            If mtabla <> "Familias" Then Me.Txtcodigo.Enabled = True
            cargar()
        Catch ex As Exception
            ' Any failure keeps the mode and the typed values, so the user can correct them and
            ' retry.
            MsgBox("Datos Erroneos, verifique", MsgBoxStyle.Exclamation, "Error")
        End Try
    End Sub

    Private Sub Txtcodigo_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Txtcodigo.KeyPress
        ' Filters keys in the code box to digits and at most one dot, judged on the text before
        ' the key is applied.
        Dim str As String = Txtcodigo.Text
        Dim punto As Byte = 0
        Dim arr() As String = str.Split(New Char() {"."c})
        For i As Integer = 0 To arr.Length - 1
            punto = punto + 1
        Next
        ' Parts minus one gives the number of dots already present: "1.2" splits into 2 parts, so
        ' punto is 1 and a second dot is refused.
        punto = punto - 1
        ' And binds tighter than Or: the key is blocked if it is neither digit nor dot, or if it
        ' is a dot when a dot already exists.
        If Not Char.IsDigit(e.KeyChar) And Not e.KeyChar = "."c Or e.KeyChar = "."c And Not punto = 0 Then
            e.Handled = True
        End If
        ' Backspace is let through after the filter, since it is not a digit.
        If e.KeyChar = ControlChars.Back Then
            e.Handled = False
        End If
    End Sub

    ''' <summary>
    ''' Looking up an existing code switches to update mode, but the button text stays "Grabar". If
    ''' the code is not found, the mode returns to insert.
    ''' </summary>
    Private Sub Txtcodigo_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Txtcodigo.Validating
        If Txtcodigo.Text <> Nothing Then
            Dim ds As DataSet
            Dim da As SqlDataAdapter
            Dim cn As SqlConnection
            Dim dr As DataRow
            Dim xcnx As String
            ' Opens its own connection from the string returned by leer; Fill opens and closes
            ' that connection by itself.
            xcnx = leer()
            cn = New SqlConnection(xcnx)
            ' Only the code is a parameter; the table name is joined into the text because SQL
            ' cannot take identifiers as parameters.
            Sql = "Select * From " + mtabla + " where codigo = @codigo"
            da = New SqlDataAdapter(Sql, cn)
            ' The code is compared as a number, so "007" looks up 7.
            da.SelectCommand.Parameters.AddWithValue("@codigo", Val(Txtcodigo.Text))
            ds = New DataSet
            da.Fill(ds, "registros")
            If ds.Tables("registros").Rows.Count > 0 Then
                ' If several rows match, the last one's values remain in the boxes.
                For Each dr In ds.Tables("registros").Rows
                    Txtcodigo.Text = dr("codigo").ToString.Trim
                    Txtdescripcion.Text = dr("descrip").ToString.Trim.ToUpper
                Next
                modifica = 1
            Else
                modifica = 0
            End If
        End If

    End Sub
    Private Sub Datadatos_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Datadatos.CellClick
        Try
            ' The row comes from the current cell, column 0 gives the code and column 1 the
            ' description. Any error, such as an empty cell, is caught and shown.
            Dim pos As Integer = Datadatos.CurrentCellAddress.Y
            Txtcodigo.Text = Datadatos(0, pos).Value
            Txtdescripcion.Text = Datadatos(1, pos).Value
            modifica = 1
            Me.Button1.Text = "Modificar"
            ' The code box is locked in update mode so the key being edited cannot change.
            Me.Txtcodigo.Enabled = False
        Catch ex As Exception
            MsgBox("Error de Aplicación : " & ex.Message, MsgBoxStyle.Information, "Zona Franca")
        End Try
    End Sub

    Private Sub Beliminar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Beliminar.Click
        ' "SupraFamilia" only needs a non-empty code, so "A1" passes; other tables need a nonzero
        ' Val, so "A1" is rejected there.
        If Txtcodigo.Text = Nothing And mtabla <> "SupraFamilia" Then Txtcodigo.Text = 0
        If mtabla = "SupraFamilia" Then
            If Txtcodigo.Text = Nothing Then
                MsgBox("Debe Ingresar Código", MsgBoxStyle.Exclamation, "Error")
                Txtcodigo.Focus()
                Exit Sub
            End If
        Else
            If Val(Txtcodigo.Text) = 0 Then
                MsgBox("Debe Ingresar Código", MsgBoxStyle.Exclamation, "Error")
                Txtcodigo.Focus()
                Exit Sub
            End If
        End If
        If Txtdescripcion.Text = Nothing Then
            MsgBox("Debe Ingresar Descripción", MsgBoxStyle.Exclamation, "Error")
            Txtcodigo.Focus()
        Else

            Dim xx As MsgBoxResult
            ' Nothing is deleted unless the user confirms with OK.
            xx = MsgBox("Desea Eliminar Paramétro", MsgBoxStyle.OkCancel Or MsgBoxStyle.Information, "Elimina Registro")
            If xx = MsgBoxResult.Ok Then

                Try
                    Dim cn3 As SqlConnection
                    cn3 = getConnection()
                    Dim cmd3 As New SqlCommand("elimina_mantenedor", cn3)
                    cmd3.CommandType = CommandType.StoredProcedure
                    Dim par2 As SqlParameter
                    ' The code is sent uppercased and unpadded, the same as on update.
                    par2 = cmd3.Parameters.AddWithValue("@xcodigo", Txtcodigo.Text.ToUpper)
                    par2 = cmd3.Parameters.AddWithValue("@tabla", mtabla)
                    cmd3.ExecuteScalar()
                    MsgBox("Registro Eliminado", MsgBoxStyle.Exclamation, "Elimina Registro")
                    Txtcodigo.Text = ""
                    Txtdescripcion.Text = ""
                    Button1.Text = "Grabar"
                    modifica = 0
                    cargar()
                    If mtabla <> "Familias" Then
                        Me.Txtcodigo.Enabled = True
                    End If
                    Txtcodigo.Focus()
                Catch ex As Exception
                    ' Every failure of the delete is reported with this one message, whatever its
                    ' cause.
                    MsgBox("Error al Eliminar Familia esta Asociada a un Producto", MsgBoxStyle.Exclamation, "Elimina Registro")
                End Try
            Else
                MsgBox("Acción Cancelada", MsgBoxStyle.Exclamation, "Elimina Registro")
            End If

        End If
    End Sub
End Class
End Namespace
