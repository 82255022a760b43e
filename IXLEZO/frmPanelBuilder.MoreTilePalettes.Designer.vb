Partial Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPanelBuilder))
        Me.Ex_Window18.Level = CType(0, Short)
        Me.Ex_Window18.Location = New System.Drawing.Point(21, 132)
        Me.Ex_Window18.Name = "Ex_Window18"
        Me.Ex_Window18.PanelLocation = DragButton.PBDragButton.PanelLocations.Inside_Panel
        Me.Ex_Window18.PartNumber = Nothing
        Me.Ex_Window18.Picture = CType(resources.GetObject("Ex_Window18.Picture"), System.Drawing.Image)
        Me.Ex_Window18.Place_Type = BRASADEX.TileTypes.None_PT
        Me.Ex_Window18.Placeable = DragButton.PBDragButton.PlacementConstants.AllTile
        Me.Ex_Window18.Placed = False
        Me.Ex_Window18.PlacedLeft = 0
        Me.Ex_Window18.PlacedLevel = CType(0, Short)
        Me.Ex_Window18.PlacedLocation = DragButton.PBDragButton.PanelLocations.Inside_Panel
        Me.Ex_Window18.PlacedTop = 0
        Me.Ex_Window18.Size = New System.Drawing.Size(115, 54)
        Me.Ex_Window18.StackOnLevel = CType(0, Short)
        Me.Ex_Window18.TabIndex = 8
        Me.Ex_Window18.Tag = "18"
        Me.Ex_Window18.tHeight = BRASADEX.TileHeights.TH_18
        Me.Ex_Window18.TileBottom = 0
        Me.Ex_Window18.tLoadBar = False
        Me.ToolTip.SetToolTip(Me.Ex_Window18, "Window Tiles")
        Me.Ex_Window18.tType = BRASADEX.TileTypes.None_PT
        '
        'Ex_Window12
        '
        Me.Ex_Window12.ACADColor = "999"
        Me.Ex_Window12.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Window12.BackgroundImage = CType(resources.GetObject("Ex_Window12.BackgroundImage"), System.Drawing.Image)
        Me.Ex_Window12.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Ex_Window12.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Window12.Caption = "12'' H"
        Me.Ex_Window12.Complete = False
        Me.Ex_Window12.Index = CType(0, Short)
        Me.Ex_Window12.Level = CType(0, Short)
        Me.Ex_Window12.Location = New System.Drawing.Point(21, 33)
        Me.Ex_Window12.Name = "Ex_Window12"
        Me.Ex_Window12.PanelLocation = DragButton.PBDragButton.PanelLocations.Inside_Panel
        Me.Ex_Window12.PartNumber = Nothing
        Me.Ex_Window12.Picture = CType(resources.GetObject("Ex_Window12.Picture"), System.Drawing.Image)
        Me.Ex_Window12.Place_Type = BRASADEX.TileTypes.None_PT
        Me.Ex_Window12.Placeable = DragButton.PBDragButton.PlacementConstants.AllTile
        Me.Ex_Window12.Placed = False
        Me.Ex_Window12.PlacedLeft = 0
        Me.Ex_Window12.PlacedLevel = CType(0, Short)
        Me.Ex_Window12.PlacedLocation = DragButton.PBDragButton.PanelLocations.Inside_Panel
        Me.Ex_Window12.PlacedTop = 0
        Me.Ex_Window12.Size = New System.Drawing.Size(115, 36)
        Me.Ex_Window12.StackOnLevel = CType(0, Short)
        Me.Ex_Window12.TabIndex = 7
        Me.Ex_Window12.Tag = "12"
        Me.Ex_Window12.tHeight = BRASADEX.TileHeights.TH_12
        Me.Ex_Window12.TileBottom = 0
        Me.Ex_Window12.tLoadBar = False
        Me.ToolTip.SetToolTip(Me.Ex_Window12, "Window Tiles")
        Me.Ex_Window12.tType = BRASADEX.TileTypes.None_PT
        '
        'Ex_Tackable36
        '
        Me.Ex_Tackable36.ACADColor = "999"
        Me.Ex_Tackable36.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Tackable36.BackgroundImage = CType(resources.GetObject("Ex_Tackable36.BackgroundImage"), System.Drawing.Image)
        Me.Ex_Tackable36.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_Tackable36.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Tackable36.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Tackable36.Caption = "36'' H"
        Me.Ex_Tackable36.Complete = False
        Me.Ex_Tackable36.Index = CType(0, Short)
        Me.Ex_Tackable36.Level = CType(0, Short)
        Me.Ex_Tackable36.Location = New System.Drawing.Point(151, 214)
        Me.Ex_Tackable36.Name = "Ex_Tackable36"
        Me.Ex_Tackable36.PanelLocation = DragButton.PBDragButton.PanelLocations.Inside_Panel
        Me.Ex_Tackable36.PartNumber = Nothing
        Me.Ex_Tackable36.Picture = CType(resources.GetObject("Ex_Tackable36.Picture"), System.Drawing.Image)
        Me.Ex_Tackable36.Place_Type = BRASADEX.TileTypes.None_PT
        Me.Ex_Tackable36.Placeable = DragButton.PBDragButton.PlacementConstants.AllTile
        Me.Ex_Tackable36.Placed = False
        Me.Ex_Tackable36.PlacedLeft = 0
        Me.Ex_Tackable36.PlacedLevel = CType(0, Short)
        Me.Ex_Tackable36.PlacedLocation = DragButton.PBDragButton.PanelLocations.Inside_Panel
        Me.Ex_Tackable36.PlacedTop = 0
        Me.Ex_Tackable36.Size = New System.Drawing.Size(115, 108)
        Me.Ex_Tackable36.StackOnLevel = CType(0, Short)
        Me.Ex_Tackable36.TabIndex = 5
        Me.Ex_Tackable36.Tag = "36"
        Me.Ex_Tackable36.tHeight = BRASADEX.TileHeights.TH_36
        Me.Ex_Tackable36.TileBottom = 0
        Me.Ex_Tackable36.tLoadBar = False
        Me.Ex_Tackable36.tType = BRASADEX.TileTypes.None_PT
        '
        'Ex_Tackable30
        '
        Me.Ex_Tackable30.ACADColor = "999"
        Me.Ex_Tackable30.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Tackable30.BackgroundImage = CType(resources.GetObject("Ex_Tackable30.BackgroundImage"), System.Drawing.Image)
        Me.Ex_Tackable30.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_Tackable30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Tackable30.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Tackable30.Caption = "30'' H"
        Me.Ex_Tackable30.Complete = False
        Me.Ex_Tackable30.Index = CType(0, Short)
        Me.Ex_Tackable30.Level = CType(0, Short)
        Me.Ex_Tackable30.Location = New System.Drawing.Point(151, 33)
        Me.Ex_Tackable30.Name = "Ex_Tackable30"
        Me.Ex_Tackable30.PanelLocation = DragButton.PBDragButton.PanelLocations.Inside_Panel
        Me.Ex_Tackable30.PartNumber = Nothing
        Me.Ex_Tackable30.Picture = CType(resources.GetObject("Ex_Tackable30.Picture"), System.Drawing.Image)
        Me.Ex_Tackable30.Place_Type = BRASADEX.TileTypes.None_PT
        Me.Ex_Tackable30.Placeable = DragButton.PBDragButton.PlacementConstants.AllTile
        Me.Ex_Tackable30.Placed = False
        Me.Ex_Tackable30.PlacedLeft = 0
        Me.Ex_Tackable30.PlacedLevel = CType(0, Short)
        Me.Ex_Tackable30.PlacedLocation = DragButton.PBDragButton.PanelLocations.Inside_Panel
        Me.Ex_Tackable30.PlacedTop = 0
        Me.Ex_Tackable30.Size = New System.Drawing.Size(115, 90)
        Me.Ex_Tackable30.StackOnLevel = CType(0, Short)
        Me.Ex_Tackable30.TabIndex = 4
        Me.Ex_Tackable30.Tag = "30"
        Me.Ex_Tackable30.tHeight = BRASADEX.TileHeights.TH_30
        Me.Ex_Tackable30.TileBottom = 0
        Me.Ex_Tackable30.tLoadBar = False
        Me.Ex_Tackable30.tType = BRASADEX.TileTypes.None_PT
        '
        'Ex_Tackable24
        '
        Me.Ex_Tackable24.ACADColor = "999"
        Me.Ex_Tackable24.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Tackable24.BackgroundImage = CType(resources.GetObject("Ex_Tackable24.BackgroundImage"), System.Drawing.Image)
        Me.Ex_Tackable24.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_Tackable24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Tackable24.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Tackable24.Caption = "24'' H"
        Me.Ex_Tackable24.Complete = False
        Me.Ex_Tackable24.Index = CType(0, Short)
        Me.Ex_Tackable24.Level = CType(0, Short)
        Me.Ex_Tackable24.Location = New System.Drawing.Point(21, 250)
        Me.Ex_Tackable24.Name = "Ex_Tackable24"
        Me.Ex_Tackable24.PanelLocation = DragButton.PBDragButton.PanelLocations.Inside_Panel
        Me.Ex_Tackable24.PartNumber = Nothing
        Me.Ex_Tackable24.Picture = CType(resources.GetObject("Ex_Tackable24.Picture"), System.Drawing.Image)
        Me.Ex_Tackable24.Place_Type = BRASADEX.TileTypes.None_PT
        Me.Ex_Tackable24.Placeable = DragButton.PBDragButton.PlacementConstants.AllTile
        Me.Ex_Tackable24.Placed = False
        Me.Ex_Tackable24.PlacedLeft = 0
        Me.Ex_Tackable24.PlacedLevel = CType(0, Short)
        Me.Ex_Tackable24.PlacedLocation = DragButton.PBDragButton.PanelLocations.Inside_Panel
        Me.Ex_Tackable24.PlacedTop = 0
        Me.Ex_Tackable24.Size = New System.Drawing.Size(115, 72)
        Me.Ex_Tackable24.StackOnLevel = CType(0, Short)
        Me.Ex_Tackable24.TabIndex = 3
        Me.Ex_Tackable24.Tag = "24"
        Me.Ex_Tackable24.tHeight = BRASADEX.TileHeights.TH_24
        Me.Ex_Tackable24.TileBottom = 0
        Me.Ex_Tackable24.tLoadBar = False
        Me.Ex_Tackable24.tType = BRASADEX.TileTypes.None_PT
        '
        'Ex_Tackable18
        '
        Me.Ex_Tackable18.ACADColor = "999"
        Me.Ex_Tackable18.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Tackable18.BackgroundImage = CType(resources.GetObject("Ex_Tackable18.BackgroundImage"), System.Drawing.Image)
        Me.Ex_Tackable18.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_Tackable18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Tackable18.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Tackable18.Caption = "18'' H"
        Me.Ex_Tackable18.Complete = False
        Me.Ex_Tackable18.Index = CType(0, Short)
        Me.Ex_Tackable18.Level = CType(0, Short)
        Me.Ex_Tackable18.Location = New System.Drawing.Point(21, 158)
        Me.Ex_Tackable18.Name = "Ex_Tackable18"
        Me.Ex_Tackable18.PanelLocation = DragButton.PBDragButton.PanelLocations.Inside_Panel
        Me.Ex_Tackable18.PartNumber = Nothing
        Me.Ex_Tackable18.Picture = CType(resources.GetObject("Ex_Tackable18.Picture"), System.Drawing.Image)
        Me.Ex_Tackable18.Place_Type = BRASADEX.TileTypes.None_PT
        Me.Ex_Tackable18.Placeable = DragButton.PBDragButton.PlacementConstants.AllTile
        Me.Ex_Tackable18.Placed = False
        Me.Ex_Tackable18.PlacedLeft = 0
        Me.Ex_Tackable18.PlacedLevel = CType(0, Short)
        Me.Ex_Tackable18.PlacedLocation = DragButton.PBDragButton.PanelLocations.Inside_Panel
        Me.Ex_Tackable18.PlacedTop = 0
        Me.Ex_Tackable18.Size = New System.Drawing.Size(115, 54)
        Me.Ex_Tackable18.StackOnLevel = CType(0, Short)
        Me.Ex_Tackable18.TabIndex = 2
        Me.Ex_Tackable18.Tag = "18"
        Me.Ex_Tackable18.tHeight = BRASADEX.TileHeights.TH_18
        Me.Ex_Tackable18.TileBottom = 0
        Me.Ex_Tackable18.tLoadBar = False
        Me.Ex_Tackable18.tType = BRASADEX.TileTypes.None_PT
        '
        'Ex_Tackable12
        '
        Me.Ex_Tackable12.ACADColor = "999"
        Me.Ex_Tackable12.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Tackable12.BackgroundImage = CType(resources.GetObject("Ex_Tackable12.BackgroundImage"), System.Drawing.Image)
        Me.Ex_Tackable12.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_Tackable12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Tackable12.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Tackable12.Caption = "12'' H"
        Me.Ex_Tackable12.Complete = False
        Me.Ex_Tackable12.Index = CType(0, Short)
        Me.Ex_Tackable12.Level = CType(0, Short)
        Me.Ex_Tackable12.Location = New System.Drawing.Point(21, 86)
        Me.Ex_Tackable12.Name = "Ex_Tackable12"
        Me.Ex_Tackable12.PanelLocation = DragButton.PBDragButton.PanelLocations.Inside_Panel
        Me.Ex_Tackable12.PartNumber = Nothing
        Me.Ex_Tackable12.Picture = CType(resources.GetObject("Ex_Tackable12.Picture"), System.Drawing.Image)
        Me.Ex_Tackable12.Place_Type = BRASADEX.TileTypes.None_PT
        Me.Ex_Tackable12.Placeable = DragButton.PBDragButton.PlacementConstants.AllTile
        Me.Ex_Tackable12.Placed = False
        Me.Ex_Tackable12.PlacedLeft = 0
        Me.Ex_Tackable12.PlacedLevel = CType(0, Short)
        Me.Ex_Tackable12.PlacedLocation = DragButton.PBDragButton.PanelLocations.Inside_Panel
        Me.Ex_Tackable12.PlacedTop = 0
        Me.Ex_Tackable12.Size = New System.Drawing.Size(115, 36)
        Me.Ex_Tackable12.StackOnLevel = CType(0, Short)
        Me.Ex_Tackable12.TabIndex = 1
        Me.Ex_Tackable12.Tag = "12"
        Me.Ex_Tackable12.tHeight = BRASADEX.TileHeights.TH_12
        Me.Ex_Tackable12.TileBottom = 0
        Me.Ex_Tackable12.tLoadBar = False
        Me.Ex_Tackable12.tType = BRASADEX.TileTypes.None_PT
        '
        'Ex_Tackable6
        '
        Me.Ex_Tackable6.ACADColor = "999"
        Me.Ex_Tackable6.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Tackable6.BackgroundImage = CType(resources.GetObject("Ex_Tackable6.BackgroundImage"), System.Drawing.Image)
        Me.Ex_Tackable6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_Tackable6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Tackable6.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Tackable6.Caption = "06'' H"
        Me.Ex_Tackable6.Complete = False
        Me.Ex_Tackable6.Index = CType(0, Short)
        Me.Ex_Tackable6.Level = CType(0, Short)
        Me.Ex_Tackable6.Location = New System.Drawing.Point(21, 33)
        Me.Ex_Tackable6.Name = "Ex_Tackable6"
        Me.Ex_Tackable6.PanelLocation = DragButton.PBDragButton.PanelLocations.Inside_Panel
        Me.Ex_Tackable6.PartNumber = Nothing
        Me.Ex_Tackable6.Picture = CType(resources.GetObject("Ex_Tackable6.Picture"), System.Drawing.Image)
        Me.Ex_Tackable6.Place_Type = BRASADEX.TileTypes.None_PT
        Me.Ex_Tackable6.Placeable = DragButton.PBDragButton.PlacementConstants.AllTile
        Me.Ex_Tackable6.Placed = False
        Me.Ex_Tackable6.PlacedLeft = 0
        Me.Ex_Tackable6.PlacedLevel = CType(0, Short)
        Me.Ex_Tackable6.PlacedLocation = DragButton.PBDragButton.PanelLocations.Inside_Panel
        Me.Ex_Tackable6.PlacedTop = 0
        Me.Ex_Tackable6.Size = New System.Drawing.Size(115, 18)
        Me.Ex_Tackable6.StackOnLevel = CType(0, Short)
        Me.Ex_Tackable6.TabIndex = 0
        Me.Ex_Tackable6.Tag = "6"
        Me.Ex_Tackable6.tHeight = BRASADEX.TileHeights.TH_6
        Me.Ex_Tackable6.TileBottom = 0
        Me.Ex_Tackable6.tLoadBar = False
        Me.Ex_Tackable6.tType = BRASADEX.TileTypes.None_PT
        '
        'Ex_Special36
        '
        Me.Ex_Special36.ACADColor = "999"
        Me.Ex_Special36.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Special36.BackgroundImage = CType(resources.GetObject("Ex_Special36.BackgroundImage"), System.Drawing.Image)
        Me.Ex_Special36.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_Special36.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Special36.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Special36.Caption = "36'' H"
        Me.Ex_Special36.Complete = False
        Me.Ex_Special36.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ex_Special36.Index = CType(0, Short)
        Me.Ex_Special36.Level = CType(0, Short)
        Me.Ex_Special36.Location = New System.Drawing.Point(151, 214)
        Me.Ex_Special36.Name = "Ex_Special36"
        Me.Ex_Special36.PanelLocation = DragButton.PBDragButton.PanelLocations.Inside_Panel
        Me.Ex_Special36.PartNumber = Nothing
        Me.Ex_Special36.Picture = CType(resources.GetObject("Ex_Special36.Picture"), System.Drawing.Image)
        Me.Ex_Special36.Place_Type = BRASADEX.TileTypes.None_PT
        Me.Ex_Special36.Placeable = DragButton.PBDragButton.PlacementConstants.AllTile
        Me.Ex_Special36.Placed = False
        Me.Ex_Special36.PlacedLeft = 0
        Me.Ex_Special36.PlacedLevel = CType(0, Short)
        Me.Ex_Special36.PlacedLocation = DragButton.PBDragButton.PanelLocations.Inside_Panel
        Me.Ex_Special36.PlacedTop = 0
        Me.Ex_Special36.Size = New System.Drawing.Size(115, 108)
        Me.Ex_Special36.StackOnLevel = CType(0, Short)
        Me.Ex_Special36.TabIndex = 11
        Me.Ex_Special36.Tag = "36"
        Me.Ex_Special36.tHeight = BRASADEX.TileHeights.TH_36
        Me.Ex_Special36.TileBottom = 0
        Me.Ex_Special36.tLoadBar = False
        Me.Ex_Special36.tType = BRASADEX.TileTypes.None_PT
        '
        'Ex_Special30
        '
        Me.Ex_Special30.ACADColor = "999"
        Me.Ex_Special30.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Special30.BackgroundImage = CType(resources.GetObject("Ex_Special30.BackgroundImage"), System.Drawing.Image)
        Me.Ex_Special30.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_Special30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Special30.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Special30.Caption = "30'' H"
        Me.Ex_Special30.Complete = False
        Me.Ex_Special30.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ex_Special30.Index = CType(0, Short)
        Me.Ex_Special30.Level = CType(0, Short)
        Me.Ex_Special30.Location = New System.Drawing.Point(151, 33)
        Me.Ex_Special30.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Ex_Special30.Name = "Ex_Special30"
        Me.Ex_Special30.PanelLocation = DragButton.PBDragButton.PanelLocations.Inside_Panel
        Me.Ex_Special30.PartNumber = Nothing
        Me.Ex_Special30.Picture = CType(resources.GetObject("Ex_Special30.Picture"), System.Drawing.Image)
        Me.Ex_Special30.Place_Type = BRASADEX.TileTypes.None_PT
        Me.Ex_Special30.Placeable = DragButton.PBDragButton.PlacementConstants.AllTile
        Me.Ex_Special30.Placed = False
        Me.Ex_Special30.PlacedLeft = 0
        Me.Ex_Special30.PlacedLevel = CType(0, Short)
        Me.Ex_Special30.PlacedLocation = DragButton.PBDragButton.PanelLocations.Inside_Panel
        Me.Ex_Special30.PlacedTop = 0
        Me.Ex_Special30.Size = New System.Drawing.Size(115, 90)
        Me.Ex_Special30.StackOnLevel = CType(0, Short)
        Me.Ex_Special30.TabIndex = 10
        Me.Ex_Special30.Tag = "30"
        Me.Ex_Special30.tHeight = BRASADEX.TileHeights.TH_30
        Me.Ex_Special30.TileBottom = 0
        Me.Ex_Special30.tLoadBar = False
        Me.Ex_Special30.tType = BRASADEX.TileTypes.None_PT
        '
        'Ex_Special24
        '
        Me.Ex_Special24.ACADColor = "999"
        Me.Ex_Special24.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Special24.BackgroundImage = CType(resources.GetObject("Ex_Special24.BackgroundImage"), System.Drawing.Image)
        Me.Ex_Special24.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_Special24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Special24.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Special24.Caption = "24'' H"
        Me.Ex_Special24.Complete = False
        Me.Ex_Special24.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ex_Special24.Index = CType(0, Short)
        Me.Ex_Special24.Level = CType(0, Short)
        Me.Ex_Special24.Location = New System.Drawing.Point(21, 250)
        Me.Ex_Special24.Name = "Ex_Special24"
        Me.Ex_Special24.PanelLocation = DragButton.PBDragButton.PanelLocations.Inside_Panel
        Me.Ex_Special24.PartNumber = Nothing
        Me.Ex_Special24.Picture = CType(resources.GetObject("Ex_Special24.Picture"), System.Drawing.Image)
        Me.Ex_Special24.Place_Type = BRASADEX.TileTypes.None_PT
        Me.Ex_Special24.Placeable = DragButton.PBDragButton.PlacementConstants.AllTile
        Me.Ex_Special24.Placed = False
        Me.Ex_Special24.PlacedLeft = 0
        Me.Ex_Special24.PlacedLevel = CType(0, Short)
        Me.Ex_Special24.PlacedLocation = DragButton.PBDragButton.PanelLocations.Inside_Panel
        Me.Ex_Special24.PlacedTop = 0
        Me.Ex_Special24.Size = New System.Drawing.Size(115, 72)
        Me.Ex_Special24.StackOnLevel = CType(0, Short)
        Me.Ex_Special24.TabIndex = 9
        Me.Ex_Special24.Tag = "24"
        Me.Ex_Special24.tHeight = BRASADEX.TileHeights.TH_24
        Me.Ex_Special24.TileBottom = 0
        Me.Ex_Special24.tLoadBar = False
        Me.Ex_Special24.tType = BRASADEX.TileTypes.None_PT
        '
        'Ex_Special18
        '
        Me.Ex_Special18.ACADColor = "999"
        Me.Ex_Special18.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Special18.BackgroundImage = CType(resources.GetObject("Ex_Special18.BackgroundImage"), System.Drawing.Image)
        Me.Ex_Special18.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_Special18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Special18.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Special18.Caption = "18'' H"
        Me.Ex_Special18.Complete = False
        Me.Ex_Special18.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ex_Special18.Index = CType(0, Short)
        Me.Ex_Special18.Level = CType(0, Short)
        Me.Ex_Special18.Location = New System.Drawing.Point(21, 158)
        Me.Ex_Special18.Name = "Ex_Special18"
        Me.Ex_Special18.PanelLocation = DragButton.PBDragButton.PanelLocations.Inside_Panel
        Me.Ex_Special18.PartNumber = Nothing
        Me.Ex_Special18.Picture = CType(resources.GetObject("Ex_Special18.Picture"), System.Drawing.Image)
        Me.Ex_Special18.Place_Type = BRASADEX.TileTypes.None_PT
        Me.Ex_Special18.Placeable = DragButton.PBDragButton.PlacementConstants.AllTile
        Me.Ex_Special18.Placed = False
        Me.Ex_Special18.PlacedLeft = 0
        Me.Ex_Special18.PlacedLevel = CType(0, Short)
        Me.Ex_Special18.PlacedLocation = DragButton.PBDragButton.PanelLocations.Inside_Panel
        Me.Ex_Special18.PlacedTop = 0
        Me.Ex_Special18.Size = New System.Drawing.Size(115, 54)
        Me.Ex_Special18.StackOnLevel = CType(0, Short)
        Me.Ex_Special18.TabIndex = 8
        Me.Ex_Special18.Tag = "18"
        Me.Ex_Special18.tHeight = BRASADEX.TileHeights.TH_18
        Me.Ex_Special18.TileBottom = 0
        Me.Ex_Special18.tLoadBar = False
        Me.Ex_Special18.tType = BRASADEX.TileTypes.None_PT
        '
        'Ex_Special12
        '
        Me.Ex_Special12.ACADColor = "999"
        Me.Ex_Special12.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Special12.BackgroundImage = CType(resources.GetObject("Ex_Special12.BackgroundImage"), System.Drawing.Image)
        Me.Ex_Special12.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_Special12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Special12.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Special12.Caption = "12'' H"
        Me.Ex_Special12.Complete = False
        Me.Ex_Special12.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ex_Special12.Index = CType(0, Short)
        Me.Ex_Special12.Level = CType(0, Short)
        Me.Ex_Special12.Location = New System.Drawing.Point(21, 86)
        Me.Ex_Special12.Name = "Ex_Special12"
        Me.Ex_Special12.PanelLocation = DragButton.PBDragButton.PanelLocations.Inside_Panel
        Me.Ex_Special12.PartNumber = Nothing
        Me.Ex_Special12.Picture = CType(resources.GetObject("Ex_Special12.Picture"), System.Drawing.Image)
        Me.Ex_Special12.Place_Type = BRASADEX.TileTypes.None_PT
        Me.Ex_Special12.Placeable = DragButton.PBDragButton.PlacementConstants.AllTile
        Me.Ex_Special12.Placed = False
        Me.Ex_Special12.PlacedLeft = 0
        Me.Ex_Special12.PlacedLevel = CType(0, Short)
        Me.Ex_Special12.PlacedLocation = DragButton.PBDragButton.PanelLocations.Inside_Panel
        Me.Ex_Special12.PlacedTop = 0
        Me.Ex_Special12.Size = New System.Drawing.Size(115, 36)
        Me.Ex_Special12.StackOnLevel = CType(0, Short)
        Me.Ex_Special12.TabIndex = 7
        Me.Ex_Special12.Tag = "12"
        Me.Ex_Special12.tHeight = BRASADEX.TileHeights.TH_12
        Me.Ex_Special12.TileBottom = 0
        Me.Ex_Special12.tLoadBar = False
        Me.Ex_Special12.tType = BRASADEX.TileTypes.None_PT
        '
        'Ex_Special6
        '
        Me.Ex_Special6.ACADColor = "999"
        Me.Ex_Special6.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Special6.BackgroundImage = CType(resources.GetObject("Ex_Special6.BackgroundImage"), System.Drawing.Image)
        Me.Ex_Special6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_Special6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Special6.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Special6.Caption = "06'' H"
        Me.Ex_Special6.Complete = False
        Me.Ex_Special6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ex_Special6.Index = CType(0, Short)
        Me.Ex_Special6.Level = CType(0, Short)
        Me.Ex_Special6.Location = New System.Drawing.Point(21, 33)
        Me.Ex_Special6.Name = "Ex_Special6"
        Me.Ex_Special6.PanelLocation = DragButton.PBDragButton.PanelLocations.Inside_Panel
        Me.Ex_Special6.PartNumber = Nothing
        Me.Ex_Special6.Picture = CType(resources.GetObject("Ex_Special6.Picture"), System.Drawing.Image)
        Me.Ex_Special6.Place_Type = BRASADEX.TileTypes.None_PT
        Me.Ex_Special6.Placeable = DragButton.PBDragButton.PlacementConstants.AllTile
        Me.Ex_Special6.Placed = False
        Me.Ex_Special6.PlacedLeft = 0
        Me.Ex_Special6.PlacedLevel = CType(0, Short)
        Me.Ex_Special6.PlacedLocation = DragButton.PBDragButton.PanelLocations.Inside_Panel
        Me.Ex_Special6.PlacedTop = 0
        Me.Ex_Special6.Size = New System.Drawing.Size(115, 18)
        Me.Ex_Special6.StackOnLevel = CType(0, Short)
        Me.Ex_Special6.TabIndex = 6
        Me.Ex_Special6.Tag = "6"
        Me.Ex_Special6.tHeight = BRASADEX.TileHeights.TH_6
        Me.Ex_Special6.TileBottom = 0
        Me.Ex_Special6.tLoadBar = False
        Me.Ex_Special6.tType = BRASADEX.TileTypes.None_PT
        '
        'Ex_Laminate36
        '
        Me.Ex_Laminate36.ACADColor = "999"
        Me.Ex_Laminate36.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Laminate36.BackgroundImage = CType(resources.GetObject("Ex_Laminate36.BackgroundImage"), System.Drawing.Image)
        Me.Ex_Laminate36.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_Laminate36.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Laminate36.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Laminate36.Caption = "36'' H"
        Me.Ex_Laminate36.Complete = False
        Me.Ex_Laminate36.Index = CType(0, Short)
        Me.Ex_Laminate36.Level = CType(0, Short)
        Me.Ex_Laminate36.Location = New System.Drawing.Point(151, 214)
        Me.Ex_Laminate36.Name = "Ex_Laminate36"
        Me.Ex_Laminate36.PanelLocation = DragButton.PBDragButton.PanelLocations.Inside_Panel
        Me.Ex_Laminate36.PartNumber = Nothing
        Me.Ex_Laminate36.Picture = CType(resources.GetObject("Ex_Laminate36.Picture"), System.Drawing.Image)
        Me.Ex_Laminate36.Place_Type = BRASADEX.TileTypes.None_PT
        Me.Ex_Laminate36.Placeable = DragButton.PBDragButton.PlacementConstants.AllTile
        Me.Ex_Laminate36.Placed = False
        Me.Ex_Laminate36.PlacedLeft = 0
        Me.Ex_Laminate36.PlacedLevel = CType(0, Short)
        Me.Ex_Laminate36.PlacedLocation = DragButton.PBDragButton.PanelLocations.Inside_Panel
        Me.Ex_Laminate36.PlacedTop = 0
        Me.Ex_Laminate36.Size = New System.Drawing.Size(115, 108)
        Me.Ex_Laminate36.StackOnLevel = CType(0, Short)
        Me.Ex_Laminate36.TabIndex = 11
        Me.Ex_Laminate36.Tag = "36"
        Me.Ex_Laminate36.tHeight = BRASADEX.TileHeights.TH_36
        Me.Ex_Laminate36.TileBottom = 0
        Me.Ex_Laminate36.tLoadBar = False
        Me.Ex_Laminate36.tType = BRASADEX.TileTypes.None_PT
        '
        'Ex_Laminate30
        '
        Me.Ex_Laminate30.ACADColor = "999"
        Me.Ex_Laminate30.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Laminate30.BackgroundImage = CType(resources.GetObject("Ex_Laminate30.BackgroundImage"), System.Drawing.Image)
        Me.Ex_Laminate30.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_Laminate30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Laminate30.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Laminate30.Caption = "30'' H"
        Me.Ex_Laminate30.Complete = False
        Me.Ex_Laminate30.Index = CType(0, Short)
        Me.Ex_Laminate30.Level = CType(0, Short)
        Me.Ex_Laminate30.Location = New System.Drawing.Point(151, 33)
        Me.Ex_Laminate30.Name = "Ex_Laminate30"
        Me.Ex_Laminate30.PanelLocation = DragButton.PBDragButton.PanelLocations.Inside_Panel
        Me.Ex_Laminate30.PartNumber = Nothing
        Me.Ex_Laminate30.Picture = CType(resources.GetObject("Ex_Laminate30.Picture"), System.Drawing.Image)
        Me.Ex_Laminate30.Place_Type = BRASADEX.TileTypes.None_PT
        Me.Ex_Laminate30.Placeable = DragButton.PBDragButton.PlacementConstants.AllTile
        Me.Ex_Laminate30.Placed = False
        Me.Ex_Laminate30.PlacedLeft = 0
        Me.Ex_Laminate30.PlacedLevel = CType(0, Short)
        Me.Ex_Laminate30.PlacedLocation = DragButton.PBDragButton.PanelLocations.Inside_Panel
        Me.Ex_Laminate30.PlacedTop = 0
        Me.Ex_Laminate30.Size = New System.Drawing.Size(115, 90)
        Me.Ex_Laminate30.StackOnLevel = CType(0, Short)
        Me.Ex_Laminate30.TabIndex = 10
        Me.Ex_Laminate30.Tag = "30"
        Me.Ex_Laminate30.tHeight = BRASADEX.TileHeights.TH_30
        Me.Ex_Laminate30.TileBottom = 0
        Me.Ex_Laminate30.tLoadBar = False
        Me.Ex_Laminate30.tType = BRASADEX.TileTypes.None_PT
        '
        'Ex_Laminate24
        '
        Me.Ex_Laminate24.ACADColor = "999"
        Me.Ex_Laminate24.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Laminate24.BackgroundImage = CType(resources.GetObject("Ex_Laminate24.BackgroundImage"), System.Drawing.Image)
        Me.Ex_Laminate24.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_Laminate24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Laminate24.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Laminate24.Caption = "24'' H"
        Me.Ex_Laminate24.Complete = False
        Me.Ex_Laminate24.Index = CType(0, Short)
        Me.Ex_Laminate24.Level = CType(0, Short)
        Me.Ex_Laminate24.Location = New System.Drawing.Point(21, 250)
        Me.Ex_Laminate24.Name = "Ex_Laminate24"
        Me.Ex_Laminate24.PanelLocation = DragButton.PBDragButton.PanelLocations.Inside_Panel
        Me.Ex_Laminate24.PartNumber = Nothing
        Me.Ex_Laminate24.Picture = CType(resources.GetObject("Ex_Laminate24.Picture"), System.Drawing.Image)
        Me.Ex_Laminate24.Place_Type = BRASADEX.TileTypes.None_PT
        Me.Ex_Laminate24.Placeable = DragButton.PBDragButton.PlacementConstants.AllTile
        Me.Ex_Laminate24.Placed = False
        Me.Ex_Laminate24.PlacedLeft = 0
        Me.Ex_Laminate24.PlacedLevel = CType(0, Short)
        Me.Ex_Laminate24.PlacedLocation = DragButton.PBDragButton.PanelLocations.Inside_Panel
        Me.Ex_Laminate24.PlacedTop = 0
        Me.Ex_Laminate24.Size = New System.Drawing.Size(115, 72)
        Me.Ex_Laminate24.StackOnLevel = CType(0, Short)
        Me.Ex_Laminate24.TabIndex = 9
        Me.Ex_Laminate24.Tag = "24"
        Me.Ex_Laminate24.tHeight = BRASADEX.TileHeights.TH_24
        Me.Ex_Laminate24.TileBottom = 0
        Me.Ex_Laminate24.tLoadBar = False
        Me.Ex_Laminate24.tType = BRASADEX.TileTypes.None_PT
        '
        'Ex_Laminate18
        '
        Me.Ex_Laminate18.ACADColor = "999"
        Me.Ex_Laminate18.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Laminate18.BackgroundImage = CType(resources.GetObject("Ex_Laminate18.BackgroundImage"), System.Drawing.Image)
        Me.Ex_Laminate18.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_Laminate18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Laminate18.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Laminate18.Caption = "18'' H"
        Me.Ex_Laminate18.Complete = False
        Me.Ex_Laminate18.Index = CType(0, Short)
        Me.Ex_Laminate18.Level = CType(0, Short)
        Me.Ex_Laminate18.Location = New System.Drawing.Point(21, 158)
        Me.Ex_Laminate18.Name = "Ex_Laminate18"
        Me.Ex_Laminate18.PanelLocation = DragButton.PBDragButton.PanelLocations.Inside_Panel
        Me.Ex_Laminate18.PartNumber = Nothing
        Me.Ex_Laminate18.Picture = CType(resources.GetObject("Ex_Laminate18.Picture"), System.Drawing.Image)
        Me.Ex_Laminate18.Place_Type = BRASADEX.TileTypes.None_PT
        Me.Ex_Laminate18.Placeable = DragButton.PBDragButton.PlacementConstants.AllTile
        Me.Ex_Laminate18.Placed = False
        Me.Ex_Laminate18.PlacedLeft = 0
        Me.Ex_Laminate18.PlacedLevel = CType(0, Short)
        Me.Ex_Laminate18.PlacedLocation = DragButton.PBDragButton.PanelLocations.Inside_Panel
        Me.Ex_Laminate18.PlacedTop = 0
        Me.Ex_Laminate18.Size = New System.Drawing.Size(115, 54)
        Me.Ex_Laminate18.StackOnLevel = CType(0, Short)
        Me.Ex_Laminate18.TabIndex = 8
        Me.Ex_Laminate18.Tag = "18"
        Me.Ex_Laminate18.tHeight = BRASADEX.TileHeights.TH_18
        Me.Ex_Laminate18.TileBottom = 0
        Me.Ex_Laminate18.tLoadBar = False
        Me.Ex_Laminate18.tType = BRASADEX.TileTypes.None_PT
        '
        'Ex_Laminate12
        '
        Me.Ex_Laminate12.ACADColor = "999"
        Me.Ex_Laminate12.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Laminate12.BackgroundImage = CType(resources.GetObject("Ex_Laminate12.BackgroundImage"), System.Drawing.Image)
        Me.Ex_Laminate12.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_Laminate12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Laminate12.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Laminate12.Caption = "12'' H"
        Me.Ex_Laminate12.Complete = False
        Me.Ex_Laminate12.Index = CType(0, Short)
        Me.Ex_Laminate12.Level = CType(0, Short)
        Me.Ex_Laminate12.Location = New System.Drawing.Point(21, 86)
        Me.Ex_Laminate12.Name = "Ex_Laminate12"
        Me.Ex_Laminate12.PanelLocation = DragButton.PBDragButton.PanelLocations.Inside_Panel
        Me.Ex_Laminate12.PartNumber = Nothing
        Me.Ex_Laminate12.Picture = CType(resources.GetObject("Ex_Laminate12.Picture"), System.Drawing.Image)
        Me.Ex_Laminate12.Place_Type = BRASADEX.TileTypes.None_PT
        Me.Ex_Laminate12.Placeable = DragButton.PBDragButton.PlacementConstants.AllTile
        Me.Ex_Laminate12.Placed = False
        Me.Ex_Laminate12.PlacedLeft = 0
        Me.Ex_Laminate12.PlacedLevel = CType(0, Short)
        Me.Ex_Laminate12.PlacedLocation = DragButton.PBDragButton.PanelLocations.Inside_Panel
        Me.Ex_Laminate12.PlacedTop = 0
        Me.Ex_Laminate12.Size = New System.Drawing.Size(115, 36)
        Me.Ex_Laminate12.StackOnLevel = CType(0, Short)
        Me.Ex_Laminate12.TabIndex = 7
        Me.Ex_Laminate12.Tag = "12"
        Me.Ex_Laminate12.tHeight = BRASADEX.TileHeights.TH_12
        Me.Ex_Laminate12.TileBottom = 0
        Me.Ex_Laminate12.tLoadBar = False
        Me.Ex_Laminate12.tType = BRASADEX.TileTypes.None_PT
        '
        'Ex_Laminate6
        '
        Me.Ex_Laminate6.ACADColor = "999"
        Me.Ex_Laminate6.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Laminate6.BackgroundImage = CType(resources.GetObject("Ex_Laminate6.BackgroundImage"), System.Drawing.Image)
        Me.Ex_Laminate6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_Laminate6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Laminate6.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Laminate6.Caption = "06'' H"
        Me.Ex_Laminate6.Complete = False
        Me.Ex_Laminate6.Index = CType(0, Short)
        Me.Ex_Laminate6.Level = CType(0, Short)
        Me.Ex_Laminate6.Location = New System.Drawing.Point(21, 33)
        Me.Ex_Laminate6.Name = "Ex_Laminate6"
        Me.Ex_Laminate6.PanelLocation = DragButton.PBDragButton.PanelLocations.Inside_Panel
        Me.Ex_Laminate6.PartNumber = Nothing
        Me.Ex_Laminate6.Picture = CType(resources.GetObject("Ex_Laminate6.Picture"), System.Drawing.Image)
        Me.Ex_Laminate6.Place_Type = BRASADEX.TileTypes.None_PT
        Me.Ex_Laminate6.Placeable = DragButton.PBDragButton.PlacementConstants.AllTile
        Me.Ex_Laminate6.Placed = False
        Me.Ex_Laminate6.PlacedLeft = 0
        Me.Ex_Laminate6.PlacedLevel = CType(0, Short)
        Me.Ex_Laminate6.PlacedLocation = DragButton.PBDragButton.PanelLocations.Inside_Panel
        Me.Ex_Laminate6.PlacedTop = 0
        Me.Ex_Laminate6.Size = New System.Drawing.Size(115, 18)
        Me.Ex_Laminate6.StackOnLevel = CType(0, Short)
        Me.Ex_Laminate6.TabIndex = 6
        Me.Ex_Laminate6.Tag = "6"
        Me.Ex_Laminate6.tHeight = BRASADEX.TileHeights.TH_6
        Me.Ex_Laminate6.TileBottom = 0
        Me.Ex_Laminate6.tLoadBar = False
        Me.Ex_Laminate6.tType = BRASADEX.TileTypes.None_PT
        '
        'frmPanelBuilder
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(879, 528)
        Me.Controls.Add(Me.MnuToolBar)
        Me.Controls.Add(Me.StatusBar)
        Me.Controls.Add(Me.mnuMain)
        Me.Controls.Add(Me.pnlGroup)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.Name = "frmPanelBuilder"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Panel Builder"
        Me.TopMost = True
        Me.mnuPopupPanel.ResumeLayout(False)
        Me.mnuPopupTile.ResumeLayout(False)
        Me.pnlPartnumber0.ResumeLayout(False)
        Me.pnlPartnumber0.PerformLayout()
        CType(Me.lblFrame0OPT, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlPartnumber2.ResumeLayout(False)
        Me.pnlPartnumber2.PerformLayout()
        CType(Me.lblFrame2OPT, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlPartnumber1.ResumeLayout(False)
        Me.pnlPartnumber1.PerformLayout()
        CType(Me.lblFrame1OPT, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Tab_Page4.ResumeLayout(False)
        Me.TabPage17.ResumeLayout(False)
        Me.TabPage17.PerformLayout()
        Me.TabPage18.ResumeLayout(False)
        Me.TabPage18.PerformLayout()
        Me.MnuToolBar.ResumeLayout(False)
        Me.MnuToolBar.PerformLayout()
        Me.StatusBar.ResumeLayout(False)
        Me.StatusBar.PerformLayout()
        Me.mnuMain.ResumeLayout(False)
        Me.mnuMain.PerformLayout()
        Me.pnlGroup.ResumeLayout(False)
        Me.Tab_Page11.ResumeLayout(False)
        Me.TabPage20.ResumeLayout(False)
        Me.Tab_Page14.ResumeLayout(False)
        Me.TabPage12.ResumeLayout(False)
        Me.Tab_Page13.ResumeLayout(False)
        Me.TabPage22.ResumeLayout(False)
        Me.pnlProperty.ResumeLayout(False)
        Me.pnlProperty.PerformLayout()
        Me.PanelTypeTooBar.ResumeLayout(False)
        Me.PanelTypeTooBar.PerformLayout()
        CType(Me.C1DockingTab, System.ComponentModel.ISupportInitialize).EndInit()
        Me.C1DockingTab.ResumeLayout(False)
        Me.c1dtpPanelTypes.ResumeLayout(False)
        Me.c1dtpProperties.ResumeLayout(False)
        Me.FullHeightRawStacker.ResumeLayout(False)
        Me.FullHeightRawStacker.PerformLayout()
        CType(Me.PictureBox37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_AddFrame_5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlDesign.ResumeLayout(False)
        Me.pnlType.ResumeLayout(False)
        CType(Me.Insidepanel_raceway, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlTopCap.ResumeLayout(False)
        Me.pnlTopCap.PerformLayout()
        CType(Me.picTopTrimOption, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OutsidePanel_Raceway, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlSideLabel.ResumeLayout(False)
        Me.pnlSideLabel.PerformLayout()
        Me.OutsidePanel_0.ResumeLayout(False)
        Me.OutsideFiler0.ResumeLayout(False)
        Me.InsidePanel_0.ResumeLayout(False)
        Me.Insidefiler0.ResumeLayout(False)
        Me.OutsidePanel_1.ResumeLayout(False)
        Me.OutsideFiler1.ResumeLayout(False)
        Me.InsidePanel_1.ResumeLayout(False)
        Me.InsideFiler1.ResumeLayout(False)
        Me.InsidePanel_2.ResumeLayout(False)
        Me.InsideFiler2.ResumeLayout(False)
        Me.OutsidePanel_2.ResumeLayout(False)
        Me.OutsideFiler2.ResumeLayout(False)
        Me.picHeightBox.ResumeLayout(False)
        Me.picHeightBox.PerformLayout()
        Me.Tab_Page3.ResumeLayout(False)
        Me.TabPage15.ResumeLayout(False)
        Me.Tab_Page7.ResumeLayout(False)
        Me.TabPage9.ResumeLayout(False)
        Me.Tab_Page9.ResumeLayout(False)
        Me.TabPage7.ResumeLayout(False)
        Me.Tab_Page8.ResumeLayout(False)
        Me.TabPage5.ResumeLayout(False)
        Me.Tab_Page2.ResumeLayout(False)
        Me.TabPage16.ResumeLayout(False)
        Me.Tab_Page6.ResumeLayout(False)
        Me.TabPage13.ResumeLayout(False)
        Me.SystemStracker.ResumeLayout(False)
        Me.SystemStracker.PerformLayout()
        CType(Me.Ex_Stacker1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_Stacker2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_Stacker3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RawStacker.ResumeLayout(False)
        Me.RawStacker.PerformLayout()
        CType(Me.Ex_Stacker7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_Stacker8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_Stacker9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FillerStacker.ResumeLayout(False)
        Me.FillerStacker.PerformLayout()
        CType(Me.Ex_Stacker4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_Stacker5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_Stacker6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FullHeightFillerStacker.ResumeLayout(False)
        Me.FullHeightFillerStacker.PerformLayout()
        CType(Me.Ex_Stacker12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_Stacker13, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FullHeightSystemStacker.ResumeLayout(False)
        Me.FullHeightSystemStacker.PerformLayout()
        CType(Me.Ex_Stacker10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_Stacker11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Tab_Page0.ResumeLayout(False)
        Me.TabPage_systemDoor.ResumeLayout(False)
        Me.TabPage_systemDoor.PerformLayout()
        CType(Me.Ex_Door, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage_fullHeightDoor.ResumeLayout(False)
        Me.TabPage_fullHeightDoor.PerformLayout()
        CType(Me.Ex_FullHeightDoor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage_SlidingDoor.ResumeLayout(False)
        Me.TabPage_SlidingDoor.PerformLayout()
        CType(Me.Ex_SlidingDoorR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_SlidingDoorL, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Tab_Page5.ResumeLayout(False)
        Me.TabPage_systemFrame.ResumeLayout(False)
        Me.TabPage_systemFrame.PerformLayout()
        CType(Me.Ex_SSBaseFrame_8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_SSBaseFrame_6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_SSBaseFrame_7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_SSBaseFrame_5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_SSBaseFrame_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_SSBaseFrame_4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_SSBaseFrame_0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_SSBaseFrame_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_SSBaseFrame_2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage_FillerFrame.ResumeLayout(False)
        Me.TabPage_FillerFrame.PerformLayout()
        CType(Me.Ex_FBaseFrame8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_FBaseFrame6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_FBaseFrame7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_FBaseFrame5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_FBaseFrame3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_FBaseFrame4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_FBaseFrame0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_FBaseFrame1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_FBaseFrame2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage_RawFrame.ResumeLayout(False)
        Me.TabPage_RawFrame.PerformLayout()
        CType(Me.Ex_RawFrame8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_RawFrame6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_RawFrame7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_RawFrame5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_RawFrame3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_RawFrame4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_RawFrame0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_RawFrame1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_RawFrame2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage_FullheightFrame.ResumeLayout(False)
        Me.TabPage_FullheightFrame.PerformLayout()
        CType(Me.Ex_FHSFrame8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_FHFFrame8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Tab_Page10.ResumeLayout(False)
        Me.TabPage14.ResumeLayout(False)
        Me.Tab_Page1.ResumeLayout(False)
        Me.TabPage8.ResumeLayout(False)
        Me.Tab_Page12.ResumeLayout(False)
        Me.TabPage19.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
