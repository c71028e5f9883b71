' Stands in for SQL Server: T-SQL data types and the conversion of values between T-SQL, .NET and SQLite.
Imports System.Globalization
Imports System.Text.RegularExpressions
Imports Microsoft.SqlServer.TransactSql.ScriptDom

Public Class TType
    Public Name As String = "nvarchar"
    Public Length As Integer = 4000   ' characters or bytes; -1 = max
    Public Precision As Integer = 18
    Public Scale As Integer = 0

    Public Sub New(name As String, Optional length As Integer = 0, Optional precision As Integer = 18, Optional scale As Integer = 0)
        Me.Name = name.ToLowerInvariant()
        Me.Length = length
        Me.Precision = precision
        Me.Scale = scale
    End Sub

    Public Shared ReadOnly Int As New TType("int")
    Public Shared ReadOnly BigInt As New TType("bigint")
    Public Shared ReadOnly Bit As New TType("bit")
    Public Shared ReadOnly DateTime As New TType("datetime")
    Public Shared ReadOnly Float As New TType("float")
    Public Shared ReadOnly NVarChar As New TType("nvarchar", 4000)
    Public Shared ReadOnly VarBinary As New TType("varbinary", -1)

    ''' <summary>Reads a type as written in T-SQL or as SQLite keeps it ("decimal(12,2)", "nvarchar(50)", "INTEGER").</summary>
    Public Shared Function Parse(text As String) As TType
        If String.IsNullOrWhiteSpace(text) Then Return Nothing
        Dim m = Regex.Match(text.Trim(), "^\[?(\w+)\]?\s*(?:\(\s*([\w-]+)\s*(?:,\s*(\d+)\s*)?\))?", RegexOptions.IgnoreCase)
        If Not m.Success Then Return Nothing
        Dim n = m.Groups(1).Value.ToLowerInvariant()
        If n = "integer" Then n = "int"
        If n = "sysname" Then Return New TType("nvarchar", 128)
        Dim t As New TType(n)
        Dim a = m.Groups(2).Value
        If t.IsDecimal Then
            If n = "money" Then t.Precision = 19 : t.Scale = 4
            If n = "smallmoney" Then t.Precision = 10 : t.Scale = 4
            If a <> "" Then t.Precision = CInt(a)
            If m.Groups(3).Value <> "" Then t.Scale = CInt(m.Groups(3).Value)
        ElseIf t.IsString OrElse t.IsBinary Then
            If a = "" Then
                t.Length = If(n = "text" OrElse n = "ntext" OrElse n = "image" OrElse n = "xml", -1, If(n = "timestamp" OrElse n = "rowversion", 8, 1))
            ElseIf a.Equals("max", StringComparison.OrdinalIgnoreCase) Then
                t.Length = -1
            Else
                t.Length = CInt(a)
            End If
        End If
        Return t
    End Function

    Public Shared Function FromRef(dt As DataTypeReference, Optional castDefault As Boolean = False) As TType
        If dt Is Nothing Then Return Nothing
        Dim name As String
        Dim pars As New List(Of String)
        If TypeOf dt Is ParameterizedDataTypeReference Then
            name = DirectCast(dt, ParameterizedDataTypeReference).Name.BaseIdentifier.Value
            For Each p In DirectCast(dt, ParameterizedDataTypeReference).Parameters
                pars.Add(If(TypeOf p Is MaxLiteral, "max", p.Value))
            Next
        Else
            name = dt.Name.BaseIdentifier.Value
        End If
        Dim text = name & If(pars.Count > 0, "(" & String.Join(",", pars) & ")", "")
        Dim t = Parse(text)
        ' CAST(x AS nvarchar) without a length means 30 characters
        If castDefault AndAlso pars.Count = 0 AndAlso t.IsString AndAlso t.Length = 1 Then t.Length = 30
        Return t
    End Function

    Public ReadOnly Property IsString As Boolean
        Get
            Return Name = "nvarchar" OrElse Name = "varchar" OrElse Name = "char" OrElse Name = "nchar" OrElse Name = "text" OrElse Name = "ntext" OrElse Name = "xml" OrElse Name = "uniqueidentifier" OrElse Name = "sql_variant"
        End Get
    End Property
    Public ReadOnly Property IsBinary As Boolean
        Get
            Return Name = "varbinary" OrElse Name = "binary" OrElse Name = "image" OrElse Name = "timestamp" OrElse Name = "rowversion"
        End Get
    End Property
    Public ReadOnly Property IsDate As Boolean
        Get
            Return Name = "datetime" OrElse Name = "smalldatetime" OrElse Name = "date" OrElse Name = "datetime2" OrElse Name = "time"
        End Get
    End Property
    Public ReadOnly Property IsDecimal As Boolean
        Get
            Return Name = "decimal" OrElse Name = "numeric" OrElse Name = "money" OrElse Name = "smallmoney"
        End Get
    End Property
    Public ReadOnly Property IsInteger As Boolean
        Get
            Return Name = "int" OrElse Name = "bigint" OrElse Name = "smallint" OrElse Name = "tinyint"
        End Get
    End Property
    Public ReadOnly Property IsFloat As Boolean
        Get
            Return Name = "float" OrElse Name = "real"
        End Get
    End Property
    Public ReadOnly Property IsNumeric As Boolean
        Get
            Return IsInteger OrElse IsDecimal OrElse IsFloat OrElse Name = "bit"
        End Get
    End Property

    ''' <summary>How the type is declared in SQLite, so that the declared type comes back with each column.</summary>
    Public Function Sql() As String
        If IsDecimal AndAlso Name <> "money" AndAlso Name <> "smallmoney" Then Return Name & "(" & Precision & "," & Scale & ")"
        If (IsString OrElse IsBinary) AndAlso Name <> "text" AndAlso Name <> "ntext" AndAlso Name <> "image" AndAlso Name <> "xml" AndAlso Name <> "timestamp" AndAlso Name <> "uniqueidentifier" Then
            Return Name & "(" & If(Length < 0, "-1", Length.ToString()) & ")"
        End If
        Return Name
    End Function

    Public Overrides Function ToString() As String
        Return Sql()
    End Function
