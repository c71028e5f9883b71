' Stands in for Crystal Reports (CrystalDecisions.Windows.Forms): the report viewer as a plain stand-in.
' It shows the report's plain rendition (see Rendition.vb): the title and parameter values above a
' read-only grid holding one page of a data table's rows.
Imports CrystalDecisions.CrystalReports.Engine

Namespace CrystalDecisions.Windows.Forms

    Public Class ExceptionEventArgs
        Inherits System.EventArgs

        Private ReadOnly _exception As Exception

        Public Sub New(ByVal exception As Exception)
            _exception = exception
        End Sub

        Public ReadOnly Property Exception() As Exception
            Get
                Return _exception
            End Get
        End Property

        Public Property Handled() As Boolean
    End Class

    Public Delegate Sub ExceptionEventHandler(ByVal source As Object, ByVal e As ExceptionEventArgs)

    Public Class ZoomEventArgs
        Inherits System.EventArgs

        Private ReadOnly _newZoomFactor As Integer

        Public Sub New(ByVal newZoomFactor As Integer)
            _newZoomFactor = newZoomFactor
        End Sub

        ''' <summary>1 = page width, 2 = whole page, otherwise a percentage.</summary>
        Public ReadOnly Property NewZoomFactor() As Integer
            Get
                Return _newZoomFactor
            End Get
        End Property
    End Class

    Public Delegate Sub ZoomEventHandler(ByVal source As Object, ByVal e As ZoomEventArgs)

    ''' <summary>The page area of the viewer: a tab holding the header text, the page's grid and a
    ''' status line.</summary>
    Public Class PageView
        Inherits System.Windows.Forms.Control

        Friend ReadOnly Tabs As New TabControl()
        Friend ReadOnly Page As New TabPage()
        Friend ReadOnly Header As New Label()
        Friend ReadOnly Grid As New DataGridView()
        Friend ReadOnly Status As New Label()

        Public Sub New()
            Header.Dock = DockStyle.Top
            Header.AutoSize = True
            Header.Padding = New Padding(4)
            Status.Dock = DockStyle.Bottom
            Status.Height = 20
            Status.TextAlign = ContentAlignment.MiddleLeft
            Grid.Dock = DockStyle.Fill
            Grid.ReadOnly = True
            Grid.AllowUserToAddRows = False
            Grid.AllowUserToDeleteRows = False
            Grid.RowHeadersVisible = False
            Grid.BackgroundColor = SystemColors.Window
            Page.Controls.Add(Grid)
            Page.Controls.Add(Status)
            Page.Controls.Add(Header)
            Tabs.Dock = DockStyle.Fill
            Tabs.TabPages.Add(Page)
            Controls.Add(Tabs)
        End Sub
    End Class

    ''' <summary>Shows a ReportDocument's data plainly, a page at a time, at a zoom factor.</summary>
    Public Class CrystalReportViewer
        Inherits System.Windows.Forms.UserControl

        Private Const RowsPerPage As Integer = 40
        Private ReadOnly _pageView As New PageView()
        Private _reportSource As Object
        Private _rendition As Rendition
        ' Each page is a table index and the first row of that table on the page.
        Private ReadOnly _pages As New List(Of Integer())
        Private _currentPage As Integer
        Private _zoomFactor As Integer = 100

        Public Event HandleException As ExceptionEventHandler
        Public Event ViewZoom As ZoomEventHandler

        Public Sub New()
            _pageView.Dock = DockStyle.Fill
            Controls.Add(_pageView)
            ' A click on the page counts as a click on the viewer.
            AddHandler _pageView.Grid.Click, AddressOf PageClick
            AddHandler _pageView.Header.Click, AddressOf PageClick
            AddHandler _pageView.Page.Click, AddressOf PageClick
            ShowCurrentPage()
        End Sub

        Private Sub PageClick(ByVal sender As Object, ByVal e As System.EventArgs)
            OnClick(e)
        End Sub

        ''' <summary>The report shown: a ReportDocument (or a report class).</summary>
        Public Property ReportSource() As Object
            Get
                Return _reportSource
            End Get
            Set(ByVal value As Object)
                _reportSource = value
                _currentPage = 0
                Render()
            End Set
        End Property

        ''' <summary>Builds the rendition again from the report, then repaints.</summary>
        Public Overrides Sub Refresh()
            Render()
            MyBase.Refresh()
        End Sub

        ''' <summary>1 = page width, 2 = whole page, otherwise a percentage.</summary>
        Public Sub Zoom(ByVal zoomFactor As Integer)
            _zoomFactor = zoomFactor
            ShowCurrentPage()
            RaiseEvent ViewZoom(Me, New ZoomEventArgs(zoomFactor))
        End Sub

        Public Sub ShowFirstPage()
            ShowPage(0)
        End Sub

        Public Sub ShowPreviousPage()
            ShowPage(_currentPage - 1)
        End Sub

        Public Sub ShowNextPage()
            ShowPage(_currentPage + 1)
        End Sub

        Public Sub ShowLastPage()
            ShowPage(_pages.Count - 1)
        End Sub

        Private Sub ShowPage(ByVal index As Integer)
            _currentPage = Math.Max(0, Math.Min(index, _pages.Count - 1))
            ShowCurrentPage()
        End Sub

        Private Sub Render()
            _rendition = Nothing
            _pages.Clear()
            ' Only a ReportDocument is shown. A report file path or an ICachedReport, which the
            ' Crystal viewer also accepts as ReportSource, leaves this stub's viewer showing
            ' nothing.
            Dim report As ReportDocument = TryCast(_reportSource, ReportDocument)
            If report IsNot Nothing Then
                Try
                    _rendition = New Rendition(report)
                Catch ex As Exception
                    Dim args As New ExceptionEventArgs(ex)
                    RaiseEvent HandleException(Me, args)
                    If Not args.Handled Then Throw
                End Try
            End If
            If _rendition IsNot Nothing Then
                For t As Integer = 0 To _rendition.Tables.Count - 1
                    ' Pages here are runs of 40 rows of one table, not Crystal's laid-out report
                    ' pages, so page counts and navigation differ from the real viewer's.
                    For first As Integer = 0 To _rendition.Tables(t).Rows.Count - 1 Step RowsPerPage
                        _pages.Add(New Integer() {t, first})
                    Next
                Next
            End If
            ShowPage(_currentPage)
        End Sub

        Private Sub ShowCurrentPage()
            Dim view As PageView = _pageView
            Dim header As New List(Of String)
            Dim page As DataTable = Nothing
            If _rendition IsNot Nothing Then
                header.Add(_rendition.Title)
                header.AddRange(_rendition.HeaderLines)
                If _pages.Count > 0 Then
                    Dim table As DataTable = _rendition.Tables(_pages(_currentPage)(0))
                    Dim first As Integer = _pages(_currentPage)(1)
                    ' The page holds the values as the rendition writes them, so every column is text.
                    page = New DataTable(table.TableName)
                    For Each column As DataColumn In table.Columns
                        page.Columns.Add(column.ColumnName, GetType(String))
                    Next
                    For r As Integer = first To Math.Min(table.Rows.Count, first + RowsPerPage) - 1
                        Dim cells(table.Columns.Count - 1) As Object
                        For c As Integer = 0 To table.Columns.Count - 1
                            cells(c) = Rendition.CellText(table.Rows(r)(c))
                        Next
                        page.Rows.Add(cells)
                    Next
                    header.Add("[" & table.TableName & "]")
                Else
                    header.Add("(no data)")
                End If
            End If
            view.Header.Text = String.Join(Environment.NewLine, header.ToArray())
            ' Crystal scales the rendered page. This stub only scales the grid's font. Page width
            ' and whole page both keep 100% and fill the columns to the grid's width.
            Dim percent As Integer = If(_zoomFactor <= 2, 100, _zoomFactor)
            Dim zoomed As New Font(Font.FontFamily, Math.Max(1.0F, Font.Size * percent / 100.0F))
            view.Grid.DefaultCellStyle.Font = zoomed
            view.Grid.ColumnHeadersDefaultCellStyle.Font = zoomed
            view.Grid.RowTemplate.Height = zoomed.Height + 6
            view.Grid.ColumnHeadersHeight = zoomed.Height + 8
            view.Grid.DataSource = page
            view.Grid.AutoSizeColumnsMode = If(_zoomFactor <= 2, DataGridViewAutoSizeColumnsMode.Fill, DataGridViewAutoSizeColumnsMode.AllCells)
            view.Grid.ClearSelection()
            view.Status.Text = "Page " & (If(_pages.Count = 0, 0, _currentPage + 1)).ToString() & " / " & _pages.Count.ToString() &
                "   Zoom: " & If(_zoomFactor = 1, "page width", If(_zoomFactor = 2, "whole page", _zoomFactor.ToString() & "%"))
        End Sub

        ' Settings of the original viewer's toolbar and panels that the forms set; the stand-in has
        ' neither, so they are only kept.
        Public Property ActiveViewIndex() As Integer
        Public Property DisplayBackgroundEdge() As Boolean
        Public Property DisplayGroupTree() As Boolean
        Public Property DisplayToolbar() As Boolean
        Public Property EnableDrillDown() As Boolean
        Public Property ShowCloseButton() As Boolean
        Public Property ShowExportButton() As Boolean
        Public Property ShowGotoPageButton() As Boolean
        Public Property ShowGroupTreeButton() As Boolean
        Public Property ShowPageNavigateButtons() As Boolean
        Public Property ShowPrintButton() As Boolean
        Public Property ShowRefreshButton() As Boolean
        Public Property ShowTextSearchButton() As Boolean
        Public Property ShowZoomButton() As Boolean
    End Class

End Namespace
