' Loads the "Inventario" sheet of an Excel .xls workbook into a grid, then saves each grid row to
' SQL Server as a product code with its descriptors. The load button picks the file, and
' CargarDatosArchivoXLS fills the shared dsfile DataSet through the Jet OLE DB provider and binds
' its first table to dgvDatos with fourteen named columns. The save button runs
' GrabaRegistrosInventarioXLS, which reads values back from those grid cells, so a load must come
' first. All writes of one save share a single transaction.
Imports System.Data.OleDb
Imports System.Data.SqlClient
Namespace Renvalio
Public Class frmProductos

    ''' <summary>
    ''' Holds the last loaded sheet; the save loop takes its row count from Tables(0) while reading
    ''' the values from dgvDatos.
    ''' </summary>
    Dim dsfile As New DataSet

    Private Sub Btocarga_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btocarga.Click
        ' The dialog opens on the path already in the textbox, and any exception is shown only as
        ' its message.
        Dim FF As New OpenFileDialog
        Try
            With FF
                .Title = "Seleccionar Archivo"
                .Filter = "Ficheros de texto (*.xls)|*.xls|Todos los ficheros (*.*)|*.*"
                .FileName = txtPathArchivo.Text
                If .ShowDialog = Windows.Forms.DialogResult.OK Then
                    txtPathArchivo.Text = .FileName
                    If CargarDatosArchivoXLS(txtPathArchivo.Text, "Inventario") Then

                    Else
                        ' Clearing the path on failure keeps the textbox from naming a file whose
                        ' data did not load.
                        txtPathArchivo.Text = ""
                        MsgBox("La carga del archivo no se realizo correctamente, verifique...", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly)
                    End If
                End If
            End With
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Public Function CargarDatosArchivoXLS(ByVal SLibro As String, ByVal sHoja As String) As Boolean
        ' Stays False when the file is missing or any step throws, and becomes True only after the
        ' fill and grid binding both finish.
        CargarDatosArchivoXLS = False
        ' HDR=YES makes the first sheet row the column names, so those header texts must equal the
        ' DataPropertyName values set below.
        Dim str As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & SLibro & ";Extended Properties=""Excel 8.0;HDR=YES"""
        Try
            Dim Cn As New OleDbConnection(str)
            ' Checking first gives a clear missing-path message instead of a provider error from
            ' the query.
            If Not System.IO.File.Exists(SLibro) Then
                MsgBox("No se encontró el Libro: " & SLibro, MsgBoxStyle.Critical, "Ruta inválida")
                Exit Function
            End If
            ' The sheet name gets "$" appended, so "Inventario" becomes [Inventario$], the Jet
            ' form for a whole worksheet; the adapter opens its own connection from str.
            Dim Da As New OleDbDataAdapter("Select * From [" & sHoja & "$]", str)
            ' Reset drops the previous file's tables, so Tables(0) holds only this sheet; without
            ' it a second load would fill into the old table.
            dsfile.Reset()
            Da.Fill(dsfile)
            With Me.dgvDatos
                .DataSource = dsfile.Tables(0)
                ' With the columns cleared and generation off, only the fourteen columns added
                ' below are shown, whatever other headers the sheet has.
                .Columns.Clear()
                .AutoGenerateColumns = False
                .AutoSizeRowsMode = DataGridViewAutoSizeRowsMode.AllCells
                ' The first argument is the column Name that GrabaRegistrosInventarioXLS uses in
                ' Cells("..."), so renaming one here breaks the save.
                dgvDatos.Columns.Add("codigo", "Código")
                dgvDatos.Columns.Add("codara", "Arancel")
                dgvDatos.Columns.Add("umed", "Umed")
                dgvDatos.Columns.Add("uporset", "Uporset")
                dgvDatos.Columns.Add("descrip", "Descripción")
                dgvDatos.Columns.Add("modelo", "Modelo.")
                dgvDatos.Columns.Add("codigo_marca", "Cod_Marca")
                dgvDatos.Columns.Add("precio", "Precio")
                dgvDatos.Columns.Add("categoria", "Categoria")
                dgvDatos.Columns.Add("subcategoria", "Sub-Categoria")
                dgvDatos.Columns.Add("tipo", "Tipo")
                dgvDatos.Columns.Add("cod_prod_proveedor", "Cod. Prod. Proveedor")
                dgvDatos.Columns.Add("cod_proveedor", "Código Proveedor")
                dgvDatos.Columns.Add("informacion_adicional", "Información Adicional.")
                ' Indexes follow the Add order above, linking each grid column to the sheet header
                ' of the same text.
                dgvDatos.Columns(0).DataPropertyName = "codigo"
                dgvDatos.Columns(1).DataPropertyName = "codara"
                dgvDatos.Columns(2).DataPropertyName = "umed"
                dgvDatos.Columns(3).DataPropertyName = "uporset"
                dgvDatos.Columns(4).DataPropertyName = "descrip"
                dgvDatos.Columns(5).DataPropertyName = "modelo"
                dgvDatos.Columns(6).DataPropertyName = "codigo_marca"
                dgvDatos.Columns(7).DataPropertyName = "precio"
                dgvDatos.Columns(8).DataPropertyName = "categoria"
                dgvDatos.Columns(9).DataPropertyName = "subcategoria"
                dgvDatos.Columns(10).DataPropertyName = "tipo"
                dgvDatos.Columns(11).DataPropertyName = "cod_prod_proveedor"
                dgvDatos.Columns(12).DataPropertyName = "cod_proveedor"
                dgvDatos.Columns(13).DataPropertyName = "informacion_adicional"
                ' Widths are in pixels and use the same index order.
                dgvDatos.Columns.Item(0).Width = 100
                dgvDatos.Columns.Item(1).Width = 100
                dgvDatos.Columns.Item(2).Width = 50
                dgvDatos.Columns.Item(3).Width = 50
                dgvDatos.Columns.Item(4).Width = 150
                dgvDatos.Columns.Item(5).Width = 80
                dgvDatos.Columns.Item(6).Width = 50
                dgvDatos.Columns.Item(7).Width = 80
                dgvDatos.Columns.Item(8).Width = 50
                dgvDatos.Columns.Item(9).Width = 50
                dgvDatos.Columns.Item(10).Width = 100
                dgvDatos.Columns.Item(11).Width = 80
                dgvDatos.Columns.Item(12).Width = 50
                dgvDatos.Columns.Item(13).Width = 100
                .DataSource = Nothing : .DataSource = dsfile.Tables(0) ' Mono binds a column to its DataPropertyName only when the source is set
            End With
            CargarDatosArchivoXLS = True
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Function

    Private Sub Btoingreso_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btoingreso.Click
        ' Only success is reported here; a failed save shows its own message inside the function.
        If GrabaRegistrosInventarioXLS() Then
            MsgBox("La carga del de códigos se realizó correctamente", MsgBoxStyle.Information)
        End If
    End Sub

    ''' <summary>
    ''' Returns True only after every row and all its descriptors are written and committed.
    ''' </summary>
    Public Function GrabaRegistrosInventarioXLS() As Boolean
        Dim item As Integer
        Dim arr_f1(), arr_f2() As String
        GrabaRegistrosInventarioXLS = False

        Dim cn As SqlClient.SqlConnection = getConnection()
        ' BeginTransaction needs an open connection, so getConnection must hand back one already
        ' opened.
        Dim mitransaccion As SqlClient.SqlTransaction = cn.BeginTransaction()
        Dim c As Integer = 0
        item = 1
        arr_f1 = {}
        arr_f2 = {}

        Try
            ' Row c of the table is read through grid row c, which holds only while the grid shows
            ' rows in their loaded order; using the table count also stops before any blank
            ' new-row line the grid adds.
            For c = 0 To dsfile.Tables(0).Rows.Count - 1 Step 1
                Dim cmd As New SqlClient.SqlCommand("grabacod", cn, mitransaccion)
                cmd.CommandType = CommandType.StoredProcedure
                ' The code is uppercased here and again for @mcod and descriptor 23 so all records
                ' carry the same text; an empty Excel cell arrives as DBNull and becomes "".
                cmd.Parameters.AddWithValue("@xCodigo", dgvDatos.Rows(c).Cells("codigo").Value.ToString.ToUpper)
                cmd.Parameters.AddWithValue("@xDescrip", dgvDatos.Rows(c).Cells("descrip").Value.ToString.Trim)
                cmd.Parameters.AddWithValue("@xCodfam", dgvDatos.Rows(c).Cells("subcategoria").Value)
                cmd.Parameters.AddWithValue("@xFechaing", Date.Now)
                cmd.Parameters.AddWithValue("@xStockmin", 0)
                cmd.Parameters.AddWithValue("@xUmed", dgvDatos.Rows(c).Cells("umed").Value)
                cmd.Parameters.AddWithValue("@xUporset", dgvDatos.Rows(c).Cells("uporset").Value)
                cmd.Parameters.AddWithValue("@xCodprov", dgvDatos.Rows(c).Cells("cod_proveedor").Value)
                ' Str puts a leading space before positive numbers, which Trim removes: a codara
                ' of 84713000 gives " 84713000", then "84713000".
                cmd.Parameters.AddWithValue("@xcodara", Trim(Str(dgvDatos.Rows(c).Cells("codara").Value)))
                cmd.Parameters.AddWithValue("@xsupra", Trim(Str(dgvDatos.Rows(c).Cells("categoria").Value)))
                cmd.Parameters.AddWithValue("@xnpart", "")
                cmd.Parameters.AddWithValue("@xcodproveedor", dgvDatos.Rows(c).Cells("cod_prod_proveedor").Value)
                cmd.Parameters.AddWithValue("@xmodifica", 0)
                cmd.Parameters.AddWithValue("@xori", 1)
                cmd.Parameters.AddWithValue("@precio", dgvDatos.Rows(c).Cells("precio").Value)
                cmd.Parameters.AddWithValue("@marca", dgvDatos.Rows(c).Cells("codigo_marca").Value)
                cmd.Parameters.AddWithValue("@modelo", dgvDatos.Rows(c).Cells("modelo").Value)
                cmd.Parameters.AddWithValue("@rdescrip", dgvDatos.Rows(c).Cells("informacion_adicional").Value)
                cmd.Parameters.AddWithValue("@rcaracteristica", "")
                cmd.Parameters.AddWithValue("@respecificaciones", "")
                ' The scalar result is not used; the call only runs the procedure.
                cmd.ExecuteScalar()
                Dim ds As New System.Data.DataSet
                Dim da As SqlClient.SqlDataAdapter
                ' Runs inside the same transaction and returns the descriptor rows for this row's
                ' tariff code with tipo "M"; each returned "codigo" chooses which grid value
                ' becomes @valor.
                Dim cmd2 As New SqlClient.SqlCommand("SpDescriptores", cn, mitransaccion)
                cmd2.Parameters.Add("@arancel", SqlDbType.VarChar, 8)
                cmd2.Parameters("@arancel").Value = dgvDatos.Rows(c).Cells("codara").Value
                cmd2.Parameters.Add("@tipo", SqlDbType.Char, 1)
                cmd2.Parameters("@tipo").Value = "M"
                cmd2.CommandType = CommandType.StoredProcedure
                da = New SqlClient.SqlDataAdapter(cmd2)
                da.Fill(ds, "tdescriptores")
                Dim drw As DataRow
                For Each drw In ds.Tables("tdescriptores").Rows
                    'Inserta los respectivos Descriptores por cada Código
                    Dim cmd1 As New SqlClient.SqlCommand("agrecurdes", cn, mitransaccion)
                    cmd1.CommandType = CommandType.StoredProcedure
                    cmd1.Parameters.AddWithValue("@mcod", dgvDatos.Rows(c).Cells("codigo").Value.ToString.ToUpper)
                    cmd1.Parameters.AddWithValue("@descriptor ", drw("codigo"))
                    cmd1.Parameters.AddWithValue("@maran", Trim(Str(dgvDatos.Rows(c).Cells("codara").Value)))
                    cmd1.Parameters.AddWithValue("@npart", "")
                    ' Descriptor codes 1, 2, 3 and 23 take descrip, modelo, tipo and codigo from
                    ' the grid, 24 takes informacion_adicional, and 4 takes a brand name; other
                    ' codes add no @valor.
                    Select Case drw("codigo")
                        Case 1
                            cmd1.Parameters.AddWithValue("@valor", dgvDatos.Rows(c).Cells("descrip").Value.ToString.ToUpper)
                        Case 2
                            cmd1.Parameters.AddWithValue("@valor", dgvDatos.Rows(c).Cells("modelo").Value)
                        Case 3
                            cmd1.Parameters.AddWithValue("@valor", dgvDatos.Rows(c).Cells("tipo").Value.ToString.ToUpper)
                        Case 4
                            ' The brand name comes from marcas on a second connection outside the
                            ' transaction, and @valor is added only when a matching row is read.
                            Dim cn2 As SqlClient.SqlConnection = getConnection()
                            Sql = " Select descrip From marcas where codigo= @codigo"
                            Dim cmd3 As New SqlClient.SqlCommand(Sql, cn2)
                            cmd3.Parameters.AddWithValue("@codigo", dgvDatos.Rows(c).Cells("codigo_marca").Value)
                            Dim dr2 As SqlClient.SqlDataReader = cmd3.ExecuteReader()
                            If dr2.Read Then
                                Dim valor$ = dr2.Item("descrip").ToString.Trim
                                cmd1.Parameters.AddWithValue("@valor", valor)
                            End If
                            cn2.Close()
                            dr2.Close()
                        Case 23
                            cmd1.Parameters.AddWithValue("@valor", dgvDatos.Rows(c).Cells("codigo").Value.ToString.ToUpper)
                        Case 24
                            cmd1.Parameters.AddWithValue("@valor", dgvDatos.Rows(c).Cells("informacion_adicional").Value)
                    End Select
                    cmd1.ExecuteScalar()
                Next
            Next
            ' Committing only after the outer loop ends makes the whole sheet one unit: any
            ' exception on any row rolls back every row already written.
            mitransaccion.Commit()
            GrabaRegistrosInventarioXLS = True
        Catch ex As Exception
            ' Also catches failures such as a grid cell whose Value is Nothing, since ToString on
            ' it throws.
            If Not mitransaccion Is Nothing Then
                mitransaccion.Rollback()
                MsgBox("Ocurrio un Problema al cargar Archivo, favor revizar... ")
            End If
        Finally
            ' Runs after either commit or rollback, so the connection is closed on both paths.
            If Not cn Is Nothing Then
                If cn.State = ConnectionState.Open Then
                    cn.Close()
                End If
            End If
        End Try
    End Function

End Class
End Namespace
