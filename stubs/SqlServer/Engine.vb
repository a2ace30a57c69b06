' Stands in for Microsoft SQL Server's query side: runs the program's T-SQL on a SQLite file
' (Microsoft.Data.Sqlite), translating only what SQLite reads otherwise, and answering with SQL
' Server's column types and error messages.
Imports System.Globalization
Imports System.IO
Imports System.Text
Imports System.Text.RegularExpressions
Imports Microsoft.Data.Sqlite

''' <summary>
''' Runs the program's T-SQL on one shared SQLite connection. Split cuts a batch into statements of
''' tokens from Tokenize. Run handles USE, BACKUP, RESTORE, SET, ALTER DATABASE and CREATE TABLE
''' itself, and passes every other statement through Translate to Exec, which reads the rows and
''' gives each column a SQL Server kind through ToKind. Open must come first: it sets Db, builds a
''' missing file from the schema script, and fills Types, the declared column types that ColumnType,
''' Exec and Mapped rely on. SQLite failures come back as TSqlException through Mapped, which reads
''' the lastConvType and lastConvValue left on the thread by a failing Convertible check. Gate and
''' TxOwner let one session's transaction hold the connection while other sessions wait.
''' </summary>
Public Class Tok
    Public Kind As Char ' s string, b [name], w word, n number, p @param, o other, " " space
    Public Text As String

    Public Sub New(k As Char, t As String)
        Kind = k
        Text = t
    End Sub

    Public ReadOnly Property Up As String
        Get
            Return Text.ToUpperInvariant()
        End Get
    End Property

    ''' <summary>The name a word or [bracketed] token stands for.</summary>
    Public ReadOnly Property Name As String
        Get
            If Kind = "b"c Then Return Text.Substring(1, Text.Length - 2).Replace("]]", "]")
            Return Text
        End Get
    End Property

    Public ReadOnly Property IsName As Boolean
        Get
            Return Kind = "b"c OrElse Kind = "w"c
        End Get
    End Property
End Class

Public Class TSqlError
    Public Number As Integer
    Public State As Byte = 1
    Public [Class] As Byte = 16
    Public Message As String
End Class

Public Class TSqlException
    Inherits Exception
    Public Errors As New List(Of TSqlError)

    Public Sub New(number As Integer, message As String, Optional cls As Byte = 16)
        MyBase.New(message)
        Add(number, message, cls)
    End Sub

    Public Function Add(number As Integer, message As String, Optional cls As Byte = 16) As TSqlException
        Errors.Add(New TSqlError With {.Number = number, .Message = message, .Class = cls})
        Return Me
    End Function
End Class

Public Class ColInfo
    Public Name As String
    Public Kind As String
    Public Max As Boolean
End Class

Public Class StmtResult
    Public Columns As List(Of ColInfo)
    Public Rows As New List(Of Object())
    Public Count As Long = -1
    Public CurCmd As Integer
End Class

Public Module Engine
    Public ReadOnly Gate As New Object
    ''' <summary>SQL_Latin1_General_CP1_CI_AS</summary>
    Public ReadOnly Collation As Byte() = {&H9, &H4, &HD0, &H0, &H34}
    Public Db As SqliteConnection
    Private ReadOnly Types As New Dictionary(Of String, Dictionary(Of String, String))(StringComparer.OrdinalIgnoreCase)
    Private ReadOnly Inv As CultureInfo = CultureInfo.InvariantCulture
    <ThreadStatic> Private lastConvType, lastConvValue As String

#Region "Database"
    Public Sub Open(dataFile As String, schemaScript As String)
        Dim isNew = Not File.Exists(dataFile)
        Db = Connect(dataFile, False)
        If isNew Then
            Try
                Using tx = Db.BeginTransaction()
                    For Each st In Split(File.ReadAllText(schemaScript))
                        Run(Nothing, st, New Dictionary(Of String, Object))
                    Next
                    tx.Commit()
                End Using
            Catch ex As TSqlException
                Db.Close()
                File.Delete(dataFile)
                Throw New Exception(schemaScript & ": " & ex.Errors(0).Message)
            End Try
        End If
        LoadTypes()
    End Sub

    Private Function Connect(file As String, readOnlyMode As Boolean) As SqliteConnection
        Dim b As New SqliteConnectionStringBuilder With {.DataSource = file, .Pooling = False}
        If readOnlyMode Then b.Mode = SqliteOpenMode.ReadOnly
        Dim c As New SqliteConnection(b.ToString())
        c.Open()
        c.CreateCollation("TSQLTEXT", Function(x As String, y As String) String.Compare(x.TrimEnd(" "c), y.TrimEnd(" "c), StringComparison.OrdinalIgnoreCase))
        c.CreateCollation("TSQLDATE", AddressOf CompareDates)
        c.CreateFunction(Of Object, Object, Boolean)("tsql_conv", AddressOf Convertible, True)
        c.CreateFunction(Of String)("getdate", Function() Date.Now.ToString("yyyy-MM-dd HH:mm:ss.fff", Inv), False)
        c.CreateFunction(Of Object, Object)("len", Function(v) If(v Is Nothing OrElse TypeOf v Is DBNull, DBNull.Value, CObj(CLng(Convert.ToString(v, Inv).TrimEnd(" "c).Length))), True)
        Return c
    End Function

    Private Sub LoadTypes()
        Types.Clear()
        Dim names As New List(Of String)
        Using cmd = Db.CreateCommand()
            cmd.CommandText = "SELECT name FROM sqlite_master WHERE type='table' AND name NOT LIKE 'sqlite%'"
            Using rd = cmd.ExecuteReader()
                While rd.Read()
                    names.Add(rd.GetString(0))
                End While
            End Using
            For Each t In names
                Dim cols As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
                cmd.CommandText = "PRAGMA table_info([" & t & "])"
                Using rd = cmd.ExecuteReader()
                    While rd.Read()
                        cols(rd.GetString(1)) = rd.GetString(2)
                    End While
                End Using
                Types(t) = cols
            Next
        End Using
    End Sub

    Public Function IsDatabase(name As String) As Boolean
        Return name.Equals("posdbase", StringComparison.OrdinalIgnoreCase) OrElse name.Equals("master", StringComparison.OrdinalIgnoreCase)
    End Function

    Public Function DatabaseName(name As String) As String
        Return If(name.Equals("master", StringComparison.OrdinalIgnoreCase), "master", "posdbase")
    End Function
