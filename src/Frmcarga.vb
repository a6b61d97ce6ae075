' Reads the sheet named Hoja1 of a chosen .xls or .xlsx workbook through OLE DB into one of two
' grids, then sends the inventory grid's rows to ingreso_zeta_saldos on SQL Server, one
' stored-procedure call per row. The btnSaveFile picker fills dgvdatos through CargarDatosArchivo
' and the shared dsfile, and the Button1 picker fills Dginventario through CargarDatosArchivo1.
' Both pickers open on the path in txtPathArchivo and write the chosen path back to it. The two
' upload handlers read Dginventario cells by the column Names that CargarDatosArchivo1 creates, so
' that grid must be loaded first and those Names must stay in step.
Imports System.Data.OleDb
Namespace Renvalio
Public Class frmcarga
    ''' <summary>
    ''' Kept at form level and emptied before each load through CargarDatosArchivo, so the grid
    ''' always binds to Tables(0), which holds the last book's rows alone.
    ''' </summary>
    Dim dsfile As New DataSet

    ''' <summary>
    ''' Lets the user pick a workbook and loads its Hoja1 sheet into dgvdatos, with the dialog
    ''' opening on whatever path txtPathArchivo already shows. After a failed load the path box is
    ''' emptied, so the next pick does not start from a stale path. Cancelling the dialog changes
    ''' nothing.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSaveFile.Click
        Dim dlgOpen As New OpenFileDialog
        Try
            With dlgOpen
                .Title = "Seleccionar Archivo"
                .Filter = "Planillas (*.xls,*.xlsx)|*.xls;*.xlsx|Todos los Archivos (*.*)|*.*"
                .FileName = txtPathArchivo.Text

                If .ShowDialog = Windows.Forms.DialogResult.OK Then
                    txtPathArchivo.Text = .FileName

                    ' False comes back both from a caught error and from a missing file. When the
                    ' file is missing the user sees two messages: the route message from
                    ' CargarDatosArchivo and then this one.
                    If Me.CargarDatosArchivo(txtPathArchivo.Text, "Hoja1") Then
                        btnSaveFile.Enabled = True
                    Else
                        txtPathArchivo.Text = ""
                        MsgBox("La carga del archivo no se realizo correctamente, verifique...", MsgBoxStyle.Exclamation)
                    End If
                End If
            End With
        Catch ex As Exception
            ' Only errors raised outside the load end up here, because CargarDatosArchivo catches
            ' its own.
            MsgBox(ex.Message)
        End Try
    End Sub

''' <summary>
''' Fills dsfile from sheet sHoja of workbook SLibro and binds it to dgvdatos with twelve fixed
''' columns. Returns True only when both the fill and the grid setup finish. Errors are shown here
''' and turned into False, so callers only need to test the result.
''' </summary>
Public Function CargarDatosArchivo(ByVal SLibro As String, ByVal sHoja As String) As Boolean
        Dim bRetorno As Boolean = False

        ' Jet 4.0 with Excel 8.0 reads .xls workbooks, ACE 12.0 with Excel 12.0 Xml the .xlsx ones
        ' that the dialog also offers. HDR=YES takes the first row as field names, and the
        ' DataPropertyName bindings below depend on that.
        Dim bXlsx As Boolean = SLibro.EndsWith(".xlsx", StringComparison.OrdinalIgnoreCase)
        ' For C:\x\a.xlsx the string becomes Provider=Microsoft.ACE.OLEDB.12.0;Data
        ' Source=C:\x\a.xlsx;Extended Properties="Excel 12.0 Xml;HDR=YES". Any other extension,
        ' including .xls and the files picked under the all-files filter, takes the Jet branch.
        Dim sCadena As String = "Provider=" & If(bXlsx, "Microsoft.ACE.OLEDB.12.0", "Microsoft.Jet.OLEDB.4.0") & ";" & _
                                "Data Source=" & SLibro & ";" & _
                                "Extended Properties=""" & If(bXlsx, "Excel 12.0 Xml", "Excel 8.0") & ";HDR=YES"""

        Try
            ' This connection is never opened; the adapter below builds and manages its own
            ' connection from the same string.
            Dim cnnNueva As New OleDbConnection(sCadena)

            If Not System.IO.File.Exists(SLibro) Then
                MsgBox("No se encontró el Libro: " & SLibro, MsgBoxStyle.Critical, "Ruta inválida")
                ' Exit Function leaves the function's own return value at its default, False,
                ' without using bRetorno, so the caller treats a missing file as a failed load.
                Exit Function
            End If

            ' The sheet name is wrapped as [name$], the form Excel providers use to address a
            ' whole worksheet, so Hoja1 gives Select * From [Hoja1$]. If the workbook has no sheet
            ' with that name, Fill throws and control passes to the Catch.
            Dim daNueva As New OleDbDataAdapter("Select * From [" & sHoja & "$]", sCadena)
            dsfile.Reset()
            ' Fill opens the adapter's connection and closes it again, so no connection stays open
            ' after the load.
            daNueva.Fill(dsfile)


            With dgvdatos
                .DataSource = dsfile.Tables(0)
                .Columns.Clear()
                .AutoGenerateColumns = False
                .AutoSizeRowsMode = DataGridViewAutoSizeRowsMode.AllCells

                ' Columns.Add takes the column Name first and the header text second. The Name is
                ' the key for cell lookups by name, while the DataPropertyName values below tie
                ' each column to a workbook header.
                dgvdatos.Columns.Add("Item", "Item")
                dgvdatos.Columns.Add("Codigo", "Codigo")
                dgvdatos.Columns.Add("Cantidad", "Cantidad")
                dgvdatos.Columns.Add("Unidad", "Unidad")
                dgvdatos.Columns.Add("UnSet", "UnSet")
                dgvdatos.Columns.Add("Nombre", "Nombre")
                dgvdatos.Columns.Add("Marca", "Marca")
                dgvdatos.Columns.Add("Modelo", "Modelo")
                dgvdatos.Columns.Add("Tipo", "Tipo")
                dgvdatos.Columns.Add("info adicional", "info adicional")
                dgvdatos.Columns.Add("partidaid", "partidaid")
                dgvdatos.Columns.Add("total", "total")

                ' Each index here refers to the matching Add above, so the two lists must keep the
                ' same order. A DataPropertyName that matches no field in the sheet leaves that
                ' column unbound and empty.
                dgvdatos.Columns(0).DataPropertyName = "Item"
                dgvdatos.Columns(1).DataPropertyName = "Codigo"
                dgvdatos.Columns(2).DataPropertyName = "Cantidad"
                dgvdatos.Columns(3).DataPropertyName = "Unidad"
                dgvdatos.Columns(4).DataPropertyName = "UnSet"
                dgvdatos.Columns(5).DataPropertyName = "Nombre"
                dgvdatos.Columns(6).DataPropertyName = "Marca"
                dgvdatos.Columns(7).DataPropertyName = "Modelo"
                dgvdatos.Columns(8).DataPropertyName = "Tipo"
                dgvdatos.Columns(9).DataPropertyName = "info adicional"
                dgvdatos.Columns(10).DataPropertyName = "partidaid"
                dgvdatos.Columns(11).DataPropertyName = "Total"

                dgvdatos.Columns(0).Width = 30
                dgvdatos.Columns(1).Width = 100
                dgvdatos.Columns(2).Width = 60
                dgvdatos.Columns(2).DefaultCellStyle.Alignment = DataGridViewContentAlignment.TopRight
                dgvdatos.Columns(3).Width = 30
                dgvdatos.Columns(4).Width = 30
                dgvdatos.Columns(5).Width = 100
                dgvdatos.Columns(6).Width = 100
                dgvdatos.Columns(7).Width = 100
                dgvdatos.Columns(8).Width = 100
                dgvdatos.Columns(9).Width = 100
                dgvdatos.Columns(10).Width = 80
                dgvdatos.Columns(11).Width = 100
                dgvdatos.Columns(11).DefaultCellStyle.Alignment = DataGridViewContentAlignment.TopRight
                ' Totals show with grouping and two decimals, so 1234567.5 appears as 1,234,567.50
                ' under comma grouping; the separators follow the current culture, and text values
                ' are shown as they are.
                dgvdatos.Columns(11).DefaultCellStyle.Format = "###,###,##0.00"
                .DataSource = Nothing : .DataSource = dsfile.Tables(0) ' Mono binds a column to its DataPropertyName only when the source is set

            End With

            ' Reached only when the fill and every grid step above finished without an exception.
            bRetorno = True
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
        Return bRetorno
