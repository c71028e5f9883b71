' Keeps a list of birth dates in the BirthDate table of the dataset passed in. Loading binds a
' list box to a view of that table and sets the date picker to the database server's current date.
' The add and delete buttons then change the table directly. Each change is committed at once with
' AcceptChanges, so rows never stay marked as added or deleted.
Imports CaltaVik
Public Class daldelorSetBirthDate
    Inherits CaltaVik.DataForm

    Private DS As ReservationBookingDS
    Private ToDay As Date
    Private BirthDateView As System.Data.DataView

#Region " Windows Form Designer generated code "


    ''' <summary>
    ''' The argument is stored in a ReservationBookingDS field, so it must be of that type.
    ''' </summary>
    Public Sub New(ByVal DataSource As System.Data.DataSet)
        MyBase.New()

        'This call is required by the Windows Form Designer.
        DS = DataSource

        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

#End Region

    Private Sub daldelorSetBirthDate_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        BirthDateView = New System.Data.DataView(DS.Tables("BirthDate"))

        BirthDateList.DataSource = BirthDateView
        BirthDateList.DisplayMember = "birthdate_Date"
        BirthDateList.ValueMember = "birthdate_Id"

        ' This date also serves as the reference date for every age computed in AddBtn_Click.
        ToDay = CDate(Globals.ExecuteScalar("SELECT GETDATE()", Nothing, False))

        BirthDate.Value = ToDay

        BirthDate.Focus()
    End Sub

    Private Sub daldelorSetBirthDate__InitializeDataForm() Handles MyBase._InitializeDataForm
        With Me
            .SetNaviButtons(False, False, False, False, False, False, True)
        End With
    End Sub

    Private Sub AddBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddBtn.Click
        Dim NewRow As ReservationBookingDS.BirthDateRow

        NewRow = DS.BirthDate.NewBirthDateRow

        With NewRow
            .birthdate_Date = CType(BirthDate.Value, Date).Date
            .birthdate_Used = False
            .birthdate_Year = Globals.CalculateAge(ToDay, CType(BirthDate.Value, Date).Date)
        End With

        DS.BirthDate.Rows.Add(NewRow)
        DS.BirthDate.AcceptChanges()
    End Sub

    Private Sub DelBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DelBtn.Click
        If DS.BirthDate.Rows.Count > 0 Then
            ' The view has no sort or filter, so the list position equals the row's index in the
            ' table.
            DS.BirthDate.Rows.RemoveAt(Me.BindingContext(BirthDateView).Position)
            DS.BirthDate.AcceptChanges()
        End If
    End Sub

End Class