#End Region

#Region "Transactions"
    ' A transaction is one SQLite transaction on the shared connection Db, owned by the session that
    ' began it; the other sessions' requests wait (on Gate) until it is committed or rolled back.
    Private TxOwner As Session

    ''' <summary>With Gate held: waits while another session has a transaction open.</summary>
    Public Sub AwaitTurn(session As Session)
        ' A session calling this waits while another session's transaction is open, so only one
        ' transaction exists at a time. SQL Server differs: sessions lock only the rows and pages
        ' they touch, and other sessions go on working alongside.
        While TxOwner IsNot Nothing AndAlso TxOwner IsNot session
            Threading.Monitor.Wait(Gate)
        End While
    End Sub

    Public Sub BeginTran(session As Session)
        SyncLock Gate
            AwaitTurn(session)
            If TxOwner Is Nothing Then Exec("BEGIN", New Dictionary(Of String, Object), New StmtResult)
            TxOwner = session
        End SyncLock
    End Sub

    ''' <summary>Commits or rolls back the session's transaction; False when it has none open.</summary>
    Public Function EndTran(session As Session, commit As Boolean) As Boolean
        SyncLock Gate
            If TxOwner IsNot session Then Return False
            Try
                Exec(If(commit, "COMMIT", "ROLLBACK"), New Dictionary(Of String, Object), New StmtResult)
            Finally
                TxOwner = Nothing
                Threading.Monitor.PulseAll(Gate)
            End Try
        End SyncLock
        Return True
    End Function
#End Region

