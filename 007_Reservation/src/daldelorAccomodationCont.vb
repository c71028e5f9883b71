' Declares the controls and data components of a detail form derived from CaltaVik.DataForm, and
' supplies its constructor and disposal. The constructor keeps the accommodation row view and room
' type id it is given, then builds the controls through InitializeComponent. The controls include
' date and numeric editors, check boxes, two radio buttons with matching group boxes, and a data
' grid with two table styles. A SqlDataAdapter with select, insert, update and delete commands
' sits beside a typed AccomodationContDS dataset. Dispose releases the component container before
' handing off to the base form.
Imports Reservation.BookingDataSet
Imports C1.Win.C1List
Imports Reservation.clsCityTax
Imports Reservation.clsFromBooking
Imports Reservation.clsCurrency

Partial Public Class daldelorAccomodationCont
    Inherits CaltaVik.DataForm

    ''' <summary>
    ''' Friend WithEvents lets methods subscribe with Handles clauses, and assigning a new control
    ''' to one of these fields moves those handlers to the new instance.
    ''' </summary>
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents accomcont_Guarantee As System.Windows.Forms.CheckBox
    Friend WithEvents accomcont_DateGuarantee As C1.Win.C1Input.C1DateEdit
    Friend WithEvents AccomContStyle As System.Windows.Forms.DataGridTableStyle
    Friend WithEvents DateFromColumn As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents AmountColumn As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents c_accom_Name As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents c_accom_Code As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents n_accomcont_accomroomtype_UniId As System.Windows.Forms.ComboBox
    Friend WithEvents AccomContGrid As System.Windows.Forms.DataGrid
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents accomcont_Date As C1.Win.C1Input.C1DateEdit
    Friend WithEvents B2BColumn As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents B2cColumn As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents accomcont_Active As System.Windows.Forms.CheckBox
    Friend WithEvents FreeColumn As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents ModDelBTN As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents accomcont_Amount As C1.Win.C1Input.C1NumericEdit
    Friend WithEvents accomcont_Booked As C1.Win.C1Input.C1NumericEdit
    Friend WithEvents accomcont_Request As C1.Win.C1Input.C1NumericEdit
    Friend WithEvents accomcont_Requested As C1.Win.C1Input.C1NumericEdit
    Friend WithEvents accomcont_GaveBack As C1.Win.C1Input.C1NumericEdit
    Friend WithEvents accomcont_Deleted As C1.Win.C1Input.C1NumericEdit
    Friend WithEvents accomcont_IsCont As System.Windows.Forms.CheckBox
    Friend WithEvents accomcont_IsRequest As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' A SqlDataAdapter fills a dataset through its select command and writes changed rows back
    ''' through its insert, update and delete commands.
    ''' </summary>
    Friend WithEvents AccomodationContDA As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents AccomodationContDS As AccomodationContDS
    Friend WithEvents accomcont_Free As C1.Win.C1Input.C1NumericEdit
    Friend WithEvents RequestBTN As System.Windows.Forms.RadioButton
    Friend WithEvents RequestGB As System.Windows.Forms.GroupBox
    Friend WithEvents ContGB As System.Windows.Forms.GroupBox
    Friend WithEvents AccomRequestStyle As System.Windows.Forms.DataGridTableStyle
    Friend WithEvents DataGridTextBoxColumn5 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents B2B_FreeColumn As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents DataGridTextBoxColumn1 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn2 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn4 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn3 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents SqlSelectCommand1 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlUpdateCommand1 As System.Data.SqlClient.SqlCommand
    Friend WithEvents ContBTN As System.Windows.Forms.RadioButton
    Friend WithEvents SqlInsertCommand1 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlDeleteCommand1 As System.Data.SqlClient.SqlCommand
    Friend WithEvents accomcont_B2B As C1.Win.C1Input.C1NumericEdit
    Friend WithEvents accomcont_B2C As C1.Win.C1Input.C1NumericEdit
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents B2C_FreeColumn As System.Windows.Forms.DataGridTextBoxColumn

    ''' <summary>
    ''' Holds designer components and stays Nothing unless something assigns it, which is why
    ''' Dispose checks it before use.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' It is public, so callers can read or replace the row after construction, and the constructor
    ''' sets it.
    ''' </summary>
    Public AccomodationRow As DataRowView
    ''' <summary>
    ''' The initializer runs after MyBase.New and before the rest of the constructor body, so the
    ''' value passed to the constructor always replaces this 0.
    ''' </summary>
    Private AccomRoomTypeID As Integer = 0
    ''' <summary>
    ''' Inside this class the name Now resolves to this field instead of the Visual Basic
    ''' current-time function, so reading Now here gives the stored value, which is the default Date
    ''' until assigned.
    ''' </summary>
    Private Now As Date

    Public Sub New(ByVal AccomodationRow As DataRowView, ByVal AccomRoomTypeID As Integer)
        ' Visual Basic requires the base constructor call to be the first statement, and both
        ' arguments are fixed here whatever the caller passes.
        MyBase.New(0, CaltaVik.Enums.FormTypes.Detail)

        ' Me is needed because the parameters share the fields' names and would otherwise hide
        ' them. Both values are stored before InitializeComponent, so code that runs during it can
        ' already read them.
        Me.AccomodationRow = AccomodationRow
        Me.AccomRoomTypeID = AccomRoomTypeID

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
    End Sub

    'Overrides sub Dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' disposing is True for an explicit Dispose call, so managed components are released then
        ' and not during finalization.
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        ' The base form's Dispose runs on both paths, so its own resources are released either
        ' way.
        MyBase.Dispose(disposing)
    End Sub

End Class
