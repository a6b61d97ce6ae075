' Stand-in for Microsoft SQL Server: one client connection. It answers SqlClient's prelogin, login,
' SQL batches, RPC calls (sp_executesql and stored procedures by name), transaction requests and
' attention, and hands every statement to MariaDB through MySqlConnector.
Imports System.IO
Imports System.Net.Sockets
Imports System.Text
Imports System.Text.RegularExpressions
Imports MySqlConnector

Namespace SqlServerStandIn

    Public Class RpcParam
        Public Name As String, Type As TdsType, Value As Object, Output As Boolean, Ordinal As Integer
    End Class

    Public Class SqlError
        Inherits Exception
        Public ReadOnly Number As Integer
        Public Sub New(number As Integer, message As String)
            MyBase.New(message) : Me.Number = number
        End Sub
    End Class

    Public Class Session
        Private ReadOnly Net As NetworkStream, MariaDb As String
        Private Db As MySqlConnection, Tx As MySqlTransaction, TxId As Long, LoginDb As String
        Private PacketSize As Integer = 4096

        Public Sub New(client As TcpClient, mariaDb As String)
            Net = client.GetStream() : Me.MariaDb = mariaDb
        End Sub

        Public Sub Run()
            Try
                Do
                    Dim type As Byte, status As Byte, msg = Receive(type, status)
                    If msg Is Nothing Then Exit Do
                    Dim w As New Writer
                    If (status And &H18) <> 0 AndAlso Db IsNot Nothing Then Reset((status And &H10) <> 0)
                    Select Case type
                        Case &H12 : Prelogin(w)
                        Case &H10 : Login(New Reader(msg), w)
                        Case 1, 3, &HE : Request(type, New Reader(msg), w)
                        ' Requests run to the end before the next message is read, so an attention
                        ' cancels nothing here. It is only acknowledged with the attention bit
                        ' set, whereas SQL Server stops the running request.
                        Case 6 : w.Done(&HFD, &H20, 0, 0)
                        ' SQL Server serves bulk load (message type 7); here that and every other
                        ' unhandled type get error 50000.
                        Case Else : w.Error(50000, "Unsupported TDS message " & type, 16) : w.Done(&HFD, 2, 0, 0)
                    End Select
                    Send(w.Ms.ToArray())
                Loop
            Catch ex As IOException
            Catch ex As Exception
                Console.Error.WriteLine(ex)
            Finally
                Db?.Dispose() : Net.Dispose()
            End Try
        End Sub

        ' One message: packets up to the one whose status has the end-of-message bit.
        Private Function Receive(ByRef type As Byte, ByRef status As Byte) As Byte()
            Dim ms As New MemoryStream, h(7) As Byte, first = True
            Do
                If Not Fill(h) Then Return Nothing
                If first Then type = h(0) : status = h(1) : first = False
                Dim body((h(2) * 256 + h(3)) - 9) As Byte
                If Not Fill(body) Then Return Nothing
                ms.Write(body, 0, body.Length)
                If (h(1) And 1) <> 0 Then Return ms.ToArray()
            Loop
        End Function

        Private Function Fill(b As Byte()) As Boolean
            Dim n = 0
            While n < b.Length
                Dim r = Net.Read(b, n, b.Length - n)
                If r = 0 Then Return False
                n += r
            End While
            Return True
        End Function

        Private Sub Send(payload As Byte())
            Dim at = 0, id = 1
            Do
                Dim n = Math.Min(PacketSize - 8, payload.Length - at), last = at + n = payload.Length
                ' Every packet carries session id 51 and window 0, whereas SQL Server writes the
                ' session's own id.
                Net.Write({4, CByte(If(last, 1, 0)), CByte((n + 8) >> 8), CByte((n + 8) And &HFF), 0, 51, CByte(id And &HFF), 0}, 0, 8)
                Net.Write(payload, at, n)
                at += n : id += 1
                If last Then Exit Do
            Loop
        End Sub

        ' Prelogin answer: version 12.0.2000, encryption not supported, no instance, no MARS.
        Private Sub Prelogin(w As Writer)
            Dim opts = {(0, New Byte() {12, 0, 7, &HD0, 0, 0}), (1, New Byte() {2}), (2, New Byte() {0}), (4, New Byte() {0})}
            Dim at = opts.Length * 5 + 1
            For Each o In opts
                w.U8(o.Item1) : w.U8(at >> 8) : w.U8(at) : w.U8(0) : w.U8(o.Item2.Length) : at += o.Item2.Length
            Next
            w.U8(&HFF)
            For Each o In opts : w.Raw(o.Item2) : Next
        End Sub

        ' LOGIN7: any user is accepted; the database named in the packet is opened on MariaDB.
        Private Sub Login(r As Reader, w As Writer)
            PacketSize = Math.Max(512, Math.Min(32767, BitConverter.ToInt32(r.B, 8)))
            LoginDb = Encoding.Unicode.GetString(r.B, BitConverter.ToUInt16(r.B, 68), BitConverter.ToUInt16(r.B, 70) * 2)
            Try
                Db = New MySqlConnection(MariaDb & If(LoginDb = "", "", ";Database=" & LoginDb))
                Db.Open()
            Catch ex As Exception
                Db = Nothing
                w.Error(4060, "Cannot open database """ & LoginDb & """ requested by the login. " & ex.Message, 11)
                w.Done(&HFD, 2, 0, 0) : Return
            End Try
            w.EnvChange(1, LoginDb, "master")
            w.EnvCollation()
            w.Token(&HAD, Sub(a)
                              a.U8(1) : a.Raw({&H74, 0, 0, 4}) : a.BVarchar("Microsoft SQL Server") : a.Raw({12, 0, 7, &HD0})
                          End Sub)
            w.EnvChange(4, PacketSize.ToString(), "4096")
            w.Done(&HFD, 0, 0, 0)
        End Sub

        ' A pooled connection handed out again: its transaction (unless the client keeps it), temporary
        ' tables and variables go, and it is back on the login database.
        Private Sub Reset(keepTransaction As Boolean)
            If keepTransaction AndAlso Tx IsNot Nothing Then Return
            Db.ResetConnectionAsync().GetAwaiter().GetResult()
            Tx = Nothing
            If LoginDb <> "" Then Db.ChangeDatabase(LoginDb)
        End Sub

        Private Sub Request(type As Byte, r As Reader, w As Writer)
            Dim final As Byte = If(type = 3, &HFE, &HFD)
            Try
                r.SkipHeaders()
                Select Case type
                    Case 1
                        Dim batch = Encoding.Unicode.GetString(r.B, r.Pos, r.B.Length - r.Pos)
                        ' A batch that is only a name runs that procedure, as SQL Server does.
                        If Regex.IsMatch(batch, "^\s*[\w.\[\]]+\s*;?\s*$") Then CallProcedure(batch.Trim().TrimEnd(";"c), New List(Of RpcParam), w) Else Execute(batch, Nothing, w, &HFD)
                    Case 3 : Rpc(r, w)
                    Case &HE : Transaction(r, w)
                End Select
                w.Done(final, 0, 0, 0)
            Catch ex As MySqlException
                ' MariaDB's own error numbers and messages go out unchanged with severity 16, so a
                ' client testing for SQL Server error numbers will not see them.
                w.Error(ex.Number, ex.Message, 16) : w.Done(final, 2, 0, 0)
            Catch ex As SqlError
                w.Error(ex.Number, ex.Message, 16) : w.Done(final, 2, 0, 0)
            Catch ex As Exception
                w.Error(50000, ex.Message, 16) : w.Done(final, 2, 0, 0)
            End Try
        End Sub

        ' Runs sql with the given parameters and writes every result set, each closed by a `done`
        ' token, then the count of rows that the statements changed.
        Private Sub Execute(sql As String, params As IEnumerable(Of RpcParam), w As Writer, done As Byte)
            Using cmd As New MySqlCommand(Translate(sql), Db, Tx)
                For Each p In If(params, {})
                    cmd.Parameters.AddWithValue(p.Name, p.Value)
                Next
                Using rd = cmd.ExecuteReader()
                    Do
                        If rd.FieldCount > 0 Then WriteResult(rd, w, done)
                    Loop While rd.NextResult()
                    If rd.RecordsAffected >= 0 Then w.Done(done, &H11, &HC3, rd.RecordsAffected)
                End Using
            End Using
        End Sub

        Private Sub WriteResult(rd As MySqlDataReader, w As Writer, done As Byte)
            Dim names As New List(Of String), types As New List(Of TdsType), cols = rd.GetColumnSchema()
            For i = 0 To rd.FieldCount - 1
                names.Add(rd.GetName(i)) : types.Add(ColumnType(rd.GetFieldType(i), rd.GetDataTypeName(i), cols(i)))
            Next
            w.ColMetadata(names, types)
            Dim rows = 0L, vals(rd.FieldCount - 1) As Object
            While rd.Read()
                rd.GetValues(vals)
                w.U8(&HD1)
                For i = 0 To vals.Length - 1 : w.Value(types(i), vals(i)) : Next
                rows += 1
            End While
            w.Done(done, &H11, &HC1, rows)
        End Sub

        ' The SQL Server type that a MariaDB column goes out as.
        Private Shared Function ColumnType(t As Type, name As String, c As Data.Common.DbColumn) As TdsType
            Dim size = If(c.ColumnSize, 0)
            Select Case True
                Case t Is GetType(Boolean), name.ToUpperInvariant() = "BIT" : Return New TdsType(TdsType.BITN, 1)
                Case t Is GetType(Byte), t Is GetType(SByte) : Return New TdsType(TdsType.INTN, 1)
                Case t Is GetType(Short) : Return New TdsType(TdsType.INTN, 2)
                Case t Is GetType(Integer), t Is GetType(UShort) : Return New TdsType(TdsType.INTN, 4)
                Case t Is GetType(Long), t Is GetType(UInteger), t Is GetType(ULong) : Return New TdsType(TdsType.INTN, 8)
                Case t Is GetType(Single) : Return New TdsType(TdsType.FLTN, 4)
                Case t Is GetType(Double) : Return New TdsType(TdsType.FLTN, 8)
                Case t Is GetType(Decimal)
                    Dim p = Math.Min(38, Math.Max(1, If(c.NumericPrecision, 38)))
                    Return New TdsType(TdsType.DECIMALN, 17, p, Math.Min(Math.Min(p, 28), If(c.NumericScale, 0)))
                Case t Is GetType(DateTime) : Return New TdsType(If(name.ToUpperInvariant() = "DATE", TdsType.DATEN, TdsType.DATETIMN), 8)
                Case t Is GetType(TimeSpan) : Return New TdsType(TdsType.TIMEN, 5, 0, 7)
                Case t Is GetType(Byte()) : Return New TdsType(TdsType.VARBIN, If(size > 0 AndAlso size <= 8000, size, TdsType.MAX))
            End Select
            Return New TdsType(TdsType.NVARCHR, If(size > 0 AndAlso size <= 4000, size * 2, TdsType.MAX))
        End Function

        ' The T-SQL that the program's own SQL text uses and MariaDB lacks: SELECT TOP n.
        Public Shared Function Translate(sql As String) As String
            Dim m = Regex.Match(sql, "^(\s*SELECT\s+)TOP\s*\(?\s*(\d+)\s*\)?\s+(.*?)[\s;]*$", RegexOptions.IgnoreCase Or RegexOptions.Singleline)
            Return If(m.Success, m.Groups(1).Value & m.Groups(3).Value & " LIMIT " & m.Groups(2).Value, sql)
        End Function

        Private Sub Rpc(r As Reader, w As Writer)
            Dim nameLen = r.U16(), proc = If(nameLen = &HFFFF, "#" & r.U16(), Encoding.Unicode.GetString(r.Bytes(nameLen * 2)))
            ' The option flags are read past and not acted on.
            r.U16()
            Dim ps As New List(Of RpcParam)
            ' Only the first call of a message is read and run; from a batch separator on, the
            ' rest is left unread, whereas SQL Server runs each call in turn.
            While r.Pos < r.B.Length AndAlso r.B(r.Pos) <> &HFF AndAlso r.B(r.Pos) <> &H80
                Dim p As New RpcParam With {.Ordinal = ps.Count, .Name = r.BVarchar().TrimEnd(), .Output = (r.U8() And 1) <> 0}
                p.Type = r.TypeInfo() : p.Value = r.Value(p.Type)
                ps.Add(p)
            End While
            If proc = "#10" OrElse proc.Equals("sp_executesql", StringComparison.OrdinalIgnoreCase) Then
                ' The second argument, the parameter declarations, is skipped, so declared types
                ' and OUTPUT markers play no part and sp_executesql sends back no output
                ' parameters.
                Execute(CStr(ps(0).Value), ps.Skip(2), w, &HFF)
                w.U8(&H79) : w.I32(0)
            ElseIf proc.StartsWith("#") Then
                Throw New NotSupportedException("Unsupported RPC procedure id " & proc.Substring(1))
            Else
                CallProcedure(proc, ps, w)
            End If
        End Sub

        ' A stored procedure by name: each caller parameter goes to the procedure parameter of the
        ' same name (p_ + the name without @, or the bare name); those not passed get NULL; OUT and
        ' INOUT ones travel in user variables and go back as output parameters.
        Private Sub CallProcedure(proc As String, ps As List(Of RpcParam), w As Writer)
            proc = proc.Trim().Split("."c).Last().Trim("["c, "]"c)
            Dim defs As New List(Of (Name As String, Mode As String, Type As String, Size As Long))
            Using q As New MySqlCommand("SELECT p.PARAMETER_NAME, p.PARAMETER_MODE, p.DATA_TYPE, IFNULL(p.CHARACTER_MAXIMUM_LENGTH, 0) FROM information_schema.ROUTINES r LEFT JOIN information_schema.PARAMETERS p " &
                    "ON p.SPECIFIC_SCHEMA = r.ROUTINE_SCHEMA AND p.SPECIFIC_NAME = r.SPECIFIC_NAME AND p.ORDINAL_POSITION > 0 " &
                    "WHERE r.ROUTINE_SCHEMA = DATABASE() AND r.ROUTINE_NAME = @n AND r.ROUTINE_TYPE = 'PROCEDURE' ORDER BY p.ORDINAL_POSITION", Db, Tx)
                q.Parameters.AddWithValue("@n", proc)
                Using rd = q.ExecuteReader()
                    If Not rd.HasRows Then Throw New SqlError(2812, "Could not find stored procedure '" & proc & "'.")
                    While rd.Read()
                        If Not rd.IsDBNull(0) Then defs.Add((rd.GetString(0), rd.GetString(1), rd.GetString(2), Convert.ToInt64(rd.GetValue(3))))
                    End While
                End Using
            End Using
            Dim args As New List(Of String), sets As New List(Of String), outs As New List(Of (P As RpcParam, Var As String))
            Dim bound As New List(Of RpcParam), used As New HashSet(Of RpcParam)
            For i = 0 To defs.Count - 1
                ' Only names are matched. A parameter sent without a name, which SQL Server binds
                ' by position, matches nothing and ends in error 8145. A procedure parameter left
                ' out gets NULL, where SQL Server uses its default or raises an error.
                Dim d = defs(i), p = ps.FirstOrDefault(Function(x) Matches(x.Name, d.Name))
                If p IsNot Nothing Then used.Add(p) : bound.Add(New RpcParam With {.Name = "@a" & i, .Value = AsParameter(p.Value, d.Type, d.Size)})
                If d.Mode = "IN" Then
                    args.Add(If(p Is Nothing, "NULL", "@a" & i))
                Else
                    args.Add("@_o" & i)
                    sets.Add("@_o" & i & " = " & If(p Is Nothing, "NULL", "@a" & i))
                    If p IsNot Nothing AndAlso p.Output Then outs.Add((p, "@_o" & i))
                End If
            Next
            Dim extra = ps.FirstOrDefault(Function(x) Not used.Contains(x))
            If extra IsNot Nothing Then Throw New SqlError(8145, extra.Name & " is not a parameter for procedure " & proc & ".")
            Execute(If(sets.Count > 0, "SET " & String.Join(", ", sets) & "; ", "") & "CALL `" & proc & "`(" & String.Join(", ", args) & ")", bound, w, &HFF)
            ' The return status is always 0, whereas SQL Server sends the value the procedure
            ' returned.
            w.U8(&H79) : w.I32(0)
            If outs.Count = 0 Then Return
            Dim o As New Writer
            Using q As New MySqlCommand("SELECT " & String.Join(", ", outs.Select(Function(x) x.Var)), Db, Tx)
                Using rd = q.ExecuteReader()
                    rd.Read()
                    For i = 0 To outs.Count - 1
                        Dim p = outs(i).P, t = p.Type.Returned()
                        o.U8(&HAC) : o.U16(p.Ordinal) : o.BVarchar(p.Name) : o.U8(1) : o.I32(0) : o.U16(1)
                        o.TypeInfo(t) : o.Value(t, rd.GetValue(i))
                    Next
                End Using
            End Using
            w.Raw(o.Ms.ToArray())
        End Sub

        ' A caller's text as SQL Server hands it to a procedure parameter: blank text is 0 for an integer,
        ' float or bit parameter, and text longer than a character parameter is cut to its size.
        Private Shared Function AsParameter(value As Object, type As String, size As Long) As Object
            Dim s = TryCast(value, String)
            If s Is Nothing Then Return value
            If s.Trim() = "" AndAlso {"tinyint", "smallint", "mediumint", "int", "bigint", "float", "double", "bit"}.Contains(type) Then Return 0
            Return If(size > 0 AndAlso s.Length > size, s.Substring(0, CInt(size)), s)
        End Function

        Private Shared Function Matches(caller As String, param As String) As Boolean
            Dim n = caller.TrimStart("@"c)
            Return param.Equals("p_" & n, StringComparison.OrdinalIgnoreCase) OrElse param.Equals(n, StringComparison.OrdinalIgnoreCase)
        End Function

        ' Transaction manager requests: begin (5), commit (7), rollback (8).
        Private Sub Transaction(r As Reader, w As Writer)
            Dim kind = r.U16()
            Select Case kind
                Case 5
                    Dim levels = {Data.IsolationLevel.Unspecified, Data.IsolationLevel.ReadUncommitted, Data.IsolationLevel.ReadCommitted,
                                  Data.IsolationLevel.RepeatableRead, Data.IsolationLevel.Serializable}
                    Dim level = r.U8()
                    ' Level 5, snapshot in SQL Server, falls outside this table and begins at the
                    ' server default. The transaction name that follows in the request is not
                    ' read.
                    Tx = Db.BeginTransaction(If(level < levels.Length, levels(level), Data.IsolationLevel.Unspecified))
                    TxId += 1
                    w.EnvChange(8, BitConverter.GetBytes(TxId), {})
                Case 7, 8
                    If Tx Is Nothing Then Throw New SqlError(3902, "The request has no corresponding BEGIN TRANSACTION.")
                    If kind = 7 Then Tx.Commit() Else Tx.Rollback()
                    Tx = Nothing
                    w.EnvChange(CByte(kind + 2), {}, BitConverter.GetBytes(TxId))
                Case Else
                    ' Save points and the other transaction manager requests are refused, though
                    ' SQL Server serves them.
                    Throw New NotSupportedException("Unsupported transaction request " & kind)
            End Select
        End Sub
    End Class
End Namespace
