Imports System.Data.SqlClient
Imports CaltaVik.Enums
Imports CaltaVik
Imports C1.Win.C1Command
Imports C1.Win.c1List
Imports CaltaVik.Interfaces


#Region " QuaveVo II. Forms "

Partial Public Class daldelorMain
    Inherits CaltaVik.MainForm

#Region " Public functions "

#Region " Dynamic Menu items "

    ''' <summary>
    ''' Rebuilds the cash register, insurance and flight ticket menus for the current office. It is
    ''' called again on office change and from UpdateUserData, so every table and command link list
    ''' is emptied before it is refilled.
    ''' </summary>
    Private Sub AddDynamicMenuItems()
        Dim FSI As String
        Try

            ' make cashregisters visible
            CashReceiptCashIn_Command.Visible = True
            CashReceiptCashOut_Command.Visible = True
            CashStatement_Command.Visible = True
            CashReceiptToken_Command.Visible = True
            CashReceiptCreditCard_Command.Visible = True
            CashReceiptCreditCardQUALARA_Command.Visible = True
            CashReceiptCreditCardDiscountAirline_Command.Visible = True
            CashReceiptBank_Command.Visible = True


            ' The tables must start empty. The out-side check below counts the rows each query
            ' adds, and the menu items are addressed by row position.
            CashIn_DataTable.Rows.Clear()
            CashOut_DataTable.Rows.Clear()
            CashRegToken_Datatable.Rows.Clear()
            CashRegCreditCard_Datatable.Rows.Clear()
            CashRegCreditCardQUALARA_Datatable.Rows.Clear()
            CashRegCreditCardDiscountAirline_Datatable.Rows.Clear()
            CashRegBank_Datatable.Rows.Clear()


            ' add two dynamic drillin button for cash
            ' find primary cash registers
            Finance.FinanceTool2.FindSuitableCashregisters(1, 0, 1, CashIn_DataTable, User_View.TechId, OfficeTechId_View, CenterTechID)

            ' --------------------------Ellenőrzés----------------------------
            ' all primary cash in cashier must have a primary cash out cash
            ' register. check now
            Dim CashIncount As Integer = CashOut_DataTable.Rows.Count
            Dim i As Integer
            ' For every primary cash-in register this query must add exactly one row to
            ' CashOut_DataTable. That keeps CashOut_DataTable row N paired with CashIn_DataTable
            ' row N, and the menu loop below relies on the pairing. CashIncount starts at the row
            ' count after clearing (0), then becomes 1, 2, ... after each pass.
            For i = 0 To CashIn_DataTable.Rows.Count - 1
                ExecuteReader("SELECT cashreg_UniId, cashreg_Name FROM istCashRegister " & _
                "WHERE cashreg_sysactive=1 AND cashreg_InOut=0 AND " & _
                    "cashreg_in_UniId=" & CashIn_DataTable.Rows(i)("cashreg_UniId").ToString, _
                    Connection, CashOut_DataTable)

                ' there is only one row
                If CashOut_DataTable.Rows.Count - CashIncount <> 1 Then
                    ' End stops the program at once and no Closing handler runs, so the exit log
                    ' entry in daldelorMain_Closing is not written. Both zero and more than one
                    ' matching out-side register lead here.
                    MsgBox("Az alábbi pénztár kiadási oldalával probléma van: " + CashIn_DataTable.Rows(i)("cashreg_Name"), MsgBoxStyle.Exclamation, "Pénzügyi beállítások hiba")
                    End
                End If
                ' The new total becomes the baseline, so the next pass is checked only for the row
                ' it adds itself.
                CashIncount = CashOut_DataTable.Rows.Count
            Next i

            ' CASH
            CashReceiptCashIn_Command.CommandLinks.Clear()
            ' Links are cleared before rebuilding so that a new link's position in CommandLinks
            ' equals its row index. The loops address links by that index.
            CashStatement_Command.CommandLinks.Clear()
            CashReceiptCashOut_Command.CommandLinks.Clear()
            ' Token
            CashReceiptToken_Command.CommandLinks.Clear()
            ' CreditCard
            CashReceiptCreditCard_Command.CommandLinks.Clear()
            ' CreditCardQUALARA
            CashReceiptCreditCardQUALARA_Command.CommandLinks.Clear()
            ' CreditCardDiscountAirline
            CashReceiptCreditCardDiscountAirline_Command.CommandLinks.Clear()
            'Bank
            CashReceiptBank_Command.CommandLinks.Clear()

            ' is have some row?
            If CashIn_DataTable.Rows.Count > 1 Then
                'make it visible
                CashReceiptCashIn_Command.Visible = True
                CashReceiptCashOut_Command.Visible = True
                CashStatement_Command.Visible = True

                ' This branch runs only for two or more registers. With exactly one, no links are
                ' added and the command stays a plain visible command. For the statement command,
                ' UserData holds the in and out ids joined by a space: in 12 and out 13 give "12
                ' 13".
                Dim Index As Integer
                ' add drill down menu items for all rows
                For Index = 0 To CashIn_DataTable.Rows.Count - 1
                    ' add commandlink
                    CashReceiptCashIn_Command.CommandLinks.Add( _
                                        New C1.Win.C1Command.C1CommandLink(New C1.Win.C1Command.C1Command))
                    ' add text of command link
                    CashReceiptCashIn_Command.CommandLinks.Item(Index).Command.Text = _
                       CashIn_DataTable.Rows(Index)("cashreg_Name")
                    ' add cashreg_UniId to Userdata of command link
                    CashReceiptCashIn_Command.CommandLinks.Item(Index).Command.UserData = _
                        CashIn_DataTable.Rows(Index)("cashreg_UniId")
                    ' set click event
                    AddHandler CashReceiptCashIn_Command.CommandLinks.Item(Index).Command.Click, _
                                                   AddressOf CashReceiptCashIn_Command_Click

                    ' add commandlink
                    CashReceiptCashOut_Command.CommandLinks.Add( _
                                        New C1.Win.C1Command.C1CommandLink(New C1.Win.C1Command.C1Command))
                    ' add text of command link
                    CashReceiptCashOut_Command.CommandLinks.Item(Index).Command.Text = _
                       CashOut_DataTable.Rows(Index)("cashreg_Name")
                    ' add cashreg_UniId to Userdata of command link
                    CashReceiptCashOut_Command.CommandLinks.Item(Index).Command.UserData = _
                        CashOut_DataTable.Rows(Index)("cashreg_UniId")
                    ' set click event
                    AddHandler CashReceiptCashOut_Command.CommandLinks.Item(Index).Command.Click, _
                                                   AddressOf CashReceiptCashOut_Command_Click

                    ' add commandlink
                    CashStatement_Command.CommandLinks.Add( _
                        New C1.Win.C1Command.C1CommandLink(New C1.Win.C1Command.C1Command))
                    ' add text of command link
                    CashStatement_Command.CommandLinks.Item(Index).Command.Text = _
                       CashIn_DataTable.Rows(Index)("cashreg_Name")
                    ' add cashreg_UniId to Userdata of command link
                    CashStatement_Command.CommandLinks.Item(Index).Command.UserData = _
                        CashIn_DataTable.Rows(Index)("cashreg_UniId").ToString & " " & _
                            CashOut_DataTable.Rows(Index)("cashreg_UniId").ToString
                    ' set click event
                    AddHandler CashStatement_Command.CommandLinks.Item(Index).Command.Click, _
                                                   AddressOf CashStatement_Command_Click
                Next Index
            ElseIf CashIn_DataTable.Rows.Count = 0 Then
                'no primary cash
                CashReceiptCashIn_Command.Visible = False
                ' Hidden only when there is no primary cash register at all.
                CashReceiptCashOut_Command.Visible = False
                CashStatement_Command.Visible = False
            End If

            'CReditCard, Creditcard QUALARA, Bank kezelése

            ExecuteReader("SELECT cashreg_UniId, cashreg_Name FROM istCashRegister " & _
            "WHERE cashreg_sysactive=1 AND  cashreg_cashregtype_UniId=3 AND cashreg_InOut=1 AND " & _
                "cashreg_center_TechId=" & CenterTechID.ToString, _
                Connection, CashRegToken_Datatable)

            ' Like the token query above, each of these fills one table with the active in-side
            ' registers of the current center. Only cashreg_cashregtype_UniId differs: 3 token, 4
            ' credit card, 5 credit card QUALARA, 9 discount airline, 2 bank.
            ExecuteReader("SELECT cashreg_UniId, cashreg_Name FROM istCashRegister " & _
            "WHERE cashreg_sysactive=1 AND cashreg_cashregtype_UniId=4 AND cashreg_InOut=1 AND " & _
                "cashreg_center_TechId=" & CenterTechID.ToString, _
                Connection, CashRegCreditCard_Datatable)

            ExecuteReader("SELECT cashreg_UniId, cashreg_Name FROM istCashRegister " & _
            "WHERE cashreg_sysactive=1 AND cashreg_cashregtype_UniId=5 AND cashreg_InOut=1 AND " & _
                "cashreg_center_TechId=" & CenterTechID.ToString, _
                Connection, CashRegCreditCardQUALARA_Datatable)

            ExecuteReader("SELECT cashreg_UniId, cashreg_Name FROM istCashRegister " & _
            "WHERE cashreg_sysactive=1 AND cashreg_cashregtype_UniId=9 AND cashreg_InOut=1 AND " & _
                "cashreg_center_TechId=" & CenterTechID.ToString, _
                Connection, CashRegCreditCardDiscountAirline_Datatable)

            ExecuteReader("SELECT cashreg_UniId, cashreg_Name FROM istCashRegister " & _
            "WHERE cashreg_sysactive=1 AND cashreg_cashregtype_UniId=2 AND cashreg_InOut=1 AND " & _
                "cashreg_center_TechId=" & CenterTechID.ToString, _
                Connection, CashRegBank_Datatable)

            'Token
            If CashRegToken_Datatable.Rows.Count = 0 Then
                ' Same rule as for cash. No row hides the command, one row leaves it as a plain
                ' command, and two or more rows get one drill-down link each.
                CashReceiptToken_Command.Visible = False
            ElseIf CashRegToken_Datatable.Rows.Count > 1 Then
                Dim Index As Int16
                ' add drill down menu items for all rows
                For Index = 0 To CashRegToken_Datatable.Rows.Count - 1
                    ' add commandlink
                    CashReceiptToken_Command.CommandLinks.Add( _
                                        New C1.Win.C1Command.C1CommandLink(New C1.Win.C1Command.C1Command))
                    ' add text of command link
                    CashReceiptToken_Command.CommandLinks.Item(Index).Command.Text = _
                       CashRegToken_Datatable.Rows(Index)("cashreg_Name")
                    ' add cashreg_UniId to Userdata of command link
                    CashReceiptToken_Command.CommandLinks.Item(Index).Command.UserData = _
                        CashRegToken_Datatable.Rows(Index)("cashreg_UniId")
                    ' set click event
                    AddHandler CashReceiptToken_Command.CommandLinks.Item(Index).Command.Click, _
                                                   AddressOf CashReceiptToken_CommandClick
                Next Index
            End If
            '-----------------------------------------------------------------


            If CashRegCreditCard_Datatable.Rows.Count = 0 Then
                CashReceiptCreditCard_Command.Visible = False
            ElseIf CashRegCreditCard_Datatable.Rows.Count > 1 Then
                Dim Index As Int16
                ' add drill down menu items for all rows
                For Index = 0 To CashRegCreditCard_Datatable.Rows.Count - 1
                    ' add commandlink
                    CashReceiptCreditCard_Command.CommandLinks.Add( _
                                        New C1.Win.C1Command.C1CommandLink(New C1.Win.C1Command.C1Command))
                    ' add text of command link
                    CashReceiptCreditCard_Command.CommandLinks.Item(Index).Command.Text = _
                       CashRegCreditCard_Datatable.Rows(Index)("cashreg_Name")
                    ' add cashreg_UniId to Userdata of command link
                    CashReceiptCreditCard_Command.CommandLinks.Item(Index).Command.UserData = _
                        CashRegCreditCard_Datatable.Rows(Index)("cashreg_UniId")
                    ' set click event
                    AddHandler CashReceiptCreditCard_Command.CommandLinks.Item(Index).Command.Click, _
                                                   AddressOf CashReceiptCreditCard_CommandClick
                Next Index
            End If

            If CashRegCreditCardQUALARA_Datatable.Rows.Count = 0 Then
                CashReceiptCreditCardQUALARA_Command.Visible = False
            ElseIf CashRegCreditCardQUALARA_Datatable.Rows.Count > 1 Then
                Dim Index As Int16
                ' add drill down menu items for all rows
                For Index = 0 To CashRegCreditCardQUALARA_Datatable.Rows.Count - 1
                    ' add commandlink
                    CashReceiptCreditCardQUALARA_Command.CommandLinks.Add( _
                                        New C1.Win.C1Command.C1CommandLink(New C1.Win.C1Command.C1Command))
                    ' add text of command link
                    CashReceiptCreditCardQUALARA_Command.CommandLinks.Item(Index).Command.Text = _
                       CashRegCreditCardQUALARA_Datatable.Rows(Index)("cashreg_Name")
                    ' add cashreg_UniId to Userdata of command link
                    CashReceiptCreditCardQUALARA_Command.CommandLinks.Item(Index).Command.UserData = _
                        CashRegCreditCardQUALARA_Datatable.Rows(Index)("cashreg_UniId")
                    ' set click event
                    AddHandler CashReceiptCreditCardQUALARA_Command.CommandLinks.Item(Index).Command.Click, _
                                                   AddressOf CashReceiptCreditCardQUALARA_CommandClick
                Next Index
            End If

            If CashRegCreditCardDiscountAirline_Datatable.Rows.Count = 0 Then
                CashReceiptCreditCardDiscountAirline_Command.Visible = False
            ElseIf CashRegCreditCardDiscountAirline_Datatable.Rows.Count > 1 Then
                Dim Index As Int16
                ' add drill down menu items for all rows
                For Index = 0 To CashRegCreditCardDiscountAirline_Datatable.Rows.Count - 1
                    ' add commandlink
                    CashReceiptCreditCardDiscountAirline_Command.CommandLinks.Add( _
                                        New C1.Win.C1Command.C1CommandLink(New C1.Win.C1Command.C1Command))
                    ' add text of command link
                    CashReceiptCreditCardDiscountAirline_Command.CommandLinks.Item(Index).Command.Text = _
                       CashRegCreditCardDiscountAirline_Datatable.Rows(Index)("cashreg_Name")
                    ' add cashreg_UniId to Userdata of command link
                    CashReceiptCreditCardDiscountAirline_Command.CommandLinks.Item(Index).Command.UserData = _
                        CashRegCreditCardDiscountAirline_Datatable.Rows(Index)("cashreg_UniId")
                    ' set click event
                    AddHandler CashReceiptCreditCardDiscountAirline_Command.CommandLinks.Item(Index).Command.Click, _
                                                   AddressOf CashReceiptCreditCardDiscountAirline_CommandClick
                Next Index
            End If

            If CashRegBank_Datatable.Rows.Count = 0 Then
                CashReceiptBank_Command.Visible = False
            ElseIf CashRegBank_Datatable.Rows.Count > 1 Then
                Dim Index As Int16
                ' add drill down menu items for all rows
                For Index = 0 To CashRegBank_Datatable.Rows.Count - 1
                    ' add commandlink
                    CashReceiptBank_Command.CommandLinks.Add( _
                                        New C1.Win.C1Command.C1CommandLink(New C1.Win.C1Command.C1Command))
                    ' add text of command link
                    CashReceiptBank_Command.CommandLinks.Item(Index).Command.Text = _
                       CashRegBank_Datatable.Rows(Index)("cashreg_Name")
                    ' add cashreg_UniId to Userdata of command link
                    CashReceiptBank_Command.CommandLinks.Item(Index).Command.UserData = _
                        CashRegBank_Datatable.Rows(Index)("cashreg_UniId")
                    ' set click event
                    AddHandler CashReceiptBank_Command.CommandLinks.Item(Index).Command.Click, _
                                                   AddressOf CashReceiptBank_CommandClick
                Next Index
            End If

            ' insurance

            InsurancePolicy_Menu.CommandLinks.Clear()
            InsurancePolicyManual_Menu.CommandLinks.Clear()
            InsuranceInvoice_Menu.CommandLinks.Clear()
            Dim Row As DataRow
            Dim Table As DataTable
            Dim Command As C1.Win.C1Command.C1Command
            ' Each available company gets one command in each of the three insurance menus.
            Table = Globals.GetAvailableInsuranceCompanies()

            For Each Row In Table.Rows
                Command = New C1.Win.C1Command.C1Command
                Command.Text = Row("insco_CompanyName")
                ' All three menus share InsurancePolicy_Click and show the same text, so the
                ' prefix before the colon is the only difference between them. For company 7 they
                ' are "auto:7", "manual:7" and "invoice:7".
                Command.UserData = "auto:" & Row("insco_TechId").ToString
                AddHandler Command.Click, AddressOf InsurancePolicy_Click
                InsurancePolicy_Menu.CommandLinks.Add(New C1.Win.C1Command.C1CommandLink(Command))

                Command = New C1.Win.C1Command.C1Command
                Command.Text = Row("insco_CompanyName")
                Command.UserData = "manual:" & Row("insco_TechId").ToString
                AddHandler Command.Click, AddressOf InsurancePolicy_Click
                InsurancePolicyManual_Menu.CommandLinks.Add(New C1.Win.C1Command.C1CommandLink(Command))

                Command = New C1.Win.C1Command.C1Command
                Command.Text = Row("insco_CompanyName")
                Command.UserData = "invoice:" & Row("insco_TechId").ToString
                AddHandler Command.Click, AddressOf InsurancePolicy_Click
                InsuranceInvoice_Menu.CommandLinks.Add(New C1.Win.C1Command.C1CommandLink(Command))
            Next

            ' add ticket extract 
            AddDynamicMenuItemsFlightTicket()

        Catch ex As Exception
            ' Any failure is logged here and the method returns. Menus filled before the failure
            ' stay as they are, and the later steps, including the flight ticket menu, are
            ' skipped.
            Globals.Log(ex, GetMessage(376), "daldelorMain", FSI)
        End Try
    End Sub

#End Region

#Region " Flight ticket "
    ''' <summary>
    ''' Fills the flight ticket menu with one command per row of SQL_AVAILABLE_QUALARA, with UserData
    ''' holding qualara_UniId as an Integer. A manual entry is always present: if the query returns
    ''' none, one is appended at the end.
    ''' </summary>
    Private Sub AddDynamicMenuItemsFlightTicket()
        Dim DT As DataTable
        Dim C As C1.Win.C1Command.C1Command
        Dim ManualListed As Boolean = False
        FlightTicket_Menu.CommandLinks.Clear()
        DT = ExecuteReader(SQL_AVAILABLE_QUALARA, Connection)
        For Each Row As DataRow In DT.Rows
            C = New C1.Win.C1Command.C1Command
            C.Text = CStr(Row("qualara_Name"))
            C.UserData = CInt(Row("qualara_UniId"))
            AddHandler C.Click, AddressOf FlightTicket_Command_Click
            FlightTicket_Menu.CommandLinks.Add(New C1.Win.C1Command.C1CommandLink(C))
            ' Set when the query already supplies the manual entry, so it is not added a second
            ' time.
            If CInt(Row("qualara_UniId")) = SupportedQUALARA.Manual Then
                ManualListed = True
            End If
        Next
        If ManualListed = False Then
            C = New C1.Win.C1Command.C1Command
            C.Text = "Kézi"
            C.UserData = SupportedQUALARA.Manual
            AddHandler C.Click, AddressOf FlightTicket_Command_Click
            FlightTicket_Menu.CommandLinks.Add(New C1.Win.C1Command.C1CommandLink(C))
        End If
    End Sub

