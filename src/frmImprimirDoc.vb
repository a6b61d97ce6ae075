' Prints a document chosen by number, with input filtering on the number box. Load reads the
' current month's customs dollar value into mdolar_aduana. Button1 sends Txtfactura's number,
' tiposal and that value to ClImprimir.ImprimirDoc. Button3 sets tiposal to 201, runs the search
' dialog, then copies mnumint into Txtfactura. KeyPress lets through only digits, at most one dot
' and backspace, and Validating puts 0 back in an emptied box.
Imports System.Data.SqlClient
Namespace Renvalio
Public Class frmImprimirDoc
    Dim mdolar_aduana As Decimal
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim objimprimir As New ClImprimir
        With objimprimir
            ' CInt rounds text such as "1.5" to 2, so a dot typed in the box still yields an
            ' integer number.
            .ImprimirDoc(CInt(Txtfactura.Text), tiposal, mdolar_aduana, 1)
        End With
    End Sub
    Private Sub frmImprimirDoc_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim Conn As SqlConnection = getConnection()
        Dim cmd As New SqlCommand("SpDatosIndicadores", Conn)
        cmd.CommandType = CommandType.StoredProcedure
        cmd.Parameters.Add("@mes", SqlDbType.Int)
        cmd.Parameters.Add("@anio", SqlDbType.Int)

        cmd.Parameters("@anio").Value = Year(Date.Now)
        cmd.Parameters("@mes").Value = Month(Date.Now)

        Dim dr As SqlDataReader = cmd.ExecuteReader
        If dr.Read Then
            mdolar_aduana = dr.Item("daduana")
        Else
            MsgBox("No existe Valor Dolar Aduanero del Mes en Curso, debe Ingresar", MsgBoxStyle.Critical, "Sistema")
            Me.Close()
        End If
        dr.Close()

        Txtfactura.Text = 0
        Txtfactura.Focus()
    End Sub
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    Private Sub Txtfactura_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Txtfactura.KeyPress
        Dim cuenta As String = Txtfactura.Text
        Dim contador As Byte = 0

        ' Splitting on the dot gives one more piece than there are dots: "12.5" gives 2 pieces, so
        ' contador ends at 1 after the subtraction.
        For Each caracter As String In cuenta.Split(".")
            contador += 1
        Next

        contador = contador - 1


        ' And binds tighter than Or, so a key is dropped when it is neither a digit nor a dot, or
        ' when it is a dot and the text already holds one.
        If Not Char.IsDigit(e.KeyChar) And e.KeyChar <> "." Or e.KeyChar = "." And contador <> 0 Then
            e.Handled = True
        End If

        ' Backspace is allowed again last because the check above rejects it as a non-digit.
        If e.KeyChar = Chr(8) Then
            e.Handled = False
        End If
    End Sub
    Private Sub Txtfactura_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Txtfactura.Validating
        ' An emptied box becomes 0, the same value Load sets.
        If Txtfactura.Text = vbNullString Then
            Txtfactura.Text = 0
        End If
    End Sub
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Try
            ' Set before the dialog opens, so a later print from Button1 passes 201.
            tiposal = 201

            Dim objbusqueda As New frmBuscaImpresion
            objbusqueda.ShowDialog()
            objbusqueda.Dispose()
            Txtfactura.Text = mnumint

        Catch ex As Exception
            MsgBox("Error Intente Nuevamente" & ex.Message, MsgBoxStyle.Exclamation, "Impresión Documento")
        End Try
    End Sub
End Class
End Namespace
