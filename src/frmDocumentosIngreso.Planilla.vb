' Handles the data entry and actions for the document whose number is in TextBox1. Empty amount
' boxes are set to 0. Freight, insurance, CIF and xfactor are derived from the selected clause.
' Item rows are loaded from a spreadsheet sheet into DataCarga, and the chosen row is pushed into
' the document. Stored items are edited or adjusted through stored procedures, and the document is
' signed, sent and printed. Handlers share form-level values such as tiposal, mnumint, procesa,
' magrega, xfactor and dsfile, read right after dialogs or helper calls return. After each
' database change, detalle() reloads the detail grid.
#Region "Imports"

Imports System.Drawing.Printing
Imports System.Data.SqlClient
Imports System.ServiceModel
Imports System.ServiceModel.Description
Imports System.IO
Imports System.Xml.XPath
Imports System.Xml.Serialization
Imports System.Net.Mail
Imports System.Security.Cryptography
Imports System.Security.Cryptography.X509Certificates
Imports System.IO.Ports
Imports System.Web.Services.Description
Imports System.ComponentModel

#End Region

Namespace Renvalio
Partial Public Class frmDocumentosIngreso
    Inherits System.Windows.Forms.Form

#Region "Valores por default"

    ''' <summary>
    ''' Comparing a String to Nothing in VB is also true for an empty string, so a blank box becomes
    ''' "0" when focus leaves it, and later arithmetic on the text never sees an empty value.
    ''' </summary>
    Private Sub Txtfobitem_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Txtfobitem.Validating
        If Me.Txtfobitem.Text = Nothing Then
            Me.Txtfobitem.Text = 0
        End If
    End Sub

    Private Sub Txtflete_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Txtflete.Validating
        If Me.Txtflete.Text = Nothing Then
            Me.Txtflete.Text = 0
        End If
    End Sub

    Private Sub txtfob_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtfob.Validating

        If Me.txtfob.Text = Nothing Then
            Me.txtfob.Text = 0
        End If
    End Sub

    Private Sub txtcif_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtcif.Validating
        If Me.txtcif.Text = Nothing Then
            Me.txtcif.Text = 0
        End If
    End Sub

    Private Sub Txtmontooperacion_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Txtmontooperacion.Validating
        If Me.Txtmontooperacion.Text = Nothing Then
            Me.Txtmontooperacion.Text = 0
        End If
    End Sub

#End Region


    ''' <summary>
    ''' mnumint is read only after ShowDialog returns, so whatever value it holds at that moment
    ''' becomes the document number in TextBox1.
    ''' </summary>
    Private Sub BtoBuscar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtoBuscar.Click
        Dim nu As New frmZetasaVisar
        nu.ShowDialog()
        nu.Dispose()
        Me.TextBox1.Text = mnumint
        Me.TextBox1.Focus()
    End Sub

    ''' <summary>
    ''' Same pattern as the search above: codproducto is read after the modal product search closes
    ''' and copied into TxtCodigo.
    ''' </summary>
    Private Sub BtobProd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtobProd.Click
        Dim np As New frmBuscar_productos
        np.ShowDialog()
        np.Dispose()
        Me.TxtCodigo.Text = codproducto
        Me.TxtCodigo.Focus()
    End Sub

    Private Sub Txtseguro_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Txtseguro.Validating
        If Me.Txtseguro.Text = Nothing Then
            Me.Txtseguro.Text = 0
        End If
    End Sub

