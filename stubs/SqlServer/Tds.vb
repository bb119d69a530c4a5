' Stand-in for Microsoft SQL Server: the TDS wire protocol (packets, login, tokens, RPC parameters).
Imports System.Net.Sockets
Imports System.Numerics

''' <summary>Reads whole TDS messages from the client and writes token streams back in packets.</summary>
Public Class TdsStream
    Private ReadOnly s As NetworkStream
    Public PacketSize As Integer = 4096
    Public LastStatus As Byte

    Public Sub New(client As TcpClient)
        s = client.GetStream()
    End Sub

    Private Function ReadExact(n As Integer) As Byte()
        Dim b(n - 1) As Byte
        Dim got = 0
        While got < n
            Dim r = s.Read(b, got, n - got)
            If r <= 0 Then Return Nothing
            got += r
        End While
        Return b
    End Function

    ''' <summary>One message (all packets up to end-of-message); Nothing when the client has gone.</summary>
    Public Function ReadMessage(ByRef type As Byte) As Byte()
        Dim ms As New MemoryStream()
        Dim first = True
        Do
            Dim h = ReadExact(8)
            If h Is Nothing Then Return Nothing
            If first Then type = h(0) : LastStatus = h(1) : first = False
            Dim len = (CInt(h(2)) << 8) Or h(3)
            Dim body = ReadExact(len - 8)
            If body Is Nothing Then Return Nothing
            ms.Write(body, 0, body.Length)
            If (h(1) And 1) = 1 Then Exit Do
        Loop
        Return ms.ToArray()
    End Function

    Public Sub Send(type As Byte, data As Byte())
        Dim max = PacketSize - 8
        Dim pos = 0
        Dim id As Byte = 1
        Do
            Dim n = Math.Min(max, data.Length - pos)
            Dim last = pos + n >= data.Length
            Dim p(n + 7) As Byte
            p(0) = type : p(1) = If(last, 1, 0)
            p(2) = CByte((n + 8) >> 8) : p(3) = CByte((n + 8) And 255)
            ' The two process-id bytes ahead of the packet id stay zero in this stub, whereas SQL
            ' Server fills them with the session's id in every packet it sends.
            p(6) = id : id = CByte((id + 1) And 255)
            Array.Copy(data, pos, p, 8, n)
            s.Write(p, 0, p.Length)
            pos += n
            If last Then Exit Do
        Loop
        s.Flush()
    End Sub
End Class

