Imports System.Data.SqlClient

Namespace Renvalio
''' <summary>
''' Keeps the client types of tipos_clientes: name, price percentage and the brands associated
''' with the type, which frmListaPreciosClientes reads for the price lists.
''' </summary>
Public Class frmTiposClientes
    ''' <summary>
    ''' 0 adds a type, 1 updates the type picked in the grid.
    ''' </summary>
    Dim modifica As Integer = 0
    ''' <summary>
    ''' Brand codes as frmMarcasAsociadas leaves them in MarcasAsociadas, for example "0,3,7".
    ''' </summary>
    Dim marcas As String = "0"

    ''' <summary>
    ''' The grid is filled at load so a type can be picked for editing or deletion right away.
    ''' </summary>
    Private Sub frmTiposClientes_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        cargar()
    End Sub

    ''' <summary>
    ''' cargar rebinds Datatipos to a fresh table from SpTiposClientes on each call, so after every
    ''' save or delete (through limpiar) the grid shows what the database now holds.
    ''' </summary>
    Sub cargar()
        Dim dt As New DataTable
        Using cn As SqlConnection = getConnection()
            Dim cmd As New SqlCommand("SpTiposClientes", cn)
            cmd.CommandType = CommandType.StoredProcedure
            dt.TableName = "tipos"
            ' The reader is consumed inside the Using because it needs the open connection; the
            ' DataTable keeps the rows once the connection is disposed.
            dt.Load(cmd.ExecuteReader())
        End Using
        Datatipos.DataSource = dt
    End Sub

    ''' <summary>
    ''' Adds or updates the type in the boxes; errors go to the caller.
    ''' </summary>
    Public Sub Grabar()
        Dim sql As String
        ' modifica picks the statement: 0 inserts with the typed code, and 1 updates the row whose
        ' IdtipoCliente is the code loaded from the grid.
        If modifica = 0 Then
            sql = "Insert Into tipos_clientes (IdtipoCliente, TipoCliente, porcentaje, marcaCliente) Values (@id, @tipo, @porcentaje, @marcas)"
        Else
            sql = "Update tipos_clientes Set TipoCliente = @tipo, porcentaje = @porcentaje, marcaCliente = @marcas Where IdtipoCliente = @id"
        End If
        Using cn As SqlConnection = getConnection()
            Dim cmd As New SqlCommand(sql, cn)
            ' A code that is not a number makes CInt throw, and Button1_Click turns that into its
            ' error message.
            cmd.Parameters.AddWithValue("@id", CInt(Txtcodigo.Text))
            cmd.Parameters.AddWithValue("@tipo", Txttipo.Text.Trim.ToUpper)
            ' Val reads only the leading number, so "12,5" is stored as 12 and "abc" as 0.
            cmd.Parameters.AddWithValue("@porcentaje", Val(Txtporcentaje.Text))
            cmd.Parameters.AddWithValue("@marcas", marcas)
            cmd.ExecuteNonQuery()
        End Using
        ' limpiar runs only if ExecuteNonQuery succeeded; on an error the boxes keep the input so
        ' it can be corrected.
        limpiar()
    End Sub

    Sub limpiar()
        Txtcodigo.Text = ""
        Txttipo.Text = ""
        Txtporcentaje.Text = ""
        ' Resetting marcas and modifica makes the next save an insert that does not carry the
        ' previous type's brands.
        marcas = "0"
        modifica = 0
        Txtcodigo.Enabled = True
        cargar()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Val gives 0 for an empty or non-numeric code, so those are rejected along with code 0.
        If Val(Txtcodigo.Text) = 0 Or Txttipo.Text.Trim = "" Then
            MsgBox("Debe Ingresar Código y Tipo Cliente", MsgBoxStyle.Exclamation, "Error")
            Txtcodigo.Focus()
            Exit Sub
        End If
        Try
            Grabar()
        Catch ex As Exception
            MsgBox("Datos Erroneos, verifique", MsgBoxStyle.Exclamation, "Error")
        End Try
    End Sub

    Private Sub Datatipos_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Datatipos.CellClick
        If e.RowIndex < 0 Then Exit Sub
        ' DataBoundItem is a DataRowView because the grid is bound to a DataTable in cargar.
        Dim r As DataRowView = Datatipos.Rows(e.RowIndex).DataBoundItem
        Txtcodigo.Text = r("IdtipoCliente")
        Txttipo.Text = r("TipoCliente")
        Txtporcentaje.Text = r("porcentaje")
        ' Loading the stored brands lets BtoMarcas start from them, and a save without opening the
        ' dialog keeps them unchanged.
        marcas = r("marcaCliente")
        modifica = 1
        ' With the code box locked, the Update's Where key stays the row that was picked.
        Txtcodigo.Enabled = False
    End Sub

    Private Sub BtoMarcas_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtoMarcas.Click
        ' MarcasAsociadas carries the list into frmMarcasAsociadas and back, so it must be set
        ' before ShowDialog and read after it returns.
        MarcasAsociadas = marcas
        Dim marca As New frmMarcasAsociadas
        marca.ShowDialog()
        marca.Dispose()
        ' The new list stays in memory only until Grabar writes it.
        marcas = MarcasAsociadas
    End Sub

    Private Sub Beliminar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Beliminar.Click
        ' Without a picked row, modifica is 0 and the code is not one loaded from the grid.
        If modifica = 0 Then
            MsgBox("Debe Seleccionar Tipo Cliente", MsgBoxStyle.Exclamation, "Elimina Registro")
            Exit Sub
        End If
        If MsgBox("Desea Eliminar Tipo Cliente", MsgBoxStyle.OkCancel Or MsgBoxStyle.Information, "Elimina Registro") = MsgBoxResult.Ok Then
            Using cn As SqlConnection = getConnection()
                Dim cmd As New SqlCommand("Delete From tipos_clientes Where IdtipoCliente = @id", cn)
                cmd.Parameters.AddWithValue("@id", CInt(Txtcodigo.Text))
                cmd.ExecuteNonQuery()
            End Using
            ' limpiar returns the form to add mode and reloads the grid without the deleted type.
            limpiar()
        End If
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub
End Class
End Namespace
