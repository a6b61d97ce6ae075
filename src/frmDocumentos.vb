' Shows the document types that the tiposdoc stored procedure returns for the current mdoc value
' and lets the user pick one by double-clicking. The picked row's cells are copied into shared
' variables such as tiposal, mtitulo and mdestino, and then this form closes. The code in tiposal
' then decides which entry form opens as a modal dialog. Load has to fill the grid first, because
' the double-click handler reads its cells by position.
Imports System.Data.SqlClient
Namespace Renvalio
Public Class frmDocumentos
    Dim dvw As DataView
    Private Sub cboDocumentos_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub frmDocumentos_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim tabla As New DataTable
        Dim tabla1 As New DataTable
        Dim conx As SqlConnection = getConnection()
        Dim cms As New SqlCommand("tiposdoc", conx)
        cms.Parameters.Add("@doc", SqlDbType.Int)
        ' The procedure filters on mdoc, which must be set before this form loads.
        cms.Parameters("@doc").Value = mdoc
        Dim adp As SqlDataAdapter
        cms.CommandType = CommandType.StoredProcedure
        tabla.TableName = "detallenota"
        tabla1.TableName = "deitem"
        ' Both ExecuteReader calls sit before the Try, so any error they raise goes to the caller
        ' rather than to the message box below.
        tabla.Load(cms.ExecuteReader())
        ' The procedure runs a second time; tabla1 is filled but never shown.
        tabla1.Load(cms.ExecuteReader())
        Try
            adp = New SqlDataAdapter(cms)
            Dim vt As DataTable = tabla
            Dim tabla2 As DataTable
            tabla2 = tabla
            If mdoc = 1 Then
            End If
            ' Only the first result, tabla, is bound to the grid.
            Datadetalle.DataSource = tabla
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Documentos")
        End Try
        conx.Close()
    End Sub

    Private Sub Datadetalle_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Datadetalle.DoubleClick
        Try
            ' Cells are read by position in the designer order: 0 codigo, 1 descrip, 2 impuesto,
            ' 3 origen, 4 destino, 5 doc, 6 venta.
            Dim reng As Integer = Datadetalle.CurrentCellAddress.Y
            ' tiposal drives the Select Case below. For example, a row whose column 0 holds 202
            ' opens frmVentasDetalle.
            tiposal = Datadetalle(0, reng).Value
            mtitulo = Datadetalle(1, reng).Value
            tipodoc = Datadetalle(5, reng).Value
            impuestos = Datadetalle(2, reng).Value
            mprocedencia = Datadetalle(3, reng).Value
            ' Only column 4 is checked for DBNull, which becomes an empty string.
            If IsDBNull(Datadetalle(4, reng).Value) Then
                mdestino = ""
            Else
                mdestino = Datadetalle(4, reng).Value
            End If
            ' The handler keeps running after Close, so the Select Case still executes with the
            ' values just read.
            Me.Close()
            ' 201, 203, 301, 401 and 402 share frmDcSalidaModulo; 103 only warns, other codes
            ' open nothing.
            Select Case tiposal
                Case 101
                    Dim ingdoc As New frmDocumentosIngreso()
                    ingdoc.ShowDialog()
                    ' Each branch disposes its dialog after ShowDialog returns, because a form
                    ' shown modally is not disposed when it closes.
                    ingdoc.Dispose()
                Case 104
                    Dim ingprod As New frmInformeProduccion()
                    ingprod.ShowDialog()
                    ingprod.Dispose()
                Case 201
                    Dim salidas As New frmDcSalidaModulo()
                    salidas.ShowDialog()
                    salidas.Dispose()
                Case 203
                    Dim salesp As New frmDcSalidaModulo()
                    salesp.ShowDialog()
                    salesp.Dispose()
                Case 301
                    Dim saldoce As New frmDcSalidaModulo()
                    saldoce.ShowDialog()
                    saldoce.Dispose()
                Case 401
                    Dim saldota As New frmDcSalidaModulo()
                    saldota.ShowDialog()
                    saldota.Dispose()
                Case 402
                    Dim ajuste As New frmDcSalidaModulo()
                    ajuste.ShowDialog()
                    ajuste.Dispose()
                Case 202
                    Dim salven As New frmVentasDetalle()
                    salven.ShowDialog()
                    salven.Dispose()
                Case 103
                    ' Chr(13) breaks the warning into two lines.
                    MsgBox("Documento no Puede ser Ingresado en esta Opción" + Chr(13) + "Realice esta Operación en Otros Ingresos", MsgBoxStyle.Exclamation, "Ingreso Importaciones")
            End Select
        Catch w As Exception
            ' Errors from reading the cells or from any opened dialog end up in this message box
            ' instead of propagating.
            MsgBox(w.Message, MsgBoxStyle.Critical, "Documentos")
        End Try
    End Sub
End Class
End Namespace
