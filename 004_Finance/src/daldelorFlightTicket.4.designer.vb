Partial Public Class daldelorFlightTicket
    Inherits CaltaVik.DataForm

#Region " Windows Form Designer generated code "

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(daldelorFlightTicket))
        '
        'c_ft_PassangerType
        '
        Me.c_ft_PassangerType.Location = New System.Drawing.Point(200, 136)
        Me.c_ft_PassangerType.Name = "c_ft_PassangerType"
        Me.c_ft_PassangerType.Size = New System.Drawing.Size(104, 21)
        Me.c_ft_PassangerType.TabIndex = 40
        Me.c_ft_PassangerType.Tag = "INPUT"
        '
        'c_ft_Number
        '
        Me.c_ft_Number.BackColor = System.Drawing.Color.LightYellow
        Me.c_ft_Number.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.c_ft_Number.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParentView, "ft_Number"))
        Me.ErrorProvider.SetError(Me.c_ft_Number, "jjj")
        Me.c_ft_Number.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ErrorProvider.SetIconAlignment(Me.c_ft_Number, System.Windows.Forms.ErrorIconAlignment.MiddleLeft)
        Me.ErrorProvider.SetIconPadding(Me.c_ft_Number, 4)
        Me.c_ft_Number.Location = New System.Drawing.Point(48, 112)
        Me.c_ft_Number.MaxLength = 10
        Me.c_ft_Number.Name = "c_ft_Number"
        Me.c_ft_Number.Size = New System.Drawing.Size(80, 20)
        Me.c_ft_Number.TabIndex = 10
        Me.c_ft_Number.Tag = "INPUT-SEARCH"
        Me.c_ft_Number.Text = "C_FT_NUMBER"
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(48, 163)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(100, 16)
        Me.Label5.TabIndex = 269
        Me.Label5.Text = "Jegytípus:"
        '
        'c_ft_Type
        '
        Me.c_ft_Type.BackColor = System.Drawing.Color.LightYellow
        Me.c_ft_Type.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.ParentView, "ft_Type"))
        Me.c_ft_Type.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ErrorProvider.SetError(Me.c_ft_Type, "jjj")
        Me.c_ft_Type.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ErrorProvider.SetIconPadding(Me.c_ft_Type, -196)
        Me.c_ft_Type.Location = New System.Drawing.Point(128, 160)
        Me.c_ft_Type.Name = "c_ft_Type"
        Me.c_ft_Type.Size = New System.Drawing.Size(176, 21)
        Me.c_ft_Type.TabIndex = 50
        Me.c_ft_Type.Tag = "INPUT"
        '
        'c_ft_ExchangeNumber
        '
        Me.c_ft_ExchangeNumber.BackColor = System.Drawing.Color.LightYellow
        Me.c_ft_ExchangeNumber.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParentView, "ft_ExchangeNumber"))
        Me.c_ft_ExchangeNumber.Enabled = False
        Me.c_ft_ExchangeNumber.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.c_ft_ExchangeNumber.Location = New System.Drawing.Point(304, 160)
        Me.c_ft_ExchangeNumber.Name = "c_ft_ExchangeNumber"
        Me.c_ft_ExchangeNumber.Size = New System.Drawing.Size(80, 20)
        Me.c_ft_ExchangeNumber.TabIndex = 60
        Me.c_ft_ExchangeNumber.Tag = "INPUT"
        Me.c_ft_ExchangeNumber.Text = "c_ft_ExchangeNumber"
        '
        'InvoicedTooCB
        '
        Me.InvoicedTooCB.Location = New System.Drawing.Point(336, 136)
        Me.InvoicedTooCB.Name = "InvoicedTooCB"
        Me.InvoicedTooCB.Size = New System.Drawing.Size(136, 24)
        Me.InvoicedTooCB.TabIndex = 270
        Me.InvoicedTooCB.Tag = "CONTROL"
        Me.InvoicedTooCB.Text = "Számlázottakat is"
        '
        'InactiveTooCB
        '
        Me.InactiveTooCB.Location = New System.Drawing.Point(336, 112)
        Me.InactiveTooCB.Name = "InactiveTooCB"
        Me.InactiveTooCB.Size = New System.Drawing.Size(136, 24)
        Me.InactiveTooCB.TabIndex = 271
        Me.InactiveTooCB.Tag = "CONTROL"
        Me.InactiveTooCB.Text = "Inaktívakat is"
        '
        'RefundButton
        '
        Me.RefundButton.Enabled = False
        Me.RefundButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.RefundButton.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RefundButton.Location = New System.Drawing.Point(472, 160)
        Me.RefundButton.Name = "RefundButton"
        Me.RefundButton.Size = New System.Drawing.Size(96, 20)
        Me.RefundButton.TabIndex = 272
        Me.RefundButton.Text = "Visszatérítés"
        Me.RefundButton.Visible = False
        '
        'VoidButton
        '
        Me.VoidButton.Enabled = False
        Me.VoidButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.VoidButton.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.VoidButton.Location = New System.Drawing.Point(472, 136)
        Me.VoidButton.Name = "VoidButton"
        Me.VoidButton.Size = New System.Drawing.Size(96, 20)
        Me.VoidButton.TabIndex = 273
        Me.VoidButton.Text = "Lerontás"
        Me.VoidButton.Visible = False
        '
        'CheckDigitTick
        '
        Me.CheckDigitTick.Image = CType(resources.GetObject("CheckDigitTick.Image"), System.Drawing.Image)
        Me.CheckDigitTick.Location = New System.Drawing.Point(112, 136)
        Me.CheckDigitTick.Name = "CheckDigitTick"
        Me.CheckDigitTick.Size = New System.Drawing.Size(16, 16)
        Me.CheckDigitTick.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.CheckDigitTick.TabIndex = 274
        Me.CheckDigitTick.TabStop = False
        Me.CheckDigitTick.Visible = False
        '
        'FlightTicketPaymentDA
        '
        Me.FlightTicketPaymentDA.DeleteCommand = Me.SqlDeleteCommand4
        Me.FlightTicketPaymentDA.InsertCommand = Me.SqlInsertCommand4
        Me.FlightTicketPaymentDA.SelectCommand = Me.SqlSelectCommand4
        Me.FlightTicketPaymentDA.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "istFlightTicketPayment", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("ftpay_UniId", "ftpay_UniId"), New System.Data.Common.DataColumnMapping("ftpay_ft_UniId", "ftpay_ft_UniId"), New System.Data.Common.DataColumnMapping("ftpay_PaymentCode", "ftpay_PaymentCode"), New System.Data.Common.DataColumnMapping("ftpay_Amount", "ftpay_Amount"), New System.Data.Common.DataColumnMapping("ftpay_CreditCardType", "ftpay_CreditCardType"), New System.Data.Common.DataColumnMapping("ftpay_CreditCardNumber", "ftpay_CreditCardNumber"), New System.Data.Common.DataColumnMapping("ftpay_CreditCardExpiry", "ftpay_CreditCardExpiry"), New System.Data.Common.DataColumnMapping("ftpay_CreditCardApproval", "ftpay_CreditCardApproval")})})
        Me.FlightTicketPaymentDA.UpdateCommand = Me.SqlUpdateCommand4
        '
        'SqlDeleteCommand4
        '
        Me.SqlDeleteCommand4.CommandText = "[istFlightTicketPaymentSP_Delete]"
        Me.SqlDeleteCommand4.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlDeleteCommand4.Connection = Me.Connection
        Me.SqlDeleteCommand4.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlDeleteCommand4.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_ftpay_UniId", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ftpay_UniId", System.Data.DataRowVersion.Original, Nothing))
        '
        'SqlInsertCommand4
        '
        Me.SqlInsertCommand4.CommandText = "[istFlightTicketPaymentSP_Insert]"
        Me.SqlInsertCommand4.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlInsertCommand4.Connection = Me.Connection
        Me.SqlInsertCommand4.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlInsertCommand4.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ftpay_ft_UniId", System.Data.SqlDbType.Int, 4, "ftpay_ft_UniId"))
        Me.SqlInsertCommand4.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ftpay_paymode_UniId", System.Data.SqlDbType.Int, 4, "ftpay_paymode_UniId"))
        Me.SqlInsertCommand4.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ftpay_Amount", System.Data.SqlDbType.Decimal, 9, System.Data.ParameterDirection.Input, False, CType(12, Byte), CType(2, Byte), "ftpay_Amount", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlInsertCommand4.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ftpay_CreditCardType", System.Data.SqlDbType.VarChar, 2, "ftpay_CreditCardType"))
        Me.SqlInsertCommand4.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ftpay_CreditCardNumber", System.Data.SqlDbType.NVarChar, 25, "ftpay_CreditCardNumber"))
        Me.SqlInsertCommand4.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ftpay_CreditCardExpiry", System.Data.SqlDbType.DateTime, 8, "ftpay_CreditCardExpiry"))
        Me.SqlInsertCommand4.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ftpay_CreditCardApproval", System.Data.SqlDbType.NVarChar, 10, "ftpay_CreditCardApproval"))
        '
        'SqlSelectCommand4
        '
        Me.SqlSelectCommand4.CommandText = "[istFlightTicketPaymentSP_Select]"
        Me.SqlSelectCommand4.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlSelectCommand4.Connection = Me.Connection
        Me.SqlSelectCommand4.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlSelectCommand4.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ftpay_ft_UniId", System.Data.SqlDbType.Int, 4, "ftpay_ft_UniId"))
        '
        'SqlUpdateCommand4
        '
        Me.SqlUpdateCommand4.CommandText = "[istFlightTicketPaymentSP_Update]"
        Me.SqlUpdateCommand4.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlUpdateCommand4.Connection = Me.Connection
        Me.SqlUpdateCommand4.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlUpdateCommand4.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ftpay_ft_UniId", System.Data.SqlDbType.Int, 4, "ftpay_ft_UniId"))
        Me.SqlUpdateCommand4.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ftpay_paymode_UniId", System.Data.SqlDbType.Int, 4, "ftpay_paymode_UniId"))
        Me.SqlUpdateCommand4.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ftpay_Amount", System.Data.SqlDbType.Decimal, 9, System.Data.ParameterDirection.Input, False, CType(12, Byte), CType(2, Byte), "ftpay_Amount", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlUpdateCommand4.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ftpay_CreditCardType", System.Data.SqlDbType.VarChar, 2, "ftpay_CreditCardType"))
        Me.SqlUpdateCommand4.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ftpay_CreditCardNumber", System.Data.SqlDbType.NVarChar, 25, "ftpay_CreditCardNumber"))
        Me.SqlUpdateCommand4.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ftpay_CreditCardExpiry", System.Data.SqlDbType.DateTime, 8, "ftpay_CreditCardExpiry"))
        Me.SqlUpdateCommand4.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ftpay_CreditCardApproval", System.Data.SqlDbType.NVarChar, 10, "ftpay_CreditCardApproval"))
        Me.SqlUpdateCommand4.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_ftpay_UniId", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ftpay_UniId", System.Data.DataRowVersion.Original, Nothing))
        Me.SqlUpdateCommand4.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ftpay_UniId", System.Data.SqlDbType.Int, 4, "ftpay_UniId"))
        '
        'ft_ConnectingNumber
        '
        Me.ft_ConnectingNumber.BackColor = System.Drawing.Color.LightYellow
        Me.ft_ConnectingNumber.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.ft_ConnectingNumber.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParentView, "ft_ConnectingNumber"))
        Me.ft_ConnectingNumber.Enabled = False
        Me.ft_ConnectingNumber.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ErrorProvider.SetIconAlignment(Me.ft_ConnectingNumber, System.Windows.Forms.ErrorIconAlignment.MiddleLeft)
        Me.ErrorProvider.SetIconPadding(Me.ft_ConnectingNumber, 4)
        Me.ft_ConnectingNumber.Location = New System.Drawing.Point(432, 160)
        Me.ft_ConnectingNumber.MaxLength = 10
        Me.ft_ConnectingNumber.Name = "ft_ConnectingNumber"
        Me.ft_ConnectingNumber.Size = New System.Drawing.Size(23, 20)
        Me.ft_ConnectingNumber.TabIndex = 275
        Me.ft_ConnectingNumber.Tag = "INPUT"
        Me.ft_ConnectingNumber.Text = "FT_CONNECTINGNUMBER"
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Location = New System.Drawing.Point(392, 163)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(36, 16)
        Me.Label54.TabIndex = 276
        Me.Label54.Text = "Csatl.:"
        '
        'NoOriginLabel
        '
        Me.NoOriginLabel.AutoSize = True
        Me.NoOriginLabel.ForeColor = System.Drawing.Color.Red
        Me.NoOriginLabel.Location = New System.Drawing.Point(304, 184)
        Me.NoOriginLabel.Name = "NoOriginLabel"
        Me.NoOriginLabel.Size = New System.Drawing.Size(153, 16)
        Me.NoOriginLabel.TabIndex = 277
        Me.NoOriginLabel.Text = "Az eredeti jegy nem található."
        Me.NoOriginLabel.Visible = False
        '
        'daldelorFlightTicket
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(578, 639)
        Me.Controls.Add(Me.NoOriginLabel)
        Me.Controls.Add(Me.ft_ConnectingNumber)
        Me.Controls.Add(Me.CheckDigitTick)
        Me.Controls.Add(Me.VoidButton)
        Me.Controls.Add(Me.RefundButton)
        Me.Controls.Add(Me.InvoicedTooCB)
        Me.Controls.Add(Me.c_ft_ExchangeNumber)
        Me.Controls.Add(Me.c_ft_Type)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.c_ft_Number)
        Me.Controls.Add(Me.c_ft_PassangerType)
        Me.Controls.Add(Me.CheckDigitNE)
        Me.Controls.Add(Me.FlightTicketGrid)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.c_ft_PassangerName)
        Me.Controls.Add(Me.Label46)
        Me.Controls.Add(Me.Label45)
        Me.Controls.Add(Me.FilterOnBTN)
        Me.Controls.Add(Me.FilterOffBTN)
        Me.Controls.Add(Me.InactiveTooCB)
        Me.Controls.Add(Me.Label54)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "daldelorFlightTicket"
        Me.Controls.SetChildIndex(Me.Label54, 0)
        Me.Controls.SetChildIndex(Me.InactiveTooCB, 0)
        Me.Controls.SetChildIndex(Me.FilterOffBTN, 0)
        Me.Controls.SetChildIndex(Me.FilterOnBTN, 0)
        Me.Controls.SetChildIndex(Me.Label45, 0)
        Me.Controls.SetChildIndex(Me.Label46, 0)
        Me.Controls.SetChildIndex(Me.c_ft_PassangerName, 0)
        Me.Controls.SetChildIndex(Me.TabControl1, 0)
        Me.Controls.SetChildIndex(Me.FlightTicketGrid, 0)
        Me.Controls.SetChildIndex(Me.CheckDigitNE, 0)
        Me.Controls.SetChildIndex(Me.c_ft_PassangerType, 0)
        Me.Controls.SetChildIndex(Me.c_ft_Number, 0)
        Me.Controls.SetChildIndex(Me.Label5, 0)
        Me.Controls.SetChildIndex(Me.c_ft_Type, 0)
        Me.Controls.SetChildIndex(Me.c_ft_ExchangeNumber, 0)
        Me.Controls.SetChildIndex(Me.InvoicedTooCB, 0)
        Me.Controls.SetChildIndex(Me.RefundButton, 0)
        Me.Controls.SetChildIndex(Me.VoidButton, 0)
        Me.Controls.SetChildIndex(Me.CheckDigitTick, 0)
        Me.Controls.SetChildIndex(Me.ft_ConnectingNumber, 0)
        Me.Controls.SetChildIndex(Me.NoOriginLabel, 0)
        CType(Me.ParentView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SearchResult, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.inv_MakeOutDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d_ft_MakeOutDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FlightTicketDS1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AirlineViewTab1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        CType(Me.n_ft_PriceHUF, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.n_ft_Discount2Percent, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ft_HandlingFee, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ft_PriceExtra, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.n_ft_Discount2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.n_ft_Segments, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.n_ft_Distance, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.n_ft_DiscountPercent, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.n_ft_Price, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.n_ft_Discount, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.n_ft_RegistrationFee, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.n_ft_TAX, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.n_ft_TAXExtra, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TogetherTB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d_ft_DepartureDate, System.ComponentModel.ISupportInitialize).EndInit()
        Me.InvoicePanel.ResumeLayout(False)
        Me.TaxTabPage.ResumeLayout(False)
        CType(Me.n_ft_TAX2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fttax_Amount, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FlightTicketTaxView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TaxGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SegmentsTabPage.ResumeLayout(False)
        CType(Me.FlightTicketSegmentsView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AirportViewArrival, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AirportViewDeparture, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ftseg_DepartureDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AirlineViewTab2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ftseg_FlyTime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SegmentsGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PaymentTabPage.ResumeLayout(False)
        CType(Me.PaymentView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ftpay_CreditCardExpiry, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ftpay_Amount, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PaymentPaymentModeView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PaymentGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FlightTicketGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckDigitNE, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
