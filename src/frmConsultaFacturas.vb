' Queries documents of a chosen type within a date range and prints the selected one. On load it
' reads the current month's customs dollar value from SpDatosIndicadores and fills the
' document-type combo from the documentos table. The query button runs SpVistadoctos with the
' chosen type and both dates and binds the rows to the grid. A grid click stores two column values
' in mnumint and tiposal and enables printing. Printing passes those values and the dollar value
' to ClImprimir.ImprimirDoc.
Imports System.Data
Imports System.Data.SqlClient
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource


Namespace Renvalio
Public Class frmConsultaFacturas
    ''' <summary>
    ''' Customs dollar value for the current month, read once on load and passed to each print.
    ''' </summary>
    Dim mdolar_aduana As Decimal
    Dim mtipodoc As Int32
    Private Sub frmConsultaFacturas_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load



        Dim conn As SqlConnection = getConnection()

        Dim cmd As New SqlCommand("SpDatosIndicadores", conn)
        cmd.CommandType = CommandType.StoredProcedure
        cmd.Parameters.Add("@mes", SqlDbType.Int)
        cmd.Parameters.Add("@anio", SqlDbType.Int)
        ' Year and month come from the local clock, so the value looked up follows the calendar
        ' month.
        cmd.Parameters.Item("@anio").Value = Year(Date.Now)
        cmd.Parameters.Item("@mes").Value = Month(Date.Now)
        Dim dr As SqlDataReader
        dr = cmd.ExecuteReader
        ' Only the first returned row is read; with none, the user is warned and the form is asked
        ' to close.
        If dr.Read Then
            mdolar_aduana = CDec(dr("daduana"))
        Else
            MsgBox("No existe Valor Dolar Aduanero del Mes en Curso, debe Ingresar", MsgBoxStyle.Critical, "Sistema")
            Me.Close()
        End If
        dr.Close()

        Dim cbo As New DataTable
        Dim cmd1 As New SqlCommand
        cmd1.Connection = conn
        cmd1.CommandText = "select * from documentos "
        cbo.TableName = "documentos"
        cbo.Load(cmd1.ExecuteReader)
        ' The combo shows the nombre column, but its SelectedValue, sent later as @tipodoc, is the
        ' documentos column.
        With cbodocumentos
            .DataSource = cbo
            .DisplayMember = "nombre"
            .ValueMember = "documentos"
        End With

        conn.Close()

        ' Printing stays disabled until a row is clicked.
        btoimprimir.Enabled = False
    End Sub

    Private Sub Btoconsultar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btoconsultar.Click
        Dim dts As New DataSet
        Dim dt As New DataTable
        Dim cnn As SqlConnection = getConnection()
        Dim ccms As New System.Data.SqlClient.SqlCommand("SpVistadoctos", cnn)
        ccms.CommandType = CommandType.StoredProcedure
        Try
            ccms.Parameters.AddWithValue("@tipodoc", cbodocumentos.SelectedValue)
            ccms.Parameters.AddWithValue("@d", DateDesde.Value)
            ccms.Parameters.AddWithValue("@h", DateHasta.Value)
            ccms.Connection = cnn
            dt.TableName = "documentos"
            dt.Load(ccms.ExecuteReader)
            Dim ds As New SqlDataAdapter(ccms)

            ' The grid is rebound in both branches, so an empty result clears the earlier rows.
            If dt.Rows.Count > 0 Then
                btoimprimir.Enabled = False
                Dataprueba.DataSource = dt
            Else
                btoimprimir.Enabled = False
                Dataprueba.DataSource = dt
                MsgBox("No existen Documentos que mostrar : ", MsgBoxStyle.Information, "Almacenes Demo")
            End If
            cnn.Close()
        Catch ex As Exception

            MsgBox("Ha ocurrido un Error de datos verifique ", MsgBoxStyle.Information, "Almacenes Demo")
        Finally
            MessageBox.Show("in Finally block")
            cnn.Close()
        End Try

    End Sub

    Private Sub Dataprueba_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Dataprueba.CellClick
        Try

            Dim fila As Integer
            ' The row comes from the grid's current cell. A failed CInt on column 0 or 6 jumps to
            ' the Catch before printing is enabled.
            fila = Dataprueba.CurrentCellAddress.Y

            mnumint = CInt(Dataprueba.Item(0, fila).Value)
            tiposal = CInt(Dataprueba.Item(6, fila).Value)

            btoimprimir.Enabled = True
        Catch ex As Exception
            MsgBox("Error de Aplicación : " & ex.Message, MsgBoxStyle.Information, "Zona Franca")
        End Try
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btoimprimir.Click
        Dim objdoc As New ClImprimir()
        With objdoc
            ' Uses the values from the last successful row click; the button is then disabled, so
            ' each print needs a new click.
            .ImprimirDoc(mnumint, tiposal, mdolar_aduana, 1)
            btoimprimir.Enabled = False
        End With
    End Sub

    ''' <summary>
    ''' Wired to Btosalir; it only closes the form.
    ''' </summary>
    Private Sub Btoimprimir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btosalir.Click
        Me.Close()
    End Sub
End Class
End Namespace
