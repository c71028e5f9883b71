' Lets the user browse and edit travel agency records, both through the base form's record
' navigation and as a two-level tree built from the same dataset table. On initialization the base
' form receives the search columns, lookup lists and the agency data adapter with an optional
' filter. On load the tree is built and the current record's node is selected. A user click in the
' tree moves the base form to that agency's Id, and each position change selects the matching node
' again, keeping tree and record in step.
Imports System.Data.SqlClient
Imports CaltaVik.Enums.AvailGridType
Imports CaltaVik.EventArgs.FormStateChangedEventArg
Imports CaltaVik.Enums.FormStates

Partial Public Class daldelorTravelAgency

    Private FilterSQL As String = ""

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    Public Sub New(ByVal FilterSQL As String, ByVal FormType As CaltaVik.Enums.FormTypes)
        MyBase.New(0, FormType)

        ' Kept so that _InitializeDataForm can pass it on when it sets up the data source.
        Me.FilterSQL = FilterSQL

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    Public Sub New(ByVal FormType As CaltaVik.Enums.FormTypes)
        MyBase.New(0, FormType)

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    Private Sub daldelorTravelAgency__InitializeDataForm() Handles MyBase._InitializeDataForm
        Dim SearchTitles() As String = {"ID", "Iroda neve", "Azonosító"}
        Dim SearchFields() As String = {"trag_UniId", "trag_Name", "trag_UID"}
        Dim SearchWidth() As Short = {0, 300, 100}
        InitSearch(SearchTitles, SearchFields, SearchWidth)

        SetNaviButtons(True, False, False, False, True, False, True)

        AddAssistantView("SELECT country_UniId, country_NameHun FROM istCountry WHERE country_SysActive = 1 ORDER BY country_NameHun", TravelAgencyDS.istCountry, "--- Üres ---", 1)
        AddAssistantView("SELECT trag_UniId, trag_Name FROM istTravelAgency WHERE trag_SysActive=1 ORDER BY trag_Name", TravelAgencyDS.istTravelAgencys, "--- Üres ---", 1)
        AddAssistantView("SELECT cprogtype_UniId, cprogtype_Name FROM istClientProgType WHERE cprogtype_SysActive=1 ORDER BY cprogtype_Name", TravelAgencyDS.istClientProgType, "--- Üres ---", 1)

        SetParentDataSource(TravelAgencyDA, "trag_Name", FilterSQL)
        TravelAgencyDA.SelectCommand.Parameters("@FilterSQL").Value = FilterSQL
    End Sub

    Private Sub UpdateTreeView()
        TragTV.BeginUpdate()
        TragTV.Nodes.Clear()
        ' insert here the items
        Dim UtasView As Data.DataView = New DataView(TravelAgencyDS.istTravelAgency, "trag_trag_UniId=0", "trag_Name", DataViewRowState.CurrentRows)
        Dim rv As DataRowView
        Dim n, nn As System.Windows.Forms.TreeNode
        Dim ipv As DataRowView
        Dim uv As DataView
        For Each rv In UtasView
            n = New TreeNode(CStr(rv("trag_Name")))
            n.Tag = rv("trag_UniId")
            uv = New DataView(TravelAgencyDS.istTravelAgency, "trag_trag_UniId=" & rv("trag_UniId").ToString, "trag_Name", DataViewRowState.CurrentRows)
            For Each ipv In uv
                nn = New TreeNode(CType(ipv("trag_Name"), String))
                nn.Tag = ipv("trag_UniId")
                n.Nodes.Add(nn)
            Next
            TragTV.Nodes.Add(n)
        Next
        TragTV.EndUpdate()
    End Sub

    Private Sub daldelorTravelAgency_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        UpdateTreeView()
        SelectActualTreeNode(TragTV)
    End Sub

    Private Sub TragTV_AfterSelect(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles TragTV.AfterSelect
        ' Selections made in code, such as the one in SelectActualTreeNode, are ignored here, so
        ' syncing the tree does not move the record again.
        If e.Action = TreeViewAction.ByKeyboard Or e.Action = TreeViewAction.ByMouse Then
            MyBase.Id = CType(e.Node.Tag, Int32)
        End If
    End Sub

    Private Function SelectActualTreeNode(ByVal root As Object) As Boolean
        ' Search for the item in the tree
        Dim n As System.Windows.Forms.TreeNode
        For Each n In root.Nodes
            ' Depth-first search that compares each node's Tag with the current trag_UniId as
            ' text. It checks a root, then that root's children, then the next root, and stops at
            ' the first match. It returns False when nothing matches.
            If n.Tag = ParentTableCM.Current.Item("trag_UniId").ToString Then
                ' We have found it.
                n.EnsureVisible()
                TragTV.SelectedNode = n
                Return True
            ElseIf (SelectActualTreeNode(n)) Then
                Return True
            End If
        Next
    End Function

    Private Sub daldelorTravelAgency__FormStateChanged(ByVal Sender As Object, ByVal e As CaltaVik.EventArgs.FormStateChangedEventArg) Handles MyBase._FormStateChanged
        Select Case e.FormState
            Case Editing
                ' Puts the cursor in the name field as soon as editing starts.
                c_trag_Name.Focus()
        End Select
    End Sub

    Private Sub daldelorTravelAgency__PositonChanged() Handles MyBase._PositonChanged
        SelectActualTreeNode(TragTV)
    End Sub

End Class
