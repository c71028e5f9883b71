Option Strict On
Option Explicit On

Imports System.ComponentModel
Imports CrystalDecisions
Imports CrystalDecisions.Shared
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.CrystalReports.Engine

''' <summary>
''' Wrapper for Nemet_VoucherSzolgaltatasok.rpt. The voucher reports expose parameters whose names
''' include Nemet_VoucherSzolgaltatasokrpt and ClientTechId, which match this report's parameter.
''' </summary>
Public Class Nemet_VoucherSzolgaltatasok
    Inherits ReportClass

    Public Overrides Property ResourceName() As String
        Get
            Return "Nemet_VoucherSzolgaltatasok.rpt"
        End Get
        Set(ByVal value As String)
            ' Do nothing
        End Set
    End Property

    <Browsable(False)> _
    <DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section1() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(0)
        End Get
    End Property
    <Browsable(False)> _
    <DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section2() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(1)
        End Get
    End Property
    <Browsable(False)> _
    <DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section3() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(2)
        End Get
    End Property
    ''' <summary>
    ''' From here on, names no longer follow position. Section6 is index 3, Section4 is index 4 and
    ''' Section5 is index 5. Use the index when matching a section to the .rpt layout.
    ''' </summary>
    <Browsable(False)> _
    <DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section6() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(3)
        End Get
    End Property
    <Browsable(False)> _
    <DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section4() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(4)
        End Get
    End Property
    <Browsable(False)> _
    <DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section5() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(5)
        End Get
    End Property
    ''' <summary>
    ''' This is the only parameter exposed, read from position 0. If a parameter is added ahead of
    ''' it in the .rpt, this property will return that parameter instead.
    ''' </summary>
    <Browsable(False)> _
    <DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_ClientTechId() As CrystalDecisions.Shared.IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(0)
        End Get
    End Property

End Class

''' <summary>
''' Cache adapter with fixed settings. Assignments to its properties have no effect.
''' </summary>
<ToolboxBitmap(GetType(CrystalDecisions.Shared.ExportOptions), "report.bmp")> _
Public Class CachedNemet_VoucherSzolgaltatasok
    Inherits Component
    Implements ICachedReport

    Public Overridable Property IsCacheable() As Boolean Implements ICachedReport.IsCacheable
        Get
            Return True
        End Get
        Set(value As Boolean)
            ' Do nothing, we always cache
        End Set
    End Property

    ''' <summary>
    ''' Always False, so cached instances of this report do not share database logon information.
    ''' </summary>
    Public Overridable Property ShareDBLogonInfo() As Boolean Implements ICachedReport.ShareDBLogonInfo
        Get
            Return False
        End Get
        Set(value As Boolean)
            ' Do nothing, we do not share db
        End Set
    End Property

    Public Overridable Property CacheTimeOut() As TimeSpan Implements ICachedReport.CacheTimeOut
        Get
            Return CachedReportConstants.DEFAULT_TIMEOUT
        End Get
        Set(value As TimeSpan)
            'Do nothing
        End Set
    End Property

    ''' <summary>
    ''' Returns a new instance on every call, sited like this component.
    ''' </summary>
    Public Overridable Function CreateReport() As ReportDocument Implements ICachedReport.CreateReport
        Dim rpt As New Nemet_VoucherSzolgaltatasok
        rpt.Site = Me.Site
        Return rpt
    End Function

    ''' <summary>
    ''' The request is not used, so only the default key distinguishes cached copies.
    ''' </summary>
    Public Overridable Function GetCustomizedCacheKey(request As RequestContext) As String Implements ICachedReport.GetCustomizedCacheKey
        Dim key As String = Nothing

        ' The default key is usually sufficient to define what is unique for each save report option
        '  however you can add overriding logic here by returning your own key based on the
        '  request or other app specific context. For example, if binding a big chart or map
        '  based on a choice of Sales, Products, Customers, Orders from menu, you can return
        '  slightly different keys eg "Sales", "Products"
        '  otherwise return nothing to take the default caching
        Return key
    End Function
End Class
