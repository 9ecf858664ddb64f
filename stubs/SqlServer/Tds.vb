' Stands in for SQL Server (speaks TDS, runs statements on SQLite): the TDS 7.x protocol side of one client connection.
Imports System.IO
Imports System.Net.Sockets
Imports System.Numerics
Imports System.Text

''' <summary>Builds a token stream (little-endian, UCS-2 strings).</summary>
Public Class TdsWriter
    Public ReadOnly Buf As New MemoryStream()
    Public Sub U8(v As Integer)
        Buf.WriteByte(CByte(v And &HFF))
    End Sub
    Public Sub U16(v As Integer)
        U8(v) : U8(v >> 8)
    End Sub
    Public Sub U32(v As UInteger)
        Bytes(BitConverter.GetBytes(v))
    End Sub
    Public Sub I32(v As Integer)
        Bytes(BitConverter.GetBytes(v))
    End Sub
    Public Sub I64(v As Long)
        Bytes(BitConverter.GetBytes(v))
    End Sub
    Public Sub Bytes(b As Byte())
        Buf.Write(b, 0, b.Length)
    End Sub
    Public Sub BVarchar(s As String)
        If s.Length > 255 Then s = s.Substring(0, 255)
        U8(s.Length) : Bytes(Encoding.Unicode.GetBytes(s))
    End Sub
    Public Sub UsVarchar(s As String)
        U16(s.Length) : Bytes(Encoding.Unicode.GetBytes(s))
    End Sub
    Public ReadOnly Property Length As Integer
        Get
            Return CInt(Buf.Length)
        End Get
    End Property
End Class

''' <summary>Reads values out of a request payload.</summary>
Public Class TdsReader
    Private ReadOnly b As Byte()
    Public Pos As Integer
    Public Sub New(data As Byte(), Optional start As Integer = 0)
        b = data : Pos = start
    End Sub
    Public ReadOnly Property AtEnd As Boolean
        Get
            Return Pos >= b.Length
        End Get
    End Property
    Public Function U8() As Integer
        Pos += 1 : Return b(Pos - 1)
    End Function
    Public Function U16() As Integer
        Pos += 2 : Return b(Pos - 2) Or (CInt(b(Pos - 1)) << 8)
    End Function
    Public Function I32() As Integer
        Pos += 4 : Return BitConverter.ToInt32(b, Pos - 4)
    End Function
    Public Function U32() As UInteger
        Pos += 4 : Return BitConverter.ToUInt32(b, Pos - 4)
    End Function
    Public Function U64() As ULong
        Pos += 8 : Return BitConverter.ToUInt64(b, Pos - 8)
    End Function
    Public Function Take(n As Integer) As Byte()
        Dim r(n - 1) As Byte
        Array.Copy(b, Pos, r, 0, n)
        Pos += n
        Return r
    End Function
    Public Function Ucs2(chars As Integer) As String
        Dim s = Encoding.Unicode.GetString(b, Pos, chars * 2)
        Pos += chars * 2
        Return s
    End Function
End Class

