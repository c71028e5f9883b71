Imports CaltaVik.CommonFOL
Imports CaltaVik.navigate
Imports CaltaVik.menu

Imports Finance.FinanceValues
Imports Base.lang

Partial Public Class daldelorTransportLine
    Inherits CaltaVik.DataForm


#Region " Windows Form Designer generated code "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart11()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(daldelorTransportLine))
        '
        'TransTimeTableDetailDA
        '
        Me.TransTimeTableDetailDA.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "istTransportTimeTableDetail", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("tttdet_UniId", "tttdet_UniId"), New System.Data.Common.DataColumnMapping("tttdet_transstation_UniId", "tttdet_transstation_UniId"), New System.Data.Common.DataColumnMapping("tttdet_AppointmentTime", "tttdet_AppointmentTime"), New System.Data.Common.DataColumnMapping("tttdet_ArrivalTime", "tttdet_ArrivalTime"), New System.Data.Common.DataColumnMapping("tttdet_DepartureTime", "tttdet_DepartureTime"), New System.Data.Common.DataColumnMapping("tttdet_ttt_UniId", "tttdet_ttt_UniId"), New System.Data.Common.DataColumnMapping("tttdet_SysActive", "tttdet_SysActive"), New System.Data.Common.DataColumnMapping("tttdet_ts", "tttdet_ts")})})
        Me.TransTimeTableDetailDA.UpdateCommand = Me.SqlUpdateCommand9
        '
        'SqlDeleteCommand9
        '
        Me.SqlDeleteCommand9.CommandText = "[istTransportTimeTableDetalSP_Delete]"
        Me.SqlDeleteCommand9.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlDeleteCommand9.Connection = Me.Connection
        Me.SqlDeleteCommand9.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlDeleteCommand9.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_tttdet_UniId", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "tttdet_UniId", System.Data.DataRowVersion.Original, Nothing))
        '
        'SqlInsertCommand9
        '
        Me.SqlInsertCommand9.CommandText = "[istTransportTimeTableDetalSP_Insert]"
        Me.SqlInsertCommand9.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlInsertCommand9.Connection = Me.Connection
        Me.SqlInsertCommand9.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlInsertCommand9.Parameters.Add(New System.Data.SqlClient.SqlParameter("@tttdet_transstation_UniId", System.Data.SqlDbType.Int, 4, "tttdet_transstation_UniId"))
        Me.SqlInsertCommand9.Parameters.Add(New System.Data.SqlClient.SqlParameter("@tttdet_AppointmentTime", System.Data.SqlDbType.DateTime, 8, "tttdet_AppointmentTime"))
        Me.SqlInsertCommand9.Parameters.Add(New System.Data.SqlClient.SqlParameter("@tttdet_ArrivalTime", System.Data.SqlDbType.DateTime, 8, "tttdet_ArrivalTime"))
        Me.SqlInsertCommand9.Parameters.Add(New System.Data.SqlClient.SqlParameter("@tttdet_DepartureTime", System.Data.SqlDbType.DateTime, 8, "tttdet_DepartureTime"))
        Me.SqlInsertCommand9.Parameters.Add(New System.Data.SqlClient.SqlParameter("@tttdet_ttt_UniId", System.Data.SqlDbType.Int, 4, "tttdet_ttt_UniId"))
        Me.SqlInsertCommand9.Parameters.Add(New System.Data.SqlClient.SqlParameter("@tttdet_SysActive", System.Data.SqlDbType.Bit, 1, "tttdet_SysActive"))
        Me.SqlInsertCommand9.Parameters.Add(New System.Data.SqlClient.SqlParameter("@tttdet_ts", System.Data.SqlDbType.DateTime, 8, "tttdet_ts"))
        '
        'SqlSelectCommand9
        '
        Me.SqlSelectCommand9.CommandText = "[istTransportTimeTableDetalSP_Select]"
        Me.SqlSelectCommand9.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlSelectCommand9.Connection = Me.Connection
        Me.SqlSelectCommand9.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlSelectCommand9.Parameters.Add(New System.Data.SqlClient.SqlParameter("@tttdet_transline_UniId", System.Data.SqlDbType.Int, 4))
        '
        'SqlUpdateCommand9
        '
        Me.SqlUpdateCommand9.CommandText = "[istTransportTimeTableDetalSP_Update]"
        Me.SqlUpdateCommand9.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlUpdateCommand9.Connection = Me.Connection
        Me.SqlUpdateCommand9.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlUpdateCommand9.Parameters.Add(New System.Data.SqlClient.SqlParameter("@tttdet_transstation_UniId", System.Data.SqlDbType.Int, 4, "tttdet_transstation_UniId"))
        Me.SqlUpdateCommand9.Parameters.Add(New System.Data.SqlClient.SqlParameter("@tttdet_AppointmentTime", System.Data.SqlDbType.DateTime, 8, "tttdet_AppointmentTime"))
        Me.SqlUpdateCommand9.Parameters.Add(New System.Data.SqlClient.SqlParameter("@tttdet_ArrivalTime", System.Data.SqlDbType.DateTime, 8, "tttdet_ArrivalTime"))
        Me.SqlUpdateCommand9.Parameters.Add(New System.Data.SqlClient.SqlParameter("@tttdet_DepartureTime", System.Data.SqlDbType.DateTime, 8, "tttdet_DepartureTime"))
        Me.SqlUpdateCommand9.Parameters.Add(New System.Data.SqlClient.SqlParameter("@tttdet_ttt_UniId", System.Data.SqlDbType.Int, 4, "tttdet_ttt_UniId"))
        Me.SqlUpdateCommand9.Parameters.Add(New System.Data.SqlClient.SqlParameter("@tttdet_SysActive", System.Data.SqlDbType.Bit, 1, "tttdet_SysActive"))
        Me.SqlUpdateCommand9.Parameters.Add(New System.Data.SqlClient.SqlParameter("@tttdet_ts", System.Data.SqlDbType.DateTime, 8, "tttdet_ts"))
        Me.SqlUpdateCommand9.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_tttdet_UniId", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "tttdet_UniId", System.Data.DataRowVersion.Original, Nothing))
        Me.SqlUpdateCommand9.Parameters.Add(New System.Data.SqlClient.SqlParameter("@tttdet_UniId", System.Data.SqlDbType.Int, 4, "tttdet_UniId"))
        '
        'TransTimeTableDA2
        '
        Me.TransTimeTableDA2.SelectCommand = Me.SqlCommand3
        Me.TransTimeTableDA2.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "istTransportTimeTable", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("ttt_UniId", "ttt_UniId"), New System.Data.Common.DataColumnMapping("ttt_Name", "ttt_Name"), New System.Data.Common.DataColumnMapping("ttt_transline_UniId", "ttt_transline_UniId"), New System.Data.Common.DataColumnMapping("ttt_transcont_UniId", "ttt_transcont_UniId"), New System.Data.Common.DataColumnMapping("ttt_SysActive", "ttt_SysActive"), New System.Data.Common.DataColumnMapping("ttt_ts", "ttt_ts")})})
        '
        'SqlCommand3
        '
        Me.SqlCommand3.CommandText = "[istTransportTimeTableSP_Select]"
        Me.SqlCommand3.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlCommand3.Connection = Me.Connection
        Me.SqlCommand3.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlCommand3.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ttt_transline_UniId", System.Data.SqlDbType.Int, 4))
        '
        'daldelorTransportLine
        '
        Me.AccessibleDescription = resources.GetString("$this.AccessibleDescription")
        Me.AccessibleName = resources.GetString("$this.AccessibleName")
        Me.AutoScaleBaseSize = CType(resources.GetObject("$this.AutoScaleBaseSize"), System.Drawing.Size)
        Me.AutoScroll = CType(resources.GetObject("$this.AutoScroll"), Boolean)
        Me.AutoScrollMargin = CType(resources.GetObject("$this.AutoScrollMargin"), System.Drawing.Size)
        Me.AutoScrollMinSize = CType(resources.GetObject("$this.AutoScrollMinSize"), System.Drawing.Size)
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = CType(resources.GetObject("$this.ClientSize"), System.Drawing.Size)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.TabControl1)
        Me.Enabled = CType(resources.GetObject("$this.Enabled"), Boolean)
        Me.Font = CType(resources.GetObject("$this.Font"), System.Drawing.Font)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.ImeMode = CType(resources.GetObject("$this.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Location = CType(resources.GetObject("$this.Location"), System.Drawing.Point)
        Me.MaximumSize = CType(resources.GetObject("$this.MaximumSize"), System.Drawing.Size)
        Me.MinimumSize = CType(resources.GetObject("$this.MinimumSize"), System.Drawing.Size)
        Me.Name = "daldelorTransportLine"
        Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.StartPosition = CType(resources.GetObject("$this.StartPosition"), System.Windows.Forms.FormStartPosition)
        Me.Text = resources.GetString("$this.Text")
        Me.Controls.SetChildIndex(Me.TabControl1, 0)
        Me.Controls.SetChildIndex(Me.GroupBox3, 0)
        CType(Me.ParentView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SearchResult, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TransLine_TabPage.ResumeLayout(False)
        CType(Me.TransLineGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TransTimeTable_TabPage.ResumeLayout(False)
        CType(Me.TransTimeTableDetailView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TransportLineDS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deTtt_ArriveTime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deTttdet_DepartureTime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deTttdet_AppointmentTime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TransTimeTableView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgTimeTableDetail, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TransStation_TabPage.ResumeLayout(False)
        CType(Me.TransStationView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TransStation_AirportView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TransStation_CountryView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TransStation_CityView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TransStation_RegionView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TransStationGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TransCont_TabPage.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        CType(Me.TransContView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TransTimeTableView2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox6.ResumeLayout(False)
        CType(Me.TransStation_BusTypeView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox5.ResumeLayout(False)
        CType(Me.transcont_DateTimeFrom, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.transcont_DateTimeTo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        CType(Me.transcont_Amount, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.transcont_B2C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.transcont_B2B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TransContGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        CType(Me._CommandHolder, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TransStageView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TransHeadCountView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

#End Region


End Class
