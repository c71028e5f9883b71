''' <summary>
''' Fills and runs an About dialog. On load it reads the latest update release date, module code and
''' active center name from the database. It lists each enabled module and the file version of every
''' .exe and .dll in the startup folder. Two toggle buttons swap the default panel for a components
''' panel or a contributors panel. The contributors panel drives a scrolling-text timer, which runs
''' only while that panel is open. A third button looks up MSInfo32 in the registry and starts it,
''' and another opens a support web page.
''' </summary>
Public Class daldelorAbout

  Private Sub daldelorAbout_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
    Dim currentDir As New IO.DirectoryInfo(Application.StartupPath)

    Label4.Text = Label4.Text.Replace("{1}", Now.Year.ToString())

    ' Briefly showing the contributors panel, stopping its scroll timer, then hiding it again
    ' leaves the panel closed with a stopped timer. ContributorsBTN_Click then starts from the
    ' hidden state.
    ContributorsPanel.Visible = True
    ScrollText.tmrScroll.Stop()
    ContributorsPanel.Visible = False

    OKBTN.Select()
    OKBTN.Focus()

    ' Takes the newest update row, by highest id, that has a non-empty program version. Its
    ' release date is shown next to the version number.
    Dim UpdateVersionDate As String = CaltaVik.Globals.ExecuteScalar("SELECT TOP 1 update_ReleaseDate FROM istUpdate WHERE update_ProgramVersion<>'' ORDER BY update_UniId DESC", Nothing, False)
    Dim ModuleCode As Integer = CaltaVik.Globals.ExecuteScalar("SELECT TOP 1 centerconf_ModuleCode FROM istCenterConfig ORDER BY centerconf_UniId DESC", Nothing, False)

    'Vesó informálc
    If Not IsNothing(UpdateVersionDate) Then
      VersionLB.Text = CaltaVik.Globals.Version.ToString() + " (" + UpdateVersionDate + ")"
    Else
      VersionLB.Text = CaltaVik.Globals.Version.ToString()
    End If

    FrameworkVersionLB.Text = Environment.Version.ToString

    'Névjegy információk feltöltése
    LicenseLB.Text = CaltaVik.Globals.ExecuteScalar("SELECT center_Name FROM istCenter WHERE center_sysactive=1", Nothing, False) + Environment.NewLine + Environment.NewLine

    If Not IsNothing(ModuleCode) Then
      ' Pads the code to ten digits, so 123 shows as 0000000123.
      LicenseLB.Text += "Termékazonosító: " + ModuleCode.ToString.PadLeft(10, "0"c)
    End If

    'Modulok
    If CaltaVik.Globals.EnabledModules.Reservation Then ModulesLV.Items.Add("Foglalás")
    If CaltaVik.Globals.EnabledModules.Finance Then ModulesLV.Items.Add("Pénzügy")
    If CaltaVik.Globals.EnabledModules.Travelmaking Then ModulesLV.Items.Add("Utazásszervezés")
    If CaltaVik.Globals.EnabledModules.Travelin Then ModulesLV.Items.Add("Beutazás")
    If CaltaVik.Globals.EnabledModules.FlightTickets Then ModulesLV.Items.Add("Repülőjegy értékesítés")
    If CaltaVik.Globals.EnabledModules.BookKeeping Then ModulesLV.Items.Add("Könyvelési adatok feladása")
    If CaltaVik.Globals.EnabledModules.Insurance Then ModulesLV.Items.Add("Biztosítás")
    If CaltaVik.Globals.EnabledModules.LeadersInfo Then ModulesLV.Items.Add("Vezetői információk")
    If CaltaVik.Globals.EnabledModules.B2B Then ModulesLV.Items.Add("B2B értékesítés")
    If CaltaVik.Globals.EnabledModules.B2C Then ModulesLV.Items.Add("B2C értékesítés")
    If CaltaVik.Globals.EnabledModules.Stock Then ModulesLV.Items.Add("Készletkezelés")
    If CaltaVik.Globals.EnabledModules.HR Then ModulesLV.Items.Add("Humán erőforrás")
    If CaltaVik.Globals.EnabledModules.Complaint Then ModulesLV.Items.Add("Reklamáció")

    'Komponensek
    Dim fi As IO.FileInfo
    Dim afis() As IO.FileInfo
    Dim fiVersionInfo As FileVersionInfo

    ' Executables are added first, then libraries. Each row is the file name with its file version
    ' as a sub-item.
    afis = currentDir.GetFiles("*.exe")
    For Each fi In afis

      fiVersionInfo = FileVersionInfo.GetVersionInfo(fi.FullName)
      AssemblysLV.Items.Add(fi.Name).SubItems.Add(fiVersionInfo.FileVersion)

    Next

    afis = currentDir.GetFiles("*.dll")
    For Each fi In afis

      fiVersionInfo = FileVersionInfo.GetVersionInfo(fi.FullName)
      AssemblysLV.Items.Add(fi.Name).SubItems.Add(fiVersionInfo.FileVersion)

    Next

  End Sub

  Private Sub OKBTN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OKBTN.Click
    Me.Close()
  End Sub

  Private Sub SystemInfoBTN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SystemInfoBTN.Click
    Dim msInfoPath As String = String.Empty

    ' MSInfo32 is launched only when the lookup finds an existing file.
    If GetMsinfo32Path(msInfoPath) Then StartSysInfo(msInfoPath)
  End Sub

  Private Sub ComponentInfoBTN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComponentInfoBTN.Click

    If AssemblysPanel.Visible Then
      Me.ComponentInfoBTN.Text = "Komponensinfó >"
    Else
      Me.ComponentInfoBTN.Text = "Komponensinfó <"
    End If
    Me.ContributorsBTN.Visible = AssemblysPanel.Visible
    Me.DefaultPanel.Visible = AssemblysPanel.Visible
    Me.AssemblysPanel.Visible = Not AssemblysPanel.Visible

  End Sub

  Private Sub SupportInfoBTN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SupportInfoBTN.Click
    System.Diagnostics.Process.Start("http://www.caltavik.example/kapcsolat.htm?chid=2")
  End Sub

  Private Sub ContributorsBTN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ContributorsBTN.Click

    If ContributorsPanel.Visible Then
      Me.ContributorsBTN.Text = "Közreműködők >"
      ' The scroll timer is stopped whenever the contributors panel closes and started when it
      ' opens. This keeps scrolling limited to while the panel is visible.
      ScrollText.tmrScroll.Stop()
    Else
      Me.ContributorsBTN.Text = "Közreműködők <"
      ScrollText.tmrScroll.Start()
    End If
    ' As with the components toggle, the old visibility is read before the flip. The components
    ' button and the default panel are hidden while contributors are shown.
    Me.ComponentInfoBTN.Visible = ContributorsPanel.Visible
    Me.DefaultPanel.Visible = ContributorsPanel.Visible
    Me.ContributorsPanel.Visible = Not ContributorsPanel.Visible

  End Sub

