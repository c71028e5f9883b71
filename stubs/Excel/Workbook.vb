' Stands in for Excel's automation object: workbooks, the Workbooks collection and the sheets of a
' workbook. SaveAs writes a real file: CSV for xlCSVMSDOS, else an Excel XML (SpreadsheetML) workbook.
Imports System.IO
Imports System.Runtime.InteropServices
Imports System.Text

''' <summary>
''' Only the MS-DOS CSV format is named here; Excel's enumeration has many more, and SaveAs writes
''' any other value as an XML workbook instead of that format.
''' </summary>
Public Enum XlFileFormat
    xlCSVMSDOS = 24
End Enum

Public Interface _Workbook
    ReadOnly Property Worksheets As Sheets
    Sub SaveAs(Optional ByVal Filename As Object = Nothing, Optional ByVal FileFormat As Object = Nothing)
    Sub Close(Optional ByVal SaveChanges As Object = Nothing)
End Interface

Public Class Workbooks
    Implements IEnumerable

    Private ReadOnly mApplication As Application
    Private ReadOnly mList As New List(Of Workbook)

    Friend Sub New(ByVal App As Application)
        mApplication = App
    End Sub

    Public Function Add() As Workbook
        Dim Book As New Workbook(Me, Math.Max(1, mApplication.SheetsInNewWorkbook))
        mList.Add(Book)
        Return Book
    End Function

    ''' <summary>1-based, as in Excel.</summary>
    Default Public ReadOnly Property Item(ByVal Index As Object) As Workbook
        Get
            ' CInt takes a position only; Excel also accepts a workbook's name as the index.
            Return mList(CInt(Index) - 1)
        End Get
    End Property

    Public ReadOnly Property Count As Integer
        Get
            Return mList.Count
        End Get
    End Property

    Friend Sub Remove(ByVal Book As Workbook)
        mList.Remove(Book)
    End Sub

    ''' <summary>Walks a copy, so a workbook may be closed while the loop runs.</summary>
    Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
        Return mList.ToArray().GetEnumerator()
    End Function

End Class

