Partial Public Class frmBuilder
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmBuilder))
        Me.ToolStripStatusLabel8.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolStripStatusLabel8.Name = "ToolStripStatusLabel8"
        Me.ToolStripStatusLabel8.Size = New System.Drawing.Size(100, 19)
        '
        'picStatusBarColor
        '
        Me.picStatusBarColor.AutoSize = False
        Me.picStatusBarColor.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.picStatusBarColor.BorderSides = CType((((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Top) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom), System.Windows.Forms.ToolStripStatusLabelBorderSides)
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
        'mnuSIFTag5SideLevel
        '
        Me.mnuSIFTag5SideLevel.Name = "mnuSIFTag5SideLevel"
        Me.mnuSIFTag5SideLevel.Size = New System.Drawing.Size(235, 22)
        Me.mnuSIFTag5SideLevel.Text = "SIF Tag5 = Type + Side + Level"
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
        'ToolStripSeparator17
        '
        Me.ToolStripSeparator17.Name = "ToolStripSeparator17"
        Me.ToolStripSeparator17.Size = New System.Drawing.Size(232, 6)
        Me.ToolStripSeparator17.Visible = False
        '
        'mnuSIFTAG3
        '
        Me.mnuSIFTAG3.Name = "mnuSIFTAG3"
        Me.mnuSIFTAG3.ShortcutKeys = System.Windows.Forms.Keys.F2
        Me.mnuSIFTAG3.Size = New System.Drawing.Size(235, 22)
        Me.mnuSIFTAG3.Text = "SIF Tag3"
        Me.mnuSIFTAG3.Visible = False
        '
        'mnuSIFOptions
        '
        Me.mnuSIFOptions.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuSIFTAG3, Me.ToolStripSeparator17, Me.mnuSIFTag5SideLevel, Me.mnuSIFTag5Color, Me.ToolStripSeparator3, Me.mnuSIFTag4})
        Me.mnuSIFOptions.Image = CType(resources.GetObject("mnuSIFOptions.Image"), System.Drawing.Image)
        Me.mnuSIFOptions.Name = "mnuSIFOptions"
        Me.mnuSIFOptions.Size = New System.Drawing.Size(223, 22)
        Me.mnuSIFOptions.Text = "&SIF Options"
        '
        'mnuOptions
        '
        Me.mnuOptions.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuSIFOptions, Me.mnuPanelOptions, Me.ToolStripSeparator4, Me.mnuRemoveTop, Me.mnuRemoveAll, Me.mnuClearAll, Me.ToolStripSeparator5, Me.mnuMatch, Me.mnuProperties})
        Me.mnuOptions.Name = "mnuOptions"
        Me.mnuOptions.Size = New System.Drawing.Size(61, 20)
        Me.mnuOptions.Text = "Options"
        '
        'mnuMain
        '
        Me.mnuMain.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuFile, Me.mnuView, Me.mnuOptions, Me.mnuHelp})
        Me.mnuMain.Location = New System.Drawing.Point(0, 0)
        Me.mnuMain.Name = "mnuMain"
        Me.mnuMain.Size = New System.Drawing.Size(879, 24)
        Me.mnuMain.TabIndex = 96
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
        'Ex_Wood_4
        '
        Me.Ex_Wood_4.ACADColor = "999"
        Me.Ex_Wood_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Wood_4.BackgroundImage = Global.RENSANIX.My.Resources.Resources.Wood
        Me.Ex_Wood_4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_Wood_4.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Wood_4.Caption = "32'' H"
        Me.Ex_Wood_4.Complete = False
        Me.Ex_Wood_4.Index = CType(0, Short)
        Me.Ex_Wood_4.Level = CType(0, Short)
        Me.Ex_Wood_4.Location = New System.Drawing.Point(140, 10)
        Me.Ex_Wood_4.Name = "Ex_Wood_4"
        Me.Ex_Wood_4.PanelLocation = DragButton.PBDragButton.PanelLocations.FloorPanel
        Me.Ex_Wood_4.PartNumber = Nothing
        Me.Ex_Wood_4.Picture = Global.RENSANIX.My.Resources.Resources.Wood
        Me.Ex_Wood_4.Place_Type = CAPPAD.TileTypes.None_PT
        Me.Ex_Wood_4.Placeable = DragButton.PBDragButton.PlacementConstants.None
        Me.Ex_Wood_4.Placed = False
        Me.Ex_Wood_4.PlacedLeft = 0
        Me.Ex_Wood_4.PlacedLevel = CType(0, Short)
        Me.Ex_Wood_4.PlacedLocation = DragButton.PBDragButton.PanelLocations.FloorPanel
        Me.Ex_Wood_4.PlacedTop = 0
        Me.Ex_Wood_4.Size = New System.Drawing.Size(115, 96)
        Me.Ex_Wood_4.StackOnLevel = CType(0, Short)
        Me.Ex_Wood_4.TabIndex = 70
        Me.Ex_Wood_4.Tag = "4"
        Me.Ex_Wood_4.TileBottom = 0
        Me.Ex_Wood_4.TileHeight = CAPPAD.TileHeights.TH_32
        Me.Ex_Wood_4.Type = CAPPAD.TileTypes.None_PT
        '
        'Ex_Wood_1
        '
        Me.Ex_Wood_1.ACADColor = "999"
        Me.Ex_Wood_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Wood_1.BackgroundImage = Global.RENSANIX.My.Resources.Resources.Wood
        Me.Ex_Wood_1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_Wood_1.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Wood_1.Caption = "16'' H"
        Me.Ex_Wood_1.Complete = False
        Me.Ex_Wood_1.Index = CType(0, Short)
        Me.Ex_Wood_1.Level = CType(0, Short)
        Me.Ex_Wood_1.Location = New System.Drawing.Point(10, 62)
        Me.Ex_Wood_1.Name = "Ex_Wood_1"
        Me.Ex_Wood_1.PanelLocation = DragButton.PBDragButton.PanelLocations.FloorPanel
        Me.Ex_Wood_1.PartNumber = Nothing
        Me.Ex_Wood_1.Picture = Global.RENSANIX.My.Resources.Resources.Wood
        Me.Ex_Wood_1.Place_Type = CAPPAD.TileTypes.None_PT
        Me.Ex_Wood_1.Placeable = DragButton.PBDragButton.PlacementConstants.None
        Me.Ex_Wood_1.Placed = False
        Me.Ex_Wood_1.PlacedLeft = 0
        Me.Ex_Wood_1.PlacedLevel = CType(0, Short)
        Me.Ex_Wood_1.PlacedLocation = DragButton.PBDragButton.PanelLocations.FloorPanel
        Me.Ex_Wood_1.PlacedTop = 0
        Me.Ex_Wood_1.Size = New System.Drawing.Size(115, 48)
        Me.Ex_Wood_1.StackOnLevel = CType(0, Short)
        Me.Ex_Wood_1.TabIndex = 67
        Me.Ex_Wood_1.Tag = "1"
        Me.Ex_Wood_1.TileBottom = 0
        Me.Ex_Wood_1.TileHeight = CAPPAD.TileHeights.TH_16
        Me.Ex_Wood_1.Type = CAPPAD.TileTypes.None_PT
        '
        'Ex_Wood_0
        '
        Me.Ex_Wood_0.ACADColor = "999"
        Me.Ex_Wood_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Wood_0.BackgroundImage = Global.RENSANIX.My.Resources.Resources.Wood
        Me.Ex_Wood_0.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_Wood_0.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Wood_0.Caption = "8'' H"
        Me.Ex_Wood_0.Complete = False
        Me.Ex_Wood_0.Index = CType(0, Short)
        Me.Ex_Wood_0.Level = CType(0, Short)
        Me.Ex_Wood_0.Location = New System.Drawing.Point(10, 10)
        Me.Ex_Wood_0.Name = "Ex_Wood_0"
        Me.Ex_Wood_0.PanelLocation = DragButton.PBDragButton.PanelLocations.FloorPanel
        Me.Ex_Wood_0.PartNumber = Nothing
        Me.Ex_Wood_0.Picture = Global.RENSANIX.My.Resources.Resources.Wood
        Me.Ex_Wood_0.Place_Type = CAPPAD.TileTypes.None_PT
        Me.Ex_Wood_0.Placeable = DragButton.PBDragButton.PlacementConstants.None
        Me.Ex_Wood_0.Placed = False
        Me.Ex_Wood_0.PlacedLeft = 0
        Me.Ex_Wood_0.PlacedLevel = CType(0, Short)
        Me.Ex_Wood_0.PlacedLocation = DragButton.PBDragButton.PanelLocations.FloorPanel
        Me.Ex_Wood_0.PlacedTop = 0
        Me.Ex_Wood_0.Size = New System.Drawing.Size(115, 24)
        Me.Ex_Wood_0.StackOnLevel = CType(0, Short)
        Me.Ex_Wood_0.TabIndex = 66
        Me.Ex_Wood_0.Tag = "0"
        Me.Ex_Wood_0.TileBottom = 0
        Me.Ex_Wood_0.TileHeight = CAPPAD.TileHeights.TH_8
        Me.Ex_Wood_0.Type = CAPPAD.TileTypes.None_PT
        '
        'Ex_Wood_2
        '
        Me.Ex_Wood_2.ACADColor = "999"
        Me.Ex_Wood_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Wood_2.BackgroundImage = Global.RENSANIX.My.Resources.Resources.Wood
        Me.Ex_Wood_2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_Wood_2.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Wood_2.Caption = "24'' H"
        Me.Ex_Wood_2.Complete = False
        Me.Ex_Wood_2.Index = CType(0, Short)
        Me.Ex_Wood_2.Level = CType(0, Short)
        Me.Ex_Wood_2.Location = New System.Drawing.Point(10, 138)
        Me.Ex_Wood_2.Name = "Ex_Wood_2"
        Me.Ex_Wood_2.PanelLocation = DragButton.PBDragButton.PanelLocations.FloorPanel
        Me.Ex_Wood_2.PartNumber = Nothing
        Me.Ex_Wood_2.Picture = Global.RENSANIX.My.Resources.Resources.Wood
        Me.Ex_Wood_2.Place_Type = CAPPAD.TileTypes.None_PT
        Me.Ex_Wood_2.Placeable = DragButton.PBDragButton.PlacementConstants.None
        Me.Ex_Wood_2.Placed = False
        Me.Ex_Wood_2.PlacedLeft = 0
        Me.Ex_Wood_2.PlacedLevel = CType(0, Short)
        Me.Ex_Wood_2.PlacedLocation = DragButton.PBDragButton.PanelLocations.FloorPanel
        Me.Ex_Wood_2.PlacedTop = 0
        Me.Ex_Wood_2.Size = New System.Drawing.Size(115, 72)
        Me.Ex_Wood_2.StackOnLevel = CType(0, Short)
        Me.Ex_Wood_2.TabIndex = 68
        Me.Ex_Wood_2.Tag = "2"
        Me.Ex_Wood_2.TileBottom = 0
        Me.Ex_Wood_2.TileHeight = CAPPAD.TileHeights.TH_24
        Me.Ex_Wood_2.Type = CAPPAD.TileTypes.None_PT
        '
        'Ex_Wood_3
        '
        Me.Ex_Wood_3.ACADColor = "999"
        Me.Ex_Wood_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Wood_3.BackgroundImage = Global.RENSANIX.My.Resources.Resources.Wood
        Me.Ex_Wood_3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_Wood_3.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Wood_3.Caption = "28'' H"
        Me.Ex_Wood_3.Complete = False
        Me.Ex_Wood_3.Index = CType(0, Short)
        Me.Ex_Wood_3.Level = CType(0, Short)
        Me.Ex_Wood_3.Location = New System.Drawing.Point(10, 240)
        Me.Ex_Wood_3.Name = "Ex_Wood_3"
        Me.Ex_Wood_3.PanelLocation = DragButton.PBDragButton.PanelLocations.FloorPanel
        Me.Ex_Wood_3.PartNumber = Nothing
        Me.Ex_Wood_3.Picture = Global.RENSANIX.My.Resources.Resources.Wood
        Me.Ex_Wood_3.Place_Type = CAPPAD.TileTypes.None_PT
        Me.Ex_Wood_3.Placeable = DragButton.PBDragButton.PlacementConstants.None
        Me.Ex_Wood_3.Placed = False
        Me.Ex_Wood_3.PlacedLeft = 0
        Me.Ex_Wood_3.PlacedLevel = CType(0, Short)
        Me.Ex_Wood_3.PlacedLocation = DragButton.PBDragButton.PanelLocations.FloorPanel
        Me.Ex_Wood_3.PlacedTop = 0
        Me.Ex_Wood_3.Size = New System.Drawing.Size(115, 84)
        Me.Ex_Wood_3.StackOnLevel = CType(0, Short)
        Me.Ex_Wood_3.TabIndex = 69
        Me.Ex_Wood_3.Tag = "3"
        Me.Ex_Wood_3.TileBottom = 0
        Me.Ex_Wood_3.TileHeight = CAPPAD.TileHeights.TH_28
        Me.Ex_Wood_3.Type = CAPPAD.TileTypes.None_PT
        '
        'Ex_Slat_0
        '
        Me.Ex_Slat_0.ACADColor = "999"
        Me.Ex_Slat_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Slat_0.BackgroundImage = CType(resources.GetObject("Ex_Slat_0.BackgroundImage"), System.Drawing.Image)
        Me.Ex_Slat_0.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_Slat_0.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Slat_0.Caption = "8'' H"
        Me.Ex_Slat_0.Complete = False
        Me.Ex_Slat_0.Index = CType(0, Short)
        Me.Ex_Slat_0.Level = CType(0, Short)
        Me.Ex_Slat_0.Location = New System.Drawing.Point(10, 10)
        Me.Ex_Slat_0.Name = "Ex_Slat_0"
        Me.Ex_Slat_0.PanelLocation = DragButton.PBDragButton.PanelLocations.FloorPanel
        Me.Ex_Slat_0.PartNumber = Nothing
        Me.Ex_Slat_0.Picture = CType(resources.GetObject("Ex_Slat_0.Picture"), System.Drawing.Image)
        Me.Ex_Slat_0.Place_Type = CAPPAD.TileTypes.None_PT
        Me.Ex_Slat_0.Placeable = DragButton.PBDragButton.PlacementConstants.None
        Me.Ex_Slat_0.Placed = False
        Me.Ex_Slat_0.PlacedLeft = 0
        Me.Ex_Slat_0.PlacedLevel = CType(0, Short)
        Me.Ex_Slat_0.PlacedLocation = DragButton.PBDragButton.PanelLocations.FloorPanel
        Me.Ex_Slat_0.PlacedTop = 0
        Me.Ex_Slat_0.Size = New System.Drawing.Size(115, 24)
        Me.Ex_Slat_0.StackOnLevel = CType(0, Short)
        Me.Ex_Slat_0.TabIndex = 9
        Me.Ex_Slat_0.Tag = "0"
        Me.Ex_Slat_0.TileBottom = 0
        Me.Ex_Slat_0.TileHeight = CAPPAD.TileHeights.TH_8
        Me.Ex_Slat_0.Type = CAPPAD.TileTypes.None_PT
        '
        'Ex_Power0
        '
        Me.Ex_Power0.ACADColor = "999"
        Me.Ex_Power0.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Power0.BackgroundImage = CType(resources.GetObject("Ex_Power0.BackgroundImage"), System.Drawing.Image)
        Me.Ex_Power0.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_Power0.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Power0.Caption = "8'' H"
        Me.Ex_Power0.Complete = False
        Me.Ex_Power0.Index = CType(0, Short)
        Me.Ex_Power0.Level = CType(0, Short)
        Me.Ex_Power0.Location = New System.Drawing.Point(10, 10)
        Me.Ex_Power0.Name = "Ex_Power0"
        Me.Ex_Power0.PanelLocation = DragButton.PBDragButton.PanelLocations.FloorPanel
        Me.Ex_Power0.PartNumber = Nothing
        Me.Ex_Power0.Picture = CType(resources.GetObject("Ex_Power0.Picture"), System.Drawing.Image)
        Me.Ex_Power0.Place_Type = CAPPAD.TileTypes.None_PT
        Me.Ex_Power0.Placeable = DragButton.PBDragButton.PlacementConstants.None
        Me.Ex_Power0.Placed = False
        Me.Ex_Power0.PlacedLeft = 0
        Me.Ex_Power0.PlacedLevel = CType(0, Short)
        Me.Ex_Power0.PlacedLocation = DragButton.PBDragButton.PanelLocations.FloorPanel
        Me.Ex_Power0.PlacedTop = 0
        Me.Ex_Power0.Size = New System.Drawing.Size(115, 24)
        Me.Ex_Power0.StackOnLevel = CType(0, Short)
        Me.Ex_Power0.TabIndex = 36
        Me.Ex_Power0.Tag = "0"
        Me.Ex_Power0.TileBottom = 0
        Me.Ex_Power0.TileHeight = CAPPAD.TileHeights.TH_8
        Me.Ex_Power0.Type = CAPPAD.TileTypes.None_PT
        '
        'Ex_Steel4
        '
        Me.Ex_Steel4.ACADColor = "999"
        Me.Ex_Steel4.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Steel4.BackgroundImage = CType(resources.GetObject("Ex_Steel4.BackgroundImage"), System.Drawing.Image)
        Me.Ex_Steel4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_Steel4.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Steel4.Caption = "32'' H"
        Me.Ex_Steel4.Complete = False
        Me.Ex_Steel4.Index = CType(0, Short)
        Me.Ex_Steel4.Level = CType(0, Short)
        Me.Ex_Steel4.Location = New System.Drawing.Point(140, 10)
        Me.Ex_Steel4.Name = "Ex_Steel4"
        Me.Ex_Steel4.PanelLocation = DragButton.PBDragButton.PanelLocations.FloorPanel
        Me.Ex_Steel4.PartNumber = Nothing
        Me.Ex_Steel4.Picture = CType(resources.GetObject("Ex_Steel4.Picture"), System.Drawing.Image)
        Me.Ex_Steel4.Place_Type = CAPPAD.TileTypes.None_PT
        Me.Ex_Steel4.Placeable = DragButton.PBDragButton.PlacementConstants.None
        Me.Ex_Steel4.Placed = False
        Me.Ex_Steel4.PlacedLeft = 0
        Me.Ex_Steel4.PlacedLevel = CType(0, Short)
        Me.Ex_Steel4.PlacedLocation = DragButton.PBDragButton.PanelLocations.FloorPanel
        Me.Ex_Steel4.PlacedTop = 0
        Me.Ex_Steel4.Size = New System.Drawing.Size(115, 96)
        Me.Ex_Steel4.StackOnLevel = CType(0, Short)
        Me.Ex_Steel4.TabIndex = 64
        Me.Ex_Steel4.Tag = "4"
        Me.Ex_Steel4.TileBottom = 0
        Me.Ex_Steel4.TileHeight = CAPPAD.TileHeights.TH_32
        Me.Ex_Steel4.Type = CAPPAD.TileTypes.None_PT
        '
        'Ex_Steel2
        '
        Me.Ex_Steel2.ACADColor = "999"
        Me.Ex_Steel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Steel2.BackgroundImage = CType(resources.GetObject("Ex_Steel2.BackgroundImage"), System.Drawing.Image)
        Me.Ex_Steel2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_Steel2.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Steel2.Caption = "24'' H"
        Me.Ex_Steel2.Complete = False
        Me.Ex_Steel2.Index = CType(0, Short)
        Me.Ex_Steel2.Level = CType(0, Short)
        Me.Ex_Steel2.Location = New System.Drawing.Point(10, 138)
        Me.Ex_Steel2.Name = "Ex_Steel2"
        Me.Ex_Steel2.PanelLocation = DragButton.PBDragButton.PanelLocations.FloorPanel
        Me.Ex_Steel2.PartNumber = Nothing
        Me.Ex_Steel2.Picture = CType(resources.GetObject("Ex_Steel2.Picture"), System.Drawing.Image)
        Me.Ex_Steel2.Place_Type = CAPPAD.TileTypes.None_PT
        Me.Ex_Steel2.Placeable = DragButton.PBDragButton.PlacementConstants.None
        Me.Ex_Steel2.Placed = False
        Me.Ex_Steel2.PlacedLeft = 0
        Me.Ex_Steel2.PlacedLevel = CType(0, Short)
        Me.Ex_Steel2.PlacedLocation = DragButton.PBDragButton.PanelLocations.FloorPanel
        Me.Ex_Steel2.PlacedTop = 0
        Me.Ex_Steel2.Size = New System.Drawing.Size(115, 72)
        Me.Ex_Steel2.StackOnLevel = CType(0, Short)
        Me.Ex_Steel2.TabIndex = 66
        Me.Ex_Steel2.Tag = "2"
        Me.Ex_Steel2.TileBottom = 0
        Me.Ex_Steel2.TileHeight = CAPPAD.TileHeights.TH_24
        Me.Ex_Steel2.Type = CAPPAD.TileTypes.None_PT
        '
        'Ex_Steel3
        '
        Me.Ex_Steel3.ACADColor = "999"
        Me.Ex_Steel3.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Steel3.BackgroundImage = CType(resources.GetObject("Ex_Steel3.BackgroundImage"), System.Drawing.Image)
        Me.Ex_Steel3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_Steel3.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Steel3.Caption = "28'' H"
        Me.Ex_Steel3.Complete = False
        Me.Ex_Steel3.Index = CType(0, Short)
        Me.Ex_Steel3.Level = CType(0, Short)
        Me.Ex_Steel3.Location = New System.Drawing.Point(10, 240)
        Me.Ex_Steel3.Name = "Ex_Steel3"
        Me.Ex_Steel3.PanelLocation = DragButton.PBDragButton.PanelLocations.FloorPanel
        Me.Ex_Steel3.PartNumber = Nothing
        Me.Ex_Steel3.Picture = CType(resources.GetObject("Ex_Steel3.Picture"), System.Drawing.Image)
        Me.Ex_Steel3.Place_Type = CAPPAD.TileTypes.None_PT
        Me.Ex_Steel3.Placeable = DragButton.PBDragButton.PlacementConstants.None
        Me.Ex_Steel3.Placed = False
        Me.Ex_Steel3.PlacedLeft = 0
        Me.Ex_Steel3.PlacedLevel = CType(0, Short)
        Me.Ex_Steel3.PlacedLocation = DragButton.PBDragButton.PanelLocations.FloorPanel
        Me.Ex_Steel3.PlacedTop = 0
        Me.Ex_Steel3.Size = New System.Drawing.Size(115, 84)
        Me.Ex_Steel3.StackOnLevel = CType(0, Short)
        Me.Ex_Steel3.TabIndex = 65
        Me.Ex_Steel3.Tag = "3"
        Me.Ex_Steel3.TileBottom = 0
        Me.Ex_Steel3.TileHeight = CAPPAD.TileHeights.TH_28
        Me.Ex_Steel3.Type = CAPPAD.TileTypes.None_PT
        '
        'Ex_Steel1
        '
        Me.Ex_Steel1.ACADColor = "999"
        Me.Ex_Steel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Steel1.BackgroundImage = CType(resources.GetObject("Ex_Steel1.BackgroundImage"), System.Drawing.Image)
        Me.Ex_Steel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_Steel1.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Steel1.Caption = "16'' H"
        Me.Ex_Steel1.Complete = False
        Me.Ex_Steel1.Index = CType(0, Short)
        Me.Ex_Steel1.Level = CType(0, Short)
        Me.Ex_Steel1.Location = New System.Drawing.Point(10, 62)
        Me.Ex_Steel1.Name = "Ex_Steel1"
        Me.Ex_Steel1.PanelLocation = DragButton.PBDragButton.PanelLocations.FloorPanel
        Me.Ex_Steel1.PartNumber = Nothing
        Me.Ex_Steel1.Picture = CType(resources.GetObject("Ex_Steel1.Picture"), System.Drawing.Image)
        Me.Ex_Steel1.Place_Type = CAPPAD.TileTypes.None_PT
        Me.Ex_Steel1.Placeable = DragButton.PBDragButton.PlacementConstants.None
        Me.Ex_Steel1.Placed = False
        Me.Ex_Steel1.PlacedLeft = 0
        Me.Ex_Steel1.PlacedLevel = CType(0, Short)
        Me.Ex_Steel1.PlacedLocation = DragButton.PBDragButton.PanelLocations.FloorPanel
        Me.Ex_Steel1.PlacedTop = 0
        Me.Ex_Steel1.Size = New System.Drawing.Size(115, 48)
        Me.Ex_Steel1.StackOnLevel = CType(0, Short)
        Me.Ex_Steel1.TabIndex = 67
        Me.Ex_Steel1.Tag = "1"
        Me.Ex_Steel1.TileBottom = 0
        Me.Ex_Steel1.TileHeight = CAPPAD.TileHeights.TH_16
        Me.Ex_Steel1.Type = CAPPAD.TileTypes.None_PT
        '
        'Ex_Steel0
        '
        Me.Ex_Steel0.ACADColor = "999"
        Me.Ex_Steel0.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Steel0.BackgroundImage = CType(resources.GetObject("Ex_Steel0.BackgroundImage"), System.Drawing.Image)
        Me.Ex_Steel0.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_Steel0.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Steel0.Caption = "8'' H"
        Me.Ex_Steel0.Complete = False
        Me.Ex_Steel0.Index = CType(0, Short)
        Me.Ex_Steel0.Level = CType(0, Short)
        Me.Ex_Steel0.Location = New System.Drawing.Point(10, 10)
        Me.Ex_Steel0.Name = "Ex_Steel0"
        Me.Ex_Steel0.PanelLocation = DragButton.PBDragButton.PanelLocations.FloorPanel
        Me.Ex_Steel0.PartNumber = Nothing
        Me.Ex_Steel0.Picture = CType(resources.GetObject("Ex_Steel0.Picture"), System.Drawing.Image)
        Me.Ex_Steel0.Place_Type = CAPPAD.TileTypes.None_PT
        Me.Ex_Steel0.Placeable = DragButton.PBDragButton.PlacementConstants.None
        Me.Ex_Steel0.Placed = False
        Me.Ex_Steel0.PlacedLeft = 0
        Me.Ex_Steel0.PlacedLevel = CType(0, Short)
        Me.Ex_Steel0.PlacedLocation = DragButton.PBDragButton.PanelLocations.FloorPanel
        Me.Ex_Steel0.PlacedTop = 0
        Me.Ex_Steel0.Size = New System.Drawing.Size(115, 24)
        Me.Ex_Steel0.StackOnLevel = CType(0, Short)
        Me.Ex_Steel0.TabIndex = 68
        Me.Ex_Steel0.Tag = "0"
        Me.Ex_Steel0.TileBottom = 0
        Me.Ex_Steel0.TileHeight = CAPPAD.TileHeights.TH_8
        Me.Ex_Steel0.Type = CAPPAD.TileTypes.None_PT
        '
        'Ex_WoodSet_5
        '
        Me.Ex_WoodSet_5.ACADColor = "999"
        Me.Ex_WoodSet_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_WoodSet_5.BackgroundImage = CType(resources.GetObject("Ex_WoodSet_5.BackgroundImage"), System.Drawing.Image)
        Me.Ex_WoodSet_5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_WoodSet_5.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_WoodSet_5.Caption = "36'' H"
        Me.Ex_WoodSet_5.Complete = False
        Me.Ex_WoodSet_5.Index = CType(0, Short)
        Me.Ex_WoodSet_5.Level = CType(0, Short)
        Me.Ex_WoodSet_5.Location = New System.Drawing.Point(10, 10)
        Me.Ex_WoodSet_5.Name = "Ex_WoodSet_5"
        Me.Ex_WoodSet_5.PanelLocation = DragButton.PBDragButton.PanelLocations.FloorPanel
        Me.Ex_WoodSet_5.PartNumber = Nothing
        Me.Ex_WoodSet_5.Picture = CType(resources.GetObject("Ex_WoodSet_5.Picture"), System.Drawing.Image)
        Me.Ex_WoodSet_5.Place_Type = CAPPAD.TileTypes.None_PT
        Me.Ex_WoodSet_5.Placeable = DragButton.PBDragButton.PlacementConstants.None
        Me.Ex_WoodSet_5.Placed = False
        Me.Ex_WoodSet_5.PlacedLeft = 0
        Me.Ex_WoodSet_5.PlacedLevel = CType(0, Short)
        Me.Ex_WoodSet_5.PlacedLocation = DragButton.PBDragButton.PanelLocations.FloorPanel
        Me.Ex_WoodSet_5.PlacedTop = 0
        Me.Ex_WoodSet_5.Size = New System.Drawing.Size(115, 108)
        Me.Ex_WoodSet_5.StackOnLevel = CType(0, Short)
        Me.Ex_WoodSet_5.TabIndex = 23
        Me.Ex_WoodSet_5.Tag = "5"
        Me.Ex_WoodSet_5.TileBottom = 0
        Me.Ex_WoodSet_5.TileHeight = CAPPAD.TileHeights.TH_36
        Me.Ex_WoodSet_5.Type = CAPPAD.TileTypes.None_PT
        '
        'Ex_WoodSet_7
        '
        Me.Ex_WoodSet_7.ACADColor = "999"
        Me.Ex_WoodSet_7.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_WoodSet_7.BackgroundImage = CType(resources.GetObject("Ex_WoodSet_7.BackgroundImage"), System.Drawing.Image)
        Me.Ex_WoodSet_7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_WoodSet_7.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_WoodSet_7.Caption = "52'' H"
        Me.Ex_WoodSet_7.Complete = False
        Me.Ex_WoodSet_7.Index = CType(0, Short)
        Me.Ex_WoodSet_7.Level = CType(0, Short)
        Me.Ex_WoodSet_7.Location = New System.Drawing.Point(140, 10)
        Me.Ex_WoodSet_7.Name = "Ex_WoodSet_7"
        Me.Ex_WoodSet_7.PanelLocation = DragButton.PBDragButton.PanelLocations.FloorPanel
        Me.Ex_WoodSet_7.PartNumber = Nothing
        Me.Ex_WoodSet_7.Picture = CType(resources.GetObject("Ex_WoodSet_7.Picture"), System.Drawing.Image)
        Me.Ex_WoodSet_7.Place_Type = CAPPAD.TileTypes.None_PT
        Me.Ex_WoodSet_7.Placeable = DragButton.PBDragButton.PlacementConstants.None
        Me.Ex_WoodSet_7.Placed = False
        Me.Ex_WoodSet_7.PlacedLeft = 0
        Me.Ex_WoodSet_7.PlacedLevel = CType(0, Short)
        Me.Ex_WoodSet_7.PlacedLocation = DragButton.PBDragButton.PanelLocations.FloorPanel
        Me.Ex_WoodSet_7.PlacedTop = 0
        Me.Ex_WoodSet_7.Size = New System.Drawing.Size(115, 156)
        Me.Ex_WoodSet_7.StackOnLevel = CType(0, Short)
        Me.Ex_WoodSet_7.TabIndex = 21
        Me.Ex_WoodSet_7.Tag = "7"
        Me.Ex_WoodSet_7.TileBottom = 0
        Me.Ex_WoodSet_7.TileHeight = CAPPAD.TileHeights.TH_52
        Me.Ex_WoodSet_7.Type = CAPPAD.TileTypes.None_PT
        '
        'Ex_WoodSet_6
        '
        Me.Ex_WoodSet_6.ACADColor = "999"
        Me.Ex_WoodSet_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_WoodSet_6.BackgroundImage = CType(resources.GetObject("Ex_WoodSet_6.BackgroundImage"), System.Drawing.Image)
        Me.Ex_WoodSet_6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_WoodSet_6.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_WoodSet_6.Caption = "44'' H"
        Me.Ex_WoodSet_6.Complete = False
        Me.Ex_WoodSet_6.Index = CType(0, Short)
        Me.Ex_WoodSet_6.Level = CType(0, Short)
        Me.Ex_WoodSet_6.Location = New System.Drawing.Point(140, 200)
        Me.Ex_WoodSet_6.Name = "Ex_WoodSet_6"
        Me.Ex_WoodSet_6.PanelLocation = DragButton.PBDragButton.PanelLocations.FloorPanel
        Me.Ex_WoodSet_6.PartNumber = Nothing
        Me.Ex_WoodSet_6.Picture = CType(resources.GetObject("Ex_WoodSet_6.Picture"), System.Drawing.Image)
        Me.Ex_WoodSet_6.Place_Type = CAPPAD.TileTypes.None_PT
        Me.Ex_WoodSet_6.Placeable = DragButton.PBDragButton.PlacementConstants.None
        Me.Ex_WoodSet_6.Placed = False
        Me.Ex_WoodSet_6.PlacedLeft = 0
        Me.Ex_WoodSet_6.PlacedLevel = CType(0, Short)
        Me.Ex_WoodSet_6.PlacedLocation = DragButton.PBDragButton.PanelLocations.FloorPanel
        Me.Ex_WoodSet_6.PlacedTop = 0
        Me.Ex_WoodSet_6.Size = New System.Drawing.Size(115, 132)
        Me.Ex_WoodSet_6.StackOnLevel = CType(0, Short)
        Me.Ex_WoodSet_6.TabIndex = 20
        Me.Ex_WoodSet_6.Tag = "6"
        Me.Ex_WoodSet_6.TileBottom = 0
        Me.Ex_WoodSet_6.TileHeight = CAPPAD.TileHeights.TH_44
        Me.Ex_WoodSet_6.Type = CAPPAD.TileTypes.None_PT
        '
        'Ex_WoodSet_8
        '
        Me.Ex_WoodSet_8.ACADColor = "999"
        Me.Ex_WoodSet_8.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_WoodSet_8.BackgroundImage = CType(resources.GetObject("Ex_WoodSet_8.BackgroundImage"), System.Drawing.Image)
        Me.Ex_WoodSet_8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_WoodSet_8.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_WoodSet_8.Caption = "60'' H"
        Me.Ex_WoodSet_8.Complete = False
        Me.Ex_WoodSet_8.Index = CType(0, Short)
        Me.Ex_WoodSet_8.Level = CType(0, Short)
        Me.Ex_WoodSet_8.Location = New System.Drawing.Point(10, 152)
        Me.Ex_WoodSet_8.Name = "Ex_WoodSet_8"
        Me.Ex_WoodSet_8.PanelLocation = DragButton.PBDragButton.PanelLocations.FloorPanel
        Me.Ex_WoodSet_8.PartNumber = Nothing
        Me.Ex_WoodSet_8.Picture = CType(resources.GetObject("Ex_WoodSet_8.Picture"), System.Drawing.Image)
        Me.Ex_WoodSet_8.Place_Type = CAPPAD.TileTypes.None_PT
        Me.Ex_WoodSet_8.Placeable = DragButton.PBDragButton.PlacementConstants.None
        Me.Ex_WoodSet_8.Placed = False
        Me.Ex_WoodSet_8.PlacedLeft = 0
        Me.Ex_WoodSet_8.PlacedLevel = CType(0, Short)
        Me.Ex_WoodSet_8.PlacedLocation = DragButton.PBDragButton.PanelLocations.FloorPanel
        Me.Ex_WoodSet_8.PlacedTop = 0
        Me.Ex_WoodSet_8.Size = New System.Drawing.Size(115, 180)
        Me.Ex_WoodSet_8.StackOnLevel = CType(0, Short)
        Me.Ex_WoodSet_8.TabIndex = 22
        Me.Ex_WoodSet_8.Tag = "8"
        Me.Ex_WoodSet_8.TileBottom = 0
        Me.Ex_WoodSet_8.TileHeight = CAPPAD.TileHeights.TH_60
        Me.Ex_WoodSet_8.Type = CAPPAD.TileTypes.None_PT
        '
        'Ex_Fabric_8
        '
        Me.Ex_Fabric_8.ACADColor = "999"
        Me.Ex_Fabric_8.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Fabric_8.BackgroundImage = Global.RENSANIX.My.Resources.Resources.Fabric
        Me.Ex_Fabric_8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_Fabric_8.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Fabric_8.Caption = "60'' H"
        Me.Ex_Fabric_8.Complete = False
        Me.Ex_Fabric_8.Index = CType(0, Short)
        Me.Ex_Fabric_8.Level = CType(0, Short)
        Me.Ex_Fabric_8.Location = New System.Drawing.Point(400, 144)
        Me.Ex_Fabric_8.Name = "Ex_Fabric_8"
        Me.Ex_Fabric_8.PanelLocation = DragButton.PBDragButton.PanelLocations.FloorPanel
        Me.Ex_Fabric_8.PartNumber = Nothing
        Me.Ex_Fabric_8.Picture = Global.RENSANIX.My.Resources.Resources.Fabric
        Me.Ex_Fabric_8.Place_Type = CAPPAD.TileTypes.None_PT
        Me.Ex_Fabric_8.Placeable = DragButton.PBDragButton.PlacementConstants.None
        Me.Ex_Fabric_8.Placed = False
        Me.Ex_Fabric_8.PlacedLeft = 0
        Me.Ex_Fabric_8.PlacedLevel = CType(0, Short)
        Me.Ex_Fabric_8.PlacedLocation = DragButton.PBDragButton.PanelLocations.FloorPanel
        Me.Ex_Fabric_8.PlacedTop = 0
        Me.Ex_Fabric_8.Size = New System.Drawing.Size(115, 180)
        Me.Ex_Fabric_8.StackOnLevel = CType(0, Short)
        Me.Ex_Fabric_8.TabIndex = 70
        Me.Ex_Fabric_8.Tag = "8"
        Me.Ex_Fabric_8.TileBottom = 0
        Me.Ex_Fabric_8.TileHeight = CAPPAD.TileHeights.TH_60
        Me.Ex_Fabric_8.Type = CAPPAD.TileTypes.None_PT
        '
        'Ex_Fabric_7
        '
        Me.Ex_Fabric_7.ACADColor = "999"
        Me.Ex_Fabric_7.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Fabric_7.BackgroundImage = Global.RENSANIX.My.Resources.Resources.Fabric
        Me.Ex_Fabric_7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_Fabric_7.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Fabric_7.Caption = "52'' H"
        Me.Ex_Fabric_7.Complete = False
        Me.Ex_Fabric_7.Index = CType(0, Short)
        Me.Ex_Fabric_7.Level = CType(0, Short)
        Me.Ex_Fabric_7.Location = New System.Drawing.Point(270, 168)
        Me.Ex_Fabric_7.Name = "Ex_Fabric_7"
        Me.Ex_Fabric_7.PanelLocation = DragButton.PBDragButton.PanelLocations.FloorPanel
        Me.Ex_Fabric_7.PartNumber = Nothing
        Me.Ex_Fabric_7.Picture = Global.RENSANIX.My.Resources.Resources.Fabric
        Me.Ex_Fabric_7.Place_Type = CAPPAD.TileTypes.None_PT
        Me.Ex_Fabric_7.Placeable = DragButton.PBDragButton.PlacementConstants.None
        Me.Ex_Fabric_7.Placed = False
        Me.Ex_Fabric_7.PlacedLeft = 0
        Me.Ex_Fabric_7.PlacedLevel = CType(0, Short)
        Me.Ex_Fabric_7.PlacedLocation = DragButton.PBDragButton.PanelLocations.FloorPanel
        Me.Ex_Fabric_7.PlacedTop = 0
        Me.Ex_Fabric_7.Size = New System.Drawing.Size(115, 156)
        Me.Ex_Fabric_7.StackOnLevel = CType(0, Short)
        Me.Ex_Fabric_7.TabIndex = 71
        Me.Ex_Fabric_7.Tag = "7"
        Me.Ex_Fabric_7.TileBottom = 0
        Me.Ex_Fabric_7.TileHeight = CAPPAD.TileHeights.TH_52
        Me.Ex_Fabric_7.Type = CAPPAD.TileTypes.None_PT
        '
        'Ex_Fabric_6
        '
        Me.Ex_Fabric_6.ACADColor = "999"
        Me.Ex_Fabric_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Fabric_6.BackgroundImage = Global.RENSANIX.My.Resources.Resources.Fabric
        Me.Ex_Fabric_6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_Fabric_6.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Fabric_6.Caption = "44'' H"
        Me.Ex_Fabric_6.Complete = False
        Me.Ex_Fabric_6.Index = CType(0, Short)
        Me.Ex_Fabric_6.Level = CType(0, Short)
        Me.Ex_Fabric_6.Location = New System.Drawing.Point(270, 10)
        Me.Ex_Fabric_6.Name = "Ex_Fabric_6"
        Me.Ex_Fabric_6.PanelLocation = DragButton.PBDragButton.PanelLocations.FloorPanel
        Me.Ex_Fabric_6.PartNumber = Nothing
        Me.Ex_Fabric_6.Picture = Global.RENSANIX.My.Resources.Resources.Fabric
        Me.Ex_Fabric_6.Place_Type = CAPPAD.TileTypes.None_PT
        Me.Ex_Fabric_6.Placeable = DragButton.PBDragButton.PlacementConstants.None
        Me.Ex_Fabric_6.Placed = False
        Me.Ex_Fabric_6.PlacedLeft = 0
        Me.Ex_Fabric_6.PlacedLevel = CType(0, Short)
        Me.Ex_Fabric_6.PlacedLocation = DragButton.PBDragButton.PanelLocations.FloorPanel
        Me.Ex_Fabric_6.PlacedTop = 0
        Me.Ex_Fabric_6.Size = New System.Drawing.Size(115, 132)
        Me.Ex_Fabric_6.StackOnLevel = CType(0, Short)
        Me.Ex_Fabric_6.TabIndex = 72
        Me.Ex_Fabric_6.Tag = "6"
        Me.Ex_Fabric_6.TileBottom = 0
        Me.Ex_Fabric_6.TileHeight = CAPPAD.TileHeights.TH_44
        Me.Ex_Fabric_6.Type = CAPPAD.TileTypes.None_PT
        '
        'Ex_Fabric_5
        '
        Me.Ex_Fabric_5.ACADColor = "999"
        Me.Ex_Fabric_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Fabric_5.BackgroundImage = Global.RENSANIX.My.Resources.Resources.Fabric
        Me.Ex_Fabric_5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_Fabric_5.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Fabric_5.Caption = "36'' H"
        Me.Ex_Fabric_5.Complete = False
        Me.Ex_Fabric_5.Index = CType(0, Short)
        Me.Ex_Fabric_5.Level = CType(0, Short)
        Me.Ex_Fabric_5.Location = New System.Drawing.Point(140, 216)
        Me.Ex_Fabric_5.Name = "Ex_Fabric_5"
        Me.Ex_Fabric_5.PanelLocation = DragButton.PBDragButton.PanelLocations.FloorPanel
        Me.Ex_Fabric_5.PartNumber = Nothing
        Me.Ex_Fabric_5.Picture = Global.RENSANIX.My.Resources.Resources.Fabric
        Me.Ex_Fabric_5.Place_Type = CAPPAD.TileTypes.None_PT
        Me.Ex_Fabric_5.Placeable = DragButton.PBDragButton.PlacementConstants.None
        Me.Ex_Fabric_5.Placed = False
        Me.Ex_Fabric_5.PlacedLeft = 0
        Me.Ex_Fabric_5.PlacedLevel = CType(0, Short)
        Me.Ex_Fabric_5.PlacedLocation = DragButton.PBDragButton.PanelLocations.FloorPanel
        Me.Ex_Fabric_5.PlacedTop = 0
        Me.Ex_Fabric_5.Size = New System.Drawing.Size(115, 108)
        Me.Ex_Fabric_5.StackOnLevel = CType(0, Short)
        Me.Ex_Fabric_5.TabIndex = 73
        Me.Ex_Fabric_5.Tag = "5"
        Me.Ex_Fabric_5.TileBottom = 0
        Me.Ex_Fabric_5.TileHeight = CAPPAD.TileHeights.TH_36
        Me.Ex_Fabric_5.Type = CAPPAD.TileTypes.None_PT
        '
        'Ex_Fabric_4
        '
        Me.Ex_Fabric_4.ACADColor = "999"
        Me.Ex_Fabric_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Fabric_4.BackgroundImage = Global.RENSANIX.My.Resources.Resources.Fabric
        Me.Ex_Fabric_4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_Fabric_4.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Fabric_4.Caption = "32'' H"
        Me.Ex_Fabric_4.Complete = False
        Me.Ex_Fabric_4.Index = CType(0, Short)
        Me.Ex_Fabric_4.Level = CType(0, Short)
        Me.Ex_Fabric_4.Location = New System.Drawing.Point(140, 10)
        Me.Ex_Fabric_4.Name = "Ex_Fabric_4"
        Me.Ex_Fabric_4.PanelLocation = DragButton.PBDragButton.PanelLocations.FloorPanel
        Me.Ex_Fabric_4.PartNumber = Nothing
        Me.Ex_Fabric_4.Picture = Global.RENSANIX.My.Resources.Resources.Fabric
        Me.Ex_Fabric_4.Place_Type = CAPPAD.TileTypes.None_PT
        Me.Ex_Fabric_4.Placeable = DragButton.PBDragButton.PlacementConstants.None
        Me.Ex_Fabric_4.Placed = False
        Me.Ex_Fabric_4.PlacedLeft = 0
        Me.Ex_Fabric_4.PlacedLevel = CType(0, Short)
        Me.Ex_Fabric_4.PlacedLocation = DragButton.PBDragButton.PanelLocations.FloorPanel
        Me.Ex_Fabric_4.PlacedTop = 0
        Me.Ex_Fabric_4.Size = New System.Drawing.Size(115, 96)
        Me.Ex_Fabric_4.StackOnLevel = CType(0, Short)
        Me.Ex_Fabric_4.TabIndex = 74
        Me.Ex_Fabric_4.Tag = "4"
        Me.Ex_Fabric_4.TileBottom = 0
        Me.Ex_Fabric_4.TileHeight = CAPPAD.TileHeights.TH_32
        Me.Ex_Fabric_4.Type = CAPPAD.TileTypes.None_PT
        '
        'Ex_Fabric_3
        '
        Me.Ex_Fabric_3.ACADColor = "999"
        Me.Ex_Fabric_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Fabric_3.BackgroundImage = Global.RENSANIX.My.Resources.Resources.Fabric
        Me.Ex_Fabric_3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_Fabric_3.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Fabric_3.Caption = "28'' H"
        Me.Ex_Fabric_3.Complete = False
        Me.Ex_Fabric_3.Index = CType(0, Short)
        Me.Ex_Fabric_3.Level = CType(0, Short)
        Me.Ex_Fabric_3.Location = New System.Drawing.Point(10, 240)
        Me.Ex_Fabric_3.Name = "Ex_Fabric_3"
        Me.Ex_Fabric_3.PanelLocation = DragButton.PBDragButton.PanelLocations.FloorPanel
        Me.Ex_Fabric_3.PartNumber = Nothing
        Me.Ex_Fabric_3.Picture = Global.RENSANIX.My.Resources.Resources.Fabric
        Me.Ex_Fabric_3.Place_Type = CAPPAD.TileTypes.None_PT
        Me.Ex_Fabric_3.Placeable = DragButton.PBDragButton.PlacementConstants.None
        Me.Ex_Fabric_3.Placed = False
        Me.Ex_Fabric_3.PlacedLeft = 0
        Me.Ex_Fabric_3.PlacedLevel = CType(0, Short)
        Me.Ex_Fabric_3.PlacedLocation = DragButton.PBDragButton.PanelLocations.FloorPanel
        Me.Ex_Fabric_3.PlacedTop = 0
        Me.Ex_Fabric_3.Size = New System.Drawing.Size(115, 84)
        Me.Ex_Fabric_3.StackOnLevel = CType(0, Short)
        Me.Ex_Fabric_3.TabIndex = 75
        Me.Ex_Fabric_3.Tag = "3"
        Me.Ex_Fabric_3.TileBottom = 0
        Me.Ex_Fabric_3.TileHeight = CAPPAD.TileHeights.TH_28
        Me.Ex_Fabric_3.Type = CAPPAD.TileTypes.None_PT
        '
        'Ex_Fabric_2
        '
        Me.Ex_Fabric_2.ACADColor = "999"
        Me.Ex_Fabric_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Fabric_2.BackgroundImage = Global.RENSANIX.My.Resources.Resources.Fabric
        Me.Ex_Fabric_2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_Fabric_2.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Fabric_2.Caption = "24'' H"
        Me.Ex_Fabric_2.Complete = False
        Me.Ex_Fabric_2.Index = CType(0, Short)
        Me.Ex_Fabric_2.Level = CType(0, Short)
        Me.Ex_Fabric_2.Location = New System.Drawing.Point(10, 138)
        Me.Ex_Fabric_2.Name = "Ex_Fabric_2"
        Me.Ex_Fabric_2.PanelLocation = DragButton.PBDragButton.PanelLocations.FloorPanel
        Me.Ex_Fabric_2.PartNumber = Nothing
        Me.Ex_Fabric_2.Picture = Global.RENSANIX.My.Resources.Resources.Fabric
        Me.Ex_Fabric_2.Place_Type = CAPPAD.TileTypes.None_PT
        Me.Ex_Fabric_2.Placeable = DragButton.PBDragButton.PlacementConstants.None
        Me.Ex_Fabric_2.Placed = False
        Me.Ex_Fabric_2.PlacedLeft = 0
        Me.Ex_Fabric_2.PlacedLevel = CType(0, Short)
        Me.Ex_Fabric_2.PlacedLocation = DragButton.PBDragButton.PanelLocations.FloorPanel
        Me.Ex_Fabric_2.PlacedTop = 0
        Me.Ex_Fabric_2.Size = New System.Drawing.Size(115, 72)
        Me.Ex_Fabric_2.StackOnLevel = CType(0, Short)
        Me.Ex_Fabric_2.TabIndex = 76
        Me.Ex_Fabric_2.Tag = "2"
        Me.Ex_Fabric_2.TileBottom = 0
        Me.Ex_Fabric_2.TileHeight = CAPPAD.TileHeights.TH_24
        Me.Ex_Fabric_2.Type = CAPPAD.TileTypes.None_PT
        '
        'Ex_Fabric_1
        '
        Me.Ex_Fabric_1.ACADColor = "999"
        Me.Ex_Fabric_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Fabric_1.BackgroundImage = Global.RENSANIX.My.Resources.Resources.Fabric
        Me.Ex_Fabric_1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_Fabric_1.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Fabric_1.Caption = "16'' H"
        Me.Ex_Fabric_1.Complete = False
        Me.Ex_Fabric_1.Index = CType(0, Short)
        Me.Ex_Fabric_1.Level = CType(0, Short)
        Me.Ex_Fabric_1.Location = New System.Drawing.Point(10, 62)
        Me.Ex_Fabric_1.Name = "Ex_Fabric_1"
        Me.Ex_Fabric_1.PanelLocation = DragButton.PBDragButton.PanelLocations.FloorPanel
        Me.Ex_Fabric_1.PartNumber = Nothing
        Me.Ex_Fabric_1.Picture = Global.RENSANIX.My.Resources.Resources.Fabric
        Me.Ex_Fabric_1.Place_Type = CAPPAD.TileTypes.None_PT
        Me.Ex_Fabric_1.Placeable = DragButton.PBDragButton.PlacementConstants.None
        Me.Ex_Fabric_1.Placed = False
        Me.Ex_Fabric_1.PlacedLeft = 0
        Me.Ex_Fabric_1.PlacedLevel = CType(0, Short)
        Me.Ex_Fabric_1.PlacedLocation = DragButton.PBDragButton.PanelLocations.FloorPanel
        Me.Ex_Fabric_1.PlacedTop = 0
        Me.Ex_Fabric_1.Size = New System.Drawing.Size(115, 48)
        Me.Ex_Fabric_1.StackOnLevel = CType(0, Short)
        Me.Ex_Fabric_1.TabIndex = 77
        Me.Ex_Fabric_1.Tag = "1"
        Me.Ex_Fabric_1.TileBottom = 0
        Me.Ex_Fabric_1.TileHeight = CAPPAD.TileHeights.TH_16
        Me.Ex_Fabric_1.Type = CAPPAD.TileTypes.None_PT
        '
        'Ex_Fabric_0
        '
        Me.Ex_Fabric_0.ACADColor = "999"
        Me.Ex_Fabric_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Fabric_0.BackgroundImage = Global.RENSANIX.My.Resources.Resources.Fabric
        Me.Ex_Fabric_0.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_Fabric_0.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Fabric_0.Caption = "8'' H"
        Me.Ex_Fabric_0.Complete = False
        Me.Ex_Fabric_0.Index = CType(0, Short)
        Me.Ex_Fabric_0.Level = CType(0, Short)
        Me.Ex_Fabric_0.Location = New System.Drawing.Point(10, 10)
        Me.Ex_Fabric_0.Name = "Ex_Fabric_0"
        Me.Ex_Fabric_0.PanelLocation = DragButton.PBDragButton.PanelLocations.FloorPanel
        Me.Ex_Fabric_0.PartNumber = Nothing
        Me.Ex_Fabric_0.Picture = Global.RENSANIX.My.Resources.Resources.Fabric
        Me.Ex_Fabric_0.Place_Type = CAPPAD.TileTypes.None_PT
        Me.Ex_Fabric_0.Placeable = DragButton.PBDragButton.PlacementConstants.None
        Me.Ex_Fabric_0.Placed = False
        Me.Ex_Fabric_0.PlacedLeft = 0
        Me.Ex_Fabric_0.PlacedLevel = CType(0, Short)
        Me.Ex_Fabric_0.PlacedLocation = DragButton.PBDragButton.PanelLocations.FloorPanel
        Me.Ex_Fabric_0.PlacedTop = 0
        Me.Ex_Fabric_0.Size = New System.Drawing.Size(115, 24)
        Me.Ex_Fabric_0.StackOnLevel = CType(0, Short)
        Me.Ex_Fabric_0.TabIndex = 78
        Me.Ex_Fabric_0.Tag = "0"
        Me.Ex_Fabric_0.TileBottom = 0
        Me.Ex_Fabric_0.TileHeight = CAPPAD.TileHeights.TH_8
        Me.Ex_Fabric_0.Type = CAPPAD.TileTypes.None_PT
        '
        'Ex_Markboard_2
        '
        Me.Ex_Markboard_2.ACADColor = "999"
        Me.Ex_Markboard_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Markboard_2.BackgroundImage = CType(resources.GetObject("Ex_Markboard_2.BackgroundImage"), System.Drawing.Image)
        Me.Ex_Markboard_2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_Markboard_2.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Markboard_2.Caption = "24'' H"
        Me.Ex_Markboard_2.Complete = False
        Me.Ex_Markboard_2.Index = CType(0, Short)
        Me.Ex_Markboard_2.Level = CType(0, Short)
        Me.Ex_Markboard_2.Location = New System.Drawing.Point(10, 138)
        Me.Ex_Markboard_2.Name = "Ex_Markboard_2"
        Me.Ex_Markboard_2.PanelLocation = DragButton.PBDragButton.PanelLocations.FloorPanel
        Me.Ex_Markboard_2.PartNumber = Nothing
        Me.Ex_Markboard_2.Picture = CType(resources.GetObject("Ex_Markboard_2.Picture"), System.Drawing.Image)
        Me.Ex_Markboard_2.Place_Type = CAPPAD.TileTypes.None_PT
        Me.Ex_Markboard_2.Placeable = DragButton.PBDragButton.PlacementConstants.None
        Me.Ex_Markboard_2.Placed = False
        Me.Ex_Markboard_2.PlacedLeft = 0
        Me.Ex_Markboard_2.PlacedLevel = CType(0, Short)
        Me.Ex_Markboard_2.PlacedLocation = DragButton.PBDragButton.PanelLocations.FloorPanel
        Me.Ex_Markboard_2.PlacedTop = 0
        Me.Ex_Markboard_2.Size = New System.Drawing.Size(115, 72)
        Me.Ex_Markboard_2.StackOnLevel = CType(0, Short)
        Me.Ex_Markboard_2.TabIndex = 68
        Me.Ex_Markboard_2.Tag = "2"
        Me.Ex_Markboard_2.TileBottom = 0
        Me.Ex_Markboard_2.TileHeight = CAPPAD.TileHeights.TH_24
        Me.Ex_Markboard_2.Type = CAPPAD.TileTypes.None_PT
        '
        'Ex_Markboard_1
        '
        Me.Ex_Markboard_1.ACADColor = "999"
        Me.Ex_Markboard_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Markboard_1.BackgroundImage = CType(resources.GetObject("Ex_Markboard_1.BackgroundImage"), System.Drawing.Image)
    End Sub

#End Region

End Class
