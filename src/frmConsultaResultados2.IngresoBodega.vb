' Loads the header and detail rows of document NumeroDocumento through two stored procedures. It
' then runs ingreso_zeta_modulos once for each detail row, and after each call adjusts stock
' through ingreso_bodega_modulo, which opens its own connection. Before each call, row quantities
' and per-unit values may be converted to units, depending on the row's doc, cumed, medmod and
' uset values. Only the Detalle table drives the loop; Cabecera is filled and removed again. A
' separate handler requests a document from the WSEmisionDoctosADU service and opens the returned
' bytes as a PDF file.
Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports System.Drawing.Printing
Imports System.IO
Namespace Renvalio
Partial Public Class frmConsultaResultados2
    Inherits System.Windows.Forms.Form

#Region "Variables"
#End Region

    ''' <summary>
    ''' Works on the connection from getConnection, which is closed at the end. Per-row errors are
    ''' caught here and shown in a message box. Rows processed before a failure stay written, and
    ''' the rows after it are skipped.
    ''' </summary>
    Public Sub ingresobodega()
        Dim zc2 As New DataSet
        Dim fila As DataRow
        Dim descrip As String = ""
        Dim cmddet As SqlCommand
        Dim cmdsal As SqlCommand
        Dim cmdbod As SqlCommand
        Dim compro As Decimal
        Dim moneda As Decimal
        Dim da2 As SqlDataAdapter
        Dim cnx As SqlConnection

        cnx = getConnection() 'Conexión con la base de datos



        ' Both the header and detail procedures receive NumeroDocumento as their single integer
        ' parameter.
        cmdsal = New SqlCommand("imprimir_Decsalida", cnx)
        cmdsal.Parameters.Add("@x_factura", SqlDbType.Int)
        cmdsal.Parameters("@x_factura").Value = NumeroDocumento
        cmdsal.Connection = cnx
        cmdsal.CommandType = CommandType.StoredProcedure
        da2 = New SqlDataAdapter(cmdsal)

        cmddet = New SqlCommand("imprimir_Decdetalle", cnx)
        cmddet.Parameters.Add("@x_factura", SqlDbType.Int)
        cmddet.Parameters("@x_factura").Value = NumeroDocumento
        cmddet.Connection = cnx
        cmddet.CommandType = CommandType.StoredProcedure
        Dim da = New SqlDataAdapter(cmddet)

        Try
            da2.Fill(zc2, "Cabecera")

            da.Fill(zc2, "Detalle")
        Catch
            cnx.Close()
            Throw
        End Try


        ' The parameter collection is built once, and every row below overwrites the values before
        ' execution.
        cmdbod = New SqlCommand("ingreso_zeta_modulos", cnx)
        cmdbod.CommandType = CommandType.StoredProcedure
        cmdbod.Parameters.Add("@xNroint", SqlDbType.Int)
        cmdbod.Parameters.Add("@xNrovis", SqlDbType.Int)
        cmdbod.Parameters.Add("@xFecha", SqlDbType.DateTime)
        cmdbod.Parameters.Add("@xFechavis", SqlDbType.DateTime)
        cmdbod.Parameters.Add("@xTipdoc", SqlDbType.Int)
        cmdbod.Parameters.Add("@xAno", SqlDbType.Int)
        cmdbod.Parameters.Add("@xItem", SqlDbType.Int)
        cmdbod.Parameters.Add("@xSaldoini", SqlDbType.Decimal, 10, 2)
        cmdbod.Parameters.Add("@xSaldodoc", SqlDbType.Decimal, 10, 2)
        cmdbod.Parameters.Add("@xSaldofis", SqlDbType.Decimal, 10, 2)
        cmdbod.Parameters.Add("@xCifuni", SqlDbType.Decimal, 15, 4)
        cmdbod.Parameters.Add("@xCosto", SqlDbType.Decimal, 15, 2)
        cmdbod.Parameters.Add("@xCifpesos", SqlDbType.Int)
        cmdbod.Parameters.Add("@xCostopes", SqlDbType.Int)
        cmdbod.Parameters.Add("@xCodigo", SqlDbType.Char, 16)
        cmdbod.Parameters.Add("@xUmed", SqlDbType.Char, 10)
        cmdbod.Parameters.Add("@xDescrip", SqlDbType.Char, 200)
        cmdbod.Parameters.Add("@xBodega", SqlDbType.Int)
        cmdbod.Parameters.Add("@xUset", SqlDbType.Decimal, 9, 3)
        cmdbod.Parameters.Add("@xCodara", SqlDbType.Char, 8)
        cmdbod.Parameters.Add("@xdolar", SqlDbType.Decimal, 10, 2)
        cmdbod.Parameters.Add("@xzeta", SqlDbType.Char, 17)
        cmdbod.Parameters.Add("@xmoneda", SqlDbType.Int)
        cmdbod.Parameters.Add("@numite", SqlDbType.Int)
        cmdbod.Parameters.Add("@npart", SqlDbType.Char, 16)


        Try
            ' The lowercase name still finds the "Detalle" table because DataTableCollection
            ' lookups ignore case when only one table matches.
            For Each fila In zc2.Tables("detalle").Rows
                cmdbod.Parameters("@xNroint").Value = NumeroDocumento
                cmdbod.Parameters("@xNrovis").Value = fila.Item("nrovis")
                cmdbod.Parameters("@xFecha").Value = fila.Item("fecha")
                cmdbod.Parameters("@xFechavis").Value = fila.Item("fechavis")
                cmdbod.Parameters("@xTipdoc").Value = Mid(fila.Item("zeta"), 1, 3)
                cmdbod.Parameters("@xAno").Value = fila.Item("ano")
                cmdbod.Parameters("@xItem").Value = fila.Item("item")
                ' Rows with doc 7 can have their quantity re-expressed in units. Every other row
                ' passes its own quantity, cost and unit through unchanged.
                If fila.Item("doc") = 7 Then
                    ' Conversion applies only when the row's cumed differs from medmod and uset is
                    ' positive. VB's And evaluates both comparisons.
                    If fila.Item("cumed") <> fila.Item("medmod") And fila.Item("uset") > 0 Then
                        Dim saldo_aux As Integer
                        Dim CostoTotal As Decimal
                        Dim Ciftotaltemp As Decimal
                        Select Case fila.Item("cumed")


                            Case 11 'Kilos
                                ' Example: cantidad 3 gives saldo_aux 36. Math.Round without a
                                ' mode rounds midpoints to even, so 2.5 becomes 2.
                                saldo_aux = Math.Round(fila.Item("cantidad") * 12, 0)                            'Cifunikg

                                CostoTotal = Math.Round(fila.Item("cantidad") * fila.Item("costo"), 2)       'Costo
                                Ciftotaltemp = Math.Round(fila.Item("cantidad") * fila.Item("cifuni"), 4)    'Cifuni


                            Case 33
                                '1US$ = 100U = 1 Jgo 
                                'US$/Kg == US$/1000U 
                                saldo_aux = Math.Round(fila.Item("cantidad") * fila.Item("uset"), 0)
                                CostoTotal = Math.Round(fila.Item("cantidad") * fila.Item("costo"), 2)
                                Ciftotaltemp = Math.Round(fila.Item("cantidad") * fila.Item("cifuni"), 4)

                            Case 6 'Cien Unidades [Pal,Bot,Carton,Bidon etc]

                                saldo_aux = Int(Math.Round(fila.Item("cantidad") * fila.Item("uset")))
                                CostoTotal = Math.Round(fila.Item("cantidad") * fila.Item("costo"), 2)
                                Ciftotaltemp = Math.Round(fila.Item("cantidad") * fila.Item("cifuni"), 4)

                            Case 36
                                saldo_aux = Int(Math.Round(fila.Item("cantidad") * fila.Item("uset")))
                                CostoTotal = Math.Round(fila.Item("cantidad") * fila.Item("costo"), 2)
                                Ciftotaltemp = Math.Round(fila.Item("cantidad") * fila.Item("cifuni"), 4)

                            Case Else
                                saldo_aux = Int(Math.Round(fila.Item("cantidad") * fila.Item("uset")))
                                CostoTotal = Math.Round(fila.Item("cantidad") * fila.Item("costo"), 2)
                                Ciftotaltemp = Math.Round(fila.Item("cantidad") * fila.Item("cifuni"), 4)


                        End Select

                        ' The initial, document and physical balances all start equal to the
                        ' converted unit count.
                        cmdbod.Parameters("@xSaldoini").Value = saldo_aux
                        cmdbod.Parameters("@xSaldodoc").Value = saldo_aux
                        cmdbod.Parameters("@xSaldofis").Value = saldo_aux
                        ' If saldo_aux rounds to zero, the per-unit values are sent as zero.
                        cmdbod.Parameters("@xCifuni").Value = If(saldo_aux = 0, 0D, Math.Round(Ciftotaltemp / saldo_aux, 4))
                        ' Totals are divided back by the unit count. Continuing the example,
                        ' 100.00/250 sends a cost of 0.40 and 110/250 sends a cifuni of 0.4400.
                        cmdbod.Parameters("@xCosto").Value = If(saldo_aux = 0, 0D, Math.Round(((CostoTotal / saldo_aux)), 2))
                        ' Unit cifuni times mdolar, rounded to a whole number. With mdolar 900,
                        ' 0.44 * 900 gives 396.
                        Dim Cifpes As Decimal = If(saldo_aux = 0, 0, Math.Round((CDbl(Ciftotaltemp / saldo_aux) * CDbl(mdolar)), 0))
                        cmdbod.Parameters("@xCifpesos").Value = Cifpes
                        ' A converted row is always sent with unit "U", regardless of the row's
                        ' own umed.
                        cmdbod.Parameters("@xUmed").Value = "U"


                    Else

                        ' Reached for doc 7 when the units match or uset is not positive. Even
                        ' then, cumed 11 is still multiplied by 12 and re-expressed in "U".
                        Select Case fila.Item("cumed")


                            Case 11 'Kilos
                                Dim saldo_aux As Integer = Math.Round(fila.Item("cantidad") * 12, 0)                   'Cifunikg

                                Dim CostoTotal As Decimal = Math.Round(fila.Item("cantidad") * fila.Item("costo"), 2)       'Costo
                                Dim Ciftotaltemp As Decimal = Math.Round(fila.Item("cantidad") * fila.Item("cifuni"), 4)    'Cifuni

                                cmdbod.Parameters("@xSaldoini").Value = saldo_aux
                                cmdbod.Parameters("@xSaldodoc").Value = saldo_aux
                                cmdbod.Parameters("@xSaldofis").Value = saldo_aux
                                cmdbod.Parameters("@xCifuni").Value = If(saldo_aux = 0, 0D, Math.Round(Ciftotaltemp / saldo_aux, 4))
                                cmdbod.Parameters("@xCosto").Value = If(saldo_aux = 0, 0D, Math.Round(((CostoTotal / saldo_aux)), 2))
                                Dim Cifpes As Decimal = If(saldo_aux = 0, 0, Math.Round((CDbl(Ciftotaltemp / saldo_aux) * CDbl(mdolar)), 0))
                                cmdbod.Parameters("@xCifpesos").Value = Cifpes
                                cmdbod.Parameters("@xUmed").Value = "U"

                            Case Else

                                ' Any other cumed keeps the row's quantity, cifuni, cost and unit
                                ' exactly as loaded.
                                cmdbod.Parameters("@xSaldoini").Value = fila.Item("cantidad")
                                cmdbod.Parameters("@xSaldodoc").Value = fila.Item("cantidad")
                                cmdbod.Parameters("@xSaldofis").Value = fila.Item("cantidad")
                                cmdbod.Parameters("@xCifuni").Value = fila.Item("cifuni")
                                cmdbod.Parameters("@xCosto").Value = fila.Item("costo")
                                cmdbod.Parameters("@xUmed").Value = fila.Item("umed")
                                ' Here the per-unit cifuni is used directly, with no division, so
                                ' cifuni 1.5 and mdolar 900 give 1350.
                                Dim Cifpes As Decimal = Math.Round((CDbl(fila.Item("cifuni")) * CDbl(mdolar)), 0)
                                cmdbod.Parameters("@xCifpesos").Value = Cifpes
                        End Select

                    End If

                Else
                    ' Both outcomes of this test assign the same values, so rows with any doc
                    ' other than 7 always keep their loaded quantity, cifuni, cost and unit.
                    If fila.Item("cumed") <> fila.Item("medmod") And fila.Item("uset") > 0 Then
                        cmdbod.Parameters("@xSaldoini").Value = fila.Item("cantidad")
                        cmdbod.Parameters("@xSaldodoc").Value = fila.Item("cantidad")
                        cmdbod.Parameters("@xSaldofis").Value = fila.Item("cantidad")
                        cmdbod.Parameters("@xCifuni").Value = fila.Item("cifuni")
                        cmdbod.Parameters("@xCosto").Value = fila.Item("costo")
                        cmdbod.Parameters("@xUmed").Value = fila.Item("umed")
                    Else
                        cmdbod.Parameters("@xSaldoini").Value = fila.Item("cantidad")
                        cmdbod.Parameters("@xSaldodoc").Value = fila.Item("cantidad")
                        cmdbod.Parameters("@xSaldofis").Value = fila.Item("cantidad")
                        cmdbod.Parameters("@xCifuni").Value = fila.Item("cifuni")
                        cmdbod.Parameters("@xCosto").Value = fila.Item("costo")
                        cmdbod.Parameters("@xUmed").Value = fila.Item("umed")
                    End If
                End If

                ' For moneda 13, cifuni is multiplied by mdolar and rounded to a whole number. Any
                ' other moneda sends cifuni as is.
                If fila.Item("moneda") = 13 Then
                    Dim Cifpes1 As Decimal = Math.Round(CDbl(fila.Item("cifuni") * mdolar), 0)
                    cmdbod.Parameters("@xCostopes").Value = Cifpes1
                Else
                    cmdbod.Parameters("@xCostopes").Value = fila.Item("cifuni")
                End If


                cmdbod.Parameters("@xCodigo").Value = fila.Item("codigo")
                ' Looks up the code's description once per row on the same connection. The result
                ' goes into descrip, while @xDescrip below takes the row's own descrip column.
                Dim CmdDescripcion As New SqlCommand("SpDesCodigo", cnx)
                CmdDescripcion.Parameters.Add("@xbusq", SqlDbType.Char, 16)
                CmdDescripcion.Parameters("@xbusq").Value = fila.Item("codigo")
                CmdDescripcion.Connection = cnx
                CmdDescripcion.CommandType = CommandType.StoredProcedure
                Dim rd As SqlDataReader
                rd = CmdDescripcion.ExecuteReader
                If rd.Read Then
                    descrip = rd("descrip")

                End If
                ' The reader has to be closed before cmdbod runs, because a SqlConnection allows
                ' only one open reader at a time.
                rd.Close()

                cmdbod.Parameters("@xDescrip").Value = fila.Item("descrip")
                cmdbod.Parameters("@xBodega").Value = fila.Item("boddes")
                cmdbod.Parameters("@xUset").Value = fila.Item("uset")
                cmdbod.Parameters("@xCodara").Value = fila.Item("codara")
                cmdbod.Parameters("@xdolar").Value = mdolar
                cmdbod.Parameters("@xzeta").Value = fila.Item("zeta")
                cmdbod.Parameters("@xmoneda").Value = fila.Item("moneda")
                cmdbod.Parameters("@numite").Value = fila.Item("numite")
                cmdbod.Parameters("@npart").Value = fila.Item("npart")


                ' The scalar result is discarded. Only the procedure's side effects matter here.
                cmdbod.ExecuteScalar()

                cmdbod.Dispose()

                'Actualiza la bodega
                ingreso_bodega_modulo(fila.Item("zeta"), fila.Item("boddes"), fila.Item("cantidad"), fila.Item("doc"))

            Next
        Catch ex As Exception
            MsgBox("Error de Aplicación : " & ex.Message, MsgBoxStyle.Information, "Error")
        End Try
        ' Runs whether or not the loop failed, because the catch above swallows row errors. This
        ' frees the dataset tables before the connection closes.
        zc2.Tables.Remove("Cabecera")

        zc2.Tables.Remove("Detalle")
        cnx.Close()
    End Sub

    Private Sub Button2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button2.Click
        DatosSalida.Visible = False
    End Sub
    ''' <summary>
    ''' Adds or removes stock for one zeta in one bodega through SpIngresoInventarioMod, using a
    ''' fresh connection for each call.
    ''' </summary>
    Sub ingreso_bodega_modulo(ByVal zeta, ByVal bodega, ByVal cantidad, ByVal tipo)
        Dim ConexionBD As SqlClient.SqlConnection
        Dim Comando_ingreso As SqlClient.SqlCommand

        ConexionBD = getConnection() 'Conexión con la base de datos

        Comando_ingreso = New SqlClient.SqlCommand("SpIngresoInventarioMod", ConexionBD)
        Comando_ingreso.CommandType = CommandType.StoredProcedure

        Dim Param_bod As SqlParameter = Comando_ingreso.Parameters.AddWithValue("@bodega", bodega) 'Parámetros que se envian al proc. almacenado
        Dim Param_zeta As SqlParameter = Comando_ingreso.Parameters.AddWithValue("@zeta", zeta)
        ' Only tipo 7 adds the quantity as given. Any other tipo sends it negated, so cantidad 5
        ' with tipo 3 sends -5.
        If tipo = 7 Then
            Dim Param_cant As SqlParameter = Comando_ingreso.Parameters.AddWithValue("@cantidad", cantidad) 'Parámetros que se envian al proc. almacenado
        Else
            Dim Param_cant As SqlParameter = Comando_ingreso.Parameters.AddWithValue("@cantidad", cantidad * -1) 'Parámetros que se envian al proc. almacenado
        End If



        ' The connection is closed even when the procedure fails. The exception then reaches the
        ' caller's loop and ends it.
        Try
            Comando_ingreso.ExecuteScalar()
        Finally
            ConexionBD.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Asks the customs emission service for the document type in the "doc" cell of the current row
    ''' of Dataprueba. If it succeeds, the returned bytes are saved and opened.
    ''' </summary>
    Private Sub Recuperadocto_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Dim tipoDoc As String

        ' Y is the current row index. With no current cell it is -1, and the click does nothing.
        Dim i As Point = Dataprueba.CurrentCellAddress
        Dim nroFila = i.Y
        If nroFila < 0 Then Exit Sub
        tipoDoc = Dataprueba.Item("doc", nroFila).Value

        Dim _solDoc As New WSEmisionDoctosADU.emisionDocumento
        Dim _solRes As New WSEmisionDoctosADU.emisionDocumentoResponse1
        Dim _solPro As New WSEmisionDoctosADU.EmisionClient
        Dim _solAd As New WSEmisionDoctosADU.emisionDocumentoRequest
        ' Requests a token for the stored user credentials. The request below then carries mtoken
        ' as its token.
        funciones.obtenerToken(musuario, rutusuario, digusuario, passsve)
        _solDoc.codigoAduaneroDoc = tipoDoc
        ' Asks for emission type "E" of version 1 of the selected document code.
        _solDoc.tipoEmision = "E"
        _solDoc.versionDoc = 1

        With _solAd
            .emisionDocumento = _solDoc
            .token = mtoken
        End With

        Try
            _solRes = _solPro.emisionDocumento(_solAd)

            ' Only a response code of "0" is treated as success. Any other code shows the
            ' service's own message instead.
            If _solRes.respuesta.resCodigo = "0" Then

                Dim carpeta As String = "C:\Renvalio"

                ' Always writes to the same file under C:\Renvalio, so each retrieval replaces the
                ' previous document. File.Open fails if that folder does not exist.
                Dim binaryReader As BinaryWriter = New BinaryWriter(File.Open(carpeta + "\" + "documento" + ".pdf", FileMode.Create))
                binaryReader.Write(_solRes.emisionDocumentoResponse.[return])
                binaryReader.Close()
                binaryReader = Nothing

                ' Starting the .pdf path directly lets the system open it with whatever program is
                ' associated with PDF files.
                Dim newProcess As New Process()
                newProcess.StartInfo.FileName = carpeta + "\" + "documento" + ".pdf"
                newProcess.StartInfo.Arguments = ""
                newProcess.Start()

            Else
                MsgBox((_solRes.respuesta.resMensaje))

            End If
        Catch ex As Exception
            ' Any failure in the call, the file write or the process start ends up in this message
            ' box instead of propagating.
            MsgBox("Error de Aplicación : " & ex.Message, MsgBoxStyle.Information, "Zona Franca")
        End Try
    End Sub
End Class
End Namespace