End Function


    Private Sub frmcarga_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    ''' <summary>
    ''' Same picker flow as the btnSaveFile handler, but it loads into Dginventario through
    ''' CargarDatosArchivo1. A successful load still enables btnSaveFile.
    ''' </summary>
    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim dlgOpen As New OpenFileDialog
        Try
            With dlgOpen
                .Title = "Seleccionar Archivo"
                .Filter = "Planillas (*.xls,*.xlsx)|*.xls;*.xlsx|Todos los Archivos (*.*)|*.*"
                .FileName = txtPathArchivo.Text

                If .ShowDialog = Windows.Forms.DialogResult.OK Then
                    txtPathArchivo.Text = .FileName

                    If Me.CargarDatosArchivo1(txtPathArchivo.Text, "Hoja1") Then
                        btnSaveFile.Enabled = True
                    Else
                        txtPathArchivo.Text = ""
                        MsgBox("La carga del archivo no se realizo correctamente, verifique...", MsgBoxStyle.Exclamation)
                    End If
                End If
            End With
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

''' <summary>
''' Reads sheet sHoja into a new DataSet on each call, so no earlier rows carry over, and binds it
''' to Dginventario with seventeen fixed columns. The column Names set here are the keys the two
''' upload handlers pass to row.Cells, so renaming one breaks those lookups. Returns False on a
''' missing file or on any caught error.
''' </summary>
Public Function CargarDatosArchivo1(ByVal SLibro As String, ByVal sHoja As String) As Boolean

        Dim dsNuevo As New DataSet
        Dim bRetorno As Boolean = False

        Dim bXlsx As Boolean = SLibro.EndsWith(".xlsx", StringComparison.OrdinalIgnoreCase)
        Dim sCadena As String = "Provider=" & If(bXlsx, "Microsoft.ACE.OLEDB.12.0", "Microsoft.Jet.OLEDB.4.0") & ";" & _
                                "Data Source=" & SLibro & ";" & _
                                "Extended Properties=""" & If(bXlsx, "Excel 12.0 Xml", "Excel 8.0") & ";HDR=YES"""

        Try
            Dim cnnNueva As New OleDbConnection(sCadena)

            If Not System.IO.File.Exists(SLibro) Then
                MsgBox("No se encontró el Libro: " & SLibro, MsgBoxStyle.Critical, "Ruta inválida")
                Exit Function
            End If

            Dim daNueva As New OleDbDataAdapter("Select * From [" & sHoja & "$]", sCadena)
            daNueva.Fill(dsNuevo)


            With Dginventario
                .DataSource = dsNuevo.Tables(0)
                .Columns.Clear()
                .AutoGenerateColumns = False
                .AutoSizeRowsMode = DataGridViewAutoSizeRowsMode.AllCells

                ' Creamos las cabeceras que queremos mostrar
                Dginventario.Columns.Add("Item", "Item")
                Dginventario.Columns.Add("nrovis", "nrovis")
                Dginventario.Columns.Add("tipo", "tipo")
                Dginventario.Columns.Add("anio", "anio")
                Dginventario.Columns.Add("Item_codigo", "Item_codigo")
                Dginventario.Columns.Add("bodega", "bodega")
                Dginventario.Columns.Add("des", "des")
                Dginventario.Columns.Add("Codigo", "Codigo")
                Dginventario.Columns.Add("arancel_codigo", "arancel_Codigo")
                Dginventario.Columns.Add("fecha_visacion", "fecha_visacion")
                Dginventario.Columns.Add("pais_proc_codigo", "pais_proc_codigo")
                Dginventario.Columns.Add("moneda_codigo", "moneda_codigo")
                ' The Name here is unmedida_sigla, while the header text and the bound field are
                ' umedida_sigla. The upload handlers look up the cell under unmedida_sigla.
                Dginventario.Columns.Add("unmedida_sigla", "umedida_sigla")
                Dginventario.Columns.Add("Item_Cantidad", "Item_Cantidad")
                Dginventario.Columns.Add("stock_disponible", "Stock_disponible")
                Dginventario.Columns.Add("valor_cif_unit", "valor_cif_unit")
                Dginventario.Columns.Add("valot_ing_unit", "valot_ing_unit")

                ' Ya podemos añadir ahora en el orden que gustemos las columnas a
                ' partir de las cabeceras del Excel
                dginventario.Columns(0).DataPropertyName = "Item"
                dginventario.Columns(1).DataPropertyName = "nrovis"
                dginventario.Columns(2).DataPropertyName = "tipo"
                dginventario.Columns(3).DataPropertyName = "anio"
                dginventario.Columns(4).DataPropertyName = "item_codigo"
                dginventario.Columns(5).DataPropertyName = "bodega"
                dginventario.Columns(6).DataPropertyName = "des"
                dginventario.Columns(7).DataPropertyName = "codigo"
                dginventario.Columns(8).DataPropertyName = "arancel_codigo"
                dginventario.Columns(9).DataPropertyName = "fecha_visacion"
                dginventario.Columns(10).DataPropertyName = "pais_proc_codigo"
                dginventario.Columns(11).DataPropertyName = "moneda_codigo"
                dginventario.Columns(12).DataPropertyName = "umedida_sigla"
                dginventario.Columns(13).DataPropertyName = "Item_Cantidad"
                dginventario.Columns(14).DataPropertyName = "stock_disponible"
                dginventario.Columns(15).DataPropertyName = "valor_cif_unit"
                dginventario.Columns(16).DataPropertyName = "valot_ing_unit"

                dginventario.Columns(0).Width = 30
                dginventario.Columns(1).Width = 100
                dginventario.Columns(2).Width = 60
                dginventario.Columns(3).Width = 30
                dginventario.Columns(4).Width = 30
                dginventario.Columns(5).Width = 30
                dginventario.Columns(6).Width = 100
                dginventario.Columns(7).Width = 100
                dginventario.Columns(8).Width = 100
                dginventario.Columns(9).Width = 100
                dginventario.Columns(10).Width = 80
                dginventario.Columns(11).Width = 100
                dginventario.Columns(12).Width = 100
                dginventario.Columns(13).Width = 100
                dginventario.Columns(14).Width = 100
                dginventario.Columns(15).Width = 100
                dginventario.Columns(16).Width = 100

                ' Only the last column gets the grouped two-decimal format; the other quantity and
                ' value columns show values as the sheet gives them.
                dginventario.Columns(16).DefaultCellStyle.Format = "###,###,##0.00"
                .DataSource = Nothing : .DataSource = dsNuevo.Tables(0) ' Mono binds a column to its DataPropertyName only when the source is set

            End With
            bRetorno = True
            ' Close on a connection that was never opened has no effect; Fill has already opened
            ' and closed the adapter's own connection.
            cnnNueva.Close()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try

        Return bRetorno
