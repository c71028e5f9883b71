''' <summary>
''' Shows a Crystal Reports document in a viewer form and lets the user print it or export it. The
''' report comes from one of two sources: a .rpt template under the Reports folder bound to a
''' DataSet, or a saved report passed in as bytes. Each constructor stores its arguments in fields,
''' then calls InitializeComponent, then Initialize or InitializeSaved, and then SetMargins. That
''' order matters because SetMargins needs the document loaded and the loaders read the fields.
''' After a print, UpdateTable runs the caller's SQL and callbacks, and it can rebuild the report
''' from a fresh DataSet and store its bytes in the istInvoice row.
''' </summary>
Public Class daldelorPrintView
  ''' <summary>
  ''' Opens a previously saved report from bytes. No template name or DataSet is stored, so
  ''' InitializeSaved displays the report exactly as it was saved, with no parameters, sorting or
  ''' data binding applied.
  ''' </summary>
  Public Sub New(ByVal ReportByte As Byte(), ByVal SQLUpdateStr As String, Optional ByVal FileNameForSave As String = "", Optional TopMargin As Integer = 0, Optional BottomMargin As Integer = 0, Optional LeftMargin As Integer = 0, Optional RightMargin As Integer = 0)
    MyBase.New()
    _ReportByte = ReportByte
    _SQLUpdateStr = SQLUpdateStr
    _FileNameForSave = FileNameForSave
    InitializeComponent()
    InitializeSaved()
    SetMargins(TopMargin, BottomMargin, LeftMargin, RightMargin)
  End Sub
  ''' <summary>A report over DataSet with no selection, parameters or print-time update.</summary>
  Public Sub New(ByVal ReportFileName As String, ByVal DataSet As DataSet)
    ' Passes an empty selection formula and an empty SQL string, so Initialize keeps the
    ' template's own record selection and UpdateTable runs no query after printing.
    Me.New(ReportFileName, DataSet, "", Nothing, Nothing, "")
  End Sub
  ''' <summary>
  ''' The three sub-parameter arrays are read in parallel by the same index in Initialize, so values
  ''' and report names must be at least as long as the names. _Inv_UniId stays 0 here.
  ''' </summary>
  Public Sub New(ByVal ReportFileName As String, ByVal DataSet As DataSet, ByVal SelectionFormula As String, ByVal ParameterNames As String(), ByVal ParameterValues As String(),
                 ByVal SQLUpdateStr As String, Optional ByVal SubParameterNames() As String = Nothing, Optional ByVal SubParameterValues() As String = Nothing,
                 Optional ByVal SubParameterReports() As String = Nothing, Optional ByVal FileNameForSave As String = "", Optional TopMargin As Integer = 0, Optional BottomMargin As Integer = 0, Optional LeftMargin As Integer = 0, Optional RightMargin As Integer = 0)
    MyBase.New()
    _ReportFileName = ReportFileName
    _DataSet = DataSet
    _SelectionFormula = SelectionFormula
    _ParameterNames = ParameterNames
    _ParameterValues = ParameterValues
    _SQLUpdateStr = SQLUpdateStr
    _SubParameterNames = SubParameterNames
    _SubParameterValues = SubParameterValues
    _SubParameterReports = SubParameterReports
    _FileNameForSave = FileNameForSave
    InitializeComponent()
    Initialize()
    SetMargins(TopMargin, BottomMargin, LeftMargin, RightMargin)
  End Sub
  ''' <summary>
  ''' Inv_UniId is the key that UpdateTable uses in its WHERE clause when it writes the regenerated
  ''' report bytes back to istInvoice.
  ''' </summary>
  Public Sub New(ByVal ReportFileName As String, ByVal DataSet As DataSet, ByVal SelectionFormula As String, ByVal ParameterNames As String(), ByVal ParameterValues As String(), ByVal SQLUpdateStr As String, ByVal Inv_UniId As Integer, Optional ByVal FileNameForSave As String = "", Optional TopMargin As Integer = 0, Optional BottomMargin As Integer = 0, Optional LeftMargin As Integer = 0, Optional RightMargin As Integer = 0)
    MyBase.New()
    _ReportFileName = ReportFileName
    _DataSet = DataSet
    _SelectionFormula = SelectionFormula
    _ParameterNames = ParameterNames
    _ParameterValues = ParameterValues
    _SQLUpdateStr = SQLUpdateStr
    _Inv_UniId = Inv_UniId
    _FileNameForSave = FileNameForSave
    InitializeComponent()
    Initialize()
    SetMargins(TopMargin, BottomMargin, LeftMargin, RightMargin)
  End Sub

  ''' <summary>
  ''' ReportID and ReportParameters are assigned before Initialize runs, because Initialize appends
  ''' the ID to the Verzio parameter and then applies these named parameters. The selection formula
  ''' is forced empty, so the template's own record selection is kept.
  ''' </summary>
  Public Sub New(ByVal ReportFileName As String, ByVal DataSet As DataSet, ByVal ParameterNames As String(), ByVal ParameterValues As String(), ByVal SortFields As String(),
                 ByVal SortDirections As String(), ByVal SortTables As String(), ByVal SQLUpdateStr As String, ByVal ReportParameters As Collections.Specialized.NameValueCollection,
                 Optional ByVal FileNameForSave As String = "", Optional reportId As String = "", Optional TopMargin As Integer = 0, Optional BottomMargin As Integer = 0, Optional LeftMargin As Integer = 0, Optional RightMargin As Integer = 0)

    MyBase.New()
    _ReportFileName = ReportFileName
    _DataSet = DataSet
    _SelectionFormula = ""
    _ParameterNames = ParameterNames
    _ParameterValues = ParameterValues
    _SortFields = SortFields
    _SortDirections = SortDirections
    _SortTables = SortTables
    _SQLUpdateStr = SQLUpdateStr
    _FileNameForSave = FileNameForSave
    Me.ReportParameters = ReportParameters
    Me.ReportID = reportId
    InitializeComponent()
    Initialize()
    SetMargins(TopMargin, BottomMargin, LeftMargin, RightMargin)
  End Sub

  ''' <summary>
  ''' A zero argument keeps the template's own margin for that side. With no template loaded (missing
  ''' file or failed load) there are no margins to set.
  ''' </summary>
  Private Sub SetMargins(Optional TopMargin As Integer = 0, Optional BottomMargin As Integer = 0, Optional LeftMargin As Integer = 0, Optional RightMargin As Integer = 0)
    If Not ReportDocument.IsLoaded Then Exit Sub
    Dim pageMarginsBuf As CrystalDecisions.Shared.PageMargins
    ' Reads the current margins, overrides each side whose argument is nonzero, and writes all
    ' four back in one ApplyPageMargins call; for example SetMargins(500, 0, 0, 0) changes only
    ' the top margin.
    pageMarginsBuf = ReportDocument.PrintOptions.PageMargins
    If TopMargin <> 0 Then
      pageMarginsBuf.topMargin = TopMargin
    End If
    If BottomMargin <> 0 Then
      pageMarginsBuf.bottomMargin = BottomMargin
    End If
    If LeftMargin <> 0 Then
      pageMarginsBuf.leftMargin = LeftMargin
    End If
    If RightMargin <> 0 Then
      pageMarginsBuf.rightMargin = RightMargin
    End If
    ReportDocument.PrintOptions.ApplyPageMargins(pageMarginsBuf)
  End Sub

  ''' <summary>
  ''' Appended to the Verzio parameter as " (ID:...)" when it is not empty.
  ''' </summary>
  Public ReportID As String = ""
  Private _ReportFileName As String
  Private _DataSet As DataSet
  Private _SelectionFormula As String
  Private _ParameterNames As String() = Nothing
  Private _ParameterValues As String() = Nothing
  Private _SubParameterNames As String() = Nothing
  Private _SubParameterValues As String() = Nothing
  Private _SubParameterReports As String() = Nothing
  Private _SortFields As String()
  Private _SortDirections As String()
  Private _SortTables As String()
  Private _SQLUpdateStr As String
  ''' <summary>
  ''' Row key for the report-bytes update in UpdateTable; only the invoice constructor sets it to
  ''' something other than 0.
  ''' </summary>
  Private _Inv_UniId As Integer = 0
  Private _ReportByte As Byte() = Nothing
  ''' <summary>
  ''' Becomes True after the first regenerated report is stored, so the rebuild and database write
  ''' in UpdateTable happen at most once per form.
  ''' </summary>
  Private _ReportSaved As Boolean = False
  ''' <summary>
  ''' Last zoom factor reported by the viewer, used by the click handler to step the zoom in.
  ''' </summary>
  Private ZoomLevel As Integer
  Private _FileNameForSave As String = ""
  ''' <summary>
  ''' Scratch objects reused by every parameter loop in Initialize and AddParametersToReport; they
  ''' hold no state between calls.
  ''' </summary>
  Dim ParameterFieldDefinition As CrystalDecisions.CrystalReports.Engine.ParameterFieldDefinition
  Dim ParameterValues As CrystalDecisions.Shared.ParameterValues
  Dim ParameterDiscreteValue As CrystalDecisions.Shared.ParameterDiscreteValue
  Dim ReportDocument As New CrystalDecisions.CrystalReports.Engine.ReportDocument
  Dim crSortField As CrystalDecisions.CrystalReports.Engine.SortField
  Dim crSortDirection As CrystalDecisions.Shared.SortDirection
  Dim crDatabaseFieldDefinition As CrystalDecisions.CrystalReports.Engine.DatabaseFieldDefinition
  Dim ReportParameters As Collections.Specialized.NameValueCollection

  ''' <summary>
  ''' Optional callbacks run by UpdateTable after printing; RefreshAfterExport runs after a
  ''' successful export call.
  ''' </summary>
  Public RefreshAfterPrint As RefreshAfterPrintDelegate = Nothing
  Public RefreshAfterPrintFunc As RefreshAfterPrintFuncDelegate = Nothing
  Public RefreshAfterExport As RefreshAfterExportDelegate = Nothing

  ''' <summary>
  ''' Gives each key of ReportParameters a single discrete value. Initialize calls this after the
  ''' positional parameters and Verzio, so a key with the same name as one of those is applied last
  ''' and its value is the one kept.
  ''' </summary>
  Private Sub AddParametersToReport()
    Dim parameterName As String
    If Not ReportParameters Is Nothing AndAlso ReportParameters.Count > 0 Then
      For Each parameterName In ReportParameters.Keys
        ParameterFieldDefinition = ReportDocument.DataDefinition.ParameterFields(parameterName)
        ParameterValues = New CrystalDecisions.Shared.ParameterValues()
        ParameterDiscreteValue = New CrystalDecisions.Shared.ParameterDiscreteValue()
        ParameterDiscreteValue.Value = ReportParameters.Item(parameterName)
        ParameterValues.Add(ParameterDiscreteValue)
        ParameterFieldDefinition.ApplyCurrentValues(ParameterValues)
      Next
    End If
  End Sub

  Private Sub daldelorPrintView__InitializeDataForm() Handles Me._InitializeDataForm
    SetNaviButtons(True, False, False, False, False, True, True)
  End Sub

  Private Sub daldelorPrintView_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
    Try
      ' Any failure while refreshing or zooming is logged and not thrown, so the form still opens.
      ReportViewer.Refresh()
      ReportViewer.Zoom(Enums.ZoomFactors.WholePage)
    Catch ex As Exception
      Globals.Log(ex, "Hiba a kimutatás betöltése közben!", Me.GetType.ToString)
    End Try
  End Sub

  Private Sub Initialize()
    Try
      Dim ReportFileNameStr As String
      ' The file name is taken as relative to the Reports folder under Globals.MyDir.
      ReportFileNameStr = Globals.MyDir + "Reports\" + _ReportFileName
      Dim fileExist As Boolean
      fileExist = System.IO.File.Exists(ReportFileNameStr)
      ' When the file is missing, the user is told and the document stays unloaded, so SetMargins
      ' later does nothing and the viewer has no source.
      If Not fileExist Then
        MsgBox("Nem találom a következő nyomtatványt: " + _ReportFileName, MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "Hiba")
        Exit Sub
      End If
      ReportDocument.Load(ReportFileNameStr)
      Dim i As Integer
      ' For each index whose table name is non-empty, the template's existing sort field at that
      ' position is pointed at table.field. The text "Növekvő" gives ascending order and any other
      ' text gives descending. An empty table name leaves that sort slot as the template defines
      ' it.
      If Not _SortFields Is Nothing Then
        For i = 0 To _SortFields.Length - 1
          If _SortTables(i).Length > 0 Then
            crDatabaseFieldDefinition = ReportDocument.Database.Tables(_SortTables(i)).Fields(_SortFields(i))
            crSortField = ReportDocument.DataDefinition.SortFields(i)
            crSortField.Field = crDatabaseFieldDefinition
            If _SortDirections(i) = "Növekvő" Then
              crSortField.SortDirection = CrystalDecisions.Shared.SortDirection.AscendingOrder
            Else
              crSortField.SortDirection = CrystalDecisions.Shared.SortDirection.DescendingOrder
            End If
          End If
        Next
      End If
      ' Names and values are parallel arrays; each parameter gets exactly one discrete value.
      If Not _ParameterNames Is Nothing Then
        For i = 0 To _ParameterNames.Length - 1
          ParameterFieldDefinition = ReportDocument.DataDefinition.ParameterFields(_ParameterNames(i))
          ParameterValues = New CrystalDecisions.Shared.ParameterValues()
          ParameterDiscreteValue = New CrystalDecisions.Shared.ParameterDiscreteValue()
          ParameterDiscreteValue.Value = _ParameterValues(i)
          ParameterValues.Add(ParameterDiscreteValue)
          ParameterFieldDefinition.ApplyCurrentValues(ParameterValues)
        Next i
      End If
      If Not _SubParameterNames Is Nothing Then
        For i = 0 To _SubParameterNames.Length - 1
          ' The third argument names the subreport that owns the parameter.
          ReportDocument.SetParameterValue(_SubParameterNames(i), _SubParameterValues(i), _SubParameterReports(i))
        Next i
      End If
      ' Verzio is set on every template loaded here to Globals.VersionInReport; with ReportID "R7"
      ' the text gets " (ID:R7)" appended.
      ParameterFieldDefinition = ReportDocument.DataDefinition.ParameterFields("Verzio")
      ParameterValues = New CrystalDecisions.Shared.ParameterValues()
      ParameterDiscreteValue = New CrystalDecisions.Shared.ParameterDiscreteValue()
      ParameterDiscreteValue.Value = Globals.VersionInReport
      If ReportID.Length > 0 Then
        ParameterDiscreteValue.Value += " (ID:" & ReportID & ")"
      End If
      ParameterValues.Add(ParameterDiscreteValue)
      ParameterFieldDefinition.ApplyCurrentValues(ParameterValues)
      AddParametersToReport()
      ' The package flag is only looked up when the DataSet carries an istInvoice table.
      If Not IsNothing(_DataSet.Tables("istInvoice")) Then
        '--------Csomagos paraméter beállítása SzamlaCsekk és Szamla nyomtatvány esetén-----------
        Dim ReportNameStr As String
        ' A name without an underscore gets an empty prefix, so the subreport is just
        ' "Szamlaelemek.rpt".
        If _ReportFileName.IndexOf("_") > -1 Then
          ' Drops the form's name, the 15 characters of "SzamlaCsekk.rpt" or else the 10 of "Szamla.rpt";
          ' "X_Szamla.rpt" or "X_SzamlaCsekk.rpt" gives the prefix "X_" and the subreport "X_Szamlaelemek.rpt".
          ReportNameStr = _ReportFileName.Substring(0, _ReportFileName.Length - If(_ReportFileName.EndsWith("SzamlaCsekk.rpt"), 15, 10))
        Else
          ReportNameStr = ""
        End If
        ' Applies only to Szamla or SzamlaCsekk templates and never to names containing "Lista".
        If (_ReportFileName.IndexOf("Szamla.rpt") > -1 Or _ReportFileName.IndexOf("SzamlaCsekk.rpt") > -1) And _ReportFileName.IndexOf("Lista") = -1 Then
          ' Drops the first 12 characters and every "}" from the selection formula to make a
          ' DataTable filter; a formula such as "{istInvoice.inv_UniId} = 5" becomes "inv_UniId =
          ' 5". The inv_Package flag of the first matching row is then used. If no row matches,
          ' the index throws, the error is logged, and the binding steps below are skipped.
          If _DataSet.Tables("istInvoice").Select(_SelectionFormula.Substring(12, _SelectionFormula.Length - 12).Replace("}", ""))(0).Item("inv_Package") Then
            ReportDocument.SetParameterValue("Csomagos", True, ReportNameStr + "Szamlaelemek.rpt")
          Else
            ReportDocument.SetParameterValue("Csomagos", False, ReportNameStr + "Szamlaelemek.rpt")
          End If
        End If
      End If
      ' The data source is bound after all parameters are set. An empty selection formula leaves
      ' the template's own record selection in place.
      ReportDocument.SetDataSource(_DataSet)
      ReportViewer.ReportSource = ReportDocument
      If _SelectionFormula.Length > 0 Then
        ReportDocument.RecordSelectionFormula = _SelectionFormula
      End If
      SetTabPageText(_FileNameForSave)

    Catch ex As Exception
      Globals.Log(ex, "Hiba a kimutatás betöltése közben!", Me.GetType.ToString)
    End Try
  End Sub

  Private Sub InitializeSaved()
    Try
      Dim ReportFileNameStr As String
      ' The bytes are written to a GUID-named .rpt file because ReportDocument.Load takes a path.
      ' CreateNew would fail on an existing name, and the file is deleted once it has been loaded.
      ReportFileNameStr = Globals.MyDir + "Reports\SzamlaTemp_" + System.Guid.NewGuid().ToString + ".rpt"
      Dim ReportFileStream As New System.IO.FileStream(ReportFileNameStr, IO.FileMode.CreateNew)
      ReportFileStream.Write(_ReportByte, 0, _ReportByte.Length)
      ReportFileStream.Close()
      ReportDocument.Load(ReportFileNameStr)
      ReportViewer.ReportSource = ReportDocument
      Dim fls As New System.IO.FileInfo(ReportFileNameStr)
      fls.Delete()
      SetTabPageText(_FileNameForSave)
    Catch ex As Exception
      Globals.Log(ex, "Hiba a nyomtatvány megnyitása közben!", Me.GetType.ToString)
    End Try
  End Sub

  Private Sub ReportViewer_HandleException(ByVal source As Object, ByVal e As CrystalDecisions.Windows.Forms.ExceptionEventArgs) Handles ReportViewer.HandleException
    ' Marks the exception as handled so the viewer does not show it itself, then rethrows it to
    ' the calling code.
    e.Handled = True
    Throw e.Exception
  End Sub

  Private Sub daldelorPrintView__ZoomFactorChange(ByVal Sender As Object, ByVal e As CaltaVik.EventArgs.ZoomEventArg) Handles Me._ZoomFactorChange
    ReportViewer.Refresh()
    ReportViewer.Zoom(e.ZoomFactor)
  End Sub

  Private Sub daldelorPrintView__Print(ByVal Sender As Object, ByVal e As CaltaVik.EventArgs.PrintEventArg) Handles Me._Print
    ' The printer button goes through the print dialog; the file button goes through the export
    ' dialog.
    Select Case e.NavigatorBTN
      Case CaltaVik.Enums.NavigatorButtons.PrintToPrinterBTN
        'Printer beállítási ablakot dob fel
        Print()
      Case CaltaVik.Enums.NavigatorButtons.PrintToFileBTN
        'Kimeneti formátum választási ablakot dob fel
        Export()
    End Select
  End Sub

  Public Sub Print()
    ' UpdateTable runs only when the dialog returns OK, so a cancelled print leaves the database
    ' untouched.
    Dim PrintForm As New PrintDialog(ReportDocument)
    If PrintForm.ShowDialog = DialogResult.OK Then
      UpdateTable()
    End If
    PrintForm.Dispose()
  End Sub
  Public Sub PrintDirect()
    Print()
  End Sub
  Public Sub PrintToPrinter()
    ' Prints one collated copy; 0 for both the start and end page prints all pages. UpdateTable
    ' then runs without any confirmation step.
    ReportDocument.PrintToPrinter(1, True, 0, 0)
    UpdateTable()
  End Sub
  Public Sub Export()
    SaveFileDialog.Title = "Nyomtatvány mentése"
    SaveFileDialog.InitialDirectory = System.Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments)
    SaveFileDialog.FileName = _FileNameForSave
    SaveFileDialog.Filter = "PDF files (*.pdf)|*.pdf|MS Word (*.doc)|*.doc|MS Excel (*.xls)|*.xls|Rich Text (*.rtf)|*.rtf"
    SaveFileDialog.RestoreDirectory = True
    If SaveFileDialog.ShowDialog = DialogResult.OK Then
      Try
        ' The export format comes from the last three characters of the chosen file name, compared
        ' case-sensitively; "report.pdf" gives "pdf", and an ending that matches none of the four
        ' branches exports nothing.
        Dim f As String = SaveFileDialog.FileName.Substring(SaveFileDialog.FileName.Length - 3, 3)

        If f = "pdf" Then
          ReportDocument.ExportToDisk(CrystalDecisions.Shared.ExportFormatType.PortableDocFormat, SaveFileDialog.FileName)
        ElseIf f = "doc" Then
          ReportDocument.ExportToDisk(CrystalDecisions.Shared.ExportFormatType.WordForWindows, SaveFileDialog.FileName)
        ElseIf f = "xls" Then
          ReportDocument.ExportToDisk(CrystalDecisions.Shared.ExportFormatType.Excel, SaveFileDialog.FileName)
        ElseIf f = "rtf" Then
          ReportDocument.ExportToDisk(CrystalDecisions.Shared.ExportFormatType.RichText, SaveFileDialog.FileName)
        End If

        ' Runs after the export call and before the success message; any exception skips both and
        ' is logged.
        If Not IsNothing(RefreshAfterExport) Then
          RefreshAfterExport()
        End If

        MsgBox("A mentés sikeres volt.", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "Mentés")
      Catch ex As Exception
        Globals.Log(ex, "A mentés sikertelen.", "daldelorPrintView")
      End Try
    End If
  End Sub

  ''' <summary>
  ''' Runs in a fixed order: the caller's SQL if it is not empty, then RefreshAfterPrint, then
  ''' RefreshAfterPrintFunc. A non-Nothing DataSet from the function makes the form close the
  ''' report, reload the template bound to that data and store the rebuilt report in
  ''' istInvoice.inv_Report for _Inv_UniId. The first store sets _ReportSaved, so later prints skip
  ''' the rebuild and write.
  ''' </summary>
  Private Sub UpdateTable()
    Try
      If _SQLUpdateStr.Length > 0 Then
        Globals.ExecuteNonQurey(_SQLUpdateStr, Connection, False)
      End If
      If Not RefreshAfterPrint Is Nothing Then
        RefreshAfterPrint()
      End If
      If Not RefreshAfterPrintFunc Is Nothing Then
        Dim dsFromRefresh As DataSet = RefreshAfterPrintFunc()
        If Not dsFromRefresh Is Nothing And _ReportSaved = False Then
          ReportDocument.Close()
          _DataSet = dsFromRefresh
          Initialize()
          ReportViewer.Refresh()
          ReportViewer.Zoom(Enums.ZoomFactors.WholePage)
          ' The reloaded report is exported in Crystal's own format and read whole into a byte
          ' array for the database update.
          Dim Stream As IO.Stream = ReportDocument.ExportToStream(CrystalDecisions.Shared.ExportFormatType.CrystalReport)
          Dim BinReader As New IO.BinaryReader(Stream)
          Dim Bytes As Byte() = BinReader.ReadBytes(CInt(Stream.Length))
          Globals.ExecuteNonQurey("UPDATE istInvoice SET inv_Report=" + Globals.Hash2Str(Bytes) + " WHERE inv_UniId=" + _Inv_UniId.ToString, Connection, False)
          _ReportSaved = True
        End If
      End If

    Catch ex As Exception
      Globals.Log(ex, "Hiba a kimutatás betöltése közben!", Me.GetType.ToString)
    End Try
  End Sub

  Private Sub SetTabPageText(ByVal Text As String)
    ' Looks for a TabControl inside the viewer's PageView and renames only its first tab, then
    ' returns. If no such control exists, nothing changes.
    For Each c As Control In ReportViewer.Controls
      If TypeOf c Is CrystalDecisions.Windows.Forms.PageView Then
        For Each child As Control In c.Controls
          If TypeOf child Is TabControl Then
            Dim t As TabControl
            t = child
            If t.TabPages.Count > 0 Then
              For i As Integer = 0 To t.TabPages.Count - 1
                t.TabPages.Item(i).Text = Text
                Exit Sub
              Next
            End If
          End If
        Next
      End If
    Next
  End Sub

  ''' <summary>
  ''' Each click zooms to 10 above the last reported level. WholePage is first treated as
  ''' Percent100, and any level above Percent400 is clamped to it before the 10 is added; a last
  ''' level of 150 gives 160.
  ''' </summary>
  Private Sub ReportViewer_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ReportViewer.Click
    ReportViewer.Refresh()

    If ZoomLevel = Enums.ZoomFactors.WholePage Then
      ZoomLevel = Enums.ZoomFactors.Percent100
    End If

    If ZoomLevel > Enums.ZoomFactors.Percent400 Then
      ZoomLevel = Enums.ZoomFactors.Percent400
    End If

    ReportViewer.Zoom(ZoomLevel + 10)
  End Sub

  Private Sub ReportViewer_ViewZoom(ByVal source As Object, ByVal e As CrystalDecisions.Windows.Forms.ZoomEventArgs) Handles ReportViewer.ViewZoom
    ' Keeps ZoomLevel in step with every zoom change, including the ones the click handler makes.
    ZoomLevel = e.NewZoomFactor
  End Sub

  Public Delegate Sub RefreshAfterPrintDelegate()
  ''' <summary>
  ''' Returning Nothing skips the rebuild in UpdateTable; returning a DataSet rebinds the report to
  ''' it.
  ''' </summary>
  Public Delegate Function RefreshAfterPrintFuncDelegate() As DataSet
  Public Delegate Sub RefreshAfterExportDelegate()
End Class
