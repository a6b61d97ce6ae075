' Lets the user pick a tariff entry from a grid: rows come from the "aran" stored procedure into a
' DataView that backs the grid. Typing narrows the view by code prefix or description substring,
' depending on the radio button. A double-click stores the first column of the current row in
' partidaglobal and closes the form. Load must fill the view before any text change, since the
' filter handler uses it.
Namespace Renvalio
Public Class frmbuscar_Aranceles

    Private dvw As DataView
    Private Sub frmbuscar_Aranceles_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        cargarDatos()
        EnlazarDatos()

    End Sub
    ''' <summary>
    ''' Fill opens and closes the connection itself when it is closed, so no explicit Open is
    ''' needed.
    ''' </summary>
    Private Sub cargarDatos()
        Dim con As SqlClient.SqlConnection = getConnection()
        Dim cmd As New SqlClient.SqlCommand("aran", con)
        cmd.CommandType = CommandType.StoredProcedure
        Dim da As New SqlClient.SqlDataAdapter(cmd)
        Dim ds As New DataSet
        da.Fill(ds, "Aranceles")
        dvw = ds.Tables(0).DefaultView
    End Sub
    Private Sub EnlazarDatos()
        Dgvpartidas.DataSource = dvw

    End Sub

    ''' <summary>
    ''' Clearing the box raises TextChanged, which reapplies the filter under the newly chosen mode.
    ''' </summary>
    Private Sub Ordenar(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Rbnombre.CheckedChanged, Rbpartida.CheckedChanged
        Txtbuscar.Text = ""
        Txtbuscar.Focus()

    End Sub

    Private Sub txtBuscar_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Txtbuscar.TextChanged
        ' An empty box with rows still showing or a filter in place gives Like '%', which brings
        ' back every row whose column has a value.
        If Txtbuscar.Text <> "" Or dvw.Count > 0 Or dvw.RowFilter <> "" Then
            If Rbpartida.Checked = True Then
                ' A box holding only an apostrophe is rejected, and the previous filter stays in
                ' place.
                If Txtbuscar.Text.Trim = "'" Then
                    MsgBox("Caracter no Valido", MsgBoxStyle.Critical, "Dato no Valido")
                    Exit Sub
                Else
                    ' Codes match by prefix: typing 01 gives codigo Like '01%'.
                    dvw.RowFilter = "codigo Like '" + EscaparFiltro(Txtbuscar.Text) + "%'"
                End If

            ElseIf Rbnombre.Checked Then
                If Txtbuscar.Text.Trim = "'" Then
                    MsgBox("Caracter no Valido", MsgBoxStyle.Critical, "Dato no Valido")
                    Exit Sub
                Else
                    ' Descriptions match anywhere: typing caf gives descrip Like '%caf%'.
                    dvw.RowFilter = "descrip Like '%" + EscaparFiltro(Txtbuscar.Text) + "%'"
                End If
            End If
            Dgvpartidas.DataSource = dvw
        End If

    End Sub

    Private Sub dgvPartidas_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles Dgvpartidas.DoubleClick
        ' Y is -1 when the grid has no current cell, which the check below skips.
        Dim intFila As Integer = Dgvpartidas.CurrentCellAddress.Y
        If intFila >= 0 Then
            partidaglobal = CStr(Dgvpartidas.Item(0, intFila).Value)
            Me.Close()
        End If

    End Sub

    Private Sub Dgvpartidas_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Dgvpartidas.CellContentClick

    End Sub
End Class
End Namespace
