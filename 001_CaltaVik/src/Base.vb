' Connects this client to a remote Mitenia web service and provides a simple observer base class.
' Observerable keeps a list of IObserver objects and calls Update on each of them. MiteniaComm
' reads the first active center row from istCenter when it is built and sets up the service from
' that row. Login sends the row's credentials, and Logout runs only after a successful Login.
' Every data call follows the same pattern: show MiteniaCommForm, unpack a Hashtable by key,
' forward the values to the service, then hide the form.
Option Strict On
Option Explicit On

Imports CaltaVik.Globals
Imports System.Data
Imports System.Data.SqlClient


Public MustInherit Class Observerable


  ''' <summary>
  ''' Each instance has its own list. The list allows duplicates, so an observer that is added twice
  ''' gets two Update calls per notification.
  ''' </summary>
  Private Observers As ArrayList = New ArrayList()

  Sub AddObserver(ByVal Observer As IObserver)
    Observers.Add(Observer)
  End Sub

  Sub RemoveObserver(ByVal Observer As IObserver)
    ' Removes only the first matching entry and does nothing if the observer is not in the list.
    Observers.Remove(Observer)
  End Sub

  Sub RemoveAllObservers()
    Observers.Clear()
  End Sub

  Protected Sub NotifyAll()
    Dim Observer As IObserver
    ' Observers are called in the order they were added. If an Update call adds or removes
    ' observers, the ArrayList enumerator throws InvalidOperationException.
    For Each Observer In Observers
      Observer.Update()
    Next
  End Sub

  Protected Sub NotifyAll(ByVal args As Object)
    Dim Observer As IObserver
    For Each Observer In Observers
      ' The same args object goes to every observer unchanged.
      Observer.Update(args)
    Next
  End Sub

End Class

Public Class MiteniaComm


