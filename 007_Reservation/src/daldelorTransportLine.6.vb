#Region " Imports "

Imports System.Data.SqlClient
Imports System.Math
Imports C1.Win.C1Command
Imports C1.Win.C1Input
#End Region

Partial Public Class daldelorTransportLine
    Inherits CaltaVik.DataForm

#Region " Windows Form Designer generated code "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart4()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(daldelorTransportLine))
        '
        'TransTimeTable_SaveBTN
        '
        ErrorProvider.SetIconAlignment(Me.TransTimeTable_SaveBTN, CType(resources.GetObject("TransTimeTable_SaveBTN.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        ErrorProvider.SetIconPadding(Me.TransTimeTable_SaveBTN, CType(resources.GetObject("TransTimeTable_SaveBTN.IconPadding"), Integer))
        Me.TransTimeTable_SaveBTN.Image = CType(resources.GetObject("TransTimeTable_SaveBTN.Image"), System.Drawing.Image)
        Me.TransTimeTable_SaveBTN.ImageAlign = CType(resources.GetObject("TransTimeTable_SaveBTN.ImageAlign"), System.Drawing.ContentAlignment)
        Me.TransTimeTable_SaveBTN.ImageIndex = CType(resources.GetObject("TransTimeTable_SaveBTN.ImageIndex"), Integer)
        Me.TransTimeTable_SaveBTN.ImageList = Me.ImageList
        Me.TransTimeTable_SaveBTN.ImeMode = CType(resources.GetObject("TransTimeTable_SaveBTN.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TransTimeTable_SaveBTN.Location = CType(resources.GetObject("TransTimeTable_SaveBTN.Location"), System.Drawing.Point)
        Me.TransTimeTable_SaveBTN.Name = "TransTimeTable_SaveBTN"
        Me.TransTimeTable_SaveBTN.RightToLeft = CType(resources.GetObject("TransTimeTable_SaveBTN.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TransTimeTable_SaveBTN.Size = CType(resources.GetObject("TransTimeTable_SaveBTN.Size"), System.Drawing.Size)
        Me.TransTimeTable_SaveBTN.TabIndex = CType(resources.GetObject("TransTimeTable_SaveBTN.TabIndex"), Integer)
        Me.TransTimeTable_SaveBTN.Tag = ""
        Me.TransTimeTable_SaveBTN.Text = resources.GetString("TransTimeTable_SaveBTN.Text")
        Me.TransTimeTable_SaveBTN.TextAlign = CType(resources.GetObject("TransTimeTable_SaveBTN.TextAlign"), System.Drawing.ContentAlignment)
        Me.TransTimeTable_SaveBTN.Visible = CType(resources.GetObject("TransTimeTable_SaveBTN.Visible"), Boolean)
        '
        'TransTimeTable_DeleteBTN
        '
        Me.TransTimeTable_DeleteBTN.AccessibleDescription = resources.GetString("TransTimeTable_DeleteBTN.AccessibleDescription")
        Me.TransTimeTable_DeleteBTN.AccessibleName = resources.GetString("TransTimeTable_DeleteBTN.AccessibleName")
        Me.TransTimeTable_DeleteBTN.Anchor = CType(resources.GetObject("TransTimeTable_DeleteBTN.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TransTimeTable_DeleteBTN.BackgroundImage = CType(resources.GetObject("TransTimeTable_DeleteBTN.BackgroundImage"), System.Drawing.Image)
        Me.TransTimeTable_DeleteBTN.Dock = CType(resources.GetObject("TransTimeTable_DeleteBTN.Dock"), System.Windows.Forms.DockStyle)
        Me.TransTimeTable_DeleteBTN.Enabled = CType(resources.GetObject("TransTimeTable_DeleteBTN.Enabled"), Boolean)
        ErrorProvider.SetError(Me.TransTimeTable_DeleteBTN, resources.GetString("TransTimeTable_DeleteBTN.Error"))
        Me.TransTimeTable_DeleteBTN.FlatStyle = CType(resources.GetObject("TransTimeTable_DeleteBTN.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.TransTimeTable_DeleteBTN.Font = CType(resources.GetObject("TransTimeTable_DeleteBTN.Font"), System.Drawing.Font)
        ErrorProvider.SetIconAlignment(Me.TransTimeTable_DeleteBTN, CType(resources.GetObject("TransTimeTable_DeleteBTN.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        ErrorProvider.SetIconPadding(Me.TransTimeTable_DeleteBTN, CType(resources.GetObject("TransTimeTable_DeleteBTN.IconPadding"), Integer))
        Me.TransTimeTable_DeleteBTN.Image = CType(resources.GetObject("TransTimeTable_DeleteBTN.Image"), System.Drawing.Image)
        Me.TransTimeTable_DeleteBTN.ImageAlign = CType(resources.GetObject("TransTimeTable_DeleteBTN.ImageAlign"), System.Drawing.ContentAlignment)
        Me.TransTimeTable_DeleteBTN.ImageIndex = CType(resources.GetObject("TransTimeTable_DeleteBTN.ImageIndex"), Integer)
        Me.TransTimeTable_DeleteBTN.ImageList = Me.ImageList
        Me.TransTimeTable_DeleteBTN.ImeMode = CType(resources.GetObject("TransTimeTable_DeleteBTN.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TransTimeTable_DeleteBTN.Location = CType(resources.GetObject("TransTimeTable_DeleteBTN.Location"), System.Drawing.Point)
        Me.TransTimeTable_DeleteBTN.Name = "TransTimeTable_DeleteBTN"
        Me.TransTimeTable_DeleteBTN.RightToLeft = CType(resources.GetObject("TransTimeTable_DeleteBTN.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TransTimeTable_DeleteBTN.Size = CType(resources.GetObject("TransTimeTable_DeleteBTN.Size"), System.Drawing.Size)
        Me.TransTimeTable_DeleteBTN.TabIndex = CType(resources.GetObject("TransTimeTable_DeleteBTN.TabIndex"), Integer)
        Me.TransTimeTable_DeleteBTN.Tag = ""
        Me.TransTimeTable_DeleteBTN.Text = resources.GetString("TransTimeTable_DeleteBTN.Text")
        Me.TransTimeTable_DeleteBTN.TextAlign = CType(resources.GetObject("TransTimeTable_DeleteBTN.TextAlign"), System.Drawing.ContentAlignment)
        Me.TransTimeTable_DeleteBTN.Visible = CType(resources.GetObject("TransTimeTable_DeleteBTN.Visible"), Boolean)
        '
        'TransTimeTable_CancelBTN
        '
        Me.TransTimeTable_CancelBTN.AccessibleDescription = resources.GetString("TransTimeTable_CancelBTN.AccessibleDescription")
        Me.TransTimeTable_CancelBTN.AccessibleName = resources.GetString("TransTimeTable_CancelBTN.AccessibleName")
        Me.TransTimeTable_CancelBTN.Anchor = CType(resources.GetObject("TransTimeTable_CancelBTN.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TransTimeTable_CancelBTN.BackgroundImage = CType(resources.GetObject("TransTimeTable_CancelBTN.BackgroundImage"), System.Drawing.Image)
        Me.TransTimeTable_CancelBTN.Dock = CType(resources.GetObject("TransTimeTable_CancelBTN.Dock"), System.Windows.Forms.DockStyle)
        Me.TransTimeTable_CancelBTN.Enabled = CType(resources.GetObject("TransTimeTable_CancelBTN.Enabled"), Boolean)
        ErrorProvider.SetError(Me.TransTimeTable_CancelBTN, resources.GetString("TransTimeTable_CancelBTN.Error"))
        Me.TransTimeTable_CancelBTN.FlatStyle = CType(resources.GetObject("TransTimeTable_CancelBTN.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.TransTimeTable_CancelBTN.Font = CType(resources.GetObject("TransTimeTable_CancelBTN.Font"), System.Drawing.Font)
        ErrorProvider.SetIconAlignment(Me.TransTimeTable_CancelBTN, CType(resources.GetObject("TransTimeTable_CancelBTN.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        ErrorProvider.SetIconPadding(Me.TransTimeTable_CancelBTN, CType(resources.GetObject("TransTimeTable_CancelBTN.IconPadding"), Integer))
        Me.TransTimeTable_CancelBTN.Image = CType(resources.GetObject("TransTimeTable_CancelBTN.Image"), System.Drawing.Image)
        Me.TransTimeTable_CancelBTN.ImageAlign = CType(resources.GetObject("TransTimeTable_CancelBTN.ImageAlign"), System.Drawing.ContentAlignment)
        Me.TransTimeTable_CancelBTN.ImageIndex = CType(resources.GetObject("TransTimeTable_CancelBTN.ImageIndex"), Integer)
        Me.TransTimeTable_CancelBTN.ImageList = Me.ImageList
        Me.TransTimeTable_CancelBTN.ImeMode = CType(resources.GetObject("TransTimeTable_CancelBTN.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TransTimeTable_CancelBTN.Location = CType(resources.GetObject("TransTimeTable_CancelBTN.Location"), System.Drawing.Point)
        Me.TransTimeTable_CancelBTN.Name = "TransTimeTable_CancelBTN"
        Me.TransTimeTable_CancelBTN.RightToLeft = CType(resources.GetObject("TransTimeTable_CancelBTN.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TransTimeTable_CancelBTN.Size = CType(resources.GetObject("TransTimeTable_CancelBTN.Size"), System.Drawing.Size)
        Me.TransTimeTable_CancelBTN.TabIndex = CType(resources.GetObject("TransTimeTable_CancelBTN.TabIndex"), Integer)
        Me.TransTimeTable_CancelBTN.Tag = ""
        Me.TransTimeTable_CancelBTN.Text = resources.GetString("TransTimeTable_CancelBTN.Text")
        Me.TransTimeTable_CancelBTN.TextAlign = CType(resources.GetObject("TransTimeTable_CancelBTN.TextAlign"), System.Drawing.ContentAlignment)
        Me.TransTimeTable_CancelBTN.Visible = CType(resources.GetObject("TransTimeTable_CancelBTN.Visible"), Boolean)
        '
        'TransStation_TabPage
        '
        Me.TransStation_TabPage.AccessibleDescription = resources.GetString("TransStation_TabPage.AccessibleDescription")
        Me.TransStation_TabPage.AccessibleName = resources.GetString("TransStation_TabPage.AccessibleName")
        Me.TransStation_TabPage.Anchor = CType(resources.GetObject("TransStation_TabPage.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TransStation_TabPage.AutoScroll = CType(resources.GetObject("TransStation_TabPage.AutoScroll"), Boolean)
        Me.TransStation_TabPage.AutoScrollMargin = CType(resources.GetObject("TransStation_TabPage.AutoScrollMargin"), System.Drawing.Size)
        Me.TransStation_TabPage.AutoScrollMinSize = CType(resources.GetObject("TransStation_TabPage.AutoScrollMinSize"), System.Drawing.Size)
        Me.TransStation_TabPage.BackgroundImage = CType(resources.GetObject("TransStation_TabPage.BackgroundImage"), System.Drawing.Image)
        Me.TransStation_TabPage.Controls.Add(Me.transstation_Active)
        Me.TransStation_TabPage.Controls.Add(Me.TransStation_MoveDownBTN)
        Me.TransStation_TabPage.Controls.Add(Me.TransStation_MoveUpBTN)
        Me.TransStation_TabPage.Controls.Add(Me.TransStation_ModifyBTN)
        Me.TransStation_TabPage.Controls.Add(Me.TransStation_AddNewBTN)
        Me.TransStation_TabPage.Controls.Add(Me.TransStation_SaveBTN)
        Me.TransStation_TabPage.Controls.Add(Me.n_transstation_airport_UniId)
        Me.TransStation_TabPage.Controls.Add(Me.Label9)
        Me.TransStation_TabPage.Controls.Add(Me.n_transstation_country_UniId)
        Me.TransStation_TabPage.Controls.Add(Me.Label15)
        Me.TransStation_TabPage.Controls.Add(Me.n_transstation_city_UniId)
        Me.TransStation_TabPage.Controls.Add(Me.Label26)
        Me.TransStation_TabPage.Controls.Add(Me.n_transstation_region_UniId)
        Me.TransStation_TabPage.Controls.Add(Me.Label27)
        Me.TransStation_TabPage.Controls.Add(Me.Label28)
        Me.TransStation_TabPage.Controls.Add(Me.c_transstation_Name)
        Me.TransStation_TabPage.Controls.Add(Me.TransStationGrid)
        Me.TransStation_TabPage.Controls.Add(Me.TransStation_DeleteBTN)
        Me.TransStation_TabPage.Controls.Add(Me.TransStation_CancelBTN)
        Me.TransStation_TabPage.Dock = CType(resources.GetObject("TransStation_TabPage.Dock"), System.Windows.Forms.DockStyle)
        Me.TransStation_TabPage.Enabled = CType(resources.GetObject("TransStation_TabPage.Enabled"), Boolean)
        Me.TransStation_TabPage.Font = CType(resources.GetObject("TransStation_TabPage.Font"), System.Drawing.Font)
        Me.TransStation_TabPage.ImageIndex = CType(resources.GetObject("TransStation_TabPage.ImageIndex"), Integer)
        Me.TransStation_TabPage.ImeMode = CType(resources.GetObject("TransStation_TabPage.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TransStation_TabPage.Location = CType(resources.GetObject("TransStation_TabPage.Location"), System.Drawing.Point)
        Me.TransStation_TabPage.Name = "TransStation_TabPage"
        Me.TransStation_TabPage.RightToLeft = CType(resources.GetObject("TransStation_TabPage.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TransStation_TabPage.Size = CType(resources.GetObject("TransStation_TabPage.Size"), System.Drawing.Size)
        Me.TransStation_TabPage.TabIndex = CType(resources.GetObject("TransStation_TabPage.TabIndex"), Integer)
        Me.TransStation_TabPage.Tag = ""
        Me.TransStation_TabPage.Text = resources.GetString("TransStation_TabPage.Text")
        Me.TransStation_TabPage.ToolTipText = resources.GetString("TransStation_TabPage.ToolTipText")
        Me.TransStation_TabPage.Visible = CType(resources.GetObject("TransStation_TabPage.Visible"), Boolean)
        '
        'transstation_Active
        '
        Me.transstation_Active.AccessibleDescription = resources.GetString("transstation_Active.AccessibleDescription")
        Me.transstation_Active.AccessibleName = resources.GetString("transstation_Active.AccessibleName")
        Me.transstation_Active.Anchor = CType(resources.GetObject("transstation_Active.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.transstation_Active.Appearance = CType(resources.GetObject("transstation_Active.Appearance"), System.Windows.Forms.Appearance)
        Me.transstation_Active.BackgroundImage = CType(resources.GetObject("transstation_Active.BackgroundImage"), System.Drawing.Image)
        Me.transstation_Active.CheckAlign = CType(resources.GetObject("transstation_Active.CheckAlign"), System.Drawing.ContentAlignment)
        Me.transstation_Active.Dock = CType(resources.GetObject("transstation_Active.Dock"), System.Windows.Forms.DockStyle)
        Me.transstation_Active.Enabled = CType(resources.GetObject("transstation_Active.Enabled"), Boolean)
        ErrorProvider.SetError(Me.transstation_Active, resources.GetString("transstation_Active.Error"))
        Me.transstation_Active.FlatStyle = CType(resources.GetObject("transstation_Active.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.transstation_Active.Font = CType(resources.GetObject("transstation_Active.Font"), System.Drawing.Font)
        ErrorProvider.SetIconAlignment(Me.transstation_Active, CType(resources.GetObject("transstation_Active.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        ErrorProvider.SetIconPadding(Me.transstation_Active, CType(resources.GetObject("transstation_Active.IconPadding"), Integer))
        Me.transstation_Active.Image = CType(resources.GetObject("transstation_Active.Image"), System.Drawing.Image)
        Me.transstation_Active.ImageAlign = CType(resources.GetObject("transstation_Active.ImageAlign"), System.Drawing.ContentAlignment)
        Me.transstation_Active.ImageIndex = CType(resources.GetObject("transstation_Active.ImageIndex"), Integer)
        Me.transstation_Active.ImeMode = CType(resources.GetObject("transstation_Active.ImeMode"), System.Windows.Forms.ImeMode)
        Me.transstation_Active.Location = CType(resources.GetObject("transstation_Active.Location"), System.Drawing.Point)
        Me.transstation_Active.Name = "transstation_Active"
        Me.transstation_Active.RightToLeft = CType(resources.GetObject("transstation_Active.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.transstation_Active.Size = CType(resources.GetObject("transstation_Active.Size"), System.Drawing.Size)
        Me.transstation_Active.TabIndex = CType(resources.GetObject("transstation_Active.TabIndex"), Integer)
        Me.transstation_Active.Tag = "INPUT"
        Me.transstation_Active.Text = resources.GetString("transstation_Active.Text")
        Me.transstation_Active.TextAlign = CType(resources.GetObject("transstation_Active.TextAlign"), System.Drawing.ContentAlignment)
        Me.transstation_Active.Visible = CType(resources.GetObject("transstation_Active.Visible"), Boolean)
        '
        'TransStation_MoveDownBTN
        '
        Me.TransStation_MoveDownBTN.AccessibleDescription = resources.GetString("TransStation_MoveDownBTN.AccessibleDescription")
        Me.TransStation_MoveDownBTN.AccessibleName = resources.GetString("TransStation_MoveDownBTN.AccessibleName")
        Me.TransStation_MoveDownBTN.Anchor = CType(resources.GetObject("TransStation_MoveDownBTN.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TransStation_MoveDownBTN.BackgroundImage = CType(resources.GetObject("TransStation_MoveDownBTN.BackgroundImage"), System.Drawing.Image)
        Me.TransStation_MoveDownBTN.Dock = CType(resources.GetObject("TransStation_MoveDownBTN.Dock"), System.Windows.Forms.DockStyle)
        Me.TransStation_MoveDownBTN.Enabled = CType(resources.GetObject("TransStation_MoveDownBTN.Enabled"), Boolean)
        ErrorProvider.SetError(Me.TransStation_MoveDownBTN, resources.GetString("TransStation_MoveDownBTN.Error"))
        Me.TransStation_MoveDownBTN.FlatStyle = CType(resources.GetObject("TransStation_MoveDownBTN.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.TransStation_MoveDownBTN.Font = CType(resources.GetObject("TransStation_MoveDownBTN.Font"), System.Drawing.Font)
        ErrorProvider.SetIconAlignment(Me.TransStation_MoveDownBTN, CType(resources.GetObject("TransStation_MoveDownBTN.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        ErrorProvider.SetIconPadding(Me.TransStation_MoveDownBTN, CType(resources.GetObject("TransStation_MoveDownBTN.IconPadding"), Integer))
        Me.TransStation_MoveDownBTN.Image = CType(resources.GetObject("TransStation_MoveDownBTN.Image"), System.Drawing.Image)
        Me.TransStation_MoveDownBTN.ImageAlign = CType(resources.GetObject("TransStation_MoveDownBTN.ImageAlign"), System.Drawing.ContentAlignment)
        Me.TransStation_MoveDownBTN.ImageIndex = CType(resources.GetObject("TransStation_MoveDownBTN.ImageIndex"), Integer)
        Me.TransStation_MoveDownBTN.ImageList = Me.ImageList
        Me.TransStation_MoveDownBTN.ImeMode = CType(resources.GetObject("TransStation_MoveDownBTN.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TransStation_MoveDownBTN.Location = CType(resources.GetObject("TransStation_MoveDownBTN.Location"), System.Drawing.Point)
        Me.TransStation_MoveDownBTN.Name = "TransStation_MoveDownBTN"
        Me.TransStation_MoveDownBTN.RightToLeft = CType(resources.GetObject("TransStation_MoveDownBTN.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TransStation_MoveDownBTN.Size = CType(resources.GetObject("TransStation_MoveDownBTN.Size"), System.Drawing.Size)
        Me.TransStation_MoveDownBTN.TabIndex = CType(resources.GetObject("TransStation_MoveDownBTN.TabIndex"), Integer)
        Me.TransStation_MoveDownBTN.Tag = ""
        Me.TransStation_MoveDownBTN.Text = resources.GetString("TransStation_MoveDownBTN.Text")
        Me.TransStation_MoveDownBTN.TextAlign = CType(resources.GetObject("TransStation_MoveDownBTN.TextAlign"), System.Drawing.ContentAlignment)
        Me.TransStation_MoveDownBTN.Visible = CType(resources.GetObject("TransStation_MoveDownBTN.Visible"), Boolean)
        '
        'TransStation_MoveUpBTN
        '
        Me.TransStation_MoveUpBTN.AccessibleDescription = resources.GetString("TransStation_MoveUpBTN.AccessibleDescription")
        Me.TransStation_MoveUpBTN.AccessibleName = resources.GetString("TransStation_MoveUpBTN.AccessibleName")
        Me.TransStation_MoveUpBTN.Anchor = CType(resources.GetObject("TransStation_MoveUpBTN.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TransStation_MoveUpBTN.BackgroundImage = CType(resources.GetObject("TransStation_MoveUpBTN.BackgroundImage"), System.Drawing.Image)
        Me.TransStation_MoveUpBTN.Dock = CType(resources.GetObject("TransStation_MoveUpBTN.Dock"), System.Windows.Forms.DockStyle)
        Me.TransStation_MoveUpBTN.Enabled = CType(resources.GetObject("TransStation_MoveUpBTN.Enabled"), Boolean)
        ErrorProvider.SetError(Me.TransStation_MoveUpBTN, resources.GetString("TransStation_MoveUpBTN.Error"))
        Me.TransStation_MoveUpBTN.FlatStyle = CType(resources.GetObject("TransStation_MoveUpBTN.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.TransStation_MoveUpBTN.Font = CType(resources.GetObject("TransStation_MoveUpBTN.Font"), System.Drawing.Font)
        ErrorProvider.SetIconAlignment(Me.TransStation_MoveUpBTN, CType(resources.GetObject("TransStation_MoveUpBTN.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        ErrorProvider.SetIconPadding(Me.TransStation_MoveUpBTN, CType(resources.GetObject("TransStation_MoveUpBTN.IconPadding"), Integer))
        Me.TransStation_MoveUpBTN.Image = CType(resources.GetObject("TransStation_MoveUpBTN.Image"), System.Drawing.Image)
        Me.TransStation_MoveUpBTN.ImageAlign = CType(resources.GetObject("TransStation_MoveUpBTN.ImageAlign"), System.Drawing.ContentAlignment)
        Me.TransStation_MoveUpBTN.ImageIndex = CType(resources.GetObject("TransStation_MoveUpBTN.ImageIndex"), Integer)
        Me.TransStation_MoveUpBTN.ImageList = Me.ImageList
        Me.TransStation_MoveUpBTN.ImeMode = CType(resources.GetObject("TransStation_MoveUpBTN.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TransStation_MoveUpBTN.Location = CType(resources.GetObject("TransStation_MoveUpBTN.Location"), System.Drawing.Point)
        Me.TransStation_MoveUpBTN.Name = "TransStation_MoveUpBTN"
        Me.TransStation_MoveUpBTN.RightToLeft = CType(resources.GetObject("TransStation_MoveUpBTN.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TransStation_MoveUpBTN.Size = CType(resources.GetObject("TransStation_MoveUpBTN.Size"), System.Drawing.Size)
        Me.TransStation_MoveUpBTN.TabIndex = CType(resources.GetObject("TransStation_MoveUpBTN.TabIndex"), Integer)
        Me.TransStation_MoveUpBTN.Tag = ""
        Me.TransStation_MoveUpBTN.Text = resources.GetString("TransStation_MoveUpBTN.Text")
        Me.TransStation_MoveUpBTN.TextAlign = CType(resources.GetObject("TransStation_MoveUpBTN.TextAlign"), System.Drawing.ContentAlignment)
        Me.TransStation_MoveUpBTN.Visible = CType(resources.GetObject("TransStation_MoveUpBTN.Visible"), Boolean)
        '
        'TransStation_ModifyBTN
        '
        Me.TransStation_ModifyBTN.AccessibleDescription = resources.GetString("TransStation_ModifyBTN.AccessibleDescription")
        Me.TransStation_ModifyBTN.AccessibleName = resources.GetString("TransStation_ModifyBTN.AccessibleName")
        Me.TransStation_ModifyBTN.Anchor = CType(resources.GetObject("TransStation_ModifyBTN.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TransStation_ModifyBTN.BackgroundImage = CType(resources.GetObject("TransStation_ModifyBTN.BackgroundImage"), System.Drawing.Image)
        Me.TransStation_ModifyBTN.Dock = CType(resources.GetObject("TransStation_ModifyBTN.Dock"), System.Windows.Forms.DockStyle)
        Me.TransStation_ModifyBTN.Enabled = CType(resources.GetObject("TransStation_ModifyBTN.Enabled"), Boolean)
        ErrorProvider.SetError(Me.TransStation_ModifyBTN, resources.GetString("TransStation_ModifyBTN.Error"))
        Me.TransStation_ModifyBTN.FlatStyle = CType(resources.GetObject("TransStation_ModifyBTN.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.TransStation_ModifyBTN.Font = CType(resources.GetObject("TransStation_ModifyBTN.Font"), System.Drawing.Font)
        ErrorProvider.SetIconAlignment(Me.TransStation_ModifyBTN, CType(resources.GetObject("TransStation_ModifyBTN.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        ErrorProvider.SetIconPadding(Me.TransStation_ModifyBTN, CType(resources.GetObject("TransStation_ModifyBTN.IconPadding"), Integer))
        Me.TransStation_ModifyBTN.Image = CType(resources.GetObject("TransStation_ModifyBTN.Image"), System.Drawing.Image)
        Me.TransStation_ModifyBTN.ImageAlign = CType(resources.GetObject("TransStation_ModifyBTN.ImageAlign"), System.Drawing.ContentAlignment)
        Me.TransStation_ModifyBTN.ImageIndex = CType(resources.GetObject("TransStation_ModifyBTN.ImageIndex"), Integer)
        Me.TransStation_ModifyBTN.ImageList = Me.ImageList
        Me.TransStation_ModifyBTN.ImeMode = CType(resources.GetObject("TransStation_ModifyBTN.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TransStation_ModifyBTN.Location = CType(resources.GetObject("TransStation_ModifyBTN.Location"), System.Drawing.Point)
        Me.TransStation_ModifyBTN.Name = "TransStation_ModifyBTN"
        Me.TransStation_ModifyBTN.RightToLeft = CType(resources.GetObject("TransStation_ModifyBTN.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TransStation_ModifyBTN.Size = CType(resources.GetObject("TransStation_ModifyBTN.Size"), System.Drawing.Size)
        Me.TransStation_ModifyBTN.TabIndex = CType(resources.GetObject("TransStation_ModifyBTN.TabIndex"), Integer)
        Me.TransStation_ModifyBTN.Tag = ""
        Me.TransStation_ModifyBTN.Text = resources.GetString("TransStation_ModifyBTN.Text")
        Me.TransStation_ModifyBTN.TextAlign = CType(resources.GetObject("TransStation_ModifyBTN.TextAlign"), System.Drawing.ContentAlignment)
        Me.TransStation_ModifyBTN.Visible = CType(resources.GetObject("TransStation_ModifyBTN.Visible"), Boolean)
        '
        'TransStation_AddNewBTN
        '
        Me.TransStation_AddNewBTN.AccessibleDescription = resources.GetString("TransStation_AddNewBTN.AccessibleDescription")
        Me.TransStation_AddNewBTN.AccessibleName = resources.GetString("TransStation_AddNewBTN.AccessibleName")
        Me.TransStation_AddNewBTN.Anchor = CType(resources.GetObject("TransStation_AddNewBTN.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TransStation_AddNewBTN.BackgroundImage = CType(resources.GetObject("TransStation_AddNewBTN.BackgroundImage"), System.Drawing.Image)
        Me.TransStation_AddNewBTN.Dock = CType(resources.GetObject("TransStation_AddNewBTN.Dock"), System.Windows.Forms.DockStyle)
        Me.TransStation_AddNewBTN.Enabled = CType(resources.GetObject("TransStation_AddNewBTN.Enabled"), Boolean)
        ErrorProvider.SetError(Me.TransStation_AddNewBTN, resources.GetString("TransStation_AddNewBTN.Error"))
        Me.TransStation_AddNewBTN.FlatStyle = CType(resources.GetObject("TransStation_AddNewBTN.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.TransStation_AddNewBTN.Font = CType(resources.GetObject("TransStation_AddNewBTN.Font"), System.Drawing.Font)
        ErrorProvider.SetIconAlignment(Me.TransStation_AddNewBTN, CType(resources.GetObject("TransStation_AddNewBTN.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        ErrorProvider.SetIconPadding(Me.TransStation_AddNewBTN, CType(resources.GetObject("TransStation_AddNewBTN.IconPadding"), Integer))
        Me.TransStation_AddNewBTN.Image = CType(resources.GetObject("TransStation_AddNewBTN.Image"), System.Drawing.Image)
        Me.TransStation_AddNewBTN.ImageAlign = CType(resources.GetObject("TransStation_AddNewBTN.ImageAlign"), System.Drawing.ContentAlignment)
        Me.TransStation_AddNewBTN.ImageIndex = CType(resources.GetObject("TransStation_AddNewBTN.ImageIndex"), Integer)
        Me.TransStation_AddNewBTN.ImageList = Me.ImageList
        Me.TransStation_AddNewBTN.ImeMode = CType(resources.GetObject("TransStation_AddNewBTN.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TransStation_AddNewBTN.Location = CType(resources.GetObject("TransStation_AddNewBTN.Location"), System.Drawing.Point)
        Me.TransStation_AddNewBTN.Name = "TransStation_AddNewBTN"
        Me.TransStation_AddNewBTN.RightToLeft = CType(resources.GetObject("TransStation_AddNewBTN.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TransStation_AddNewBTN.Size = CType(resources.GetObject("TransStation_AddNewBTN.Size"), System.Drawing.Size)
        Me.TransStation_AddNewBTN.TabIndex = CType(resources.GetObject("TransStation_AddNewBTN.TabIndex"), Integer)
        Me.TransStation_AddNewBTN.Tag = ""
        Me.TransStation_AddNewBTN.Text = resources.GetString("TransStation_AddNewBTN.Text")
        Me.TransStation_AddNewBTN.TextAlign = CType(resources.GetObject("TransStation_AddNewBTN.TextAlign"), System.Drawing.ContentAlignment)
        Me.TransStation_AddNewBTN.Visible = CType(resources.GetObject("TransStation_AddNewBTN.Visible"), Boolean)
        '
        'TransStation_SaveBTN
        '
        Me.TransStation_SaveBTN.AccessibleDescription = resources.GetString("TransStation_SaveBTN.AccessibleDescription")
        Me.TransStation_SaveBTN.AccessibleName = resources.GetString("TransStation_SaveBTN.AccessibleName")
        Me.TransStation_SaveBTN.Anchor = CType(resources.GetObject("TransStation_SaveBTN.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TransStation_SaveBTN.BackgroundImage = CType(resources.GetObject("TransStation_SaveBTN.BackgroundImage"), System.Drawing.Image)
        Me.TransStation_SaveBTN.Dock = CType(resources.GetObject("TransStation_SaveBTN.Dock"), System.Windows.Forms.DockStyle)
        Me.TransStation_SaveBTN.Enabled = CType(resources.GetObject("TransStation_SaveBTN.Enabled"), Boolean)
        ErrorProvider.SetError(Me.TransStation_SaveBTN, resources.GetString("TransStation_SaveBTN.Error"))
        Me.TransStation_SaveBTN.FlatStyle = CType(resources.GetObject("TransStation_SaveBTN.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.TransStation_SaveBTN.Font = CType(resources.GetObject("TransStation_SaveBTN.Font"), System.Drawing.Font)
        ErrorProvider.SetIconAlignment(Me.TransStation_SaveBTN, CType(resources.GetObject("TransStation_SaveBTN.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        ErrorProvider.SetIconPadding(Me.TransStation_SaveBTN, CType(resources.GetObject("TransStation_SaveBTN.IconPadding"), Integer))
        Me.TransStation_SaveBTN.Image = CType(resources.GetObject("TransStation_SaveBTN.Image"), System.Drawing.Image)
        Me.TransStation_SaveBTN.ImageAlign = CType(resources.GetObject("TransStation_SaveBTN.ImageAlign"), System.Drawing.ContentAlignment)
        Me.TransStation_SaveBTN.ImageIndex = CType(resources.GetObject("TransStation_SaveBTN.ImageIndex"), Integer)
        Me.TransStation_SaveBTN.ImageList = Me.ImageList
        Me.TransStation_SaveBTN.ImeMode = CType(resources.GetObject("TransStation_SaveBTN.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TransStation_SaveBTN.Location = CType(resources.GetObject("TransStation_SaveBTN.Location"), System.Drawing.Point)
        Me.TransStation_SaveBTN.Name = "TransStation_SaveBTN"
        Me.TransStation_SaveBTN.RightToLeft = CType(resources.GetObject("TransStation_SaveBTN.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TransStation_SaveBTN.Size = CType(resources.GetObject("TransStation_SaveBTN.Size"), System.Drawing.Size)
        Me.TransStation_SaveBTN.TabIndex = CType(resources.GetObject("TransStation_SaveBTN.TabIndex"), Integer)
        Me.TransStation_SaveBTN.Tag = ""
        Me.TransStation_SaveBTN.Text = resources.GetString("TransStation_SaveBTN.Text")
        Me.TransStation_SaveBTN.TextAlign = CType(resources.GetObject("TransStation_SaveBTN.TextAlign"), System.Drawing.ContentAlignment)
        Me.TransStation_SaveBTN.Visible = CType(resources.GetObject("TransStation_SaveBTN.Visible"), Boolean)
        '
        'n_transstation_airport_UniId
        '
        Me.n_transstation_airport_UniId.AccessibleDescription = resources.GetString("n_transstation_airport_UniId.AccessibleDescription")
        Me.n_transstation_airport_UniId.AccessibleName = resources.GetString("n_transstation_airport_UniId.AccessibleName")
        Me.n_transstation_airport_UniId.Anchor = CType(resources.GetObject("n_transstation_airport_UniId.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.n_transstation_airport_UniId.BackColor = System.Drawing.SystemColors.Info
        Me.n_transstation_airport_UniId.BackgroundImage = CType(resources.GetObject("n_transstation_airport_UniId.BackgroundImage"), System.Drawing.Image)
        Me.n_transstation_airport_UniId.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.TransStationView, "transstation_airport_UniId"))
        Me.n_transstation_airport_UniId.DataSource = Me.TransStation_AirportView
        Me.n_transstation_airport_UniId.DisplayMember = "airport_Name"
        Me.n_transstation_airport_UniId.Dock = CType(resources.GetObject("n_transstation_airport_UniId.Dock"), System.Windows.Forms.DockStyle)
        Me.n_transstation_airport_UniId.Enabled = CType(resources.GetObject("n_transstation_airport_UniId.Enabled"), Boolean)
        ErrorProvider.SetError(Me.n_transstation_airport_UniId, resources.GetString("n_transstation_airport_UniId.Error"))
        Me.n_transstation_airport_UniId.Font = CType(resources.GetObject("n_transstation_airport_UniId.Font"), System.Drawing.Font)
        ErrorProvider.SetIconAlignment(Me.n_transstation_airport_UniId, CType(resources.GetObject("n_transstation_airport_UniId.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        ErrorProvider.SetIconPadding(Me.n_transstation_airport_UniId, CType(resources.GetObject("n_transstation_airport_UniId.IconPadding"), Integer))
        Me.n_transstation_airport_UniId.ImeMode = CType(resources.GetObject("n_transstation_airport_UniId.ImeMode"), System.Windows.Forms.ImeMode)
        Me.n_transstation_airport_UniId.IntegralHeight = CType(resources.GetObject("n_transstation_airport_UniId.IntegralHeight"), Boolean)
        Me.n_transstation_airport_UniId.ItemHeight = CType(resources.GetObject("n_transstation_airport_UniId.ItemHeight"), Integer)
        Me.n_transstation_airport_UniId.Location = CType(resources.GetObject("n_transstation_airport_UniId.Location"), System.Drawing.Point)
        Me.n_transstation_airport_UniId.MaxDropDownItems = CType(resources.GetObject("n_transstation_airport_UniId.MaxDropDownItems"), Integer)
        Me.n_transstation_airport_UniId.MaxLength = CType(resources.GetObject("n_transstation_airport_UniId.MaxLength"), Integer)
        Me.n_transstation_airport_UniId.Name = "n_transstation_airport_UniId"
        Me.n_transstation_airport_UniId.RightToLeft = CType(resources.GetObject("n_transstation_airport_UniId.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.n_transstation_airport_UniId.Size = CType(resources.GetObject("n_transstation_airport_UniId.Size"), System.Drawing.Size)
        Me.n_transstation_airport_UniId.TabIndex = CType(resources.GetObject("n_transstation_airport_UniId.TabIndex"), Integer)
        Me.n_transstation_airport_UniId.Tag = "INPUT"
        Me.n_transstation_airport_UniId.Text = resources.GetString("n_transstation_airport_UniId.Text")
        Me.n_transstation_airport_UniId.ValueMember = "airport_UniId"
        Me.n_transstation_airport_UniId.Visible = CType(resources.GetObject("n_transstation_airport_UniId.Visible"), Boolean)
        '
        'TransStationView
        '
        Me.TransStationView.AllowNew = False
        Me.TransStationView.Table = Me.TransportLineDS.istTransportStation
        '
        'TransStation_AirportView
        '
        Me.TransStation_AirportView.Table = Me.TransportLineDS.istAirport
        '
        'Label9
        '
        Me.Label9.AccessibleDescription = resources.GetString("Label9.AccessibleDescription")
        Me.Label9.AccessibleName = resources.GetString("Label9.AccessibleName")
        Me.Label9.Anchor = CType(resources.GetObject("Label9.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label9.AutoSize = CType(resources.GetObject("Label9.AutoSize"), Boolean)
        Me.Label9.Dock = CType(resources.GetObject("Label9.Dock"), System.Windows.Forms.DockStyle)
        Me.Label9.Enabled = CType(resources.GetObject("Label9.Enabled"), Boolean)
        ErrorProvider.SetError(Me.Label9, resources.GetString("Label9.Error"))
        Me.Label9.Font = CType(resources.GetObject("Label9.Font"), System.Drawing.Font)
        ErrorProvider.SetIconAlignment(Me.Label9, CType(resources.GetObject("Label9.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        ErrorProvider.SetIconPadding(Me.Label9, CType(resources.GetObject("Label9.IconPadding"), Integer))
        Me.Label9.Image = CType(resources.GetObject("Label9.Image"), System.Drawing.Image)
        Me.Label9.ImageAlign = CType(resources.GetObject("Label9.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label9.ImageIndex = CType(resources.GetObject("Label9.ImageIndex"), Integer)
        Me.Label9.ImeMode = CType(resources.GetObject("Label9.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label9.Location = CType(resources.GetObject("Label9.Location"), System.Drawing.Point)
        Me.Label9.Name = "Label9"
        Me.Label9.RightToLeft = CType(resources.GetObject("Label9.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label9.Size = CType(resources.GetObject("Label9.Size"), System.Drawing.Size)
        Me.Label9.TabIndex = CType(resources.GetObject("Label9.TabIndex"), Integer)
        Me.Label9.Text = resources.GetString("Label9.Text")
        Me.Label9.TextAlign = CType(resources.GetObject("Label9.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label9.Visible = CType(resources.GetObject("Label9.Visible"), Boolean)
        '
        'n_transstation_country_UniId
        '
        Me.n_transstation_country_UniId.AccessibleDescription = resources.GetString("n_transstation_country_UniId.AccessibleDescription")
        Me.n_transstation_country_UniId.AccessibleName = resources.GetString("n_transstation_country_UniId.AccessibleName")
        Me.n_transstation_country_UniId.Anchor = CType(resources.GetObject("n_transstation_country_UniId.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.n_transstation_country_UniId.BackColor = System.Drawing.SystemColors.Info
        Me.n_transstation_country_UniId.BackgroundImage = CType(resources.GetObject("n_transstation_country_UniId.BackgroundImage"), System.Drawing.Image)
        Me.n_transstation_country_UniId.DataSource = Me.TransStation_CountryView
        Me.n_transstation_country_UniId.DisplayMember = "country_NameHun"
        Me.n_transstation_country_UniId.Dock = CType(resources.GetObject("n_transstation_country_UniId.Dock"), System.Windows.Forms.DockStyle)
        Me.n_transstation_country_UniId.Enabled = CType(resources.GetObject("n_transstation_country_UniId.Enabled"), Boolean)
        ErrorProvider.SetError(Me.n_transstation_country_UniId, resources.GetString("n_transstation_country_UniId.Error"))
        Me.n_transstation_country_UniId.Font = CType(resources.GetObject("n_transstation_country_UniId.Font"), System.Drawing.Font)
        ErrorProvider.SetIconAlignment(Me.n_transstation_country_UniId, CType(resources.GetObject("n_transstation_country_UniId.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        ErrorProvider.SetIconPadding(Me.n_transstation_country_UniId, CType(resources.GetObject("n_transstation_country_UniId.IconPadding"), Integer))
        Me.n_transstation_country_UniId.ImeMode = CType(resources.GetObject("n_transstation_country_UniId.ImeMode"), System.Windows.Forms.ImeMode)
        Me.n_transstation_country_UniId.IntegralHeight = CType(resources.GetObject("n_transstation_country_UniId.IntegralHeight"), Boolean)
        Me.n_transstation_country_UniId.ItemHeight = CType(resources.GetObject("n_transstation_country_UniId.ItemHeight"), Integer)
        Me.n_transstation_country_UniId.Location = CType(resources.GetObject("n_transstation_country_UniId.Location"), System.Drawing.Point)
        Me.n_transstation_country_UniId.MaxDropDownItems = CType(resources.GetObject("n_transstation_country_UniId.MaxDropDownItems"), Integer)
        Me.n_transstation_country_UniId.MaxLength = CType(resources.GetObject("n_transstation_country_UniId.MaxLength"), Integer)
        Me.n_transstation_country_UniId.Name = "n_transstation_country_UniId"
    End Sub

#End Region


End Class
