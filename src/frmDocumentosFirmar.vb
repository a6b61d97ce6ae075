' Lists shipments awaiting signature in a date range, then signs, sends, rejects or prints the
' ones the user picks in the grid. On load it reads the customs dollar value for the current month
' and closes the form if none exists; listar then fills the grid and is called again after each
' date change, send or rejection. Signing builds and signs each checked document on the UI thread,
' then a BackgroundWorker sends the same checked rows while a preload form is shown. The shared
' field tiposal is overwritten by whichever action ran last, and printing uses it.
Imports System.Data.SqlClient
Imports Microsoft.Win32
Imports Org

Namespace Renvalio
Public Class frmDocumentosFirmar

    ''' <summary>
    ''' Holds the "envios" table that listar fills through its data adapter; the grid itself is
    ''' bound to a separate table.
    ''' </summary>
    Dim dsdoc As New DataSet
    ''' <summary>
    ''' Customs dollar value for the current month, read once on load and passed to printing.
    ''' </summary>
    Dim mdolar_aduana As Decimal
    ''' <summary>
    ''' Document number taken from the last clicked grid row, used only by printing.
    ''' </summary>
    Dim mfactura As Integer
    Protected wfPrecarga As frmPreload
    Dim drca As New DataSet

    Private Sub frmDocumentosFirmar_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Turns off the cross-thread check so bwPrecarga_DoWork can read the grid and set Lmensaje
        ' from its worker thread.
        Control.CheckForIllegalCrossThreadCalls = False

       
        Dim cn As SqlConnection = getConnection()
        Dim cm As New SqlCommand("SpDatosIndicadores", cn)
        cm.CommandType = CommandType.StoredProcedure
        cm.Parameters.Add("@mes", SqlDbType.Int)
        cm.Parameters.Add("@anio", SqlDbType.Int)
        ' The lookup uses today's year and month, so the value must already be stored for the
        ' running month.
        cm.Parameters("@anio").Value = Year(Date.Now)
        cm.Parameters("@mes").Value = Month(Date.Now)

        Dim dr As SqlDataReader = cm.ExecuteReader

        If (dr.Read() = True) Then
            mdolar_aduana = CDec(dr("daduana"))

        Else
            MsgBox("No existe Valor Dolar Aduanero del Mes en Curso, debe Ingresar", MsgBoxStyle.Critical, "Sistema")
            Me.Close()
        End If

        dr.Close()

        listar()

    End Sub

    ''' <summary>
    ''' Loads the shipments with status "POR FIRMAR" whose dates fall between DateEnvio and
    ''' DateHasta, binds them to the grid and enables the four action buttons only when at least one
    ''' row came back.
    ''' </summary>
    Sub listar()
        Dim cn As SqlConnection
        ' Drops the table from the previous call so Fill below builds it again instead of adding
        ' to it; the grid row count is used to tell whether it was filled before.
        If Datafirma.RowCount > 0 Then
            dsdoc.Tables.Remove("envios")
        End If
        cn = getConnection()
        Dim cm As New SqlCommand("visa_lotes", cn)

        cm.Parameters.Add("@xfechaenv", SqlDbType.DateTime)
        cm.Parameters.Add("@xhasta", SqlDbType.DateTime)
        cm.Parameters.Add("@est", SqlDbType.Char, 15)
        ' Only the date part is sent, so the time of day on the pickers does not narrow the range.
        cm.Parameters.Item("@xfechaenv").Value = DateEnvio.Value.Date
        cm.Parameters.Item("@xhasta").Value = DateHasta.Value.Date
        cm.Parameters.Item("@est").Value = "POR FIRMAR"

        Dim datx As New DataTable

        cm.Connection = cn
        cm.CommandType = CommandType.StoredProcedure
        datx.TableName = "envios"
        datx.Load(cm.ExecuteReader())

        If datx.Rows.Count > 0 Then
            Btoselecion.Enabled = True
            Btorechazos.Enabled = True
            BtoFirmar.Enabled = True
            BtonRechazar.Enabled = True
        Else
            BtonRechazar.Enabled = False
            Btoselecion.Enabled = False
            Btorechazos.Enabled = False
            BtoFirmar.Enabled = False
        End If

        Try
            Lmsg.Text = ""
            Dim da As New SqlDataAdapter(cm)
            Datafirma.DataSource = datx
            ' Runs the procedure a second time to fill dsdoc; the grid shows datx, not this copy.
            da.Fill(dsdoc, "envios")
            cn.Close()
        Catch ex As Exception
            Throw New ApplicationException(ex.Message.ToString)
        End Try
    End Sub

    Private Sub Btoselecion_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btoselecion.Click
        Try
            Dim chk As Boolean = True
            For i As Integer = 0 To Datafirma.Rows.Count() - 1
                ' Checks every row; Btorechazos below clears them the same way.
                Datafirma.Item("sel", i).Value = chk
            Next
        Catch ex As Exception
            wfPrecarga.Dispose()
            MsgBox("Error de Aplicación : " & ex.Message, MsgBoxStyle.Information, "Error")
        End Try
    End Sub

    Private Sub DateHasta_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DateHasta.LostFocus
        listar()
    End Sub

    Private Sub Btorechazos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btorechazos.Click
        Try
            Dim chk As Boolean = False
            For i As Integer = 0 To Datafirma.Rows.Count() - 1
                Datafirma.Item("sel", i).Value = chk
            Next
        Catch ex As Exception
            wfPrecarga.Dispose()
            MsgBox("Error de Aplicación : " & ex.Message, MsgBoxStyle.Information, "Error")
        End Try

    End Sub

    ''' <summary>
    ''' First pass, on the UI thread: creates and signs the XML for each checked row. If any
    ''' document fails, the error is shown and the method returns before anything is sent.
    ''' </summary>
    Private Sub BtoFirmar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtoFirmar.Click
        Dim docx As Integer

        If Datafirma.Rows.Count > 0 Then
            Try
                For Each row As DataGridViewRow In Datafirma.Rows
                    If (row.Cells("sel").Value = True) Then
                        docx = CInt(row.Cells("doc").Value)
                        ' tiposal is replaced with each row's type, so after the loop it holds the
                        ' last checked row's type.
                        tiposal = row.Cells("tipdoc").Value
                        Me.Lmensaje.Text = "Creando Documento y Firmarndo para Envio N° " & Str(docx)
                        Dim nuevo As New CrearDocumentoXML
                        Dim fr As New FirmarXML

                        With nuevo
                            .CrearXML(tiposal, docx)
                        End With

                        With fr
                            .Buscar_Firma(CStr(docx))
                        End With


                    End If
                Next
            Catch ex As Exception
                If wfPrecarga IsNot Nothing Then wfPrecarga.Dispose()
                MsgBox("Error de Aplicación : " & ex.Message, MsgBoxStyle.Information, "Error")
                Return
            End Try

        End If

        ' The preload form is shown before the worker starts, and bwPrecarga_RunWorkerCompleted
        ' disposes it.
        SuspendLayout()
        wfPrecarga = New frmPreload(Me)
        wfPrecarga.Show()
        ResumeLayout(True)
        wfPrecarga.Refresh()
        bwPrecarga.RunWorkerAsync()

    End Sub

    Private Sub btosalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btosalir.Click
        Me.Close()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btoimprimir.Click

        Dim write As New ClImprimir
        With write
            ' Uses the document and type from the last clicked row; the button stays disabled
            ' until another row is clicked.
            .ImprimirDoc(mfactura, tiposal, mdolar_aduana, 2)
            btoimprimir.Enabled = False
        End With
    End Sub

    Private Sub Datafirma_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Datafirma.Click
        If Datafirma.Rows.Count > 0 Then


            ' Reads columns by position, 0 for the document number and 3 for the type, from the
            ' row holding the current cell.
            Dim Y As Int32 = Datafirma.CurrentCellAddress.Y
            tiposal = Datafirma(3, Y).Value
            mfactura = Datafirma(0, Y).Value
            btoimprimir.Enabled = True
        End If
    End Sub

    Private Sub bwPrecarga_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bwPrecarga.RunWorkerCompleted
        wfPrecarga.Dispose()
        ' An exception rethrown in DoWork arrives here as e.Error.
        If e.Error IsNot Nothing Then
            MsgBox("Error de Aplicación : " & e.Error.Message, MsgBoxStyle.Information, "Error")
        Else
            MsgBox("Envios Completados", MsgBoxStyle.Exclamation)
            BtoFirmar.Enabled = False
        End If
        ' The list is reloaded whether or not the send failed.
        listar()
        Me.Lmsg.Text = ""
    End Sub

    ''' <summary>
    ''' Runs on the worker thread and sends each checked row's document with mode 1. It reads the
    ''' same selection the signing pass used, so both passes cover the same rows only if the checks
    ''' are not changed in between.
    ''' </summary>
    Private Sub bwPrecarga_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles bwPrecarga.DoWork
        Dim docx As Integer

        If Datafirma.Rows.Count > 0 Then
            Try
                For Each row As DataGridViewRow In Datafirma.Rows
                    If (row.Cells("sel").Value = True) Then
                        docx = CInt(row.Cells("doc").Value)
                        tiposal = row.Cells("tipdoc").Value
                        Me.Lmensaje.Text = "Enviado a SVE  Documento N° " & Str(docx)
                        Dim Env As New Cl_EnviarVisar
                        With Env
                            .EnviarDocumento(CStr(docx), tiposal, 1)
                        End With

                    End If
                Next
            Catch ex As Exception
                ' Rethrows so the BackgroundWorker ends and reports the error to
                ' RunWorkerCompleted.
                Throw
            End Try
        End If


    End Sub

    Private Sub BtonRechazar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtonRechazar.Click
        Dim docx As Integer
        If Datafirma.Rows.Count > 0 Then
            Try
                ' Documents and types are collected before any rejection because each rejection
                ' calls listar, which rebinds the grid; for example, if rows 2 and 5 are checked,
                ' both numbers are stored first and the list is reloaded twice.
                Dim docsRechazo As New System.Collections.Generic.List(Of Integer)
                Dim tiposRechazo As New System.Collections.Generic.List(Of Object)
                For Each row As DataGridViewRow In Datafirma.Rows
                    If (row.Cells("sel").Value = True) Then
                        docsRechazo.Add(CInt(row.Cells("doc").Value))
                        tiposRechazo.Add(row.Cells("tipdoc").Value)
                    End If
                Next
                For i As Integer = 0 To docsRechazo.Count - 1
                        docx = docsRechazo(i)
                        tiposal = tiposRechazo(i)
                        Me.RechazaDocumento(docx, tiposal)
                        Me.Lmensaje.Text = "Documento N° " & Str(docx) & " Rechazado...."
                Next
            Catch ex As Exception
                MsgBox("Error de Aplicación : " & ex.Message, MsgBoxStyle.Information, "Error")

            End Try
        End If


    End Sub

    ''' <summary>
    ''' Marks one document as rejected through a stored procedure and reloads the list. It returns
    ''' True whenever no exception is raised, and the result of the procedure is not read.
    ''' </summary>
    Public Function RechazaDocumento(ByVal docrechazo As Integer, ByVal tiporechazo As Integer) As Boolean


        Dim cn As SqlConnection = getConnection()
        Dim cm As New SqlCommand("SpDocumentoRechazados", cn)
        cm.CommandType = CommandType.StoredProcedure
        cm.Parameters.Add("@docre", SqlDbType.Int)
        cm.Parameters.Add("@tipre", SqlDbType.Int)

        cm.Parameters("@docre").Value = docrechazo
        ' The type arrives from the grid as an Object and is converted to Integer when passed in.
        cm.Parameters("@tipre").Value = tiporechazo

        cm.ExecuteScalar()
        listar()
        Return True
    End Function
End Class
End Namespace
