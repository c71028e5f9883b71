' Stands in for SQL Server: the database engine. Keeps the data in SQLite, runs T-SQL batches, procedures and functions.
Imports System.Data
Imports System.Text.RegularExpressions
Imports System.Runtime.CompilerServices
Imports Microsoft.Data.Sqlite
Imports Microsoft.SqlServer.TransactSql.ScriptDom

Public Class TableInfo
    Public Name As String
    Public Columns As New List(Of String)
    Public Types As New Dictionary(Of String, TType)(StringComparer.OrdinalIgnoreCase)
    Public Identity As String
    Public Keys As New List(Of String)
    Public NotNull As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase)
End Class

Public Class VariableFinder
    Inherits TSqlFragmentVisitor
    Public Names As New List(Of String)
    Public Overrides Sub ExplicitVisit(node As VariableReference)
        Names.Add(node.Name)
    End Sub
End Class

Public Class ModuleParam
    Public Name As String
    Public Type As TType
    Public DefaultValue As ScalarExpression
    Public HasDefault As Boolean
    Public IsOutput As Boolean
End Class

Public Class SqlModule
    Public Name As String
    Public IsFunction As Boolean
    Public Params As New List(Of ModuleParam)
    Public Body As IList(Of TSqlStatement)
    Public ReturnType As TType
    Public ReturnExpression As ScalarExpression
End Class

Public Class Variable
    Public Type As TType
    Public Value As Object = DBNull.Value
End Class

Public Class Scope
    Public Vars As New Dictionary(Of String, Variable)(StringComparer.OrdinalIgnoreCase)
    Public Function Lookup(name As String) As Variable
        Dim v As Variable = Nothing
        If Not name.StartsWith("@") Then name = "@" & name
        Vars.TryGetValue(name, v)
        Return v
    End Function
    Public Sub [Declare](name As String, t As TType, Optional value As Object = Nothing)
        If Not name.StartsWith("@") Then name = "@" & name
        ' Declaring a name that already exists replaces the variable and its value; SQL Server
        ' refuses a second DECLARE of the same name in a batch with error 134.
        Vars(name) = New Variable With {.Type = t, .Value = Coerce(If(value, DBNull.Value), t)}
    End Sub
End Class

Public Class ResultColumn
    Public Name As String
    Public Type As TType
    Public BaseTable As String
    Public BaseColumn As String
    Public IsKey As Boolean
    Public IsIdentity As Boolean
    Public Nullable As Boolean = True
End Class

Public Class ResultSet
    Public Columns As New List(Of ResultColumn)
    Public Rows As New List(Of Object())
End Class

