' Lists descriptor types and lets the user pick one. On load, the stored procedure
' SpTipodescriptores fills a dataset whose first table is shown in the grid through a DataView.
' Double-clicking a data row copies that row's first-column value into coddescriptor, sets magrega
' to 1 and closes the form.
Imports System.Data.SqlClient
Namespace Renvalio
Public Class frmListaDescriptor
    Dim buscadescriptor As SqlDataAdapter
    Dim dvw As DataView
    Private Sub frmListaDescriptor_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        CargarDatos()
    End Sub
    Public Sub CargarDatos()
        Dim ds As DataSet = New DataSet() 'instancia un dataset
        Dim cn As SqlConnection
        Dim cms As SqlCommand

        cn = getConnection()
        ' instancia un comando
        cms = New SqlCommand("SpTipodescriptores", cn)

        cms.CommandType = CommandType.StoredProcedure

        'carga los datos del procedimiento almacenado
        buscadescriptor = New SqlDataAdapter(cms)
        buscadescriptor.Fill(ds)

        ' establece la tabla donde buscará el dataview
        dvw = ds.Tables(0).DefaultView

        ' carga los datos en el grid
        With Datadescriptores
            .DataSource = dvw
        End With
    End Sub

    Private Sub Datadescriptores_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Datadescriptores.CellClick

    End Sub

    Private Sub Datadescriptores_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Datadescriptores.CellDoubleClick

        Dim i As Integer
        i = e.RowIndex
        ' Double-clicking the header row gives a RowIndex of -1, so it is ignored and
        ' coddescriptor and magrega stay unchanged.
        If i < 0 Then Exit Sub
        coddescriptor = CInt(Datadescriptores(0, i).Value)

        magrega = 1

        Me.Close()
    End Sub
End Class
End Namespace
