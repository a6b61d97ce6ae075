Namespace Renvalio

    Partial Public Class frmDocumentosIngreso
        Inherits System.Windows.Forms.Form

        ''' <summary>
        ''' A form only receives KeyPress for keys typed into its child controls when KeyPreview is
        ''' True. Otherwise this runs only when the form itself has focus.
        ''' </summary>
        Private Sub frmDocumentosIngreso_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
            ' Enter (character 13) is marked handled so no line break or beep reaches the focused
            ' control. A Tab keystroke is then sent, moving focus forward in TabIndex order. Both
            ' statements after Then belong to the single-line If, so other keys pass through
            ' unchanged. SendKeys targets the active window, so this depends on the form still
            ' being active when the Tab arrives.
            If e.KeyChar = Chr(13) Then e.Handled = True : SendKeys.Send("{tab}")
        End Sub

    End Class
End Namespace
