Partial Class frmBuilder
    Inherits System.Windows.Forms.Form

#Region "Windows Form Designer generated code "
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmBuilder))
        '
        'Label52
        '
        Me.Label52.Location = New System.Drawing.Point(2, 1)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(40, 12)
        Me.Label52.TabIndex = 162
        Me.Label52.Text = "Top Trim"
        Me.ToolTip.SetToolTip(Me.Label52, "Top Trim")
        '
        'lblTopCap
        '
        Me.lblTopCap.AutoSize = True
        Me.lblTopCap.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTopCap.ForeColor = System.Drawing.Color.Fuchsia
        Me.lblTopCap.Location = New System.Drawing.Point(68, 1)
        Me.lblTopCap.Name = "lblTopCap"
        Me.lblTopCap.Size = New System.Drawing.Size(27, 12)
        Me.lblTopCap.TabIndex = 161
        Me.lblTopCap.Text = "None"
        Me.ToolTip.SetToolTip(Me.lblTopCap, "Top Trim Part Number")
        '
        'InsidePanel_1
        '
        Me.InsidePanel_1.BackColor = System.Drawing.Color.White
        Me.InsidePanel_1.BackgroundImage = CType(resources.GetObject("InsidePanel_1.BackgroundImage"), System.Drawing.Image)
        Me.InsidePanel_1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.InsidePanel_1.ContextMenuStrip = Me.mnuPopupPanel
        Me.InsidePanel_1.Controls.Add(Me.InsideStackOn_0)
        Me.InsidePanel_1.Controls.Add(Me.InsideStackOn_1)
        Me.InsidePanel_1.Cursor = System.Windows.Forms.Cursors.Default
        Me.InsidePanel_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InsidePanel_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.InsidePanel_1.Location = New System.Drawing.Point(125, 57)
        Me.InsidePanel_1.Name = "InsidePanel_1"
        Me.InsidePanel_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.InsidePanel_1.Size = New System.Drawing.Size(118, 48)
        Me.InsidePanel_1.TabIndex = 156
        Me.InsidePanel_1.Tag = "1"
        Me.InsidePanel_1.Visible = False
        '
        'InsideStackOn_0
        '
        Me.InsideStackOn_0.BackColor = System.Drawing.Color.Black
        Me.InsideStackOn_0.Location = New System.Drawing.Point(4, 48)
        Me.InsideStackOn_0.Name = "InsideStackOn_0"
        Me.InsideStackOn_0.Size = New System.Drawing.Size(4, 1)
        Me.InsideStackOn_0.TabIndex = 8
        '
        'InsideStackOn_1
        '
        Me.InsideStackOn_1.BackColor = System.Drawing.Color.Black
        Me.InsideStackOn_1.Location = New System.Drawing.Point(4, 24)
        Me.InsideStackOn_1.Name = "InsideStackOn_1"
        Me.InsideStackOn_1.Size = New System.Drawing.Size(4, 1)
        Me.InsideStackOn_1.TabIndex = 7
        '
        'OutsidePanel_1
        '
        Me.OutsidePanel_1.BackColor = System.Drawing.Color.White
        Me.OutsidePanel_1.BackgroundImage = CType(resources.GetObject("OutsidePanel_1.BackgroundImage"), System.Drawing.Image)
        Me.OutsidePanel_1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.OutsidePanel_1.ContextMenuStrip = Me.mnuPopupPanel
        Me.OutsidePanel_1.Controls.Add(Me.OutsideStackOn_0)
        Me.OutsidePanel_1.Controls.Add(Me.OutsideStackOn_1)
        Me.OutsidePanel_1.Cursor = System.Windows.Forms.Cursors.Default
        Me.OutsidePanel_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OutsidePanel_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.OutsidePanel_1.Location = New System.Drawing.Point(0, 57)
        Me.OutsidePanel_1.Name = "OutsidePanel_1"
        Me.OutsidePanel_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OutsidePanel_1.Size = New System.Drawing.Size(118, 48)
        Me.OutsidePanel_1.TabIndex = 152
        Me.OutsidePanel_1.Tag = "1"
        Me.OutsidePanel_1.Visible = False
        '
        'OutsideStackOn_0
        '
        Me.OutsideStackOn_0.BackColor = System.Drawing.Color.Black
        Me.OutsideStackOn_0.Location = New System.Drawing.Point(4, 48)
        Me.OutsideStackOn_0.Name = "OutsideStackOn_0"
        Me.OutsideStackOn_0.Size = New System.Drawing.Size(4, 1)
        Me.OutsideStackOn_0.TabIndex = 8
        '
        'OutsideStackOn_1
        '
        Me.OutsideStackOn_1.BackColor = System.Drawing.Color.Black
        Me.OutsideStackOn_1.Location = New System.Drawing.Point(4, 24)
        Me.OutsideStackOn_1.Name = "OutsideStackOn_1"
        Me.OutsideStackOn_1.Size = New System.Drawing.Size(4, 1)
        Me.OutsideStackOn_1.TabIndex = 7
        '
        'InsidePanel_0
        '
        Me.InsidePanel_0.BackColor = System.Drawing.Color.White
        Me.InsidePanel_0.BackgroundImage = CType(resources.GetObject("InsidePanel_0.BackgroundImage"), System.Drawing.Image)
        Me.InsidePanel_0.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.InsidePanel_0.ContextMenuStrip = Me.mnuPopupPanel
        Me.InsidePanel_0.Controls.Add(Me.BeltwayInsideCutouts)
        Me.InsidePanel_0.Controls.Add(Me.MarkInside_0)
        Me.InsidePanel_0.Controls.Add(Me.MarkInside_3)
        Me.InsidePanel_0.Controls.Add(Me.Label2)
        Me.InsidePanel_0.Controls.Add(Me.MarkInside_1)
        Me.InsidePanel_0.Controls.Add(Me.MarkInside_2)
        Me.InsidePanel_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InsidePanel_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.InsidePanel_0.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.InsidePanel_0.Location = New System.Drawing.Point(125, 105)
        Me.InsidePanel_0.Name = "InsidePanel_0"
        Me.InsidePanel_0.Size = New System.Drawing.Size(118, 180)
        Me.InsidePanel_0.TabIndex = 6
        Me.InsidePanel_0.Tag = "0"
        Me.InsidePanel_0.Visible = False
        '
        'BeltwayInsideCutouts
        '
        Me.BeltwayInsideCutouts.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.BeltwayInsideCutouts.ContextMenuStrip = Me.mnuPopupPanel
        Me.BeltwayInsideCutouts.Controls.Add(Me.Panel9)
        Me.BeltwayInsideCutouts.Controls.Add(Me.Panel10)
        Me.BeltwayInsideCutouts.Location = New System.Drawing.Point(14, 80)
        Me.BeltwayInsideCutouts.Name = "BeltwayInsideCutouts"
        Me.BeltwayInsideCutouts.Size = New System.Drawing.Size(90, 11)
        Me.BeltwayInsideCutouts.TabIndex = 176
        Me.BeltwayInsideCutouts.Tag = "0"
        Me.BeltwayInsideCutouts.Visible = False
        '
        'Panel9
        '
        Me.Panel9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel9.ContextMenuStrip = Me.mnuPopupPanel
        Me.Panel9.Location = New System.Drawing.Point(72, 0)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(18, 10)
        Me.Panel9.TabIndex = 231
        Me.Panel9.Tag = "0"
        '
        'Panel10
        '
        Me.Panel10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel10.ContextMenuStrip = Me.mnuPopupPanel
        Me.Panel10.Location = New System.Drawing.Point(0, 0)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(18, 10)
        Me.Panel10.TabIndex = 230
        Me.Panel10.Tag = "0"
        '
        'MarkInside_0
        '
        Me.MarkInside_0.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.MarkInside_0.BackColor = System.Drawing.Color.Blue
        Me.MarkInside_0.Location = New System.Drawing.Point(4, 96)
        Me.MarkInside_0.Name = "MarkInside_0"
        Me.MarkInside_0.Size = New System.Drawing.Size(110, 1)
        Me.MarkInside_0.TabIndex = 21
        '
        'MarkInside_3
        '
        Me.MarkInside_3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.MarkInside_3.BackColor = System.Drawing.Color.Black
        Me.MarkInside_3.Location = New System.Drawing.Point(4, 24)
        Me.MarkInside_3.Name = "MarkInside_3"
        Me.MarkInside_3.Size = New System.Drawing.Size(4, 1)
        Me.MarkInside_3.TabIndex = 20
        '
        'Label2
        '
        Me.Label2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label2.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label2.Location = New System.Drawing.Point(4, 170)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(110, 1)
        Me.Label2.TabIndex = 19
        '
        'MarkInside_1
        '
        Me.MarkInside_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.MarkInside_1.BackColor = System.Drawing.Color.Black
        Me.MarkInside_1.Location = New System.Drawing.Point(4, 72)
        Me.MarkInside_1.Name = "MarkInside_1"
        Me.MarkInside_1.Size = New System.Drawing.Size(110, 1)
        Me.MarkInside_1.TabIndex = 18
        '
        'MarkInside_2
        '
        Me.MarkInside_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.MarkInside_2.BackColor = System.Drawing.Color.Black
        Me.MarkInside_2.Location = New System.Drawing.Point(4, 48)
        Me.MarkInside_2.Name = "MarkInside_2"
        Me.MarkInside_2.Size = New System.Drawing.Size(4, 1)
        Me.MarkInside_2.TabIndex = 17
        '
        'pnlSideLabel
        '
        Me.pnlSideLabel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.pnlSideLabel.BackColor = System.Drawing.Color.Transparent
        Me.pnlSideLabel.ContextMenuStrip = Me.mnuPopupPanel
        Me.pnlSideLabel.Controls.Add(Me.lblOutside)
        Me.pnlSideLabel.Controls.Add(Me.lblInside)
        Me.pnlSideLabel.Location = New System.Drawing.Point(0, 306)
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
        'OutsidePanelTwo
        '
        Me.OutsidePanelTwo.BackColor = System.Drawing.Color.White
        Me.OutsidePanelTwo.BackgroundImage = CType(resources.GetObject("OutsidePanel_2.BackgroundImage"), System.Drawing.Image)
        Me.OutsidePanelTwo.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.OutsidePanelTwo.ContextMenuStrip = Me.mnuPopupPanel
        Me.OutsidePanelTwo.Controls.Add(Me.OutsideStackOnTwo)
        Me.OutsidePanelTwo.Controls.Add(Me.OutsideStackOnThree)
        Me.OutsidePanelTwo.Cursor = System.Windows.Forms.Cursors.Default
        Me.OutsidePanelTwo.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OutsidePanelTwo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.OutsidePanelTwo.Location = New System.Drawing.Point(0, 17)
        Me.OutsidePanelTwo.Name = "OutsidePanel_2"
        Me.OutsidePanelTwo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OutsidePanelTwo.Size = New System.Drawing.Size(118, 48)
        Me.OutsidePanelTwo.TabIndex = 151
        Me.OutsidePanelTwo.Tag = "2"
        Me.OutsidePanelTwo.Visible = False
        '
        'OutsideStackOnTwo
        '
        Me.OutsideStackOnTwo.BackColor = System.Drawing.Color.Black
        Me.OutsideStackOnTwo.Location = New System.Drawing.Point(4, 48)
        Me.OutsideStackOnTwo.Name = "OutsideStackOn_2"
        Me.OutsideStackOnTwo.Size = New System.Drawing.Size(4, 1)
        Me.OutsideStackOnTwo.TabIndex = 9
        '
        'OutsideStackOnThree
        '
        Me.OutsideStackOnThree.BackColor = System.Drawing.Color.Black
        Me.OutsideStackOnThree.Location = New System.Drawing.Point(4, 24)
        Me.OutsideStackOnThree.Name = "OutsideStackOn_3"
        Me.OutsideStackOnThree.Size = New System.Drawing.Size(4, 1)
        Me.OutsideStackOnThree.TabIndex = 8
        '
        'OutsidePanel_raceway
        '
        Me.OutsidePanel_raceway.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.OutsidePanel_raceway.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.OutsidePanel_raceway.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.OutsidePanel_raceway.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OutsidePanel_raceway.Controls.Add(Me.BaseOutsideCutouts)
        Me.OutsidePanel_raceway.Cursor = System.Windows.Forms.Cursors.Default
        Me.OutsidePanel_raceway.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OutsidePanel_raceway.ForeColor = System.Drawing.SystemColors.WindowText
        Me.OutsidePanel_raceway.Location = New System.Drawing.Point(0, 285)
        Me.OutsidePanel_raceway.Name = "OutsidePanel_raceway"
        Me.OutsidePanel_raceway.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OutsidePanel_raceway.Size = New System.Drawing.Size(118, 18)
        Me.OutsidePanel_raceway.TabIndex = 149
        '
        'BaseOutsideCutouts
        '
        Me.BaseOutsideCutouts.ContextMenuStrip = Me.mnuPopupPanel
        Me.BaseOutsideCutouts.Controls.Add(Me.Panel4)
        Me.BaseOutsideCutouts.Controls.Add(Me.Panel5)
        Me.BaseOutsideCutouts.Location = New System.Drawing.Point(13, 1)
        Me.BaseOutsideCutouts.Name = "BaseOutsideCutouts"
        Me.BaseOutsideCutouts.Size = New System.Drawing.Size(90, 15)
        Me.BaseOutsideCutouts.TabIndex = 174
        Me.BaseOutsideCutouts.Tag = "0"
        Me.BaseOutsideCutouts.Visible = False
        '
        'Panel4
        '
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel4.ContextMenuStrip = Me.mnuPopupPanel
        Me.Panel4.Location = New System.Drawing.Point(72, 2)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(18, 10)
        Me.Panel4.TabIndex = 233
        Me.Panel4.Tag = "0"
        '
        'Panel5
        '
        Me.Panel5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel5.ContextMenuStrip = Me.mnuPopupPanel
        Me.Panel5.Location = New System.Drawing.Point(0, 2)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(18, 10)
        Me.Panel5.TabIndex = 232
        Me.Panel5.Tag = "0"
        '
        'InsidePanel_2
        '
        Me.InsidePanel_2.BackColor = System.Drawing.Color.White
        Me.InsidePanel_2.BackgroundImage = CType(resources.GetObject("InsidePanel_2.BackgroundImage"), System.Drawing.Image)
        Me.InsidePanel_2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.InsidePanel_2.ContextMenuStrip = Me.mnuPopupPanel
        Me.InsidePanel_2.Controls.Add(Me.InsideStackOn_3)
        Me.InsidePanel_2.Controls.Add(Me.InsideStackOn_2)
        Me.InsidePanel_2.Cursor = System.Windows.Forms.Cursors.Default
        Me.InsidePanel_2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InsidePanel_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.InsidePanel_2.Location = New System.Drawing.Point(125, 17)
        Me.InsidePanel_2.Name = "InsidePanel_2"
        Me.InsidePanel_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.InsidePanel_2.Size = New System.Drawing.Size(118, 48)
        Me.InsidePanel_2.TabIndex = 155
        Me.InsidePanel_2.Tag = "2"
        Me.InsidePanel_2.Visible = False
        '
        'InsideStackOn_3
        '
        Me.InsideStackOn_3.BackColor = System.Drawing.Color.Black
        Me.InsideStackOn_3.Location = New System.Drawing.Point(4, 24)
        Me.InsideStackOn_3.Name = "InsideStackOn_3"
        Me.InsideStackOn_3.Size = New System.Drawing.Size(4, 1)
        Me.InsideStackOn_3.TabIndex = 9
        '
        'InsideStackOn_2
        '
        Me.InsideStackOn_2.BackColor = System.Drawing.Color.Black
        Me.InsideStackOn_2.Location = New System.Drawing.Point(4, 48)
        Me.InsideStackOn_2.Name = "InsideStackOn_2"
        Me.InsideStackOn_2.Size = New System.Drawing.Size(4, 1)
        Me.InsideStackOn_2.TabIndex = 8
        '
        'InsidePanel_raceway
        '
        Me.InsidePanel_raceway.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.InsidePanel_raceway.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.InsidePanel_raceway.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.InsidePanel_raceway.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.InsidePanel_raceway.Controls.Add(Me.BaseInsideCutouts)
        Me.InsidePanel_raceway.Cursor = System.Windows.Forms.Cursors.Default
        Me.InsidePanel_raceway.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InsidePanel_raceway.ForeColor = System.Drawing.SystemColors.WindowText
        Me.InsidePanel_raceway.Location = New System.Drawing.Point(125, 285)
        Me.InsidePanel_raceway.Name = "InsidePanel_raceway"
        Me.InsidePanel_raceway.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.InsidePanel_raceway.Size = New System.Drawing.Size(118, 18)
        Me.InsidePanel_raceway.TabIndex = 148
        '
        'BaseInsideCutouts
        '
        Me.BaseInsideCutouts.ContextMenuStrip = Me.mnuPopupPanel
        Me.BaseInsideCutouts.Controls.Add(Me.Panel6)
        Me.BaseInsideCutouts.Controls.Add(Me.Panel7)
        Me.BaseInsideCutouts.Location = New System.Drawing.Point(13, 1)
        Me.BaseInsideCutouts.Name = "BaseInsideCutouts"
        Me.BaseInsideCutouts.Size = New System.Drawing.Size(90, 15)
        Me.BaseInsideCutouts.TabIndex = 175
        Me.BaseInsideCutouts.Tag = "0"
        Me.BaseInsideCutouts.Visible = False
        '
        'Panel6
        '
        Me.Panel6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel6.ContextMenuStrip = Me.mnuPopupPanel
        Me.Panel6.Location = New System.Drawing.Point(72, 2)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(18, 10)
        Me.Panel6.TabIndex = 233
        Me.Panel6.Tag = "0"
        '
        'Panel7
        '
        Me.Panel7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel7.ContextMenuStrip = Me.mnuPopupPanel
        Me.Panel7.Location = New System.Drawing.Point(0, 2)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(18, 10)
        Me.Panel7.TabIndex = 232
        Me.Panel7.Tag = "0"
        '
        'InsidePanelRaceway
        '
        Me.InsidePanelRaceway.BackColor = System.Drawing.Color.White
        Me.InsidePanelRaceway.BackgroundImage = CType(resources.GetObject("OutsidePanel_0.BackgroundImage"), System.Drawing.Image)
        Me.InsidePanelRaceway.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.InsidePanelRaceway.ContextMenuStrip = Me.mnuPopupPanel
        Me.InsidePanelRaceway.Controls.Add(Me.BeltwayOutsideCutouts)
        Me.InsidePanelRaceway.Controls.Add(Me.MarkOutside_0)
        Me.InsidePanelRaceway.Controls.Add(Me.MarkOutside_3)
        Me.InsidePanelRaceway.Controls.Add(Me.Label14)
        Me.InsidePanelRaceway.Controls.Add(Me.MarkOutside_2)
        Me.InsidePanelRaceway.Controls.Add(Me.MarkOutside_1)
        Me.InsidePanelRaceway.Location = New System.Drawing.Point(0, 105)
        Me.InsidePanelRaceway.Name = "OutsidePanel_0"
        Me.InsidePanelRaceway.Size = New System.Drawing.Size(118, 180)
        Me.InsidePanelRaceway.TabIndex = 5
        Me.InsidePanelRaceway.Tag = "0"
        Me.InsidePanelRaceway.Visible = False
        '
        'BeltwayOutsideCutouts
        '
        Me.BeltwayOutsideCutouts.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.BeltwayOutsideCutouts.ContextMenuStrip = Me.mnuPopupPanel
        Me.BeltwayOutsideCutouts.Controls.Add(Me.Panel3)
        Me.BeltwayOutsideCutouts.Controls.Add(Me.Panel2)
        Me.BeltwayOutsideCutouts.Location = New System.Drawing.Point(14, 80)
        Me.BeltwayOutsideCutouts.Name = "BeltwayOutsideCutouts"
        Me.BeltwayOutsideCutouts.Size = New System.Drawing.Size(90, 11)
        Me.BeltwayOutsideCutouts.TabIndex = 175
        Me.BeltwayOutsideCutouts.Tag = "0"
        Me.BeltwayOutsideCutouts.Visible = False
        '
        'Panel3
        '
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.ContextMenuStrip = Me.mnuPopupPanel
        Me.Panel3.Location = New System.Drawing.Point(72, 0)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(18, 10)
        Me.Panel3.TabIndex = 231
        Me.Panel3.Tag = "0"
        '
        'Panel2
        '
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.ContextMenuStrip = Me.mnuPopupPanel
        Me.Panel2.Location = New System.Drawing.Point(0, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(18, 10)
        Me.Panel2.TabIndex = 230
        Me.Panel2.Tag = "0"
        '
        'MarkOutside_0
        '
        Me.MarkOutside_0.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.MarkOutside_0.BackColor = System.Drawing.Color.Blue
        Me.MarkOutside_0.Location = New System.Drawing.Point(4, 96)
        Me.MarkOutside_0.Name = "MarkOutside_0"
        Me.MarkOutside_0.Size = New System.Drawing.Size(110, 1)
        Me.MarkOutside_0.TabIndex = 22
        '
        'MarkOutside_3
        '
        Me.MarkOutside_3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.MarkOutside_3.BackColor = System.Drawing.Color.Black
        Me.MarkOutside_3.Location = New System.Drawing.Point(4, 24)
        Me.MarkOutside_3.Name = "MarkOutside_3"
        Me.MarkOutside_3.Size = New System.Drawing.Size(4, 1)
        Me.MarkOutside_3.TabIndex = 21
        '
        'Label14
        '
        Me.Label14.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label14.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label14.Location = New System.Drawing.Point(4, 170)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(110, 1)
        Me.Label14.TabIndex = 20
        '
        'MarkOutside_2
        '
        Me.MarkOutside_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.MarkOutside_2.BackColor = System.Drawing.Color.Black
        Me.MarkOutside_2.Location = New System.Drawing.Point(4, 48)
        Me.MarkOutside_2.Name = "MarkOutside_2"
        Me.MarkOutside_2.Size = New System.Drawing.Size(4, 1)
        Me.MarkOutside_2.TabIndex = 8
        '
        'MarkOutside_1
        '
        Me.MarkOutside_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.MarkOutside_1.BackColor = System.Drawing.Color.Black
        Me.MarkOutside_1.Location = New System.Drawing.Point(4, 72)
        Me.MarkOutside_1.Name = "MarkOutside_1"
        Me.MarkOutside_1.Size = New System.Drawing.Size(110, 1)
        Me.MarkOutside_1.TabIndex = 7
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
        'lblNumberOfStack
        '
        Me.lblNumberOfStack.AutoSize = True
        Me.lblNumberOfStack.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNumberOfStack.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblNumberOfStack.Location = New System.Drawing.Point(337, 6)
        Me.lblNumberOfStack.Name = "lblNumberOfStack"
        Me.lblNumberOfStack.Size = New System.Drawing.Size(21, 14)
        Me.lblNumberOfStack.TabIndex = 30
        Me.lblNumberOfStack.Text = "(0)"
        Me.ToolTip.SetToolTip(Me.lblNumberOfStack, "Number of Add-On ")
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
        'TabG_2
        '
        Me.TabG_2.Appearance = System.Windows.Forms.Appearance.Button
        Me.TabG_2.BackgroundImage = CType(resources.GetObject("TabG_2.BackgroundImage"), System.Drawing.Image)
        Me.TabG_2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabG_2.FlatAppearance.BorderColor = System.Drawing.Color.Purple
        Me.TabG_2.FlatAppearance.BorderSize = 3
        Me.TabG_2.Location = New System.Drawing.Point(442, 0)
        Me.TabG_2.Name = "TabG_2"
        Me.TabG_2.Size = New System.Drawing.Size(65, 30)
        Me.TabG_2.TabIndex = 44
        Me.TabG_2.Tag = "2"
        Me.ToolTip.SetToolTip(Me.TabG_2, "Slatwall Tiles")
        Me.TabG_2.UseVisualStyleBackColor = True
        '
        'TabG_1
        '
        Me.TabG_1.Appearance = System.Windows.Forms.Appearance.Button
        Me.TabG_1.BackgroundImage = CType(resources.GetObject("TabG_1.BackgroundImage"), System.Drawing.Image)
        Me.TabG_1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabG_1.FlatAppearance.BorderColor = System.Drawing.Color.Purple
        Me.TabG_1.FlatAppearance.BorderSize = 3
        Me.TabG_1.Location = New System.Drawing.Point(376, 0)
        Me.TabG_1.Name = "TabG_1"
        Me.TabG_1.Size = New System.Drawing.Size(65, 30)
        Me.TabG_1.TabIndex = 3
        Me.TabG_1.Tag = "1"
        Me.ToolTip.SetToolTip(Me.TabG_1, "Fabric Tackable Tiles")
        Me.TabG_1.UseVisualStyleBackColor = True
        '
        'TabG_6
        '
        Me.TabG_6.Appearance = System.Windows.Forms.Appearance.Button
        Me.TabG_6.BackColor = System.Drawing.SystemColors.Control
        Me.TabG_6.FlatAppearance.BorderColor = System.Drawing.Color.Purple
        Me.TabG_6.FlatAppearance.BorderSize = 3
        Me.TabG_6.Image = CType(resources.GetObject("TabG_6.Image"), System.Drawing.Image)
        Me.TabG_6.Location = New System.Drawing.Point(670, 168)
        Me.TabG_6.Name = "TabG_6"
        Me.TabG_6.Size = New System.Drawing.Size(35, 72)
        Me.TabG_6.TabIndex = 31
        Me.TabG_6.Tag = "6"
        Me.ToolTip.SetToolTip(Me.TabG_6, "Stacking Frames")
        Me.TabG_6.UseVisualStyleBackColor = False
        '
        'TabG_5
        '
        Me.TabG_5.Appearance = System.Windows.Forms.Appearance.Button
        Me.TabG_5.BackColor = System.Drawing.SystemColors.Control
        Me.TabG_5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.TabG_5.FlatAppearance.BorderColor = System.Drawing.Color.Purple
        Me.TabG_5.FlatAppearance.BorderSize = 3
        Me.TabG_5.Image = CType(resources.GetObject("TabG_5.Image"), System.Drawing.Image)
        Me.TabG_5.Location = New System.Drawing.Point(670, 65)
        Me.TabG_5.Name = "TabG_5"
        Me.TabG_5.Size = New System.Drawing.Size(35, 72)
        Me.TabG_5.TabIndex = 14
        Me.TabG_5.Tag = "5"
        Me.ToolTip.SetToolTip(Me.TabG_5, "Full Panel Frames")
        Me.TabG_5.UseVisualStyleBackColor = False
        '
        'TabG_4
        '
        Me.TabG_4.Appearance = System.Windows.Forms.Appearance.Button
        Me.TabG_4.BackgroundImage = CType(resources.GetObject("TabG_4.BackgroundImage"), System.Drawing.Image)
        Me.TabG_4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabG_4.FlatAppearance.BorderColor = System.Drawing.Color.Purple
        Me.TabG_4.FlatAppearance.BorderSize = 3
        Me.TabG_4.Location = New System.Drawing.Point(574, 0)
        Me.TabG_4.Name = "TabG_4"
        Me.TabG_4.Size = New System.Drawing.Size(65, 30)
        Me.TabG_4.TabIndex = 11
        Me.TabG_4.Tag = "4"
        Me.ToolTip.SetToolTip(Me.TabG_4, "Beltway Power Data Tiles")
        Me.TabG_4.UseVisualStyleBackColor = True
        '
        'TabG_0
        '
        Me.TabG_0.Appearance = System.Windows.Forms.Appearance.Button
        Me.TabG_0.BackgroundImage = CType(resources.GetObject("TabG_0.BackgroundImage"), System.Drawing.Image)
        Me.TabG_0.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabG_0.FlatAppearance.BorderColor = System.Drawing.Color.Purple
        Me.TabG_0.FlatAppearance.BorderSize = 3
        Me.TabG_0.Location = New System.Drawing.Point(376, 30)
        Me.TabG_0.Name = "TabG_0"
        Me.TabG_0.Size = New System.Drawing.Size(65, 30)
        Me.TabG_0.TabIndex = 10
        Me.TabG_0.Tag = "0"
        Me.ToolTip.SetToolTip(Me.TabG_0, "Laminate Tiles")
        Me.TabG_0.UseVisualStyleBackColor = True
        '
        'TabG_8
        '
        Me.TabG_8.Appearance = System.Windows.Forms.Appearance.Button
        Me.TabG_8.BackgroundImage = CType(resources.GetObject("TabG_8.BackgroundImage"), System.Drawing.Image)
        Me.TabG_8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabG_8.FlatAppearance.BorderColor = System.Drawing.Color.Purple
        Me.TabG_8.FlatAppearance.BorderSize = 3
        Me.TabG_8.Location = New System.Drawing.Point(640, 0)
        Me.TabG_8.Name = "TabG_8"
        Me.TabG_8.Size = New System.Drawing.Size(65, 30)
        Me.TabG_8.TabIndex = 5
        Me.TabG_8.Tag = "8"
        Me.ToolTip.SetToolTip(Me.TabG_8, "Steel Tiles")
        Me.TabG_8.UseVisualStyleBackColor = True
        '
        'TabG_3
        '
        Me.TabG_3.Appearance = System.Windows.Forms.Appearance.Button
        Me.TabG_3.BackgroundImage = CType(resources.GetObject("TabG_3.BackgroundImage"), System.Drawing.Image)
        Me.TabG_3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabG_3.FlatAppearance.BorderColor = System.Drawing.Color.Purple
        Me.TabG_3.FlatAppearance.BorderSize = 3
        Me.TabG_3.Location = New System.Drawing.Point(508, 0)
        Me.TabG_3.Name = "TabG_3"
        Me.TabG_3.Size = New System.Drawing.Size(65, 30)
        Me.TabG_3.TabIndex = 4
        Me.TabG_3.Tag = "3"
        Me.ToolTip.SetToolTip(Me.TabG_3, "Markerboard Tiles")
        Me.TabG_3.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.Label1.Location = New System.Drawing.Point(2, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(373, 450)
        Me.Label1.TabIndex = 0
        '
        'Tab_Page5
        '
        Me.Tab_Page5.Controls.Add(Me.StandardBase)
        Me.Tab_Page5.Controls.Add(Me.PoweredBase)
        Me.Tab_Page5.Controls.Add(Me.HardwireBase)
        Me.Tab_Page5.Location = New System.Drawing.Point(376, 61)
        Me.Tab_Page5.Name = "Tab_Page5"
        Me.Tab_Page5.SelectedIndex = 0
        Me.Tab_Page5.Size = New System.Drawing.Size(292, 390)
        Me.Tab_Page5.TabIndex = 32
        '
        'StandardBase
        '
        Me.StandardBase.BackColor = System.Drawing.Color.White
        Me.StandardBase.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.StandardBase.Controls.Add(Me.Label143)
        Me.StandardBase.Controls.Add(Me.Ex_SPBaseFrame_3)
        Me.StandardBase.Controls.Add(Me.Ex_SPBaseFrame_4)
        Me.StandardBase.Controls.Add(Me.Ex_SPBaseFrame_1)
        Me.StandardBase.Controls.Add(Me.Ex_SPBaseFrame_2)
        Me.StandardBase.Controls.Add(Me.Label144)
        Me.StandardBase.Controls.Add(Me.Label145)
        Me.StandardBase.Controls.Add(Me.Label146)
        Me.StandardBase.Controls.Add(Me.Label147)
        Me.StandardBase.Controls.Add(Me.Label66)
        Me.StandardBase.Controls.Add(Me.Ex_SSBaseFrame_3)
        Me.StandardBase.Controls.Add(Me.Ex_SSBaseFrame_4)
        Me.StandardBase.Controls.Add(Me.Ex_SSBaseFrame_0)
        Me.StandardBase.Controls.Add(Me.Ex_SSBaseFrame_1)
        Me.StandardBase.Controls.Add(Me.Ex_SSBaseFrame_2)
        Me.StandardBase.Controls.Add(Me.PanelOptions1)
        Me.StandardBase.Controls.Add(Me._lblComm_20)
        Me.StandardBase.Controls.Add(Me._lblComm_17)
        Me.StandardBase.Controls.Add(Me._lblComm_18)
        Me.StandardBase.Controls.Add(Me._lblComm_19)
        Me.StandardBase.Controls.Add(Me._lblComm_3)
        Me.StandardBase.Location = New System.Drawing.Point(4, 22)
        Me.StandardBase.Name = "StandardBase"
        Me.StandardBase.Padding = New System.Windows.Forms.Padding(3)
        Me.StandardBase.Size = New System.Drawing.Size(284, 364)
        Me.StandardBase.TabIndex = 0
        Me.StandardBase.Text = "Standard Base"
        '
        'Label143
        '
        Me.Label143.AutoSize = True
        Me.Label143.BackColor = System.Drawing.Color.Transparent
        Me.Label143.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label143.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label143.ForeColor = System.Drawing.Color.Black
        Me.Label143.Location = New System.Drawing.Point(57, 211)
        Me.Label143.Name = "Label143"
        Me.Label143.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label143.Size = New System.Drawing.Size(176, 14)
        Me.Label143.TabIndex = 74
        Me.Label143.Text = "Standard Base - Powered Beltway"
        '
        'Ex_SPBaseFrame_3
        '
        Me.Ex_SPBaseFrame_3.Image = Global.RENSANIX.My.Resources.Resources.Base58
        Me.Ex_SPBaseFrame_3.Location = New System.Drawing.Point(178, 256)
        Me.Ex_SPBaseFrame_3.Name = "Ex_SPBaseFrame_3"
        Me.Ex_SPBaseFrame_3.Size = New System.Drawing.Size(36, 62)
        Me.Ex_SPBaseFrame_3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_SPBaseFrame_3.TabIndex = 73
        Me.Ex_SPBaseFrame_3.TabStop = False
        Me.Ex_SPBaseFrame_3.Tag = "3"
        '
        'Ex_SPBaseFrame_4
        '
        Me.Ex_SPBaseFrame_4.Image = Global.RENSANIX.My.Resources.Resources.Base66
        Me.Ex_SPBaseFrame_4.Location = New System.Drawing.Point(233, 248)
        Me.Ex_SPBaseFrame_4.Name = "Ex_SPBaseFrame_4"
        Me.Ex_SPBaseFrame_4.Size = New System.Drawing.Size(36, 70)
        Me.Ex_SPBaseFrame_4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_SPBaseFrame_4.TabIndex = 72
        Me.Ex_SPBaseFrame_4.TabStop = False
        Me.Ex_SPBaseFrame_4.Tag = "4"
        '
        'Ex_SPBaseFrame_1
        '
        Me.Ex_SPBaseFrame_1.Image = Global.RENSANIX.My.Resources.Resources.Base42
        Me.Ex_SPBaseFrame_1.Location = New System.Drawing.Point(68, 272)
        Me.Ex_SPBaseFrame_1.Name = "Ex_SPBaseFrame_1"
        Me.Ex_SPBaseFrame_1.Size = New System.Drawing.Size(36, 46)
        Me.Ex_SPBaseFrame_1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_SPBaseFrame_1.TabIndex = 70
        Me.Ex_SPBaseFrame_1.TabStop = False
        Me.Ex_SPBaseFrame_1.Tag = "1"
        '
        'Ex_SPBaseFrame_2
        '
        Me.Ex_SPBaseFrame_2.Image = Global.RENSANIX.My.Resources.Resources.Base50
        Me.Ex_SPBaseFrame_2.Location = New System.Drawing.Point(123, 264)
        Me.Ex_SPBaseFrame_2.Name = "Ex_SPBaseFrame_2"
        Me.Ex_SPBaseFrame_2.Size = New System.Drawing.Size(36, 54)
        Me.Ex_SPBaseFrame_2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_SPBaseFrame_2.TabIndex = 69
        Me.Ex_SPBaseFrame_2.TabStop = False
        Me.Ex_SPBaseFrame_2.Tag = "2"
        '
        'Label144
        '
        Me.Label144.AutoSize = True
        Me.Label144.BackColor = System.Drawing.Color.Transparent
        Me.Label144.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label144.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label144.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label144.Location = New System.Drawing.Point(233, 325)
        Me.Label144.Name = "Label144"
        Me.Label144.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label144.Size = New System.Drawing.Size(36, 14)
        Me.Label144.TabIndex = 68
        Me.Label144.Text = "66""  H"
        Me.Label144.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label145
        '
        Me.Label145.AutoSize = True
        Me.Label145.BackColor = System.Drawing.Color.Transparent
        Me.Label145.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label145.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label145.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label145.Location = New System.Drawing.Point(68, 325)
        Me.Label145.Name = "Label145"
        Me.Label145.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label145.Size = New System.Drawing.Size(36, 14)
        Me.Label145.TabIndex = 67
        Me.Label145.Text = "42""  H"
        Me.Label145.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label146
        '
        Me.Label146.AutoSize = True
        Me.Label146.BackColor = System.Drawing.Color.Transparent
        Me.Label146.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label146.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label146.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label146.Location = New System.Drawing.Point(123, 325)
        Me.Label146.Name = "Label146"
        Me.Label146.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label146.Size = New System.Drawing.Size(36, 14)
        Me.Label146.TabIndex = 66
        Me.Label146.Text = "50""  H"
        Me.Label146.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label147
        '
        Me.Label147.AutoSize = True
        Me.Label147.BackColor = System.Drawing.Color.Transparent
        Me.Label147.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label147.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label147.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label147.Location = New System.Drawing.Point(178, 325)
        Me.Label147.Name = "Label147"
        Me.Label147.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label147.Size = New System.Drawing.Size(36, 14)
        Me.Label147.TabIndex = 65
        Me.Label147.Text = "58""  H"
        Me.Label147.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.BackColor = System.Drawing.Color.Transparent
        Me.Label66.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label66.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label66.ForeColor = System.Drawing.Color.Black
        Me.Label66.Location = New System.Drawing.Point(53, 24)
        Me.Label66.Name = "Label66"
        Me.Label66.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label66.Size = New System.Drawing.Size(176, 14)
        Me.Label66.TabIndex = 63
        Me.Label66.Text = "Standard Base - Standard Beltway"
        '
        'Ex_SSBaseFrame_3
        '
        Me.Ex_SSBaseFrame_3.Image = Global.RENSANIX.My.Resources.Resources.Base58
        Me.Ex_SSBaseFrame_3.Location = New System.Drawing.Point(178, 70)
        Me.Ex_SSBaseFrame_3.Name = "Ex_SSBaseFrame_3"
        Me.Ex_SSBaseFrame_3.Size = New System.Drawing.Size(36, 62)
        Me.Ex_SSBaseFrame_3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_SSBaseFrame_3.TabIndex = 62
        Me.Ex_SSBaseFrame_3.TabStop = False
        Me.Ex_SSBaseFrame_3.Tag = "3"
        '
        'Ex_SSBaseFrame_4
        '
        Me.Ex_SSBaseFrame_4.Image = Global.RENSANIX.My.Resources.Resources.Base66
        Me.Ex_SSBaseFrame_4.Location = New System.Drawing.Point(233, 62)
        Me.Ex_SSBaseFrame_4.Name = "Ex_SSBaseFrame_4"
        Me.Ex_SSBaseFrame_4.Size = New System.Drawing.Size(36, 70)
        Me.Ex_SSBaseFrame_4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_SSBaseFrame_4.TabIndex = 61
        Me.Ex_SSBaseFrame_4.TabStop = False
        Me.Ex_SSBaseFrame_4.Tag = "4"
        '
        'Ex_SSBaseFrame_0
        '
        Me.Ex_SSBaseFrame_0.Image = Global.RENSANIX.My.Resources.Resources.Base34
        Me.Ex_SSBaseFrame_0.Location = New System.Drawing.Point(13, 94)
        Me.Ex_SSBaseFrame_0.Name = "Ex_SSBaseFrame_0"
        Me.Ex_SSBaseFrame_0.Size = New System.Drawing.Size(36, 38)
        Me.Ex_SSBaseFrame_0.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_SSBaseFrame_0.TabIndex = 59
        Me.Ex_SSBaseFrame_0.TabStop = False
        Me.Ex_SSBaseFrame_0.Tag = "0"
        '
        'Ex_SSBaseFrame_1
        '
        Me.Ex_SSBaseFrame_1.Image = Global.RENSANIX.My.Resources.Resources.Base42
        Me.Ex_SSBaseFrame_1.Location = New System.Drawing.Point(68, 86)
        Me.Ex_SSBaseFrame_1.Name = "Ex_SSBaseFrame_1"
        Me.Ex_SSBaseFrame_1.Size = New System.Drawing.Size(36, 46)
        Me.Ex_SSBaseFrame_1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_SSBaseFrame_1.TabIndex = 58
        Me.Ex_SSBaseFrame_1.TabStop = False
        Me.Ex_SSBaseFrame_1.Tag = "1"
        '
        'Ex_SSBaseFrame_2
        '
        Me.Ex_SSBaseFrame_2.Image = Global.RENSANIX.My.Resources.Resources.Base50
        Me.Ex_SSBaseFrame_2.Location = New System.Drawing.Point(123, 78)
        Me.Ex_SSBaseFrame_2.Name = "Ex_SSBaseFrame_2"
        Me.Ex_SSBaseFrame_2.Size = New System.Drawing.Size(36, 54)
        Me.Ex_SSBaseFrame_2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_SSBaseFrame_2.TabIndex = 57
        Me.Ex_SSBaseFrame_2.TabStop = False
        Me.Ex_SSBaseFrame_2.Tag = "2"
        '
        'PanelOptions1
        '
        Me.PanelOptions1.Image = CType(resources.GetObject("PanelOptions1.Image"), System.Drawing.Image)
        Me.PanelOptions1.Location = New System.Drawing.Point(265, 0)
        Me.PanelOptions1.Name = "PanelOptions1"
        Me.PanelOptions1.Size = New System.Drawing.Size(17, 16)
        Me.PanelOptions1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PanelOptions1.TabIndex = 56
        Me.PanelOptions1.TabStop = False
        Me.PanelOptions1.Tag = "1"
        Me.ToolTip.SetToolTip(Me.PanelOptions1, "Click to select panel option.")
        Me.PanelOptions1.Visible = False
        '
        '_lblComm_20
        '
        Me._lblComm_20.AutoSize = True
        Me._lblComm_20.BackColor = System.Drawing.Color.Transparent
        Me._lblComm_20.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblComm_20.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblComm_20.ForeColor = System.Drawing.SystemColors.ControlText
        Me._lblComm_20.Location = New System.Drawing.Point(233, 138)
        Me._lblComm_20.Name = "_lblComm_20"
        Me._lblComm_20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblComm_20.Size = New System.Drawing.Size(36, 14)
        Me._lblComm_20.TabIndex = 46
        Me._lblComm_20.Text = "66""  H"
        Me._lblComm_20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '_lblComm_17
        '
        Me._lblComm_17.AutoSize = True
        Me._lblComm_17.BackColor = System.Drawing.Color.Transparent
        Me._lblComm_17.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblComm_17.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblComm_17.ForeColor = System.Drawing.SystemColors.ControlText
        Me._lblComm_17.Location = New System.Drawing.Point(68, 138)
        Me._lblComm_17.Name = "_lblComm_17"
        Me._lblComm_17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblComm_17.Size = New System.Drawing.Size(36, 14)
        Me._lblComm_17.TabIndex = 45
        Me._lblComm_17.Text = "42""  H"
        Me._lblComm_17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '_lblComm_18
        '
        Me._lblComm_18.AutoSize = True
        Me._lblComm_18.BackColor = System.Drawing.Color.Transparent
        Me._lblComm_18.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblComm_18.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblComm_18.ForeColor = System.Drawing.SystemColors.ControlText
        Me._lblComm_18.Location = New System.Drawing.Point(123, 138)
        Me._lblComm_18.Name = "_lblComm_18"
        Me._lblComm_18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblComm_18.Size = New System.Drawing.Size(36, 14)
        Me._lblComm_18.TabIndex = 44
        Me._lblComm_18.Text = "50""  H"
        Me._lblComm_18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '_lblComm_19
        '
        Me._lblComm_19.AutoSize = True
        Me._lblComm_19.BackColor = System.Drawing.Color.Transparent
        Me._lblComm_19.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblComm_19.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblComm_19.ForeColor = System.Drawing.SystemColors.ControlText
        Me._lblComm_19.Location = New System.Drawing.Point(178, 138)
        Me._lblComm_19.Name = "_lblComm_19"
        Me._lblComm_19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblComm_19.Size = New System.Drawing.Size(36, 14)
        Me._lblComm_19.TabIndex = 43
        Me._lblComm_19.Text = "58""  H"
        Me._lblComm_19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '_lblComm_3
        '
        Me._lblComm_3.AutoSize = True
        Me._lblComm_3.BackColor = System.Drawing.Color.Transparent
        Me._lblComm_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblComm_3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblComm_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me._lblComm_3.Location = New System.Drawing.Point(13, 138)
        Me._lblComm_3.Name = "_lblComm_3"
        Me._lblComm_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblComm_3.Size = New System.Drawing.Size(36, 14)
        Me._lblComm_3.TabIndex = 42
        Me._lblComm_3.Text = "34""  H"
        Me._lblComm_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PoweredBase
        '
        Me.PoweredBase.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PoweredBase.Controls.Add(Me.Label67)
        Me.PoweredBase.Controls.Add(Me.Ex_PPBaseFrame_3)
        Me.PoweredBase.Controls.Add(Me.Ex_PPBaseFrame_4)
        Me.PoweredBase.Controls.Add(Me.Ex_PPBaseFrame_1)
        Me.PoweredBase.Controls.Add(Me.Ex_PPBaseFrame_2)
        Me.PoweredBase.Controls.Add(Me.Label68)
        Me.PoweredBase.Controls.Add(Me.Label69)
        Me.PoweredBase.Controls.Add(Me.Label70)
        Me.PoweredBase.Controls.Add(Me.Label71)
        Me.PoweredBase.Controls.Add(Me.Label72)
        Me.PoweredBase.Controls.Add(Me.Ex_PSBaseFrame_3)
        Me.PoweredBase.Controls.Add(Me.Ex_PSBaseFrame_4)
        Me.PoweredBase.Controls.Add(Me.Ex_PSBaseFrame_0)
        Me.PoweredBase.Controls.Add(Me.Ex_PSBaseFrame_1)
        Me.PoweredBase.Controls.Add(Me.Ex_PSBaseFrame_2)
        Me.PoweredBase.Controls.Add(Me.Label73)
        Me.PoweredBase.Controls.Add(Me.Label148)
        Me.PoweredBase.Controls.Add(Me.Label149)
        Me.PoweredBase.Controls.Add(Me.Label150)
        Me.PoweredBase.Controls.Add(Me.Label151)
        Me.PoweredBase.Location = New System.Drawing.Point(4, 22)
        Me.PoweredBase.Name = "PoweredBase"
        Me.PoweredBase.Size = New System.Drawing.Size(284, 364)
        Me.PoweredBase.TabIndex = 1
        Me.PoweredBase.Text = "Powered Base"
        Me.PoweredBase.UseVisualStyleBackColor = True
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.BackColor = System.Drawing.Color.Transparent
        Me.Label67.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label67.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label67.ForeColor = System.Drawing.Color.Black
        Me.Label67.Location = New System.Drawing.Point(57, 211)
        Me.Label67.Name = "Label67"
        Me.Label67.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label67.Size = New System.Drawing.Size(176, 14)
        Me.Label67.TabIndex = 94
        Me.Label67.Text = "Powered Base - Powered Beltway"
        '
        'Ex_PPBaseFrame_3
        '
        Me.Ex_PPBaseFrame_3.Image = CType(resources.GetObject("Ex_PPBaseFrame_3.Image"), System.Drawing.Image)
        Me.Ex_PPBaseFrame_3.Location = New System.Drawing.Point(178, 256)
        Me.Ex_PPBaseFrame_3.Name = "Ex_PPBaseFrame_3"
        Me.Ex_PPBaseFrame_3.Size = New System.Drawing.Size(36, 62)
        Me.Ex_PPBaseFrame_3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_PPBaseFrame_3.TabIndex = 93
        Me.Ex_PPBaseFrame_3.TabStop = False
        Me.Ex_PPBaseFrame_3.Tag = "3"
        '
        'Ex_PPBaseFrame_4
        '
        Me.Ex_PPBaseFrame_4.Image = CType(resources.GetObject("Ex_PPBaseFrame_4.Image"), System.Drawing.Image)
        Me.Ex_PPBaseFrame_4.Location = New System.Drawing.Point(233, 248)
        Me.Ex_PPBaseFrame_4.Name = "Ex_PPBaseFrame_4"
        Me.Ex_PPBaseFrame_4.Size = New System.Drawing.Size(36, 70)
        Me.Ex_PPBaseFrame_4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_PPBaseFrame_4.TabIndex = 92
        Me.Ex_PPBaseFrame_4.TabStop = False
        Me.Ex_PPBaseFrame_4.Tag = "4"
        '
        'Ex_PPBaseFrame_1
        '
        Me.Ex_PPBaseFrame_1.Image = CType(resources.GetObject("Ex_PPBaseFrame_1.Image"), System.Drawing.Image)
        Me.Ex_PPBaseFrame_1.Location = New System.Drawing.Point(68, 272)
        Me.Ex_PPBaseFrame_1.Name = "Ex_PPBaseFrame_1"
        Me.Ex_PPBaseFrame_1.Size = New System.Drawing.Size(36, 46)
        Me.Ex_PPBaseFrame_1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_PPBaseFrame_1.TabIndex = 91
        Me.Ex_PPBaseFrame_1.TabStop = False
        Me.Ex_PPBaseFrame_1.Tag = "1"
        '
        'Ex_PPBaseFrame_2
        '
        Me.Ex_PPBaseFrame_2.Image = CType(resources.GetObject("Ex_PPBaseFrame_2.Image"), System.Drawing.Image)
        Me.Ex_PPBaseFrame_2.Location = New System.Drawing.Point(123, 264)
        Me.Ex_PPBaseFrame_2.Name = "Ex_PPBaseFrame_2"
        Me.Ex_PPBaseFrame_2.Size = New System.Drawing.Size(36, 54)
        Me.Ex_PPBaseFrame_2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_PPBaseFrame_2.TabIndex = 90
        Me.Ex_PPBaseFrame_2.TabStop = False
        Me.Ex_PPBaseFrame_2.Tag = "2"
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.BackColor = System.Drawing.Color.Transparent
        Me.Label68.Cursor = System.Windows.Forms.Cursors.Default
    End Sub

#End Region
End Class
