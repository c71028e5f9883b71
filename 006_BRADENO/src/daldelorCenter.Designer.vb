Partial Class daldelorCenter
    Inherits CaltaVik.DataForm

    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents center_StornoDays As C1.Win.C1Input.C1NumericEdit
    Friend WithEvents c_center_Accompic_Url As System.Windows.Forms.TextBox
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents ImageListLogo As System.Windows.Forms.ImageList
    Friend WithEvents bankacc_Default As System.Windows.Forms.CheckBox
    Friend WithEvents center_CurrencyRateImport As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents ShowSmtpLoginBTN As System.Windows.Forms.Button
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents l_office_SmtpPassword As System.Windows.Forms.Label
    Friend WithEvents l_office_SmtpLogin As System.Windows.Forms.Label
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents CenterDS1 As CenterDS
    Friend WithEvents center_InsuranceSending As System.Windows.Forms.CheckBox
    Friend WithEvents center_SmtpHost As System.Windows.Forms.TextBox
    Friend WithEvents center_SmtpPassword As System.Windows.Forms.TextBox
    Friend WithEvents center_SmtpUser As System.Windows.Forms.TextBox
    Friend WithEvents center_SmtpPort As C1.Win.C1Input.C1NumericEdit
    Friend WithEvents center_AtlasEmail As System.Windows.Forms.TextBox
    Friend WithEvents center_AtlasSubject As System.Windows.Forms.TextBox
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents center_AtlasFrom As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents center_Colombus As System.Windows.Forms.CheckBox
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents center_office_TechId_Colombus As System.Windows.Forms.ComboBox
    Friend WithEvents ColombusOfficeView As System.Data.DataView
    Friend WithEvents center_user_TechId_Colombus As System.Windows.Forms.ComboBox
    Friend WithEvents ColombusUserView As System.Data.DataView
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents center_ColombusFolder As System.Windows.Forms.TextBox
    Friend WithEvents c_center_QUALARAFilePath As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Checkbox1 As System.Windows.Forms.CheckBox
    Friend WithEvents BrowseQUALARAPath As System.Windows.Forms.Button
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents center_NorrivikFrom As System.Windows.Forms.TextBox
    Friend WithEvents center_NorrivikEmail As System.Windows.Forms.TextBox
    Friend WithEvents center_NorrivikSubject As System.Windows.Forms.TextBox

End Class
