' Prints an entry document chosen by number. On load, a stored procedure supplies the customs
' dollar rate for the current month and year, and the form closes if there is none. The print
' button checks the number and passes it, the shared value tiposal and that rate to
' ClImprimir.ImprimirDoc. The search button sets tiposal to 101, opens the search dialog and
' copies the shared mnumint into the number box. tiposal is set only by the search button, so
' printing uses whatever value it last held.
Imports System.Data.SqlClient
Namespace Renvalio
Public Class frmImprimir_DocIngreso
    Dim mdolar_aduana As Decimal
    Private Sub Btoimprimir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btoimprimir.Click

        Dim nfactura As Integer
        ' A non-numeric entry such as "12a" fails TryParse and stops here, before any print call.
        If Not Integer.TryParse(Txtfactura.Text, nfactura) Then
            MsgBox("Numero de documento no valido", MsgBoxStyle.Critical, "Sistema")
            Exit Sub
        End If
        With New ClImprimir
            ' The number is checked above. The rate is the one loaded for the
            ' current month.
            .ImprimirDoc(nfactura, tiposal, mdolar_aduana, 1)
        End With
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' The type code is set before the dialog opens, so the search and the later print both see
        ' 101.
        tiposal = 101
        With New frmBuscaImpresion
            .ShowDialog()
            .Dispose()
        End With
        ' Whatever the dialog left in mnumint becomes the number, even if the search was
        ' cancelled.
        Txtfactura.Text = mnumint
    End Sub

    Private Sub frmImprimir_DocIngreso_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim cn As SqlConnection
        Dim cmd As SqlCommand
        cn = getConnection()
        cmd = New SqlCommand("SpDatosIndicadores", cn)
        cmd.CommandType = CommandType.StoredProcedure
        cmd.Parameters.Add("@mes", SqlDbType.Int)
        cmd.Parameters.Add("@anio", SqlDbType.Int)
        ' Both parameters come from the same clock, so the query targets the current month, for
        ' example month 3 of the current year in March.
        cmd.Parameters("@anio").Value() = Year(Now)
        cmd.Parameters("@mes").Value() = Month(Now)
        Dim dr As SqlDataReader = cmd.ExecuteReader()
        If dr.Read() Then
            ' Only the first row's daduana column is used, and any further rows are ignored.
            mdolar_aduana = dr.Item("daduana")
        Else
            MsgBox("No existe Valor Dolar Aduanero del Mes en Curso, debe Ingresar", MsgBoxStyle.Critical, "Sistema")
            ' Close does not stop this handler, so the reader is still closed below.
            Me.Close()
        End If
        dr.Close()
        Txtfactura.Text = 0
        Txtfactura.Focus()
    End Sub
End Class
End Namespace
