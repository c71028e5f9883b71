''' <summary>
''' Holds one configuration record as the first row of a "konfigT" table inside a caller-supplied
''' DataSet and exposes each of its columns as a typed property, grouped and described for a
''' property-grid style editor. The constructor appends a row and runs CreateNew, so every property
''' afterwards reads and writes Rows(0) of that table. Each setter clears the public saved flag, and
''' only CreateNew sets it back to True. ToString and FromString turn the whole DataSet's XML into a
''' "BRADENO"-prefixed string and back by XOR-ing each character with a random value stored next to
''' it. Password properties read back only as asterisks, while GetAutologinPassword, GetSQLpassword
''' and GetNUpassword return the stored text.
''' </summary>
Public Class BradeNoConfig
    ''' <summary>
    ''' Raised by FromString when the input does not begin with the "BRADENO" marker, so callers can
    ''' tell a malformed string apart from other failures.
    ''' </summary>
    Public Class ConfigfileFormatException
        Inherits ApplicationException
        Public Sub New(ByVal msg As String)
            MyBase.New(msg)
        End Sub
    End Class
    ''' <summary>
    ''' The DataSet given to the constructor, kept by reference, so the caller's DataSet and this
    ''' object see the same rows; every property expects its "konfigT" table to have at least one
    ''' row.
    ''' </summary>
    Private ds As DataSet
    ''' <summary>
    ''' Every property setter sets this to False and CreateNew sets it to True at its end; ToXml,
    ''' ToString and FromString leave it alone, so any other change of state is up to the caller.
    ''' </summary>
    Public saved As Boolean = False

    <ComponentModel.DescriptionAttribute("SMTP szerver neve"), _
    ComponentModel.CategoryAttribute("SMTP")> _
    Public Property smtp_Server() As String
        Get
            ' A DBNull column reads as an empty string; the same check guards the other SMTP
            ' values and the autologin login.
            If IsDBNull(ds.Tables("konfigT").Rows(0).Item("smtp_server")) Then
                Return ""
            Else
                Return ds.Tables("konfigT").Rows(0).Item("smtp_server")
            End If
        End Get
        Set(ByVal Value As String)

            ds.Tables("konfigT").Rows(0).Item("smtp_server") = Value
            saved = False
        End Set
    End Property
    <ComponentModel.CategoryAttribute("SMTP"), _
    ComponentModel.DescriptionAttribute("SMTP hibajelentés feladója")> _
    Public Property smtp_From() As String
        Get
            If IsDBNull(ds.Tables("konfigT").Rows(0).Item("smtp_from")) Then
                Return ""
            Else
                Return ds.Tables("konfigT").Rows(0).Item("smtp_from")
            End If
        End Get
        Set(ByVal Value As String)

            ds.Tables("konfigT").Rows(0).Item("smtp_from") = Value
            saved = False
        End Set
    End Property
    <ComponentModel.DescriptionAttribute("SMTP hibajelentés címzettje"), _
    ComponentModel.CategoryAttribute("SMTP")> _
    Public Property smtp_To() As String
        Get
            If IsDBNull(ds.Tables("konfigT").Rows(0).Item("smtp_to")) Then
                Return ""
            Else
                Return ds.Tables("konfigT").Rows(0).Item("smtp_to")
            End If
        End Get
        Set(ByVal Value As String)

            ds.Tables("konfigT").Rows(0).Item("smtp_to") = Value
            saved = False
        End Set
    End Property
    <ComponentModel.CategoryAttribute("SMTP"), _
    ComponentModel.DescriptionAttribute("SMTP hibajelentés tárgya")> _
    Public Property smtp_Subject() As String
        Get
            If IsDBNull(ds.Tables("konfigT").Rows(0).Item("smtp_subject")) Then
                Return ""
            Else
                Return ds.Tables("konfigT").Rows(0).Item("smtp_subject")
            End If
        End Get
        Set(ByVal Value As String)

            ds.Tables("konfigT").Rows(0).Item("smtp_subject") = Value
            saved = False
        End Set
    End Property

    <ComponentModel.CategoryAttribute("AutoLogin"), _
    ComponentModel.DescriptionAttribute("Felhasználónév automatikus belépéshez")> _
    Public Property autologin_Login() As String
        Get
            If IsDBNull(ds.Tables("konfigT").Rows(0).Item("autologin_login")) Then
                Return ""
            Else
                Return ds.Tables("konfigT").Rows(0).Item("autologin_login")
            End If
        End Get
        Set(ByVal Value As String)

            ds.Tables("konfigT").Rows(0).Item("autologin_login") = Value
            saved = False
        End Set
    End Property
    <ComponentModel.DescriptionAttribute("Jelszó automatikus belépéshez"), _
    ComponentModel.CategoryAttribute("AutoLogin")> _
    Public Property autologin_Password() As String
        Get
            ' Masks the stored password with one asterisk per character, so "abc" shows as "***";
            ' the setter still stores the plain value it receives, and the real text comes only
            ' from GetAutologinPassword.
            Dim tX As String = ""
            Dim i As Integer
            For i = 1 To GetAutologinPassword.Length
                tX += "*"
            Next
            Return tX
        End Get
        Set(ByVal Value As String)

            ds.Tables("konfigT").Rows(0).Item("autologin_password") = Value
            saved = False
        End Set
    End Property
    ''' <summary>
    ''' Returns the stored autologin password unmasked, or "" when the column is DBNull; the
    ''' autologin_Password getter also uses it, to count the asterisks.
    ''' </summary>
    Public Function GetAutologinPassword() As String
        If IsDBNull(ds.Tables("konfigT").Rows(0).Item("autologin_password")) Then
            Return ""
        Else
            Return ds.Tables("konfigT").Rows(0).Item("autologin_password")
        End If
    End Function
    <ComponentModel.DescriptionAttribute("Az iroda azonosítója"), _
    ComponentModel.CategoryAttribute("Általános")> _
    Public Property OfficeID() As Integer
        Get
            ' Reads the column without a DBNull check, relying on it holding a value; CreateNew
            ' sets it to 0 for a new record.
            Return ds.Tables("konfigT").Rows(0).Item("office_id")
        End Get
        Set(ByVal Value As Integer)
            ds.Tables("konfigT").Rows(0).Item("office_id") = Value
            saved = False
        End Set
    End Property
    <ComponentModel.DescriptionAttribute("Nyelv"), _
    ComponentModel.CategoryAttribute("Általános")> _
    Public Property Language() As Integer
        Get
            ' A missing language value reads as 1; CreateNew never writes this column, so a new
            ' record reports 1 until it is set.
            If IsDBNull(ds.Tables("konfigT").Rows(0).Item("client_language")) Then
                Return 1
            Else
                Return ds.Tables("konfigT").Rows(0).Item("client_language")
            End If
        End Get
        Set(ByVal Value As Integer)
            ds.Tables("konfigT").Rows(0).Item("client_language") = Value
            saved = False
        End Set
    End Property
    <ComponentModel.DescriptionAttribute("Egyidejűleg megnyitható Formok maximális száma"), _
    ComponentModel.CategoryAttribute("Általános")> _
    Public Property MultiForm() As Integer
        Get
            ' Falls back to 1 when the column is DBNull; CreateNew leaves this column unset as
            ' well.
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


    <ComponentModel.DescriptionAttribute("Az SQL szerver címe"), ComponentModel.CategoryAttribute("SQL")> _
    Public Property SQLHostname() As String
        Get
            ' Has no DBNull check; CreateNew writes "" here, so a fresh record reads as an empty
            ' host name.
            Return ds.Tables("konfigT").Rows(0).Item("sql_hostname")
        End Get
        Set(ByVal Value As String)
            ds.Tables("konfigT").Rows(0).Item("sql_hostname") = Value
            saved = False
        End Set
    End Property
    <ComponentModel.DescriptionAttribute("Az SQL szerver portja"), ComponentModel.CategoryAttribute("SQL")> _
    Public Property SQLPort() As Integer
        Get
            ' A DBNull port yields 1433, the standard SQL Server port; CreateNew leaves the column
            ' unset, so new records report 1433.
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
    <ComponentModel.DescriptionAttribute("Az SQL adatbázis neve"), ComponentModel.CategoryAttribute("SQL")> _
    Public Property SQLDatabase() As String
        Get
            ' DBNull reads as ""; unlike the host name, this column is not set by CreateNew, so
            ' the check is what keeps a new record readable.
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
    <ComponentModel.CategoryAttribute("SQL"), ComponentModel.DescriptionAttribute("Az SQL szerver belépési neve")> _
    Public Property SQLLogin() As String
        Get
            Return ds.Tables("konfigT").Rows(0).Item("sql_login")
        End Get
        Set(ByVal Value As String)
            ds.Tables("konfigT").Rows(0).Item("sql_login") = Value
            saved = False
        End Set
    End Property
    <ComponentModel.DescriptionAttribute("Az SQL szerver jelszava"), ComponentModel.CategoryAttribute("SQL")> _
    Public Property SQLPassword() As String
        Get
            Dim tX As String = ""
            Dim i As Integer
            For i = 1 To GetSQLpassword.Length
                tX += "*"
            Next
            Return tX
        End Get
        Set(ByVal Value As String)
            ds.Tables("konfigT").Rows(0).Item("sql_password") = Value
            saved = False
        End Set
    End Property
    <ComponentModel.DescriptionAttribute("Titkosított kapcsolat az SQL szerverhez."), ComponentModel.CategoryAttribute("SQL")> _
    Public Property SQLEncryption() As Boolean
        Get
            ' Encryption reads as True when no value is stored, so a new record reports encryption
            ' as on.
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
    <ComponentModel.DescriptionAttribute("SQL kapcsolat csomagmérete."), ComponentModel.CategoryAttribute("SQL")> _
    Public Property SQLPacketSize() As Integer
        Get
            ' Returns 0 for DBNull; this property's getter only passes on whatever is stored, with
            ' no range checks.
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
    <ComponentModel.DescriptionAttribute("Időkorlát mérete."), ComponentModel.CategoryAttribute("SQL")> _
    Public Property SQLTimeOut() As Integer
        Get
            ' Same DBNull-to-0 rule as the packet size; the value is stored as given by the
            ' setter.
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
    ''' <summary>
    ''' Returns the raw SQL password with no DBNull check; the constructor and CreateNew both put ""
    ''' in this column, and SQLPassword's getter calls it to size its asterisk mask.
    ''' </summary>
    Public Function GetSQLpassword() As String
        Return ds.Tables("konfigT").Rows(0).Item("sql_password")
    End Function

    <ComponentModel.CategoryAttribute("MiteNia"), ComponentModel.DescriptionAttribute("A MiteNia szerver címe")> _
    Public Property NUHostname() As String
        Get
            Return ds.Tables("konfigT").Rows(0).Item("mitenia_hostname")
        End Get
        Set(ByVal Value As String)
            ds.Tables("konfigT").Rows(0).Item("mitenia_hostname") = Value
            saved = False
        End Set
    End Property
    <ComponentModel.DescriptionAttribute("Jelszó a NUtrához"), ComponentModel.CategoryAttribute("MiteNia")> _
    Public Property NUPassword() As String
        Get
            ' Same masking as the other password properties: the length of GetNUpassword decides
            ' how many asterisks are returned.
            Dim tX As String = ""
            Dim i As Integer
            For i = 1 To GetNUpassword.Length
                tX += "*"
            Next
            Return tX
        End Get
        Set(ByVal Value As String)
            ds.Tables("konfigT").Rows(0).Item("mitenia_password") = Value
            saved = False
        End Set
    End Property
    ''' <summary>
    ''' Unmasked MiteNia password, read without a DBNull check; CreateNew puts "" in the column.
    ''' </summary>
    Public Function GetNUpassword() As String
        Return ds.Tables("konfigT").Rows(0).Item("mitenia_password")
    End Function
    <ComponentModel.CategoryAttribute("MiteNia"), ComponentModel.DescriptionAttribute("Login a NUtrához")> _
    Public Property NULogin() As String
        Get
            Return ds.Tables("konfigT").Rows(0).Item("mitenia_login")
        End Get
        Set(ByVal Value As String)
            ds.Tables("konfigT").Rows(0).Item("mitenia_login") = Value
            saved = False
        End Set
    End Property
    <ComponentModel.DescriptionAttribute("iServer IP cime."), ComponentModel.CategoryAttribute("iServer")> _
    Public Property iServer_IP() As String
        Get
            ' Neither iServer column is written by CreateNew or the constructor, and neither
            ' getter checks for DBNull, so they rely on a value being loaded, for example through
            ' FromString.
            Return ds.Tables("konfigT").Rows(0).Item("iserver_IP")
        End Get
        Set(ByVal Value As String)
            ds.Tables("konfigT").Rows(0).Item("iserver_IP") = Value
            saved = False
        End Set
    End Property
    <ComponentModel.DescriptionAttribute("iServer IP frissítő webcíme."), ComponentModel.CategoryAttribute("iServer")> _
    Public Property iServer_UpdateURL() As String
        Get
            Return ds.Tables("konfigT").Rows(0).Item("iserver_UpdateURL")
        End Get
        Set(ByVal Value As String)
            ds.Tables("konfigT").Rows(0).Item("iserver_UpdateURL") = Value
            saved = False
        End Set
    End Property


