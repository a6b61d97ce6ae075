' Declares an empty class with no members in Renvalio.
Imports System.Data.SqlClient

Namespace Renvalio
Friend Class dgvItems


End Class
End Namespace
