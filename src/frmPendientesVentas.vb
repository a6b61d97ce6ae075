Namespace Renvalio
''' <summary>
''' Shows an SVE tray, by default the pending sales: the rows of the tray service's XML answer.
''' </summary>
Public Class frmPendientesVentas

    Private Sub BtoConsultar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtoConsultar.Click
        mensaje.Text = "Consultando Espere............."
        Try
            Consultar()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Consultas Bandejas a SVE")
        End Try
        mensaje.Text = ""
    End Sub

    ''' <summary>
    ''' Asks the tray and binds the "row" table of its answer. A code other than "0" only shows the
    ''' service's message; errors go to the caller.
    ''' </summary>
    Public Sub Consultar()
        If mtoken = Nothing Then
            obtenerToken(musuario, rutusuario, digusuario, passsve, rutAgente, digAgente)
        End If
        Dim bandejas As New WebBandejasF.ConsultasBandejasClient
        Dim xml As String = Nothing
        Dim r As WebBandejasF.Respuesta = Bandeja(bandejas, xml)
        bandejas.Close()
        If r.resCodigo <> "0" Then
            MsgBox(r.resMensaje)
            Exit Sub
        End If
        Dim ds As New DataSet
        ds.ReadXml(New IO.StringReader(xml))
        Datapendientes.DataSource = ds.Tables("row")
    End Sub

    ''' <summary>
    ''' The one tray call: the answer's XML comes back in xml, and mtoken takes the renewed token.
    ''' </summary>
    Protected Overridable Function Bandeja(ByVal bandejas As WebBandejasF.ConsultasBandejasClient, ByRef xml As String) As WebBandejasF.Respuesta
        Dim pendientes As WebBandejasF.obtenerVentasPendientesResponse = Nothing
        Dim r As WebBandejasF.Respuesta = bandejas.obtenerVentasPendientes(mtoken, New WebBandejasF.obtenerVentasPendientes With {.fechaIngresoDesde = #1/1/1900#, .fechaIngresoHasta = #1/1/1900#}, pendientes)
        If pendientes IsNot Nothing Then xml = pendientes.[return]
        Return r
    End Function

    Private Sub BtoSalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtoSalir.Click
        Me.Close()
    End Sub
End Class
End Namespace
