' Declares shared contracts: an observer whose Update may take an argument, a command with before,
' do and after hooks receiving a Hashtable, and thirteen module Boolean flags, all False until
' set.
Imports System.Drawing.Printing
Imports C1.Win.C1Input


Public Interface IObserver
    Sub Update()
    Sub Update(ByVal Args As Object)
End Interface
Public Interface ICommand
    Function DoCommand(ByVal Sender As Object, ByVal Args As Hashtable) As Object
    Function BeforeDoCommand(ByVal Sender As Object, ByVal Args As Hashtable) As Boolean
    Function AfterDoCommand(ByVal Sender As Object, ByVal Args As Hashtable) As Boolean
End Interface
Public Structure ProgramModulesStruct
    Public Reservation, Finance, Travelmaking, Travelin, FlightTickets, BookKeeping, Insurance, LeadersInfo, B2B, B2C, Stock, HR, Complaint As Boolean
End Structure