Public Class Workbook
    Implements _Workbook

    Private ReadOnly mOwner As Workbooks
    Private ReadOnly mSheets As Sheets

    Friend Sub New(ByVal Owner As Workbooks, ByVal SheetCount As Integer)
        mOwner = Owner
        mSheets = New Sheets()
        For i As Integer = 1 To SheetCount
            mSheets.Add(New Worksheet("Sheet" & i))
        Next
    End Sub

    Public ReadOnly Property Worksheets As Sheets Implements _Workbook.Worksheets
        Get
            Return mSheets
        End Get
    End Property

    ''' <summary>
    ''' An existing file is replaced without the prompt Excel shows when DisplayAlerts is True.
    ''' </summary>
    Public Sub SaveAs(Optional ByVal Filename As Object = Nothing, Optional ByVal FileFormat As Object = Nothing) Implements _Workbook.SaveAs
        Dim Path As String = CStr(Filename)
        Try
            If FileFormat IsNot Nothing AndAlso CInt(FileFormat) = XlFileFormat.xlCSVMSDOS Then
                WriteCsv(Path)
            Else
                WriteXml(Path)
            End If
        Catch ex As IOException
            Throw New COMException("Cannot save " & Path & ": " & ex.Message, ex)
        Catch ex As UnauthorizedAccessException
            Throw New COMException("Cannot save " & Path & ": " & ex.Message, ex)
        End Try
    End Sub

    ''' <summary>Closes the workbook; nothing is saved here.</summary>
    Public Sub Close(Optional ByVal SaveChanges As Object = Nothing) Implements _Workbook.Close
        ' SaveChanges is ignored, so nothing is written even when it is True, where Excel saves
        ' the workbook first.
        mOwner.Remove(Me)
    End Sub

    ' CSV keeps only the first sheet, comma separated, in the DOS code page, lines ending CR LF.
    Private Sub WriteCsv(ByVal Path As String)
        ' Excel's CSV save writes the active sheet; here it is always the first one.
        Dim Sheet As Worksheet = mSheets(1)
        Dim Enc As Encoding
        Try
            Enc = Encoding.GetEncoding(852)
        Catch ex As Exception
            Enc = Encoding.Default
        End Try
        Using Writer As New StreamWriter(Path, False, Enc)
            Writer.NewLine = vbCrLf
            For Row As Integer = 1 To Sheet.LastRow
                Dim Fields As New List(Of String)
                For Col As Integer = 1 To Sheet.LastColumn
                    Dim Text As String = Sheet.Text(Row, Col)
                    If Text.IndexOfAny(New Char() {","c, """"c, ControlChars.Cr, ControlChars.Lf}) >= 0 Then
                        Text = """" & Text.Replace("""", """""") & """"
                    End If
                    Fields.Add(Text)
                Next
                Writer.WriteLine(String.Join(",", Fields))
            Next
        End Using
    End Sub

    ' An Excel XML (SpreadsheetML 2003) workbook, one Worksheet element per sheet.
    Private Sub WriteXml(ByVal Path As String)
        Dim Settings As New System.Xml.XmlWriterSettings With {.Indent = True, .Encoding = New UTF8Encoding(False)}
        Const ss As String = "urn:schemas-microsoft-com:office:spreadsheet"
        Using W As System.Xml.XmlWriter = System.Xml.XmlWriter.Create(Path, Settings)
            W.WriteStartDocument()
            W.WriteProcessingInstruction("mso-application", "progid=""Excel.Sheet""")
            W.WriteStartElement("Workbook", ss)
            W.WriteAttributeString("xmlns", "ss", Nothing, ss)
            For Each Sheet As Worksheet In mSheets
                W.WriteStartElement("Worksheet", ss)
                W.WriteAttributeString("Name", ss, Sheet.Name)
                W.WriteStartElement("Table", ss)
                For Row As Integer = 1 To Sheet.LastRow
                    W.WriteStartElement("Row", ss)
                    For Col As Integer = 1 To Sheet.LastColumn
                        Dim Value As Object = Sheet.Value(Row, Col)
                        W.WriteStartElement("Cell", ss)
                        W.WriteAttributeString("Index", ss, Col.ToString())
                        If Value IsNot Nothing Then
                            W.WriteStartElement("Data", ss)
                            If Sheet.IsNumber(Row, Col) Then
                                W.WriteAttributeString("Type", ss, "Number")
                                W.WriteString(Convert.ToDouble(Value).ToString(Globalization.CultureInfo.InvariantCulture))
                            ElseIf TypeOf Value Is Date Then
                                W.WriteAttributeString("Type", ss, "DateTime")
                                W.WriteString(CDate(Value).ToString("yyyy-MM-ddTHH:mm:ss"))
                            Else
                                W.WriteAttributeString("Type", ss, "String")
                                W.WriteString(Convert.ToString(Value))
                            End If
                            W.WriteEndElement()
                        End If
                        W.WriteEndElement()
                    Next
                    W.WriteEndElement()
                Next
                W.WriteEndElement()
                W.WriteEndElement()
            Next
            W.WriteEndElement()
            W.WriteEndDocument()
        End Using
    End Sub

End Class

Public Class Sheets
    Implements IEnumerable

    Private ReadOnly mList As New List(Of Worksheet)

    Friend Sub Add(ByVal Sheet As Worksheet)
        mList.Add(Sheet)
    End Sub

    ''' <summary>1-based, as in Excel.</summary>
    Default Public ReadOnly Property Item(ByVal Index As Object) As Worksheet
        Get
            ' CInt takes a position only; Excel also accepts a sheet's name as the index.
            Return mList(CInt(Index) - 1)
        End Get
    End Property

    Public ReadOnly Property Count As Integer
        Get
            Return mList.Count
        End Get
    End Property

    Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
        Return mList.GetEnumerator()
    End Function

End Class
