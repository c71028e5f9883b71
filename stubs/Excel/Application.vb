' Stands in for Excel's automation object (Excel.Application): it holds workbooks in memory and writes
' them as real files on SaveAs. No Excel process is started.
Imports System.Runtime.InteropServices

<ProgId("Excel.Application")>
Public Class Application

    Private mWorkbooks As Workbooks

    Public Sub New()
        mWorkbooks = New Workbooks(Me)
    End Sub

    ''' <summary>The number of sheets a workbook made by Workbooks.Add gets.</summary>
    Public Property SheetsInNewWorkbook As Integer = 3

    ''' <summary>Kept for the caller; no prompt is ever shown, an existing file is replaced.</summary>
    Public Property DisplayAlerts As Boolean = True

    Public ReadOnly Property Workbooks As Workbooks
        Get
            Return mWorkbooks
        End Get
    End Property

    ''' <summary>Closes every workbook without saving.</summary>
    Public Sub Quit()
        For Each Book As Workbook In mWorkbooks
            Book.Close(False)
        Next
    End Sub

End Class

' Stands in for Excel's automation object: the creatable class of Excel.Application.
Public Class ApplicationClass
    Inherits Application
End Class
