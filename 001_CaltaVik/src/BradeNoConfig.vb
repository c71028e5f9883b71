Imports System.ComponentModel



''' <summary>
''' Typed wrapper over the single row of the DataSet table "konfigT". The Category and Description
''' attributes group and label each property when it is shown in a PropertyGrid, and every accessor
''' reads or writes Rows(0), so the table must hold at least one row whenever a property is used.
''' </summary>
Public Class BradeNoConfig
    ''' <summary>
    ''' Holds the caller's DataSet reference itself rather than a copy, so edits made here are
    ''' visible through the caller's variable as well.
    ''' </summary>
    Private ds As DataSet
    ''' <summary>
    ''' Dirty flag: every property setter sets it to False, and only CreateNew sets it back to True.
    ''' </summary>
    Public saved As Boolean = False

    ''' <summary>
    ''' Thrown by FromString when the input lacks the expected prefix.
    ''' </summary>
    Public Class ConfigfileFormatException
        Inherits ApplicationException
        Public Sub New(ByVal msg As String)
            MyBase.New(msg)
        End Sub
    End Class

    <CategoryAttribute("AutoLogin"), _
        DescriptionAttribute("Felhasználónév automatikus belépéshez")> _
        Public Property autologin_Login() As String
        Get
            ' A DBNull column is reported as an empty string so callers never see DBNull.
            If IsDBNull(ds.Tables("konfigT").Rows(0).Item("autologin_login")) Then
                Return ""
            Else
                Return ds.Tables("konfigT").Rows(0).Item("autologin_login")
            End If
        End Get
        Set(ByVal Value As String)
            ' Each setter follows the same pattern: write straight into Rows(0), then mark the
            ' configuration as unsaved.
            ds.Tables("konfigT").Rows(0).Item("autologin_login") = Value
            saved = False
        End Set
    End Property

    <CategoryAttribute("AutoLogin"), _
    DescriptionAttribute("Jelszó automatikus belépéshez")> _
    Public Property autologin_Password() As String
        Get
            ' Returns one asterisk per character of the stored password, so a grid shows only its
            ' length; for example, a stored "abc" reads back as "***". GetAutologinPassword gives
            ' the real value.
            Dim pstr As String = ""

            Dim j As Integer
            For j = 1 To GetAutologinPassword.Length
                pstr = pstr & "*"
            Next
            Return pstr
        End Get
        Set(ByVal Value As String)
            ds.Tables("konfigT").Rows(0).Item("autologin_password") = Value
            saved = False
        End Set
    End Property

    ''' <summary>
    ''' Unmasked counterpart of autologin_Password, turning DBNull into an empty string.
    ''' </summary>
    Public Function GetAutologinPassword() As String
        If IsDBNull(ds.Tables("konfigT").Rows(0).Item("autologin_password")) Then
            Return ""
        Else
            Return ds.Tables("konfigT").Rows(0).Item("autologin_password")
        End If
    End Function

    <DescriptionAttribute("Az iroda azonosítója")> _
    <CategoryAttribute("Általános")> _
    Public Property OfficeID() As Integer
        Get
            ' Unlike most getters, this has no DBNull check, so it relies on the column holding a
            ' value, as CreateNew ensures.
            Return ds.Tables("konfigT").Rows(0).Item("office_id")
        End Get
        Set(ByVal Value As Integer)
            ds.Tables("konfigT").Rows(0).Item("office_id") = Value
            saved = False
        End Set
    End Property

    <CategoryAttribute("Általános"), _
    DescriptionAttribute("Nyelv")> _
