Partial Public Class daldelorFapadTicket
    Inherits CaltaVik.DataForm

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart5()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(daldelorFapadTicket))
        '
        'DataGridTextBoxColumn4
        '
        Me.DataGridTextBoxColumn4.Width = 101
        '
        'DataGridTextBoxColumn1
        '
        Me.DataGridTextBoxColumn1.Format = ""
        Me.DataGridTextBoxColumn1.FormatInfo = Nothing
        Me.DataGridTextBoxColumn1.HeaderText = "Rekord lokátor"
        Me.DataGridTextBoxColumn1.MappingName = "fp_LCC"
        Me.DataGridTextBoxColumn1.Width = 101
        '
        'DataGridTextBoxColumn2
        '
        Me.DataGridTextBoxColumn2.Format = ""
        Me.DataGridTextBoxColumn2.FormatInfo = Nothing
        Me.DataGridTextBoxColumn2.HeaderText = "Foglaló"
        Me.DataGridTextBoxColumn2.MappingName = "fp_BookerName"
        Me.DataGridTextBoxColumn2.Width = 150
        '
        'DataGridTextBoxColumn3
        '
        Me.DataGridTextBoxColumn3.Format = ""
        Me.DataGridTextBoxColumn3.FormatInfo = Nothing
        Me.DataGridTextBoxColumn3.HeaderText = "Útvonal"
        Me.DataGridTextBoxColumn3.MappingName = "fp_Route"
        Me.DataGridTextBoxColumn3.Width = 200
        '
        'DataGridTableStyle5
        '
        Me.DataGridTableStyle5.AllowSorting = False
        Me.DataGridTableStyle5.BackColor = System.Drawing.Color.LightYellow
        Me.DataGridTableStyle5.DataGrid = Me.DataGrid1
        Me.DataGridTableStyle5.GridColumnStyles.AddRange(New System.Windows.Forms.DataGridColumnStyle() {Me.DataGridBoolColumn1, Me.DataGridTextBoxColumn19, Me.DataGridTextBoxColumn20, Me.DataGridTextBoxColumn21, Me.DataGridTextBoxColumn22})
        Me.DataGridTableStyle5.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.DataGridTableStyle5.MappingName = "isvFapadTicket"
        Me.DataGridTableStyle5.RowHeaderWidth = 15
        '
        'DataGridBoolColumn1
        '
        Me.DataGridBoolColumn1.AllowNull = False
        Me.DataGridBoolColumn1.FalseValue = False
        Me.DataGridBoolColumn1.MappingName = "selected"
        Me.DataGridBoolColumn1.NullValue = CType(resources.GetObject("DataGridBoolColumn1.NullValue"), Object)
        Me.DataGridBoolColumn1.TrueValue = True
        Me.DataGridBoolColumn1.Width = 30
        '
        'DataGridTextBoxColumn19
        '
        Me.DataGridTextBoxColumn19.Format = ""
        Me.DataGridTextBoxColumn19.FormatInfo = Nothing
        Me.DataGridTextBoxColumn19.HeaderText = "Dátum"
        Me.DataGridTextBoxColumn19.MappingName = "fp_BookDate"
        Me.DataGridTextBoxColumn19.ReadOnly = True
        Me.DataGridTextBoxColumn19.Width = 101
        '
        'DataGridTextBoxColumn20
        '
        Me.DataGridTextBoxColumn20.Format = ""
        Me.DataGridTextBoxColumn20.FormatInfo = Nothing
        Me.DataGridTextBoxColumn20.HeaderText = "Rekord lokátor"
        Me.DataGridTextBoxColumn20.MappingName = "fp_LCC"
        Me.DataGridTextBoxColumn20.ReadOnly = True
        Me.DataGridTextBoxColumn20.Width = 101
        '
        'DataGridTextBoxColumn21
        '
        Me.DataGridTextBoxColumn21.Format = ""
        Me.DataGridTextBoxColumn21.FormatInfo = Nothing
        Me.DataGridTextBoxColumn21.HeaderText = "Foglaló"
        Me.DataGridTextBoxColumn21.MappingName = "fp_BookerName"
        Me.DataGridTextBoxColumn21.ReadOnly = True
        Me.DataGridTextBoxColumn21.Width = 150
        '
        'DataGridTextBoxColumn22
        '
        Me.DataGridTextBoxColumn22.Format = ""
        Me.DataGridTextBoxColumn22.FormatInfo = Nothing
        Me.DataGridTextBoxColumn22.HeaderText = "Útvonal"
        Me.DataGridTextBoxColumn22.MappingName = "fp_Route"
        Me.DataGridTextBoxColumn22.ReadOnly = True
        Me.DataGridTextBoxColumn22.Width = 170
        '
        'InvoicedTooBTN
        '
        Me.InvoicedTooBTN.Location = New System.Drawing.Point(464, 272)
        Me.InvoicedTooBTN.Name = "InvoicedTooBTN"
        Me.InvoicedTooBTN.Size = New System.Drawing.Size(120, 24)
        Me.InvoicedTooBTN.TabIndex = 38
        Me.InvoicedTooBTN.Tag = "CONTROL"
        Me.InvoicedTooBTN.Text = "Számlázottakat is"
        Me.InvoicedTooBTN.Visible = False
        '
        'daldelorFapadTicket
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(594, 576)
        Me.Controls.Add(Me.InvoicedTooBTN)
        Me.Controls.Add(Me.DataGrid1)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.fp_ElectronicTicket)
        Me.Controls.Add(Me.fp_office_TechId)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.fp_LTKDay)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.fp_Way)
        Me.Controls.Add(Me.c_fp_LCC)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.c_fp_RecordLocator)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.fp_ImportDate)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.fp_Segments)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.fp_Comment)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.fp_Route)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.fp_BookDate)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.fp_airline_UniId)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.c_fp_Reference)
        Me.Controls.Add(Me.Label1)
        Me.Log = True
        Me.LogFields = "fp_LCC"
        Me.Name = "daldelorFapadTicket"
        Me.Text = "Fapados foglalások"
        Me.Controls.SetChildIndex(Me.Label1, 0)
        Me.Controls.SetChildIndex(Me.c_fp_Reference, 0)
        Me.Controls.SetChildIndex(Me.Label6, 0)
        Me.Controls.SetChildIndex(Me.fp_airline_UniId, 0)
        Me.Controls.SetChildIndex(Me.Label7, 0)
        Me.Controls.SetChildIndex(Me.fp_BookDate, 0)
        Me.Controls.SetChildIndex(Me.Label14, 0)
        Me.Controls.SetChildIndex(Me.fp_Route, 0)
        Me.Controls.SetChildIndex(Me.Label15, 0)
        Me.Controls.SetChildIndex(Me.fp_Comment, 0)
        Me.Controls.SetChildIndex(Me.Label16, 0)
        Me.Controls.SetChildIndex(Me.fp_Segments, 0)
        Me.Controls.SetChildIndex(Me.Label17, 0)
        Me.Controls.SetChildIndex(Me.fp_ImportDate, 0)
        Me.Controls.SetChildIndex(Me.Label18, 0)
        Me.Controls.SetChildIndex(Me.c_fp_RecordLocator, 0)
        Me.Controls.SetChildIndex(Me.Label19, 0)
        Me.Controls.SetChildIndex(Me.c_fp_LCC, 0)
        Me.Controls.SetChildIndex(Me.fp_Way, 0)
        Me.Controls.SetChildIndex(Me.Label20, 0)
        Me.Controls.SetChildIndex(Me.fp_LTKDay, 0)
        Me.Controls.SetChildIndex(Me.Label21, 0)
        Me.Controls.SetChildIndex(Me.fp_office_TechId, 0)
        Me.Controls.SetChildIndex(Me.fp_ElectronicTicket, 0)
        Me.Controls.SetChildIndex(Me.TabControl1, 0)
        Me.Controls.SetChildIndex(Me.DataGrid1, 0)
        Me.Controls.SetChildIndex(Me.InvoicedTooBTN, 0)
        CType(Me.ParentView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SearchResult, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FapadTicketDS1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fp_BookDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GTotalCurrView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ForeignCurrView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fp_ForeignGTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fp_ServiceFee, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fp_TAX, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fp_GTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fp_ImportDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fp_LTKDay, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        CType(Me.supp_MakeOutDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.inv_MakeOutDate, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        Me.PassengerTabPage.ResumeLayout(False)
        CType(Me.PassengerView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fppass_PasspValid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fppass_BirthDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PassengerGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FareTabPage.ResumeLayout(False)
        CType(Me.fpfare_ServiceFee, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FareView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fpfare_Total, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fpfare_TAX, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fpfare_DFare, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fpfare_BaseFare, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FareGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SegmentTabPage.ResumeLayout(False)
        CType(Me.SegmentView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ArrivalAirportView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DepartureAirportView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fpseg_Date, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SegmentAirlineView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SegmentsGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGrid1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
