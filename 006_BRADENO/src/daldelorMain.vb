' Declares part of the application's main window, a form derived from CaltaVik.MainForm. It holds
' the WithEvents fields for the C1Command menu tree and two Windows Forms timers. It also holds
' process-wide shared state for the offices, users and finance year in play, a kernel32
' SetSystemTime import with the SYSTEMTIME layout it marshals, and a shared SqlConnection with a
' grouped ticket-count query. Because every control field is declared WithEvents, any method of
' this partial class can bind to its events with a Handles clause. Assigning a new object to such
' a field moves those handlers to it.
Imports System.Data.SqlClient
Imports System.Runtime.InteropServices
Partial Public Class daldelorMain
    Inherits CaltaVik.MainForm
    ''' <summary>
    ''' Typed C1CommandMenu despite the _Command suffix, so this is a submenu that holds links
    ''' rather than a single action; the same holds for the next field.
    ''' </summary>
    Friend WithEvents CashReceiptCreditCardQUALARA_Command As C1.Win.C1Command.C1CommandMenu
    Friend WithEvents CashReceiptCreditCardDiscountAirline_Command As C1.Win.C1Command.C1CommandMenu
    ''' <summary>
    ''' A C1CommandLink only places a command inside a menu or toolbar, while the paired C1Command,
    ''' here TravelAgency_Command, is the command object itself.
    ''' </summary>
    Friend WithEvents TravelAgency_MenuItem As C1.Win.C1Command.C1CommandLink
    Friend WithEvents TravelAgency_Command As C1.Win.C1Command.C1Command
    Friend WithEvents EventLog_MenuItem As C1.Win.C1Command.C1CommandLink
    Friend WithEvents EventLog_Command As C1.Win.C1Command.C1Command
    ''' <summary>
    ''' A System.Windows.Forms.Timer raises Tick on the UI thread through the message loop, so its
    ''' handler can touch controls directly, but a slow handler freezes the window; no tick fires
    ''' until the timer is enabled.
    ''' </summary>
    Friend WithEvents UpdateTimer As System.Windows.Forms.Timer
    Friend WithEvents C1Command3 As C1.Win.C1Command.C1Command
    Friend WithEvents PayPrompt_MenuItem As C1.Win.C1Command.C1CommandLink
    Friend WithEvents PayPrompt_Command As C1.Win.C1Command.C1Command
    Friend WithEvents GenerateInvoice_MenuItem As C1.Win.C1Command.C1CommandLink
    Friend WithEvents GenerateInvoice_Command As C1.Win.C1Command.C1Command
    Friend WithEvents PositionNumberOption_MenuItem As C1.Win.C1Command.C1CommandLink
    Friend WithEvents PositionNumberOption_Command As C1.Win.C1Command.C1Command
    Friend WithEvents StockMove_MenuItem As C1.Win.C1Command.C1CommandLink
    Friend WithEvents StockMove_Command As C1.Win.C1Command.C1Command
    Friend WithEvents ReservationStornoOption_MenuItem As C1.Win.C1Command.C1CommandLink
    Friend WithEvents ReservationStornoOption_Command As C1.Win.C1Command.C1Command
    Friend WithEvents C1Command4 As C1.Win.C1Command.C1Command
    Friend WithEvents C1CommandLink4 As C1.Win.C1Command.C1CommandLink
    Friend WithEvents C1CommandMenu3 As C1.Win.C1Command.C1CommandMenu
    ''' <summary>
    ''' These language entries are typed C1Command, not C1CommandLink, so despite the _MenuItem
    ''' suffix they are commands themselves; the same holds for EngMI and HunMI below.
    ''' </summary>
    Friend WithEvents LangChange_MenuItem As C1.Win.C1Command.C1Command
    Friend WithEvents EngLang_MenuItem As C1.Win.C1Command.C1Command
    Friend WithEvents UniqueReport_MenuItem As C1.Win.C1Command.C1CommandLink
    Friend WithEvents HunLang_MenuItem As C1.Win.C1Command.C1Command
    Friend WithEvents Interior_MenuItem As C1.Win.C1Command.C1CommandLink
    Friend WithEvents C1CommandLink6 As C1.Win.C1Command.C1CommandLink
    Friend WithEvents TravelIn_MenuItem As C1.Win.C1Command.C1CommandLink
    Friend WithEvents TravelOut_MenuItem As C1.Win.C1Command.C1CommandLink
    Friend WithEvents EngMI As C1.Win.C1Command.C1Command
    Friend WithEvents C1CommandLink7 As C1.Win.C1Command.C1CommandLink
    Friend WithEvents Passenger_Command As C1.Win.C1Command.C1Command
    Friend WithEvents Passenger_MenuItem As C1.Win.C1Command.C1CommandLink
    Friend WithEvents HunMI As C1.Win.C1Command.C1Command
    Friend WithEvents GenerateAdvanceInvoice_MenuItem As C1.Win.C1Command.C1CommandLink
    Friend WithEvents Statement_Command As C1.Win.C1Command.C1Command
    Friend WithEvents GenerateAdvanceInvoice_Command As C1.Win.C1Command.C1Command
    Friend WithEvents Statement_MenuItem As C1.Win.C1Command.C1CommandLink
    Friend WithEvents CashRegister_MenuItem As C1.Win.C1Command.C1CommandLink
    Friend WithEvents CashRegister_Command As C1.Win.C1Command.C1Command
    Friend WithEvents C1CommandMenu4 As C1.Win.C1Command.C1CommandMenu
    Friend WithEvents Info_Command As C1.Win.C1Command.C1Command
    ''' <summary>
    ''' Each field ending in _Menu is a C1CommandMenu, so it can hold its own list of links and be
    ''' shown as a submenu through a link.
    ''' </summary>
    Friend WithEvents Tool_Menu As C1.Win.C1Command.C1CommandMenu
    Friend WithEvents C1CommandLink8 As C1.Win.C1Command.C1CommandLink
    Friend WithEvents PayPromptCustomerInvoice_Command As C1.Win.C1Command.C1Command
    Friend WithEvents Insurance_Menu As C1.Win.C1Command.C1CommandMenu
    Friend WithEvents C1CommandLink9 As C1.Win.C1Command.C1CommandLink
    Friend WithEvents Finance_Menu As C1.Win.C1Command.C1CommandMenu
    Friend WithEvents C1CommandLink10 As C1.Win.C1Command.C1CommandLink
    Friend WithEvents PayPromptAdvanceInvoice_Command As C1.Win.C1Command.C1Command
    Friend WithEvents PayPromptPaymentrequestInvoice_Command As C1.Win.C1Command.C1Command
    Friend WithEvents Organization_Menu As C1.Win.C1Command.C1CommandMenu
    Friend WithEvents SetBookKeeper_Command As C1.Win.C1Command.C1Command
    Friend WithEvents Register_Menu As C1.Win.C1Command.C1CommandMenu
    Friend WithEvents ResultStatement_MenuItem As C1.Win.C1Command.C1CommandLink
    Friend WithEvents Reservation_Menu As C1.Win.C1Command.C1CommandMenu
    Friend WithEvents Info_MenuItem As C1.Win.C1Command.C1CommandLink
    Friend WithEvents ResultStatement_Command As C1.Win.C1Command.C1Command
    ''' <summary>
    ''' Both timers run on the same UI thread, so their Tick handlers never run at the same time
    ''' unless one of them pumps messages.
    ''' </summary>
    Friend WithEvents DateTimeCheckTimer As System.Windows.Forms.Timer
    Friend WithEvents PostCosting_MenuItem As C1.Win.C1Command.C1CommandLink
    Friend WithEvents Tool_MenuItem As C1.Win.C1Command.C1CommandLink
    Friend WithEvents PostCosting_Command As C1.Win.C1Command.C1Command
    Friend WithEvents Organization_MenuItem As C1.Win.C1Command.C1CommandLink
    Friend WithEvents Complaint_MenuItem As C1.Win.C1Command.C1CommandLink
    Friend WithEvents Insurance_MenuItem As C1.Win.C1Command.C1CommandLink
    Friend WithEvents Token_MenuItem As C1.Win.C1Command.C1CommandLink
    Friend WithEvents Finance_MenuItem As C1.Win.C1Command.C1CommandLink
    Friend WithEvents Token_Command As C1.Win.C1Command.C1Command
    Friend WithEvents Register_MenuItem As C1.Win.C1Command.C1CommandLink
    Friend WithEvents C1Command5 As C1.Win.C1Command.C1Command
    Friend WithEvents Reservation_MenuItem As C1.Win.C1Command.C1CommandLink
    Friend WithEvents Exit_Command As C1.Win.C1Command.C1Command
    Friend WithEvents C1CommandLink11 As C1.Win.C1Command.C1CommandLink
    Friend WithEvents ChangePassword_Command As C1.Win.C1Command.C1Command
    ''' <summary>
    ''' Typed C1Command even though it is named _MenuItem, like the language entries above.
    ''' </summary>
    Friend WithEvents Airport_MenuItem As C1.Win.C1Command.C1Command
    Friend WithEvents ChangeUser_Command As C1.Win.C1Command.C1Command
    Friend WithEvents ChangeOffice_Command As C1.Win.C1Command.C1Command
    Friend WithEvents TransGroup_MenuItem As C1.Win.C1Command.C1CommandLink
    Friend WithEvents ChangeFinaceYear_Command As C1.Win.C1Command.C1Command
    Friend WithEvents Exit_MenuItem As C1.Win.C1Command.C1CommandLink
    Friend WithEvents TransGroup_Command As C1.Win.C1Command.C1Command
    Friend WithEvents ChangePassword_MenuItem As C1.Win.C1Command.C1CommandLink
    Friend WithEvents TimeTableBeosztas_MenuItem As C1.Win.C1Command.C1CommandLink
    Friend WithEvents TimeTableBeosztas_Command As C1.Win.C1Command.C1Command
    Friend WithEvents ChangeOffice_MenuItem As C1.Win.C1Command.C1CommandLink
    Friend WithEvents TimeTableJelenlet_MenuItem As C1.Win.C1Command.C1CommandLink
    Friend WithEvents ChangeFinaceYear_MenuItem As C1.Win.C1Command.C1CommandLink
    Friend WithEvents TimeTableJelenlet_Command As C1.Win.C1Command.C1Command
    Friend WithEvents System_Menu As C1.Win.C1Command.C1CommandMenu
    Friend WithEvents C1CommandMenu5 As C1.Win.C1Command.C1CommandMenu
    Friend WithEvents System_MenuItem As C1.Win.C1Command.C1CommandLink
    Friend WithEvents C1CommandMenu6 As C1.Win.C1Command.C1CommandMenu
    Friend WithEvents InvoiceSupplierInterior_MenuItem As C1.Win.C1Command.C1CommandLink
    Friend WithEvents InvoiceSupplierInterior_Command As C1.Win.C1Command.C1Command
    Friend WithEvents InvoiceSupplierExterior_MenuItem As C1.Win.C1Command.C1CommandLink
    Friend WithEvents InvoiceSupplierExterior_Command As C1.Win.C1Command.C1Command
    Friend WithEvents InvoiceSettlementInterior_MenuItem As C1.Win.C1Command.C1CommandLink
    Friend WithEvents InvoiceSettlementInterior_Command As C1.Win.C1Command.C1Command
    Friend WithEvents InvoiceSettlementExterior_MenuItem As C1.Win.C1Command.C1CommandLink
    ''' <summary>
    ''' This field is spelled InvoiceSettlementExteri_Command, unlike its link
    ''' InvoiceSettlementExterior_MenuItem, so Handles clauses and searches must use this exact
    ''' name.
    ''' </summary>
    Friend WithEvents InvoiceSettlementExteri_Command As C1.Win.C1Command.C1Command
    Friend WithEvents C1CommandMenu7 As C1.Win.C1Command.C1CommandMenu
    Friend WithEvents C1CommandMenu8 As C1.Win.C1Command.C1CommandMenu
    Friend WithEvents C1CommandMenu9 As C1.Win.C1Command.C1CommandMenu
    Friend WithEvents InvoiceCustomerExterior_MenuItem As C1.Win.C1Command.C1CommandLink
    Friend WithEvents InvoiceCustomerExterior_Command As C1.Win.C1Command.C1Command
    Friend WithEvents InvoiceCustomerInterior_MenuItem As C1.Win.C1Command.C1CommandLink
    Friend WithEvents InvoiceCustomerInterior_Command As C1.Win.C1Command.C1Command
    Friend WithEvents InvoiceAdvanceExterior_MenuItem As C1.Win.C1Command.C1CommandLink
    Friend WithEvents InvoiceAdvanceInterior_MenuItem As C1.Win.C1Command.C1CommandLink
    Friend WithEvents InvoicePaymentrequestExterior_MenuItem As C1.Win.C1Command.C1CommandLink
    Friend WithEvents InvoicePaymentrequestExterior_Command As C1.Win.C1Command.C1Command
    Friend WithEvents InvoiceOppressExterior_MenuItem As C1.Win.C1Command.C1CommandLink
    Friend WithEvents InvoicePaymentrequestInterior_MenuItem As C1.Win.C1Command.C1CommandLink
    Friend WithEvents InvoicePaymentrequestInterior_Command As C1.Win.C1Command.C1Command
    Friend WithEvents InvoiceOppressExterior_Command As C1.Win.C1Command.C1Command
    Friend WithEvents InvoiceOppressInterior_MenuItem As C1.Win.C1Command.C1CommandLink
    Friend WithEvents InvoiceOppressInterior_Command As C1.Win.C1Command.C1Command
    Friend WithEvents InvoiceAdvanceExterior_Command As C1.Win.C1Command.C1Command
    Friend WithEvents InvoiceAdvanceInterior_Command As C1.Win.C1Command.C1Command
    Friend WithEvents About_MenuItem As C1.Win.C1Command.C1CommandLink
    Friend WithEvents Help_Command As C1.Win.C1Command.C1Command
    Friend WithEvents Help_MenuItem As C1.Win.C1Command.C1CommandLink
    Friend WithEvents C1CommandMenu12 As C1.Win.C1Command.C1CommandMenu
    Friend WithEvents C1CommandLink13 As C1.Win.C1Command.C1CommandLink
    Friend WithEvents C1CommandMenu11 As C1.Win.C1Command.C1CommandMenu
    Friend WithEvents C1CommandLink12 As C1.Win.C1Command.C1CommandLink
    ''' <summary>
    ''' A toolbar holds C1CommandLinks just as a menu does, so one C1Command can be linked from both
    ''' a menu and this toolbar and needs handling only once.
    ''' </summary>
    Friend WithEvents C1ToolBar1 As C1.Win.C1Command.C1ToolBar
    Friend WithEvents TokenListForm_Command As C1.Win.C1Command.C1Command
    Friend WithEvents SupplierListForm_Command As C1.Win.C1Command.C1Command
    Friend WithEvents InvoiceListForm_Command As C1.Win.C1Command.C1Command
    Friend WithEvents TokenModify_Command As C1.Win.C1Command.C1Command
    Friend WithEvents TokenModify_MenuItem As C1.Win.C1Command.C1CommandLink
    Friend WithEvents StockItem_Command As C1.Win.C1Command.C1Command
    Friend WithEvents StockItem_MenuItem As C1.Win.C1Command.C1CommandLink
    ''' <summary>
    ''' The naming flips here: the _MenuItem field is the C1Command and the _CommandLink field
    ''' places it; the same holds for City, Region and Country below.
    ''' </summary>
    Friend WithEvents Airline_MenuItem As C1.Win.C1Command.C1Command
    Friend WithEvents Airline_CommandLink As C1.Win.C1Command.C1CommandLink
    Friend WithEvents City_MenuItem As C1.Win.C1Command.C1Command
    Friend WithEvents City_CommandLink As C1.Win.C1Command.C1CommandLink
    Friend WithEvents Region_MenuItem As C1.Win.C1Command.C1Command
    Friend WithEvents Region_CommandLink As C1.Win.C1Command.C1CommandLink
    Friend WithEvents Country_MenuItem As C1.Win.C1Command.C1Command
    Friend WithEvents Country_CommandLink As C1.Win.C1Command.C1CommandLink

    ''' <summary>
    ''' Components added to this container are disposed along with it, so form cleanup must reach
    ''' it; the field is Nothing until assigned.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Public instance field so other code can reach the splash window through the form; it is
    ''' Nothing until assigned.
    ''' </summary>
    Public spl As Splash

    ''' <summary>
    ''' Win32 SetSystemTime sets the clock in UTC, not local time. For 14:30 local time at UTC+1,
    ''' for example, the structure must carry wHour 13. ByRef passes a pointer to the structure, as
    ''' the native function expects. ExactSpelling binds the exact export name, which has no A or W
    ''' variant. CharSet has no effect because no strings are marshalled. A False result means
    ''' failure, for instance when the process lacks the system-time privilege, and SetLastError
    ''' lets Marshal.GetLastWin32Error read the reason afterwards.
    ''' </summary>
    <DllImport("kernel32", EntryPoint:="SetSystemTime", ExactSpelling:=True, CharSet:=CharSet.Ansi, SetLastError:=True)> _
         Private Shared Function SetSystemTime(ByRef lpSystemTime As SYSTEMTIME) As Boolean

    End Function
    ''' <summary>
    ''' Shared fields hold one value per process, seen by every instance and by any code that names
    ''' the class; each Integer here reads 0 and each String or User reads Nothing until code
    ''' assigns it.
    ''' </summary>
    Public Shared CenterTechID As Integer
    ''' <summary>
    ''' Three office id and name pairs are kept (Client, User and View), and nothing here keeps the
    ''' id and name of a pair in step, so code that sets one must set its partner.
    ''' </summary>
    Public Shared OfficeTechID_Client As Integer
    Public Shared OfficeName_Client As String
    ''' <summary>
    ''' Unlike the office pairs, this id has no matching name field.
    ''' </summary>
    Public Shared Office_QUALARA As Integer
    Public Shared OfficeTechId_User As Integer
    Public Shared OfficeName_User As String
    Public Shared OfficeTechId_View As Integer
    Public Shared OfficeName_View As String
    ''' <summary>
    ''' User_Logged and User_View are separate references, so they can point to the same User object
    ''' or to different ones.
    ''' </summary>
    Public Shared User_Logged As User
    Public Shared User_View As User
    ''' <summary>
    ''' Reads 0 until assigned, so code that reads it before it is set gets no valid year.
    ''' </summary>
    Public Shared FinanceYear As Integer

    ''' <summary>
    ''' The left outer join keeps every QUALARA row, even one without tickets. count() over ft_UniId
    ''' counts only non-null values, so such a QUALARA gets 0 and the HAVING clause drops it. Example: a
    ''' QUALARA with 3 tickets returns one row with tiket_num 3, and a QUALARA with none returns no row.
    ''' Grouping by both id and name is what allows qualara_Name in the select list. There is no ORDER
    ''' BY, so row order is not guaranteed.
    ''' </summary>
    Const SQL_AVAILABLE_QUALARA As String = _
        "select istQUALARA.qualara_UniId, istQUALARA.qualara_Name, count(istFlightTicket.ft_UniId) as tiket_num " & _
        " from istQUALARA  " & _
        "  left outer join istFlightTicket on ft_qualara_UniId=qualara_UniId " & _
        " group by  " & _
        "  istQUALARA.qualara_UniId, istQUALARA.qualara_Name " & _
        " having  " & _
        "  count(istFlightTicket.ft_UniId) > 0"

    ''' <summary>
    ''' Shared, so the whole process has one connection, not one per window. Every daldelorMain instance
    ''' and all shared code use this same object. SqlConnection instance members are not guaranteed
    ''' thread-safe, so keep its use to one thread at a time. It is Nothing until assigned.
    ''' </summary>
    Private Shared Connection As SqlConnection
    '*** modosítás automatikus beléptetés


    <System.Runtime.InteropServices.StructLayout(System.Runtime.InteropServices.LayoutKind.Sequential)> _
    Private Structure SYSTEMTIME
        ''' <summary>
        ''' The fields must keep this order and stay 16-bit, because Sequential layout maps them
        ''' one-to-one onto the eight WORD fields of the Win32 SYSTEMTIME; Short is wide enough for
        ''' every legal value.
        ''' </summary>
        Public wYear As Short
        ''' <summary>
        ''' Months run 1 to 12, with January as 1.
        ''' </summary>
        Public wMonth As Short
        ''' <summary>
        ''' Runs 0 for Sunday to 6 for Saturday; SetSystemTime ignores it when setting the clock.
        ''' </summary>
        Public wDayOfWeek As Short
        Public wDay As Short
        Public wHour As Short
        Public wMinute As Short
        Public wSecond As Short
        ''' <summary>
        ''' Ranges from 0 to 999.
        ''' </summary>
        Public wMilliseconds As Short
    End Structure
End Class
