Partial Public Class daldelorInsurancePolicy
    Inherits CaltaVik.DataForm

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart16()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(daldelorInsurancePolicy))
        Me.TabControl1.Enabled = CType(resources.GetObject("TabControl1.Enabled"), Boolean)
        Me.ErrorProvider.SetError(Me.TabControl1, resources.GetString("TabControl1.Error"))
        Me.TabControl1.Font = CType(resources.GetObject("TabControl1.Font"), System.Drawing.Font)
        Me.ErrorProvider.SetIconAlignment(Me.TabControl1, CType(resources.GetObject("TabControl1.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider.SetIconPadding(Me.TabControl1, CType(resources.GetObject("TabControl1.IconPadding"), Integer))
        Me.TabControl1.ImeMode = CType(resources.GetObject("TabControl1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TabControl1.ItemSize = CType(resources.GetObject("TabControl1.ItemSize"), System.Drawing.Size)
        Me.TabControl1.Location = CType(resources.GetObject("TabControl1.Location"), System.Drawing.Point)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.Padding = CType(resources.GetObject("TabControl1.Padding"), System.Drawing.Point)
        Me.TabControl1.RightToLeft = CType(resources.GetObject("TabControl1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.ShowToolTips = CType(resources.GetObject("TabControl1.ShowToolTips"), Boolean)
        Me.TabControl1.Size = CType(resources.GetObject("TabControl1.Size"), System.Drawing.Size)
        Me.TabControl1.TabIndex = CType(resources.GetObject("TabControl1.TabIndex"), Integer)
        Me.TabControl1.Tag = "CONTAINER"
        Me.TabControl1.Text = resources.GetString("TabControl1.Text")
        Me.TabControl1.Visible = CType(resources.GetObject("TabControl1.Visible"), Boolean)
        Me.DataGridBoolColumn1.Alignment = CType(resources.GetObject("DataGridBoolColumn1.Alignment"), System.Windows.Forms.HorizontalAlignment)
        Me.DataGridBoolColumn1.AllowNull = False
        Me.DataGridBoolColumn1.FalseValue = False
        Me.DataGridBoolColumn1.HeaderText = resources.GetString("DataGridBoolColumn1.HeaderText")
        Me.DataGridBoolColumn1.MappingName = resources.GetString("DataGridBoolColumn1.MappingName")
        Me.DataGridBoolColumn1.NullText = resources.GetString("DataGridBoolColumn1.NullText")
        Me.DataGridBoolColumn1.NullValue = resources.GetObject("DataGridBoolColumn1.NullValue")
        Me.DataGridBoolColumn1.TrueValue = True
        Me.DataGridBoolColumn1.Width = CType(resources.GetObject("DataGridBoolColumn1.Width"), Integer)
        Me.DataGridTextBoxColumn1.Alignment = CType(resources.GetObject("DataGridTextBoxColumn1.Alignment"), System.Windows.Forms.HorizontalAlignment)
        Me.DataGridTextBoxColumn1.Format = ""
        Me.DataGridTextBoxColumn1.FormatInfo = Nothing
        Me.DataGridTextBoxColumn1.HeaderText = resources.GetString("DataGridTextBoxColumn1.HeaderText")
        Me.DataGridTextBoxColumn1.MappingName = resources.GetString("DataGridTextBoxColumn1.MappingName")
        Me.DataGridTextBoxColumn1.NullText = resources.GetString("DataGridTextBoxColumn1.NullText")
        Me.DataGridTextBoxColumn1.ReadOnly = True
        Me.DataGridTextBoxColumn1.Width = CType(resources.GetObject("DataGridTextBoxColumn1.Width"), Integer)
        Me.DataGridTextBoxColumn4.Alignment = CType(resources.GetObject("DataGridTextBoxColumn4.Alignment"), System.Windows.Forms.HorizontalAlignment)
        Me.DataGridTextBoxColumn4.Format = ""
        Me.DataGridTextBoxColumn4.FormatInfo = Nothing
        Me.DataGridTextBoxColumn4.HeaderText = resources.GetString("DataGridTextBoxColumn4.HeaderText")
        Me.DataGridTextBoxColumn4.MappingName = resources.GetString("DataGridTextBoxColumn4.MappingName")
        Me.DataGridTextBoxColumn4.NullText = resources.GetString("DataGridTextBoxColumn4.NullText")
        Me.DataGridTextBoxColumn4.Width = CType(resources.GetObject("DataGridTextBoxColumn4.Width"), Integer)
        Me.DataGridTextBoxColumn2.Alignment = CType(resources.GetObject("DataGridTextBoxColumn2.Alignment"), System.Windows.Forms.HorizontalAlignment)
        Me.DataGridTextBoxColumn2.Format = "#####,####0.#0"
        Me.DataGridTextBoxColumn2.FormatInfo = Nothing
        Me.DataGridTextBoxColumn2.HeaderText = resources.GetString("DataGridTextBoxColumn2.HeaderText")
        Me.DataGridTextBoxColumn2.MappingName = resources.GetString("DataGridTextBoxColumn2.MappingName")
        Me.DataGridTextBoxColumn2.NullText = resources.GetString("DataGridTextBoxColumn2.NullText")
        Me.DataGridTextBoxColumn2.Width = CType(resources.GetObject("DataGridTextBoxColumn2.Width"), Integer)
        Me.DataGridTextBoxColumn3.Alignment = CType(resources.GetObject("DataGridTextBoxColumn3.Alignment"), System.Windows.Forms.HorizontalAlignment)
        Me.DataGridTextBoxColumn3.Format = ""
        Me.DataGridTextBoxColumn3.FormatInfo = Nothing
        Me.DataGridTextBoxColumn3.HeaderText = resources.GetString("DataGridTextBoxColumn3.HeaderText")
        Me.DataGridTextBoxColumn3.MappingName = resources.GetString("DataGridTextBoxColumn3.MappingName")
        Me.DataGridTextBoxColumn3.NullText = resources.GetString("DataGridTextBoxColumn3.NullText")
        Me.DataGridTextBoxColumn3.Width = CType(resources.GetObject("DataGridTextBoxColumn3.Width"), Integer)
        Me.AccessibleDescription = resources.GetString("$this.AccessibleDescription")
        Me.AccessibleName = resources.GetString("$this.AccessibleName")
        Me.AutoScaleBaseSize = CType(resources.GetObject("$this.AutoScaleBaseSize"), System.Drawing.Size)
        Me.AutoScroll = CType(resources.GetObject("$this.AutoScroll"), Boolean)
        Me.AutoScrollMargin = CType(resources.GetObject("$this.AutoScrollMargin"), System.Drawing.Size)
        Me.AutoScrollMinSize = CType(resources.GetObject("$this.AutoScrollMinSize"), System.Drawing.Size)
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = CType(resources.GetObject("$this.ClientSize"), System.Drawing.Size)
        Me.Controls.Add(Me.TabControl1)
        Me.Enabled = CType(resources.GetObject("$this.Enabled"), Boolean)
        Me.Font = CType(resources.GetObject("$this.Font"), System.Drawing.Font)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.ImeMode = CType(resources.GetObject("$this.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Location = CType(resources.GetObject("$this.Location"), System.Drawing.Point)
        Me.Log = True
        Me.LogFields = "ins_Number"
        Me.MaximumSize = CType(resources.GetObject("$this.MaximumSize"), System.Drawing.Size)
        Me.MinimumSize = CType(resources.GetObject("$this.MinimumSize"), System.Drawing.Size)
        Me.Name = "daldelorInsurancePolicy"
        Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.StartPosition = CType(resources.GetObject("$this.StartPosition"), System.Windows.Forms.FormStartPosition)
        Me.TableStartPosition = CaltaVik.Enums.StartPositions.TopRight
        Me.Text = resources.GetString("$this.Text")
        Me.Controls.SetChildIndex(Me.TabControl1, 0)
        CType(Me.ParentView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SearchResult, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InsurancePolicyDS1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AdditionView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PolicyCountryView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DetailView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DetailCountryView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C1CommandHolder1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage1.ResumeLayout(False)
        CType(Me.ins_CancelDateTo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ins_CancelDateFrom, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ins_TravelDateTo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ins_TravelDateFrom, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        CType(Me.ins_TrafficPutDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ins_Price, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ins_PriceBase, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ins_Date, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ins_GeoDateTo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ins_GeoDateFrom, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.orig_DateTo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.orig_DateFrom, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ins_DateTo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ins_DateFrom, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        CType(Me.AdditionGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.ProductView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.DetailTabPage.ResumeLayout(False)
        Me.PassangerDataGroup.ResumeLayout(False)
        CType(Me.detail_age, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.insdet_PassportDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.insdet_DateOfBirth, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DetailGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