#Region "Modules"

    <ComponentModel.CategoryAttribute("Modulok"), _
    ComponentModel.DescriptionAttribute("Foglalás nyilvántartás, értékesítés modul")> _
    Public Property mod_reservation() As Boolean
        Get
            ' Each module flag is read straight from its Boolean column without a DBNull check;
            ' CreateNew sets every one of them to False.
            Return ds.Tables("konfigT").Rows(0).Item("mod_reservation")
        End Get
        Set(ByVal Value As Boolean)
            ds.Tables("konfigT").Rows(0).Item("mod_reservation") = Value
            saved = False
        End Set
    End Property

    <ComponentModel.CategoryAttribute("Modulok"), _
    ComponentModel.DescriptionAttribute("Pénzügy modul")> _
    Public Property mod_finance() As Boolean
        Get
            Return ds.Tables("konfigT").Rows(0).Item("mod_finance")
        End Get
        Set(ByVal Value As Boolean)
            ds.Tables("konfigT").Rows(0).Item("mod_finance") = Value
            saved = False
        End Set
    End Property

    <ComponentModel.CategoryAttribute("Modulok"), _
    ComponentModel.DescriptionAttribute("Utazásszervezés modul")> _
    Public Property mod_travelmaking() As Boolean
        Get
            Return ds.Tables("konfigT").Rows(0).Item("mod_travelmaking")
        End Get
        Set(ByVal Value As Boolean)
            ds.Tables("konfigT").Rows(0).Item("mod_travelmaking") = Value
            saved = False
        End Set
    End Property

    <ComponentModel.CategoryAttribute("Modulok"), _
    ComponentModel.DescriptionAttribute("Beutazás modul")> _
    Public Property mod_travelin() As Boolean
        Get
            Return ds.Tables("konfigT").Rows(0).Item("mod_travelin")
        End Get
        Set(ByVal Value As Boolean)
            ds.Tables("konfigT").Rows(0).Item("mod_travelin") = Value
            saved = False
        End Set
    End Property

    <ComponentModel.CategoryAttribute("Modulok"), _
    ComponentModel.DescriptionAttribute("Repülojegy értékesítés modul")> _
    Public Property mod_flighttickets() As Boolean
        Get
            Return ds.Tables("konfigT").Rows(0).Item("mod_flighttickets")
        End Get
        Set(ByVal Value As Boolean)
            ds.Tables("konfigT").Rows(0).Item("mod_flighttickets") = Value
            saved = False
        End Set
    End Property

    <ComponentModel.CategoryAttribute("Modulok"), _
    ComponentModel.DescriptionAttribute("Könyvelési adatok feladása modul")> _
    Public Property mod_bookkeeping() As Boolean
        Get
            Return ds.Tables("konfigT").Rows(0).Item("mod_bookkeeping")
        End Get
        Set(ByVal Value As Boolean)
            ds.Tables("konfigT").Rows(0).Item("mod_bookkeeping") = Value
            saved = False
        End Set
    End Property

    <ComponentModel.CategoryAttribute("Modulok"), _
    ComponentModel.DescriptionAttribute("Biztosítás nyilvántartás modul")> _
    Public Property mod_insurance() As Boolean
        Get
            Return ds.Tables("konfigT").Rows(0).Item("mod_insurance")
        End Get
        Set(ByVal Value As Boolean)
            ds.Tables("konfigT").Rows(0).Item("mod_insurance") = Value
            saved = False
        End Set
    End Property

    <ComponentModel.CategoryAttribute("Modulok"), _
    ComponentModel.DescriptionAttribute("Vezetoi információk modul")> _
    Public Property mod_leadersinfo() As Boolean
        Get
            Return ds.Tables("konfigT").Rows(0).Item("mod_leadersinfo")
        End Get
        Set(ByVal Value As Boolean)
            ds.Tables("konfigT").Rows(0).Item("mod_leadersinfo") = Value
            saved = False
        End Set
    End Property

    <ComponentModel.CategoryAttribute("Modulok"), _
    ComponentModel.DescriptionAttribute("B2B értékesítés modul")> _
    Public Property mod_b2b() As Boolean
        Get
            Return ds.Tables("konfigT").Rows(0).Item("mod_b2b")
        End Get
        Set(ByVal Value As Boolean)
            ds.Tables("konfigT").Rows(0).Item("mod_b2b") = Value
            saved = False
        End Set
    End Property
    <ComponentModel.CategoryAttribute("Modulok"), _
    ComponentModel.DescriptionAttribute("B2C értékesítés modul")> _
    Public Property mod_b2c() As Boolean
        Get
            Return ds.Tables("konfigT").Rows(0).Item("mod_b2c")
        End Get
        Set(ByVal Value As Boolean)
            ds.Tables("konfigT").Rows(0).Item("mod_b2c") = Value
            saved = False
        End Set
    End Property
    <ComponentModel.CategoryAttribute("Modulok"), _
    ComponentModel.DescriptionAttribute("Készletkezelés modul")> _
    Public Property mod_stock() As Boolean
        Get
            Return ds.Tables("konfigT").Rows(0).Item("mod_stock")
        End Get
        Set(ByVal Value As Boolean)
            ds.Tables("konfigT").Rows(0).Item("mod_stock") = Value
            saved = False
        End Set
    End Property
    <ComponentModel.CategoryAttribute("Modulok"), _
    ComponentModel.DescriptionAttribute("Humán eroforrás-kezelés modul")> _
    Public Property mod_humanres() As Boolean
        Get
            Return ds.Tables("konfigT").Rows(0).Item("mod_humanres")
        End Get
        Set(ByVal Value As Boolean)
            ds.Tables("konfigT").Rows(0).Item("mod_humanres") = Value
            saved = False
        End Set
    End Property
    <ComponentModel.CategoryAttribute("Modulok"), _
    ComponentModel.DescriptionAttribute("Reklamáció-kezelés modul")> _
    Public Property mod_complaint() As Boolean
        Get
            Return ds.Tables("konfigT").Rows(0).Item("mod_complaint")
        End Get
        Set(ByVal Value As Boolean)
            ds.Tables("konfigT").Rows(0).Item("mod_complaint") = Value
            saved = False
        End Set
    End Property