End Class

Public Module Values
    Public ReadOnly Inv As CultureInfo = CultureInfo.InvariantCulture
    Public Const DateFormat As String = "yyyy-MM-dd HH:mm:ss.fff"

    Private ReadOnly MdyRx As New Regex("^\s*(\d{1,2})/(\d{1,2})/(\d{4})(?:\s+(\d{1,2}):(\d{1,2})(?::(\d{1,2})(?:\.(\d{1,7}))?)?\s*(AM|PM)?)?\s*$", RegexOptions.IgnoreCase)
    Private ReadOnly YmdRx As New Regex("^\s*(\d{4})[-./](\d{1,2})[-./](\d{1,2})(?:[ T]+(\d{1,2}):(\d{1,2})(?::(\d{1,2})(?:\.(\d{1,7}))?)?)?\s*$")
    Private ReadOnly Ymd8Rx As New Regex("^\s*(\d{4})(\d{2})(\d{2})(?:\s+(\d{1,2}):(\d{1,2})(?::(\d{1,2})(?:\.(\d{1,7}))?)?)?\s*$")

    ''' <summary>Reads a date the way a us_english session does: month first.</summary>
    Public Function TryParseDate(s As String, ByRef d As Date) As Boolean
        If s Is Nothing Then Return False
        Dim m = MdyRx.Match(s)
        Dim y, mo, da As Integer
        If m.Success Then
            mo = CInt(m.Groups(1).Value) : da = CInt(m.Groups(2).Value) : y = CInt(m.Groups(3).Value)
        Else
            m = YmdRx.Match(s)
            If Not m.Success Then m = Ymd8Rx.Match(s)
            If Not m.Success Then
                Return Date.TryParse(s, Inv, DateTimeStyles.AllowWhiteSpaces, d)
            End If
            y = CInt(m.Groups(1).Value) : mo = CInt(m.Groups(2).Value) : da = CInt(m.Groups(3).Value)
        End If
        If mo < 1 OrElse mo > 12 OrElse da < 1 OrElse da > Date.DaysInMonth(y, mo) Then Return False
        d = New Date(y, mo, da)
        If m.Groups(4).Success AndAlso m.Groups(4).Value <> "" Then
            Dim h = CInt(m.Groups(4).Value)
            If m.Groups.Count > 8 AndAlso m.Groups(8).Success Then
                Dim pm = m.Groups(8).Value.ToUpperInvariant() = "PM"
                If h = 12 Then h = 0
                If pm Then h += 12
            End If
            Dim mi = CInt(m.Groups(5).Value)
            Dim se = If(m.Groups(6).Success, CInt(m.Groups(6).Value), 0)
            Dim ms = If(m.Groups(7).Success, CInt((m.Groups(7).Value & "000").Substring(0, 3)), 0)
            If h > 23 OrElse mi > 59 OrElse se > 59 Then Return False
            d = d.AddHours(h).AddMinutes(mi).AddSeconds(se).AddMilliseconds(ms)
        End If
        Return True
    End Function

    Public Function IsDateLiteral(s As String) As Boolean
        Return MdyRx.IsMatch(s) OrElse YmdRx.IsMatch(s)
    End Function

    Public Function FormatDate(d As Date) As String
        Return d.ToString(DateFormat, Inv)
    End Function

    ''' <summary>A datetime keeps time in 1/300 seconds, as SQL Server's datetime does.</summary>
    Public Function RoundDateTime(d As Date) As Date
        Dim ticks300 = Math.Round(d.TimeOfDay.TotalMilliseconds * 0.3, MidpointRounding.AwayFromZero)
        Return d.Date.AddMilliseconds(Math.Round(ticks300 * 10.0 / 3.0, MidpointRounding.AwayFromZero))
    End Function

    Public Function IsNull(v As Object) As Boolean
        Return v Is Nothing OrElse TypeOf v Is DBNull
    End Function

    ''' <summary>A .NET value as SQLite keeps it.</summary>
    Public Function ToSqlite(v As Object) As Object
        If IsNull(v) Then Return DBNull.Value
        Select Case True
            Case TypeOf v Is Date : Return FormatDate(RoundDateTime(CDate(v)))
            Case TypeOf v Is Boolean : Return If(CBool(v), 1L, 0L)
            Case TypeOf v Is Decimal
                Dim dv = CDec(v)
                If dv = Math.Truncate(dv) AndAlso Math.Abs(dv) < 1000000000000000D Then Return CLng(dv)
                Return CDbl(dv)
            Case TypeOf v Is Integer, TypeOf v Is Short, TypeOf v Is Byte, TypeOf v Is Long : Return CLng(v)
            Case TypeOf v Is Single : Return CDbl(v)
            Case TypeOf v Is Guid : Return v.ToString()
            Case TypeOf v Is TimeSpan : Return CType(v, TimeSpan).ToString()
        End Select
        Return v
    End Function

    ''' <summary>A value turned into the .NET value of a T-SQL type (for variables, parameters and result columns).</summary>
    Public Function Coerce(v As Object, t As TType) As Object
        If IsNull(v) Then Return DBNull.Value
        If t Is Nothing Then
            If TypeOf v Is Integer OrElse TypeOf v Is Short OrElse TypeOf v Is Byte Then Return CLng(v)
            Return v
        End If
        Select Case True
            Case t.Name = "bit"
                If TypeOf v Is String Then
                    Dim s = CStr(v).Trim()
                    If s.Equals("true", StringComparison.OrdinalIgnoreCase) Then Return True
                    If s.Equals("false", StringComparison.OrdinalIgnoreCase) Then Return False
                    Return ToDouble(s) <> 0
                End If
                If TypeOf v Is Boolean Then Return v
                Return ToDouble(v) <> 0
            ' Range is not checked against the named type: a string or fractional value past int's
            ' range but within Long's comes back as a Long in this stub, whereas SQL Server raises
            ' arithmetic overflow error 8115.
            Case t.IsInteger
                If TypeOf v Is Boolean Then Return If(CBool(v), 1L, 0L)
                If TypeOf v Is Double OrElse TypeOf v Is Decimal OrElse TypeOf v Is Single Then Return CLng(Math.Truncate(CDbl(v)))
                If TypeOf v Is String Then
                    Dim s = CStr(v).Trim()
                    Dim l As Long
                    If Long.TryParse(s, NumberStyles.Integer, Inv, l) Then Return l
                    Throw New SqlError(245, "Conversion failed when converting the varchar value '" & s & "' to data type " & t.Name & ".")
                End If
                Return CLng(v)
            Case t.IsDecimal
                Dim dv As Decimal
                If TypeOf v Is String Then
                    If Not Decimal.TryParse(CStr(v).Trim(), NumberStyles.Float, Inv, dv) Then Throw New SqlError(8114, "Error converting data type varchar to " & t.Name & ".")
                ElseIf TypeOf v Is Boolean Then
                    dv = If(CBool(v), 1D, 0D)
                Else
                    dv = CDec(v)
                End If
                ' Only the scale is applied: a value with more integer digits than the precision
                ' allows is returned unchanged, whereas SQL Server raises arithmetic overflow
                ' error 8115.
                Return Math.Round(dv, Math.Min(t.Scale, 28), MidpointRounding.AwayFromZero)
            Case t.IsFloat
                If TypeOf v Is Boolean Then Return If(CBool(v), 1.0, 0.0)
                Return ToDouble(v)
            Case t.IsDate
                ' A smalldatetime keeps its seconds in this stub; SQL Server rounds smalldatetime
                ' values to the minute.
                If TypeOf v Is Date Then Return If(t.Name = "date", CDate(v).Date, v)
                If TypeOf v Is String Then
                    Dim d As Date
                    If TryParseDate(CStr(v), d) Then Return If(t.Name = "date", d.Date, d)
                    Throw New SqlError(241, "Conversion failed when converting date and/or time from character string.")
                End If
                If TypeOf v Is Double OrElse TypeOf v Is Long OrElse TypeOf v Is Decimal Then Return New Date(1900, 1, 1).AddDays(CDbl(v))
                Return v
            Case t.IsString
                Dim s As String
                Select Case True
                    Case TypeOf v Is Byte() : s = Encoding.Unicode.GetString(CType(v, Byte()))
                    ' Dates become yyyy-MM-dd HH:mm:ss.fff text here, whereas SQL Server's default
                    ' conversion of datetime to a string (style 0) gives the month's short name,
                    ' the day, the year and a 12-hour time.
                    Case TypeOf v Is Date : s = FormatDate(CDate(v))
                    ' Floats become fixed-point text with up to 15 decimals here; SQL Server's
                    ' default float-to-string conversion keeps at most 6 digits and uses
                    ' scientific notation when needed.
                    Case TypeOf v Is Double : s = CDbl(v).ToString("0.###############", Inv)
                    Case TypeOf v Is Boolean : s = If(CBool(v), "1", "0")
                    Case Else : s = Convert.ToString(v, Inv)
                End Select
                If t.Length > 0 AndAlso s.Length > t.Length AndAlso (t.Name = "char" OrElse t.Name = "nchar" OrElse t.Name = "varchar" OrElse t.Name = "nvarchar") Then s = s.Substring(0, t.Length)
                Return s
            Case t.IsBinary
                If TypeOf v Is Byte() Then Return v
                ' A string becomes its UTF-16 bytes whatever its source type; SQL Server turns a
                ' varchar value into one byte per character of its code page.
                If TypeOf v Is String Then Return Encoding.Unicode.GetBytes(CStr(v))
                If TypeOf v Is Long Then
                    Dim b = BitConverter.GetBytes(CLng(v)) : Array.Reverse(b) : Return b
                End If
                Return v
        End Select
        Return v
    End Function

    Public Function ToDouble(v As Object) As Double
        If IsNull(v) Then Return 0
        If TypeOf v Is String Then
            Dim d As Double
            If Double.TryParse(CStr(v).Trim(), NumberStyles.Float, Inv, d) Then Return d
            ' The message always names int, whatever type the caller wanted; SQL Server's message
            ' names the actual target type.
            Throw New SqlError(245, "Conversion failed when converting the varchar value '" & CStr(v) & "' to data type int.")
        End If
        If TypeOf v Is Boolean Then Return If(CBool(v), 1, 0)
        Return Convert.ToDouble(v, Inv)
    End Function

    ''' <summary>The T-SQL type a value of unknown origin is sent with.</summary>
    Public Function TypeOfValue(v As Object) As TType
        Select Case True
            Case TypeOf v Is Long, TypeOf v Is Integer
                Dim l = CLng(v)
                Return If(l > Integer.MaxValue OrElse l < Integer.MinValue, TType.BigInt, TType.Int)
            Case TypeOf v Is Double : Return TType.Float
            Case TypeOf v Is Decimal : Return New TType("decimal", 0, 38, 10)
            Case TypeOf v Is Boolean : Return TType.Bit
            Case TypeOf v Is Date : Return TType.DateTime
            Case TypeOf v Is Byte() : Return TType.VarBinary
        End Select
        Return New TType("nvarchar", -1)
    End Function
End Module

''' <summary>An error raised to the client as an ERROR token.</summary>
Public Class SqlError
    Inherits Exception
    Public Number As Integer
    Public Severity As Byte = 16
    Public State As Byte = 1
    Public Sub New(number As Integer, message As String, Optional severity As Byte = 16, Optional state As Byte = 1)
        MyBase.New(message)
        Me.Number = number
        Me.Severity = severity
        Me.State = state
    End Sub
End Class