#Region " Persistent variables "

  ''' <summary>
  ''' Stays Nothing if setup returns Nothing, in which case each call below skips the service and
  ''' returns Nothing, or False from Login.
  ''' </summary>
  Private MiteniaService As hu.caltavik.mitenia.MiteniaService
  ''' <summary>
  ''' Only a successful ClientLogin sets this flag, and it decides whether Logout contacts the
  ''' service.
  ''' </summary>
  Private logged_in As Boolean = False
  Private MiteniaCommForm As New MiteniaCommForm
  ''' <summary>
  ''' Holds the credentials and tech id that Login reads from the row.
  ''' </summary>
  Private CenterRow As DataRow

#End Region

#Region " Constructors "

  Public Sub New()
    Dim strSQL As String
    Dim dt As DataTable

    ' With no ORDER BY, it is not fixed which active center is used when several exist. With none,
    ' Rows(0) throws and no MiteniaComm can be built.
    strSQL = "SELECT TOP 1 * FROM istCenter WHERE center_SysActive=1"
    dt = ExecuteReader(strSQL, Nothing, Nothing, False, Nothing, -1)
    CenterRow = dt.Rows(0)

    MiteniaService = SetUpMiteniaService(CenterRow)

  End Sub

#End Region

#Region " Public functions "

  Public Function Login() As Boolean

    Dim ClientLogin_result As Boolean = False

    Me.MiteniaCommForm.MessageLabel.Text = GetMessage(361)
    Me.MiteniaCommForm.Show()
    ' DoEvents lets the form paint its message before the blocking service call starts.
    Application.DoEvents()

    If Not IsNothing(Me.MiteniaService) Then 'Nem kapcsolodik a MiteniaService-hez
      If Me.MiteniaService.ClientLogin(GetIPAddress() & " (" & Environment.MachineName & ")", CType(Me.CenterRow("center_NALogin"), Byte()), CType(Me.CenterRow("center_NAPassword"), Byte()), CInt(Me.CenterRow("center_TechId"))) Then
        logged_in = True
        ClientLogin_result = True
      End If
    End If

    Me.MiteniaCommForm.Hide()

    Return ClientLogin_result

  End Function

  Public Function GetCatalogProgram() As DataSet

    GetCatalogProgram = Nothing
    Me.MiteniaCommForm.MessageLabel.Text = "Adatok lekérése a Nutráról."
    Me.MiteniaCommForm.Show()
    Application.DoEvents()

    If Not IsNothing(Me.MiteniaService) Then 'Nem kapcsolodik a MiteniaService-hez
      GetCatalogProgram = Me.MiteniaService.GetCatalogProgram()
    End If
    Me.MiteniaCommForm.Hide()

  End Function

  Public Function GetServices(ByVal args As Hashtable) As DataSet

    GetServices = Nothing
    Me.MiteniaCommForm.MessageLabel.Text = "Adatok lekérése a Nutráról."
    Me.MiteniaCommForm.Show()
    Application.DoEvents()

    If Not IsNothing(Me.MiteniaService) Then 'Nem kapcsolodik a MiteniaService-hez

      ' A missing key yields Nothing, which CInt turns into 0 and CDate turns into 1/1/0001
      ' without raising an error, so a wrong key name reaches the service silently.
      Dim trag_UniId As Integer = CInt(args("trag_UniId"))
      Dim DateFrom As Date = CDate(args("DateFrom"))
      Dim DateTo As Date = CDate(args("DateTo"))
      Dim program_UniId As Integer = CInt(args("program_UniId"))
      Dim ServiceFilterType As Short = CShort(args("ServiceFilterType"))
      Dim DateFilterType As Short = CShort(args("DateFilterType"))

      GetServices = Me.MiteniaService.GetServices(trag_UniId, DateFrom, DateTo, program_UniId, ServiceFilterType, DateFilterType)
    End If
    Me.MiteniaCommForm.Hide()

  End Function

  Public Function GetTransportStages(ByVal args As Hashtable) As DataSet

    GetTransportStages = Nothing
    Me.MiteniaCommForm.MessageLabel.Text = "Adatok lekérése a Nutráról."
    Me.MiteniaCommForm.Show()
    Application.DoEvents()
    If Not IsNothing(Me.MiteniaService) Then 'Nem kapcsolódik a MiteniaService-hez

      Dim trag_UniId As Integer = CInt(args("trag_UniId"))
      ' If the key is missing, Nothing arrays and DataSets are passed on to the service as they
      ' are.
      Dim TurnTransGroupId As String() = CType(args("TurnTransGroupId"), String())
      Dim OnlyTransport As Boolean = CBool(args("OnlyTransport"))
      Dim ReservationDS As DataSet = CType(args("ReservationDS"), DataSet)

      GetTransportStages = Me.MiteniaService.GetTransportStages(trag_UniId, TurnTransGroupId, OnlyTransport, ReservationDS)
    End If
    Me.MiteniaCommForm.Hide()

  End Function

  Public Function GetAccomCont(ByVal args As Hashtable) As DataSet

    GetAccomCont = Nothing
    Me.MiteniaCommForm.MessageLabel.Text = "Adatok lekérése a Nutráról."
    Me.MiteniaCommForm.Show()
    Application.DoEvents()
    If Not IsNothing(Me.MiteniaService) Then 'Nem kapcsolódik a MiteniaService-hez

      Dim trag_UniId As Integer = CInt(args("trag_UniId"))
      Dim DateFrom As Date = CDate(args("DateFrom"))
      Dim DateTo As Date = CDate(args("DateTo"))
      Dim accomroomtype_UniId As Integer = CInt(args("accomroomtype_UniId"))

      GetAccomCont = Me.MiteniaService.GetAccomCont(trag_UniId, DateFrom, DateTo, accomroomtype_UniId)
    End If
    Me.MiteniaCommForm.Hide()

  End Function

  Public Function ReservationSending(ByVal args As Hashtable) As DataSet

    ReservationSending = Nothing
    Me.MiteniaCommForm.MessageLabel.Text = "Foglalás mentése a Nutrára"
    Me.MiteniaCommForm.Show()
    Application.DoEvents()
    If Not IsNothing(Me.MiteniaService) Then 'Nem kapcsolódik a MiteniaService-hez

      Dim trag_UniId As Integer = CInt(args("trag_UniId"))
      ' The key must be spelled "ResevationXML" exactly as the caller stores it.
      Dim ResevationXML As String = CStr(args("ResevationXML"))

      ReservationSending = Me.MiteniaService.ReservationSending(trag_UniId, ResevationXML)
    End If
    Me.MiteniaCommForm.Hide()

  End Function


  Public Sub Logout()

    ' Before a successful Login, or on a second call, nothing happens.
    If Me.logged_in Then
      Me.MiteniaCommForm.MessageLabel.Text = GetMessage(362)
      Me.MiteniaCommForm.Show()
      Application.DoEvents()
      ' The string returned by the service is shown to the user, and the flag is cleared only
      ' after that call returns.
      MsgBox(Me.MiteniaService.Logout()) 'Most azért stringet ad vissza, hogy ha kell lehessen üzentben is.
      logged_in = False
      Me.MiteniaCommForm.Hide()
    End If

  End Sub

#End Region

End Class
