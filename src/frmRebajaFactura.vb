' Shows an invoice's lines with their cost and sale totals, and sends a percentage discount for
' that invoice to a stored procedure. Button3 runs the search dialog, copies mnumerofactura and
' mnumint into the locked folio and invoice boxes, then calls detalle. Button1 sends the folio,
' the remaining percentage and the checkbox flag to Sprebaja, then calls detalle again to refresh
' the grid and totals. The folio text goes to both procedures as an Int parameter, so it must hold
' a whole number.
Imports System.Data.SqlClient
Namespace Renvalio
Public Class frmRebajaFactura
    Dim clValida As New ClValidacion.ValidaTexts

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Dim FrmLp As New fmrBuscarFacturas
        FrmLp.ShowDialog()
        FrmLp.Dispose()
        Txtfolio.Enabled = False
        Txtfactura.Enabled = False
        ' The folio box is what detalle and Button1 later send as the invoice number.
        Txtfolio.Text = mnumerofactura
        Txtfactura.Text = mnumint
        Try
            detalle()
        Catch ex As Exception
            MsgBox("Error de Aplicación : " + ex.Message, MsgBoxStyle.Information, "Error")
        End Try
    End Sub
    Sub detalle()
        ' The connection is used without calling Open, so getConnection must return it already
        ' open.
        Using VarConexion As SqlConnection = getConnection()
        Dim drdetalle As DataRow
        Dim dtdetalle As New DataTable
        Dim dtdeitem As New DataTable
        Dim cmdetalle As New SqlCommand("SpFactura", VarConexion)
        cmdetalle.Parameters.Add("@xbus", SqlDbType.Int)
        cmdetalle.Parameters("@xbus").Value = Txtfolio.Text
        cmdetalle.CommandType = CommandType.StoredProcedure
        dtdetalle.TableName = "detallenota"
        dtdeitem.TableName = "deitem"
        dtdetalle.Load(cmdetalle.ExecuteReader())
        dtdeitem.Load(cmdetalle.ExecuteReader())
        Dim costo As Decimal
        Dim vtauni As Decimal
        Try
            Dim adapter As New SqlDataAdapter(cmdetalle)
            Datadetalle.DataSource = dtdetalle

            For Each drdetalle In dtdetalle.Rows
                ' Each line is rounded before it is added, for example 2.333 × 3 = 6.999, which
                ' adds 7.00.
                costo = costo + Math.Round(drdetalle.Item("cifuni") * drdetalle.Item("cantidad"), 2)
                vtauni = vtauni + Math.Round(drdetalle.Item("vtauni") * drdetalle.Item("cantidad"), 2)
            Next
        Catch ex As Exception
            ' Only the message is kept; the calling handler shows it in a MsgBox.
            Throw New System.ApplicationException(ex.Message.ToString)
        End Try
        Txttotalcif.Text = costo
        txttotal.Text = vtauni
        VarConexion.Close()
        End Using
    End Sub
    Private Sub frmRebajaFactura_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Txtfolio.Enabled = False
        Txtfactura.Enabled = False
    End Sub
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim rebaja As Decimal
        Try
            Dim vrCheck As New Integer
            ' The checkbox is sent to @rcif as 1 or 0.
            If Ccif.Checked = True Then
                vrCheck = 1
            Else
                vrCheck = 0
            End If
            If txtrebaja.Text = "" Then
                ' An empty box counts as a 0% discount.
                txtrebaja.Text = 0
            End If
            ' The remaining percentage is sent, so 15 gives 85 and an empty box gives 100; text
            ' that CDbl cannot read falls to the Catch.
            rebaja = 100 - CDbl(txtrebaja.Text)
            Using conn = getConnection() 'Abrir conexion
            Dim cmd As New SqlCommand("Sprebaja", conn)
            cmd.Parameters.Add("@num", SqlDbType.Int)
            cmd.Parameters("@num").Value = Txtfolio.Text
            cmd.Parameters.Add("@rebaja", SqlDbType.Decimal)
            cmd.Parameters("@rebaja").Value = rebaja
            cmd.Parameters.Add("@rcif", SqlDbType.Int)
            cmd.Parameters("@rcif").Value = vrCheck
            cmd.CommandType = CommandType.StoredProcedure
            cmd.ExecuteScalar()
            End Using
            rebaja = Nothing
            MsgBox("Porcentaje aplicado con exito", MsgBoxStyle.Information, "RenvaLio_SVE")
            detalle()
        Catch ex As Exception
            MsgBox("Error de Aplicación : " + ex.Message, MsgBoxStyle.Information, "Error")
        End Try
    End Sub
    Private Sub txtrebaja_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtrebaja.KeyPress
        clValida.NumeroDec(e, txtrebaja, 2)
    End Sub
End Class
End Namespace
