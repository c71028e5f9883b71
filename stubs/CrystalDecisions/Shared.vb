' Stands in for Crystal Reports (CrystalDecisions.Shared): a plain stand-in without the report engine.
Namespace CrystalDecisions.Shared

    ''' <summary>A report parameter, as the generated report classes hand it out.</summary>
    Public Interface IParameterField
    End Interface

    ''' <summary>One value handed to a report parameter.</summary>
    Public Class ParameterDiscreteValue
        Public Property Value() As Object
    End Class

    ''' <summary>The current values of a report parameter.</summary>
    Public Class ParameterValues
        Inherits System.Collections.ObjectModel.Collection(Of ParameterDiscreteValue)
    End Class

    ''' <summary>Page margins in twips (1/1440 inch).</summary>
    Public Structure PageMargins
        Public topMargin As Integer
        Public bottomMargin As Integer
        Public leftMargin As Integer
        Public rightMargin As Integer
    End Structure

    Public Enum SortDirection
        AscendingOrder = 0
        DescendingOrder = 1
    End Enum

    Public Enum ExportFormatType
        CrystalReport = 1
        RichText = 2
        WordForWindows = 3
        Excel = 4
        PortableDocFormat = 5
    End Enum

    Public Class ExportOptions
    End Class

    Public Class RequestContext
    End Class

End Namespace
