' Lets the user look up rejection causes for an attention number and a provisional number. The
' numbers come from the frmConsultaEnvios dialog or from typing. The query button sends both
' numbers to the ConsultasResultadosVisacion web service. The XML text in its response is loaded
' into a DataSet, and one of the DataSet's tables is shown in the grid.
Imports CrystalDecisions.CrystalReports.Engine
Imports System.Data.SqlClient
Imports System.Data.Odbc
Imports CrystalDecisions.Shared
Imports System.IO

Namespace Renvalio
Public Class frmConsultaRechazos
    Private Sub frmConsultaRechazos_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
    End Sub
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Opens the dialog modally, then copies mnumint, mnumatencion and mnunprovisorio into the
        ' text boxes after it closes.
        Dim miform As New frmConsultaEnvios
        miform.ShowDialog()
        miform.Dispose()
        Txtfactura.Text = mnumint

        Txtnumeroat.Text = mnumatencion
        Txtnumeropr.Text = mnunprovisorio
        Txtfactura.Focus()
    End Sub

    Private Sub Btoresultados_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btoresultados.Click
        Dim documentoconsulta As WebResultadoVisacion.ConsultasResultadosVisacionClient = Nothing
        Try
            documentoconsulta = New WebResultadoVisacion.ConsultasResultadosVisacionClient
            Dim xx As New WebResultadoVisacion.obtenerCausalesRechazo
            Dim yy() As WebResultadoVisacion.obtenerCausalesRechazo
            ReDim yy(0)
            Dim me1 As New WebResultadoVisacion.obtenerCausalesRechazoRequest
            Dim resultadovisado As New WebResultadoVisacion.Respuesta
            Dim mensaje As New WebResultadoVisacion.obtenerCausalesRechazoResponse
            Dim valorretorno As String = ""
            Dim Numi(0) As Long?
            Dim Numi1(0) As Long?
            yy(0) = xx
            yy(0).numeroAtencion = Numi
            yy(0).numeroProvisorio = Numi1
            ' CLng throws on empty or non-numeric text, and the catch reports it. For example,
            ' "00123" becomes 123.
            yy(0).numeroAtencion(0) = CLng(Txtnumeroat.Text)
            yy(0).numeroProvisorio(0) = CLng(Txtnumeropr.Text)
            With me1
                .token = "YOUR_SERVICE_TOKEN"
                .obtenerCausalesRechazo = yy(0)
                .obtenerCausalesRechazo.numeroAtencion = yy(0).numeroAtencion
                .obtenerCausalesRechazo.numeroProvisorio = yy(0).numeroProvisorio
            End With
            ' The XML result arrives in the return field of mensaje, filled through that argument
            ' rather than through the function result.
            resultadovisado = documentoconsulta.obtenerCausalesRechazo(me1.token, xx, mensaje)

            valorretorno = mensaje.return
            Dim ds As New DataSet
            Dim origen As New StringReader(valorretorno)
            ' ReadXml infers a table for each repeated element. If fewer than five tables result,
            ' Tables(4) throws and the catch shows the error.
            ds.ReadXml(origen)
            Datarechazo.DataSource = ds.Tables(4)
            documentoconsulta.Close()



        Catch ex As Exception
            ' Abort tears the channel down without the graceful close that a failed client may not
            ' complete.
            If documentoconsulta IsNot Nothing Then documentoconsulta.Abort()
            MsgBox("Error de Aplicación : " & ex.Message, MsgBoxStyle.Information, "Zona Franca")

        End Try
    End Sub

    Private Sub btosalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btosalir.Click
        Me.Close()

    End Sub
End Class
End Namespace
