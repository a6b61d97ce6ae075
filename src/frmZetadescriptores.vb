' Shows the descriptors recorded for one zeta code and company in a grid, and lets the user add,
' save and delete them through stored procedures and a SQL delete. Loading the form calls
' llenarDatadescriptores, and every change calls it again, so the grid and the view dvw always
' come from a fresh query. A cell click records the row's descriptor code in mcoddescriptor for
' the delete button, and may load a value list into Cbolista. Zetadescriptor and rutusuario select
' the rows for every query and must be set before the form loads.
Imports System.Data.SqlClient
Namespace Renvalio
Public Class frmZetadescriptores

    Dim buscadescriptor As SqlDataAdapter
    Dim adescriptor As SqlDataAdapter
    Dim dsdes1 As New DataSet
    ''' <summary>
    ''' Default view of the latest descriptor query. The grid binds to it and the save button walks
    ''' its table rows, so a load must run before saving.
    ''' </summary>
    Dim dvw As DataView
    ''' <summary>
    ''' Descriptor code of the last clicked grid row, read from column index 2. The delete button
    ''' uses it, and it stays 0 until a cell is clicked.
    ''' </summary>
    Dim mcoddescriptor As Integer
    ''' <summary>The zeta whose descriptors are shown; set by the caller before the form loads.</summary>
    Public Zetadescriptor As String

    Private Sub frmZetadescriptores_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        llenarDatadescriptores()
       
    End Sub
    ''' <summary>
    ''' Runs SpDescriptorZetas with the zeta code (char 17) and the company, then binds the result
    ''' to the grid. The add and remove buttons are enabled only when rows come back.
    ''' </summary>
    Sub llenarDatadescriptores()

        Dim cmd As SqlCommand
        Dim cdescriptor As SqlConnection
        Dim ds As New DataSet()
        cdescriptor = getConnection
        cmd = New SqlCommand("SpDescriptorZetas", cdescriptor)
        cmd.Parameters.Add("@xbu", SqlDbType.Char, 17)
        cmd.Parameters("@xbu").Value = Zetadescriptor
        cmd.Parameters.Add("@empresa", SqlDbType.Int)
        cmd.Parameters("@empresa").Value = rutusuario
        cmd.CommandType = CommandType.StoredProcedure
        buscadescriptor = New SqlDataAdapter(cmd)
        buscadescriptor.Fill(ds)
        dvw = ds.Tables(0).DefaultView
        Dim dr As DataRow = dvw.Table(0)


        If ds.Tables(0).Rows.Count > 0 Then
            BtoDescriptor.Enabled = True
            Btoquitar.Enabled = True
            ' The arancel is taken from the first returned row. The add and save procedures later
            ' send this text box as @maran, so this one value is written for every row.
            Txtarancel.Text = dr.Item("arancel")
        Else
            BtoDescriptor.Enabled = False
            Btoquitar.Enabled = False
        End If

        If ds.Tables(0).Rows.Count > 0 Then
            BtoDescriptor.Enabled = True
            Btoquitar.Enabled = True
        Else
            BtoDescriptor.Enabled = False
            Btoquitar.Enabled = False

        End If

        ' When the query returns no rows, the grid is not rebound and the table behind the view is
        ' cleared.
        If dvw.Count > 0 Then

            With Datadescriptor
                .DataSource = dvw
            End With

        Else : dvw.Table.Clear()

        End If
        cdescriptor.Close()
        buscadescriptor.Dispose()

    End Sub

    Private Sub BtoAgregar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtoAgregar.Click
        llenarDatadescriptores()
    End Sub

    ''' <summary>
    ''' Opens the descriptor picker modally. The descriptor is inserted and the grid reloaded only
    ''' if the shared flag magrega equals 1 after the dialog closes. The flag is then reset to 0, so
    ''' a later cancelled pick adds nothing.
    ''' </summary>
    Private Sub BtoDescriptor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtoDescriptor.Click
        Dim frm As New frmListaDescriptor
        frm.ShowDialog()
        If magrega = 1 Then
            agregardes()
            llenarDatadescriptores()
        End If
        magrega = 0
        frm.Dispose()
    End Sub
    ''' <summary>
    ''' Calls agrecurdes1 to attach the shared descriptor code coddescriptor to the current zeta
    ''' code and company. It sends the arancel from the text box and empty description and
    ''' part-number values.
    ''' </summary>
    Sub agregardes()

        Dim cmd As SqlCommand
        Dim cdescriptor As SqlConnection
        cdescriptor = getConnection
        cmd = New SqlCommand("agrecurdes1", cdescriptor)
        cmd.CommandType = CommandType.StoredProcedure
        cmd.Parameters.Add("@mcod", SqlDbType.Char, 18)
        cmd.Parameters.Add("@descriptor", SqlDbType.Int)
        cmd.Parameters.Add("@maran", SqlDbType.Char, 8)
        cmd.Parameters.Add("@npart", SqlDbType.Char, 16)
        cmd.Parameters.Add("@des", SqlDbType.VarChar, 100)
        cmd.Parameters.Add("@empresa", SqlDbType.Int)
        cmd.Parameters("@mcod").Value = Zetadescriptor
        cmd.Parameters("@descriptor").Value = coddescriptor
        cmd.Parameters("@maran").Value = Txtarancel.Text
        cmd.Parameters("@des").Value = ""
        cmd.Parameters("@npart").Value = ""
        cmd.Parameters("@empresa").Value = rutusuario
        cmd.ExecuteScalar()
        cmd.Dispose()
        cdescriptor.Close()
    End Sub

    ''' <summary>
    ''' Calls agrecurdes1 once per row of the grid's table, each time on a new connection, with the
    ''' row's descriptor and its upper-cased "vista" value. For example, a row with descriptor 5 and
    ''' vista "rojo" sends 5 and "ROJO". The grid is reloaded after the loop.
    ''' </summary>
    Private Sub Btogrbar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btogrbar.Click
        Dim xdes, xvalor As String
        Dim cdes As Integer
        For Each row In dvw.Table.Rows
            cdes = row("descriptor")
            xvalor = row("descrip")
            xdes = Txtarancel.Text

            Dim cmd As SqlCommand
            Dim cdescriptor As SqlConnection
            cdescriptor = getConnection
            cmd = New SqlCommand("agrecurdes1", cdescriptor)
            cmd.CommandType = CommandType.StoredProcedure
            cmd.Parameters.Add("@mcod", SqlDbType.Char, 18)
            cmd.Parameters.Add("@descriptor", SqlDbType.Int)
            cmd.Parameters.Add("@maran", SqlDbType.Char, 8)
            cmd.Parameters.Add("@npart", SqlDbType.Char, 16)
            cmd.Parameters.Add("@des", SqlDbType.VarChar, 100)
            cmd.Parameters.Add("@empresa", SqlDbType.Int)
            cmd.Parameters("@mcod").Value = Zetadescriptor
            cmd.Parameters("@descriptor").Value = cdes
            cmd.Parameters("@maran").Value = xdes
            ' ToString turns a DBNull vista into an empty string before upper-casing.
            cmd.Parameters("@des").Value = row("vista").ToString.ToUpper
            cmd.Parameters("@npart").Value = ""
            cmd.Parameters("@empresa").Value = rutusuario

            cmd.ExecuteScalar()
            cmd.Dispose()
            cdescriptor.Close()
        Next
        llenarDatadescriptores()
    End Sub

    ''' <summary>
    ''' Deletes from tras_descriptor the row matching the zeta code, the last clicked descriptor and
    ''' the company, but only after the user confirms. The connection string comes from leer(). Any
    ''' exception only shows a generic failure message.
    ''' </summary>
    Private Sub Btoquitar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btoquitar.Click
        Dim respuesta As MsgBoxResult = MsgBox("Esta Seguro de Eliminar Este Descriptor", MsgBoxStyle.Exclamation + MsgBoxStyle.OkCancel, "Sistema Calnelin")
        Try
            If respuesta = MsgBoxResult.Ok Then
                Dim co As String
                co = leer()
                Dim cmd As New SqlCommand
                Dim cuu As New SqlConnection(co)
                Sql = "delete from  tras_descriptor  where codigo = @codigo and   descriptor = @descriptor and empresa= @empresa"
                cmd.CommandText = Sql
                ' The If operator maps a Nothing zeta code to an empty string, so the parameter
                ' always carries a value.
                cmd.Parameters.AddWithValue("@codigo", If(Zetadescriptor, ""))
                cmd.Parameters.AddWithValue("@descriptor", mcoddescriptor)
                cmd.Parameters.AddWithValue("@empresa", rutusuario)
                cmd.Connection = cuu
                cuu.Open()
                cmd.ExecuteScalar()
                cuu.Close()
                MsgBox("Descriptor Eliminado ", MsgBoxStyle.Exclamation, "Sistema Calnelin")
                llenarDatadescriptores()
            Else
                MsgBox("Acción Cancelada", MsgBoxStyle.Exclamation, "Sistema Calnelin")
            End If
        Catch ex As Exception
            MessageBox.Show("No es posible Eliminar Descriptor", "Actualización Registros", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub

    ''' <summary>
    ''' Stores the clicked row's descriptor code. Column 6 holds a char(2) value-list code. When
    ''' that code is present, the cell becomes editable and SpListaValores fills Cbolista with
    ''' nombre/codigo pairs, which then shows along with BtoAgregar. When it is null, the cell stays
    ''' read-only and the combo is left unchanged.
    ''' </summary>
    Private Sub Datadescriptor_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Datadescriptor.CellClick
        Dim ds As New DataSet
        Try
            Dim fila As Integer = Datadescriptor.CurrentCellAddress.Y
            mcoddescriptor = Datadescriptor.Item(2, fila).Value
            If Not IsDBNull(Datadescriptor.Item(6, fila).Value) Then
                Datadescriptor.Item(6, fila).ReadOnly = False
            Else
                Datadescriptor.Item(6, fila).ReadOnly = True
            End If

            If Not IsDBNull(Datadescriptor.Item(6, fila).Value) Then
                Dim cmd As SqlCommand
                Dim lista As SqlDataAdapter
                Dim cn As SqlConnection
                cn = getConnection
                cmd = New SqlCommand("SpListaValores", cn)
                cmd.CommandType = CommandType.StoredProcedure
                cmd.Parameters.Add("@valor", SqlDbType.Char, 2)
                cmd.Parameters("@valor").Value = Datadescriptor.Item(6, fila).Value
                lista = New SqlDataAdapter(cmd)
                lista.Fill(ds, "lista")
                With Cbolista
                    .DataSource = ds.Tables("lista")
                    .DisplayMember = "nombre"
                    .ValueMember = "codigo"
                End With
                Cbolista.Visible = True
                BtoAgregar.Visible = True
                Cbolista.Focus()
                cn.Close()
                ds.Tables.Remove("lista")
                cmd.Dispose()
            Else

            End If
        Catch ex As Exception
            ' Failures reading the grid cells or running the value-list query are reported with
            ' the exception text.
            MsgBox("Error de Aplicación : " + ex.Message, MsgBoxStyle.Information, "Zona Franca")
        End Try
    End Sub
End Class
End Namespace