#Region "Dates and conversions"
    Private ReadOnly DateFormats As String() = {
        "yyyy-MM-dd HH:mm:ss.FFFFFFF", "yyyy-MM-ddTHH:mm:ss.FFFFFFF", "yyyy-MM-dd HH:mm", "yyyy-MM-dd", "yyyyMMdd",
        "M/d/yyyy", "M/d/yyyy H:mm:ss.FFF", "M/d/yyyy H:mm", "M/d/yyyy h:mm:ss tt", "M/d/yyyy h:mm tt",
        "M-d-yyyy", "M.d.yyyy", "MMM d yyyy", "MMM d yyyy h:mmtt", "d MMM yyyy",
        "H:mm", "H:mm:ss", "H:mm:ss.FFFFFFF", "h:mm tt", "h:mm:ss tt"}

    ''' <summary>Reads a date as SQL Server does under us_english (month first); time alone is on 1900-01-01.</summary>
    Public Function ParseDate(s As String, ByRef d As Date) As Boolean
        s = s.Trim()
        If s = "" Then
            d = New Date(1900, 1, 1)
            Return True
        End If
        If Not Date.TryParseExact(s, DateFormats, Inv, DateTimeStyles.AllowWhiteSpaces Or DateTimeStyles.NoCurrentDateDefault, d) Then Return False
        If d.Year = 1 Then d = New Date(1900, 1, 1).Add(d.TimeOfDay)
        Return True
    End Function

    Private Function CompareDates(x As String, y As String) As Integer
        Dim a, b As Date
        If ParseDate(x, a) AndAlso ParseDate(y, b) Then Return Date.Compare(a, b)
        Return String.CompareOrdinal(x, y)
    End Function

    Private Function IsNumber(s As String) As Boolean
        Dim d As Double
        Return Double.TryParse(s, NumberStyles.Float, Inv, d)
    End Function

    ''' <summary>CHECK of every typed column: can SQL Server turn this text into the column's type?</summary>
    Private Function Convertible(v As Object, type As Object) As Boolean
        Dim s = TryCast(v, String)
        If s Is Nothing OrElse s.Trim() = "" Then Return True
        Dim ok As Boolean
        Dim d As Date
        Select Case CStr(type)
            Case "bit" : ok = IsNumber(s) OrElse s.Trim().Equals("true", StringComparison.OrdinalIgnoreCase) OrElse s.Trim().Equals("false", StringComparison.OrdinalIgnoreCase)
            Case "money" : ok = Decimal.TryParse(s, NumberStyles.Currency, Inv, Nothing)
            Case "datetime", "date", "time" : ok = ParseDate(s, d)
            ' The int, bigint and float columns all accept any text that Double can read. So '1.5'
            ' passes into an int column here, and ToKind later truncates it to 1. SQL Server
            ' instead refuses to convert '1.5' to int.
            Case Else : ok = IsNumber(s)
        End Select
        If Not ok Then
            lastConvType = CStr(type)
            lastConvValue = s
        End If
        Return ok
    End Function

    Private Function ToDouble(v As Object) As Double
        If TypeOf v Is String Then
            Dim d As Double
            Double.TryParse(CStr(v).Replace(",", ""), NumberStyles.Float, Inv, d)
            Return d
        End If
        Return Convert.ToDouble(v, Inv)
    End Function

    ''' <summary>Turns a SQLite value into the .NET value of the SQL Server column kind.</summary>
    Private Function ToKind(kind As String, v As Object) As Object
        If v Is Nothing OrElse TypeOf v Is DBNull Then Return DBNull.Value
        Select Case kind
            Case "bit"
                If TypeOf v Is String Then
                    Dim s = CStr(v).Trim()
                    If s.Equals("true", StringComparison.OrdinalIgnoreCase) Then Return True
                    If s.Equals("false", StringComparison.OrdinalIgnoreCase) Then Return False
                End If
                Return ToDouble(v) <> 0
            Case "int", "bigint" : Return CLng(Math.Truncate(ToDouble(v)))
            Case "float" : Return ToDouble(v)
            Case "money" : Return Decimal.Round(CDec(ToDouble(v)), 4)
            Case "datetime", "date", "time"
                Dim d As Date
                If TypeOf v Is String Then
                    ParseDate(CStr(v), d)
                Else
                    d = New Date(1900, 1, 1).AddDays(ToDouble(v))
                End If
                If kind = "time" Then Return d.TimeOfDay
                Return If(kind = "date", d.Date, d)
            Case "varbinary"
                If TypeOf v Is Byte() Then Return v
                Return Encoding.Unicode.GetBytes(Convert.ToString(v, Inv))
            Case Else
                If TypeOf v Is Byte() Then Return Encoding.Unicode.GetString(CType(v, Byte()))
                If TypeOf v Is Double Then Return CDbl(v).ToString("R", Inv)
                Return Convert.ToString(v, Inv)
        End Select
    End Function

    Private Function KindOf(decl As String) As String
        Dim t = decl.ToLowerInvariant()
        Dim i = t.IndexOfAny({"("c, " "c})
        If i >= 0 Then t = t.Substring(0, i)
        Select Case t.Trim()
            Case "bit" : Return "bit"
            Case "int", "integer", "smallint", "tinyint" : Return "int"
            Case "bigint" : Return "bigint"
            Case "float", "real" : Return "float"
            Case "money", "smallmoney", "decimal", "numeric" : Return "money"
            Case "datetime", "smalldatetime", "datetime2" : Return "datetime"
            Case "date" : Return "date"
            Case "time" : Return "time"
            Case "varbinary", "binary", "image" : Return "varbinary"
            Case Else : Return "nvarchar"
        End Select
    End Function

    Private Function ToSqlite(v As Object) As Object
        If v Is Nothing Then Return DBNull.Value
        If TypeOf v Is Date Then Return CDate(v).ToString("yyyy-MM-dd HH:mm:ss.fff", Inv)
        If TypeOf v Is TimeSpan Then Return CType(v, TimeSpan).ToString("hh\:mm\:ss\.fffffff", Inv)
        If TypeOf v Is Boolean Then Return If(CBool(v), 1L, 0L)
        If TypeOf v Is Decimal Then Return CDbl(v)
        If TypeOf v Is Guid Then Return v.ToString()
        Return v
    End Function
#End Region

#Region "Tokens"
    Public Function Tokenize(sql As String) As List(Of Tok)
        Dim l As New List(Of Tok)
        Dim i = 0
        While i < sql.Length
            Dim c = sql(i)
            Dim j = i + 1
            If Char.IsWhiteSpace(c) Then
                While j < sql.Length AndAlso Char.IsWhiteSpace(sql(j)) : j += 1 : End While
                l.Add(New Tok(" "c, sql.Substring(i, j - i)))
            ElseIf c = "-"c AndAlso j < sql.Length AndAlso sql(j) = "-"c Then
                While j < sql.Length AndAlso sql(j) <> vbLf : j += 1 : End While
                l.Add(New Tok(" "c, " "))
            ElseIf c = "/"c AndAlso j < sql.Length AndAlso sql(j) = "*"c Then
                j = sql.IndexOf("*/", j + 1)
                j = If(j < 0, sql.Length, j + 2)
                l.Add(New Tok(" "c, " "))
            ElseIf c = "'"c OrElse ((c = "N"c OrElse c = "n"c) AndAlso j < sql.Length AndAlso sql(j) = "'"c) Then
                If c <> "'"c Then j += 1
                Dim sb As New StringBuilder
                Do
                    If j >= sql.Length Then Throw New TSqlException(105, "Unclosed quotation mark after the character string '" & sb.ToString() & "'.")
                    If sql(j) = "'"c Then
                        If j + 1 < sql.Length AndAlso sql(j + 1) = "'"c Then
                            sb.Append("'"c) : j += 2
                        Else
                            j += 1 : Exit Do
                        End If
                    Else
                        sb.Append(sql(j)) : j += 1
                    End If
                Loop
                l.Add(New Tok("s"c, sb.ToString()))
            ElseIf c = "["c Then
                Do
                    j = sql.IndexOf("]"c, j)
                    If j < 0 Then Throw New TSqlException(105, "Unclosed quotation mark after the character string '" & sql.Substring(i) & "'.")
                    If j + 1 < sql.Length AndAlso sql(j + 1) = "]"c Then j += 2 Else Exit Do
                Loop
                l.Add(New Tok("b"c, sql.Substring(i, j + 1 - i)))
                j += 1
            ElseIf Char.IsLetter(c) OrElse c = "_"c OrElse c = "#"c OrElse c = "@"c Then
                While j < sql.Length AndAlso (Char.IsLetterOrDigit(sql(j)) OrElse "_@#$".Contains(sql(j))) : j += 1 : End While
                l.Add(New Tok(If(c = "@"c, "p"c, "w"c), sql.Substring(i, j - i)))
            ElseIf Char.IsDigit(c) OrElse (c = "."c AndAlso j < sql.Length AndAlso Char.IsDigit(sql(j))) Then
                While j < sql.Length AndAlso (Char.IsDigit(sql(j)) OrElse sql(j) = "."c OrElse
                      ((sql(j) = "e"c OrElse sql(j) = "E"c) AndAlso j + 1 < sql.Length AndAlso (Char.IsDigit(sql(j + 1)) OrElse sql(j + 1) = "-"c OrElse sql(j + 1) = "+"c)) OrElse
                      ((sql(j) = "-"c OrElse sql(j) = "+"c) AndAlso (sql(j - 1) = "e"c OrElse sql(j - 1) = "E"c)))
                    j += 1
                End While
                l.Add(New Tok("n"c, sql.Substring(i, j - i)))
            Else
                If j < sql.Length AndAlso {"<=", ">=", "<>", "!=", "!<", "!>", "||"}.Contains(sql.Substring(i, 2)) Then j += 1
                l.Add(New Tok("o"c, sql.Substring(i, j - i)))
            End If
            i = j
        End While
        Return l
    End Function

    ''' <summary>Splits a batch at ";" and after "USE name".</summary>
    Public Function Split(sql As String) As List(Of List(Of Tok))
        Dim all As New List(Of List(Of Tok))
        Dim cur As New List(Of Tok)
        Dim depth = 0
        Dim toks = Tokenize(sql)
        For i = 0 To toks.Count - 1
            Dim t = toks(i)
            If t.Text = "(" Then depth += 1
            If t.Text = ")" Then depth -= 1
            If t.Text = ";" AndAlso depth = 0 Then
                all.Add(cur) : cur = New List(Of Tok)
                Continue For
            End If
            cur.Add(t)
            Dim words = cur.Where(Function(x) x.Kind <> " "c).ToList()
            If words.Count = 2 AndAlso t.Kind <> " "c AndAlso words(0).Up = "USE" Then
                all.Add(cur) : cur = New List(Of Tok)
            End If
        Next
        all.Add(cur)
        Return all.Where(Function(s) s.Any(Function(x) x.Kind <> " "c)).ToList()
    End Function