#End Region

#End Region

#Region " Hot Links this is the interline connection for the application "


    ''' <summary>
    ''' Builds the list-form menu from istListForm, sorted by name. UserData holds listform_UniId as
    ''' a string.
    ''' </summary>
    Private Sub AddHotLinksMenuItems()

        Dim Command As C1.Win.C1Command.C1Command
        Dim commandLink As C1.Win.C1Command.C1CommandLink

        C1CommandMenu11.CommandLinks.Clear()

        Dim Table As New DataTable
        ExecuteReader("SELECT listform_UniId, listform_Name, listform_rule_UniId FROM istListForm ORDER BY listform_Name", _
                       Nothing, Table)

        For Each Row As DataRow In Table.Rows
            commandLink = New C1.Win.C1Command.C1CommandLink
            Command = New C1.Win.C1Command.C1Command
            Command.Text = Row("listform_Name")
            Command.UserData = Row("listform_UniId").ToString
            ' A rule id of 0 or less leaves Enabled at its default. Otherwise GetAccess for that
            ' rule decides.
            If CType(Row("listform_rule_UniId"), Integer) > 0 Then
                Command.Enabled = GetAccess(CType(Row("listform_rule_UniId"), Integer))
            End If
            commandLink.Command = Command

            C1CommandMenu11.CommandLinks.Add(commandLink)
            AddHandler Command.Click, AddressOf C1CommandMenu11_Command_Click
        Next Row
    End Sub
