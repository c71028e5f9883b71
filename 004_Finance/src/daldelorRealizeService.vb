' Maintains realized-service records in a data form, with an optional unit-price calculator that
' converts between net and gross prices. The framework's events drive the flow. Initialization
' loads the pretence and VAT lookups and binds the parent rows. Position changes and AddNew show
' or hide the scheduled VAT change fields. Save validates the required fields, and Modify and
' Delete block protected rows. The Interior, EU and NonEU checkboxes act as a mutually exclusive
' group written straight into the current row. Both price handlers read the VAT multiplier that is
' in force today from the loaded istVAT table.
Imports System.Data.SqlClient
Imports CaltaVik.Enums
Imports System.ComponentModel

Partial Public Class daldelorRealizeService

    ''' <summary>
    ''' Parameterless form with the price calculator group hidden, so the Margin row filter in
    ''' initialization is not applied.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
        PriceGB.Visible = False
    End Sub
    ''' <summary>
    ''' Calculator variant: the price group is shown and labelled with the given currency. That
    ''' visibility later restricts the parent view to rows with zero margin.
    ''' </summary>
    Public Sub New(ByVal FormType As CaltaVik.Enums.FormTypes, ByVal Currency As String)
        MyBase.New(0, FormType)

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
        Me.CurrencyLabel.Text = Currency
        Me.PriceGB.Visible = True

    End Sub

#Region " Load DataForm"
    ''' <summary>
    ''' Runs when the framework initializes the form. Transaction forms pass True to four more
    ''' navigation flags than Non_Transaction forms, and any other form type leaves the buttons
    ''' untouched.
    ''' </summary>
    Private Sub daldelorRealizeService__InitializeDataForm() Handles Me._InitializeDataForm
        Select Case Me.FormType
            Case CaltaVik.Enums.FormTypes.Non_Transaction
                SetNaviButtons(True, False, False, False, False, False, True)
            Case CaltaVik.Enums.FormTypes.Transaction
                SetNaviButtons(True, True, True, True, True, False, True)
        End Select

        ' Fills the pretence lookup with active rows of pretence type 1, sorted by name.
        AddAssistantView("SELECT pretence_TechId, pretence_Name " & _
            "FROM istPretence " & _
            "WHERE pretence_SysActive=1 AND pretence_pretencetype_UniId=1 " & _
            "ORDER BY pretence_Name", _
            RealizeServiceDS.istPretence, "- Üres -", 1)
        ' The VAT lookup also brings vat_UniId and vat_Multiply, which the two price handlers
        ' below look up by TechId and UniId.
        AddAssistantView("SELECT vat_UniId, vat_TechId, vat_Name, vat_Multiply " & _
            "FROM istVAT " & _
            "WHERE vat_SysActive=1 " & _
            "ORDER BY vat_Name", _
            RealizeServiceDS.istVAT, "- Üres -", 1)

        ' Binds the parent rows, keyed by realserv_Name, to the framework's navigation and
        ' current-row manager.
        SetParentDataSource(RealizeServiceDA, "realserv_Name", "")

        ' Only the calculator variant gets here with the group visible, so it browses only rows
        ' whose realserv_Margin is 0.
        If Me.PriceGB.Visible Then Me.ParentView.RowFilter = "realserv_Margin=0"
    End Sub

    ''' <summary>
    ''' Clears any leftover error marks on the two price boxes when the form loads.
    ''' </summary>
    Private Sub daldelorRealizeService_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.ErrorProvider.SetError(Me.UnitGrossPrice, "")
        Me.ErrorProvider.SetError(Me.UnitNetPrice, "")
    End Sub

    ''' <summary>
    ''' A null vatchange_Date on the current row means no VAT change is scheduled. In that case the
    ''' change target, date and labels are hidden and the VAT combo is tagged for input. Otherwise
    ''' the combo is disabled and the scheduled change is shown.
    ''' </summary>
    Private Sub daldelorRealizeService__PositonChanged() Handles Me._PositonChanged

        If IsDBNull(ParentTableCM.Current.Item("vatchange_Date")) Then
            Me.realserv_vat_TechId.Tag = "INPUT"
            Me.vatchange_vat_TechId_To.Visible = False
            Me.vatchange_Date.Visible = False
            Me.VatChangeLabel.Visible = False
            Me.TolLabel.Visible = False
        Else
            Me.realserv_vat_TechId.Tag = ""
            ' This branch disables the combo, but the null branch never re-enables it. Enabled is
            ' set back to True only in the AddNew handler.
            Me.realserv_vat_TechId.Enabled = False
            Me.vatchange_vat_TechId_To.Visible = True
            Me.vatchange_Date.Visible = True
            Me.VatChangeLabel.Visible = True
            Me.TolLabel.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' A new row has no scheduled change, so the form is put in the same state as the null-date
    ''' branch above and the VAT combo is explicitly re-enabled.
    ''' </summary>
    Private Sub daldelorRealizeService__AddNew() Handles Me._AddNew
        Me.realserv_vat_TechId.Tag = "INPUT"
        Me.vatchange_vat_TechId_To.Visible = False
        Me.vatchange_Date.Visible = False
        Me.VatChangeLabel.Visible = False
        Me.TolLabel.Visible = False
        Me.realserv_vat_TechId.Enabled = True
    End Sub

    ''' <summary>
    ''' In Add, Modify and Search states focus goes to the name box. Returning to Browse wipes every
    ''' error mark that Save may have set.
    ''' </summary>
    Private Sub daldelorRealizeService__FormStateChanged(ByVal Sender As Object, ByVal e As CaltaVik.EventArgs.FormStateChangedEventArg) Handles Me._FormStateChanged
        If e.FormState = FormStates.Add Or e.FormState = FormStates.Modify Or e.FormState = FormStates.Search Then
            Me.c_realserv_Name.Focus()
        End If

        If e.FormState = FormStates.Browse Then
            Me.ErrorProvider.SetError(Me.c_realserv_Name, "")
            Me.ErrorProvider.SetError(Me.realserv_pretence_TechId, "")
            Me.ErrorProvider.SetError(Me.realserv_vat_TechId, "")
            Me.ErrorProvider.SetError(Me.c_realserv_Code, "")
            Me.ErrorProvider.SetError(Me.c_realserv_Sign, "")
            Me.ErrorProvider.SetError(Me.realserv_Interior, "")
            Me.ErrorProvider.SetError(Me.realserv_EU, "")
            Me.ErrorProvider.SetError(Me.realserv_NonEU, "")
        End If
    End Sub

    ''' <summary>
    ''' Each check runs on its own, so all missing fields are marked in one pass, and any single
    ''' failure sets e.Cancel. A SelectedValue of 0 counts as no choice for both combos. At least
    ''' one of the three market checkboxes must be ticked.
    ''' </summary>
    Private Sub daldelorRealizeService__Save(ByVal Sender As Object, ByVal e As CaltaVik.EventArgs.SaveEventArg) Handles Me._Save
        If Me.c_realserv_Name.Text.Length = 0 Then
            Me.ErrorProvider.SetError(Me.c_realserv_Name, CaltaVik.Globals.GetMessage(26))
            e.Cancel = True
        Else : Me.ErrorProvider.SetError(Me.c_realserv_Name, "")
        End If

        If Me.realserv_pretence_TechId.SelectedValue = 0 Then
            Me.ErrorProvider.SetError(Me.realserv_pretence_TechId, CaltaVik.Globals.GetMessage(27))
            e.Cancel = True
        Else : Me.ErrorProvider.SetError(Me.realserv_pretence_TechId, "")
        End If

        If Me.realserv_vat_TechId.SelectedValue = 0 Then
            Me.ErrorProvider.SetError(Me.realserv_vat_TechId, CaltaVik.Globals.GetMessage(28))
            e.Cancel = True
        Else : Me.ErrorProvider.SetError(Me.realserv_vat_TechId, "")
        End If

        If Me.c_realserv_Code.Text.Length = 0 Then
            Me.ErrorProvider.SetError(Me.c_realserv_Code, CaltaVik.Globals.GetMessage(90))
            e.Cancel = True
        Else : Me.ErrorProvider.SetError(Me.c_realserv_Code, "")
        End If

        If Me.c_realserv_Sign.Text.Length = 0 Then
            Me.ErrorProvider.SetError(Me.c_realserv_Sign, CaltaVik.Globals.GetMessage(91))
            e.Cancel = True
        Else : Me.ErrorProvider.SetError(Me.c_realserv_Sign, "")
        End If

        ' The group error is put on all three checkboxes so it shows next to each. Success clears
        ' all three together.
        If Not Me.realserv_Interior.Checked And Not Me.realserv_EU.Checked And Not Me.realserv_NonEU.Checked Then
            Me.ErrorProvider.SetError(Me.realserv_Interior, CaltaVik.Globals.GetMessage(217))
            Me.ErrorProvider.SetError(Me.realserv_EU, CaltaVik.Globals.GetMessage(217))
            Me.ErrorProvider.SetError(Me.realserv_NonEU, CaltaVik.Globals.GetMessage(217))
            e.Cancel = True
        Else : Me.ErrorProvider.SetError(Me.realserv_Interior, "") : Me.ErrorProvider.SetError(Me.realserv_EU, "") : Me.ErrorProvider.SetError(Me.realserv_NonEU, "")
        End If
    End Sub

    ''' <summary>
    ''' Protected rows are dropped back to Browse as soon as editing starts, and the user is told.
    ''' </summary>
    Private Sub daldelorRealizeService__Modify() Handles Me._Modify
        If CBool(ParentTableCM.Current.Item("realserv_Protected")) Then Me.FormState = CaltaVik.Enums.FormStates.Browse : MsgBox("Védett számlaelem. Nem módosítható.")
    End Sub
