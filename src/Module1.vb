Imports System.Data.SqlClient
<Assembly: System.Runtime.CompilerServices.InternalsVisibleTo("Renvalio.Tests")>
Namespace Renvalio
Module Module1
    ' Sentencia SQL que arman las pantallas antes de llamar a execQuery
    Public Sql As String

    Public Function getConnection() As SqlConnection
        Dim cn As New SqlConnection(My.Settings.DB_KayserConnectionString)
        cn.Open()
        Return cn
    End Function

    Public Function execQuery(ByVal consulta As String, ByVal cn As SqlConnection) As SqlDataReader
        Dim cmd As New SqlCommand(consulta, cn)
        Return cmd.ExecuteReader()
    End Function
End Module
End Namespace
