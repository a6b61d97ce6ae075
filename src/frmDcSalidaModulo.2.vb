Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Namespace Renvalio
Partial Public Class frmDcSalidaModulo
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Turns Enter into Tab so the user moves through the fields with Enter. Marking the key as
    ''' handled keeps the focused control from also acting on the Enter character.
    ''' </summary>
    Private Sub frmDcSalidaModulo_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
        If e.KeyChar = Chr(13) Then
            e.Handled = True
            SendKeys.Send("{tab}")
        End If
    End Sub
    ''' <summary>
    ''' Loads every product code into the code box's autocomplete list so it can suggest codes while
    ''' typing.
    ''' </summary>
    Sub productos()
        Dim dtrecep As New DataTable
        Dim constring As SqlClient.SqlConnection
        Dim comando As SqlClient.SqlCommand
        ' ExecuteReader needs an open connection and the connection is never opened here, so
        ' getConnection must return it already open.
        constring = getConnection()
        comando = New SqlClient.SqlCommand
        comando.Connection = constring
        comando.CommandText = "select codigo from productos"
        dtrecep.TableName = "productos"
        dtrecep.Load(comando.ExecuteReader)

        ' Sized to the full row count. With zero rows this gives an empty array and nothing is
        ' added.
        Dim codigos(dtrecep.Rows.Count - 1) As String
        Dim k As Integer = 0

        ' Null codes are skipped and k counts only the filled slots. For example, 5 rows with 1
        ' null code fill 4 slots, and the last slot stays Nothing.
        For Each r As DataRow In dtrecep.Rows
            If Not IsDBNull(r("codigo")) Then
                codigos(k) = CStr(r("codigo"))
                k += 1
            End If
        Next

        ' The custom source must be set for the suggestions to come from these codes.
        With TxtCodigo
            .AutoCompleteMode = AutoCompleteMode.SuggestAppend
            .AutoCompleteSource = AutoCompleteSource.CustomSource
            ' AddRange appends, so each call adds the codes again instead of replacing the list.
            .AutoCompleteCustomSource.AddRange(codigos)
        End With

        constring.Close()
    End Sub
End Class
End Namespace
