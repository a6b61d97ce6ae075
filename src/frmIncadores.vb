' Keeps a table of indicator values, a UTM value and a dollar value per date, in a grid, and saves
' edits through stored procedures. The grid is filled on load, and again after every successful
' save, from SpbuscaIndicadores. Double-clicking a row copies its id and values into the inputs.
' Saving sends the id, date and values to SpIndicadores, then refreshes the grid, clears the
' inputs and resets the id.
Imports System.Data.SqlClient
Namespace Renvalio
Public Class frmIncadores
    Dim clValida As New ClValidacion.ValidaTexts
    ''' <summary>
    ''' Id of the row picked by double-click; 0 until a row is picked and again after each
    ''' successful save.
    ''' </summary>
    Dim modifica As Integer = 0
    Private Sub BtograbaItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtograbaItem.Click
        Try
            Using conn As SqlConnection = getConnection()
            Dim cmd As New SqlCommand("SpIndicadores", conn)
            cmd.CommandType = CommandType.StoredProcedure
            ' Sends 0 when no row was picked since the last save.
            cmd.Parameters.AddWithValue("@id", modifica)
            cmd.Parameters.AddWithValue("@fecha", Dfecha.Value)
            cmd.Parameters.AddWithValue("@Valor_utm", Txtvalor_utm.Text)
            cmd.Parameters.AddWithValue("@Valor_dolar", CDbl(Txtvalor_dolar.Text))
            cmd.ExecuteScalar()
            conn.Close()
            End Using
            buscardetalle()
            limpiar()
            modifica = 0
            MsgBox("Actualización Correcta: ", MsgBoxStyle.Information, "Sistema")
        Catch ex As Exception
            MsgBox("Error de Aplicación : " & ex.Message, MsgBoxStyle.Information, "Error")
        End Try
    End Sub

    Sub limpiar()
        clearControls(Me)
    End Sub

    Private Sub frmIncadores_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        buscardetalle()
    End Sub
    Sub buscardetalle()
        Using conn As SqlConnection = getConnection()
        Using cmd As New SqlCommand("SpbuscaIndicadores", conn)
        Dim dtb As New DataTable

        cmd.CommandType = CommandType.StoredProcedure
        dtb.TableName = "indicadores"
        ' The grid's columns follow the procedure's result order; the double-click handler reads
        ' columns 0, 3 and 4 by position.
        dtb.Load(cmd.ExecuteReader)
        With DgIndicadores
            .DataSource = dtb
        End With
        End Using
        End Using
    End Sub

    Private Sub DgIndicadores_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles DgIndicadores.DoubleClick
        Dim col As Integer
        Try
            ' Y is the row index of the current cell, so col holds a row, not a column.
            col = DgIndicadores.CurrentCellAddress.Y
            modifica = DgIndicadores.Item(0, col).Value
            Txtvalor_dolar.Text = DgIndicadores.Item(4, col).Value
            Txtvalor_utm.Text = DgIndicadores.Item(3, col).Value
        Catch ex As Exception
            MsgBox("Error de Aplicación : " & ex.Message, MsgBoxStyle.Information, "Error")
        End Try
        ' Runs even when reading the row failed.
        Txtvalor_utm.Focus()
    End Sub

    Private Sub Txtvalor_dolar_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Txtvalor_dolar.KeyPress
        clValida.NumeroDec(e, Txtvalor_dolar, 2)
    End Sub

    Private Sub Txtvalor_utm_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Txtvalor_utm.KeyPress
        clValida.NumeroEnt(e, Txtvalor_utm)
    End Sub

    Private Sub Txtvalor_dolar_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txtvalor_dolar.LostFocus
        If IsNumeric(Txtvalor_dolar.Text) Then
            ' For example, 1234.5 becomes "1,234.50" under comma grouping; that text is converted
            ' back to a number when saved.
            Txtvalor_dolar.Text = Format(CDbl(Txtvalor_dolar.Text), "###,###,##0.00")
        End If
    End Sub

    Private Sub Btosalitem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btosalitem.Click
        Me.Close()
    End Sub

End Class
End Namespace
