' Lets the user tick associated brands: the grid is filled from the "marca" stored procedure, rows
' whose id is in the comma-separated MarcasAsociadas are pre-ticked, and the button rebuilds that
' string from the ticked rows, then closes the form.
Imports System.Data.SqlClient
Namespace Renvalio
Public Class frmMarcasAsociadas
    Private Sub frmMarcasAsociadas_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call detalle()
    End Sub

    Sub detalle()

        Dim cn As SqlConnection = getConnection()
        Dim cm As New SqlCommand("marca", cn)
        Dim dt As New DataTable()

        cm.CommandType = CommandType.StoredProcedure

        dt.TableName = "ClientesMarca"
        dt.Load(cm.ExecuteReader())


        ' Binding comes before the ticking loop, which reads and writes grid rows, not the table.
        Dgmarcas.DataSource = dt

        Dim Find As String = ""
        Dim arr() As String
        Dim row As DataGridViewRow

        If Not IsDBNull(MarcasAsociadas) Then
            arr = MarcasAsociadas.Split(",")
            'Si no tiene ninguna marca asociada
            'Para poder recorrer nadamas no regresa en la busqueda
            If Find = Nothing Then Find = "0"
            ' Each listed id scans every row, so a leading "0" ticks a row only if some brand has
            ' id 0.
            For Each ASOC As String In arr

                Find = ASOC

                For Each row In Dgmarcas.Rows
                    If row.Cells.Item("idmarca").Value = Find Then
                        row.Cells("asocia").Value = True
                    End If
                Next

            Next

        End If

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtoAsociar.Click
        Dim row As DataGridViewRow

        MarcasAsociadas = "0"

        For Each row In Dgmarcas.Rows


            If row.Cells("asocia").Value = True Then
                ' Since the string starts as "0", ticking ids 3 and 7 yields "0,3,7".
                If MarcasAsociadas <> Nothing Then MarcasAsociadas = MarcasAsociadas & ","
                MarcasAsociadas = MarcasAsociadas & row.Cells("idmarca").Value

            End If

        Next

        Me.Close()

    End Sub

End Class
End Namespace
