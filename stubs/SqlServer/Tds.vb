' Stands in for Microsoft SQL Server's network side: one client connection speaking TDS 7.4
' (PRELOGIN without encryption, LOGIN7, SQL batches, RPC sp_executesql, result sets, DONE, ERROR,
' transaction manager requests to begin, commit and roll back a local transaction),
' as far as System.Data.SqlClient uses it. The statements themselves run in Engine.
Imports System.IO
Imports System.Net.Sockets
Imports System.Text

Public Class Session
    ''' <summary>
    ''' Only this one login name and password are accepted, compared in Login; SQL Server instead
    ''' checks credentials against its own configured logins.
    ''' </summary>
    Public Const LoginName As String = "sa"
    Public Const LoginPassword As String = "DB_PASSWORD_PLACEHOLDER"
    Public Database As String = "master"
    Private loginDb As String = "master"
    Private ReadOnly client As TcpClient
    Private ReadOnly net As NetworkStream
    Private packetSize As Integer = 4096
    Private buf As MemoryStream
    Private W As BinaryWriter
    Private Shared lastTx As Long
    ''' <summary>The descriptor of the transaction this session has open, sent in ENVCHANGE.</summary>
    Private txId As Long

    Public Sub New(c As TcpClient)
        client = c
        net = c.GetStream()
    End Sub

    Public Sub Run()
        Try
            Do
                Dim type, status As Integer
                Dim msg = ReadMessage(type, status)
                If msg Is Nothing Then Exit Do
                ' When the reset-connection flag is set, this stub only restores the login
                ' database and rolls back an open transaction, whereas SQL Server resets much more
                ' session state, such as temporary tables and SET options.
                If (status And 8) <> 0 Then
                    Database = loginDb
                    Abandon()
                End If
                buf = New MemoryStream()
                W = New BinaryWriter(buf)
                Dim keep = True
                Select Case type
                    Case &H12 : PreLogin()
                    Case &H10 : keep = Login(msg)
                    Case &H1 : Batch(msg)
                    Case &H3 : Rpc(msg)
                    ' An attention is only acknowledged: each request has already finished before
                    ' the next message is read, so nothing is cancelled the way SQL Server cancels
                    ' a running batch.
                    Case &H6 : Done(&HFD, &H20, 0, 0)
                    Case &HE : TransMgr(msg)
                    Case Else
                        ErrorToken(4002, 1, 16, "The incoming tabular data stream (TDS) protocol stream is incorrect.")
                        Done(&HFD, 2, 0, 0)
                End Select
                Send()
                If Not keep Then Exit Do
            Loop
        Catch ex As IOException
        Catch ex As SocketException
        Finally
            Abandon()
            client.Close()
        End Try
    End Sub

#Region "Packets"
    Private Function ReadExact(b As Byte(), n As Integer) As Boolean
        Dim got = 0
        While got < n
            Dim r = net.Read(b, got, n - got)
            If r <= 0 Then Return False
            got += r
        End While
        Return True
    End Function

    Private Function ReadMessage(ByRef type As Integer, ByRef status As Integer) As Byte()
        Dim body As New MemoryStream()
        status = 0
        Do
            Dim h(7) As Byte
            If Not ReadExact(h, 8) Then Return Nothing
            type = h(0)
            status = status Or h(1)
            Dim len = (CInt(h(2)) << 8) Or h(3)
            Dim data(len - 9) As Byte
            If Not ReadExact(data, len - 8) Then Return Nothing
            body.Write(data, 0, data.Length)
            If (h(1) And 1) <> 0 Then Exit Do
        Loop
        Return body.ToArray()
    End Function

    Private Sub Send()
        Dim data = buf.ToArray()
        Dim max = packetSize - 8
        Dim pos = 0, id = 1
        Do
            Dim n = Math.Min(max, data.Length - pos)
            Dim last = pos + n >= data.Length
            Dim p(n + 7) As Byte
            p(0) = 4
            p(1) = If(last, 1, 0)
            p(2) = CByte((n + 8) >> 8)
            p(3) = CByte((n + 8) And 255)
            p(6) = CByte(id And 255)
            Array.Copy(data, pos, p, 8, n)
            net.Write(p, 0, p.Length)
            pos += n
            id += 1
        Loop Until pos >= data.Length
    End Sub
#End Region

#Region "Tokens"
    Private Shared Sub BVar(w As BinaryWriter, s As String)
        w.Write(CByte(s.Length))
        w.Write(Encoding.Unicode.GetBytes(s))
    End Sub

    Private Sub Token(kind As Byte, body As MemoryStream)
        W.Write(kind)
        W.Write(CUShort(body.Length))
        W.Write(body.ToArray())
    End Sub

    Public Sub EnvChange(kind As Byte, newValue As String, oldValue As String)
        Dim b As New MemoryStream, w As New BinaryWriter(b)
        w.Write(kind)
        BVar(w, newValue)
        BVar(w, oldValue)
        Token(&HE3, b)
    End Sub

    Public Sub ErrorToken(number As Integer, state As Byte, cls As Byte, message As String, Optional kind As Byte = &HAA)
        Dim b As New MemoryStream, w As New BinaryWriter(b)
        w.Write(number)
        w.Write(state)
        w.Write(cls)
        w.Write(CUShort(message.Length))
        w.Write(Encoding.Unicode.GetBytes(message))
        ' The server name is fixed, the procedure name empty and the line number always 1, while
        ' SQL Server reports the line within the batch where the error arose.
        BVar(w, "POS-SERVER")
        BVar(w, "")
        w.Write(1)
        Token(kind, b)
    End Sub

    Public Sub Info(number As Integer, message As String)
        ErrorToken(number, 1, 0, message, &HAB)
    End Sub

    ''' <summary>ENVCHANGE 8 (begin), 9 (commit) or 10 (rollback): transaction descriptors, 0 for none.</summary>
    Private Sub TxEnvChange(kind As Byte, newId As Long, oldId As Long)
        Dim b As New MemoryStream, w As New BinaryWriter(b)
        w.Write(kind)
        For Each id In {newId, oldId}
            If id = 0 Then
                w.Write(CByte(0))
            Else
                w.Write(CByte(8))
                w.Write(id)
            End If
        Next
        Token(&HE3, b)
    End Sub

    Private Sub Done(kind As Byte, status As Integer, curCmd As Integer, count As Long)
        W.Write(kind)
        W.Write(CUShort(status))
        W.Write(CUShort(curCmd))
        W.Write(count)
    End Sub
