' Form for looking up and changing the dollar value for a chosen date. On load it fills the
' destination combo from the "modulos" stored procedure. The search button puts the value found
' for the picked date into the text box. The save button checks the entry, then calls grabarDolar
' and then ModificaVtasModulo with the date, the value and the selected bodega, and resets the box
' to 0.
Imports System.Data.SqlClient
Namespace Renvalio
Public Class frmModificaDolar

    Dim p As Date
    Private clValida As New ClValidacion.ValidaTexts

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click


        Dim _existedolar As Decimal
        p = Datedolar.Value
        _existedolar = BuscarDolar(p)

        If mdolar <> 0 Then
            txtdolar.Text = _existedolar
        End If

       
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Me.Close()
    End Sub

    Private Sub Txtdolar_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtdolar.KeyPress

        ' A typed comma is swapped for a period, so "12,5" is entered as "12.5".
        If e.KeyChar.ToString = "," Then
            e.KeyChar = "."
        End If
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' OrElse compares with 0 only when the text is numeric, so "abc" or "0" shows the message
        ' and nothing is saved.
        If Not IsNumeric(txtdolar.Text) OrElse txtdolar.Text = 0 Then
            MsgBox("Debe Ingresar Dolar Observado ", MsgBoxStyle.Information, "Ingreso Sistema")
            Exit Sub
        End If

        Call grabarDolar(Datedolar.Value, txtdolar.Text)
        Call ModificaVtasModulo(Datedolar.Value, txtdolar.Text, CboDestino.SelectedValue)
        MsgBox("Dolar Actualizado", MsgBoxStyle.Exclamation, "Renvalio-SVE")
        Me.txtdolar.Text = 0


    End Sub

    Private Sub frmModificaDolar_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        txtdolar.Text = 0
        Dim cn As SqlConnection = getConnection()
        Dim dt As New DataTable
        Dim cmd As New SqlCommand("modulos", cn)
        cmd.Parameters.Add("@xbusq", SqlDbType.Int)
        cmd.Parameters("@xbusq").Value = 1
        cmd.Connection = cn
        cmd.CommandType = CommandType.StoredProcedure
        dt.TableName = "recintos"
        dt.Load(cmd.ExecuteReader)
        With CboDestino
            .DataSource = dt
            ' Each row shows descrip, while its bodega is the value passed to ModificaVtasModulo
            ' when saving.
            .DisplayMember = "descrip"
            .ValueMember = "bodega"
            .SelectedValue = 2
        End With

    End Sub

    Private Sub Label2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label2.Click

    End Sub
End Class
End Namespace
