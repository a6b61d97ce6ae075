Imports System.Data.SqlClient
Imports Renvalio

' Through the program's own Module1 against stubs/SqlServer and MariaDB (scripts/services.sh first).
<Collection("WinForms")>
Public Class SqlServerTests
    ''' <summary>
    ''' xUnit builds a new instance for each test, so Conexion.Preparar runs before every test in
    ''' this class.
    ''' </summary>
    Public Sub New()
        Conexion.Preparar()
    End Sub

    ''' <summary>
    ''' Runs a statement that returns no rows. When tx is left as Nothing the command runs outside
    ''' any transaction; TransaccionQueSeDeshace is the only caller that passes one.
    ''' </summary>
    Private Shared Sub Run(cn As SqlConnection, sql As String, Optional tx As SqlTransaction = Nothing)
        Call New SqlCommand(sql, cn, tx).ExecuteNonQuery()
    End Sub

    <Fact>
    Public Sub ConsultaConParametros()
        Using cn = Module1.getConnection()
            ' A temporary table lives only on the connection that created it, so every later
            ' command here must use the same cn.
            Run(cn, "CREATE TEMPORARY TABLE prueba_q (codigo INT, descrip VARCHAR(30), monto DECIMAL(10,2), fecha DATETIME)")
            For i = 1 To 3
                Dim ins As New SqlCommand("INSERT INTO prueba_q VALUES (@codigo, @descrip, @monto, @fecha)", cn)
                ins.Parameters.AddWithValue("@codigo", i)
                ins.Parameters.AddWithValue("@descrip", "Año " & i)
                ins.Parameters.AddWithValue("@monto", i * 1.25D)
                ins.Parameters.AddWithValue("@fecha", New Date(2024, 3, i, 10, 30, 0))
                Assert.Equal(1, ins.ExecuteNonQuery())
            Next
            ' Only codigo 2 and 3 match codigo >= 2, and TOP 1 with ORDER BY codigo keeps just 2.
            ' Its monto is 2 * 1.25 = 2.5, and the second Read returns False.
            Dim cmd As New SqlCommand("SELECT TOP 1 * FROM prueba_q WHERE codigo >= @codigo ORDER BY codigo", cn)
            cmd.Parameters.AddWithValue("@codigo", 2)
            Using dr = cmd.ExecuteReader()
                Assert.True(dr.Read())
                Assert.Equal(2, dr.GetInt32(0))
                Assert.Equal("Año 2", dr("descrip"))
                Assert.Equal(2.5D, dr.GetDecimal(2))
                Assert.Equal(New Date(2024, 3, 2, 10, 30, 0), dr.GetDateTime(3))
                Assert.False(dr.Read())
            End Using
            ' Module1.Sql is a shared field. execQuery reads count(*) back as a 64-bit value here,
            ' which is why the test calls GetInt64 and compares with 3L.
            Module1.Sql = "Select count(*) From prueba_q"
            Using dr = Module1.execQuery(Module1.Sql, cn)
                dr.Read()
                Assert.Equal(3L, dr.GetInt64(0))
            End Using
            Assert.Throws(Of SqlException)(Function() Module1.execQuery("Select * From prueba_no_existe", cn))
        End Using
    End Sub

    <Fact>
    Public Sub ProcedimientoConSalida()
        Using cn = Module1.getConnection()
            ' The procedure's parameters are p_codigo, p_nombre, p_extra and p_msg.
            Run(cn, "CREATE OR REPLACE PROCEDURE prueba_salida(IN p_codigo INT, IN p_nombre VARCHAR(40), IN p_extra INT, OUT p_msg VARCHAR(200)) " &
                    "BEGIN SET p_msg = CONCAT(p_nombre, '-', p_codigo * 2, '-', IFNULL(p_extra, 'nulo')); SELECT p_codigo AS codigo; END")
            Try
                ' The parameters are added in a different order and case from the procedure's own,
                ' and @extra is never given. The call still reaches p_extra as NULL, which IFNULL
                ' turns into 'nulo'.
                Dim cmd As New SqlCommand("prueba_salida", cn) With {.CommandType = CommandType.StoredProcedure}
                Dim msg = cmd.Parameters.AddWithValue("@msg", "")
                msg.Direction = ParameterDirection.Output
                ' The output parameter needs a size to hold the returned text, which can be up to
                ' 200 characters.
                msg.Size = 200
                cmd.Parameters.AddWithValue("@Nombre", "ñandú")
                cmd.Parameters.AddWithValue("@codigo", 21)
                ' ExecuteScalar gives the SELECT's codigo, 21, while @msg comes back as "ñandú" +
                ' "-" + 21*2 + "-nulo".
                Assert.Equal(21, cmd.ExecuteScalar())
                Assert.Equal("ñandú-42-nulo", msg.Value)
                ' A command whose text is only the procedure's name runs it, as frmInformeProduccion's SpFirmas.
                Assert.True(IsDBNull(New SqlCommand("prueba_salida", cn).ExecuteScalar()))
            Finally
                ' Drops the procedure even when an assertion fails, so later runs do not meet it.
                Run(cn, "DROP PROCEDURE prueba_salida")
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub TransaccionQueSeDeshace()
        Using cn = Module1.getConnection()
            ' InnoDB is the MariaDB engine that honours transactions, so the rollback below can
            ' undo the insert.
            Run(cn, "CREATE TEMPORARY TABLE prueba_tx (codigo INT) ENGINE=InnoDB")
            Dim tx = cn.BeginTransaction()
            Dim ins As New SqlCommand("INSERT INTO prueba_tx VALUES (@codigo)", cn, tx)
            ins.Parameters.AddWithValue("@codigo", 7)
            ins.ExecuteNonQuery()
            ' This count runs inside tx and sees its uncommitted row; the count after Rollback
            ' runs without a transaction and finds 0.
            Assert.Equal(1L, New SqlCommand("SELECT count(*) FROM prueba_tx", cn, tx).ExecuteScalar())
            tx.Rollback()
            Assert.Equal(0L, New SqlCommand("SELECT count(*) FROM prueba_tx", cn).ExecuteScalar())
        End Using
    End Sub

    <Fact>
    Public Sub ValoresComoLosRecibeUnProcedimiento()
        ' frmManClientes saves two clients in one window: after the first, clearControls leaves Txtrut and Txtpasaporte
        ' empty, which ing_clientes takes as 0 for its INT parameters; a mark longer than @mark is cut to its 50.
        OtherScreensTests.Sql("DELETE FROM clientes WHERE nombres LIKE 'PRUEBA SQL%'")
        Using f As New frmManClientes
            f.Show()
            For Each nombre In {"PRUEBA SQL UNO", "PRUEBA SQL DOS"}
                f.Txtnombre.Text = nombre : f.TxtDireccion.Text = "CALLE UNO" : f.Txtmark.Text = New String("M"c, 60)
                ' Each save raises a message box, and the handler closes it so the next name can
                ' be entered.
                OtherScreensTests.Clic(AddressOf f.Btograbar.PerformClick, Sub(m) m.Close())
            Next
        End Using
        Using cn = Module1.getConnection(), dr = Module1.execQuery("SELECT rut, pasaporte, marketunit FROM clientes WHERE nombres LIKE 'PRUEBA SQL%'", cn)
            For i = 1 To 2
                Assert.True(dr.Read())
                ' Both rows are checked the same way: rut and pasaporte are 0, and the
                ' 60-character mark is stored cut down to 50.
                Assert.Equal(0, dr("rut")) : Assert.Equal(0, dr("pasaporte")) : Assert.Equal(New String("M"c, 50), dr("marketunit"))
            Next
        End Using
        ' Removes the test clients again so the next run starts from the same empty state.
        OtherScreensTests.Sql("DELETE FROM clientes WHERE nombres LIKE 'PRUEBA SQL%'")
    End Sub
End Class
