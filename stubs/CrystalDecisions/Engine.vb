' Stands in for Crystal Reports (CrystalDecisions.CrystalReports.Engine): a plain stand-in without the
' report engine. A report remembers its layout file, data, parameters, selection formula and sort;
' printing and export write a plain rendition of that data (see Rendition.vb).
Imports CrystalDecisions.Shared

Namespace CrystalDecisions.CrystalReports.Engine

    ''' <summary>A report: its layout file, data source, parameters, selection formula and sort.</summary>
    Public Class ReportDocument
        Inherits System.ComponentModel.Component

        Private _fileName As String = ""
        Private _dataSource As DataSet
        Private _selectionFormula As String = ""
        Private ReadOnly _dataDefinition As New DataDefinition()
        Private ReadOnly _reportDefinition As New ReportDefinition()
        Private ReadOnly _database As New Database()
        Private ReadOnly _printOptions As New PrintOptions()
        Private ReadOnly _subreportValues As New List(Of String())

        ''' <summary>Remembers the layout file. The layouts are blank placeholders; a file written by
        ''' ExportToDisk/ExportToStream in the CrystalReport format brings its data and values back.</summary>
        Public Overridable Sub Load(ByVal filename As String)
            Dim path As String = If(IO.File.Exists(filename), filename, Rendition.LocalPath(filename))
            If Not IO.File.Exists(path) Then
                ' A missing file throws FileNotFoundException in this stub, unlike Crystal
                ' Reports, which reports a layout that cannot be loaded with its own
                ' LoadSaveReportException.
                Throw New IO.FileNotFoundException("Report file not found: " & filename, filename)
            End If
            Close()
            _fileName = filename
            If New IO.FileInfo(path).Length > 0 Then
                Using s As IO.Stream = IO.File.OpenRead(path)
                    Rendition.ReadSaved(Me, s)
                End Using
            End If
        End Sub

        ''' <summary>Frees the loaded layout and everything set on it.</summary>
        Public Sub Close()
            _fileName = ""
            _dataSource = Nothing
            _selectionFormula = ""
            _dataDefinition.Clear()
            _database.Clear()
            _subreportValues.Clear()
        End Sub

        Public Sub SetDataSource(ByVal dataSet As DataSet)
            _dataSource = dataSet
        End Sub

        ''' <summary>
        ''' Values are stored under any subreport and parameter name without checking that either
        ''' exists, unlike Crystal Reports, which throws for an unknown subreport or parameter.
        ''' </summary>
        Public Sub SetParameterValue(ByVal name As String, ByVal val As Object, ByVal subreport As String)
            For Each entry As String() In _subreportValues
                If String.Equals(entry(0), subreport, StringComparison.OrdinalIgnoreCase) AndAlso String.Equals(entry(1), name, StringComparison.OrdinalIgnoreCase) Then
                    entry(2) = Convert.ToString(val)
                    Exit Sub
                End If
            Next
            _subreportValues.Add(New String() {subreport, name, Convert.ToString(val)})
        End Sub

        Public Property RecordSelectionFormula() As String
            Get
                Return _selectionFormula
            End Get
            Set(ByVal value As String)
                _selectionFormula = If(value, "")
            End Set
        End Property

        Public ReadOnly Property DataDefinition() As DataDefinition
            Get
                Return _dataDefinition
            End Get
        End Property

        Public ReadOnly Property ReportDefinition() As ReportDefinition
            Get
                Return _reportDefinition
            End Get
        End Property

        Public ReadOnly Property Database() As Database
            Get
                Return _database
            End Get
        End Property

        ''' <summary>Whether a layout has been loaded with Load.</summary>
        Public Overridable ReadOnly Property IsLoaded() As Boolean
            Get
                Return _fileName.Length > 0
            End Get
        End Property

        Public ReadOnly Property PrintOptions() As PrintOptions
            Get
                Return _printOptions
            End Get
        End Property

        ''' <summary>Prints the plain rendition. Pages startPageN to endPageN (1-based); 0 and 0 print all.</summary>
        Public Sub PrintToPrinter(ByVal nCopies As Integer, ByVal collated As Boolean, ByVal startPageN As Integer, ByVal endPageN As Integer)
            Rendition.Print(New Rendition(Me), _printOptions, nCopies, collated, startPageN, endPageN)
        End Sub

        Public Sub ExportToDisk(ByVal formatType As ExportFormatType, ByVal fileName As String)
            Using s As IO.Stream = IO.File.Create(Rendition.LocalPath(fileName))
                Rendition.Write(Me, formatType, s)
            End Using
        End Sub

        Public Function ExportToStream(ByVal formatType As ExportFormatType) As IO.Stream
            Dim s As New IO.MemoryStream()
            Rendition.Write(Me, formatType, s)
            s.Position = 0
            Return s
        End Function

        ''' <summary>The name the report goes by: its layout file, or the resource of a report class.</summary>
        Friend Overridable ReadOnly Property LayoutName() As String
            Get
                Return IO.Path.GetFileName(Rendition.LocalPath(_fileName))
            End Get
        End Property

        Friend Property LayoutFile() As String
            Get
                Return _fileName
            End Get
            Set(ByVal value As String)
                _fileName = value
            End Set
        End Property

        Friend ReadOnly Property DataSource() As DataSet
            Get
                Return _dataSource
            End Get
        End Property

        Friend ReadOnly Property SubreportValues() As List(Of String())
            Get
                Return _subreportValues
            End Get
        End Property
    End Class

    ''' <summary>Base of the generated report classes; ResourceName names their layout.</summary>
    Public Class ReportClass
        Inherits ReportDocument

        Private _resourceName As String = ""

        Public Overridable Property ResourceName() As String
            Get
                Return _resourceName
            End Get
            Set(ByVal value As String)
                _resourceName = value
            End Set
        End Property

        Friend Overrides ReadOnly Property LayoutName() As String
            Get
                If LayoutFile.Length > 0 Then Return MyBase.LayoutName
                Return ResourceName
            End Get
        End Property
    End Class

    Public Class FormattingException
        Inherits Exception

        Public Sub New(ByVal message As String, ByVal inner As Exception)
            MyBase.New(message, inner)
        End Sub
    End Class

    '---------------------------------------------------------------------------------------------
    ' Definitions. The layouts are blank, so a named parameter, table or field comes into being
    ' when it is first asked for, and a section, parameter or sort slot when its position is.

    Public Class ReportDefinition
        Private ReadOnly _sections As New Sections()

        Public ReadOnly Property Sections() As Sections
            Get
                Return _sections
            End Get
        End Property
    End Class

    Public Class Sections
        Inherits System.Collections.ObjectModel.Collection(Of Section)

        ''' <summary>
        ''' Unlike Crystal Reports, which throws for an index past the last section, this stub adds
        ''' the missing sections, so any non-negative index succeeds; a negative index still throws
        ''' from the base collection.
        ''' </summary>
        Default Public Overloads ReadOnly Property Item(ByVal index As Integer) As Section
            Get
                While Count <= index
                    Add(New Section("Section" & (Count + 1).ToString()))
                End While
                Return MyBase.Item(index)
            End Get
        End Property
    End Class

    Public Class Section
        Private ReadOnly _name As String

        Friend Sub New(ByVal name As String)
            _name = name
        End Sub

        Friend ReadOnly Property Name() As String
            Get
                Return _name
            End Get
        End Property
    End Class

    Public Class DataDefinition
        Private ReadOnly _parameterFields As New ParameterFieldDefinitions()
        Private ReadOnly _sortFields As New SortFields()

        Public ReadOnly Property ParameterFields() As ParameterFieldDefinitions
            Get
                Return _parameterFields
            End Get
        End Property

        Public ReadOnly Property SortFields() As SortFields
            Get
                Return _sortFields
            End Get
        End Property

        Friend Sub Clear()
            _parameterFields.Clear()
            _sortFields.Clear()
        End Sub
    End Class

    Public Class ParameterFieldDefinitions
        Inherits System.Collections.ObjectModel.Collection(Of ParameterFieldDefinition)

        ''' <summary>
        ''' Crystal Reports throws for a position past the last parameter; this stub fills the gap
        ''' with numbered parameters instead.
        ''' </summary>
        Default Public Overloads ReadOnly Property Item(ByVal index As Integer) As ParameterFieldDefinition
            Get
                While Count <= index
                    Add(New ParameterFieldDefinition("Parameter" & (Count + 1).ToString()))
                End While
                Return MyBase.Item(index)
            End Get
        End Property

        ''' <summary>
        ''' An unknown name adds a new definition here, unlike Crystal Reports, which throws for a
        ''' parameter the report does not have.
        ''' </summary>
        Default Public Overloads ReadOnly Property Item(ByVal name As String) As ParameterFieldDefinition
            Get
                For Each p As ParameterFieldDefinition In Me
                    If String.Equals(p.Name, name, StringComparison.OrdinalIgnoreCase) Then Return p
                Next
                Dim field As New ParameterFieldDefinition(name)
                Add(field)
                Return field
            End Get
        End Property
    End Class

    Public Class ParameterFieldDefinition
        Implements IParameterField

        Private ReadOnly _name As String
        Private _currentValues As New ParameterValues()

        Friend Sub New(ByVal name As String)
            _name = name
        End Sub

        Friend ReadOnly Property Name() As String
            Get
                Return _name
            End Get
        End Property

        Public Sub ApplyCurrentValues(ByVal currentValues As ParameterValues)
            _currentValues = currentValues
        End Sub

        Friend ReadOnly Property HasValues() As Boolean
            Get
                Return _currentValues IsNot Nothing AndAlso _currentValues.Count > 0
            End Get
        End Property

        ''' <summary>The values joined with commas, as the plain rendition shows them.</summary>
        Friend ReadOnly Property ValueText() As String
            Get
                Dim parts As New List(Of String)
                For Each v As ParameterDiscreteValue In _currentValues
                    parts.Add(Convert.ToString(v.Value))
                Next
                Return String.Join(", ", parts.ToArray())
            End Get
        End Property
    End Class

    Public Class SortFields
        Inherits System.Collections.ObjectModel.Collection(Of SortField)

        ''' <summary>
        ''' Crystal Reports throws for a sort position the report lacks; this stub adds empty
        ''' ascending sort slots up to the index.
        ''' </summary>
        Default Public Overloads ReadOnly Property Item(ByVal index As Integer) As SortField
            Get
                While Count <= index
                    Add(New SortField())
                End While
                Return MyBase.Item(index)
            End Get
        End Property
    End Class

    Public Class SortField
        Public Property Field() As FieldDefinition
        Public Property SortDirection() As SortDirection = SortDirection.AscendingOrder
    End Class

    Public Class FieldDefinition
        Private ReadOnly _name As String
        Private ReadOnly _tableName As String

        Friend Sub New(ByVal tableName As String, ByVal name As String)
            _tableName = tableName
            _name = name
        End Sub

        Public ReadOnly Property Name() As String
            Get
                Return _name
            End Get
        End Property

        ''' <summary>"{table.field}".</summary>
        Public ReadOnly Property FormulaName() As String
            Get
                Return "{" & _tableName & "." & _name & "}"
            End Get
        End Property

        Friend ReadOnly Property TableName() As String
            Get
                Return _tableName
            End Get
        End Property
    End Class

    Public Class DatabaseFieldDefinition
        Inherits FieldDefinition

        Friend Sub New(ByVal tableName As String, ByVal name As String)
            MyBase.New(tableName, name)
        End Sub
    End Class

    Public Class Database
        Private ReadOnly _tables As New Tables()

        Public ReadOnly Property Tables() As Tables
            Get
                Return _tables
            End Get
        End Property

        Friend Sub Clear()
            _tables.Clear()
        End Sub
    End Class

    Public Class Tables
        Inherits System.Collections.ObjectModel.Collection(Of Table)

        ''' <summary>
        ''' An unknown table name creates an empty table here instead of throwing as Crystal Reports
        ''' does.
        ''' </summary>
        Default Public Overloads ReadOnly Property Item(ByVal name As String) As Table
            Get
                For Each t As Table In Me
                    If String.Equals(t.Name, name, StringComparison.OrdinalIgnoreCase) Then Return t
                Next
                Dim table As New Table(name)
                Add(table)
                Return table
            End Get
        End Property
    End Class

    Public Class Table
        Private ReadOnly _name As String
        Private ReadOnly _fields As DatabaseFieldDefinitions

        Friend Sub New(ByVal name As String)
            _name = name
            _fields = New DatabaseFieldDefinitions(name)
        End Sub

        Friend ReadOnly Property Name() As String
            Get
                Return _name
            End Get
        End Property

        Public ReadOnly Property Fields() As DatabaseFieldDefinitions
            Get
                Return _fields
            End Get
        End Property
    End Class

    Public Class DatabaseFieldDefinitions
        Inherits System.Collections.ObjectModel.Collection(Of DatabaseFieldDefinition)

        Private ReadOnly _tableName As String

        Friend Sub New(ByVal tableName As String)
            _tableName = tableName
        End Sub

        ''' <summary>
        ''' An unknown field name creates a new field on this table here, unlike Crystal Reports,
        ''' which throws for a field the table lacks.
        ''' </summary>
        Default Public Overloads ReadOnly Property Item(ByVal name As String) As DatabaseFieldDefinition
            Get
                For Each f As DatabaseFieldDefinition In Me
                    If String.Equals(f.Name, name, StringComparison.OrdinalIgnoreCase) Then Return f
                Next
                Dim field As New DatabaseFieldDefinition(_tableName, name)
                Add(field)
                Return field
            End Get
        End Property
    End Class

    Public Class PrintOptions
        Private _pageMargins As PageMargins

        ''' <summary>A copy; changes take effect through ApplyPageMargins.</summary>
        Public ReadOnly Property PageMargins() As PageMargins
            Get
                Return _pageMargins
            End Get
        End Property

        Public Sub ApplyPageMargins(ByVal margins As PageMargins)
            _pageMargins = margins
        End Sub

        Public Property PrinterName() As String = ""

        Public Property PaperSource() As System.Drawing.Printing.PaperSourceKind = System.Drawing.Printing.PaperSourceKind.AutomaticFeed
    End Class

End Namespace
