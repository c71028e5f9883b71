''' <summary>
''' Shows each row of the parent data source as a checked list item, in view order, checked
''' according to posnumop_Value. Save writes each item's check back to the row at the same index as
''' 1 or 0, and Cancel rebuilds the list from the rows, so list index and view row must stay
''' aligned.
''' </summary>
Public Class daldelorPositionNumberOption
    Inherits CaltaVik.DataForm

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
    End Sub

    Private Sub daldelorPositionNumberOption__InitializeDataForm() Handles MyBase._InitializeDataForm
        SetNaviButtons(False, False, True, False, False, False, True)
        Me.SetParentDataSource(Me.PosNumOpDA, "", "")
    End Sub

    Private Sub daldelorPositionNumberOption_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim i As Integer

        For i = 0 To Me.ParentTableCM.Count - 1
            Me.PositionNumberOptionList.Items.Add(Me.ParentView.Item(i)("posnumop_Name"), Me.ParentView.Item(i)("posnumop_Value"))
        Next
    End Sub

    Private Sub PositionNumberOptionList_ItemCheck(ByVal sender As Object, ByVal e As System.Windows.Forms.ItemCheckEventArgs) Handles PositionNumberOptionList.ItemCheck
        ' Items at indices 2 and 5 cannot be unchecked, because any change is forced back to
        ' Checked, so Save always stores 1 for those rows.
        If (e.Index = 2 Or e.Index = 5) Then
            e.NewValue = System.Windows.Forms.CheckState.Checked
        End If
    End Sub

    Private Sub daldelorPositionNumberOption__Save(ByVal Sender As Object, ByVal e As CaltaVik.EventArgs.SaveEventArg) Handles MyBase._Save
        Dim i As Integer
        For i = 0 To Me.PositionNumberOptionList.Items.Count - 1
            ' The same index addresses list and view, so checked item 3 sets row 3 to 1.
            If Me.PositionNumberOptionList.CheckedIndices.Contains(i) Then
                Me.ParentView(i)("posnumop_Value") = 1
            Else
                Me.ParentView(i)("posnumop_Value") = 0
            End If
        Next
    End Sub

    Private Sub daldelorPositionNumberOption__Canceled() Handles MyBase._Canceled
        Dim i As Integer
        ' Clearing first keeps the rebuild from appending a second copy of every row.
        Me.PositionNumberOptionList.Items.Clear()
        For i = 0 To Me.ParentTableCM.Count - 1
            Me.PositionNumberOptionList.Items.Add(Me.ParentView.Item(i)("posnumop_Name"), Me.ParentView.Item(i)("posnumop_Value"))
        Next
    End Sub
End Class
