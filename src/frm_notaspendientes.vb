' Fills the Datanotaspen grid on load with the rows from the busca_nota_pendiente stored
' procedure. Double-clicking a row stores that row's first-column value in mnota and closes the
' form.
Imports System.Data.OleDb
Imports System.Data.SqlClient

Namespace Renvalio
Public Class frm_notaspendientes

    Dim empresa As String
    Dim direccion_empresa As String
    Dim rut_empresa As String
    Dim ley18211 As Decimal


    Private Sub frm_notaspendientes_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try

            ' The connection must already be open here, because ExecuteReader is called on it
            ' below without an Open call.
            Dim cnx1 As SqlConnection = getConnection()
            'Variables
            Dim cons As SqlDataAdapter
            Dim comando As SqlCommand


            Dim t1 As DataTable
            Dim t3 As DataTable

            t1 = New DataTable
            t3 = New DataTable


            comando = New SqlCommand("busca_nota_pendiente", cnx1)
            comando.CommandType = CommandType.StoredProcedure


            t1.TableName = "detallenota"
            'Conectar tablas items
            t3.TableName = "deitem"

            'Llenar tablas
            t1.Load(comando.ExecuteReader)
            ' Runs the same procedure a second time, so t3 gets the same rows as t1, and only t1
            ' is bound to the grid.
            t3.Load(comando.ExecuteReader)


            'Conectar y llenar data adapter
            cons = New SqlDataAdapter(comando)
            Dim p1, p2 As DataTable
            p1 = t1
            p2 = t1

            'Agregar nuevos datos en carpeta notas pendientes
            Datanotaspen.DataSource = t1

            ' The grid keeps its rows after this close because they were copied into t1.
            cnx1.Close()


        Catch ex As Exception
            ' Any failure while loading shows its message, and the grid stays unfilled.
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Auxiliares Pendientes")
        End Try

    End Sub

    Private Sub Datanotaspen_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Datanotaspen.DoubleClick
        Dim fila As Integer
        Try
            ' CurrentCellAddress.Y is the current row index, or -1 when no cell is current, and
            ' the check below rejects -1.
            fila = Datanotaspen.CurrentCellAddress.Y
            If fila >= 0 Then
                ' Column 0 of the chosen row supplies the value kept in mnota.
                mnota = Datanotaspen.Item(0, fila).Value

            Else : MsgBox("Debe Seleccinar N°Auxiliar Valido", MsgBoxStyle.Exclamation, "Auxiliares Pendientes")
            End If

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Auxiliares Pendientes")
        End Try
        ' The form closes after every double-click, even after an invalid row or an error.
        Me.Close()
    End Sub

    Private Sub Btocerrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btocerrar.Click

        Me.Close()
    End Sub

   
End Class
End Namespace
