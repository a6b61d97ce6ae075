' Loads the product list from the lista_productos stored procedure into a DataView and shows it in
' a grid. The radio buttons pick which column the typed text matches, and each keystroke rewrites
' the view's RowFilter. Double-clicking a row copies its first cell into codproducto and closes
' the form. The view must be filled before it is bound or filtered.
Imports System.Data.SqlClient
Namespace Renvalio
Public Class frmBuscar_productos
    ''' <summary>
    ''' Both binding and filtering use this view, so a new filter changes the grid without reloading
    ''' the data.
    ''' </summary>
    Dim dvw As DataView
    Dim partidaglobal As String
    Private Sub frmBuscar_productos_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Rbnombre.Checked = True
        cargarDatos()
        EnlazarDatos()
    End Sub
    Private Sub cargarDatos()
        Dim conn As SqlConnection = getConnection()
        Dim com As SqlCommand = New SqlCommand("lista_productos", conn)
        com.CommandType = CommandType.StoredProcedure
        Dim da As SqlDataAdapter = New SqlDataAdapter(com)
        Dim ds As DataSet = New DataSet()
        da.Fill(ds, "productos")
        ' Only the first table of the set is used, which is the one filled as "productos".
        dvw = ds.Tables(0).DefaultView
    End Sub
    Private Sub EnlazarDatos()
        Dgvpartidas.DataSource = dvw
    End Sub

    Private Sub Ordenar(ByVal sender As Object, ByVal e As System.EventArgs) Handles Rbnombre.CheckedChanged, Rbpartida.CheckedChanged
        Txtbuscar.Text = ""
        Txtbuscar.Focus()
    End Sub
    Private Sub txtBuscar_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txtbuscar.TextChanged
        ' Filtering also runs when the text is empty but a filter is already set, so deleting the
        ' text swaps the old filter for a match-all pattern such as codigo Like '%'.
        If Txtbuscar.Text <> "" Or dvw.Count > 0 Or dvw.RowFilter <> "" Then
            If RdModelo.Checked Then
                If Txtbuscar.Text.Trim = "'" Then
                    MsgBox("Caracter no Valido", MsgBoxStyle.Critical, "Dato no Valido")
                    Exit Sub
                Else
                    dvw.RowFilter = "modelo" & " Like " & "'" & EscaparFiltro(Txtbuscar.Text) & "%'"
                End If
            End If
            ' Code and model match as a prefix, so "AB" finds "AB12" but not "XAB". Description
            ' matches anywhere in the text.
            If Rbpartida.Checked Then
                If Txtbuscar.Text.Trim = "'" Then
                    MsgBox("Caracter no Valido", MsgBoxStyle.Critical, "Dato no Valido")
                    Exit Sub
                Else
                    dvw.RowFilter = "codigo" & " Like " & "'" & EscaparFiltro(Txtbuscar.Text) & "%'"
                End If
            ElseIf Rbnombre.Checked Then
                If Txtbuscar.Text.Trim = "'" Then
                    MsgBox("Caracter no Valido", MsgBoxStyle.Critical, "Dato no Valido")
                    Exit Sub
                Else
                    dvw.RowFilter = "descripcion" & " Like " & "'%" & EscaparFiltro(Txtbuscar.Text) & "%'"
                End If
            End If
            Dgvpartidas.DataSource = dvw
        End If
    End Sub

    Private Sub dgvPartidas_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Dgvpartidas.DoubleClick
        ' Y is -1 when there is no current cell, and then nothing is chosen.
        Dim row As Integer = Dgvpartidas.CurrentCellAddress.Y
        If (row < 0) Then
            Return
        End If
        codproducto = CStr(Dgvpartidas.Item(0, row).Value)
        Close()
    End Sub
End Class
End Namespace