''' <summary>Where the results of a batch go (the TDS session, or nowhere while the database is built).</summary>
Public Interface ISink
    Sub SendResult(rs As ResultSet, inProc As Boolean)
    Sub SendDone(count As Long, curCmd As Integer, withCount As Boolean, inProc As Boolean)
    Sub SendError(e As SqlError, inProc As Boolean)
    Sub SendInfo(msg As String)
    Sub SendReturnStatus(v As Integer)
    Sub SendDoneProc()
End Interface

Public Class NullSink
    Implements ISink
    Public Errors As New List(Of String)
    Public Sub SendResult(rs As ResultSet, inProc As Boolean) Implements ISink.SendResult
    End Sub
    Public Sub SendDone(count As Long, curCmd As Integer, withCount As Boolean, inProc As Boolean) Implements ISink.SendDone
    End Sub
    Public Sub SendError(e As SqlError, inProc As Boolean) Implements ISink.SendError
        Errors.Add(e.Message)
    End Sub
    Public Sub SendInfo(msg As String) Implements ISink.SendInfo
    End Sub
    Public Sub SendReturnStatus(v As Integer) Implements ISink.SendReturnStatus
    End Sub
    Public Sub SendDoneProc() Implements ISink.SendDoneProc
    End Sub
End Class

Public Class Session
    Public Identity As Object = DBNull.Value
    Public RowCount As Long
    Public LastError As Integer
    Public ErrorMessage As Object = DBNull.Value
    Public NoCount As Boolean
    Public FmtOnly As Boolean
    Public BrowseInfo As Boolean
    Public Database As String = "BRADENO"
    Public FetchStatus As Integer = -1
    Public RowLimit As Integer
    Public Cursors As New Dictionary(Of String, Cursor)(StringComparer.OrdinalIgnoreCase)
End Class

Public Class Cursor
    Public Query As SelectStatement
    Public Rows As List(Of Object())
    Public Position As Integer = -1
End Class

Public Class Ctx
    Public Session As Session
    Public Scope As Scope
    Public Sink As ISink
    Public InProc As Boolean
    Public Depth As Integer
    Public ReturnValue As Object
End Class

Public Enum Flow
    Normal
    ReturnNow
    BreakLoop
    ContinueLoop
End Enum

Public Class Engine
    Public Const CurSelect As Integer = &HC1, CurInsert As Integer = &HC3, CurDelete As Integer = &HC4, CurUpdate As Integer = &HC5

    Public Conn As SqliteConnection
    Public ReadOnly Lock As New Object()
    Public Tables As New Dictionary(Of String, TableInfo)(StringComparer.OrdinalIgnoreCase)
    Public Procs As New Dictionary(Of String, SqlModule)(StringComparer.OrdinalIgnoreCase)
    Public Functions As New Dictionary(Of String, SqlModule)(StringComparer.OrdinalIgnoreCase)
    Private ReadOnly colTypes As New Dictionary(Of String, TType)(StringComparer.OrdinalIgnoreCase)
    Private ReadOnly cache As New ConditionalWeakTable(Of TSqlFragment, Translation)
    Public TranCount As Integer
    Public TranOwner As Session
    Public TranId As Long
    Private ReadOnly savepoints As New List(Of String)
    Public Current As Ctx
    Private pendingError As SqlError

    ' --- opening and building ---

    Public Sub Open(dbFile As String, scriptDir As String, rebuild As Boolean)
        SQLitePCL.Batteries_V2.Init()
        Dim build = rebuild OrElse Not File.Exists(dbFile)
        If build Then
            SqliteConnection.ClearAllPools()
            For Each f In {dbFile, dbFile & "-wal", dbFile & "-shm", dbFile & "-journal"}
                If File.Exists(f) Then File.Delete(f)
            Next
        End If
        Conn = New SqliteConnection("Data Source=" & dbFile & ";Pooling=False")
        Conn.Open()
        RegisterFunctions()
        Raw("PRAGMA journal_mode=WAL; PRAGMA synchronous=NORMAL;")
        If build Then
            Raw("CREATE TABLE __tsql_modules(name TEXT PRIMARY KEY COLLATE NOCASE, body TEXT); CREATE TABLE __tsql_viewcols(view TEXT COLLATE NOCASE, col TEXT COLLATE NOCASE, type TEXT);")
            BuildFrom(scriptDir)
        Else
            LoadCatalog()
        End If
    End Sub

    Private Sub BuildFrom(dir As String)
        If Not Directory.Exists(dir) Then
            Console.Error.WriteLine("database scripts folder not found: " & dir)
            Return
        End If
        Dim files = Directory.GetFiles(dir, "*.sql").OrderBy(Function(f) Path.GetFileName(f), StringComparer.Ordinal).ToList()
        Dim session As New Session()
        For Each f In files
            Dim text = File.ReadAllText(f)
            Dim n = 0
            For Each batch In Regex.Split(text, "^\s*GO\s*;?\s*$", RegexOptions.Multiline Or RegexOptions.IgnoreCase)
                n += 1
                If batch.Trim() = "" Then Continue For
                Dim sink As New NullSink()
                ExecBatch(batch, session, sink)
                For Each e In sink.Errors
                    Console.Error.WriteLine(Path.GetFileName(f) & " batch " & n & ": " & e)
                Next
                DropTempTables()
            Next
        Next
        Console.WriteLine("database built from " & files.Count & " script(s) in " & dir)
    End Sub

    Private Sub LoadCatalog()
        Using cmd = Conn.CreateCommand()
            cmd.CommandText = "SELECT name FROM sqlite_master WHERE type='table' AND name NOT LIKE 'sqlite_%' AND name NOT LIKE '__tsql_%'"
            Dim names As New List(Of String)
            Using r = cmd.ExecuteReader()
                While r.Read() : names.Add(r.GetString(0)) : End While
            End Using
            cmd.CommandText = "SELECT view, col, type FROM __tsql_viewcols WHERE view IN (SELECT name FROM sqlite_master WHERE type = 'table')"
            Using r = cmd.ExecuteReader()
                While r.Read()
                    colTypes(r.GetString(1)) = TType.Parse(r.GetString(2))
                End While
            End Using
            For Each n In names : RefreshTable(n) : Next
            cmd.CommandText = "SELECT view, col, type FROM __tsql_viewcols"
            Using r = cmd.ExecuteReader()
                While r.Read()
                    If Not colTypes.ContainsKey(r.GetString(1)) Then colTypes(r.GetString(1)) = TType.Parse(r.GetString(2))
                End While
            End Using
            cmd.CommandText = "SELECT body FROM __tsql_modules"
            Dim bodies As New List(Of String)
            Using r = cmd.ExecuteReader()
                While r.Read() : bodies.Add(r.GetString(0)) : End While
            End Using
            Dim s As New Session()
            For Each b In bodies
                Dim sink As New NullSink()
                Dim script = Parse(b)
                For Each batch In script.Batches
                    For Each st In batch.Statements
                        Dim c As New Ctx With {.Session = s, .Scope = New Scope(), .Sink = sink}
                        DefineModule(st, c, False)
                    Next
                Next
            Next
        End Using
    End Sub

    Public Sub Raw(sql As String)
        Try
            Using cmd = Conn.CreateCommand()
                cmd.CommandText = sql
                cmd.ExecuteNonQuery()
            End Using
        Catch e As SqliteException
            Throw Wrap(e)
        End Try
    End Sub

    Public Function GetTable(name As String) As TableInfo
        Dim t As TableInfo = Nothing
        Tables.TryGetValue(name, t)
        Return t
    End Function

    Public Function ColumnType(name As String) As TType
        Dim t As TType = Nothing
        colTypes.TryGetValue(name, t)
        Return t
    End Function

    Private Sub RefreshTable(name As String)
        Dim ti As New TableInfo With {.Name = name}
        Dim createSql = ""
        Using cmd = Conn.CreateCommand()
            cmd.CommandText = "SELECT sql FROM sqlite_master WHERE name = @n UNION ALL SELECT sql FROM sqlite_temp_master WHERE name = @n"
            cmd.Parameters.AddWithValue("@n", name)
            createSql = Convert.ToString(cmd.ExecuteScalar())
            cmd.CommandText = "PRAGMA table_info(" & Translator.Quote(name) & ")"
            Using r = cmd.ExecuteReader()
                While r.Read()
                    Dim col = r.GetString(1)
                    Dim decl = If(r.IsDBNull(2), "", r.GetString(2))
                    ti.Columns.Add(col)
                    Dim t = If(decl = "INTEGER", TType.Int, TType.Parse(decl))
                    ti.Types(col) = t
                    If r.GetInt32(3) <> 0 Then ti.NotNull.Add(col)
                    If r.GetInt32(5) <> 0 Then ti.Keys.Add(col)
                    If decl = "INTEGER" AndAlso r.GetInt32(5) <> 0 AndAlso createSql.IndexOf("AUTOINCREMENT", StringComparison.OrdinalIgnoreCase) >= 0 Then ti.Identity = col
                    If t IsNot Nothing AndAlso Not colTypes.ContainsKey(col) Then colTypes(col) = t
                End While
            End Using
        End Using
        Tables(name) = ti
    End Sub

    ' --- parsing ---

    Public Shared Function Parse(text As String) As TSqlScript
        Dim p As New TSql160Parser(True)
        Dim errs As IList(Of ParseError) = Nothing
        Dim f = p.Parse(New StringReader(text), errs)
        If errs IsNot Nothing AndAlso errs.Count > 0 Then
            Dim e = errs(0)
            ' Every parse error becomes number 102, taken from the first error alone; SQL Server
            ' gives other numbers for other syntax faults, such as 156 for a misplaced keyword.
            Throw New SqlError(102, e.Message & " (line " & e.Line & ")", 15)
        End If
        Return DirectCast(f, TSqlScript)
    End Function

    ' --- running a batch ---

    Public Sub ExecBatch(text As String, session As Session, sink As ISink, Optional scope As Scope = Nothing)
        Dim c As New Ctx With {.Session = session, .Scope = If(scope, New Scope()), .Sink = sink}
        Try
            Dim script = Parse(text)
            For Each batch In script.Batches
                If ExecList(batch.Statements, c) = Flow.ReturnNow Then Exit For
            Next
        Catch e As SqlError
            session.LastError = e.Number
            sink.SendError(e, False)
        Catch e As Exception When Not TypeOf e Is IOException
            ' whatever the stand-in itself trips over reaches the client as an error, not as a dropped connection
            session.LastError = 50000
            sink.SendError(New SqlError(50000, e.Message), False)
        End Try
    End Sub

    Public Function ExecList(list As IList(Of TSqlStatement), c As Ctx) As Flow
        For Each st In list
            Dim f = Exec(st, c)
            If f <> Flow.Normal Then Return f
        Next
        Return Flow.Normal
    End Function

    Private Function Tr(f As TSqlFragment, c As Ctx) As Translation
        Dim t As Translation = Nothing
        If cache.TryGetValue(f, t) Then Return t
        t = Translator.Translate(Me, c.Scope, f)
        cache.AddOrUpdate(f, t)
        Return t
    End Function

    Private Shared ReadOnly LogSql As Boolean = Environment.GetEnvironmentVariable("SQLSTANDIN_LOG") = "2"

    Private Function Command(t As Translation, c As Ctx) As SqliteCommand
        If LogSql Then Console.WriteLine("  sqlite: " & t.Sql)
        Dim cmd = Conn.CreateCommand()
        cmd.CommandText = t.Sql
        For Each v In t.Vars
            Dim value As Object
            Select Case v.ToLowerInvariant()
                Case "__identity" : value = c.Session.Identity
                Case "__rowcount" : value = c.Session.RowCount
                Case "__error" : value = c.Session.LastError
                Case "__trancount" : value = TranCount
                Case "__errmsg" : value = c.Session.ErrorMessage
                Case "__fetch" : value = c.Session.FetchStatus
                Case Else
                    Dim var = c.Scope.Lookup(v)
                    If var Is Nothing Then
                        cmd.Dispose()
                        Throw New SqlError(137, "Must declare the scalar variable ""@" & v & """.", 15)
                    End If
                    value = var.Value
            End Select
            cmd.Parameters.AddWithValue("@v_" & v.ToLowerInvariant(), ToSqlite(value))
        Next
        Return cmd
    End Function

    Private Function Wrap(e As SqliteException) As SqlError
        If pendingError IsNot Nothing Then
            Dim p = pendingError
            pendingError = Nothing
            Return p
        End If
        Dim m = e.Message
        Dim i = m.IndexOf("'")
        If m.StartsWith("SQLite Error") AndAlso i > 0 AndAlso m.EndsWith("'.") Then m = m.Substring(i + 1, m.Length - i - 3)
        Dim number = 50000
        ' Every constraint failure that is not UNIQUE gets number 515, the NULL-insert error, and
        ' keeps SQLite's message, where SQL Server reports a foreign key or CHECK conflict as 547.
        If e.SqliteErrorCode = 19 Then number = If(m.Contains("UNIQUE"), 2627, 515)
        If m.StartsWith("no such table") Then number = 208 : m = "Invalid object name '" & m.Substring(m.IndexOf(":") + 1).Trim() & "'."
        If m.StartsWith("no such column") Then number = 207 : m = "Invalid column name '" & m.Substring(m.IndexOf(":") + 1).Trim() & "'."
        Return New SqlError(number, m)
    End Function

    Public Function Query(t As Translation, c As Ctx) As ResultSet
        Dim rs As New ResultSet()
        Try
            Using cmd = Command(t, c)
                Using r = cmd.ExecuteReader()
                    Dim decls(r.FieldCount - 1) As String
                    Dim first = True
                    While r.Read()
                        If first Then
                            For i = 0 To r.FieldCount - 1
                                decls(i) = SafeDecl(r, i)
                            Next
                            first = False
                        End If
                        Dim row(r.FieldCount - 1) As Object
                        r.GetValues(row)
                        rs.Rows.Add(row)
                    End While
                    If first Then
                        For i = 0 To r.FieldCount - 1
                            decls(i) = SafeDecl(r, i)
                        Next
                    End If
                    Dim schema As DataTable = Nothing
                    If c.Session.BrowseInfo Then
                        Try
                            schema = r.GetSchemaTable()
                        Catch
                        End Try
                    End If
                    For i = 0 To r.FieldCount - 1
                        Dim col As New ResultColumn With {.Name = r.GetName(i)}
                        col.Type = ResolveType(Me, decls(i), i, col.Name, t, rs.Rows)
                        Dim plain = Not t.HintsByPosition OrElse i >= t.PlainColumns.Count OrElse t.PlainColumns(i)
                        If schema IsNot Nothing AndAlso i < schema.Rows.Count AndAlso plain Then
                            Dim sr = schema.Rows(i)
                            col.BaseTable = Convert.ToString(sr("BaseTableName"))
                            col.BaseColumn = Convert.ToString(sr("BaseColumnName"))
                            Dim ti = If(col.BaseTable <> "", GetTable(col.BaseTable), Nothing)
                            If ti IsNot Nothing Then
                                col.IsKey = ti.Keys.Contains(col.BaseColumn, StringComparer.OrdinalIgnoreCase)
                                col.IsIdentity = col.BaseColumn.Equals(ti.Identity, StringComparison.OrdinalIgnoreCase)
                                col.Nullable = Not ti.NotNull.Contains(col.BaseColumn) AndAlso Not col.IsKey
                            End If
                        End If
                        rs.Columns.Add(col)
                    Next
                End Using
            End Using
        Catch e As SqliteException
            Throw Wrap(e)
        End Try
        For Each row In rs.Rows
            For i = 0 To row.Length - 1
                row(i) = Coerce(row(i), rs.Columns(i).Type)
            Next
        Next
        For Each col In rs.Columns
            Dim idx = rs.Columns.IndexOf(col)
            If col.Type.Name = "int" AndAlso rs.Rows.Any(Function(rw) Not IsNull(rw(idx)) AndAlso (CLng(rw(idx)) > Integer.MaxValue OrElse CLng(rw(idx)) < Integer.MinValue)) Then col.Type = TType.BigInt
            If col.Type.IsString AndAlso col.Type.Length > 0 AndAlso rs.Rows.Any(Function(rw) Not IsNull(rw(idx)) AndAlso CStr(rw(idx)).Length > Math.Min(col.Type.Length, 4000)) Then col.Type = New TType(col.Type.Name, -1)
        Next
        Return rs
    End Function

    Private Shared Function SafeDecl(r As SqliteDataReader, i As Integer) As String
        Try
            Return r.GetDataTypeName(i)
        Catch
            Return ""
        End Try
    End Function

    Private Shared Function ResolveType(eng As Engine, decl As String, i As Integer, name As String, t As Translation, rows As List(Of Object())) As TType
        Dim generic = decl Is Nothing OrElse decl = "" OrElse decl = "INTEGER" OrElse decl = "REAL" OrElse decl = "TEXT" OrElse decl = "BLOB"
        Dim hint As TType = Nothing
        If t.HintsByPosition AndAlso i < t.Hints.Count Then hint = t.Hints(i).Value
        If Not generic Then
            ' SQLite hands back the declared type without its length, precision and scale: take those from the catalog
            Dim p = TType.Parse(decl)
            If p IsNot Nothing Then
                If hint IsNot Nothing AndAlso hint.Name = p.Name Then Return hint
                Dim known = eng.ColumnType(name)
                If known IsNot Nothing AndAlso known.Name = p.Name Then Return known
                If p.IsDecimal AndAlso p.Name <> "money" AndAlso p.Name <> "smallmoney" Then p.Precision = 38 : p.Scale = 6
                If p.IsString AndAlso p.Length = 1 Then p.Length = 4000
                If p.IsBinary AndAlso p.Length = 1 Then p.Length = -1
                Return p
            End If
        End If
        hint = Nothing
        If t.HintsByPosition AndAlso i < t.Hints.Count Then
            hint = t.Hints(i).Value
        ElseIf name <> "" Then
            Dim m = t.Hints.Where(Function(h) h.Key.Equals(name, StringComparison.OrdinalIgnoreCase)).ToList()
            If m.Count = 1 Then hint = m(0).Value
        End If
        If hint IsNot Nothing Then Return hint
        If decl = "INTEGER" Then
            ' an identity column: SQLite keeps it as INTEGER, the catalog knows whether it is int or bigint
            Dim known = eng.ColumnType(name)
            Return If(known IsNot Nothing AndAlso known.IsInteger, known, TType.Int)
        End If
        For Each rw In rows
            If Not IsNull(rw(i)) Then Return TypeOfValue(rw(i))
        Next
        Return New TType("nvarchar", 4000)
    End Function

    Public Function NonQuery(t As Translation, c As Ctx) As Integer
        Try
            Using cmd = Command(t, c)
                Return cmd.ExecuteNonQuery()
            End Using
        Catch e As SqliteException
            Throw Wrap(e)
        End Try
    End Function

    Public Function Evaluate(e As ScalarExpression, c As Ctx) As Object
        If e Is Nothing Then Return DBNull.Value
        If TypeOf e Is NullLiteral Then Return DBNull.Value
        If TypeOf e Is VariableReference Then
            Dim v = c.Scope.Lookup(DirectCast(e, VariableReference).Name)
            If v Is Nothing Then Throw New SqlError(137, "Must declare the scalar variable """ & DirectCast(e, VariableReference).Name & """.", 15)
            Return v.Value
        End If
        Dim t = Tr(e, c)
        Dim q As New Translation With {.Sql = "SELECT " & t.Sql, .Vars = t.Vars}
        Try
            Using cmd = Command(q, c)
                Dim v = cmd.ExecuteScalar()
                Return Coerce(v, New Translator(Me, c.Scope, e).InferType(e))
            End Using
        Catch ex As SqliteException
            Throw Wrap(ex)
        End Try
    End Function

    Public Function Test(p As BooleanExpression, c As Ctx) As Boolean
        Dim t = Tr(p, c)
        Dim q As New Translation With {.Sql = "SELECT CASE WHEN " & t.Sql & " THEN 1 ELSE 0 END", .Vars = t.Vars}
        Try
            Using cmd = Command(q, c)
                Return Convert.ToInt64(cmd.ExecuteScalar()) = 1
            End Using
        Catch ex As SqliteException
            Throw Wrap(ex)
        End Try
    End Function

    ' --- statements ---

    Public Function Exec(st As TSqlStatement, c As Ctx) As Flow
        Try
            Return ExecInner(st, c)
        Catch e As SqlError When e.Severity < 11
            c.Sink.SendInfo(e.Message)
            Return Flow.Normal
        End Try
    End Function

    Private Sub Done(c As Ctx, count As Long, cmd As Integer)
        c.Session.RowCount = count
        c.Session.LastError = 0
        c.Sink.SendDone(count, cmd, Not c.Session.NoCount, c.InProc)
    End Sub

    Private Function ExecInner(st As TSqlStatement, c As Ctx) As Flow
        Select Case True
            Case TypeOf st Is SelectStatement
                ExecSelect(DirectCast(st, SelectStatement), c)
            Case c.Session.FmtOnly AndAlso (TypeOf st Is InsertStatement OrElse TypeOf st Is UpdateStatement OrElse TypeOf st Is DeleteStatement)
                ' SET FMTONLY ON: only result shapes are wanted, nothing is changed
            Case TypeOf st Is InsertStatement AndAlso TypeOf DirectCast(st, InsertStatement).InsertSpecification.InsertSource Is ExecuteInsertSource
                InsertExec(DirectCast(st, InsertStatement), c)
            Case TypeOf st Is InsertStatement
                Dim ins = DirectCast(st, InsertStatement)
                Dim n = NonQuery(Tr(st, c), c)
                If TypeOf ins.InsertSpecification.Target Is NamedTableReference Then
                    Dim ti = GetTable(DirectCast(ins.InsertSpecification.Target, NamedTableReference).SchemaObject.BaseIdentifier.Value)
                    If ti IsNot Nothing AndAlso ti.Identity IsNot Nothing AndAlso n > 0 Then
                        Using cmd = Conn.CreateCommand()
                            cmd.CommandText = "SELECT last_insert_rowid()"
                            c.Session.Identity = CDec(CLng(cmd.ExecuteScalar()))
                        End Using
                    End If
                End If
                Done(c, n, CurInsert)
            Case TypeOf st Is UpdateStatement
                Done(c, NonQuery(Tr(st, c), c), CurUpdate)
            Case TypeOf st Is DeleteStatement
                Done(c, NonQuery(Tr(st, c), c), CurDelete)
            Case TypeOf st Is TruncateTableStatement
                ' TRUNCATE TABLE runs as a DELETE, so the identity counter carries on from its
                ' last value; SQL Server's TRUNCATE starts the identity again from its seed.
                Raw("DELETE FROM " & Translator.TableName(DirectCast(st, TruncateTableStatement).TableName))
            Case TypeOf st Is DeclareVariableStatement
                For Each d In DirectCast(st, DeclareVariableStatement).Declarations
                    Dim t = TType.FromRef(d.DataType)
                    c.Scope.Declare(d.VariableName.Value, t)
                    If d.Value IsNot Nothing Then c.Scope.Lookup(d.VariableName.Value).Value = Coerce(Evaluate(d.Value, c), t)
                Next
            Case TypeOf st Is SetVariableStatement
                Dim s = DirectCast(st, SetVariableStatement)
                Dim v = c.Scope.Lookup(s.Variable.Name)
                If v Is Nothing Then Throw New SqlError(137, "Must declare the scalar variable """ & s.Variable.Name & """.", 15)
                Dim value = Evaluate(s.Expression, c)
                Select Case s.AssignmentKind
                    Case AssignmentKind.AddEquals
                        If v.Type.IsString Then value = If(IsNull(v.Value) OrElse IsNull(value), DBNull.Value, CStr(v.Value) & Convert.ToString(value, Inv)) Else value = If(IsNull(v.Value) OrElse IsNull(value), DBNull.Value, ToDouble(v.Value) + ToDouble(value))
                    Case AssignmentKind.SubtractEquals
                        value = If(IsNull(v.Value) OrElse IsNull(value), DBNull.Value, ToDouble(v.Value) - ToDouble(value))
                End Select
                v.Value = Coerce(value, v.Type)
            Case TypeOf st Is IfStatement
                Dim s = DirectCast(st, IfStatement)
                If Test(s.Predicate, c) Then
                    Return Exec(s.ThenStatement, c)
                ElseIf s.ElseStatement IsNot Nothing Then
                    Return Exec(s.ElseStatement, c)
                End If
            Case TypeOf st Is WhileStatement
                Dim s = DirectCast(st, WhileStatement)
                While Test(s.Predicate, c)
                    Dim f = Exec(s.Statement, c)
                    If f = Flow.BreakLoop Then Exit While
                    If f = Flow.ReturnNow Then Return f
                End While
            Case TypeOf st Is BreakStatement
                Return Flow.BreakLoop
            Case TypeOf st Is ContinueStatement
                Return Flow.ContinueLoop
            Case TypeOf st Is BeginEndBlockStatement
                Return ExecList(DirectCast(st, BeginEndBlockStatement).StatementList.Statements, c)
            Case TypeOf st Is ReturnStatement
                Dim e = DirectCast(st, ReturnStatement).Expression
                c.ReturnValue = If(e Is Nothing, Nothing, Evaluate(e, c))
                Return Flow.ReturnNow
            Case TypeOf st Is ExecuteStatement
                ExecExecute(DirectCast(st, ExecuteStatement), c)
            Case TypeOf st Is RaiseErrorStatement
                Dim r = DirectCast(st, RaiseErrorStatement)
                Dim msg = Convert.ToString(Evaluate(r.FirstParameter, c), Inv)
                Dim sev = CInt(ToDouble(Evaluate(r.SecondParameter, c)))
                Dim state = CInt(ToDouble(Evaluate(r.ThirdParameter, c)))
                Dim argsList = r.OptionalParameters.Select(Function(p) Evaluate(p, c)).ToList()
                msg = FormatMessage(msg, argsList)
                Dim err As New SqlError(50000, msg, CByte(Math.Max(0, Math.Min(sev, 25))), CByte(Math.Max(0, Math.Min(state, 255))))
                If catching > 0 AndAlso sev >= 11 Then Throw err
                c.Session.LastError = 50000
                If sev >= 11 Then c.Sink.SendError(err, c.InProc) Else c.Sink.SendInfo(msg)
            Case TypeOf st Is ThrowStatement
                Dim t = DirectCast(st, ThrowStatement)
                ' THROW with no arguments raises 50000 with the caught message, where SQL Server
                ' re-raises the caught error with its own number, severity and state.
                If t.Message Is Nothing Then Throw New SqlError(50000, Convert.ToString(c.Session.ErrorMessage))
                Throw New SqlError(CInt(ToDouble(Evaluate(t.ErrorNumber, c))), Convert.ToString(Evaluate(t.Message, c), Inv))
            Case TypeOf st Is TryCatchStatement
                Dim t = DirectCast(st, TryCatchStatement)
                catching += 1
                Try
                    Return ExecList(t.TryStatements.Statements, c)
                Catch e As SqlError
                    c.Session.ErrorMessage = e.Message
                Finally
                    catching -= 1
                End Try
                Return ExecList(t.CatchStatements.Statements, c)
            Case TypeOf st Is PrintStatement
                c.Sink.SendInfo(Convert.ToString(Evaluate(DirectCast(st, PrintStatement).Expression, c), Inv))
            Case TypeOf st Is BeginTransactionStatement
                BeginTran(c.Session)
            Case TypeOf st Is CommitTransactionStatement
                CommitTran(c.Session)
            Case TypeOf st Is RollbackTransactionStatement
                Dim r = DirectCast(st, RollbackTransactionStatement)
                RollbackTran(c.Session, If(r.Name Is Nothing, Nothing, r.Name.Value))
            Case TypeOf st Is SaveTransactionStatement
                SaveTran(DirectCast(st, SaveTransactionStatement).Name.Value)
            Case TypeOf st Is PredicateSetStatement
                Dim s = DirectCast(st, PredicateSetStatement)
                If (s.Options And SetOptions.NoCount) <> 0 Then c.Session.NoCount = s.IsOn
                If (s.Options And SetOptions.FmtOnly) <> 0 Then c.Session.FmtOnly = s.IsOn
                If (s.Options And SetOptions.NoBrowsetable) <> 0 Then c.Session.BrowseInfo = s.IsOn
            Case TypeOf st Is SetRowCountStatement
                c.Session.RowLimit = CInt(ToDouble(Evaluate(DirectCast(st, SetRowCountStatement).NumberRows, c)))
            ' These are accepted and change nothing, where SQL Server applies each: a CREATE
            ' UNIQUE INDEX enforces no uniqueness, USE does not switch the database, and SET
            ' IDENTITY_INSERT, isolation levels and permissions have no effect.
            Case TypeOf st Is SetTransactionIsolationLevelStatement, TypeOf st Is SetIdentityInsertStatement, 
                 TypeOf st Is SetCommandStatement, TypeOf st Is UseStatement, TypeOf st Is CreateIndexStatement,
                 TypeOf st Is GrantStatement, TypeOf st Is DenyStatement, TypeOf st Is RevokeStatement, TypeOf st Is CreateStatisticsStatement,
                 TypeOf st Is SetOnOffStatement
                ' accepted and not needed here
            Case TypeOf st Is DeclareCursorStatement
                Dim d = DirectCast(st, DeclareCursorStatement)
                c.Session.Cursors(d.Name.Value) = New Cursor With {.Query = d.CursorDefinition.Select}
            Case TypeOf st Is OpenCursorStatement
                Dim cur = FindCursor(DirectCast(st, OpenCursorStatement).Cursor, c)
                ' Rows are read once at OPEN, so later changes to the tables are never seen by
                ' FETCH; a SQL Server cursor declared without STATIC or INSENSITIVE is dynamic by
                ' default and sees them.
                cur.Rows = Query(Tr(cur.Query, c), c).Rows
                cur.Position = -1
            Case TypeOf st Is FetchCursorStatement
                Dim f = DirectCast(st, FetchCursorStatement)
                Dim cur = FindCursor(f.Cursor, c)
                If cur.Rows Is Nothing Then Throw New SqlError(16917, "Cursor is not open.")
                Dim orient = If(f.FetchType Is Nothing, FetchOrientation.Next, f.FetchType.Orientation)
                Select Case orient
                    Case FetchOrientation.First : cur.Position = 0
                    Case FetchOrientation.Last : cur.Position = cur.Rows.Count - 1
                    Case FetchOrientation.Prior : cur.Position -= 1
                    ' ABSOLUTE and RELATIVE fall in here and move one row forward, where SQL
                    ' Server goes to the row they name.
                    Case Else : cur.Position += 1
                End Select
                If cur.Position >= 0 AndAlso cur.Position < cur.Rows.Count Then
                    c.Session.FetchStatus = 0
                    Dim row = cur.Rows(cur.Position)
                    For i = 0 To f.IntoVariables.Count - 1
                        Dim v = c.Scope.Lookup(f.IntoVariables(i).Name)
                        If v Is Nothing Then Throw New SqlError(137, "Must declare the scalar variable """ & f.IntoVariables(i).Name & """.", 15)
                        v.Value = Coerce(row(i), v.Type)
                    Next
                Else
                    c.Session.FetchStatus = -1
                    cur.Position = Math.Max(-1, Math.Min(cur.Position, cur.Rows.Count))
                End If
            Case TypeOf st Is CloseCursorStatement
                FindCursor(DirectCast(st, CloseCursorStatement).Cursor, c).Rows = Nothing
            Case TypeOf st Is DeallocateCursorStatement
                ' Deallocating a cursor that does not exist does nothing, where SQL Server raises
                ' error 16916.
                c.Session.Cursors.Remove(DirectCast(st, DeallocateCursorStatement).Cursor.Name.Value)
            Case TypeOf st Is CreateTableStatement
                CreateTable(DirectCast(st, CreateTableStatement), c)
            Case TypeOf st Is DeclareTableVariableStatement
                ' a table variable lives as a temporary table named after it
                Dim b = DirectCast(st, DeclareTableVariableStatement).Body
                Dim name = "@" & b.VariableName.Value.TrimStart("@"c)
                Raw("DROP TABLE IF EXISTS temp." & Translator.Quote(name))
                ' As a temporary table in the same SQLite connection, its rows are undone by a
                ' ROLLBACK, while a SQL Server table variable keeps them.
                CreateTable(name, b.Definition, c)
            Case TypeOf st Is AlterTableAddTableElementStatement
                Dim a = DirectCast(st, AlterTableAddTableElementStatement)
                Dim tname = a.SchemaObjectName.BaseIdentifier.Value
                For Each cd In a.Definition.ColumnDefinitions
                    Raw("ALTER TABLE " & Translator.Quote(tname) & " ADD COLUMN " & ColumnSql(cd, c, Nothing))
                Next
                RefreshTable(tname)
            ' ALTER TABLE forms other than ADD, such as DROP COLUMN or ALTER COLUMN, also land
            ' here and change nothing, where SQL Server carries them out.
            Case TypeOf st Is AlterTableStatement
                ' constraints are not enforced by the stand-in
            Case TypeOf st Is ViewStatementBody
                Dim v = DirectCast(st, ViewStatementBody)
                Dim name = v.SchemaObjectName.BaseIdentifier.Value
                If Not TypeOf st Is CreateViewStatement Then Raw("DROP VIEW IF EXISTS " & Translator.Quote(name))
                Dim t = Translator.Translate(Me, c.Scope, v.SelectStatement)
                Dim cols = If(v.Columns.Count > 0, "(" & String.Join(", ", v.Columns.Select(Function(x) Translator.Quote(x.Value))) & ")", "")
                Raw("CREATE VIEW " & Translator.Quote(name) & cols & " AS " & t.Sql)
                Using cmd = Conn.CreateCommand()
                    cmd.CommandText = "DELETE FROM __tsql_viewcols WHERE view = @v"
                    cmd.Parameters.AddWithValue("@v", name)
                    cmd.ExecuteNonQuery()
                    For i = 0 To t.Hints.Count - 1
                        Dim cn = If(v.Columns.Count > i, v.Columns(i).Value, t.Hints(i).Key)
                        If cn = "" OrElse t.Hints(i).Value Is Nothing Then Continue For
                        If Not colTypes.ContainsKey(cn) Then colTypes(cn) = t.Hints(i).Value
                        cmd.CommandText = "INSERT INTO __tsql_viewcols VALUES (@v, @c, @t)"
                        cmd.Parameters.Clear()
                        cmd.Parameters.AddWithValue("@v", name)
                        cmd.Parameters.AddWithValue("@c", cn)
                        cmd.Parameters.AddWithValue("@t", t.Hints(i).Value.Sql())
                        cmd.ExecuteNonQuery()
                    Next
                End Using
            Case TypeOf st Is ProcedureStatementBody, TypeOf st Is FunctionStatementBody
                DefineModule(st, c, True)
            Case TypeOf st Is DropObjectsStatement
                Dim d = DirectCast(st, DropObjectsStatement)
                For Each o In d.Objects
                    Dim name = o.BaseIdentifier.Value
                    Select Case True
                        Case TypeOf st Is DropTableStatement
                            ' IF EXISTS is always used, so dropping a table, view, procedure or
                            ' function that is not there succeeds silently, where SQL Server
                            ' raises an error unless the statement says IF EXISTS.
                            Raw("DROP TABLE IF EXISTS " & Translator.Quote(name))
                            Tables.Remove(name)
                        Case TypeOf st Is DropViewStatement
                            Raw("DROP VIEW IF EXISTS " & Translator.Quote(name))
                        Case TypeOf st Is DropProcedureStatement, TypeOf st Is DropFunctionStatement
                            Procs.Remove(name)
                            Functions.Remove(name)
                            Using cmd = Conn.CreateCommand()
                                cmd.CommandText = "DELETE FROM __tsql_modules WHERE name = @n"
                                cmd.Parameters.AddWithValue("@n", name)
                                cmd.ExecuteNonQuery()
                            End Using
                    End Select
                Next
            Case Else
                Throw New SqlError(40000, "The SQL Server stand-in does not run " & st.GetType().Name & ".")
        End Select
        Return Flow.Normal
    End Function

    Private catching As Integer

    ''' <summary>Collects the result sets of an INSERT ... EXEC.</summary>
    Private Class CaptureSink
        Inherits NullSink
        Implements ISink
        Public Results As New List(Of ResultSet)
        Public Shadows Sub SendResult(rs As ResultSet, inProc As Boolean) Implements ISink.SendResult
            Results.Add(rs)
        End Sub
    End Class

    Private Sub InsertExec(ins As InsertStatement, c As Ctx)
        Dim spec = ins.InsertSpecification
        Dim src = DirectCast(spec.InsertSource, ExecuteInsertSource)
        Dim capture As New CaptureSink()
        Dim inner As New Ctx With {.Session = c.Session, .Scope = c.Scope, .Sink = capture, .InProc = True, .Depth = c.Depth}
        ExecExecute(New ExecuteStatement With {.ExecuteSpecification = src.Execute}, inner)
        Dim target As String
        If TypeOf spec.Target Is VariableTableReference Then
            target = Translator.Quote("@" & DirectCast(spec.Target, VariableTableReference).Variable.Name.TrimStart("@"c))
        Else
            target = Translator.TableName(DirectCast(spec.Target, NamedTableReference).SchemaObject)
        End If
        Dim cols = spec.Columns.Select(Function(x) Translator.Quote(x.MultiPartIdentifier.Identifiers.Last().Value)).ToList()
        If cols.Count = 0 Then
            Dim ti = GetTable(target.Trim(""""c))
            If ti IsNot Nothing Then cols = ti.Columns.Where(Function(x) Not x.Equals(ti.Identity, StringComparison.OrdinalIgnoreCase)).Select(Function(x) Translator.Quote(x)).ToList()
        End If
        Dim n = 0
        For Each rs In capture.Results
            For Each row In rs.Rows
                Using cmd = Conn.CreateCommand()
                    Dim names = Enumerable.Range(0, row.Length).Select(Function(i) "@p" & i).ToList()
                    cmd.CommandText = "INSERT INTO " & target & If(cols.Count > 0, " (" & String.Join(", ", cols.Take(row.Length)) & ")", "") & " VALUES (" & String.Join(", ", names) & ")"
                    For i = 0 To row.Length - 1
                        cmd.Parameters.AddWithValue(names(i), ToSqlite(row(i)))
                    Next
                    Try
                        n += cmd.ExecuteNonQuery()
                    Catch e As SqliteException
                        Throw Wrap(e)
                    End Try
                End Using
            Next
        Next
        Done(c, n, CurInsert)
    End Sub

    Private Shared Function FindCursor(id As CursorId, c As Ctx) As Cursor
        Dim cur As Cursor = Nothing
        If Not c.Session.Cursors.TryGetValue(id.Name.Value, cur) Then Throw New SqlError(16916, "A cursor with the name '" & id.Name.Value & "' does not exist.")
        Return cur
    End Function

    ''' <summary>
    ''' Flags, width and precision are matched but dropped, so %5d or %.3s give the whole argument
    ''' as plain text and %x gives decimal digits, where SQL Server's RAISERROR pads, cuts and
    ''' writes hexadecimal as printf does.
    ''' </summary>
    Private Shared Function FormatMessage(msg As String, args As List(Of Object)) As String
        Dim i = 0
        Return Regex.Replace(msg, "%[-+ 0#]*\d*(?:\.\d+)?[hl]?([disuxXo])", Function(m)
                                                                            If i >= args.Count Then Return m.Value
                                                                            Dim a = args(i)
                                                                            i += 1
                                                                            Return Convert.ToString(a, Inv)
                                                                        End Function)
    End Function

    Private Sub ExecSelect(s As SelectStatement, c As Ctx)
        Dim spec = Translator.FirstSpec(s.QueryExpression)
        Dim t = Tr(s, c)
        If spec IsNot Nothing AndAlso spec.SelectElements.Any(Function(e) TypeOf e Is SelectSetVariable) Then
            Dim assigned = spec.SelectElements.OfType(Of SelectSetVariable)().Select(Function(e) e.Variable.Name).ToList()
            Dim finder As New VariableFinder()
            For Each e In spec.SelectElements.OfType(Of SelectSetVariable)()
                e.Expression.Accept(finder)
            Next
            If finder.Names.Any(Function(n) assigned.Contains(n, StringComparer.OrdinalIgnoreCase)) Then
                ' SELECT @s = @s + x FROM ...: each row sees the value the row before it left
                Dim k = 0
                Dim count = 0
                Do
                    c.Scope.Declare("@__row", TType.Int, k)
                    Dim one As New Translation With {.Sql = "SELECT * FROM (" & t.Sql & ") LIMIT 1 OFFSET @v___row", .Vars = New HashSet(Of String)(t.Vars.Concat({"__row"}), StringComparer.OrdinalIgnoreCase)}
                    Dim rs1 = Query(one, c)
                    If rs1.Rows.Count = 0 Then Exit Do
                    For i = 0 To spec.SelectElements.Count - 1
                        Dim sv = TryCast(spec.SelectElements(i), SelectSetVariable)
                        If sv Is Nothing Then Continue For
                        Dim v = c.Scope.Lookup(sv.Variable.Name)
                        If v Is Nothing Then Throw New SqlError(137, "Must declare the scalar variable """ & sv.Variable.Name & """.", 15)
                        v.Value = Coerce(rs1.Rows(0)(i), v.Type)
                    Next
                    k += 1
                    count += 1
                Loop
                c.Scope.Vars.Remove("@__row")
                c.Session.RowCount = count
                Return
            End If
            Dim rs = Query(t, c)
            If rs.Rows.Count > 0 Then
                Dim row = rs.Rows.Last()
                For i = 0 To spec.SelectElements.Count - 1
                    Dim sv = TryCast(spec.SelectElements(i), SelectSetVariable)
                    If sv Is Nothing Then Continue For
                    Dim v = c.Scope.Lookup(sv.Variable.Name)
                    If v Is Nothing Then Throw New SqlError(137, "Must declare the scalar variable """ & sv.Variable.Name & """.", 15)
                    v.Value = Coerce(row(i), v.Type)
                Next
            End If
            c.Session.RowCount = rs.Rows.Count
            Return
        End If
        If s.Into IsNot Nothing Then
            Dim name = s.Into.BaseIdentifier.Value
            Dim body = Regex.Replace(t.Sql, "\bINTO\s+(?:""dbo""\s*\.\s*|dbo\s*\.\s*)?" & Regex.Escape(Translator.Quote(name)), " ", RegexOptions.IgnoreCase)
            Using cmd = Command(New Translation With {.Sql = "CREATE " & If(name.StartsWith("#"), "TEMP ", "") & "TABLE " & Translator.Quote(name) & " AS " & body, .Vars = t.Vars}, c)
                Try
                    cmd.ExecuteNonQuery()
                Catch e As SqliteException
                    Throw Wrap(e)
                End Try
            End Using
            ' SELECT ... INTO sets no row count, sends no DONE and gives the new table no identity
            ' column, while SQL Server reports the rows copied and keeps a source column's
            ' IDENTITY property.
            RefreshTable(name)
            Return
        End If
        Dim result = Query(t, c)
        If c.Session.FmtOnly Then result.Rows.Clear()
        ' SET ROWCOUNT trims only SELECT results, after the whole query has run; in SQL Server it
        ' also stops INSERT, UPDATE and DELETE after that many rows.
        If c.Session.RowLimit > 0 AndAlso result.Rows.Count > c.Session.RowLimit Then result.Rows.RemoveRange(c.Session.RowLimit, result.Rows.Count - c.Session.RowLimit)
        c.Sink.SendResult(result, c.InProc)
        Done(c, result.Rows.Count, CurSelect)
    End Sub

    ' --- EXEC ---

    Private Sub ExecExecute(s As ExecuteStatement, c As Ctx)
        Dim spec = s.ExecuteSpecification
        If TypeOf spec.ExecutableEntity Is ExecutableStringList Then
            Dim sb As New StringBuilder()
            For Each part In DirectCast(spec.ExecutableEntity, ExecutableStringList).Strings
                sb.Append(Convert.ToString(Evaluate(part, c), Inv))
            Next
            ' SET NOCOUNT and FMTONLY made inside an EXEC string stay in force after it, unlike
            ' sp_executesql and procedures here; SQL Server restores SET options when any dynamic
            ' batch ends.
            Dim dyn As New Ctx With {.Session = c.Session, .Scope = New Scope(), .Sink = c.Sink, .InProc = c.InProc, .Depth = c.Depth + 1}
            Dim script = Parse(sb.ToString())
            For Each b In script.Batches
                If ExecList(b.Statements, dyn) = Flow.ReturnNow Then Exit For
            Next
            Return
        End If
        Dim pr = DirectCast(spec.ExecutableEntity, ExecutableProcedureReference)
        Dim name As String
        If pr.ProcedureReference.ProcedureReference IsNot Nothing Then
            name = pr.ProcedureReference.ProcedureReference.Name.BaseIdentifier.Value
        Else
            name = Convert.ToString(Evaluate(pr.ProcedureReference.ProcedureVariable, c))
            name = name.Split("."c).Last().Trim("["c, "]"c)
        End If
        Dim args As New List(Of ProcArg)
        For Each p In pr.Parameters
            Dim a As New ProcArg With {.Name = p.Variable?.Name, .IsOutput = p.IsOutput}
            If TypeOf p.ParameterValue Is ColumnReferenceExpression AndAlso DirectCast(p.ParameterValue, ColumnReferenceExpression).ColumnType = Microsoft.SqlServer.TransactSql.ScriptDom.ColumnType.Regular AndAlso DirectCast(p.ParameterValue, ColumnReferenceExpression).MultiPartIdentifier?.Count = 1 Then
                a.Value = DirectCast(p.ParameterValue, ColumnReferenceExpression).MultiPartIdentifier.Identifiers(0).Value  ' bare word argument
            ElseIf TypeOf p.ParameterValue Is DefaultLiteral Then
                a.IsDefault = True
            Else
                a.Value = Evaluate(p.ParameterValue, c)
            End If
            If p.IsOutput AndAlso TypeOf p.ParameterValue Is VariableReference Then a.OutVar = c.Scope.Lookup(DirectCast(p.ParameterValue, VariableReference).Name)
            If a.OutVar IsNot Nothing Then a.Type = a.OutVar.Type
            args.Add(a)
        Next
        ' No nesting limit is checked for procedures; SQL Server stops at 32 levels with error
        ' 217, as CallFunction does here.
        Dim inner As New Ctx With {.Session = c.Session, .Sink = c.Sink, .InProc = True, .Depth = c.Depth + 1}
        Dim status = CallProcedure(name, args, inner)
        For Each a In args
            If a.OutVar IsNot Nothing Then a.OutVar.Value = Coerce(a.Value, a.OutVar.Type)
        Next
        If spec.Variable IsNot Nothing Then
            Dim v = c.Scope.Lookup(spec.Variable.Name)
            If v IsNot Nothing Then v.Value = Coerce(status, v.Type)
        End If
        If Not c.InProc Then
            c.Sink.SendReturnStatus(status)
            c.Sink.SendDoneProc()
        End If
    End Sub

    Public Class ProcArg
        Public Name As String
        Public Value As Object = DBNull.Value
        Public Type As TType
        Public IsOutput As Boolean
        Public IsDefault As Boolean
        Public OutVar As Variable
    End Class

    ''' <summary>Runs a named procedure (or sp_executesql); output arguments get their new values. Returns the return status.</summary>
    Public Function CallProcedure(name As String, args As List(Of ProcArg), c As Ctx) As Integer
        If name.Equals("sp_executesql", StringComparison.OrdinalIgnoreCase) Then Return ExecuteSql(args, c)
        Dim m As SqlModule = Nothing
        If Not Procs.TryGetValue(name, m) Then Throw New SqlError(2812, "Could not find stored procedure '" & name & "'.")
        c.Scope = New Scope()
        Dim used As New HashSet(Of ModuleParam)
        Dim bound As New Dictionary(Of ModuleParam, ProcArg)
        For i = 0 To args.Count - 1
            Dim a = args(i)
            Dim p As ModuleParam
            If String.IsNullOrEmpty(a.Name) Then
                If i >= m.Params.Count Then Throw New SqlError(8144, "Procedure or function " & m.Name & " has too many arguments specified.")
                p = m.Params(i)
            Else
                p = m.Params.FirstOrDefault(Function(x) x.Name.Equals(If(a.Name.StartsWith("@"), a.Name, "@" & a.Name), StringComparison.OrdinalIgnoreCase))
                If p Is Nothing Then Throw New SqlError(8145, a.Name & " is not a parameter for procedure " & m.Name & ".")
            End If
            ' A positional argument after a named one binds by its position, and a parameter given
            ' twice keeps the last value; SQL Server rejects both, with errors 119 and 8143.
            bound(p) = a
        Next
        For Each p In m.Params
            Dim a As ProcArg = Nothing
            If bound.TryGetValue(p, a) AndAlso Not a.IsDefault Then
                c.Scope.Declare(p.Name, p.Type, a.Value)
            ElseIf p.HasDefault Then
                c.Scope.Declare(p.Name, p.Type, Evaluate(p.DefaultValue, c))
            Else
                Throw New SqlError(201, "Procedure or function '" & m.Name & "' expects parameter '" & p.Name & "', which was not supplied.")
            End If
        Next
        ' SET options made inside a procedure end with it
        Dim noCount = c.Session.NoCount, fmtOnly = c.Session.FmtOnly
        Try
            ExecList(m.Body, c)
        Finally
            c.Session.NoCount = noCount : c.Session.FmtOnly = fmtOnly
        End Try
        For Each kv In bound
            ' An argument marked OUTPUT gets the value back even when the parameter is not
            ' declared OUTPUT, which SQL Server refuses with error 8162.
            If kv.Value.IsOutput Then kv.Value.Value = c.Scope.Lookup(kv.Key.Name).Value : kv.Value.Type = kv.Key.Type
        Next
        Return If(IsNull(c.ReturnValue), 0, CInt(ToDouble(c.ReturnValue)))
    End Function

    Private Function ExecuteSql(args As List(Of ProcArg), c As Ctx) As Integer
        If args.Count = 0 Then Throw New SqlError(201, "Procedure or function 'sp_executesql' expects parameter '@statement', which was not supplied.")
        Dim stmt = Convert.ToString(args(0).Value)
        c.Scope = New Scope()
        Dim declared As New List(Of KeyValuePair(Of String, TType))
        If args.Count > 1 AndAlso Not IsNull(args(1).Value) AndAlso CStr(args(1).Value).Trim() <> "" Then
            Dim decl = Regex.Replace(CStr(args(1).Value), "\b(OUTPUT|OUT)\b", "", RegexOptions.IgnoreCase)
            Dim script = Parse("DECLARE " & decl)
            For Each d In DirectCast(script.Batches(0).Statements(0), DeclareVariableStatement).Declarations
                declared.Add(New KeyValuePair(Of String, TType)("@" & d.VariableName.Value.TrimStart("@"c), TType.FromRef(d.DataType)))
            Next
        End If
        For i = 2 To args.Count - 1
            Dim a = args(i)
            Dim pname = If(String.IsNullOrEmpty(a.Name), If(i - 2 < declared.Count, declared(i - 2).Key, "@p" & i), If(a.Name.StartsWith("@"), a.Name, "@" & a.Name))
            Dim dt = declared.FirstOrDefault(Function(x) x.Key.Equals(pname, StringComparison.OrdinalIgnoreCase)).Value
            c.Scope.Declare(pname, If(dt, a.Type), a.Value)
        Next
        For Each d In declared
            If c.Scope.Lookup(d.Key) Is Nothing Then c.Scope.Declare(d.Key, d.Value)
        Next
        Dim script2 = Parse(stmt)
        ' SET options made inside the dynamic batch end with it, as in a procedure
        Dim noCount = c.Session.NoCount, fmtOnly = c.Session.FmtOnly
        Try
            For Each b In script2.Batches
                If ExecList(b.Statements, c) = Flow.ReturnNow Then Exit For
            Next
        Finally
            c.Session.NoCount = noCount : c.Session.FmtOnly = fmtOnly
        End Try
        For i = 2 To args.Count - 1
            Dim a = args(i)
            If a.IsOutput Then
                Dim pname = If(String.IsNullOrEmpty(a.Name), declared(i - 2).Key, If(a.Name.StartsWith("@"), a.Name, "@" & a.Name))
                a.Value = c.Scope.Lookup(pname).Value
            End If
        Next
        Return 0
    End Function

    Public Function CallFunction(name As String, args As Object()) As Object
        Dim m As SqlModule = Nothing
        If Not Functions.TryGetValue(name, m) Then Throw New SqlError(4121, "Cannot find either column ""dbo"" or the user-defined function or aggregate ""dbo." & name & """, or the name is ambiguous.")
        Dim outer = Current
        Dim c As New Ctx With {.Session = If(outer?.Session, New Session()), .Scope = New Scope(), .Sink = New NullSink(), .InProc = True, .Depth = If(outer Is Nothing, 1, outer.Depth + 1)}
        If c.Depth > 32 Then Throw New SqlError(217, "Maximum stored procedure, function, trigger, or view nesting level exceeded (limit 32).")
        For i = 0 To m.Params.Count - 1
            Dim p = m.Params(i)
            If i < args.Length Then
                c.Scope.Declare(p.Name, p.Type, FromSqlite(args(i), p.Type))
            ElseIf p.HasDefault Then
                c.Scope.Declare(p.Name, p.Type, Evaluate(p.DefaultValue, c))
            Else
                Throw New SqlError(313, "An insufficient number of arguments were supplied for the procedure or function dbo." & name & ".")
            End If
        Next
        Current = c
        Try
            If m.ReturnExpression IsNot Nothing Then Return Coerce(Evaluate(m.ReturnExpression, c), m.ReturnType)
            ' The body runs any statement, INSERT, UPDATE and DELETE on tables included, and its
            ' results are dropped; SQL Server allows no such side effects in a function and
            ' refuses them at CREATE FUNCTION.
            ExecList(m.Body, c)
            Return Coerce(If(c.ReturnValue, DBNull.Value), m.ReturnType)
        Finally
            Current = outer
        End Try
    End Function

    Private Shared Function FromSqlite(v As Object, t As TType) As Object
        If t IsNot Nothing AndAlso t.IsDate AndAlso TypeOf v Is String Then Return Coerce(v, t)
        Return Coerce(v, t)
    End Function

    ' --- DDL ---

    Private Function ColumnSql(cd As ColumnDefinition, c As Ctx, tableKeys As List(Of String)) As String
        Dim name = cd.ColumnIdentifier.Value
        If cd.ComputedColumnExpression IsNot Nothing Then
            Return Translator.Quote(name) & " GENERATED ALWAYS AS (" & Translator.Translate(Me, c.Scope, cd.ComputedColumnExpression).Sql & ") VIRTUAL"
        End If
        Dim t = TType.FromRef(cd.DataType)
        ' Any IDENTITY column becomes the table's INTEGER PRIMARY KEY with step 1: the declared
        ' increment is never read and the column is the key even when not declared so, where SQL
        ' Server honours the increment and makes no key of its own.
        If cd.IdentityOptions IsNot Nothing Then Return Translator.Quote(name) & " INTEGER PRIMARY KEY AUTOINCREMENT"
        Dim sb As New StringBuilder(Translator.Quote(name) & " " & t.Sql())
        If t.IsString Then sb.Append(" COLLATE TSQLCI")
        For Each k In cd.Constraints
            If TypeOf k Is NullableConstraintDefinition AndAlso Not DirectCast(k, NullableConstraintDefinition).Nullable Then sb.Append(" NOT NULL")
            If TypeOf k Is UniqueConstraintDefinition Then
                If DirectCast(k, UniqueConstraintDefinition).IsPrimaryKey Then
                    If tableKeys IsNot Nothing Then tableKeys.Add(name)
                Else
                    sb.Append(" UNIQUE")
                End If
            End If
        Next
        If cd.DefaultConstraint IsNot Nothing Then sb.Append(" DEFAULT (" & Translator.Translate(Me, c.Scope, cd.DefaultConstraint.Expression).Sql & ")")
        Return sb.ToString()
    End Function

    Private Sub CreateTable(s As CreateTableStatement, c As Ctx)
        CreateTable(s.SchemaObjectName.BaseIdentifier.Value, s.Definition, c)
    End Sub

    Private Sub CreateTable(name As String, definition As TableDefinition, c As Ctx)
        Dim s = New With {.Definition = definition}
        Dim keys As New List(Of String)
        Dim parts As New List(Of String)
        Dim identity As String = Nothing
        Dim seed As Long = 1
        For Each cd In s.Definition.ColumnDefinitions
            parts.Add(ColumnSql(cd, c, keys))
            If cd.IdentityOptions IsNot Nothing Then
                identity = cd.ColumnIdentifier.Value
                Dim it = TType.FromRef(cd.DataType)
                If it IsNot Nothing AndAlso it.Name <> "int" AndAlso Not name.StartsWith("#") AndAlso Not name.StartsWith("@") Then
                    colTypes(identity) = it
                    Using cmd = Conn.CreateCommand()
                        cmd.CommandText = "INSERT INTO __tsql_viewcols VALUES (@v, @c, @t)"
                        cmd.Parameters.AddWithValue("@v", name)
                        cmd.Parameters.AddWithValue("@c", identity)
                        cmd.Parameters.AddWithValue("@t", it.Sql())
                        cmd.ExecuteNonQuery()
                    End Using
                End If
                If cd.IdentityOptions.IdentitySeed IsNot Nothing Then seed = CLng(ToDouble(Evaluate(cd.IdentityOptions.IdentitySeed, c)))
            End If
        Next
        For Each k In s.Definition.TableConstraints
            Dim u = TryCast(k, UniqueConstraintDefinition)
            If u Is Nothing Then Continue For
            Dim cols = u.Columns.Select(Function(x) x.Column.MultiPartIdentifier.Identifiers.Last().Value).ToList()
            If u.IsPrimaryKey Then keys.AddRange(cols) Else parts.Add("UNIQUE (" & String.Join(", ", cols.Select(Function(x) Translator.Quote(x))) & ")")
        Next
        keys = keys.Where(Function(k) identity Is Nothing OrElse Not k.Equals(identity, StringComparison.OrdinalIgnoreCase)).ToList()
        ' With an identity column present, a PRIMARY KEY on other columns is dropped altogether
        ' and not enforced, unlike SQL Server.
        If keys.Count > 0 AndAlso identity Is Nothing Then parts.Add("PRIMARY KEY (" & String.Join(", ", keys.Select(Function(x) Translator.Quote(x))) & ")")
        Dim temp = name.StartsWith("#") OrElse name.StartsWith("@")
        Raw("CREATE " & If(temp, "TEMP ", "") & "TABLE " & Translator.Quote(name) & " (" & String.Join(", ", parts) & ")")
        If identity IsNot Nothing AndAlso seed <> 1 Then
            Raw("INSERT INTO sqlite_sequence(name, seq) VALUES (" & Translator.QuoteLit(name) & ", " & (seed - 1) & ")")
        End If
        RefreshTable(name)
    End Sub

    Private Sub DefineModule(st As TSqlStatement, c As Ctx, persist As Boolean)
        Dim m As New SqlModule()
        Dim pars As IList(Of ProcedureParameter)
        If TypeOf st Is ProcedureStatementBody Then
            Dim p = DirectCast(st, ProcedureStatementBody)
            m.Name = p.ProcedureReference.Name.BaseIdentifier.Value
            pars = p.Parameters
            m.Body = If(p.StatementList?.Statements, New List(Of TSqlStatement)())
        Else
            Dim f = DirectCast(st, FunctionStatementBody)
            m.Name = f.Name.BaseIdentifier.Value
            m.IsFunction = True
            pars = f.Parameters
            m.Body = If(f.StatementList?.Statements, New List(Of TSqlStatement)())
            If TypeOf f.ReturnType Is ScalarFunctionReturnType Then
                m.ReturnType = TType.FromRef(DirectCast(f.ReturnType, ScalarFunctionReturnType).DataType)
            ElseIf TypeOf f.ReturnType Is SelectFunctionReturnType Then
                Throw New SqlError(40000, "Table-valued functions are not supported by the SQL Server stand-in.")
            End If
        End If
        For Each p In pars
            m.Params.Add(New ModuleParam With {.Name = p.VariableName.Value, .Type = TType.FromRef(p.DataType), .DefaultValue = p.Value, .HasDefault = p.Value IsNot Nothing, .IsOutput = p.Modifier = ParameterModifier.Output})
        Next
        If m.IsFunction Then Functions(m.Name) = m Else Procs(m.Name) = m
        If persist Then
            Dim sb As New StringBuilder()
            For i = st.FirstTokenIndex To st.LastTokenIndex
                sb.Append(st.ScriptTokenStream(i).Text)
            Next
            Using cmd = Conn.CreateCommand()
                cmd.CommandText = "INSERT OR REPLACE INTO __tsql_modules(name, body) VALUES (@n, @b)"
                cmd.Parameters.AddWithValue("@n", m.Name)
                cmd.Parameters.AddWithValue("@b", sb.ToString())
                cmd.ExecuteNonQuery()
            End Using
        End If
    End Sub

    ' --- transactions ---

    Public Sub BeginTran(s As Session)
        If TranCount = 0 Then
            Raw("BEGIN")
            TranOwner = s
            TranId += 1
            savepoints.Clear()
        End If
        TranCount += 1
    End Sub

    Public Sub CommitTran(s As Session)
        If TranCount = 0 Then Throw New SqlError(3902, "The COMMIT TRANSACTION request has no corresponding BEGIN TRANSACTION.")
        TranCount -= 1
        If TranCount = 0 Then
            Raw("COMMIT")
            TranOwner = Nothing
        End If
    End Sub

    Public Sub RollbackTran(s As Session, name As String)
        If TranCount = 0 Then Throw New SqlError(3903, "The ROLLBACK TRANSACTION request has no corresponding BEGIN TRANSACTION.")
        ' A name that is not a savepoint rolls everything back, where SQL Server accepts only the
        ' outermost transaction's name or a savepoint and otherwise raises error 6401.
        If Not String.IsNullOrEmpty(name) AndAlso savepoints.Contains(name, StringComparer.OrdinalIgnoreCase) Then
            Raw("ROLLBACK TO " & Translator.Quote(name))
            Return
        End If
        Raw("ROLLBACK")
        TranCount = 0
        TranOwner = Nothing
        savepoints.Clear()
    End Sub

    Public Sub SaveTran(name As String)
        If TranCount = 0 Then Throw New SqlError(628, "Cannot issue SAVE TRANSACTION when there is no active transaction.")
        Raw("SAVEPOINT " & Translator.Quote(name))
        savepoints.Add(name)
    End Sub

    ''' <summary>Temporary #tables live as long as the request that made them.</summary>
    Public Sub DropTempTables()
        ' SQL Server keeps a #table made in a batch until the connection closes, or until the
        ' procedure that made it ends, not only for one request.
        Dim names As New List(Of String)
        Using cmd = Conn.CreateCommand()
            cmd.CommandText = "SELECT name FROM sqlite_temp_master WHERE type = 'table' AND name NOT LIKE 'sqlite_%'"
            Using r = cmd.ExecuteReader()
                While r.Read() : names.Add(r.GetString(0)) : End While
            End Using
        End Using
        For Each n In names
            Try
                Raw("DROP TABLE temp." & Translator.Quote(n))
            Catch e As SqlError
            End Try
            Tables.Remove(n)
        Next
    End Sub

    ''' <summary>A closed or reset connection leaves no transaction open.</summary>
    Public Sub EndSession(s As Session)
        If TranCount > 0 AndAlso TranOwner Is s Then
            Try
                Raw("ROLLBACK")
            Catch
            End Try
            TranCount = 0
            TranOwner = Nothing
            savepoints.Clear()
        End If
    End Sub

    ' --- SQLite functions that carry the T-SQL built-ins ---

    Private Function Guard(Of T)(f As Func(Of T)) As T
        Try
            Return f()
        Catch e As SqlError
            pendingError = e
            Throw
        End Try
    End Function

    Private Shared Function ToDate(v As Object) As Date?
        If IsNull(v) Then Return Nothing
        If TypeOf v Is String Then
            Dim d As Date
            If TryParseDate(CStr(v), d) Then Return d
            Throw New SqlError(241, "Conversion failed when converting date and/or time from character string.")
        End If
        Return New Date(1900, 1, 1).AddDays(ToDouble(v))
    End Function

    Private Sub RegisterFunctions()
        ' Compares code points ignoring case and trailing spaces, so accented letters sort by code
        ' point rather than by the linguistic rules of a SQL Server collation.
        Conn.CreateCollation("TSQLCI", Function(a As String, b As String) String.Compare(a.TrimEnd(" "c), b.TrimEnd(" "c), StringComparison.OrdinalIgnoreCase))
        Conn.CreateFunction(Of Object)("tsql_getdate", Function() FormatDate(RoundDateTime(Date.Now)), False)
        Conn.CreateFunction(Of Object, Object, Object)("tsql_add", Function(a, b) Guard(Function() AddValues(a, b)), True)
        Conn.CreateFunction(Of Object, Object, Object, Object, Object)("tsql_convert", Function(t, v, st, src) Guard(Function() ConvertValue(CStr(t), v, st, CStr(If(IsNull(src), "", src)))), True)
        Conn.CreateFunction(Of Object, Object, Object, Object)("tsql_substring", Function(s, a, n) Guard(Function() Substring(s, a, n)), True)
        Conn.CreateFunction(Of Object)("tsql_charindex", Function(a As Object()) Guard(Function() CharIndex(a)), True)
        Conn.CreateFunction(Of Object, Object, Object, Object)("tsql_replace", Function(s, f, r) If(IsNull(s) OrElse IsNull(f) OrElse IsNull(r), DBNull.Value, If(CStr(ToStr(f)) = "", ToStr(s), CStr(ToStr(s)).Replace(ToStr(f), ToStr(r), StringComparison.OrdinalIgnoreCase))), True)
        ' A negative length gives an empty string here, where SQL Server's RIGHT raises an error.
        Conn.CreateFunction(Of Object, Object, Object)("tsql_right", Function(s, n) If(IsNull(s) OrElse IsNull(n), DBNull.Value, RightOf(ToStr(s), CInt(ToDouble(n)))), True)
        Conn.CreateFunction(Of Object, Object, Object)("tsql_datepart", Function(p, d) Guard(Function() DatePart(CStr(p), d)), True)
        Conn.CreateFunction(Of Object, Object, Object, Object)("tsql_dateadd", Function(p, n, d) Guard(Function() DateAddValue(CStr(p), n, d)), True)
        Conn.CreateFunction(Of Object, Object, Object, Object)("tsql_datediff", Function(p, a, b) Guard(Function() DateDiffValue(CStr(p), a, b)), True)
        Conn.CreateFunction(Of Object, Object)("tsql_floor", Function(v) If(IsNull(v), DBNull.Value, If(TypeOf v Is Long, v, CObj(Math.Floor(ToDouble(v))))), True)
        Conn.CreateFunction(Of Object, Object)("tsql_ceiling", Function(v) If(IsNull(v), DBNull.Value, If(TypeOf v Is Long, v, CObj(Math.Ceiling(ToDouble(v))))), True)
        ' SQL Server's ISNUMERIC also returns 1 for text such as '$' or '+' alone, which this
        ' parse rejects.
        Conn.CreateFunction(Of Object, Object)("tsql_isnumeric", Function(v) If(IsNull(v), 0L, If(TypeOf v Is Long OrElse TypeOf v Is Double OrElse Double.TryParse(CStr(v), Globalization.NumberStyles.Float, Inv, Nothing), 1L, 0L)), True)
        ' A negative count gives an empty string here and in tsql_replicate; SQL Server's SPACE
        ' and REPLICATE return NULL for it.
        Conn.CreateFunction(Of Object, Object)("tsql_space", Function(n) If(IsNull(n), DBNull.Value, New String(" "c, Math.Max(0, CInt(ToDouble(n))))), True)
        Conn.CreateFunction(Of Object, Object, Object)("tsql_replicate", Function(s, n) If(IsNull(s) OrElse IsNull(n), DBNull.Value, String.Concat(Enumerable.Repeat(ToStr(s), Math.Max(0, CInt(ToDouble(n)))))), True)
        Conn.CreateFunction(Of Object)("tsql_str", Function(a As Object()) StrValue(a), True)
        ' Always a float here; SQL Server's POWER keeps the type of its first argument, so
        ' POWER(2, -1) is 0 there and 0.5 here.
        Conn.CreateFunction(Of Object, Object, Object)("tsql_power", Function(a, b) If(IsNull(a) OrElse IsNull(b), DBNull.Value, CObj(Math.Pow(ToDouble(a), ToDouble(b)))), True)
        ' Without the truncate flag, a negative length, which SQL Server's ROUND uses to round
        ' left of the point (ROUND(1234, -2) is 1200), makes Math.Round throw here.
        Conn.CreateFunction(Of Object, Object, Object, Object)("tsql_roundtrunc", Function(v, n, f) If(IsNull(v), DBNull.Value, If(ToDouble(f) <> 0, CObj(Math.Truncate(ToDouble(v) * Math.Pow(10, ToDouble(n))) / Math.Pow(10, ToDouble(n))), CObj(Math.Round(ToDouble(v), CInt(ToDouble(n)), MidpointRounding.AwayFromZero)))), True)
        Conn.CreateFunction(Of Object, Object, Object, Object)("tsql_div", Function(a, b, i) Guard(Function() Divide(a, b, i)), True)
        Conn.CreateFunction(Of Object, Object)("tsql_object_id", Function(n) ObjectId(n), False)
        ' LIKE as a case-insensitive collation does it, for accented letters too, with T-SQL's [set] patterns
        Conn.CreateFunction(Of Object, Object, Object)("like", Function(p, v) LikeMatch(p, v, Nothing), True)
        Conn.CreateFunction(Of Object, Object, Object, Object)("like", Function(p, v, e) LikeMatch(p, v, e), True)
        Conn.CreateFunction(Of Object)("tsql_udf", Function(a As Object()) Guard(Function() ToSqlite(CallFunction(CStr(a(0)), a.Skip(1).ToArray()))), False)
    End Sub

    Private Shared ReadOnly likeCache As New Dictionary(Of String, Regex)

    Private Shared Function LikeMatch(p As Object, v As Object, esc As Object) As Object
        If IsNull(p) OrElse IsNull(v) Then Return DBNull.Value
        Dim pattern = ToStr(p)
        Dim escape = If(IsNull(esc), "", ToStr(esc))
        Dim key = escape & ChrW(0) & pattern
        Dim rx As Regex = Nothing
        SyncLock likeCache
            If Not likeCache.TryGetValue(key, rx) Then
                Dim sb As New StringBuilder("^")
                Dim i = 0
                While i < pattern.Length
                    Dim ch = pattern(i)
                    If escape <> "" AndAlso ch = escape(0) AndAlso i + 1 < pattern.Length Then
                        sb.Append(Regex.Escape(pattern(i + 1).ToString())) : i += 2 : Continue While
                    End If
                    Select Case ch
                        Case "%"c : sb.Append(".*")
                        Case "_"c : sb.Append(".")
                        Case "["c
                            Dim j = pattern.IndexOf("]"c, i + 1)
                            If j > i + 1 Then
                                Dim body = pattern.Substring(i + 1, j - i - 1)
                                Dim neg = body.StartsWith("^")
                                If neg Then body = body.Substring(1)
                                sb.Append("[" & If(neg, "^", "") & body.Replace("\", "\\").Replace("[", "\[") & "]")
                                i = j
                            Else
                                sb.Append("\[")
                            End If
                        Case Else : sb.Append(Regex.Escape(ch.ToString()))
                    End Select
                    i += 1
                End While
                sb.Append("$")
                rx = New Regex(sb.ToString(), RegexOptions.IgnoreCase Or RegexOptions.Singleline Or RegexOptions.CultureInvariant)
                likeCache(key) = rx
            End If
        End SyncLock
        Return If(rx.IsMatch(ToStr(v).TrimEnd(" "c)) OrElse rx.IsMatch(ToStr(v)), 1L, 0L)
    End Function

    Private Shared Function ToStr(v As Object) As String
        If TypeOf v Is Double Then Return CDbl(v).ToString("0.###############", Inv)
        Return Convert.ToString(v, Inv)
    End Function

    Private Shared Function RightOf(s As String, n As Integer) As String
        If n >= s.Length Then Return s
        Return s.Substring(s.Length - Math.Max(0, n))
    End Function

    Private Shared ReadOnly CanonRx As New Regex("^\d{4}-\d{2}-\d{2} \d{2}:\d{2}:\d{2}\.\d{3}$")

    Private Shared Function AddValues(a As Object, b As Object) As Object
        If IsNull(a) OrElse IsNull(b) Then Return DBNull.Value
        If TypeOf a Is Byte() AndAlso TypeOf b Is Byte() Then Return CType(a, Byte()).Concat(CType(b, Byte())).ToArray()
        Dim an = TypeOf a Is Long OrElse TypeOf a Is Double
        Dim bn = TypeOf b Is Long OrElse TypeOf b Is Double
        If an AndAlso bn Then
            If TypeOf a Is Long AndAlso TypeOf b Is Long Then Return CLng(a) + CLng(b)
            Return ToDouble(a) + ToDouble(b)
        End If
        If TypeOf a Is String AndAlso bn AndAlso CanonRx.IsMatch(CStr(a)) Then Return FormatDate(ToDate(a).Value.AddDays(ToDouble(b)))
        Dim dummy As Double
        Dim lv As Long
        If an AndAlso Double.TryParse(CStr(b), Globalization.NumberStyles.Float, Inv, dummy) Then Return If(TypeOf a Is Long AndAlso Long.TryParse(CStr(b), lv), CObj(CLng(a) + lv), CObj(ToDouble(a) + dummy))
        If bn AndAlso Double.TryParse(CStr(a), Globalization.NumberStyles.Float, Inv, dummy) Then Return If(TypeOf b Is Long AndAlso Long.TryParse(CStr(a), lv), CObj(CLng(b) + lv), CObj(ToDouble(b) + dummy))
        ' Text that is not a number joins a number as text, 'a' + 1 giving 'a1', where SQL Server
        ' converts the text to the number's type and fails with a conversion error.
        Return ToStr(a) & ToStr(b)
    End Function

    Private Shared Function Divide(a As Object, b As Object, intDiv As Object) As Object
        If IsNull(a) OrElse IsNull(b) Then Return DBNull.Value
        Dim d = ToDouble(b)
        If d = 0 Then Throw New SqlError(8134, "Divide by zero error encountered.")
        Dim whole = If(IsNull(intDiv), TypeOf a Is Long AndAlso TypeOf b Is Long, ToDouble(intDiv) <> 0)
        If whole Then Return CLng(Math.Truncate(ToDouble(a))) \ CLng(Math.Truncate(d))
        Return ToDouble(a) / d
    End Function

    Private Shared Function Substring(s As Object, a As Object, n As Object) As Object
        If IsNull(s) OrElse IsNull(a) OrElse IsNull(n) Then Return DBNull.Value
        Dim len = CLng(ToDouble(n))
        If len < 0 Then Throw New SqlError(537, "Invalid length parameter passed to the LEFT or SUBSTRING function.")
        Dim str = ToStr(s)
        Dim st = CLng(ToDouble(a))
        Dim e = st + len
        st = Math.Max(st, 1)
        e = Math.Min(e, str.Length + 1)
        If e <= st Then Return ""
        Return str.Substring(CInt(st - 1), CInt(e - st))
    End Function

    Private Shared Function CharIndex(a As Object()) As Object
        If IsNull(a(0)) OrElse IsNull(a(1)) Then Return DBNull.Value
        Dim start = If(a.Length > 2 AndAlso Not IsNull(a(2)), Math.Max(1, CInt(ToDouble(a(2)))), 1)
        Dim s = ToStr(a(1))
        If start > s.Length Then Return 0L
        ' An empty search string returns the start position here, 1 for CHARINDEX('', 'abc'),
        ' where SQL Server returns 0.
        Return CLng(s.IndexOf(ToStr(a(0)), start - 1, StringComparison.OrdinalIgnoreCase) + 1)
    End Function

    Private Shared Function StrValue(a As Object()) As Object
        If IsNull(a(0)) Then Return DBNull.Value
        Dim len = If(a.Length > 1, CInt(ToDouble(a(1))), 10)
        Dim dec = If(a.Length > 2, CInt(ToDouble(a(2))), 0)
        Dim s = Math.Round(ToDouble(a(0)), dec, MidpointRounding.AwayFromZero).ToString("F" & dec, Inv)
        If s.Length > len Then Return New String("*"c, len)
        Return s.PadLeft(len)
    End Function

    Private Shared Function NormPart(p As String) As String
        Select Case p.ToLowerInvariant()
            Case "year", "yy", "yyyy" : Return "year"
            Case "quarter", "qq", "q" : Return "quarter"
            Case "month", "mm", "m" : Return "month"
            Case "dayofyear", "dy", "y" : Return "dayofyear"
            Case "day", "dd", "d" : Return "day"
            Case "week", "wk", "ww" : Return "week"
            Case "weekday", "dw", "w" : Return "weekday"
            Case "hour", "hh" : Return "hour"
            Case "minute", "mi", "n" : Return "minute"
            Case "second", "ss", "s" : Return "second"
            Case "millisecond", "ms" : Return "millisecond"
        End Select
        ' Only the dateparts above are known; SQL Server's iso_week, microsecond and nanosecond
        ' end in error 155 here.
        Throw New SqlError(155, "'" & p & "' is not a recognized datepart option.")
    End Function

    Private Shared Function DatePart(p As String, v As Object) As Object
        Dim d = ToDate(v)
        If d Is Nothing Then Return DBNull.Value
        Dim x = d.Value
        Select Case NormPart(p)
            Case "year" : Return CLng(x.Year)
            Case "quarter" : Return CLng((x.Month - 1) \ 3 + 1)
            Case "month" : Return CLng(x.Month)
            Case "dayofyear" : Return CLng(x.DayOfYear)
            Case "day" : Return CLng(x.Day)
            Case "week" : Return CLng((x.DayOfYear + CInt(New Date(x.Year, 1, 1).DayOfWeek) - 1) \ 7 + 1)
            ' Sunday is always day 1 here and in the week number above; in SQL Server both follow
            ' SET DATEFIRST, which this engine never reads.
            Case "weekday" : Return CLng(CInt(x.DayOfWeek) + 1)
            Case "hour" : Return CLng(x.Hour)
            Case "minute" : Return CLng(x.Minute)
            Case "second" : Return CLng(x.Second)
            Case Else : Return CLng(x.Millisecond)
        End Select
    End Function

    Private Shared Function DateAddValue(p As String, n As Object, v As Object) As Object
        Dim d = ToDate(v)
        If d Is Nothing OrElse IsNull(n) Then Return DBNull.Value
        Dim k = CInt(Math.Truncate(ToDouble(n)))
        Dim x = d.Value
        Select Case NormPart(p)
            Case "year" : x = x.AddYears(k)
            Case "quarter" : x = x.AddMonths(3 * k)
            Case "month" : x = x.AddMonths(k)
            Case "dayofyear", "day", "weekday" : x = x.AddDays(k)
            Case "week" : x = x.AddDays(7 * k)
            Case "hour" : x = x.AddHours(k)
            Case "minute" : x = x.AddMinutes(k)
            Case "second" : x = x.AddSeconds(k)
            Case Else : x = x.AddMilliseconds(k)
        End Select
        Return FormatDate(x)
    End Function

    Private Shared Function DateDiffValue(p As String, a As Object, b As Object) As Object
        Dim da = ToDate(a), db = ToDate(b)
        If da Is Nothing OrElse db Is Nothing Then Return DBNull.Value
        Dim x = da.Value, y = db.Value
        Select Case NormPart(p)
            Case "year" : Return CLng(y.Year - x.Year)
            Case "quarter" : Return CLng((y.Year - x.Year) * 4 + ((y.Month - 1) \ 3) - ((x.Month - 1) \ 3))
            Case "month" : Return CLng((y.Year - x.Year) * 12 + y.Month - x.Month)
            Case "dayofyear", "day", "weekday" : Return CLng((y.Date - x.Date).TotalDays)
            Case "week" : Return CLng(Math.Floor((y.Date.AddDays(-CInt(y.DayOfWeek)) - x.Date.AddDays(-CInt(x.DayOfWeek))).TotalDays / 7))
            Case "hour" : Return CLng(Math.Floor((New Date(y.Year, y.Month, y.Day, y.Hour, 0, 0) - New Date(x.Year, x.Month, x.Day, x.Hour, 0, 0)).TotalHours))
            Case "minute" : Return CLng(Math.Floor((y.AddSeconds(-y.Second).AddMilliseconds(-y.Millisecond) - x.AddSeconds(-x.Second).AddMilliseconds(-x.Millisecond)).TotalMinutes))
            Case "second" : Return CLng(Math.Floor((y.AddMilliseconds(-y.Millisecond) - x.AddMilliseconds(-x.Millisecond)).TotalSeconds))
            Case Else : Return CLng((y - x).TotalMilliseconds)
        End Select
    End Function

    Private Shared Function FormatStyle(d As Date, style As Integer) As String
        Select Case style
            Case 1 : Return d.ToString("MM/dd/yy", Inv)
            Case 101 : Return d.ToString("MM/dd/yyyy", Inv)
            Case 2 : Return d.ToString("yy.MM.dd", Inv)
            Case 102 : Return d.ToString("yyyy.MM.dd", Inv)
            Case 3 : Return d.ToString("dd/MM/yy", Inv)
            Case 103 : Return d.ToString("dd/MM/yyyy", Inv)
            Case 4 : Return d.ToString("dd.MM.yy", Inv)
            Case 104 : Return d.ToString("dd.MM.yyyy", Inv)
            Case 5 : Return d.ToString("dd-MM-yy", Inv)
            Case 105 : Return d.ToString("dd-MM-yyyy", Inv)
            Case 8, 108 : Return d.ToString("HH:mm:ss", Inv)
            Case 10 : Return d.ToString("MM-dd-yy", Inv)
            Case 110 : Return d.ToString("MM-dd-yyyy", Inv)
            Case 11 : Return d.ToString("yy/MM/dd", Inv)
            Case 111 : Return d.ToString("yyyy/MM/dd", Inv)
            Case 12 : Return d.ToString("yyMMdd", Inv)
            Case 112 : Return d.ToString("yyyyMMdd", Inv)
            Case 20, 120 : Return d.ToString("yyyy-MM-dd HH:mm:ss", Inv)
            Case 21, 121 : Return d.ToString("yyyy-MM-dd HH:mm:ss.fff", Inv)
            Case 23 : Return d.ToString("yyyy-MM-dd", Inv)
            Case 126 : Return d.ToString("yyyy-MM-ddTHH:mm:ss.fff", Inv)
        End Select
        ' Styles not listed, such as 9, 13 or 113, fall to the style 0 form below, where SQL
        ' Server gives each its own layout with seconds and milliseconds.
        Dim h = d.Hour Mod 12
        If h = 0 Then h = 12
        Return d.ToString("MMM", Inv) & " " & d.Day.ToString().PadLeft(2) & " " & d.Year & " " & h.ToString().PadLeft(2) & ":" & d.ToString("mm", Inv) & If(d.Hour < 12, "AM", "PM")
    End Function

    Private Shared Function ConvertValue(target As String, v As Object, style As Object, src As String) As Object
        If IsNull(v) Then Return DBNull.Value
        Dim t = TType.Parse(target)
        Dim st = If(IsNull(style), 0, CInt(ToDouble(style)))
        Dim srcT = TType.Parse(src)
        If t.IsDate Then
            Dim d As Date?
            If TypeOf v Is String AndAlso (st = 103 OrElse st = 104 OrElse st = 105 OrElse st = 3 OrElse st = 4 OrElse st = 5) Then
                Dim m = Regex.Match(CStr(v), "^\s*(\d{1,2})[./-](\d{1,2})[./-](\d{2,4})")
                If m.Success Then
                    Dim y = CInt(m.Groups(3).Value)
                    ' Every two-digit year lands in 2000 to 2099, where SQL Server's default
                    ' two-digit year cutoff puts 50 to 99 in the 1900s.
                    If y < 100 Then y += 2000
                    d = New Date(y, CInt(m.Groups(2).Value), CInt(m.Groups(1).Value))
                End If
            End If
            If d Is Nothing Then d = ToDate(v)
            Return FormatDate(If(t.Name = "date", d.Value.Date, d.Value))
        End If
        If t.IsString Then
            Dim s As String
            Dim isDate = (srcT IsNot Nothing AndAlso srcT.IsDate) OrElse (srcT Is Nothing AndAlso TypeOf v Is String AndAlso CanonRx.IsMatch(CStr(v)))
            If isDate Then
                s = FormatStyle(ToDate(v).Value, st)
            ElseIf srcT IsNot Nothing AndAlso (srcT.Name = "money" OrElse srcT.Name = "smallmoney") AndAlso Not TypeOf v Is String Then
                s = ToDouble(v).ToString("0.00", Inv)
            Else
                s = ToStr(v)
            End If
            ' Every value is cut to the length, 12345 into varchar(3) giving '123', where SQL
            ' Server gives '*' for an int that is too long and an overflow error for a decimal.
            If t.Length > 0 AndAlso s.Length > t.Length Then s = s.Substring(0, t.Length)
            Return s
        End If
        Return ToSqlite(Coerce(v, t))
    End Function

    Private Function ObjectId(n As Object) As Object
        If IsNull(n) Then Return DBNull.Value
        Dim name = CStr(n).Split("."c).Last().Trim("["c, "]"c)
        ' The id comes from a hash of the name, so two names may share one; SQL Server gives every
        ' object its own id, and its optional object-type argument has no counterpart here, as
        ' tsql_object_id takes one argument.
        If Procs.ContainsKey(name) OrElse Functions.ContainsKey(name) Then Return CLng(Math.Abs(name.ToLowerInvariant().GetHashCode()) Mod 1000000000)
        Using cmd = Conn.CreateCommand()
            cmd.CommandText = "SELECT 1 FROM sqlite_master WHERE name = @n COLLATE NOCASE UNION ALL SELECT 1 FROM sqlite_temp_master WHERE name = @n COLLATE NOCASE"
            cmd.Parameters.AddWithValue("@n", name)
            If cmd.ExecuteScalar() IsNot Nothing Then Return CLng(Math.Abs(name.ToLowerInvariant().GetHashCode()) Mod 1000000000)
        End Using
        Return DBNull.Value
    End Function
End Class
