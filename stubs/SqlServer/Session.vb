' Stands for SQL Server's side of the TDS 7.4 protocol (MS-TDS) for one client connection: PRELOGIN (no encryption),
' LOGIN7, SQL batch, RPC (sp_executesql with typed parameters, procedures by name), attention and transaction
' manager requests, answered with LOGINACK, ENVCHANGE, COLMETADATA, ROW, RETURNSTATUS, ERROR and DONE tokens.
Imports System.Net.Sockets

Public Class Session
    Private Shared ReadOnly Collation As Byte() = {&H9, &H4, &HD0, &H0, &H34}   ' SQL_Latin1_General_CP1_CI_AS
    Private ReadOnly srv As Server, client As TcpClient, net As NetworkStream
    Private ReadOnly buf As New MemoryStream, w As BinaryWriter
    Private eng As Engine, pktSize As Integer = 4096

    Public Sub New(srv As Server, client As TcpClient)
        Me.srv = srv : Me.client = client : net = client.GetStream() : w = New BinaryWriter(buf)
    End Sub

    Public Sub Run()
        Try
            Do
                Dim type As Byte, data = Receive(type)
                If data Is Nothing Then Exit Do
                Try
                    Reply(type, data)
                Catch ex As Exception When Not TypeOf ex Is IOException
                    buf.SetLength(0) : [Error](50000, 16, ex.Message) : Done(&HFD, 2, 0)
                End Try
                If type = &H10 AndAlso eng Is Nothing Then Exit Do
                Flush()
            Loop
        Catch ex As IOException
        Finally
            If eng IsNot Nothing Then eng.Dispose()
            client.Close()
        End Try
    End Sub

    Private Sub Reply(type As Byte, data As Byte())
        Select Case type
            Case &H12 : w.Write(New Byte() {0, 0, 26, 0, 6, 1, 0, 32, 0, 1, 2, 0, 33, 0, 1, 3, 0, 34, 0, 0, 4, 0, 34, 0, 1, &HFF, 15, 0, 7, &HD0, 0, 0, 2, 0, 0})
            Case &H10 : Login(data)
            Case &H1
                Dim h = BitConverter.ToInt32(data, 0)
                Send(eng.Execute(Encoding.Unicode.GetString(data, h, data.Length - h), Nothing), False)
            Case &H3 : Rpc(data)
            Case &H6 : Done(&HFD, &H20, 0)
            Case &HE : TransactionRequest(data)
        End Select
    End Sub

    Private Function Receive(ByRef type As Byte) As Byte()
        Dim msg As New MemoryStream, hdr(7) As Byte
        Do
            If Not ReadFull(hdr) Then Return Nothing
            type = hdr(0)
            Dim body(hdr(2) * 256 + hdr(3) - 9) As Byte
            If Not ReadFull(body) Then Return Nothing
            msg.Write(body, 0, body.Length)
        Loop Until (hdr(1) And 1) = 1
        Return msg.ToArray()
    End Function

    Private Function ReadFull(b As Byte()) As Boolean
        Dim o = 0
        While o < b.Length
            Dim k = net.Read(b, o, b.Length - o)
            If k <= 0 Then Return False
            o += k
        End While
        Return True
    End Function

    ' Sends the tokens written so far as tabular-result packets.
    Private Sub Flush()
        Dim data = buf.ToArray(), o = 0, id = 1
        buf.SetLength(0)
        While o < data.Length
            Dim n = Math.Min(pktSize - 8, data.Length - o), last = o + n = data.Length
            net.Write(New Byte() {4, If(last, 1, 0), (n + 8) >> 8, (n + 8) And 255, 0, 51, id And 255, 0}, 0, 8)
            net.Write(data, o, n) : o += n : id += 1
        End While
    End Sub

    Private Sub BStr(s As String)
        w.Write(CByte(s.Length)) : w.Write(Encoding.Unicode.GetBytes(s))
    End Sub

    Private Sub Done(token As Byte, status As Integer, count As Long)
        w.Write(token) : w.Write(CUShort(status)) : w.Write(CUShort(0)) : w.Write(count)
    End Sub

    Private Sub [Error](number As Integer, cls As Byte, text As String)
        w.Write(CByte(&HAA)) : w.Write(CUShort(4 + 1 + 1 + 2 + 2 * text.Length + 1 + 20 + 1 + 4))
        w.Write(number) : w.Write(CByte(1)) : w.Write(cls)
        w.Write(CUShort(text.Length)) : w.Write(Encoding.Unicode.GetBytes(text)) : BStr("SQLEXPRESS") : BStr("") : w.Write(1)
    End Sub

    Private Sub Env(type As Byte, nv As String, ov As String)
        w.Write(CByte(&HE3)) : w.Write(CUShort(3 + 2 * (nv.Length + ov.Length))) : w.Write(type) : BStr(nv) : BStr(ov)
    End Sub

    Private Function LoginString(d As Byte(), at As Integer) As String
        Return Encoding.Unicode.GetString(d, BitConverter.ToUInt16(d, at), BitConverter.ToUInt16(d, at + 2) * 2)
    End Function

    ' LOGIN7: any password; the database must be one this server holds (else errors 4060 and 18456, as SQL Server).
    Private Sub Login(d As Byte())
        Dim size = BitConverter.ToInt32(d, 8), user = LoginString(d, 40), db = LoginString(d, 68)
        If db = "" Then db = "master"
        If Not srv.Holds(db) Then
            [Error](4060, 11, "Cannot open database """ & db & """ requested by the login. The login failed.")
            [Error](18456, 14, "Login failed for user '" & user & "'.")
            Done(&HFD, 2, 0) : Flush()
            Return
        End If
        eng = New Engine(srv, db)
        Env(1, db, "master")
        w.Write(CByte(&HE3)) : w.Write(CUShort(8)) : w.Write(CByte(7)) : w.Write(CByte(5)) : w.Write(Collation) : w.Write(CByte(0))
        Dim prog = "SQL Server stand-in"
        w.Write(CByte(&HAD)) : w.Write(CUShort(10 + 2 * prog.Length)) : w.Write(CByte(1)) : w.Write(New Byte() {&H74, 0, 0, 4}) : BStr(prog) : w.Write(New Byte() {15, 0, 7, &HD0})
        If size < 512 OrElse size > 32767 Then size = 4096
        Env(4, size.ToString(), "4096")
        Done(&HFD, 0, 0) : Flush()
        pktSize = size
    End Sub

    ' Results: COLMETADATA and ROWs of each result set, ERROR, then DONE (in a procedure: DONEINPROC).
    Private Sub Send(res As List(Of Result), inProc As Boolean)
        For i = 0 To res.Count - 1
            Dim r = res(i)
            If r.Cols IsNot Nothing Then WriteRows(r)
            If r.ErrMsg IsNot Nothing Then [Error](r.ErrNo, r.ErrClass, r.ErrMsg)
            Done(If(inProc, &HFF, &HFD), If(r.Count >= 0, &H10, 0) Or If(r.ErrMsg IsNot Nothing, 2, 0) Or If(inProc OrElse i < res.Count - 1, 1, 0), Math.Max(r.Count, 0))
        Next
        If res.Count = 0 AndAlso Not inProc Then Done(&HFD, 0, 0)
    End Sub

    Private Sub Rpc(d As Byte())
        Dim ms As New MemoryStream(d), r As New BinaryReader(ms)
        ms.Position = r.ReadInt32()   ' ALL_HEADERS
        Do
            Dim n = r.ReadUInt16(), name As String
            If n = &HFFFF Then name = If(r.ReadUInt16() = 10, "sp_executesql", "sp_unsupported") Else name = Encoding.Unicode.GetString(r.ReadBytes(n * 2))
            r.ReadUInt16()   ' option flags
            Dim ps As New List(Of KeyValuePair(Of String, Object))
            While ms.Position < d.Length AndAlso d(ms.Position) < &H80
                Dim pn = Encoding.Unicode.GetString(r.ReadBytes(r.ReadByte() * 2))
                r.ReadByte()   ' status
                ps.Add(New KeyValuePair(Of String, Object)(pn, ReadValue(r)))
            End While
            Dim res As List(Of Result)
            If name.ToLower() = "sp_executesql" Then
                Dim args As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)
                For i = 2 To ps.Count - 1 : args(ps(i).Key) = ps(i).Value : Next
                res = eng.Execute(CStr(ps(0).Value), args)
            Else
                res = eng.Procedure(name)
            End If
            Send(res, True)
            Dim more = ms.Position < d.Length
            w.Write(CByte(&H79)) : w.Write(0)
            Done(&HFE, If(more, 1, 0) Or If(res.Exists(Function(x) x.ErrMsg IsNot Nothing), 2, 0), 0)
            If Not more Then Exit Do
            r.ReadByte()   ' batch separator
        Loop
    End Sub

    ' A parameter: TYPE_INFO then its value, as a .NET value.
    Private Shared Function ReadValue(r As BinaryReader) As Object
        Dim t = r.ReadByte(), len = 0, scale = 0, n As Integer
        Select Case t
            Case &H30, &H32 : n = 1
            Case &H34 : n = 2
            Case &H38, &H3A, &H3B, &H7A : n = 4
            Case &H3C, &H3D, &H3E, &H7F : n = 8
            Case &H1F : Return DBNull.Value
            Case &H6A, &H6C, &H37, &H3F : r.ReadByte() : r.ReadByte() : scale = r.ReadByte()
            Case &H29, &H2A, &H2B : scale = r.ReadByte()
            Case &HA5, &HAD : len = r.ReadUInt16()
            Case &HA7, &HAF, &HE7, &HEF : len = r.ReadUInt16() : r.ReadBytes(5)
            Case &H22 : r.ReadInt32()
            Case &H23, &H63 : r.ReadInt32() : r.ReadBytes(5)
            Case Else : r.ReadByte()
        End Select
        If n = 0 Then
            Select Case t
                Case &HA5, &HAD, &HA7, &HAF, &HE7, &HEF
                    If len = &HFFFF Then   ' PLP: total length, chunks, 0
                        If r.ReadUInt64() = UInt64.MaxValue Then Return DBNull.Value
                        Dim acc As New MemoryStream, c = r.ReadInt32()
                        While c > 0 : acc.Write(r.ReadBytes(c), 0, c) : c = r.ReadInt32() : End While
                        Return Decode(t, acc.ToArray(), scale)
                    End If
                    n = r.ReadUInt16() : If n = &HFFFF Then Return DBNull.Value
                Case &H22, &H23, &H63 : n = r.ReadInt32() : If n = -1 Then Return DBNull.Value
                Case Else : n = r.ReadByte() : If n = 0 Then Return DBNull.Value
            End Select
        End If
        Return Decode(t, r.ReadBytes(n), scale)
    End Function

    Private Shared Function Decode(t As Byte, b As Byte(), scale As Integer) As Object
        Dim day0 As New Date(1900, 1, 1)
        Select Case t
            Case &HE7, &HEF, &H63 : Return Encoding.Unicode.GetString(b)
            Case &HA7, &HAF, &H23 : Return Encoding.GetEncoding(1252).GetString(b)
            Case &HA5, &HAD, &H22 : Return b
            Case &H24 : Return New Guid(b)
            Case &H32, &H68 : Return b(0) <> 0
            Case &H3B, &H3E, &H6D : Return If(b.Length = 4, CDbl(BitConverter.ToSingle(b, 0)), BitConverter.ToDouble(b, 0))
            Case &H3C, &H7A, &H6E : Return If(b.Length = 4, BitConverter.ToInt32(b, 0), (CLng(BitConverter.ToInt32(b, 0)) << 32) Or BitConverter.ToUInt32(b, 4)) / 10000D
            Case &H3A, &H3D, &H6F
                If b.Length = 4 Then Return day0.AddDays(BitConverter.ToUInt16(b, 0)).AddMinutes(BitConverter.ToUInt16(b, 2))
                Return day0.AddDays(BitConverter.ToInt32(b, 0)).AddMilliseconds(Math.Round(BitConverter.ToUInt32(b, 4) * 10 / 3.0))
            Case &H6A, &H6C, &H37, &H3F
                Dim p(15) As Byte : Array.Copy(b, 1, p, 0, b.Length - 1)
                Return New Decimal(BitConverter.ToInt32(p, 0), BitConverter.ToInt32(p, 4), BitConverter.ToInt32(p, 8), b(0) = 0, CByte(scale))
            Case Else
                Select Case b.Length
                    Case 1 : Return CInt(b(0))
                    Case 2 : Return BitConverter.ToInt16(b, 0)
                    Case 4 : Return BitConverter.ToInt32(b, 0)
                    Case Else : Return BitConverter.ToInt64(b, 0)
                End Select
        End Select
    End Function

    Private Sub WriteRows(r As Result)
        w.Write(CByte(&H81)) : w.Write(CUShort(r.Cols.Count))
        For Each c In r.Cols
            w.Write(0) : w.Write(CUShort(9))   ' user type; nullable, updatable
            Select Case c.Kind
                Case "tinyint", "smallint", "int", "bigint" : w.Write(CByte(&H26)) : w.Write(CByte(c.Size))
                Case "bit" : w.Write(New Byte() {&H68, 1})
                Case "money" : w.Write(New Byte() {&H6E, 8})
                Case "real" : w.Write(New Byte() {&H6D, 4})
                Case "float" : w.Write(New Byte() {&H6D, 8})
                Case "datetime" : w.Write(New Byte() {&H6F, 8})
                Case "smalldatetime" : w.Write(New Byte() {&H6F, 4})
                Case "decimal" : w.Write(New Byte() {&H6A, 17, c.Prec, c.Scale})
                Case "varbinary" : w.Write(CByte(&HA5)) : w.Write(CUShort(c.Size))
                Case "image" : w.Write(CByte(&H22)) : w.Write(&H7FFFFFFF) : w.Write(CByte(0))
                Case "ntext" : w.Write(CByte(&H63)) : w.Write(&H7FFFFFFE) : w.Write(Collation) : w.Write(CByte(0))
                Case Else : w.Write(CByte(&HE7)) : w.Write(CUShort(Math.Min(c.Size, 4000) * 2)) : w.Write(Collation)
            End Select
            BStr(c.Name)
        Next
        For Each row In r.Rows
            w.Write(CByte(&HD1))
            For i = 0 To row.Length - 1
                WriteValue(r.Cols(i).Kind, row(i), r.Cols(i).Scale)
            Next
        Next
    End Sub

    Private Sub WriteValue(kind As String, v As Object, scale As Byte)
        Dim isNull = IsDBNull(v)
        Select Case kind
            Case "nvarchar", "varbinary"
                If isNull Then w.Write(UShort.MaxValue) : Return
                Dim b = If(kind = "varbinary", CType(v, Byte()), Encoding.Unicode.GetBytes(CStr(v)))
                w.Write(CUShort(b.Length)) : w.Write(b) : Return
            Case "ntext", "image"   ' text pointer, timestamp, length, data
                If isNull Then w.Write(CByte(0)) : Return
                Dim b = If(kind = "image", CType(v, Byte()), Encoding.Unicode.GetBytes(CStr(v)))
                w.Write(CByte(16)) : w.Write(New Byte(23) {}) : w.Write(b.Length) : w.Write(b) : Return
        End Select
        If isNull Then w.Write(CByte(0)) : Return
        Select Case kind
            Case "tinyint" : w.Write(CByte(1)) : w.Write(CByte(v))
            Case "smallint" : w.Write(CByte(2)) : w.Write(CShort(v))
            Case "int" : w.Write(CByte(4)) : w.Write(CInt(v))
            Case "bigint" : w.Write(CByte(8)) : w.Write(CLng(v))
            Case "bit" : w.Write(CByte(1)) : w.Write(CByte(If(CBool(v), 1, 0)))
            Case "real" : w.Write(CByte(4)) : w.Write(CSng(v))
            Case "float" : w.Write(CByte(8)) : w.Write(CDbl(v))
            Case "money"
                Dim m = CLng(Decimal.Round(CDec(v) * 10000D))
                w.Write(CByte(8)) : w.Write(CInt(m >> 32)) : w.Write(CUInt(m And &HFFFFFFFFL))
            Case "decimal"
                Dim x = Decimal.Round(CDec(v), scale), u = Decimal.GetBits(Decimal.Truncate(Math.Abs(x) * CDec(10 ^ scale)))
                w.Write(CByte(17)) : w.Write(CByte(If(x < 0, 0, 1))) : w.Write(u(0)) : w.Write(u(1)) : w.Write(u(2)) : w.Write(0)
            Case "datetime"
                Dim d = CDate(v), days = (d.Date - New Date(1900, 1, 1)).Days, ticks = CLng(Math.Round(d.TimeOfDay.TotalMilliseconds * 0.3))
                If ticks >= 25920000 Then days += 1 : ticks = 0
                w.Write(CByte(8)) : w.Write(days) : w.Write(CUInt(ticks))
            Case "smalldatetime"
                Dim mins = CLng(Math.Round((CDate(v) - New Date(1900, 1, 1)).TotalMinutes))
                w.Write(CByte(4)) : w.Write(CUShort(mins \ 1440)) : w.Write(CUShort(mins Mod 1440))
        End Select
    End Sub

    ' Transaction manager request: begin (5), commit (7), rollback (8), answered with the ENVCHANGE the client waits for.
    Private Sub TransactionRequest(d As Byte())
        Dim h = BitConverter.ToInt32(d, 0), kind = BitConverter.ToUInt16(d, h)
        Dim verb = If(kind = 5, "BEGIN", If(kind = 7, "COMMIT", If(kind = 8, "ROLLBACK", Nothing)))
        If verb IsNot Nothing Then
            Try
                eng.Transaction(verb)
            Catch ex As Exception
                [Error](3902, 16, ex.Message.Split(ControlChars.Lf).Last()) : Done(&HFD, 2, 0) : Return
            End Try
            w.Write(CByte(&HE3)) : w.Write(CUShort(11)) : w.Write(CByte(If(kind = 5, 8, If(kind = 7, 9, 10))))
            If kind = 5 Then w.Write(CByte(8)) : w.Write(1L) : w.Write(CByte(0)) Else w.Write(CByte(0)) : w.Write(CByte(8)) : w.Write(1L)
        End If
        Done(&HFD, 0, 0)
    End Sub
End Class
