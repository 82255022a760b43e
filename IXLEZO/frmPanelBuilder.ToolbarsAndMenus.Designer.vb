Partial Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim resources As ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPanelBuilder))
        Me.TabG_10.Size = New System.Drawing.Size(55, 30)
        Me.TabG_10.TabIndex = 237
        Me.TabG_10.Tag = "10"
        Me.ToolTip.SetToolTip(Me.TabG_10, "Window Tiles")
        Me.TabG_10.UseVisualStyleBackColor = True
        '
        'TabG_4
        '
        Me.TabG_4.Appearance = System.Windows.Forms.Appearance.Button
        Me.TabG_4.BackgroundImage = CType(resources.GetObject("TabG_4.BackgroundImage"), System.Drawing.Image)
        Me.TabG_4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabG_4.FlatAppearance.BorderColor = System.Drawing.Color.Purple
        Me.TabG_4.FlatAppearance.BorderSize = 3
        Me.TabG_4.Location = New System.Drawing.Point(431, 30)
        Me.TabG_4.Name = "TabG_4"
        Me.TabG_4.Size = New System.Drawing.Size(55, 30)
        Me.TabG_4.TabIndex = 233
        Me.TabG_4.Tag = "4"
        Me.ToolTip.SetToolTip(Me.TabG_4, "Power Access  / Data Tiles")
        Me.TabG_4.UseVisualStyleBackColor = True
        '
        'TabG_13
        '
        Me.TabG_13.Appearance = System.Windows.Forms.Appearance.Button
        Me.TabG_13.BackgroundImage = CType(resources.GetObject("TabG_13.BackgroundImage"), System.Drawing.Image)
        Me.TabG_13.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabG_13.FlatAppearance.BorderColor = System.Drawing.Color.Purple
        Me.TabG_13.FlatAppearance.BorderSize = 3
        Me.TabG_13.Location = New System.Drawing.Point(651, 0)
        Me.TabG_13.Name = "TabG_13"
        Me.TabG_13.Size = New System.Drawing.Size(55, 30)
        Me.TabG_13.TabIndex = 263
        Me.TabG_13.Tag = "13"
        Me.ToolTip.SetToolTip(Me.TabG_13, "Passage Tiles")
        Me.TabG_13.UseVisualStyleBackColor = False
        '
        'tabG_14
        '
        Me.tabG_14.Appearance = System.Windows.Forms.Appearance.Button
        Me.tabG_14.BackgroundImage = CType(resources.GetObject("tabG_14.BackgroundImage"), System.Drawing.Image)
        Me.tabG_14.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.tabG_14.FlatAppearance.BorderColor = System.Drawing.Color.Purple
        Me.tabG_14.FlatAppearance.BorderSize = 3
        Me.tabG_14.Location = New System.Drawing.Point(486, 30)
        Me.tabG_14.Name = "tabG_14"
        Me.tabG_14.Size = New System.Drawing.Size(55, 30)
        Me.tabG_14.TabIndex = 265
        Me.tabG_14.Tag = "14"
        Me.ToolTip.SetToolTip(Me.tabG_14, "Laminate Tiles")
        Me.tabG_14.UseVisualStyleBackColor = True
        '
        'TabG_1
        '
        Me.TabG_1.Appearance = System.Windows.Forms.Appearance.Button
        Me.TabG_1.BackgroundImage = CType(resources.GetObject("TabG_1.BackgroundImage"), System.Drawing.Image)
        Me.TabG_1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabG_1.FlatAppearance.BorderColor = System.Drawing.Color.Purple
        Me.TabG_1.FlatAppearance.BorderSize = 3
        Me.TabG_1.Location = New System.Drawing.Point(431, 0)
        Me.TabG_1.Name = "TabG_1"
        Me.TabG_1.Size = New System.Drawing.Size(55, 30)
        Me.TabG_1.TabIndex = 260
        Me.TabG_1.Tag = "1"
        Me.ToolTip.SetToolTip(Me.TabG_1, "Tackable Tiles")
        Me.TabG_1.UseVisualStyleBackColor = True
        '
        'TabG_2
        '
        Me.TabG_2.Appearance = System.Windows.Forms.Appearance.Button
        Me.TabG_2.BackgroundImage = CType(resources.GetObject("TabG_2.BackgroundImage"), System.Drawing.Image)
        Me.TabG_2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabG_2.FlatAppearance.BorderColor = System.Drawing.Color.Purple
        Me.TabG_2.FlatAppearance.BorderSize = 3
        Me.TabG_2.Location = New System.Drawing.Point(376, 30)
        Me.TabG_2.Name = "TabG_2"
        Me.TabG_2.Size = New System.Drawing.Size(55, 30)
        Me.TabG_2.TabIndex = 259
        Me.TabG_2.Tag = "2"
        Me.ToolTip.SetToolTip(Me.TabG_2, "Metal Slatwall Steel Tiles")
        Me.TabG_2.UseVisualStyleBackColor = True
        '
        'MarkOutside_9
        '
        Me.MarkOutside_9.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.MarkOutside_9.BackColor = System.Drawing.Color.Black
        Me.MarkOutside_9.Location = New System.Drawing.Point(4, 162)
        Me.MarkOutside_9.Name = "MarkOutside_9"
        Me.MarkOutside_9.Size = New System.Drawing.Size(110, 1)
        Me.MarkOutside_9.TabIndex = 27
        Me.ToolTip.SetToolTip(Me.MarkOutside_9, "beltline / horizontal rail")
        '
        'MarkInside_9
        '
        Me.MarkInside_9.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.MarkInside_9.BackColor = System.Drawing.Color.Black
        Me.MarkInside_9.Location = New System.Drawing.Point(4, 162)
        Me.MarkInside_9.Name = "MarkInside_9"
        Me.MarkInside_9.Size = New System.Drawing.Size(110, 1)
        Me.MarkInside_9.TabIndex = 27
        Me.ToolTip.SetToolTip(Me.MarkInside_9, "beltline / horizontal rail")
        '
        'Tab_Page4
        '
        Me.Tab_Page4.Controls.Add(Me.TabPage17)
        Me.Tab_Page4.Controls.Add(Me.TabPage18)
        Me.Tab_Page4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tab_Page4.Location = New System.Drawing.Point(376, 61)
        Me.Tab_Page4.Name = "Tab_Page4"
        Me.Tab_Page4.Padding = New System.Drawing.Point(27, 3)
        Me.Tab_Page4.SelectedIndex = 0
        Me.Tab_Page4.Size = New System.Drawing.Size(292, 390)
        Me.Tab_Page4.TabIndex = 255
        Me.Tab_Page4.Tag = "4"
        Me.ToolTip.SetToolTip(Me.Tab_Page4, "Power Access  / Data Tiles")
        '
        'TabPage17
        '
        Me.TabPage17.BackColor = System.Drawing.Color.White
        Me.TabPage17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage17.Controls.Add(Me.Label4)
        Me.TabPage17.Controls.Add(Me.Label3)
        Me.TabPage17.Controls.Add(Me.Ex_PowerAccess_PPB)
        Me.TabPage17.Controls.Add(Me.Ex_PowerAccess_NPPB)
        Me.TabPage17.Location = New System.Drawing.Point(4, 23)
        Me.TabPage17.Name = "TabPage17"
        Me.TabPage17.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage17.Size = New System.Drawing.Size(284, 363)
        Me.TabPage17.TabIndex = 0
        Me.TabPage17.Text = "Power Access Tiles"
        Me.TabPage17.ToolTipText = "Fabric Filler Tiles"
        Me.TabPage17.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.ContextMenuStrip = Me.mnuPopupPanel
        Me.Label4.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label4.Location = New System.Drawing.Point(50, 155)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(180, 14)
        Me.Label4.TabIndex = 180
        Me.Label4.Tag = "0"
        Me.Label4.Text = "Power Access, w/ PowerPac Block"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.ContextMenuStrip = Me.mnuPopupPanel
        Me.Label3.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label3.Location = New System.Drawing.Point(50, 66)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(180, 14)
        Me.Label3.TabIndex = 179
        Me.Label3.Tag = "0"
        Me.Label3.Text = "Power Acces, w/o PowerPac Block"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TabPage18
        '
        Me.TabPage18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage18.Controls.Add(Me.Label8)
        Me.TabPage18.Controls.Add(Me.Label5)
        Me.TabPage18.Controls.Add(Me.Label6)
        Me.TabPage18.Controls.Add(Me.Ex_BlankPowerData)
        Me.TabPage18.Controls.Add(Me.Ex_PowerData_PPB)
        Me.TabPage18.Controls.Add(Me.Ex_PowerData_NPPB)
        Me.TabPage18.Location = New System.Drawing.Point(4, 23)
        Me.TabPage18.Name = "TabPage18"
        Me.TabPage18.Size = New System.Drawing.Size(284, 363)
        Me.TabPage18.TabIndex = 1
        Me.TabPage18.Text = "Power Data Tiles"
        Me.TabPage18.UseVisualStyleBackColor = True
        '
        'Label8
        '
        Me.Label8.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.ContextMenuStrip = Me.mnuPopupPanel
        Me.Label8.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label8.Location = New System.Drawing.Point(95, 231)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(93, 14)
        Me.Label8.TabIndex = 186
        Me.Label8.Tag = "0"
        Me.Label8.Text = "Blank Power Data"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.ContextMenuStrip = Me.mnuPopupPanel
        Me.Label5.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label5.Location = New System.Drawing.Point(59, 155)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(165, 14)
        Me.Label5.TabIndex = 184
        Me.Label5.Tag = "0"
        Me.Label5.Text = "Power Data, w/ PowerPac Block"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.ContextMenuStrip = Me.mnuPopupPanel
        Me.Label6.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label6.Location = New System.Drawing.Point(56, 66)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(171, 14)
        Me.Label6.TabIndex = 183
        Me.Label6.Tag = "0"
        Me.Label6.Text = "Power Data, w/o PowerPac Block"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'MnuToolBar
        '
        Me.MnuToolBar.AutoSize = False
        Me.MnuToolBar.Dock = System.Windows.Forms.DockStyle.None
        Me.MnuToolBar.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btNew, Me.btOpen, Me.btSave, Me.ToolStripSeparator13, Me.btPrint, Me.btPrintPreview, Me.ToolStripSeparator14, Me.btPN, Me.btCatalogView, Me.btGraphic, Me.ToolStripSeparator15, Me.btOnTop, Me.btStatus, Me.btToolTip, Me.ToolStripSeparator16, Me.btHelp, Me.btExit})
        Me.MnuToolBar.Location = New System.Drawing.Point(0, 25)
        Me.MnuToolBar.Name = "MnuToolBar"
        Me.MnuToolBar.Size = New System.Drawing.Size(1001, 25)
        Me.MnuToolBar.TabIndex = 101
        '
        'btNew
        '
        Me.btNew.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btNew.Image = CType(resources.GetObject("btNew.Image"), System.Drawing.Image)
        Me.btNew.ImageTransparentColor = System.Drawing.Color.White
        Me.btNew.Name = "btNew"
        Me.btNew.Size = New System.Drawing.Size(23, 22)
        Me.btNew.Tag = "New"
        Me.btNew.ToolTipText = "New panel type"
        '
        'btOpen
        '
        Me.btOpen.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btOpen.Image = CType(resources.GetObject("btOpen.Image"), System.Drawing.Image)
        Me.btOpen.ImageTransparentColor = System.Drawing.Color.White
        Me.btOpen.Name = "btOpen"
        Me.btOpen.Size = New System.Drawing.Size(23, 22)
        Me.btOpen.Tag = "Open"
        Me.btOpen.ToolTipText = "Open panel type"
        '
        'btSave
        '
        Me.btSave.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btSave.Image = CType(resources.GetObject("btSave.Image"), System.Drawing.Image)
        Me.btSave.ImageTransparentColor = System.Drawing.Color.White
        Me.btSave.Name = "btSave"
        Me.btSave.Size = New System.Drawing.Size(23, 22)
        Me.btSave.Tag = "Save"
        Me.btSave.ToolTipText = "Save panel type"
        '
        'ToolStripSeparator13
        '
        Me.ToolStripSeparator13.Name = "ToolStripSeparator13"
        Me.ToolStripSeparator13.Size = New System.Drawing.Size(6, 25)
        '
        'btPrint
        '
        Me.btPrint.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btPrint.Image = CType(resources.GetObject("btPrint.Image"), System.Drawing.Image)
        Me.btPrint.ImageTransparentColor = System.Drawing.Color.White
        Me.btPrint.Name = "btPrint"
        Me.btPrint.Size = New System.Drawing.Size(23, 22)
        Me.btPrint.Tag = "Print"
        Me.btPrint.ToolTipText = "Print.."
        '
        'btPrintPreview
        '
        Me.btPrintPreview.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btPrintPreview.Image = CType(resources.GetObject("btPrintPreview.Image"), System.Drawing.Image)
        Me.btPrintPreview.ImageTransparentColor = System.Drawing.Color.White
        Me.btPrintPreview.Name = "btPrintPreview"
        Me.btPrintPreview.Size = New System.Drawing.Size(23, 22)
        Me.btPrintPreview.Tag = "Preview"
        Me.btPrintPreview.ToolTipText = "Preview Panel Type"
        '
        'ToolStripSeparator14
        '
        Me.ToolStripSeparator14.Name = "ToolStripSeparator14"
        Me.ToolStripSeparator14.Size = New System.Drawing.Size(6, 25)
        '
        'btPN
        '
        Me.btPN.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btPN.Image = CType(resources.GetObject("btPN.Image"), System.Drawing.Image)
        Me.btPN.ImageTransparentColor = System.Drawing.Color.White
        Me.btPN.Name = "btPN"
        Me.btPN.Size = New System.Drawing.Size(23, 22)
        Me.btPN.Tag = "PN"
        Me.btPN.ToolTipText = "Show Part Number"
        '
        'btCatalogView
        '
        Me.btCatalogView.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btCatalogView.Image = CType(resources.GetObject("btCatalogView.Image"), System.Drawing.Image)
        Me.btCatalogView.ImageTransparentColor = System.Drawing.Color.White
        Me.btCatalogView.Name = "btCatalogView"
        Me.btCatalogView.Size = New System.Drawing.Size(23, 22)
        Me.btCatalogView.Tag = "Catalog"
        Me.btCatalogView.ToolTipText = "Catalog View"
        '
        'btGraphic
        '
        Me.btGraphic.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btGraphic.Image = CType(resources.GetObject("btGraphic.Image"), System.Drawing.Image)
        Me.btGraphic.ImageTransparentColor = System.Drawing.Color.White
        Me.btGraphic.Name = "btGraphic"
        Me.btGraphic.Size = New System.Drawing.Size(23, 22)
        Me.btGraphic.Tag = "Graph"
        Me.btGraphic.ToolTipText = "Show Tile Graphic"
        '
        'ToolStripSeparator15
        '
        Me.ToolStripSeparator15.Name = "ToolStripSeparator15"
        Me.ToolStripSeparator15.Size = New System.Drawing.Size(6, 25)
        '
        'btOnTop
        '
        Me.btOnTop.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btOnTop.Image = CType(resources.GetObject("btOnTop.Image"), System.Drawing.Image)
        Me.btOnTop.ImageTransparentColor = System.Drawing.Color.White
        Me.btOnTop.Name = "btOnTop"
        Me.btOnTop.Size = New System.Drawing.Size(23, 22)
        Me.btOnTop.Tag = "OnTop"
        Me.btOnTop.ToolTipText = "Always on Top"
        '
        'btStatus
        '
        Me.btStatus.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btStatus.Image = CType(resources.GetObject("btStatus.Image"), System.Drawing.Image)
        Me.btStatus.ImageTransparentColor = System.Drawing.Color.White
        Me.btStatus.Name = "btStatus"
        Me.btStatus.Size = New System.Drawing.Size(23, 22)
        Me.btStatus.Tag = "Status"
        Me.btStatus.ToolTipText = "Show Status Bar"
        '
        'btToolTip
        '
        Me.btToolTip.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btToolTip.Image = CType(resources.GetObject("btToolTip.Image"), System.Drawing.Image)
        Me.btToolTip.ImageTransparentColor = System.Drawing.Color.White
        Me.btToolTip.Name = "btToolTip"
        Me.btToolTip.Size = New System.Drawing.Size(23, 22)
        Me.btToolTip.ToolTipText = "Tool Tips"
        '
        'ToolStripSeparator16
        '
        Me.ToolStripSeparator16.Name = "ToolStripSeparator16"
        Me.ToolStripSeparator16.Size = New System.Drawing.Size(6, 25)
        '
        'btHelp
        '
        Me.btHelp.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btHelp.Image = CType(resources.GetObject("btHelp.Image"), System.Drawing.Image)
        Me.btHelp.ImageTransparentColor = System.Drawing.Color.White
        Me.btHelp.Name = "btHelp"
        Me.btHelp.Size = New System.Drawing.Size(23, 22)
        Me.btHelp.Tag = "Help"
        Me.btHelp.ToolTipText = "About"
        '
        'btExit
        '
        Me.btExit.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btExit.Image = CType(resources.GetObject("btExit.Image"), System.Drawing.Image)
        Me.btExit.ImageTransparentColor = System.Drawing.Color.White
        Me.btExit.Name = "btExit"
        Me.btExit.Size = New System.Drawing.Size(23, 22)
        Me.btExit.Tag = "Exit"
        Me.btExit.ToolTipText = "Exit"
        '
        'StatusBar
        '
        Me.StatusBar.AllowMerge = False
        Me.StatusBar.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel0, Me.ToolStripStatusLabel7, Me.ToolStripStatusLabel8, Me.picStatusBarColor, Me.ToolStripStatusLabel1})
        Me.StatusBar.Location = New System.Drawing.Point(0, 504)
        Me.StatusBar.Name = "StatusBar"
        Me.StatusBar.Size = New System.Drawing.Size(879, 24)
        Me.StatusBar.SizingGrip = False
        Me.StatusBar.Stretch = False
        Me.StatusBar.TabIndex = 102
        '
        'ToolStripStatusLabel0
        '
        Me.ToolStripStatusLabel0.AutoSize = False
        Me.ToolStripStatusLabel0.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.All
        Me.ToolStripStatusLabel0.Image = CType(resources.GetObject("ToolStripStatusLabel0.Image"), System.Drawing.Image)
        Me.ToolStripStatusLabel0.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolStripStatusLabel0.Name = "ToolStripStatusLabel0"
        Me.ToolStripStatusLabel0.Size = New System.Drawing.Size(655, 19)
        Me.ToolStripStatusLabel0.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ToolStripStatusLabel7
        '
        Me.ToolStripStatusLabel7.AutoSize = False
        Me.ToolStripStatusLabel7.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.All
        Me.ToolStripStatusLabel7.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripStatusLabel7.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolStripStatusLabel7.Name = "ToolStripStatusLabel7"
        Me.ToolStripStatusLabel7.Size = New System.Drawing.Size(100, 19)
        Me.ToolStripStatusLabel7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ToolStripStatusLabel8
        '
        Me.ToolStripStatusLabel8.AutoSize = False
        Me.ToolStripStatusLabel8.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.All
        Me.ToolStripStatusLabel8.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripStatusLabel8.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolStripStatusLabel8.Name = "ToolStripStatusLabel8"
        Me.ToolStripStatusLabel8.Size = New System.Drawing.Size(100, 19)
        '
        'picStatusBarColor
        '
        Me.picStatusBarColor.AutoSize = False
        Me.picStatusBarColor.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.picStatusBarColor.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.All
        Me.picStatusBarColor.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.picStatusBarColor.Name = "picStatusBarColor"
        Me.picStatusBarColor.Size = New System.Drawing.Size(20, 19)
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(121, 19)
        Me.ToolStripStatusLabel1.Text = "ToolStripStatusLabel1"
        '
        'mnuMain
        '
        Me.mnuMain.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuFile, Me.mnuView, Me.mnuOptions, Me.mnuHelp})
        Me.mnuMain.Location = New System.Drawing.Point(0, 0)
        Me.mnuMain.Name = "mnuMain"
        Me.mnuMain.Size = New System.Drawing.Size(879, 24)
        Me.mnuMain.TabIndex = 100
        '
        'mnuFile
        '
        Me.mnuFile.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuNew, Me.mnuOpen, Me.mnuSave, Me.ToolStripSeparator1, Me.mnuPrintPreview, Me.mnuPrint, Me.ToolStripSeparator2, Me.mnuClose})
        Me.mnuFile.Name = "mnuFile"
        Me.mnuFile.Size = New System.Drawing.Size(37, 20)
        Me.mnuFile.Text = "&File"
        '
        'mnuNew
        '
        Me.mnuNew.Image = CType(resources.GetObject("mnuNew.Image"), System.Drawing.Image)
        Me.mnuNew.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuNew.Name = "mnuNew"
        Me.mnuNew.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.N), System.Windows.Forms.Keys)
        Me.mnuNew.Size = New System.Drawing.Size(176, 22)
        Me.mnuNew.Text = "&New"
        '
        'mnuOpen
        '
        Me.mnuOpen.Image = CType(resources.GetObject("mnuOpen.Image"), System.Drawing.Image)
        Me.mnuOpen.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuOpen.Name = "mnuOpen"
        Me.mnuOpen.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.O), System.Windows.Forms.Keys)
        Me.mnuOpen.Size = New System.Drawing.Size(176, 22)
        Me.mnuOpen.Text = "&Open"
        '
        'mnuSave
        '
        Me.mnuSave.Image = CType(resources.GetObject("mnuSave.Image"), System.Drawing.Image)
        Me.mnuSave.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuSave.Name = "mnuSave"
        Me.mnuSave.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
        Me.mnuSave.Size = New System.Drawing.Size(176, 22)
        Me.mnuSave.Text = "&Save"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(173, 6)
        '
        'mnuPrintPreview
        '
        Me.mnuPrintPreview.Image = CType(resources.GetObject("mnuPrintPreview.Image"), System.Drawing.Image)
        Me.mnuPrintPreview.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuPrintPreview.Name = "mnuPrintPreview"
        Me.mnuPrintPreview.Size = New System.Drawing.Size(176, 22)
        Me.mnuPrintPreview.Text = "Preview Panel Type"
        '
        'mnuPrint
        '
        Me.mnuPrint.Image = CType(resources.GetObject("mnuPrint.Image"), System.Drawing.Image)
        Me.mnuPrint.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuPrint.Name = "mnuPrint"
        Me.mnuPrint.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.P), System.Windows.Forms.Keys)
        Me.mnuPrint.Size = New System.Drawing.Size(176, 22)
        Me.mnuPrint.Text = "&Print"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(173, 6)
        '
        'mnuClose
        '
        Me.mnuClose.Image = CType(resources.GetObject("mnuClose.Image"), System.Drawing.Image)
        Me.mnuClose.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuClose.Name = "mnuClose"
        Me.mnuClose.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.W), System.Windows.Forms.Keys)
        Me.mnuClose.Size = New System.Drawing.Size(176, 22)
        Me.mnuClose.Tag = "Close"
        Me.mnuClose.Text = "&Close"
        '
        'mnuView
        '
        Me.mnuView.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuPN, Me.mnuGraphic, Me.mnuOnTop, Me.mnuStatusbar, Me.mnuShowTip, Me.ToolStripSeparator18, Me.mnuPath})
        Me.mnuView.Name = "mnuView"
        Me.mnuView.Size = New System.Drawing.Size(44, 20)
        Me.mnuView.Text = "&View"
        '
        'mnuPN
        '
        Me.mnuPN.Image = CType(resources.GetObject("mnuPN.Image"), System.Drawing.Image)
        Me.mnuPN.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuPN.Name = "mnuPN"
        Me.mnuPN.Size = New System.Drawing.Size(158, 22)
        Me.mnuPN.Text = "Part Num&ber"
        '
        'mnuGraphic
        '
        Me.mnuGraphic.Image = CType(resources.GetObject("mnuGraphic.Image"), System.Drawing.Image)
        Me.mnuGraphic.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuGraphic.Name = "mnuGraphic"
        Me.mnuGraphic.Size = New System.Drawing.Size(158, 22)
        Me.mnuGraphic.Text = "&Tile Image"
        '
        'mnuOnTop
        '
        Me.mnuOnTop.Image = CType(resources.GetObject("mnuOnTop.Image"), System.Drawing.Image)
        Me.mnuOnTop.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuOnTop.Name = "mnuOnTop"
        Me.mnuOnTop.Size = New System.Drawing.Size(158, 22)
        Me.mnuOnTop.Text = "Always on Top"
        '
        'mnuStatusbar
        '
        Me.mnuStatusbar.Checked = True
        Me.mnuStatusbar.CheckState = System.Windows.Forms.CheckState.Checked
        Me.mnuStatusbar.Image = CType(resources.GetObject("mnuStatusbar.Image"), System.Drawing.Image)
        Me.mnuStatusbar.Name = "mnuStatusbar"
        Me.mnuStatusbar.Size = New System.Drawing.Size(158, 22)
        Me.mnuStatusbar.Text = "Show Status Bar"
        '
        'mnuShowTip
        '
        Me.mnuShowTip.Image = CType(resources.GetObject("mnuShowTip.Image"), System.Drawing.Image)
        Me.mnuShowTip.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuShowTip.Name = "mnuShowTip"
        Me.mnuShowTip.Size = New System.Drawing.Size(158, 22)
        Me.mnuShowTip.Tag = "Tip"
        Me.mnuShowTip.Text = "Show Tip"
        '
        'ToolStripSeparator18
        '
        Me.ToolStripSeparator18.Name = "ToolStripSeparator18"
        Me.ToolStripSeparator18.Size = New System.Drawing.Size(155, 6)
        '
        'mnuPath
        '
        Me.mnuPath.Image = CType(resources.GetObject("mnuPath.Image"), System.Drawing.Image)
        Me.mnuPath.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuPath.Name = "mnuPath"
        Me.mnuPath.Size = New System.Drawing.Size(158, 22)
        Me.mnuPath.Text = "Project Path"
        '
        'mnuOptions
        '
        Me.mnuOptions.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuSIFOptions, Me.mnuPanelOptions, Me.ToolStripSeparator4, Me.mnuRemoveTop, Me.mnuRemoveAll, Me.mnuClearAll, Me.ToolStripSeparator5, Me.mnuMatch, Me.mnuProperties})
        Me.mnuOptions.Name = "mnuOptions"
        Me.mnuOptions.Size = New System.Drawing.Size(61, 20)
        Me.mnuOptions.Text = "Options"
        '
        'mnuSIFOptions
        '
        Me.mnuSIFOptions.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuSIFTAG3, Me.ToolStripSeparator17, Me.mnuSIFTag5SideLevel, Me.mnuSIFTag5Color, Me.ToolStripSeparator3, Me.mnuSIFTag4})
        Me.mnuSIFOptions.Image = CType(resources.GetObject("mnuSIFOptions.Image"), System.Drawing.Image)
        Me.mnuSIFOptions.Name = "mnuSIFOptions"
        Me.mnuSIFOptions.Size = New System.Drawing.Size(223, 22)
        Me.mnuSIFOptions.Text = "&SIF Options"
        '
        'mnuSIFTAG3
        '
        Me.mnuSIFTAG3.Name = "mnuSIFTAG3"
        Me.mnuSIFTAG3.ShortcutKeys = System.Windows.Forms.Keys.F2
        Me.mnuSIFTAG3.Size = New System.Drawing.Size(235, 22)
        Me.mnuSIFTAG3.Text = "SIF Tag3"
        Me.mnuSIFTAG3.Visible = False
        '
        'ToolStripSeparator17
        '
        Me.ToolStripSeparator17.Name = "ToolStripSeparator17"
        Me.ToolStripSeparator17.Size = New System.Drawing.Size(232, 6)
        Me.ToolStripSeparator17.Visible = False
        '
        'mnuSIFTag5SideLevel
        '
        Me.mnuSIFTag5SideLevel.Name = "mnuSIFTag5SideLevel"
        Me.mnuSIFTag5SideLevel.Size = New System.Drawing.Size(235, 22)
        Me.mnuSIFTag5SideLevel.Text = "SIF Tag5 = Type + Side + Level"
        '
        'mnuSIFTag5Color
        '
        Me.mnuSIFTag5Color.Name = "mnuSIFTag5Color"
        Me.mnuSIFTag5Color.Size = New System.Drawing.Size(235, 22)
        Me.mnuSIFTag5Color.Text = "SIF Tag5= Color"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(232, 6)
        '
        'mnuSIFTag4
        '
        Me.mnuSIFTag4.Name = "mnuSIFTag4"
        Me.mnuSIFTag4.Size = New System.Drawing.Size(235, 22)
        Me.mnuSIFTag4.Text = "SIF Tag4"
        '
        'mnuPanelOptions
        '
        Me.mnuPanelOptions.Image = CType(resources.GetObject("mnuPanelOptions.Image"), System.Drawing.Image)
        Me.mnuPanelOptions.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuPanelOptions.Name = "mnuPanelOptions"
        Me.mnuPanelOptions.Size = New System.Drawing.Size(223, 22)
        Me.mnuPanelOptions.Text = "&Panel Options"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(220, 6)
        '
        'mnuRemoveTop
        '
        Me.mnuRemoveTop.Image = CType(resources.GetObject("mnuRemoveTop.Image"), System.Drawing.Image)
        Me.mnuRemoveTop.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuRemoveTop.Name = "mnuRemoveTop"
        Me.mnuRemoveTop.Size = New System.Drawing.Size(223, 22)
        Me.mnuRemoveTop.Text = "Remove Top Add-On Frame"
        '
        'mnuRemoveAll
        '
        Me.mnuRemoveAll.Image = CType(resources.GetObject("mnuRemoveAll.Image"), System.Drawing.Image)
        Me.mnuRemoveAll.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuRemoveAll.Name = "mnuRemoveAll"
        Me.mnuRemoveAll.Size = New System.Drawing.Size(223, 22)
        Me.mnuRemoveAll.Text = "Remove All Add-On Frame"
        '
        'mnuClearAll
        '
        Me.mnuClearAll.Image = CType(resources.GetObject("mnuClearAll.Image"), System.Drawing.Image)
        Me.mnuClearAll.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuClearAll.Name = "mnuClearAll"
        Me.mnuClearAll.Size = New System.Drawing.Size(223, 22)
        Me.mnuClearAll.Text = "Clear All Tiles"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(220, 6)
        '
        'mnuMatch
        '
        Me.mnuMatch.Image = CType(resources.GetObject("mnuMatch.Image"), System.Drawing.Image)
        Me.mnuMatch.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuMatch.Name = "mnuMatch"
        Me.mnuMatch.Size = New System.Drawing.Size(223, 22)
        Me.mnuMatch.Text = "Match Inside to Outside"
        '
        'mnuProperties
        '
        Me.mnuProperties.Image = CType(resources.GetObject("mnuProperties.Image"), System.Drawing.Image)
        Me.mnuProperties.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuProperties.Name = "mnuProperties"
        Me.mnuProperties.Size = New System.Drawing.Size(223, 22)
        Me.mnuProperties.Text = "Properties"
        '
        'mnuHelp
        '
        Me.mnuHelp.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuAbout})
        Me.mnuHelp.Name = "mnuHelp"
        Me.mnuHelp.Size = New System.Drawing.Size(44, 20)
        Me.mnuHelp.Text = "&Help"
        '
        'mnuAbout
        '
        Me.mnuAbout.Image = CType(resources.GetObject("mnuAbout.Image"), System.Drawing.Image)
        Me.mnuAbout.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuAbout.Name = "mnuAbout"
        Me.mnuAbout.Size = New System.Drawing.Size(176, 22)
        Me.mnuAbout.Text = "&About PanelBuilder"
        '
        'pnlGroup
        '
        Me.pnlGroup.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlGroup.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlGroup.Controls.Add(Me.Tab_Page12)
        Me.pnlGroup.Controls.Add(Me.TabG_13)
        Me.pnlGroup.Controls.Add(Me.pnlProperty)
        Me.pnlGroup.Controls.Add(Me.TabG_1)
        Me.pnlGroup.Controls.Add(Me.TabG_2)
        Me.pnlGroup.Controls.Add(Me.TabG_12)
        Me.pnlGroup.Controls.Add(Me.FullHeightRawStacker)
        Me.pnlGroup.Controls.Add(Me.TabG_0)
        Me.pnlGroup.Controls.Add(Me.TabG_6)
        Me.pnlGroup.Controls.Add(Me.TabG_5)
        Me.pnlGroup.Controls.Add(Me.TabG_9)
        Me.pnlGroup.Controls.Add(Me.TabG_11)
        Me.pnlGroup.Controls.Add(Me.TabG_7)
        Me.pnlGroup.Controls.Add(Me.TabG_8)
        Me.pnlGroup.Controls.Add(Me.TabG_3)
        Me.pnlGroup.Controls.Add(Me.pnlDesign)
        Me.pnlGroup.Controls.Add(Me.Label1)
        Me.pnlGroup.Controls.Add(Me.TabG_10)
        Me.pnlGroup.Controls.Add(Me.TabG_4)
        Me.pnlGroup.Controls.Add(Me.tabG_14)
        Me.pnlGroup.Controls.Add(Me.Tab_Page14)
        Me.pnlGroup.Controls.Add(Me.Tab_Page11)
        Me.pnlGroup.Controls.Add(Me.Tab_Page13)
        Me.pnlGroup.Controls.Add(Me.Tab_Page3)
        Me.pnlGroup.Controls.Add(Me.Tab_Page7)
        Me.pnlGroup.Controls.Add(Me.Tab_Page9)
        Me.pnlGroup.Controls.Add(Me.Tab_Page8)
        Me.pnlGroup.Controls.Add(Me.Tab_Page2)
        Me.pnlGroup.Controls.Add(Me.Tab_Page4)
        Me.pnlGroup.Controls.Add(Me.Tab_Page6)
        Me.pnlGroup.Controls.Add(Me.Tab_Page0)
        Me.pnlGroup.Controls.Add(Me.Tab_Page5)
        Me.pnlGroup.Controls.Add(Me.Tab_Page10)
        Me.pnlGroup.Controls.Add(Me.Tab_Page1)
        Me.pnlGroup.Location = New System.Drawing.Point(0, 50)
        Me.pnlGroup.Name = "pnlGroup"
        Me.pnlGroup.Size = New System.Drawing.Size(879, 453)
        Me.pnlGroup.TabIndex = 103
        '
        'Tab_Page11
        '
        Me.Tab_Page11.Controls.Add(Me.TabPage20)
        Me.Tab_Page11.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tab_Page11.Location = New System.Drawing.Point(376, 61)
        Me.Tab_Page11.Name = "Tab_Page11"
        Me.Tab_Page11.Padding = New System.Drawing.Point(112, 3)
        Me.Tab_Page11.SelectedIndex = 0
        Me.Tab_Page11.Size = New System.Drawing.Size(292, 390)
        Me.Tab_Page11.TabIndex = 256
        Me.Tab_Page11.Tag = "11"
        '
        'TabPage20
        '
        Me.TabPage20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage20.Controls.Add(Me.Ex_Veneer36)
        Me.TabPage20.Controls.Add(Me.Ex_Veneer30)
        Me.TabPage20.Controls.Add(Me.Ex_Veneer24)
        Me.TabPage20.Controls.Add(Me.Ex_Veneer18)
        Me.TabPage20.Controls.Add(Me.Ex_Veneer12)
        Me.TabPage20.Controls.Add(Me.Ex_Veneer6)
        Me.TabPage20.Location = New System.Drawing.Point(4, 23)
        Me.TabPage20.Name = "TabPage20"
        Me.TabPage20.Size = New System.Drawing.Size(284, 363)
        Me.TabPage20.TabIndex = 1
        Me.TabPage20.Text = "Veneer Tiles"
        Me.TabPage20.UseVisualStyleBackColor = True
        '
        'Tab_Page14
        '
        Me.Tab_Page14.Controls.Add(Me.TabPage12)
        Me.Tab_Page14.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tab_Page14.Location = New System.Drawing.Point(376, 61)
        Me.Tab_Page14.Name = "Tab_Page14"
        Me.Tab_Page14.Padding = New System.Drawing.Point(107, 3)
        Me.Tab_Page14.SelectedIndex = 0
        Me.Tab_Page14.Size = New System.Drawing.Size(292, 390)
        Me.Tab_Page14.TabIndex = 266
        Me.Tab_Page14.Tag = "14"
        '
        'TabPage12
        '
        Me.TabPage12.BackColor = System.Drawing.Color.White
        Me.TabPage12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage12.Controls.Add(Me.Ex_Laminate36)
        Me.TabPage12.Controls.Add(Me.Ex_Laminate30)
        Me.TabPage12.Controls.Add(Me.Ex_Laminate24)
        Me.TabPage12.Controls.Add(Me.Ex_Laminate18)
        Me.TabPage12.Controls.Add(Me.Ex_Laminate12)
        Me.TabPage12.Controls.Add(Me.Ex_Laminate6)
        Me.TabPage12.Location = New System.Drawing.Point(4, 23)
        Me.TabPage12.Name = "TabPage12"
        Me.TabPage12.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage12.Size = New System.Drawing.Size(284, 363)
        Me.TabPage12.TabIndex = 0
        Me.TabPage12.Text = "Laminate Tiles"
        Me.TabPage12.ToolTipText = "Fabric Filler Tiles"
        Me.TabPage12.UseVisualStyleBackColor = True
        '
        'Tab_Page13
        '
        Me.Tab_Page13.Controls.Add(Me.TabPage22)
        Me.Tab_Page13.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tab_Page13.Location = New System.Drawing.Point(376, 61)
        Me.Tab_Page13.Name = "Tab_Page13"
        Me.Tab_Page13.Padding = New System.Drawing.Point(108, 3)
        Me.Tab_Page13.SelectedIndex = 0
        Me.Tab_Page13.Size = New System.Drawing.Size(292, 390)
        Me.Tab_Page13.TabIndex = 264
        Me.Tab_Page13.Tag = "13"
        '
        'TabPage22
        '
        Me.TabPage22.BackColor = System.Drawing.Color.White
        Me.TabPage22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage22.Controls.Add(Me.Ex_Passage36)
        Me.TabPage22.Controls.Add(Me.Ex_Passage30)
        Me.TabPage22.Controls.Add(Me.Ex_Passage24)
        Me.TabPage22.Controls.Add(Me.Ex_Passage18)
        Me.TabPage22.Controls.Add(Me.Ex_Passage12)
        Me.TabPage22.Location = New System.Drawing.Point(4, 23)
        Me.TabPage22.Name = "TabPage22"
        Me.TabPage22.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage22.Size = New System.Drawing.Size(284, 363)
        Me.TabPage22.TabIndex = 0
        Me.TabPage22.Text = "Passage Tiles"
        Me.TabPage22.ToolTipText = "Fabric Filler Tiles"
        Me.TabPage22.UseVisualStyleBackColor = True
        '
        'pnlProperty
        '
        Me.pnlProperty.BackColor = System.Drawing.Color.Transparent
        Me.pnlProperty.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlProperty.Controls.Add(Me.Label112)
        Me.pnlProperty.Controls.Add(Me.cboTypes)
        Me.pnlProperty.Controls.Add(Me.Label113)
        Me.pnlProperty.Controls.Add(Me.txtPanelTypeDescription)
        Me.pnlProperty.Controls.Add(Me.PanelTypeTooBar)
        Me.pnlProperty.Controls.Add(Me.C1DockingTab)
        Me.pnlProperty.Location = New System.Drawing.Point(709, 3)
        Me.pnlProperty.Name = "pnlProperty"
        Me.pnlProperty.Size = New System.Drawing.Size(164, 447)
        Me.pnlProperty.TabIndex = 261
        '
        'Label112
        '
        Me.Label112.BackColor = System.Drawing.Color.Transparent
        Me.Label112.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label112.Location = New System.Drawing.Point(3, 0)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(158, 15)
        Me.Label112.TabIndex = 3
        Me.Label112.Text = "Panel Type Name:"
        '
        'cboTypes
        '
        Me.cboTypes.FormattingEnabled = True
        Me.cboTypes.Location = New System.Drawing.Point(3, 18)
        Me.cboTypes.MaxLength = 20
        Me.cboTypes.Name = "cboTypes"
        Me.cboTypes.Size = New System.Drawing.Size(158, 21)
        Me.cboTypes.TabIndex = 1
        Me.cboTypes.TabStop = False
        '
        'Label113
        '
        Me.Label113.BackColor = System.Drawing.Color.Transparent
        Me.Label113.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label113.ForeColor = System.Drawing.Color.Black
        Me.Label113.Location = New System.Drawing.Point(3, 42)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(158, 16)
        Me.Label113.TabIndex = 7
        Me.Label113.Text = "Panel Type Description:"
        '
        'txtPanelTypeDescription
        '
        Me.txtPanelTypeDescription.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtPanelTypeDescription.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPanelTypeDescription.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPanelTypeDescription.Location = New System.Drawing.Point(3, 61)
        Me.txtPanelTypeDescription.Name = "txtPanelTypeDescription"
        Me.txtPanelTypeDescription.Size = New System.Drawing.Size(158, 20)
        Me.txtPanelTypeDescription.TabIndex = 65
        '
        'PanelTypeTooBar
        '
        Me.PanelTypeTooBar.AutoSize = False
        Me.PanelTypeTooBar.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.PanelTypeTooBar.Dock = System.Windows.Forms.DockStyle.None
        Me.PanelTypeTooBar.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.PanelTypeTooBar.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnOpenPanelType, Me.btnSavePanelType, Me.btnPreviewPanelType, Me.ToolStripButton1, Me.mnuDeleteType, Me.mnuRefreshType})
        Me.PanelTypeTooBar.Location = New System.Drawing.Point(0, 84)
        Me.PanelTypeTooBar.Name = "PanelTypeTooBar"
        Me.PanelTypeTooBar.Size = New System.Drawing.Size(162, 22)
        Me.PanelTypeTooBar.TabIndex = 66
        '
        'btnOpenPanelType
        '
        Me.btnOpenPanelType.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnOpenPanelType.Image = CType(resources.GetObject("btnOpenPanelType.Image"), System.Drawing.Image)
        Me.btnOpenPanelType.ImageTransparentColor = System.Drawing.Color.White
        Me.btnOpenPanelType.Name = "btnOpenPanelType"
        Me.btnOpenPanelType.Size = New System.Drawing.Size(23, 19)
        Me.btnOpenPanelType.Tag = "Open"
        Me.btnOpenPanelType.ToolTipText = "Open selected panel type"
        '
        'btnSavePanelType
        '
        Me.btnSavePanelType.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnSavePanelType.Image = CType(resources.GetObject("btnSavePanelType.Image"), System.Drawing.Image)
        Me.btnSavePanelType.ImageTransparentColor = System.Drawing.Color.White
        Me.btnSavePanelType.Name = "btnSavePanelType"
        Me.btnSavePanelType.Size = New System.Drawing.Size(23, 19)
        Me.btnSavePanelType.Tag = "Save"
        Me.btnSavePanelType.ToolTipText = "Save panel type"
        '
        'btnPreviewPanelType
        '
        Me.btnPreviewPanelType.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnPreviewPanelType.Image = CType(resources.GetObject("btnPreviewPanelType.Image"), System.Drawing.Image)
        Me.btnPreviewPanelType.ImageTransparentColor = System.Drawing.Color.White
        Me.btnPreviewPanelType.Name = "btnPreviewPanelType"
        Me.btnPreviewPanelType.Size = New System.Drawing.Size(23, 19)
        Me.btnPreviewPanelType.Tag = "Preview"
        Me.btnPreviewPanelType.ToolTipText = "Preview Panel Type(s)"
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton1.Image = CType(resources.GetObject("ToolStripButton1.Image"), System.Drawing.Image)
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.White
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(23, 19)
        Me.ToolStripButton1.Tag = "Select"
        Me.ToolStripButton1.ToolTipText = "Select all panel types"
        '
        'mnuDeleteType
        '
        Me.mnuDeleteType.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.mnuDeleteType.Image = CType(resources.GetObject("mnuDeleteType.Image"), System.Drawing.Image)
        Me.mnuDeleteType.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuDeleteType.Name = "mnuDeleteType"
        Me.mnuDeleteType.Size = New System.Drawing.Size(23, 19)
        Me.mnuDeleteType.Tag = "Delete"
        Me.mnuDeleteType.ToolTipText = "Delete selected panel type(s)"
        '
        'mnuRefreshType
        '
        Me.mnuRefreshType.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.mnuRefreshType.Image = CType(resources.GetObject("mnuRefreshType.Image"), System.Drawing.Image)
        Me.mnuRefreshType.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuRefreshType.Name = "mnuRefreshType"
        Me.mnuRefreshType.Size = New System.Drawing.Size(23, 19)
        Me.mnuRefreshType.Tag = "Refresh"
        '
        'C1DockingTab
        '
        Me.C1DockingTab.Alignment = System.Windows.Forms.TabAlignment.Bottom
        Me.C1DockingTab.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.C1DockingTab.Controls.Add(Me.c1dtpPanelTypes)
        Me.C1DockingTab.Controls.Add(Me.c1dtpProperties)
        Me.C1DockingTab.Indent = 2
        Me.C1DockingTab.Location = New System.Drawing.Point(3, 109)
        Me.C1DockingTab.Name = "C1DockingTab"
        Me.C1DockingTab.Padding = New System.Drawing.Point(3, 0)
        Me.C1DockingTab.SelectedTabBold = True
        Me.C1DockingTab.Size = New System.Drawing.Size(158, 333)
        Me.C1DockingTab.TabIndex = 0
        Me.C1DockingTab.TabSizeMode = CType(1, C1.Win.C1Command.TabSizeModeEnum)
        Me.C1DockingTab.TabsSpacing = 5
        Me.C1DockingTab.TabStyle = CType(6, C1.Win.C1Command.TabStyleEnum)
        Me.C1DockingTab.VisualStyle = CType(5, C1.Win.C1Command.VisualStyle)
        Me.C1DockingTab.VisualStyleBase = CType(5, C1.Win.C1Command.VisualStyle)
        '
        'c1dtpPanelTypes
        '
        Me.c1dtpPanelTypes.BackColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.c1dtpPanelTypes.Controls.Add(Me.lstTypesList)
        Me.c1dtpPanelTypes.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c1dtpPanelTypes.Location = New System.Drawing.Point(0, 0)
        Me.c1dtpPanelTypes.Name = "c1dtpPanelTypes"
        Me.c1dtpPanelTypes.Size = New System.Drawing.Size(158, 315)
        Me.c1dtpPanelTypes.TabBackColor = System.Drawing.Color.Silver
        Me.c1dtpPanelTypes.TabBackColorSelected = System.Drawing.Color.Lime
        Me.c1dtpPanelTypes.TabForeColor = System.Drawing.Color.Black
        Me.c1dtpPanelTypes.TabForeColorSelected = System.Drawing.SystemColors.ControlText
        Me.c1dtpPanelTypes.TabIndex = 0
        Me.c1dtpPanelTypes.Text = "Panel Types"
        '
        'lstTypesList
        '
        Me.lstTypesList.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lstTypesList.FormattingEnabled = True
        Me.lstTypesList.Location = New System.Drawing.Point(1, 1)
        Me.lstTypesList.Name = "lstTypesList"
        Me.lstTypesList.SelectionMode = System.Windows.Forms.SelectionMode.MultiExtended
        Me.lstTypesList.Size = New System.Drawing.Size(158, 314)
        Me.lstTypesList.TabIndex = 2
        Me.lstTypesList.TabStop = False
        '
        'c1dtpProperties
        '
        Me.c1dtpProperties.BackColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.c1dtpProperties.Controls.Add(Me.lblProperties)
        Me.c1dtpProperties.Controls.Add(Me.PanelPropertyGrid)
        Me.c1dtpProperties.Controls.Add(Me.ToptrimPropertyGrid)
        Me.c1dtpProperties.Controls.Add(Me.PadPropertyGrid)
        Me.c1dtpProperties.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c1dtpProperties.Location = New System.Drawing.Point(0, 0)
        Me.c1dtpProperties.Name = "c1dtpProperties"
        Me.c1dtpProperties.Size = New System.Drawing.Size(158, 315)
        Me.c1dtpProperties.TabBackColor = System.Drawing.Color.Silver
        Me.c1dtpProperties.TabBackColorSelected = System.Drawing.Color.Lime
        Me.c1dtpProperties.TabForeColor = System.Drawing.Color.Black
        Me.c1dtpProperties.TabIndex = 1
        Me.c1dtpProperties.Text = "Properties"
        '
        'lblProperties
        '
        Me.lblProperties.BackColor = System.Drawing.Color.Silver
        Me.lblProperties.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProperties.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.lblProperties.Location = New System.Drawing.Point(0, 0)
        Me.lblProperties.Name = "lblProperties"
        Me.lblProperties.Size = New System.Drawing.Size(158, 16)
        Me.lblProperties.TabIndex = 4
        Me.lblProperties.Text = "Panel Properties:"
        Me.lblProperties.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'PanelPropertyGrid
        '
        Me.PanelPropertyGrid.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.PanelPropertyGrid.BackColor = System.Drawing.Color.LightSteelBlue
        Me.PanelPropertyGrid.CommandsDisabledLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.PanelPropertyGrid.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PanelPropertyGrid.LineColor = System.Drawing.SystemColors.ButtonFace
        Me.PanelPropertyGrid.Location = New System.Drawing.Point(0, 16)
        Me.PanelPropertyGrid.Name = "PanelPropertyGrid"
        Me.PanelPropertyGrid.Size = New System.Drawing.Size(158, 300)
        Me.PanelPropertyGrid.TabIndex = 1
        Me.PanelPropertyGrid.ToolbarVisible = False
        Me.PanelPropertyGrid.ViewForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(1, Byte), Integer))
        '
        'ToptrimPropertyGrid
        '
        Me.ToptrimPropertyGrid.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ToptrimPropertyGrid.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ToptrimPropertyGrid.CommandsDisabledLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ToptrimPropertyGrid.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToptrimPropertyGrid.LineColor = System.Drawing.SystemColors.ButtonFace
        Me.ToptrimPropertyGrid.Location = New System.Drawing.Point(0, 16)
        Me.ToptrimPropertyGrid.Name = "ToptrimPropertyGrid"
        Me.ToptrimPropertyGrid.Size = New System.Drawing.Size(158, 300)
        Me.ToptrimPropertyGrid.TabIndex = 223
        Me.ToptrimPropertyGrid.ToolbarVisible = False
        Me.ToptrimPropertyGrid.ViewForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(1, Byte), Integer))
        '
        'PadPropertyGrid
        '
        Me.PadPropertyGrid.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.PadPropertyGrid.BackColor = System.Drawing.Color.LightSteelBlue
        Me.PadPropertyGrid.CommandsDisabledLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.PadPropertyGrid.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PadPropertyGrid.LineColor = System.Drawing.SystemColors.ButtonFace
        Me.PadPropertyGrid.Location = New System.Drawing.Point(0, 16)
        Me.PadPropertyGrid.Name = "PadPropertyGrid"
        Me.PadPropertyGrid.Size = New System.Drawing.Size(158, 300)
        Me.PadPropertyGrid.TabIndex = 215
        Me.PadPropertyGrid.ToolbarVisible = False
        Me.PadPropertyGrid.ViewForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(1, Byte), Integer))
        '
        'FullHeightRawStacker
        '
        Me.FullHeightRawStacker.BackColor = System.Drawing.Color.White
        Me.FullHeightRawStacker.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.FullHeightRawStacker.ColumnCount = 3
        Me.FullHeightRawStacker.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.FullHeightRawStacker.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.FullHeightRawStacker.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.FullHeightRawStacker.Controls.Add(Me.Label76, 2, 1)
        Me.FullHeightRawStacker.Controls.Add(Me.Label77, 2, 2)
        Me.FullHeightRawStacker.Controls.Add(Me.Label79, 0, 1)
        Me.FullHeightRawStacker.Controls.Add(Me.Label80, 0, 2)
        Me.FullHeightRawStacker.Controls.Add(Me.Label82, 1, 0)
        Me.FullHeightRawStacker.Controls.Add(Me.Label83, 0, 0)
        Me.FullHeightRawStacker.Controls.Add(Me.Label84, 2, 0)
        Me.FullHeightRawStacker.Controls.Add(Me.PictureBox37, 1, 2)
        Me.FullHeightRawStacker.Controls.Add(Me.Ex_AddFrame_5, 1, 1)
        Me.FullHeightRawStacker.Location = New System.Drawing.Point(1023, 47)
        Me.FullHeightRawStacker.Name = "FullHeightRawStacker"
        Me.FullHeightRawStacker.RowCount = 4
        Me.FullHeightRawStacker.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.FullHeightRawStacker.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.FullHeightRawStacker.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.FullHeightRawStacker.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.FullHeightRawStacker.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.FullHeightRawStacker.Size = New System.Drawing.Size(254, 282)
        Me.FullHeightRawStacker.TabIndex = 247
        Me.FullHeightRawStacker.Visible = False
        '
        'Label76
        '
        Me.Label76.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label76.AutoSize = True
        Me.Label76.ForeColor = System.Drawing.Color.Fuchsia
        Me.Label76.Location = New System.Drawing.Point(204, 71)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(13, 13)
        Me.Label76.TabIndex = 27
        Me.Label76.Tag = "3"
        Me.Label76.Text = "0"
        '
        'Label77
        '
        Me.Label77.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label77.AutoSize = True
        Me.Label77.ForeColor = System.Drawing.Color.Fuchsia
        Me.Label77.Location = New System.Drawing.Point(204, 141)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(13, 13)
        Me.Label77.TabIndex = 3
        Me.Label77.Tag = "4"
        Me.Label77.Text = "0"
        '
        'Label79
        '
        Me.Label79.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label79.AutoSize = True
        Me.Label79.Location = New System.Drawing.Point(28, 71)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(29, 13)
        Me.Label79.TabIndex = 23
        Me.Label79.Text = "6"" H"
        '
        'Label80
        '
        Me.Label80.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label80.AutoSize = True
        Me.Label80.Location = New System.Drawing.Point(25, 141)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(35, 13)
        Me.Label80.TabIndex = 6
        Me.Label80.Text = "12"" H"
        '
        'Label82
        '
        Me.Label82.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label82.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label82.Location = New System.Drawing.Point(88, 1)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(76, 53)
        Me.Label82.TabIndex = 11
        Me.Label82.Text = "Full-Height Raw Stacker"
        '
        'Label83
        '
        Me.Label83.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label83.AutoSize = True
        Me.Label83.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label83.Location = New System.Drawing.Point(20, 1)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(44, 13)
        Me.Label83.TabIndex = 36
        Me.Label83.Text = "Height"
        '
        'Label84
        '
        Me.Label84.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label84.AutoSize = True
        Me.Label84.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label84.ForeColor = System.Drawing.Color.Magenta
        Me.Label84.Location = New System.Drawing.Point(203, 1)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(15, 13)
        Me.Label84.TabIndex = 37
        Me.Label84.Text = "#"
        '
        'PictureBox37
        '
        Me.PictureBox37.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.PictureBox37.BackColor = System.Drawing.Color.White
        Me.PictureBox37.Image = CType(resources.GetObject("PictureBox37.Image"), System.Drawing.Image)
        Me.PictureBox37.Location = New System.Drawing.Point(108, 144)
        Me.PictureBox37.Name = "PictureBox37"
        Me.PictureBox37.Size = New System.Drawing.Size(36, 24)
        Me.PictureBox37.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox37.TabIndex = 26
        Me.PictureBox37.TabStop = False
        Me.PictureBox37.Tag = "1"
        '
        'Ex_AddFrame_5
        '
        Me.Ex_AddFrame_5.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Ex_AddFrame_5.BackColor = System.Drawing.Color.White
        Me.Ex_AddFrame_5.Image = CType(resources.GetObject("Ex_AddFrame_5.Image"), System.Drawing.Image)
        Me.Ex_AddFrame_5.Location = New System.Drawing.Point(108, 74)
        Me.Ex_AddFrame_5.Name = "Ex_AddFrame_5"
        Me.Ex_AddFrame_5.Size = New System.Drawing.Size(36, 18)
    End Sub

End Class
