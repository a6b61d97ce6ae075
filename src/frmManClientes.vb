' Maintains client records on a Windows Forms screen backed by SQL Server stored procedures. Load
' fills each lookup combo from the database. A client is then reached by typing a code or picking
' one in the search dialog, and entering or leaving the code field reads that record into the
' controls. Saving sends every field to ing_clientes, treats code 0 as a new client and shows the
' number the procedure hands back, then clears the form. Deleting sends the current code to
' eliminar_cli. Key and validation handlers keep Txtrut and Txtpasaporte to digits, fill empty
' identifiers with 0, and compare Txtdig with a check digit computed from Txtrut.
Namespace Renvalio
Public Class frmManClientes
    ''' <summary>
    ''' Trimmed descrip of the recinto found by Cborecintos_LostFocus. TxtDireccion_GotFocus appends
    ''' it to a blank address, so it stays Nothing and adds nothing until the recinto combo has lost
    ''' focus at least once.
    ''' </summary>
    Dim mrecintos As String
    ''' <summary>
    ''' Check digit last computed by Txtdig_Validating, held as text ("K", "0" or a digit 1 to 9) so
    ''' it can be compared with the trimmed Txtdig.
    ''' </summary>
    Dim Validar_Rut As String

    ''' <summary>
    ''' Turns Enter into Tab so Enter walks the fields in tab order; a form only sees its child
    ''' controls' keys here when KeyPreview is on.
    ''' </summary>
    Private Sub frmManClientes_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
        If e.KeyChar = Convert.ToChar(Keys.Return) Then
            SendKeys.Send("{TAB}")

        End If
    End Sub

    ''' <summary>
    ''' Loads each lookup combo through the connection from getConnection, binding descrip as text
    ''' and codigo as value; the client types combo uses other columns (see detallestipoClientes).
    ''' </summary>
    Private Sub frmManClientes_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim connection As Data.SqlClient.SqlConnection
        Dim dt As New DataTable
        ' Seeding 0 gives the numeric "> 0" checks on the code field, the check digit calculation
        ' and the save procedure a number instead of empty text.
        Txtrut.Text = 0
        Txtpasaporte.Text = 0
        txtcodcliente.Text = 0
        connection = getConnection()
        Dim dtr As New DataTable
        Dim cmd As New SqlClient.SqlCommand("recintos", connection)
        cmd.Connection = connection
        cmd.CommandType = CommandType.StoredProcedure

        dtr.TableName = "recinto"
        dtr.Load(cmd.ExecuteReader)
        With Cborecintos
            .DataSource = dtr
            .DisplayMember = "descrip"
            .ValueMember = "codigo"
        End With

        Dim dfe As New DataTable
        Dim cmdcomprador As New SqlClient.SqlCommand
        cmdcomprador.Connection = connection
        ' Plain SQL with the default CommandType of Text, unlike the other lookups, which call
        ' stored procedures.
        cmdcomprador.CommandText = "select * from tipocomprador"
        dfe.TableName = "destino"
        dfe.Load(cmdcomprador.ExecuteReader)
        With cboTipoComprador
            .DataSource = dfe
            .DisplayMember = "descrip"
            .ValueMember = "codigo"
        End With

        Dim dtm As New DataTable
        Dim cmdcomuna As New SqlClient.SqlCommand("SpComunas", connection)
        cmdcomuna.Connection = connection
        cmdcomuna.CommandType = CommandType.StoredProcedure
        dtm.TableName = "ticomuna"
        dtm.Load(cmdcomuna.ExecuteReader)
        With cbocomuna
            .DataSource = dtm
            .DisplayMember = "descrip"
            .ValueMember = "codigo"
        End With

        Dim cmdpais As New SqlClient.SqlCommand("paises", connection)
        cmdpais.Connection = connection
        cmdpais.CommandType = CommandType.StoredProcedure
        dt.TableName = "paisorigen"
        dt.Load(cmdpais.ExecuteReader)
        With CbopaisProcedencia
            .DataSource = dt
            .DisplayMember = "descrip"
            .ValueMember = "codigo"
            .SelectedValue = 997
        End With

        Txtrut.Focus()

        detallestipoClientes()
        ''' aduanas
        Dim cmdaduana As New SqlClient.SqlCommand("adunas", connection)
        Dim cmdava As New SqlClient.SqlCommand("avan", connection)
        Dim cmdtvia As New SqlClient.SqlCommand("via_transportes", connection)
        Dim dtvia As New DataTable
        Dim dta As New DataTable
        Dim dtava As New DataTable
        With cmdava
            .Connection = connection
            .CommandType = CommandType.StoredProcedure
        End With
        dtava.TableName = "avanzadas"
        dtava.Load(cmdava.ExecuteReader)
        With CboAvanzadas
            .DataSource = dtava
            .DisplayMember = "descrip"
            .ValueMember = "codigo"
            .SelectedValue = -1
        End With
        With cmdaduana
            .Connection = connection
            .CommandType = CommandType.StoredProcedure
        End With
        dta.TableName = "aduadj"
        dta.Load(cmdaduana.ExecuteReader)
        With CboAduana
            .DataSource = dta
            .DisplayMember = "descrip"
            .ValueMember = "codigo"
            ' With no selection, SelectedValue is Nothing, and Btograbar then sends 0 for @aduana.
            .SelectedIndex = -1
        End With
        With cmdtvia
            .Connection = connection
            .CommandType = CommandType.StoredProcedure
        End With
        dtvia.TableName = "vias"
        dtvia.Load(cmdtvia.ExecuteReader)
        With Cbotransporte
            .DataSource = dtvia
            .DisplayMember = "descrip"
            .ValueMember = "codigo"
            ' Same as CboAduana: no selection here becomes @via = 0 on save.
            .SelectedIndex = -1
        End With
    End Sub
    Sub detallestipoClientes()
        Dim dt As New DataTable
        Dim cn As SqlClient.SqlConnection = getConnection()
        Dim cmd As New SqlClient.SqlCommand("SpTiposClientes", cn)
        cmd.Connection = cn
        cmd.CommandType = CommandType.StoredProcedure
        dt.Load(cmd.ExecuteReader)
        With CboTiposclientes
            .DataSource = dt
            .DisplayMember = "TipoCliente"
            .ValueMember = "IdtipoCliente"
        End With
    End Sub

    Private Sub Btosalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btosalir.Click
        Me.Close()
    End Sub

    Private Sub TxtDirección_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TxtDireccion.GotFocus
        ' Prefills only an empty address (empty text equals Nothing in VB string comparison), so a
        ' typed or loaded address is kept. Example: Txtmanzana "12", Txtgalpon "B", mrecintos
        ' "NORTE" give "MANZANA 12  GALPON B NORTE".
        If TxtDireccion.Text = Nothing Then
            If Not Txtmanzana.Text = Nothing Then
                TxtDireccion.Text = " MANZANA " & Txtmanzana.Text.Trim & " "
            End If
            If Not Txtgalpon.Text = Nothing Then
                TxtDireccion.Text = TxtDireccion.Text.Trim & "  GALPON " & Txtgalpon.Text.Trim
            End If
            TxtDireccion.Text = TxtDireccion.Text.Trim & " " & mrecintos

        End If
    End Sub
    Private Sub TxtDirección_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TxtDireccion.TextChanged

    End Sub
    ''' <summary>
    ''' Fetches the selected recinto's description with Buscar_recintos and caches it in mrecintos
    ''' for the address prefill; when no row comes back mrecintos keeps its previous value, and any
    ''' exception only shows the "Debe seleccionar Recinto" message.
    ''' </summary>
    Private Sub Cborecintos_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Cborecintos.LostFocus
        Try
            Dim cn As Data.SqlClient.SqlConnection = getConnection()
            Dim cmd As New SqlClient.SqlCommand("Buscar_recintos", cn)
            ' Declared Char(4), so the selected codigo travels as fixed-length text of up to 4
            ' characters.
            cmd.Parameters.Add("@codigo", SqlDbType.Char, 4)
            cmd.Parameters("@codigo").Value = Cborecintos.SelectedValue
            With cmd
                .Connection = cn
                .CommandType = CommandType.StoredProcedure
            End With
            Dim dr As SqlClient.SqlDataReader
            dr = cmd.ExecuteReader()
            If dr.Read Then
                mrecintos = dr.Item("descrip").ToString.Trim

            End If
        Catch ex As Exception
            MsgBox("Debe seleccionar Recinto ", MsgBoxStyle.Exclamation, "Ingreso Clientes")
        End Try
    End Sub

    ''' <summary>
    ''' Accepts digits, at most one "." and Backspace; every other key is swallowed through
    ''' e.Handled. count ends as the number of dots already typed: "12.345" splits into 2 parts, so
    ''' count is 1 and another "." is refused.
    ''' </summary>
    Private Sub Txtrut_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Txtrut.KeyPress

        Dim i As Integer
        Dim myStr As String
        Dim count As Byte = 0
        myStr = Txtrut.Text

        Dim substrings() As String = myStr.Split(".")
        For i = 0 To substrings.Length - 1
            count += 1
        Next
        ' Parts minus one equals the dots present; text without a dot is one part, so count
        ' becomes 0 and one "." is still allowed.
        count -= 1

        '''  verificamos primero que solo se ingresen numeros  no comas ni puntos
        If (Not Char.IsDigit(e.KeyChar) And e.KeyChar <> "."c) Or (e.KeyChar = "."c And count <> 0) Then
            ''''' verificamos segundo que solo se ingrese un  punto (.)
            e.Handled = True
        End If
        ''' as pulsado la tecla retroceso?
        If e.KeyChar = ChrW(Keys.Back) Then
            ' Backspace is not a digit, so the check above has just swallowed it; clearing Handled
            ' lets it delete.
            e.Handled = False
        End If
    End Sub

    ''' <summary>
    ''' Same filter as Txtrut_KeyPress: digits, a single "." and Backspace.
    ''' </summary>
    Private Sub Txtpasaporte_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Txtpasaporte.KeyPress
        Dim i As Integer
        Dim myStr As String
        Dim count As Byte = 0
        myStr = Txtpasaporte.Text

        Dim substrings() As String = myStr.Split(".")
        For i = 0 To substrings.Length - 1
            count += 1
        Next
        count -= 1

        '''  verificamos primero que solo se ingresen numeros  no comas ni puntos
        If (Not Char.IsDigit(e.KeyChar) And e.KeyChar <> "."c) Or (e.KeyChar = "."c And count <> 0) Then
            ''''' verificamos segundo que solo se ingrese un  punto (.)
            e.Handled = True
        End If
        ''' as pulsado la tecla retroceso?
        If e.KeyChar = ChrW(Keys.Back) Then
            e.Handled = False
        End If
    End Sub

    ''' <summary>
    ''' Requires a name and an address, then passes every field to ing_clientes. Any exception while
    ''' building or running the command only shows "Error de Datos verifique" and leaves the form
    ''' untouched.
    ''' </summary>
    Private Sub Btograbar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btograbar.Click
        If Txtnombre.Text = Nothing Then
            MsgBox("Debe Indicar Nombre o  Razon Social ", MsgBoxStyle.Exclamation, "Ingreso Clientes")
            Txtnombre.Focus()
            Exit Sub
        End If
        If TxtDireccion.Text = Nothing Then
            MsgBox("Debe Indicar Dirección de Cliente ", MsgBoxStyle.Exclamation, "Ingreso Clientes")
            TxtDireccion.Focus()
            Exit Sub
        End If

        Dim cn As Data.SqlClient.SqlConnection = getConnection()
        Dim cmd As New SqlClient.SqlCommand("ing_clientes", cn)
        Try
            With cmd
                .CommandType = CommandType.StoredProcedure
                Dim cantidad As SqlClient.SqlParameter
                cantidad = .Parameters.AddWithValue("@xnombres", Txtnombre.Text)
                cantidad = .Parameters.AddWithValue("@xrut", Txtrut.Text)
                cantidad = .Parameters.AddWithValue("@xdig", Txtdig.Text)
                cantidad = .Parameters.AddWithValue("@xpasaporte", Txtpasaporte.Text)
                ' For these four combos an empty selection falls back to "03" for recinto and 0
                ' for aduana, avanzada and via; the other combos are sent as their SelectedValue
                ' stands.
                If Cborecintos.SelectedValue = Nothing Then
                    cantidad = .Parameters.AddWithValue("@xrecinto", "03")
                Else
                    cantidad = .Parameters.AddWithValue("@xrecinto", Cborecintos.SelectedValue)
                End If
                cantidad = .Parameters.AddWithValue("@tipocliente", CboTiposclientes.SelectedValue)
                If CboAduana.SelectedValue = Nothing Then
                    cantidad = .Parameters.AddWithValue("@aduana", 0)
                Else
                    cantidad = .Parameters.AddWithValue("@aduana", CboAduana.SelectedValue)
                End If
                If CboAvanzadas.SelectedValue = Nothing Then
                    cantidad = .Parameters.AddWithValue("@avanzada", 0)
                Else
                    cantidad = .Parameters.AddWithValue("@avanzada", CboAvanzadas.SelectedValue)
                End If
                If Cbotransporte.SelectedValue = Nothing Then
                    cantidad = .Parameters.AddWithValue("@via", 0)
                Else
                    cantidad = .Parameters.AddWithValue("@via", Cbotransporte.SelectedValue)
                End If
                cantidad = .Parameters.AddWithValue("@xmanzana", Txtmanzana.Text)
                cantidad = .Parameters.AddWithValue("@xgalpon", Txtgalpon.Text)
                cantidad = .Parameters.AddWithValue("@xdireccion", TxtDireccion.Text.ToUpper)
                cantidad = .Parameters.AddWithValue("@mark", Txtmark.Text.ToUpper)
                cantidad = .Parameters.AddWithValue("@pais", CbopaisProcedencia.SelectedValue)
                cantidad = .Parameters.AddWithValue("@xcodigo", txtcodcliente.Text)
                cantidad = .Parameters.AddWithValue("@numero", Txtnumero.Text)
                cantidad = .Parameters.AddWithValue("@comuna", cbocomuna.SelectedValue)
                cantidad = .Parameters.AddWithValue("@tipocomprador", cboTipoComprador.SelectedValue)
                ' @num is made an output parameter below, and its Value is read once ExecuteScalar
                ' has run.
                cantidad = .Parameters.AddWithValue("@num", SqlDbType.Int)
                cantidad.Direction = ParameterDirection.Output
                cantidad.Size = 9
                .ExecuteScalar()
                ' Code 0 marks a new client, so only then is the number from @num shown; it stays
                ' visible while the confirmation is open and is replaced when the form is cleared.
                If txtcodcliente.Text = 0 Then
                    txtcodcliente.Text = .Parameters("@num").Value.ToString()
                End If
                MsgBox("Cliente Ingresado Correctamente", MsgBoxStyle.Exclamation, "Ingreso Clientes")
                .Dispose()
                ' clearControls empties every field, so the code is set back to 0 to restore the
                ' new-client state the code handlers and the next save rely on.
                funciones.clearControls(Me)
                txtcodcliente.Text = 0
                Txtrut.Focus()
            End With
        Catch ex As Exception
            MsgBox("Error de Datos verifique", MsgBoxStyle.Exclamation, "Ingreso Clientes")
        End Try
    End Sub

    ''' <summary>
    ''' Computes a modulo-11 check digit from Txtrut without dots and compares it with Txtdig.
    ''' e.Cancel is never set, so a mismatch shows the message and moves focus to Txtrut instead of
    ''' holding it on Txtdig.
    ''' </summary>
    Private Sub Txtdig_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Txtdig.Validating
        Dim CalculoC As Integer
        Dim Contador As Integer
        Dim PosX As Integer
        Dim Posicion As Integer
        Dim Resp As Integer
        Dim Rut As String
        Dim Serie(10) As Integer
        Dim Digito As String

        Rut = Txtrut.Text.Trim.Replace(".", "")
        ' The two loops fill Serie(1..10) with 5,4,3,2,7,6,5,4,3,2 and leave Serie(0) at 0; read
        ' from the right this is the repeating 2 to 7 weight cycle.
        PosX = 1
        ''''''''''''''''''''''' Serie de Pesos
        For Contador = 5 To 2 Step -1
            Serie(PosX) = Contador
            PosX += 1
        Next
        For Contador = 7 To 2 Step -1
            Serie(PosX) = Contador
            PosX += 1
        Next
        ' Right-aligns the digits so the last one meets Serie(10) = 2. Example "12345678": length
        ' 8, PosX 3, weights 3,2,7,6,5,4,3,2, weighted sum 138.
        PosX = (10 - (Len(Rut) - 1))
        Posicion = 1
        CalculoC = 0
        For Contador = PosX To 10
            ' Val of a non-digit character is 0, so such a character adds nothing to the sum.
            Digito = Mid(Rut, Posicion, 1)
            CalculoC = CalculoC + (Serie(Contador) * Val(Digito))
            Posicion += 1
        Next
        '''''''' Calculo del Digito Verificador
        Resp = CalculoC Mod 11
        ' Continuing the example, 138 Mod 11 = 6 and 11 - 6 = 5, so "5" is expected. A sum
        ' divisible by 11 gives 11, shown as "0", and 10 gives "K"; the seeded Txtrut "0" or an
        ' empty one sums to 0 and expects "0".
        Resp = 11 - Resp
        Select Case Resp
            Case 10 : Validar_Rut = "K"
            Case 11 : Validar_Rut = "0"
            Case Else
                Validar_Rut = Resp
        End Select

        ' Case Else stored a number in the String field, so this compares the digit's text form
        ' with the trimmed Txtdig.
        If Not Validar_Rut = Txtdig.Text.Trim Then
            MsgBox("Rut Invalido..", MsgBoxStyle.Exclamation, "Validación")
            Txtrut.Focus()
        End If
    End Sub

    ''' <summary>
    ''' The search dialog leaves its choice in variables.idcliente; moving focus to the code field
    ''' then runs txtcodcliente_GotFocus, which loads that client.
    ''' </summary>
    Private Sub Btobuscar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btobuscar.Click
        Dim frm As New frmBuscarPartnumber
        frm.ShowDialog()
        frm.Dispose()
        txtcodcliente.Text = variables.idcliente
        txtcodcliente.Focus()
    End Sub

    ''' <summary>
    ''' For a code above 0 (the text is compared numerically) reads the client with Busca_cli and
    ''' copies each column into its control. Unlike txtcodcliente_LostFocus it also sets
    ''' cboTipoComprador and stays silent when no row is found.
    ''' </summary>
    Private Sub txtcodcliente_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtcodcliente.GotFocus
        If txtcodcliente.Text > 0 Then
            Dim cn As SqlClient.SqlConnection = Module1.getConnection()
            Dim dr As SqlClient.SqlDataReader
            Dim cmd As New SqlClient.SqlCommand("Busca_cli", cn)
            cmd.Parameters.Add("@xbus", SqlDbType.Int)
            cmd.Parameters("@xbus").Value = txtcodcliente.Text
            With cmd
                .Connection = cn
                .CommandType = CommandType.StoredProcedure
            End With
            dr = cmd.ExecuteReader()
            If dr.Read() Then
                Txtpasaporte.Text = dr("pasaporte").ToString()
                Txtnombre.Text = dr("nombres").ToString()
                TxtDireccion.Text = dr("direccion").ToString()
                CbopaisProcedencia.SelectedValue = dr("pais")
                Txtrut.Text = dr("rut").ToString()
                Txtdig.Text = dr("digv").ToString()
                Cborecintos.SelectedValue = dr("recinto")
                Txtmanzana.Text = dr("manzana").ToString()
                Txtgalpon.Text = dr("galpon").ToString()
                Txtmark.Text = IIf(IsDBNull(dr("marketunit")), "0", dr("marketunit"))
                CboTiposclientes.SelectedValue = dr("idtipoCliente")
                CboAduana.SelectedValue = dr("codadu")
                CboAvanzadas.SelectedValue = dr("codava")
                Cbotransporte.SelectedValue = dr("codvia")
                cbocomuna.SelectedValue = dr("comuna")
                ' A NULL numero is shown as 0 and a NULL marketunit as "0". Other NULL text
                ' columns are shown empty.
                Txtnumero.Text = IIf(IsDBNull(dr("numero")), 0, dr("numero"))
                cboTipoComprador.SelectedValue = dr("sub")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Repeats the GotFocus load when the code field is left, without setting cboTipoComprador. An
    ''' unknown code shows "Cliente no Existe" and resets the code to 0, so the next save inserts a
    ''' new client.
    ''' </summary>
    Private Sub txtcodcliente_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtcodcliente.LostFocus
        If txtcodcliente.Text > 0 Then
            Dim cn As SqlClient.SqlConnection = Module1.getConnection()
            Dim dr As SqlClient.SqlDataReader
            Dim cmd As New SqlClient.SqlCommand("Busca_cli", cn)
            cmd.Parameters.Add("@xbus", SqlDbType.Int)
            cmd.Parameters("@xbus").Value = txtcodcliente.Text
            With cmd
                .Connection = cn
                .CommandType = CommandType.StoredProcedure
            End With
            dr = cmd.ExecuteReader()
            If dr.Read() Then
                Txtpasaporte.Text = dr("pasaporte").ToString()
                Txtnombre.Text = dr("nombres").ToString()
                TxtDireccion.Text = dr("direccion").ToString()
                CbopaisProcedencia.SelectedValue = dr("pais")
                Txtrut.Text = dr("rut").ToString()
                Txtdig.Text = dr("digv").ToString()
                Cborecintos.SelectedValue = dr("recinto")
                Txtmanzana.Text = dr("manzana").ToString()
                Txtgalpon.Text = dr("galpon").ToString()
                Txtmark.Text = IIf(IsDBNull(dr("marketunit")), "0", dr("marketunit"))
                CboTiposclientes.SelectedValue = dr("idtipoCliente")
                CboAduana.SelectedValue = dr("codadu")
                CboAvanzadas.SelectedValue = dr("codava")
                Cbotransporte.SelectedValue = dr("codvia")
                cbocomuna.SelectedValue = dr("comuna")
                Txtnumero.Text = IIf(IsDBNull(dr("numero")), 0, dr("numero"))
            Else
                MsgBox("Cliente no Existe", MsgBoxStyle.Question + MsgBoxStyle.OkCancel + MsgBoxStyle.Critical, "Ingreso Cliente")
                txtcodcliente.Text = 0
            End If
        End If
    End Sub

    ''' <summary>
    ''' On OK deletes the client whose number is in txtcodcliente via eliminar_cli, then clears the
    ''' form and returns to code 0; Cancel only shows a message.
    ''' </summary>
    Private Sub Btoeliminar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btoeliminar.Click
        Dim resp As MsgBoxResult
        resp = MsgBox("Desea Eliminar este Cliente", MsgBoxStyle.Question + MsgBoxStyle.OkCancel + MsgBoxStyle.Critical, "Eliminar Cliente")
        If resp = MsgBoxResult.Ok Then
            Dim cn As SqlClient.SqlConnection = Module1.getConnection()

            Dim cmd As New SqlClient.SqlCommand("eliminar_cli", cn)
            cmd.Parameters.Add("@xcod", SqlDbType.Int)
            cmd.Parameters("@xcod").Value = txtcodcliente.Text
            With cmd
                .Connection = cn
                .CommandType = CommandType.StoredProcedure
            End With
            cmd.ExecuteNonQuery()
            MsgBox("Cliente ha sido Eliminado", MsgBoxStyle.Exclamation, "Eliminar Cliente")
            funciones.clearControls(Me)
            txtcodcliente.Text = 0
            Txtrut.Focus()

        Else
            MsgBox("Acción Cancelada", MsgBoxStyle.Exclamation, "Eliminar Cliente")

        End If
    End Sub

    ''' <summary>
    ''' An empty code becomes 0, the new-client marker Btograbar tests, so the numeric "&gt; 0"
    ''' checks on this field get a number.
    ''' </summary>
    Private Sub txtcodcliente_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtcodcliente.Validating
        If txtcodcliente.Text = Nothing Then
            txtcodcliente.Text = 0
        End If
    End Sub

    ''' <summary>
    ''' An empty identifier becomes 0, the same value Load seeds, so Txtdig_Validating and the save
    ''' have a digit to work with.
    ''' </summary>
    Private Sub Txtrut_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Txtrut.Validating
        If Txtrut.Text = Nothing Then
            Txtrut.Text = 0
        End If
    End Sub
End Class
End Namespace
