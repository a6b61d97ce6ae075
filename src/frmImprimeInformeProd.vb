' Prints a production report for a document number, priced with the customs dollar rate for the
' current month and year. On load, the rate is read from SpDatosIndicadores into mdolar_aduana,
' and the form closes if no row exists. The print button passes the number, the shared tiposal
' value and that rate to ClImprimir.ImprimirDoc. The search button sets tiposal to 104 and copies
' mnumint into the text box after frmBuscaImpresion closes.
Imports System.Data.SqlClient

Namespace Renvalio
Public Class frmImprimeInformeProd
    Dim mdolar_aduana As Decimal
    Private Sub Btoimprimir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btoimprimir.Click
        With New ClImprimir
            ' Empty or non-numeric text is not printed.
            Dim numero As Integer
            If Not Integer.TryParse(Me.Txtfactura.Text, numero) Then
                MsgBox("Número inválido", MsgBoxStyle.Exclamation, "Sistema")
                Exit Sub
            End If
            .ImprimirDoc(numero, tiposal, mdolar_aduana, 1)

        End With

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' This is set before the search dialog opens and is still in place for a later print call.
        tiposal = 104
        Dim ofro As New frmBuscaImpresion
        ofro.ShowDialog()
        ofro.Dispose()
        Txtfactura.Text = mnumint
    End Sub

    Private Sub frmImprimeInformeProd_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim dr As SqlDataReader

        Dim cnx As SqlClient.SqlConnection = getConnection()
        Dim cmd As SqlClient.SqlCommand

        cmd = New SqlClient.SqlCommand("SpDatosIndicadores", cnx)
        cmd.CommandType = CommandType.StoredProcedure
        cmd.Parameters.Add("@mes", SqlDbType.Int)
        cmd.Parameters.Add("@anio", SqlDbType.Int)
        cmd.Parameters("@anio").Value = Year(DateTime.Now)
        cmd.Parameters("@mes").Value = Month(DateTime.Now)
        dr = cmd.ExecuteReader()
        If dr.Read Then
            ' Only the first row's daduana value is kept.
            mdolar_aduana = dr("daduana")
        Else
            MsgBox("No existe Valor Dolar Aduanero del Mes en Curso, debe Ingresar", MsgBoxStyle.Critical, "Sistema")
            Me.Close()
        End If
        dr.Close()
        ' With the box starting at 0, printing before any search or typing sends document 0.
        Txtfactura.Text = 0
        Txtfactura.Focus()

    End Sub
End Class
End Namespace
