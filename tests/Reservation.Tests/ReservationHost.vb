''' <summary>
''' The main window the reservation screens open in: CaltaVik's MainForm with the reservation period
''' and centre settings that the screens read from their MdiParent (as BRADENO's main window holds them).
''' </summary>
Public Class ReservationHost
    Inherits CaltaVik.MainForm

    ''' <summary>2: no date filter on prices, contingents and departures.</summary>
    Public ReservationYearType As Integer = 2
    Public ReservationFrom As Date = Today
    Public ReservationTo As Date = Today
    Public ReservationYear As Integer = Today.Year
    Public CenterTechID As Integer = 1
    Public OfficeTechID_Client As Integer = 1
    ''' <summary>The seed's superuser, as the finance screens read him.</summary>
    Public User_Logged As Object = New With {.UniId = 1, .TechId = 1}
    Public User_View As Object = User_Logged
End Class
