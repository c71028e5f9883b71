Option Strict Off
Imports System.ComponentModel

''' <summary>
''' Wraps the single row of the "konfigT" table in a caller-supplied DataSet as typed properties;
''' every accessor reads or writes Rows(0), so that row must exist before any property is used.
''' </summary>
Public Class iAgentConfig
    ''' <summary>
    ''' The caller passes in this DataSet object, so property writes land directly in its table and
    ''' show up at once in ToXml and toString.
    ''' </summary>
    Private ds As DataSet
    ''' <summary>
    ''' Dirty flag: each property setter clears it, and within this class only CreateNew sets it
    ''' back to True.
    ''' </summary>
    Public saved As Boolean = False

    ''' <summary>
    ''' Category and Description attributes group and label the property for tools that read
    ''' ComponentModel metadata; this getter has no DBNull check and relies on CreateNew having
    ''' stored an empty string.
    ''' </summary>
    <CategoryAttribute("SQL"), DescriptionAttribute("Az SQL szerver címe")> Public Property SQLHostname() As String
        Get
            Return ds.Tables("konfigT").Rows(0).Item("sql_hostname")
        End Get
        Set(ByVal Value As String)
            ds.Tables("konfigT").Rows(0).Item("sql_hostname") = Value
            saved = False
        End Set
    End Property

    <CategoryAttribute("SQL"), DescriptionAttribute("Az SQL adatbázis neve")> Public Property SQLDatabase() As String
        Get
            ' A null column comes back as "" because DBNull would fail the implicit conversion to
            ' String.
            If IsDBNull(ds.Tables("konfigT").Rows(0).Item("sql_database")) Then
                Return ""
            Else
                Return ds.Tables("konfigT").Rows(0).Item("sql_database")
            End If
        End Get
        Set(ByVal Value As String)
            ds.Tables("konfigT").Rows(0).Item("sql_database") = Value
            saved = False
        End Set
    End Property

    <CategoryAttribute("SQL"), DescriptionAttribute("Az SQL szerver belépési neve")> Public Property SQLLogin() As String
        Get
            Return ds.Tables("konfigT").Rows(0).Item("sql_login")
        End Get
        Set(ByVal Value As String)
            ds.Tables("konfigT").Rows(0).Item("sql_login") = Value
            saved = False
        End Set
    End Property

    <CategoryAttribute("SQL"), DescriptionAttribute("Az SQL szerver jelszava")> Public Property SQLPassword() As String
        Get
            ' The getter never exposes the stored password; it returns one asterisk per character
            ' of the real value from GetSQLpassword, so a 6-character password reads back as
            ' "******", while the setter still stores the value as given.
            Dim c As String = ""
            Dim i As Integer
            For i = 1 To GetSQLpassword.Length
                c += "*"
            Next
            Return c
        End Get
        Set(ByVal Value As String)
            ds.Tables("konfigT").Rows(0).Item("sql_password") = Value
            saved = False
        End Set
    End Property

    <CategoryAttribute("SQL"), DescriptionAttribute("Titkosított kapcsolat az SQL szerverhez.")> Public Property SQLEncryption() As Boolean
        Get
            ' A null column defaults to encryption on, whereas the integer settings below default
            ' to 0 and the string settings to "".
            If IsDBNull(ds.Tables("konfigT").Rows(0).Item("sql_encryption")) Then
                Return True
            Else
                Return ds.Tables("konfigT").Rows(0).Item("sql_encryption")
            End If
        End Get
        Set(ByVal Value As Boolean)
            ds.Tables("konfigT").Rows(0).Item("sql_encryption") = Value
            saved = False
        End Set
    End Property

    <CategoryAttribute("SQL"), DescriptionAttribute("SQL kapcsolat csomagmérete.")> Public Property SQLPacketSize() As Integer
        Get
            If IsDBNull(ds.Tables("konfigT").Rows(0).Item("sql_packetsize")) Then
                Return 0
            Else
                Return ds.Tables("konfigT").Rows(0).Item("sql_packetsize")
            End If
        End Get
        Set(ByVal Value As Integer)
            ds.Tables("konfigT").Rows(0).Item("sql_packetsize") = Value
            saved = False
        End Set
    End Property

    <CategoryAttribute("SQL"), DescriptionAttribute("Időkorlát mérete.")> Public Property SQLTimeOut() As Integer
        Get
            If IsDBNull(ds.Tables("konfigT").Rows(0).Item("sql_timeout")) Then
                Return 0
            Else
                Return ds.Tables("konfigT").Rows(0).Item("sql_timeout")
            End If
        End Get
        Set(ByVal Value As Integer)
            ds.Tables("konfigT").Rows(0).Item("sql_timeout") = Value
            saved = False
        End Set
    End Property

    <CategoryAttribute("SQL"), DescriptionAttribute("Osql.Exe elérési útvonal. Ha nem jó a default: c:\Program Files\Microsoft SQL Server\80\Tools\Binn\osql.exe")> Public Property OsqlURL() As String
        Get
            If IsDBNull(ds.Tables("konfigT").Rows(0).Item("osql_url")) Then
                Return ""
            Else
                Return ds.Tables("konfigT").Rows(0).Item("osql_url")
            End If
        End Get
        Set(ByVal Value As String)
            ds.Tables("konfigT").Rows(0).Item("osql_url") = Value
            saved = False
        End Set
    End Property

    <CategoryAttribute("Debug"), DescriptionAttribute("Debug mód.")> Public Property DebugMode() As Boolean
        Get
            If IsDBNull(ds.Tables("konfigT").Rows(0).Item("debug")) Then
                Return False
            Else
                Return ds.Tables("konfigT").Rows(0).Item("debug")
            End If
        End Get
        Set(ByVal value As Boolean)
            ds.Tables("konfigT").Rows(0).Item("debug") = value
            saved = False
        End Set
    End Property

    <CategoryAttribute("Mitenia"), DescriptionAttribute("Mitenia kontrol csatorna elérése.")> Public Property ControlChannel() As String
        Get
            If IsDBNull(ds.Tables("konfigT").Rows(0).Item("control_channel")) Then
                Return ""
            Else
                Return ds.Tables("konfigT").Rows(0).Item("control_channel")
            End If

        End Get
        Set(ByVal value As String)
            ds.Tables("konfigT").Rows(0).Item("control_channel") = value
            saved = False
        End Set
    End Property

    ''' <summary>
    ''' Returns the unmasked password that the SQLPassword getter hides; it has no DBNull check, so
    ''' it depends on a value having been set.
    ''' </summary>
    Function GetSQLpassword() As String
        Return ds.Tables("konfigT").Rows(0).Item("sql_password")
    End Function

    Sub New(ByRef newds As DataSet)
        ds = newds
        ' Appends the one row that all properties address as Rows(0); CreateNew then fills the
        ' fields whose getters lack a DBNull check.
        Dim row As DataRow = ds.Tables("konfigT").NewRow
        ds.Tables("konfigT").Rows.Add(row)
        CreateNew()
    End Sub

    Public Function ToXml() As String
        ' Returns the DataSet's XML unchanged, unlike toString, which encodes it.
        Return ds.GetXml
    End Function

    Public Overrides Function toString() As String
        ' The output starts with this fixed marker, which FromString checks for.
        Dim S As String = "BRADENO"
        Dim Tmp As String
        Dim Tmp2 As Integer
        Dim ch As Char
        Dim code As Integer
        Dim code2 As Integer
        Randomize()
        Tmp = ds.GetXml
        For Each ch In Tmp
            ' Draws a fresh key from 1 to 100 for each character; Randomize seeds from the clock,
            ' so the same settings give different output on each call.
            Tmp2 = Int((100 * Rnd()) + 1)
            code = Asc(ch)
            code2 = code Xor Tmp2
            ' Each source character becomes two: the XORed code, then the key. For example, 'A'
            ' (65) with key 3 gives Chr(66) "B" followed by Chr(3).
            S += Chr(code2) + Chr(Tmp2)
        Next
        Return S
    End Function

    Public Sub FromString(ByVal str As String)
        ' Input without the marker throws ConfigfileFormatException before the table is touched.
        If str.StartsWith("BRADENO") = False Then Throw New ConfigfileFormatException("Wrong init string")
        Dim code As Integer
        Dim ch As Char
        Dim S As String
        Dim read_byte As Boolean = True
        Dim next_byte As Integer
        ' Walks the characters in alternation: the first of each pair is held in next_byte, and
        ' the second is XORed with it and appended to S.
        For Each ch In str.Substring(5)
            code = Asc(ch)
            If read_byte Then
                next_byte = code
                read_byte = False
            Else
                S = S + Chr(code Xor next_byte)
                read_byte = True
            End If
        Next
        Dim stream As New System.IO.StringReader(S)
        ' Old rows are dropped before ReadXml so the loaded data does not sit beside the row added
        ' in the constructor; the properties then rely on the XML supplying a row at index 0.
        ds.Tables("konfigT").Rows.Clear()
        Call ds.ReadXml(stream)
    End Sub

    Sub CreateNew()
        ' These assignments go through the setters, which clear saved, so saved is set to True
        ' only afterwards to mark the fresh settings as unchanged.
        SQLHostname = ""
        SQLLogin = ""
        SQLPassword = ""
        saved = True
    End Sub
    ''' <summary>
    ''' Thrown by FromString when the marker prefix is missing.
    ''' </summary>
    Public Class ConfigfileFormatException
        Inherits System.ApplicationException

        Public Sub New(ByVal msg As String)
            MyBase.New(msg)
        End Sub
    End Class
End Class

''' <summary>
''' Pairs a display name with a value; toString renders both, so ("Host", "db1") shows as "Host =
''' db1" wherever the item is listed by its ToString.
''' </summary>
Public Class ComboBoxItem
    Private _name As String
    Private _value As String

    Public Sub New(ByVal n As String, ByVal v As String)
        _name = n
        _value = v
    End Sub

    Public ReadOnly Property Name() As String
        Get
            Return _name
        End Get
    End Property

    Public ReadOnly Property Value() As String
        Get
            Return _value
        End Get
    End Property

    Public Overrides Function toString() As String
        Return _name & " = " & _value
    End Function

End Class