#Region "Firma de documentos para ser enviados electronicamente"

    ''' <summary>
    ''' Runs five steps in a fixed order, all keyed on TextBox1 and tiposal: build the XML, look up
    ''' both signatures, join the document, then send it. An exception at any step skips the
    ''' remaining ones and only shows a message.
    ''' </summary>
    Private Sub Btofirmar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btofirmar.Click

        Try
            Dim d As New CrearDocumentoXML
            Dim ndoc As New Cl_EnviarVisar
            Dim fd As New FirmarXML
            With d
                .CrearXML(tiposal, Me.TextBox1.Text)
            End With
            With fd
                .Buscar_Firma(Me.TextBox1.Text)
                .Buscar_FirmaAdu(Me.TextBox1.Text)
            End With
            With d
                .unir_documento(tiposal, Me.TextBox1.Text)
            End With
            With ndoc
                .EnviarDocumento(Me.TextBox1.Text, tiposal, 1)
            End With

        Catch ex As Exception
            MsgBox("Error de Aplicación : " & ex.Message, MsgBoxStyle.Information, "Error")
        End Try

    End Sub

    ''' <summary>
    ''' envio is reset to 0 and the form closed only when Enviar_A_Firmar returns normally; on an
    ''' exception the form stays open and envio keeps its value.
    ''' </summary>
    Private Sub btoSolfirmar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btoSolfirmar.Click
        Try
            Dim d As New Cl_EnviarVisar
            With d
                .Enviar_A_Firmar(Me.TextBox1.Text, tiposal, 3)
            End With
            envio = 0
            Me.Close()
        Catch ex As Exception
            MsgBox("Error de Aplicación : " & ex.Message, MsgBoxStyle.Information, "Error")
        End Try


    End Sub

#End Region

#Region "Imprimir Documentos"

    ''' <summary>
    ''' There is no Try here, and the button is disabled only after ImprimirDoc returns, so an
    ''' exception leaves it enabled.
    ''' </summary>
    Private Sub btoimprimir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btoimprimir.Click

        Dim imp As New ClImprimir
        With imp
            .ImprimirDoc(Me.TextBox1.Text, tiposal, mdolar_aduana, 2)
            btoimprimir.Enabled = False
        End With

    End Sub
#End Region

#Region "Calculos de cif"

    ''' <summary>
    ''' Freight is filled in only while the box is checked, and only for clauses C, F and L; any
    ''' other clause leaves Txtflete unchanged. For example, with clause F and FOB 1,000.00 the
    ''' freight becomes 50.00.
    ''' </summary>
    Private Sub Chflete_Validating(ByVal sender As Object, ByVal e As System.EventArgs) Handles Chflete.Validating
        If Chflete.Checked = True Then
            Select Case Me.CboClausula.SelectedValue
                Case "C"
                    ' Clause C takes freight from CIF instead of FOB, e.g. CIF 2,140.00 gives
                    ' 107.00. The text is converted implicitly for the multiplication.
                    Me.Txtflete.Text = Format(Math.Round(Me.txtcif.Text * 0.05, 2), "###,###,##0.00")
                Case "F"
                    Me.Txtflete.Text = Format(Math.Round(Me.txtfob.Text * 0.05, 2), "###,###,##0.00")
                Case "L"
                    Me.Txtflete.Text = Format(Math.Round(Me.txtfob.Text * 0.05, 2), "###,###,##0.00")
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Fires on both checking and unchecking, so toggling the box twice recomputes twice with the
    ''' same result.
    ''' </summary>
    Private Sub Chseguro_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Chseguro.CheckedChanged
        Select Case Me.CboClausula.SelectedValue
            Case "C"
                ' For clause C, FOB is derived backwards from CIF minus freight and written
                ' without the grouped format. For example, CIF 1,070.00 and freight 50.00 give
                ' "1020", and insurance then becomes 20.40.
                Me.txtfob.Text = Math.Round(Me.txtcif.Text - Me.Txtflete.Text, 2)
                Me.Txtseguro.Text = Format(Math.Round(Me.txtfob.Text * 0.02, 2), "###,###,##0.00")

            Case "F"
                Me.Txtseguro.Text = Format(Math.Round(Me.txtfob.Text * 0.02, 2), "###,###,##0.00")
                ' CDbl reads back the grouped text just written, e.g. FOB 2,000, freight 100.00
                ' and insurance 40.00 give CIF 2,140.00. xfactor is then 2,140 / 2,000 = 1.07.
                Me.txtcif.Text = Format(Math.Round(CDbl(Me.txtfob.Text) + CDbl(Me.Txtflete.Text) + CDbl(Me.Txtseguro.Text), 2), "###,###,##0.00")
                xfactor = Math.Round(Me.txtcif.Text / Me.txtfob.Text, 14)


            Case "L"
                Me.Txtseguro.Text = Format(Math.Round(Me.txtfob.Text * 0.02, 2), "###,###,##0.00")
                Me.txtcif.Text = Format(Math.Round(CDbl(Me.txtfob.Text) + CDbl(Me.Txtflete.Text) + CDbl(Me.Txtseguro.Text), 2), "###,###,##0.00")
                ' For clause L the factor divides CIF by the invoice amount instead of FOB, and it
                ' is also kept to 14 decimals, e.g. 1,070.00 / 1,000.00 = 1.07.
                xfactor = Math.Round(Me.txtcif.Text / Me.Txtfactura.Text, 14)
        End Select
    End Sub

    ''' <summary>
    ''' The first step reformats whatever the user typed to two decimals. For clauses C, F and L
    ''' that value is then replaced by the recomputed insurance, so the reformat is the only change
    ''' for any other clause.
    ''' </summary>
    Private Sub Chseguro_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Chseguro.Validating
        If Me.Txtseguro.Text <> "" Then
            Me.Txtseguro.Text = Format(CDbl(Me.Txtseguro.Text), "###,###,##0.00")
        End If
        ' Repeats the clause logic of Chseguro_CheckedChanged, so leaving the check box gives the
        ' same figures as toggling it.
        Select Case Me.CboClausula.SelectedValue
            Case "C"
                Me.txtfob.Text = Math.Round(Me.txtcif.Text - Me.Txtflete.Text, 2)
                Me.Txtseguro.Text = Format(Math.Round(Me.txtfob.Text * 0.02, 2), "###,###,##0.00")

            Case "F"
                Me.Txtseguro.Text = Format(Math.Round(Me.txtfob.Text * 0.02, 2), "###,###,##0.00")
                Me.txtcif.Text = Format(Math.Round(CDbl(Me.txtfob.Text) + CDbl(Me.Txtflete.Text) + CDbl(Me.Txtseguro.Text), 2), "###,###,##0.00")
                xfactor = Math.Round(Me.txtcif.Text / Me.txtfob.Text, 14)
            Case "L"
                Me.Txtseguro.Text = Format(Math.Round(Me.txtfob.Text * 0.02, 2), "###,###,##0.00")
                Me.txtcif.Text = Format(Math.Round(CDbl(Me.txtfob.Text) + CDbl(Me.Txtflete.Text) + CDbl(Me.Txtseguro.Text), 2), "###,###,##0.00")
                xfactor = Math.Round(Me.txtcif.Text / Me.Txtfactura.Text, 14)

        End Select
    End Sub


#End Region

#Region "Carga de Planilla de Excel en Documento"

    ''' <summary>
    ''' Every keystroke is passed to clValida.NumeroDec together with the box and the value 2 before
    ''' it reaches the text.
    ''' </summary>
    Private Sub Txtfactura_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Txtfactura.KeyPress

        clValida.NumeroDec(e, Me.Txtfactura, 2) 'permitimos //2

    End Sub

    ''' <summary>
    ''' Shared by btnSaveFile and Button2. The dialog opens at the current path, and nothing changes
    ''' if it is cancelled. The sheet name "Hoja1" is fixed, so a workbook without that sheet fails
    ''' to load.
    ''' </summary>
    Private Sub btnSaveFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSaveFile.Click, Button2.Click
        ' Seleccionar el archivo de Excel mediante un OpenFileDialog
        Dim fd As New OpenFileDialog
        Try
            With fd
                .Title = "Seleccionar Archivo"
                .Filter = "Planillas (*.xls,*.xlsx)|*.xls;*.xlsx|Todos los Archivos (*.*)|*.*"
                .FileName = txtPathArchivo.Text
                If .ShowDialog() = System.Windows.Forms.DialogResult.OK Then
                    txtPathArchivo.Text = .FileName
                    If CargarDatosArchivo(txtPathArchivo.Text, "Hoja1") = True Then
                        Me.btnSaveFile.Enabled = True
                    Else
                        ' On failure the path is cleared so the box never shows a file whose rows
                        ' are not in the grid.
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
    ''' Returns True only if the file exists and the fill and grid setup finish without an
    ''' exception; a missing file or any error returns False after a message.
    ''' </summary>
    Public Function CargarDatosArchivo(ByVal SLibro As String, ByVal sHoja As String) As Boolean
        ' Recibe el nombre del archivo a cargar, encargandose de generar el dato
        ' necesario para hacer la conexio con el archivo y llena el datagrid con
        ' el contenido de la planilla excel.
        Dim sTemp As Boolean = False
        ' The extension check ignores case, so "Lista.XLSX" uses the ACE provider with "Excel 12.0
        ' Xml". Every other name, including .xls, uses Jet with "Excel 8.0".
        Dim bXlsx As Boolean = SLibro.EndsWith(".xlsx", StringComparison.OrdinalIgnoreCase)
        ' HDR=YES makes the first sheet row the column names, which the DataPropertyName mappings
        ' below must match.
        Dim sConn As String = "Provider=" & If(bXlsx, "Microsoft.ACE.OLEDB.12.0", "Microsoft.Jet.OLEDB.4.0") & ";Data Source=" & SLibro & ";Extended Properties=""" & If(bXlsx, "Excel 12.0 Xml", "Excel 8.0") & ";HDR=YES"""
        Try
            Dim dt As New OleDbConnection(sConn)
            If Not System.IO.File.Exists(SLibro) Then
                MsgBox("No se encontró el Libro: " & SLibro, MsgBoxStyle.Critical, "Ruta inválida")
                ' Exit Try jumps past the load to Return, leaving sTemp False.
                Exit Try
            End If
            ' A worksheet is addressed as a table by its name followed by "$" inside brackets,
            ' e.g. [Hoja1$].
            Dim da As New OleDbDataAdapter("Select * From [" & sHoja & "$]", sConn)
            ' Reset drops the tables and schema of any earlier load, so Tables(0) is always the
            ' sheet just read.
            dsfile.Reset()
            da.Fill(dsfile)
            With Me.DataCarga
                .DataSource = dsfile.Tables(0)
                ' Columns are built by hand with AutoGenerateColumns off, so only these five
                ' columns show whatever headers the sheet has.
                .Columns.Clear()
                .AutoGenerateColumns = False
                .AutoSizeRowsMode = DataGridViewAutoSizeRowsMode.AllCells
                Me.DataCarga.Columns.Add("Codigo", "Codigo")
                Me.DataCarga.Columns.Add("Cantidad", "Cantidad")
                Me.DataCarga.Columns.Add("Fob_Total", "Fob_Total")
                Me.DataCarga.Columns.Add("Cif_total_item", "Cif_total_item")
                Me.DataCarga.Columns.Add("Cifunitario", "Cifunitario")
                Me.DataCarga.Columns(0).DataPropertyName = "Codigo"
                ' The grid header "Cantidad" shows the sheet column "Bars", and "Fob_Total" shows
                ' "Fob_total_Item". The sheet needs the header names on the right-hand side, not
                ' the grid titles.
                Me.DataCarga.Columns(1).DataPropertyName = "Bars"
                Me.DataCarga.Columns(2).DataPropertyName = "Fob_total_Item"
                Me.DataCarga.Columns(3).DataPropertyName = "Cif_total_Item"
                Me.DataCarga.Columns(4).DataPropertyName = "Cifunitario"
                Me.DataCarga.Columns(0).Width = 100
                Me.DataCarga.Columns(1).Width = 100
                Me.DataCarga.Columns(2).Width = 100
                Me.DataCarga.Columns(3).Width = 100
                Me.DataCarga.Columns(4).Width = 100
                Me.DataCarga.Columns(1).DefaultCellStyle.Format = "###,###,##0.00"
                Me.DataCarga.Columns(2).DefaultCellStyle.Format = "###,###,##0.00"
                Me.DataCarga.Columns(3).DefaultCellStyle.Format = "###,###,##0.00"
                ' The unit CIF keeps four decimals, the other amounts two, e.g. 333.333333 shows
                ' as 333.3333.
                Me.DataCarga.Columns(4).DefaultCellStyle.Format = "###,###,##0.0000"
                .DataSource = Nothing : .DataSource = dsfile.Tables(0) ' Mono binds a column to its DataPropertyName only when the source is set
            End With
            sTemp = True
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
        Return sTemp
    End Function

#End Region

#Region "Grabar carga listada en documento"

    ''' <summary>
    ''' Shared by BtoAgregar and Button1. The code in column 0 of the row holding the current cell
    ''' becomes the shipment number, but only after the user answers Yes.
    ''' </summary>
    Private Sub BtoAgregar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtoAgregar.Click, Button1.Click

        Dim cod As String
        Dim x As Integer


        x = DataCarga.CurrentCellAddress.Y 'obtenemos Y de la celda ,, de esta manera podremos capturar los datos de esa fila
        cod = DataCarga(0, x).Value 'capturamos los datos de la celda que se encuentra el Y

        Dim resp As MsgBoxResult
        resp = MsgBox("Carga estos Datos :", MsgBoxStyle.Critical + MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Carga Archivo")
        If resp = vbYes Then
            Me.Txtembarque.Text = cod
            Me.Lpor.Visible = True
            Me.barra.Visible = True
            Me.ms.Text = ""
            ' procesa is read right after verifica() returns: 0 continues the load, and anything
            ' else cancels it.
            verifica()
            If procesa = 0 Then
                ' The order is cargaembarque, detalle, calcular; the totals are computed after the
                ' detail is reloaded, and the boxes are refreshed afterwards.
                cargaembarque()
                Me.Pbarra.Visible = False
                Me.barra.Visible = False
                detalle()
                calcular()
                Me.autorizacion.Enabled = True
                Me.txtfob.Refresh()
                Me.Txtseguro.Refresh()
                Me.Txtflete.Refresh()
                Me.Txttotalcif.Refresh()
                Me.Btogenerar.Enabled = True
                Me.Btofirmar.Enabled = True
                Me.paginas.SelectedIndex = 0
            Else
                MsgBox("Carga N° Embarque  Cancelado", MsgBoxStyle.Exclamation, "Cancelado")
                Me.barra.Visible = False
                Me.Lpor.Visible = False
                Me.ms.Text = ""
                ' procesa is reset here so the next load attempt starts from 0.
                procesa = 0
            End If

        Else
            MsgBox("Carga N° Embarque  Cancelado", MsgBoxStyle.Exclamation, "Cancelado")
            Me.Txtembarque.Text = ""
            Me.ms.Text = ""
            Me.barra.Visible = False
        End If
        ' Pcarga is hidden on every path that does not throw, whether the load ran or was
        ' cancelled.
        Me.Pcarga.Visible = False
    End Sub

#End Region


    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click

    End Sub

#Region "Modificacion de items carga incorrecta en documento sensores"
    ''' <summary>
    ''' Runs after any cell edit in Datadetalle, not only the amount columns. The header row (index
    ''' -1) is skipped.
    ''' </summary>
    Private Sub Datadetalle_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Datadetalle.CellEndEdit
        Dim fila As Integer = e.RowIndex
        If fila = -1 Then
            Exit Sub
        Else
          Try
            ' The item number goes into the form-level modcorre before the update is sent.
            modcorre = Datadetalle.Rows(fila).Cells("numite").Value

            Dim cn As SqlConnection
            cn = getConnection()
            Dim datos As New SqlClient.SqlCommand("modifica_item", cn)
            datos.Parameters.Add("@xnum", SqlDbType.Int)
            datos.Parameters.Add("@xitem", SqlDbType.Int)
            ' @fob and both CIF values are sent as Decimal.
            datos.Parameters.Add("@fob", SqlDbType.Decimal)
            datos.Parameters.Add("@xcif", SqlDbType.Decimal)
            datos.Parameters.Add("@mcifuni", SqlDbType.Decimal)

            datos.Parameters("@xnum").Value = TextBox1.Text
            datos.Parameters("@xitem").Value = modcorre
            datos.Parameters("@fob").Value = Datadetalle.Rows(fila).Cells("foitem").Value
            datos.Parameters("@xcif").Value = Datadetalle.Rows(fila).Cells("totcif").Value
            ' The unit CIF is total CIF divided by quantity, rounded to four decimals, e.g. 1,000
            ' / 3 = 333.3333.
            datos.Parameters("@mcifuni").Value = Math.Round(Datadetalle.Rows(fila).Cells("totcif").Value / Datadetalle.Rows(fila).Cells("cant").Value, 4)
            datos.CommandType = CommandType.StoredProcedure
            datos.Connection = cn
            datos.ExecuteScalar()
            ' The detail is reloaded so the grid shows what the stored procedure saved.
            detalle()
          Catch ex As Exception
            MsgBox("Error de Aplicación : " & ex.Message, MsgBoxStyle.Information, "Error")
          End Try
        End If
    End Sub
#End Region

    ''' <summary>
    ''' Focus always moves to Txtflete when the invoice box loses it, wherever the user clicked.
    ''' </summary>
    Private Sub Txtfactura_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txtfactura.LostFocus
        Txtflete.Focus()
    End Sub


    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        Dim d As DialogResult
        Try

            d = MsgBox("Ajusta Diferencia :" & Me.Txtajustar.Text, MsgBoxStyle.Critical + MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Ajusta Diferencia")
            If d = DialogResult.Yes Then
                Dim cn As SqlConnection
                cn = getConnection()
                Dim cajustar As New SqlCommand("SpAjustarZeta", cn)
                cajustar.CommandType = CommandType.StoredProcedure
                cajustar.Parameters.Add("@numint", SqlDbType.Int)
                cajustar.Parameters.Add("@ajustar", SqlDbType.Decimal, 10, 2)
                ' Val yields 0 for text that does not start with a number.
                cajustar.Parameters("@numint").Value = Val(Me.TextBox1.Text)
                ' CDbl throws on an empty or non-numeric Txtajustar, which ends in the generic
                ' error message below.
                cajustar.Parameters("@ajustar").Value = CDbl(Me.Txtajustar.Text)
                cajustar.Connection = cn
                cajustar.ExecuteScalar()
                ' The detail is reloaded after the adjustment so the grid shows the changed
                ' figures.
                detalle()
                MsgBox("Ajuste realizado", MsgBoxStyle.Information, "Sistema SVE")
            Else
                MsgBox("Acción cancelada", MsgBoxStyle.Information, "Sistema SVE")
            End If

        Catch ex As Exception
            MsgBox("Error al intentar realizar Ajuste", MsgBoxStyle.Exclamation, "Cancelado")
        End Try



    End Sub


#Region "Agregar Descriptores"

    Private Sub BtoDescriptor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtoDescriptor.Click
        Dim vs As New frmListaDescriptor
        vs.ShowDialog()
        ' magrega is read after the dialog closes; 1 adds the descriptor. It is then always reset
        ' to 0 so a later open without a choice adds nothing.
        If magrega = 1 Then
            agregarDes()
        End If
        magrega = 0
        vs.Dispose()
        TxtCodigo.Focus()
    End Sub
    Sub agregarDes()
        Try
            Dim cn As SqlConnection
            cn = getConnection()
            Dim datos As New SqlClient.SqlCommand("agrecurdes", cn)
            datos.CommandType = CommandType.StoredProcedure
            datos.Parameters.Add("@mcod", SqlDbType.Char, 16)
            datos.Parameters.Add("@descriptor", SqlDbType.Int)
            datos.Parameters.Add("@maran", SqlDbType.Char, 8)
            datos.Parameters.Add("@npart", SqlDbType.Char, 16)
            datos.Parameters.Add("@valor", SqlDbType.VarChar, 50)

            datos.Parameters("@mcod").Value = Me.TxtCodigo.Text.ToUpper
            datos.Parameters("@descriptor").Value = coddescriptor
            datos.Parameters("@maran").Value = marancel
            datos.Parameters("@npart").Value = Me.TxtCodigo.Text.ToUpper
            datos.Parameters("@valor").Value = ""
            datos.ExecuteScalar()
            datos.Dispose()
            MsgBox("Se ha agregado nuevo Descriptor", MsgBoxStyle.Exclamation, "Sistema SVE")

        Catch ex As Exception
            ' Every exception, including a duplicate, ends here with the same message.
            MsgBox("Error ,,Descriptor no Ingresado o ya Existe", MsgBoxStyle.Exclamation, "Sistema SVE")
        End Try

    End Sub

#End Region

    ''' <summary>
    ''' Saves the descriptor values and then reloads the descriptor list, in that order.
    ''' </summary>
    Private Sub Btogrbar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btogrbar.Click
        grabarValorDescriptores()
        llenardescriptor()
    End Sub


End Class
End Namespace