#End Region
    ''' <summary>
    ''' The confirm text is set first. For a protected row the user is warned and the delete is
    ''' cancelled.
    ''' </summary>
    Private Sub daldelorRealizeService__Delete(ByVal Sender As Object, ByVal e As CaltaVik.EventArgs.DeleteEventArg) Handles Me._Delete
        e.ConfirmMessage = CaltaVik.Globals.GetMessage(3)
        If CBool(ParentTableCM.Current.Item("realserv_Protected")) Then MsgBox(CaltaVik.Globals.GetMessage(466), MsgBoxStyle.Exclamation, CaltaVik.Globals.GetMessage(467)) : e.Cancel = True
    End Sub

    ''' <summary>
    ''' These Validated handlers only clear a mark once the field has a value. Setting marks happens
    ''' only in Save.
    ''' </summary>
    Private Sub c_realserv_Name_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles c_realserv_Name.Validated
        If Me.c_realserv_Name.Text.Length > 0 Then Me.ErrorProvider.SetError(Me.c_realserv_Name, "")
    End Sub

    Private Sub realserv_pretence_TechId_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles realserv_pretence_TechId.Validated
        If Me.realserv_pretence_TechId.SelectedValue > 0 Then Me.ErrorProvider.SetError(Me.realserv_pretence_TechId, "")
    End Sub

    Private Sub realserv_vat_TechId_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles realserv_vat_TechId.Validated
        If Me.realserv_vat_TechId.SelectedValue > 0 Then Me.ErrorProvider.SetError(Me.realserv_vat_TechId, "")
    End Sub

    Private Sub c_realserv_Code_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles c_realserv_Code.Validated
        If Me.c_realserv_Code.Text.Length > 0 Then Me.ErrorProvider.SetError(Me.c_realserv_Code, "")
    End Sub

    Private Sub c_realserv_Sign_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles c_realserv_Sign.Validated
        If Me.c_realserv_Sign.Text.Length > 0 Then Me.ErrorProvider.SetError(Me.c_realserv_Sign, "")
    End Sub

    ''' <summary>
    ''' Only digits and control keys such as Backspace reach the box, so no sign or decimal
    ''' separator can be typed.
    ''' </summary>
    Private Sub Quantity_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Quantity.KeyPress
        If Not (Char.IsDigit(e.KeyChar) Or Char.IsControl(e.KeyChar)) Then
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Clamps the quantity to the range 1..99999 before storing it. For example, empty text or 0
    ''' becomes 1, 150000 becomes 99999, and 42 stays 42.
    ''' </summary>
    Private Sub Quantity_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Quantity.Validating
        If Me.Quantity.Text.Length = 0 OrElse CDbl(Me.Quantity.Text) = 0 Then
            Me.Quantity.Text = "1"
        ElseIf CDbl(Me.Quantity.Text) > 99999 Then
            Me.Quantity.Text = "99999"
        End If
        Me.Quantity.Value = CInt(Me.Quantity.Text)
    End Sub

    ''' <summary>
    ''' The three market click handlers write the clicked box's state into the current row and clear
    ''' the other two on both the controls and the row. At most one stays set. Clicking an already
    ''' ticked box leaves none, which Save then rejects.
    ''' </summary>
    Private Sub realserv_Interior_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles realserv_Interior.Click
        Me.ParentTableCM.Current.Item("realserv_Interior") = Me.realserv_Interior.Checked
        Me.realserv_EU.Checked = False
        Me.realserv_NonEU.Checked = False
        Me.ParentTableCM.Current.Item("realserv_EU") = False
        Me.ParentTableCM.Current.Item("realserv_NonEU") = False
    End Sub

    Private Sub realserv_EU_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles realserv_EU.Click
        Me.ParentTableCM.Current.Item("realserv_EU") = Me.realserv_EU.Checked
        Me.realserv_Interior.Checked = False
        Me.realserv_NonEU.Checked = False
        Me.ParentTableCM.Current.Item("realserv_Interior") = False
        Me.ParentTableCM.Current.Item("realserv_NonEU") = False
    End Sub

    Private Sub realserv_NonEU_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles realserv_NonEU.Click
        Me.ParentTableCM.Current.Item("realserv_NonEU") = Me.realserv_NonEU.Checked
        Me.realserv_EU.Checked = False
        Me.realserv_Interior.Checked = False
        Me.ParentTableCM.Current.Item("realserv_EU") = False
        Me.ParentTableCM.Current.Item("realserv_Interior") = False
    End Sub

    Private Sub UnitGrossPrice_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles UnitGrossPrice.Validated
        ' Gross to net: the selected rate's UniId is passed to GetVATUniId with today's date, so
        ' the multiplier used is the rate in force now, which can differ from the stored one when
        ' a change is scheduled. Without a selected VAT item nothing is converted; both lookups
        ' must find a row in istVAT, otherwise indexing (0) throws.
        If Me.realserv_vat_TechId.SelectedValue Is Nothing Then Exit Sub
        Dim VATUniId As Integer = Me.RealizeServiceDS.istVAT.Select("vat_TechId=" & Me.realserv_vat_TechId.SelectedValue.ToString)(0).Item("vat_UniId")
        ' The scalar result replaces the stored UniId, so the next lookup uses the rate in force
        ' today.
        VATUniId = CaltaVik.Globals.ExecuteScalar("SELECT [dbo].[GetVATUniId] (" & VATUniId.ToString & ", GETDATE())", Me.Connection, False)

        ' vat_Multiply is used as a fractional rate. With a multiplier of 0.27, a gross price of
        ' 127 gives a net price of 127 / 1.27 = 100.
        Dim Coeffitient As Decimal = Me.RealizeServiceDS.istVAT.Select("vat_UniId=" & VATUniId.ToString)(0).Item("vat_Multiply")
        Me.UnitNetPrice.Value = Me.UnitGrossPrice.Value / (1 + Coeffitient)
    End Sub

    ''' <summary>
    ''' Inverse of the gross handler, using the same today-dated rate lookup. With a multiplier of
    ''' 0.27, a net price of 100 becomes a gross price of 100 × 1.27 = 127.
    ''' </summary>
    Private Sub UnitNetPrice_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles UnitNetPrice.Validated
        If Me.realserv_vat_TechId.SelectedValue Is Nothing Then Exit Sub
        Dim VATUniId As Integer = Me.RealizeServiceDS.istVAT.Select("vat_TechId=" & Me.realserv_vat_TechId.SelectedValue.ToString)(0).Item("vat_UniId")
        VATUniId = CaltaVik.Globals.ExecuteScalar("SELECT [dbo].[GetVATUniId] (" & VATUniId.ToString & ", GETDATE())", Me.Connection, False)

        Dim Coeffitient As Decimal = Me.RealizeServiceDS.istVAT.Select("vat_UniId=" & VATUniId.ToString)(0).Item("vat_Multiply")
        Me.UnitGrossPrice.Value = Me.UnitNetPrice.Value * (1 + Coeffitient)
    End Sub

End Class
