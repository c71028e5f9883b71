Partial Public Class daldelorCenter
    Inherits CaltaVik.DataForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart3()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(daldelorCenter))
        '
        'TabPage2
        '
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Size = New System.Drawing.Size(480, 342)
        Me.TabPage2.TabIndex = 5
        Me.TabPage2.Tag = "CONTAINER"
        Me.TabPage2.Text = "iServer - Biztosítás"
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.center_NorrivikFrom)
        Me.GroupBox10.Controls.Add(Me.Label45)
        Me.GroupBox10.Controls.Add(Me.center_NorrivikEmail)
        Me.GroupBox10.Controls.Add(Me.Label46)
        Me.GroupBox10.Controls.Add(Me.center_NorrivikSubject)
        Me.GroupBox10.Controls.Add(Me.Label47)
        Me.GroupBox10.Location = New System.Drawing.Point(240, 104)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(232, 104)
        Me.GroupBox10.TabIndex = 820
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Tag = "CONTAINER"
        Me.GroupBox10.Text = "Norrivik biztosító kötvényfeladás"
        '
        'center_NorrivikFrom
        '
        Me.center_NorrivikFrom.BackColor = System.Drawing.Color.LightYellow
        Me.center_NorrivikFrom.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParentView, "center_NorrivikFrom"))
        Me.center_NorrivikFrom.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.center_NorrivikFrom.Location = New System.Drawing.Point(88, 24)
        Me.center_NorrivikFrom.MaxLength = 50
        Me.center_NorrivikFrom.Name = "center_NorrivikFrom"
        Me.center_NorrivikFrom.Size = New System.Drawing.Size(136, 20)
        Me.center_NorrivikFrom.TabIndex = 821
        Me.center_NorrivikFrom.Tag = "INPUT"
        Me.center_NorrivikFrom.Text = "center_NorrivikFrom"
        '
        'Label45
        '
        Me.Label45.Location = New System.Drawing.Point(8, 24)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(88, 16)
        Me.Label45.TabIndex = 820
        Me.Label45.Text = "E-mail feladó:"
        '
        'center_NorrivikEmail
        '
        Me.center_NorrivikEmail.BackColor = System.Drawing.Color.LightYellow
        Me.center_NorrivikEmail.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParentView, "center_NorrivikEmail"))
        Me.center_NorrivikEmail.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.center_NorrivikEmail.Location = New System.Drawing.Point(88, 48)
        Me.center_NorrivikEmail.MaxLength = 50
        Me.center_NorrivikEmail.Name = "center_NorrivikEmail"
        Me.center_NorrivikEmail.Size = New System.Drawing.Size(136, 20)
        Me.center_NorrivikEmail.TabIndex = 816
        Me.center_NorrivikEmail.Tag = "INPUT"
        Me.center_NorrivikEmail.Text = "center_NorrivikEmail"
        '
        'Label46
        '
        Me.Label46.Location = New System.Drawing.Point(8, 48)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(88, 16)
        Me.Label46.TabIndex = 814
        Me.Label46.Text = "E-mail címzett:"
        '
        'center_NorrivikSubject
        '
        Me.center_NorrivikSubject.BackColor = System.Drawing.Color.LightYellow
        Me.center_NorrivikSubject.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParentView, "center_NorrivikSubject"))
        Me.center_NorrivikSubject.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.center_NorrivikSubject.Location = New System.Drawing.Point(88, 72)
        Me.center_NorrivikSubject.MaxLength = 50
        Me.center_NorrivikSubject.Name = "center_NorrivikSubject"
        Me.center_NorrivikSubject.Size = New System.Drawing.Size(136, 20)
        Me.center_NorrivikSubject.TabIndex = 817
        Me.center_NorrivikSubject.Tag = "INPUT"
        Me.center_NorrivikSubject.Text = "center_NorrivikSubject"
        '
        'Label47
        '
        Me.Label47.Location = New System.Drawing.Point(8, 72)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(88, 16)
        Me.Label47.TabIndex = 815
        Me.Label47.Text = "E-mail tárgy:"
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.center_ColombusFolder)
        Me.GroupBox9.Controls.Add(Me.Label43)
        Me.GroupBox9.Controls.Add(Me.center_user_TechId_Colombus)
        Me.GroupBox9.Controls.Add(Me.center_office_TechId_Colombus)
        Me.GroupBox9.Controls.Add(Me.Label42)
        Me.GroupBox9.Controls.Add(Me.Label41)
        Me.GroupBox9.Controls.Add(Me.center_Colombus)
        Me.GroupBox9.Location = New System.Drawing.Point(8, 216)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(464, 96)
        Me.GroupBox9.TabIndex = 819
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Tag = "INPUT"
        Me.GroupBox9.Text = "Colombus import"
        '
        'center_ColombusFolder
        '
        Me.center_ColombusFolder.BackColor = System.Drawing.Color.LightYellow
        Me.center_ColombusFolder.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParentView, "center_ColombusFolder"))
        Me.center_ColombusFolder.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.center_ColombusFolder.Location = New System.Drawing.Point(104, 64)
        Me.center_ColombusFolder.MaxLength = 50
        Me.center_ColombusFolder.Name = "center_ColombusFolder"
        Me.center_ColombusFolder.Size = New System.Drawing.Size(352, 20)
        Me.center_ColombusFolder.TabIndex = 822
        Me.center_ColombusFolder.Tag = "INPUT"
        Me.center_ColombusFolder.Text = "center_ColombusFolder"
        '
        'Label43
        '
        Me.Label43.Location = New System.Drawing.Point(8, 67)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(100, 16)
        Me.Label43.TabIndex = 5
        Me.Label43.Text = "Import mappa:"
        '
        'center_user_TechId_Colombus
        '
        Me.center_user_TechId_Colombus.BackColor = System.Drawing.Color.LightYellow
        Me.center_user_TechId_Colombus.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.ParentView, "center_user_TechId_Colombus"))
        Me.center_user_TechId_Colombus.DataSource = Me.ColombusUserView
        Me.center_user_TechId_Colombus.DisplayMember = "user_Name"
        Me.center_user_TechId_Colombus.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.center_user_TechId_Colombus.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.center_user_TechId_Colombus.Location = New System.Drawing.Point(256, 40)
        Me.center_user_TechId_Colombus.Name = "center_user_TechId_Colombus"
        Me.center_user_TechId_Colombus.Size = New System.Drawing.Size(200, 21)
        Me.center_user_TechId_Colombus.TabIndex = 4
        Me.center_user_TechId_Colombus.Tag = "INPUT"
        Me.center_user_TechId_Colombus.ValueMember = "user_TechId"
        '
        'ColombusUserView
        '
        Me.ColombusUserView.Table = Me.CenterDS1.istUser
        '
        'center_office_TechId_Colombus
        '
        Me.center_office_TechId_Colombus.BackColor = System.Drawing.Color.LightYellow
        Me.center_office_TechId_Colombus.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.ParentView, "center_office_TechId_Colombus"))
        Me.center_office_TechId_Colombus.DataSource = Me.ColombusOfficeView
        Me.center_office_TechId_Colombus.DisplayMember = "office_Name"
        Me.center_office_TechId_Colombus.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.center_office_TechId_Colombus.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.center_office_TechId_Colombus.Location = New System.Drawing.Point(256, 16)
        Me.center_office_TechId_Colombus.Name = "center_office_TechId_Colombus"
        Me.center_office_TechId_Colombus.Size = New System.Drawing.Size(200, 21)
        Me.center_office_TechId_Colombus.TabIndex = 3
        Me.center_office_TechId_Colombus.Tag = "INPUT"
        Me.center_office_TechId_Colombus.ValueMember = "office_TechId"
        '
        'ColombusOfficeView
        '
        Me.ColombusOfficeView.Table = Me.CenterDS1.istOffice
        '
        'Label42
        '
        Me.Label42.Location = New System.Drawing.Point(176, 43)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(100, 16)
        Me.Label42.TabIndex = 2
        Me.Label42.Text = "Felhasználó:"
        '
        'Label41
        '
        Me.Label41.Location = New System.Drawing.Point(176, 19)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(100, 16)
        Me.Label41.TabIndex = 1
        Me.Label41.Text = "Iroda:"
        '
        'center_Colombus
        '
        Me.center_Colombus.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.ParentView, "center_Colombus"))
        Me.center_Colombus.Location = New System.Drawing.Point(16, 24)
        Me.center_Colombus.Name = "center_Colombus"
        Me.center_Colombus.Size = New System.Drawing.Size(176, 24)
        Me.center_Colombus.TabIndex = 0
        Me.center_Colombus.Text = "Colombus import"
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.center_AtlasFrom)
        Me.GroupBox8.Controls.Add(Me.Label40)
        Me.GroupBox8.Controls.Add(Me.center_AtlasEmail)
        Me.GroupBox8.Controls.Add(Me.Label37)
        Me.GroupBox8.Controls.Add(Me.center_AtlasSubject)
        Me.GroupBox8.Controls.Add(Me.Label39)
        Me.GroupBox8.Location = New System.Drawing.Point(8, 104)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(232, 104)
        Me.GroupBox8.TabIndex = 818
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Tag = "CONTAINER"
        Me.GroupBox8.Text = "Atlasz biztosító kötvényfeladás"
        '
        'center_AtlasFrom
        '
        Me.center_AtlasFrom.BackColor = System.Drawing.Color.LightYellow
        Me.center_AtlasFrom.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParentView, "center_AtlasFrom"))
        Me.center_AtlasFrom.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.center_AtlasFrom.Location = New System.Drawing.Point(88, 24)
        Me.center_AtlasFrom.MaxLength = 50
        Me.center_AtlasFrom.Name = "center_AtlasFrom"
        Me.center_AtlasFrom.Size = New System.Drawing.Size(136, 20)
        Me.center_AtlasFrom.TabIndex = 821
        Me.center_AtlasFrom.Tag = "INPUT"
        Me.center_AtlasFrom.Text = "center_AtlasFrom"
        '
        'Label40
        '
        Me.Label40.Location = New System.Drawing.Point(8, 27)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(80, 16)
        Me.Label40.TabIndex = 820
        Me.Label40.Text = "E-mail feladó:"
        '
        'center_AtlasEmail
        '
        Me.center_AtlasEmail.BackColor = System.Drawing.Color.LightYellow
        Me.center_AtlasEmail.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParentView, "center_AtlasEmail"))
        Me.center_AtlasEmail.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.center_AtlasEmail.Location = New System.Drawing.Point(88, 48)
        Me.center_AtlasEmail.MaxLength = 50
        Me.center_AtlasEmail.Name = "center_AtlasEmail"
        Me.center_AtlasEmail.Size = New System.Drawing.Size(136, 20)
        Me.center_AtlasEmail.TabIndex = 816
        Me.center_AtlasEmail.Tag = "INPUT"
        Me.center_AtlasEmail.Text = "center_AtlasEmail"
        '
        'Label37
        '
        Me.Label37.Location = New System.Drawing.Point(8, 51)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(80, 16)
        Me.Label37.TabIndex = 814
        Me.Label37.Text = "E-mail címzett:"
        '
        'center_AtlasSubject
        '
        Me.center_AtlasSubject.BackColor = System.Drawing.Color.LightYellow
        Me.center_AtlasSubject.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParentView, "center_AtlasSubject"))
        Me.center_AtlasSubject.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.center_AtlasSubject.Location = New System.Drawing.Point(88, 72)
        Me.center_AtlasSubject.MaxLength = 50
        Me.center_AtlasSubject.Name = "center_AtlasSubject"
        Me.center_AtlasSubject.Size = New System.Drawing.Size(136, 20)
        Me.center_AtlasSubject.TabIndex = 817
        Me.center_AtlasSubject.Tag = "INPUT"
        Me.center_AtlasSubject.Text = "center_AtlasSubject"
        '
        'Label39
        '
        Me.Label39.Location = New System.Drawing.Point(8, 75)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(80, 16)
        Me.Label39.TabIndex = 815
        Me.Label39.Text = "E-mail tárgy:"
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.ShowSmtpLoginBTN)
        Me.GroupBox7.Controls.Add(Me.center_SmtpHost)
        Me.GroupBox7.Controls.Add(Me.Label38)
        Me.GroupBox7.Controls.Add(Me.center_SmtpPassword)
        Me.GroupBox7.Controls.Add(Me.center_SmtpUser)
        Me.GroupBox7.Controls.Add(Me.center_SmtpPort)
        Me.GroupBox7.Controls.Add(Me.Label36)
        Me.GroupBox7.Controls.Add(Me.l_office_SmtpLogin)
        Me.GroupBox7.Controls.Add(Me.l_office_SmtpPassword)
        Me.GroupBox7.Location = New System.Drawing.Point(8, 8)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(464, 88)
        Me.GroupBox7.TabIndex = 813
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Tag = "CONTAINER"
        Me.GroupBox7.Text = "SMTP szerver beállítások"
        '
        'ShowSmtpLoginBTN
        '
        Me.ShowSmtpLoginBTN.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ShowSmtpLoginBTN.Location = New System.Drawing.Point(160, 56)
        Me.ShowSmtpLoginBTN.Name = "ShowSmtpLoginBTN"
        Me.ShowSmtpLoginBTN.Size = New System.Drawing.Size(112, 23)
        Me.ShowSmtpLoginBTN.TabIndex = 812
        Me.ShowSmtpLoginBTN.Tag = "INPUT"
        Me.ShowSmtpLoginBTN.Text = "Adatok módosítása"
        '
        'center_SmtpHost
        '
        Me.center_SmtpHost.BackColor = System.Drawing.Color.LightYellow
        Me.center_SmtpHost.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParentView, "center_SMTPHost"))
        Me.center_SmtpHost.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.center_SmtpHost.Location = New System.Drawing.Point(56, 24)
        Me.center_SmtpHost.MaxLength = 50
        Me.center_SmtpHost.Name = "center_SmtpHost"
        Me.center_SmtpHost.Size = New System.Drawing.Size(240, 20)
        Me.center_SmtpHost.TabIndex = 800
        Me.center_SmtpHost.Tag = "INPUT"
        Me.center_SmtpHost.Text = "center_SmtpHost"
        '
        'Label38
        '
        Me.Label38.Location = New System.Drawing.Point(8, 27)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(96, 16)
        Me.Label38.TabIndex = 801
        Me.Label38.Text = "Host:"
        '
        'center_SmtpPassword
        '
        Me.center_SmtpPassword.BackColor = System.Drawing.Color.LightYellow
        Me.center_SmtpPassword.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParentView, "center_SMTPPassword"))
        Me.center_SmtpPassword.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.center_SmtpPassword.Location = New System.Drawing.Point(296, 56)
        Me.center_SmtpPassword.MaxLength = 20
        Me.center_SmtpPassword.Name = "center_SmtpPassword"
        Me.center_SmtpPassword.Size = New System.Drawing.Size(152, 20)
        Me.center_SmtpPassword.TabIndex = 809
        Me.center_SmtpPassword.Tag = "INPUT"
        Me.center_SmtpPassword.Text = "center_SmtpPassword"
        Me.center_SmtpPassword.Visible = False
        '
        'center_SmtpUser
        '
        Me.center_SmtpUser.BackColor = System.Drawing.Color.LightYellow
        Me.center_SmtpUser.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParentView, "center_SMTPUser"))
        Me.center_SmtpUser.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.center_SmtpUser.Location = New System.Drawing.Point(56, 56)
        Me.center_SmtpUser.MaxLength = 20
        Me.center_SmtpUser.Name = "center_SmtpUser"
        Me.center_SmtpUser.Size = New System.Drawing.Size(152, 20)
        Me.center_SmtpUser.TabIndex = 808
        Me.center_SmtpUser.Tag = "INPUT"
        Me.center_SmtpUser.Text = "center_SmtpUser"
        Me.center_SmtpUser.Visible = False
        '
        'center_SmtpPort
        '
        Me.center_SmtpPort.BackColor = System.Drawing.Color.LightYellow
        Me.center_SmtpPort.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ParentView, "center_SMTPPort"))
        Me.center_SmtpPort.DataType = GetType(Integer)
        Me.center_SmtpPort.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.center_SmtpPort.Location = New System.Drawing.Point(360, 24)
        Me.center_SmtpPort.MaxLength = 5
        Me.center_SmtpPort.Name = "center_SmtpPort"
        Me.center_SmtpPort.PostValidation.ErrorMessage = "A portszám 0 és 65535 között lehet."
        Me.center_SmtpPort.PostValidation.Inherit = CType(0, C1.Win.C1Input.PostValidationInheritFlags)
        Me.center_SmtpPort.PostValidation.Intervals.AddRange(New C1.Win.C1Input.ValueInterval() {New C1.Win.C1Input.ValueInterval(CType(0, Long), CType(65535, Long), True, True)})
        Me.center_SmtpPort.Size = New System.Drawing.Size(88, 20)
        Me.center_SmtpPort.TabIndex = 802
        Me.center_SmtpPort.Tag = "INPUT"
        Me.center_SmtpPort.VisibleButtons = CType(1, C1.Win.C1Input.DropDownControlButtonFlags)
        '
        'Label36
        '
        Me.Label36.Location = New System.Drawing.Point(304, 27)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(64, 16)
        Me.Label36.TabIndex = 803
        Me.Label36.Text = "Port:"
        '
        'l_office_SmtpLogin
        '
        Me.l_office_SmtpLogin.Location = New System.Drawing.Point(8, 59)
        Me.l_office_SmtpLogin.Name = "l_office_SmtpLogin"
        Me.l_office_SmtpLogin.Size = New System.Drawing.Size(120, 16)
        Me.l_office_SmtpLogin.TabIndex = 804
        Me.l_office_SmtpLogin.Text = "Login:"
        Me.l_office_SmtpLogin.Visible = False
        '
        'l_office_SmtpPassword
        '
        Me.l_office_SmtpPassword.Location = New System.Drawing.Point(224, 59)
        Me.l_office_SmtpPassword.Name = "l_office_SmtpPassword"
        Me.l_office_SmtpPassword.Size = New System.Drawing.Size(96, 16)
        Me.l_office_SmtpPassword.TabIndex = 806
        Me.l_office_SmtpPassword.Text = "Jelszó:"
        Me.l_office_SmtpPassword.Visible = False
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.Label44)
        Me.TabPage4.Controls.Add(Me.LogoPB2)
        Me.TabPage4.Controls.Add(Me.LogoPB)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(480, 342)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Tag = "CONTAINER"
        Me.TabPage4.Text = "Logo"
        '
        'Label44
        '
        Me.Label44.Location = New System.Drawing.Point(8, 312)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(464, 24)
        Me.Label44.TabIndex = 2
        Me.Label44.Text = "A logo ideális felbontása 460x290. Ennél nagyobb vagy kisebb felbontású képeket a " & _
        "program automatikusan, a méretarány megtartásával nagyít ill. kicsinyít."
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LogoPB2
        '
        Me.LogoPB2.Image = CType(resources.GetObject("LogoPB2.Image"), System.Drawing.Image)
        Me.LogoPB2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LogoPB2.Location = New System.Drawing.Point(136, 104)
        Me.LogoPB2.Name = "LogoPB2"
        Me.LogoPB2.Size = New System.Drawing.Size(224, 96)
        Me.LogoPB2.TabIndex = 1
        Me.LogoPB2.TabStop = False
        Me.LogoPB2.Visible = False
        '
        'LogoPB
        '
        Me.LogoPB.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._CommandHolder.SetC1ContextMenu(Me.LogoPB, Me.LogoMenu)
        Me.LogoPB.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LogoPB.Location = New System.Drawing.Point(8, 8)
        Me.LogoPB.Name = "LogoPB"
        Me.LogoPB.Size = New System.Drawing.Size(464, 296)
        Me.LogoPB.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.LogoPB.TabIndex = 0
        Me.LogoPB.TabStop = False
        Me.LogoPB.Tag = "INPUT"
        '
        'BankTabPage
        '
        Me.BankTabPage.Controls.Add(Me.bankacc_Default)
        Me.BankTabPage.Controls.Add(Me.c_bankacc_EUAccountNumber)
        Me.BankTabPage.Controls.Add(Me.ListBox1)
        Me.BankTabPage.Controls.Add(Me.Label58)
        Me.BankTabPage.Controls.Add(Me.ModifyBTN)
        Me.BankTabPage.Controls.Add(Me.DeleteBTN)
        Me.BankTabPage.Controls.Add(Me.Label19)
        Me.BankTabPage.Controls.Add(Me.d_bankacc_DateTo)
        Me.BankTabPage.Controls.Add(Me.d_bankacc_DateFrom)
        Me.BankTabPage.Controls.Add(Me.c_bankacc_SWIFT)
        Me.BankTabPage.Controls.Add(Me.Label18)
        Me.BankTabPage.Controls.Add(Me.n_bankacc_curr_UniId)
        Me.BankTabPage.Controls.Add(Me.Label4)
        Me.BankTabPage.Controls.Add(Me.c_bankacc_AccountNumber)
        Me.BankTabPage.Controls.Add(Me.c_bankacc_BankName)
        Me.BankTabPage.Controls.Add(Me.AddNewBTN)
        Me.BankTabPage.Controls.Add(Me.SaveBTN)
        Me.BankTabPage.Controls.Add(Me.CancelBTN)
        Me.BankTabPage.Controls.Add(Me.Label33)
        Me.BankTabPage.Controls.Add(Me.Label3)
        Me.BankTabPage.Controls.Add(Me.Label17)
        Me.BankTabPage.Location = New System.Drawing.Point(4, 22)
        Me.BankTabPage.Name = "BankTabPage"
        Me.BankTabPage.Size = New System.Drawing.Size(480, 342)
        Me.BankTabPage.TabIndex = 1
        Me.BankTabPage.Tag = ""
        Me.BankTabPage.Text = "Bank"
        '
        'bankacc_Default
        '
        Me.bankacc_Default.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.BankAccountView, "bankacc_Default"))
        Me.bankacc_Default.Location = New System.Drawing.Point(104, 272)
        Me.bankacc_Default.Name = "bankacc_Default"
        Me.bankacc_Default.Size = New System.Drawing.Size(192, 16)
        Me.bankacc_Default.TabIndex = 189
        Me.bankacc_Default.Tag = "INPUT"
        Me.bankacc_Default.Text = "Alapértelmezett"
        '
        'BankAccountView
        '
        Me.BankAccountView.Table = Me.CenterDS1.istBankAccount
        '
        'c_bankacc_EUAccountNumber
        '
        Me.c_bankacc_EUAccountNumber.BackColor = System.Drawing.Color.LightYellow
        Me.c_bankacc_EUAccountNumber.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BankAccountView, "bankacc_EUAccountNumber"))
        Me.c_bankacc_EUAccountNumber.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.c_bankacc_EUAccountNumber.ForeColor = System.Drawing.SystemColors.ControlText
        Me.c_bankacc_EUAccountNumber.Location = New System.Drawing.Point(104, 176)
        Me.c_bankacc_EUAccountNumber.MaxLength = 50
        Me.c_bankacc_EUAccountNumber.Name = "c_bankacc_EUAccountNumber"
        Me.c_bankacc_EUAccountNumber.Size = New System.Drawing.Size(264, 20)
        Me.c_bankacc_EUAccountNumber.TabIndex = 187
        Me.c_bankacc_EUAccountNumber.Tag = "INPUT"
        Me.c_bankacc_EUAccountNumber.Text = "c_bankacc_EUAccountNumber"
        '
        'ListBox1
        '
        Me.ListBox1.BackColor = System.Drawing.Color.LightYellow
        Me.ListBox1.DataSource = Me.BankAccountView
        Me.ListBox1.DisplayMember = "bankacc_BankName"
        Me.ListBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.ListBox1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ListBox1.Location = New System.Drawing.Point(8, 8)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(464, 95)
        Me.ListBox1.TabIndex = 4
        Me.ListBox1.ValueMember = "bankacc_TechId"
        '
        'Label58
        '
        Me.Label58.Font = New System.Drawing.Font("Symbol", 8.25!)
        Me.Label58.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label58.Location = New System.Drawing.Point(240, 243)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(24, 16)
        Me.Label58.TabIndex = 186
        Me.Label58.Text = "-"
        Me.Label58.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'ModifyBTN
        '
        Me.ModifyBTN.Enabled = False
        Me.ModifyBTN.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ModifyBTN.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ModifyBTN.ImageIndex = 1
        Me.ModifyBTN.ImageList = Me.ImageList
        Me.ModifyBTN.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ModifyBTN.Location = New System.Drawing.Point(200, 304)
        Me.ModifyBTN.Name = "ModifyBTN"
        Me.ModifyBTN.Size = New System.Drawing.Size(88, 24)
        Me.ModifyBTN.TabIndex = 12
        Me.ModifyBTN.Tag = ""
        Me.ModifyBTN.Text = "    Módosítás"
        '
        'DeleteBTN
        '
        Me.DeleteBTN.Enabled = False
        Me.DeleteBTN.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.DeleteBTN.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.DeleteBTN.ImageIndex = 2
        Me.DeleteBTN.ImageList = Me.ImageList
        Me.DeleteBTN.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.DeleteBTN.Location = New System.Drawing.Point(344, 304)
        Me.DeleteBTN.Name = "DeleteBTN"
        Me.DeleteBTN.Size = New System.Drawing.Size(88, 24)
        Me.DeleteBTN.TabIndex = 13
        Me.DeleteBTN.Tag = ""
        Me.DeleteBTN.Text = "    Törlés"
        '
        'Label19
        '
        Me.Label19.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label19.Location = New System.Drawing.Point(8, 243)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(56, 16)
        Me.Label19.TabIndex = 181
        Me.Label19.Text = "Érvényes:"
        '
        'd_bankacc_DateTo
        '
        Me.d_bankacc_DateTo.BackColor = System.Drawing.Color.LightYellow
        Me.d_bankacc_DateTo.Calendar.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.d_bankacc_DateTo.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.BankAccountView, "bankacc_DateTo"))
        Me.d_bankacc_DateTo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.d_bankacc_DateTo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.d_bankacc_DateTo.FormatType = C1.Win.C1Input.FormatTypeEnum.ShortDate
        Me.d_bankacc_DateTo.Location = New System.Drawing.Point(272, 240)
        Me.d_bankacc_DateTo.Name = "d_bankacc_DateTo"
        Me.d_bankacc_DateTo.Size = New System.Drawing.Size(128, 20)
        Me.d_bankacc_DateTo.TabIndex = 10
        Me.d_bankacc_DateTo.Tag = "INPUT"
        Me.d_bankacc_DateTo.VisibleButtons = CType(2, C1.Win.C1Input.DropDownControlButtonFlags)
        '
        'd_bankacc_DateFrom
        '
        Me.d_bankacc_DateFrom.BackColor = System.Drawing.Color.LightYellow
        Me.d_bankacc_DateFrom.Calendar.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.d_bankacc_DateFrom.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.BankAccountView, "bankacc_DateFrom"))
        Me.d_bankacc_DateFrom.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.d_bankacc_DateFrom.ForeColor = System.Drawing.SystemColors.ControlText
        Me.d_bankacc_DateFrom.FormatType = C1.Win.C1Input.FormatTypeEnum.ShortDate
        Me.d_bankacc_DateFrom.Location = New System.Drawing.Point(104, 240)
        Me.d_bankacc_DateFrom.Name = "d_bankacc_DateFrom"
        Me.d_bankacc_DateFrom.Size = New System.Drawing.Size(128, 20)
        Me.d_bankacc_DateFrom.TabIndex = 9
        Me.d_bankacc_DateFrom.Tag = "INPUT"
        Me.d_bankacc_DateFrom.VisibleButtons = CType(2, C1.Win.C1Input.DropDownControlButtonFlags)
        '
        'c_bankacc_SWIFT
        '
        Me.c_bankacc_SWIFT.BackColor = System.Drawing.Color.LightYellow
        Me.c_bankacc_SWIFT.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.c_bankacc_SWIFT.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BankAccountView, "bankacc_SWIFT"))
        Me.c_bankacc_SWIFT.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.c_bankacc_SWIFT.ForeColor = System.Drawing.SystemColors.ControlText
        Me.c_bankacc_SWIFT.Location = New System.Drawing.Point(104, 208)
        Me.c_bankacc_SWIFT.MaxLength = 20
        Me.c_bankacc_SWIFT.Name = "c_bankacc_SWIFT"
        Me.c_bankacc_SWIFT.Size = New System.Drawing.Size(264, 20)
        Me.c_bankacc_SWIFT.TabIndex = 8
        Me.c_bankacc_SWIFT.Tag = "INPUT"
        Me.c_bankacc_SWIFT.Text = "C_BANKACC_SWIFT"
        '
        'Label18
        '
        Me.Label18.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label18.Location = New System.Drawing.Point(8, 211)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(48, 16)
        Me.Label18.TabIndex = 178
        Me.Label18.Text = "SWIFT:"
        '
        'n_bankacc_curr_UniId
        '
        Me.n_bankacc_curr_UniId.BackColor = System.Drawing.Color.LightYellow
        Me.n_bankacc_curr_UniId.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.BankAccountView, "bankacc_curr_UniId"))
        Me.n_bankacc_curr_UniId.DataSource = Me.BankCurrView
        Me.n_bankacc_curr_UniId.DisplayMember = "curr_Name"
        Me.n_bankacc_curr_UniId.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.n_bankacc_curr_UniId.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.n_bankacc_curr_UniId.ForeColor = System.Drawing.SystemColors.ControlText
        Me.n_bankacc_curr_UniId.ItemHeight = 13
        Me.n_bankacc_curr_UniId.Location = New System.Drawing.Point(400, 144)
        Me.n_bankacc_curr_UniId.Name = "n_bankacc_curr_UniId"
        Me.n_bankacc_curr_UniId.Size = New System.Drawing.Size(72, 21)
        Me.n_bankacc_curr_UniId.TabIndex = 7
        Me.n_bankacc_curr_UniId.Tag = "INPUT"
        Me.n_bankacc_curr_UniId.ValueMember = "curr_UniId"
        '
        'BankCurrView
        '
        Me.BankCurrView.Table = Me.CenterDS1.istCurrency
        '
        'Label4
        '
        Me.Label4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label4.Location = New System.Drawing.Point(8, 147)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(72, 16)
        Me.Label4.TabIndex = 174
        Me.Label4.Text = "Számlaszám:"
        '
        'c_bankacc_AccountNumber
        '
        Me.c_bankacc_AccountNumber.BackColor = System.Drawing.Color.LightYellow
        Me.c_bankacc_AccountNumber.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BankAccountView, "bankacc_AccountNumber"))
        Me.c_bankacc_AccountNumber.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.c_bankacc_AccountNumber.ForeColor = System.Drawing.SystemColors.ControlText
        Me.c_bankacc_AccountNumber.Location = New System.Drawing.Point(104, 144)
        Me.c_bankacc_AccountNumber.MaxLength = 50
        Me.c_bankacc_AccountNumber.Name = "c_bankacc_AccountNumber"
        Me.c_bankacc_AccountNumber.Size = New System.Drawing.Size(240, 20)
        Me.c_bankacc_AccountNumber.TabIndex = 6
        Me.c_bankacc_AccountNumber.Tag = "INPUT"
        Me.c_bankacc_AccountNumber.Text = "c_bankacc_AccountNumber"
        '
        'c_bankacc_BankName
        '
        Me.c_bankacc_BankName.BackColor = System.Drawing.Color.LightYellow
        Me.c_bankacc_BankName.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BankAccountView, "bankacc_BankName"))
        Me.c_bankacc_BankName.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.c_bankacc_BankName.ForeColor = System.Drawing.SystemColors.ControlText
        Me.c_bankacc_BankName.Location = New System.Drawing.Point(104, 112)
        Me.c_bankacc_BankName.MaxLength = 50
        Me.c_bankacc_BankName.Name = "c_bankacc_BankName"
        Me.c_bankacc_BankName.Size = New System.Drawing.Size(368, 20)
        Me.c_bankacc_BankName.TabIndex = 5
        Me.c_bankacc_BankName.Tag = "INPUT"
        Me.c_bankacc_BankName.Text = "c_bankacc_BankName"
        '
        'AddNewBTN
        '
        Me.AddNewBTN.Enabled = False
        Me.AddNewBTN.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.AddNewBTN.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.AddNewBTN.ImageIndex = 0
        Me.AddNewBTN.ImageList = Me.ImageList
        Me.AddNewBTN.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.AddNewBTN.Location = New System.Drawing.Point(48, 304)
        Me.AddNewBTN.Name = "AddNewBTN"
        Me.AddNewBTN.Size = New System.Drawing.Size(88, 24)
        Me.AddNewBTN.TabIndex = 11
        Me.AddNewBTN.Tag = ""
        Me.AddNewBTN.Text = "    Hozzáadás"
        '
        'SaveBTN
        '
        Me.SaveBTN.Enabled = False
        Me.SaveBTN.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.SaveBTN.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SaveBTN.ImageIndex = 3
        Me.SaveBTN.ImageList = Me.ImageList
        Me.SaveBTN.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.SaveBTN.Location = New System.Drawing.Point(128, 304)
        Me.SaveBTN.Name = "SaveBTN"
        Me.SaveBTN.Size = New System.Drawing.Size(88, 24)
        Me.SaveBTN.TabIndex = 14
        Me.SaveBTN.Tag = ""
        Me.SaveBTN.Text = "    Mentés"
        Me.SaveBTN.Visible = False
        '
        'CancelBTN
        '
        Me.CancelBTN.Enabled = False
        Me.CancelBTN.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.CancelBTN.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.CancelBTN.ImageIndex = 4
        Me.CancelBTN.ImageList = Me.ImageList
        Me.CancelBTN.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CancelBTN.Location = New System.Drawing.Point(272, 304)
        Me.CancelBTN.Name = "CancelBTN"
        Me.CancelBTN.Size = New System.Drawing.Size(88, 24)
        Me.CancelBTN.TabIndex = 15
        Me.CancelBTN.Tag = ""
        Me.CancelBTN.Text = "    Mégse"
        Me.CancelBTN.Visible = False
        '
        'Label33
        '
        Me.Label33.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label33.Location = New System.Drawing.Point(8, 179)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(112, 16)
        Me.Label33.TabIndex = 188
        Me.Label33.Text = "IBAN számlaszám:"
        '
        'Label3
        '
        Me.Label3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label3.Location = New System.Drawing.Point(8, 115)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(72, 16)
        Me.Label3.TabIndex = 173
        Me.Label3.Text = "Bank neve:"
        '
        'Label17
        '
        Me.Label17.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label17.Location = New System.Drawing.Point(352, 147)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(40, 16)
        Me.Label17.TabIndex = 176
        Me.Label17.Text = "Valuta:"
    End Sub

End Class
