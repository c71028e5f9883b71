Partial Class daldelorInsurancePolicy
    Inherits CaltaVik.DataForm

#Region " Windows Form Designer generated code "

    Public Sub New(ByVal userdata As String, Optional ByVal formtype As CaltaVik.Enums.FormTypes = CaltaVik.Enums.FormTypes.ClassicForm)
        MyBase.New(0, formtype)

        'This call is required by the Windows Form Designer.
        InitializeComponent()
        ' Under Mono a screen gets no binding context of its own before it is shown in the main window;
        ' the lists and fields bound above connect only when it gets one, so it gets its own here.
        Me.BindingContext = New BindingContext

        If userdata.StartsWith("manual") Then manual = True
        insco_TechId = Integer.Parse(userdata.Substring(userdata.IndexOf(":"c) + 1))

        'Add any initialization after the InitializeComponent() call

        If manual Then
            c_ins_Number.Tag = "INPUT-SEARCH"
        Else
            c_ins_Number.Tag = "SEARCH"
        End If


    End Sub

    Public Sub New(ByVal ID As Integer, ByVal _manual As Boolean)
        MyBase.New(ID, CaltaVik.Enums.FormTypes.AutoForm)

        'This call is required by the Windows Form Designer.
        InitializeComponent()


        manual = _manual
        insco_TechId = CInt(CaltaVik.Globals.ExecuteScalar("SELECT insprod_insco_TechId FROM istInsurancePolicy, istInsuranceProduct WHERE ins_insprod_UniId=insprod_UniId AND ins_UniId=" & ID.ToString, Nothing, False))
        'Add any initialization after the InitializeComponent() call
        If manual Then
            c_ins_Number.Tag = "INPUT-SEARCH"
        Else
            c_ins_Number.Tag = "SEARCH"
        End If


    End Sub

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    Friend WithEvents InsurancePolicyDA As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents InsurancePolicyDS1 As Insurance.InsurancePolicyDS
    Friend WithEvents SqlSelectCommand1 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlInsertCommand1 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlUpdateCommand1 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlDeleteCommand1 As System.Data.SqlClient.SqlCommand
    Friend WithEvents PartnerMenu As C1.Win.C1Command.C1ContextMenu
    Friend WithEvents C1CommandHolder1 As C1.Win.C1Command.C1CommandHolder
    Friend WithEvents C1CommandLink2 As C1.Win.C1Command.C1CommandLink
    Friend WithEvents ClientInsert_MenuItem As C1.Win.C1Command.C1Command
    Friend WithEvents C1CommandLink1 As C1.Win.C1Command.C1CommandLink
    Friend WithEvents ClientDelete_MenuItem As C1.Win.C1Command.C1Command
    Friend WithEvents AdditionView As System.Data.DataView
    Friend WithEvents InsuranceDetailDA As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents SqlSelectCommand2 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlInsertCommand2 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlUpdateCommand2 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlDeleteCommand2 As System.Data.SqlClient.SqlCommand
    Friend WithEvents DetailView As System.Data.DataView
    Friend WithEvents PassangerMenu As C1.Win.C1Command.C1ContextMenu
    Friend WithEvents C1CommandLink3 As C1.Win.C1Command.C1CommandLink
    Friend WithEvents InsertPassanger_MenuItem As C1.Win.C1Command.C1Command
    Friend WithEvents C1CommandLink4 As C1.Win.C1Command.C1CommandLink
    Friend WithEvents DeletePassanger_MenuItem As C1.Win.C1Command.C1Command
    Friend WithEvents DetailCountryView As System.Data.DataView
    Friend WithEvents PolicyCountryView As System.Data.DataView
    Friend WithEvents C1CommandLink5 As C1.Win.C1Command.C1CommandLink
    Friend WithEvents ImportPassanger_MenuItem As C1.Win.C1Command.C1Command
    Friend WithEvents SqlSelectCommand3 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlInsertCommand3 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlUpdateCommand3 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlDeleteCommand3 As System.Data.SqlClient.SqlCommand
    Friend WithEvents InsuranceAdditionDetailDA As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents CashReceiptButton As System.Windows.Forms.Button
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents ins_CarPlate As System.Windows.Forms.TextBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents ins_TrafficPutDate As C1.Win.C1Input.C1DateEdit
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents ins_Price As C1.Win.C1Input.C1TextBox
    Friend WithEvents ins_PriceBase As C1.Win.C1Input.C1TextBox
    Friend WithEvents ins_Date As C1.Win.C1Input.C1DateEdit
    Friend WithEvents ins_GeoDateTo As C1.Win.C1Input.C1DateEdit
    Friend WithEvents ins_GeoDateFrom As C1.Win.C1Input.C1DateEdit
    Friend WithEvents ins_DateTo As C1.Win.C1Input.C1DateEdit
    Friend WithEvents ins_DateFrom As C1.Win.C1Input.C1DateEdit
    Friend WithEvents GeoLabel As System.Windows.Forms.Label
#End Region

End Class
