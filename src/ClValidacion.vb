''' <summary>
''' Validacion de lo que se teclea en las cajas de texto numericas.
''' </summary>
Public Class ClValidacion
    Public Class ValidaTexts
        ''' <summary>
        ''' Solo deja pasar digitos y la tecla de borrar.
        ''' </summary>
        Public Sub NumeroEnt(ByVal e As System.Windows.Forms.KeyPressEventArgs, ByVal caja As System.Windows.Forms.TextBox)
            e.Handled = Not (Char.IsDigit(e.KeyChar) OrElse e.KeyChar = ChrW(Keys.Back))
        End Sub

        ''' <summary>
        ''' Deja pasar digitos, un solo punto decimal y a lo mas la cantidad de decimales dada.
        ''' </summary>
        Public Sub NumeroDec(ByVal e As System.Windows.Forms.KeyPressEventArgs, ByVal caja As System.Windows.Forms.TextBox, ByVal decimales As Integer)
            If e.KeyChar = ChrW(Keys.Back) Then
                e.Handled = False
            ElseIf e.KeyChar = "."c Then
                e.Handled = caja.Text.Contains(".")
            ElseIf Char.IsDigit(e.KeyChar) Then
                Dim punto As Integer = caja.Text.IndexOf(".")
                e.Handled = punto >= 0 AndAlso caja.SelectionStart > punto AndAlso caja.Text.Length - punto > decimales
            Else
                e.Handled = True
            End If
        End Sub
    End Class
End Class