#End Region

#Region " Remove handlers "

    ''' <summary>
    ''' Mirrors the row-count conditions in AddDynamicMenuItems, so it only touches links that
    ''' method created. It relies on the tables still holding the rows the links were built from, so
    ''' it has to run before they are cleared or refilled.
    ''' </summary>
    Private Sub RemoveHandlers()
        'If an SQL error occured, we have to remove handlers from all button
        'This case is only for database developers...

        Dim I As Integer
        'casheRegisters
        If CashIn_DataTable.Rows.Count > 1 Then
            For I = 0 To CashIn_DataTable.Rows.Count - 1
                RemoveHandler CashReceiptCashIn_Command.CommandLinks.Item(I).Command.Click, _
                               AddressOf CashReceiptCashIn_Command_Click

                RemoveHandler CashReceiptCashOut_Command.CommandLinks.Item(I).Command.Click, _
                              AddressOf CashReceiptCashOut_Command_Click

                RemoveHandler CashStatement_Command.CommandLinks.Item(I).Command.Click, _
                              AddressOf CashStatement_Command_Click
            Next
        End If

        'Tokens
        If CashRegToken_Datatable.Rows.Count > 1 Then
            Dim Index As Int16
            For Index = 0 To CashRegToken_Datatable.Rows.Count - 1
                RemoveHandler CashReceiptToken_Command.CommandLinks.Item(Index).Command.Click, _
                                                  AddressOf CashReceiptToken_CommandClick
            Next Index
        End If
        'CreditCards
        If CashRegCreditCard_Datatable.Rows.Count > 1 Then
            Dim Index As Int16
            For Index = 0 To CashRegCreditCard_Datatable.Rows.Count - 1
                RemoveHandler CashReceiptCreditCard_Command.CommandLinks.Item(Index).Command.Click, _
                                                  AddressOf CashReceiptCreditCard_CommandClick
            Next Index
        End If
        'CreditCardQUALARA
        If CashRegCreditCardQUALARA_Datatable.Rows.Count > 1 Then
            Dim Index As Int16
            For Index = 0 To CashRegCreditCardQUALARA_Datatable.Rows.Count - 1
                RemoveHandler CashReceiptCreditCardQUALARA_Command.CommandLinks.Item(Index).Command.Click, _
                                                  AddressOf CashReceiptCreditCardQUALARA_CommandClick
            Next Index
        End If
        'CreditCardDiscountAirline
        If CashRegCreditCardDiscountAirline_Datatable.Rows.Count > 1 Then
            Dim Index As Int16
            For Index = 0 To CashRegCreditCardDiscountAirline_Datatable.Rows.Count - 1
                RemoveHandler CashReceiptCreditCardDiscountAirline_Command.CommandLinks.Item(Index).Command.Click, _
                                                  AddressOf CashReceiptCreditCardDiscountAirline_CommandClick
            Next Index
        End If
        'Banks
        If CashRegBank_Datatable.Rows.Count > 1 Then
            Dim Index As Int16
            For Index = 0 To CashRegBank_Datatable.Rows.Count - 1
                RemoveHandler CashReceiptBank_Command.CommandLinks.Item(Index).Command.Click, _
                                                  AddressOf CashReceiptBank_CommandClick
            Next Index
        End If
    End Sub

#End Region

#Region " OnThreadException "

    ''' <summary>
    ''' Logs the exception and returns without rethrowing, so the application keeps running after an
    ''' unhandled UI-thread exception.
    ''' </summary>
    Private Sub OnThreadException(ByVal sender As System.Object, ByVal e As System.Threading.ThreadExceptionEventArgs)
        'Catching all thread unhandled exceptions to display messages

        If TypeOf e.Exception Is OutOfMemoryException Then
            Globals.Log(e.Exception, "A művelet végrehajtásához nincs elegendő memória.")
        Else
            'other cases
            Globals.Log(e.Exception, "Váratlan hiba történt!")
        End If

    End Sub

#End Region

#Region " Event Procedures (DB connection)"

#Region " daldelorMain_Closing "

    Private ExitLogged As Boolean = False

    ''' <summary>
    ''' Writes the same exit log entry (42) as Exit_Command_Click, unless that command already wrote it.
    ''' </summary>
    Private Sub daldelorMain_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        'This is when a user leaves the system

        If Not ExitLogged Then
            CaltaVik.Globals.WriteToLog(42, "daldelorMain")
            ExitLogged = True
        End If

        ' Set before any child form is closed; a closing for a new login keeps the program running.
        If ExitReason <> CaltaVik.Enums.MainFormExitReason.ReLogin Then FinalExit = True

        'Close all child windows so they have a chance to save layout
        'if prompted asks Save changes

        ' only non-admin user have command close all
        If Not UserIsInGroup(User_View.TechId, 1) Then
            ' Children are closed here only when the user is not in group 1.
            For Each OpenForm As Form In Me.MdiChildren
                OpenForm.Close()
            Next
        End If


    End Sub

