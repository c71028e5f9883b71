' Stands in for SQL Server: the TDS protocol side (MS-TDS) as System.Data.SqlClient speaks it.
Imports System.Net.Sockets
Imports System.Numerics

''' <summary>Little-endian writer of TDS tokens.</summary>
Public Class TdsWriter
    Public ReadOnly Buf As New MemoryStream()
    Public Sub B(x As Integer)
        Buf.WriteByte(CByte(x And &HFF))
    End Sub
    Public Sub U16(x As Integer)
        B(x) : B(x >> 8)
    End Sub
    Public Sub I32(x As Integer)
        Buf.Write(BitConverter.GetBytes(x), 0, 4)
    End Sub
    Public Sub U32(x As UInteger)
        Buf.Write(BitConverter.GetBytes(x), 0, 4)
    End Sub
    Public Sub I64(x As Long)
        Buf.Write(BitConverter.GetBytes(x), 0, 8)
    End Sub
    Public Sub Bytes(b As Byte())
        Buf.Write(b, 0, b.Length)
    End Sub
    Public Sub BVarChar(s As String)
        s = If(s, "")
        B(s.Length) : Bytes(Encoding.Unicode.GetBytes(s))
    End Sub
    Public Sub UsVarChar(s As String)
        s = If(s, "")
        U16(s.Length) : Bytes(Encoding.Unicode.GetBytes(s))
    End Sub
    Public ReadOnly Property Position As Long
        Get
            Return Buf.Position
        End Get
    End Property
End Class

''' <summary>Little-endian reader of a client message.</summary>
Public Class TdsReader
    Private ReadOnly d As Byte()
    Public Pos As Integer
    Public Sub New(data As Byte(), Optional start As Integer = 0)
        d = data
        Pos = start
    End Sub
    Public ReadOnly Property AtEnd As Boolean
        Get
            Return Pos >= d.Length
        End Get
    End Property
    Public Function B() As Integer
        Pos += 1
        Return d(Pos - 1)
    End Function
    Public Function U16() As Integer
        Dim v = d(Pos) Or (CInt(d(Pos + 1)) << 8)
        Pos += 2
        Return v
    End Function
    Public Function I32() As Integer
        Dim v = BitConverter.ToInt32(d, Pos)
        Pos += 4
        Return v
    End Function
    Public Function U32() As UInteger
        Dim v = BitConverter.ToUInt32(d, Pos)
        Pos += 4
        Return v
    End Function
    Public Function I64() As Long
        Dim v = BitConverter.ToInt64(d, Pos)
        Pos += 8
        Return v
    End Function
    Public Function Bytes(n As Integer) As Byte()
        Dim r(n - 1) As Byte
        Array.Copy(d, Pos, r, 0, n)
        Pos += n
        Return r
    End Function
    Public Function BVarChar() As String
        Dim n = B()
        Return Encoding.Unicode.GetString(Bytes(n * 2))
    End Function
    Public Function UsVarChar() As String
        Dim n = U16()
        Return Encoding.Unicode.GetString(Bytes(n * 2))
    End Function
End Class

