' Form that takes a whole exit number in TxtSalida and, on Btogenerar, calls CreaEnvioModulo with
' it and then runs ingresobodega. ingresobodega loads the exit's header and detail rows into one
' DataSet, and for each header row whose doc is 7, 5 or 17 it sends every detail row to the
' ingreso_zeta_modulos stored procedure. Peso values come from each row's unit CIF times the
' exchange rate in variables.mdolar. All commands share one connection, which is closed in a
' Finally block whatever the outcome.
Option Explicit On

Imports System.Data.SqlClient
Namespace Renvalio
Public Class frmExportaSalida
    Dim clValida As New ClValidacion.ValidaTexts

    Private Sub Btocerrar_Click(sender As System.Object, e As System.EventArgs) Handles Btocerrar.Click
        Me.Close()
    End Sub

    Private Sub Btogenerar_Click(sender As System.Object, e As System.EventArgs) Handles Btogenerar.Click
        ' This call sits outside the Try, so an exception from CreaEnvioModulo is not caught here
        ' and ingresobodega does not run.
        Call CreaEnvioModulo(TxtSalida.Text, 301)

        Try
            Call ingresobodega()
        Catch
            Exit Sub
        End Try
        MsgBox("Salida Creada", MsgBoxStyle.Information, "Renvalio-SVE")
        ' The box is reset to 0 only after a full success.
        TxtSalida.Text = 0
        TxtSalida.Focus()
    End Sub

    Private Sub frmExportaSalida_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        TxtSalida.Text = 0
    End Sub

    Private Sub TxtSalida_KeyPress(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles TxtSalida.KeyPress
        ' Every keystroke in the box goes to the shared validator along with the box itself.
        clValida.NumeroEnt(e, TxtSalida)
    End Sub

    Sub ingresobodega()

        Dim transm As Decimal
        Dim costopes As Decimal
        Dim dta As New DataSet()
        Dim r As Object, det As DataRow
        Dim codi As String = ""
        Dim Cmdcab As SqlCommand
        ' Nothing here calls Open, and ExecuteReader below needs an open connection, so
        ' getConnection must return one already open.
        Dim cnn As SqlConnection = getConnection()
        Try
        Dim cmd As SqlCommand = New SqlCommand("imprimir_Decdetalle", cnn)
        cmd.Parameters.Add("@x_factura", SqlDbType.Int)
        ' The text is converted to Int when the command runs, so a non-numeric value fails at
        ' Fill.
        cmd.Parameters("@x_factura").Value = TxtSalida.Text
        cmd.Connection = cnn
        cmd.CommandType = CommandType.StoredProcedure
        Dim dtA2 As SqlDataAdapter = New SqlDataAdapter(cmd)

        Cmdcab = New SqlCommand("imprimir_Decsalida", cnn)
        Cmdcab.Parameters.Add("@x_factura", SqlDbType.Int)
        Cmdcab.Parameters("@x_factura").Value = TxtSalida.Text
        Cmdcab.Connection = cnn
        Cmdcab.CommandType = CommandType.StoredProcedure
        Dim dtA1 As SqlDataAdapter = New SqlDataAdapter(Cmdcab)

        ' Both result sets go into the same DataSet. The later lookup of "detalle" still finds
        ' "Detalle" because DataSet table names match case-insensitively when only one table fits.
        dtA1.Fill(dta, "Cabecera")
        dtA2.Fill(dta, "Detalle")


        For Each r In dta.Tables("Cabecera").Rows
            ' Each qualifying header row sends the whole detail table again, so two qualifying
            ' headers would write every detail row twice.
            If r("doc") = 7 Or r("doc") = 5 Or r("doc") = 17 Then
                ' The command and its parameter list are built once per qualifying header, and
                ' only the values change per detail row.
                Dim sqlIng_Cab756 As New SqlCommand("ingreso_zeta_modulos", cnn)
                sqlIng_Cab756.CommandType = CommandType.StoredProcedure

                sqlIng_Cab756.Parameters.Add("@xNroint", SqlDbType.Int)
                sqlIng_Cab756.Parameters.Add("@xNrovis", SqlDbType.Int)
                sqlIng_Cab756.Parameters.Add("@xFecha", SqlDbType.DateTime)
                sqlIng_Cab756.Parameters.Add("@xFechavis", SqlDbType.DateTime)
                sqlIng_Cab756.Parameters.Add("@xTipdoc", SqlDbType.Int)
                sqlIng_Cab756.Parameters.Add("@xAno", SqlDbType.Int)
                sqlIng_Cab756.Parameters.Add("@xItem", SqlDbType.Int)
                sqlIng_Cab756.Parameters.Add("@xSaldoini", SqlDbType.Decimal, 10, 2)

                sqlIng_Cab756.Parameters.Add("@xSaldodoc", SqlDbType.Decimal, 10, 2)
                sqlIng_Cab756.Parameters.Add("@xSaldofis", SqlDbType.Decimal, 10, 2)
                sqlIng_Cab756.Parameters.Add("@xCifuni", SqlDbType.Decimal, 15, 4)
                sqlIng_Cab756.Parameters.Add("@xCosto", SqlDbType.Decimal, 15, 2)
                sqlIng_Cab756.Parameters.Add("@xCifpesos", SqlDbType.Int)
                sqlIng_Cab756.Parameters.Add("@xCostopes", SqlDbType.Int)
                sqlIng_Cab756.Parameters.Add("@xCodigo", SqlDbType.Char, 16)
                sqlIng_Cab756.Parameters.Add("@xUmed", SqlDbType.Char, 10)
                sqlIng_Cab756.Parameters.Add("@xDescrip", SqlDbType.Char, 200)
                sqlIng_Cab756.Parameters.Add("@xBodega", SqlDbType.Int)
                sqlIng_Cab756.Parameters.Add("@xUset", SqlDbType.Int)
                sqlIng_Cab756.Parameters.Add("@xCodara", SqlDbType.Char, 8)
                sqlIng_Cab756.Parameters.Add("@xdolar", SqlDbType.Decimal, 10, 2)
                sqlIng_Cab756.Parameters.Add("@xzeta", SqlDbType.Char, 17)
                sqlIng_Cab756.Parameters.Add("@xmoneda", SqlDbType.Int)
                sqlIng_Cab756.Parameters.Add("@numite", SqlDbType.Int)

                Try
                    For Each det In dta.Tables("detalle").Rows

                        sqlIng_Cab756.Parameters("@xNroint").Value = TxtSalida.Text
                        sqlIng_Cab756.Parameters("@xNrovis").Value = det("nrovis")
                        sqlIng_Cab756.Parameters("@xFecha").Value = det("fecha")
                        sqlIng_Cab756.Parameters("@xFechavis").Value = det("fechavis")
                        ' The first three characters of zeta become the document type, for example
                        ' "123..." gives 123 once converted to Int.
                        sqlIng_Cab756.Parameters("@xTipdoc").Value = Mid(det("zeta"), 1, 3)
                        sqlIng_Cab756.Parameters("@xAno").Value = det("ano")
                        sqlIng_Cab756.Parameters("@xItem").Value = det("item")

                        ' One quantity seeds the initial, document and physical balances alike.
                        sqlIng_Cab756.Parameters("@xSaldoini").Value = det("cantidad")

                        sqlIng_Cab756.Parameters("@xSaldodoc").Value = det("cantidad")
                        sqlIng_Cab756.Parameters("@xSaldofis").Value = det("cantidad")

                        sqlIng_Cab756.Parameters("@xCifuni").Value = det("cifuni")
                        sqlIng_Cab756.Parameters("@xCosto").Value = det("costo")

                        ' The CIF in pesos is rounded to a whole number, for example 1.2345 × 810
                        ' = 999.9945, which gives 1000. Math.Round uses banker's rounding, so an
                        ' exact .5 goes to the even neighbour.
                        transm = Math.Round(CDbl(det("cifuni")) * variables.mdolar, 0)
                        sqlIng_Cab756.Parameters("@xCifpesos").Value = transm
                        ' When moneda is 13, the peso cost is the converted CIF. Otherwise the raw
                        ' cifuni is sent to the Int parameter and rounded when it is converted.
                        If det.Item("moneda") = 13 Then
                            costopes = Math.Round(CDbl(det("cifuni") * variables.mdolar), 0)
                            sqlIng_Cab756.Parameters("@xCostopes").Value = costopes
                        Else
                            sqlIng_Cab756.Parameters("@xCostopes").Value = det("cifuni")

                        End If
                        sqlIng_Cab756.Parameters("@xCodigo").Value = det("codigo")

                        Dim sqlcodi As New SqlCommand("SpDesCodigo", cnn)
                        sqlcodi.Parameters.Add("@xbusq", SqlDbType.Char, 16)
                        sqlcodi.Parameters("@xbusq").Value = det("codigo")
                        sqlcodi.Connection = cnn
                        sqlcodi.CommandType = CommandType.StoredProcedure
                        ' The description lookup runs on the same connection while the insert
                        ' command waits.
                        Dim recordset2 As SqlDataReader = sqlcodi.ExecuteReader()

                        If recordset2.Read() Then
                            codi = recordset2.Item("descrip")

                        End If
                        ' The reader must be closed before ExecuteScalar runs on this connection,
                        ' since it can hold only one open reader at a time.
                        recordset2.Close()

                        sqlIng_Cab756.Parameters("@xUmed").Value = det("umed")

                        sqlIng_Cab756.Parameters("@xDescrip").Value = det("descrip")

                        ' The destination store, boddes, is what goes into @xBodega.
                        sqlIng_Cab756.Parameters("@xBodega").Value = det("boddes")

                        sqlIng_Cab756.Parameters("@xUset").Value = det("uset")
                        sqlIng_Cab756.Parameters("@xCodara").Value = det("codara")

                        sqlIng_Cab756.Parameters("@xdolar").Value = variables.mdolar
                        sqlIng_Cab756.Parameters("@xzeta").Value = det("zeta")
                        sqlIng_Cab756.Parameters("@xmoneda").Value = det("moneda")
                        sqlIng_Cab756.Parameters("@numite").Value = det("numite")
                        ' The scalar result is not read. The call is used only for its insert.
                        sqlIng_Cab756.ExecuteScalar()
                        sqlIng_Cab756.Dispose()

                    Next
                Catch ex As Exception
                    ' The user sees the message here, and Throw passes the same exception up, so
                    ' Btogenerar_Click skips its success message.
                    MsgBox("Error de Aplicación : " & ex.Message, MsgBoxStyle.Critical, "Error")
                    Throw

                End Try
            End If
        Next
        Finally
            ' This runs on success and when the exception is rethrown, so the connection never
            ' stays open after ingresobodega returns.
            cnn.Close()
        End Try

    End Sub
End Class
End Namespace
