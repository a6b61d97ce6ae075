' Lets the user pick a client: on load, the "cliente" stored procedure fills dvw, which is bound
' to Dgvproveedores, and a double-click copies the chosen row into codcli and the m-variables,
' then closes the form.
Namespace Renvalio
Public Class frmBuscaClientes

    Private Sub frmBuscaClientes_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            cargarDatos()
            ' If cargarDatos failed, its handler already showed the error and dvw stays Nothing,
            ' so the grid shows no rows.
            enlazardatos()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Error 1 al Cargar datos")

        End Try
    End Sub
    Private Sub cargarDatos()
        Try
            Dim conn As SqlClient.SqlConnection = getConnection()
            Dim command As New SqlClient.SqlCommand("cliente", conn)
            command.CommandType = CommandType.StoredProcedure
            Dim da As New SqlClient.SqlDataAdapter(command)
            Dim ds As DataSet = New DataSet
            da.Fill(ds, "sclientes")

            ' Only table 0 is read, so the "sclientes" name is not used for lookup.
            dvw = ds.Tables(0).DefaultView

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Error2 al Cargar datos")
        End Try

    End Sub
    Private Sub enlazardatos()
        Dgvproveedores.DataSource = dvw


    End Sub
    Dim dvw As Data.DataView


    Private Sub Dgvproveedores_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Dgvproveedores.DoubleClick
        Dim Frow As Integer
        Try
            Frow = Dgvproveedores.CurrentCellAddress.Y
            ' CurrentCellAddress.Y is -1 when no cell is current, such as on an empty grid.
            If Not Frow < 0 Then
                ' Cells are read by position, so this depends on the procedure's column order.
                codcli = Dgvproveedores.Item(0, Frow).Value
                mrut = Dgvproveedores.Item(1, Frow).Value()
                mdig = Dgvproveedores.Item(2, Frow).Value()
                mnombre = Dgvproveedores.Item(3, Frow).Value()
                mdir = Dgvproveedores.Item(6, Frow).Value()
                mreadq = Dgvproveedores.Item(9, Frow).Value
                mmaadq = Dgvproveedores.Item(10, Frow).Value
                mgaadq = Dgvproveedores.Item(11, Frow).Value
                Me.Close()
            Else
                MsgBox("Debe seleccinar un Cliente valido", MsgBoxStyle.Critical, "Clientes")
                Exit Sub
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Error 6 al Cargar datos")
        End Try

    End Sub


End Class
End Namespace