End Function

    ''' <summary>
    ''' Sends each Dginventario row to ingreso_zeta_saldos as its own call, with AddWithValue
    ''' letting each value's .NET type choose the parameter type, so CDbl values become float. The
    ''' first row that fails to convert or execute stops the loop, and this method does not undo the
    ''' calls already made for earlier rows. The success message appears only after every row has
    ''' gone through.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btocarga.Click
        Try
            Dim jj As Integer = 0

            Dim cn As SqlClient.SqlConnection = getConnection()
            Dim cantidad As Double

            Dim cmd As SqlClient.SqlCommand


            For Each row As Object In Dginventario.Rows
                cantidad = 0.00
                ' A new command for each row keeps each row's parameters apart. Reusing one
                ' command without clearing it would add a second parameter with the same name.
                cmd = New SqlClient.SqlCommand("ingreso_zeta_saldos", cn)
                cmd.CommandType = CommandType.StoredProcedure

                Dim p As SqlClient.SqlParameter
                ' The visa number fills both @xNroint and @xNrovis, and the visa date fills both
                ' date parameters, so each row's internal and visa values always match.
                p = cmd.Parameters.AddWithValue("@xNroint", CDbl(row.Cells("nrovis").Value))
                p = cmd.Parameters.AddWithValue("@xNrovis", CDbl(row.Cells("nrovis").Value))
                ' The date cell goes in as read, with no conversion, so its parameter type comes
                ' from whatever the workbook read produced.
                p = cmd.Parameters.AddWithValue("@xFecha", row.Cells("fecha_visacion").Value)
                p = cmd.Parameters.AddWithValue("@xFechavis", row.Cells("fecha_visacion").Value)
                p = cmd.Parameters.AddWithValue("@xTipdoc", CDbl(row.Cells("tipo").Value))
                p = cmd.Parameters.AddWithValue("@xAno", CDbl(row.Cells("anio").Value))
                p = cmd.Parameters.AddWithValue("@xItem", CDbl(row.Cells("item").Value))
                ' CDbl on a blank cell (DBNull) throws InvalidCastException, so any blank numeric
                ' cell stops the whole loop at that row.
                p = cmd.Parameters.AddWithValue("@xSaldoini", CDbl(row.Cells("item_cantidad").Value))

                p = cmd.Parameters.AddWithValue("@xSaldodoc", CDbl(row.Cells("stock_disponible").Value))
                p = cmd.Parameters.AddWithValue("@xSaldofis", CDbl(row.Cells("stock_disponible").Value))
                p = cmd.Parameters.AddWithValue("@xCifuni", CDbl(row.Cells("valor_cif_unit").Value))
                p = cmd.Parameters.AddWithValue("@xCosto", CDbl(row.Cells("valor_cif_unit").Value))
                p = cmd.Parameters.AddWithValue("@xCifpesos", CDbl(row.Cells("valot_ing_unit").Value))

                ' Peso cost and UnSet are not read from the sheet; they are always sent as 0.
                p = cmd.Parameters.AddWithValue("@xCostopes", 0)
                p = cmd.Parameters.AddWithValue("@xuset", 0)
                ' Trim on an Object cell converts it to text first, so a numeric code such as 123
                ' is sent as "123".
                p = cmd.Parameters.AddWithValue("@xCodigo", Trim(row.Cells("codigo").Value))
                p = cmd.Parameters.AddWithValue("@xUmed", Trim(row.Cells("unmedida_sigla").Value))
                p = cmd.Parameters.AddWithValue("@xDescrip", Trim(row.Cells("des").Value))
                p = cmd.Parameters.AddWithValue("@xBodega", CDbl(row.Cells("bodega").Value))
                ' Str puts a leading space before non-negative numbers; Trim removes it.
                p = cmd.Parameters.AddWithValue("@xCodara", Trim(Str(row.Cells("arancel_codigo").Value)))
                p = cmd.Parameters.AddWithValue("@xdolar", variables.mdolar)
                p = cmd.Parameters.AddWithValue("@xzeta", Trim(CStr(row.Cells("Item_codigo").Value)))

                p = cmd.Parameters.AddWithValue("@xmoneda", CDbl(row.Cells("moneda_codigo").Value))
                p = cmd.Parameters.AddWithValue("@precio", CDbl(row.Cells("valor_cif_unit").Value))
                ' Country of origin is the only cell checked for DBNull, so a blank country
                ' becomes 0 instead of stopping the loop.
                If IsDBNull(row.Cells("pais_proc_codigo").Value) = True Then
                    p = cmd.Parameters.AddWithValue("@paisproc", 0)
                Else
                    p = cmd.Parameters.AddWithValue("@paisproc", CDbl(row.Cells("pais_proc_codigo").Value))

                End If
                p = cmd.Parameters.AddWithValue("@prove", 0)
                p = cmd.Parameters.AddWithValue("@doc", 1)

                ' ExecuteScalar's result is discarded; the call is made only for its effect.
                cmd.ExecuteScalar()
                cmd.Dispose()
            Next row
            ' Shown once, after the loop, so it means every row was sent.
            MsgBox("Traspaso Ingreso : ", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "Ingreso Traspaso")

        Catch ex As Exception
            ' Any exception lands here, including bad cell conversions, and the user sees its own
            ' message; ingreso_zeta_saldos itself says when a zeta has already been entered.
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "Error")
        End Try
    End Sub



    Private Sub Button2_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim cn As SqlClient.SqlConnection = getConnection()
        Dim cmd As New SqlClient.SqlCommand("ingreso_zeta_saldos", cn)
        For Each row As Object In Dginventario.Rows

            cmd.CommandType = CommandType.StoredProcedure
            ' Clear removes the previous row's parameters, so the Adds below never meet names that
            ' are already present.
            cmd.Parameters.Clear()
            cmd.Parameters.Add("@xNroint", SqlDbType.Int)
            cmd.Parameters.Add("@xNrovis", SqlDbType.Int)
            cmd.Parameters.Add("@xFecha", SqlDbType.DateTime)
            cmd.Parameters.Add("@xFechavis", SqlDbType.DateTime)
            cmd.Parameters.Add("@xTipdoc", SqlDbType.Int)
            cmd.Parameters.Add("@xAno", SqlDbType.Int)
            cmd.Parameters.Add("@xItem", SqlDbType.Int)
            cmd.Parameters.Add("@xSaldoini", SqlDbType.Decimal, 10, 2)
            cmd.Parameters.Add("@xSaldodoc", SqlDbType.Decimal, 10, 2)
            cmd.Parameters.Add("@xSaldofis", SqlDbType.Decimal, 10, 2)
            cmd.Parameters.Add("@xCifuni", SqlDbType.Decimal, 15, 4)
            cmd.Parameters.Add("@xCosto", SqlDbType.Decimal, 15, 2)
            cmd.Parameters.Add("@xCifpesos", SqlDbType.Int)
            cmd.Parameters.Add("@xCostopes", SqlDbType.Int)
            cmd.Parameters.Add("@xCodigo", SqlDbType.Char, 16)
            cmd.Parameters.Add("@xUmed", SqlDbType.Char, 10)
            cmd.Parameters.Add("@xDescrip", SqlDbType.Char, 200)
            cmd.Parameters.Add("@xBodega", SqlDbType.Int)
            cmd.Parameters.Add("@xUset", SqlDbType.Int)
            cmd.Parameters.Add("@xCodara", SqlDbType.Char, 8)
            cmd.Parameters.Add("@xdolar", SqlDbType.Decimal, 10, 2)
            cmd.Parameters.Add("@xzeta", SqlDbType.Char, 17)
            cmd.Parameters.Add("@xmoneda", SqlDbType.Int)
            cmd.Parameters.Add("@prove", SqlDbType.Int)
            cmd.Parameters.Add("@doc", SqlDbType.Int)
            cmd.Parameters.Add("@precio", SqlDbType.Decimal, 18, 2)

            Try
                ' Double values placed in Int parameters are converted when the command runs. A
                ' value out of Int range fails only that row's call, which the Catch below
                ' reports.
                cmd.Parameters("@xNroint").Value = CDbl(row.Cells("nrovis").Value)
                cmd.Parameters("@xNrovis").Value = CDbl(row.Cells("nrovis").Value)
                cmd.Parameters("@xFecha").Value = row.Cells("fecha_visacion").Value
                cmd.Parameters("@xFechavis").Value = row.Cells("fecha_visacion").Value
                ' Tipo goes in without CDbl, so the Int parameter receives the cell's value as
                ' read.
                cmd.Parameters("@xTipdoc").Value = row.Cells("tipo").Value
                cmd.Parameters("@xAno").Value = CDbl(row.Cells("anio").Value)
                cmd.Parameters("@xItem").Value = CDbl(row.Cells("item").Value)
                cmd.Parameters("@xSaldoini").Value = CDbl(row.Cells("item_cantidad").Value)

                cmd.Parameters("@xSaldodoc").Value = CDbl(row.Cells("stock_disponible").Value)
                cmd.Parameters("@xSaldofis").Value = CDbl(row.Cells("stock_disponible").Value)
                cmd.Parameters("@xCifuni").Value = CDbl(row.Cells("valor_cif_unit").Value)
                cmd.Parameters("@xCosto").Value = CDbl(row.Cells("valor_cif_unit").Value)
                cmd.Parameters("@xCostopes").Value = 0
                cmd.Parameters("@xCifpesos").Value = 0
                cmd.Parameters("@xCodigo").Value = row.Cells("codigo").Value
                cmd.Parameters("@xUmed").Value = Trim(row.Cells("unmedida_sigla").Value)
                cmd.Parameters("@xDescrip").Value = Trim(row.Cells("des").Value)
                cmd.Parameters("@xBodega").Value = CDbl(row.Cells("bodega").Value)
                cmd.Parameters("@xUset").Value = 0
                cmd.Parameters("@xCodara").Value = row.Cells("arancel_codigo").Value
                cmd.Parameters("@xdolar").Value = variables.mdolar
                cmd.Parameters("@xzeta").Value = row.Cells("Item_codigo").Value
                cmd.Parameters("@xmoneda").Value = CDbl(row.Cells("moneda_codigo").Value)
                cmd.Parameters("@prove").Value = 0
                cmd.Parameters("@doc").Value = 1
                cmd.Parameters("@precio").Value = CDbl(row.Cells("valor_cif_unit").Value)

                cmd.ExecuteScalar()

            Catch ex As Exception
                ' The row's own error, shown once for each failing row.
                MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "Error")
            End Try
            cmd.Dispose()
        Next
    End Sub
End Class
End Namespace
