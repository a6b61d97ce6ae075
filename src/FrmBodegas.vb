' A form for creating, editing and deleting bodega records in SQL Server through stored
' procedures, with a grid listing the existing records. On load, the two numeric boxes are seeded
' with 0 and cargar fills the grid for the chosen type and the recinto combo. Double-clicking a
' grid row copies it into the editors and sets modifica to 1, so saving calls modifica_modulo
' instead of Ingreso_modulos. A successful save or delete reloads the grid, clears the form and
' returns modifica to 0. The recinto description that Cborecintos_LostFocus stores in mrecintos is
' used later when TxtDireccion gains focus.
Imports System.Data.Sql
Imports System.Data.SqlClient

Imports ClValidacion.ValidaTexts

Namespace Renvalio
Public Class frmBodegas
    Dim clValida As New ClValidacion.ValidaTexts
    ''' <summary>
    ''' 0 means a new record and 1 means a record loaded from the grid; it picks the stored
    ''' procedure and decides whether the duplicate-number check runs.
    ''' </summary>
    Dim modifica As Integer = 0
    ''' <summary>
    ''' Trimmed description of the last recinto looked up; it keeps its old value when a lookup
    ''' finds no row.
    ''' </summary>
    Dim mrecintos As String
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub
    ''' <summary>
    ''' Loads the grid from "modulos" filtered by type, then rebinds the recinto combo from
    ''' "recintos", which replaces its data source and therefore its selection.
    ''' </summary>
    Sub cargar()
        Dim mTipo As Integer
        ' Combo index 0 maps to type 1 and any other index maps to 2, so index 1 gives 2 and index
        ' -1 (nothing selected) also gives 2.
        If CboTipobodega.SelectedIndex = 0 Then
            mTipo = 1
        Else
            mTipo = 2
        End If

        Dim mconx As SqlConnection
        mconx = getConnection()
        Dim xconsulta As SqlCommand
        xconsulta = New SqlCommand("modulos", mconx)
        Dim ds1 As DataTable = New DataTable
        xconsulta.Parameters.Add("@xbusq", SqlDbType.Int)
        xconsulta.Parameters("@xbusq").Value = mTipo
        xconsulta.Connection = mconx
        xconsulta.CommandType = CommandType.StoredProcedure
        ds1.TableName = "modulos"
        ds1.Load(xconsulta.ExecuteReader)
        With Datadatos
            .DataSource = ds1
        End With

        Dim ds As DataTable = New DataTable
        xconsulta = New SqlCommand("recintos", mconx)
        xconsulta.Connection = mconx
        xconsulta.CommandType = CommandType.StoredProcedure
        ds.TableName = "recinto"
        ds.Load(xconsulta.ExecuteReader)
        With Cborecintos
            .DataSource = ds
            .DisplayMember = "descrip"
            .ValueMember = "codigo"

        End With

    End Sub

    ''' <summary>
    ''' The numeric boxes start at "0" so that the CDbl checks in save and delete see a number and
    ''' not empty text. SelectedIndex is set before cargar, so the first grid load shows type 1.
    ''' </summary>
    Private Sub frmBodegas_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Me.Txtnumbodega.Text = 0
        Me.TxtnunContrato.Text = 0
        Me.CboTipobodega.SelectedIndex = 0
        cargar()
        Dim mconx As SqlConnection
        mconx = getConnection()
        Dim ds As DataTable = New DataTable
        Dim xconsulta As SqlCommand
        xconsulta = New SqlCommand("recintos", mconx)
        xconsulta.Connection = mconx
        xconsulta.CommandType = CommandType.StoredProcedure
        ds.TableName = "recinto"
        ds.Load(xconsulta.ExecuteReader)
        With Cborecintos
            .DataSource = ds
            .DisplayMember = "descrip"
            .ValueMember = "codigo"
        End With
        With CboTipobodega

            .SelectedIndex = 0
        End With
    End Sub

    ''' <summary>
    ''' Only digits and control keys such as backspace are accepted, which keeps typed input numeric
    ''' for CDbl.
    ''' </summary>
    Private Sub Txtnumbodega_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Txtnumbodega.KeyPress
        If Char.IsDigit(e.KeyChar) Then
            e.Handled = False
        ElseIf Char.IsControl(e.KeyChar) Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub

    Private Sub Txtnumbodega_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Txtnumbodega.Validating


        ' Turns an empty box back into "0", so save and delete show the "not valid" message
        ' instead of failing on CDbl("").
        If Txtnumbodega.Text = vbNullString Then
            Txtnumbodega.Text = 0

        End If
    End Sub

    ''' <summary>
    ''' Refreshes the grid with the type that is selected when the combo receives focus. A change
    ''' made while it keeps focus is not shown until a later reload.
    ''' </summary>
    Private Sub CboTipobodega_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles CboTipobodega.GotFocus
        Dim mTipo As Integer
        If CboTipobodega.SelectedIndex = 0 Then
            mTipo = 1
        Else
            mTipo = 2
        End If

        Dim mconx As SqlConnection
        mconx = getConnection()
        Dim xconsulta As SqlCommand
        xconsulta = New SqlCommand("modulos", mconx)
        Dim ds As DataTable = New DataTable
        xconsulta.Parameters.Add("@xbusq", SqlDbType.Int)
        xconsulta.Parameters("@xbusq").Value = mTipo
        xconsulta.Connection = mconx
        xconsulta.CommandType = CommandType.StoredProcedure
        ds.TableName = "recintos"
        ds.Load(xconsulta.ExecuteReader)
        With Datadatos
            .DataSource = ds

        End With
    End Sub

    ''' <summary>
    ''' Checks run in this order: nonzero number, galpon, manzana, address. Each failure focuses the
    ''' field that failed and exits. Non-numeric text makes CDbl throw, and the Catch turns that
    ''' into the generic error message.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btograbar.Click
        Try
            Dim mconx As SqlConnection
            Dim xsql As String
            If CDbl(Txtnumbodega.Text) = 0 Then
                MsgBox("N° Bodega no Valido", MsgBoxStyle.Exclamation, "Ingreso Bodegas")
                Txtnumbodega.Focus()
                Exit Sub
            End If

            If Txtgalpon.Text = vbNullString Then
                MsgBox("Debe Ingresar N° Galpón", MsgBoxStyle.Exclamation, "Ingreso Bodegas")
                Txtgalpon.Focus()
                Exit Sub

            End If
            If Txtmanzana.Text = vbNullString Then
                MsgBox("Debe Ingresar Manzana", MsgBoxStyle.Exclamation, "Ingreso Bodegas")
                Txtmanzana.Focus()
                Exit Sub

            End If
            If TxtDireccion.Text = vbNullString Then
                MsgBox("Debe Ingresar Dirección", MsgBoxStyle.Exclamation, "Ingreso Bodegas")
                TxtDireccion.Focus()
                Exit Sub

            End If
            ' Only new records are checked for duplicates, so an edit can keep its own number.
            If modifica = 0 Then
                '**LEER NOMBRE DE TABLA Y STRING DE CONEXION**
                Dim busc As String = leer()
                Dim x As New DataSet
                Dim mconxx As New SqlConnection(busc)
                Sql = "Select 1  From modulo" _
                                          & " where bodega = @bodega"
                Dim da As New SqlDataAdapter(Sql, mconxx)
                da.SelectCommand.Parameters.AddWithValue("@bodega", Me.Txtnumbodega.Text)
                da.Fill(x, "Bodega")
                mconxx.Close()
                ' Any returned row means the number already exists in modulo.
                If x.Tables("Bodega").Rows.Count > 0 Then
                    MsgBox("N° Bodega ya esta Registrada", MsgBoxStyle.Exclamation, "Ingreso Bodegas")
                    Txtnumbodega.Focus()
                    Exit Sub
                End If
            End If

            mconx = getConnection()
            If modifica = 0 Then
                xsql = "Ingreso_modulos"
            Else
                xsql = "modifica_modulo"
            End If

            Dim xcomando As New SqlCommand(xsql, mconx)
            xcomando.CommandType = CommandType.StoredProcedure

            Dim xparam1 As SqlClient.SqlParameter = xcomando.Parameters.AddWithValue("@xCodubimod", Me.Txtgalpon.Text)
            Dim xparam2 As SqlClient.SqlParameter = xcomando.Parameters.AddWithValue("@xCodubisecmod", Me.Txtmanzana.Text)
            Dim xparam3 As SqlClient.SqlParameter = xcomando.Parameters.AddWithValue("@xCodubimall", Me.Cborecintos.SelectedValue)
            Dim xparam4 As SqlClient.SqlParameter = xcomando.Parameters.AddWithValue("@xBodega", Me.Txtnumbodega.Text)
            Dim xparam5 As SqlClient.SqlParameter = xcomando.Parameters.AddWithValue("@xDescrip", Me.TxtDireccion.Text)
            Dim xparam5b As SqlClient.SqlParameter = xcomando.Parameters.AddWithValue("@ndeposito", Me.TxtnunContrato.Text)
            Dim xparam5c As SqlClient.SqlParameter = xcomando.Parameters.AddWithValue("@fdeposito", Me.DateContrato.Value)
            ' Uses the same index-to-type mapping as cargar.
            If CboTipobodega.SelectedIndex = 0 Then
                tipobodega = 1
            Else
                tipobodega = 2
            End If
            Dim xparam6 As SqlClient.SqlParameter = xcomando.Parameters.AddWithValue("@xTipo", tipobodega)
            Dim xparam7 As SqlClient.SqlParameter = xcomando.Parameters.AddWithValue("@xCodigo", "")
            Dim xparam8 As SqlClient.SqlParameter = xcomando.Parameters.AddWithValue("@xsubd", "")

            ' The scalar result is discarded; the call only runs the procedure.
            xcomando.ExecuteScalar()
            xcomando.Dispose()
            ' This reset runs only after success. On an exception, modifica and the form contents
            ' stay as they were, so a retry uses the same procedure.
            cargar()
            limpiar()
            Txtnumbodega.Focus()
            modifica = 0
            Me.Btograbar.Text = "Grabar"
            MsgBox("Datos Ingresados", MsgBoxStyle.Exclamation, "Ingreso Bodegas")
        Catch ex As Exception
            MsgBox("Error al Actualizar datos ", MsgBoxStyle.Exclamation, "Ingreso Bodegas")
        End Try

    End Sub
    Sub limpiar()
        clearControls(Me)
    End Sub

    ''' <summary>
    ''' Reads cells by column position: 0 number, 1 address, 2 recinto code, 3 manzana, 4 galpon, 5
    ''' type, 8 contract number, 9 contract date. This depends on the column order that "modulos"
    ''' returns. A type of 1 selects index 0 and any other value selects index 1.
    ''' </summary>
    Private Sub Datadatos_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Datadatos.CellDoubleClick
        Try
            ' A double-click on the header row gives RowIndex -1.
            If e.RowIndex < 0 Then Exit Sub
            ' The row is read from the current cell and not from e.RowIndex; the double-click
            ' normally makes the clicked cell current.
            Dim i As Integer = Datadatos.CurrentCellAddress.Y
            Txtnumbodega.Text = Datadatos(0, i).Value
            TxtDireccion.Text = Datadatos(1, i).Value
            Txtgalpon.Text = Datadatos(4, i).Value
            Txtmanzana.Text = Datadatos(3, i).Value
            Me.Cborecintos.SelectedValue = Datadatos(2, i).Value
            If Datadatos(5, i).Value = 1 Then
                Me.CboTipobodega.SelectedIndex = 0
            Else
                Me.CboTipobodega.SelectedIndex = 1
            End If

            TxtnunContrato.Text = Datadatos(8, i).Value
            DateContrato.Value = Datadatos(9, i).Value
            modifica = 1
            ' Focus moves to the recinto combo, so leaving it runs the LostFocus lookup that
            ' refreshes mrecintos.
            Cborecintos.Focus()

        Catch ex As System.Exception
            MsgBox("Error de Aplicación : " & ex.Message, MsgBoxStyle.Information, "Zona Franca")
        End Try
    End Sub

    ''' <summary>
    ''' Rebuilds the address on every focus and overwrites any typed text. For example, manzana "A",
    ''' galpon "3" and mrecintos "NORTE" give " MANZANA A ", which becomes "MANZANA A  GALPON 3" and
    ''' then "MANZANA A  GALPON 3 NORTE". When manzana is empty, the old address text is kept and
    ''' galpon is appended to it.
    ''' </summary>
    Private Sub TxtDireccion_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TxtDireccion.GotFocus
        If Txtmanzana.Text <> vbNullString Then
            TxtDireccion.Text = " MANZANA " & Txtmanzana.Text.Trim & " "
        End If
        If Txtgalpon.Text <> vbNullString Then
            TxtDireccion.Text = TxtDireccion.Text.Trim & "  GALPON " & Txtgalpon.Text.Trim

        End If
        TxtDireccion.Text = TxtDireccion.Text.Trim & " " & mrecintos
    End Sub

    ''' <summary>
    ''' Looks up the selected code, sent as char(4), and stores its description for the address. If
    ''' no item is selected or the query fails, the Catch shows a "must select" message.
    ''' </summary>
    Private Sub Cborecintos_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Cborecintos.LostFocus
        Try
            Dim mconx As SqlConnection
            mconx = getConnection()
            Dim xconsulta As SqlCommand
            xconsulta = New SqlCommand("Buscar_recintos", mconx)
            xconsulta.Parameters.Add("@codigo", SqlDbType.Char, 4)
            xconsulta.Parameters("@codigo").Value = Me.Cborecintos.SelectedValue
            xconsulta.Connection = mconx
            xconsulta.CommandType = CommandType.StoredProcedure

            Dim rs As SqlDataReader
            rs = xconsulta.ExecuteReader
            ' Only the first row is read; with no row, mrecintos is left unchanged.
            If rs.Read = True Then
                mrecintos = rs("descrip").ToString.Trim
            End If
            rs.Close()
            mconx.Close()
        Catch ex As System.Exception
            MsgBox("Debe seleccionar Recinto ", MsgBoxStyle.Exclamation, "Ingreso bodegas")
        End Try
    End Sub


    ''' <summary>
    ''' Works from whatever number is in the box, whatever the value of modifica. Deletion is
    ''' refused when saldos has any row for that bodega.
    ''' </summary>
    Private Sub BtoEliminar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtoEliminar.Click
        Dim mconx As SqlConnection
        If CDbl(Txtnumbodega.Text) = 0 Then
            MsgBox("N° Bodega no Valido", MsgBoxStyle.Exclamation, "Ingreso Bodegas")
            Txtnumbodega.Focus()
            Exit Sub
        End If
        '**LEER NOMBRE DE TABLA Y STRING DE CONEXION**
        Dim busc As String = leer()
        Dim x As New DataSet
        Dim mconxx As New SqlConnection(busc)
        ' This check runs outside any Try, so a database error here is not caught by this method.
        Sql = "Select 1  From saldos" _
                                  & " where bodega = @bodega"
        Dim da As New SqlDataAdapter(Sql, mconxx)
        da.SelectCommand.Parameters.AddWithValue("@bodega", Me.Txtnumbodega.Text)
        da.Fill(x, "Bodega")
        mconxx.Close()
        If x.Tables("Bodega").Rows.Count > 0 Then
            MsgBox("No es Posible Eliminar N° Bodega Registra Productos", MsgBoxStyle.Exclamation, "Elimina Bodegas")
            Txtnumbodega.Focus()
            Exit Sub
        End If

        mconx = getConnection()
        Dim xcomando As New SqlCommand("elimina_modulo", mconx)
        Try
            xcomando.CommandType = CommandType.StoredProcedure

            Dim xparam1 As SqlClient.SqlParameter = xcomando.Parameters.AddWithValue("@xbod", Me.Txtnumbodega.Text)

            xcomando.ExecuteScalar()
            xcomando.Dispose()
            ' After deletion, the form is returned to new-record mode and the grid is reloaded.
            cargar()

            Me.Btograbar.Text = "Grabar"
            modifica = 0
            MsgBox("Bodega Eliminada", MsgBoxStyle.Exclamation, "Elimina Bodegas")
            limpiar()
            Txtnumbodega.Focus()
        Catch ex As Exception
            MsgBox("Error al Actualizar datos ", MsgBoxStyle.Exclamation, "Elimna Bodegas")
        End Try
    End Sub

    Private Sub TxtnunContrato_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TxtnunContrato.KeyPress
        clValida.NumeroEnt(e, TxtnunContrato)
    End Sub

    Private Sub TxtnunContrato_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles TxtnunContrato.Validating
        ' Same rule as Txtnumbodega: an empty contract number becomes "0" before it is sent as
        ' @ndeposito.
        If TxtnunContrato.Text = vbNullString Then
            TxtnunContrato.Text = 0
        End If
    End Sub
End Class
End Namespace
