' Lets the user search the client list from the cliente stored procedure and pick one client. Load
' selects name search, fills a DataView once and binds it to the grid. Typing narrows that same
' view through RowFilter, by rut prefix or by name substring, and switching the radio buttons
' clears the text. A double-click stores column 0 of the current row in idcliente and closes the
' form.
Imports System.Data.SqlClient
Namespace Renvalio
Public Class frmBuscarPartnumber
    Dim dvw As DataView
    Private Sub frmBuscarPartnumber_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Rbnombre.Checked = True
        cargarDatos()
        enlazardatos()
    End Sub

    Private Sub cargarDatos()
        Dim cn As SqlConnection = getConnection()
        Dim cmd As New SqlCommand("cliente", cn)
        cmd.CommandType = CommandType.StoredProcedure
        Dim da As New SqlDataAdapter(cmd)

        Dim ds As New DataSet
        ' If the connection is closed, Fill opens and closes it itself.
        da.Fill(ds, "clientes")

        dvw = ds.Tables(0).DefaultView
    End Sub

    Private Sub enlazardatos()
        Dgvproveedores.DataSource = dvw
    End Sub

    Private Sub txtBuscar_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Txtbuscar.TextChanged
        ' Because of Or, the filter is applied whenever the view has rows, even for empty text:
        ' "nombres Like '%%'" then matches every non-null name.
        If Not Txtbuscar.Text = "" Or dvw.Count > 0 Then
            ' Doubled quotes keep the text inside the literal, so O'Brien gives nombres Like
            ' '%O''Brien%'.
            Dim texto As String = Txtbuscar.Text.Replace("'", "''")
            If Rbcodigo.Checked = True Then
                dvw.RowFilter = "rut Like '" + texto + "%'"
            ElseIf Rbnombre.Checked = True Then
                dvw.RowFilter = "nombres Like '%" + texto + "%'"
            End If
            Dgvproveedores.DataSource = dvw
        End If
    End Sub

    Private Sub Ordenar(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Rbnombre.CheckedChanged, Rbcodigo.CheckedChanged
        ' Clearing the text raises TextChanged, which applies the filter again in the newly chosen
        ' mode.
        Txtbuscar.Text = ""
        Txtbuscar.Focus()
    End Sub

    Private Sub Dgvproveedores_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Dgvproveedores.DoubleClick
        Dim lfila As Integer
        lfila = Dgvproveedores.CurrentCellAddress.Y
        idcliente = Dgvproveedores.Item(0, lfila).Value
        Me.Close()
    End Sub
End Class
End Namespace
