' Stands in for the CarlosAg.ExcelXmlWriter library: a workbook of worksheets, rows of cells and named
' styles (bold font), saved as an Excel XML (SpreadsheetML) file. Only the members the program calls.
Imports System.Xml

Namespace CarlosAg.ExcelXmlWriter

    Public Enum DataType
        NotSet
        [String]
        Number
        [Boolean]
        DateTime
    End Enum

    Public Class WorkbookProperties
        Public Author As String = ""
    End Class

    Public Class WorksheetFont
        Public Bold As Boolean
    End Class

    Public Class WorksheetStyle
        Public ReadOnly ID As String
        Public ReadOnly Font As New WorksheetFont

        Public Sub New(ByVal id As String)
            Me.ID = id
        End Sub
    End Class

    Public Class WorksheetStyleCollection
        Inherits List(Of WorksheetStyle)

        Public Overloads Function Add(ByVal id As String) As WorksheetStyle
            Dim style As New WorksheetStyle(id)
            MyBase.Add(style)
            Return style
        End Function
    End Class

    Public Class WorksheetCell
        Public Data As String
        Public Type As DataType
        Public StyleID As String

        Public Sub New(ByVal data As String, ByVal type As DataType, ByVal styleID As String)
            Me.Data = data
            Me.Type = type
            Me.StyleID = styleID
        End Sub
    End Class

    Public Class WorksheetCellCollection
        Inherits List(Of WorksheetCell)

        Public Overloads Function Add(ByVal data As String) As WorksheetCell
            Return Add(data, DataType.String, Nothing)
        End Function

        Public Overloads Function Add(ByVal data As String, ByVal type As DataType, ByVal styleID As String) As WorksheetCell
            Dim cell As New WorksheetCell(data, type, styleID)
            MyBase.Add(cell)
            Return cell
        End Function
    End Class

    Public Class WorksheetRow
        Public ReadOnly Cells As New WorksheetCellCollection
    End Class

    Public Class WorksheetTable
        Public ReadOnly Rows As New List(Of WorksheetRow)
    End Class

    Public Class Worksheet
        Public ReadOnly Name As String
        Public ReadOnly Table As New WorksheetTable

        Public Sub New(ByVal name As String)
            Me.Name = name
        End Sub
    End Class

    Public Class WorksheetCollection
        Inherits List(Of Worksheet)

        Public Overloads Function Add(ByVal name As String) As Worksheet
            Dim sheet As New Worksheet(name)
            MyBase.Add(sheet)
            Return sheet
        End Function
    End Class

    Public Class Workbook
        Private Const ss As String = "urn:schemas-microsoft-com:office:spreadsheet"

        Public ReadOnly Properties As New WorkbookProperties
        Public ReadOnly Styles As New WorksheetStyleCollection
        Public ReadOnly Worksheets As New WorksheetCollection

        Public Sub Save(ByVal filename As String)
            Dim settings As New XmlWriterSettings
            settings.Indent = True
            Using w As XmlWriter = XmlWriter.Create(filename, settings)
                w.WriteProcessingInstruction("mso-application", "progid=""Excel.Sheet""")
                w.WriteStartElement("Workbook", ss)
                w.WriteAttributeString("xmlns", "ss", Nothing, ss)
                w.WriteStartElement("DocumentProperties", "urn:schemas-microsoft-com:office:office")
                w.WriteElementString("Author", "urn:schemas-microsoft-com:office:office", Properties.Author)
                w.WriteEndElement()
                w.WriteStartElement("Styles", ss)
                For Each style As WorksheetStyle In Styles
                    w.WriteStartElement("Style", ss)
                    w.WriteAttributeString("ID", ss, style.ID)
                    w.WriteStartElement("Font", ss)
                    If style.Font.Bold Then w.WriteAttributeString("Bold", ss, "1")
                    w.WriteEndElement()
                    w.WriteEndElement()
                Next
                w.WriteEndElement()
                For Each sheet As Worksheet In Worksheets
                    w.WriteStartElement("Worksheet", ss)
                    w.WriteAttributeString("Name", ss, sheet.Name)
                    w.WriteStartElement("Table", ss)
                    For Each row As WorksheetRow In sheet.Table.Rows
                        w.WriteStartElement("Row", ss)
                        For Each cell As WorksheetCell In row.Cells
                            w.WriteStartElement("Cell", ss)
                            If Not String.IsNullOrEmpty(cell.StyleID) Then w.WriteAttributeString("StyleID", ss, cell.StyleID)
                            w.WriteStartElement("Data", ss)
                            w.WriteAttributeString("Type", ss, IIf(cell.Type = DataType.NotSet, DataType.String, cell.Type).ToString)
                            w.WriteString(cell.Data)
                            w.WriteEndElement()
                            w.WriteEndElement()
                        Next
                        w.WriteEndElement()
                    Next
                    w.WriteEndElement()
                    w.WriteEndElement()
                Next
                w.WriteEndElement()
            End Using
        End Sub
    End Class

End Namespace