''' <summary>Builds a response token stream.</summary>
Public Class TdsWriter
    Public ReadOnly Buf As New MemoryStream()
    Public Shared ReadOnly Collation As Byte() = {&H1E, &H4, &HD0, 0, 0} ' Thai, case-insensitive, accent-sensitive

    Public Sub B(v As Integer)
        Buf.WriteByte(CByte(v And 255))
    End Sub
    Public Sub U16(v As Integer)
        B(v) : B(v >> 8)
    End Sub
    Public Sub I32(v As Integer)
        Buf.Write(BitConverter.GetBytes(v), 0, 4)
    End Sub
    Public Sub I64(v As Long)
        Buf.Write(BitConverter.GetBytes(v), 0, 8)
    End Sub
    Public Sub Bytes(a As Byte())
        Buf.Write(a, 0, a.Length)
    End Sub
    Public Sub BVarChar(t As String)
        t = If(t, "")
        B(t.Length) : Bytes(Encoding.Unicode.GetBytes(t))
    End Sub
    Public Sub UsVarChar(t As String)
        t = If(t, "")
        U16(t.Length) : Bytes(Encoding.Unicode.GetBytes(t))
    End Sub

    Private Sub EnvChange(type As Integer, newV As Byte(), oldV As Byte())
        B(&HE3) : U16(3 + newV.Length + oldV.Length) : B(type)
        B(newV.Length) : Bytes(newV) : B(oldV.Length) : Bytes(oldV)
    End Sub
    Public Sub EnvChangeText(type As Integer, newV As String, oldV As String)
        Dim n = Encoding.Unicode.GetBytes(newV), o = Encoding.Unicode.GetBytes(oldV)
        B(&HE3) : U16(3 + n.Length + o.Length) : B(type)
        B(newV.Length) : Bytes(n) : B(oldV.Length) : Bytes(o)
    End Sub
    Public Sub EnvCollation()
        EnvChange(7, Collation, New Byte() {})
    End Sub
    Public Sub EnvTran(type As Integer, descriptor As Long)
        Dim d = BitConverter.GetBytes(descriptor)
        If type = 8 Then EnvChange(8, d, New Byte() {}) Else EnvChange(type, New Byte() {}, d)
    End Sub
    Public Sub EnvResetAck()
        EnvChange(18, New Byte() {}, New Byte() {})
    End Sub

    Public Sub LoginAck()
        Dim prog = "Microsoft SQL Server"
        B(&HAD) : U16(1 + 4 + 1 + prog.Length * 2 + 4)
        B(1) : B(&H74) : B(0) : B(0) : B(4)
        BVarChar(prog)
        B(15) : B(0) : B(7) : B(&HD0)
    End Sub

    Public Sub Message(isError As Boolean, number As Integer, cls As Integer, text As String, line As Integer)
        Dim body As New TdsWriter()
        body.I32(number) : body.B(1) : body.B(cls) : body.UsVarChar(text)
        ' The state byte is always 1 and the procedure name is empty here, whereas SQL Server
        ' sends the state and the procedure of the statement that raised the message.
        body.BVarChar("ELVO") : body.BVarChar("") : body.I32(line)
        B(If(isError, &HAA, &HAB)) : U16(CInt(body.Buf.Length)) : Bytes(body.Buf.ToArray())
    End Sub

    Public Const DoneMore = 1, DoneError = 2, DoneInXact = 4, DoneCount = &H10, DoneAttn = &H20
    Public Sub Done(token As Integer, status As Integer, curCmd As Integer, count As Long)
        B(token) : U16(status) : U16(curCmd) : I64(count)
    End Sub

    Public Sub ReturnStatus(v As Integer)
        B(&H79) : I32(v)
    End Sub

    ' ---- result sets ----
    Public Sub ColMetadata(cols As List(Of ResultColumn))
        B(&H81) : U16(cols.Count)
        For Each c In cols
            ' Every column goes out with user type 0 and only the nullable flag set, unlike SQL
            ' Server, which sets the nullability, identity and updatability flags from each
            ' column's definition.
            I32(0) : U16(1) ' user type, flags: nullable
            TypeInfo(c.Type)
            BVarChar(c.Name)
        Next
    End Sub

    Private Sub TypeInfo(t As TType)
        Select Case t.Kind
            Case TKind.TinyInt : B(&H26) : B(1)
            Case TKind.SmallInt : B(&H26) : B(2)
            Case TKind.Int : B(&H26) : B(4)
            Case TKind.BigInt : B(&H26) : B(8)
            Case TKind.Bit : B(&H68) : B(1)
            ' real columns are described here as 8-byte floats just like float, and Value writes
            ' them as doubles, whereas SQL Server sends real as a 4-byte float.
            Case TKind.Float, TKind.Real : B(&H6D) : B(8)
            ' money columns are described here as decimals of precision 38 at the type's scale,
            ' unlike SQL Server, which sends money and smallmoney with their own fixed-size types.
            Case TKind.Decimal, TKind.Money : B(&H6A) : B(17) : B(38) : B(t.Scale)
            Case TKind.DateTime : B(&H6F) : B(8)
            Case TKind.Date : B(&H28)
            Case TKind.DateTime2 : B(&H2A) : B(7)
            Case TKind.Time : B(&H29) : B(7)
            Case TKind.Guid : B(&H24) : B(16)
            Case TKind.Binary
                B(&HA5) : U16(If(t.IsMax, &HFFFF, 8000))
            Case Else
                B(&HE7) : U16(If(t.IsMax, &HFFFF, 8000)) : Bytes(Collation)
        End Select
    End Sub

    Public Sub Row(cols As List(Of ResultColumn), values As Object())
        B(&HD1)
        For i = 0 To cols.Count - 1
            Value(cols(i).Type, values(i))
        Next
    End Sub

    Private Sub Value(t As TType, v As Object)
        If v Is Nothing OrElse TypeOf v Is DBNull Then
            Select Case t.Kind
                Case TKind.Str, TKind.Binary
                    If t.IsMax Then I64(-1) Else U16(&HFFFF)
                Case Else : B(0)
            End Select
            Return
        End If
        Select Case t.Kind
            Case TKind.TinyInt : B(1) : B(CInt(v))
            Case TKind.SmallInt : B(2) : U16(CInt(v))
            Case TKind.Int : B(4) : I32(CInt(v))
            Case TKind.BigInt : B(8) : I64(CLng(v))
            Case TKind.Bit : B(1) : B(If(CBool(v), 1, 0))
            Case TKind.Float, TKind.Real : B(8) : Buf.Write(BitConverter.GetBytes(CDbl(v)), 0, 8)
            Case TKind.Decimal, TKind.Money
                Dim d = Math.Round(CDec(v), t.Scale, MidpointRounding.AwayFromZero)
                Dim bits = Decimal.GetBits(d)
                Dim mant As New BigInteger(CUInt(bits(0)) + (CULng(CUInt(bits(1))) << 32))
                mant += New BigInteger(CUInt(bits(2))) << 64
                Dim sc = (bits(3) >> 16) And 255
                mant *= BigInteger.Pow(10, t.Scale - sc)
                B(17) : B(If(d < 0, 0, 1))
                Dim raw = mant.ToByteArray()
                Dim b16(15) As Byte
                Array.Copy(raw, b16, Math.Min(16, raw.Length))
                Bytes(b16)
            Case TKind.DateTime
                Dim dt = CDate(v)
                Dim days = (dt.Date - New DateTime(1900, 1, 1)).Days
                Dim ticks = CInt(Math.Round(dt.TimeOfDay.TotalMilliseconds * 0.3))
                B(8) : I32(days) : I32(ticks)
            Case TKind.Date
                B(3) : Date3(CDate(v))
            Case TKind.DateTime2
                Dim dt = CDate(v)
                B(8) : Time5(dt.TimeOfDay.Ticks) : Date3(dt)
            Case TKind.Time
                B(5) : Time5(CType(v, TimeSpan).Ticks)
            Case TKind.Guid
                B(16) : Bytes(CType(v, Guid).ToByteArray())
            Case TKind.Binary
                Dim a = CType(v, Byte())
                If t.IsMax Then Plp(a) Else U16(a.Length) : Bytes(a)
            Case Else
                Dim a = Encoding.Unicode.GetBytes(CStr(v))
                If t.IsMax Then Plp(a) Else U16(a.Length) : Bytes(a)
        End Select
    End Sub

    Private Sub Date3(d As DateTime)
        Dim days = (d.Date - DateTime.MinValue).Days
        B(days) : B(days >> 8) : B(days >> 16)
    End Sub
    Private Sub Time5(ticks As Long)
        For i = 0 To 4
            B(CInt((ticks >> (8 * i)) And 255))
        Next
    End Sub
    Private Sub Plp(a As Byte())
        I64(a.Length)
        If a.Length > 0 Then I32(a.Length) : Bytes(a)
        I32(0)
    End Sub
End Class

Public Class ResultColumn
    Public Name As String
    Public Type As TType
    ''' <summary>A table's IDENTITY or computed column: an INSERT without a column list skips it.</summary>
    Public NotInsertable As Boolean
    Public Identity As Boolean
