' Loads shipment lines from the DataCarga grid into the database, checks their product codes,
' works out the FOB and CIF totals, and builds and sends the XML document. verifica looks up each
' grid code with productos1. If a code is missing or its codara is too short, it opens
' frmProductos and starts over, or it sets procesa to 1 and stops. cargaembarque writes one row
' per grid line through SPdetallezeta, and calcular saves the header totals through
' SpDatocabecera. TextBox1 holds the document number that every stored procedure call uses,
' CboClausula decides how amounts are split, and barra, Lpor and ms show progress.
Imports System.Data.SqlClient
Imports System.Xml
Imports System.xml.XPath
Imports System.Xml.Serialization

Namespace Renvalio
Partial Public Class frmDocumentosIngreso
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each grid row whose codigo is not null gets its own SPdetallezeta command, filled from the
    ''' grid, the form combos and a productos1 lookup on the same connection. The productos1 reader
    ''' is closed before SPdetallezeta runs, because a connection cannot run another command while a
    ''' reader is open on it.
    ''' </summary>
    Public Sub cargaembarque()
        ms.Text = ""
        Dim sqlcon As SqlConnection
        Try
            sqlcon = getConnection()
            Dim i As Integer
            Dim sqlcomd As SqlCommand
            Dim sqlcom As SqlCommand
            Dim sqldr As SqlDataReader
            i = 0
            If DataCarga.Rows.Count > 0 Then
                ' Maximum counts every row, including those with a null codigo, but i only
                ' advances for processed rows, so barra.Value runs from 0 up to the processed
                ' count minus one.
                barra.Maximum = DataCarga.Rows.Count
                barra.Minimum = 0
                For Each rowH As Object In DataCarga.Rows
                    ''''''''''''''''''''''''''''''''''''''''''
                    If IsDBNull(rowH.Cells("codigo").Value) = False Then
                        barra.Value = i
                        sqlcomd = New SqlCommand("SPdetallezeta", sqlcon)
                        sqlcomd.CommandType = CommandType.StoredProcedure
                        sqlcomd.Parameters.Add("@i_Numint", SqlDbType.Int)
                        sqlcomd.Parameters.Add("@i_Tipdoc", SqlDbType.Int)
                        sqlcomd.Parameters.Add("@xcodusu", SqlDbType.Char, 16)
                        sqlcomd.Parameters.Add("@xumed", SqlDbType.Char, 5)
                        sqlcomd.Parameters.Add("@mcan", SqlDbType.Decimal, 15, 2)
                        sqlcomd.Parameters.Add("@xtotcif", SqlDbType.Decimal, 15, 2)
                        sqlcomd.Parameters.Add("@xcifuni", SqlDbType.Decimal, 15, 4)
                        sqlcomd.Parameters.Add("@mfob", SqlDbType.Decimal, 15, 2)
                        sqlcomd.Parameters.Add("@mset", SqlDbType.Int)
                        sqlcomd.Parameters.Add("@xboddes", SqlDbType.Int)
                        sqlcomd.Parameters.Add("@xshime", SqlDbType.Char, 20)
                        sqlcomd.Parameters.Add("@npart", SqlDbType.Char, 16)
                        sqlcomd.Parameters.Add("@i_Codara", SqlDbType.Char, 8)


                        ' The Int parameter takes the text as typed, so non-numeric text fails at
                        ' execution and ends in the Catch; TextBox1_Validating turns empty text
                        ' into 0.
                        sqlcomd.Parameters("@i_Numint").Value = TextBox1.Text
                        sqlcomd.Parameters("@i_Tipdoc").Value = variables.tiposal
                        sqlcomd.Parameters("@xcodusu").Value = rowH.Cells("codigo").Value


                        sqlcom = New SqlCommand("productos1", sqlcon)
                        sqlcom.Connection = sqlcon
                        sqlcom.CommandType = CommandType.StoredProcedure
                        sqlcom.Parameters.Add("xbusq", SqlDbType.Char, 16)

                        sqlcom.Parameters("xbusq").Value = rowH.Cells("codigo").Value

                        sqldr = sqlcom.ExecuteReader
                        ' When productos1 finds no product, @xumed, @mset, @npart and @i_Codara
                        ' are left without a value for this row.
                        If sqldr.Read = True Then
                            sqlcomd.Parameters("@xumed").Value = sqldr("desunidad")
                            sqlcomd.Parameters("@mset").Value = sqldr("uporset")
                            sqlcomd.Parameters("@npart").Value = sqldr("npart")
                            sqlcomd.Parameters("@i_Codara").Value = sqldr("codara")
                        End If
                        sqldr.Close()

                        sqlcomd.Parameters("@mcan").Value = rowH.cells("Cantidad").value
                        ' With clause C the row's Fob_total is sent as the CIF total and FOB is 0.
                        ' With F or L it is sent as FOB and the CIF total is 0. Any other value
                        ' leaves both parameters unset.
                        Select Case CboClausula.SelectedValue
                            Case "C"
                                sqlcomd.Parameters("@mfob").Value = 0
                                sqlcomd.Parameters("@xtotcif").Value = rowH.cells("Fob_total").value

                            Case "F"
                                sqlcomd.Parameters("@mfob").Value = rowH.cells("Fob_total").value
                                sqlcomd.Parameters("@xtotcif").Value = 0

                            Case "L"
                                sqlcomd.Parameters("@mfob").Value = rowH.cells("Fob_total").value
                                sqlcomd.Parameters("@xtotcif").Value = 0

                        End Select
                        sqlcomd.Parameters("@xcifuni").Value = rowH.cells("CifUnitario").value
                        sqlcomd.Parameters("@xboddes").Value = CboDestino.SelectedValue
                        sqlcomd.Parameters("@xshime").Value = ""


                        ' @msg is added last, after the value assignments, and is sent as an empty
                        ' string.
                        sqlcomd.Parameters.Add("@msg", SqlDbType.Char, 200)
                        sqlcomd.Parameters("@msg").Value = ""
                        sqlcomd.Connection = sqlcon

                        ' Each row is written as soon as it is processed. An exception stops the
                        ' remaining rows, but rows already executed stay stored, and the error
                        ' message is shown.
                        sqlcomd.ExecuteScalar()
                        sqlcomd.Dispose()
                        i = i + 1
                    End If
                Next
            End If
            ' The completion message also appears when DataCarga has no rows, because this line
            ' sits outside the row-count check.
            MsgBox("Carga Completada ....", MsgBoxStyle.Exclamation, "Ingreso Embarque")
            barra.Visible = False
            Lpor.Visible = False
            ms.Text = ""
        Catch ex As Exception
            ' An exception skips the lines above that hide barra and Lpor, so both stay visible
            ' after an error.
            MsgBox("Error en los datos enviados...Verifique " & ex.Message, MsgBoxStyle.Exclamation, "Datos no Existen")
        End Try
    End Sub
    ''' <summary>
    ''' Stops at the first row that fails. Yes opens frmProductos for that code and then calls
    ''' verifica again from the first row. No sets procesa to 1 and returns, so the remaining rows
    ''' are never checked. A fully passing run does not touch procesa.
    ''' </summary>
    Public Sub verifica()
        Dim sqlcon As SqlConnection
        Dim sqlcomd As SqlCommand
    
        Try
            sqlcon = getConnection()
            Dim i As Integer
            Dim cantarch As Integer
            Dim sqldr As SqlDataReader
            i = 0
            cantarch = 0

            barra.Visible = True

            Lpor.Text = ""
            barra.Maximum = dsfile.Tables(0).Rows.Count
            barra.Minimum = 0


            ' The loop runs only when dsfile's first table has rows, even though it walks
            ' DataCarga; with an empty dsfile table no grid row is checked.
            If dsfile.Tables(0).Rows.Count > 0 Then
                cantarch = dsfile.Tables(0).Rows.Count
                For Each rowH As DataGridViewRow In DataCarga.Rows
                    ''''''''''''''''''''''''''''''''''''''''''
                    If IsDBNull(rowH.Cells("codigo").Value) = False Then
                        barra.Value = i
                        sqlcomd = New SqlCommand("productos1", sqlcon)
                        sqlcomd.Connection = sqlcon
                        sqlcomd.CommandType = CommandType.StoredProcedure
                        ' variables.partnumber is set before the lookup so both prompts below can
                        ' show the code being checked.
                        variables.partnumber = rowH.Cells("codigo").Value
                        sqlcomd.Parameters.Add("xbusq", SqlDbType.Char, 16)
                        sqlcomd.Parameters("xbusq").Value = rowH.Cells("codigo").Value
                        sqldr = sqlcomd.ExecuteReader
                        If sqldr.Read = True Then
                            ' The code is trimmed before counting. For example, "1234567" has
                            ' length 7 and triggers the prompt, while "12345678" passes.
                            If Len(Trim(sqldr("codara"))) < 8 Then
                                Dim resp As DialogResult = MsgBox("Código Producto No Registra Código Arancelario menor a lo Exigido " & variables.partnumber & Chr(13) & "Desea Agregar?..", MsgBoxStyle.Exclamation Or MsgBoxStyle.YesNo, "Datos no Existen")
                                If resp = DialogResult.Yes Then
                                    barra.Visible = False
                                    Lpor.Visible = False
                                    ms.Text = ""
                                    variables.partnumber = rowH.Cells("codigo").Value
                                    Dim fpro As New frmProductos
                                    fpro.ShowDialog()
                                    fpro.Dispose()
                                    variables.partnumber = ""
                                    ' The check is rerun from the start after the product form
                                    ' closes.
                                    sqldr.Close()
                                    verifica()
                                    Exit Sub
                                Else
                                    procesa = 1
                                    sqldr.Close()
                                    Exit Sub
                                End If
                            End If
                        Else
                            ' A product missing from productos1 gets the same Yes/No handling as a
                            ' short codara: Yes edits and restarts, No sets procesa and stops.
                            Dim resp As DialogResult = MsgBox("Código Producto No Existe..... " & variables.partnumber & Chr(13) & "Desea Agregar?..", MsgBoxStyle.Exclamation Or MsgBoxStyle.YesNo, "Datos no Existen")
                            If resp = DialogResult.Yes Then
                                variables.partnumber = rowH.Cells("codigo").Value
                                barra.Visible = False
                                Lpor.Visible = False
                                ms.Text = ""
                                Dim fpro As New frmProductos
                                fpro.ShowDialog()
                                fpro.Dispose()
                                variables.partnumber = ""
                                sqldr.Close()
                                verifica()
                                Exit Sub
                            Else
                                procesa = 1
                                sqldr.Close()
                                Exit Sub
                            End If
                        End If
                        sqldr.Close()
                        i = i + 1
                    End If
                Next

            End If
        Catch ex As Exception
            MsgBox("Error en los datos enviados...Verifique ", MsgBoxStyle.Exclamation, "Datos no Existen")
        Finally
            ' Finally also runs on every Exit Sub path, so the connection is closed after a prompt
            ' as well as after a full pass.
            If sqlcon IsNot Nothing Then sqlcon.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Reads txtfob and Txtajustar with CDec, so empty or non-numeric text throws into the Catch
    ''' before any database call. The clause is mapped to "2" for F and "1" for anything else, and
    ''' SpCalculoFob is called. The total is read from the "fob" column of the first result row; the
    ''' declared output parameter is not read.
    ''' </summary>
    Public Sub calcular()
        Try


            Dim comd, Cmpdf As SqlCommand
            Dim sqlcon As SqlConnection
            Dim lector As SqlDataReader
            Dim factor As Decimal
            Dim flete, seguro As Decimal
            Dim montofob, totaldf As Decimal
            Dim mcif, total, total2 As Decimal
            Dim cla As String
            Dim partm As SqlParameter
            Dim partDf As SqlParameter

            montofob = CDec(txtfob.Text)
            majustar = CDec(Txtajustar.Text)
            total = 0
            cla = CboClausula.SelectedValue
            If cla = "F" Then
                cla = "2"
            Else
                cla = "1"
            End If
            sqlcon = getConnection()
            comd = New SqlCommand("SpCalculoFob", sqlcon)
            comd.CommandType = CommandType.StoredProcedure
            partm = comd.Parameters.AddWithValue("@mnum", TextBox1.Text)
            partm = comd.Parameters.AddWithValue("@cla", cla)
            partm = comd.Parameters.AddWithValue("@xajustar", majustar)
            partm = comd.Parameters.AddWithValue("@fob", total)
            partm.Direction = ParameterDirection.Output
            lector = comd.ExecuteReader
            comd.Dispose()
            If lector.Read = True Then
                total = lector("fob")
            End If
            lector.Dispose()

            ' OrElse stops at the empty check, so the numeric comparison with 0 only runs on
            ' non-empty text. Empty or zero freight defaults to 5% of the FOB total, for example
            ' 1000 gives 50.00.
            If Txtflete.Text.Trim() = "" OrElse Txtflete.Text = 0 Then
                flete = Math.Round(Convert.ToDouble(total) * 0.05, 2)
            Else
                flete = CDec(Txtflete.Text)
            End If

            ' Insurance defaults the same way at 2%: a total of 1000 gives 20.00.
            If Txtseguro.Text.Trim() = "" OrElse Txtseguro.Text = 0 Then
                seguro = Math.Round(Convert.ToDouble(total) * 0.02, 2)
            Else
                seguro = CDec(Txtseguro.Text)
            End If

            ' After this step totaldf always equals montofob, either the typed FOB or, if that was
            ' 0, the computed total.
            If montofob = 0 Then
                montofob = total
            End If
            If montofob <> total Then
                totaldf = montofob
            Else
                totaldf = total
            End If


            ' Worked with total 1000, seguro 20, flete 50 and txtfob 1000. F: mcif = 1070 and
            ' factor = 1070/1000 = 1.07. C: mcif = 1000, total becomes 1000 - 20 - 50 = 930 and
            ' factor is 0. L: total becomes 950, mcif = 950 + 20 + 50 = 1020, and factor =
            ' 1020/1000 = 1.02. In F, totaldf = 0 raises a divide-by-zero that ends in the Catch.
            Select Case CboClausula.SelectedValue
                Case "F"
                    mcif = Math.Round((total + seguro) + flete, 2)
                    factor = Math.Round(mcif / totaldf, 18)

                Case "C"
                    mcif = total
                    total = Math.Round(((mcif - seguro) - flete), 2)
                    factor = 0

                Case "L"
                    total2 = total
                    total = total - flete
                    mcif = Math.Round((total + seguro) + flete, 2)
                    ' L divides by the total before freight was subtracted (total2), not by
                    ' totaldf as F does.
                    factor = Math.Round(mcif / total2, 14)

            End Select

            txtfob.Text = total
            txtcif.Text = mcif

            ' The text is parsed back to Double and reformatted to two decimals with group
            ' separators, using the current culture's separators.
            txtcif.Text = Format(CType(txtcif.Text, Double), "###,###,##0.00")
            txtfob.Text = Format(CType(txtfob.Text, Double), "###,###,##0.00")
            'Actualizamos los datos aduana....
            Cmpdf = New SqlCommand("SpDatocabecera", sqlcon)
            Cmpdf.CommandType = CommandType.StoredProcedure
            partDf = Cmpdf.Parameters.AddWithValue("@mnum", TextBox1.Text)
            partDf = Cmpdf.Parameters.AddWithValue("@tfob", total)
            partDf = Cmpdf.Parameters.AddWithValue("@mseguro", seguro)
            partDf = Cmpdf.Parameters.AddWithValue("@mflete", flete)
            partDf = Cmpdf.Parameters.AddWithValue("@mtocif", mcif)
            partDf = Cmpdf.Parameters.AddWithValue("@factor", factor)
            partDf = Cmpdf.Parameters.AddWithValue("@clausula", CboClausula.SelectedValue)
            Cmpdf.ExecuteScalar()
            Cmpdf.Dispose()

            detalle()
            MsgBox("Datos Actualizados", MsgBoxStyle.Exclamation, "Información")
            txtfob.Refresh()
            Txtseguro.Refresh()
            Txtflete.Refresh()
            Txttotalcif.Refresh()
            txtcif.Refresh()
        Catch ex As Exception
            MsgBox("Error en los datos enviados...Verifique " & ex.Message, MsgBoxStyle.Exclamation, "Error de Carga")
        End Try
    End Sub
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        calcular()
    End Sub


    ''' <summary>
    ''' Builds the XML with CrearXML, then calls unir_documento for the same type and number. The
    ''' envio value read after both calls decides whether EnviarDocumento runs. When envio is 1,
    ''' nothing is sent and envio is reset to 0, so the next click tries again.
    ''' </summary>
    Private Sub Btogenerar_Click(sender As Object, e As EventArgs) Handles Btogenerar.Click
        Try
            Dim Documento As New CrearDocumentoXML
            Dim enviarDoct As New Cl_EnviarVisar

            With Documento
                .CrearXML(tiposal, TextBox1.Text)
            End With

            With Documento
                .unir_documento(tiposal, TextBox1.Text)
            End With

            If envio <> 1 Then
                With enviarDoct
                    .EnviarDocumento(TextBox1.Text, tiposal, 0)
                End With
            Else
                MsgBox("Accción Cancelada, N° Factura no encontrada", MsgBoxStyle.Exclamation, "Crear XML")
                envio = 0
            End If

        Catch ex As Exception
            MsgBox("Error de Aplicación : " & ex.Message, MsgBoxStyle.Information, "Error")

        End Try
    End Sub

    ''' <summary>
    ''' Split on "." gives one more part than there are dots, so the counter ends equal to the dot
    ''' count: "12.5" gives 2 parts and a count of 1. And binds tighter than Or, so a key is
    ''' rejected if it is neither a digit nor a dot, or if it is a dot and one is already present.
    ''' Only Backspace is re-allowed after that; other control keys stay rejected.
    ''' </summary>
    Private Sub Txtmontooperacion_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txtmontooperacion.KeyPress
        Dim cadena As String = Txtmontooperacion.Text
        Dim Puntocontador As Byte = 0

        Dim textoA() As String = cadena.Split(".")
        For i As Integer = 0 To textoA.Length - 1
           Puntocontador += 1
        Next
        Puntocontador -= 1

        If Not Char.IsDigit(e.KeyChar) And e.KeyChar <> "." Or
           (e.KeyChar = ".") And Puntocontador <> 0 Then
            e.Handled = True

        End If

        If e.KeyChar = ChrW(Keys.Back) Then
            e.Handled = False
        End If
    End Sub

    ''' <summary>
    ''' The formatted amount is written into txtcif, not back into Txtmontooperacion, so the
    ''' operation amount appears as the CIF figure.
    ''' </summary>
    Private Sub Txtmontooperacion_LostFocus(sender As Object, e As EventArgs) Handles Txtmontooperacion.LostFocus
        If Txtmontooperacion.Text <> "" Then
            txtcif.Text = Format(CType(Txtmontooperacion.Text, Double), "###,###,##0.00")
        End If
    End Sub

    ''' <summary>
    ''' Button3 and Button5 share this handler and both only hide the Pcarga panel.
    ''' </summary>
    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click, Button3.Click
        Pcarga.Visible = False


    End Sub

    Private Sub BtoRecalcular_Click(sender As Object, e As EventArgs) Handles BtoRecalcular.Click
        calcular()
    End Sub

    Private Sub txtfob_TextChanged(sender As Object, e As EventArgs) Handles txtfob.TextChanged

    End Sub
    Private Sub txtcif_TextChanged(sender As Object, e As EventArgs) Handles txtcif.TextChanged


    End Sub

    ''' <summary>
    ''' ADJ005 enables the customs combo and issuer. ADJ009 enables issuer, rut and check digit.
    ''' ADJ004 enables only the customs combo. Every other listed code enables only the issuer. A
    ''' value not listed leaves the four controls as they were.
    ''' </summary>
    Private Sub cboTipoAdjuntos_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles cboTipoAdjuntos.Validating
        Select Case cboTipoAdjuntos.SelectedValue
            Case "ADJ005"
                CboaduanaAdj.Enabled = True
                Txtrutadj.Enabled = False
                Txtemisor.Enabled = True
                txtdigadj.Enabled = False
            Case "ADJ009"
                Txtemisor.Enabled = True
                CboaduanaAdj.Enabled = False
                Txtrutadj.Enabled = True
                txtdigadj.Enabled = True
            Case "ADJ004"
                CboaduanaAdj.Enabled = True
                Txtemisor.Enabled = False
                Txtrutadj.Enabled = False
                txtdigadj.Enabled = False
            Case "ADJ001"
                CboaduanaAdj.Enabled = False
                Txtrutadj.Enabled = False
                Txtemisor.Enabled = True
                txtdigadj.Enabled = False
            Case "ADJ002"
                Txtemisor.Enabled = True
                CboaduanaAdj.Enabled = False
                Txtrutadj.Enabled = False
                txtdigadj.Enabled = False
            Case "ADJ003"
                CboaduanaAdj.Enabled = False
                Txtemisor.Enabled = True
                Txtrutadj.Enabled = False
                txtdigadj.Enabled = False
            Case "ADJ006"
                CboaduanaAdj.Enabled = False
                Txtemisor.Enabled = True
                Txtrutadj.Enabled = False
                txtdigadj.Enabled = False
            Case "ADJ007"
                CboaduanaAdj.Enabled = False
                Txtemisor.Enabled = True
                Txtrutadj.Enabled = False
                txtdigadj.Enabled = False
            Case "ADJ008"
                CboaduanaAdj.Enabled = False
                Txtemisor.Enabled = True
                Txtrutadj.Enabled = False
                txtdigadj.Enabled = False
            Case "ADJ010"
                CboaduanaAdj.Enabled = False
                Txtemisor.Enabled = True
                Txtrutadj.Enabled = False
                txtdigadj.Enabled = False
            Case "ADJ011"
                CboaduanaAdj.Enabled = False
                Txtemisor.Enabled = True
                Txtrutadj.Enabled = False
                txtdigadj.Enabled = False
            Case "ADJ013"
                CboaduanaAdj.Enabled = False
                Txtemisor.Enabled = True
                Txtrutadj.Enabled = False
                txtdigadj.Enabled = False
        End Select
    End Sub

    Private Sub ms_TextChanged(sender As Object, e As EventArgs) Handles ms.TextChanged
        ms.Text = ms.Text
        Lpor.Text = Lpor.Text
    End Sub

    Private Sub TextBox1_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles TextBox1.Validating
        If TextBox1.Text = Nothing Then
            TextBox1.Text = 0
        End If
    End Sub

 

    ''' <summary>
    ''' Uses the same dot-count filter as Txtmontooperacion: digits, at most one dot, and Backspace.
    ''' </summary>
    Private Sub Txtcantidadbul_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txtcantidadbul.KeyPress
        Dim cadena As String = Txtcantidadbul.Text
        Dim Puntocontador As Byte = 0

        Dim textoA() As String = cadena.Split(".")
        For i As Integer = 0 To textoA.Length - 1
            Puntocontador += 1
        Next
        Puntocontador -= 1

        If Not Char.IsDigit(e.KeyChar) And e.KeyChar <> "." Or
           (e.KeyChar = ".") And Puntocontador <> 0 Then
            e.Handled = True

        End If

        If e.KeyChar = ChrW(Keys.Back) Then
            e.Handled = False
        End If
    End Sub

    ''' <summary>
    ''' Applies the same single-dot numeric filter to the weight box.
    ''' </summary>
    Private Sub Txtpeso_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txtpeso.KeyPress
        Dim cadena As String = Txtpeso.Text
        Dim Puntocontador As Byte = 0

        Dim textoA() As String = cadena.Split(".")
        For i As Integer = 0 To textoA.Length - 1
            Puntocontador += 1
        Next

        Puntocontador -= 1

        If Not Char.IsDigit(e.KeyChar) And e.KeyChar <> "." Or
           (e.KeyChar = ".") And Puntocontador <> 0 Then
            e.Handled = True

        End If

        If e.KeyChar = ChrW(Keys.Back) Then
            e.Handled = False
        End If
    End Sub

    ''' <summary>
    ''' An empty CIF item box becomes "0" on validation, the same way TextBox1 does.
    ''' </summary>
    Private Sub Txtcifitem_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles Txtcifitem.Validating
        If Txtcifitem.Text = Nothing Then
            Txtcifitem.Text = 0
        End If
    End Sub
End Class
End Namespace
