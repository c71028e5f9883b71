Partial Public Class daldelorCenter
    Inherits CaltaVik.DataForm


    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart2()

        Me.Label26.Size = New System.Drawing.Size(184, 16)
        Me.Label26.TabIndex = 287
        Me.Label26.Text = "Ügyeleti telsz.:"
        Me.Label27.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label27.Location = New System.Drawing.Point(240, 275)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(160, 16)
        Me.Label27.TabIndex = 289
        Me.Label27.Text = "Vagyoni bizt. adó:"
        Me.TabPage5.Controls.Add(Me.BrowseQUALARAPath)
        Me.TabPage5.Controls.Add(Me.c_center_QUALARAFilePath)
        Me.TabPage5.Controls.Add(Me.Label12)
        Me.TabPage5.Controls.Add(Me.GroupBox6)
        Me.TabPage5.Controls.Add(Me.GroupBox4)
        Me.TabPage5.Controls.Add(Me.BrowseUpdateDirBTN)
        Me.TabPage5.Controls.Add(Me.c_center_UpdateDir)
        Me.TabPage5.Controls.Add(Me.Label35)
        Me.TabPage5.Controls.Add(Me.GroupBox5)
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Size = New System.Drawing.Size(480, 342)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Tag = "CONTAINER"
        Me.TabPage5.Text = "iServer"
        Me.BrowseQUALARAPath.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BrowseQUALARAPath.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.BrowseQUALARAPath.Location = New System.Drawing.Point(448, 288)
        Me.BrowseQUALARAPath.Name = "BrowseQUALARAPath"
        Me.BrowseQUALARAPath.Size = New System.Drawing.Size(24, 20)
        Me.BrowseQUALARAPath.TabIndex = 352
        Me.BrowseQUALARAPath.Tag = "INPUT"
        Me.BrowseQUALARAPath.Text = "..."
        Me.c_center_QUALARAFilePath.BackColor = System.Drawing.Color.LightYellow
        Me.c_center_QUALARAFilePath.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParentView, "center_QUALARAFilePath"))
        Me.c_center_QUALARAFilePath.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.c_center_QUALARAFilePath.ForeColor = System.Drawing.SystemColors.ControlText
        Me.c_center_QUALARAFilePath.Location = New System.Drawing.Point(112, 288)
        Me.c_center_QUALARAFilePath.Name = "c_center_QUALARAFilePath"
        Me.c_center_QUALARAFilePath.Size = New System.Drawing.Size(336, 20)
        Me.c_center_QUALARAFilePath.TabIndex = 350
        Me.c_center_QUALARAFilePath.Tag = "INPUT"
        Me.c_center_QUALARAFilePath.Text = "c_center_QUALARAFilePath"
        Me.Label12.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label12.Location = New System.Drawing.Point(8, 291)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(128, 16)
        Me.Label12.TabIndex = 351
        Me.Label12.Text = "QUALARA elérési útv.:"
        Me.GroupBox6.Controls.Add(Me.center_InsuranceSending)
        Me.GroupBox6.Controls.Add(Me.Checkbox1)
        Me.GroupBox6.Controls.Add(Me.center_CurrencyRateImport)
        Me.GroupBox6.Location = New System.Drawing.Point(8, 200)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(464, 80)
        Me.GroupBox6.TabIndex = 349
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Tag = "CONTAINER"
        Me.GroupBox6.Text = "iServer szolgáltatások"
        Me.center_InsuranceSending.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.ParentView, "center_InsuranceSending"))
        Me.center_InsuranceSending.Location = New System.Drawing.Point(256, 24)
        Me.center_InsuranceSending.Name = "center_InsuranceSending"
        Me.center_InsuranceSending.Size = New System.Drawing.Size(200, 16)
        Me.center_InsuranceSending.TabIndex = 349
        Me.center_InsuranceSending.Tag = "INPUT"
        Me.center_InsuranceSending.Text = "Biztosítás feladás"
        Me.Checkbox1.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.ParentView, "center_FlightTicketImport"))
        Me.Checkbox1.Location = New System.Drawing.Point(16, 24)
        Me.Checkbox1.Name = "Checkbox1"
        Me.Checkbox1.Size = New System.Drawing.Size(224, 16)
        Me.Checkbox1.TabIndex = 305
        Me.Checkbox1.Tag = "INPUT"
        Me.Checkbox1.Text = "Repülőjegy import"
        Me.center_CurrencyRateImport.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.ParentView, "center_CurrencyRateImport"))
        Me.center_CurrencyRateImport.Enabled = False
        Me.center_CurrencyRateImport.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.center_CurrencyRateImport.Location = New System.Drawing.Point(16, 48)
        Me.center_CurrencyRateImport.Name = "center_CurrencyRateImport"
        Me.center_CurrencyRateImport.Size = New System.Drawing.Size(224, 16)
        Me.center_CurrencyRateImport.TabIndex = 348
        Me.center_CurrencyRateImport.Tag = "INPUT"
        Me.center_CurrencyRateImport.Text = "Árfolyam importálás MNB"
        Me.GroupBox4.Controls.Add(Me.ShowMeProxyBTN)
        Me.GroupBox4.Controls.Add(Me.c_center_ProxyPassword)
        Me.GroupBox4.Controls.Add(Me.l_center_ProxyPassword)
        Me.GroupBox4.Controls.Add(Me.c_center_ProxyLogin)
        Me.GroupBox4.Controls.Add(Me.l_center_ProxyLogin)
        Me.GroupBox4.Controls.Add(Me.n_center_ProxyPort)
        Me.GroupBox4.Controls.Add(Me.l_center_ProxyPort)
        Me.GroupBox4.Controls.Add(Me.c_center_ProxyHost)
        Me.GroupBox4.Controls.Add(Me.l_center_ProxyHost)
        Me.GroupBox4.Location = New System.Drawing.Point(8, 112)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(464, 80)
        Me.GroupBox4.TabIndex = 302
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Tag = "CONTAINER"
        Me.GroupBox4.Text = "Webproxy beállítások"
        Me.ShowMeProxyBTN.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ShowMeProxyBTN.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ShowMeProxyBTN.Location = New System.Drawing.Point(144, 32)
        Me.ShowMeProxyBTN.Name = "ShowMeProxyBTN"
        Me.ShowMeProxyBTN.Size = New System.Drawing.Size(184, 23)
        Me.ShowMeProxyBTN.TabIndex = 302
        Me.ShowMeProxyBTN.Tag = "INPUT"
        Me.ShowMeProxyBTN.Text = "Hozzáférési adatok módosítása"
        Me.c_center_ProxyPassword.BackColor = System.Drawing.Color.LightYellow
        Me.c_center_ProxyPassword.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParentView, "center_ProxyPassword"))
        Me.c_center_ProxyPassword.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.c_center_ProxyPassword.Location = New System.Drawing.Point(328, 48)
        Me.c_center_ProxyPassword.Name = "c_center_ProxyPassword"
        Me.c_center_ProxyPassword.Size = New System.Drawing.Size(128, 20)
        Me.c_center_ProxyPassword.TabIndex = 7
        Me.c_center_ProxyPassword.Tag = "INPUT"
        Me.c_center_ProxyPassword.Text = "c_center_ProxyPassword"
        Me.c_center_ProxyPassword.Visible = False
        Me.l_center_ProxyPassword.Location = New System.Drawing.Point(264, 51)
        Me.l_center_ProxyPassword.Name = "l_center_ProxyPassword"
        Me.l_center_ProxyPassword.Size = New System.Drawing.Size(100, 16)
        Me.l_center_ProxyPassword.TabIndex = 6
        Me.l_center_ProxyPassword.Text = "Jelszó:"
        Me.l_center_ProxyPassword.Visible = False
        Me.c_center_ProxyLogin.BackColor = System.Drawing.Color.LightYellow
        Me.c_center_ProxyLogin.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParentView, "center_ProxyLogin"))
        Me.c_center_ProxyLogin.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.c_center_ProxyLogin.Location = New System.Drawing.Point(72, 48)
        Me.c_center_ProxyLogin.Name = "c_center_ProxyLogin"
        Me.c_center_ProxyLogin.Size = New System.Drawing.Size(120, 20)
        Me.c_center_ProxyLogin.TabIndex = 5
        Me.c_center_ProxyLogin.Tag = "INPUT"
        Me.c_center_ProxyLogin.Text = "c_center_ProxyLogin"
        Me.c_center_ProxyLogin.Visible = False
        Me.l_center_ProxyLogin.Location = New System.Drawing.Point(8, 51)
        Me.l_center_ProxyLogin.Name = "l_center_ProxyLogin"
        Me.l_center_ProxyLogin.Size = New System.Drawing.Size(100, 16)
        Me.l_center_ProxyLogin.TabIndex = 4
        Me.l_center_ProxyLogin.Text = "Login:"
        Me.l_center_ProxyLogin.Visible = False
        Me.n_center_ProxyPort.BackColor = System.Drawing.Color.LightYellow
        Me.n_center_ProxyPort.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ParentView, "center_ProxyPort"))
        Me.n_center_ProxyPort.DataType = GetType(Integer)
        Me.n_center_ProxyPort.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.n_center_ProxyPort.Location = New System.Drawing.Point(368, 24)
        Me.n_center_ProxyPort.Name = "n_center_ProxyPort"
        Me.n_center_ProxyPort.Size = New System.Drawing.Size(88, 20)
        Me.n_center_ProxyPort.TabIndex = 3
        Me.n_center_ProxyPort.Tag = "INPUT"
        Me.n_center_ProxyPort.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.n_center_ProxyPort.Visible = False
        Me.n_center_ProxyPort.VisibleButtons = C1.Win.C1Input.DropDownControlButtonFlags.UpDown
        Me.l_center_ProxyPort.Location = New System.Drawing.Point(320, 27)
        Me.l_center_ProxyPort.Name = "l_center_ProxyPort"
        Me.l_center_ProxyPort.Size = New System.Drawing.Size(100, 16)
        Me.l_center_ProxyPort.TabIndex = 2
        Me.l_center_ProxyPort.Text = "Port:"
        Me.l_center_ProxyPort.Visible = False
        Me.c_center_ProxyHost.BackColor = System.Drawing.Color.LightYellow
        Me.c_center_ProxyHost.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParentView, "center_ProxyHost"))
        Me.c_center_ProxyHost.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.c_center_ProxyHost.Location = New System.Drawing.Point(72, 24)
        Me.c_center_ProxyHost.Name = "c_center_ProxyHost"
        Me.c_center_ProxyHost.Size = New System.Drawing.Size(232, 20)
        Me.c_center_ProxyHost.TabIndex = 1
        Me.c_center_ProxyHost.Tag = "INPUT"
        Me.c_center_ProxyHost.Text = "127.0.0.1"
        Me.c_center_ProxyHost.Visible = False
        Me.l_center_ProxyHost.Location = New System.Drawing.Point(8, 27)
        Me.l_center_ProxyHost.Name = "l_center_ProxyHost"
        Me.l_center_ProxyHost.Size = New System.Drawing.Size(100, 16)
        Me.l_center_ProxyHost.TabIndex = 0
        Me.l_center_ProxyHost.Text = "Host:"
        Me.l_center_ProxyHost.Visible = False
        Me.BrowseUpdateDirBTN.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BrowseUpdateDirBTN.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.BrowseUpdateDirBTN.Location = New System.Drawing.Point(448, 312)
        Me.BrowseUpdateDirBTN.Name = "BrowseUpdateDirBTN"
        Me.BrowseUpdateDirBTN.Size = New System.Drawing.Size(24, 20)
        Me.BrowseUpdateDirBTN.TabIndex = 306
        Me.BrowseUpdateDirBTN.Tag = "INPUT"
        Me.BrowseUpdateDirBTN.Text = "..."
        Me.c_center_UpdateDir.BackColor = System.Drawing.Color.LightYellow
        Me.c_center_UpdateDir.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParentView, "center_UpdateDir"))
        Me.c_center_UpdateDir.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.c_center_UpdateDir.Location = New System.Drawing.Point(112, 312)
        Me.c_center_UpdateDir.Name = "c_center_UpdateDir"
        Me.c_center_UpdateDir.Size = New System.Drawing.Size(336, 20)
        Me.c_center_UpdateDir.TabIndex = 304
        Me.c_center_UpdateDir.Tag = "INPUT"
        Me.c_center_UpdateDir.Text = "c_center_UpdateDir"
        Me.Label35.Location = New System.Drawing.Point(8, 315)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(200, 16)
        Me.Label35.TabIndex = 303
        Me.Label35.Text = "Frissítési könyvtár:"
        Me.GroupBox5.Controls.Add(Me.n_center_MiteNia_UniId)
        Me.GroupBox5.Controls.Add(Me.l_center_MiteNia_UniId)
        Me.GroupBox5.Controls.Add(Me.ModifyLoginInfoBTN)
        Me.GroupBox5.Controls.Add(Me.c_center_NAPassword2)
        Me.GroupBox5.Controls.Add(Me.c_center_NAPassword)
        Me.GroupBox5.Controls.Add(Me.c_center_MiteNiaIP)
        Me.GroupBox5.Controls.Add(Me.c_center_NALogin)
        Me.GroupBox5.Controls.Add(Me.Label29)
        Me.GroupBox5.Controls.Add(Me.l_center_NALogin)
        Me.GroupBox5.Controls.Add(Me.l_center_NAPassword)
        Me.GroupBox5.Controls.Add(Me.l_center_NAPassword2)
        Me.GroupBox5.Location = New System.Drawing.Point(8, 8)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(464, 96)
        Me.GroupBox5.TabIndex = 301
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Tag = "CONTAINER"
        Me.GroupBox5.Text = "Mitenia elérése"
        Me.n_center_MiteNia_UniId.BackColor = System.Drawing.Color.LightYellow
        Me.n_center_MiteNia_UniId.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParentView, "center_MiteNia_UniId"))
        Me.n_center_MiteNia_UniId.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.n_center_MiteNia_UniId.Location = New System.Drawing.Point(400, 40)
        Me.n_center_MiteNia_UniId.Name = "n_center_MiteNia_UniId"
        Me.n_center_MiteNia_UniId.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.n_center_MiteNia_UniId.Size = New System.Drawing.Size(56, 20)
        Me.n_center_MiteNia_UniId.TabIndex = 301
        Me.n_center_MiteNia_UniId.Tag = "INPUT"
        Me.n_center_MiteNia_UniId.Text = "n_center_MiteNia_UniId"
        Me.l_center_MiteNia_UniId.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.l_center_MiteNia_UniId.Location = New System.Drawing.Point(240, 43)
        Me.l_center_MiteNia_UniId.Name = "l_center_MiteNia_UniId"
        Me.l_center_MiteNia_UniId.Size = New System.Drawing.Size(176, 16)
        Me.l_center_MiteNia_UniId.TabIndex = 300
        Me.l_center_MiteNia_UniId.Text = "Mitenia nyilvántartási szám:"
        Me.ModifyLoginInfoBTN.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ModifyLoginInfoBTN.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ModifyLoginInfoBTN.Location = New System.Drawing.Point(144, 56)
        Me.ModifyLoginInfoBTN.Name = "ModifyLoginInfoBTN"
        Me.ModifyLoginInfoBTN.Size = New System.Drawing.Size(184, 23)
        Me.ModifyLoginInfoBTN.TabIndex = 299
        Me.ModifyLoginInfoBTN.Tag = "INPUT"
        Me.ModifyLoginInfoBTN.Text = "Hozzáférési adatok módosítása"
        Me.c_center_NAPassword2.BackColor = System.Drawing.Color.LightYellow
        Me.ErrorProvider.SetError(Me.c_center_NAPassword2, "jjj")
        Me.c_center_NAPassword2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.c_center_NAPassword2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ErrorProvider.SetIconAlignment(Me.c_center_NAPassword2, System.Windows.Forms.ErrorIconAlignment.MiddleLeft)
        Me.c_center_NAPassword2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.c_center_NAPassword2.Location = New System.Drawing.Point(312, 64)
        Me.c_center_NAPassword2.Name = "c_center_NAPassword2"
        Me.c_center_NAPassword2.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.c_center_NAPassword2.Size = New System.Drawing.Size(144, 20)
        Me.c_center_NAPassword2.TabIndex = 6
        Me.c_center_NAPassword2.Tag = "INPUT"
        Me.c_center_NAPassword2.Text = ""
        Me.c_center_NAPassword2.Visible = False
        Me.c_center_NAPassword.BackColor = System.Drawing.Color.LightYellow
        Me.c_center_NAPassword.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.c_center_NAPassword.ForeColor = System.Drawing.SystemColors.ControlText
        Me.c_center_NAPassword.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.c_center_NAPassword.Location = New System.Drawing.Point(80, 64)
        Me.c_center_NAPassword.Name = "c_center_NAPassword"
        Me.c_center_NAPassword.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.c_center_NAPassword.Size = New System.Drawing.Size(144, 20)
        Me.c_center_NAPassword.TabIndex = 5
        Me.c_center_NAPassword.Tag = "INPUT"
        Me.c_center_NAPassword.Text = ""
        Me.c_center_NAPassword.Visible = False
        Me.c_center_MiteNiaIP.BackColor = System.Drawing.Color.LightYellow
        Me.c_center_MiteNiaIP.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParentView, "center_NUraIP"))
        Me.c_center_MiteNiaIP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.c_center_MiteNiaIP.ForeColor = System.Drawing.SystemColors.ControlText
        Me.c_center_MiteNiaIP.Location = New System.Drawing.Point(80, 16)
        Me.c_center_MiteNiaIP.MaxLength = 200
        Me.c_center_MiteNiaIP.Name = "c_center_MiteNiaIP"
        Me.c_center_MiteNiaIP.Size = New System.Drawing.Size(376, 20)
        Me.c_center_MiteNiaIP.TabIndex = 3
        Me.c_center_MiteNiaIP.Tag = "INPUT"
        Me.c_center_MiteNiaIP.Text = "c_center_MiteNiaIP"
        Me.c_center_NALogin.BackColor = System.Drawing.Color.LightYellow
        Me.c_center_NALogin.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.c_center_NALogin.ForeColor = System.Drawing.SystemColors.ControlText
        Me.c_center_NALogin.Location = New System.Drawing.Point(80, 40)
        Me.c_center_NALogin.Name = "c_center_NALogin"
        Me.c_center_NALogin.Size = New System.Drawing.Size(144, 20)
        Me.c_center_NALogin.TabIndex = 4
        Me.c_center_NALogin.Tag = "INPUT"
        Me.c_center_NALogin.Text = ""
        Me.c_center_NALogin.Visible = False
        Me.Label29.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label29.Location = New System.Drawing.Point(8, 19)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(88, 16)
        Me.Label29.TabIndex = 287
        Me.Label29.Text = "Címe:"
        Me.l_center_NALogin.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.l_center_NALogin.Location = New System.Drawing.Point(8, 43)
        Me.l_center_NALogin.Name = "l_center_NALogin"
        Me.l_center_NALogin.Size = New System.Drawing.Size(80, 16)
        Me.l_center_NALogin.TabIndex = 288
        Me.l_center_NALogin.Text = "Login:"
        Me.l_center_NAPassword.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.l_center_NAPassword.Location = New System.Drawing.Point(8, 67)
        Me.l_center_NAPassword.Name = "l_center_NAPassword"
        Me.l_center_NAPassword.Size = New System.Drawing.Size(80, 16)
        Me.l_center_NAPassword.TabIndex = 290
        Me.l_center_NAPassword.Text = "Jelszó:"
        Me.l_center_NAPassword2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.l_center_NAPassword2.Location = New System.Drawing.Point(240, 67)
        Me.l_center_NAPassword2.Name = "l_center_NAPassword2"
        Me.l_center_NAPassword2.Size = New System.Drawing.Size(80, 19)
        Me.l_center_NAPassword2.TabIndex = 297
        Me.l_center_NAPassword2.Text = "Jelszó újra:"
        Me.TabPage3.Controls.Add(Me.center_StornoDays)
        Me.TabPage3.Controls.Add(Me.Label32)
        Me.TabPage3.Controls.Add(Me.b_center_StornoAddReq)
        Me.TabPage3.Controls.Add(Me.n_center_GeneralProfit)
        Me.TabPage3.Controls.Add(Me.n_center_StornoFee)
        Me.TabPage3.Controls.Add(Me.n_center_CancelFee)
        Me.TabPage3.Controls.Add(Me.n_center_ModifyFee)
        Me.TabPage3.Controls.Add(Me.Label2)
        Me.TabPage3.Controls.Add(Me.n_center_defaultcurrency_UniId)
        Me.TabPage3.Controls.Add(Me.d_center_StornoDateFrom)
        Me.TabPage3.Controls.Add(Me.RadioButton3)
        Me.TabPage3.Controls.Add(Me.RadioButton2)
        Me.TabPage3.Controls.Add(Me.RadioButton1)
        Me.TabPage3.Controls.Add(Me.Label24)
        Me.TabPage3.Controls.Add(Me.Label22)
        Me.TabPage3.Controls.Add(Me.Label21)
        Me.TabPage3.Controls.Add(Me.Label25)
        Me.TabPage3.Controls.Add(Me.Label16)
        Me.TabPage3.Controls.Add(Me.center_FinancialClose)
        Me.TabPage3.Controls.Add(Me.d_center_FinancialCloseDate)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(480, 342)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Tag = "CONTAINER"
        Me.TabPage3.Text = "Pénzügy"
        Me.center_StornoDays.BackColor = System.Drawing.Color.LightYellow
        Me.center_StornoDays.CustomFormat = "##0.##"
        Me.center_StornoDays.DataType = GetType(Short)
        Me.center_StornoDays.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.center_StornoDays.FormatType = C1.Win.C1Input.FormatTypeEnum.CustomFormat
        Me.center_StornoDays.Location = New System.Drawing.Point(152, 104)
        Me.center_StornoDays.Name = "center_StornoDays"
        Me.center_StornoDays.Size = New System.Drawing.Size(64, 20)
        Me.center_StornoDays.TabIndex = 314
        Me.center_StornoDays.Tag = "INPUT"
        Me.center_StornoDays.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.center_StornoDays.VisibleButtons = C1.Win.C1Input.DropDownControlButtonFlags.UpDown
        Me.Label32.Location = New System.Drawing.Point(8, 107)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(240, 16)
        Me.Label32.TabIndex = 313
        Me.Label32.Text = "Útlemondási határidő (nap):"
        Me.b_center_StornoAddReq.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.ParentView, "center_StornoAddReq"))
        Me.b_center_StornoAddReq.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.b_center_StornoAddReq.Location = New System.Drawing.Point(328, 104)
        Me.b_center_StornoAddReq.Name = "b_center_StornoAddReq"
        Me.b_center_StornoAddReq.Size = New System.Drawing.Size(136, 16)
        Me.b_center_StornoAddReq.TabIndex = 312
        Me.b_center_StornoAddReq.Tag = "INPUT"
        Me.b_center_StornoAddReq.Text = "Felárként kötelező"
        Me.n_center_GeneralProfit.BackColor = System.Drawing.Color.LightYellow
        Me.n_center_GeneralProfit.CustomFormat = "##0.##"
        Me.n_center_GeneralProfit.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ParentView, "center_GeneralProfit"))
        Me.n_center_GeneralProfit.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.n_center_GeneralProfit.FormatType = C1.Win.C1Input.FormatTypeEnum.CustomFormat
        Me.n_center_GeneralProfit.Location = New System.Drawing.Point(96, 8)
        Me.n_center_GeneralProfit.Name = "n_center_GeneralProfit"
        Me.n_center_GeneralProfit.PostValidation.Intervals.AddRange(New C1.Win.C1Input.ValueInterval() {New C1.Win.C1Input.ValueInterval(CType(0, Decimal), CType(100, Decimal), True, True)})
        Me.n_center_GeneralProfit.Size = New System.Drawing.Size(120, 20)
        Me.n_center_GeneralProfit.TabIndex = 311
        Me.n_center_GeneralProfit.Tag = "INPUT"
        Me.n_center_GeneralProfit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.n_center_GeneralProfit.VisibleButtons = C1.Win.C1Input.DropDownControlButtonFlags.UpDown
        Me.n_center_StornoFee.BackColor = System.Drawing.Color.LightYellow
        Me.n_center_StornoFee.CustomFormat = "##0.##"
        Me.n_center_StornoFee.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ParentView, "center_StornoFee"))
        Me.n_center_StornoFee.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.n_center_StornoFee.FormatType = C1.Win.C1Input.FormatTypeEnum.CustomFormat
        Me.n_center_StornoFee.Location = New System.Drawing.Point(328, 8)
        Me.n_center_StornoFee.Name = "n_center_StornoFee"
        Me.n_center_StornoFee.PostValidation.Intervals.AddRange(New C1.Win.C1Input.ValueInterval() {New C1.Win.C1Input.ValueInterval(CType(0, Decimal), CType(100, Decimal), True, True)})
        Me.n_center_StornoFee.Size = New System.Drawing.Size(144, 20)
        Me.n_center_StornoFee.TabIndex = 310
        Me.n_center_StornoFee.Tag = "INPUT"
        Me.n_center_StornoFee.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.n_center_StornoFee.VisibleButtons = C1.Win.C1Input.DropDownControlButtonFlags.UpDown
        Me.n_center_CancelFee.AllowDbNull = False
        Me.n_center_CancelFee.BackColor = System.Drawing.Color.LightYellow
        Me.n_center_CancelFee.CustomFormat = "####0"
        Me.n_center_CancelFee.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ParentView, "center_CancelFee"))
        Me.n_center_CancelFee.DataType = GetType(Decimal)
        Me.n_center_CancelFee.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.n_center_CancelFee.FormatType = C1.Win.C1Input.FormatTypeEnum.CustomFormat
        Me.ErrorProvider.SetIconAlignment(Me.n_center_CancelFee, System.Windows.Forms.ErrorIconAlignment.TopLeft)
        Me.n_center_CancelFee.Location = New System.Drawing.Point(96, 56)
        Me.n_center_CancelFee.Name = "n_center_CancelFee"
        Me.n_center_CancelFee.Size = New System.Drawing.Size(120, 19)
        Me.n_center_CancelFee.TabIndex = 309
        Me.n_center_CancelFee.Tag = "INPUT"
        Me.n_center_CancelFee.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.n_center_ModifyFee.AllowDbNull = False
        Me.n_center_ModifyFee.BackColor = System.Drawing.Color.LightYellow
        Me.n_center_ModifyFee.CustomFormat = "####0"
        Me.n_center_ModifyFee.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ParentView, "center_ModifyFee"))
        Me.n_center_ModifyFee.DataType = GetType(Decimal)
        Me.n_center_ModifyFee.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.n_center_ModifyFee.FormatType = C1.Win.C1Input.FormatTypeEnum.CustomFormat
        Me.n_center_ModifyFee.Location = New System.Drawing.Point(96, 32)
        Me.n_center_ModifyFee.Name = "n_center_ModifyFee"
        Me.n_center_ModifyFee.Size = New System.Drawing.Size(120, 19)
        Me.n_center_ModifyFee.TabIndex = 308
        Me.n_center_ModifyFee.Tag = "INPUT"
        Me.n_center_ModifyFee.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Label2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label2.Location = New System.Drawing.Point(8, 83)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(80, 16)
        Me.Label2.TabIndex = 301
        Me.Label2.Text = "Alapért. valuta:"
        Me.n_center_defaultcurrency_UniId.BackColor = System.Drawing.Color.LightYellow
        Me.n_center_defaultcurrency_UniId.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.ParentView, "center_defaultcurrency_UniId"))
        Me.n_center_defaultcurrency_UniId.DataSource = Me.DefaultCurrView
        Me.n_center_defaultcurrency_UniId.DisplayMember = "curr_Name"
        Me.n_center_defaultcurrency_UniId.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.n_center_defaultcurrency_UniId.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.n_center_defaultcurrency_UniId.ForeColor = System.Drawing.SystemColors.ControlText
        Me.n_center_defaultcurrency_UniId.ItemHeight = 13
        Me.n_center_defaultcurrency_UniId.Location = New System.Drawing.Point(96, 80)
        Me.n_center_defaultcurrency_UniId.Name = "n_center_defaultcurrency_UniId"
        Me.n_center_defaultcurrency_UniId.Size = New System.Drawing.Size(120, 21)
        Me.n_center_defaultcurrency_UniId.TabIndex = 7
        Me.n_center_defaultcurrency_UniId.Tag = "INPUT"
        Me.n_center_defaultcurrency_UniId.ValueMember = "curr_UniId"
        Me.DefaultCurrView.Table = Me.CenterDS1.istCurrency
        Me.CenterDS1.DataSetName = "CenterDS"
        Me.CenterDS1.Locale = New System.Globalization.CultureInfo("hu-HU")
        Me.d_center_StornoDateFrom.BackColor = System.Drawing.Color.LightYellow
        Me.d_center_StornoDateFrom.Calendar.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.d_center_StornoDateFrom.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ParentView, "center_StornoDateFrom"))
        Me.d_center_StornoDateFrom.EmptyAsNull = True
        Me.d_center_StornoDateFrom.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.d_center_StornoDateFrom.ForeColor = System.Drawing.SystemColors.ControlText
        Me.d_center_StornoDateFrom.FormatType = C1.Win.C1Input.FormatTypeEnum.ShortDate
        Me.d_center_StornoDateFrom.Location = New System.Drawing.Point(328, 128)
        Me.d_center_StornoDateFrom.Name = "d_center_StornoDateFrom"
        Me.d_center_StornoDateFrom.Size = New System.Drawing.Size(144, 20)
        Me.d_center_StornoDateFrom.TabIndex = 291
        Me.d_center_StornoDateFrom.Tag = "INPUT"
        Me.d_center_StornoDateFrom.VisibleButtons = C1.Win.C1Input.DropDownControlButtonFlags.DropDown
        Me.RadioButton3.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.ParentView, "center_StornoAdd"))
        Me.RadioButton3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton3.Location = New System.Drawing.Point(328, 80)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(112, 16)
        Me.RadioButton3.TabIndex = 14
        Me.RadioButton3.Tag = "INPUT"
        Me.RadioButton3.Text = "Felárként köthető"
        Me.RadioButton2.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.ParentView, "center_StornoInc"))
        Me.RadioButton2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton2.Location = New System.Drawing.Point(328, 56)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(112, 16)
        Me.RadioButton2.TabIndex = 13
        Me.RadioButton2.Tag = "INPUT"
        Me.RadioButton2.Text = "Az ár tartalmazza"
        Me.RadioButton1.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.ParentView, "center_StornoNone"))
        Me.RadioButton1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton1.Location = New System.Drawing.Point(328, 32)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(56, 16)
        Me.RadioButton1.TabIndex = 12
        Me.RadioButton1.Tag = "INPUT"
        Me.RadioButton1.Text = "Nincs"
        Me.Label24.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label24.Location = New System.Drawing.Point(224, 11)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(136, 16)
        Me.Label24.TabIndex = 286
        Me.Label24.Text = "Útlemondási bizt. %"
        Me.Label22.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label22.Location = New System.Drawing.Point(8, 59)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(80, 16)
        Me.Label22.TabIndex = 284
        Me.Label22.Text = "Lemondási díj:"
        Me.Label21.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label21.Location = New System.Drawing.Point(8, 35)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(80, 16)
        Me.Label21.TabIndex = 282
        Me.Label21.Text = "Módosítási díj:"
        Me.Label25.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label25.Location = New System.Drawing.Point(224, 131)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(104, 16)
        Me.Label25.TabIndex = 292
        Me.Label25.Text = "Kezelésének kezd.:"
        Me.Label16.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label16.Location = New System.Drawing.Point(8, 11)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(112, 16)
        Me.Label16.TabIndex = 281
        Me.Label16.Text = "Általános árrés %"
        Me.center_FinancialClose.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.ParentView, "center_FinancialClose"))
        Me.center_FinancialClose.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.center_FinancialClose.ForeColor = System.Drawing.Color.Red
        Me.center_FinancialClose.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.center_FinancialClose.Location = New System.Drawing.Point(352, 216)
        Me.center_FinancialClose.Name = "center_FinancialClose"
        Me.center_FinancialClose.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.center_FinancialClose.Size = New System.Drawing.Size(120, 24)
        Me.center_FinancialClose.TabIndex = 24
        Me.center_FinancialClose.Tag = "INPUT"
        Me.center_FinancialClose.Text = "Pénzügy lezárva"
        Me.d_center_FinancialCloseDate.BackColor = System.Drawing.Color.LightYellow
        Me.d_center_FinancialCloseDate.Calendar.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.d_center_FinancialCloseDate.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ParentView, "center_FinancialCloseDate"))
        Me.d_center_FinancialCloseDate.EmptyAsNull = True
        Me.d_center_FinancialCloseDate.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.d_center_FinancialCloseDate.FormatType = C1.Win.C1Input.FormatTypeEnum.ShortDate
        Me.d_center_FinancialCloseDate.Location = New System.Drawing.Point(328, 192)
        Me.d_center_FinancialCloseDate.Name = "d_center_FinancialCloseDate"
        Me.d_center_FinancialCloseDate.Size = New System.Drawing.Size(144, 20)
        Me.d_center_FinancialCloseDate.TabIndex = 29
        Me.d_center_FinancialCloseDate.Tag = "INPUT"
        Me.d_center_FinancialCloseDate.VisibleButtons = C1.Win.C1Input.DropDownControlButtonFlags.DropDown
        Me.TabPage2.Controls.Add(Me.GroupBox10)
        Me.TabPage2.Controls.Add(Me.GroupBox9)
        Me.TabPage2.Controls.Add(Me.GroupBox8)
        Me.TabPage2.Controls.Add(Me.GroupBox7)


    End Sub

End Class
