' Prints a single-page voucher for the document ID typed in TextBox1. Button1 sets a custom paper
' size of 850 by 130 hundredths of an inch and starts printing. The PrintPage handler then loads
' that document's detail rows and draws each quantity and description. FormatChileno swaps the
' thousands and decimal separators of a formatted number.
Imports System.Drawing.Printing

Namespace Renvalio
Public Class frmimprimirBoleta
    Dim mTop As Integer = 32
    Dim mLeft As Integer = 15
    Public WithEvents pBoleta As New PrintDocument

    Function FormatChileno(ByVal iNumero As Object, ByVal FormatoRegional As String) As String
        Dim sTipoRegional As String = Format(CDec(iNumero), FormatoRegional).ToString
        ' The pipe character serves as a placeholder so that commas and dots can trade places
        ' without overwriting each other. For example, "1,234.50" becomes "1|234.50", then
        ' "1|234,50", then "1.234,50".
        Dim FormatoChile As String = sTipoRegional.Replace(Chr(44), Chr(124))
        FormatoChile = FormatoChile.Replace(Chr(46), Chr(44))
        FormatoChile = FormatoChile.Replace(Chr(124), Chr(46))
        Return FormatoChile
    End Function
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim Psize As New PaperSize("Boletamodulo", 850, 130)
        ImpBoleta.DefaultPageSettings.PaperSize = Psize
        Me.ImpBoleta.Print()
    End Sub

    Private Sub ImpBoleta_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles ImpBoleta.PrintPage
        Dim str As String = ""
        Dim lin As Integer = 10
        Dim p10TNR As New Font("Arial", 8, FontStyle.Regular, GraphicsUnit.Point)
        Dim cn As SqlClient.SqlConnection = getConnection()
        Dim sentenciaSQL As New SqlClient.SqlCommand
        Dim dts As New DataTable
        sentenciaSQL.Connection = cn
        sentenciaSQL.CommandText = "SELECT * FROM MOD_DETALLEDOCVTA WHERE ID_DOC = @ID_DOC"
        ' The text is sent unconverted, so the database compares it with ID_DOC.
        sentenciaSQL.Parameters.AddWithValue("@ID_DOC", TextBox1.Text)
        dts.Load(sentenciaSQL.ExecuteReader)
        For Each ln As Object In dts.Rows
            ' The first row is drawn at height 32 + 10 = 42, and each later row is 15 units lower.
            ' Quantities start at x = 115 and descriptions at x = 145.
            e.Graphics.DrawString(Format(ln("cantidad_detalle"), "#,##0.00"), p10TNR, Brushes.Black, mLeft + 100, mTop + lin)
            e.Graphics.DrawString(CStr(ln("descripcion_detalle")), p10TNR, Brushes.Black, mLeft + 130, mTop + lin)
            lin = lin + 15
        Next

        ' Every row is drawn on this one page, so printing ends after it.
        e.HasMorePages = False

    End Sub
End Class
End Namespace
