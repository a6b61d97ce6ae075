' Shows the documents returned by the buscar_docto stored procedure in a grid so the user can pick
' one. Clicking a cell stores the values from columns 0 and 5 of the current row in mnumerofactura
' and mnumint, then closes the form.
Imports System.Data.SqlClient

Namespace Renvalio
Public Class fmrBuscarFacturas

    
#Region ".. -Carga de los documentos cuyo numero es parecidos a la entrada.. -"
    Private Sub fmrBuscarFacturas_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim con As SqlConnection = getConnection()
        Dim tabla As DataTable = New DataTable
        Dim Comando As SqlCommand
        Dim tabladetalle As DataTable = New DataTable
        Comando = New SqlCommand("buscar_docto", con)
        Comando.CommandType = CommandType.StoredProcedure
        tabla.TableName = "detallefactura"
        tabladetalle.TableName = "deitem"
        ' DataTable.Load reads one result set and moves the reader to the next one, so the first
        ' set fills tabla and the second fills tabladetalle.
        Using lector As SqlDataReader = Comando.ExecuteReader
            tabla.Load(lector)
            tabladetalle.Load(lector)
        End Using


        Try
            Dim da = New SqlDataAdapter(Comando)
            With tabla
                Me.Datanotaspen.DataSource = tabla
            End With
        Catch exp As Exception
            Throw New ApplicationException(exp.Message.ToString)
        End Try
    End Sub
#End Region

    Private Sub Datanotaspen_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Datanotaspen.CellContentClick
        Dim FilaActual As Integer
        FilaActual = Datanotaspen.CurrentCellAddress.Y
        ' CInt throws on a DBNull or non-numeric cell, so both columns must hold numbers.
        mnumerofactura = CInt(Datanotaspen.Item(0, FilaActual).Value)
        mnumint = CInt(Datanotaspen.Item(5, FilaActual).Value)
        Me.Close()
    End Sub

End Class
End Namespace