#End Region

#Region "Statements"
    Public Function Run(session As Session, toks As List(Of Tok), ps As Dictionary(Of String, Object)) As StmtResult
        Dim words = toks.Where(Function(t) t.Kind <> " "c).ToList()
        Dim res As New StmtResult
        Select Case words(0).Up
            Case "USE"
                Dim name = words(1).Name
                If Not IsDatabase(name) Then Throw New TSqlException(911, "Database '" & name & "' does not exist. Make sure that the name is entered correctly.")
                Dim old = session.Database
                session.Database = DatabaseName(name)
                session.EnvChange(1, session.Database, old)
                session.Info(5701, "Changed database context to '" & session.Database & "'.")
                Return res
            Case "BACKUP", "RESTORE"
                BackupRestore(session, words, ps)
                Return res
            ' Every SET statement, whether it sets an option or a variable, is accepted here and
            ' has no effect. SQL Server applies the option or assigns the variable.
            Case "SET"
                Return res
            Case "ALTER"
                ' ALTER DATABASE on posdbase or master succeeds here without changing anything,
                ' unlike SQL Server, which applies the change. Any other ALTER statement goes on
                ' to SQLite.
                If words.Count > 2 AndAlso words(1).Up = "DATABASE" Then
                    If Not IsDatabase(words(2).Name) Then Throw New TSqlException(5011, "User does not have permission to alter database '" & words(2).Name & "', the database does not exist, or the database is not in a state that allows access checks.", 14)
                    Return res
                End If
            Case "CREATE"
                If words(1).Up = "TABLE" Then
                    Exec(CreateTable(toks), ps, res)
                    Return res
                End If
        End Select
        If session IsNot Nothing AndAlso session.Database <> "posdbase" Then
            Dim t = FirstTable(words)
            If t IsNot Nothing Then Throw New TSqlException(208, "Invalid object name '" & t & "'.")
        End If
        Select Case words(0).Up
            Case "SELECT" : res.CurCmd = &HC1
            Case "INSERT" : res.CurCmd = &HC3
            Case "DELETE" : res.CurCmd = &HC4
            Case "UPDATE" : res.CurCmd = &HC5
        End Select
        Exec(Translate(toks, ps), ps, res)
        Return res
    End Function

    Private Function FirstTable(words As List(Of Tok)) As String
        For i = 0 To words.Count - 2
            If {"FROM", "INTO", "UPDATE", "JOIN"}.Contains(words(i).Up) AndAlso words(i + 1).IsName Then
                Dim k = i + 1
                If words(k).Name.Equals("dbo", StringComparison.OrdinalIgnoreCase) AndAlso k + 2 < words.Count AndAlso words(k + 1).Text = "." Then k += 2
                Return words(k).Name
            End If
        Next
        Return Nothing
    End Function

    Private Function Tables(words As List(Of Tok)) As List(Of String)
        Dim l As New List(Of String)
        For i = 0 To words.Count - 2
            If {"FROM", "INTO", "UPDATE", "JOIN"}.Contains(words(i).Up) AndAlso words(i + 1).IsName Then l.Add(words(i + 1).Name)
        Next
        Return l
    End Function

    ''' <summary>Declared type of a column of the statement's tables (else of any table), or Nothing.</summary>
    Private Function ColumnType(name As String, tables As List(Of String)) As String
        For Each pass In {True, False}
            For Each tb In If(pass, tables, Types.Keys.ToList())
                Dim cols As Dictionary(Of String, String) = Nothing
                Dim decl As String = Nothing
                If Types.TryGetValue(tb, cols) AndAlso cols.TryGetValue(name, decl) Then Return decl
            Next
        Next
        Return Nothing
    End Function

    Private Function IsTextColumn(t As Tok, tables As List(Of String)) As Boolean
        If t.Kind = "s"c Then Return True
        If Not t.IsName Then Return False
        Dim decl = ColumnType(t.Name, tables)
        Return decl IsNot Nothing AndAlso KindOf(decl) = "nvarchar"
    End Function

    ''' <summary>Rewrites what SQLite reads otherwise: TOP, string +, dbo., USER, ISNULL, SCOPE_IDENTITY.</summary>
    Public Function Translate(toks As List(Of Tok), ps As Dictionary(Of String, Object)) As String
        Dim sb As New StringBuilder
        Dim words = toks.Where(Function(t) t.Kind <> " "c).ToList()
        Dim tabs = Tables(words)
        Dim limits As New List(Of KeyValuePair(Of Integer, String))
        Dim depth = 0
        Dim w = 0
        While w < words.Count
            Dim t = words(w)
            Dim prev = If(w > 0, words(w - 1), Nothing)
            Dim nxt = If(w + 1 < words.Count, words(w + 1), Nothing)
            Dim text = t.Text
            If t.Text = "(" Then depth += 1
            If t.Text = ")" Then
                For Each lim In limits.Where(Function(x) x.Key = depth).ToList()
                    sb.Append(" LIMIT " & lim.Value)
                    limits.Remove(lim)
                Next
                depth -= 1
            End If
            If t.IsName AndAlso t.Name.Equals("dbo", StringComparison.OrdinalIgnoreCase) AndAlso nxt IsNot Nothing AndAlso nxt.Text = "." Then
                w += 2
                Continue While
            End If
            Select Case t.Kind
                Case "s"c
                    text = "'" & t.Text.Replace("'", "''") & "'"
                Case "w"c
                    Select Case t.Up
                        Case "TOP"
                            If prev IsNot Nothing AndAlso (prev.Up = "SELECT" OrElse prev.Up = "DISTINCT") Then
                                Dim n As String
                                If nxt.Text = "(" Then
                                    n = words(w + 2).Text
                                    w += 4
                                Else
                                    n = nxt.Text
                                    w += 2
                                End If
                                limits.Add(New KeyValuePair(Of Integer, String)(depth, n))
                                Continue While
                            End If
                        Case "USER", "CURRENT_USER", "SESSION_USER"
                            If (prev Is Nothing OrElse prev.Text <> ".") AndAlso (nxt Is Nothing OrElse (nxt.Text <> "." AndAlso nxt.Text <> "(")) Then text = "'dbo'"
                        Case "ISNULL"
                            If nxt IsNot Nothing AndAlso nxt.Text = "(" Then text = "IFNULL"
                        Case "SCOPE_IDENTITY"
                            ' SCOPE_IDENTITY() and @@IDENTITY both become SQLite's
                            ' last_insert_rowid(). That value belongs to the one connection all
                            ' sessions share, so either can give another session's last insert. In
                            ' SQL Server both are kept per session, and SCOPE_IDENTITY also
                            ' ignores inserts made by triggers.
                            text = "last_insert_rowid"
                        Case "LIMIT"
                            text = "[" & t.Text & "]"
                    End Select
                Case "p"c
                    If t.Up = "@@IDENTITY" Then text = "last_insert_rowid()"
                Case "o"c
                    If t.Text = "+" AndAlso prev IsNot Nothing AndAlso nxt IsNot Nothing Then
                        Dim strParam = Function(x As Tok) x.Kind = "p"c AndAlso ps.ContainsKey(x.Text) AndAlso TypeOf ps(x.Text) Is String
                        If IsTextColumn(prev, tabs) OrElse IsTextColumn(nxt, tabs) OrElse (strParam(prev) AndAlso strParam(nxt)) Then text = "||"
                    End If
            End Select
            sb.Append(text).Append(" "c)
            w += 1
        End While
        For Each lim In limits
            sb.Append(" LIMIT " & lim.Value)
        Next
        Return sb.ToString()
    End Function

    ''' <summary>T-SQL CREATE TABLE to SQLite: identity keys become rowid keys; text columns compare
    ''' without case, date columns as dates; typed columns refuse text SQL Server can't convert.</summary>
    Private Function CreateTable(toks As List(Of Tok)) As String
        Dim words = toks.Where(Function(t) t.Kind <> " "c).ToList()
        Dim open = words.FindIndex(Function(t) t.Text = "(")
        Dim name = words(open - 1).Name
        Dim defs As New List(Of List(Of Tok))
        Dim cur As New List(Of Tok)
        Dim depth = 0
        For i = open + 1 To words.Count - 1
            Dim t = words(i)
            If t.Text = "(" Then depth += 1
            If t.Text = ")" Then
                If depth = 0 Then Exit For
                depth -= 1
            End If
            If t.Text = "," AndAlso depth = 0 Then
                defs.Add(cur) : cur = New List(Of Tok)
            Else
                cur.Add(t)
            End If
        Next
        defs.Add(cur)
        Dim outDefs As New List(Of String)
        For Each d In defs
            Dim col = "[" & d(0).Name & "]"
            Dim k = 2
            Dim type = d(1).Text
            If k < d.Count AndAlso d(k).Text = "(" Then
                Dim close = d.FindIndex(k, Function(x) x.Text = ")")
                ' SQLite takes only numbers in a type's brackets: nvarchar(max) is kept as "nvarchar max".
                type &= If(d(k + 1).Up = "MAX", " max", "(" & String.Concat(d.Skip(k + 1).TakeWhile(Function(x) x.Text <> ")").Select(Function(x) x.Text)) & ")")
                k = close + 1
            End If
            Dim rest = d.Skip(k).ToList()
            If rest.Any(Function(t) t.Up = "IDENTITY") Then
                ' The IDENTITY's seed and increment are dropped here, along with the rest of the
                ' column's definition. Numbering starts at 1 and steps by 1, and the column
                ' becomes the primary key. In SQL Server, IDENTITY(100, 5) starts at 100, and an
                ' identity column is a key only when declared as one.
                outDefs.Add(col & " INTEGER PRIMARY KEY AUTOINCREMENT")
                Continue For
            End If
            Dim sb As New StringBuilder(col & " " & type)
            For Each t In rest
                sb.Append(" "c).Append(If(t.Kind = "s"c, "'" & t.Text.Replace("'", "''") & "'", t.Text))
            Next
            Dim kind = KindOf(type)
            Select Case kind
                Case "nvarchar" : sb.Append(" COLLATE TSQLTEXT")
                Case "datetime", "date", "time" : sb.Append(" COLLATE TSQLDATE")
            End Select
            If kind <> "nvarchar" AndAlso kind <> "varbinary" Then sb.Append(" CHECK (tsql_conv(" & col & ", '" & If(kind = "bigint", "int", kind) & "'))")
            outDefs.Add(sb.ToString())
        Next
        Return "CREATE TABLE [" & name & "] (" & String.Join(", ", outDefs) & ")"
    End Function

    Private Sub Exec(sql As String, ps As Dictionary(Of String, Object), res As StmtResult)
        Try
            Using cmd = Db.CreateCommand()
                cmd.CommandText = sql
                For Each kv In ps
                    If sql.IndexOf(kv.Key, StringComparison.OrdinalIgnoreCase) >= 0 Then cmd.Parameters.AddWithValue(kv.Key, ToSqlite(kv.Value))
                Next
                Using rd = cmd.ExecuteReader()
                    If rd.FieldCount = 0 Then
                        If res.CurCmd <> 0 Then res.Count = Math.Max(rd.RecordsAffected, 0)
                        Return
                    End If
                    Dim schema = rd.GetSchemaTable()
                    Dim decls As New List(Of String)
                    res.Columns = New List(Of ColInfo)
                    For i = 0 To rd.FieldCount - 1
                        Dim r = schema.Rows(i)
                        Dim isExpr = r("IsExpression") IsNot DBNull.Value AndAlso CBool(r("IsExpression"))
                        Dim decl As String = Nothing
                        If Not isExpr AndAlso r("BaseTableName") IsNot DBNull.Value Then
                            Dim cols As Dictionary(Of String, String) = Nothing
                            If Types.TryGetValue(CStr(r("BaseTableName")), cols) Then cols.TryGetValue(CStr(r("BaseColumnName")), decl)
                        End If
                        If isExpr Then
                            ' SUM/MIN/MAX/AVG of one column keep that column's type, as in SQL Server.
                            Dim agg = Regex.Match(rd.GetName(i), "^(?:sum|min|max|avg) \( (?:\[([^\]]+)\]|(\w+)) \)$", RegexOptions.IgnoreCase)
                            If agg.Success Then decl = ColumnType(agg.Groups(1).Value & agg.Groups(2).Value, Tables(Tokenize(sql).Where(Function(t) t.Kind <> " "c).ToList()))
                        End If
                        decls.Add(decl)
                        ' SQL Server leaves an expression without AS unnamed; SQLite names it by its text.
                        Dim named = Not isExpr OrElse Regex.IsMatch(rd.GetName(i), "^[A-Za-z_][A-Za-z0-9_]*$")
                        res.Columns.Add(New ColInfo With {.Name = If(named, rd.GetName(i), "")})
                    Next
                    While rd.Read()
                        Dim row(rd.FieldCount - 1) As Object
                        rd.GetValues(row)
                        res.Rows.Add(row)
                    End While
                    For i = 0 To res.Columns.Count - 1
                        Dim c = res.Columns(i)
                        Dim vals = res.Rows.Select(Function(r) r(i)).Where(Function(v) v IsNot DBNull.Value).ToList()
                        If decls(i) IsNot Nothing Then
                            c.Kind = KindOf(decls(i))
                            c.Max = decls(i).ToLowerInvariant().Contains("max") OrElse {"ntext", "text", "image"}.Contains(decls(i).ToLowerInvariant())
                        ElseIf vals.Any(Function(v) TypeOf v Is Byte()) Then
                            c.Kind = "varbinary"
                        ElseIf vals.Any(Function(v) TypeOf v Is String) Then
                            c.Kind = "nvarchar"
                        ElseIf vals.Any(Function(v) TypeOf v Is Double) Then
                            c.Kind = "float"
                        Else
                            c.Kind = "int"
                        End If
                        ' nchar(n)/char(n) come back padded with spaces to n, as SQL Server stores them.
                        Dim fixedLen = If(decls(i) Is Nothing, Nothing, Regex.Match(decls(i), "^n?char\((\d+)\)", RegexOptions.IgnoreCase))
                        For Each r In res.Rows
                            r(i) = ToKind(c.Kind, r(i))
                            If fixedLen IsNot Nothing AndAlso fixedLen.Success AndAlso r(i) IsNot DBNull.Value Then r(i) = CStr(r(i)).PadRight(CInt(fixedLen.Groups(1).Value))
                        Next
                        If c.Kind = "int" AndAlso res.Rows.Any(Function(r) r(i) IsNot DBNull.Value AndAlso (CLng(r(i)) > Integer.MaxValue OrElse CLng(r(i)) < Integer.MinValue)) Then c.Kind = "bigint"
                        If c.Kind = "int" Then
                            For Each r In res.Rows
                                If r(i) IsNot DBNull.Value Then r(i) = CInt(r(i))
                            Next
                        End If
                        If c.Kind = "nvarchar" AndAlso res.Rows.Any(Function(r) r(i) IsNot DBNull.Value AndAlso CStr(r(i)).Length > 4000) Then c.Max = True
                        If c.Kind = "varbinary" AndAlso res.Rows.Any(Function(r) r(i) IsNot DBNull.Value AndAlso CType(r(i), Byte()).Length > 8000) Then c.Max = True
                    Next
                    res.Count = res.Rows.Count
                End Using
            End Using
        Catch ex As SqliteException
            Throw Mapped(ex, sql, ps.Count > 0)
        Catch ex As InvalidOperationException When ex.Message.StartsWith("Must add values")
            Dim p = ex.Message.Substring(ex.Message.IndexOf("@"c)).Split(","c)(0).Trim()
            Throw New TSqlException(137, "Must declare the scalar variable """ & p & """.", 15)
        End Try
    End Sub

    ''' <summary>SQL Server's error for what SQLite refused.</summary>
    Private Function Mapped(ex As SqliteException, sql As String, viaParams As Boolean) As TSqlException
        Dim m = Regex.Match(ex.Message, "^SQLite Error \d+: '(.*)'\.?$", RegexOptions.Singleline)
        Dim msg = If(m.Success, m.Groups(1).Value, ex.Message)
        Dim g As Match
        g = Regex.Match(msg, "^no such table: (?:main\.)?(.*)$")
        If g.Success Then Return New TSqlException(208, "Invalid object name '" & g.Groups(1).Value & "'.")
        g = Regex.Match(msg, "^(?:no such column: (?:.*\.)?|table \S+ has no column named )(.*)$")
        ' 'dbo' stands where the statement had the USER function, which is no column name.
        If g.Success AndAlso g.Groups(1).Value = "dbo" Then Return New TSqlException(156, "Incorrect syntax near the keyword 'User'.", 15)
        If g.Success Then Return New TSqlException(207, "Invalid column name '" & g.Groups(1).Value & "'.")
        g = Regex.Match(msg, "^ambiguous column name: (?:.*\.)?(.*)$")
        If g.Success Then Return New TSqlException(209, "Ambiguous column name '" & g.Groups(1).Value & "'.")
        g = Regex.Match(msg, "^(\d+) values for (\d+) columns$")
        If g.Success Then
            Dim fewer = CInt(g.Groups(1).Value) < CInt(g.Groups(2).Value)
            If Regex.IsMatch(sql, "\bVALUES\b", RegexOptions.IgnoreCase) Then
                If fewer Then Return New TSqlException(109, "There are more columns in the INSERT statement than values specified in the VALUES clause. The number of values in the VALUES clause must match the number of columns specified in the INSERT statement.", 15)
                Return New TSqlException(110, "There are fewer columns in the INSERT statement than values specified in the VALUES clause. The number of values in the VALUES clause must match the number of columns specified in the INSERT statement.", 15)
            End If
            If fewer Then Return New TSqlException(120, "The select list for the INSERT statement contains fewer items than the insert list. The number of SELECT values must match the number of INSERT columns.", 15)
            Return New TSqlException(121, "The select list for the INSERT statement contains more items than the insert list. The number of SELECT values must match the number of INSERT columns.", 15)
        End If
        If msg.StartsWith("table ") AndAlso msg.Contains(" values were supplied") Then Return New TSqlException(213, "Column name or number of supplied values does not match table definition.")
        g = Regex.Match(msg, "^near ""(.*)"": syntax error$")
        If g.Success Then
            If g.Groups(1).Value = "'dbo'" Then Return New TSqlException(156, "Incorrect syntax near the keyword 'User'.", 15)
            Return New TSqlException(102, "Incorrect syntax near '" & g.Groups(1).Value.Trim("["c, "]"c) & "'.", 15)
        End If
        If msg.StartsWith("incomplete input") Then Return New TSqlException(102, "Incorrect syntax near the end of the statement.", 15)
        g = Regex.Match(msg, "^NOT NULL constraint failed: (.*)\.(.*)$")
        If g.Success Then Return New TSqlException(515, "Cannot insert the value NULL into column '" & g.Groups(2).Value & "', table 'posdbase.dbo." & g.Groups(1).Value & "'; column does not allow nulls. INSERT fails.")
        ' SQL Server's message names the constraint, the table and the duplicate key value; this
        ' one names none of them. Every UNIQUE failure also comes back here as a PRIMARY KEY
        ' violation, whereas SQL Server reports a UNIQUE KEY constraint or a unique index
        ' separately.
        If msg.StartsWith("UNIQUE constraint failed") OrElse msg.StartsWith("PRIMARY KEY") Then Return New TSqlException(2627, "Violation of PRIMARY KEY constraint. Cannot insert duplicate key.", 14)
        If msg.StartsWith("CHECK constraint failed") Then
            Dim src = If(viaParams, "nvarchar", "varchar")
            Select Case lastConvType
                Case "float" : Return New TSqlException(8114, "Error converting data type " & src & " to float.")
                Case "money" : Return New TSqlException(235, "Cannot convert a char value to money. The char value has incorrect syntax.")
                Case "datetime", "date", "time"
                    If Regex.IsMatch(lastConvValue, "^\s*\d+/\d+/\d+") Then Return New TSqlException(242, "The conversion of a " & src & " data type to a " & lastConvType & " data type resulted in an out-of-range value.")
                    Return New TSqlException(241, "Conversion failed when converting date and/or time from character string.")
                Case Else : Return New TSqlException(245, "Conversion failed when converting the " & src & " value '" & lastConvValue & "' to data type " & lastConvType & ".")
            End Select
        End If
        Return New TSqlException(50000, msg)
    End Function

    Private Sub BackupRestore(session As Session, words As List(Of Tok), ps As Dictionary(Of String, Object))
        Dim backup = words(0).Up = "BACKUP"
        Dim verb = If(backup, "BACKUP", "RESTORE")
        Dim abnormal = verb & " DATABASE is terminating abnormally."
        If words.Count < 3 OrElse words(1).Up <> "DATABASE" Then Throw New TSqlException(102, "Incorrect syntax near '" & words(0).Text & "'.", 15)
        Dim dbName = words(2).Name
        If Not IsDatabase(dbName) Then Throw New TSqlException(911, "Database '" & dbName & "' does not exist. Make sure that the name is entered correctly.")
        Dim at = words.FindIndex(Function(t) t.Up = "DISK")
        If at < 0 OrElse at + 2 >= words.Count Then Throw New TSqlException(102, "Incorrect syntax near '" & words(words.Count - 1).Text & "'.", 15)
        Dim src = words(at + 2)
        Dim path As String
        If src.Kind = "p"c Then
            If Not ps.ContainsKey(src.Text) Then Throw New TSqlException(137, "Must declare the scalar variable """ & src.Text & """.", 15)
            path = CStr(ps(src.Text))
        Else
            path = src.Text
        End If
        If backup Then
            Dim dir = If(path.Contains("\"), path.Substring(0, path.LastIndexOf("\"c)), "")
            If dir <> "" AndAlso Not Regex.IsMatch(dir, "^[A-Za-z]:$") AndAlso Not Directory.Exists(dir) Then
                Throw New TSqlException(3201, "Cannot open backup device '" & path & "'. Operating system error 3(The system cannot find the path specified.).").Add(3013, abnormal)
            End If
            ' Without WITH INIT/FORMAT a backup onto an existing file is appended to its media set,
            ' and RESTORE reads the first set.
            If File.Exists(path) Then
                If Not words.Any(Function(t) t.Up = "INIT" OrElse t.Up = "FORMAT") Then Return
                File.Delete(path)
            End If
            Using dest = Connect(path, False)
                Db.BackupDatabase(dest)
            End Using
            session?.Info(3014, "BACKUP DATABASE successfully processed.")
            Return
        End If
        If session IsNot Nothing AndAlso session.Database = DatabaseName(dbName) Then
            Throw New TSqlException(3102, "RESTORE cannot process database '" & dbName & "' because it is in use by this session. It is recommended that the master database be used when performing this operation.").Add(3013, abnormal)
        End If
        If Not File.Exists(path) Then Throw New TSqlException(3201, "Cannot open backup device '" & path & "'. Operating system error 2(The system cannot find the file specified.).").Add(3013, abnormal)
        Try
            Using s = Connect(path, True)
                Using cmd = s.CreateCommand()
                    cmd.CommandText = "SELECT count(*) FROM sqlite_master"
                    cmd.ExecuteScalar()
                End Using
                s.BackupDatabase(Db)
            End Using
        Catch ex As SqliteException
            Throw New TSqlException(3241, "The media family on device '" & path & "' is incorrectly formed. SQL Server cannot process this media family.").Add(3013, abnormal)
        End Try
        LoadTypes()
        session?.Info(3014, "RESTORE DATABASE successfully processed.")
    End Sub
#End Region
End Module