#End Region

#Region "NewEntry"
    ''' <summary>
    ''' Requires the DataSet to already contain a "konfigT" table with all the columns named by the
    ''' properties; this constructor adds rows only and defines no schema.
    ''' </summary>
    Public Sub New(ByRef newds As DataSet)
        ds = newds
        ' The new row is filled before it is added, so sql_login, sql_password and autologin_login
        ' hold "" rather than DBNull from the start.
        Dim dr As DataRow = ds.Tables("konfigT").NewRow
        dr("sql_login") = ""
        dr("sql_password") = ""
        dr("autologin_login") = ""


        ' After this Add the table has at least one row, which every property needs since they all
        ' address Rows(0); if the table already had rows, the new one is not the row the
        ' properties use.
        ds.Tables("konfigT").Rows.Add(dr)
        ' Resets the row at Rows(0) to empty defaults and leaves saved as True, so a freshly built
        ' object counts as unchanged.
        Me.CreateNew()
    End Sub

#End Region
#Region "Serialization"
    Public Function ToXml() As String
        ' Returns the XML of the whole DataSet, every table included, not only the konfigT row.
        Return ds.GetXml
    End Function

    ''' <summary>
    ''' Encodes the DataSet XML into "BRADENO" followed by two characters per XML character: the XOR
    ''' result and then the random value used for it.
    ''' </summary>
    Public Overrides Function ToString() As String
        Dim result As String = "BRADENO"
        ' Seeds the generator, so encoding the same data twice gives different strings that still
        ' decode to the same XML.
        Randomize()
        For Each a As Char In Me.ds.GetXml
            ' Each character gets its own value from 1 to 100: Rnd() lies in [0,1), so 100*Rnd()+1
            ' lies in [1,101) and Int truncates it to 1..100.
            Dim n As Integer = Int(100 * Rnd() + 1)
            Dim c As Integer = Asc(a)
            ' Worked example: "A" is 65 and with n = 10 the result is 65 Xor 10 = 75, so the pair
            ' appended is Chr(75) and Chr(10); XOR-ing 75 with 10 again gives back 65.
            Dim r As Integer = c Xor n
            result &= Chr(r) & Chr(n)

        Next
        Return result
    End Function

    ''' <summary>
    ''' Decodes a string made by ToString and loads it into the DataSet, replacing the konfigT rows;
    ''' it expects the exact pair layout ToString writes.
    ''' </summary>
    Public Sub FromString(ByVal str As String)

        ' Only the 7-character prefix is checked; anything after it is decoded without further
        ' validation.
        If Not str.StartsWith("BRADENO") Then Throw New ConfigfileFormatException("Wrong init string")
        Dim c As Integer
        Dim result As String
        ' Flips on each character so that the first of every pair is kept in t and the second is
        ' XOR-ed with it.
        Dim b As Boolean = True
        Dim t As Integer

        ' Substring(7) skips "BRADENO"; with an odd number of characters left, the last one is
        ' taken as the first of a pair and never decoded.
        For Each a As Char In str.Substring(7)
            c = Asc(a)
            If b Then
                t = c
                b = False
            Else
                ' ToString puts the XOR result first and the random value second, and here the
                ' first is used as the key; because XOR works both ways, 75 Xor 10 and 10 Xor 75
                ' both give 65, so the order does not change the result.
                result = result & Chr(c Xor t)
                b = True
            End If
        Next
        Dim sr As New System.IO.StringReader(result)
        ' Existing konfigT rows are removed first so the loaded row becomes Rows(0); rows in other
        ' tables are not cleared before ReadXml.
        ds.Tables("konfigT").Rows.Clear()
        ' ReadXml fills the existing tables from the decoded XML; if it holds no konfigT row, the
        ' properties have no Rows(0) to read.
        ds.ReadXml(sr)
    End Sub

