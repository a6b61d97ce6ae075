' Stands in for the Windows certificate picker (System.Security.Cryptography.X509Certificates.
' X509Certificate2UI), which Mono leaves unimplemented. It lives in the program's own namespace, so
' the program's calls find it first. A plain dialog lists the certificates by subject and expiry
' and hands back the one the user picks; Cancel hands back an empty collection.
Imports System.Security.Cryptography.X509Certificates
Imports System.Windows.Forms

Namespace Renvalio
    Public NotInheritable Class X509Certificate2UI
        Public Shared Function SelectFromCollection(ByVal certificados As X509Certificate2Collection, ByVal titulo As String, ByVal mensaje As String, ByVal seleccion As X509SelectionFlag) As X509Certificate2Collection
            Dim elegidos As New X509Certificate2Collection
            Using f As New Form With {.Text = titulo, .Width = 520, .Height = 300, .StartPosition = FormStartPosition.CenterScreen}
                Dim lista As New ListBox With {.Dock = DockStyle.Fill, .SelectionMode = If(seleccion = X509SelectionFlag.MultiSelection, SelectionMode.MultiExtended, SelectionMode.One)}
                For Each c As X509Certificate2 In certificados
                    lista.Items.Add(c.Subject & "  (vence " & c.NotAfter.ToShortDateString & ")")
                Next
                Dim aceptar As New Button With {.Text = "Aceptar", .DialogResult = DialogResult.OK, .Dock = DockStyle.Bottom}
                f.Controls.AddRange(New Control() {lista, New Label With {.Text = mensaje, .Dock = DockStyle.Top}, aceptar})
                f.AcceptButton = aceptar
                If f.ShowDialog() = DialogResult.OK Then
                    For Each i As Integer In lista.SelectedIndices
                        elegidos.Add(certificados(i))
                    Next
                End If
            End Using
            Return elegidos
        End Function
    End Class
End Namespace