Public Class TdsSession
    Implements ISink

    Private Const TokColMetadata = &H81, TokRow = &HD1, TokDone = &HFD, TokDoneProc = &HFE, TokDoneInProc = &HFF
    Private Const TokError = &HAA, TokInfo = &HAB, TokEnvChange = &HE3, TokLoginAck = &HAD, TokReturnStatus = &H79, TokReturnValue = &HAC
    Private Const TokTabName = &HA4, TokColInfo = &HA5

    Private ReadOnly client As TcpClient
    Private ReadOnly stream As NetworkStream
    Private ReadOnly eng As Engine
    Private ReadOnly sess As New Session()
    Private packetSize As Integer = 4096
    Private w As New TdsWriter()
    Private lastDonePos As Long = -1
    Private tdsVersion As Byte() = {&H74, 0, 0, 4}
    Private ReadOnly collation As Byte() = {&HE, &H4, &HD0, &H0, &H0} ' Hungarian_CI_AS: LCID 0x040E, code page 1250
    Private Shared ReadOnly Log As Boolean = Environment.GetEnvironmentVariable("SQLSTANDIN_LOG") <> ""

    Public Sub New(client As TcpClient, eng As Engine)
        Me.client = client
        Me.eng = eng
        client.NoDelay = True
        stream = client.GetStream()
    End Sub

    Public Sub Run()
        Try
            Do
                Dim type As Byte, status As Byte
                Dim msg = ReadMessage(type, status)
                If msg Is Nothing Then Exit Do
                If (status And &H8) <> 0 Then
                    SyncLock eng.Lock
                        eng.EndSession(sess)
                    End SyncLock
                    sess.NoCount = False : sess.FmtOnly = False : sess.BrowseInfo = False
                End If
                Select Case type
                    Case 18 : PreLogin(msg)
                    Case 16 : Login(msg)
                    Case 1 : Batch(msg)
                    Case 3 : Rpc(msg)
                    Case 14 : TransactionRequest(msg)
                    ' The reply carries the attention bit, but each request runs to completion
                    ' before the next message is read, so nothing is cancelled, unlike SQL Server,
                    ' which stops the running request when the attention arrives.
                    Case 6
                        w = New TdsWriter()
                        WriteDone(TokDone, &H20, 0, 0)
                        Flush()
                    Case Else
                        Console.Error.WriteLine("unsupported TDS message type " & type)
                        Exit Do
                End Select
            Loop
        Catch ex As IOException
        Catch ex As SocketException
        Catch ex As Exception
            Console.Error.WriteLine("session error: " & ex.ToString())
        Finally
            SyncLock eng.Lock
                eng.EndSession(sess)
            End SyncLock
            client.Close()
        End Try
    End Sub

    ' --- packets ---

    Private Function ReadExact(n As Integer) As Byte()
        Dim b(n - 1) As Byte
        Dim got = 0
        While got < n
            Dim k = stream.Read(b, got, n - got)
            If k <= 0 Then Return Nothing
            got += k
        End While
        Return b
    End Function

    Private Function ReadMessage(ByRef type As Byte, ByRef status As Byte) As Byte()
        Dim ms As New MemoryStream()
        Dim first = True
        Do
            Dim h = ReadExact(8)
            If h Is Nothing Then Return Nothing
            If first Then type = h(0) : status = h(1) : first = False
            Dim len = (CInt(h(2)) << 8) Or h(3)
            If len > 8 Then
                Dim body = ReadExact(len - 8)
                If body Is Nothing Then Return Nothing
                ms.Write(body, 0, body.Length)
            End If
            If (h(1) And 1) <> 0 Then Exit Do
        Loop
        Return ms.ToArray()
    End Function

    Private Sub Flush()
        Dim data = w.Buf.ToArray()
        Dim max = Math.Max(512, packetSize) - 8
        Dim off = 0
        Dim id As Byte = 1
        Do
            Dim n = Math.Min(max, data.Length - off)
            Dim last = off + n >= data.Length
            ' The packet header always carries 51 as the SPID for every connection, where SQL
            ' Server puts the session's own id there, so code that reads the SPID sees the same
            ' number on all connections.
            Dim h As Byte() = {4, CByte(If(last, 1, 0)), CByte((n + 8) >> 8), CByte((n + 8) And &HFF), 0, 51, id, 0}
            stream.Write(h, 0, 8)
            stream.Write(data, off, n)
            off += n
            id = CByte((id + 1) And &HFF)
            If last Then Exit Do
        Loop
        stream.Flush()
        w = New TdsWriter()
        lastDonePos = -1
    End Sub

    ' --- login ---

    Private Sub PreLogin(msg As Byte())
        w = New TdsWriter()
        ' options: VERSION, ENCRYPTION (not supported), INSTOPT, THREADID, MARS, terminator
        Dim opts As New List(Of Byte())
        opts.Add({15, 0, 7, &HD0, 0, 0})
        opts.Add({2})
        opts.Add({0})
        opts.Add({})
        opts.Add({0})
        Dim tokens As Byte() = {0, 1, 2, 3, 4}
        Dim off = tokens.Length * 5 + 1
        For i = 0 To tokens.Length - 1
            w.B(tokens(i)) : w.B(off >> 8) : w.B(off And &HFF) : w.B(opts(i).Length >> 8) : w.B(opts(i).Length And &HFF)
            off += opts(i).Length
        Next
        w.B(&HFF)
        For Each o In opts : w.Bytes(o) : Next
        Flush()
    End Sub

    Private Shared Function LoginString(msg As Byte(), at As Integer) As String
        Dim off = BitConverter.ToUInt16(msg, at)
        Dim len = BitConverter.ToUInt16(msg, at + 2)
        If len = 0 Then Return ""
        Return Encoding.Unicode.GetString(msg, off, len * 2)
    End Function

    Private Sub Login(msg As Byte())
        ' The TDS version is copied from the client's LOGIN7 and echoed in LOGINACK, so the stub
        ' accepts any version the client offers, where SQL Server answers with the version it
        ' negotiates.
        tdsVersion = {msg(7), msg(6), msg(5), msg(4)}
        Dim ps = BitConverter.ToInt32(msg, 8)
        If ps >= 512 AndAlso ps <= 32767 Then packetSize = ps
        ' The user name is read only for the log and no password is looked at, so every login
        ' succeeds, unlike SQL Server, which checks the credentials and refuses a bad login with
        ' error 18456.
        Dim user = LoginString(msg, 40)
        Dim db = LoginString(msg, 68)
        If db <> "" Then sess.Database = db
        If Log Then Console.WriteLine("login " & user & " db " & db & " tds " & BitConverter.ToString(tdsVersion))
        w = New TdsWriter()
        EnvChange(1, sess.Database, "master")
        ' collation
        w.B(TokEnvChange) : w.U16(1 + 1 + 5 + 1) : w.B(7) : w.B(5) : w.Bytes(collation) : w.B(0)
        ' The language is always reported as us_english whatever the login asks for, while SQL
        ' Server uses the login's language.
        EnvChange(2, "us_english", "")
        ' The LOGINACK gives a fixed program name and version, so a client that checks the server
        ' version always sees the same one.
        Dim prog = "Microsoft SQL Server"
        w.B(TokLoginAck)
        w.U16(1 + 4 + 1 + prog.Length * 2 + 4)
        w.B(1)
        w.Bytes(tdsVersion)
        w.BVarChar(prog)
        w.B(15) : w.B(0) : w.B(7) : w.B(&HD0)
        EnvChange(4, packetSize.ToString(), packetSize.ToString())
        WriteDone(TokDone, 0, 0, 0)
        Flush()
    End Sub

    Private Sub EnvChange(type As Integer, newValue As String, oldValue As String)
        w.B(TokEnvChange)
        w.U16(1 + 1 + newValue.Length * 2 + 1 + oldValue.Length * 2)
        w.B(type)
        w.BVarChar(newValue)
        w.BVarChar(oldValue)
    End Sub

    Private Shared Sub SkipAllHeaders(r As TdsReader)
        Dim start = r.Pos
        Dim total = r.I32()
        If total >= 4 AndAlso total < 4096 Then r.Pos = start + total Else r.Pos = start
    End Sub

    ' --- requests ---

    Private Sub Batch(msg As Byte())
        Dim r As New TdsReader(msg)
        SkipAllHeaders(r)
        Dim text = Encoding.Unicode.GetString(msg, r.Pos, msg.Length - r.Pos)
        If Log Then Console.WriteLine("batch: " & text)
        w = New TdsWriter()
        SyncLock eng.Lock
            eng.Current = New Ctx With {.Session = sess}
            eng.ExecBatch(text, sess, Me)
            eng.DropTempTables()
        End SyncLock
        FinishDone(TokDone)
        Flush()
    End Sub

    Private Class RpcParam
        Public Name As String
        Public Status As Integer
        Public Type As TType
        Public Value As Object
        Public Arg As Engine.ProcArg
    End Class

    Private Sub Rpc(msg As Byte())
        Dim r As New TdsReader(msg)
        SkipAllHeaders(r)
        w = New TdsWriter()
        While Not r.AtEnd
            Dim nameLen = r.U16()
            Dim name As String
            If nameLen = &HFFFF Then
                Dim id = r.U16()
                ' Only procedure id 10 is known, as sp_executesql; any other well-known id becomes
                ' a made-up name such as sp_11, while SQL Server maps each id to its system
                ' procedure (sp_prepare, sp_execute and the cursor procedures).
                name = If(id = 10, "sp_executesql", "sp_" & id)
            Else
                name = Encoding.Unicode.GetString(r.Bytes(nameLen * 2))
            End If
            ' These flags are read and dropped, so the no-metadata and recompile options, which
            ' SQL Server acts on, change nothing here.
            r.U16() ' option flags
            Dim pars As New List(Of RpcParam)
            Try
                While Not r.AtEnd
                    Dim peek = msg(r.Pos)
                    If peek = &H80 OrElse peek = &HFF OrElse peek = &HFE Then r.Pos += 1 : Exit While
                    Dim p As New RpcParam()
                    p.Name = r.BVarChar()
                    p.Status = r.B()
                    p.Value = ReadTypedValue(r, p.Type)
                    pars.Add(p)
                End While
            Catch e As SqlError
                SendError(e, True)
                WriteDone(TokDoneProc, 2 Or 1, 0, 0)
                Exit While
            End Try
            Dim procName = name.Split("."c).Last().Trim("["c, "]"c)
            If Log Then Console.WriteLine("rpc " & procName & "(" & String.Join(", ", pars.Select(Function(p) p.Name & "=" & Convert.ToString(p.Value))) & ")")
            SyncLock eng.Lock
                Dim c As New Ctx With {.Session = sess, .Sink = Me, .InProc = True, .Depth = 1}
                eng.Current = c
                Dim args As New List(Of Engine.ProcArg)
                For Each p In pars
                    p.Arg = New Engine.ProcArg With {.Name = p.Name, .Value = p.Value, .Type = p.Type, .IsOutput = (p.Status And 1) <> 0, .IsDefault = (p.Status And 2) <> 0}
                    args.Add(p.Arg)
                Next
                Dim ok = True
                Dim status = 0
                Try
                    status = eng.CallProcedure(procName, args, c)
                Catch e As SqlError
                    sess.LastError = e.Number
                    SendError(e, True)
                    ok = False
                Catch e As Exception When Not TypeOf e Is IOException
                    sess.LastError = 50000
                    SendError(New SqlError(50000, e.Message), True)
                    ok = False
                End Try
                If ok Then
                    SendReturnStatus(status)
                    Dim ordinal = 0
                    For Each p In pars
                        If p.Arg.IsOutput Then
                            w.B(TokReturnValue)
                            w.U16(ordinal)
                            w.BVarChar(p.Name)
                            w.B(1)
                            w.U32(0) : w.U16(0)
                            Dim t = If(p.Type, If(p.Arg.Type, TType.NVarChar))
                            TypeInfo(t)
                            WriteValue(t, Coerce(p.Arg.Value, t))
                        End If
                        ordinal += 1
                    Next
                End If
                WriteDone(TokDoneProc, If(ok, 0, 2) Or 1, 0, 0)
                eng.DropTempTables()
            End SyncLock
        End While
        FinishDone(TokDoneProc)
        Flush()
    End Sub

    Private Sub TransactionRequest(msg As Byte())
        Dim r As New TdsReader(msg)
        SkipAllHeaders(r)
        Dim req = r.U16()
        If Log Then Console.WriteLine("transaction request " & req & ": " & BitConverter.ToString(msg, r.Pos))
        w = New TdsWriter()
        SyncLock eng.Lock
            Try
                Select Case req
                    Case 5 ' begin
                        r.B() ' isolation level: accepted, SQLite serializes anyway
                        eng.BeginTran(sess)
                        TranEnv(8, True)
                    Case 7 ' commit
                        Dim name = TmName(r)
                        Dim flags = If(r.AtEnd, 0, r.B())
                        Dim id = eng.TranId
                        eng.CommitTran(sess)
                        If eng.TranCount = 0 Then TranEnv(9, False, id)
                        If (flags And 1) <> 0 Then
                            eng.BeginTran(sess)
                            TranEnv(8, True)
                        End If
                    Case 8 ' rollback
                        Dim name = TmName(r)
                        Dim flags = If(r.AtEnd, 0, r.B())
                        Dim id = eng.TranId
                        eng.RollbackTran(sess, name)
                        If eng.TranCount = 0 Then TranEnv(10, False, id)
                        If (flags And 1) <> 0 Then
                            eng.BeginTran(sess)
                            TranEnv(8, True)
                        End If
                    Case 9 ' save
                        eng.SaveTran(TmName(r))
                    Case Else
                        Throw New SqlError(40000, "Transaction manager request " & req & " is not supported by the SQL Server stand-in.")
                End Select
            Catch e As SqlError
                SendError(e, False)
            Catch e As Exception When Not TypeOf e Is IOException
                SendError(New SqlError(50000, e.Message), False)
            End Try
        End SyncLock
        FinishDone(TokDone)
        Flush()
    End Sub

    ''' <summary>A name in a transaction request: its length is given in bytes.</summary>
    Private Shared Function TmName(r As TdsReader) As String
        If r.AtEnd Then Return ""
        Dim n = r.B()
        Return Encoding.Unicode.GetString(r.Bytes(n))
    End Function

    Private Sub TranEnv(type As Integer, begin As Boolean, Optional id As Long = 0)
        w.B(TokEnvChange)
        w.U16(1 + 1 + 8 + 1)
        w.B(type)
        If begin Then
            w.B(8) : w.I64(eng.TranId) : w.B(0)
        Else
            w.B(0) : w.B(8) : w.I64(id)
        End If
    End Sub

    ' --- reading parameter values ---

    Private Shared Function CodePageEncoding(col As Byte()) As Encoding
        ' A collation with a non-zero sort id, that is a SQL collation, is not mapped to its own
        ' code page as SQL Server does; it falls back to 1250 for the Hungarian LCID and to 1252
        ' for any other.
        Dim lcid = col(0) Or (CInt(col(1)) << 8) Or ((CInt(col(2)) And &HF) << 16)
        Dim sortId = col(4)
        Try
            If sortId = 0 Then
                Dim ci = New Globalization.CultureInfo(lcid)
                Return Encoding.GetEncoding(ci.TextInfo.ANSICodePage)
            End If
        Catch
        End Try
        Return Encoding.GetEncoding(If(lcid = &H40E, 1250, 1252))
    End Function

    Private Shared Function ReadPlp(r As TdsReader) As Byte()
        Dim total = r.I64()
        If total = -1 Then Return Nothing
        Dim ms As New MemoryStream()
        Do
            Dim n = r.I32()
            If n = 0 Then Exit Do
            ms.Write(r.Bytes(n), 0, n)
        Loop
        Return ms.ToArray()
    End Function

    Private Shared Function ReadTypedValue(r As TdsReader, ByRef t As TType) As Object
        Dim type = r.B()
        Select Case type
            Case &H26 ' INTN
                Dim max = r.B()
                t = New TType(Select1(max, "tinyint", "smallint", "int", "bigint"))
                Dim n = r.B()
                If n = 0 Then Return DBNull.Value
                Return ReadInt(r, n)
            Case &H30 : t = New TType("tinyint") : Return CLng(r.B())
            Case &H34 : t = New TType("smallint") : Return ReadInt(r, 2)
            Case &H38 : t = TType.Int : Return ReadInt(r, 4)
            Case &H7F : t = TType.BigInt : Return r.I64()
            Case &H32 : t = TType.Bit : Return r.B() <> 0
            Case &H68 ' BITN
                r.B() : t = TType.Bit
                Dim n = r.B()
                If n = 0 Then Return DBNull.Value
                Return r.B() <> 0
            Case &H6D, &H3E, &H3B ' FLTN, FLT8, FLT4
                Dim n As Integer
                If type = &H6D Then r.B() : n = r.B() Else n = If(type = &H3E, 8, 4)
                t = TType.Float
                If n = 0 Then Return DBNull.Value
                If n = 4 Then Return CDbl(BitConverter.ToSingle(r.Bytes(4), 0))
                Return BitConverter.ToDouble(r.Bytes(8), 0)
            Case &H6E, &H3C, &H7A ' MONEYN, MONEY, MONEY4
                Dim n As Integer
                If type = &H6E Then r.B() : n = r.B() Else n = If(type = &H3C, 8, 4)
                t = New TType("money", 0, 19, 4)
                If n = 0 Then Return DBNull.Value
                If n = 4 Then Return CDec(r.I32()) / 10000D
                Dim hi = r.I32()
                Dim lo = r.U32()
                Return CDec((CLng(hi) << 32) Or lo) / 10000D
            Case &H6F, &H3D, &H3A ' DATETIMN, DATETIME, DATETIM4
                Dim n As Integer
                If type = &H6F Then r.B() : n = r.B() Else n = If(type = &H3D, 8, 4)
                t = TType.DateTime
                If n = 0 Then Return DBNull.Value
                If n = 4 Then
                    Dim days = r.U16()
                    Dim mins = r.U16()
                    Return New Date(1900, 1, 1).AddDays(days).AddMinutes(mins)
                End If
                Dim d = r.I32()
                Dim ticks = r.U32()
                Return New Date(1900, 1, 1).AddDays(d).AddMilliseconds(Math.Round(ticks * 10.0 / 3.0))
            Case &H6A, &H6C, &H37, &H3F ' DECIMALN, NUMERICN
                r.B()
                Dim prec = r.B(), scale = r.B()
                t = New TType("decimal", 0, prec, scale)
                Dim n = r.B()
                If n = 0 Then Return DBNull.Value
                Dim sign = r.B()
                Dim mag = r.Bytes(n - 1)
                Dim bi As New BigInteger(mag.Concat(New Byte() {0}).ToArray())
                Dim v = CDec(bi) / CDec(Math.Pow(10, scale))
                Return If(sign = 0, -v, v)
            Case &H24 ' GUID
                r.B()
                t = New TType("uniqueidentifier")
                Dim n = r.B()
                If n = 0 Then Return DBNull.Value
                Return New Guid(r.Bytes(16)).ToString()
            Case &H28 ' DATEN
                t = New TType("date")
                Dim n = r.B()
                If n = 0 Then Return DBNull.Value
                Dim b = r.Bytes(3)
                Return New Date(1, 1, 1).AddDays(b(0) Or (CInt(b(1)) << 8) Or (CInt(b(2)) << 16))
            Case &H29, &H2A, &H2B ' TIMEN, DATETIME2N, DATETIMEOFFSETN
                Dim scale = r.B()
                t = If(type = &H29, New TType("time"), TType.DateTime)
                Dim n = r.B()
                If n = 0 Then Return DBNull.Value
                Dim tl = If(scale <= 2, 3, If(scale <= 4, 4, 5))
                Dim tb = r.Bytes(tl)
                Dim units As Long = 0
                For i = tl - 1 To 0 Step -1
                    units = (units << 8) Or tb(i)
                Next
                Dim time = TimeSpan.FromTicks(units * CLng(Math.Pow(10, 7 - scale)))
                If type = &H29 Then Return time.ToString()
                Dim b = r.Bytes(3)
                Dim d = New Date(1, 1, 1).AddDays(b(0) Or (CInt(b(1)) << 8) Or (CInt(b(2)) << 16)).Add(time)
                ' The two offset bytes of a datetimeoffset are skipped and the value goes on as a
                ' plain date and time with no offset, while SQL Server keeps the offset with the
                ' value.
                If type = &H2B Then r.Bytes(2)
                Return d
            Case &HA7, &HAF, &HE7, &HEF ' BIGVARCHR, BIGCHAR, NVARCHAR, NCHAR
                Dim max = r.U16()
                Dim col = r.Bytes(5)
                Dim unicode = type = &HE7 OrElse type = &HEF
                t = New TType(If(unicode, "nvarchar", "varchar"), If(max = &HFFFF, -1, If(unicode, max \ 2, max)))
                Dim data As Byte()
                If max = &HFFFF Then
                    data = ReadPlp(r)
                Else
                    Dim n = r.U16()
                    data = If(n = &HFFFF, Nothing, r.Bytes(n))
                End If
                If data Is Nothing Then Return DBNull.Value
                Return If(unicode, Encoding.Unicode.GetString(data), CodePageEncoding(col).GetString(data))
            Case &HA5, &HAD ' BIGVARBIN, BIGBINARY
                Dim max = r.U16()
                t = New TType("varbinary", If(max = &HFFFF, -1, max))
                If max = &HFFFF Then
                    Dim data = ReadPlp(r)
                    Return If(data Is Nothing, CObj(DBNull.Value), data)
                End If
                Dim n = r.U16()
                If n = &HFFFF Then Return DBNull.Value
                Return r.Bytes(n)
            Case &H23, &H63, &H22 ' TEXT, NTEXT, IMAGE
                r.I32()
                Dim col As Byte() = Nothing
                If type <> &H22 Then col = r.Bytes(5)
                t = New TType(If(type = &H63, "ntext", If(type = &H23, "text", "image")), -1)
                Dim n = r.I32()
                If n = -1 Then Return DBNull.Value
                Dim data = r.Bytes(n)
                If type = &H63 Then Return Encoding.Unicode.GetString(data)
                If type = &H23 Then Return CodePageEncoding(col).GetString(data)
                Return data
            Case &HF1 ' XML
                r.B()
                t = New TType("nvarchar", -1)
                Dim data = ReadPlp(r)
                Return If(data Is Nothing, CObj(DBNull.Value), Encoding.Unicode.GetString(data))
        End Select
        Throw New SqlError(8009, "The SQL Server stand-in does not read parameters of TDS type 0x" & type.ToString("X2") & ".")
    End Function

    Private Shared Function Select1(n As Integer, a As String, b As String, c As String, d As String) As String
        Select Case n
            Case 1 : Return a
            Case 2 : Return b
            Case 4 : Return c
        End Select
        Return d
    End Function

    Private Shared Function ReadInt(r As TdsReader, n As Integer) As Long
        Select Case n
            Case 1 : Return r.B()
            Case 2 : Return BitConverter.ToInt16(r.Bytes(2), 0)
            Case 4 : Return r.I32()
        End Select
        Return r.I64()
    End Function

    ' --- writing results ---

    Private Sub TypeInfo(t As TType)
        Select Case True
            Case t.Name = "bit" : w.B(&H68) : w.B(1)
            Case t.Name = "tinyint" : w.B(&H26) : w.B(1)
            Case t.Name = "smallint" : w.B(&H26) : w.B(2)
            Case t.Name = "int" : w.B(&H26) : w.B(4)
            Case t.Name = "bigint" : w.B(&H26) : w.B(8)
            ' smallmoney goes out as an 8-byte MONEYN, where SQL Server sends a 4-byte one; the
            ' client still reads it as money.
            Case t.Name = "money" OrElse t.Name = "smallmoney" : w.B(&H6E) : w.B(8)
            Case t.IsDecimal : w.B(&H6A) : w.B(17) : w.B(Math.Min(38, Math.Max(1, t.Precision))) : w.B(t.Scale)
            Case t.IsFloat : w.B(&H6D) : w.B(8)
            ' Every date and time type, including date, time and datetime2, goes back as an 8-byte
            ' datetime. Precision below 1/300 second and the exact type name are lost, where SQL
            ' Server sends each type natively.
            Case t.IsDate : w.B(&H6F) : w.B(8)
            Case t.IsBinary
                w.B(&HA5)
                w.U16(If(t.Length < 0 OrElse t.Length > 8000, &HFFFF, Math.Max(1, t.Length)))
            ' Any other type, including varchar, char and text, goes out as nvarchar in the one
            ' fixed collation, so clients see Unicode columns where SQL Server would report
            ' varchar with the column's collation.
            Case Else
                w.B(&HE7)
                w.U16(If(t.Length < 0 OrElse t.Length > 4000, &HFFFF, Math.Max(1, t.Length) * 2))
                w.Bytes(collation)
        End Select
    End Sub

    Private Sub WritePlp(data As Byte())
        If data Is Nothing Then w.I64(-1) : Return
        w.I64(data.Length)
        If data.Length > 0 Then w.I32(data.Length) : w.Bytes(data)
        w.I32(0)
    End Sub

    Private Sub WriteValue(t As TType, v As Object)
        Dim isNul = IsNull(v)
        Select Case True
            Case t.Name = "bit"
                If isNul Then w.B(0) Else w.B(1) : w.B(If(CBool(v), 1, 0))
            Case t.IsInteger
                Dim n = If(t.Name = "tinyint", 1, If(t.Name = "smallint", 2, If(t.Name = "int", 4, 8)))
                If isNul Then w.B(0) : Return
                w.B(n)
                Dim l = CLng(v)
                Select Case n
                    Case 1 : w.B(CInt(l And &HFF))
                    Case 2 : w.U16(CInt(l And &HFFFF))
                    Case 4 : w.I32(CInt(l))
                    Case Else : w.I64(l)
                End Select
            Case t.Name = "money" OrElse t.Name = "smallmoney"
                If isNul Then w.B(0) : Return
                w.B(8)
                Dim l = CLng(Math.Round(CDec(v) * 10000D))
                w.I32(CInt(l >> 32)) : w.U32(CUInt(l And &HFFFFFFFFL))
            Case t.IsDecimal
                If isNul Then w.B(0) : Return
                Dim d = CDec(v)
                Dim bi = New BigInteger(Math.Round(Math.Abs(d) * CDec(Math.Pow(10, t.Scale))))
                Dim mag = bi.ToByteArray()
                Dim b16(15) As Byte
                Array.Copy(mag, b16, Math.Min(16, mag.Length))
                w.B(17) : w.B(If(d < 0, 0, 1)) : w.Bytes(b16)
            Case t.IsFloat
                If isNul Then w.B(0) : Return
                w.B(8) : w.Bytes(BitConverter.GetBytes(CDbl(v)))
            Case t.IsDate
                If isNul Then w.B(0) : Return
                Dim d As Date
                If TypeOf v Is Date Then d = CDate(v) Else d = CDate(Coerce(v, TType.DateTime))
                Dim days = CInt(Math.Floor((d.Date - New Date(1900, 1, 1)).TotalDays))
                Dim ticks = CLng(Math.Round(d.TimeOfDay.TotalMilliseconds * 0.3))
                If ticks >= 25920000 Then days += 1 : ticks = 0
                w.B(8) : w.I32(days) : w.U32(CUInt(ticks))
            Case t.IsBinary
                Dim data = If(isNul, Nothing, CType(v, Byte()))
                If t.Length < 0 OrElse t.Length > 8000 Then WritePlp(data) : Return
                If data Is Nothing Then w.U16(&HFFFF) Else w.U16(data.Length) : w.Bytes(data)
            Case Else
                Dim data = If(isNul, Nothing, Encoding.Unicode.GetBytes(Convert.ToString(v, Inv)))
                If t.Length < 0 OrElse t.Length > 4000 Then WritePlp(data) : Return
                If data Is Nothing Then w.U16(&HFFFF) Else w.U16(data.Length) : w.Bytes(data)
        End Select
    End Sub

    Private Sub WriteDone(token As Integer, status As Integer, curCmd As Integer, count As Long)
        w.B(token)
        lastDonePos = w.Position
        w.U16(status) : w.U16(curCmd) : w.I64(count)
    End Sub

    ''' <summary>The last DONE of a response carries no MORE bit; a response always ends with one.</summary>
    Private Sub FinishDone(token As Integer)
        If lastDonePos >= 0 AndAlso lastDonePos + 12 = w.Position Then
            Dim bytes = w.Buf.GetBuffer()
            bytes(CInt(lastDonePos)) = CByte(bytes(CInt(lastDonePos)) And &HFE)
        Else
            WriteDone(TokDone, 0, 0, 0)
        End If
    End Sub

    Public Sub SendResult(rs As ResultSet, inProc As Boolean) Implements ISink.SendResult
        Dim start = w.Buf.Length
        Try
            WriteResult(rs)
        Catch e As Exception When Not TypeOf e Is IOException
            ' a value that doesn't fit its column: nothing of the result goes out, its error does
            w.Buf.SetLength(start)
            w.Buf.Position = start
            Throw New SqlError(50000, e.Message)
        End Try
    End Sub

    Private Sub WriteResult(rs As ResultSet)
        w.B(TokColMetadata)
        w.U16(rs.Columns.Count)
        For Each c In rs.Columns
            w.U32(0)
            Dim flags = If(c.Nullable, 1, 0) Or (If(c.IsIdentity, 0, 1) << 3) Or If(c.IsIdentity, &H10, 0) Or If(c.IsKey, &H4000, 0)
            w.U16(flags)
            TypeInfo(c.Type)
            w.BVarChar(c.Name)
        Next
        If sess.BrowseInfo Then
            ' TABNAME and COLINFO, so that a KeyInfo reader (SqlCommandBuilder) learns base tables and keys
            Dim tables = rs.Columns.Where(Function(c) Not String.IsNullOrEmpty(c.BaseTable)).Select(Function(c) c.BaseTable).Distinct(StringComparer.OrdinalIgnoreCase).ToList()
            Dim tw As New TdsWriter()
            For Each t In tables
                tw.B(1) : tw.UsVarChar(t)
            Next
            Dim tb = tw.Buf.ToArray()
            w.B(TokTabName) : w.U16(tb.Length) : w.Bytes(tb)
            Dim cw As New TdsWriter()
            For i = 0 To rs.Columns.Count - 1
                Dim c = rs.Columns(i)
                Dim tix = If(String.IsNullOrEmpty(c.BaseTable), 0, tables.FindIndex(Function(x) x.Equals(c.BaseTable, StringComparison.OrdinalIgnoreCase)) + 1)
                Dim differs = Not String.IsNullOrEmpty(c.BaseColumn) AndAlso Not c.BaseColumn.Equals(c.Name, StringComparison.Ordinal)
                cw.B(i + 1) : cw.B(tix)
                cw.B(If(tix = 0, 4, 0) Or If(c.IsKey, 8, 0) Or If(differs, &H20, 0))
                If differs Then cw.BVarChar(c.BaseColumn)
            Next
            Dim cb = cw.Buf.ToArray()
            w.B(TokColInfo) : w.U16(cb.Length) : w.Bytes(cb)
        End If
        For Each row In rs.Rows
            w.B(TokRow)
            For i = 0 To rs.Columns.Count - 1
                WriteValue(rs.Columns(i).Type, row(i))
            Next
        Next
    End Sub

    Public Sub SendDone(count As Long, curCmd As Integer, withCount As Boolean, inProc As Boolean) Implements ISink.SendDone
        WriteDone(If(inProc, TokDoneInProc, TokDone), 1 Or If(withCount, &H10, 0), curCmd, count)
    End Sub

    Public Sub SendError(e As SqlError, inProc As Boolean) Implements ISink.SendError
        If Log Then Console.WriteLine("error " & e.Number & ": " & e.Message)
        ' The severity is raised to at least 11 so SqlClient always throws for an error sent here,
        ' while SQL Server sends the error's own class.
        WriteMessage(TokError, e.Number, e.State, Math.Max(CInt(e.Severity), 11), e.Message)
        WriteDone(If(inProc, TokDoneInProc, TokDone), 1 Or 2, 0, 0)
    End Sub

    Public Sub SendInfo(msg As String) Implements ISink.SendInfo
        WriteMessage(TokInfo, 0, 1, 0, msg)
    End Sub

    Private Sub WriteMessage(token As Integer, number As Integer, state As Integer, cls As Integer, msg As String)
        Dim server = "localhost"
        w.B(token)
        w.U16(4 + 1 + 1 + 2 + msg.Length * 2 + 1 + server.Length * 2 + 1 + 4)
        w.I32(number) : w.B(state) : w.B(cls)
        w.UsVarChar(msg) : w.BVarChar(server) : w.BVarChar("") : w.I32(1)
    End Sub

    Public Sub SendReturnStatus(v As Integer) Implements ISink.SendReturnStatus
        w.B(TokReturnStatus) : w.I32(v)
    End Sub

    Public Sub SendDoneProc() Implements ISink.SendDoneProc
        WriteDone(TokDoneProc, 1, 0, 0)
    End Sub
End Class