Public Class TdsConnection
    Private Const TDS74 As UInteger = &H74000004UI
    Private Shared ReadOnly Collation As Byte() = {&H9, &H4, &HD0, &H0, &H34}   ' Latin1_General_CI_AS
    Private Shared nextSpid As Integer = 50

    Private ReadOnly client As TcpClient
    Private ReadOnly stream As NetworkStream
    Private packetSize As Integer = 4096
    Private ReadOnly spid As Integer
    Private packetId As Integer
    Private session As Session
    Private loginCatalog As String

    Public Sub New(c As TcpClient)
        client = c
        client.NoDelay = True
        stream = c.GetStream()
        spid = Threading.Interlocked.Increment(nextSpid)
    End Sub

    Public Sub Run()
        Try
            Do
                Dim type As Integer, status As Integer
                Dim msg = ReadMessage(type, status)
                If msg Is Nothing Then Exit Do
                If (status And &H18) <> 0 AndAlso session IsNot Nothing Then session.Reset()   ' reset-connection bit (pooled connection reused)
                Select Case type
                    Case 18 : SendPrelogin()
                    Case 16 : Login(msg)
                    Case 1 : Batch(msg)
                    Case 3 : Rpc(msg)
                    Case 6 : Attention()
                    Case 14 : TransactionRequest(msg)
                    ' Other message types, such as bulk load (7) or SSPI (17), get error 50000 and
                    ' a DONE with the error bit, whereas SQL Server handles them.
                    Case Else
                        Dim w As New TdsWriter()
                        ErrorToken(w, "The SQL Server stand-in does not handle TDS message type " & type & ".", 50000)
                        DoneToken(w, &HFD, &H2, 0, 0)
                        Send(w)
                End Select
            Loop
        Catch ex As IOException
        Catch ex As ObjectDisposedException
        Catch ex As Exception
            Console.Error.WriteLine("connection " & spid & ": " & ex.ToString())
        Finally
            session?.Dispose()
            client.Close()
        End Try
    End Sub

    ' ---------- packets ----------

    Private Function ReadFully(buf As Byte(), n As Integer) As Boolean
        Dim got = 0
        While got < n
            Dim r = stream.Read(buf, got, n - got)
            If r <= 0 Then Return False
            got += r
        End While
        Return True
    End Function

    ''' <summary>One message (all packets up to end-of-message); Nothing when the client has gone.</summary>
    Private Function ReadMessage(ByRef type As Integer, ByRef status As Integer) As Byte()
        Dim ms As New MemoryStream()
        Dim header(7) As Byte
        Do
            If Not ReadFully(header, 8) Then Return Nothing
            type = header(0)
            status = header(1)
            Dim len = (CInt(header(2)) << 8) Or header(3)
            Dim body(len - 9) As Byte
            If len > 8 AndAlso Not ReadFully(body, len - 8) Then Return Nothing
            ms.Write(body, 0, Math.Max(0, len - 8))
        Loop While (status And 1) = 0
        Return ms.ToArray()
    End Function

    Private Sub Send(w As TdsWriter, Optional type As Integer = 4)
        Dim data = w.Buf.ToArray()
        Dim chunk = packetSize - 8
        Dim offset = 0
        Do
            Dim n = Math.Min(chunk, data.Length - offset)
            Dim last = offset + n >= data.Length
            Dim pkt(n + 7) As Byte
            pkt(0) = CByte(type)
            pkt(1) = CByte(If(last, 1, 0))
            pkt(2) = CByte((n + 8) >> 8) : pkt(3) = CByte((n + 8) And &HFF)
            pkt(4) = CByte((spid >> 8) And &HFF) : pkt(5) = CByte(spid And &HFF)
            packetId = (packetId + 1) And &HFF
            pkt(6) = CByte(packetId) : pkt(7) = 0
            Array.Copy(data, offset, pkt, 8, n)
            stream.Write(pkt, 0, pkt.Length)
            offset += n
            If last Then Exit Do
        Loop
        stream.Flush()
    End Sub

    ' ---------- tokens ----------

    Private Shared Sub DoneToken(w As TdsWriter, token As Integer, status As Integer, curCmd As Integer, rows As Long)
        w.U8(token) : w.U16(status) : w.U16(curCmd) : w.I64(Math.Max(0, rows))
    End Sub

    Private Shared Sub ErrorToken(w As TdsWriter, message As String, number As Integer)
        Dim t As New TdsWriter()
        t.I32(number) : t.U8(1) : t.U8(16)
        t.UsVarchar(If(message.Length > 4000, message.Substring(0, 4000), message))
        ' The server name is always SQLSTANDIN, the procedure name is always empty and the line
        ' number is always 1, whichever statement failed, whereas SQL Server reports its own
        ' values for each of these.
        t.BVarchar("SQLSTANDIN") : t.BVarchar("") : t.I32(1)
        w.U8(&HAA) : w.U16(t.Length) : w.Bytes(t.Buf.ToArray())
    End Sub

    Private Shared Sub EnvChange(w As TdsWriter, type As Integer, newValue As String, oldValue As String)
        Dim t As New TdsWriter()
        t.U8(type) : t.BVarchar(newValue) : t.BVarchar(oldValue)
        w.U8(&HE3) : w.U16(t.Length) : w.Bytes(t.Buf.ToArray())
    End Sub

    Private Shared Sub EnvChangeBytes(w As TdsWriter, type As Integer, newValue As Byte(), oldValue As Byte())
        Dim t As New TdsWriter()
        t.U8(type) : t.U8(newValue.Length) : t.Bytes(newValue) : t.U8(oldValue.Length) : t.Bytes(oldValue)
        w.U8(&HE3) : w.U16(t.Length) : w.Bytes(t.Buf.ToArray())
    End Sub

    Private Shared Sub ColMetadata(w As TdsWriter, cols As List(Of ResultColumn))
        w.U8(&H81) : w.U16(cols.Count)
        For Each c In cols
            ' UserType 0 and flags 0x0001 mark every column as nullable, whatever the source
            ' column allows, whereas SQL Server reports each column's real nullability.
            w.U32(0) : w.U16(&H1)
            Select Case c.Kind
                Case Kind.Int : w.U8(&H26) : w.U8(4)
                Case Kind.BigInt : w.U8(&H26) : w.U8(8)
                Case Kind.Float : w.U8(&H6D) : w.U8(8)
                Case Kind.Bit : w.U8(&H68) : w.U8(1)
                Case Kind.DateTime : w.U8(&H6F) : w.U8(8)
                Case Kind.Blob : w.U8(&HA5) : w.U16(If(c.IsMax, &HFFFF, 8000))
                Case Else : w.U8(&HE7) : w.U16(If(c.IsMax, &HFFFF, 8000)) : w.Bytes(Collation)
            End Select
            w.BVarchar(c.Name)
        Next
    End Sub

    Private Shared Sub RowToken(w As TdsWriter, cols As List(Of ResultColumn), row As Object())
        w.U8(&HD1)
        For i = 0 To cols.Count - 1
            Dim v = row(i)
            Select Case cols(i).Kind
                Case Kind.Int
                    If v Is Nothing Then w.U8(0) Else w.U8(4) : w.I32(CInt(CLng(v)))
                Case Kind.BigInt
                    If v Is Nothing Then w.U8(0) Else w.U8(8) : w.I64(CLng(v))
                Case Kind.Float
                    If v Is Nothing Then w.U8(0) Else w.U8(8) : w.Bytes(BitConverter.GetBytes(CDbl(v)))
                Case Kind.Bit
                    If v Is Nothing Then w.U8(0) Else w.U8(1) : w.U8(If(CBool(v), 1, 0))
                Case Kind.DateTime
                    If v Is Nothing Then
                        w.U8(0)
                    Else
                        Dim dt = CDate(v)
                        Dim days = CInt((dt.Date - TSqlFunctions.BaseDate).TotalDays)
                        Dim ticks = CLng(Math.Round(dt.TimeOfDay.TotalMilliseconds * 0.3))
                        If ticks >= 25920000 Then days += 1 : ticks = 0
                        w.U8(8) : w.I32(days) : w.U32(CUInt(ticks))
                    End If
                Case Kind.Blob
                    WriteVar(w, If(v Is Nothing, Nothing, CType(v, Byte())), cols(i).IsMax)
                Case Else
                    WriteVar(w, If(v Is Nothing, Nothing, Encoding.Unicode.GetBytes(CStr(v))), cols(i).IsMax)
            End Select
        Next
    End Sub

    Private Shared Sub WriteVar(w As TdsWriter, data As Byte(), isMax As Boolean)
        If Not isMax Then
            If data Is Nothing Then w.U16(&HFFFF) Else w.U16(data.Length) : w.Bytes(data)
            Return
        End If
        If data Is Nothing Then w.I64(-1) : Return
        w.I64(data.Length)
        If data.Length > 0 Then w.I32(data.Length) : w.Bytes(data)
        w.I32(0)
    End Sub

    ''' <summary>Results of a batch or procedure call: row sets and DONE/DONEINPROC tokens; an ERROR token when a statement failed.</summary>
    Private Sub WriteOutcome(w As TdsWriter, outcome As BatchOutcome, inProc As Boolean)
        Dim doneTok = If(inProc, &HFF, &HFD)
        For idx = 0 To outcome.Results.Count - 1
            Dim r = outcome.Results(idx)
            Dim more = inProc OrElse idx < outcome.Results.Count - 1 OrElse outcome.ErrorMessage IsNot Nothing
            If r.IsQuery Then
                ColMetadata(w, r.Columns)
                For Each row In r.Rows
                    RowToken(w, r.Columns, row)
                Next
                DoneToken(w, doneTok, If(more, 1, 0) Or &H10, &HC1, r.Rows.Count)
            ElseIf r.RowsAffected >= 0 AndAlso Not session.NoCount Then
                DoneToken(w, doneTok, If(more, 1, 0) Or &H10, &HC3, r.RowsAffected)
            Else
                DoneToken(w, doneTok, If(more, 1, 0), 0, 0)
            End If
        Next
        If outcome.ErrorMessage IsNot Nothing Then
            ErrorToken(w, outcome.ErrorMessage, outcome.ErrorNumber)
            DoneToken(w, doneTok, If(inProc, 1, 0) Or &H2, 0, 0)
        ElseIf outcome.Results.Count = 0 AndAlso Not inProc Then
            DoneToken(w, &HFD, 0, 0, 0)
        End If
    End Sub

    ' ---------- messages ----------

    Private Sub SendPrelogin()
        Dim w As New TdsWriter()
        Dim opts = {(0, 6), (1, 1), (2, 1), (3, 4), (4, 1)}
        Dim offset = opts.Length * 5 + 1
        For Each o In opts
            w.U8(o.Item1) : w.U8(offset >> 8) : w.U8(offset And &HFF) : w.U8(0) : w.U8(o.Item2)
            offset += o.Item2
        Next
        w.U8(&HFF)
        w.Bytes({12, 0, &H7, &HD0, 0, 0})   ' version 12.0.2000
        ' Because no encryption is offered, a client that insists on TLS cannot connect, whereas
        ' SQL Server can negotiate TLS during prelogin.
        w.U8(2)                              ' ENCRYPT_NOT_SUP
        w.U8(0)                              ' instance ok
        w.I32(spid)
        w.U8(0)                              ' no MARS
        Send(w)
    End Sub

    Private Sub Login(msg As Byte())
        Dim r As New TdsReader(msg)
        r.Pos = 8
        Dim requested = CInt(r.U32())
        If requested >= 512 AndAlso requested <= 32767 Then packetSize = requested Else If requested > 32767 Then packetSize = 32767
        ' Only the packet size and the database name are read from LOGIN7. The user name and
        ' password are ignored, so any credentials succeed as long as the database opens, whereas
        ' SQL Server authenticates the login.
        Dim dbOffset = BitConverter.ToUInt16(msg, 68), dbLen = BitConverter.ToUInt16(msg, 70)
        Dim db = If(dbLen > 0, Encoding.Unicode.GetString(msg, dbOffset, dbLen * 2), "master")
        Dim w As New TdsWriter()
        Try
            session = New Session(db)
            loginCatalog = session.Catalog
        Catch ex As Exception
            ErrorToken(w, If(TypeOf ex Is TSqlException, ex.Message, "Cannot open database """ & db & """: " & ex.Message), 4060)
            DoneToken(w, &HFD, &H2, 0, 0)
            Send(w)
            Return
        End Try
        EnvChange(w, 1, session.Catalog, "master")
        EnvChangeBytes(w, 7, Collation, New Byte() {})
        Dim ack As New TdsWriter()
        ack.U8(1)
        ack.U8(CInt(TDS74 >> 24)) : ack.U8(CInt((TDS74 >> 16) And &HFF)) : ack.U8(CInt((TDS74 >> 8) And &HFF)) : ack.U8(CInt(TDS74 And &HFF))
        ack.BVarchar("Microsoft SQL Server")
        ack.Bytes({12, 0, &H7, &HD0})
        w.U8(&HAD) : w.U16(ack.Length) : w.Bytes(ack.Buf.ToArray())
        EnvChange(w, 4, packetSize.ToString(), packetSize.ToString())
        DoneToken(w, &HFD, 0, 0, 0)
        Send(w)
    End Sub

    Private Shared Function SkipAllHeaders(msg As Byte()) As Integer
        If msg.Length >= 4 Then
            Dim total = BitConverter.ToInt32(msg, 0)
            If total >= 4 AndAlso total <= msg.Length Then Return total
        End If
        Return 0
    End Function

    Private Sub Batch(msg As Byte())
        Dim start = SkipAllHeaders(msg)
        Dim sql = Encoding.Unicode.GetString(msg, start, msg.Length - start)
        Dim w As New TdsWriter()
        If session Is Nothing Then
            ErrorToken(w, "Not logged in.", 18456) : DoneToken(w, &HFD, 2, 0, 0)
        Else
            WriteOutcome(w, session.ExecuteBatch(sql, Nothing), False)
        End If
        Send(w)
    End Sub

    Private Sub Attention()
        Dim w As New TdsWriter()
        ' The attention is acknowledged at once and cancels nothing. Run handles each request to
        ' completion before it reads the next message, so any attention arrives only after that
        ' work has finished.
        DoneToken(w, &HFD, &H20, 0, 0)
        Send(w)
    End Sub

    Private Sub TransactionRequest(msg As Byte())
        Dim r As New TdsReader(msg, SkipAllHeaders(msg))
        Dim req = r.U16()
        Dim w As New TdsWriter()
        Dim descriptor = BitConverter.GetBytes(CLng(spid))
        Try
            ' Only begin (5), commit (7) and rollback (8) take effect. Any other request type,
            ' such as save transaction, gets a plain DONE and does nothing, whereas SQL Server
            ' carries it out.
            Select Case req
                Case 5
                    session.BeginTransaction()
                    EnvChangeBytes(w, 8, descriptor, New Byte() {})
                Case 7, 8
                    session.EndTransaction(req = 7)
                    EnvChangeBytes(w, If(req = 7, 9, 10), New Byte() {}, descriptor)
            End Select
            DoneToken(w, &HFD, 0, 0, 0)
        Catch ex As Exception
            ErrorToken(w, ex.Message, 50000)
            DoneToken(w, &HFD, 2, 0, 0)
        End Try
        Send(w)
    End Sub

    ' ---------- RPC ----------

    Private Sub Rpc(msg As Byte())
        Dim r As New TdsReader(msg, SkipAllHeaders(msg))
        Dim w As New TdsWriter()
        Do
            Dim nameLen = r.U16()
            Dim procName As String
            If nameLen = &HFFFF Then
                Dim id = r.U16()
                procName = If(id = 10, "sp_executesql", "procid " & id)
            Else
                procName = r.Ucs2(nameLen)
            End If
            r.U16()   ' option flags
            Dim params As New List(Of SqlParam)
            Dim failure As String = Nothing
            Try
                While Not r.AtEnd
                    Dim peek = msg(r.Pos)
                    If peek = &H80 OrElse peek = &HFF OrElse peek = &HFE Then Exit While
                    params.Add(ReadParam(r))
                End While
            Catch ex As Exception
                failure = "Could not read RPC parameters: " & ex.Message
            End Try
            Dim outcome As BatchOutcome
            If failure IsNot Nothing Then
                outcome = New BatchOutcome With {.ErrorMessage = failure, .ErrorNumber = 8000}
            ElseIf Not procName.TrimStart("["c).StartsWith("sp_executesql", StringComparison.OrdinalIgnoreCase) AndAlso
                   Not procName.EndsWith(".sp_executesql", StringComparison.OrdinalIgnoreCase) Then
                outcome = New BatchOutcome With {.ErrorMessage = "Could not find stored procedure '" & procName & "'.", .ErrorNumber = 2812}
            ElseIf params.Count = 0 OrElse params(0).Value Is Nothing Then
                outcome = New BatchOutcome With {.ErrorMessage = "Procedure expects parameter '@statement'.", .ErrorNumber = 201}
            Else
                Dim sql = CStr(params(0).Value)
                outcome = session.ExecuteBatch(sql, params.Skip(2).ToList())
            End If
            Dim moreRpc = Not r.AtEnd AndAlso (msg(r.Pos) = &H80 OrElse msg(r.Pos) = &HFF)
            WriteOutcome(w, outcome, True)
            w.U8(&H79) : w.I32(If(outcome.ErrorMessage Is Nothing, 0, 1))
            Dim total = outcome.Results.Where(Function(x) Not x.IsQuery AndAlso x.RowsAffected >= 0).Sum(Function(x) x.RowsAffected)
            DoneToken(w, &HFE, If(moreRpc, 1, 0) Or If(outcome.ErrorMessage IsNot Nothing, 2, 0), &HE0, total)
            If Not moreRpc Then Exit Do
            r.U8()
        Loop
        Send(w)
    End Sub

    Private Shared Function CodePageOf(coll As Byte()) As Encoding
        Dim lcid = coll(0) Or (CInt(coll(1)) << 8) Or ((CInt(coll(2)) And &HF) << 16)
        Dim cp = 1252
        Select Case lcid And &HFFFF
            Case &H404, &HC04, &H1404 : cp = 950
            Case &H804, &H1004 : cp = 936
            Case &H411 : cp = 932
            Case &H412 : cp = 949
        End Select
        Try
            Return Encoding.GetEncoding(cp)
        Catch
            Return Encoding.Latin1
        End Try
    End Function

    Private Shared Function ReadPlp(r As TdsReader) As Byte()
        Dim total = r.U64()
        If total = &HFFFFFFFFFFFFFFFFUL Then Return Nothing
        Dim ms As New MemoryStream()
        Do
            Dim n = CInt(r.U32())
            If n = 0 Then Exit Do
            ms.Write(r.Take(n), 0, n)
        Loop
        Return ms.ToArray()
    End Function

    Private Shared Function ReadTime(r As TdsReader, scale As Integer, len As Integer) As TimeSpan
        Dim v As Long = 0
        Dim bytes = r.Take(len)
        For i = len - 1 To 0 Step -1
            v = (v << 8) Or bytes(i)
        Next
        Return TimeSpan.FromTicks(CLng(v * Math.Pow(10, 7 - scale)))
    End Function

    Private Shared Function ReadDate3(r As TdsReader) As DateTime
        Dim d = r.U8() Or (r.U8() << 8) Or (r.U8() << 16)
        Return New DateTime(1, 1, 1).AddDays(d)
    End Function

    ''' <summary>One RPC parameter: name, status, TYPE_INFO and value, turned into what SQLite binds.</summary>
    Private Shared Function ReadParam(r As TdsReader) As SqlParam
        Dim p As New SqlParam()
        p.Name = r.Ucs2(r.U8())
        r.U8()   ' status flags
        Dim type = r.U8()
        Dim v As Object = Nothing
        Select Case type
            Case &H26, &H30, &H34, &H38, &H7F   ' INTN, INT1, INT2, INT4, INT8
                p.Kind = VK.Num
                Dim len As Integer
                Select Case type
                    Case &H26 : r.U8() : len = r.U8()
                    Case &H30 : len = 1
                    Case &H34 : len = 2
                    Case &H38 : len = 4
                    Case Else : len = 8
                End Select
                Select Case len
                    Case 1 : v = CLng(r.U8())
                    Case 2 : Dim u = r.U16() : v = CLng(If(u >= 32768, u - 65536, u))
                    Case 4 : v = CLng(r.I32())
                    Case 8 : v = BitConverter.ToInt64(r.Take(8), 0)
                End Select
            Case &H32, &H68   ' BIT, BITN
                p.Kind = VK.Num
                Dim len = 1
                If type = &H68 Then r.U8() : len = r.U8()
                If len > 0 Then v = CLng(r.U8())
            Case &H3B, &H3E, &H6D   ' FLT4, FLT8, FLTN
                p.Kind = VK.Num
                Dim len = If(type = &H3B, 4, 8)
                If type = &H6D Then r.U8() : len = r.U8()
                If len = 4 Then v = CDbl(BitConverter.ToSingle(r.Take(4), 0)) Else If len = 8 Then v = BitConverter.ToDouble(r.Take(8), 0)
            Case &H3C, &H7A, &H6E   ' MONEY, MONEY4, MONEYN
                p.Kind = VK.Num
                Dim len = If(type = &H7A, 4, 8)
                If type = &H6E Then r.U8() : len = r.U8()
                If len = 4 Then
                    v = r.I32() / 10000.0
                ElseIf len = 8 Then
                    Dim hi = CLng(r.I32()), lo = CLng(r.U32())
                    v = ((hi << 32) Or lo) / 10000.0
                End If
            Case &H6A, &H6C, &H37, &H3F   ' DECIMALN, NUMERICN
                p.Kind = VK.Num
                r.U8() : r.U8()
                Dim scale = r.U8()
                Dim len = r.U8()
                If len > 0 Then
                    Dim sign = r.U8()
                    Dim mag = r.Take(len - 1)
                    Dim bi As New BigInteger(mag.Concat({CByte(0)}).ToArray())
                    Dim d = CDbl(bi) / Math.Pow(10, scale)
                    v = If(sign = 0, -d, d)
                End If
            Case &H3D, &H3A, &H6F   ' DATETIME, DATETIM4, DATETIMN
                p.Kind = VK.Dt
                Dim len = If(type = &H3A, 4, 8)
                If type = &H6F Then r.U8() : len = r.U8()
                If len = 8 Then
                    Dim days = r.I32(), ticks = r.U32()
                    v = Canonical(TSqlFunctions.BaseDate.AddDays(days).AddMilliseconds(Math.Round(ticks / 0.3)))
                ElseIf len = 4 Then
                    Dim days = r.U16(), mins = r.U16()
                    v = Canonical(TSqlFunctions.BaseDate.AddDays(days).AddMinutes(mins))
                End If
            Case &H28   ' DATEN
                p.Kind = VK.Dt
                If r.U8() = 3 Then v = Canonical(ReadDate3(r))
            Case &H29, &H2A, &H2B   ' TIMEN, DATETIME2N, DATETIMEOFFSETN
                Dim scale = r.U8()
                Dim len = r.U8()
                If len > 0 Then
                    Dim tlen = If(scale <= 2, 3, If(scale <= 4, 4, 5))
                    Dim tod = ReadTime(r, scale, tlen)
                    If type = &H29 Then
                        p.Kind = VK.Text
                        v = tod.ToString("hh\:mm\:ss")
                    Else
                        p.Kind = VK.Dt
                        Dim dt = ReadDate3(r).Add(tod)
                        If type = &H2B Then dt = dt.AddMinutes(CShort(r.U16()))
                        v = Canonical(dt)
                    End If
                Else
                    p.Kind = If(type = &H29, VK.Text, VK.Dt)
                End If
            Case &H24   ' GUID
                p.Kind = VK.Text
                r.U8()
                Dim len = r.U8()
                If len = 16 Then v = New Guid(r.Take(16)).ToString().ToUpperInvariant()
            Case &HE7, &HEF, &HA7, &HAF, &HA5, &HAD   ' NVARCHAR, NCHAR, VARCHAR, CHAR, VARBINARY, BINARY
                Dim maxLen = r.U16()
                Dim isChar = type <> &HA5 AndAlso type <> &HAD
                Dim coll As Byte() = If(isChar, r.Take(5), Nothing)
                Dim data As Byte()
                If maxLen = &HFFFF Then
                    data = ReadPlp(r)
                Else
                    Dim len = r.U16()
                    data = If(len = &HFFFF, Nothing, r.Take(len))
                End If
                p.Kind = If(isChar, VK.Text, VK.Unknown)
                If data IsNot Nothing Then
                    If type = &HE7 OrElse type = &HEF Then
                        v = Encoding.Unicode.GetString(data)
                    ElseIf isChar Then
                        v = CodePageOf(coll).GetString(data)
                    Else
                        v = data
                    End If
                End If
            Case &H63, &H23, &H22   ' NTEXT, TEXT, IMAGE
                r.I32()
                Dim coll As Byte() = If(type <> &H22, r.Take(5), Nothing)
                Dim len = r.I32()
                p.Kind = If(type <> &H22, VK.Text, VK.Unknown)
                If len >= 0 AndAlso len <> &HFFFFFFFF Then
                    Dim data = r.Take(len)
                    v = If(type = &H63, Encoding.Unicode.GetString(data), If(type = &H23, CType(CodePageOf(coll).GetString(data), Object), data))
                End If
            Case &H1F
                v = Nothing
            Case Else
                Throw New NotSupportedException("parameter type 0x" & type.ToString("X2"))
        End Select
        p.Value = v
        Return p
    End Function
End Class
