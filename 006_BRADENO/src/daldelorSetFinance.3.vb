Imports System.Data.SqlClient
Imports FOLT.Common
Imports CaltaVik

Partial Public Class daldelorSetFinance
    Inherits CaltaVik.DataForm

#Region " Windows Form Designer generated code "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart2()
        Me.SqlUpdateCommand1.Parameters.Add(New SqlClient.SqlParameter("@center_FPinvoiceAirline", SqlDbType.[Bit], 1, "center_FPinvoiceAirline"))
        Me.SqlUpdateCommand1.Parameters.Add(New SqlClient.SqlParameter("@center_FPinvoiceRoute", SqlDbType.[Bit], 1, "center_FPinvoiceRoute"))
        Me.SqlUpdateCommand1.Parameters.Add(New SqlClient.SqlParameter("@center_FPinvoiceAsk", SqlDbType.[Bit], 1, "center_FPinvoiceAsk"))
        Me.SqlUpdateCommand1.Parameters.Add(New SqlClient.SqlParameter("@center_DefaultBSPWithPositionNumberPretence_UniId", SqlDbType.Int, 4, "center_DefaultBSPWithPositionNumberPretence_UniId"))
        Me.SqlUpdateCommand1.Parameters.Add(New SqlClient.SqlParameter("@center_InvoiceMustPrint", SqlDbType.[Bit], 1, "center_InvoiceMustPrint"))
        Me.SqlUpdateCommand1.Parameters.Add(New SqlClient.SqlParameter("@center_FTInvoiceAirline", SqlDbType.[Bit], 1, "center_FTInvoiceAirline"))
        Me.SqlUpdateCommand1.Parameters.Add(New SqlClient.SqlParameter("@center_CustomerInteriorBegin", SqlDbType.Int, 4, "center_CustomerInteriorBegin"))
        Me.SqlUpdateCommand1.Parameters.Add(New SqlClient.SqlParameter("@center_CustomerExteriorBegin", SqlDbType.Int, 4, "center_CustomerExteriorBegin"))
        Me.SqlUpdateCommand1.Parameters.Add(New SqlClient.SqlParameter("@center_AdvanceInteriorBegin", SqlDbType.Int, 4, "center_AdvanceInteriorBegin"))
        Me.SqlUpdateCommand1.Parameters.Add(New SqlClient.SqlParameter("@center_AdvanceExteriorBegin", SqlDbType.Int, 4, "center_AdvanceExteriorBegin"))
        Me.SqlUpdateCommand1.Parameters.Add(New SqlClient.SqlParameter("@center_PaymentrequestInteriorBegin", SqlDbType.Int, 4, "center_PaymentrequestInteriorBegin"))
        Me.SqlUpdateCommand1.Parameters.Add(New SqlClient.SqlParameter("@center_PaymentrequestExteriorBegin", SqlDbType.Int, 4, "center_PaymentrequestExteriorBegin"))
        Me.SqlUpdateCommand1.Parameters.Add(New SqlClient.SqlParameter("@center_OppressInteriorBegin", SqlDbType.Int, 4, "center_OppressInteriorBegin"))
        Me.SqlUpdateCommand1.Parameters.Add(New SqlClient.SqlParameter("@center_OppressExteriorBegin", SqlDbType.Int, 4, "center_OppressExteriorBegin"))
        Me.SqlUpdateCommand1.Parameters.Add(New SqlClient.SqlParameter("@center_IsResdetDateOnVoucher", SqlDbType.Bit, 1, "center_IsResdetDateOnVoucher"))
        Me.SqlUpdateCommand1.Parameters.Add(New SqlClient.SqlParameter("@center_XAirplusTextOnInvoice", SqlDbType.NText, 0, "center_XAirplusTextOnInvoice"))
        Me.SqlUpdateCommand1.Parameters.Add(New SqlClient.SqlParameter("@center_RouteToComment", SqlDbType.Bit, 1, "center_RouteToComment"))
        Me.SqlUpdateCommand1.Parameters.Add(New SqlClient.SqlParameter("@center_NorrivikFrom", SqlDbType.NVarChar, 50, "center_NorrivikFrom"))
        Me.SqlUpdateCommand1.Parameters.Add(New SqlClient.SqlParameter("@center_NorrivikEmail", SqlDbType.NVarChar, 50, "center_NorrivikEmail"))
        Me.SqlUpdateCommand1.Parameters.Add(New SqlClient.SqlParameter("@center_NorrivikSubject", SqlDbType.NVarChar, 200, "center_NorrivikSubject"))
        Me.SqlUpdateCommand1.Parameters.Add(New SqlClient.SqlParameter("@center_VATDetailVisible", SqlDbType.Bit, 1, "center_VATDetailVisible"))
        '
        'TabControl1
        '
        Me.TabControl1.Appearance = System.Windows.Forms.TabAppearance.FlatButtons
        Me.TabControl1.Controls.Add(Me.TabPage7)
        Me.TabControl1.Controls.Add(Me.FapadTabPage)
        Me.TabControl1.Controls.Add(Me.TabPage8)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TicketTabPage)
        Me.TabControl1.Controls.Add(Me.OtherTabPage)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.ItemSize = New System.Drawing.Size(42, 18)
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Multiline = True
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(474, 439)
        Me.TabControl1.TabIndex = 324
        Me.TabControl1.Tag = "CONTAINER"
        '
        'TabPage7
        '
        Me.TabPage7.Controls.Add(Me.center_InvoiceMustPrint)
        Me.TabPage7.Controls.Add(Me.center_PaypromptTextOnReservation)
        Me.TabPage7.Controls.Add(Me.center_inv_PriceIsZero)
        Me.TabPage7.Controls.Add(Me.center_CheckSupplierNumber)
        Me.TabPage7.Controls.Add(Me.center_ManualCashRegister)
        Me.TabPage7.Controls.Add(Me.center_PaySupplierAfterConfirmed)
        Me.TabPage7.Controls.Add(Me.center_StornoMustPrint)
        Me.TabPage7.Controls.Add(Me.center_PackageWithGeneralProfit)
        Me.TabPage7.Controls.Add(Me.center_NonPackageWithGeneralProfit)
        Me.TabPage7.Controls.Add(Me.GroupBox5)
        Me.TabPage7.Location = New System.Drawing.Point(4, 43)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Size = New System.Drawing.Size(466, 392)
        Me.TabPage7.TabIndex = 6
        Me.TabPage7.Tag = "100-CONTAINER"
        Me.TabPage7.Text = "Általános pénzügy"
        '
        'center_InvoiceMustPrint
        '
        Me.center_InvoiceMustPrint.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.ParentView, "center_InvoiceMustPrint"))
        Me.center_InvoiceMustPrint.Enabled = False
        Me.center_InvoiceMustPrint.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.center_InvoiceMustPrint.Location = New System.Drawing.Point(8, 80)
        Me.center_InvoiceMustPrint.Name = "center_InvoiceMustPrint"
        Me.center_InvoiceMustPrint.Size = New System.Drawing.Size(280, 16)
        Me.center_InvoiceMustPrint.TabIndex = 353
        Me.center_InvoiceMustPrint.Tag = "INPUT"
        Me.center_InvoiceMustPrint.Text = "Számlából kilépés csak nyomtatás után"
        '
        'center_PaypromptTextOnReservation
        '
        Me.center_PaypromptTextOnReservation.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.ParentView, "center_PaypromptTextOnReservation"))
        Me.center_PaypromptTextOnReservation.Location = New System.Drawing.Point(8, 200)
        Me.center_PaypromptTextOnReservation.Name = "center_PaypromptTextOnReservation"
        Me.center_PaypromptTextOnReservation.Size = New System.Drawing.Size(320, 16)
        Me.center_PaypromptTextOnReservation.TabIndex = 352
        Me.center_PaypromptTextOnReservation.Tag = "INPUT"
        Me.center_PaypromptTextOnReservation.Text = "Fizetési felszólítás szövegében utalás a foglalás törlésére"
        '
        'center_inv_PriceIsZero
        '
        Me.center_inv_PriceIsZero.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.CenterDS, "istCenter.center_inv_PriceIsZero"))
        Me.center_inv_PriceIsZero.Location = New System.Drawing.Point(8, 176)
        Me.center_inv_PriceIsZero.Name = "center_inv_PriceIsZero"
        Me.center_inv_PriceIsZero.Size = New System.Drawing.Size(408, 16)
        Me.center_inv_PriceIsZero.TabIndex = 351
        Me.center_inv_PriceIsZero.Tag = "INPUT"
        Me.center_inv_PriceIsZero.Text = "Pénzügyi rendezést nem igénylő fizetési módnál a fizetendő összeg legyen 0"
        '
        'center_CheckSupplierNumber
        '
        Me.center_CheckSupplierNumber.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.CenterDS, "istCenter.center_CheckSupplierNumber"))
        Me.center_CheckSupplierNumber.Location = New System.Drawing.Point(8, 152)
        Me.center_CheckSupplierNumber.Name = "center_CheckSupplierNumber"
        Me.center_CheckSupplierNumber.Size = New System.Drawing.Size(288, 16)
        Me.center_CheckSupplierNumber.TabIndex = 348
        Me.center_CheckSupplierNumber.Tag = "INPUT"
        Me.center_CheckSupplierNumber.Text = "Szállítói számla eredeti sorszámának figyelése"
        '
        'center_ManualCashRegister
        '
        Me.center_ManualCashRegister.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.ParentView, "center_ManualCashRegister"))
        Me.center_ManualCashRegister.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.center_ManualCashRegister.Location = New System.Drawing.Point(8, 128)
        Me.center_ManualCashRegister.Name = "center_ManualCashRegister"
        Me.center_ManualCashRegister.Size = New System.Drawing.Size(176, 16)
        Me.center_ManualCashRegister.TabIndex = 346
        Me.center_ManualCashRegister.Tag = "INPUT"
        Me.center_ManualCashRegister.Text = "Kézi pénztár"
        '
        'center_PaySupplierAfterConfirmed
        '
        Me.center_PaySupplierAfterConfirmed.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.ParentView, "center_PaySupplierAfterConfirmed"))
        Me.center_PaySupplierAfterConfirmed.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.center_PaySupplierAfterConfirmed.Location = New System.Drawing.Point(8, 104)
        Me.center_PaySupplierAfterConfirmed.Name = "center_PaySupplierAfterConfirmed"
        Me.center_PaySupplierAfterConfirmed.Size = New System.Drawing.Size(296, 16)
        Me.center_PaySupplierAfterConfirmed.TabIndex = 345
        Me.center_PaySupplierAfterConfirmed.Tag = "INPUT"
        Me.center_PaySupplierAfterConfirmed.Text = "Utalásos szállítói számla kifizetés csak igazolás után"
        '
        'center_StornoMustPrint
        '
        Me.center_StornoMustPrint.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.ParentView, "center_StornoMustPrint"))
        Me.center_StornoMustPrint.Enabled = False
        Me.center_StornoMustPrint.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.center_StornoMustPrint.Location = New System.Drawing.Point(8, 56)
        Me.center_StornoMustPrint.Name = "center_StornoMustPrint"
        Me.center_StornoMustPrint.Size = New System.Drawing.Size(280, 16)
        Me.center_StornoMustPrint.TabIndex = 344
        Me.center_StornoMustPrint.Tag = "INPUT"
        Me.center_StornoMustPrint.Text = "Stornó nyomtatványok nyomtatása kötelező"
        '
        'center_PackageWithGeneralProfit
        '
        Me.center_PackageWithGeneralProfit.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.ParentView, "center_PackageWithGeneralProfit"))
        Me.center_PackageWithGeneralProfit.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.center_PackageWithGeneralProfit.Location = New System.Drawing.Point(8, 32)
        Me.center_PackageWithGeneralProfit.Name = "center_PackageWithGeneralProfit"
        Me.center_PackageWithGeneralProfit.Size = New System.Drawing.Size(288, 16)
        Me.center_PackageWithGeneralProfit.TabIndex = 342
        Me.center_PackageWithGeneralProfit.Tag = "INPUT"
        Me.center_PackageWithGeneralProfit.Text = "Minden csomagos szolgáltatást ált. árréssel számol"
        '
        'center_NonPackageWithGeneralProfit
        '
        Me.center_NonPackageWithGeneralProfit.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.ParentView, "center_NonPackageWithGeneralProfit"))
        Me.center_NonPackageWithGeneralProfit.Enabled = False
        Me.center_NonPackageWithGeneralProfit.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.center_NonPackageWithGeneralProfit.Location = New System.Drawing.Point(8, 8)
        Me.center_NonPackageWithGeneralProfit.Name = "center_NonPackageWithGeneralProfit"
        Me.center_NonPackageWithGeneralProfit.Size = New System.Drawing.Size(336, 16)
        Me.center_NonPackageWithGeneralProfit.TabIndex = 343
        Me.center_NonPackageWithGeneralProfit.Tag = ""
        Me.center_NonPackageWithGeneralProfit.Text = "Nem csomagos szolgáltatást csomagban ált. árréssel számol"
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.Kedv3RB)
        Me.GroupBox5.Controls.Add(Me.Kedv2RB)
        Me.GroupBox5.Controls.Add(Me.Kedv1RB)
        Me.GroupBox5.Location = New System.Drawing.Point(8, 288)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(448, 64)
        Me.GroupBox5.TabIndex = 341
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Tag = "CONTAINER"
        Me.GroupBox5.Text = "Kedvezmény kezelése"
        '
        'Kedv3RB
        '
        Me.Kedv3RB.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Kedv3RB.Location = New System.Drawing.Point(256, 16)
        Me.Kedv3RB.Name = "Kedv3RB"
        Me.Kedv3RB.Size = New System.Drawing.Size(168, 16)
        Me.Kedv3RB.TabIndex = 2
        Me.Kedv3RB.Tag = "INPUT"
        Me.Kedv3RB.Text = "Árrést arányosan csökkenti"
        '
        'Kedv2RB
        '
        Me.Kedv2RB.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Kedv2RB.Location = New System.Drawing.Point(8, 40)
        Me.Kedv2RB.Name = "Kedv2RB"
        Me.Kedv2RB.Size = New System.Drawing.Size(144, 16)
        Me.Kedv2RB.TabIndex = 1
        Me.Kedv2RB.Tag = "INPUT"
        Me.Kedv2RB.Text = "Árrést nem csökkenti"
        '
        'Kedv1RB
        '
        Me.Kedv1RB.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Kedv1RB.Location = New System.Drawing.Point(8, 16)
        Me.Kedv1RB.Name = "Kedv1RB"
        Me.Kedv1RB.Size = New System.Drawing.Size(104, 16)
        Me.Kedv1RB.TabIndex = 0
        Me.Kedv1RB.Tag = "INPUT"
        Me.Kedv1RB.Text = "Árrést csökkenti"
        '
        'FapadTabPage
        '
        Me.FapadTabPage.Controls.Add(Me.center_fprealserv_TechId)
        Me.FapadTabPage.Controls.Add(Me.Label28)
        Me.FapadTabPage.Controls.Add(Me.GroupBox10)
        Me.FapadTabPage.Location = New System.Drawing.Point(4, 43)
        Me.FapadTabPage.Name = "FapadTabPage"
        Me.FapadTabPage.Size = New System.Drawing.Size(466, 392)
        Me.FapadTabPage.TabIndex = 8
        Me.FapadTabPage.Tag = "CONTAINER"
        Me.FapadTabPage.Text = "Fapados"
        '
        'center_fprealserv_TechId
        '
        Me.center_fprealserv_TechId.BackColor = System.Drawing.Color.LightYellow
        Me.center_fprealserv_TechId.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.ParentView, "center_fprealserv_TechId"))
        Me.center_fprealserv_TechId.DataSource = Me.RealservFapadView
        Me.center_fprealserv_TechId.DisplayMember = "realserv_Name"
        Me.center_fprealserv_TechId.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.center_fprealserv_TechId.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.center_fprealserv_TechId.Location = New System.Drawing.Point(152, 128)
        Me.center_fprealserv_TechId.Name = "center_fprealserv_TechId"
        Me.center_fprealserv_TechId.Size = New System.Drawing.Size(208, 21)
        Me.center_fprealserv_TechId.TabIndex = 328
        Me.center_fprealserv_TechId.Tag = "INPUT"
        Me.center_fprealserv_TechId.ValueMember = "realserv_TechId"
        '
        'RealservFapadView
        '
        Me.RealservFapadView.Table = Me.CenterDS.istRealizeService
        '
        'Label28
        '
        Me.Label28.Location = New System.Drawing.Point(16, 131)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(200, 16)
        Me.Label28.TabIndex = 329
        Me.Label28.Text = "Fapados számlaelem:"
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.center_FPinvoiceRoute)
        Me.GroupBox10.Controls.Add(Me.center_FPinvoiceRealizeService)
        Me.GroupBox10.Controls.Add(Me.center_FPinvoiceAsk)
        Me.GroupBox10.Controls.Add(Me.center_FPinvoiceAirline)
        Me.GroupBox10.Controls.Add(Me.center_FPinvoicePassanger)
        Me.GroupBox10.Controls.Add(Me.center_FPinvoiceNumber)
        Me.GroupBox10.Controls.Add(Me.FapadTicketInvoicePattern)
        Me.GroupBox10.Controls.Add(Me.Label30)
        Me.ErrorProvider.SetIconAlignment(Me.GroupBox10, System.Windows.Forms.ErrorIconAlignment.TopLeft)
        Me.GroupBox10.Location = New System.Drawing.Point(8, 8)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(448, 104)
        Me.GroupBox10.TabIndex = 327
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Tag = "CONTAINER"
        Me.GroupBox10.Text = "Számlatételek képzése (fapados)"
        '
        'center_FPinvoiceRoute
        '
        Me.center_FPinvoiceRoute.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.ParentView, "center_FPinvoiceRoute"))
        Me.center_FPinvoiceRoute.Location = New System.Drawing.Point(344, 24)
        Me.center_FPinvoiceRoute.Name = "center_FPinvoiceRoute"
        Me.center_FPinvoiceRoute.Size = New System.Drawing.Size(64, 16)
        Me.center_FPinvoiceRoute.TabIndex = 8
        Me.center_FPinvoiceRoute.Tag = "INPUT"
        Me.center_FPinvoiceRoute.Text = "Útvonal"
        '
        'center_FPinvoiceRealizeService
        '
        Me.center_FPinvoiceRealizeService.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.ParentView, "center_FPinvoiceRealizeService"))
        Me.center_FPinvoiceRealizeService.Location = New System.Drawing.Point(8, 24)
        Me.center_FPinvoiceRealizeService.Name = "center_FPinvoiceRealizeService"
        Me.center_FPinvoiceRealizeService.Size = New System.Drawing.Size(88, 16)
        Me.center_FPinvoiceRealizeService.TabIndex = 7
        Me.center_FPinvoiceRealizeService.Tag = "INPUT"
        Me.center_FPinvoiceRealizeService.Text = "Számlaelem"
        '
        'center_FPinvoiceAsk
        '
        Me.center_FPinvoiceAsk.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.ParentView, "center_FPinvoiceAsk"))
        Me.center_FPinvoiceAsk.Location = New System.Drawing.Point(8, 72)
        Me.center_FPinvoiceAsk.Name = "center_FPinvoiceAsk"
        Me.center_FPinvoiceAsk.Size = New System.Drawing.Size(360, 24)
        Me.center_FPinvoiceAsk.TabIndex = 6
        Me.center_FPinvoiceAsk.Tag = "INPUT"
        Me.center_FPinvoiceAsk.Text = "Minden számlakészítésnél rákérdez"
        '
        'center_FPinvoiceAirline
        '
        Me.center_FPinvoiceAirline.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.ParentView, "center_FPinvoiceAirline"))
        Me.center_FPinvoiceAirline.Location = New System.Drawing.Point(248, 24)
        Me.center_FPinvoiceAirline.Name = "center_FPinvoiceAirline"
        Me.center_FPinvoiceAirline.Size = New System.Drawing.Size(88, 16)
        Me.center_FPinvoiceAirline.TabIndex = 4
        Me.center_FPinvoiceAirline.Tag = "INPUT"
        Me.center_FPinvoiceAirline.Text = "Légitársaság"
        '
        'center_FPinvoicePassanger
        '
        Me.center_FPinvoicePassanger.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.ParentView, "center_FPinvoicePassanger"))
        Me.center_FPinvoicePassanger.Location = New System.Drawing.Point(176, 24)
        Me.center_FPinvoicePassanger.Name = "center_FPinvoicePassanger"
        Me.center_FPinvoicePassanger.Size = New System.Drawing.Size(72, 16)
        Me.center_FPinvoicePassanger.TabIndex = 3
        Me.center_FPinvoicePassanger.Tag = "INPUT"
        Me.center_FPinvoicePassanger.Text = "Utasnév"
        '
        'center_FPinvoiceNumber
        '
        Me.center_FPinvoiceNumber.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.ParentView, "center_FPinvoiceNumber"))
        Me.center_FPinvoiceNumber.Location = New System.Drawing.Point(96, 24)
        Me.center_FPinvoiceNumber.Name = "center_FPinvoiceNumber"
        Me.center_FPinvoiceNumber.Size = New System.Drawing.Size(80, 16)
        Me.center_FPinvoiceNumber.TabIndex = 2
        Me.center_FPinvoiceNumber.Tag = "INPUT"
        Me.center_FPinvoiceNumber.Text = "R.lokátor"
        '
        'FapadTicketInvoicePattern
        '
        Me.FapadTicketInvoicePattern.BackColor = System.Drawing.Color.LightYellow
        Me.ErrorProvider.SetError(Me.FapadTicketInvoicePattern, "jjj")
        Me.FapadTicketInvoicePattern.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ErrorProvider.SetIconAlignment(Me.FapadTicketInvoicePattern, System.Windows.Forms.ErrorIconAlignment.MiddleLeft)
        Me.FapadTicketInvoicePattern.Location = New System.Drawing.Point(56, 48)
        Me.FapadTicketInvoicePattern.Name = "FapadTicketInvoicePattern"
        Me.FapadTicketInvoicePattern.ReadOnly = True
        Me.FapadTicketInvoicePattern.Size = New System.Drawing.Size(384, 20)
        Me.FapadTicketInvoicePattern.TabIndex = 1
        Me.FapadTicketInvoicePattern.Tag = "INPUT"
        Me.FapadTicketInvoicePattern.Text = "FapadTicketInvoicePattern"
        '
        'Label30
        '
        Me.Label30.Location = New System.Drawing.Point(8, 51)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(136, 16)
        Me.Label30.TabIndex = 0
        Me.Label30.Text = "Minta:"
        '
        'TabPage8
        '
        Me.TabPage8.Controls.Add(Me.center_UseCorrectionInvoice)
        Me.TabPage8.Location = New System.Drawing.Point(4, 43)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Size = New System.Drawing.Size(466, 392)
        Me.TabPage8.TabIndex = 7
        Me.TabPage8.Tag = "CONTAINER"
        Me.TabPage8.Text = "Helyesbítőszámla"
        '
        'center_UseCorrectionInvoice
        '
        Me.center_UseCorrectionInvoice.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.ParentView, "center_UseCorrectionInvoice"))
        Me.center_UseCorrectionInvoice.Location = New System.Drawing.Point(16, 16)
        Me.center_UseCorrectionInvoice.Name = "center_UseCorrectionInvoice"
        Me.center_UseCorrectionInvoice.Size = New System.Drawing.Size(360, 24)
        Me.center_UseCorrectionInvoice.TabIndex = 0
        Me.center_UseCorrectionInvoice.Tag = "INPUT"
        Me.center_UseCorrectionInvoice.Text = "Helyesbítőszámla használata"
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.center_tokenstat_UniId_OnReceipt)
        Me.TabPage2.Controls.Add(Me.center_tokenstat_UniId_OnInvoice)
        Me.TabPage2.Controls.Add(Me.Label24)
        Me.TabPage2.Controls.Add(Me.Label23)
        Me.TabPage2.Controls.Add(Me.center_InvoicePaymentrequest)
        Me.TabPage2.Controls.Add(Me.center_PaqReqUseContractPrice)
        Me.TabPage2.Controls.Add(Me.center_GenerateAdvanceInvoice)
        Me.TabPage2.Controls.Add(Me.center_TokenCode)
        Me.TabPage2.Controls.Add(Me.ComboBox1)
        Me.TabPage2.Controls.Add(Me.Label4)
        Me.TabPage2.Location = New System.Drawing.Point(4, 43)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Size = New System.Drawing.Size(466, 392)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Tag = "106-CONTAINER"
        Me.TabPage2.Text = "Fizbekérő és utalvány"
        '
        'center_tokenstat_UniId_OnReceipt
        '
        Me.center_tokenstat_UniId_OnReceipt.BackColor = System.Drawing.Color.LightYellow
        Me.center_tokenstat_UniId_OnReceipt.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.ParentView, "center_tokenstat_UniId_OnReceipt"))
        Me.center_tokenstat_UniId_OnReceipt.DataSource = Me.TokenStatusReceiptView
        Me.center_tokenstat_UniId_OnReceipt.DisplayMember = "tokenstat_Name"
        Me.center_tokenstat_UniId_OnReceipt.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.center_tokenstat_UniId_OnReceipt.DropDownWidth = 200
        Me.center_tokenstat_UniId_OnReceipt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.center_tokenstat_UniId_OnReceipt.ForeColor = System.Drawing.SystemColors.ControlText
        Me.center_tokenstat_UniId_OnReceipt.ItemHeight = 13
        Me.center_tokenstat_UniId_OnReceipt.Location = New System.Drawing.Point(224, 160)
        Me.center_tokenstat_UniId_OnReceipt.Name = "center_tokenstat_UniId_OnReceipt"
        Me.center_tokenstat_UniId_OnReceipt.Size = New System.Drawing.Size(232, 21)
        Me.center_tokenstat_UniId_OnReceipt.TabIndex = 344
        Me.center_tokenstat_UniId_OnReceipt.Tag = "INPUT"
        Me.center_tokenstat_UniId_OnReceipt.ValueMember = "tokenstat_UniId"
        '
        'TokenStatusReceiptView
        '
        Me.TokenStatusReceiptView.Table = Me.CenterDS.istTokenStatus
        '
        'center_tokenstat_UniId_OnInvoice
        '
        Me.center_tokenstat_UniId_OnInvoice.BackColor = System.Drawing.Color.LightYellow
        Me.center_tokenstat_UniId_OnInvoice.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.ParentView, "center_tokenstat_UniId_OnInvoice"))
        Me.center_tokenstat_UniId_OnInvoice.DataSource = Me.TokenStatusInvoiceView
        Me.center_tokenstat_UniId_OnInvoice.DisplayMember = "tokenstat_Name"
        Me.center_tokenstat_UniId_OnInvoice.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.center_tokenstat_UniId_OnInvoice.DropDownWidth = 200
        Me.center_tokenstat_UniId_OnInvoice.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.center_tokenstat_UniId_OnInvoice.ForeColor = System.Drawing.SystemColors.ControlText
        Me.center_tokenstat_UniId_OnInvoice.ItemHeight = 13
        Me.center_tokenstat_UniId_OnInvoice.Location = New System.Drawing.Point(224, 136)
        Me.center_tokenstat_UniId_OnInvoice.Name = "center_tokenstat_UniId_OnInvoice"
        Me.center_tokenstat_UniId_OnInvoice.Size = New System.Drawing.Size(232, 21)
        Me.center_tokenstat_UniId_OnInvoice.TabIndex = 343
        Me.center_tokenstat_UniId_OnInvoice.Tag = "INPUT"
        Me.center_tokenstat_UniId_OnInvoice.ValueMember = "tokenstat_UniId"
        '
        'TokenStatusInvoiceView
        '
        Me.TokenStatusInvoiceView.Table = Me.CenterDS.istTokenStatus
        '
        'Label24
        '
        Me.Label24.Location = New System.Drawing.Point(8, 163)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(304, 16)
        Me.Label24.TabIndex = 342
        Me.Label24.Text = "Utalványok státusza bizonylatkészítés után:"
        '
        'Label23
        '
        Me.Label23.Location = New System.Drawing.Point(8, 139)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(304, 16)
        Me.Label23.TabIndex = 341
        Me.Label23.Text = "Utalványok státusza számlakiállítás után:"
        '
        'center_InvoicePaymentrequest
        '
        Me.center_InvoicePaymentrequest.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.ParentView, "center_InvoicePaymentrequest"))
        Me.center_InvoicePaymentrequest.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.center_InvoicePaymentrequest.Location = New System.Drawing.Point(16, 16)
        Me.center_InvoicePaymentrequest.Name = "center_InvoicePaymentrequest"
        Me.center_InvoicePaymentrequest.Size = New System.Drawing.Size(136, 16)
        Me.center_InvoicePaymentrequest.TabIndex = 334
        Me.center_InvoicePaymentrequest.Tag = "INPUT"
        Me.center_InvoicePaymentrequest.Text = "Fizetésbekérő"
        '
        'center_PaqReqUseContractPrice
        '
        Me.center_PaqReqUseContractPrice.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.ParentView, "center_PaqReqUseContractPrice"))
        Me.center_PaqReqUseContractPrice.Location = New System.Drawing.Point(16, 40)
        Me.center_PaqReqUseContractPrice.Name = "center_PaqReqUseContractPrice"
        Me.center_PaqReqUseContractPrice.Size = New System.Drawing.Size(224, 16)
        Me.center_PaqReqUseContractPrice.TabIndex = 335
        Me.center_PaqReqUseContractPrice.Tag = "INPUT"
        Me.center_PaqReqUseContractPrice.Text = "Fizbekérőn nem számlázandó tételek"
        '
        'center_GenerateAdvanceInvoice
        '
        Me.center_GenerateAdvanceInvoice.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.ParentView, "center_GenerateAdvanceInvoice"))
        Me.center_GenerateAdvanceInvoice.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.center_GenerateAdvanceInvoice.Location = New System.Drawing.Point(16, 64)
        Me.center_GenerateAdvanceInvoice.Name = "center_GenerateAdvanceInvoice"
        Me.center_GenerateAdvanceInvoice.Size = New System.Drawing.Size(152, 16)
        Me.center_GenerateAdvanceInvoice.TabIndex = 336
        Me.center_GenerateAdvanceInvoice.Tag = "INPUT"
        Me.center_GenerateAdvanceInvoice.Text = "Előlegszámla generálás"
        '
        'center_TokenCode
        '
        Me.center_TokenCode.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.ParentView, "center_TokenCode"))
        Me.center_TokenCode.Enabled = False
        Me.center_TokenCode.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.center_TokenCode.Location = New System.Drawing.Point(16, 88)
        Me.center_TokenCode.Name = "center_TokenCode"
        Me.center_TokenCode.Size = New System.Drawing.Size(288, 16)
        Me.center_TokenCode.TabIndex = 333
        Me.center_TokenCode.Tag = "INPUT"
        Me.center_TokenCode.Text = "Saját utalványoknál ellenőrző kód használata"
        '
        'ComboBox1
        '
        Me.ComboBox1.BackColor = System.Drawing.Color.LightYellow
        Me.ComboBox1.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.ParentView, "center_tokeninvtype_UniId"))
        Me.ComboBox1.DataSource = Me.CenterDS.istInvoiceType
        Me.ComboBox1.DisplayMember = "invtype_Name"
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.DropDownWidth = 200
        Me.ComboBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.ComboBox1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ComboBox1.ItemHeight = 13
        Me.ComboBox1.Location = New System.Drawing.Point(224, 112)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(232, 21)
        Me.ComboBox1.TabIndex = 330
        Me.ComboBox1.Tag = "INPUT"
        Me.ComboBox1.ValueMember = "invtype_UniId"
        '
        'Label4
        '
        Me.Label4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label4.Location = New System.Drawing.Point(8, 115)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(152, 16)
        Me.Label4.TabIndex = 329
        Me.Label4.Text = "Utazási utalvány bizonylata:"
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.center_VATDetailVisible)
        Me.TabPage1.Controls.Add(Me.center_InvoiceInHeader)
        Me.TabPage1.Controls.Add(Me.GroupBox1)
        Me.TabPage1.Controls.Add(Me.center_InvoiceAdvance)
        Me.TabPage1.Controls.Add(Me.center_DetailedAdvanceInvoice)
        Me.TabPage1.Controls.Add(Me.center_DetailedInvoice)
        Me.TabPage1.Controls.Add(Me.center_ShowPaymentInvoice)
        Me.TabPage1.Controls.Add(Me.center_ShowMite)
        Me.TabPage1.Controls.Add(Me.center_CheckonInvoice)
        Me.TabPage1.Controls.Add(Me.center_InvoiceOppress)
        Me.TabPage1.Controls.Add(Me.GroupBox4)
        Me.TabPage1.Controls.Add(Me.center_InvoiceMargin)
        Me.TabPage1.Controls.Add(Me.center_InvoiceWithoutInsurance)
        Me.TabPage1.Controls.Add(Me.center_InvoiceRequired)
        Me.TabPage1.Controls.Add(Me.center_ReceiptRequired)
        Me.TabPage1.Controls.Add(Me.center_CashReceiptandInvoice)
        Me.TabPage1.Controls.Add(Me.center_InvoiceandCashReceipt)
        Me.TabPage1.Location = New System.Drawing.Point(4, 43)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(466, 392)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Tag = "101-CONTAINER"
        Me.TabPage1.Text = "Előlegszámla és számla"
        '
        'center_VATDetailVisible
        '
        Me.center_VATDetailVisible.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.ParentView, "center_VATDetailVisible"))
        Me.center_VATDetailVisible.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.center_VATDetailVisible.Location = New System.Drawing.Point(8, 176)
        Me.center_VATDetailVisible.Name = "center_VATDetailVisible"
        Me.center_VATDetailVisible.Size = New System.Drawing.Size(264, 32)
        Me.center_VATDetailVisible.TabIndex = 340
        Me.center_VATDetailVisible.Tag = "130-INPUT"
        Me.center_VATDetailVisible.Text = "Csomagos előleg számlán és számlán legyen áfa bontás"
        '
        'center_InvoiceInHeader
        '
        Me.center_InvoiceInHeader.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.CenterDS, "istCenter.center_InvoiceInHeader"))
        Me.center_InvoiceInHeader.Location = New System.Drawing.Point(8, 32)
        Me.center_InvoiceInHeader.Name = "center_InvoiceInHeader"
        Me.center_InvoiceInHeader.Size = New System.Drawing.Size(224, 16)
        Me.center_InvoiceInHeader.TabIndex = 339
        Me.center_InvoiceInHeader.Tag = "INPUT"
        Me.center_InvoiceInHeader.Text = "Előlegszámla fejlécben ""Számla"" felirat"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label14)
        Me.GroupBox1.Controls.Add(Me.Label13)
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.center_RightMargin)
        Me.GroupBox1.Controls.Add(Me.center_LeftMargin)
        Me.GroupBox1.Controls.Add(Me.center_BottomMargin)
        Me.GroupBox1.Controls.Add(Me.center_TopMargin)
        Me.GroupBox1.Location = New System.Drawing.Point(8, 208)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(256, 112)
        Me.GroupBox1.TabIndex = 338
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Tag = "CONTAINER"
        Me.GroupBox1.Text = "Előlegszámla és számla margói"
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(224, 88)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(24, 16)
        Me.Label14.TabIndex = 11
        Me.Label14.Text = "mm"
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(224, 64)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(24, 16)
        Me.Label13.TabIndex = 10
        Me.Label13.Text = "mm"
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(224, 40)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(24, 16)
        Me.Label12.TabIndex = 9
        Me.Label12.Text = "mm"
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(224, 16)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(24, 16)
        Me.Label11.TabIndex = 8
        Me.Label11.Text = "mm"
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(8, 64)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(120, 16)
        Me.Label9.TabIndex = 7
        Me.Label9.Text = "Bal oldali:"
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(8, 88)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(120, 16)
        Me.Label8.TabIndex = 6
        Me.Label8.Text = "Jobb oldali:"
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(8, 43)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(120, 16)
        Me.Label7.TabIndex = 5
        Me.Label7.Text = "Alsó:"
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(8, 19)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(120, 16)
        Me.Label6.TabIndex = 4
        Me.Label6.Text = "Felső:"
        '
        'center_RightMargin
        '
        Me.center_RightMargin.BackColor = System.Drawing.Color.LightYellow
        Me.center_RightMargin.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ParentView, "center_RightMargin"))
        Me.center_RightMargin.DataType = GetType(Integer)
        Me.center_RightMargin.Enabled = False
        Me.center_RightMargin.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.center_RightMargin.Location = New System.Drawing.Point(128, 88)
        Me.center_RightMargin.Name = "center_RightMargin"
        Me.center_RightMargin.Size = New System.Drawing.Size(96, 20)
        Me.center_RightMargin.TabIndex = 3
        Me.center_RightMargin.Tag = "INPUT"
        Me.center_RightMargin.VisibleButtons = C1.Win.C1Input.DropDownControlButtonFlags.UpDown
        '
        'center_LeftMargin
        '
        Me.center_LeftMargin.BackColor = System.Drawing.Color.LightYellow
        Me.center_LeftMargin.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ParentView, "center_LeftMargin"))
        Me.center_LeftMargin.DataType = GetType(Integer)
        Me.center_LeftMargin.Enabled = False
        Me.center_LeftMargin.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.center_LeftMargin.Location = New System.Drawing.Point(128, 64)
        Me.center_LeftMargin.Name = "center_LeftMargin"
        Me.center_LeftMargin.Size = New System.Drawing.Size(96, 20)
        Me.center_LeftMargin.TabIndex = 2
        Me.center_LeftMargin.Tag = "INPUT"
        Me.center_LeftMargin.VisibleButtons = C1.Win.C1Input.DropDownControlButtonFlags.UpDown
        '
        'center_BottomMargin
        '
        Me.center_BottomMargin.BackColor = System.Drawing.Color.LightYellow
        Me.center_BottomMargin.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ParentView, "center_BottomMargin"))
        Me.center_BottomMargin.DataType = GetType(Integer)
        Me.center_BottomMargin.Enabled = False
        Me.center_BottomMargin.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.center_BottomMargin.Location = New System.Drawing.Point(128, 40)
        Me.center_BottomMargin.Name = "center_BottomMargin"
    End Sub

#End Region
End Class
