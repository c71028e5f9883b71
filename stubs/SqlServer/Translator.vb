' Stands in for SQL Server: turns T-SQL statements and expressions (parsed by ScriptDom) into SQLite text.
Imports Microsoft.SqlServer.TransactSql.ScriptDom

''' <summary>The SQLite text of one T-SQL fragment, the variables it reads and the types of its result columns.</summary>
Public Class Translation
    Public Sql As String
    Public Vars As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase)
    Public Hints As New List(Of KeyValuePair(Of String, TType))
    Public HintsByPosition As Boolean = True
    Public PlainColumns As New List(Of Boolean)
End Class

Public Class Translator
    Public Const NowExpr As String = "tsql_getdate()"

    Private ReadOnly tokens As IList(Of TSqlParserToken)
    Private ReadOnly special As New Dictionary(Of Integer, List(Of TSqlFragment))
    Private ReadOnly busy As New HashSet(Of TSqlFragment)
    Private ReadOnly eng As Engine
    Private ReadOnly scope As Scope
    Private ReadOnly vars As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase)

    Private Class Collector
        Inherits TSqlFragmentVisitor
        Public Found As New List(Of TSqlFragment)
        Public Overrides Sub Visit(node As TSqlFragment)
            Select Case True
                Case TypeOf node Is QuerySpecification, TypeOf node Is FunctionCall, TypeOf node Is ConvertCall,
                     TypeOf node Is CastCall, TypeOf node Is TryConvertCall, TypeOf node Is TryCastCall,
                     TypeOf node Is LeftFunctionCall, TypeOf node Is RightFunctionCall, TypeOf node Is ParameterlessCall,
                     TypeOf node Is GlobalVariableExpression, TypeOf node Is IIfCall, TypeOf node Is NamedTableReference,
                     TypeOf node Is InsertStatement, TypeOf node Is DeleteStatement, TypeOf node Is UpdateStatement,
                     TypeOf node Is SelectSetVariable, TypeOf node Is AssignmentSetClause, TypeOf node Is ExistsPredicate,
                     TypeOf node Is VariableTableReference
                    Found.Add(node)
                Case TypeOf node Is SelectScalarExpression
                    If DirectCast(node, SelectScalarExpression).ColumnName IsNot Nothing Then Found.Add(node)
                Case TypeOf node Is BinaryExpression
                    Dim t = DirectCast(node, BinaryExpression).BinaryExpressionType
                    If t = BinaryExpressionType.Add OrElse t = BinaryExpressionType.Divide Then Found.Add(node)
            End Select
        End Sub
    End Class

    Public Sub New(eng As Engine, scope As Scope, root As TSqlFragment)
        Me.eng = eng
        Me.scope = scope
        tokens = root.ScriptTokenStream
        Dim c As New Collector()
        root.Accept(c)
        For Each f In c.Found
            If f.FirstTokenIndex < 0 Then Continue For
            Dim l As List(Of TSqlFragment) = Nothing
            If Not special.TryGetValue(f.FirstTokenIndex, l) Then
                l = New List(Of TSqlFragment)
                special(f.FirstTokenIndex) = l
            End If
            l.Add(f)
        Next
    End Sub

    Public Shared Function Translate(eng As Engine, scope As Scope, f As TSqlFragment) As Translation
        Dim tr As New Translator(eng, scope, f)
        Dim res As New Translation()
        res.Sql = tr.Emit(f).Trim().TrimEnd(";"c)
        res.Vars = tr.vars
        If TypeOf f Is SelectStatement Then tr.MakeHints(DirectCast(f, SelectStatement).QueryExpression, res)
        Return res
    End Function

    Public Shared Function FirstSpec(q As QueryExpression) As QuerySpecification
        Do
            If TypeOf q Is QuerySpecification Then Return DirectCast(q, QuerySpecification)
            If TypeOf q Is BinaryQueryExpression Then
                q = DirectCast(q, BinaryQueryExpression).FirstQueryExpression
            ElseIf TypeOf q Is QueryParenthesisExpression Then
                q = DirectCast(q, QueryParenthesisExpression).QueryExpression
            Else
                Return Nothing
            End If
        Loop
    End Function

    Private Sub MakeHints(q As QueryExpression, res As Translation)
        Dim spec = FirstSpec(q)
        If spec Is Nothing Then Return
        For Each el In spec.SelectElements
            If TypeOf el Is SelectScalarExpression Then
                Dim s = DirectCast(el, SelectScalarExpression)
                Dim name = ""
                If s.ColumnName IsNot Nothing Then
                    name = s.ColumnName.Value
                ElseIf TypeOf s.Expression Is ColumnReferenceExpression AndAlso DirectCast(s.Expression, ColumnReferenceExpression).MultiPartIdentifier IsNot Nothing Then
                    name = DirectCast(s.Expression, ColumnReferenceExpression).MultiPartIdentifier.Identifiers.Last().Value
                End If
                res.Hints.Add(New KeyValuePair(Of String, TType)(name, InferType(s.Expression)))
                res.PlainColumns.Add(TypeOf s.Expression Is ColumnReferenceExpression)
            Else
                res.HintsByPosition = False
            End If
        Next
    End Sub

    Public Function Emit(f As TSqlFragment) As String
        If f Is Nothing Then Return ""
        Dim l As List(Of TSqlFragment) = Nothing
        If special.TryGetValue(f.FirstTokenIndex, l) AndAlso l.Contains(f) AndAlso Not busy.Contains(f) Then
            busy.Add(f)
            Try
                Return Handle(f)
            Finally
                busy.Remove(f)
            End Try
        End If
        Return EmitRange(f.FirstTokenIndex, f.LastTokenIndex)
    End Function

    Private Function EmitRange(a As Integer, b As Integer) As String
        Dim sb As New StringBuilder()
        Dim i = a
        While i <= b
            Dim best As TSqlFragment = Nothing
            Dim l As List(Of TSqlFragment) = Nothing
            If special.TryGetValue(i, l) Then
                For Each f In l
                    If f.LastTokenIndex <= b AndAlso Not busy.Contains(f) AndAlso (best Is Nothing OrElse f.LastTokenIndex > best.LastTokenIndex) Then best = f
                Next
            End If
            If best IsNot Nothing Then
                Append(sb, Emit(best))
                i = best.LastTokenIndex + 1
            Else
                Append(sb, TokenText(tokens(i)))
                i += 1
            End If
        End While
        Return sb.ToString()
    End Function

    Private Shared Function IsWordChar(c As Char) As Boolean
        Return Char.IsLetterOrDigit(c) OrElse c = "_"c OrElse c = "@"c OrElse c = "#"c OrElse c = "$"c
    End Function

    Private Shared Sub Append(sb As StringBuilder, s As String)
        If s.Length = 0 Then Return
        If sb.Length > 0 AndAlso IsWordChar(sb(sb.Length - 1)) AndAlso IsWordChar(s(0)) Then sb.Append(" "c)
        sb.Append(s)
    End Sub

    Public Shared Function Quote(name As String) As String
        Return """" & name.Replace("""", """""") & """"
    End Function

    Public Shared Function QuoteLit(s As String) As String
        Return "'" & s.Replace("'", "''") & "'"
    End Function

    Public Shared Function StringLiteralValue(text As String) As String
        Dim s = text
        If s.StartsWith("N", StringComparison.OrdinalIgnoreCase) Then s = s.Substring(1)
        Return s.Substring(1, s.Length - 2).Replace("''", "'")
    End Function

    Private Function VarName(name As String) As String
        Dim n = name.TrimStart("@"c)
        vars.Add(n)
        Dim v = scope?.Lookup(n)
        If v IsNot Nothing AndAlso v.Type IsNot Nothing AndAlso v.Type.IsString Then Return "(@v_" & n.ToLowerInvariant() & " COLLATE TSQLCI)"
        Return "@v_" & n.ToLowerInvariant()
    End Function

    Private Function TokenText(t As TSqlParserToken) As String
        Select Case t.TokenType
            Case TSqlTokenType.EndOfFile : Return ""
            Case TSqlTokenType.SingleLineComment, TSqlTokenType.MultilineComment : Return " "
            Case TSqlTokenType.AsciiStringLiteral, TSqlTokenType.UnicodeStringLiteral
                Dim v = StringLiteralValue(t.Text)
                Dim d As Date
                If IsDateLiteral(v) AndAlso TryParseDate(v, d) Then v = FormatDate(d)
                ' text compares case-insensitively, as under the server's CI collation
                Return QuoteLit(v) & " COLLATE TSQLCI"
            Case TSqlTokenType.HexLiteral
                Dim h = t.Text.Substring(2)
                If h.Length Mod 2 = 1 Then h = "0" & h
                Return "X'" & h & "'"
            Case TSqlTokenType.Variable
                If t.Text.StartsWith("@@") Then Return GlobalVar(t.Text)
                Return VarName(t.Text)
            Case TSqlTokenType.QuotedIdentifier
                If t.Text.StartsWith("[") Then Return Quote(t.Text.Substring(1, t.Text.Length - 2).Replace("]]", "]"))
                Return t.Text
            Case TSqlTokenType.Identifier
                If t.Text.StartsWith("#") Then Return Quote(t.Text)
                Return t.Text
            Case TSqlTokenType.Semicolon
                Return " "
        End Select
        Return t.Text
    End Function

    Private Function GlobalVar(name As String) As String
        Select Case name.ToUpperInvariant()
            Case "@@IDENTITY" : Return VarName("@__identity")
            Case "@@ROWCOUNT" : Return VarName("@__rowcount")
            Case "@@ERROR" : Return VarName("@__error")
            Case "@@TRANCOUNT" : Return VarName("@__trancount")
            ' @@SPID is a fixed 51 in this stub, whereas SQL Server returns the id of the current
            ' session.
            Case "@@SPID" : Return "51"
            ' @@VERSION is a fixed string here, not the server's real version text.
            Case "@@VERSION" : Return "'SQL Server stand-in (SQLite)'"
            ' @@SERVERNAME and @@SERVICENAME are a fixed 'localhost' in this stub, whereas SQL
            ' Server returns the configured server and service names.
            Case "@@SERVERNAME", "@@SERVICENAME" : Return "'localhost'"
            Case "@@FETCH_STATUS" : Return VarName("@__fetch")
            ' @@DATEFIRST is fixed at 7, so a SET DATEFIRST has no effect on it here, unlike SQL
            ' Server.
            Case "@@DATEFIRST" : Return "7"
        End Select
        ' Every other @@ name gives NULL in this stub, including ones SQL Server defines, such as
        ' @@LANGUAGE or @@MAX_PRECISION.
        Return "NULL"
    End Function

    Private Function TokensText(f As TSqlFragment) As String
        Dim sb As New StringBuilder()
        For i = f.FirstTokenIndex To f.LastTokenIndex
            sb.Append(tokens(i).Text)
        Next
        Return sb.ToString().Trim()
    End Function

    Private Function Args(ps As IEnumerable(Of ScalarExpression)) As String
        Return String.Join(", ", ps.Select(Function(p) Emit(p)))
    End Function

    Private Function Handle(f As TSqlFragment) As String
        Select Case True
            Case TypeOf f Is QuerySpecification
                Dim q = DirectCast(f, QuerySpecification)
                If q.TopRowFilter Is Nothing Then Return EmitRange(q.FirstTokenIndex, q.LastTokenIndex)
                Dim t = q.TopRowFilter
                ' PERCENT and WITH TIES on the TOP clause are dropped, and the count always
                ' becomes a plain LIMIT. TOP (10) PERCENT therefore gives 10 rows here instead of
                ' a tenth of the rows.
                Return EmitRange(q.FirstTokenIndex, t.FirstTokenIndex - 1) & " " & EmitRange(t.LastTokenIndex + 1, q.LastTokenIndex) & " LIMIT " & Emit(t.Expression)
            Case TypeOf f Is SelectScalarExpression
                Dim s = DirectCast(f, SelectScalarExpression)
                Return Emit(s.Expression) & " AS " & Quote(s.ColumnName.Value)
            Case TypeOf f Is SelectSetVariable
                Return Emit(DirectCast(f, SelectSetVariable).Expression)
            Case TypeOf f Is ExistsPredicate
                ' right after IF or WHILE the parser leaves the EXISTS keyword out of the predicate
                If tokens(f.FirstTokenIndex).TokenType <> TSqlTokenType.Exists Then Return "EXISTS " & EmitRange(f.FirstTokenIndex, f.LastTokenIndex)
                Return EmitRange(f.FirstTokenIndex, f.LastTokenIndex)
            Case TypeOf f Is BinaryExpression
                Dim b = DirectCast(f, BinaryExpression)
                Dim t1 = InferType(b.FirstExpression), t2 = InferType(b.SecondExpression)
                If b.BinaryExpressionType = BinaryExpressionType.Divide Then
                    ' decimals divide as decimals even where SQLite keeps a whole value as an integer; a zero divisor is an error
                    Dim intDiv = If(t1 IsNot Nothing AndAlso t2 IsNot Nothing AndAlso (t1.IsInteger OrElse t1.Name = "bit") AndAlso (t2.IsInteger OrElse t2.Name = "bit"), "1",
                                    If((t1 IsNot Nothing AndAlso (t1.IsDecimal OrElse t1.IsFloat)) OrElse (t2 IsNot Nothing AndAlso (t2.IsDecimal OrElse t2.IsFloat)), "0", "NULL"))
                    Return "tsql_div(" & Emit(b.FirstExpression) & ", " & Emit(b.SecondExpression) & ", " & intDiv & ")"
                End If
                ' strings are joined only when both sides are strings; a number on either side makes it an addition
                If t1 IsNot Nothing AndAlso t1.IsString AndAlso t2 IsNot Nothing AndAlso t2.IsString Then
                    Return "(" & Emit(b.FirstExpression) & " || " & Emit(b.SecondExpression) & ")"
                End If
                If t1 IsNot Nothing AndAlso t2 IsNot Nothing AndAlso t1.IsNumeric AndAlso t2.IsNumeric Then
                    Return "(" & Emit(b.FirstExpression) & " + " & Emit(b.SecondExpression) & ")"
                End If
                Return "tsql_add(" & Emit(b.FirstExpression) & ", " & Emit(b.SecondExpression) & ")"
            Case TypeOf f Is FunctionCall
                Return HandleFunction(DirectCast(f, FunctionCall))
            Case TypeOf f Is ConvertCall
                Dim c = DirectCast(f, ConvertCall)
                Return ConvertText(TType.FromRef(c.DataType, True), c.Parameter, If(c.Style Is Nothing, "NULL", Emit(c.Style)))
            Case TypeOf f Is TryConvertCall
                Dim c = DirectCast(f, TryConvertCall)
                Return ConvertText(TType.FromRef(c.DataType, True), c.Parameter, If(c.Style Is Nothing, "NULL", Emit(c.Style)))
            Case TypeOf f Is CastCall
                Dim c = DirectCast(f, CastCall)
                Return ConvertText(TType.FromRef(c.DataType, True), c.Parameter, "NULL")
            Case TypeOf f Is TryCastCall
                Dim c = DirectCast(f, TryCastCall)
                Return ConvertText(TType.FromRef(c.DataType, True), c.Parameter, "NULL")
            Case TypeOf f Is LeftFunctionCall
                Dim ps = DirectCast(f, LeftFunctionCall).Parameters
                Return "substr(" & Emit(ps(0)) & ", 1, " & Emit(ps(1)) & ")"
            Case TypeOf f Is RightFunctionCall
                Dim ps = DirectCast(f, RightFunctionCall).Parameters
                Return "tsql_right(" & Emit(ps(0)) & ", " & Emit(ps(1)) & ")"
            Case TypeOf f Is ParameterlessCall
                If DirectCast(f, ParameterlessCall).ParameterlessCallType = ParameterlessCallType.CurrentTimestamp Then Return NowExpr
                ' USER, SESSION_USER, SYSTEM_USER and the like always give 'dbo' here, whereas SQL
                ' Server returns the actual user or login name.
                Return "'dbo'"
            Case TypeOf f Is GlobalVariableExpression
                Return GlobalVar(DirectCast(f, GlobalVariableExpression).Name)
            Case TypeOf f Is IIfCall
                Dim c = DirectCast(f, IIfCall)
                Return "CASE WHEN " & Emit(c.Predicate) & " THEN " & Emit(c.ThenExpression) & " ELSE " & Emit(c.ElseExpression) & " END"
            Case TypeOf f Is NamedTableReference
                Dim n = DirectCast(f, NamedTableReference)
                Dim s = TableName(n.SchemaObject)
                If n.Alias IsNot Nothing Then s &= " AS " & Quote(n.Alias.Value)
                Return s
            Case TypeOf f Is VariableTableReference
                Dim v = DirectCast(f, VariableTableReference)
                Return Quote("@" & v.Variable.Name.TrimStart("@"c)) & If(v.Alias Is Nothing, "", " AS " & Quote(v.Alias.Value))
            Case TypeOf f Is InsertStatement
                Return HandleInsert(DirectCast(f, InsertStatement))
            Case TypeOf f Is DeleteStatement
                Dim d = DirectCast(f, DeleteStatement).DeleteSpecification
                If d.FromClause IsNot Nothing Then
                    ' DELETE t FROM t JOIN x ... WHERE ...: the rows of t that the FROM finds, by rowid
                    Dim targetName = DirectCast(d.Target, NamedTableReference).SchemaObject.BaseIdentifier.Value
                    Dim realName = targetName
                    Dim reference = Quote(targetName)
                    Dim finder As New TableFinder()
                    d.FromClause.Accept(finder)
                    For Each n In finder.Found
                        If n.Alias IsNot Nothing AndAlso n.Alias.Value.Equals(targetName, StringComparison.OrdinalIgnoreCase) Then
                            realName = n.SchemaObject.BaseIdentifier.Value : reference = Quote(n.Alias.Value) : Exit For
                        End If
                        If n.SchemaObject.BaseIdentifier.Value.Equals(targetName, StringComparison.OrdinalIgnoreCase) Then
                            reference = If(n.Alias Is Nothing, Quote(targetName), Quote(n.Alias.Value)) : Exit For
                        End If
                    Next
                    Return "DELETE FROM " & Quote(realName) & " WHERE rowid IN (SELECT " & reference & ".rowid " & Emit(d.FromClause) & If(d.WhereClause Is Nothing, "", " " & Emit(d.WhereClause)) & ")"
                End If
                Return "DELETE FROM " & Emit(d.Target) & " " & EmitRange(d.Target.LastTokenIndex + 1, f.LastTokenIndex)
            Case TypeOf f Is UpdateStatement
                Return HandleUpdate(DirectCast(f, UpdateStatement))
            Case TypeOf f Is AssignmentSetClause
                Dim a = DirectCast(f, AssignmentSetClause)
                ' SQL Server accepts SET @v = column = value in an UPDATE; this stub raises error
                ' 40000 instead.
                If a.Column Is Nothing OrElse a.Variable IsNot Nothing Then Throw New SqlError(40000, "SET @variable = column = value is not supported by the SQL Server stand-in.")
                Dim col = Quote(a.Column.MultiPartIdentifier.Identifiers.Last().Value)
                Select Case a.AssignmentKind
                    Case AssignmentKind.AddEquals
                        Return col & " = " & col & " + " & Emit(a.NewValue)
                    Case AssignmentKind.SubtractEquals
                        Return col & " = " & col & " - " & Emit(a.NewValue)
                End Select
                Return col & " = " & Emit(a.NewValue)
        End Select
        Return EmitRange(f.FirstTokenIndex, f.LastTokenIndex)
    End Function

    Private Class TableFinder
        Inherits TSqlFragmentVisitor
        Public Found As New List(Of NamedTableReference)
        Public Overrides Sub ExplicitVisit(node As NamedTableReference)
            Found.Add(node)
        End Sub
    End Class

    Public Shared Function TableName(o As SchemaObjectName) As String
        Return Quote(o.BaseIdentifier.Value)
    End Function

    Private Function HandleInsert(ins As InsertStatement) As String
        Dim spec = ins.InsertSpecification
        Dim sb As New StringBuilder("INSERT INTO ")
        sb.Append(Emit(spec.Target))
        Dim rest As Integer = spec.Target.LastTokenIndex + 1
        If spec.Columns.Count = 0 AndAlso TypeOf spec.Target Is NamedTableReference Then
            ' T-SQL leaves the identity column out of an INSERT without a column list
            Dim tname = DirectCast(spec.Target, NamedTableReference).SchemaObject.BaseIdentifier.Value
            Dim tinfo = eng.GetTable(tname)
            If tinfo IsNot Nothing AndAlso tinfo.Identity IsNot Nothing AndAlso Not (TypeOf spec.InsertSource Is ValuesInsertSource AndAlso DirectCast(spec.InsertSource, ValuesInsertSource).IsDefaultValues) Then
                sb.Append(" (" & String.Join(", ", tinfo.Columns.Where(Function(c) Not c.Equals(tinfo.Identity, StringComparison.OrdinalIgnoreCase)).Select(Function(c) Quote(c))) & ")")
            End If
        End If
        sb.Append(" ")
        sb.Append(EmitRange(rest, ins.LastTokenIndex))
        Return sb.ToString()
    End Function

    Private Function HandleUpdate(up As UpdateStatement) As String
        Dim spec = up.UpdateSpecification
        If spec.FromClause IsNot Nothing Then
            ' UPDATE t SET ... FROM t JOIN x ... WHERE ...: the target row is the FROM row with the same rowid
            Dim targetName = DirectCast(spec.Target, NamedTableReference).SchemaObject.BaseIdentifier.Value
            Dim realName = targetName
            Dim reference = Quote(targetName)
            Dim finder As New TableFinder()
            spec.FromClause.Accept(finder)
            For Each n In finder.Found
                If n.Alias IsNot Nothing AndAlso n.Alias.Value.Equals(targetName, StringComparison.OrdinalIgnoreCase) Then
                    realName = n.SchemaObject.BaseIdentifier.Value : reference = Quote(n.Alias.Value) : Exit For
                End If
                If n.SchemaObject.BaseIdentifier.Value.Equals(targetName, StringComparison.OrdinalIgnoreCase) Then
                    reference = If(n.Alias Is Nothing, Quote(targetName), Quote(n.Alias.Value)) : Exit For
                End If
            Next
            Dim sb0 As New StringBuilder("UPDATE " & Quote(realName) & " AS ""__u"" SET ")
            sb0.Append(String.Join(", ", spec.SetClauses.Select(Function(c) Emit(c))))
            sb0.Append(" FROM " & EmitRange(spec.FromClause.FirstTokenIndex + 1, spec.FromClause.LastTokenIndex))
            sb0.Append(" WHERE ""__u"".rowid = " & reference & ".rowid")
            If spec.WhereClause IsNot Nothing Then sb0.Append(" AND (" & EmitRange(spec.WhereClause.FirstTokenIndex + 1, spec.WhereClause.LastTokenIndex) & ")")
            Return sb0.ToString()
        End If
        Dim sb As New StringBuilder("UPDATE ")
        sb.Append(Emit(spec.Target))
        sb.Append(" SET ")
        sb.Append(String.Join(", ", spec.SetClauses.Select(Function(c) Emit(c))))
        If spec.WhereClause IsNot Nothing Then sb.Append(" " & Emit(spec.WhereClause))
        Return sb.ToString()
    End Function

    Private Function ConvertText(t As TType, value As ScalarExpression, style As String) As String
        Dim src = InferType(value)
        Return "tsql_convert('" & t.Sql() & "', " & Emit(value) & ", " & style & ", '" & If(src Is Nothing, "", src.Name) & "')"
    End Function

    Private Function PartName(e As ScalarExpression) As String
        Return QuoteLit(TokensText(e).Trim("["c, "]"c, "'"c).ToLowerInvariant())
    End Function

    Private Function HandleFunction(f As FunctionCall) As String
        Dim name = f.FunctionName.Value.ToLowerInvariant()
        Dim ps = f.Parameters
        If f.CallTarget IsNot Nothing OrElse eng.Functions.ContainsKey(name) Then
            Return "tsql_udf(" & QuoteLit(name) & If(ps.Count > 0, ", " & Args(ps), "") & ")"
        End If
        Select Case name
            Case "isnull" : Return "ifnull(" & Args(ps) & ")"
            ' GETUTCDATE and SYSDATETIME share one expression with GETDATE, so they give the same
            ' value here. In SQL Server, GETUTCDATE returns UTC time and SYSDATETIME has a higher
            ' precision.
            Case "getdate", "getutcdate", "sysdatetime", "current_timestamp" : Return NowExpr
            Case "len" : Return "length(rtrim(" & Emit(ps(0)) & "))"
            ' For text, SQLite length counts characters, not bytes. DATALENGTH(N'abc') gives 3
            ' here and 6 in SQL Server.
            Case "datalength" : Return "length(" & Emit(ps(0)) & ")"
            Case "substring" : Return "tsql_substring(" & Args(ps) & ")"
            Case "charindex" : Return "tsql_charindex(" & Args(ps) & ")"
            Case "replace" : Return "tsql_replace(" & Args(ps) & ")"
            Case "char", "nchar" : Return "char(" & Args(ps) & ")"
            Case "ascii" : Return "unicode(" & Args(ps) & ")"
            Case "year", "month", "day" : Return "tsql_datepart('" & name & "', " & Emit(ps(0)) & ")"
            Case "datepart" : Return "tsql_datepart(" & PartName(ps(0)) & ", " & Emit(ps(1)) & ")"
            Case "dateadd" : Return "tsql_dateadd(" & PartName(ps(0)) & ", " & Emit(ps(1)) & ", " & Emit(ps(2)) & ")"
            Case "datediff" : Return "tsql_datediff(" & PartName(ps(0)) & ", " & Emit(ps(1)) & ", " & Emit(ps(2)) & ")"
            ' IDENT_CURRENT ignores its table argument, and SCOPE_IDENTITY is not kept apart from
            ' @@IDENTITY; both read the one session variable. SQL Server returns the table's last
            ' identity from any session, and the current scope's identity, respectively.
            Case "scope_identity", "ident_current" : Return VarName("@__identity")
            Case "floor" : Return "tsql_floor(" & Args(ps) & ")"
            Case "ceiling" : Return "tsql_ceiling(" & Args(ps) & ")"
            Case "isnumeric" : Return "tsql_isnumeric(" & Args(ps) & ")"
            ' NEWID gives 32 lowercase hex digits without hyphens, not SQL Server's uppercase
            ' 8-4-4-4-12 uniqueidentifier form.
            Case "newid" : Return "lower(hex(randomblob(16)))"
            Case "error_message" : Return VarName("@__errmsg")
            ' ERROR_NUMBER is always 50000 here, whatever error was caught, whereas SQL Server
            ' returns that error's number.
            Case "error_number" : Return "50000"
            Case "count_big" : Return "count(" & If(f.UniqueRowFilter = UniqueRowFilter.Distinct, "DISTINCT ", "") & If(ps.Count = 0, "*", Args(ps)) & ")"
            Case "object_id" : Return "tsql_object_id(" & Args(ps) & ")"
            ' DB_NAME gives one fixed name and ignores any database id argument, unlike SQL
            ' Server.
            Case "db_name" : Return "'BRADENO'"
            ' These give 'dbo' and ignore any argument, whereas SQL Server looks up the user or
            ' login.
            Case "user_name", "suser_sname", "system_user", "current_user" : Return "'dbo'"
            ' HOST_NAME and APP_NAME give an empty string, whereas SQL Server reports the client's
            ' workstation and application names.
            Case "host_name", "app_name" : Return "''"
            Case "space" : Return "tsql_space(" & Args(ps) & ")"
            Case "replicate" : Return "tsql_replicate(" & Args(ps) & ")"
            Case "str" : Return "tsql_str(" & Args(ps) & ")"
            Case "power" : Return "tsql_power(" & Args(ps) & ")"
            Case "round"
                If ps.Count = 3 Then Return "tsql_roundtrunc(" & Args(ps) & ")"
        End Select
        ' A two-argument ROUND falls through to SQLite round, which takes a negative length as 0.
        ' ROUND(1234, -2) gives 1234.0 here and 1200 in SQL Server.
        Return EmitRange(f.FirstTokenIndex, f.LastTokenIndex)
    End Function

    ''' <summary>The T-SQL type an expression has, where it can be told.</summary>
    Public Function InferType(e As ScalarExpression) As TType
        Select Case True
            Case e Is Nothing : Return Nothing
            Case TypeOf e Is ColumnReferenceExpression
                Dim c = DirectCast(e, ColumnReferenceExpression)
                If c.MultiPartIdentifier Is Nothing Then Return Nothing
                Return eng.ColumnType(c.MultiPartIdentifier.Identifiers.Last().Value)
            Case TypeOf e Is VariableReference
                Dim v = scope?.Lookup(DirectCast(e, VariableReference).Name)
                Return v?.Type
            Case TypeOf e Is GlobalVariableExpression
                If DirectCast(e, GlobalVariableExpression).Name.ToUpperInvariant() = "@@IDENTITY" Then Return New TType("decimal", 0, 38, 0)
                Return TType.Int
            Case TypeOf e Is StringLiteral
                Dim s = DirectCast(e, StringLiteral)
                If IsDateLiteral(s.Value) Then Return TType.DateTime
                Return New TType(If(s.IsNational, "nvarchar", "varchar"), Math.Max(4000, s.Value.Length))
            Case TypeOf e Is IntegerLiteral : Return TType.Int
            Case TypeOf e Is NumericLiteral : Return New TType("decimal", 0, 38, 10)
            Case TypeOf e Is MoneyLiteral : Return New TType("money", 0, 19, 4)
            Case TypeOf e Is RealLiteral : Return TType.Float
            Case TypeOf e Is BinaryLiteral : Return TType.VarBinary
            Case TypeOf e Is CastCall : Return TType.FromRef(DirectCast(e, CastCall).DataType, True)
            Case TypeOf e Is ConvertCall : Return TType.FromRef(DirectCast(e, ConvertCall).DataType, True)
            Case TypeOf e Is TryCastCall : Return TType.FromRef(DirectCast(e, TryCastCall).DataType, True)
            Case TypeOf e Is TryConvertCall : Return TType.FromRef(DirectCast(e, TryConvertCall).DataType, True)
            Case TypeOf e Is LeftFunctionCall, TypeOf e Is RightFunctionCall : Return TType.NVarChar
            Case TypeOf e Is ParameterlessCall
                If DirectCast(e, ParameterlessCall).ParameterlessCallType = ParameterlessCallType.CurrentTimestamp Then Return TType.DateTime
                Return TType.NVarChar
            Case TypeOf e Is ParenthesisExpression : Return InferType(DirectCast(e, ParenthesisExpression).Expression)
            Case TypeOf e Is UnaryExpression : Return InferType(DirectCast(e, UnaryExpression).Expression)
            Case TypeOf e Is IIfCall : Return If(InferType(DirectCast(e, IIfCall).ThenExpression), InferType(DirectCast(e, IIfCall).ElseExpression))
            Case TypeOf e Is CoalesceExpression
                For Each x In DirectCast(e, CoalesceExpression).Expressions
                    Dim t = InferType(x)
                    If t IsNot Nothing Then Return t
                Next
                Return Nothing
            Case TypeOf e Is NullIfExpression : Return InferType(DirectCast(e, NullIfExpression).FirstExpression)
            Case TypeOf e Is SearchedCaseExpression
                Dim c = DirectCast(e, SearchedCaseExpression)
                For Each w In c.WhenClauses
                    Dim t = InferType(w.ThenExpression)
                    If t IsNot Nothing Then Return t
                Next
                Return InferType(c.ElseExpression)
            Case TypeOf e Is SimpleCaseExpression
                Dim c = DirectCast(e, SimpleCaseExpression)
                For Each w In c.WhenClauses
                    Dim t = InferType(w.ThenExpression)
                    If t IsNot Nothing Then Return t
                Next
                Return InferType(c.ElseExpression)
            Case TypeOf e Is ScalarSubquery
                Dim spec = FirstSpec(DirectCast(e, ScalarSubquery).QueryExpression)
                If spec IsNot Nothing AndAlso spec.SelectElements.Count > 0 AndAlso TypeOf spec.SelectElements(0) Is SelectScalarExpression Then
                    Return InferType(DirectCast(spec.SelectElements(0), SelectScalarExpression).Expression)
                End If
                Return Nothing
            Case TypeOf e Is BinaryExpression
                Dim b = DirectCast(e, BinaryExpression)
                Dim t1 = InferType(b.FirstExpression), t2 = InferType(b.SecondExpression)
                If b.BinaryExpressionType = BinaryExpressionType.Add AndAlso ((t1 IsNot Nothing AndAlso t1.IsString AndAlso (t2 Is Nothing OrElse t2.IsString)) OrElse (t2 IsNot Nothing AndAlso t2.IsString AndAlso t1 Is Nothing)) Then Return New TType("nvarchar", 4000)
                If t1 Is Nothing Then Return t2
                If t2 Is Nothing Then Return t1
                If t1.IsString Then Return t2
                If t2.IsString Then Return t1
                If t1.IsDate Then Return t1
                If t1.IsFloat OrElse t2.IsFloat Then Return TType.Float
                If t1.IsDecimal Then Return t1
                If t2.IsDecimal Then Return t2
                If t1.Name = "bigint" OrElse t2.Name = "bigint" Then Return TType.BigInt
                Return If(t1.Name = "bit", TType.Int, t1)
            Case TypeOf e Is FunctionCall
                Dim f = DirectCast(e, FunctionCall)
                Dim name = f.FunctionName.Value.ToLowerInvariant()
                Dim m As SqlModule = Nothing
                If eng.Functions.TryGetValue(name, m) Then Return m.ReturnType
                Select Case name
                    Case "isnull"
                        Return If(InferType(f.Parameters(0)), InferType(f.Parameters(1)))
                    Case "getdate", "getutcdate", "sysdatetime", "dateadd" : Return TType.DateTime
                    Case "year", "month", "day", "datepart", "datediff", "len", "charindex", "count", "datalength", "ascii", "unicode", "isnumeric", "error_number", "object_id"
                        Return TType.Int
                    Case "count_big" : Return TType.BigInt
                    Case "sum", "min", "max", "round", "abs", "floor", "ceiling"
                        Dim t = InferType(f.Parameters(0))
                        If name = "sum" AndAlso t IsNot Nothing AndAlso (t.Name = "bit" OrElse t.Name = "tinyint" OrElse t.Name = "smallint") Then Return TType.Int
                        Return t
                    Case "avg"
                        Dim t = InferType(f.Parameters(0))
                        If t IsNot Nothing AndAlso t.IsInteger Then Return TType.Int
                        Return t
                    Case "substring", "replace", "upper", "lower", "ltrim", "rtrim", "char", "nchar", "space", "replicate", "str", "newid", "error_message", "db_name", "user_name", "host_name", "app_name"
                        Return TType.NVarChar
                    Case "scope_identity", "ident_current" : Return New TType("decimal", 0, 38, 0)
                    Case "power" : Return TType.Float
                End Select
                Return Nothing
        End Select
        Return Nothing
    End Function
End Class
