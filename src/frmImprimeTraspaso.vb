' Prints a transfer document chosen by number, using the current month's customs dollar rate. Load
' reads that rate from SpDatosIndicadores and sets tiposal to 203. The search button fills the
' number from mnumint after a modal search form closes. The print button passes the number,
' tiposal and the rate to ClImprimir.ImprimirDoc.
Imports System.Data.SqlClient

Namespace Renvalio
Public Class frmImprimeTraspaso

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Try
            Dim oForm = New frmBuscaImpresion()
            oForm.ShowDialog()
            oForm.Dispose()
            ' Whatever mnumint holds once the search dialog has closed becomes the document
            ' number.
            Txtfactura.Text = mnumint
        Catch ex As Exception
            MsgBox("Error Intente Nuevamente" & ex.Message, MsgBoxStyle.Exclamation, "Impresión Documento")
        End Try
    End Sub

    Dim mdolar_aduana As Decimal

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btoimp.Click
        Dim imp As New ClImprimir
        With imp
            .ImprimirDoc(Txtfactura.Text, tiposal, mdolar_aduana, 1)
            ' After one print the button is disabled, so the same document cannot be sent again
            ' from this form.
            Btoimp.Enabled = False
        End With
    End Sub

    Private Sub frmImprimeTraspaso_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim rs As SqlDataReader
        Dim conn As SqlConnection = getConnection()
        Dim cm As New SqlCommand("SpDatosIndicadores", conn)
        cm.CommandType = CommandType.StoredProcedure
        cm.Parameters.Add("@mes", SqlDbType.Int)
        cm.Parameters.Add("@anio", SqlDbType.Int)
        cm.Parameters("@anio").Value = Year(Date.Now)
        ' Both parameters come from today's date, so the rate looked up is always the one for the
        ' current month and year.
        cm.Parameters("@mes").Value = Month(Date.Now)
        rs = cm.ExecuteReader()
        If rs.Read Then
            mdolar_aduana = rs("daduana")
        Else
            MsgBox("No existe Valor Dolar Aduanero del Mes en Curso, debe Ingresar", MsgBoxStyle.Critical, "Sistema")
            ' Close does not end this method, so the reader is still closed below and tiposal is
            ' still set.
            Me.Close()
        End If
        rs.Close()
        tiposal = 203
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub
End Class
End Namespace
