' Loads and saves the descriptor values of a product on the ingress documents form. Leaving the
' code box looks up the product and fills its unit, units per set and tariff fields. It then fills
' the descriptor grid from the busca_descriptor procedure, and an empty result offers to open the
' product form. Saving walks the grid and writes each row back through the moddescriptor
' procedure, one command per row on the connection from getConnection.
Namespace Renvalio
Partial Public Class frmDocumentosIngreso
    Inherits System.Windows.Forms.Form

    Sub grabarValorDescriptores()

        Try

            ' An empty grid leaves nothing to save, so both descriptor buttons are disabled and
            ' the user is warned, and no command runs.
            If Datadescriptores.Rows.Count > 0 Then
                BtoDescriptor.Enabled = True
                Btoquitar.Enabled = True

                Dim conn As SqlClient.SqlConnection = getConnection()
                Dim oCmd As SqlClient.SqlCommand

                ' Each grid row becomes its own command, and its value is uppercased before
                ' saving, so "azul" is stored as "AZUL".
                For Each fila In Datadescriptores.Rows
                    'modificar
                    oCmd = New SqlClient.SqlCommand("moddescriptor", conn)
                    oCmd.CommandType = CommandType.StoredProcedure
                    oCmd.Parameters.Add("@mcod", SqlDbType.Char, 16)
                    oCmd.Parameters.Add("@mdes", SqlDbType.Char, 100)
                    oCmd.Parameters.Add("@mdescrip", SqlDbType.Int)
                    oCmd.Parameters.Add("@npart", SqlDbType.Char, 16)

                    oCmd.Parameters("@mcod").Value = fila.Cells("codigo").Value
                    If IsDBNull(fila.Cells("lista").value) Then

                        oCmd.Parameters("@mdes").Value = fila.Cells("valor").value.ToString.ToUpper()

                    Else
                        oCmd.Parameters("@mdes").Value = fila.Cells("valor").value.ToString.ToUpper()
                    End If
                    oCmd.Parameters("@mdescrip").Value = fila.Cells("descriptor").value
                    oCmd.Parameters("@npart").Value = ""

                    ' A row that fails raises out of the loop into the handler below, so later
                    ' rows are not saved while earlier ones stay written.
                    oCmd.ExecuteScalar()
                    oCmd.Dispose()
                Next fila
            Else
                BtoDescriptor.Enabled = False
                Btoquitar.Enabled = False
                MsgBox("Datos Incompletos Verifique", MsgBoxStyle.Exclamation, "Sistema Renvalio")

                Exit Sub

            End If



        Catch exc As Exception
            ' Errors are shown rather than rethrown, so callers carry on as if the save had
            ' finished.
            MsgBox("Error de Aplicación : " & exc.Message, MsgBoxStyle.Information, "Zona Franca")
        End Try

    End Sub

    Sub llenardescriptor()

        Dim dt As New DataTable
        Dim dtf As New DataTable
        Dim cnx As SqlClient.SqlConnection = getConnection()
        Dim cmd As New SqlClient.SqlCommand("busca_descriptor", cnx)
        cmd.Parameters.Add("@xbu", SqlDbType.Char)
        cmd.Parameters("@xbu").Value = TxtCodigo.Text
        cmd.Connection = cnx
        cmd.CommandType = CommandType.StoredProcedure
        dt.TableName = "descriptor"
        ' The reader is read fully into dt before binding, so the grid shows one row for each
        ' descriptor returned for the code.
        dt.Load(cmd.ExecuteReader())
        Try
            Dim da As New SqlClient.SqlDataAdapter(cmd)

            Dim dtg As DataTable = dt

            Datadescriptores.DataSource = dtg

        Catch ex As Exception
            Throw New ApplicationException(ex.Message.ToString)
        Finally

            cmd.Parameters.Clear()

        End Try
        ' Finding no descriptor rows is treated as an unknown product. Answering Yes opens the
        ' product form modally, and focus returns to the code box either way.
        If dt.Rows.Count = 0 Then
            Dim result As MsgBoxResult = MsgBox("Código Producto No Registrado desea Agregar Producto", CType(MsgBoxStyle.YesNo + MsgBoxStyle.Critical + MsgBoxStyle.Question, MsgBoxStyle), "Datos no Existen")
            If result = MsgBoxResult.Yes Then
                Dim busproduct As New frmProductos()
                busproduct.ShowDialog()
                busproduct.Dispose()
            End If
            TxtCodigo.Focus()
        End If
        dt.Dispose()
    End Sub



    ''' <summary>
    ''' Leaving the code shows the product's unit, units per set and tariff, and its descriptors.
    ''' </summary>
    Private Sub TxtCodigo_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TxtCodigo.LostFocus
        ' A blank code skips both the product lookup and the descriptor load.
        If TxtCodigo.Text.Trim = "" Then Exit Sub
        Dim dt As DataTable = consulta("productos1", "@xbusq", TxtCodigo.Text.Trim.ToUpper)
        If dt.Rows.Count > 0 Then
            txtunmedida.Text = dt.Rows(0)("desunidad").ToString.Trim
            txtuset.Text = dt.Rows(0)("uporset")
            marancel = dt.Rows(0)("codara").ToString.Trim
            mdescrip = dt.Rows(0)("descrip").ToString.Trim
        End If
        ' The grid is refilled even when the product lookup found nothing, which lets
        ' llenardescriptor offer to register the product.
        llenardescriptor()
    End Sub

    Private Sub TxtCantidaArancelaria_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
    End Sub

End Class
End Namespace
