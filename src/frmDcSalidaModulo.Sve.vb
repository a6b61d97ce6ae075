Namespace Renvalio
Partial Public Class frmDcSalidaModulo
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Builds the document's XML and sends it to be approved; CrearXML leaves envio at 1 when the
    ''' document is missing or already sent.
    ''' </summary>
    Private Sub BtoVisar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtoVisar.Click
        Try
            Dim vdte As New CrearDocumentoXML
            vdte.CrearXML(tiposal, Txtfactura.Text)
            If envio <> 1 Then
                Dim Oenvio As New Cl_EnviarVisar
                Oenvio.EnviarDocumento(Txtfactura.Text, tiposal, 0)
            Else
                MsgBox("Accción Cancelada, N° Documento no encontrado", MsgBoxStyle.Exclamation, "Crear XML")
                envio = 0
            End If
        Catch ex As Exception
            MsgBox("Error de Aplicación : " & ex.Message, MsgBoxStyle.Information, "Error")
        End Try
    End Sub

    ''' <summary>
    ''' Builds the XML, signs it with the user's certificate and sends it signed.
    ''' </summary>
    Private Sub Btofirmar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btofirmar.Click
        Try
            Dim vdte As New CrearDocumentoXML
            vdte.CrearXML(tiposal, Txtfactura.Text)
            If envio <> 1 Then
                Dim firma As New FirmarXML
                firma.Buscar_Firma(Txtfactura.Text)
                Dim Oenvio As New Cl_EnviarVisar
                Oenvio.EnviarDocumento(Txtfactura.Text, tiposal, 1)
            Else
                envio = 0
            End If
        Catch ex As Exception
            MsgBox("Error de Aplicación : " & ex.Message, MsgBoxStyle.Information, "Error")
        End Try
    End Sub

End Class
End Namespace
