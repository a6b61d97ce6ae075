' Lists documents between two dates and prints the one the user double-clicks. The query button
' runs the stored procedure SpConsultaNotas with the two date pickers and binds the rows to the
' grid. A double-click in column 0 stores that row's number in mnumint and calls imprimirNota,
' which loads header and detail data and shows them in a report viewer. A double-click in column 1
' prints through ClImprimir instead. mnumint and tiposal are fields shared with other code and
' must be set before these calls.
Imports System.Data.SqlClient
Namespace Renvalio
Public Class frmConsultaNotas

    Private Sub Btoconsultar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btoconsultar.Click
        Dim cmd As SqlCommand
        Dim cn As SqlConnection
        Dim ds As DataSet = New DataSet
        Dim dt As DataTable = New DataTable
        cn = getConnection()
        cmd = New SqlCommand("SpConsultaNotas", cn)
        cmd.CommandType = CommandType.StoredProcedure
        Try
            ' The From and To dates go in as @d and @h, and the same variable is reused for the
            ' second parameter.
            Dim p_desde As SqlParameter = cmd.Parameters.AddWithValue("@d", DateDesde.Value)
            p_desde = cmd.Parameters.AddWithValue("@h", DateHasta.Value)
            cmd.Connection = cn

            dt.TableName = "documentos"
            ' Load runs the procedure and reads every row into the table.
            dt.Load(cmd.ExecuteReader())
            Dim da As New SqlDataAdapter(cmd)
            If dt.Rows.Count > 0 Then
                Me.Dataprueba.DataSource = dt
            Else
                ' The grid is bound even when no rows come back, so earlier results are replaced
                ' by the empty table.
                Me.Dataprueba.DataSource = dt
                MsgBox("No existen Documentos que mostrar : ", MsgBoxStyle.Information, "Empresa Demo")
            End If
            cn.Close()
        Catch ex As Exception
            MsgBox("Ha ocurrido un Error de datos verifique ", MsgBoxStyle.Information, "Empresa Demo")
        Finally
            ' Finally closes the connection after both success and error.
            cn.Close()
        End Try
    End Sub
    Public Sub imprimirNota()

        Dim cn As SqlConnection = getConnection()

        Dim cmdcabFacIngreso As SqlCommand = New SqlCommand("imprimir_Decsalida", cn)
        cmdcabFacIngreso.CommandType = CommandType.StoredProcedure
        cmdcabFacIngreso.Parameters.Add("@x_factura", SqlDbType.Int)
        ' Both procedures take the number held in mnumint, which the double-click handler sets
        ' from column 0 before calling.
        cmdcabFacIngreso.Parameters.Item("@x_factura").Value = mnumint
        Dim sdacabFac As SqlDataAdapter = New SqlDataAdapter(cmdcabFacIngreso)

        Dim cmddetFacIngreso As SqlCommand = New SqlCommand("imprimir_Decdetalle", cn)
        cmddetFacIngreso.CommandType = CommandType.StoredProcedure
        cmddetFacIngreso.Parameters.Add("@x_factura", SqlDbType.Int)
        cmddetFacIngreso.Parameters.Item("@x_factura").Value = mnumint
        Dim sdadetFac As SqlDataAdapter = New SqlDataAdapter(cmddetFacIngreso)

        Dim ds As DataSet = New DataSet()
        Try
            ' Both adapters share one connection and fill separate named tables of the same
            ' DataSet, which then becomes the report's data source.
            sdacabFac.Fill(ds, "cabecera")
            sdadetFac.Fill(ds, "detalle")
        Finally
            cn.Close()
        End Try

        Dim objimprimir As Imprimir_Auxiliar = New Imprimir_Auxiliar()
        objimprimir.SetDataSource(ds)

        ' The formula is set to a quoted string literal, and the three company parameters are
        ' given empty strings.
        objimprimir.DataDefinition.FormulaFields("empresa").Text = "'empresa.JPG'"
        objimprimir.SetParameterValue("empresa", "")
        objimprimir.SetParameterValue("direccion_empresa", "")
        objimprimir.SetParameterValue("rut_empresa", "")
        frmImprimirVista.ReportVista.ReportSource = objimprimir
        ' ShowDialog blocks until the viewer closes.
        frmImprimirVista.ShowDialog()

    End Sub

    Private Sub Dataprueba_CellContentDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Dataprueba.CellContentDoubleClick
        Dim boton As MsgBoxResult = MsgBox("¿Visualiza Documento?", MsgBoxStyle.OkCancel Or MsgBoxStyle.Critical Or MsgBoxStyle.Question, Nothing)

        If boton = MsgBoxResult.Ok Then
            Try
                Dim columna, fila As Integer
                columna = Me.Dataprueba.CurrentCellAddress.X
                fila = Me.Dataprueba.CurrentCellAddress.Y
                ' The column index chooses how the document is printed; a double-click in any
                ' other column does nothing.
                Select Case Me.Dataprueba.CurrentCellAddress.X
                    Case 0
                        mnumint = CInt(Me.Dataprueba.Item(0, fila).Value)
                        Call imprimirNota()
                    Case 1
                        mnumint = CInt(Me.Dataprueba.Item(1, fila).Value)
                        ' Column 7 of the same row supplies tiposal.
                        tiposal = CInt(Me.Dataprueba.Item(7, fila).Value)
                        ' This is called just before mdolar_aduana is passed to ImprimirDoc.
                        funciones.buscarDolarAduanero()
                        Dim objimp As ClImprimir = New ClImprimir()
                        With objimp
                            .ImprimirDoc(mnumint, tiposal, mdolar_aduana, 1)
                        End With
                End Select

            Catch ex As Exception
                ' A cast failure from CInt on an empty or non-numeric cell also ends up here.
                MsgBox("Error de Aplicación : " & ex.Message, MsgBoxStyle.Information, "RENVALIO-SVE")
            End Try
        Else
            MsgBox("Acción Cancelada.....", MsgBoxStyle.Information, "Renvalio-Sve")
        End If
    End Sub
End Class
End Namespace
