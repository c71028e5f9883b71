Partial Public Class daldelorFapadTicket
    Inherits CaltaVik.DataForm

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart3()
        Me.Label23.Size = New System.Drawing.Size(184, 16)
        Me.Label23.TabIndex = 35
        Me.Label23.Text = "Mobil:"
        Me.fp_BookerPhone.BackColor = System.Drawing.Color.LightYellow
        Me.fp_BookerPhone.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParentView, "fp_BookerPhone"))
        Me.fp_BookerPhone.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.fp_BookerPhone.Location = New System.Drawing.Point(360, 8)
        Me.fp_BookerPhone.MaxLength = 30
        Me.fp_BookerPhone.Name = "fp_BookerPhone"
        Me.fp_BookerPhone.Size = New System.Drawing.Size(200, 20)
        Me.fp_BookerPhone.TabIndex = 34
        Me.fp_BookerPhone.Tag = "INPUT"
        Me.fp_BookerPhone.Text = "fp_BookerPhone"
        Me.Label22.Location = New System.Drawing.Point(288, 11)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(184, 16)
        Me.Label22.TabIndex = 33
        Me.Label22.Text = "Telefon:"
        Me.fp_BookerAddress.BackColor = System.Drawing.Color.LightYellow
        Me.fp_BookerAddress.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParentView, "fp_BookerAddress"))
        Me.fp_BookerAddress.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.fp_BookerAddress.Location = New System.Drawing.Point(64, 56)
        Me.fp_BookerAddress.MaxLength = 30
        Me.fp_BookerAddress.Name = "fp_BookerAddress"
        Me.fp_BookerAddress.Size = New System.Drawing.Size(200, 20)
        Me.fp_BookerAddress.TabIndex = 32
        Me.fp_BookerAddress.Tag = "INPUT"
        Me.fp_BookerAddress.Text = "fp_BookerAddress"
        Me.fp_BookerCity.BackColor = System.Drawing.Color.LightYellow
        Me.fp_BookerCity.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParentView, "fp_BookerCity"))
        Me.fp_BookerCity.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.fp_BookerCity.Location = New System.Drawing.Point(112, 32)
        Me.fp_BookerCity.MaxLength = 30
        Me.fp_BookerCity.Name = "fp_BookerCity"
        Me.fp_BookerCity.Size = New System.Drawing.Size(152, 20)
        Me.fp_BookerCity.TabIndex = 31
        Me.fp_BookerCity.Tag = "INPUT"
        Me.fp_BookerCity.Text = "fp_BookerCity"
        Me.fp_BookerZip.BackColor = System.Drawing.Color.LightYellow
        Me.fp_BookerZip.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParentView, "fp_BookerZip"))
        Me.fp_BookerZip.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.fp_BookerZip.Location = New System.Drawing.Point(64, 32)
        Me.fp_BookerZip.MaxLength = 30
        Me.fp_BookerZip.Name = "fp_BookerZip"
        Me.fp_BookerZip.Size = New System.Drawing.Size(48, 20)
        Me.fp_BookerZip.TabIndex = 30
        Me.fp_BookerZip.Tag = "INPUT"
        Me.fp_BookerZip.Text = "fp_BookerZip"
        Me.Label13.Location = New System.Drawing.Point(8, 35)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(184, 16)
        Me.Label13.TabIndex = 29
        Me.Label13.Text = "Cím:"
        Me.fp_BookerName.BackColor = System.Drawing.Color.LightYellow
        Me.fp_BookerName.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParentView, "fp_BookerName"))
        Me.fp_BookerName.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.fp_BookerName.Location = New System.Drawing.Point(64, 8)
        Me.fp_BookerName.MaxLength = 30
        Me.fp_BookerName.Name = "fp_BookerName"
        Me.fp_BookerName.Size = New System.Drawing.Size(200, 20)
        Me.fp_BookerName.TabIndex = 28
        Me.fp_BookerName.Tag = "INPUT"
        Me.fp_BookerName.Text = "fp_BookerName"
        Me.Label8.Location = New System.Drawing.Point(8, 11)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(184, 16)
        Me.Label8.TabIndex = 4
        Me.Label8.Text = "Név:"
        Me.Label24.Location = New System.Drawing.Point(288, 59)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(184, 16)
        Me.Label24.TabIndex = 38
        Me.Label24.Text = "Fax:"
        Me.Label25.Location = New System.Drawing.Point(288, 83)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(184, 16)
        Me.Label25.TabIndex = 40
        Me.Label25.Text = "Email:"
        Me.TabPage3.Controls.Add(Me.CheckBox2)
        Me.TabPage3.Controls.Add(Me.fp_InvoiceFax)
        Me.TabPage3.Controls.Add(Me.fp_InvoiceCell)
        Me.TabPage3.Controls.Add(Me.Label26)
        Me.TabPage3.Controls.Add(Me.fp_InvoicePhone)
        Me.TabPage3.Controls.Add(Me.Label27)
        Me.TabPage3.Controls.Add(Me.fp_InvoiceAddress)
        Me.TabPage3.Controls.Add(Me.fp_InvoiceCity)
        Me.TabPage3.Controls.Add(Me.fp_InvoiceZip)
        Me.TabPage3.Controls.Add(Me.Label28)
        Me.TabPage3.Controls.Add(Me.fp_InvoiceName)
        Me.TabPage3.Controls.Add(Me.Label29)
        Me.TabPage3.Controls.Add(Me.Label30)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(568, 262)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Tag = "CONTAINER"
        Me.TabPage3.Text = "Számlázási adatok"
        Me.CheckBox2.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.ParentView, "fp_InvoiceBill"))
        Me.CheckBox2.Location = New System.Drawing.Point(16, 80)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(168, 24)
        Me.CheckBox2.TabIndex = 53
        Me.CheckBox2.Tag = "INPUT"
        Me.CheckBox2.Text = "Kér ÁFÁ-s számlát?"
        Me.fp_InvoiceFax.BackColor = System.Drawing.Color.LightYellow
        Me.fp_InvoiceFax.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParentView, "fp_InvoiceFax"))
        Me.fp_InvoiceFax.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.fp_InvoiceFax.Location = New System.Drawing.Point(360, 56)
        Me.fp_InvoiceFax.MaxLength = 30
        Me.fp_InvoiceFax.Name = "fp_InvoiceFax"
        Me.fp_InvoiceFax.Size = New System.Drawing.Size(200, 20)
        Me.fp_InvoiceFax.TabIndex = 51
        Me.fp_InvoiceFax.Tag = "INPUT"
        Me.fp_InvoiceFax.Text = "fp_InvoiceFax"
        Me.fp_InvoiceCell.BackColor = System.Drawing.Color.LightYellow
        Me.fp_InvoiceCell.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParentView, "fp_InvoiceCell"))
        Me.fp_InvoiceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.fp_InvoiceCell.Location = New System.Drawing.Point(360, 32)
        Me.fp_InvoiceCell.MaxLength = 30
        Me.fp_InvoiceCell.Name = "fp_InvoiceCell"
        Me.fp_InvoiceCell.Size = New System.Drawing.Size(200, 20)
        Me.fp_InvoiceCell.TabIndex = 50
        Me.fp_InvoiceCell.Tag = "INPUT"
        Me.fp_InvoiceCell.Text = "fp_InvoiceCell"
        Me.Label26.Location = New System.Drawing.Point(288, 35)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(184, 16)
        Me.Label26.TabIndex = 49
        Me.Label26.Text = "Mobil:"
        Me.fp_InvoicePhone.BackColor = System.Drawing.Color.LightYellow
        Me.fp_InvoicePhone.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParentView, "fp_InvoicePhone"))
        Me.fp_InvoicePhone.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.fp_InvoicePhone.Location = New System.Drawing.Point(360, 8)
        Me.fp_InvoicePhone.MaxLength = 30
        Me.fp_InvoicePhone.Name = "fp_InvoicePhone"
        Me.fp_InvoicePhone.Size = New System.Drawing.Size(200, 20)
        Me.fp_InvoicePhone.TabIndex = 48
        Me.fp_InvoicePhone.Tag = "INPUT"
        Me.fp_InvoicePhone.Text = "fp_InvoicePhone"
        Me.Label27.Location = New System.Drawing.Point(288, 11)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(184, 16)
        Me.Label27.TabIndex = 47
        Me.Label27.Text = "Telefon:"
        Me.fp_InvoiceAddress.BackColor = System.Drawing.Color.LightYellow
        Me.fp_InvoiceAddress.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParentView, "fp_InvoiceAddress"))
        Me.fp_InvoiceAddress.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.fp_InvoiceAddress.Location = New System.Drawing.Point(64, 56)
        Me.fp_InvoiceAddress.MaxLength = 30
        Me.fp_InvoiceAddress.Name = "fp_InvoiceAddress"
        Me.fp_InvoiceAddress.Size = New System.Drawing.Size(200, 20)
        Me.fp_InvoiceAddress.TabIndex = 46
        Me.fp_InvoiceAddress.Tag = "INPUT"
        Me.fp_InvoiceAddress.Text = "fp_InvoiceAddress"
        Me.fp_InvoiceCity.BackColor = System.Drawing.Color.LightYellow
        Me.fp_InvoiceCity.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParentView, "fp_InvoiceCity"))
        Me.fp_InvoiceCity.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.fp_InvoiceCity.Location = New System.Drawing.Point(112, 32)
        Me.fp_InvoiceCity.MaxLength = 30
        Me.fp_InvoiceCity.Name = "fp_InvoiceCity"
        Me.fp_InvoiceCity.Size = New System.Drawing.Size(152, 20)
        Me.fp_InvoiceCity.TabIndex = 45
        Me.fp_InvoiceCity.Tag = "INPUT"
        Me.fp_InvoiceCity.Text = "fp_InvoiceCity"
        Me.fp_InvoiceZip.BackColor = System.Drawing.Color.LightYellow
        Me.fp_InvoiceZip.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParentView, "fp_InvoiceZip"))
        Me.fp_InvoiceZip.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.fp_InvoiceZip.Location = New System.Drawing.Point(64, 32)
        Me.fp_InvoiceZip.MaxLength = 30
        Me.fp_InvoiceZip.Name = "fp_InvoiceZip"
        Me.fp_InvoiceZip.Size = New System.Drawing.Size(48, 20)
        Me.fp_InvoiceZip.TabIndex = 44
        Me.fp_InvoiceZip.Tag = "INPUT"
        Me.fp_InvoiceZip.Text = "fp_InvoiceZip"
        Me.Label28.Location = New System.Drawing.Point(8, 35)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(184, 16)
        Me.Label28.TabIndex = 43
        Me.Label28.Text = "Cím:"
        Me.fp_InvoiceName.BackColor = System.Drawing.Color.LightYellow
        Me.fp_InvoiceName.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParentView, "fp_InvoiceName"))
        Me.fp_InvoiceName.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.fp_InvoiceName.Location = New System.Drawing.Point(64, 8)
        Me.fp_InvoiceName.MaxLength = 30
        Me.fp_InvoiceName.Name = "fp_InvoiceName"
        Me.fp_InvoiceName.Size = New System.Drawing.Size(200, 20)
        Me.fp_InvoiceName.TabIndex = 42
        Me.fp_InvoiceName.Tag = "INPUT"
        Me.fp_InvoiceName.Text = "fp_InvoiceName"
        Me.Label29.Location = New System.Drawing.Point(8, 11)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(184, 16)
        Me.Label29.TabIndex = 41
        Me.Label29.Text = "Név:"
        Me.Label30.Location = New System.Drawing.Point(288, 59)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(184, 16)
        Me.Label30.TabIndex = 52
        Me.Label30.Text = "Fax:"
        Me.PassengerTabPage.Controls.Add(Me.fppass_PasspNation)
        Me.PassengerTabPage.Controls.Add(Me.Label44)
        Me.PassengerTabPage.Controls.Add(Me.fppass_PasspCtry)
        Me.PassengerTabPage.Controls.Add(Me.Label43)
        Me.PassengerTabPage.Controls.Add(Me.fppass_PasspValid)
        Me.PassengerTabPage.Controls.Add(Me.fppass_PasspType)
        Me.PassengerTabPage.Controls.Add(Me.Label41)
        Me.PassengerTabPage.Controls.Add(Me.fppass_PasspNum)
        Me.PassengerTabPage.Controls.Add(Me.Label39)
        Me.PassengerTabPage.Controls.Add(Me.fppass_BirthDate)
        Me.PassengerTabPage.Controls.Add(Me.Label37)
        Me.PassengerTabPage.Controls.Add(Me.ModifyPassengerBTN)
        Me.PassengerTabPage.Controls.Add(Me.AddNewPassengerBTN)
        Me.PassengerTabPage.Controls.Add(Me.SavePassengerBTN)
        Me.PassengerTabPage.Controls.Add(Me.fppass_mister_UniId)
        Me.PassengerTabPage.Controls.Add(Me.fppass_Name)
        Me.PassengerTabPage.Controls.Add(Me.fppass_Type)
        Me.PassengerTabPage.Controls.Add(Me.Label35)
        Me.PassengerTabPage.Controls.Add(Me.PassengerGrid)
        Me.PassengerTabPage.Controls.Add(Me.Label36)
        Me.PassengerTabPage.Controls.Add(Me.DeletePassengerBTN)
        Me.PassengerTabPage.Controls.Add(Me.CancelPassengerBTN)
        Me.PassengerTabPage.Controls.Add(Me.Label42)
        Me.PassengerTabPage.Location = New System.Drawing.Point(4, 22)
        Me.PassengerTabPage.Name = "PassengerTabPage"
        Me.PassengerTabPage.Size = New System.Drawing.Size(568, 262)
        Me.PassengerTabPage.TabIndex = 5
        Me.PassengerTabPage.Tag = ""
        Me.PassengerTabPage.Text = "Utasok"
        Me.fppass_PasspNation.BackColor = System.Drawing.Color.LightYellow
        Me.fppass_PasspNation.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PassengerView, "fppass_PasspNation"))
        Me.fppass_PasspNation.Enabled = False
        Me.fppass_PasspNation.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.ErrorProvider.SetIconAlignment(Me.fppass_PasspNation, System.Windows.Forms.ErrorIconAlignment.MiddleLeft)
        Me.fppass_PasspNation.Location = New System.Drawing.Point(128, 232)
        Me.fppass_PasspNation.MaxLength = 20
        Me.fppass_PasspNation.Name = "fppass_PasspNation"
        Me.fppass_PasspNation.Size = New System.Drawing.Size(168, 20)
        Me.fppass_PasspNation.TabIndex = 70
        Me.fppass_PasspNation.Tag = "INPUT"
        Me.fppass_PasspNation.Text = "fppass_PasspNation"
        Me.PassengerView.Table = Me.FapadTicketDS1.istFapadTicketPassenger
        Me.Label44.Location = New System.Drawing.Point(8, 232)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(144, 16)
        Me.Label44.TabIndex = 69
        Me.Label44.Text = "Nemzetiség:"
        Me.fppass_PasspCtry.BackColor = System.Drawing.Color.LightYellow
        Me.fppass_PasspCtry.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PassengerView, "fppass_PasspCountry"))
        Me.fppass_PasspCtry.Enabled = False
        Me.fppass_PasspCtry.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.ErrorProvider.SetIconAlignment(Me.fppass_PasspCtry, System.Windows.Forms.ErrorIconAlignment.MiddleLeft)
        Me.fppass_PasspCtry.Location = New System.Drawing.Point(128, 208)
        Me.fppass_PasspCtry.MaxLength = 20
        Me.fppass_PasspCtry.Name = "fppass_PasspCtry"
        Me.fppass_PasspCtry.Size = New System.Drawing.Size(168, 20)
        Me.fppass_PasspCtry.TabIndex = 68
        Me.fppass_PasspCtry.Tag = "INPUT"
        Me.fppass_PasspCtry.Text = "fppass_PasspCtry"
        Me.Label43.Location = New System.Drawing.Point(8, 208)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(144, 16)
        Me.Label43.TabIndex = 67
        Me.Label43.Text = "Útlevél kiállító:"
        Me.fppass_PasspValid.BackColor = System.Drawing.Color.LightYellow
        Me.fppass_PasspValid.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.PassengerView, "fppass_PasspValid"))
        Me.fppass_PasspValid.Enabled = False
        Me.fppass_PasspValid.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.fppass_PasspValid.FormatType = CType(18, C1.Win.C1Input.FormatTypeEnum)
        Me.ErrorProvider.SetIconAlignment(Me.fppass_PasspValid, System.Windows.Forms.ErrorIconAlignment.MiddleLeft)
        Me.fppass_PasspValid.Location = New System.Drawing.Point(128, 184)
        Me.fppass_PasspValid.Name = "fppass_PasspValid"
        Me.fppass_PasspValid.Size = New System.Drawing.Size(120, 20)
        Me.fppass_PasspValid.TabIndex = 66
        Me.fppass_PasspValid.Tag = "INPUT"
        Me.fppass_PasspValid.VisibleButtons = C1.Win.C1Input.DropDownControlButtonFlags.DropDown
        Me.fppass_PasspType.BackColor = System.Drawing.Color.LightYellow
        Me.fppass_PasspType.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PassengerView, "fppass_PasspType"))
        Me.fppass_PasspType.Enabled = False
        Me.fppass_PasspType.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.ErrorProvider.SetIconAlignment(Me.fppass_PasspType, System.Windows.Forms.ErrorIconAlignment.MiddleLeft)
        Me.fppass_PasspType.Location = New System.Drawing.Point(392, 160)
        Me.fppass_PasspType.MaxLength = 10
        Me.fppass_PasspType.Name = "fppass_PasspType"
        Me.fppass_PasspType.Size = New System.Drawing.Size(168, 20)
        Me.fppass_PasspType.TabIndex = 63
        Me.fppass_PasspType.Tag = "INPUT"
        Me.fppass_PasspType.Text = "fppass_PasspType"
        Me.Label41.Location = New System.Drawing.Point(304, 160)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(100, 16)
        Me.Label41.TabIndex = 62
        Me.Label41.Text = "Útlevél típus:"
        Me.fppass_PasspNum.BackColor = System.Drawing.Color.LightYellow
        Me.fppass_PasspNum.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PassengerView, "fppass_PasspNum"))
        Me.fppass_PasspNum.Enabled = False
        Me.fppass_PasspNum.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.ErrorProvider.SetIconAlignment(Me.fppass_PasspNum, System.Windows.Forms.ErrorIconAlignment.MiddleLeft)
        Me.fppass_PasspNum.Location = New System.Drawing.Point(128, 160)
        Me.fppass_PasspNum.MaxLength = 12
        Me.fppass_PasspNum.Name = "fppass_PasspNum"
        Me.fppass_PasspNum.Size = New System.Drawing.Size(168, 20)
        Me.fppass_PasspNum.TabIndex = 61
        Me.fppass_PasspNum.Tag = "INPUT"
        Me.fppass_PasspNum.Text = "fppass_PasspNum"
        Me.Label39.Location = New System.Drawing.Point(8, 160)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(160, 16)
        Me.Label39.TabIndex = 60
        Me.Label39.Text = "Útlevélszám:"
        Me.fppass_BirthDate.BackColor = System.Drawing.Color.LightYellow
        Me.fppass_BirthDate.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.PassengerView, "fppass_BirthDate"))
        Me.fppass_BirthDate.Enabled = False
        Me.fppass_BirthDate.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.fppass_BirthDate.FormatType = CType(18, C1.Win.C1Input.FormatTypeEnum)
        Me.ErrorProvider.SetIconAlignment(Me.fppass_BirthDate, System.Windows.Forms.ErrorIconAlignment.MiddleLeft)
        Me.fppass_BirthDate.Location = New System.Drawing.Point(392, 136)
        Me.fppass_BirthDate.Name = "fppass_BirthDate"
        Me.fppass_BirthDate.Size = New System.Drawing.Size(120, 20)
        Me.fppass_BirthDate.TabIndex = 59
        Me.fppass_BirthDate.Tag = "INPUT"
        Me.fppass_BirthDate.VisibleButtons = C1.Win.C1Input.DropDownControlButtonFlags.DropDown
        Me.Label37.Location = New System.Drawing.Point(304, 136)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(100, 16)
        Me.Label37.TabIndex = 58
        Me.Label37.Text = "Születési dátum:"
        Me.ModifyPassengerBTN.Enabled = False
        Me.ModifyPassengerBTN.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ModifyPassengerBTN.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ModifyPassengerBTN.ImageIndex = 1
        Me.ModifyPassengerBTN.ImageList = Me.ImageList
        Me.ModifyPassengerBTN.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ModifyPassengerBTN.Location = New System.Drawing.Point(472, 200)
        Me.ModifyPassengerBTN.Name = "ModifyPassengerBTN"
        Me.ModifyPassengerBTN.Size = New System.Drawing.Size(88, 24)
        Me.ModifyPassengerBTN.TabIndex = 54
        Me.ModifyPassengerBTN.Tag = ""
        Me.ModifyPassengerBTN.Text = "     Módosítás"
        Me.AddNewPassengerBTN.Enabled = False
        Me.AddNewPassengerBTN.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.AddNewPassengerBTN.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.AddNewPassengerBTN.ImageIndex = 0
        Me.AddNewPassengerBTN.ImageList = Me.ImageList
        Me.AddNewPassengerBTN.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.AddNewPassengerBTN.Location = New System.Drawing.Point(376, 200)
        Me.AddNewPassengerBTN.Name = "AddNewPassengerBTN"
        Me.AddNewPassengerBTN.Size = New System.Drawing.Size(88, 24)
        Me.AddNewPassengerBTN.TabIndex = 53
        Me.AddNewPassengerBTN.Tag = ""
        Me.AddNewPassengerBTN.Text = "     Hozzáadás"
        Me.SavePassengerBTN.Enabled = False
        Me.SavePassengerBTN.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.SavePassengerBTN.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SavePassengerBTN.ImageIndex = 3
        Me.SavePassengerBTN.ImageList = Me.ImageList
        Me.SavePassengerBTN.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.SavePassengerBTN.Location = New System.Drawing.Point(376, 232)
        Me.SavePassengerBTN.Name = "SavePassengerBTN"
        Me.SavePassengerBTN.Size = New System.Drawing.Size(88, 24)
        Me.SavePassengerBTN.TabIndex = 55
        Me.SavePassengerBTN.Tag = ""
        Me.SavePassengerBTN.Text = "    Mentés"
        Me.SavePassengerBTN.Visible = False
        Me.fppass_mister_UniId.BackColor = System.Drawing.Color.LightYellow
        Me.fppass_mister_UniId.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.PassengerView, "fppass_mister_UniId"))
        Me.fppass_mister_UniId.DataSource = Me.FapadTicketDS1.istMister
        Me.fppass_mister_UniId.DisplayMember = "mist_Name"
        Me.fppass_mister_UniId.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.fppass_mister_UniId.Enabled = False
        Me.ErrorProvider.SetError(Me.fppass_mister_UniId, "jjj")
        Me.fppass_mister_UniId.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ErrorProvider.SetIconAlignment(Me.fppass_mister_UniId, System.Windows.Forms.ErrorIconAlignment.MiddleLeft)
        Me.fppass_mister_UniId.Location = New System.Drawing.Point(128, 112)
        Me.fppass_mister_UniId.Name = "fppass_mister_UniId"
        Me.fppass_mister_UniId.Size = New System.Drawing.Size(48, 21)
        Me.fppass_mister_UniId.TabIndex = 45
        Me.fppass_mister_UniId.Tag = "INPUT"
        Me.fppass_mister_UniId.ValueMember = "mist_UniId"
        Me.fppass_Name.BackColor = System.Drawing.Color.LightYellow
        Me.fppass_Name.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PassengerView, "fppass_Name"))
        Me.fppass_Name.Enabled = False
        Me.fppass_Name.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.ErrorProvider.SetIconAlignment(Me.fppass_Name, System.Windows.Forms.ErrorIconAlignment.MiddleLeft)
        Me.fppass_Name.Location = New System.Drawing.Point(176, 112)
        Me.fppass_Name.MaxLength = 50
        Me.fppass_Name.Name = "fppass_Name"
        Me.fppass_Name.Size = New System.Drawing.Size(384, 20)
        Me.fppass_Name.TabIndex = 43
        Me.fppass_Name.Tag = "INPUT"
        Me.fppass_Name.Text = "fppass_Name"
        Me.fppass_Type.BackColor = System.Drawing.Color.LightYellow
        Me.fppass_Type.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.PassengerView, "fppass_Type"))
        Me.fppass_Type.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.fppass_Type.Enabled = False
        Me.fppass_Type.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ErrorProvider.SetIconAlignment(Me.fppass_Type, System.Windows.Forms.ErrorIconAlignment.MiddleLeft)
        Me.fppass_Type.Location = New System.Drawing.Point(128, 136)
        Me.fppass_Type.Name = "fppass_Type"
        Me.fppass_Type.Size = New System.Drawing.Size(104, 21)
        Me.fppass_Type.TabIndex = 41
        Me.fppass_Type.Tag = "INPUT"
        Me.Label35.Location = New System.Drawing.Point(8, 136)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(100, 16)
        Me.Label35.TabIndex = 1
        Me.Label35.Text = "Utas típus:"
        Me.PassengerGrid.CaptionVisible = False
        Me.PassengerGrid.DataMember = ""
        Me.PassengerGrid.DataSource = Me.PassengerView
        Me.PassengerGrid.Dock = System.Windows.Forms.DockStyle.Top
        Me.PassengerGrid.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.PassengerGrid.Location = New System.Drawing.Point(0, 0)
        Me.PassengerGrid.Name = "PassengerGrid"
        Me.PassengerGrid.ReadOnly = True
        Me.PassengerGrid.RowHeaderWidth = 15
        Me.PassengerGrid.Size = New System.Drawing.Size(568, 112)
        Me.PassengerGrid.TabIndex = 0
        Me.PassengerGrid.TableStyles.AddRange(New System.Windows.Forms.DataGridTableStyle() {Me.DataGridTableStyle3})
        Me.PassengerGrid.Tag = "CONTROL"
        Me.DataGridTableStyle3.BackColor = System.Drawing.Color.LightYellow
        Me.DataGridTableStyle3.DataGrid = Me.PassengerGrid
        Me.DataGridTableStyle3.GridColumnStyles.AddRange(New System.Windows.Forms.DataGridColumnStyle() {Me.DataGridTextBoxColumn9, Me.DataGridTextBoxColumn18, Me.DataGridTextBoxColumn10})
        Me.DataGridTableStyle3.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.DataGridTableStyle3.MappingName = "istFapadTicketPassenger"
        Me.DataGridTableStyle3.ReadOnly = True
        Me.DataGridTableStyle3.RowHeaderWidth = 15
        Me.DataGridTextBoxColumn9.Format = ""
        Me.DataGridTextBoxColumn9.FormatInfo = Nothing
        Me.DataGridTextBoxColumn9.HeaderText = "Név"
        Me.DataGridTextBoxColumn9.MappingName = "fppass_Name"
        Me.DataGridTextBoxColumn9.Width = 150
        Me.DataGridTextBoxColumn18.Alignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.DataGridTextBoxColumn18.Format = ""
        Me.DataGridTextBoxColumn18.FormatInfo = Nothing
        Me.DataGridTextBoxColumn18.HeaderText = "Típus"
        Me.DataGridTextBoxColumn18.MappingName = "fppass_Type"
        Me.DataGridTextBoxColumn18.Width = 60
        Me.DataGridTextBoxColumn10.Format = ""
        Me.DataGridTextBoxColumn10.FormatInfo = Nothing
        Me.DataGridTextBoxColumn10.HeaderText = "Útlevélszám"
        Me.DataGridTextBoxColumn10.MappingName = "fppass_PasspNum"
        Me.DataGridTextBoxColumn10.Width = 101
        Me.Label36.Location = New System.Drawing.Point(8, 112)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(100, 16)
        Me.Label36.TabIndex = 44
        Me.Label36.Text = "Név:"
        Me.DeletePassengerBTN.Enabled = False
        Me.DeletePassengerBTN.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.DeletePassengerBTN.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.DeletePassengerBTN.ImageIndex = 2
        Me.DeletePassengerBTN.ImageList = Me.ImageList
        Me.DeletePassengerBTN.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.DeletePassengerBTN.Location = New System.Drawing.Point(472, 232)
        Me.DeletePassengerBTN.Name = "DeletePassengerBTN"
        Me.DeletePassengerBTN.Size = New System.Drawing.Size(88, 24)
        Me.DeletePassengerBTN.TabIndex = 56
        Me.DeletePassengerBTN.Tag = ""
        Me.DeletePassengerBTN.Text = "    Törlés"
        Me.CancelPassengerBTN.Enabled = False
        Me.CancelPassengerBTN.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.CancelPassengerBTN.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.CancelPassengerBTN.ImageIndex = 4
        Me.CancelPassengerBTN.ImageList = Me.ImageList
        Me.CancelPassengerBTN.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CancelPassengerBTN.Location = New System.Drawing.Point(472, 232)
        Me.CancelPassengerBTN.Name = "CancelPassengerBTN"
        Me.CancelPassengerBTN.Size = New System.Drawing.Size(88, 24)
        Me.CancelPassengerBTN.TabIndex = 57
        Me.CancelPassengerBTN.Tag = ""
        Me.CancelPassengerBTN.Text = "    Mégse"
        Me.CancelPassengerBTN.Visible = False
        Me.Label42.Location = New System.Drawing.Point(8, 184)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(144, 16)
        Me.Label42.TabIndex = 65
        Me.Label42.Text = "Útlevél érvényesség:"
        Me.FareTabPage.Controls.Add(Me.fpfare_ServiceFee)
        Me.FareTabPage.Controls.Add(Me.fpfare_Total)
        Me.FareTabPage.Controls.Add(Me.Label50)
        Me.FareTabPage.Controls.Add(Me.fpfare_TAX)
        Me.FareTabPage.Controls.Add(Me.Label49)
        Me.FareTabPage.Controls.Add(Me.fpfare_DFare)
        Me.FareTabPage.Controls.Add(Me.Label48)
        Me.FareTabPage.Controls.Add(Me.fpfare_BaseFare)
        Me.FareTabPage.Controls.Add(Me.Label47)
        Me.FareTabPage.Controls.Add(Me.fpfare_Type)
        Me.FareTabPage.Controls.Add(Me.ModifyFareBTN)
        Me.FareTabPage.Controls.Add(Me.AddNewFareBTN)
        Me.FareTabPage.Controls.Add(Me.SaveFareBTN)
        Me.FareTabPage.Controls.Add(Me.Label45)
        Me.FareTabPage.Controls.Add(Me.FareGrid)
        Me.FareTabPage.Controls.Add(Me.DeleteFareBTN)
        Me.FareTabPage.Controls.Add(Me.CancelFareBTN)
        Me.FareTabPage.Controls.Add(Me.fpfare_Num)
        Me.FareTabPage.Controls.Add(Me.Label46)
        Me.FareTabPage.Controls.Add(Me.Label51)
        Me.FareTabPage.Location = New System.Drawing.Point(4, 22)
        Me.FareTabPage.Name = "FareTabPage"
        Me.FareTabPage.Size = New System.Drawing.Size(568, 262)
        Me.FareTabPage.TabIndex = 3
        Me.FareTabPage.Text = "Díjak"
        Me.fpfare_ServiceFee.BackColor = System.Drawing.Color.LightYellow
        Me.fpfare_ServiceFee.CustomFormat = "#####,####0.#0"
        Me.fpfare_ServiceFee.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.FareView, "fpfare_ServiceFee"))
        Me.fpfare_ServiceFee.DataType = GetType(Decimal)
        Me.fpfare_ServiceFee.Enabled = False
        Me.fpfare_ServiceFee.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.fpfare_ServiceFee.FormatType = CType(2, C1.Win.C1Input.FormatTypeEnum)
        Me.fpfare_ServiceFee.Location = New System.Drawing.Point(120, 192)
        Me.fpfare_ServiceFee.Name = "fpfare_ServiceFee"
        Me.fpfare_ServiceFee.TabIndex = 73
        Me.fpfare_ServiceFee.Tag = "INPUT"
        Me.fpfare_ServiceFee.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.FareView.Table = Me.FapadTicketDS1.istFapadTicketFare
        Me.fpfare_Total.BackColor = System.Drawing.Color.LightYellow
        Me.fpfare_Total.CustomFormat = "#####,####0.#0"
        Me.fpfare_Total.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.FareView, "fpfare_Total"))
        Me.fpfare_Total.DataType = GetType(Decimal)
        Me.fpfare_Total.Enabled = False
        Me.fpfare_Total.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.fpfare_Total.FormatType = CType(2, C1.Win.C1Input.FormatTypeEnum)
        Me.fpfare_Total.Location = New System.Drawing.Point(120, 216)
        Me.fpfare_Total.Name = "fpfare_Total"
        Me.fpfare_Total.TabIndex = 72
        Me.fpfare_Total.Tag = Nothing
        Me.fpfare_Total.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Label50.Location = New System.Drawing.Point(8, 219)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(160, 16)
        Me.Label50.TabIndex = 71
        Me.Label50.Text = "Totál:"
        Me.fpfare_TAX.BackColor = System.Drawing.Color.LightYellow
        Me.fpfare_TAX.CustomFormat = "#####,####0.#0"
        Me.fpfare_TAX.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.FareView, "fpfare_Tax"))
        Me.fpfare_TAX.DataType = GetType(Decimal)
        Me.fpfare_TAX.Enabled = False
        Me.fpfare_TAX.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.fpfare_TAX.FormatType = CType(2, C1.Win.C1Input.FormatTypeEnum)
        Me.fpfare_TAX.Location = New System.Drawing.Point(120, 168)
        Me.fpfare_TAX.Name = "fpfare_TAX"
        Me.fpfare_TAX.TabIndex = 70
        Me.fpfare_TAX.Tag = "INPUT"
        Me.fpfare_TAX.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Label49.Location = New System.Drawing.Point(8, 171)
    End Sub

End Class
