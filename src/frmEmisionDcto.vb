' Lists documents of a chosen type from the database and asks a web service to issue one, saving
' the returned bytes as a PDF and opening it. On load, the combo box is filled from the documentos
' table and the issue button is disabled. Leaving the combo runs the Vista_doctos procedure for
' the selected type and enables the button only when rows come back. Clicking a grid cell stores
' that row's column 7 value, which the issue click sends along with the token and the chosen
' emission type.
Imports System.Data.SqlClient

Namespace Renvalio
Public Class frmEmisionDcto
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Set only by Dataprueba_CellClick; if no cell was clicked, the request carries Nothing as the
    ''' document code.
    ''' </summary>
    Dim numeroaduanero As String

    Private Sub BtoEmision_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtoEmision.Click
        Dim producto = New WSEmisionDocumentos.emisionDocumento
        Dim respuesta = New WSEmisionDocumentos.emisionDocumentoResponse1
        Dim ws = New WSEmisionDocumentos.EmisionClient
        Dim req As WSEmisionDocumentos.emisionDocumentoRequest = New WSEmisionDocumentos.emisionDocumentoRequest
        ' Runs before the request is built, because the With block below copies mtoken into it.
        funciones.obtenerToken(musuario, rutusuario, digusuario, passsve, rutAgente, digAgente)

        producto.codigoAduaneroDoc = numeroaduanero
        ' If no radio button is checked, tipoEmision keeps whatever default the generated type
        ' gives it.
        If (Rcheck1.Checked) Then
            producto.tipoEmision = "B"
        ElseIf (Rcheck2.Checked) Then
            producto.tipoEmision = "P"
        ElseIf (Rcheck3.Checked) Then
            producto.tipoEmision = "E"
        End If
        producto.versionDoc = 1

        With req
            .emisionDocumento = producto
            .token = mtoken
        End With
        Try
            respuesta = ws.emisionDocumento(req)
            ' Only a result code of "0" counts as success; any other code shows the service's
            ' message instead.
            If (respuesta.respuesta.resCodigo = "0") Then
                Dim strPath As String = System.IO.Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly.Location)
                ' FileMode.Create overwrites documento.pdf in the executable's folder on every
                ' successful issue.
                Dim bw As System.IO.BinaryWriter = New System.IO.BinaryWriter(System.IO.File.Open(strPath + "/documento.pdf", System.IO.FileMode.Create))
                bw.Write(respuesta.emisionDocumentoResponse.return)
                bw.Close()
                bw = Nothing
                ' Depends on AcroRd32.exe being found by the process launcher.
                Process.Start("AcroRd32.exe", strPath + "/documento.pdf")
            Else
                MsgBox(respuesta.respuesta.resMensaje)
            End If

        Catch ex As System.Exception
            MsgBox("Error de Aplicación : " & ex.Message, MsgBoxStyle.Information, "Zona Franca")
        End Try

    End Sub

    Private Sub frmEmisionDcto_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Dim mdataset As New DataTable
        ' The button stays disabled until listar finds at least one row.
        BtoEmision.Enabled = False
        Dim con As SqlConnection
        con = getConnection()
        Dim micone As New SqlClient.SqlCommand
        micone.Connection = con
        micone.CommandText = "select * from documentos "
        mdataset.TableName = "vendedor"
        mdataset.Load(micone.ExecuteReader)
        With cbodocumentos
            .DataSource = mdataset
            .DisplayMember = "nombre"
            ' The "documentos" column supplies SelectedValue, which listar passes as the integer
            ' @tipodoc.
            .ValueMember = "documentos"
        End With
        con.Close()
    End Sub

    Private Sub cbodocumentos_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbodocumentos.LostFocus
        listar()
    End Sub
    Sub listar()
        Dim con As SqlConnection
        Dim ds As New DataSet
        Dim mdatatable As DataTable
        Dim micone As SqlCommand

        con = getConnection()
        micone = New SqlClient.SqlCommand("Vista_doctos", con)
        micone.Parameters.Add("@tipodoc", SqlDbType.Int)
        micone.Parameters("@tipodoc").Value = cbodocumentos.SelectedValue

        mdatatable = New DataTable
        micone.Connection = con
        micone.CommandType = CommandType.StoredProcedure
        mdatatable.TableName = "envios"
        mdatatable.Load(micone.ExecuteReader)

        ' The button is enabled only when the procedure returned rows for the selected type.
        If mdatatable.Rows.Count > 0 Then
            BtoEmision.Enabled = True
        Else
            BtoEmision.Enabled = False
        End If

        Try
            Dim sda = New SqlDataAdapter(micone)
            Dataprueba.DataSource = mdatatable
            sda.Fill(ds, "envios")
            con.Close()

        Catch ex As Exception         'mensaje de error
            Throw New ApplicationException(ex.Message.ToString)

        End Try


    End Sub

    Private Sub Dataprueba_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Dataprueba.CellClick
        Dim I As Integer
        Try
            ' Uses the current cell's row, so the code comes from whichever row the grid has
            ' focused.
            I = Dataprueba.CurrentCellAddress.Y
            ' Column 7 holds the document code; a DBNull value fails conversion and is reported by
            ' the handler below.
            numeroaduanero = Dataprueba.Item(7, I).Value

        Catch ex As System.Exception
            MsgBox("Error de Aplicación : " & ex.Message, MsgBoxStyle.Information, "Zona Franca")
        End Try
    End Sub
   
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Closes the form without issuing anything.
        Close()
    End Sub
End Class
End Namespace
