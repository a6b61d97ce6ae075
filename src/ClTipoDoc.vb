' Looks up the doc column of the tipodoc row whose origen equals procedencia and whose codigo is
' 101, doubling single quotes in procedencia first.
Imports System.Data.SqlClient
Namespace Renvalio
Public Class ClTipoDoc
    Public Function buscatipodoc(ByRef procedencia As String) As Integer
        Dim Sqlconex = getConnection
        Dim dr As SqlDataReader
        Sql = "Select * From tipodoc where origen = '" & Replace(procedencia, "'", "''") & "' and  codigo=101"
        dr = execQuery(Sql, Sqlconex)

        If dr.Read Then
            mdoc = dr.Item("doc")
        End If
        dr.Close()
        Return mdoc
    End Function
End Class
End Namespace
