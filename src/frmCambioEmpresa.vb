Imports System.Data.SqlClient
Namespace Renvalio
Public Class frmCambioEmpresa

    Private Sub frmCambioEmpresa_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim dtsempresa As New DataTable
        Dim cn As SqlClient.SqlConnection = getConnection()
        Dim cm As New SqlCommand
        Sql = "Select * From datos_emp"
        cm.CommandText = Sql
        cm.Connection = cn
        dtsempresa.TableName = "Datos_empresa"
        dtsempresa.Load(cm.ExecuteReader)
        cn.Close()

        With CboEmpresa
            .DataSource = dtsempresa ' origen de datos 
            .DisplayMember = "nombre"
            .ValueMember = "rut"
        End With

    End Sub
    ''' <summary>
    ''' Looks up the selected company by rut and copies its name, rut and check digit into shared
    ''' fields. If no row matches, those fields keep whatever they held before.
    ''' </summary>
    Sub buscaempresa()
        Dim dtaempresa As New DataTable
        Dim cn As SqlClient.SqlConnection = getConnection()
        Dim dta As SqlClient.SqlDataReader
        Dim cm As New SqlCommand
        Sql = "Select * From datos_emp where rut=@rut"
        cm.Connection = cn
        cm.CommandText = Sql
        cm.Parameters.AddWithValue("@rut", CboEmpresa.SelectedValue)
        dta = cm.ExecuteReader
        If dta.Read Then
            nombreEmpresa = dta("nombre").ToString.Trim
            rutusuario = dta("rut").ToString.Trim
            digusuario = dta("digv").ToString.Trim
        End If
        cn.Close()
        dta.Close()
    End Sub
    Private Sub btosalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btosalir.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Runs the claves procedure for the selected user first, then checks that a user and key were
    ''' entered and that the key matches. Only after that does it load the selected company into
    ''' variables and retitle the menu.
    ''' </summary>
    Private Sub btoIngresar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btoIngresar.Click
        Dim dataset As New DataSet
        Dim cn As SqlClient.SqlConnection = getConnection()

        Dim cm As New SqlCommand("claves", cn)


        Dim row As DataRow
        cm.CommandType = CommandType.StoredProcedure
        cm.Parameters.Add("@codigo", SqlDbType.Int)

        ' When no user is selected, SelectedValue is Nothing and the parameter is sent as a
        ' database NULL.
        cm.Parameters("@codigo").Value = If(cboUsuarios.SelectedValue, DBNull.Value)
        Dim dataAdapt As New SqlClient.SqlDataAdapter(cm)
        dataAdapt.Fill(dataset, "claves")
        cn.Close()
        If dataset.Tables("claves").Rows.Count > 0 Then 'ahi saca las claves del datset
            ' Each row overwrites the same fields, so if the procedure returns several rows, the
            ' last row's values are the ones kept.
            For Each row In dataset.Tables("claves").Rows
                mclave = row.Item("clave")
                usuario = row.Item("descrip")
                nivel = row.Item("nivel")
                mvendedor = row.Item("codigo")
                musuario = row.Item("usuario").ToString.Trim
                passsve = row.Item("pass").ToString.Trim

                rutAgente = row.Item("rutAgente") 'agente de retenciodn
                digAgente = row.Item("digAgente")
                agente = row.Item("valAgente")
            Next row
        Else
            mclave = ""
        End If
        ' These checks run after the procedure call, so the database is queried even when the form
        ' is incomplete.
        If Trim(cboUsuarios.Text) = "" Then
            MsgBox("Debe seleccinar Usuario", MsgBoxStyle.Information, "Error")
            cboUsuarios.Focus()
            Exit Sub
        End If

        If Trim(txtclave.Text) = "" Then
            MsgBox("Debe Ingresar Clave", MsgBoxStyle.Information, "Error")
            txtclave.Focus()
            Exit Sub
        End If
        ' Only the stored key is trimmed. For example, a stored "abc " becomes "abc" and matches a
        ' typed "abc", but a typed "abc " is rejected.
        If Trim(variables.mclave) <> txtclave.Text Then
            MsgBox("Clave no Corresponde", MsgBoxStyle.Information, "Error")
            txtclave.Focus()

            Exit Sub
        End If
        Dim dtaempresa As New DataTable
        Dim cnn As SqlClient.SqlConnection = getConnection()
        Dim dtaa As SqlClient.SqlDataReader
        Dim ca As New SqlCommand
        Sql = "Select * From datos_emp where rut=@rut"
        ca.Connection = cnn
        ca.CommandText = Sql
        ca.Parameters.AddWithValue("@rut", CboEmpresa.SelectedValue)
        dtaa = ca.ExecuteReader
        ' The Finally releases the reader and connection even if reading a column throws. The
        ' exception still propagates, and the form stays open.
        Try
        If dtaa.Read Then
            nombreEmpresa = dtaa("nombre").ToString.Trim
            rutusuario = dtaa("rut").ToString.Trim
            digusuario = dtaa("digv").ToString.Trim

            ' Unlike buscaempresa, these values are also written into the variables members that
            ' the rest of the session reads; email is taken from the descripr column.
            variables.nombreEmpresa = dtaa("nombre").ToString.Trim
            variables.rutusuario = dtaa("rut").ToString.Trim
            variables.digusuario = dtaa("digv").ToString.Trim


            ' The user name comes from the last row read from claves above, not from this company
            ' row.
            variables.usuario = usuario
            variables.direccion = dtaa("direccion").ToString.Trim.ToUpper 'empresa direccion
            variables.email = dtaa("descripr")
            variables.numcontrato = dtaa("numcon") 'numero de contrato servicio
            variables.fechacontrato = dtaa("feccon") 'fecha de inicio servicio
            variables.impuestosley = dtaa("impley") '01 ley de impuesto 19%
            variables.nom_representante = dtaa("nom1")
            variables.rut_representante = dtaa("rutr1")
            variables.dig_representante = dtaa("digr1")


        End If
        Finally
            dtaa.Close()
            cnn.Close()
        End Try
        ' The menu title joins the user description, company name, rut and check digit taken from
        ' the values just loaded.
        frmMenu.Text = "Sistema Facturacion Renvalio-SVE" + "   " + "Usuario: " + variables.usuario + "Empresa: " + variables.nombreEmpresa + "  Rut Empresa: " _
                     + Str(variables.rutusuario) + "-" + variables.digusuario

        Me.Close()
    End Sub

    Private Sub CboEmpresa_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles CboEmpresa.LostFocus
        Dim dtsempresa As New DataTable
        Dim cn As SqlClient.SqlConnection = getConnection()

        Dim cm As New SqlCommand
        cm.Connection = cn
        cm.CommandText = "select * from vendedor where empresa= @empresa"
        cm.Parameters.AddWithValue("@empresa", CboEmpresa.SelectedValue)
        dtsempresa.TableName = "vendedor"
        dtsempresa.Load(cm.ExecuteReader)
        With cboUsuarios
            .DataSource = dtsempresa
            .DisplayMember = "descrip"
            .ValueMember = "codigo"
        End With
        cn.Close()


    End Sub

    ''' <summary>
    ''' Runs the same query as the LostFocus handler, so the user list refreshes as soon as a
    ''' company is picked from the list.
    ''' </summary>
    Private Sub CboEmpresa_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles CboEmpresa.SelectionChangeCommitted
        Dim dtsempresa As New DataTable
        Dim cn As SqlClient.SqlConnection = getConnection()

        Dim cm As New SqlCommand
        cm.Connection = cn
        cm.CommandText = "select * from vendedor where empresa= @empresa"
        cm.Parameters.AddWithValue("@empresa", CboEmpresa.SelectedValue)
        dtsempresa.TableName = "vendedor"
        dtsempresa.Load(cm.ExecuteReader)
        With cboUsuarios
            .DataSource = dtsempresa
            .DisplayMember = "descrip"
            .ValueMember = "codigo"
        End With
        cn.Close()


    End Sub

End Class
End Namespace
