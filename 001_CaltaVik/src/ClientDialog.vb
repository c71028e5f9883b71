''' <summary>
''' Lets the user pick one client tied to a reservation and hands back that client's id. On load it
''' reads the reservation's res_Several flag. When the flag is set, it lists either the
''' reservation's tour-operator client or the clients on its detail rows. When it is not set, it
''' gathers the clients reached through program services, accommodations and transport lines. The
''' rows are merged by id, sorted by name and bound to ClientLB, and the caller then checks
''' DialogResult and reads Client_TechId.
''' </summary>
Public Class ClientDialog

    ''' <summary>
    ''' Runs the one-argument constructor first, so InitializeComponent has run before
    ''' unireptype_UniId is stored.
    ''' </summary>
    Public Sub New(ByVal Reservation_TechId As Integer, ByVal unireptype_UniId As Integer)
        MyClass.New(Reservation_TechId)
        Me.unireptype_UniId = unireptype_UniId

    End Sub

    ''' <summary>
    ''' Used on its own, this leaves unireptype_UniId at 0, so the tour-operator branch in the Load
    ''' handler is never taken.
    ''' </summary>
    Public Sub New(ByVal Reservation_TechId As Integer)
        MyBase.New()
        Me.Reservation_TechId = Reservation_TechId

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
    End Sub

    Private Reservation_TechId As Integer

    Private unireptype_UniId As Integer

    ''' <summary>
    ''' Comes from the list box's ValueMember, so it holds a client_TechId, or Nothing when no row
    ''' is selected.
    ''' </summary>
    Public ReadOnly Property Client_TechId() As Object
        Get
            Return ClientLB.SelectedValue
        End Get
    End Property

    Private Sub ClientDialog_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim ClientDT As New DataTable
        Dim Client3DT As New DataTable

        ' The flag decides which set of client queries runs.
        If CBool(ExecuteScalar("SELECT res_Several FROM istReservation WHERE res_sysactive=1 AND res_TechId=" + Reservation_TechId.ToString, Nothing, False)) Then
            Dim res_client_TechId_TourOperator As Integer
            Dim res_client_TechId_Sales As Integer

            res_client_TechId_TourOperator = CInt(ExecuteScalar("SELECT res_client_TechId_TourOperator FROM istReservation WHERE res_SysActive=1 AND res_TechId=" + CStr(Reservation_TechId), Nothing, False))
            res_client_TechId_Sales = CInt(ExecuteScalar("SELECT res_client_TechId_Sales FROM istReservation WHERE res_SysActive=1 AND res_TechId=" + CStr(Reservation_TechId), Nothing, False))

            ' The tour-operator client is listed alone only for type 1 and only when it differs
            ' from the sales client. For example, if both ids are 5, the Hotel query below runs
            ' instead.
            If unireptype_UniId = 1 AndAlso Not res_client_TechId_Sales = res_client_TechId_TourOperator Then
                ExecuteReader("SELECT DISTINCT client_TechId, REPLACE(REPLACE(client_Name, CHAR(13), ''), CHAR(10),'') AS client_Name " & _
                            "FROM istClient WHERE client_SysActive=1 " & _
                            "AND client_TechId=" + CStr(res_client_TechId_TourOperator), Nothing, ClientDT, False, Nothing, -1)
            Else
                'Hotel
                ExecuteReader("SELECT DISTINCT client_TechId, REPLACE(REPLACE(client_Name, CHAR(13), ''), CHAR(10),'') AS client_Name " & _
                            "FROM istReservationDetail, istClient WHERE client_TechId=resdet_client_TechId " & _
                            "AND client_SysActive=1 " & _
                            "AND resdet_res_TechId=" + Reservation_TechId.ToString, Nothing, ClientDT, False, Nothing, -1)

            End If

        Else
            'Ha Szabad foglalás
            'Szoba
            ExecuteReader("SELECT DISTINCT client_TechId, REPLACE(REPLACE(client_Name, CHAR(13), ''), CHAR(10),'') AS client_Name " & _
                    "FROM istReservationDetail,istProgramService, istClient WHERE resdet_progserv_UniId=progserv_UniId " & _
                    "AND client_TechId=progserv_client_TechId " & _
                    "AND client_SysActive=1 " & _
                    "AND resdet_res_TechId=" + Reservation_TechId.ToString, Nothing, ClientDT, False, Nothing, -1)

            'Szállás
            ExecuteReader("SELECT DISTINCT client_TechId, REPLACE(REPLACE(client_Name, CHAR(13), ''), CHAR(10),'') AS client_Name " & _
                    "FROM istReservationDetail,istProgramService, istAccomodation, istClient WHERE resdet_progserv_UniId=progserv_UniId " & _
                    "AND progserv_accom_UniId=accom_UniId " & _
                    "AND client_TechId=accom_client_TechId " & _
                    "AND client_SysActive=1 " & _
                    "AND resdet_res_TechId=" + Reservation_TechId.ToString, Nothing, ClientDT, False, Nothing, -1)

            'Vonal
            ExecuteReader("SELECT DISTINCT client_TechId, REPLACE(REPLACE(client_Name, CHAR(13), ''), CHAR(10),'') AS client_Name " & _
                   "FROM istReservationDetail, istReservationDetailCont, istTransportLine, " & _
                   "istTransportCont, istClient " & _
                   "WHERE resdet_UniId = resdetcont_resdet_UniId " & _
                   "AND transcont_transline_UniId = transline_UniId " & _
                   "AND resdetcont_transcont_UniId = transcont_UniId " & _
                   "AND client_TechId = transline_client_TechId " & _
                   "AND client_SysActive = 1 " & _
                   "AND resdet_res_TechId=" + Reservation_TechId.ToString, Nothing, ClientDT, False, Nothing, -1)

        End If

        ' Fills Client3DT with the client_TechId and client_Name columns that ImportRow needs. Any
        ' rows this query returns come before the imported ones.
        ExecuteReader("SELECT client_TechId, client_Name FROM istClient WHERE client_TechId=-10", Nothing, Client3DT, False, Nothing, -1)

        Dim dr As DataRow

        ' All of the queries above pass ClientDT, and DISTINCT only removes duplicates inside one
        ' query. This loop copies a client only if its id is not already in Client3DT, so one
        ' client reached by two paths shows up once.
        For Each dr In ClientDT.Rows
            ' For example, the filter for id 42 is "client_TechId=42", and a match means the row
            ' is skipped.
            If Client3DT.Select("client_TechId=" + dr("client_TechId").ToString).Length = 0 Then
                Client3DT.ImportRow(dr)
            End If
        Next


        ' Sorting the default view orders the list by name without reordering the table's rows.
        Dim ClientDV As DataView = Client3DT.DefaultView

        With ClientDV
            .Sort = "client_Name"
        End With

        With ClientLB
            .DataSource = ClientDV
            .DisplayMember = "client_Name"
            .ValueMember = "client_TechId"
        End With

        ' With no rows the list is empty, so disabling OK keeps the caller from getting an OK
        ' result with a Nothing id.
        OKBTN.Enabled = Client3DT.Rows.Count > 0
    End Sub

    Private Sub OKBTN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OKBTN.Click
        ' The caller reads Client_TechId only after the dialog returns OK.
        Me.DialogResult = DialogResult.OK

        Me.Close()

    End Sub

    Private Sub CancelBTN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CancelBTN.Click
        Me.DialogResult = DialogResult.Cancel

        Me.Close()
    End Sub
End Class
