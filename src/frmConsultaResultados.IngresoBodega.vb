' Posts a stock receipt to the daily stock movement for the document in NumeroDocumento, and
' handles two buttons on the results form. ingresobodega loads a header and a detail result set
' into one DataSet, then sends one row per detail line to the ingreso_zeta_modulos procedure
' through a single command whose parameters are refilled on each pass. For some lines it converts
' the quantity, cost and CIF to single units before sending them. Both loading and posting share
' the connection from getConnection, which is closed at the end.
Namespace Renvalio
Partial Public Class frmConsultaResultados
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Reads the document's header and lines, then inserts each line into the daily stock movement.
    ''' </summary>
    Public Sub ingresobodega()
        Dim ds As New DataSet
        Dim dr As DataRow
        Dim pos_desc As String = ""
        Dim conn As SqlClient.SqlConnection
        conn = getConnection()

        'Creamos los objetos Command
        Dim command1 As New SqlClient.SqlCommand("imprimir_Decdetalle", conn)
        command1.Parameters.Add("@x_factura", SqlDbType.Int)
        command1.Parameters("@x_factura").Value = NumeroDocumento
        command1.Connection = conn
        command1.CommandType = CommandType.StoredProcedure

        ' Both adapters are bound to conn and filter on the same @x_factura value, so header and
        ' detail belong to one document.
        Dim da As New SqlClient.SqlDataAdapter(command1)

        Dim SalCab As New SqlClient.SqlCommand("imprimir_Decsalida", conn)
        SalCab.Parameters.Add("@x_factura", SqlDbType.Int)
        SalCab.Parameters("@x_factura").Value = NumeroDocumento
        SalCab.Connection = conn
        SalCab.CommandType = CommandType.StoredProcedure

        Dim daSalCab As New SqlClient.SqlDataAdapter(SalCab)

        ' If either load fails, the connection is closed and the error is rethrown, so no line is
        ' posted.
        Try
            daSalCab.Fill(ds, "Cabecera")
            da.Fill(ds, "Detalle")
        Catch
            conn.Close()
            Throw
        End Try

        'INGRESAMOS DATOS AL MOVIMIENTO DE STOCK DIARIO**
        Dim cmd_Kar_Dia As New SqlClient.SqlCommand("ingreso_zeta_modulos", conn)
        cmd_Kar_Dia.CommandType = CommandType.StoredProcedure
        cmd_Kar_Dia.Parameters.Add("@xNroint", SqlDbType.Int)
        cmd_Kar_Dia.Parameters.Add("@xNrovis", SqlDbType.Int)
        cmd_Kar_Dia.Parameters.Add("@xFecha", SqlDbType.DateTime)
        cmd_Kar_Dia.Parameters.Add("@xFechavis", SqlDbType.DateTime)
        cmd_Kar_Dia.Parameters.Add("@xTipdoc", SqlDbType.Int)
        cmd_Kar_Dia.Parameters.Add("@xAno", SqlDbType.Int)
        cmd_Kar_Dia.Parameters.Add("@xItem", SqlDbType.Int)
        cmd_Kar_Dia.Parameters.Add("@xSaldoini", SqlDbType.Decimal, 10, 2)
        cmd_Kar_Dia.Parameters.Add("@xSaldodoc", SqlDbType.Decimal, 10, 2)
        cmd_Kar_Dia.Parameters.Add("@xSaldofis", SqlDbType.Decimal, 10, 2)
        cmd_Kar_Dia.Parameters.Add("@xCifuni", SqlDbType.Decimal, 15, 4)
        cmd_Kar_Dia.Parameters.Add("@xCosto", SqlDbType.Decimal, 15, 2)
        cmd_Kar_Dia.Parameters.Add("@xCifpesos", SqlDbType.Int)
        cmd_Kar_Dia.Parameters.Add("@xCostopes", SqlDbType.Int)
        cmd_Kar_Dia.Parameters.Add("@xCodigo", SqlDbType.Char, 16)

        cmd_Kar_Dia.Parameters.Add("@xUmed", SqlDbType.Char, 10)
        cmd_Kar_Dia.Parameters.Add("@xDescrip", SqlDbType.Char, 200)
        cmd_Kar_Dia.Parameters.Add("@xBodega", SqlDbType.Int)
        cmd_Kar_Dia.Parameters.Add("@xUset", SqlDbType.Decimal, 9, 3)
        cmd_Kar_Dia.Parameters.Add("@xCodara", SqlDbType.Char, 8)
        cmd_Kar_Dia.Parameters.Add("@xdolar", SqlDbType.Decimal, 10, 2)
        cmd_Kar_Dia.Parameters.Add("@xzeta", SqlDbType.Char, 17)
        cmd_Kar_Dia.Parameters.Add("@xmoneda", SqlDbType.Int)
        cmd_Kar_Dia.Parameters.Add("@numite", SqlDbType.Int)
        cmd_Kar_Dia.Parameters.Add("@npart", SqlDbType.Char, 16)

        ' Any error while posting is shown in a message box and stops the loop. Rows already
        ' executed stay inserted because no transaction wraps them.
        Try
            ' The lookup uses "detalle" while the Fill used "Detalle". DataSet table names match
            ' without regard to case when only one table fits.
            For Each dr In ds.Tables("detalle").Rows
                cmd_Kar_Dia.Parameters("@xNroint").Value = NumeroDocumento
                cmd_Kar_Dia.Parameters("@xNrovis").Value = dr("nrovis")
                cmd_Kar_Dia.Parameters("@xFecha").Value = dr("fecha")
                cmd_Kar_Dia.Parameters("@xFechavis").Value = dr("fechavis")
                ' The first three characters of zeta are sent to an Int parameter and converted
                ' when the command runs.
                cmd_Kar_Dia.Parameters("@xTipdoc").Value = Mid(dr("zeta"), 1, 3)
                cmd_Kar_Dia.Parameters("@xAno").Value = dr("ano")
                cmd_Kar_Dia.Parameters("@xItem").Value = dr("item")
                ' For doc 7, a line whose unit differs from the model's unit (with uset above
                ' zero) or whose cumed is 11 is converted to single units. Other lines are sent
                ' unchanged.
                If dr("doc") = 7 Then
                    ' VB's And evaluates both sides. Both conditions must hold to enter the
                    ' conversion.
                    If dr("cumed") <> dr("medmod") And dr("uset") > 0 Then
                        Dim cantfin As Integer
                        Dim costofin As Decimal
                        Dim cifofin As Decimal
                        Select Case dr("cumed")
                            Case 11
                                ' Unit 11 always multiplies by 12. For example, cantidad 3 gives
                                ' cantfin 36, costo 5 gives costofin 15, and cifuni 2 gives
                                ' cifofin 6.
                                cantfin = Math.Round(dr("cantidad") * 12, 0)
                                ' The totals stay at the line level and are divided back by
                                ' cantfin below to get per-unit values.
                                costofin = Math.Round(dr("cantidad") * dr("costo"), 2)
                                cifofin = Math.Round(dr("cantidad") * dr("cifuni"), 4)

                            Case 33
                                ' Cases 33, 6, 36 and Else all give cantidad × uset rounded to a
                                ' whole number. Math.Round defaults to ties-to-even, so 2.5
                                ' becomes 2. Int on an already rounded value changes nothing.
                                cantfin = Math.Round(dr("cantidad") * dr("uset"), 0)
                                costofin = Math.Round(dr("cantidad") * dr("costo"), 2)
                                cifofin = Math.Round(dr("cantidad") * dr("cifuni"), 4)

                            Case 6
                                cantfin = Int(Math.Round(dr("cantidad") * dr("uset")))
                                costofin = Math.Round(dr("cantidad") * dr("costo"), 2)
                                cifofin = Math.Round(dr("cantidad") * dr("cifuni"), 4)
                            Case 36
                                cantfin = Int(Math.Round(dr("cantidad") * dr("uset")))
                                costofin = Math.Round(dr("cantidad") * dr("costo"), 2)
                                cifofin = Math.Round(dr("cantidad") * dr("cifuni"), 4)

                            Case Else
                                cantfin = Int(Math.Round(dr("cantidad") * dr("uset")))
                                costofin = Math.Round(dr("cantidad") * dr("costo"), 2)
                                cifofin = Math.Round(dr("cantidad") * dr("cifuni"), 4)
                        End Select
                        ' All three balances start at the converted quantity.
                        cmd_Kar_Dia.Parameters("@xSaldoini").Value = cantfin
                        cmd_Kar_Dia.Parameters("@xSaldodoc").Value = cantfin
                        cmd_Kar_Dia.Parameters("@xSaldofis").Value = cantfin
                        ' If the converted quantity rounds to 0, the per-unit values are sent as zero.
                        cmd_Kar_Dia.Parameters("@xCifuni").Value = If(cantfin = 0, 0D, Math.Round(cifofin / cantfin, 4))
                        ' Continuing the example, 15 / 36 gives @xCosto 0.42 and 6 / 36 gives
                        ' @xCifuni 0.1667.
                        cmd_Kar_Dia.Parameters("@xCosto").Value = If(cantfin = 0, 0D, Math.Round(costofin / cantfin, 2))
                        ' The per-unit CIF is multiplied by the dollar rate and rounded to a whole
                        ' number. With 0.875 and a rate of 800, this gives 700.
                        Dim cifuncla As Decimal = If(cantfin = 0, 0, Math.Round(CDbl(cifofin / cantfin) * CDbl(variables.mdolar), 0))
                        cmd_Kar_Dia.Parameters("@xCifpesos").Value = cifuncla
                        cmd_Kar_Dia.Parameters("@xUmed").Value = "U"
                    Else
                        ' Outside the conversion branch, unit 11 is still scaled by 12 with the
                        ' same arithmetic as case 11 above.
                        If dr("cumed") = 11 Then
                            Dim cantfin As Integer = Math.Round(dr("cantidad") * 12, 0)
                            Dim costofin As Decimal = Math.Round(dr("cantidad") * dr("costo"), 2)
                            Dim cifofin As Decimal = Math.Round(dr("cantidad") * dr("cifuni"), 4)
                            cmd_Kar_Dia.Parameters("@xSaldoini").Value = cantfin
                            cmd_Kar_Dia.Parameters("@xSaldodoc").Value = cantfin
                            cmd_Kar_Dia.Parameters("@xSaldofis").Value = cantfin
                            cmd_Kar_Dia.Parameters("@xCifuni").Value = If(cantfin = 0, 0D, Math.Round(cifofin / cantfin, 4))
                            cmd_Kar_Dia.Parameters("@xCosto").Value = If(cantfin = 0, 0D, Math.Round(costofin / cantfin, 2))
                            Dim cifuncla As Decimal = If(cantfin = 0, 0, Math.Round(CDbl(cifofin / cantfin) * CDbl(variables.mdolar), 0))
                            cmd_Kar_Dia.Parameters("@xCifpesos").Value = cifuncla
                            cmd_Kar_Dia.Parameters("@xUmed").Value = "U"
                        Else
                            ' Lines that need no conversion send their stored quantity, cost, CIF
                            ' and unit as they are, with @xCifpesos computed from the stored
                            ' cifuni.
                            cmd_Kar_Dia.Parameters("@xSaldoini").Value = dr("cantidad")
                            cmd_Kar_Dia.Parameters("@xSaldodoc").Value = dr("cantidad")
                            cmd_Kar_Dia.Parameters("@xSaldofis").Value = dr("cantidad")
                            cmd_Kar_Dia.Parameters("@xCifuni").Value = dr("cifuni")
                            cmd_Kar_Dia.Parameters("@xCosto").Value = dr("costo")
                            cmd_Kar_Dia.Parameters("@xUmed").Value = dr("umed")
                            Dim cifuncla As Decimal = Math.Round(CDbl(dr("cifuni")) * CDbl(variables.mdolar), 0)
                            cmd_Kar_Dia.Parameters("@xCifpesos").Value = cifuncla
                        End If
                    End If
                Else
                    ' For documents other than 7, both branches send the stored values unchanged.
                    If dr("cumed") <> dr("medmod") And dr("uset") > 0 Then
                        cmd_Kar_Dia.Parameters("@xSaldoini").Value = dr("cantidad")
                        cmd_Kar_Dia.Parameters("@xSaldodoc").Value = dr("cantidad")
                        cmd_Kar_Dia.Parameters("@xSaldofis").Value = dr("cantidad")
                        cmd_Kar_Dia.Parameters("@xCifuni").Value = dr("cifuni")
                        cmd_Kar_Dia.Parameters("@xCosto").Value = dr("costo")
                        cmd_Kar_Dia.Parameters("@xUmed").Value = dr("umed")
                    Else
                        cmd_Kar_Dia.Parameters("@xSaldoini").Value = dr("cantidad")
                        cmd_Kar_Dia.Parameters("@xSaldodoc").Value = dr("cantidad")
                        cmd_Kar_Dia.Parameters("@xSaldofis").Value = dr("cantidad")
                        cmd_Kar_Dia.Parameters("@xCifuni").Value = dr("cifuni")
                        cmd_Kar_Dia.Parameters("@xCosto").Value = dr("costo")
                        cmd_Kar_Dia.Parameters("@xUmed").Value = dr("umed")
                    End If
                End If

                ' Moneda 13 sends cifuni times the dollar rate, rounded to a whole number. Any
                ' other currency sends cifuni itself, and the Int parameter converts it.
                If dr("moneda") = 13 Then
                    Dim cifcla As Decimal = Math.Round(CDbl(dr("cifuni") * variables.mdolar), 0)
                    cmd_Kar_Dia.Parameters("@xCostopes").Value = cifcla
                Else
                    cmd_Kar_Dia.Parameters("@xCostopes").Value = dr("cifuni")
                End If
                cmd_Kar_Dia.Parameters("@xCodigo").Value = dr("codigo")


                ' Looks up the code's description. Only the first row read is kept in pos_desc.
                Dim cmdbus As New SqlClient.SqlCommand("SpDesCodigo", conn)
                cmdbus.Parameters.Add("@xbusq", SqlDbType.Char, 16)
                cmdbus.Parameters("@xbusq").Value = dr("codigo")
                cmdbus.Connection = conn
                cmdbus.CommandType = CommandType.StoredProcedure
                Dim dr_desc As SqlClient.SqlDataReader
                dr_desc = cmdbus.ExecuteReader
                If dr_desc.Read Then
                    pos_desc = dr_desc("descrip")
                End If
                ' The reader must be closed before ExecuteScalar runs on the same connection,
                ' because a connection allows only one open reader unless multiple active result
                ' sets are enabled.
                dr_desc.Close()

                ' The description sent to the procedure comes from the detail row.
                cmd_Kar_Dia.Parameters("@xDescrip").Value = dr("descrip")
                cmd_Kar_Dia.Parameters("@xBodega").Value = dr("boddes")
                cmd_Kar_Dia.Parameters("@xUset").Value = dr("uset")
                cmd_Kar_Dia.Parameters("@xCodara").Value = dr("codara")
                ' Every line carries the same session dollar rate used in the conversions above.
                cmd_Kar_Dia.Parameters("@xdolar").Value = variables.mdolar

                cmd_Kar_Dia.Parameters("@xzeta").Value = dr("zeta")
                cmd_Kar_Dia.Parameters("@xmoneda").Value = dr("moneda")
                cmd_Kar_Dia.Parameters("@numite").Value = dr("numite")
                cmd_Kar_Dia.Parameters("@npart").Value = dr("npart")

                ' The procedure's result is not read. The call is made only for its insert.
                cmd_Kar_Dia.ExecuteScalar()
                cmd_Kar_Dia.Dispose()
            Next

        Catch ex As Exception
            MsgBox("Error de Aplicación : " + ex.Message, MsgBoxStyle.Information, "Error")
        End Try

        ' These removals run even after a posting error, because the second Try catches every
        ' exception without rethrowing.
        ds.Tables.Remove("Cabecera")
        ds.Tables.Remove("Detalle")

        conn.Close()
    End Sub
    ''' <summary>
    ''' Hides the DatosSalida panel without changing any data.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        DatosSalida.Visible = False
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Dim imprimir As New ClImprimir
        With imprimir
            ' Prints the proforma for the number typed in Txtfactura, using the exit type, the
            ' customs dollar rate and the fixed option 2.
            .Proforma(Txtfactura.Text, variables.tiposal, mdolar_aduana, 2)
            ' Btoimp is disabled only after Proforma returns. If printing throws, the button stays
            ' enabled.
            Btoimp.Enabled = False
        End With
    End Sub
End Class
End Namespace
