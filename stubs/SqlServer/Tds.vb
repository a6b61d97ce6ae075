' Stand-in for Microsoft SQL Server: the wire side. The TDS 7.4 packets, tokens and data types
' (MS-TDS) that System.Data.SqlClient reads and writes.
Imports System.IO
Imports System.Numerics
Imports System.Text

Namespace SqlServerStandIn

    ' A type as TDS describes it (TYPE_INFO): code, length, precision and scale.
    Public Class TdsType
        Public Const INTN As Byte = &H26, BITN As Byte = &H68, FLTN As Byte = &H6D, DECIMALN As Byte = &H6A,
            NUMERICN As Byte = &H6C, MONEYN As Byte = &H6E, DATETIMN As Byte = &H6F, DATEN As Byte = &H28,
            TIMEN As Byte = &H29, DATETIME2N As Byte = &H2A, DTOFFSETN As Byte = &H2B, GUID As Byte = &H24,
            VARBIN As Byte = &HA5, BINARY As Byte = &HAD, VARCHR As Byte = &HA7, CHR As Byte = &HAF,
            NVARCHR As Byte = &HE7, NCHR As Byte = &HEF, TEXT As Byte = &H23, NTEXT As Byte = &H63,
            IMAGE As Byte = &H22, XML As Byte = &HF1, MAX As Integer = &HFFFF
        Public Code As Byte, Size As Integer, Prec As Byte, Scale As Byte

        Public Sub New(code As Byte, Optional size As Integer = 0, Optional prec As Integer = 0, Optional scale As Integer = 0)
            Me.Code = code : Me.Size = size : Me.Prec = CByte(prec) : Me.Scale = CByte(scale)
        End Sub

        ' Fixed-length types carry no length byte; this maps each to its nullable form and length.
        Public Shared Function Fixed(code As Byte) As TdsType
            Select Case code
                Case &H30 : Return New TdsType(INTN, 1)
                Case &H34 : Return New TdsType(INTN, 2)
                Case &H38 : Return New TdsType(INTN, 4)
                Case &H7F : Return New TdsType(INTN, 8)
                Case &H32 : Return New TdsType(BITN, 1)
                Case &H3B : Return New TdsType(FLTN, 4)
                Case &H3E : Return New TdsType(FLTN, 8)
                Case &H7A : Return New TdsType(MONEYN, 4)
                Case &H3C : Return New TdsType(MONEYN, 8)
                Case &H3A : Return New TdsType(DATETIMN, 4)
                Case &H3D : Return New TdsType(DATETIMN, 8)
            End Select
            Return Nothing
        End Function

        ' The type an output parameter goes back as: the caller's own, in a form that Writer writes.
        Public Function Returned() As TdsType
            Select Case Code
                Case INTN, BITN, FLTN, DATETIMN, DATEN, TIMEN : Return New TdsType(Code, If(Code = DATETIMN, 8, Size), 0, If(Code = TIMEN, 7, Scale))
                Case DECIMALN, NUMERICN : Return New TdsType(DECIMALN, 17, If(Prec = 0, 38, Prec), Math.Min(CInt(Scale), 28))
                ' Output parameters can come back in a type other than the one the caller sent:
                ' money as decimal(19,4), datetime2 and datetimeoffset as datetime,
                ' uniqueidentifier as nvarchar and time at scale 7. SQL Server returns the
                ' declared type.
                Case MONEYN : Return New TdsType(DECIMALN, 17, 19, 4)
                Case DATETIME2N, DTOFFSETN : Return New TdsType(DATETIMN, 8)
                Case VARBIN, BINARY, IMAGE : Return New TdsType(VARBIN, If(Code = IMAGE, MAX, Size))
                Case GUID : Return New TdsType(NVARCHR, 72)
            End Select
            Return New TdsType(NVARCHR, If(Size = MAX OrElse Code = TEXT OrElse Code = NTEXT OrElse Code = XML, MAX, 8000))
        End Function
    End Class

    ' Reads the little-endian fields of a request.
    Public Class Reader
        Public ReadOnly B As Byte()
        Public Pos As Integer
        Private Shared ReadOnly Latin As Encoding = GetLatin()

        Public Sub New(b As Byte(), Optional pos As Integer = 0)
            Me.B = b : Me.Pos = pos
        End Sub

        Private Shared Function GetLatin() As Encoding
            Encoding.RegisterProvider(CodePagesEncodingProvider.Instance)
            Return Encoding.GetEncoding(1252)
        End Function

        Public Function U8() As Byte
            Pos += 1 : Return B(Pos - 1)
        End Function
        Public Function U16() As Integer
            Pos += 2 : Return BitConverter.ToUInt16(B, Pos - 2)
        End Function
        Public Function I32() As Integer
            Pos += 4 : Return BitConverter.ToInt32(B, Pos - 4)
        End Function
        Public Function Bytes(n As Integer) As Byte()
            Dim r(n - 1) As Byte : Array.Copy(B, Pos, r, 0, n) : Pos += n : Return r
        End Function
        Public Function UInt(n As Integer) As Long
            Dim v As Long = 0
            For i = n - 1 To 0 Step -1 : v = (v << 8) Or B(Pos + i) : Next
            Pos += n : Return v
        End Function
        Public Function BVarchar() As String
            Dim n = U8() : Return Encoding.Unicode.GetString(Bytes(n * 2))
        End Function

        ' Skips ALL_HEADERS, which opens every batch, RPC and transaction request.
        Public Sub SkipHeaders()
            Dim n = I32() : Pos += n - 4
        End Sub

        Public Function TypeInfo() As TdsType
            Dim c = U8(), f = TdsType.Fixed(c)
            If f IsNot Nothing Then Return f
            Select Case c
                Case TdsType.DECIMALN, TdsType.NUMERICN : Return New TdsType(c, U8(), U8(), U8())
                Case TdsType.DATEN : Return New TdsType(c, 3)
                Case TdsType.TIMEN, TdsType.DATETIME2N, TdsType.DTOFFSETN : Return New TdsType(c, 0, 0, U8())
                Case TdsType.VARBIN, TdsType.BINARY : Return New TdsType(c, U16())
                Case TdsType.VARCHR, TdsType.CHR, TdsType.NVARCHR, TdsType.NCHR
                    Dim t = New TdsType(c, U16()) : Pos += 5 : Return t
                Case TdsType.TEXT, TdsType.NTEXT
                    Dim t = New TdsType(c, I32()) : Pos += 5 : Return t
                Case TdsType.IMAGE : Return New TdsType(c, I32())
                Case TdsType.XML
                    If U8() = 1 Then BVarchar() : BVarchar() : Dim n = U16() : Pos += n * 2
                    Return New TdsType(c, TdsType.MAX)
            End Select
            Return New TdsType(c, U8())
        End Function

        ' A value of type t as .NET object, DBNull for NULL.
        Public Function Value(t As TdsType) As Object
            Dim raw As Byte()
            Select Case t.Code
                Case TdsType.VARBIN, TdsType.BINARY, TdsType.VARCHR, TdsType.CHR, TdsType.NVARCHR, TdsType.NCHR, TdsType.XML
                    If t.Size = TdsType.MAX Then
                        raw = Plp()
                    Else
                        Dim n = U16() : raw = If(n = &HFFFF, Nothing, Bytes(n))
                    End If
                Case TdsType.TEXT, TdsType.NTEXT, TdsType.IMAGE
                    Dim n = I32() : raw = If(n = -1, Nothing, Bytes(n))
                Case Else
                    Dim n = U8() : raw = If(n = 0, Nothing, Bytes(n))
            End Select
            If raw Is Nothing Then Return DBNull.Value
            Dim r As New Reader(raw)
            Select Case t.Code
                Case TdsType.INTN
                    Select Case raw.Length
                        Case 1 : Return raw(0)
                        Case 2 : Return BitConverter.ToInt16(raw, 0)
                        Case 4 : Return BitConverter.ToInt32(raw, 0)
                    End Select
                    Return BitConverter.ToInt64(raw, 0)
                Case TdsType.BITN : Return raw(0) <> 0
                Case TdsType.FLTN : Return If(raw.Length = 4, CDbl(BitConverter.ToSingle(raw, 0)), BitConverter.ToDouble(raw, 0))
                Case TdsType.MONEYN
                    If raw.Length = 4 Then Return r.I32() / 10000D
                    Dim hi As Long = r.I32() : Return ((hi << 32) Or (r.I32() And &HFFFFFFFFL)) / 10000D
                Case TdsType.DECIMALN, TdsType.NUMERICN
                    Dim neg = r.U8() = 0, m(11) As Byte
                    Array.Copy(raw, 1, m, 0, Math.Min(12, raw.Length - 1))
                    Return New Decimal(BitConverter.ToInt32(m, 0), BitConverter.ToInt32(m, 4), BitConverter.ToInt32(m, 8), neg, t.Scale)
                Case TdsType.DATETIMN
                    If raw.Length = 4 Then Return Base1900.AddDays(r.U16()).AddMinutes(r.U16())
                    Return Base1900.AddDays(r.I32()).AddMilliseconds(Math.Round((r.I32() And &HFFFFFFFFL) * 10 / 3.0))
                Case TdsType.DATEN : Return Date.MinValue.AddDays(r.UInt(3))
                Case TdsType.TIMEN : Return TimeSpan.FromTicks(r.Time(t.Scale))
                Case TdsType.DATETIME2N, TdsType.DTOFFSETN
                    Dim ticks = r.Time(t.Scale) : Return Date.MinValue.AddDays(r.UInt(3)).AddTicks(ticks)
                Case TdsType.GUID : Return New Guid(raw)
                ' The collation sent with the parameter is skipped in TypeInfo, so varchar, char
                ' and text are always read as code page 1252, whereas SQL Server uses the
                ' collation's code page.
                Case TdsType.VARCHR, TdsType.CHR, TdsType.TEXT : Return Latin.GetString(raw)
                Case TdsType.NVARCHR, TdsType.NCHR, TdsType.NTEXT, TdsType.XML : Return Encoding.Unicode.GetString(raw)
            End Select
            Return raw
        End Function

        Private Function Time(scale As Integer) As Long
            Return UInt(If(scale <= 2, 3, If(scale <= 4, 4, 5))) * CLng(Math.Pow(10, 7 - scale))
        End Function

        ' A partially length-prefixed (PLP) value: total length, then chunks up to a zero one.
        Private Function Plp() As Byte()
            If UInt(8) = -1 Then Return Nothing
            Dim ms As New MemoryStream
            Do
                Dim n = I32()
                If n = 0 Then Return ms.ToArray()
                ms.Write(B, Pos, n) : Pos += n
            Loop
        End Function

        Public Shared ReadOnly Base1900 As New Date(1900, 1, 1)
    End Class

    ' Builds a response: a token stream, later cut into packets by Session.
    Public Class Writer
        Public ReadOnly Ms As New MemoryStream
        Private Shared ReadOnly Collation As Byte() = {&H9, &H4, &HD0, 0, &H34}  ' SQL_Latin1_General_CP1_CI_AS

        Public Sub U8(v As Integer)
            Ms.WriteByte(CByte(v And &HFF))
        End Sub
        Public Sub U16(v As Integer)
            U8(v) : U8(v >> 8)
        End Sub
        Public Sub I32(v As Long)
            For i = 0 To 3 : U8(CInt((v >> (8 * i)) And &HFF)) : Next
        End Sub
        Public Sub I64(v As Long)
            Ms.Write(BitConverter.GetBytes(v), 0, 8)
        End Sub
        Public Sub Raw(b As Byte())
            Ms.Write(b, 0, b.Length)
        End Sub
        Public Sub BVarchar(s As String)
            U8(s.Length) : Raw(Encoding.Unicode.GetBytes(s))
        End Sub
        Public Sub UsVarchar(s As String)
            U16(s.Length) : Raw(Encoding.Unicode.GetBytes(s))
        End Sub

        ' A token whose body follows a USHORT length (ENVCHANGE, LOGINACK, ERROR).
        Public Sub Token(type As Byte, body As Action(Of Writer))
            Dim w As New Writer : body(w)
            U8(type) : U16(CInt(w.Ms.Length)) : Raw(w.Ms.ToArray())
        End Sub

        Public Sub EnvChange(type As Byte, newValue As String, oldValue As String)
            Token(&HE3, Sub(w)
                            w.U8(type) : w.BVarchar(newValue) : w.BVarchar(oldValue)
                        End Sub)
        End Sub
        Public Sub EnvChange(type As Byte, newValue As Byte(), oldValue As Byte())
            Token(&HE3, Sub(w)
                            w.U8(type) : w.U8(newValue.Length) : w.Raw(newValue) : w.U8(oldValue.Length) : w.Raw(oldValue)
                        End Sub)
        End Sub
        Public Sub EnvCollation()
            EnvChange(7, Collation, {})
        End Sub

        ' DONE (&HFD), DONEPROC (&HFE) or DONEINPROC (&HFF). Status: 1 more, 2 error, &H10 count, &H20 attention.
        Public Sub Done(token As Byte, status As Integer, curCmd As Integer, count As Long)
            U8(token) : U16(status) : U16(curCmd) : I64(count)
        End Sub

        Public Sub [Error](number As Integer, message As String, severity As Integer)
            Token(&HAA, Sub(w)
                            ' State is always 1, the server name is fixed, the procedure name is
                            ' empty and the line is 1, whereas SQL Server reports its own server
                            ' name, the procedure and the line.
                            w.I32(number) : w.U8(1) : w.U8(severity) : w.UsVarchar(message)
                            w.BVarchar("RENVALIO") : w.BVarchar("") : w.I32(1)
                        End Sub)
        End Sub

        Public Sub TypeInfo(t As TdsType)
            U8(t.Code)
            Select Case t.Code
                Case TdsType.DECIMALN : U8(17) : U8(t.Prec) : U8(t.Scale)
                Case TdsType.DATEN
                Case TdsType.TIMEN : U8(t.Scale)
                Case TdsType.VARBIN : U16(t.Size)
                ' Every nvarchar column and parameter carries this fixed collation, whatever
                ' collation the MariaDB column uses.
                Case TdsType.NVARCHR : U16(t.Size) : Raw(Collation)
                Case Else : U8(t.Size)
            End Select
        End Sub

        Public Sub ColMetadata(names As IList(Of String), types As IList(Of TdsType))
            U8(&H81) : U16(names.Count)
            For i = 0 To names.Count - 1
                ' Every column goes out with user type 0 and the same flags, nullable among them,
                ' whatever MariaDB says of the column.
                I32(0) : U16(&H9) : TypeInfo(types(i)) : BVarchar(names(i))
            Next
        End Sub

        ' Writes v (any .NET value, DBNull for NULL) as a value of type t.
        Public Sub Value(t As TdsType, v As Object)
            Dim ci = Globalization.CultureInfo.InvariantCulture
            ' SQL Server's datetime holds no year before 1753, so such a value from MariaDB goes
            ' out as NULL rather than failing.
            If TypeOf v Is DateTime AndAlso t.Code = TdsType.DATETIMN AndAlso (CDate(v).Year < 1753) Then v = DBNull.Value
            If v Is Nothing OrElse IsDBNull(v) Then
                Select Case t.Code
                    Case TdsType.NVARCHR, TdsType.VARBIN
                        If t.Size = TdsType.MAX Then I64(-1) Else U16(&HFFFF)
                    Case Else : U8(0)
                End Select
                Return
            End If
            Select Case t.Code
                Case TdsType.INTN
                    U8(t.Size)
                    Dim n = If(TypeOf v Is UInt64, CULng(v) And Long.MaxValue, Convert.ToInt64(v, ci))
                    For i = 0 To t.Size - 1 : U8(CInt((n >> (8 * i)) And &HFF)) : Next
                Case TdsType.BITN : U8(1) : U8(If(Convert.ToBoolean(v, ci), 1, 0))
                Case TdsType.FLTN
                    U8(t.Size)
                    Raw(If(t.Size = 4, BitConverter.GetBytes(Convert.ToSingle(v, ci)), BitConverter.GetBytes(Convert.ToDouble(v, ci))))
                Case TdsType.DECIMALN
                    Dim d = Math.Round(Convert.ToDecimal(v, ci), t.Scale, MidpointRounding.AwayFromZero)
                    Dim bits = Decimal.GetBits(d), m As New BigInteger(0)
                    For i = 2 To 0 Step -1 : m = (m << 32) + New BigInteger(CUInt(bits(i) And &HFFFFFFFFL)) : Next
                    m *= BigInteger.Pow(10, t.Scale - ((bits(3) >> 16) And &HFF))
                    Dim mb = m.ToByteArray(), out(15) As Byte
                    Array.Copy(mb, out, Math.Min(16, mb.Length))
                    U8(17) : U8(If(d < 0, 0, 1)) : Raw(out)
                Case TdsType.DATETIMN
                    Dim dt = Convert.ToDateTime(v, ci), days = (dt.Date - Reader.Base1900).Days
                    Dim t300 = CLng(Math.Round(dt.TimeOfDay.Ticks * 300 / 10000000.0))
                    If t300 >= 25920000 Then days += 1 : t300 = 0
                    U8(8) : I32(days) : I32(t300)
                Case TdsType.DATEN
                    Dim days = (Convert.ToDateTime(v, ci).Date - Date.MinValue).Days
                    U8(3) : U8(days) : U8(days >> 8) : U8(days >> 16)
                Case TdsType.TIMEN
                    Dim ticks = If(TypeOf v Is TimeSpan, CType(v, TimeSpan), Convert.ToDateTime(v, ci).TimeOfDay).Ticks
                    ticks = ((ticks Mod TimeSpan.TicksPerDay) + TimeSpan.TicksPerDay) Mod TimeSpan.TicksPerDay
                    U8(5) : For i = 0 To 4 : U8(CInt((ticks >> (8 * i)) And &HFF)) : Next
                Case TdsType.VARBIN, TdsType.NVARCHR
                    Dim b = If(t.Code = TdsType.VARBIN, If(TryCast(v, Byte()), Encoding.UTF8.GetBytes(Convert.ToString(v, ci))),
                               Encoding.Unicode.GetBytes(If(TypeOf v Is Byte(), Encoding.UTF8.GetString(CType(v, Byte())), Convert.ToString(v, ci))))
                    If t.Size = TdsType.MAX Then
                        I64(b.Length)
                        If b.Length > 0 Then I32(b.Length) : Raw(b)
                        I32(0)
                    Else
                        U16(b.Length) : Raw(b)
                    End If
            End Select
        End Sub
    End Class
End Namespace
