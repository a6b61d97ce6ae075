' A Windows form that takes an internal document number, loads that document's header and detail
' rows, and then writes each detail row into inventory. The number is typed or picked through
' frmZetasTerminados. Leaving the number box calls busca_detalle_zeta and buscazeta, which fill
' the shared drca dataset and the header-derived fields. Button1 then sends each detail row to
' ingreso_zeta_saldos inside one transaction. The load on losing focus must run before Button1,
' because Button1 reads only what that load left in drca and the fields, together with variables
' declared outside this class such as mdolar, mdoc and numeroLegal.
Imports System.Data.SqlClient
Namespace Renvalio
Public Class frmTraspasoinventario
    ''' <summary>
    ''' Holds the "Cabecera" and "Detail" tables loaded by Txtnumint_LostFocus, which Button1_Click
    ''' later reads back.
    ''' </summary>
    Dim drca As New DataSet
    Dim tipodocumento As Integer
    Dim cifpes As String
    Dim ingzeta As String
    Dim mmoneda As String
    Dim mprove As Integer
    Dim costopes As String
    Dim mdescrip As String
    Dim mingreso As Integer
    ''' <summary>
    ''' The dialog is expected to leave its choice in mnumint and mdolar. mnumint is reset to 0
    ''' after it is read, and focus returns to the box so that leaving it triggers the header and
    ''' detail load.
    ''' </summary>
    Private Sub Btobuscar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btobuscar.Click
        Dim frmZeta As New frmZetasTerminados
        frmZeta.ShowDialog()
        frmZeta.Dispose()
        Txtnumint.Text = mnumint
        Txtdolar.Text = mdolar
        mnumint = 0
        Txtnumint.Focus()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub
    ''' <summary>
    ''' Lets through only digits, one decimal point and backspace. The point count is the number of
    ''' Split parts minus one: "12.5" splits into 2 parts, so b is 1 and a second point is rejected,
    ''' while an empty box gives 1 part and b is 0.
    ''' </summary>
    Private Sub Txtnumint_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Txtnumint.KeyPress

        Dim cuenta As String = Txtnumint.Text
        Dim b As Byte = 0
        For Each subcadena As String In cuenta.Split(".")
            b += 1
        Next
        b -= 1
        If (Not Char.IsDigit(e.KeyChar) And Not e.KeyChar = ".") Or (e.KeyChar = "." And Not b = 0) Then
            e.Handled = True
        End If
        ' Backspace is re-enabled after the filter above, because it is neither a digit nor a
        ' point.
        If e.KeyChar = Chr(8) Then
            e.Handled = False
        End If
    End Sub

    Private Sub Txtnumint_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txtnumint.LostFocus
        ' An empty box or a lone point cannot be sent as an Int parameter, so no query is run.
        If Txtnumint.Text = vbNullString Or Txtnumint.Text = "." Then
            Exit Sub
        End If
        Dim c As SqlConnection = getConnection()
        Dim cm As New SqlCommand("busca_detalle_zeta", c)
        cm.Parameters.Add("@numint", SqlDbType.Int)
        cm.Parameters("@numint").Value = Txtnumint.Text
        cm.Connection = c
        cm.CommandType = CommandType.StoredProcedure
        Dim dadetalle As New SqlDataAdapter(cm)
        Dim cmCabecera As New SqlCommand("buscazeta", c)
        cmCabecera.Parameters.Add("@xbusq", SqlDbType.Int)
        cmCabecera.Parameters("@xbusq").Value = Txtnumint.Text
        cmCabecera.Connection = c
        cmCabecera.CommandType = CommandType.StoredProcedure
        Dim daCabecera As New SqlDataAdapter(cmCabecera)
        ' The dataset is cleared first, so rows from an earlier number do not stay alongside the
        ' new ones.
        drca.Clear()
        daCabecera.Fill(drca, "Cabecera")
        dadetalle.Fill(drca, "Detalle")
        c.Close()
        Txtnumerovis.Text = vbNullString
        For Each r As DataRow In drca.Tables("cabecera").Rows
            ' The fields are overwritten per header row, so with several rows the last one wins.
            ' With no rows, the visa number stays empty and the document cannot be entered.
            Txtnumerovis.Text = r("numvis")
            Datefechavis.Value = r("fechavis")
            Datedocumento.Value = r("fecha")
            tipodocumento = r("tipdoc")
            numeroLegal = r("numlegal")
            mmoneda = r("codmon")
            ' A null rutr2 falls back to provider 2.
            If IsDBNull(r("rutr2")) Then
                mprove = 2
            Else
                mprove = r("rutr2")
            End If
            ' After the origin lookup runs, the current mdoc value is copied into mingreso.
            Dim bus As New ClTipoDoc
            With bus
                .buscatipodoc(r("origen"))
            End With
            mingreso = mdoc
        Next

    End Sub

    Private Sub Txtnumint_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Txtnumint.TextChanged

    End Sub

    ''' <summary>
    ''' Writes every loaded detail row to inventory. It first refuses a number equal to zero and a
    ''' document with no visa number.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        If Txtnumint.Text = vbNullString Then
            Txtnumint.Text = 0
        End If
        ' The text is compared as a number, so "0" and "0.00" both count as not found.
        If Txtnumint.Text = 0.0 Then
            MsgBox("N° Auxiliar no encontrado", MsgBoxStyle.Exclamation, "Ingreso Zeta a Inventario")
            Txtnumint.Focus()
            Exit Sub
        End If
        If Txtnumerovis.Text = vbNullString Then
            MsgBox("No es Posible Ingresar N° Auxiliar , No se encuentra Visado", MsgBoxStyle.Exclamation, "Ingreso Zeta a Inventario")
            Txtnumint.Focus()
            Exit Sub
        End If
        Dim c As SqlConnection = getConnection()
        Dim cmde As New SqlCommand("ingreso_zeta_saldos", c)
        cmde.CommandType = CommandType.StoredProcedure
        cmde.Parameters.Add("@xNroint", SqlDbType.Int)
        cmde.Parameters.Add("@xNrovis", SqlDbType.Int)
        cmde.Parameters.Add("@xFecha", SqlDbType.DateTime)
        cmde.Parameters.Add("@xFechavis", SqlDbType.DateTime)
        cmde.Parameters.Add("@xTipdoc", SqlDbType.Int)
        cmde.Parameters.Add("@xAno", SqlDbType.Int)
        cmde.Parameters.Add("@xItem", SqlDbType.Int)
        cmde.Parameters.Add("@xSaldoini", SqlDbType.Decimal, 10, 2)
        cmde.Parameters.Add("@xSaldodoc", SqlDbType.Decimal, 10, 2)
        cmde.Parameters.Add("@xSaldofis", SqlDbType.Decimal, 10, 2)
        cmde.Parameters.Add("@xCifuni", SqlDbType.Decimal, 15, 4)
        cmde.Parameters.Add("@xCosto", SqlDbType.Decimal, 15, 2)
        cmde.Parameters.Add("@xCifpesos", SqlDbType.Int)
        cmde.Parameters.Add("@xCostopes", SqlDbType.Int)
        cmde.Parameters.Add("@xCodigo", SqlDbType.Char, 16)
        cmde.Parameters.Add("@xUmed", SqlDbType.Char, 10)
        cmde.Parameters.Add("@xDescrip", SqlDbType.Char, 200)
        cmde.Parameters.Add("@xBodega", SqlDbType.Int)
        cmde.Parameters.Add("@xUset", SqlDbType.Int)
        cmde.Parameters.Add("@xCodara", SqlDbType.Char, 8)
        cmde.Parameters.Add("@xdolar", SqlDbType.Decimal, 10, 2)
        cmde.Parameters.Add("@xzeta", SqlDbType.Char, 17)
        cmde.Parameters.Add("@xmoneda", SqlDbType.Int)
        cmde.Parameters.Add("@prove", SqlDbType.Int)
        cmde.Parameters.Add("@doc", SqlDbType.Int)
        cmde.Parameters.Add("@precio", SqlDbType.Decimal, 18, 2)
        cmde.Parameters.Add("@paisproc", SqlDbType.Int)
        cmde.Parameters.Add("@Totbultos", SqlDbType.Int)
        cmde.Parameters.Add("@CantBultos", SqlDbType.Int)
        cmde.Parameters.Add("@PesoBultos", SqlDbType.Decimal)
        cmde.Parameters.Add("@numlegal", SqlDbType.VarChar, 15)
        ' All detail rows share one transaction. Any row that fails rolls back every row already
        ' written, and the number box is reset to 0.
        Dim tr As SqlTransaction = c.BeginTransaction()
        cmde.Transaction = tr
        Try
            For Each d As DataRow In drca.Tables("detalle").Rows
                cmde.Parameters("@xNroint").Value = Txtnumint.Text
                cmde.Parameters("@xNrovis").Value = Txtnumerovis.Text
                cmde.Parameters("@xFecha").Value = Datedocumento.Value
                cmde.Parameters("@xFechavis").Value = Datefechavis.Value
                cmde.Parameters("@xTipdoc").Value = tipodocumento
                ' The year comes from the visa date, not the document date.
                cmde.Parameters("@xAno").Value = Year(Datefechavis.Value)
                cmde.Parameters("@xItem").Value = d("numite")
                ' The initial, document and physical balances all start at the row quantity.
                cmde.Parameters("@xSaldoini").Value = d("cant")
                cmde.Parameters("@xSaldodoc").Value = d("cant")
                cmde.Parameters("@xSaldofis").Value = d("cant")
                ' When the header currency code is 13, the unit value goes to @xCifuni, @xCosto
                ' and @precio, and the peso fields get 0. For any other code it goes to
                ' @xCifpesos, @xCostopes and @precio, and the first two get 0.
                If mmoneda = 13 Then
                    cmde.Parameters("@xCifuni").Value = d("cifuni")
                    cmde.Parameters("@xCosto").Value = d("cifuni")
                    cmde.Parameters("@precio").Value = d("cifuni")
                    cmde.Parameters("@xCostopes").Value = 0
                    cmde.Parameters("@xCifpesos").Value = 0
                Else
                    cmde.Parameters("@xCifuni").Value = 0
                    cmde.Parameters("@xCosto").Value = 0
                    cmde.Parameters("@xCifpesos").Value = d("cifuni")
                    cmde.Parameters("@xCostopes").Value = d("cifuni")
                    cmde.Parameters("@precio").Value = d("cifuni")

                End If
                cmde.Parameters("@paisproc").Value = d("paisprocedencia")
                cmde.Parameters("@xCodigo").Value = d("codprodint")
                cmde.Parameters("@xUmed").Value = d("unimed")
                ' With a positive units-per-set value, the count is appended to the description.
                ' For example, "TORNILLO" with uporset 4 becomes "TORNILLO  4 (UN x SET) ", with
                ' two spaces because Str adds a leading space to a positive number. A non-null
                ' organismo is appended at the end in either branch.
                If d("uporset") > 0 Then
                    If IsDBNull(d("organismo")) Then
                        mdescrip = RTrim(d("descrip")) & " " & Str(d("uporset")) & " (UN x SET) "
                    Else
                        mdescrip = RTrim(d("descrip")) & " " & Str(d("uporset")) & " (UN x SET)  " & RTrim(d("organismo"))

                    End If
                Else
                    If IsDBNull(d("organismo")) Then

                        mdescrip = RTrim(d("descrip"))

                    Else
                        mdescrip = RTrim(d("descrip")) & " " & RTrim(d("organismo"))
                    End If

                End If
                cmde.Parameters("@xDescrip").Value = mdescrip
                cmde.Parameters("@xBodega").Value = d("boddes")
                cmde.Parameters("@xUset").Value = d("uporset")
                cmde.Parameters("@xCodara").Value = d("codara")
                cmde.Parameters("@xdolar").Value = mdolar
                ' Builds the key as type-year-visa-item. Mid takes the year from its third digit,
                ' so 2024 gives "24", the visa is zero-padded to six digits and the item to three.
                ' For example, type 5, year 2024, visa 123 and item 7 give "5-24-000123-007".
                ingzeta = tipodocumento & "-" & Mid(Year(Datefechavis.Value), 3, 4) & "-" & Txtnumerovis.Text.ToString.PadLeft(6, "0") & "-" & Format(d("numite"), "000")
                cmde.Parameters("@xzeta").Value = ingzeta
                cmde.Parameters("@xmoneda").Value = mmoneda
                cmde.Parameters("@prove").Value = mprove
                cmde.Parameters("@doc").Value = mdoc
                ' The package fields are always sent as 0 from this form.
                cmde.Parameters("@Totbultos").Value = 0
                cmde.Parameters("@CantBultos").Value = 0
                cmde.Parameters("@PesoBultos").Value = 0
                cmde.Parameters("@numlegal").Value = numeroLegal
                cmde.ExecuteScalar()
                cmde.Dispose()
            Next

            tr.Commit()
            MsgBox("Documento Ingresado... ", MsgBoxStyle.Information, "Ingreso")
        Catch ex As Exception
            tr.Rollback()
            MsgBox("Error al Ingresar Documento: " & ex.Message, MsgBoxStyle.Exclamation, "Error")
            Txtnumint.Text = 0

        Finally
            c.Close()
        End Try

    End Sub

    ''' <summary>
    ''' Starts the number at 0 and shows the current mdolar value.
    ''' </summary>
    Private Sub frmTraspasoinventario_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Txtnumint.Text = 0
        Txtdolar.Text = mdolar
    End Sub

    ''' <summary>
    ''' Refills an empty box with 0, so Button1's numeric comparison has a value to check.
    ''' </summary>
    Private Sub Txtnumint_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Txtnumint.Validating
        If Txtnumint.Text = vbNullString Then
            Txtnumint.Text = 0
        End If
    End Sub

End Class
End Namespace