#Region " SysInfo Implementation "

  ''' <summary>
  ''' Any exception from starting the process is caught and discarded, so nothing is reported to the
  ''' user.
  ''' </summary>
  Private Sub StartSysInfo(ByVal strSysInfo As String)
    Try
      System.Diagnostics.Process.Start(strSysInfo)
    Catch eStart As Exception

    End Try
  End Sub

  ''' <summary>
  ''' Tries the MSInfo key's Path value as a full executable path first. If that value is absent, it
  ''' joins the Shared Tools Location MSInfo folder with MSInfo32.exe. It returns True only when the
  ''' resulting file exists, leaving that path in strPath.
  ''' </summary>
  Public Function GetMsinfo32Path(ByRef strPath As String) As Boolean
    ' Set default value for return path
    strPath = String.Empty

    Dim objResult As Object = Nothing

    Dim rkTest As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.LocalMachine
    If rkTest IsNot Nothing Then
      rkTest = rkTest.OpenSubKey("Software\Microsoft\Shared Tools\MSInfo")

      If Not rkTest Is Nothing Then
        objResult = rkTest.GetValue("Path")
        rkTest.Close()
      End If
      If objResult Is Nothing Then
        rkTest = Microsoft.Win32.Registry.LocalMachine.OpenSubKey("Software\Microsoft\Shared Tools Location")
        If rkTest IsNot Nothing Then
          objResult = rkTest.GetValue("MSInfo")
          rkTest.Close()
          If objResult IsNot Nothing Then
            strPath = System.IO.Path.Combine(objResult.ToString, "MSInfo32.exe")
          End If
        End If
      Else
        strPath = objResult.ToString()
      End If

      ' An empty or malformed path makes FileInfo throw ArgumentException. In that case strPath is
      ' reset to empty and the function falls through to return False.
      Try
        Dim fiTest As New System.IO.FileInfo(strPath)
        Return fiTest.Exists()
      Catch ePath As ArgumentException
        strPath = String.Empty
      End Try
    End If

    Return False
  End Function

#End Region

End Class
