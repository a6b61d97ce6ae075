' Voids invoices: the user picks a document type loaded from tipodoc and finds a document through
' frmBuscarAnulaciones. The document is then either voided with the devuelve_saldo1 procedure, or
' its balance is moved to a newly typed number with SpCreaFolio. State passes through shared
' variables rather than parameters: tipodoc is set before the search dialog opens, and mnumint and
' mnota come back from it into Txtfolio and TxtAuxiliar. Company data read at load time is what
' CrearFactura later sends. Database calls here never call Open, so they rely on getConnection
' returning an open connection.
Imports System.Data.SqlClient


Namespace Renvalio
Public Class frmAnulaciones

    Private empresa As String
    Private direccion_empresa As String
    ''' <summary>
    ''' Filled by Busca_datos_empresa at load time. rut_empresa and ley18211 are later passed to
    ''' SpCreaFolio.
    ''' </summary>
    Private rut_empresa As String
    Private ley18211 As Decimal

    Private Sub frmAnulaciones_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim xDt_pago As New DataTable
        Dim cn As SqlClient.SqlConnection = getConnection()
        Dim cmd4 As New SqlClient.SqlCommand
        cmd4.Connection = cn
        cmd4.CommandText = "select descrip,doc from tipodoc where tipo=2 "
        xDt_pago.TableName = "documentos"
        ' DataTable.Load reads every row before returning, so the connection can be closed right
        ' after the combo is bound.
        xDt_pago.Load(cmd4.ExecuteReader)
        With cbodocumentos
            .DataSource = xDt_pago
            .DisplayMember = "descrip"
            .ValueMember = "doc"
        End With
        cn.Close()
        Busca_datos_empresa()
    End Sub
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Set before the dialog opens, so the chosen type is in place during the search and later
        ' in anular and CrearFactura.
        tipodoc = CInt(cbodocumentos.SelectedValue)
        Dim f As New frmBuscarAnulaciones
        f.ShowDialog()
        f.Dispose()
        ' Both shared values are reset to 0 afterwards, so a search that returns nothing leaves
        ' Txtfolio at "0", and Txtfolio_TextChanged then disables Button1.
        Txtfolio.Text = mnumint ' esto es factura
        TxtAuxiliar.Text = mnota
        mnumint = 0
        mnota = 0
    End Sub

    Private Sub Btosalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btosalir.Click
        Me.Close()
    End Sub

    Private Sub Label4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label4.Click

    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Grupo1.Visible = False
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim resp As MsgBoxResult
        resp = MsgBox("Desea Anular Factura ? " & Txtfolio.Text, MsgBoxStyle.Information + MsgBoxStyle.YesNo, "Anulación Facturas")
        If resp = MsgBoxResult.Yes Then
            resp = MsgBox("Traspasa a Otra Factura?", MsgBoxStyle.Information + MsgBoxStyle.YesNo, "Anulación Facturas")
            ' Answering Yes only shows Grupo1 with the folio copied in, and nothing is written
            ' until Button2 is pressed. Answering No voids at once.
            If resp = MsgBoxResult.Yes Then
                Grupo1.Visible = True
                TextFactura.Text = Txtfolio.Text
            Else
                anular()
            End If
        Else
            MsgBox("Acción Cancelada ", vbExclamation, "Anulación Facturas")
        End If
    End Sub

    Sub anular()
        Try
            Using cn As SqlClient.SqlConnection = getConnection()
            Dim cmd4 As New SqlClient.SqlCommand("devuelve_saldo1", cn)
            cmd4.CommandType = CommandType.StoredProcedure
            cmd4.Connection = cn
            ' Values go over as the text in the boxes, so any conversion to numbers is left to the
            ' server.
            Dim pmnum As SqlClient.SqlParameter = cmd4.Parameters.AddWithValue("@mnum", TxtAuxiliar.Text)
            pmnum = cmd4.Parameters.AddWithValue("@factura", Txtfolio.Text)
            pmnum = cmd4.Parameters.AddWithValue("@xcodi", tipodoc)
            pmnum = cmd4.Parameters.AddWithValue("@ma", 3)
            cmd4.ExecuteScalar()
            MsgBox("Documento Anulado ", vbExclamation, "Anulación Facturas")
            End Using
        Catch ex As Exception
            ' Any failure, including a failed connection, ends here with a fixed message, and the
            ' exception details are not shown.
            MsgBox("Error al Anular Factura", MsgBoxStyle.Critical, "Anulación de Facturas")
        End Try
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' An empty box, or one holding only a point, is set to "0" first, because CDbl would throw on it.
        If TxtNfactura.Text = Nothing OrElse TxtNfactura.Text = "." Then
            TxtNfactura.Text = 0
        End If
        ' For example, "0.0" converts to 0 and is refused just like "0".
        If CDbl(TxtNfactura.Text) = 0 Then
            MsgBox("Debe Indicar N° Factura a Crear", MsgBoxStyle.Critical, "Anulación de Facturas")
            TxtNfactura.Focus()
        Else
            CrearFactura()
            Grupo1.Visible = False
        End If
 
    End Sub
    Sub Busca_datos_empresa()
        Dim cn As SqlConnection = getConnection()
        Dim cmd1 As New SqlClient.SqlCommand("datos_empresa", cn)
        cmd1.CommandType = CommandType.StoredProcedure

        'Creamos un objeto DataReader
        Dim sdr As SqlClient.SqlDataReader = cmd1.ExecuteReader
        If sdr.Read Then
            empresa = sdr("nombre").ToString.Trim
            direccion_empresa = sdr("direccion").ToString.Trim
            ' For example, rut "12345678" and digv "9" give "12345678-9". If no row comes back,
            ' these fields keep their defaults and miva is left as it was.
            rut_empresa = sdr("rut").ToString.Trim & "-" & sdr("digv").ToString.Trim
            ley18211 = CDec(sdr("impley"))
            miva = CDec(sdr("iva"))
        End If
        sdr.Close()
        cn.Close()
    End Sub

    ' procedimiento que crea una factura nueva y trapasa saldo a esta nueva con un folio digitado por el usuario julio 2017
    Sub CrearFactura()
        Try
            Using cn As SqlClient.SqlConnection = getConnection()
            Dim cmd4 As New SqlClient.SqlCommand("SpCreaFolio", cn)
            cmd4.CommandType = CommandType.StoredProcedure
            Dim pmnum As SqlClient.SqlParameter = cmd4.Parameters.AddWithValue("@num", TxtAuxiliar.Text)
            pmnum = cmd4.Parameters.AddWithValue("@xfolio", TxtNfactura.Text)
            pmnum = cmd4.Parameters.AddWithValue("@xfolioant", Txtfolio.Text)
            ' Takes the first eight characters of rut_empresa, so "12345678-9" sends "12345678".
            pmnum = cmd4.Parameters.AddWithValue("@rutusu", Mid(rut_empresa, 1, 8))
            pmnum = cmd4.Parameters.AddWithValue("@digusu", digusuario)
            pmnum = cmd4.Parameters.AddWithValue("@xley", ley18211)
            pmnum = cmd4.Parameters.AddWithValue("@doc", tipodoc)
            pmnum = cmd4.Parameters.AddWithValue("@iva", miva)
            pmnum = cmd4.Parameters.AddWithValue("@msg", "")
            ' An output string parameter needs a Size, and the message the procedure writes here
            ' is shown to the user below.
            pmnum.Direction = ParameterDirection.Output
            pmnum.Size = 200
            cmd4.ExecuteScalar()
            MessageBox.Show(cmd4.Parameters("@msg").Value.ToString, "Actualización Registros", MessageBoxButtons.OK, MessageBoxIcon.Information)
            ' The form closes only after a call that did not throw. On an error it stays open with
            ' Grupo1 hidden.
            Me.Close()
            End Using
        Catch ex As Exception
            MsgBox("Error de Aplicación : " & ex.Message, MsgBoxStyle.Information, "Error")
        End Try
    End Sub

    Private Sub TxtNfactura_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TxtNfactura.KeyPress
        Dim num_puntos As Byte = 0
        Dim codigo As String = TxtNfactura.Text
        Dim punto As Char() = New Char(0) {"."c}
        ' Counts the points already typed as the number of pieces minus one. For example, "12.5"
        ' splits into 2 pieces, giving 1 point, so a second point is blocked.
        For i As Integer = 0 To codigo.Split(punto).Length - 1
            num_puntos = num_puntos + 1
        Next
        num_puntos = num_puntos - 1
        If (Not Char.IsDigit(e.KeyChar) And e.KeyChar <> CType(".", Char)) _
            Or (e.KeyChar = CType(".", Char) And num_puntos <> 0) Then
            e.Handled = True
        End If
        ' Backspace is let through even though it is neither a digit nor a point.
        If e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Back) Then
            e.Handled = False
        End If
    End Sub

    Private Sub TxtNfactura_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles TxtNfactura.Validated
        ' An emptied box becomes "0", so Button2_Click always sees a number.
        If TxtNfactura.Text = Nothing Then
            TxtNfactura.Text = 0
        End If
    End Sub

    Private Sub Txtfolio_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Txtfolio.TextChanged
        ' In Visual Basic, comparing a string with Nothing treats it as empty, so Button1 is
        ' enabled only when there is a non-zero folio.
        If Txtfolio.Text <> Nothing AndAlso Txtfolio.Text <> "0" Then
            Button1.Enabled = True
        Else
            Button1.Enabled = False
        End If
    End Sub
End Class
End Namespace
