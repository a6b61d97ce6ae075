Namespace Renvalio
''' <summary>
''' The invoice's printing and its sending to SVE: by its folio (Txtfolio) and the document type
''' of its note (tiposal).
''' </summary>
Partial Public Class frmFacturas
    Inherits System.Windows.Forms.Form

    ''' <summary>Builds the XML of the invoice and sends it unsigned (last argument 0).</summary>
    Private Sub BtoVisar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtoVisar.Click
        Try
            Dim d As New CrearDocumentoXML
            Dim ndoc As New Cl_EnviarVisar
            d.CrearXML(tiposal, Txtfolio.Text)
            ndoc.EnviarDocumento(Txtfolio.Text, tiposal, 0)
            numeroatencion = ndoc.ValorNumeroAtencion
            mensaje = ndoc.ValorMensaje
            MsgBox("N° Atención : " & numeroatencion & vbCrLf & mensaje, MsgBoxStyle.Information, "Enviar SVE")
        Catch ex As Exception
            MsgBox("Error de Aplicación : " & ex.Message, MsgBoxStyle.Information, "Error")
        End Try
    End Sub

    ''' <summary>
    ''' Builds the XML, signs it and sends it signed (last argument 1). An exit (201) also has the
    ''' customs part signed and joined to it.
    ''' </summary>
    Private Sub Btofirmar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btofirmar.Click
        Try
            Dim d As New CrearDocumentoXML
            Dim ndoc As New Cl_EnviarVisar
            Dim fd As New FirmarXML
            d.CrearXML(tiposal, Txtfolio.Text)
            fd.Buscar_Firma(Txtfolio.Text)
            If tiposal = 201 Then
                fd.Buscar_FirmaAdu(Txtfolio.Text)
                d.unir_documento(tiposal, Txtfolio.Text)
            End If
            ndoc.EnviarDocumento(Txtfolio.Text, tiposal, 1)
            numeroatencion = ndoc.ValorNumeroAtencion
            mensaje = ndoc.ValorMensaje
            MsgBox("N° Atención : " & numeroatencion & vbCrLf & mensaje, MsgBoxStyle.Information, "Enviar Firmado SVE")
        Catch ex As Exception
            MsgBox("Error de Aplicación : " & ex.Message, MsgBoxStyle.Information, "Error")
        End Try
    End Sub

    ''' <summary>Leaves the invoice waiting to be signed (frmDocumentosFirmar signs and sends it).</summary>
    Private Sub btoSolfirmar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btoSolfirmar.Click
        Try
            Dim d As New Cl_EnviarVisar
            d.Enviar_A_Firmar(Txtfolio.Text, tiposal, 3)
            envio = 0
            MsgBox("Factura " & Txtfolio.Text & " por firmar", MsgBoxStyle.Information, "Solicitar Firma")
        Catch ex As Exception
            MsgBox("Error de Aplicación : " & ex.Message, MsgBoxStyle.Information, "Error")
        End Try
    End Sub

    ''' <summary>Prints the draft of the invoice (modo 2), at the month's customs dollar.</summary>
    Private Sub btoimprimir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btoimprimir.Click
        Dim imp As New ClImprimir
        imp.ImprimirDoc(Txtfolio.Text, tiposal, mdolar_aduana, 2)
    End Sub

End Class
End Namespace
