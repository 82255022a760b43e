Partial Public Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPanelBuilder))
        Me.Ex_AddFrame_5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_AddFrame_5.TabIndex = 17
        Me.Ex_AddFrame_5.TabStop = False
        Me.Ex_AddFrame_5.Tag = "10"
        '
        'pnlDesign
        '
        Me.pnlDesign.BackColor = System.Drawing.Color.White
        Me.pnlDesign.ContextMenuStrip = Me.mnuPopupPanel
        Me.pnlDesign.Controls.Add(Me.pnlPartnumber0)
        Me.pnlDesign.Controls.Add(Me.pnlPartnumber2)
        Me.pnlDesign.Controls.Add(Me.pnlPartnumber1)
        Me.pnlDesign.Controls.Add(Me.lblPanelTypeName)
        Me.pnlDesign.Controls.Add(Me.pnlType)
        Me.pnlDesign.Controls.Add(Me.picHeightBox)
        Me.pnlDesign.Location = New System.Drawing.Point(7, 7)
        Me.pnlDesign.Name = "pnlDesign"
        Me.pnlDesign.Size = New System.Drawing.Size(363, 436)
        Me.pnlDesign.TabIndex = 54
        '
        'pnlType
        '
        Me.pnlType.BackColor = System.Drawing.Color.White
        Me.pnlType.ContextMenuStrip = Me.mnuPopupPanel
        Me.pnlType.Controls.Add(Me.Insidepanel_raceway)
        Me.pnlType.Controls.Add(Me.pnlTopCap)
        Me.pnlType.Controls.Add(Me.OutsidePanel_Raceway)
        Me.pnlType.Controls.Add(Me.pnlSideLabel)
        Me.pnlType.Controls.Add(Me.OutsidePanel_0)
        Me.pnlType.Controls.Add(Me.InsidePanel_0)
        Me.pnlType.Controls.Add(Me.OutsidePanel_1)
        Me.pnlType.Controls.Add(Me.InsidePanel_1)
        Me.pnlType.Controls.Add(Me.InsidePanel_2)
        Me.pnlType.Controls.Add(Me.OutsidePanel_2)
        Me.pnlType.Location = New System.Drawing.Point(29, 54)
        Me.pnlType.Name = "pnlType"
        Me.pnlType.Size = New System.Drawing.Size(243, 366)
        Me.pnlType.TabIndex = 88
        '
        'Insidepanel_raceway
        '
        Me.Insidepanel_raceway.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Insidepanel_raceway.ContextMenuStrip = Me.mnuPopupPanel
        Me.Insidepanel_raceway.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Insidepanel_raceway.Image = CType(resources.GetObject("Insidepanel_raceway.Image"), System.Drawing.Image)
        Me.Insidepanel_raceway.Location = New System.Drawing.Point(125, 342)
        Me.Insidepanel_raceway.Name = "Insidepanel_raceway"
        Me.Insidepanel_raceway.Size = New System.Drawing.Size(118, 5)
        Me.Insidepanel_raceway.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Insidepanel_raceway.TabIndex = 262
        Me.Insidepanel_raceway.TabStop = False
        Me.Insidepanel_raceway.Tag = "2"
        '
        'pnlTopCap
        '
        Me.pnlTopCap.ContextMenuStrip = Me.mnuPopupPanel
        Me.pnlTopCap.Controls.Add(Me.picTopTrimOption)
        Me.pnlTopCap.Controls.Add(Me.Label52)
        Me.pnlTopCap.Controls.Add(Me.lblTopCap)
        Me.pnlTopCap.Location = New System.Drawing.Point(59, 0)
        Me.pnlTopCap.Name = "pnlTopCap"
        Me.pnlTopCap.Size = New System.Drawing.Size(184, 15)
        Me.pnlTopCap.TabIndex = 166
        Me.pnlTopCap.Visible = False
        '
        'picTopTrimOption
        '
        Me.picTopTrimOption.ContextMenuStrip = Me.mnuPopupPanel
        Me.picTopTrimOption.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picTopTrimOption.Image = CType(resources.GetObject("picTopTrimOption.Image"), System.Drawing.Image)
        Me.picTopTrimOption.Location = New System.Drawing.Point(171, 1)
        Me.picTopTrimOption.Name = "picTopTrimOption"
        Me.picTopTrimOption.Size = New System.Drawing.Size(10, 10)
        Me.picTopTrimOption.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picTopTrimOption.TabIndex = 163
        Me.picTopTrimOption.TabStop = False
        '
        'OutsidePanel_Raceway
        '
        Me.OutsidePanel_Raceway.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.OutsidePanel_Raceway.ContextMenuStrip = Me.mnuPopupPanel
        Me.OutsidePanel_Raceway.Cursor = System.Windows.Forms.Cursors.Hand
        Me.OutsidePanel_Raceway.Image = CType(resources.GetObject("OutsidePanel_Raceway.Image"), System.Drawing.Image)
        Me.OutsidePanel_Raceway.Location = New System.Drawing.Point(0, 342)
        Me.OutsidePanel_Raceway.Name = "OutsidePanel_Raceway"
        Me.OutsidePanel_Raceway.Size = New System.Drawing.Size(118, 5)
        Me.OutsidePanel_Raceway.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.OutsidePanel_Raceway.TabIndex = 261
        Me.OutsidePanel_Raceway.TabStop = False
        Me.OutsidePanel_Raceway.Tag = "2"
        '
        'pnlSideLabel
        '
        Me.pnlSideLabel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.pnlSideLabel.BackColor = System.Drawing.Color.Transparent
        Me.pnlSideLabel.ContextMenuStrip = Me.mnuPopupPanel
        Me.pnlSideLabel.Controls.Add(Me.lblOutside)
        Me.pnlSideLabel.Controls.Add(Me.lblInside)
        Me.pnlSideLabel.Location = New System.Drawing.Point(0, 347)
        Me.pnlSideLabel.Name = "pnlSideLabel"
        Me.pnlSideLabel.Size = New System.Drawing.Size(243, 19)
        Me.pnlSideLabel.TabIndex = 157
        '
        'lblOutside
        '
        Me.lblOutside.AutoSize = True
        Me.lblOutside.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOutside.ForeColor = System.Drawing.Color.Black
        Me.lblOutside.Location = New System.Drawing.Point(33, 3)
        Me.lblOutside.Name = "lblOutside"
        Me.lblOutside.Size = New System.Drawing.Size(44, 14)
        Me.lblOutside.TabIndex = 7
        Me.lblOutside.Text = "Outside"
        '
        'lblInside
        '
        Me.lblInside.AutoSize = True
        Me.lblInside.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInside.ForeColor = System.Drawing.Color.Black
        Me.lblInside.Location = New System.Drawing.Point(161, 3)
        Me.lblInside.Name = "lblInside"
        Me.lblInside.Size = New System.Drawing.Size(35, 14)
        Me.lblInside.TabIndex = 8
        Me.lblInside.Text = "Inside"
        '
        'OutsidePanel_0
        '
        Me.OutsidePanel_0.BackColor = System.Drawing.Color.White
        Me.OutsidePanel_0.BackgroundImage = CType(resources.GetObject("OutsidePanel_0.BackgroundImage"), System.Drawing.Image)
        Me.OutsidePanel_0.BackgroundImageLayout = System.Windows.Forms.ImageLayout.[None]
        Me.OutsidePanel_0.ContextMenuStrip = Me.mnuPopupPanel
        Me.OutsidePanel_0.Controls.Add(Me.OutsideFiler0)
        Me.OutsidePanel_0.Controls.Add(Me.MarkOutside_0)
        Me.OutsidePanel_0.Controls.Add(Me.MarkOutside_12)
        Me.OutsidePanel_0.Controls.Add(Me.MarkOutside_11)
        Me.OutsidePanel_0.Controls.Add(Me.MarkOutside_10)
        Me.OutsidePanel_0.Controls.Add(Me.MarkOutside_9)
        Me.OutsidePanel_0.Controls.Add(Me.MarkOutside_8)
        Me.OutsidePanel_0.Controls.Add(Me.MarkOutside_7)
        Me.OutsidePanel_0.Controls.Add(Me.MarkOutside_6)
        Me.OutsidePanel_0.Controls.Add(Me.MarkOutside_5)
        Me.OutsidePanel_0.Controls.Add(Me.MarkOutside_4)
        Me.OutsidePanel_0.Controls.Add(Me.MarkOutside_3)
        Me.OutsidePanel_0.Controls.Add(Me.MarkOutside_2)
        Me.OutsidePanel_0.Controls.Add(Me.MarkOutside_1)
        Me.OutsidePanel_0.Location = New System.Drawing.Point(0, 90)
        Me.OutsidePanel_0.Name = "OutsidePanel_0"
        Me.OutsidePanel_0.Size = New System.Drawing.Size(118, 252)
        Me.OutsidePanel_0.TabIndex = 5
        Me.OutsidePanel_0.Tag = "0"
        Me.OutsidePanel_0.Visible = False
        '
        'OutsideFiler0
        '
        Me.OutsideFiler0.Controls.Add(Me.Label120)
        Me.OutsideFiler0.Controls.Add(Me.Label121)
        Me.OutsideFiler0.Controls.Add(Me.Label122)
        Me.OutsideFiler0.Controls.Add(Me.Label123)
        Me.OutsideFiler0.Controls.Add(Me.Label124)
        Me.OutsideFiler0.Controls.Add(Me.Label125)
        Me.OutsideFiler0.Location = New System.Drawing.Point(64, 4)
        Me.OutsideFiler0.Name = "OutsideFiler0"
        Me.OutsideFiler0.Size = New System.Drawing.Size(50, 248)
        Me.OutsideFiler0.TabIndex = 264
        Me.OutsideFiler0.Visible = False
        '
        'Label120
        '
        Me.Label120.BackColor = System.Drawing.Color.Black
        Me.Label120.Location = New System.Drawing.Point(0, 126)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(50, 1)
        Me.Label120.TabIndex = 33
        '
        'Label121
        '
        Me.Label121.BackColor = System.Drawing.Color.Black
        Me.Label121.Location = New System.Drawing.Point(0, 72)
        Me.Label121.Name = "Label121"
        Me.Label121.Size = New System.Drawing.Size(50, 1)
        Me.Label121.TabIndex = 32
        '
        'Label122
        '
        Me.Label122.BackColor = System.Drawing.Color.Black
        Me.Label122.Location = New System.Drawing.Point(0, 180)
        Me.Label122.Name = "Label122"
        Me.Label122.Size = New System.Drawing.Size(50, 1)
        Me.Label122.TabIndex = 31
        '
        'Label123
        '
        Me.Label123.BackColor = System.Drawing.Color.Black
        Me.Label123.Location = New System.Drawing.Point(0, 234)
        Me.Label123.Name = "Label123"
        Me.Label123.Size = New System.Drawing.Size(50, 1)
        Me.Label123.TabIndex = 30
        '
        'Label124
        '
        Me.Label124.BackColor = System.Drawing.Color.Black
        Me.Label124.Location = New System.Drawing.Point(0, 18)
        Me.Label124.Name = "Label124"
        Me.Label124.Size = New System.Drawing.Size(50, 1)
        Me.Label124.TabIndex = 29
        '
        'Label125
        '
        Me.Label125.BackColor = System.Drawing.Color.Black
        Me.Label125.Location = New System.Drawing.Point(0, 0)
        Me.Label125.Name = "Label125"
        Me.Label125.Size = New System.Drawing.Size(1, 247)
        Me.Label125.TabIndex = 28
        '
        'MarkOutside_0
        '
        Me.MarkOutside_0.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.MarkOutside_0.BackColor = System.Drawing.Color.Black
        Me.MarkOutside_0.Location = New System.Drawing.Point(4, 234)
        Me.MarkOutside_0.Name = "MarkOutside_0"
        Me.MarkOutside_0.Size = New System.Drawing.Size(4, 1)
        Me.MarkOutside_0.TabIndex = 31
        '
        'MarkOutside_12
        '
        Me.MarkOutside_12.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.MarkOutside_12.BackColor = System.Drawing.Color.Black
        Me.MarkOutside_12.Location = New System.Drawing.Point(4, 216)
        Me.MarkOutside_12.Name = "MarkOutside_12"
        Me.MarkOutside_12.Size = New System.Drawing.Size(4, 1)
        Me.MarkOutside_12.TabIndex = 30
        '
        'MarkOutside_11
        '
        Me.MarkOutside_11.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.MarkOutside_11.BackColor = System.Drawing.Color.Black
        Me.MarkOutside_11.Location = New System.Drawing.Point(4, 198)
        Me.MarkOutside_11.Name = "MarkOutside_11"
        Me.MarkOutside_11.Size = New System.Drawing.Size(4, 1)
        Me.MarkOutside_11.TabIndex = 29
        '
        'MarkOutside_10
        '
        Me.MarkOutside_10.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.MarkOutside_10.BackColor = System.Drawing.Color.Black
        Me.MarkOutside_10.Location = New System.Drawing.Point(4, 180)
        Me.MarkOutside_10.Name = "MarkOutside_10"
        Me.MarkOutside_10.Size = New System.Drawing.Size(4, 1)
        Me.MarkOutside_10.TabIndex = 28
        '
        'MarkOutside_8
        '
        Me.MarkOutside_8.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.MarkOutside_8.BackColor = System.Drawing.Color.Black
        Me.MarkOutside_8.Location = New System.Drawing.Point(4, 144)
        Me.MarkOutside_8.Name = "MarkOutside_8"
        Me.MarkOutside_8.Size = New System.Drawing.Size(4, 1)
        Me.MarkOutside_8.TabIndex = 26
        '
        'MarkOutside_7
        '
        Me.MarkOutside_7.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.MarkOutside_7.BackColor = System.Drawing.Color.Black
        Me.MarkOutside_7.Location = New System.Drawing.Point(4, 126)
        Me.MarkOutside_7.Name = "MarkOutside_7"
        Me.MarkOutside_7.Size = New System.Drawing.Size(4, 1)
        Me.MarkOutside_7.TabIndex = 25
        '
        'MarkOutside_6
        '
        Me.MarkOutside_6.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.MarkOutside_6.BackColor = System.Drawing.Color.Black
        Me.MarkOutside_6.Location = New System.Drawing.Point(4, 108)
        Me.MarkOutside_6.Name = "MarkOutside_6"
        Me.MarkOutside_6.Size = New System.Drawing.Size(4, 1)
        Me.MarkOutside_6.TabIndex = 24
        '
        'MarkOutside_5
        '
        Me.MarkOutside_5.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.MarkOutside_5.BackColor = System.Drawing.Color.Black
        Me.MarkOutside_5.Location = New System.Drawing.Point(4, 90)
        Me.MarkOutside_5.Name = "MarkOutside_5"
        Me.MarkOutside_5.Size = New System.Drawing.Size(4, 1)
        Me.MarkOutside_5.TabIndex = 23
        '
        'MarkOutside_4
        '
        Me.MarkOutside_4.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.MarkOutside_4.BackColor = System.Drawing.Color.Black
        Me.MarkOutside_4.Location = New System.Drawing.Point(4, 72)
        Me.MarkOutside_4.Name = "MarkOutside_4"
        Me.MarkOutside_4.Size = New System.Drawing.Size(4, 1)
        Me.MarkOutside_4.TabIndex = 22
        '
        'MarkOutside_3
        '
        Me.MarkOutside_3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.MarkOutside_3.BackColor = System.Drawing.Color.Black
        Me.MarkOutside_3.Location = New System.Drawing.Point(4, 18)
        Me.MarkOutside_3.Name = "MarkOutside_3"
        Me.MarkOutside_3.Size = New System.Drawing.Size(4, 1)
        Me.MarkOutside_3.TabIndex = 21
        '
        'MarkOutside_2
        '
        Me.MarkOutside_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.MarkOutside_2.BackColor = System.Drawing.Color.Black
        Me.MarkOutside_2.Location = New System.Drawing.Point(4, 36)
        Me.MarkOutside_2.Name = "MarkOutside_2"
        Me.MarkOutside_2.Size = New System.Drawing.Size(4, 1)
        Me.MarkOutside_2.TabIndex = 8
        '
        'MarkOutside_1
        '
        Me.MarkOutside_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.MarkOutside_1.BackColor = System.Drawing.Color.Black
        Me.MarkOutside_1.Location = New System.Drawing.Point(4, 54)
        Me.MarkOutside_1.Name = "MarkOutside_1"
        Me.MarkOutside_1.Size = New System.Drawing.Size(4, 1)
        Me.MarkOutside_1.TabIndex = 7
        '
        'InsidePanel_0
        '
        Me.InsidePanel_0.BackColor = System.Drawing.Color.White
        Me.InsidePanel_0.BackgroundImage = CType(resources.GetObject("InsidePanel_0.BackgroundImage"), System.Drawing.Image)
        Me.InsidePanel_0.BackgroundImageLayout = System.Windows.Forms.ImageLayout.[None]
        Me.InsidePanel_0.ContextMenuStrip = Me.mnuPopupPanel
        Me.InsidePanel_0.Controls.Add(Me.Insidefiler0)
        Me.InsidePanel_0.Controls.Add(Me.MarkInside_0)
        Me.InsidePanel_0.Controls.Add(Me.MarkInside_12)
        Me.InsidePanel_0.Controls.Add(Me.MarkInside_11)
        Me.InsidePanel_0.Controls.Add(Me.MarkInside_10)
        Me.InsidePanel_0.Controls.Add(Me.MarkInside_9)
        Me.InsidePanel_0.Controls.Add(Me.MarkInside_8)
        Me.InsidePanel_0.Controls.Add(Me.MarkInside_7)
        Me.InsidePanel_0.Controls.Add(Me.MarkInside_6)
        Me.InsidePanel_0.Controls.Add(Me.MarkInside_4)
        Me.InsidePanel_0.Controls.Add(Me.MarkInside_5)
        Me.InsidePanel_0.Controls.Add(Me.MarkInside_3)
        Me.InsidePanel_0.Controls.Add(Me.MarkInside_1)
        Me.InsidePanel_0.Controls.Add(Me.MarkInside_2)
        Me.InsidePanel_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InsidePanel_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.InsidePanel_0.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.InsidePanel_0.Location = New System.Drawing.Point(125, 90)
        Me.InsidePanel_0.Name = "InsidePanel_0"
        Me.InsidePanel_0.Size = New System.Drawing.Size(118, 252)
        Me.InsidePanel_0.TabIndex = 6
        Me.InsidePanel_0.Tag = "0"
        Me.InsidePanel_0.Visible = False
        '
        'Insidefiler0
        '
        Me.Insidefiler0.Controls.Add(Me.Label119)
        Me.Insidefiler0.Controls.Add(Me.Label118)
        Me.Insidefiler0.Controls.Add(Me.Label117)
        Me.Insidefiler0.Controls.Add(Me.Label116)
        Me.Insidefiler0.Controls.Add(Me.Label115)
        Me.Insidefiler0.Controls.Add(Me.Label114)
        Me.Insidefiler0.Location = New System.Drawing.Point(64, 4)
        Me.Insidefiler0.Name = "Insidefiler0"
        Me.Insidefiler0.Size = New System.Drawing.Size(50, 248)
        Me.Insidefiler0.TabIndex = 263
        Me.Insidefiler0.Visible = False
        '
        'Label119
        '
        Me.Label119.BackColor = System.Drawing.Color.Black
        Me.Label119.Location = New System.Drawing.Point(0, 126)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(50, 1)
        Me.Label119.TabIndex = 33
        '
        'Label118
        '
        Me.Label118.BackColor = System.Drawing.Color.Black
        Me.Label118.Location = New System.Drawing.Point(0, 72)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(50, 1)
        Me.Label118.TabIndex = 32
        '
        'Label117
        '
        Me.Label117.BackColor = System.Drawing.Color.Black
        Me.Label117.Location = New System.Drawing.Point(0, 180)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(50, 1)
        Me.Label117.TabIndex = 31
        '
        'Label116
        '
        Me.Label116.BackColor = System.Drawing.Color.Black
        Me.Label116.Location = New System.Drawing.Point(0, 234)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(50, 1)
        Me.Label116.TabIndex = 30
        '
        'Label115
        '
        Me.Label115.BackColor = System.Drawing.Color.Black
        Me.Label115.Location = New System.Drawing.Point(0, 18)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(50, 1)
        Me.Label115.TabIndex = 29
        '
        'Label114
        '
        Me.Label114.BackColor = System.Drawing.Color.Black
        Me.Label114.Location = New System.Drawing.Point(0, 0)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(1, 247)
        Me.Label114.TabIndex = 28
        '
        'MarkInside_0
        '
        Me.MarkInside_0.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.MarkInside_0.BackColor = System.Drawing.Color.Black
        Me.MarkInside_0.Location = New System.Drawing.Point(4, 234)
        Me.MarkInside_0.Name = "MarkInside_0"
        Me.MarkInside_0.Size = New System.Drawing.Size(4, 1)
        Me.MarkInside_0.TabIndex = 31
        '
        'MarkInside_12
        '
        Me.MarkInside_12.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.MarkInside_12.BackColor = System.Drawing.Color.Black
        Me.MarkInside_12.Location = New System.Drawing.Point(4, 216)
        Me.MarkInside_12.Name = "MarkInside_12"
        Me.MarkInside_12.Size = New System.Drawing.Size(4, 1)
        Me.MarkInside_12.TabIndex = 30
        '
        'MarkInside_11
        '
        Me.MarkInside_11.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.MarkInside_11.BackColor = System.Drawing.Color.Black
        Me.MarkInside_11.Location = New System.Drawing.Point(4, 198)
        Me.MarkInside_11.Name = "MarkInside_11"
        Me.MarkInside_11.Size = New System.Drawing.Size(4, 1)
        Me.MarkInside_11.TabIndex = 29
        '
        'MarkInside_10
        '
        Me.MarkInside_10.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.MarkInside_10.BackColor = System.Drawing.Color.Black
        Me.MarkInside_10.Location = New System.Drawing.Point(4, 180)
        Me.MarkInside_10.Name = "MarkInside_10"
        Me.MarkInside_10.Size = New System.Drawing.Size(4, 1)
        Me.MarkInside_10.TabIndex = 28
        '
        'MarkInside_8
        '
        Me.MarkInside_8.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.MarkInside_8.BackColor = System.Drawing.Color.Black
        Me.MarkInside_8.Location = New System.Drawing.Point(4, 144)
        Me.MarkInside_8.Name = "MarkInside_8"
        Me.MarkInside_8.Size = New System.Drawing.Size(4, 1)
        Me.MarkInside_8.TabIndex = 26
        '
        'MarkInside_7
        '
        Me.MarkInside_7.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.MarkInside_7.BackColor = System.Drawing.Color.Black
        Me.MarkInside_7.Location = New System.Drawing.Point(4, 126)
        Me.MarkInside_7.Name = "MarkInside_7"
        Me.MarkInside_7.Size = New System.Drawing.Size(4, 1)
        Me.MarkInside_7.TabIndex = 25
        '
        'MarkInside_6
        '
        Me.MarkInside_6.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.MarkInside_6.BackColor = System.Drawing.Color.Black
        Me.MarkInside_6.Location = New System.Drawing.Point(4, 108)
        Me.MarkInside_6.Name = "MarkInside_6"
        Me.MarkInside_6.Size = New System.Drawing.Size(4, 1)
        Me.MarkInside_6.TabIndex = 24
        '
        'MarkInside_4
        '
        Me.MarkInside_4.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.MarkInside_4.BackColor = System.Drawing.Color.Black
        Me.MarkInside_4.Location = New System.Drawing.Point(4, 72)
        Me.MarkInside_4.Name = "MarkInside_4"
        Me.MarkInside_4.Size = New System.Drawing.Size(4, 1)
        Me.MarkInside_4.TabIndex = 23
        '
        'MarkInside_5
        '
        Me.MarkInside_5.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.MarkInside_5.BackColor = System.Drawing.Color.Black
        Me.MarkInside_5.Location = New System.Drawing.Point(4, 90)
        Me.MarkInside_5.Name = "MarkInside_5"
        Me.MarkInside_5.Size = New System.Drawing.Size(4, 1)
        Me.MarkInside_5.TabIndex = 21
        '
        'MarkInside_3
        '
        Me.MarkInside_3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.MarkInside_3.BackColor = System.Drawing.Color.Black
        Me.MarkInside_3.Location = New System.Drawing.Point(4, 18)
        Me.MarkInside_3.Name = "MarkInside_3"
        Me.MarkInside_3.Size = New System.Drawing.Size(4, 1)
        Me.MarkInside_3.TabIndex = 20
        '
        'MarkInside_1
        '
        Me.MarkInside_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.MarkInside_1.BackColor = System.Drawing.Color.Black
        Me.MarkInside_1.Location = New System.Drawing.Point(4, 54)
        Me.MarkInside_1.Name = "MarkInside_1"
        Me.MarkInside_1.Size = New System.Drawing.Size(4, 1)
        Me.MarkInside_1.TabIndex = 18
        '
        'MarkInside_2
        '
        Me.MarkInside_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.MarkInside_2.BackColor = System.Drawing.Color.Black
        Me.MarkInside_2.Location = New System.Drawing.Point(4, 36)
        Me.MarkInside_2.Name = "MarkInside_2"
        Me.MarkInside_2.Size = New System.Drawing.Size(4, 1)
        Me.MarkInside_2.TabIndex = 17
        '
        'OutsidePanel_1
        '
        Me.OutsidePanel_1.BackColor = System.Drawing.Color.White
        Me.OutsidePanel_1.BackgroundImage = CType(resources.GetObject("OutsidePanel_1.BackgroundImage"), System.Drawing.Image)
        Me.OutsidePanel_1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.[None]
        Me.OutsidePanel_1.ContextMenuStrip = Me.mnuPopupPanel
        Me.OutsidePanel_1.Controls.Add(Me.OutsideFiler1)
        Me.OutsidePanel_1.Controls.Add(Me.Label108)
        Me.OutsidePanel_1.Controls.Add(Me.OutsideStackOn_0)
        Me.OutsidePanel_1.Controls.Add(Me.OutsideStackOn_1)
        Me.OutsidePanel_1.Cursor = System.Windows.Forms.Cursors.Default
        Me.OutsidePanel_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OutsidePanel_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.OutsidePanel_1.Location = New System.Drawing.Point(0, 18)
        Me.OutsidePanel_1.Name = "OutsidePanel_1"
        Me.OutsidePanel_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OutsidePanel_1.Size = New System.Drawing.Size(118, 72)
        Me.OutsidePanel_1.TabIndex = 152
        Me.OutsidePanel_1.Tag = "1"
        Me.OutsidePanel_1.Visible = False
        '
        'OutsideFiler1
        '
        Me.OutsideFiler1.Controls.Add(Me.Label135)
        Me.OutsideFiler1.Controls.Add(Me.Label136)
        Me.OutsideFiler1.Controls.Add(Me.Label137)
        Me.OutsideFiler1.Location = New System.Drawing.Point(64, 4)
        Me.OutsideFiler1.Name = "OutsideFiler1"
        Me.OutsideFiler1.Size = New System.Drawing.Size(50, 68)
        Me.OutsideFiler1.TabIndex = 265
        Me.OutsideFiler1.Visible = False
        '
        'Label135
        '
        Me.Label135.BackColor = System.Drawing.Color.Black
        Me.Label135.Location = New System.Drawing.Point(0, 54)
        Me.Label135.Name = "Label135"
        Me.Label135.Size = New System.Drawing.Size(50, 1)
        Me.Label135.TabIndex = 32
        '
        'Label136
        '
        Me.Label136.BackColor = System.Drawing.Color.Black
        Me.Label136.Location = New System.Drawing.Point(0, 18)
        Me.Label136.Name = "Label136"
        Me.Label136.Size = New System.Drawing.Size(50, 1)
        Me.Label136.TabIndex = 29
        '
        'Label137
        '
        Me.Label137.BackColor = System.Drawing.Color.Black
        Me.Label137.Location = New System.Drawing.Point(0, 0)
        Me.Label137.Name = "Label137"
        Me.Label137.Size = New System.Drawing.Size(1, 247)
        Me.Label137.TabIndex = 28
        '
        'Label108
        '
        Me.Label108.BackColor = System.Drawing.Color.Black
        Me.Label108.Location = New System.Drawing.Point(4, 54)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(4, 1)
        Me.Label108.TabIndex = 9
        '
        'OutsideStackOn_0
        '
        Me.OutsideStackOn_0.BackColor = System.Drawing.Color.Black
        Me.OutsideStackOn_0.Location = New System.Drawing.Point(4, 36)
        Me.OutsideStackOn_0.Name = "OutsideStackOn_0"
        Me.OutsideStackOn_0.Size = New System.Drawing.Size(4, 1)
        Me.OutsideStackOn_0.TabIndex = 8
        '
        'OutsideStackOn_1
        '
        Me.OutsideStackOn_1.BackColor = System.Drawing.Color.Black
        Me.OutsideStackOn_1.Location = New System.Drawing.Point(4, 18)
        Me.OutsideStackOn_1.Name = "OutsideStackOn_1"
        Me.OutsideStackOn_1.Size = New System.Drawing.Size(4, 1)
        Me.OutsideStackOn_1.TabIndex = 7
        '
        'InsidePanel_1
        '
        Me.InsidePanel_1.BackColor = System.Drawing.Color.White
        Me.InsidePanel_1.BackgroundImage = CType(resources.GetObject("InsidePanel_1.BackgroundImage"), System.Drawing.Image)
        Me.InsidePanel_1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.[None]
        Me.InsidePanel_1.ContextMenuStrip = Me.mnuPopupPanel
        Me.InsidePanel_1.Controls.Add(Me.InsideFiler1)
        Me.InsidePanel_1.Controls.Add(Me.Label109)
        Me.InsidePanel_1.Controls.Add(Me.InsideStackOn_0)
        Me.InsidePanel_1.Controls.Add(Me.InsideStackOn_1)
        Me.InsidePanel_1.Cursor = System.Windows.Forms.Cursors.Default
        Me.InsidePanel_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InsidePanel_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.InsidePanel_1.Location = New System.Drawing.Point(125, 18)
        Me.InsidePanel_1.Name = "InsidePanel_1"
        Me.InsidePanel_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.InsidePanel_1.Size = New System.Drawing.Size(118, 72)
        Me.InsidePanel_1.TabIndex = 156
        Me.InsidePanel_1.Tag = "1"
        Me.InsidePanel_1.Visible = False
        '
        'InsideFiler1
        '
        Me.InsideFiler1.Controls.Add(Me.Label132)
        Me.InsideFiler1.Controls.Add(Me.Label133)
        Me.InsideFiler1.Controls.Add(Me.Label134)
        Me.InsideFiler1.Location = New System.Drawing.Point(64, 4)
        Me.InsideFiler1.Name = "InsideFiler1"
        Me.InsideFiler1.Size = New System.Drawing.Size(50, 68)
        Me.InsideFiler1.TabIndex = 265
        Me.InsideFiler1.Visible = False
        '
        'Label132
        '
        Me.Label132.BackColor = System.Drawing.Color.Black
        Me.Label132.Location = New System.Drawing.Point(0, 54)
        Me.Label132.Name = "Label132"
        Me.Label132.Size = New System.Drawing.Size(50, 1)
        Me.Label132.TabIndex = 32
        '
        'Label133
        '
        Me.Label133.BackColor = System.Drawing.Color.Black
        Me.Label133.Location = New System.Drawing.Point(0, 18)
        Me.Label133.Name = "Label133"
        Me.Label133.Size = New System.Drawing.Size(50, 1)
        Me.Label133.TabIndex = 29
        '
        'Label134
        '
        Me.Label134.BackColor = System.Drawing.Color.Black
        Me.Label134.Location = New System.Drawing.Point(0, 0)
        Me.Label134.Name = "Label134"
        Me.Label134.Size = New System.Drawing.Size(1, 247)
        Me.Label134.TabIndex = 28
        '
        'Label109
        '
        Me.Label109.BackColor = System.Drawing.Color.Black
        Me.Label109.Location = New System.Drawing.Point(4, 54)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(4, 1)
        Me.Label109.TabIndex = 9
        '
        'InsideStackOn_0
        '
        Me.InsideStackOn_0.BackColor = System.Drawing.Color.Black
        Me.InsideStackOn_0.Location = New System.Drawing.Point(4, 36)
        Me.InsideStackOn_0.Name = "InsideStackOn_0"
        Me.InsideStackOn_0.Size = New System.Drawing.Size(4, 1)
        Me.InsideStackOn_0.TabIndex = 8
        '
        'InsideStackOn_1
        '
        Me.InsideStackOn_1.BackColor = System.Drawing.Color.Black
        Me.InsideStackOn_1.Location = New System.Drawing.Point(4, 18)
        Me.InsideStackOn_1.Name = "InsideStackOn_1"
        Me.InsideStackOn_1.Size = New System.Drawing.Size(4, 1)
        Me.InsideStackOn_1.TabIndex = 7
        '
        'InsidePanel_2
        '
        Me.InsidePanel_2.BackColor = System.Drawing.Color.White
        Me.InsidePanel_2.BackgroundImage = CType(resources.GetObject("InsidePanel_2.BackgroundImage"), System.Drawing.Image)
        Me.InsidePanel_2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.[None]
        Me.InsidePanel_2.ContextMenuStrip = Me.mnuPopupPanel
        Me.InsidePanel_2.Controls.Add(Me.InsideFiler2)
        Me.InsidePanel_2.Controls.Add(Me.Label111)
        Me.InsidePanel_2.Controls.Add(Me.InsideStackOn_3)
        Me.InsidePanel_2.Controls.Add(Me.InsideStackOn_2)
        Me.InsidePanel_2.Cursor = System.Windows.Forms.Cursors.Default
        Me.InsidePanel_2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InsidePanel_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.InsidePanel_2.Location = New System.Drawing.Point(125, 18)
        Me.InsidePanel_2.Name = "InsidePanel_2"
        Me.InsidePanel_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.InsidePanel_2.Size = New System.Drawing.Size(118, 72)
        Me.InsidePanel_2.TabIndex = 155
        Me.InsidePanel_2.Tag = "2"
        Me.InsidePanel_2.Visible = False
        '
        'InsideFiler2
        '
        Me.InsideFiler2.Controls.Add(Me.Label126)
        Me.InsideFiler2.Controls.Add(Me.Label128)
        Me.InsideFiler2.Controls.Add(Me.Label129)
        Me.InsideFiler2.Location = New System.Drawing.Point(64, 4)
        Me.InsideFiler2.Name = "InsideFiler2"
        Me.InsideFiler2.Size = New System.Drawing.Size(50, 68)
        Me.InsideFiler2.TabIndex = 265
        Me.InsideFiler2.Visible = False
        '
        'Label126
        '
        Me.Label126.BackColor = System.Drawing.Color.Black
        Me.Label126.Location = New System.Drawing.Point(0, 54)
        Me.Label126.Name = "Label126"
        Me.Label126.Size = New System.Drawing.Size(50, 1)
        Me.Label126.TabIndex = 32
        '
        'Label128
        '
        Me.Label128.BackColor = System.Drawing.Color.Black
        Me.Label128.Location = New System.Drawing.Point(0, 18)
        Me.Label128.Name = "Label128"
        Me.Label128.Size = New System.Drawing.Size(50, 1)
        Me.Label128.TabIndex = 29
        '
        'Label129
        '
        Me.Label129.BackColor = System.Drawing.Color.Black
        Me.Label129.Location = New System.Drawing.Point(0, 0)
        Me.Label129.Name = "Label129"
        Me.Label129.Size = New System.Drawing.Size(1, 247)
        Me.Label129.TabIndex = 28
        '
        'Label111
        '
        Me.Label111.BackColor = System.Drawing.Color.Black
        Me.Label111.Location = New System.Drawing.Point(4, 54)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(4, 1)
        Me.Label111.TabIndex = 10
        '
        'InsideStackOn_3
        '
        Me.InsideStackOn_3.BackColor = System.Drawing.Color.Black
        Me.InsideStackOn_3.Location = New System.Drawing.Point(4, 18)
        Me.InsideStackOn_3.Name = "InsideStackOn_3"
        Me.InsideStackOn_3.Size = New System.Drawing.Size(4, 1)
        Me.InsideStackOn_3.TabIndex = 9
        '
        'InsideStackOn_2
        '
        Me.InsideStackOn_2.BackColor = System.Drawing.Color.Black
        Me.InsideStackOn_2.Location = New System.Drawing.Point(4, 36)
        Me.InsideStackOn_2.Name = "InsideStackOn_2"
        Me.InsideStackOn_2.Size = New System.Drawing.Size(4, 1)
        Me.InsideStackOn_2.TabIndex = 8
        '
        'OutsidePanel_2
        '
        Me.OutsidePanel_2.BackColor = System.Drawing.Color.White
        Me.OutsidePanel_2.BackgroundImage = CType(resources.GetObject("OutsidePanel_2.BackgroundImage"), System.Drawing.Image)
        Me.OutsidePanel_2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.[None]
        Me.OutsidePanel_2.ContextMenuStrip = Me.mnuPopupPanel
        Me.OutsidePanel_2.Controls.Add(Me.OutsideFiler2)
        Me.OutsidePanel_2.Controls.Add(Me.Label110)
        Me.OutsidePanel_2.Controls.Add(Me.OutsideStackOn_2)
        Me.OutsidePanel_2.Controls.Add(Me.OutsideStackOn_3)
        Me.OutsidePanel_2.Cursor = System.Windows.Forms.Cursors.Default
        Me.OutsidePanel_2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OutsidePanel_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.OutsidePanel_2.Location = New System.Drawing.Point(0, 18)
        Me.OutsidePanel_2.Name = "OutsidePanel_2"
        Me.OutsidePanel_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OutsidePanel_2.Size = New System.Drawing.Size(118, 72)
        Me.OutsidePanel_2.TabIndex = 151
        Me.OutsidePanel_2.Tag = "2"
        Me.OutsidePanel_2.Visible = False
        '
        'OutsideFiler2
        '
        Me.OutsideFiler2.Controls.Add(Me.Label127)
        Me.OutsideFiler2.Controls.Add(Me.Label130)
        Me.OutsideFiler2.Controls.Add(Me.Label131)
        Me.OutsideFiler2.Location = New System.Drawing.Point(64, 4)
        Me.OutsideFiler2.Name = "OutsideFiler2"
        Me.OutsideFiler2.Size = New System.Drawing.Size(50, 68)
        Me.OutsideFiler2.TabIndex = 264
        Me.OutsideFiler2.Visible = False
        '
        'Label127
        '
        Me.Label127.BackColor = System.Drawing.Color.Black
        Me.Label127.Location = New System.Drawing.Point(0, 54)
        Me.Label127.Name = "Label127"
        Me.Label127.Size = New System.Drawing.Size(50, 1)
        Me.Label127.TabIndex = 32
        '
        'Label130
        '
        Me.Label130.BackColor = System.Drawing.Color.Black
        Me.Label130.Location = New System.Drawing.Point(0, 18)
        Me.Label130.Name = "Label130"
        Me.Label130.Size = New System.Drawing.Size(50, 1)
        Me.Label130.TabIndex = 29
        '
        'Label131
        '
        Me.Label131.BackColor = System.Drawing.Color.Black
        Me.Label131.Location = New System.Drawing.Point(0, 0)
        Me.Label131.Name = "Label131"
        Me.Label131.Size = New System.Drawing.Size(1, 247)
        Me.Label131.TabIndex = 28
        '
        'Label110
        '
        Me.Label110.BackColor = System.Drawing.Color.Black
        Me.Label110.Location = New System.Drawing.Point(4, 54)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(4, 1)
        Me.Label110.TabIndex = 10
        '
        'OutsideStackOn_2
        '
        Me.OutsideStackOn_2.BackColor = System.Drawing.Color.Black
        Me.OutsideStackOn_2.Location = New System.Drawing.Point(4, 36)
        Me.OutsideStackOn_2.Name = "OutsideStackOn_2"
        Me.OutsideStackOn_2.Size = New System.Drawing.Size(4, 1)
        Me.OutsideStackOn_2.TabIndex = 9
        '
        'OutsideStackOn_3
        '
        Me.OutsideStackOn_3.BackColor = System.Drawing.Color.Black
        Me.OutsideStackOn_3.Location = New System.Drawing.Point(4, 18)
        Me.OutsideStackOn_3.Name = "OutsideStackOn_3"
        Me.OutsideStackOn_3.Size = New System.Drawing.Size(4, 1)
        Me.OutsideStackOn_3.TabIndex = 8
        '
        'picHeightBox
        '
        Me.picHeightBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(236, Byte), Integer))
        Me.picHeightBox.Controls.Add(Me.lblNumberOfStack)
        Me.picHeightBox.Controls.Add(Me.lblStackHeight)
        Me.picHeightBox.Controls.Add(Me.lblBaseHeight)
        Me.picHeightBox.Controls.Add(Me.LabelStackHeight)
        Me.picHeightBox.Controls.Add(Me.LabelBaseHeight)
        Me.picHeightBox.Controls.Add(Me.lblTotalHeight)
        Me.picHeightBox.Controls.Add(Me.LabelTotalHeight)
        Me.picHeightBox.Cursor = System.Windows.Forms.Cursors.Default
        Me.picHeightBox.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.picHeightBox.ForeColor = System.Drawing.SystemColors.WindowText
        Me.picHeightBox.Location = New System.Drawing.Point(0, -1)
        Me.picHeightBox.Name = "picHeightBox"
        Me.picHeightBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.picHeightBox.Size = New System.Drawing.Size(362, 24)
        Me.picHeightBox.TabIndex = 158
        '
        'lblStackHeight
        '
        Me.lblStackHeight.AutoSize = True
        Me.lblStackHeight.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(236, Byte), Integer))
        Me.lblStackHeight.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblStackHeight.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStackHeight.ForeColor = System.Drawing.Color.Fuchsia
        Me.lblStackHeight.Location = New System.Drawing.Point(312, 6)
        Me.lblStackHeight.Name = "lblStackHeight"
        Me.lblStackHeight.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblStackHeight.Size = New System.Drawing.Size(19, 14)
        Me.lblStackHeight.TabIndex = 26
        Me.lblStackHeight.Text = "00"
        '
        'lblBaseHeight
        '
        Me.lblBaseHeight.AutoSize = True
        Me.lblBaseHeight.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(236, Byte), Integer))
        Me.lblBaseHeight.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblBaseHeight.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBaseHeight.ForeColor = System.Drawing.Color.Fuchsia
        Me.lblBaseHeight.Location = New System.Drawing.Point(195, 6)
        Me.lblBaseHeight.Name = "lblBaseHeight"
        Me.lblBaseHeight.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblBaseHeight.Size = New System.Drawing.Size(19, 14)
        Me.lblBaseHeight.TabIndex = 24
        Me.lblBaseHeight.Text = "00"
        '
        'LabelStackHeight
        '
        Me.LabelStackHeight.AutoSize = True
        Me.LabelStackHeight.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(236, Byte), Integer))
        Me.LabelStackHeight.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelStackHeight.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelStackHeight.ForeColor = System.Drawing.Color.Black
        Me.LabelStackHeight.Location = New System.Drawing.Point(239, 6)
        Me.LabelStackHeight.Name = "LabelStackHeight"
        Me.LabelStackHeight.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelStackHeight.Size = New System.Drawing.Size(70, 14)
        Me.LabelStackHeight.TabIndex = 28
        Me.LabelStackHeight.Text = "Stack Height:"
        '
        'LabelBaseHeight
        '
        Me.LabelBaseHeight.AutoSize = True
        Me.LabelBaseHeight.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(236, Byte), Integer))
        Me.LabelBaseHeight.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelBaseHeight.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelBaseHeight.ForeColor = System.Drawing.Color.Black
        Me.LabelBaseHeight.Location = New System.Drawing.Point(121, 6)
        Me.LabelBaseHeight.Name = "LabelBaseHeight"
        Me.LabelBaseHeight.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelBaseHeight.Size = New System.Drawing.Size(68, 14)
        Me.LabelBaseHeight.TabIndex = 25
        Me.LabelBaseHeight.Text = "Base Height:"
        '
        'lblTotalHeight
        '
        Me.lblTotalHeight.AutoSize = True
        Me.lblTotalHeight.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(236, Byte), Integer))
        Me.lblTotalHeight.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTotalHeight.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotalHeight.ForeColor = System.Drawing.Color.Fuchsia
        Me.lblTotalHeight.Location = New System.Drawing.Point(78, 6)
        Me.lblTotalHeight.Name = "lblTotalHeight"
        Me.lblTotalHeight.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTotalHeight.Size = New System.Drawing.Size(19, 14)
        Me.lblTotalHeight.TabIndex = 27
        Me.lblTotalHeight.Text = "00"
        '
        'LabelTotalHeight
        '
        Me.LabelTotalHeight.AutoSize = True
        Me.LabelTotalHeight.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(236, Byte), Integer))
        Me.LabelTotalHeight.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelTotalHeight.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTotalHeight.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelTotalHeight.Location = New System.Drawing.Point(6, 6)
        Me.LabelTotalHeight.Name = "LabelTotalHeight"
        Me.LabelTotalHeight.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelTotalHeight.Size = New System.Drawing.Size(65, 14)
        Me.LabelTotalHeight.TabIndex = 29
        Me.LabelTotalHeight.Text = "Total Height:"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.Label1.Location = New System.Drawing.Point(2, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(373, 450)
        Me.Label1.TabIndex = 53
        '
        'Tab_Page3
        '
        Me.Tab_Page3.Controls.Add(Me.TabPage15)
        Me.Tab_Page3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tab_Page3.Location = New System.Drawing.Point(376, 61)
        Me.Tab_Page3.Name = "Tab_Page3"
        Me.Tab_Page3.Padding = New System.Drawing.Point(113, 3)
        Me.Tab_Page3.SelectedIndex = 0
        Me.Tab_Page3.Size = New System.Drawing.Size(292, 390)
        Me.Tab_Page3.TabIndex = 253
        Me.Tab_Page3.Tag = "3"
        '
        'TabPage15
        '
        Me.TabPage15.BackColor = System.Drawing.Color.White
        Me.TabPage15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage15.Controls.Add(Me.Marker36)
        Me.TabPage15.Controls.Add(Me.Marker30)
        Me.TabPage15.Controls.Add(Me.Marker24)
        Me.TabPage15.Location = New System.Drawing.Point(4, 23)
        Me.TabPage15.Name = "TabPage15"
        Me.TabPage15.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage15.Size = New System.Drawing.Size(284, 363)
        Me.TabPage15.TabIndex = 0
        Me.TabPage15.Text = "Marker Tiles"
        Me.TabPage15.ToolTipText = "Marker Tiles"
        Me.TabPage15.UseVisualStyleBackColor = True
        '
        'Tab_Page7
        '
        Me.Tab_Page7.Controls.Add(Me.TabPage9)
        Me.Tab_Page7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tab_Page7.Location = New System.Drawing.Point(376, 61)
        Me.Tab_Page7.Name = "Tab_Page7"
        Me.Tab_Page7.Padding = New System.Drawing.Point(102, 3)
        Me.Tab_Page7.SelectedIndex = 0
        Me.Tab_Page7.Size = New System.Drawing.Size(292, 390)
        Me.Tab_Page7.TabIndex = 251
        Me.Tab_Page7.Tag = "7"
        '
        'TabPage9
        '
        Me.TabPage9.BackColor = System.Drawing.Color.White
        Me.TabPage9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage9.Controls.Add(Me.Ex_FabricFiller36)
        Me.TabPage9.Controls.Add(Me.Ex_FabricFiller30)
        Me.TabPage9.Controls.Add(Me.Ex_FabricFiller24)
        Me.TabPage9.Controls.Add(Me.Ex_FabricFiller18)
        Me.TabPage9.Controls.Add(Me.Ex_FabricFiller12)
        Me.TabPage9.Controls.Add(Me.Ex_FabricFiller6)
        Me.TabPage9.Location = New System.Drawing.Point(4, 23)
        Me.TabPage9.Name = "TabPage9"
        Me.TabPage9.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage9.Size = New System.Drawing.Size(284, 363)
        Me.TabPage9.TabIndex = 0
        Me.TabPage9.Text = "Fabric Filler Tiles"
        Me.TabPage9.ToolTipText = "Fabric Filler Tiles"
        Me.TabPage9.UseVisualStyleBackColor = True
        '
        'Tab_Page9
        '
        Me.Tab_Page9.Controls.Add(Me.TabPage7)
        Me.Tab_Page9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tab_Page9.Location = New System.Drawing.Point(376, 61)
        Me.Tab_Page9.Name = "Tab_Page9"
        Me.Tab_Page9.Padding = New System.Drawing.Point(104, 3)
        Me.Tab_Page9.SelectedIndex = 0
        Me.Tab_Page9.Size = New System.Drawing.Size(292, 390)
        Me.Tab_Page9.TabIndex = 249
        Me.Tab_Page9.Tag = "9"
        '
        'TabPage7
        '
        Me.TabPage7.BackColor = System.Drawing.Color.White
        Me.TabPage7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage7.Controls.Add(Me.ex_Acoustic36)
        Me.TabPage7.Controls.Add(Me.ex_Acoustic30)
        Me.TabPage7.Controls.Add(Me.ex_Acoustic24)
        Me.TabPage7.Controls.Add(Me.ex_Acoustic18)
        Me.TabPage7.Controls.Add(Me.ex_Acoustic12)
        Me.TabPage7.Controls.Add(Me.ex_Acoustic6)
        Me.TabPage7.Location = New System.Drawing.Point(4, 23)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage7.Size = New System.Drawing.Size(284, 363)
        Me.TabPage7.TabIndex = 0
        Me.TabPage7.Text = "Acoustical Tiles"
        Me.TabPage7.ToolTipText = "Acoustical Tiles"
        Me.TabPage7.UseVisualStyleBackColor = True
        '
        'Tab_Page8
        '
        Me.Tab_Page8.Controls.Add(Me.TabPage5)
        Me.Tab_Page8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tab_Page8.Location = New System.Drawing.Point(376, 61)
        Me.Tab_Page8.Name = "Tab_Page8"
        Me.Tab_Page8.Padding = New System.Drawing.Point(90, 3)
        Me.Tab_Page8.SelectedIndex = 0
        Me.Tab_Page8.Size = New System.Drawing.Size(292, 390)
        Me.Tab_Page8.TabIndex = 248
        Me.Tab_Page8.Tag = "8"
        '
        'TabPage5
        '
        Me.TabPage5.BackColor = System.Drawing.Color.White
        Me.TabPage5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage5.Controls.Add(Me.Ex_PerforatedSteel36)
        Me.TabPage5.Controls.Add(Me.Ex_PerforatedSteel30)
        Me.TabPage5.Controls.Add(Me.Ex_PerforatedSteel24)
        Me.TabPage5.Location = New System.Drawing.Point(4, 23)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage5.Size = New System.Drawing.Size(284, 363)
        Me.TabPage5.TabIndex = 0
        Me.TabPage5.Text = "Perforated Steel Tiles"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'Tab_Page2
        '
        Me.Tab_Page2.Controls.Add(Me.TabPage16)
        Me.Tab_Page2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tab_Page2.Location = New System.Drawing.Point(376, 61)
        Me.Tab_Page2.Name = "Tab_Page2"
        Me.Tab_Page2.Padding = New System.Drawing.Point(85, 3)
        Me.Tab_Page2.SelectedIndex = 0
        Me.Tab_Page2.Size = New System.Drawing.Size(292, 390)
        Me.Tab_Page2.TabIndex = 254
        Me.Tab_Page2.Tag = "2"
        '
        'TabPage16
        '
        Me.TabPage16.BackColor = System.Drawing.Color.White
        Me.TabPage16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage16.Controls.Add(Me.ex_Metal6)
        Me.TabPage16.Location = New System.Drawing.Point(4, 23)
        Me.TabPage16.Name = "TabPage16"
        Me.TabPage16.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage16.Size = New System.Drawing.Size(284, 363)
        Me.TabPage16.TabIndex = 0
        Me.TabPage16.Text = "Metal Slatwall Steel Tiles"
        Me.TabPage16.UseVisualStyleBackColor = True
        '
        'Tab_Page6
        '
        Me.Tab_Page6.Controls.Add(Me.TabPage13)
        Me.Tab_Page6.Location = New System.Drawing.Point(376, 61)
        Me.Tab_Page6.Name = "Tab_Page6"
        Me.Tab_Page6.Padding = New System.Drawing.Point(105, 3)
        Me.Tab_Page6.SelectedIndex = 0
        Me.Tab_Page6.Size = New System.Drawing.Size(292, 390)
        Me.Tab_Page6.TabIndex = 240
        Me.Tab_Page6.TabStop = False
        Me.Tab_Page6.Tag = "6"
        '
        'TabPage13
        '
        Me.TabPage13.AutoScroll = True
        Me.TabPage13.BackColor = System.Drawing.Color.White
        Me.TabPage13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage13.Controls.Add(Me.SystemStracker)
        Me.TabPage13.Controls.Add(Me.RawStacker)
        Me.TabPage13.Controls.Add(Me.FillerStacker)
        Me.TabPage13.Controls.Add(Me.FullHeightFillerStacker)
        Me.TabPage13.Controls.Add(Me.FullHeightSystemStacker)
        Me.TabPage13.Location = New System.Drawing.Point(4, 22)
        Me.TabPage13.Name = "TabPage13"
        Me.TabPage13.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage13.Size = New System.Drawing.Size(284, 364)
        Me.TabPage13.TabIndex = 0
        Me.TabPage13.Text = "Stacker Frames"
        '
        'SystemStracker
        '
        Me.SystemStracker.BackColor = System.Drawing.Color.White
        Me.SystemStracker.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.SystemStracker.ColumnCount = 3
        Me.SystemStracker.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.SystemStracker.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.SystemStracker.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.SystemStracker.Controls.Add(Me.Ex_Stacker1, 1, 1)
        Me.SystemStracker.Controls.Add(Me.Ex_Stacker2, 1, 2)
        Me.SystemStracker.Controls.Add(Me.Ex_Stacker3, 1, 3)
        Me.SystemStracker.Controls.Add(Me.lblStackNumber_1, 2, 1)
        Me.SystemStracker.Controls.Add(Me.lblStackNumber_2, 2, 2)
        Me.SystemStracker.Controls.Add(Me.lblStackNumber_3, 2, 3)
        Me.SystemStracker.Controls.Add(Me.Label51, 0, 1)
        Me.SystemStracker.Controls.Add(Me.Label58, 0, 2)
        Me.SystemStracker.Controls.Add(Me.Label59, 0, 3)
        Me.SystemStracker.Controls.Add(Me.Label61, 1, 0)
        Me.SystemStracker.Controls.Add(Me.Label41, 0, 0)
        Me.SystemStracker.Controls.Add(Me.Label42, 2, 0)
        Me.SystemStracker.Location = New System.Drawing.Point(14, 40)
        Me.SystemStracker.Name = "SystemStracker"
        Me.SystemStracker.RowCount = 4
        Me.SystemStracker.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.SystemStracker.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.SystemStracker.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.SystemStracker.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.SystemStracker.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.SystemStracker.Size = New System.Drawing.Size(254, 282)
        Me.SystemStracker.TabIndex = 246
        '
        'Ex_Stacker1
        '
        Me.Ex_Stacker1.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Ex_Stacker1.BackColor = System.Drawing.Color.White
        Me.Ex_Stacker1.Image = CType(resources.GetObject("Ex_Stacker1.Image"), System.Drawing.Image)
        Me.Ex_Stacker1.Location = New System.Drawing.Point(108, 74)
        Me.Ex_Stacker1.Name = "Ex_Stacker1"
        Me.Ex_Stacker1.Size = New System.Drawing.Size(36, 24)
        Me.Ex_Stacker1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_Stacker1.TabIndex = 26
        Me.Ex_Stacker1.TabStop = False
        Me.Ex_Stacker1.Tag = "1"
        '
        'Ex_Stacker2
        '
        Me.Ex_Stacker2.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Ex_Stacker2.BackColor = System.Drawing.Color.White
        Me.Ex_Stacker2.Image = CType(resources.GetObject("Ex_Stacker2.Image"), System.Drawing.Image)
        Me.Ex_Stacker2.Location = New System.Drawing.Point(108, 144)
        Me.Ex_Stacker2.Name = "Ex_Stacker2"
        Me.Ex_Stacker2.Size = New System.Drawing.Size(36, 30)
        Me.Ex_Stacker2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_Stacker2.TabIndex = 0
        Me.Ex_Stacker2.TabStop = False
        Me.Ex_Stacker2.Tag = "2"
        '
        'Ex_Stacker3
        '
        Me.Ex_Stacker3.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Ex_Stacker3.BackColor = System.Drawing.Color.White
        Me.Ex_Stacker3.Image = CType(resources.GetObject("Ex_Stacker3.Image"), System.Drawing.Image)
        Me.Ex_Stacker3.Location = New System.Drawing.Point(108, 214)
        Me.Ex_Stacker3.Name = "Ex_Stacker3"
        Me.Ex_Stacker3.Size = New System.Drawing.Size(36, 36)
        Me.Ex_Stacker3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_Stacker3.TabIndex = 34
        Me.Ex_Stacker3.TabStop = False
        Me.Ex_Stacker3.Tag = "3"
        '
        'lblStackNumber_1
        '
        Me.lblStackNumber_1.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.lblStackNumber_1.AutoSize = True
        Me.lblStackNumber_1.ForeColor = System.Drawing.Color.Fuchsia
        Me.lblStackNumber_1.Location = New System.Drawing.Point(204, 71)
        Me.lblStackNumber_1.Name = "lblStackNumber_1"
        Me.lblStackNumber_1.Size = New System.Drawing.Size(13, 13)
        Me.lblStackNumber_1.TabIndex = 27
        Me.lblStackNumber_1.Tag = "1"
        Me.lblStackNumber_1.Text = "0"
        '
        'lblStackNumber_2
        '
        Me.lblStackNumber_2.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.lblStackNumber_2.AutoSize = True
        Me.lblStackNumber_2.ForeColor = System.Drawing.Color.Fuchsia
        Me.lblStackNumber_2.Location = New System.Drawing.Point(204, 141)
        Me.lblStackNumber_2.Name = "lblStackNumber_2"
        Me.lblStackNumber_2.Size = New System.Drawing.Size(13, 13)
        Me.lblStackNumber_2.TabIndex = 3
        Me.lblStackNumber_2.Tag = "2"
        Me.lblStackNumber_2.Text = "0"
        '
        'lblStackNumber_3
        '
        Me.lblStackNumber_3.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.lblStackNumber_3.AutoSize = True
        Me.lblStackNumber_3.ForeColor = System.Drawing.Color.Fuchsia
        Me.lblStackNumber_3.Location = New System.Drawing.Point(204, 211)
        Me.lblStackNumber_3.Name = "lblStackNumber_3"
        Me.lblStackNumber_3.Size = New System.Drawing.Size(13, 13)
        Me.lblStackNumber_3.TabIndex = 35
    End Sub

End Class