#End Region

#Region " Database handling "

#Region " Update User's data "

    ''' <summary>
    ''' Reloads the logged-in user's office values, then rebuilds the dynamic menus. It then applies
    ''' the permission, configuration and module based menu states, rebuilds the list-form menu and
    ''' refreshes the status bar.
    ''' </summary>
    Private Sub UpdateUserData()

        ' update user logged office values
        OfficeName_User = User_Logged.GetOfficeName
        OfficeTechId_User = User_Logged.office_TechId

        UserTechIdLogged = User_Logged.TechId

        'update the Dynamic menu items too
        AddDynamicMenuItems()

        LoadPermissions(User_View.TechId)
        EnableMenuByPermission()
        EnableMenuByConfiguration()
        EnableMenuByModules()

        'Dynamic Hot Links menu items
        AddHotLinksMenuItems()


        'Update Status bar
        UpdateStatusBar()

    End Sub

#End Region

#End Region

#End Region

#Region " Open Form on Click Events "

#Region " Passenger button "

    ''' <summary>
    ''' Opens the reservation with the given id in passenger mode. CallForm is handed to FormBirth
    ''' together with the new form.
    ''' </summary>
    Public Sub OpenReservationFromPassenger(ByVal CallForm As Object, ByVal res_UniId As Integer)

        Dim ResFrm As New Reservation.daldelorReservation(res_UniId, FormTypes.ShowFromPassenger)
        ResFrm.Text = "Foglalás"

        FormBirth(ResFrm, CallForm)
    End Sub

#End Region

#End Region

#Region " File menu and command Click events "

    Private Sub ChangeFinaceYear_Command_Click(ByVal sender As System.Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles ChangeFinaceYear_Command.Click
        'Changing the operational Finance Year
        Const FSI As String = ".ChangeFinaceYear_Command_Click"
        Dim frm As New daldelorSetFinanceYear()

        Try
            ' Finance year, office and password can only be changed while no MDI child form is
            ' open. Otherwise the user gets message 80.
            If Me.MdiChildren.Length = 0 Then
                ' The status bar is refreshed whatever the dialog returns.
                frm.ShowDialog()
                UpdateStatusBar()
            Else
                MsgBox(GetMessage(80), MsgBoxStyle.Exclamation, GetMessage(81))
            End If
        Catch ex As BradeNoException
            ' if network error or window closed than close also this window
            frm.Close()
        Catch ex As Exception
            ' Any other exception is logged and ends the whole application. A BradeNoException
            ' only closes the dialog and leaves the program running.
            Globals.Log(ex)
            Application.Exit()
        End Try
    End Sub

    Private Sub ChangeOffice_Command_Click(ByVal sender As System.Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles ChangeOffice_Command.Click
        'Changing the operational Office for a User
        Const FSI As String = ".ChangeOffice_Command_Click"
        Dim frm As New daldelorSetOffice()

        Try
            If Me.MdiChildren.Length = 0 Then
                'start office selector dialog
                Dim Result As DialogResult = frm.ShowDialog()
                ' Status bar and menus are rebuilt only when the dialog returns OK. A cancel
                ' leaves the current office's menus in place.
                If Result = Windows.Forms.DialogResult.OK Then
                    'if office has changed

                    UpdateStatusBar()

                    ' update menu item visibility
                    AddDynamicMenuItems()
                End If
            Else
                MsgBox(GetMessage(80), MsgBoxStyle.Exclamation, GetMessage(81))
            End If
        Catch ex As BradeNoException
            ' if network error or window closed than close also this window
            frm.Close()
        Catch ex As Exception
            Globals.Log(ex)
            Application.Exit()
        End Try
    End Sub

    Private Sub ChangePassword_Command_Click(ByVal sender As System.Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles ChangePassword_Command.Click
        'Changing User's Password
        Const FSI As String = ".ChangePassword_Command_Click"
        Dim frm As New daldelorChangePwd()
        Try
            If Me.MdiChildren.Length = 0 Then
                frm.ShowDialog()
                frm.Dispose()
            Else
                MsgBox(GetMessage(80), MsgBoxStyle.Exclamation, GetMessage(81))
            End If
        Catch ex As BradeNoException
            ' if network error or window closed than close also this window
            frm.Close()
        Catch ex As Exception
            Globals.Log(ex)
            Application.Exit()
        End Try
    End Sub

    Private Sub Exit_Command_Click(ByVal sender As System.Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles Exit_Command.Click
        'Finish, exiting the whole thing
        Const FSI As String = ".Exit_Command_Click"

        ' Same log entry as in daldelorMain_Closing. FinalExit is set before Application.Exit, as in
        ' the closing handler.
        CaltaVik.Globals.WriteToLog(42, "daldelorMain")
        ExitLogged = True

        FinalExit = True
        Application.Exit()

    End Sub

#End Region


End Class

#End Region
