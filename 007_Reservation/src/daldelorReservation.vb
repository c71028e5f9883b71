''' <summary>
''' The reservation record. The main menu opens it by kind (1 own/interior, 2 taken from Mitenia,
''' 3 B2C, 4 B2B); the passenger screen and the list form open one reservation by its id.
''' </summary>
Public Class daldelorReservation
    Inherits CaltaVik.DataForm

    Private _ReservationKind As Integer
    Private _MiteniaComm As CaltaVik.MiteniaComm

    Public Sub New(ByVal ReservationKind As Integer)
        MyBase.New()
        _ReservationKind = ReservationKind
    End Sub

    Public Sub New(ByVal res_UniId As Integer, ByVal FormType As CaltaVik.Enums.FormTypes)
        MyBase.New(res_UniId, FormType)
    End Sub

    ''' <summary>The logged-in Mitenia link of a reservation taken from Mitenia; Nothing otherwise.</summary>
    Public Property MiteniaComm() As CaltaVik.MiteniaComm
        Get
            Return _MiteniaComm
        End Get
        Set(ByVal Value As CaltaVik.MiteniaComm)
            _MiteniaComm = Value
        End Set
    End Property

End Class
