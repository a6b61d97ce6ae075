' A form that builds an XML document for the number typed in DecIDGlobal and sends it, either
' directly or after a signature lookup in the background. The form shares the module-level values
' tiposal, envio and mnumint with other code: tiposal selects the document kind, envio is checked
' right after CrearXML, and mnumint is copied back from the lookup dialogs. The signed path shows
' frmPreload, then runs the send on BwPrecarga. The completion handler closes the preload form and
' reports the result.
Imports System.Threading
Imports System.ComponentModel
Imports System.Globalization

Namespace Renvalio
Public Class Enviodocumentos


    Dim cod As String
    Dim mensaje As String
    Protected wfPrecarga As frmPreload


    Private Sub Enviodocumentos_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Lets bwPrecarga_DoWork read DecIDGlobal.Text from the worker thread without raising a
        ' cross-thread exception.
        Control.CheckForIllegalCrossThreadCalls = False
        ' Fixes "." as the decimal separator, matching the key filter on DecIDGlobal.
        Thread.CurrentThread.CurrentCulture = New CultureInfo("en-US", True)
    End Sub

    Private Sub Button1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Btogenerar.Click
        ' An empty box becomes "0", so Val gives 0 and the zero-number message appears instead of
        ' a conversion error.
        If DecIDGlobal.Text = vbNullString Then
            DecIDGlobal.Text = 0
        End If

        If Val(DecIDGlobal.Text) = 0 Then
            MsgBox("N° Factura no puede ser 0", MsgBoxStyle.Exclamation, "Error de Datos")
            DecIDGlobal.Focus()
        Else
            Try
                Dim o_documento As New CrearDocumentoXML
                Dim Enviovisar As New Cl_EnviarVisar
                With o_documento
                    .CrearXML(tiposal, DecIDGlobal.Text)
                End With
                ' After CrearXML, envio equal to 1 is treated as "number not found". It is reset
                ' to 0 so the next attempt starts clean.
                If envio <> 1 Then
                    With Enviovisar
                        ' Sends with a last argument of 0, unlike the background send, which uses
                        ' 1. The attention number, provisional number and message are then read
                        ' back from the same instance.
                        .EnviarDocumento(DecIDGlobal.Text, tiposal, 0)
                        Txtatencion.Text = .ValorNumeroAtencion()
                        Txtprovisorio.Text = .ValorNumeroProvisorio()
                        txtmensajeres.Text = .ValorMensaje()
                    End With
                Else
                    MsgBox("Accción Cancelada, N° Factura no encontrada", MsgBoxStyle.Exclamation, "Crear XML")
                    envio = 0
                End If
            Catch ex As Exception
                MsgBox("Error de Aplicación : " + ex.Message, MsgBoxStyle.Information, "Error")
            End Try
        End If

    End Sub


    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        ' tiposal picks the lookup dialog: 101 and 104 share frmZetasaVisar, 201 and 203 share
        ' frmFacturaVisar, and 301 uses frmDecSalidas. Any other value shows nothing.
        Select Case tiposal
            Case 101
                Dim Zetas As New frmZetasaVisar
                Zetas.ShowDialog()
                Zetas.Dispose()
            Case 104
                Dim Zetasdin As New frmZetasaVisar
                Zetasdin.ShowDialog()
                Zetasdin.Dispose()
            Case 201
                Dim Facturas As New frmFacturaVisar
                Facturas.ShowDialog()
                Facturas.Dispose()
            Case 203
                Dim Facturas As New frmFacturaVisar
                Facturas.ShowDialog()
                Facturas.Dispose()
            Case 301
                Dim Facturas As New frmDecSalidas
                Facturas.ShowDialog()
                Facturas.Dispose()

        End Select
        ' Runs even when no dialog opened, so the box always takes the current mnumint.
        DecIDGlobal.Text = mnumint
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub
    Private Sub DecIDGlobal_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles DecIDGlobal.KeyPress
        Dim Valor As String
        Valor = DecIDGlobal.Text
        Dim cont As Byte = 0
        ' Split yields one piece more than the number of dots. For example, "12.5" gives 2 pieces,
        ' so cont ends at 1.
        For Each carac As String In Valor.Split(".")
            cont = cont + 1
        Next
        cont = cont - 1
        ' Rejects any key that is neither a digit nor a dot, and rejects a dot when the text
        ' already holds one.
        If ((Not Char.IsDigit(e.KeyChar)) And (e.KeyChar <> ".")) Or (e.KeyChar = "." And cont <> 0) Then
            e.Handled = True
        End If
        ' Backspace is always let through, even though the check above rejects it as a non-digit.
        If e.KeyChar = ChrW(Keys.Back) Then
            e.Handled = False
        End If
    End Sub


    Private Sub DecIDGlobal_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles DecIDGlobal.Validating
        If DecIDGlobal.Text = vbNullString Then
            DecIDGlobal.Text = 0
        End If
    End Sub

    Private Sub Btofirmar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btofirmar.Click

        ' Ignores clicks while an earlier background send is still running.
        If BwPrecarga.IsBusy Then
            Exit Sub
        End If

        Try
            Dim o_documento As New CrearDocumentoXML
            Dim Enviovisar As New Cl_EnviarVisar
            Dim firma As New FirmarXML


            With o_documento
                .CrearXML(tiposal, DecIDGlobal.Text)

            End With

            If envio = 1 Then
                MsgBox("Accción Cancelada, N° Factura no encontrada", MsgBoxStyle.Exclamation, "Crear XML")
                envio = 0
                Exit Sub
            End If

            With firma
                .Buscar_Firma(DecIDGlobal.Text)
            End With

            ' The preload form is shown and repainted before the worker starts, because the UI
            ' thread does not paint it until this handler returns.
            Me.SuspendLayout()
            wfPrecarga = New frmPreload(Me)
            wfPrecarga.Show()
            Me.ResumeLayout(True)
            wfPrecarga.Refresh()
            BwPrecarga.RunWorkerAsync()

        Catch ex As Exception
            ' If anything above fails, any preload form already created is disposed.
            If wfPrecarga IsNot Nothing Then
                wfPrecarga.Dispose()
            End If
            MsgBox("Error de Aplicación : " + ex.Message, MsgBoxStyle.Information, "Error")
        End Try

    End Sub

    Private Sub bwPrecarga_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BwPrecarga.RunWorkerCompleted
        ' e.Error carries the exception rethrown from bwPrecarga_DoWork.
        wfPrecarga.Dispose()
        If e.Error IsNot Nothing Then
            MsgBox("Error : " + e.Error.Message, MsgBoxStyle.Information, "Sistema SVE")
        Else
            MsgBox("Documento Enviado : ", MsgBoxStyle.Information, "Sistema SVE")
        End If

    End Sub

    Private Sub bwPrecarga_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BwPrecarga.DoWork
        Dim Enviovisar As New Cl_EnviarVisar

        Try
            With Enviovisar
                ' Runs on the worker thread and reads the textbox directly.
                .EnviarDocumento(DecIDGlobal.Text, tiposal, 1)
            End With

        Catch ex As Exception
            ' Rethrowing makes the exception reach RunWorkerCompleted as e.Error.
            Throw
        End Try

    End Sub


End Class
End Namespace
