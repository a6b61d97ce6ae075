' Prints a document chosen by number, using the current month's customs dollar value. Load reads
' that value once into mdolar_aduana. The print button then sends the number in Txtfactura, the
' shared tiposal and that value to ClImprimir.ImprimirDoc. The search button fills Txtfactura from
' mnumint after its dialog closes.
Imports System.Data.SqlClient
Namespace Renvalio
Public Class frmImprimirCambios
    ''' <summary>
    ''' Customs dollar rate for the current month, set only in Load and reused on every print.
    ''' </summary>
    Dim mdolar_aduana As Decimal
    Private Sub Btoimprimir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btoimprimir.Click
        Try
            Dim objimprimir As New ClImprimir
            With objimprimir
                ' CInt exceptions are reported by the Catch below together with the exception
                ' message; the last argument is always 1 in this form.
                .ImprimirDoc(CInt(Txtfactura.Text), tiposal, mdolar_aduana, 1)
            End With
        Catch ex As Exception
            MsgBox("Error Intente Nuevamente" & ex.Message, MsgBoxStyle.Exclamation, "Impresión Documento")
        End Try
    End Sub
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Try

            Dim objbusqueda As New frmBuscaImpresion
            objbusqueda.ShowDialog()
            objbusqueda.Dispose()
            ' Read only after the modal dialog has returned, so any value mnumint received during
            ' the search is what appears.
            Txtfactura.Text = mnumint
        Catch ex As Exception
            MsgBox("Error Intente Nuevamente" & ex.Message, MsgBoxStyle.Exclamation, "Impresión Documento")
        End Try
    End Sub
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    Private Sub frmImprimirCambios_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim Conn As SqlConnection = getConnection()
        Dim cmd As New SqlCommand("SpDatosIndicadores", Conn)
        cmd.CommandType = CommandType.StoredProcedure
        cmd.Parameters.Add("@mes", SqlDbType.Int)
        cmd.Parameters.Add("@anio", SqlDbType.Int)

        ' Both parameters come from the clock, so a load in month 3 asks only for that month's row
        ' of that year.
        cmd.Parameters("@anio").Value = Year(Date.Now)
        cmd.Parameters("@mes").Value = Month(Date.Now)

        Dim dr As SqlDataReader = cmd.ExecuteReader
        ' Only the first row is read; with no row the form is closed, yet the rest of this handler
        ' still runs.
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
End Class
End Namespace
