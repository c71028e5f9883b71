' Stands in for Crystal Reports: the plain rendition of a report that the stand-in viewer shows and
' that printing and export write. No layout engine: the report's title, its parameter values and
' the rows of its data tables (selection formula and sort applied) as plain text and tables.
Imports System.Drawing.Printing
Imports System.Text.RegularExpressions
Imports CrystalDecisions.Shared

Namespace CrystalDecisions.CrystalReports.Engine

    ''' <summary>
    ''' Crystal Reports has no such class. It holds what this stub shows, prints and exports in
    ''' place of a laid-out report: the title, parameter values and the filtered, sorted table rows
    ''' as plain text.
    ''' </summary>
    Friend Class Rendition
        Private Shared ReadOnly FieldRef As New Regex("\{(\w+)\.(\w+)\}")
        Private Const StateTable As String = "CrystalDecisions.StandIn"
        Private Const MaxColumnWidth As Integer = 40

        Public ReadOnly Title As String
        Public ReadOnly HeaderLines As New List(Of String)
        Public ReadOnly Tables As New List(Of DataTable)

        Public Sub New(ByVal report As ReportDocument)
            Title = report.LayoutName
            For Each p As ParameterFieldDefinition In report.DataDefinition.ParameterFields
                If p.HasValues Then HeaderLines.Add(p.Name & ": " & p.ValueText)
            Next
            For Each entry As String() In report.SubreportValues
                HeaderLines.Add(entry(1) & " (" & entry(0) & "): " & entry(2))
            Next
            Dim data As DataSet = report.DataSource
            If data Is Nothing Then Exit Sub
            Dim filterTable As String = Nothing
            Dim filter As String = ""
            Dim formula As String = report.RecordSelectionFormula
            If formula.Length > 0 Then
                Dim m As Match = FieldRef.Match(formula)
                If m.Success Then filterTable = m.Groups(1).Value
                ' Crystal evaluates its full formula language over the report's records. This stub
                ' only turns {Table.Field} into [Field] and double-quoted text into single-quoted
                ' text. It applies the result as a DataView row filter, only to the table named by
                ' the first field reference, so other tables stay unfiltered. A formula the filter
                ' syntax rejects throws FormattingException.
                filter = FieldRef.Replace(formula, "[$2]")
                filter = Regex.Replace(filter, """([^""]*)""", "'$1'")
            End If
            For Each table As DataTable In data.Tables
                Dim view As New DataView(table)
                Dim sort As New List(Of String)
                For Each sf As SortField In report.DataDefinition.SortFields
                    If sf.Field IsNot Nothing AndAlso String.Equals(sf.Field.TableName, table.TableName, StringComparison.OrdinalIgnoreCase) AndAlso table.Columns.Contains(sf.Field.Name) Then
                        sort.Add("[" & sf.Field.Name & "]" & If(sf.SortDirection = SortDirection.DescendingOrder, " DESC", " ASC"))
                    End If
                Next
                view.Sort = String.Join(", ", sort.ToArray())
                If filterTable IsNot Nothing AndAlso String.Equals(filterTable, table.TableName, StringComparison.OrdinalIgnoreCase) Then
                    Try
                        view.RowFilter = filter
                    Catch ex As Exception
                        Throw New FormattingException("The selection formula can't be applied: " & formula, ex)
                    End Try
                End If
                If view.Count > 0 Then Tables.Add(view.ToTable(table.TableName))
            Next
        End Sub

        ''' <summary>A value as the rendition shows it.</summary>
        Public Shared Function CellText(ByVal value As Object) As String
            If value Is Nothing OrElse IsDBNull(value) Then Return ""
            If TypeOf value Is Byte() Then Return "(" & DirectCast(value, Byte()).Length.ToString() & " bytes)"
            If TypeOf value Is DateTime Then
                Dim d As DateTime = DirectCast(value, DateTime)
                If d.TimeOfDay = TimeSpan.Zero Then Return d.ToString("yyyy.MM.dd")
                Return d.ToString("yyyy.MM.dd HH:mm")
            End If
            Return Convert.ToString(value).Replace(vbCr, " ").Replace(vbLf, " ")
        End Function

        ''' <summary>The whole rendition as lines of text: title, parameters, then each table.</summary>
        Public Function Lines() As List(Of String)
            Dim result As New List(Of String)
            result.Add(Title)
            result.AddRange(HeaderLines)
            If Tables.Count = 0 Then
                result.Add("")
                result.Add("(no data)")
            End If
            For Each table As DataTable In Tables
                result.Add("")
                result.Add("[" & table.TableName & "]")
                Dim widths(table.Columns.Count - 1) As Integer
                For c As Integer = 0 To table.Columns.Count - 1
                    widths(c) = table.Columns(c).ColumnName.Length
                    For Each row As DataRow In table.Rows
                        widths(c) = Math.Max(widths(c), CellText(row(c)).Length)
                    Next
                    widths(c) = Math.Min(widths(c), MaxColumnWidth)
                Next
                Dim cells(table.Columns.Count - 1) As String
                For c As Integer = 0 To table.Columns.Count - 1
                    cells(c) = Fit(table.Columns(c).ColumnName, widths(c))
                Next
                result.Add(String.Join(" | ", cells).TrimEnd())
                result.Add(New String("-"c, Math.Max(1, String.Join(" | ", cells).TrimEnd().Length)))
                For Each row As DataRow In table.Rows
                    For c As Integer = 0 To table.Columns.Count - 1
                        cells(c) = Fit(CellText(row(c)), widths(c))
                    Next
                    result.Add(String.Join(" | ", cells).TrimEnd())
                Next
            Next
            Return result
        End Function

        Private Shared Function Fit(ByVal text As String, ByVal width As Integer) As String
            If text.Length > width Then Return text.Substring(0, width)
            Return text.PadRight(width)
        End Function

        ''' <summary>A path written with Windows separators, made usable on this system.</summary>
        Public Shared Function LocalPath(ByVal path As String) As String
            If path Is Nothing Then Return ""
            If IO.Path.DirectorySeparatorChar <> "\"c Then Return path.Replace("\"c, IO.Path.DirectorySeparatorChar)
            Return path
        End Function

        '-----------------------------------------------------------------------------------------
        ' Export

        Public Shared Sub Write(ByVal report As ReportDocument, ByVal formatType As ExportFormatType, ByVal s As IO.Stream)
            Select Case formatType
                Case ExportFormatType.CrystalReport
                    ' Crystal writes an .rpt report file for this format. This stub writes DataSet
                    ' XML with an extra state table, which only ReadSaved reads back.
                    WriteSaved(report, s)
                Case ExportFormatType.PortableDocFormat
                    ' Crystal exports the laid-out report. This stub writes the plain text lines
                    ' in Courier, 66 to a page. Other characters outside Latin-1 become question
                    ' marks.
                    WritePdf(New Rendition(report).Lines(), s)
                Case ExportFormatType.WordForWindows, ExportFormatType.RichText
                    ' Crystal writes a Word document for WordForWindows. This stub writes the same
                    ' RTF for both formats.
                    WriteRtf(New Rendition(report).Lines(), s)
                Case ExportFormatType.Excel
                    ' Crystal writes a binary Excel workbook. This stub writes Excel XML
                    ' spreadsheet markup, with one sheet per table and the title and parameter
                    ' lines repeated above each sheet's rows.
                    WriteSpreadsheet(New Rendition(report), s)
                Case Else
                    Throw New NotSupportedException("Export format " & formatType.ToString())
            End Select
        End Sub

        ''' <summary>The report's own format: its data with its layout name, parameters, selection and
        ''' sort, as DataSet XML that Load reads back.</summary>
        Private Shared Sub WriteSaved(ByVal report As ReportDocument, ByVal s As IO.Stream)
            Dim data As DataSet = If(report.DataSource Is Nothing, New DataSet("Report"), report.DataSource.Copy())
            Dim state As DataTable = data.Tables.Add(StateTable)
            state.Columns.Add("Kind")
            state.Columns.Add("Name")
            state.Columns.Add("Subreport")
            state.Columns.Add("Value")
            state.Rows.Add("Layout", report.LayoutName, "", report.LayoutFile)
            state.Rows.Add("Selection", "", "", report.RecordSelectionFormula)
            For Each p As ParameterFieldDefinition In report.DataDefinition.ParameterFields
                state.Rows.Add("Parameter", p.Name, "", p.ValueText)
            Next
            For Each entry As String() In report.SubreportValues
                state.Rows.Add("Subparameter", entry(1), entry(0), entry(2))
            Next
            For Each sf As SortField In report.DataDefinition.SortFields
                If sf.Field IsNot Nothing Then state.Rows.Add("Sort", sf.Field.Name, sf.Field.TableName, sf.SortDirection.ToString())
            Next
            data.WriteXml(s, XmlWriteMode.WriteSchema)
        End Sub

        ''' <summary>Reads back what WriteSaved wrote; a blank or other layout file brings nothing.</summary>
        Public Shared Sub ReadSaved(ByVal report As ReportDocument, ByVal s As IO.Stream)
            Dim data As New DataSet()
            Try
                data.ReadXml(s, XmlReadMode.ReadSchema)
            Catch ex As Xml.XmlException
                Exit Sub
            End Try
            Dim state As DataTable = data.Tables(StateTable)
            If state Is Nothing Then Exit Sub
            data.Tables.Remove(state)
            For Each row As DataRow In state.Rows
                Dim name As String = Convert.ToString(row("Name"))
                Dim value As String = Convert.ToString(row("Value"))
                Select Case Convert.ToString(row("Kind"))
                    Case "Layout"
                        If name.Length > 0 Then report.LayoutFile = name
                    Case "Selection"
                        report.RecordSelectionFormula = value
                    Case "Parameter"
                        Dim values As New ParameterValues()
                        values.Add(New ParameterDiscreteValue With {.Value = value})
                        report.DataDefinition.ParameterFields(name).ApplyCurrentValues(values)
                    Case "Subparameter"
                        report.SetParameterValue(name, value, Convert.ToString(row("Subreport")))
                    Case "Sort"
                        Dim sf As SortField = report.DataDefinition.SortFields(report.DataDefinition.SortFields.Count)
                        sf.Field = report.Database.Tables(Convert.ToString(row("Subreport"))).Fields(name)
                        sf.SortDirection = CType([Enum].Parse(GetType(SortDirection), value), SortDirection)
                End Select
            Next
            report.SetDataSource(data)
        End Sub

        Private Shared Function Latin1(ByVal text As String) As Byte()
            Dim bytes(text.Length - 1) As Byte
            For i As Integer = 0 To text.Length - 1
                Dim ch As Char = text(i)
                Select Case ch
                    Case "ő"c : ch = "ö"c
                    Case "Ő"c : ch = "Ö"c
                    Case "ű"c : ch = "ü"c
                    Case "Ű"c : ch = "Ü"c
                End Select
                bytes(i) = If(AscW(ch) < 256, CByte(AscW(ch)), CByte(AscW("?"c)))
            Next
            Return bytes
        End Function

        ''' <summary>A plain PDF: the lines in Courier, 66 lines to an A4 page.</summary>
        Private Shared Sub WritePdf(ByVal lines As List(Of String), ByVal s As IO.Stream)
            Const LinesPerPage As Integer = 66
            Dim pageCount As Integer = Math.Max(1, CInt(Math.Ceiling(lines.Count / LinesPerPage)))
            Dim objects As New List(Of Byte())
            Dim kids As New Text.StringBuilder()
            For p As Integer = 0 To pageCount - 1
                kids.Append((4 + 2 * p).ToString() & " 0 R ")
            Next
            objects.Add(Latin1("<< /Type /Catalog /Pages 2 0 R >>"))
            objects.Add(Latin1("<< /Type /Pages /Kids [" & kids.ToString() & "] /Count " & pageCount.ToString() & " >>"))
            objects.Add(Latin1("<< /Type /Font /Subtype /Type1 /BaseFont /Courier /Encoding /WinAnsiEncoding >>"))
            For p As Integer = 0 To pageCount - 1
                objects.Add(Latin1("<< /Type /Page /Parent 2 0 R /MediaBox [0 0 595 842] /Resources << /Font << /F1 3 0 R >> >> /Contents " & (5 + 2 * p).ToString() & " 0 R >>"))
                Dim content As New Text.StringBuilder("BT /F1 8 Tf 11 TL 36 806 Td" & vbLf)
                For i As Integer = p * LinesPerPage To Math.Min(lines.Count, (p + 1) * LinesPerPage) - 1
                    content.Append("(" & lines(i).Replace("\", "\\").Replace("(", "\(").Replace(")", "\)") & ") Tj T*" & vbLf)
                Next
                content.Append("ET")
                Dim stream As Byte() = Latin1(content.ToString())
                Dim obj As New IO.MemoryStream()
                Dim head As Byte() = Latin1("<< /Length " & stream.Length.ToString() & " >>" & vbLf & "stream" & vbLf)
                obj.Write(head, 0, head.Length)
                obj.Write(stream, 0, stream.Length)
                Dim tail As Byte() = Latin1(vbLf & "endstream")
                obj.Write(tail, 0, tail.Length)
                objects.Add(obj.ToArray())
            Next
            Dim output As New IO.MemoryStream()
            Dim put = Sub(text As String)
                          Dim b As Byte() = Latin1(text)
                          output.Write(b, 0, b.Length)
                      End Sub
            put("%PDF-1.4" & vbLf)
            Dim offsets As New List(Of Long)
            For i As Integer = 0 To objects.Count - 1
                offsets.Add(output.Length)
                put((i + 1).ToString() & " 0 obj" & vbLf)
                output.Write(objects(i), 0, objects(i).Length)
                put(vbLf & "endobj" & vbLf)
            Next
            Dim xref As Long = output.Length
            put("xref" & vbLf & "0 " & (objects.Count + 1).ToString() & vbLf & "0000000000 65535 f " & vbLf)
            For Each offset As Long In offsets
                put(offset.ToString("0000000000") & " 00000 n " & vbLf)
            Next
            put("trailer" & vbLf & "<< /Size " & (objects.Count + 1).ToString() & " /Root 1 0 R >>" & vbLf & "startxref" & vbLf & xref.ToString() & vbLf & "%%EOF" & vbLf)
            output.WriteTo(s)
        End Sub

        ''' <summary>Rich text (also what the Word export writes): the lines in Courier New.</summary>
        Private Shared Sub WriteRtf(ByVal lines As List(Of String), ByVal s As IO.Stream)
            Dim rtf As New Text.StringBuilder("{\rtf1\ansi\deff0{\fonttbl{\f0\fmodern Courier New;}}\f0\fs16" & vbCrLf)
            For Each line As String In lines
                For Each ch As Char In line
                    Select Case ch
                        Case "\"c, "{"c, "}"c
                            rtf.Append("\" & ch)
                        Case Else
                            If AscW(ch) < 128 Then
                                rtf.Append(ch)
                            Else
                                rtf.Append("\u" & CShort(AscW(ch) - If(AscW(ch) > 32767, 65536, 0)).ToString() & "?")
                            End If
                    End Select
                Next
                rtf.Append("\par" & vbCrLf)
            Next
            rtf.Append("}")
            Dim bytes As Byte() = Text.Encoding.ASCII.GetBytes(rtf.ToString())
            s.Write(bytes, 0, bytes.Length)
        End Sub

        ''' <summary>An Excel XML workbook: one sheet a table, the title and parameters above the rows.</summary>
        Private Shared Sub WriteSpreadsheet(ByVal r As Rendition, ByVal s As IO.Stream)
            Const Ns As String = "urn:schemas-microsoft-com:office:spreadsheet"
            Dim settings As New Xml.XmlWriterSettings With {.Indent = True, .Encoding = New Text.UTF8Encoding(False)}
            Using w As Xml.XmlWriter = Xml.XmlWriter.Create(s, settings)
                w.WriteStartDocument()
                w.WriteProcessingInstruction("mso-application", "progid=""Excel.Sheet""")
                w.WriteStartElement("", "Workbook", Ns)
                w.WriteAttributeString("xmlns", "ss", Nothing, Ns)
                Dim sheets As New List(Of DataTable)(r.Tables)
                If sheets.Count = 0 Then sheets.Add(New DataTable("Report"))
                For Each table As DataTable In sheets
                    w.WriteStartElement("", "Worksheet", Ns)
                    Dim sheetName As String = Regex.Replace(table.TableName, "[\[\]:*?/\\]", "_")
                    w.WriteAttributeString("ss", "Name", Ns, If(sheetName.Length > 31, sheetName.Substring(0, 31), sheetName))
                    w.WriteStartElement("", "Table", Ns)
                    Dim heading As New List(Of String)
                    heading.Add(r.Title)
                    heading.AddRange(r.HeaderLines)
                    For Each line As String In heading
                        WriteRow(w, Ns, New Object() {line})
                    Next
                    WriteRow(w, Ns, New Object() {})
                    Dim names As New List(Of Object)
                    For Each column As DataColumn In table.Columns
                        names.Add(column.ColumnName)
                    Next
                    WriteRow(w, Ns, names.ToArray())
                    For Each row As DataRow In table.Rows
                        WriteRow(w, Ns, row.ItemArray)
                    Next
                    w.WriteEndElement()
                    w.WriteEndElement()
                Next
                w.WriteEndElement()
                w.WriteEndDocument()
            End Using
        End Sub

        Private Shared Sub WriteRow(ByVal w As Xml.XmlWriter, ByVal ns As String, ByVal values As Object())
            w.WriteStartElement("", "Row", ns)
            For Each value As Object In values
                w.WriteStartElement("", "Cell", ns)
                w.WriteStartElement("", "Data", ns)
                Dim number As Boolean = TypeOf value Is Decimal OrElse TypeOf value Is Double OrElse TypeOf value Is Single OrElse
                    TypeOf value Is Integer OrElse TypeOf value Is Long OrElse TypeOf value Is Short OrElse TypeOf value Is Byte
                w.WriteAttributeString("ss", "Type", ns, If(number, "Number", "String"))
                If number Then
                    w.WriteString(Convert.ToString(value, Globalization.CultureInfo.InvariantCulture))
                Else
                    w.WriteString(CellText(value))
                End If
                w.WriteEndElement()
                w.WriteEndElement()
            Next
            w.WriteEndElement()
        End Sub

        '-----------------------------------------------------------------------------------------
        ' Print

        ''' <summary>Prints the lines through System.Drawing.Printing; pages startPage to endPage
        ''' (1-based), 0 and 0 for all. Margins are in twips; 0 keeps the printer's margin.</summary>
        Public Shared Sub Print(ByVal r As Rendition, ByVal options As PrintOptions, ByVal copies As Integer, ByVal collated As Boolean, ByVal startPage As Integer, ByVal endPage As Integer)
            Dim lines As List(Of String) = r.Lines()
            ' Crystal prints the laid-out report pages. This stub prints the text lines in an
            ' 8-point monospace font, as many as fit between the margins. So startPage and endPage
            ' count pages of these lines, not report pages. Twips are divided by 14.4 to give the
            ' hundredths of an inch that Margins uses.
            Using doc As New PrintDocument(), font As New Font(FontFamily.GenericMonospace, 8)
                doc.DocumentName = r.Title
                If options.PrinterName.Length > 0 Then doc.PrinterSettings.PrinterName = options.PrinterName
                doc.PrinterSettings.Copies = CShort(Math.Max(1, copies))
                doc.PrinterSettings.Collate = collated
                For Each source As PaperSource In doc.PrinterSettings.PaperSources
                    If source.Kind = options.PaperSource Then
                        doc.DefaultPageSettings.PaperSource = source
                        Exit For
                    End If
                Next
                Dim m As PageMargins = options.PageMargins
                Dim margins As Margins = doc.DefaultPageSettings.Margins
                If m.leftMargin <> 0 Then margins.Left = CInt(m.leftMargin / 14.4)
                If m.rightMargin <> 0 Then margins.Right = CInt(m.rightMargin / 14.4)
                If m.topMargin <> 0 Then margins.Top = CInt(m.topMargin / 14.4)
                If m.bottomMargin <> 0 Then margins.Bottom = CInt(m.bottomMargin / 14.4)
                doc.DefaultPageSettings.Margins = margins
                Dim pageNo As Integer = 0
                Dim lineIndex As Integer = 0
                AddHandler doc.PrintPage,
                    Sub(sender As Object, e As PrintPageEventArgs)
                        Dim height As Single = font.GetHeight(e.Graphics)
                        Dim perPage As Integer = Math.Max(1, CInt(Math.Floor(e.MarginBounds.Height / height)))
                        pageNo += 1
                        While startPage > 0 AndAlso pageNo < startPage AndAlso lineIndex + perPage < lines.Count
                            pageNo += 1
                            lineIndex += perPage
                        End While
                        For i As Integer = 0 To perPage - 1
                            If lineIndex + i >= lines.Count Then Exit For
                            e.Graphics.DrawString(lines(lineIndex + i), font, Brushes.Black, e.MarginBounds.Left, e.MarginBounds.Top + i * height)
                        Next
                        lineIndex += perPage
                        e.HasMorePages = lineIndex < lines.Count AndAlso (endPage <= 0 OrElse pageNo < endPage)
                    End Sub
                doc.Print()
            End Using
        End Sub

    End Class

End Namespace
