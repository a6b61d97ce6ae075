Imports System.Data.SqlClient
Namespace Renvalio
Public Class frmListaPreciosClientes
    ''' <summary>
    ''' Declared without a type, so it holds Object and stays Nothing until a customer is loaded;
    ''' BtoImprimir_Click relies on that Nothing check.
    ''' </summary>
    Dim mIdtipoCliente
    ''' <summary>
    ''' Used by Txtporcentaje_KeyPress to filter typed characters.
    ''' </summary>
    Dim clValida As New ClValidacion.ValidaTexts

    Private Sub BtoMarcas_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtoMarcas.Click
        Dim marca As New frmMarcasAsociadas
        marca.ShowDialog()
        marca.Dispose()
    End Sub

    Private Sub frmListaPreciosClientes_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub btoClientes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btoClientes.Click
        Try
            ' The search dialog is modal, so idcliente is read only after the user closes it.
            Dim FrmBusClientes As New frmBuscarPartnumber
            FrmBusClientes.ShowDialog()
            FrmBusClientes.Dispose()

            Using cn As SqlConnection = getConnection()

            ' The lookup runs only for a positive idcliente, read after the search dialog closes.
            If idcliente > 0 Then
                Dim cmd As New SqlCommand("Busca_cli", cn)
                cmd.Parameters.Add("@xbus", SqlDbType.Int)
                cmd.Parameters("@xbus").Value = idcliente
                cmd.Connection = cn
                cmd.CommandType = CommandType.StoredProcedure
                Using loReader As SqlDataReader = cmd.ExecuteReader
                If loReader.Read Then
                    TxtCliente.Text = loReader.Item("nombres")
                    codcli = loReader.Item("codigo")

                    ' Stored here because buscarlistamarcas reads the field rather than taking a
                    ' parameter.
                    mIdtipoCliente = loReader.Item("idTipoCliente")

                    ' mIdtipoCliente must be set before these calls, since buscarlistamarcas reads
                    ' it.
                    buscaPorcentajePrecio(mIdtipoCliente)
                    buscarlistamarcas()

                End If
                End Using
            End If
            End Using
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Sistema Renvalio")
        End Try
        ' This runs outside the Try, so it also runs when no customer was chosen or the lookup
        ' failed.
        Txtporcentaje.Text = porcentajecliente
    End Sub
    

    ''' <summary>
    ''' Both lookups call SpBuscaTiposClientes with the same type id; this one keeps only the
    ''' porcentaje column. If no row comes back, porcentajecliente keeps its earlier value, which
    ''' the click handler then shows in Txtporcentaje.
    ''' </summary>
    Sub buscaPorcentajePrecio(ByVal idtipo)
        Using cn As SqlConnection = getConnection()
        Dim cmd As New SqlCommand("SpBuscaTiposClientes", cn)
        cmd.CommandType = CommandType.StoredProcedure
        cmd.Parameters.AddWithValue("@idtipocliente", idtipo)
        Using loReader As SqlDataReader = cmd.ExecuteReader
        If loReader.Read Then porcentajecliente = loReader.Item("porcentaje")
        End Using
        End Using
    End Sub

    ''' <summary>
    ''' Reruns the same stored procedure as buscaPorcentajePrecio and stores marcaCliente in
    ''' MarcasAsociadas.
    ''' </summary>
    Sub buscarlistamarcas()
        Using cn As SqlConnection = getConnection()
        Dim cmd As New SqlCommand("SpBuscaTiposClientes", cn)
        cmd.Parameters.Add("@idtipocliente", SqlDbType.Int)
        cmd.Parameters("@idtipocliente").Value = mIdtipoCliente
        cmd.Connection = cn
        cmd.CommandType = CommandType.StoredProcedure
        Using loReader As SqlDataReader = cmd.ExecuteReader
        If loReader.Read Then
            ' Only the first row is used. If no row comes back, MarcasAsociadas keeps its previous
            ' value.
            MarcasAsociadas = loReader.Item("marcaCliente")
        End If
        End Using
        End Using


    End Sub

    Private Sub Txtporcentaje_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Txtporcentaje.KeyPress
        ' An empty box becomes "0" before the key is checked.
        If Txtporcentaje.Text = Nothing Then Txtporcentaje.Text = 0

        ' The box and the event are passed in so the validator can act on the pending key, with 2
        ' as its numeric argument.
        clValida.NumeroDec(e, Txtporcentaje, 2)
    End Sub

    Private Sub BtoImprimir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtoImprimir.Click
        ' mIdtipoCliente stays Nothing until a customer is loaded, so printing is blocked until
        ' then.
        If mIdtipoCliente = Nothing Then
            MsgBox("Debe especificar Cliente", MsgBoxStyle.Exclamation, "Sistema Renvalio")
            btoClientes.Focus()
            Exit Sub
        End If

        Dim cn As SqlConnection
        cn = getConnection()

        ' The adapter is built first so Fill can use the connection, and the Finally disposes it
        ' even if Fill throws. The rows already live in dsMarca, so the report does not need the
        ' connection afterward.
        Dim cma As SqlDataAdapter = AdaptadorMarcas(cn)
        Dim dsMarca As New DataSet
        Try
            cma.Fill(dsMarca, "MarcasAsociadas")
        Finally
            cn.Dispose()
        End Try
        Dim rpt As New rptProductosClientes

        rpt.SetDataSource(dsMarca)
        ' The formula text is wrapped in single quotes so the report reads it as a string literal.
        rpt.DataDefinition.FormulaFields("empresa").Text = "'empresa.JPG'"
        rpt.SetParameterValue("cliente", TxtCliente.Text.ToUpper())
        ' The percentage goes to the report exactly as typed, with no conversion.
        rpt.SetParameterValue("por", Txtporcentaje.Text)
        frmImprimirVista.ReportVista.ReportSource = rpt
        frmImprimirVista.ShowDialog()

    End Sub

    Private Sub Btocerrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btocerrar.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Builds the same report as BtoImprimir_Click but sets neither the cliente nor the por
    ''' parameter.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim cn As SqlConnection
        cn = getConnection()

        Dim cma As SqlDataAdapter = AdaptadorMarcas(cn)
        Dim dsMarca As New DataSet
        cma.Fill(dsMarca, "MarcasAsociadas")
        Dim rpt As New rptProductosClientes

        rpt.SetDataSource(dsMarca)
        rpt.DataDefinition.FormulaFields("empresa").Text = "'empresa.JPG'"
        frmImprimirVista.ReportVista.ReportSource = rpt
        frmImprimirVista.ShowDialog()
    End Sub

    Private Function AdaptadorMarcas(ByVal cn As SqlConnection) As SqlDataAdapter
        ' For example, a MarcasAsociadas value of "'A', 'B'" splits into "'A'" and " 'B'". Trim
        ' then strips the spaces and the quotes, giving A bound to @codmar0 and B bound to
        ' @codmar1. The query ends as "in (@codmar0,@codmar1)", so brand codes are passed as
        ' values and never placed in the SQL text.
        Dim codigos() As String = Split(Renvalio.variables.MarcasAsociadas, ",")
        Dim nombres(codigos.Length - 1) As String
        Dim cmd As New SqlCommand("", cn)
        For i As Integer = 0 To codigos.Length - 1
            nombres(i) = "@codmar" & i
            cmd.Parameters.AddWithValue(nombres(i), Trim(codigos(i)).Trim("'"c))
        Next
        ' The IN list is made from the same parameter names added above, so the two must stay in
        ' step.
        cmd.CommandText = "Select * From Vista_productos where codmar in (" & Join(nombres, ",") & ")"
        ' The adapter takes the command along with its connection, and the caller disposes that
        ' connection after Fill.
        Return New SqlDataAdapter(cmd)
    End Function
End Class
End Namespace
