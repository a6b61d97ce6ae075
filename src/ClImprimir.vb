Imports System.Data.SqlClient
Imports CrystalDecisions.CrystalReports.Engine

Namespace Renvalio
''' <summary>
''' The program's own printing of one document: it reads the document through the procedures that
''' CrearDocumentoXML reads it with, fills the typed DataSet of its kind and shows the report in
''' frmImprimirVista. Types: 101 entry (zeta), 104 production report, 201 exit, 203 transfer, 301
''' location change, 401 and 402 destruction and consumed goods. modo 2 prints the draft of a
''' document not yet approved, 1 the document.
''' </summary>
Public Class ClImprimir

    Public Sub ImprimirDoc(ByVal numint As Integer, ByVal tipo As Integer, ByVal dolar As Decimal, ByVal modo As Integer)
        Dim ds As DataSet
        Dim rpt As ReportClass
        Select Case tipo
            Case 101
                ds = New DocuentoIngreso
                ds.EnforceConstraints = False
                Llenar(ds, "cabecera", "buscazeta", "@xbusq", numint)
                Llenar(ds, "detalle", "busca_detalle_zeta", "@numint", numint)
                Llenar(ds, "Adjuntos", "adjuntos", "@num", numint)
                Llenar(ds, "Bultos", "Select * From zetabultos Where numint = @numint order by id", "@numint", numint)
                Llenar(ds, "Contenedor", "detallecont", "@numint", numint)
                Llenar(ds, "Organismos", "detalleorg", "@numint", numint)
                rpt = If(modo = 2, CType(New ZetaBorrador, ReportClass), New rptZeta)
            Case 104
                ds = New DataSet
                Llenar(ds, "cab", "SpCab_i_informe", "@numint", numint)
                Llenar(ds, "Items", "SpdetalleInformeProd", "@numint", numint)
                Llenar(ds, "Descriptores", "SpDescriptor_informe", "@numint", numint)
                Llenar(ds, "Insumos", "SpDetalleInsumos", "@numint", numint)
                rpt = If(modo = 2, CType(New rptInformeProdBorrador, ReportClass), New rptInformeProd)
            Case 201, 203
                ds = LeerSalida(numint)
                rpt = New rptDocSalida
            Case Else
                ds = New datosAuxiliares
                Llenar(ds, "cabecera", "imprimir_Decsalida", "@x_factura", numint)
                Llenar(ds, "detalle", "imprimir_Decdetalle", "@x_factura", numint)
                rpt = New Imprimir_Auxiliar
        End Select
        rpt.SetParameterValue("dolar_aduana", dolar)
        Mostrar(rpt, ds)
    End Sub

    ''' <summary>
    ''' Prints an approved entry or exit (tiposal 101 or 201) by its customs code: the document is
    ''' found among those Vista_doctos lists for the type, then printed as ImprimirDoc does with
    ''' the shared customs dollar.
    ''' </summary>
    Public Sub imprimirDocLegal(ByVal doc As String)
        Dim lista As New DataSet
        Llenar(lista, "envios", "Vista_doctos", "@tipodoc", tiposal)
        Dim fila = lista.Tables("envios").Rows.Cast(Of DataRow)().FirstOrDefault(Function(r) Convert.ToString(r("doc")).Trim() = doc.Trim())
        If fila Is Nothing Then
            MsgBox("No existe documento " & doc, MsgBoxStyle.Information, "Impresión Documento")
            Return
        End If
        ImprimirDoc(CInt(fila("numint")), tiposal, mdolar_aduana, 1)
    End Sub

    ''' <summary>The pro forma invoice of an exit not yet approved.</summary>
    Public Sub Proforma(ByVal numint As Integer, ByVal tipo As Integer, ByVal dolar As Decimal, ByVal modo As Integer)
        Dim rpt As New rptFacturaProforma
        rpt.SetParameterValue("dolar_aduana", dolar)
        Mostrar(rpt, LeerSalida(numint))
    End Sub

    Private Function LeerSalida(ByVal numint As Integer) As DataSet
        Dim ds As New Imprimirdoc
        Llenar(ds, "cabe", "imprimir_factura", "@x_factura", numint)
        Llenar(ds, "detalle", "imprimir_detalle", "@x_factura", numint)
        Return ds
    End Function

    ''' <summary>Fills table tabla of ds from a procedure, or from a query where the text has spaces.</summary>
    Private Sub Llenar(ByVal ds As DataSet, ByVal tabla As String, ByVal consulta As String, Optional ByVal parametro As String = Nothing, Optional ByVal valor As Object = Nothing)
        Dim cn As SqlConnection = getConnection()
        Dim cmd As New SqlCommand(consulta, cn)
        If Not consulta.Contains(" ") Then cmd.CommandType = CommandType.StoredProcedure
        If parametro IsNot Nothing Then cmd.Parameters.AddWithValue(parametro, valor)
        Dim da As New SqlDataAdapter(cmd)
        da.Fill(ds, tabla)
        cn.Close()
    End Sub

    ''' <summary>Adds the company's data to the document and shows it.</summary>
    Private Sub Mostrar(ByVal rpt As ReportClass, ByVal ds As DataSet)
        Llenar(ds, "Empresa", "datos_empresa")
        rpt.SetDataSource(ds)
        rpt.DataDefinition.FormulaFields("empresa").Text = "'empresa.JPG'"
        frmImprimirVista.ReportVista.ReportSource = rpt
        frmImprimirVista.ShowDialog()
    End Sub
End Class
End Namespace
