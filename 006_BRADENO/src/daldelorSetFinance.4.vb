Imports C1.Win.C1Command
Imports System.Resources

Partial Public Class daldelorSetFinance
    Inherits CaltaVik.DataForm

#Region " Windows Form Designer generated code "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart5()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(daldelorSetFinance))
        Me.Label35.Size = New System.Drawing.Size(264, 16)
        Me.Label35.TabIndex = 5
        Me.Label35.Text = "Előlegszámla (külföldi):"
        Me.Label39.Location = New System.Drawing.Point(224, 75)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(144, 16)
        Me.Label39.TabIndex = 16
        Me.Label39.Text = "Átterhelő szl. (belföldi):"
        Me.Label34.Location = New System.Drawing.Point(8, 75)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(264, 16)
        Me.Label34.TabIndex = 2
        Me.Label34.Text = "Előlegszámla (belföldi):"
        Me.center_CustomerInteriorBegin.BackColor = System.Drawing.Color.LightYellow
        Me.center_CustomerInteriorBegin.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ParentView, "center_CustomerInteriorBegin"))
        Me.center_CustomerInteriorBegin.DataType = GetType(Integer)
        Me.center_CustomerInteriorBegin.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.center_CustomerInteriorBegin.FormatType = CType(10, C1.Win.C1Input.FormatTypeEnum)
        Me.center_CustomerInteriorBegin.Location = New System.Drawing.Point(136, 24)
        Me.center_CustomerInteriorBegin.Name = "center_CustomerInteriorBegin"
        Me.center_CustomerInteriorBegin.NumericInputKeys = C1.Win.C1Input.NumericInputKeyFlags.None
        Me.center_CustomerInteriorBegin.Size = New System.Drawing.Size(80, 19)
        Me.center_CustomerInteriorBegin.TabIndex = 328
        Me.center_CustomerInteriorBegin.Tag = "INPUT"
        Me.center_CustomerInteriorBegin.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Label32.Location = New System.Drawing.Point(8, 27)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(264, 16)
        Me.Label32.TabIndex = 0
        Me.Label32.Text = "Vevői számla (belföldi):"
        Me.center_InsuranceInvoicePassengerName.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.ParentView, "center_InsuranceInvoicePassengerName"))
        Me.center_InsuranceInvoicePassengerName.Location = New System.Drawing.Point(8, 80)
        Me.center_InsuranceInvoicePassengerName.Name = "center_InsuranceInvoicePassengerName"
        Me.center_InsuranceInvoicePassengerName.Size = New System.Drawing.Size(424, 24)
        Me.center_InsuranceInvoicePassengerName.TabIndex = 325
        Me.center_InsuranceInvoicePassengerName.Tag = "INPUT"
        Me.center_InsuranceInvoicePassengerName.Text = "Biztosítás számlára kerüljön rá az utas neve (csak főutas)"
        Me.center_ServiceCommentOnContract.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.CenterDS, "istCenter.center_ServiceCommentOnContract"))
        Me.center_ServiceCommentOnContract.Location = New System.Drawing.Point(8, 56)
        Me.center_ServiceCommentOnContract.Name = "center_ServiceCommentOnContract"
        Me.center_ServiceCommentOnContract.Size = New System.Drawing.Size(288, 24)
        Me.center_ServiceCommentOnContract.TabIndex = 324
        Me.center_ServiceCommentOnContract.Tag = "INPUT"
        Me.center_ServiceCommentOnContract.Text = "Szolgáltatás megjegyzése az utazási szerződésen"
        Me.center_MediaOnReports.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.ParentView, "center_MediaOnReports"))
        Me.center_MediaOnReports.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.center_MediaOnReports.Location = New System.Drawing.Point(8, 32)
        Me.center_MediaOnReports.Name = "center_MediaOnReports"
        Me.center_MediaOnReports.Size = New System.Drawing.Size(288, 24)
        Me.center_MediaOnReports.TabIndex = 323
        Me.center_MediaOnReports.Tag = "INPUT"
        Me.center_MediaOnReports.Text = "Média utazási szerződésen, előleg- és végszámlán"
        Me.center_EventLogMonth.AllowDbNull = False
        Me.center_EventLogMonth.BackColor = System.Drawing.Color.LightYellow
        Me.center_EventLogMonth.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ParentView, "center_EventLogMonth"))
        Me.center_EventLogMonth.DataType = GetType(Integer)
        Me.center_EventLogMonth.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.center_EventLogMonth.Location = New System.Drawing.Point(216, 8)
        Me.center_EventLogMonth.Name = "center_EventLogMonth"
        Me.center_EventLogMonth.NumericInputKeys = CType(232, C1.Win.C1Input.NumericInputKeyFlags)
        Me.center_EventLogMonth.PostValidation.Intervals.AddRange(New C1.Win.C1Input.ValueInterval() {New C1.Win.C1Input.ValueInterval(0L, 200L, True, True)})
        Me.center_EventLogMonth.Size = New System.Drawing.Size(48, 20)
        Me.center_EventLogMonth.TabIndex = 319
        Me.center_EventLogMonth.Tag = "INPUT"
        Me.center_EventLogMonth.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.center_EventLogMonth.VisibleButtons = CType(1, C1.Win.C1Input.DropDownControlButtonFlags)
        Me.Label2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label2.Location = New System.Drawing.Point(272, 11)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(48, 16)
        Me.Label2.TabIndex = 318
        Me.Label2.Text = "hónapig."
        Me.Label3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label3.Location = New System.Drawing.Point(8, 11)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(208, 16)
        Me.Label3.TabIndex = 320
        Me.Label3.Text = "Eseménynapló bejegyzések megőrzése"
        Me.ToolTip1.AutomaticDelay = 1
        Me.ToolTip1.AutoPopDelay = 1000
        Me.ToolTip1.InitialDelay = 1
        Me.ToolTip1.ReshowDelay = 1
        '
        ' CurrencyDA
        '
        Me.CurrencyDA.SelectCommand = Me.SqlSelectCommand2
        Me.CurrencyDA.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "istCurrency", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("curr_UniId", "curr_UniId"), New System.Data.Common.DataColumnMapping("curr_Name", "curr_Name")})})
        '
        ' SqlSelectCommand2
        '
        Me.SqlSelectCommand2.CommandText = "SELECT curr_UniId, curr_Name FROM istCurrency WHERE (curr_SysActive = 1)"
        Me.SqlSelectCommand2.Connection = Me.Connection
        '
        ' daldelorSetFinance
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(474, 439)
        Me.Controls.Add(Me.TabControl1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "daldelorSetFinance"
        Me.Text = "Beállítások"
        Me.Controls.SetChildIndex(Me.TabControl1, 0)
        CType(Me.ParentView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SearchResult, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CenterDS, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage7.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.FapadTabPage.ResumeLayout(False)
        CType(Me.RealservFapadView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox10.ResumeLayout(False)
        Me.TabPage8.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        CType(Me.TokenStatusReceiptView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TokenStatusInvoiceView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.center_RightMargin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.center_LeftMargin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.center_BottomMargin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.center_TopMargin, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        CType(Me.center_GenerateDays, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage3.ResumeLayout(False)
        CType(Me.PretenceView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PretenceView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage4.ResumeLayout(False)
        CType(Me.center_TransDayDiff, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.TicketTabPage.ResumeLayout(False)
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox8.ResumeLayout(False)
        CType(Me.RealservDiscountView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RealservRegFeeView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RealservTAXView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RealservPriceView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RealservHandlingFeeView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        Me.OtherTabPage.ResumeLayout(False)
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox11.ResumeLayout(False)
        CType(Me.center_OppressExteriorBegin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.center_OppressInteriorBegin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.center_PaymentrequestExteriorBegin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.center_PaymentrequestInteriorBegin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.center_AdvanceExteriorBegin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.center_AdvanceInteriorBegin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.center_CustomerExteriorBegin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.center_CustomerInteriorBegin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.center_EventLogMonth, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