#End Region
    ''' <summary>
    ''' Writes empty or zero defaults through the property setters into Rows(0); columns it does not
    ''' touch, such as port, database, language, encryption and the iServer fields, keep whatever
    ''' they held, and for a new row the getters fall back to their DBNull defaults where they have
    ''' one.
    ''' </summary>
    Public Sub CreateNew()
        Me.smtp_Server = ""
        Me.smtp_From = ""
        Me.smtp_To = ""
        Me.smtp_Subject = ""
        Me.autologin_Login = ""
        ' Goes through the masking property's setter, which stores the given value as is, so the
        ' stored autologin password becomes "".
        Me.autologin_Password = ""
        Me.OfficeID = 0
        Me.SQLHostname = ""
        Me.SQLLogin = ""
        Me.SQLPassword = ""
        Me.NUHostname = ""
        Me.NULogin = ""
        Me.NUPassword = ""
        Me.mod_reservation = False
        Me.mod_finance = False
        Me.mod_travelmaking = False
        Me.mod_travelin = False
        Me.mod_flighttickets = False
        Me.mod_bookkeeping = False
        Me.mod_insurance = False
        Me.mod_leadersinfo = False
        Me.mod_b2b = False
        Me.mod_b2c = False
        Me.mod_stock = False
        Me.mod_humanres = False
        Me.mod_complaint = False
        ' Comes last because each setter above clears saved, so setting it earlier would be
        ' overwritten.
        Me.saved = True

    End Sub
End Class
