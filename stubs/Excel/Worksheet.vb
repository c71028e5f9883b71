' Stands in for Excel's automation object: a worksheet's cells and column formats, and the Range
' that reaches them (Cells(row, col), Rows, Columns(col)).
Public Class Worksheet

    ''' <summary>
    ''' These are the sheet limits of the .xls format; current Excel sheets have 1,048,576 rows and
    ''' 16,384 columns, so Rows.Count and Columns.Count come out smaller than in Excel.
    ''' </summary>
    Friend Const MaxRows As Integer = 65536
    Friend Const MaxColumns As Integer = 256

    Private ReadOnly mValues As New Dictionary(Of Long, Object)
    Private ReadOnly mColumnFormats As New Dictionary(Of Integer, String)

    Friend Sub New(ByVal SheetName As String)
        Name = SheetName
    End Sub

    Public Property Name As String

    Public ReadOnly Property Cells As Range
        Get
            Return New Range(Me, Range.Kinds.Cells, 0, 0)
        End Get
    End Property

    Public ReadOnly Property Rows As Range
        Get
            Return New Range(Me, Range.Kinds.Rows, 0, 0)
        End Get
    End Property

    Public ReadOnly Property Columns As Range
        Get
            Return New Range(Me, Range.Kinds.Columns, 0, 0)
        End Get
    End Property

    Friend Property LastRow As Integer
    Friend Property LastColumn As Integer

    Private Shared Function Key(ByVal Row As Integer, ByVal Col As Integer) As Long
        Return CLng(Row) * 100000L + Col
    End Function

    Friend Function Value(ByVal Row As Integer, ByVal Col As Integer) As Object
        Dim v As Object = Nothing
        mValues.TryGetValue(Key(Row, Col), v)
        Return v
    End Function

    Friend Sub SetValue(ByVal Row As Integer, ByVal Col As Integer, ByVal v As Object)
        If v Is Nothing OrElse (TypeOf v Is String AndAlso CStr(v).Length = 0) Then
            mValues.Remove(Key(Row, Col))
            Return
        End If
        mValues(Key(Row, Col)) = v
        If Row > LastRow Then LastRow = Row
        If Col > LastColumn Then LastColumn = Col
    End Sub

    Friend Function ColumnFormat(ByVal Col As Integer) As String
        Dim f As String = Nothing
        If mColumnFormats.TryGetValue(Col, f) Then Return f
        Return "General"
    End Function

    Friend Sub SetColumnFormat(ByVal Col As Integer, ByVal Format As String)
        mColumnFormats(Col) = Format
    End Sub

    ''' <summary>A number kept as a number: not in a text ("@") column.</summary>
    Friend Function IsNumber(ByVal Row As Integer, ByVal Col As Integer) As Boolean
        Dim v As Object = Value(Row, Col)
        If v Is Nothing OrElse ColumnFormat(Col) = "@" Then Return False
        Return TypeOf v Is Byte OrElse TypeOf v Is Short OrElse TypeOf v Is Integer OrElse TypeOf v Is Long OrElse
               TypeOf v Is Single OrElse TypeOf v Is Double OrElse TypeOf v Is Decimal
    End Function

    ''' <summary>The cell as a CSV file shows it.</summary>
    Friend Function Text(ByVal Row As Integer, ByVal Col As Integer) As String
        Dim v As Object = Value(Row, Col)
        If v Is Nothing Then Return ""
        If TypeOf v Is Date Then
            Dim d As Date = CDate(v)
            If d.TimeOfDay = TimeSpan.Zero Then Return d.ToShortDateString()
            Return d.ToString()
        End If
        If IsNumber(Row, Col) Then Return Convert.ToDouble(v).ToString(Globalization.CultureInfo.InvariantCulture)
        Return Convert.ToString(v)
    End Function

End Class

Public Class Range

    Friend Enum Kinds
        Cells
        Rows
        Columns
        Cell
        Column
    End Enum

    Private ReadOnly mSheet As Worksheet
    Private ReadOnly mKind As Kinds
    Private ReadOnly mRow As Integer
    Private ReadOnly mColumn As Integer

    Friend Sub New(ByVal Sheet As Worksheet, ByVal Kind As Kinds, ByVal Row As Integer, ByVal Column As Integer)
        mSheet = Sheet
        mKind = Kind
        mRow = Row
        mColumn = Column
    End Sub

    ''' <summary>Cells(row, col) gives one cell, Columns(col) one column; setting it sets the cell's value.</summary>
    Default Public Property Item(ByVal RowIndex As Object, Optional ByVal ColumnIndex As Object = Nothing) As Object
        Get
            ' Both indexes must be numbers here; Excel also takes a column letter, as in Cells(1,
            ' "B") or Columns("B"), and counts Cells(n) across the rows.
            Select Case mKind
                Case Kinds.Columns
                    Return New Range(mSheet, Kinds.Column, 0, CInt(RowIndex))
                Case Else
                    Return New Range(mSheet, Kinds.Cell, CInt(RowIndex), CInt(ColumnIndex))
            End Select
        End Get
        Set(ByVal value As Object)
            DirectCast(Item(RowIndex, ColumnIndex), Range).Value = value
        End Set
    End Property

    Public Property Value As Object
        Get
            ' Excel gives a two-dimensional array for a range of many cells; here reading or
            ' setting it throws.
            If mKind <> Kinds.Cell Then Throw New InvalidOperationException("Value of a range of many cells")
            Return mSheet.Value(mRow, mColumn)
        End Get
        Set(ByVal v As Object)
            If mKind <> Kinds.Cell Then Throw New InvalidOperationException("Value of a range of many cells")
            If TypeOf v Is Range Then v = DirectCast(v, Range).Value
            mSheet.SetValue(mRow, mColumn, v)
        End Set
    End Property

    Public Property NumberFormat As Object
        Get
            Return mSheet.ColumnFormat(mColumn)
        End Get
        Set(ByVal v As Object)
            ' Excel lets NumberFormat be set on any range, down to one cell; here only a whole
            ' column keeps a format, and a cell reports its column's.
            If mKind <> Kinds.Column Then Throw New InvalidOperationException("NumberFormat is kept per column")
            mSheet.SetColumnFormat(mColumn, CStr(v))
        End Set
    End Property

    Public ReadOnly Property Count As Integer
        Get
            Select Case mKind
                Case Kinds.Rows : Return Worksheet.MaxRows
                Case Kinds.Columns : Return Worksheet.MaxColumns
                Case Kinds.Column : Return Worksheet.MaxRows
                Case Else : Return 1
            End Select
        End Get
    End Property

    ''' <summary>Column widths are not kept in the saved files, so there is nothing to fit.</summary>
    Public Sub AutoFit()
    End Sub

End Class
