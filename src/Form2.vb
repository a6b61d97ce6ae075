' Lists finished shipments for a date range and assigns a legal number to each one. listar runs
' the stored procedure vista_enviados1 and loads its result twice: once into the grid and once
' into the "envios" table of dsdoc. Button1 walks that table and calls legalizacion for each row.
' legalizacion runs a lookup and then reads numeroLegal; when it has a value, it writes that
' number through SpNumlegal. listar must run before Button1 has rows to process.
Imports System.Data.SqlClient
Namespace Renvalio
Public Class Form2

    Dim textvar As String
    Dim dS As New DataSet
    Dim dsdoc As New DataSet
    Dim drca As New DataSet
    Dim tipodocumento As Integer
    Dim cifpes, ingzeta, mmoneda As String
    Dim costopes As String
    Dim mrutusu As String
    Dim diver As String
    Dim estados As String
    Dim EstadoEnvio As String
    Dim tdocumento As Integer
    Dim codaduanero As String


    Private Sub Form2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
    End Sub

    ''' <summary>
    ''' tdoc and cod_aduanero are converted to Integer and String for the lookup. SpNumlegal runs
    ''' only when numeroLegal is not Nothing. The Finally block closes the connection even if the
    ''' lookup throws.
    ''' </summary>
    Sub legalizacion(ByVal tdoc As Object, ByVal cod_aduanero As Object)
        Dim c As SqlConnection
        Dim cmd As SqlCommand

        c = getConnection()
        Try
        funciones.BuscarNumeroLegalizacion(CInt(tdoc), CStr(cod_aduanero))
        cmd = New SqlCommand("SpNumlegal", c)
        If Not numeroLegal Is Nothing Then
            With cmd
                .CommandType = CommandType.StoredProcedure
                .Parameters.Add("@numerolegal", SqlDbType.VarChar, 30)
                .Parameters.Add("@zeta", SqlDbType.Char, 13)
                .Parameters("@numerolegal").Value = numeroLegal
                .Parameters("@zeta").Value = cod_aduanero
            End With
            cmd.ExecuteScalar()
        End If
        Finally
            c.Close()
        End Try

    End Sub

    Sub listar()
        ' The grid row count is what decides whether an earlier "envios" table is dropped before
        ' Fill creates it again.
        If Dataprueba.RowCount > 0 Then
            dsdoc.Tables.Remove("envios")
        End If

        Dim c As SqlConnection
        Dim cm As SqlCommand
        Dim adap As SqlDataAdapter
        c = getConnection()
        Try

        cm = New SqlCommand("vista_enviados1", c)
        cm.Parameters.Add("@xfechaenv", SqlDbType.DateTime)
        cm.Parameters.Add("@xhasta", SqlDbType.DateTime)
        cm.Parameters.Add("@est", SqlDbType.Char, 15)

        cm.Parameters("@xfechaenv").Value = DateEnvio.Value.Date
        cm.Parameters("@xhasta").Value = DateHasta.Value.Date
        cm.Parameters("@est").Value = "TERMINADO"

        Dim dtb As New DataTable
        cm.Connection = c
        cm.CommandType = CommandType.StoredProcedure
        dtb.TableName = "envios"
        ' The procedure runs twice: the reader feeds the grid, and the adapter below fills dsdoc
        ' for Button1.
        dtb.Load(cm.ExecuteReader)
        Try
            adap = New SqlDataAdapter(cm)
            Dataprueba.DataSource = dtb
            adap.Fill(dsdoc, "envios")
            c.Close()

        Catch ex As Exception
            ' Any failure comes back as an ApplicationException that keeps only the message.
            Throw New ApplicationException(ex.Message.ToString)
        End Try
        Finally
            c.Close()
        End Try
    End Sub


    Private Sub DateHasta_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DateHasta.LostFocus
        listar()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        listar()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim contador As Integer = 0
        ' Nothing happens until listar has filled the table.
        If dsdoc.Tables("envios") Is Nothing Then Exit Sub
        barra.Visible = True
        ' With 5 rows, the bar advances from 1 to 5, one step per legalized row.
        barra.Maximum = dsdoc.Tables("envios").Rows.Count
        barra.Minimum = 0
        If dsdoc.Tables("envios").Rows.Count > 0 Then

            For Each drow As Object In dsdoc.Tables("envios").Rows()
                tdocumento = drow("tipodoc")
                codaduanero = drow("doc")
                legalizacion(tdocumento, codaduanero)
                contador += 1
                barra.Value = contador

            Next
        End If
        barra.Visible = False

        ' The list is refreshed after processing so the grid shows the updated data.
        listar()
    End Sub


End Class
End Namespace