End Class

''' <summary>Reads request payloads: LOGIN7, SQL batch text, RPC calls with typed parameters.</summary>
Public Class TdsReader
    Private ReadOnly d As Byte()
    Public Pos As Integer

    Public Sub New(data As Byte())
        d = data
    End Sub
    Public ReadOnly Property AtEnd As Boolean
        Get
            Return Pos >= d.Length
        End Get
    End Property
    Public Function U8() As Integer
        Pos += 1 : Return d(Pos - 1)
    End Function
    Public Function U16() As Integer
        Pos += 2 : Return d(Pos - 2) Or (CInt(d(Pos - 1)) << 8)
    End Function
    Public Function I32() As Integer
        Pos += 4 : Return BitConverter.ToInt32(d, Pos - 4)
    End Function
    Public Function I64() As Long
        Pos += 8 : Return BitConverter.ToInt64(d, Pos - 8)
    End Function
    Public Function Take(n As Integer) As Byte()
        Dim a(n - 1) As Byte
        Array.Copy(d, Pos, a, 0, n) : Pos += n
        Return a
    End Function
    Public Function UniText(chars As Integer) As String
        Dim t = Encoding.Unicode.GetString(d, Pos, chars * 2)
        Pos += chars * 2
        Return t
    End Function
    Public Sub SkipAllHeaders()
        If d.Length >= 4 Then
            Dim total = BitConverter.ToInt32(d, Pos)
            If total >= 4 AndAlso total <= d.Length Then Pos += total
        End If
    End Sub

    ''' <summary>Login fields: user name, database, requested packet size.</summary>
    Public Shared Function Login7(data As Byte(), ByRef user As String, ByRef database As String) As Integer
        Dim field = Function(off As Integer) As String
                        Dim o = BitConverter.ToUInt16(data, off), n = BitConverter.ToUInt16(data, off + 2)
                        Return Encoding.Unicode.GetString(data, o, n * 2)
                    End Function
        ' Only the user name, database and requested packet size are read from the login record;
        ' the password and the other login fields are ignored, while SQL Server verifies the
        ' credentials and applies the other options.
        user = field(40)
        database = field(68)
        Return BitConverter.ToInt32(data, 8)
    End Function

    ''' <summary>One RPC parameter: name, value (as .NET object) and its SQL type.</summary>
    Public Function Param(ByRef name As String, ByRef type As TType) As Object
        name = UniText(U8())
        U8() ' status flags
        Dim tok = U8()
        Dim maxLen = 0, prec = 0, scale = 0
        Dim coll As Byte() = Nothing
        Select Case tok
            Case &H26, &H68, &H6D, &H6E, &H6F, &H24, &H3A
                maxLen = U8()
            Case &H6A, &H6C
                maxLen = U8() : prec = U8() : scale = U8()
            Case &H29, &H2A, &H2B
                scale = U8()
            Case &H28
            Case &HE7, &HA7, &HEF, &HAF
                maxLen = U16() : coll = Take(5)
            Case &HA5, &HAD
                maxLen = U16()
            Case &H63, &H23
                maxLen = I32() : coll = Take(5)
            Case &H22
                maxLen = I32()
            Case &HF1
                If U8() <> 0 Then UniText(U8()) : UniText(U8()) : UniText(U16())
            Case &H30 : type = TType.Of(TKind.TinyInt) : Return U8()
            Case &H34 : type = TType.Of(TKind.SmallInt) : Return U16()
            Case &H38 : type = TType.Of(TKind.Int) : Return I32()
            Case &H7F : type = TType.Of(TKind.BigInt) : Return I64()
            Case &H32 : type = TType.Of(TKind.Bit) : Return U8() <> 0
            Case &H3E : type = TType.Of(TKind.Float) : Return BitConverter.ToDouble(Take(8), 0)
            Case Else
                Throw New TdsError(8016, "Unsupported parameter type 0x" & tok.ToString("X2"))
        End Select
        Select Case tok
            Case &H26
                Dim n = U8()
                type = TType.Of(If(maxLen = 8, TKind.BigInt, If(maxLen = 2, TKind.SmallInt, If(maxLen = 1, TKind.TinyInt, TKind.Int))))
                Select Case n
                    Case 0 : Return Nothing
                    Case 1 : Return U8()
                    Case 2 : Return CShort(U16())
                    Case 4 : Return I32()
                    Case Else : Return I64()
                End Select
            Case &H68
                type = TType.Of(TKind.Bit)
                If U8() = 0 Then Return Nothing
                Return U8() <> 0
            Case &H6D
                type = TType.Of(TKind.Float)
                Dim n = U8()
                If n = 0 Then Return Nothing
                If n = 4 Then Return CDbl(BitConverter.ToSingle(Take(4), 0))
                Return BitConverter.ToDouble(Take(8), 0)
            Case &H6E
                type = TType.Dec(19, 4)
                Dim n = U8()
                If n = 0 Then Return Nothing
                If n = 4 Then Return CDec(I32()) / 10000D
                Dim hi = CLng(I32()), lo = CLng(CUInt(I32()))
                Return CDec((hi << 32) Or lo) / 10000D
            Case &H6F
                type = TType.Of(TKind.DateTime)
                Dim n = U8()
                If n = 0 Then Return Nothing
                If n = 4 Then
                    Dim dd = U16(), mm = U16()
                    Return New DateTime(1900, 1, 1).AddDays(dd).AddMinutes(mm)
                End If
                Dim days = I32(), ticks = I32()
                Return New DateTime(1900, 1, 1).AddDays(days).AddMilliseconds(Math.Round(ticks / 0.3))
            Case &H24
                type = TType.Of(TKind.Guid)
                Dim n = U8()
                If n = 0 Then Return Nothing
                Return New Guid(Take(16)).ToString()
            Case &H6A, &H6C
                type = TType.Dec(prec, scale)
                Dim n = U8()
                If n = 0 Then Return Nothing
                Dim sign = U8()
                Dim mag = New BigInteger(Take(n - 1).Concat(New Byte() {0}).ToArray())
                Dim v = CDec(mag) / CDec(Math.Pow(10, scale))
                Return If(sign = 0, -v, v)
            Case &H28
                type = TType.Of(TKind.Date)
                If U8() = 0 Then Return Nothing
                Return Date3()
            Case &H29, &H2A, &H2B
                type = TType.Of(If(tok = &H29, TKind.Time, TKind.DateTime2))
                Dim n = U8()
                If n = 0 Then Return Nothing
                Dim tlen = If(scale <= 2, 3, If(scale <= 4, 4, 5))
                Dim tb = Take(tlen)
                Dim t As Long = 0
                For i = tlen - 1 To 0 Step -1
                    t = (t << 8) Or tb(i)
                Next
                t *= CLng(Math.Pow(10, 7 - scale))
                If tok = &H29 Then Return New TimeSpan(t)
                Dim dv = Date3().AddTicks(t)
                If tok = &H2B Then U16()
                Return dv
            Case &HE7, &HA7, &HEF, &HAF, &HA5, &HAD, &HF1
                Dim isText = tok <> &HA5 AndAlso tok <> &HAD
                Dim raw As Byte()
                If maxLen = &HFFFF OrElse tok = &HF1 Then
                    raw = PlpBytes()
                Else
                    Dim n = U16()
                    raw = If(n = &HFFFF, Nothing, Take(n))
                End If
                If Not isText Then type = TType.Bin(If(maxLen = &HFFFF, -1, maxLen)) : Return raw
                type = TType.Str(If(maxLen = &HFFFF, -1, If(tok = &HE7 OrElse tok = &HEF, maxLen \ 2, maxLen)))
                If raw Is Nothing Then Return Nothing
                Return DecodeText(tok, raw)
            Case Else ' text, ntext, image
                Dim n = I32()
                Dim raw = If(n = -1, Nothing, Take(n))
                If tok = &H22 Then type = TType.Bin(-1) : Return raw
                type = TType.Str(-1)
                If raw Is Nothing Then Return Nothing
                Return DecodeText(tok, raw)
        End Select
    End Function

    Private Shared Function DecodeText(tok As Integer, raw As Byte()) As String
        If tok = &HE7 OrElse tok = &HEF OrElse tok = &H63 OrElse tok = &HF1 Then Return Encoding.Unicode.GetString(raw)
        Return Encoding.GetEncoding(874).GetString(raw)
    End Function

    Private Function Date3() As DateTime
        Dim a = Take(3)
        Return DateTime.MinValue.AddDays(a(0) Or (CInt(a(1)) << 8) Or (CInt(a(2)) << 16))
    End Function

    Private Function PlpBytes() As Byte()
        Dim total = I64()
        If total = -1 Then Return Nothing
        Dim ms As New MemoryStream()
        Do
            Dim n = I32()
            If n = 0 Then Exit Do
            ms.Write(Take(n), 0, n)
        Loop
        Return ms.ToArray()
    End Function
End Class

''' <summary>An error to report to the client as a SQL Server error.</summary>
Public Class TdsError
    Inherits Exception
    Public ReadOnly Number As Integer
    Public ReadOnly State As Integer = 1
    Public Sub New(number As Integer, message As String)
        MyBase.New(message)
        Me.Number = number
    End Sub
End Class
