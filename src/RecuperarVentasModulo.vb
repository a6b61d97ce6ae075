Namespace Renvalio
''' <summary>
''' Imports the sales of a module from the XML file it exported: VentasGalpon lists them for
''' confirmation and stores them.
''' </summary>
Public Class RecuperarVentasModulo

    ''' <summary>
    ''' The dialog opens on the path already typed in the box, and only OK writes the chosen file
    ''' back, so Cancel leaves the previous path in place.
    ''' </summary>
    Private Sub BtoBuscar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtoBuscar.Click
        Dim FF As New OpenFileDialog
        FF.Title = "Seleccionar Archivo"
        FF.Filter = "Archivos XML (*.xml)|*.xml|Todos los ficheros (*.*)|*.*"
        FF.FileName = txtPathArchivo.Text
        If FF.ShowDialog = Windows.Forms.DialogResult.OK Then
            txtPathArchivo.Text = FF.FileName
        End If
    End Sub

    Private Sub BtoImportar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtoImportar.Click
        ' Only the file's existence is checked here; reading and validating its contents is left
        ' to VentasGalpon.ImportarVentas.
        If Not IO.File.Exists(txtPathArchivo.Text) Then
            MsgBox("No se encontró el Archivo: " & txtPathArchivo.Text, MsgBoxStyle.Critical, "Ruta inválida")
            Exit Sub
        End If
        ' A new VentasGalpon is made for every click of Importar.
        Dim ventas As New VentasGalpon
        ventas.ImportarVentas(txtPathArchivo.Text)
    End Sub

    Private Sub BtoSalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtoSalir.Click
        Me.Close()
    End Sub
End Class
End Namespace
