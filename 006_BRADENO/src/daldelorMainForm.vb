' Starts the desktop application and hosts the main form's shared startup state. Main lets only
' one copy run unless the working directory holds more than one .cfg file. It then records the
' assembly version, shows a splash screen and checks the .NET runtime. ReadConfig builds the SQL
' connection string and resolves the office, CheckForUpdates and CheckSystemTime can stop startup,
' and DoLogin sets the user and permissions. The main form then runs in a loop until FinalExit is
' True. These steps share state through the shared fields below and the imported Globals module,
' so their order matters.
Imports CaltaVik.Globals
Imports System.Drawing.Printing
Imports System.IO
Imports System.Threading
Imports CaltaVik.DayTime

Partial Public Class daldelorMain

    Inherits CaltaVik.MainForm

    ''' <summary>
    ''' Main's loop creates and runs a fresh form until this is True. Because it defaults to True, a
    ''' single Application.Run ends the program unless something sets it to False before the form
    ''' closes.
    ''' </summary>
    Public Shared FinalExit As Boolean = True
    ''' <summary>
    ''' Localized strings are looked up by their English text as the key, and the UI culture set in
    ''' Main chooses the translation.
    ''' </summary>
    Private Shared ReadOnly res As New Resources.ResourceManager("BRADENO.MyResources", GetType(daldelorMain).Assembly)
    ''' <summary>
    ''' These shared reservation settings are set once, when the type loads, to today's date and
    ''' year, and they keep their values when Main's loop builds a new form.
    ''' </summary>
    Public Shared ReservationYearType As Integer = 1
    Public Shared ReservationFrom As Date = Now.Date
    Public Shared ReservationTo As Date = Now.Date
    Public Shared ReservationYear As Integer = Now.Year

    Public ExitReason As CaltaVik.Enums.MainFormExitReason = CaltaVik.Enums.MainFormExitReason.None
    ''' <summary>
    ''' Instance tables, unlike the shared fields, start empty again for each form that Main's loop
    ''' creates.
    ''' </summary>
    Private CashIn_DataTable As New DataTable
    Private CashOut_DataTable As New DataTable
    Private CashRegToken_Datatable As New DataTable
    Private CashRegCreditCard_Datatable As New DataTable
    Private CashRegCreditCardQUALARA_Datatable As New DataTable
    Private CashRegCreditCardDiscountAirline_Datatable As New DataTable
    Private CashRegBank_Datatable As New DataTable
    Private CenterTable As New DataTable
    Public BKSDateFrom As Date = Today
    Public BKSDateTo As Date = Today

#Region "Program Run"

    ''' <summary>
    ''' ReadConfig fills this with FromString, and DoLogin hands it to LoginForm.
    ''' </summary>
    Public Shared konfig As New CaltaVik.BradeNoConfig(New CaltaVik.BradeNoConfigDS)
    Public Shared konfig_loaded As Boolean = False
    Public Shared LoggedIn As Boolean = False
    Public Shared AutoLogin As Boolean = False

    ''' <summary>
    ''' Finds active update rows whose version the server-side VersionCompare ranks as 1 against the
    ''' running Version. It needs Version to be set first, which Main does before calling it.
    ''' </summary>
    Private Shared Function CheckForUpdates() As Boolean
        Dim Q As String = "SELECT * FROM istUpdate WHERE update_SysActive=1 AND update_ProgramVersion<>'' AND " & _
            "[dbo].[VersionCompare](update_ProgramVersion, '" & Version.ToString & "')=1 AND update_ReleaseDate<='" & DateTime2SQL(Now) & "'"
        Dim UpdateDT As DataTable = ExecuteReader(Q, Nothing, Nothing, True, Nothing, -1)
        If UpdateDT.Rows.Count > 0 Then
            For Each R As DataRow In UpdateDT.Rows
                ' This test is strict, while the query uses <=, so a row released at exactly the
                ' same moment as Now passes the query but not this check.
                If Now > CDate(R.Item("update_ReleaseDate")) Then
                    Return True
                End If
            Next
        End If
        Return False
    End Function

    ''' <summary>
    ''' Picks the .cfg file, loads konfig, builds the connection string and resolves the office. It
    ''' returns False only when the user cancels the file choice; a missing file and every caught
    ''' error log a message and End the process.
    ''' </summary>
    Private Shared Function ReadConfig(ByVal spl As Splash) As Boolean

        SPL.SetText(res.GetString("Searching for config file..."))
        ' Only the current working directory is searched, so the program must be started from the
        ' folder that holds its config.
        Dim F() As String = Directory.GetFiles(Directory.GetCurrentDirectory, "*.cfg")
        ' ha nincs konfig fájl
        If F.Length = 0 Then
            Log(Nothing, "A konfig fájl nem található!", "daldelorMain")
            End
        End If
        ' csak egy konfig fájl van, akkor azt olvassuk be
        Dim S As String
        If F.Length = 1 Then
            S = F(0)
        Else        ' több konfig fájl is van, a user választ
            Dim SelF As New daldelorSelectConfigFile
            SelF.FilesCB.BeginUpdate()
            SelF.FilesCB.Items.Clear()

            For Each FileName As String In F
                SelF.FilesCB.Items.Add(New FileInfo(FileName).Name)
            Next

            SelF.FilesCB.EndUpdate()
            SelF.FilesCB.SelectedIndex = 0
            If SelF.ShowDialog = DialogResult.OK Then
                ' The combo box holds file names only, so the name is joined back onto the current
                ' directory.
                S = Directory.GetCurrentDirectory & "\" & SelF.FilesCB.SelectedItem
            Else
                Return False
            End If
        End If

        ' előkészítések
        SPL.SetText(res.GetString("Connecting to SQL server..."))

        Dim f1 As FileStream = Nothing
        Dim r1 As StreamReader = Nothing
        Dim S2 As String = Nothing

        Try
            FinanceYear = Now.Year

            ' konfig file beolvasása
            f1 = New FileStream(S, IO.FileMode.Open)
            r1 = New StreamReader(f1)
            konfig.FromString(r1.ReadToEnd)
            ' Connection String összeállítása
            CaltaVik.Globals.ConnectionString = "connection timeout=#TIMEOUT#;packet size=#PCKSIZE#;user id=#LOGIN#;data source=#SQLSERVER#;persist security info=False;initial catalog=#DATABASE#;password=#PASSWORD#;encrypt=#ENCRYPT#"
            CaltaVik.Globals.ConnectionString = CaltaVik.Globals.ConnectionString.Replace("#SQLSERVER#", konfig.SQLHostname & "," & konfig.SQLPort.ToString)
            CaltaVik.Globals.ConnectionString = CaltaVik.Globals.ConnectionString.Replace("#LOGIN#", konfig.SQLLogin)
            CaltaVik.Globals.ConnectionString = CaltaVik.Globals.ConnectionString.Replace("#PASSWORD#", konfig.GetSQLpassword)
            CaltaVik.Globals.ConnectionString = CaltaVik.Globals.ConnectionString.Replace("#DATABASE#", konfig.SQLDatabase)
            CaltaVik.Globals.ConnectionString = CaltaVik.Globals.ConnectionString.Replace("#TIMEOUT#", konfig.SQLTimeOut)
            CaltaVik.Globals.ConnectionString = CaltaVik.Globals.ConnectionString.Replace("#PCKSIZE#", konfig.SQLPacketSize)
            CaltaVik.Globals.ConnectionString = CaltaVik.Globals.ConnectionString.Replace("#ENCRYPT#", konfig.SQLEncryption)

            ' The connection object is only created here; the office query below is the first use
            ' of it.
            Connection = New SqlClient.SqlConnection(CaltaVik.Globals.ConnectionString)

            ' Office tech ID feldolgozása
            S2 = "SELECT office_center_TechId, office_Name FROM istOffice WHERE office_TechId = " & konfig.OfficeID.ToString & " AND office_SysActive=1"
            Dim DT As DataTable = ExecuteReader(S2, Connection, Nothing, True, Nothing, -1)
            ' With no active office row for the configured ID, the code throws, and the matching
            ' Catch logs the error and ends the process.
            If DT.Rows.Count < 1 Then
                Throw New OfficeNotFoundException(konfig.OfficeID)
            End If

            CenterTechID = DT.Rows(0).Item("office_center_TechId")

            OfficeTechID_Client = konfig.OfficeID
            CaltaVik.Globals.OfficeTechID_Client = konfig.OfficeID
            OfficeName_Client = DT.Rows(0).Item("office_Name")
            ' The view office starts equal to the client office from the config.
            OfficeTechId_View = OfficeTechID_Client
            OfficeName_View = OfficeName_Client
            CaltaVik.Globals.DataAdapterTimeout = konfig.DATimeOut


            konfig_loaded = True
            Return True

        Catch exOfficeNotFound As OfficeNotFoundException
            Log(exOfficeNotFound, "Konfig file hiba: ismeretlen irodába történt belépési kísérlet.", "daldelorMain", S2)
            End
        Catch ExF As FileNotFoundException
            Log(ExF, "A konfig fájl nem található!", "daldelorMain", S2)
            End
        Catch ExS As SqlClient.SqlException
            Log(ExS, "Az SQL szerver nem elérhető!", "daldelorMain", S2)
            End
        Catch Ex As Exception
            Log(Ex)
            End
        Finally
            If Not IsNothing(r1) Then r1.Close()
            If Not IsNothing(f1) Then f1.Close()
        End Try
    End Function

    ''' <summary>
    ''' LoginForm may already report a completed login right after construction. In that case no
    ''' dialog is shown and AutoLogin is set.
    ''' </summary>
    Private Shared Function DoLogin(ByVal sender As Object, ByVal e As System.EventArgs) As Boolean
        Dim retVal As Boolean = True

        Dim LoginF As New LoginForm(konfig)
        If LoginF.AuthReady <> CaltaVik.Enums.LoginForm.AuthResult.Login Then
            LoginF.ShowDialog()
        Else
            AutoLogin = True
        End If

        If LoginF.AuthReady = CaltaVik.Enums.LoginForm.AuthResult.Login Then
            User_Logged = LoginF.getUser
            User_View = User_Logged

            CaltaVik.Globals.UserTechIdLogged = User_Logged.TechId
            CaltaVik.Globals.LoadPermissions(CaltaVik.Globals.UserTechIdLogged)
            LoggedIn = True
        Else
            ' On a failed login, permissions are loaded for user ID 0 and LoggedIn is cleared.
            CaltaVik.Globals.UserTechIdLogged = 0
            CaltaVik.Globals.LoadPermissions(CaltaVik.Globals.UserTechIdLogged)
            retVal = False
            LoggedIn = False
        End If
        LoginF.Dispose()
        Return retVal

    End Function

    ''' <summary>
    ''' Returns True when the local clock is within 30 minutes, either way, of a reference time. For
    ''' example, local 10:00 against a reference of 10:29 gives 29 minutes and passes, while 10:30
    ''' gives 30 and fails.
    ''' </summary>
    Private Shared Function CheckSystemTime() As Boolean
        Dim dtTime As Date

        ' Ha a konfig fájlban az szerepel, hogy a gép idejét
        ' az internetről kell autamtikus feltölteni, akkor onnan
        ' elkérjük az időt
        If konfig.Internet_Time Then
            dtTime = GetTime.ToLocalTime
        Else    ' nincs feltöltve internetről
            dtTime = Nothing
        End If

        ' A default Date from either branch falls back to the SQL server's GETDATE().
        If dtTime = Nothing Then
            Dim SQLstr As String = "SELECT GETDATE()"
            dtTime = ExecuteScalar(SQLstr, Nothing, False)
        End If

        ' kiszámítjuk az eltérést, ha kell
        Dim ts As TimeSpan = Now.Subtract(dtTime)
        Return (Math.Abs(ts.TotalMinutes) < 30)
    End Function

    ''' <summary>
    ''' Windows Forms needs a single-threaded apartment on the UI thread.
    ''' </summary>
    <STAThread()> _
    Public Shared Sub Main()

        ' Single Instance ellenőrzése
        Dim onlyInstance As Boolean
        ' onlyInstance comes back True only when this process created the named mutex and now owns
        ' it.
        Dim mutex As New Mutex(True, "QuaveVo3", onlyInstance)

        Dim Dir As New DirectoryInfo(Environment.CurrentDirectory)
        Dim files() As FileInfo = Dir.GetFiles("*.cfg")

        ' Kap e magának egy single zárat? Ha nem, akkor van már egy példányban futó verzió program
        If (onlyInstance = True) Or files.Length > 1 Then

            ' PROGRAMVERZIÓ BETÖLTÉSE stb
            Dim ass As Reflection.Assembly = Reflection.Assembly.GetExecutingAssembly
            ' The version is rebuilt from its four parts and then used by the splash screen, the
            ' report label and CheckForUpdates.
            Version = New Version(ass.GetName.Version.Major, ass.GetName.Version.Minor, ass.GetName.Version.Build, ass.GetName.Version.Revision)
            VersionInReport = "QuaveVo 3  (v" & Version.ToString & ")"

            ' SPLASH SCREEN
            Dim spl As New Splash
            spl.SetVersion(Version.ToString)
            spl.Show()
            spl.Refresh()

            spl.SetText(".NET keretrendszer ellenőrzése...")
            ' Any runtime version lower than 1.1.4322.2032 shows the message and ends the process.
            If Environment.Version.CompareTo(New Version(1, 1, 4322, 2032)) < 0 Then
                Dim S As String
                S = "A .NET keretrendszer verziószáma nem megfelelő."
                S &= Environment.NewLine
                S &= "Észlelt verzió: " & Environment.Version.ToString
                S &= Environment.NewLine
                S &= "Szükséges verzió: 1.1.4322.2032"
                S &= Environment.NewLine
                S &= "Telepítse a szükséges frissítéseket!"
                MsgBox(S, MsgBoxStyle.Exclamation)
                End
            End If

            ' KONFIG FIJL BEOLVASÁSA
            If ReadConfig(spl) Then
                ' RunTime is set only after the config has loaded.
                RunTime = True

                ' VERZIÓELLENŐRZÉS
                If CheckForUpdates() Then
                    ' A pending update starts the update routine, and the process then ends.
                    daldelorUpdateAlert.InitiateUpdate()
                    End
                End If

                spl.SetText(res.GetString("Checking system time..."))
                If Not CheckSystemTime() Then
                    MsgBox("A rendszer időbeállításával probléma van. A program nem indítható el.", _
                        MsgBoxStyle.Exclamation + MsgBoxStyle.OKOnly, "Rendszeridő hiba")
                    End
                End If

                ' HASZNÁLÓ AZONOSÍTÁSA
                spl.SetText(res.GetString("Login..."))
                If DoLogin(Nothing, Nothing) Then

                    ' PROGRAM FUTTATÁSA ÚJRAINDÍTÁSIG
                    spl.SetText(res.GetString("Starting QuaveVo 3 ..."))
                    ' Each pass sets the UI culture from the logged-in user's locale, then runs a
                    ' new form that reuses the same splash screen.
                    Do
                        Thread.CurrentThread.CurrentUICulture = New Globalization.CultureInfo(User_View.Locale)
                        Dim newdlg As New daldelorMain
                        newdlg.spl = spl
                        Application.Run(newdlg)
                    Loop Until FinalExit
                End If
            End If

            ' Keeps the mutex reachable until this point, so garbage collection cannot release it
            ' while forms are running.
            GC.KeepAlive(mutex)
        Else
            MsgBox(res.GetString("The application is already running."), MsgBoxStyle.Exclamation, "QuaveVo 3")
        End If
    End Sub

    Public Sub New()
        MyBase.New()

        ' The handler is added once per form instance, and Main's loop can create several
        ' instances.
        AddHandler System.Windows.Forms.Application.ThreadException, AddressOf OnThreadException

        ' Kötelező a Windows Form tervező számára.
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Disposes the designer components before the base form.
    ''' </summary>
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

#End Region

#Region " Windows Form Designer generated code "

    'Required by the Windows Form Designer

#End Region

End Class