Public Property Language() As CaltaVik.Enums.Langs
        Get
            ' The stored value is returned as the Langs enum; an empty column falls back to
            ' Hungarian.
            If IsDBNull(ds.Tables("konfigT").Rows(0).Item("client_language")) Then
                Return Enums.Langs.Hungarian
            Else
                Return ds.Tables("konfigT").Rows(0).Item("client_language")
            End If
        End Get
        Set(ByVal Value As CaltaVik.Enums.Langs)
            ds.Tables("konfigT").Rows(0).Item("client_language") = Value
            saved = False
        End Set
    End Property

    <DescriptionAttribute("Egyidejűleg megnyitható Formok maximális száma")> _
    <CategoryAttribute("Általános")> _
    Public Property MultiForm() As Integer
        Get
            ' An empty column reads as 1.
            If IsDBNull(ds.Tables("konfigT").Rows(0).Item("bradeno_multiform")) Then
                Return 1
            Else
                Return ds.Tables("konfigT").Rows(0).Item("bradeno_multiform")
            End If
        End Get
        Set(ByVal Value As Integer)
            ds.Tables("konfigT").Rows(0).Item("bradeno_multiform") = Value
            saved = False
        End Set
    End Property

    <CategoryAttribute("SQL"), _
    DescriptionAttribute("Az SQL szerver címe")> _
    Public Property SQLHostname() As String
        Get
            ' There is no DBNull check here; CreateNew fills this column with an empty string.
            Return ds.Tables("konfigT").Rows(0).Item("sql_hostname")
        End Get
        Set(ByVal Value As String)
            ds.Tables("konfigT").Rows(0).Item("sql_hostname") = Value
            saved = False
        End Set
    End Property

    <DescriptionAttribute("Az SQL szerver portja")> _
    <CategoryAttribute("SQL")> _
    Public Property SQLPort() As Integer
        Get
            ' An empty column falls back to 1433.
            If Not IsDBNull(ds.Tables("konfigT").Rows(0).Item("sql_port")) Then
                Return ds.Tables("konfigT").Rows(0).Item("sql_port")
            Else
                Return 1433
            End If
        End Get
        Set(ByVal Value As Integer)
            ds.Tables("konfigT").Rows(0).Item("sql_port") = Value
            saved = False
        End Set
    End Property

    <DescriptionAttribute("Az SQL adatbázis neve")> _
    <CategoryAttribute("SQL")> _
    Public Property SQLDatabase() As String
        Get
            If Not IsDBNull(ds.Tables("konfigT").Rows(0).Item("sql_database")) Then
                Return ds.Tables("konfigT").Rows(0).Item("sql_database")
            Else
                Return ""
            End If
        End Get
        Set(ByVal Value As String)
            ds.Tables("konfigT").Rows(0).Item("sql_database") = Value
            saved = False
        End Set
    End Property

    <CategoryAttribute("SQL"), _
    DescriptionAttribute("Az SQL szerver belépési neve")> _
    Public Property SQLLogin() As String
        Get
            Return ds.Tables("konfigT").Rows(0).Item("sql_login")
        End Get
        Set(ByVal Value As String)
            ds.Tables("konfigT").Rows(0).Item("sql_login") = Value
            saved = False
        End Set
    End Property

    <CategoryAttribute("SQL"), _
    DescriptionAttribute("Az SQL szerver jelszava")> _
    Public Property SQLPassword() As String
        Get
            ' Masked in the same way as autologin_Password; GetSQLpassword returns the clear
            ' value.
            Dim pstr As String = ""

            Dim j As Integer
            For j = 1 To GetSQLpassword.Length
                pstr = pstr & "*"
            Next
            Return pstr
        End Get
        Set(ByVal Value As String)
            ds.Tables("konfigT").Rows(0).Item("sql_password") = Value
            saved = False
        End Set
    End Property

    <CategoryAttribute("SQL"), _
    DescriptionAttribute("Titkosított kapcsolat az SQL szerverhez.")> _
    Public Property SQLEncryption() As Boolean
        Get
            ' An empty column reads as True.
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

    <CategoryAttribute("SQL"), _
    DescriptionAttribute("SQL kapcsolat csomagmérete.")> _
    Public Property SQLPacketSize() As Integer
        Get
            If IsDBNull(ds.Tables("konfigT").Rows(0).Item("sql_packetsize")) Then
                ' Return Nothing in an Integer property yields 0, so an unset packet size reads as
                ' 0.
                Return Nothing
            Else
                Return ds.Tables("konfigT").Rows(0).Item("sql_packetsize")
            End If
        End Get
        Set(ByVal Value As Integer)
            ds.Tables("konfigT").Rows(0).Item("sql_packetsize") = Value
            saved = False
        End Set
    End Property

    <CategoryAttribute("SQL"), _
    DescriptionAttribute("Időkorlát mérete.")> _
    Public Property SQLTimeOut() As Integer
        Get
            If IsDBNull(ds.Tables("konfigT").Rows(0).Item("sql_timeout")) Then
                ' As with SQLPacketSize, an unset timeout reads as 0.
                Return Nothing
            Else
                Return ds.Tables("konfigT").Rows(0).Item("sql_timeout")
            End If
        End Get
        Set(ByVal Value As Integer)
            ds.Tables("konfigT").Rows(0).Item("sql_timeout") = Value
            saved = False
        End Set
    End Property

    <CategoryAttribute("SQL"), _
    DescriptionAttribute("DataAdapter időkorlát mérete.")> _
    Public Property DATimeOut() As Integer
        Get
            If IsDBNull(ds.Tables("konfigT").Rows(0).Item("da_timeout")) Then
                ' An empty column falls back to 60.
                Return 60
            Else
                Return ds.Tables("konfigT").Rows(0).Item("da_timeout")
            End If
        End Get
        Set(ByVal Value As Integer)
            ds.Tables("konfigT").Rows(0).Item("da_timeout") = Value
            saved = False
        End Set
    End Property


    Function GetSQLpassword() As String
        ' This read has no DBNull check; the constructor and CreateNew both store an empty string
        ' here.
        Return ds.Tables("konfigT").Rows(0).Item("sql_password")
    End Function

    <CategoryAttribute("Frissítés"), _
    DescriptionAttribute("A frissítések eléréséhez szükséges URL.")> _
    Public Property iServer_UpdateURL() As String
        Get
            ' An empty column reads as an empty string.
            If Not IsDBNull(ds.Tables("konfigT").Rows(0).Item("iserver_UpdateURL")) Then
                Return ds.Tables("konfigT").Rows(0).Item("iserver_UpdateURL")
            Else
                Return ""
            End If
        End Get
        Set(ByVal Value As String)
            ds.Tables("konfigT").Rows(0).Item("iserver_UpdateURL") = Value
            saved = False
        End Set
    End Property


    <DescriptionAttribute("A kliens időbeállításainak ellenőrzése internetes (NIST, 13/tcp) daytime szerverek segítségével.")> _
    <CategoryAttribute("Frissítés")> _
    Public Property Internet_Time() As Boolean
        Get
            ' An empty column reads as True, so the check is on by default.
            If IsDBNull(ds.Tables("konfigT").Rows(0).Item("nist_time")) Then
                Return True
            Else
                Return ds.Tables("konfigT").Rows(0).Item("nist_time")
            End If
        End Get
        Set(ByVal Value As Boolean)
            ds.Tables("konfigT").Rows(0).Item("nist_time") = Value
            saved = False
        End Set
    End Property


    Sub New(ByRef newds As DataSet)
        ds = newds

        ' Seeds the single row that every property reads, with empty strings in the login and
        ' password columns.
        Dim nr As DataRow = ds.Tables("konfigT").NewRow
        nr.Item("sql_login") = ""
        nr.Item("sql_password") = ""
        nr.Item("autologin_login") = ""
        nr.Item("autologin_password") = ""
        ds.Tables("konfigT").Rows.Add(nr)

        ' Fills the remaining defaults; because CreateNew ends by setting saved to True, a new
        ' object starts out clean.
        CreateNew()

    End Sub

    Function ToXml() As String
        ' Returns the plain XML of the whole DataSet, unlike ToString, which returns the encoded
        ' form.
        Return ds.GetXml()

    End Function

    Overrides Function ToString() As String
        'Létrehozza a baseconfig.cfg tartalmát, XML formátumban, enkódolva:
        Dim configstring As String = "BRADENO"

        ' Seeds Rnd from the timer, so encoding the same configuration twice gives different
        ' output.
        Randomize()
        Dim gotxml As String = ds.GetXml()
        Dim c2, c1, c3 As Integer
        For Each c As Char In gotxml
            ' Gives a per-character key in the range 1 to 100.
            c3 = Int((100 * Rnd()) + 1)
            c1 = Asc(c)
            c2 = c1 Xor c3
            ' Each XML character becomes two characters, its XOR-ed code followed by the key; for
            ' example, "A" (65) with key 3 is written as Chr(66) then Chr(3).
            configstring = configstring & Chr(c2) & Chr(c3)
        Next

        Return configstring
    End Function

    Sub FromString(ByVal str As String)
        'Dekódolja a baseconfig.cfg tartalmát, és feltölti vele a datasetet:
        If Not str.StartsWith("BRADENO") Then Throw New ConfigfileFormatException("Wrong init string")
        Dim gotxml As String = ""

        Dim c2, c1, c3 As Integer
        ' Toggles between the two characters of each pair; the first one is stored in c3 and is
        ' XOR-ed with the second.
        Dim ch3 As Boolean = True
        For Each c As Char In str.Substring(7)
            c1 = Asc(c)
            If ch3 Then
                c3 = c1
                ch3 = False
            Else
                ' Because XOR is symmetric, reading the pair in reverse order still recovers the
                ' original; for example, 66 then 3 gives 3 Xor 66 = 65, which is "A".
                gotxml = gotxml & Chr(c1 Xor c3)
                ch3 = True
            End If
        Next
        Dim sr As New IO.StringReader(gotxml)
        ' The existing row is cleared first so ReadXml does not append a second row, which the
        ' Rows(0) accessors would ignore.
        ds.Tables("konfigT").Rows.Clear()
        ds.ReadXml(sr)

    End Sub

    ''' <summary>
    ''' Resets the main fields through the property setters, which write into Rows(0) and clear
    ''' saved, then sets saved to True at the end so the reset counts as clean.
    ''' </summary>
    Sub CreateNew()
        autologin_Login = ""
        autologin_Password = ""
        OfficeID = 0
        SQLHostname = ""
        SQLLogin = ""
        SQLPassword = ""
        saved = True
    End Sub
End Class