#End Region

#Region "Login"
    Private Sub PreLogin()
        ' VERSION, ENCRYPTION (2 = not supported), INSTOPT, THREADID, MARS, terminator
        Dim opts = {New Byte() {0, 6}, New Byte() {1, 1}, New Byte() {2, 1}, New Byte() {3, 0}, New Byte() {4, 1}}
        Dim values = {New Byte() {16, 0, 3, 232, 0, 0}, New Byte() {2}, New Byte() {0}, New Byte() {}, New Byte() {0}}
        Dim offset = opts.Length * 5 + 1
        For i = 0 To opts.Length - 1
            W.Write(opts(i)(0))
            W.Write(CByte(offset >> 8)) : W.Write(CByte(offset And 255))
            W.Write(CByte(0)) : W.Write(opts(i)(1))
            offset += values(i).Length
        Next
        W.Write(CByte(&HFF))
        For Each v In values
            W.Write(v)
        Next
    End Sub

    Private Shared Function LoginString(m As Byte(), at As Integer) As String
        Dim off = BitConverter.ToUInt16(m, at), len = BitConverter.ToUInt16(m, at + 2)
        Return Encoding.Unicode.GetString(m, off, len * 2)
    End Function

    Private Function Login(m As Byte()) As Boolean
        Dim size = BitConverter.ToInt32(m, 8)
        Dim user = LoginString(m, 40)
        Dim off = BitConverter.ToUInt16(m, 44), len = BitConverter.ToUInt16(m, 46)
        Dim pw(len * 2 - 1) As Byte
        For i = 0 To pw.Length - 1
            Dim b = m(off + i) Xor &HA5
            pw(i) = CByte(((b << 4) Or (b >> 4)) And 255)
        Next
        Dim password = Encoding.Unicode.GetString(pw)
        Dim db = LoginString(m, 68)
        If Not String.Equals(user, LoginName, StringComparison.OrdinalIgnoreCase) OrElse password <> LoginPassword Then
            ErrorToken(18456, 1, 14, "Login failed for user '" & user & "'.")
            Done(&HFD, 2, 0, 0)
            Return False
        End If
        If db = "" Then db = "master"
        If Not Engine.IsDatabase(db) Then
            ErrorToken(4060, 1, 11, "Cannot open database """ & db & """ requested by the login. The login failed.")
            ErrorToken(18456, 1, 14, "Login failed for user '" & user & "'.")
            Done(&HFD, 2, 0, 0)
            Return False
        End If
        Database = Engine.DatabaseName(db)
        loginDb = Database
        EnvChange(1, Database, "master")
        Info(5701, "Changed database context to '" & Database & "'.")
        ' The language is always us_english and the language requested in LOGIN7 is never read,
        ' unlike SQL Server, which switches to the requested language.
        EnvChange(2, "us_english", "")
        Info(5703, "Changed language setting to us_english.")
        Dim c As New MemoryStream, cw As New BinaryWriter(c)
        cw.Write(CByte(7)) : cw.Write(CByte(5)) : cw.Write(Engine.Collation) : cw.Write(CByte(0))
        Token(&HE3, c)
        If size >= 512 AndAlso size <= 32767 Then packetSize = size
        EnvChange(4, packetSize.ToString(), "4096")
        Dim a As New MemoryStream, aw As New BinaryWriter(a)
        aw.Write(CByte(1))
        aw.Write(New Byte() {&H74, 0, 0, 4})
        BVar(aw, "Microsoft SQL Server")
        aw.Write(New Byte() {16, 0, 3, 232})
        Token(&HAD, a)
        Done(&HFD, 0, 0, 0)
        Return True
    End Function
#End Region

#Region "Requests"
    Private Sub Batch(m As Byte())
        Dim pos = BitConverter.ToInt32(m, 0)
        Execute(Encoding.Unicode.GetString(m, pos, m.Length - pos), New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase), False)
    End Sub

    Private Sub Rpc(m As Byte())
        Dim r As New TdsReader(m)
        r.Pos = BitConverter.ToInt32(m, 0)
        Dim nameLen = r.U16()
        Dim proc As String
        If nameLen = &HFFFF Then
            proc = If(r.U16() = 10, "sp_executesql", "?")
        Else
            proc = r.Chars(nameLen)
        End If
        r.U16()
        Dim values As New List(Of KeyValuePair(Of String, Object))
        While r.Pos < m.Length
            Dim name = r.Chars(r.Byte1())
            r.Byte1()
            values.Add(New KeyValuePair(Of String, Object)(name, r.Value()))
        End While
        ' Only sp_executesql is served; any other procedure name gets error 2812 here, although
        ' SQL Server would run an existing procedure of that name.
        If Not proc.EndsWith("sp_executesql", StringComparison.OrdinalIgnoreCase) OrElse values.Count = 0 Then
            ErrorToken(2812, 62, 16, "Could not find stored procedure '" & proc & "'.")
            Done(&HFE, 2, 0, 0)
            Return
        End If
        Dim ps As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)
        ' Parameters are taken from index 2 on, so the declaration string in values(1) is skipped
        ' and the passed values are never checked against it, as SQL Server checks them.
        For i = 2 To values.Count - 1
            ps(values(i).Key) = values(i).Value
        Next
        Execute(CStr(values(0).Value), ps, True)
    End Sub

    ''' <summary>Transaction manager request (TM_BEGIN_XACT 5, TM_COMMIT_XACT 7, TM_ROLLBACK_XACT 8).</summary>
    Private Sub TransMgr(m As Byte())
        Dim request = BitConverter.ToUInt16(m, BitConverter.ToInt32(m, 0))
        Try
            Select Case request
                Case 5
                    Engine.BeginTran(Me)
                    txId = Threading.Interlocked.Increment(lastTx)
                    TxEnvChange(8, txId, 0)
                Case 7, 8
                    Dim commit = request = 7
                    If Not Engine.EndTran(Me, commit) Then
                        Dim verb = If(commit, "COMMIT", "ROLLBACK")
                        Throw New TSqlException(If(commit, 3902, 3903), "The " & verb & " TRANSACTION request has no corresponding BEGIN TRANSACTION.")
                    End If
                    TxEnvChange(If(commit, 9, 10), 0, txId)
                    txId = 0
                Case Else
                    ErrorToken(4002, 1, 16, "The incoming tabular data stream (TDS) protocol stream is incorrect.")
                    Done(&HFD, 2, 0, 0)
                    Return
            End Select
            Done(&HFD, 0, 0, 0)
        Catch ex As TSqlException
            For Each e In ex.Errors
                ErrorToken(e.Number, e.State, e.Class, e.Message)
            Next
            Done(&HFD, 2, 0, 0)
        End Try
    End Sub

    ''' <summary>Rolls back what the session left open when its client resets the connection or goes.</summary>
    Private Sub Abandon()
        Try
            Engine.EndTran(Me, False)
        Catch ex As TSqlException
        End Try
        txId = 0
    End Sub

    Private Sub Execute(sql As String, ps As Dictionary(Of String, Object), rpc As Boolean)
        Dim doneKind As Byte = If(rpc, &HFF, &HFD)
        Dim failed = False
        ' Batches from every session run one at a time under this one shared lock, whereas SQL
        ' Server runs sessions concurrently.
        SyncLock Engine.Gate
            Engine.AwaitTurn(Me)
            Dim stmts = Engine.Split(sql)
            For i = 0 To stmts.Count - 1
                Dim res As StmtResult
                Try
                    res = Engine.Run(Me, stmts(i), ps)
                Catch ex As TSqlException
                    For Each e In ex.Errors
                        ErrorToken(e.Number, e.State, e.Class, e.Message)
                    Next
                    Done(doneKind, 2, 0, 0)
                    failed = True
                    ' The first failing statement ends the whole batch here, whereas SQL Server
                    ' ends only the statement for many errors, such as constraint violations, and
                    ' goes on with the rest of the batch.
                    Exit For
                End Try
                If res.Columns IsNot Nothing Then WriteResult(res)
                Dim more = If(rpc OrElse i < stmts.Count - 1, 1, 0)
                Done(doneKind, more Or If(res.Count >= 0, &H10, 0), res.CurCmd, Math.Max(res.Count, 0))
            Next
            If stmts.Count = 0 AndAlso Not rpc Then Done(&HFD, 0, 0, 0)
        End SyncLock
        If rpc Then
            W.Write(CByte(&H79))
            W.Write(0)
            Done(&HFE, If(failed, 2, 0), &HE0, 0)
        End If
    End Sub
#End Region

#Region "Results"
    Private Sub WriteResult(res As StmtResult)
        W.Write(CByte(&H81))
        W.Write(CUShort(res.Columns.Count))
        For Each c In res.Columns
            W.Write(0)
            W.Write(CUShort(1 Or 8))
            Select Case c.Kind
                Case "bit" : W.Write(New Byte() {&H68, 1})
                Case "int" : W.Write(New Byte() {&H26, 4})
                Case "bigint" : W.Write(New Byte() {&H26, 8})
                Case "float" : W.Write(New Byte() {&H6D, 8})
                Case "money" : W.Write(New Byte() {&H6E, 8})
                Case "datetime" : W.Write(New Byte() {&H6F, 8})
                Case "date" : W.Write(CByte(&H28))
                Case "time" : W.Write(New Byte() {&H29, 7})
                Case "nvarchar"
                    W.Write(CByte(&HE7)) : W.Write(CUShort(If(c.Max, &HFFFF, 8000))) : W.Write(Engine.Collation)
                Case "varbinary"
                    W.Write(CByte(&HA5)) : W.Write(CUShort(If(c.Max, &HFFFF, 8000)))
            End Select
            BVar(W, c.Name)
        Next
        For Each row In res.Rows
            W.Write(CByte(&HD1))
            For i = 0 To res.Columns.Count - 1
                WriteValue(res.Columns(i), row(i))
            Next
        Next
    End Sub

    Private Sub WriteValue(c As ColInfo, v As Object)
        Dim isNull = v Is Nothing OrElse TypeOf v Is DBNull
        Select Case c.Kind
            Case "nvarchar", "varbinary"
                Dim bytes As Byte() = Nothing
                If Not isNull Then bytes = If(c.Kind = "nvarchar", Encoding.Unicode.GetBytes(CStr(v)), CType(v, Byte()))
                If c.Max Then
                    If isNull Then
                        W.Write(ULong.MaxValue)
                    Else
                        W.Write(CULng(bytes.Length))
                        If bytes.Length > 0 Then W.Write(bytes.Length) : W.Write(bytes)
                        W.Write(0)
                    End If
                ElseIf isNull Then
                    W.Write(CUShort(&HFFFF))
                Else
                    W.Write(CUShort(bytes.Length)) : W.Write(bytes)
                End If
                Return
        End Select
        If isNull Then
            W.Write(CByte(0))
            Return
        End If
        Select Case c.Kind
            Case "bit" : W.Write(CByte(1)) : W.Write(CByte(If(CBool(v), 1, 0)))
            Case "int" : W.Write(CByte(4)) : W.Write(CInt(v))
            Case "bigint" : W.Write(CByte(8)) : W.Write(CLng(v))
            Case "float" : W.Write(CByte(8)) : W.Write(CDbl(v))
            Case "money"
                Dim m = CLng(Decimal.Round(CDec(v) * 10000D))
                W.Write(CByte(8)) : W.Write(CInt(m >> 32)) : W.Write(CUInt(m And &HFFFFFFFFL))
            Case "datetime"
                Dim d = CDate(v)
                Dim ticks = CLng(Math.Round(d.TimeOfDay.Ticks / 10000.0 * 0.3))
                Dim days = (d.Date - New Date(1900, 1, 1)).Days
                If ticks >= 25920000 Then ticks = 0 : days += 1
                W.Write(CByte(8)) : W.Write(days) : W.Write(CUInt(ticks))
            Case "date"
                Dim days = CInt(CDate(v).Date.Ticks \ TimeSpan.TicksPerDay)
                W.Write(CByte(3)) : W.Write(CByte(days And 255)) : W.Write(CByte((days >> 8) And 255)) : W.Write(CByte(days >> 16))
            Case "time"
                Dim t = CType(v, TimeSpan).Ticks
                W.Write(CByte(5))
                For i = 0 To 4
                    W.Write(CByte((t >> (8 * i)) And 255))
                Next
        End Select
    End Sub
#End Region
End Class

''' <summary>Reads the typed values of an RPC request.</summary>
Public Class TdsReader
    Public Pos As Integer
    Private ReadOnly m As Byte()

    Public Sub New(data As Byte())
        m = data
    End Sub

    Public Function Byte1() As Integer
        Pos += 1
        Return m(Pos - 1)
    End Function

    Public Function U16() As Integer
        Pos += 2
        Return BitConverter.ToUInt16(m, Pos - 2)
    End Function

    Public Function Bytes(n As Integer) As Byte()
        Dim b(n - 1) As Byte
        Array.Copy(m, Pos, b, 0, n)
        Pos += n
        Return b
    End Function

    Public Function Chars(n As Integer) As String
        Return Encoding.Unicode.GetString(Bytes(n * 2))
    End Function

    Private Function Plp() As Byte()
        Dim total = BitConverter.ToUInt64(m, Pos)
        Pos += 8
        If total = ULong.MaxValue Then Return Nothing
        Dim s As New MemoryStream
        Do
            Dim n = BitConverter.ToInt32(m, Pos)
            Pos += 4
            If n = 0 Then Exit Do
            s.Write(m, Pos, n)
            Pos += n
        Loop
        Return s.ToArray()
    End Function

    Private Shared Function LittleEndian(b As Byte()) As Long
        Dim v As Long = 0
        For i = b.Length - 1 To 0 Step -1
            v = (v << 8) Or b(i)
        Next
        Return v
    End Function

    Public Function Value() As Object
        Dim t = Byte1()
        Select Case t
            Case &H26, &H6D, &H6E, &H6F, &H68, &H24
                Byte1()
                Dim len = Byte1()
                If len = 0 Then Return DBNull.Value
                Dim b = Bytes(len)
                Select Case t
                    Case &H26 : Return If(len = 8, CObj(BitConverter.ToInt64(b, 0)), CObj(CInt(LittleEndian(b))))
                    Case &H6D : Return If(len = 8, BitConverter.ToDouble(b, 0), CDbl(BitConverter.ToSingle(b, 0)))
                    Case &H6E
                        If len = 4 Then Return BitConverter.ToInt32(b, 0) / 10000D
                        Return ((CLng(BitConverter.ToInt32(b, 0)) << 32) Or BitConverter.ToUInt32(b, 4)) / 10000D
                    Case &H6F
                        If len = 4 Then Return New Date(1900, 1, 1).AddDays(BitConverter.ToUInt16(b, 0)).AddMinutes(BitConverter.ToUInt16(b, 2))
                        Return New Date(1900, 1, 1).AddDays(BitConverter.ToInt32(b, 0)).AddTicks(CLng(BitConverter.ToUInt32(b, 4)) * 100000L \ 3L)
                    Case &H68 : Return b(0) <> 0
                    Case Else : Return New Guid(b)
                End Select
            Case &H6A, &H6C
                Byte1()
                Byte1()
                Dim scale = Byte1()
                Dim len = Byte1()
                If len = 0 Then Return DBNull.Value
                Dim sign = Byte1()
                Dim mag = New System.Numerics.BigInteger(Bytes(len - 1).Concat({CByte(0)}).ToArray())
                Dim d = CDec(mag) / CDec(Math.Pow(10, scale))
                Return If(sign = 0, -d, d)
            Case &HE7, &HEF, &HA7, &HAF, &HA5, &HAD
                Dim max = U16()
                If t <> &HA5 AndAlso t <> &HAD Then Bytes(5)
                Dim b As Byte()
                If max = &HFFFF Then
                    b = Plp()
                Else
                    Dim len = U16()
                    b = If(len = &HFFFF, Nothing, Bytes(len))
                End If
                If b Is Nothing Then Return DBNull.Value
                If t = &HE7 OrElse t = &HEF Then Return Encoding.Unicode.GetString(b)
                If t = &HA7 OrElse t = &HAF Then Return Encoding.Latin1.GetString(b)
                Return b
            Case &H22, &H23, &H63
                Pos += 4
                If t <> &H22 Then Bytes(5)
                Dim len = BitConverter.ToInt32(m, Pos)
                Pos += 4
                If len < 0 Then Return DBNull.Value
                Dim b = Bytes(len)
                If t = &H63 Then Return Encoding.Unicode.GetString(b)
                If t = &H23 Then Return Encoding.Latin1.GetString(b)
                Return b
            Case &H28, &H29, &H2A, &H2B
                Dim scale = If(t = &H28, 0, Byte1())
                Dim len = Byte1()
                If len = 0 Then Return DBNull.Value
                Dim b = Bytes(len)
                If t = &H28 Then Return New Date(LittleEndian(b) * TimeSpan.TicksPerDay)
                Dim tlen = len - If(t = &H29, 0, 3) - If(t = &H2B, 2, 0)
                Dim units = LittleEndian(b.Take(tlen).ToArray())
                Dim tod = TimeSpan.FromTicks(units * CLng(Math.Pow(10, 7 - scale)))
                If t = &H29 Then Return tod
                Return New Date(LittleEndian(b.Skip(tlen).Take(3).ToArray()) * TimeSpan.TicksPerDay).Add(tod)
        End Select
        Throw New TSqlException(8016, "The incoming tabular data stream (TDS) remote procedure call (RPC) protocol stream is incorrect. Parameter type 0x" & t.ToString("X2") & " is not supported.")
    End Function
End Class
