' Lists pending auxiliary notes in a grid, remembers the one the user picks, and prints it as a
' report with the company's header data. On load a stored procedure fills the grid, and a click or
' double-click copies the first-column value of the current row into the mnota variable. The print
' button loads company data through Datos_Emp, fetches header and detail rows for mnota through
' two stored procedures, and hands them to a report shown in a modal viewer. Each command relies
' on getConnection returning an already open connection, since ExecuteReader is called without
' Open.
Imports System
Imports System.Data
Imports System.Data.SqlClient
Imports System.Math
Imports System.Diagnostics.FileVersionInfo
Namespace Renvalio
Public Class frmConsultasPendientes
    ''' <summary>
    ''' Company name, address and formatted tax id, filled by Datos_Emp and passed as report
    ''' parameters by BtoImprimir_Click.
    ''' </summary>
    Private empresa As String
    Private direccion_empresa As String
    Private rut_empresa As String
    Private ley18211 As Decimal

    Private Sub frm_notaspendientes_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            Dim dadapter As SqlDataAdapter
            Dim cmd As SqlCommand
            Dim cn As SqlConnection = getConnection()
            Dim dt1 As DataTable
            Dim dt2 As DataTable
            Dim ds As New DataTable
            Dim ds2 As New DataTable

            ' The procedure takes no parameters, and the click handlers expect the note number in
            ' column 0 of each row it returns.
            cmd = New SqlCommand("busca_nota_pendiente", cn)
            cmd.CommandType = CommandType.StoredProcedure
            ds.TableName = "detallenota"
            ds2.TableName = "deitem"
            ds.Load(cmd.ExecuteReader)
            ds2.Load(cmd.ExecuteReader)
            dadapter = New SqlDataAdapter(cmd)

            dt1 = ds
            dt2 = ds

            Me.Datanotaspen.DataSource = ds
            cn.Close()

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Auxiliares Pendientes")
        End Try
    End Sub

    Private Sub Datanotaspen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Datanotaspen.Click
        Dim indice As Integer
        Try
            ' CurrentCellAddress.Y is the row of the current cell and is -1 when no cell is
            ' current, so the check below shows a warning instead of reading a row that does not
            ' exist.
            indice = Me.Datanotaspen.CurrentCellAddress.Y
            If indice >= 0 Then
                mnota = Me.Datanotaspen.Item(0, indice).Value
            Else
                MsgBox("Debe Seleccinar N°Auxiliar Valido", MsgBoxStyle.Exclamation, "Auxiliares Pendientes")
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Auxiliares Pendientes")
        End Try
    End Sub

    ''' <summary>
    ''' Does the same as the single-click handler: it only records the selection, and printing still
    ''' needs the print button.
    ''' </summary>
    Private Sub Datanotaspen_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Datanotaspen.DoubleClick
        Dim indice As Integer
        Try
            indice = Me.Datanotaspen.CurrentCellAddress.Y
            If indice >= 0 Then
                mnota = Me.Datanotaspen.Item(0, indice).Value
            Else
                MsgBox("Debe Seleccinar N°Auxiliar Valido", MsgBoxStyle.Exclamation, "Auxiliares Pendientes")
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Auxiliares Pendientes")
        End Try
    End Sub

    Private Sub Btocerrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btocerrar.Click
        Me.Close()
    End Sub

    Private Sub BtoImprimir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtoImprimir.Click
        ' Runs first so the company fields are set before they are passed to the report.
        Call Datos_Emp()

        Dim cmeta2d As SqlCommand
        Dim cmeta3c As SqlCommand
        Dim cn As SqlConnection = getConnection()

        Dim dadapterr3 As SqlDataAdapter
        Dim dadapter As SqlDataAdapter
        Dim ds As DataSet

        'consulta cabecera 
        cmeta3c = New SqlCommand("imprimir_Decsalida", cn)
        cmeta3c.CommandType = CommandType.StoredProcedure
        ' Both procedures receive the same @x_factura value, so header and detail describe the
        ' same note; if no row was clicked, mnota keeps whatever value it already held.
        cmeta3c.Parameters.Add("@x_factura", SqlDbType.Int)
        cmeta3c.Parameters("@x_factura").Value = mnota
        dadapterr3 = New SqlDataAdapter(cmeta3c)
        'consulta detalle
        cmeta2d = New SqlCommand("imprimir_Decdetalle", cn)
        cmeta2d.CommandType = CommandType.StoredProcedure
        cmeta2d.Parameters.Add("@x_factura", SqlDbType.Int)
        cmeta2d.Parameters("@x_factura").Value = mnota
        dadapter = New SqlDataAdapter(cmeta2d)
        'adaptador
        ds = New DataSet
        Try
            dadapterr3.Fill(ds, "cabecera")
            dadapter.Fill(ds, "detalle")
        Catch ex As Exception
            ' On a failed fill the connection is closed and the method returns, so no report
            ' opens.
            cn.Close()
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Auxiliares Pendientes")
            Exit Sub
        End Try

        cn.Close()
        'mostrar reporte
        Dim rpDatos As New Imprimir_Auxiliar
        rpDatos.SetDataSource(ds)
        rpDatos.SetParameterValue("empresa", empresa)
        rpDatos.SetParameterValue("direccion_empresa", direccion_empresa)
        rpDatos.SetParameterValue("rut_empresa", rut_empresa)

        frmImprimirVista.ReportVista.ReportSource = rpDatos
        ' ShowDialog blocks until the user closes the viewer.
        frmImprimirVista.ShowDialog()

    End Sub
    Public Sub Datos_Emp()

        Dim ccmd As SqlCommand
        Dim cn As SqlConnection = getConnection()

        Dim dR As SqlDataReader

        ccmd = New SqlCommand("datos_empresa", cn)
        ccmd.CommandType = CommandType.StoredProcedure
        dR = ccmd.ExecuteReader
        ' Only the first row is read, and if none comes back the fields keep their earlier values.
        If dR.Read Then
            empresa = dR("nombre").ToString.Trim
            direccion_empresa = dR("direccion").ToString.Trim
            ' Joins the number and its check digit, so rut "12345678" and digv "9" give
            ' "12345678-9".
            rut_empresa = dR("rut").ToString.Trim & "-" & dR("digv").ToString.Trim
            ley18211 = dR("impley")
            ' miva is not a field of this class, so this value is visible to code outside the form
            ' and is overwritten on each print.
            miva = dR("iva")
        End If

        dR.Close()
        cn.Close()

    End Sub

End Class
End Namespace
