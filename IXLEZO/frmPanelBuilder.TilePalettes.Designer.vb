Imports DragButton
Imports PBComm
Imports PBPrint

Partial Public Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart6()
        'This method is required for Windows Form Designer support.
        'Do not change the method contents inside the source code editor. The Forms designer might
        'not be able to load this method if it was changed manually.
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPanelBuilder))
        Me.Marker36.Caption = "36'' H"
        Me.Marker36.Complete = False
        Me.Marker36.Index = CType(0, Short)
        Me.Marker36.Level = CType(0, Short)
        Me.Marker36.Location = New System.Drawing.Point(151, 214)
        Me.Marker36.Name = "Marker36"
        Me.Marker36.PanelLocation = DragButton.PBDragButton.PanelLocations.plNone
        Me.Marker36.PartNumber = Nothing
        Me.Marker36.Picture = CType(resources.GetObject("Marker36.Picture"), System.Drawing.Image)
        Me.Marker36.Place_Type = BRASADEX.TileTypes.None_PT
        Me.Marker36.Placeable = DragButton.PBDragButton.PlacementConstants.None
        Me.Marker36.Placed = False
        Me.Marker36.PlacedLeft = CType(0, Integer)
        Me.Marker36.PlacedLevel = CType(0, Short)
        Me.Marker36.PlacedLocation = DragButton.PBDragButton.PanelLocations.plNone
        Me.Marker36.PlacedTop = CType(0, Integer)
        Me.Marker36.Size = New System.Drawing.Size(115, 108)
        Me.Marker36.StackOnLevel = CType(0, Short)
        Me.Marker36.TabIndex = 11
        Me.Marker36.Tag = "36"
        Me.Marker36.tHeight = BRASADEX.TileHeights.TH_36
        Me.Marker36.TileBottom = CType(0, Integer)
        Me.Marker36.tLoadBar = False
        Me.Marker36.tType = BRASADEX.TileTypes.None_PT
        '
        'Marker30
        '
        Me.Marker30.ACADColor = "999"
        Me.Marker30.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Marker30.BackgroundImage = CType(resources.GetObject("Marker30.BackgroundImage"), System.Drawing.Image)
        Me.Marker30.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Marker30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Marker30.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Marker30.Caption = "30'' H"
        Me.Marker30.Complete = False
        Me.Marker30.Index = CType(0, Short)
        Me.Marker30.Level = CType(0, Short)
        Me.Marker30.Location = New System.Drawing.Point(151, 33)
        Me.Marker30.Name = "Marker30"
        Me.Marker30.PanelLocation = DragButton.PBDragButton.PanelLocations.plNone
        Me.Marker30.PartNumber = Nothing
        Me.Marker30.Picture = CType(resources.GetObject("Marker30.Picture"), System.Drawing.Image)
        Me.Marker30.Place_Type = BRASADEX.TileTypes.None_PT
        Me.Marker30.Placeable = DragButton.PBDragButton.PlacementConstants.None
        Me.Marker30.Placed = False
        Me.Marker30.PlacedLeft = CType(0, Integer)
        Me.Marker30.PlacedLevel = CType(0, Short)
        Me.Marker30.PlacedLocation = DragButton.PBDragButton.PanelLocations.plNone
        Me.Marker30.PlacedTop = CType(0, Integer)
        Me.Marker30.Size = New System.Drawing.Size(115, 90)
        Me.Marker30.StackOnLevel = CType(0, Short)
        Me.Marker30.TabIndex = 10
        Me.Marker30.Tag = "30"
        Me.Marker30.tHeight = BRASADEX.TileHeights.TH_30
        Me.Marker30.TileBottom = CType(0, Integer)
        Me.Marker30.tLoadBar = False
        Me.Marker30.tType = BRASADEX.TileTypes.None_PT
        '
        'Marker24
        '
        Me.Marker24.ACADColor = "999"
        Me.Marker24.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Marker24.BackgroundImage = CType(resources.GetObject("Marker24.BackgroundImage"), System.Drawing.Image)
        Me.Marker24.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Marker24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Marker24.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Marker24.Caption = "24'' H"
        Me.Marker24.Complete = False
        Me.Marker24.Index = CType(0, Short)
        Me.Marker24.Level = CType(0, Short)
        Me.Marker24.Location = New System.Drawing.Point(21, 33)
        Me.Marker24.Name = "Marker24"
        Me.Marker24.PanelLocation = DragButton.PBDragButton.PanelLocations.plNone
        Me.Marker24.PartNumber = Nothing
        Me.Marker24.Picture = CType(resources.GetObject("Marker24.Picture"), System.Drawing.Image)
        Me.Marker24.Place_Type = BRASADEX.TileTypes.None_PT
        Me.Marker24.Placeable = DragButton.PBDragButton.PlacementConstants.None
        Me.Marker24.Placed = False
        Me.Marker24.PlacedLeft = CType(0, Integer)
        Me.Marker24.PlacedLevel = CType(0, Short)
        Me.Marker24.PlacedLocation = DragButton.PBDragButton.PanelLocations.plNone
        Me.Marker24.PlacedTop = CType(0, Integer)
        Me.Marker24.Size = New System.Drawing.Size(115, 72)
        Me.Marker24.StackOnLevel = CType(0, Short)
        Me.Marker24.TabIndex = 9
        Me.Marker24.Tag = "24"
        Me.Marker24.tHeight = BRASADEX.TileHeights.TH_24
        Me.Marker24.TileBottom = CType(0, Integer)
        Me.Marker24.tLoadBar = False
        Me.Marker24.tType = BRASADEX.TileTypes.None_PT
        '
        'Ex_FabricFiller36
        '
        Me.Ex_FabricFiller36.ACADColor = "999"
        Me.Ex_FabricFiller36.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_FabricFiller36.BackgroundImage = CType(resources.GetObject("Ex_FabricFiller36.BackgroundImage"), System.Drawing.Image)
        Me.Ex_FabricFiller36.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_FabricFiller36.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_FabricFiller36.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_FabricFiller36.Caption = "36'' H"
        Me.Ex_FabricFiller36.Complete = False
        Me.Ex_FabricFiller36.Index = CType(0, Short)
        Me.Ex_FabricFiller36.Level = CType(0, Short)
        Me.Ex_FabricFiller36.Location = New System.Drawing.Point(151, 214)
        Me.Ex_FabricFiller36.Name = "Ex_FabricFiller36"
        Me.Ex_FabricFiller36.PanelLocation = DragButton.PBDragButton.PanelLocations.plNone
        Me.Ex_FabricFiller36.PartNumber = Nothing
        Me.Ex_FabricFiller36.Picture = CType(resources.GetObject("Ex_FabricFiller36.Picture"), System.Drawing.Image)
        Me.Ex_FabricFiller36.Place_Type = BRASADEX.TileTypes.None_PT
        Me.Ex_FabricFiller36.Placeable = DragButton.PBDragButton.PlacementConstants.None
        Me.Ex_FabricFiller36.Placed = False
        Me.Ex_FabricFiller36.PlacedLeft = CType(0, Integer)
        Me.Ex_FabricFiller36.PlacedLevel = CType(0, Short)
        Me.Ex_FabricFiller36.PlacedLocation = DragButton.PBDragButton.PanelLocations.plNone
        Me.Ex_FabricFiller36.PlacedTop = CType(0, Integer)
        Me.Ex_FabricFiller36.Size = New System.Drawing.Size(115, 108)
        Me.Ex_FabricFiller36.StackOnLevel = CType(0, Short)
        Me.Ex_FabricFiller36.TabIndex = 11
        Me.Ex_FabricFiller36.Tag = "36"
        Me.Ex_FabricFiller36.tHeight = BRASADEX.TileHeights.TH_36
        Me.Ex_FabricFiller36.TileBottom = CType(0, Integer)
        Me.Ex_FabricFiller36.tLoadBar = False
        Me.Ex_FabricFiller36.tType = BRASADEX.TileTypes.None_PT
        '
        'Ex_FabricFiller30
        '
        Me.Ex_FabricFiller30.ACADColor = "999"
        Me.Ex_FabricFiller30.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_FabricFiller30.BackgroundImage = CType(resources.GetObject("Ex_FabricFiller30.BackgroundImage"), System.Drawing.Image)
        Me.Ex_FabricFiller30.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_FabricFiller30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_FabricFiller30.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_FabricFiller30.Caption = "30'' H"
        Me.Ex_FabricFiller30.Complete = False
        Me.Ex_FabricFiller30.Index = CType(0, Short)
        Me.Ex_FabricFiller30.Level = CType(0, Short)
        Me.Ex_FabricFiller30.Location = New System.Drawing.Point(151, 33)
        Me.Ex_FabricFiller30.Name = "Ex_FabricFiller30"
        Me.Ex_FabricFiller30.PanelLocation = DragButton.PBDragButton.PanelLocations.plNone
        Me.Ex_FabricFiller30.PartNumber = Nothing
        Me.Ex_FabricFiller30.Picture = CType(resources.GetObject("Ex_FabricFiller30.Picture"), System.Drawing.Image)
        Me.Ex_FabricFiller30.Place_Type = BRASADEX.TileTypes.None_PT
        Me.Ex_FabricFiller30.Placeable = DragButton.PBDragButton.PlacementConstants.None
        Me.Ex_FabricFiller30.Placed = False
        Me.Ex_FabricFiller30.PlacedLeft = CType(0, Integer)
        Me.Ex_FabricFiller30.PlacedLevel = CType(0, Short)
        Me.Ex_FabricFiller30.PlacedLocation = DragButton.PBDragButton.PanelLocations.plNone
        Me.Ex_FabricFiller30.PlacedTop = CType(0, Integer)
        Me.Ex_FabricFiller30.Size = New System.Drawing.Size(115, 90)
        Me.Ex_FabricFiller30.StackOnLevel = CType(0, Short)
        Me.Ex_FabricFiller30.TabIndex = 10
        Me.Ex_FabricFiller30.Tag = "30"
        Me.Ex_FabricFiller30.tHeight = BRASADEX.TileHeights.TH_30
        Me.Ex_FabricFiller30.TileBottom = CType(0, Integer)
        Me.Ex_FabricFiller30.tLoadBar = False
        Me.Ex_FabricFiller30.tType = BRASADEX.TileTypes.None_PT
        '
        'Ex_FabricFiller24
        '
        Me.Ex_FabricFiller24.ACADColor = "999"
        Me.Ex_FabricFiller24.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_FabricFiller24.BackgroundImage = CType(resources.GetObject("Ex_FabricFiller24.BackgroundImage"), System.Drawing.Image)
        Me.Ex_FabricFiller24.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_FabricFiller24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_FabricFiller24.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_FabricFiller24.Caption = "24'' H"
        Me.Ex_FabricFiller24.Complete = False
        Me.Ex_FabricFiller24.Index = CType(0, Short)
        Me.Ex_FabricFiller24.Level = CType(0, Short)
        Me.Ex_FabricFiller24.Location = New System.Drawing.Point(21, 250)
        Me.Ex_FabricFiller24.Name = "Ex_FabricFiller24"
        Me.Ex_FabricFiller24.PanelLocation = DragButton.PBDragButton.PanelLocations.plNone
        Me.Ex_FabricFiller24.PartNumber = Nothing
        Me.Ex_FabricFiller24.Picture = CType(resources.GetObject("Ex_FabricFiller24.Picture"), System.Drawing.Image)
        Me.Ex_FabricFiller24.Place_Type = BRASADEX.TileTypes.None_PT
        Me.Ex_FabricFiller24.Placeable = DragButton.PBDragButton.PlacementConstants.None
        Me.Ex_FabricFiller24.Placed = False
        Me.Ex_FabricFiller24.PlacedLeft = CType(0, Integer)
        Me.Ex_FabricFiller24.PlacedLevel = CType(0, Short)
        Me.Ex_FabricFiller24.PlacedLocation = DragButton.PBDragButton.PanelLocations.plNone
        Me.Ex_FabricFiller24.PlacedTop = CType(0, Integer)
        Me.Ex_FabricFiller24.Size = New System.Drawing.Size(115, 72)
        Me.Ex_FabricFiller24.StackOnLevel = CType(0, Short)
        Me.Ex_FabricFiller24.TabIndex = 9
        Me.Ex_FabricFiller24.Tag = "24"
        Me.Ex_FabricFiller24.tHeight = BRASADEX.TileHeights.TH_24
        Me.Ex_FabricFiller24.TileBottom = CType(0, Integer)
        Me.Ex_FabricFiller24.tLoadBar = False
        Me.Ex_FabricFiller24.tType = BRASADEX.TileTypes.None_PT
        '
        'Ex_FabricFiller18
        '
        Me.Ex_FabricFiller18.ACADColor = "999"
        Me.Ex_FabricFiller18.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_FabricFiller18.BackgroundImage = CType(resources.GetObject("Ex_FabricFiller18.BackgroundImage"), System.Drawing.Image)
        Me.Ex_FabricFiller18.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_FabricFiller18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_FabricFiller18.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_FabricFiller18.Caption = "18'' H"
        Me.Ex_FabricFiller18.Complete = False
        Me.Ex_FabricFiller18.Index = CType(0, Short)
        Me.Ex_FabricFiller18.Level = CType(0, Short)
        Me.Ex_FabricFiller18.Location = New System.Drawing.Point(21, 158)
        Me.Ex_FabricFiller18.Name = "Ex_FabricFiller18"
        Me.Ex_FabricFiller18.PanelLocation = DragButton.PBDragButton.PanelLocations.plNone
        Me.Ex_FabricFiller18.PartNumber = Nothing
        Me.Ex_FabricFiller18.Picture = CType(resources.GetObject("Ex_FabricFiller18.Picture"), System.Drawing.Image)
        Me.Ex_FabricFiller18.Place_Type = BRASADEX.TileTypes.None_PT
        Me.Ex_FabricFiller18.Placeable = DragButton.PBDragButton.PlacementConstants.None
        Me.Ex_FabricFiller18.Placed = False
        Me.Ex_FabricFiller18.PlacedLeft = CType(0, Integer)
        Me.Ex_FabricFiller18.PlacedLevel = CType(0, Short)
        Me.Ex_FabricFiller18.PlacedLocation = DragButton.PBDragButton.PanelLocations.plNone
        Me.Ex_FabricFiller18.PlacedTop = CType(0, Integer)
        Me.Ex_FabricFiller18.Size = New System.Drawing.Size(115, 54)
        Me.Ex_FabricFiller18.StackOnLevel = CType(0, Short)
        Me.Ex_FabricFiller18.TabIndex = 8
        Me.Ex_FabricFiller18.Tag = "18"
        Me.Ex_FabricFiller18.tHeight = BRASADEX.TileHeights.TH_18
        Me.Ex_FabricFiller18.TileBottom = CType(0, Integer)
        Me.Ex_FabricFiller18.tLoadBar = False
        Me.Ex_FabricFiller18.tType = BRASADEX.TileTypes.None_PT
        '
        'Ex_FabricFiller12
        '
        Me.Ex_FabricFiller12.ACADColor = "999"
        Me.Ex_FabricFiller12.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_FabricFiller12.BackgroundImage = CType(resources.GetObject("Ex_FabricFiller12.BackgroundImage"), System.Drawing.Image)
        Me.Ex_FabricFiller12.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_FabricFiller12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_FabricFiller12.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_FabricFiller12.Caption = "12'' H"
        Me.Ex_FabricFiller12.Complete = False
        Me.Ex_FabricFiller12.Index = CType(0, Short)
        Me.Ex_FabricFiller12.Level = CType(0, Short)
        Me.Ex_FabricFiller12.Location = New System.Drawing.Point(21, 86)
        Me.Ex_FabricFiller12.Name = "Ex_FabricFiller12"
        Me.Ex_FabricFiller12.PanelLocation = DragButton.PBDragButton.PanelLocations.plNone
        Me.Ex_FabricFiller12.PartNumber = Nothing
        Me.Ex_FabricFiller12.Picture = CType(resources.GetObject("Ex_FabricFiller12.Picture"), System.Drawing.Image)
        Me.Ex_FabricFiller12.Place_Type = BRASADEX.TileTypes.None_PT
        Me.Ex_FabricFiller12.Placeable = DragButton.PBDragButton.PlacementConstants.None
        Me.Ex_FabricFiller12.Placed = False
        Me.Ex_FabricFiller12.PlacedLeft = CType(0, Integer)
        Me.Ex_FabricFiller12.PlacedLevel = CType(0, Short)
        Me.Ex_FabricFiller12.PlacedLocation = DragButton.PBDragButton.PanelLocations.plNone
        Me.Ex_FabricFiller12.PlacedTop = CType(0, Integer)
        Me.Ex_FabricFiller12.Size = New System.Drawing.Size(115, 36)
        Me.Ex_FabricFiller12.StackOnLevel = CType(0, Short)
        Me.Ex_FabricFiller12.TabIndex = 7
        Me.Ex_FabricFiller12.Tag = "12"
        Me.Ex_FabricFiller12.tHeight = BRASADEX.TileHeights.TH_12
        Me.Ex_FabricFiller12.TileBottom = CType(0, Integer)
        Me.Ex_FabricFiller12.tLoadBar = False
        Me.Ex_FabricFiller12.tType = BRASADEX.TileTypes.None_PT
        '
        'Ex_FabricFiller6
        '
        Me.Ex_FabricFiller6.ACADColor = "999"
        Me.Ex_FabricFiller6.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_FabricFiller6.BackgroundImage = CType(resources.GetObject("Ex_FabricFiller6.BackgroundImage"), System.Drawing.Image)
        Me.Ex_FabricFiller6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_FabricFiller6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_FabricFiller6.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_FabricFiller6.Caption = "06'' H"
        Me.Ex_FabricFiller6.Complete = False
        Me.Ex_FabricFiller6.Index = CType(0, Short)
        Me.Ex_FabricFiller6.Level = CType(0, Short)
        Me.Ex_FabricFiller6.Location = New System.Drawing.Point(21, 33)
        Me.Ex_FabricFiller6.Name = "Ex_FabricFiller6"
        Me.Ex_FabricFiller6.PanelLocation = DragButton.PBDragButton.PanelLocations.plNone
        Me.Ex_FabricFiller6.PartNumber = Nothing
        Me.Ex_FabricFiller6.Picture = CType(resources.GetObject("Ex_FabricFiller6.Picture"), System.Drawing.Image)
        Me.Ex_FabricFiller6.Place_Type = BRASADEX.TileTypes.None_PT
        Me.Ex_FabricFiller6.Placeable = DragButton.PBDragButton.PlacementConstants.None
        Me.Ex_FabricFiller6.Placed = False
        Me.Ex_FabricFiller6.PlacedLeft = CType(0, Integer)
        Me.Ex_FabricFiller6.PlacedLevel = CType(0, Short)
        Me.Ex_FabricFiller6.PlacedLocation = DragButton.PBDragButton.PanelLocations.plNone
        Me.Ex_FabricFiller6.PlacedTop = CType(0, Integer)
        Me.Ex_FabricFiller6.Size = New System.Drawing.Size(115, 18)
        Me.Ex_FabricFiller6.StackOnLevel = CType(0, Short)
        Me.Ex_FabricFiller6.TabIndex = 6
        Me.Ex_FabricFiller6.Tag = "6"
        Me.Ex_FabricFiller6.tHeight = BRASADEX.TileHeights.TH_6
        Me.Ex_FabricFiller6.TileBottom = CType(0, Integer)
        Me.Ex_FabricFiller6.tLoadBar = False
        Me.Ex_FabricFiller6.tType = BRASADEX.TileTypes.None_PT
        '
        'ex_Acoustic36
        '
        Me.ex_Acoustic36.ACADColor = "999"
        Me.ex_Acoustic36.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.ex_Acoustic36.BackgroundImage = CType(resources.GetObject("ex_Acoustic36.BackgroundImage"), System.Drawing.Image)
        Me.ex_Acoustic36.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ex_Acoustic36.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ex_Acoustic36.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.ex_Acoustic36.Caption = "36'' H"
        Me.ex_Acoustic36.Complete = False
        Me.ex_Acoustic36.Index = CType(0, Short)
        Me.ex_Acoustic36.Level = CType(0, Short)
        Me.ex_Acoustic36.Location = New System.Drawing.Point(151, 214)
        Me.ex_Acoustic36.Name = "ex_Acoustic36"
        Me.ex_Acoustic36.PanelLocation = DragButton.PBDragButton.PanelLocations.plNone
        Me.ex_Acoustic36.PartNumber = Nothing
        Me.ex_Acoustic36.Picture = CType(resources.GetObject("ex_Acoustic36.Picture"), System.Drawing.Image)
        Me.ex_Acoustic36.Place_Type = BRASADEX.TileTypes.None_PT
        Me.ex_Acoustic36.Placeable = DragButton.PBDragButton.PlacementConstants.None
        Me.ex_Acoustic36.Placed = False
        Me.ex_Acoustic36.PlacedLeft = CType(0, Integer)
        Me.ex_Acoustic36.PlacedLevel = CType(0, Short)
        Me.ex_Acoustic36.PlacedLocation = DragButton.PBDragButton.PanelLocations.plNone
        Me.ex_Acoustic36.PlacedTop = CType(0, Integer)
        Me.ex_Acoustic36.Size = New System.Drawing.Size(115, 108)
        Me.ex_Acoustic36.StackOnLevel = CType(0, Short)
        Me.ex_Acoustic36.TabIndex = 11
        Me.ex_Acoustic36.Tag = "36"
        Me.ex_Acoustic36.tHeight = BRASADEX.TileHeights.TH_36
        Me.ex_Acoustic36.TileBottom = CType(0, Integer)
        Me.ex_Acoustic36.tLoadBar = False
        Me.ex_Acoustic36.tType = BRASADEX.TileTypes.None_PT
        '
        'ex_Acoustic30
        '
        Me.ex_Acoustic30.ACADColor = "999"
        Me.ex_Acoustic30.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.ex_Acoustic30.BackgroundImage = CType(resources.GetObject("ex_Acoustic30.BackgroundImage"), System.Drawing.Image)
        Me.ex_Acoustic30.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ex_Acoustic30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ex_Acoustic30.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.ex_Acoustic30.Caption = "30'' H"
        Me.ex_Acoustic30.Complete = False
        Me.ex_Acoustic30.Index = CType(0, Short)
        Me.ex_Acoustic30.Level = CType(0, Short)
        Me.ex_Acoustic30.Location = New System.Drawing.Point(151, 33)
        Me.ex_Acoustic30.Name = "ex_Acoustic30"
        Me.ex_Acoustic30.PanelLocation = DragButton.PBDragButton.PanelLocations.plNone
        Me.ex_Acoustic30.PartNumber = Nothing
        Me.ex_Acoustic30.Picture = CType(resources.GetObject("ex_Acoustic30.Picture"), System.Drawing.Image)
        Me.ex_Acoustic30.Place_Type = BRASADEX.TileTypes.None_PT
        Me.ex_Acoustic30.Placeable = DragButton.PBDragButton.PlacementConstants.None
        Me.ex_Acoustic30.Placed = False
        Me.ex_Acoustic30.PlacedLeft = CType(0, Integer)
        Me.ex_Acoustic30.PlacedLevel = CType(0, Short)
        Me.ex_Acoustic30.PlacedLocation = DragButton.PBDragButton.PanelLocations.plNone
        Me.ex_Acoustic30.PlacedTop = CType(0, Integer)
        Me.ex_Acoustic30.Size = New System.Drawing.Size(115, 90)
        Me.ex_Acoustic30.StackOnLevel = CType(0, Short)
        Me.ex_Acoustic30.TabIndex = 10
        Me.ex_Acoustic30.Tag = "30"
        Me.ex_Acoustic30.tHeight = BRASADEX.TileHeights.TH_30
        Me.ex_Acoustic30.TileBottom = CType(0, Integer)
        Me.ex_Acoustic30.tLoadBar = False
        Me.ex_Acoustic30.tType = BRASADEX.TileTypes.None_PT
        '
        'ex_Acoustic24
        '
        Me.ex_Acoustic24.ACADColor = "999"
        Me.ex_Acoustic24.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.ex_Acoustic24.BackgroundImage = CType(resources.GetObject("ex_Acoustic24.BackgroundImage"), System.Drawing.Image)
        Me.ex_Acoustic24.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ex_Acoustic24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ex_Acoustic24.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.ex_Acoustic24.Caption = "24'' H"
        Me.ex_Acoustic24.Complete = False
        Me.ex_Acoustic24.Index = CType(0, Short)
        Me.ex_Acoustic24.Level = CType(0, Short)
        Me.ex_Acoustic24.Location = New System.Drawing.Point(21, 250)
        Me.ex_Acoustic24.Name = "ex_Acoustic24"
        Me.ex_Acoustic24.PanelLocation = DragButton.PBDragButton.PanelLocations.plNone
        Me.ex_Acoustic24.PartNumber = Nothing
        Me.ex_Acoustic24.Picture = CType(resources.GetObject("ex_Acoustic24.Picture"), System.Drawing.Image)
        Me.ex_Acoustic24.Place_Type = BRASADEX.TileTypes.None_PT
        Me.ex_Acoustic24.Placeable = DragButton.PBDragButton.PlacementConstants.None
        Me.ex_Acoustic24.Placed = False
        Me.ex_Acoustic24.PlacedLeft = CType(0, Integer)
        Me.ex_Acoustic24.PlacedLevel = CType(0, Short)
        Me.ex_Acoustic24.PlacedLocation = DragButton.PBDragButton.PanelLocations.plNone
        Me.ex_Acoustic24.PlacedTop = CType(0, Integer)
        Me.ex_Acoustic24.Size = New System.Drawing.Size(115, 72)
        Me.ex_Acoustic24.StackOnLevel = CType(0, Short)
        Me.ex_Acoustic24.TabIndex = 9
        Me.ex_Acoustic24.Tag = "24"
        Me.ex_Acoustic24.tHeight = BRASADEX.TileHeights.TH_24
        Me.ex_Acoustic24.TileBottom = CType(0, Integer)
        Me.ex_Acoustic24.tLoadBar = False
        Me.ex_Acoustic24.tType = BRASADEX.TileTypes.None_PT
        '
        'ex_Acoustic18
        '
        Me.ex_Acoustic18.ACADColor = "999"
        Me.ex_Acoustic18.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.ex_Acoustic18.BackgroundImage = CType(resources.GetObject("ex_Acoustic18.BackgroundImage"), System.Drawing.Image)
        Me.ex_Acoustic18.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ex_Acoustic18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ex_Acoustic18.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.ex_Acoustic18.Caption = "18'' H"
        Me.ex_Acoustic18.Complete = False
        Me.ex_Acoustic18.Index = CType(0, Short)
        Me.ex_Acoustic18.Level = CType(0, Short)
        Me.ex_Acoustic18.Location = New System.Drawing.Point(21, 158)
        Me.ex_Acoustic18.Name = "ex_Acoustic18"
        Me.ex_Acoustic18.PanelLocation = DragButton.PBDragButton.PanelLocations.plNone
        Me.ex_Acoustic18.PartNumber = Nothing
        Me.ex_Acoustic18.Picture = CType(resources.GetObject("ex_Acoustic18.Picture"), System.Drawing.Image)
        Me.ex_Acoustic18.Place_Type = BRASADEX.TileTypes.None_PT
        Me.ex_Acoustic18.Placeable = DragButton.PBDragButton.PlacementConstants.None
        Me.ex_Acoustic18.Placed = False
        Me.ex_Acoustic18.PlacedLeft = CType(0, Integer)
        Me.ex_Acoustic18.PlacedLevel = CType(0, Short)
        Me.ex_Acoustic18.PlacedLocation = DragButton.PBDragButton.PanelLocations.plNone
        Me.ex_Acoustic18.PlacedTop = CType(0, Integer)
        Me.ex_Acoustic18.Size = New System.Drawing.Size(115, 54)
        Me.ex_Acoustic18.StackOnLevel = CType(0, Short)
        Me.ex_Acoustic18.TabIndex = 8
        Me.ex_Acoustic18.Tag = "18"
        Me.ex_Acoustic18.tHeight = BRASADEX.TileHeights.TH_18
        Me.ex_Acoustic18.TileBottom = CType(0, Integer)
        Me.ex_Acoustic18.tLoadBar = False
        Me.ex_Acoustic18.tType = BRASADEX.TileTypes.None_PT
        '
        'ex_Acoustic12
        '
        Me.ex_Acoustic12.ACADColor = "999"
        Me.ex_Acoustic12.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.ex_Acoustic12.BackgroundImage = CType(resources.GetObject("ex_Acoustic12.BackgroundImage"), System.Drawing.Image)
        Me.ex_Acoustic12.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ex_Acoustic12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ex_Acoustic12.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.ex_Acoustic12.Caption = "12'' H"
        Me.ex_Acoustic12.Complete = False
        Me.ex_Acoustic12.Index = CType(0, Short)
        Me.ex_Acoustic12.Level = CType(0, Short)
        Me.ex_Acoustic12.Location = New System.Drawing.Point(21, 86)
        Me.ex_Acoustic12.Name = "ex_Acoustic12"
        Me.ex_Acoustic12.PanelLocation = DragButton.PBDragButton.PanelLocations.plNone
        Me.ex_Acoustic12.PartNumber = Nothing
        Me.ex_Acoustic12.Picture = CType(resources.GetObject("ex_Acoustic12.Picture"), System.Drawing.Image)
        Me.ex_Acoustic12.Place_Type = BRASADEX.TileTypes.None_PT
        Me.ex_Acoustic12.Placeable = DragButton.PBDragButton.PlacementConstants.None
        Me.ex_Acoustic12.Placed = False
        Me.ex_Acoustic12.PlacedLeft = CType(0, Integer)
        Me.ex_Acoustic12.PlacedLevel = CType(0, Short)
        Me.ex_Acoustic12.PlacedLocation = DragButton.PBDragButton.PanelLocations.plNone
        Me.ex_Acoustic12.PlacedTop = CType(0, Integer)
        Me.ex_Acoustic12.Size = New System.Drawing.Size(115, 36)
        Me.ex_Acoustic12.StackOnLevel = CType(0, Short)
        Me.ex_Acoustic12.TabIndex = 7
        Me.ex_Acoustic12.Tag = "12"
        Me.ex_Acoustic12.tHeight = BRASADEX.TileHeights.TH_12
        Me.ex_Acoustic12.TileBottom = CType(0, Integer)
        Me.ex_Acoustic12.tLoadBar = False
        Me.ex_Acoustic12.tType = BRASADEX.TileTypes.None_PT
        '
        'ex_Acoustic6
        '
        Me.ex_Acoustic6.ACADColor = "999"
        Me.ex_Acoustic6.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.ex_Acoustic6.BackgroundImage = CType(resources.GetObject("ex_Acoustic6.BackgroundImage"), System.Drawing.Image)
        Me.ex_Acoustic6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ex_Acoustic6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ex_Acoustic6.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.ex_Acoustic6.Caption = "06'' H"
        Me.ex_Acoustic6.Complete = False
        Me.ex_Acoustic6.Index = CType(0, Short)
        Me.ex_Acoustic6.Level = CType(0, Short)
        Me.ex_Acoustic6.Location = New System.Drawing.Point(21, 33)
        Me.ex_Acoustic6.Name = "ex_Acoustic6"
        Me.ex_Acoustic6.PanelLocation = DragButton.PBDragButton.PanelLocations.plNone
        Me.ex_Acoustic6.PartNumber = Nothing
        Me.ex_Acoustic6.Picture = CType(resources.GetObject("ex_Acoustic6.Picture"), System.Drawing.Image)
        Me.ex_Acoustic6.Place_Type = BRASADEX.TileTypes.None_PT
        Me.ex_Acoustic6.Placeable = DragButton.PBDragButton.PlacementConstants.None
        Me.ex_Acoustic6.Placed = False
        Me.ex_Acoustic6.PlacedLeft = CType(0, Integer)
        Me.ex_Acoustic6.PlacedLevel = CType(0, Short)
        Me.ex_Acoustic6.PlacedLocation = DragButton.PBDragButton.PanelLocations.plNone
        Me.ex_Acoustic6.PlacedTop = CType(0, Integer)
        Me.ex_Acoustic6.Size = New System.Drawing.Size(115, 18)
        Me.ex_Acoustic6.StackOnLevel = CType(0, Short)
        Me.ex_Acoustic6.TabIndex = 6
        Me.ex_Acoustic6.Tag = "6"
        Me.ex_Acoustic6.tHeight = BRASADEX.TileHeights.TH_6
        Me.ex_Acoustic6.TileBottom = CType(0, Integer)
        Me.ex_Acoustic6.tLoadBar = False
        Me.ex_Acoustic6.tType = BRASADEX.TileTypes.None_PT
        '
        'Ex_PerforatedSteel36
        '
        Me.Ex_PerforatedSteel36.ACADColor = "999"
        Me.Ex_PerforatedSteel36.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_PerforatedSteel36.BackgroundImage = CType(resources.GetObject("Ex_PerforatedSteel36.BackgroundImage"), System.Drawing.Image)
        Me.Ex_PerforatedSteel36.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_PerforatedSteel36.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_PerforatedSteel36.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_PerforatedSteel36.Caption = "36'' H"
        Me.Ex_PerforatedSteel36.Complete = False
        Me.Ex_PerforatedSteel36.Index = CType(0, Short)
        Me.Ex_PerforatedSteel36.Level = CType(0, Short)
        Me.Ex_PerforatedSteel36.Location = New System.Drawing.Point(151, 214)
        Me.Ex_PerforatedSteel36.Name = "Ex_PerforatedSteel36"
        Me.Ex_PerforatedSteel36.PanelLocation = DragButton.PBDragButton.PanelLocations.plNone
        Me.Ex_PerforatedSteel36.PartNumber = Nothing
        Me.Ex_PerforatedSteel36.Picture = CType(resources.GetObject("Ex_PerforatedSteel36.Picture"), System.Drawing.Image)
        Me.Ex_PerforatedSteel36.Place_Type = BRASADEX.TileTypes.None_PT
        Me.Ex_PerforatedSteel36.Placeable = DragButton.PBDragButton.PlacementConstants.None
        Me.Ex_PerforatedSteel36.Placed = False
        Me.Ex_PerforatedSteel36.PlacedLeft = CType(0, Integer)
        Me.Ex_PerforatedSteel36.PlacedLevel = CType(0, Short)
        Me.Ex_PerforatedSteel36.PlacedLocation = DragButton.PBDragButton.PanelLocations.plNone
        Me.Ex_PerforatedSteel36.PlacedTop = CType(0, Integer)
        Me.Ex_PerforatedSteel36.Size = New System.Drawing.Size(115, 108)
        Me.Ex_PerforatedSteel36.StackOnLevel = CType(0, Short)
        Me.Ex_PerforatedSteel36.TabIndex = 11
        Me.Ex_PerforatedSteel36.Tag = "36"
        Me.Ex_PerforatedSteel36.tHeight = BRASADEX.TileHeights.TH_36
        Me.Ex_PerforatedSteel36.TileBottom = CType(0, Integer)
        Me.Ex_PerforatedSteel36.tLoadBar = False
        Me.Ex_PerforatedSteel36.tType = BRASADEX.TileTypes.None_PT
        '
        'Ex_PerforatedSteel30
        '
        Me.Ex_PerforatedSteel30.ACADColor = "999"
        Me.Ex_PerforatedSteel30.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_PerforatedSteel30.BackgroundImage = CType(resources.GetObject("Ex_PerforatedSteel30.BackgroundImage"), System.Drawing.Image)
        Me.Ex_PerforatedSteel30.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_PerforatedSteel30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_PerforatedSteel30.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_PerforatedSteel30.Caption = "30'' H"
        Me.Ex_PerforatedSteel30.Complete = False
        Me.Ex_PerforatedSteel30.Index = CType(0, Short)
        Me.Ex_PerforatedSteel30.Level = CType(0, Short)
        Me.Ex_PerforatedSteel30.Location = New System.Drawing.Point(151, 33)
        Me.Ex_PerforatedSteel30.Name = "Ex_PerforatedSteel30"
        Me.Ex_PerforatedSteel30.PanelLocation = DragButton.PBDragButton.PanelLocations.plNone
        Me.Ex_PerforatedSteel30.PartNumber = Nothing
        Me.Ex_PerforatedSteel30.Picture = CType(resources.GetObject("Ex_PerforatedSteel30.Picture"), System.Drawing.Image)
        Me.Ex_PerforatedSteel30.Place_Type = BRASADEX.TileTypes.None_PT
        Me.Ex_PerforatedSteel30.Placeable = DragButton.PBDragButton.PlacementConstants.None
        Me.Ex_PerforatedSteel30.Placed = False
        Me.Ex_PerforatedSteel30.PlacedLeft = CType(0, Integer)
        Me.Ex_PerforatedSteel30.PlacedLevel = CType(0, Short)
        Me.Ex_PerforatedSteel30.PlacedLocation = DragButton.PBDragButton.PanelLocations.plNone
        Me.Ex_PerforatedSteel30.PlacedTop = CType(0, Integer)
        Me.Ex_PerforatedSteel30.Size = New System.Drawing.Size(115, 90)
        Me.Ex_PerforatedSteel30.StackOnLevel = CType(0, Short)
        Me.Ex_PerforatedSteel30.TabIndex = 10
        Me.Ex_PerforatedSteel30.Tag = "30"
        Me.Ex_PerforatedSteel30.tHeight = BRASADEX.TileHeights.TH_30
        Me.Ex_PerforatedSteel30.TileBottom = CType(0, Integer)
        Me.Ex_PerforatedSteel30.tLoadBar = False
        Me.Ex_PerforatedSteel30.tType = BRASADEX.TileTypes.None_PT
        '
        'Ex_PerforatedSteel24
        '
        Me.Ex_PerforatedSteel24.ACADColor = "999"
        Me.Ex_PerforatedSteel24.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_PerforatedSteel24.BackgroundImage = CType(resources.GetObject("Ex_PerforatedSteel24.BackgroundImage"), System.Drawing.Image)
        Me.Ex_PerforatedSteel24.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_PerforatedSteel24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_PerforatedSteel24.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_PerforatedSteel24.Caption = "24'' H"
        Me.Ex_PerforatedSteel24.Complete = False
        Me.Ex_PerforatedSteel24.Index = CType(0, Short)
        Me.Ex_PerforatedSteel24.Level = CType(0, Short)
        Me.Ex_PerforatedSteel24.Location = New System.Drawing.Point(21, 33)
        Me.Ex_PerforatedSteel24.Name = "Ex_PerforatedSteel24"
        Me.Ex_PerforatedSteel24.PanelLocation = DragButton.PBDragButton.PanelLocations.plNone
        Me.Ex_PerforatedSteel24.PartNumber = Nothing
        Me.Ex_PerforatedSteel24.Picture = CType(resources.GetObject("Ex_PerforatedSteel24.Picture"), System.Drawing.Image)
        Me.Ex_PerforatedSteel24.Place_Type = BRASADEX.TileTypes.None_PT
        Me.Ex_PerforatedSteel24.Placeable = DragButton.PBDragButton.PlacementConstants.None
        Me.Ex_PerforatedSteel24.Placed = False
        Me.Ex_PerforatedSteel24.PlacedLeft = CType(0, Integer)
        Me.Ex_PerforatedSteel24.PlacedLevel = CType(0, Short)
        Me.Ex_PerforatedSteel24.PlacedLocation = DragButton.PBDragButton.PanelLocations.plNone
        Me.Ex_PerforatedSteel24.PlacedTop = CType(0, Integer)
        Me.Ex_PerforatedSteel24.Size = New System.Drawing.Size(115, 72)
        Me.Ex_PerforatedSteel24.StackOnLevel = CType(0, Short)
        Me.Ex_PerforatedSteel24.TabIndex = 9
        Me.Ex_PerforatedSteel24.Tag = "24"
        Me.Ex_PerforatedSteel24.tHeight = BRASADEX.TileHeights.TH_24
        Me.Ex_PerforatedSteel24.TileBottom = CType(0, Integer)
        Me.Ex_PerforatedSteel24.tLoadBar = False
        Me.Ex_PerforatedSteel24.tType = BRASADEX.TileTypes.None_PT
        '
        'ex_Metal6
        '
        Me.ex_Metal6.ACADColor = "999"
        Me.ex_Metal6.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.ex_Metal6.BackgroundImage = CType(resources.GetObject("ex_Metal6.BackgroundImage"), System.Drawing.Image)
        Me.ex_Metal6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ex_Metal6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ex_Metal6.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.ex_Metal6.Caption = "06'' H"
        Me.ex_Metal6.Complete = False
        Me.ex_Metal6.Index = CType(0, Short)
        Me.ex_Metal6.Level = CType(0, Short)
        Me.ex_Metal6.Location = New System.Drawing.Point(21, 44)
        Me.ex_Metal6.Name = "ex_Metal6"
        Me.ex_Metal6.PanelLocation = DragButton.PBDragButton.PanelLocations.plNone
        Me.ex_Metal6.PartNumber = Nothing
        Me.ex_Metal6.Picture = CType(resources.GetObject("ex_Metal6.Picture"), System.Drawing.Image)
        Me.ex_Metal6.Place_Type = BRASADEX.TileTypes.None_PT
        Me.ex_Metal6.Placeable = DragButton.PBDragButton.PlacementConstants.None
        Me.ex_Metal6.Placed = False
        Me.ex_Metal6.PlacedLeft = CType(0, Integer)
        Me.ex_Metal6.PlacedLevel = CType(0, Short)
        Me.ex_Metal6.PlacedLocation = DragButton.PBDragButton.PanelLocations.plNone
        Me.ex_Metal6.PlacedTop = CType(0, Integer)
        Me.ex_Metal6.Size = New System.Drawing.Size(115, 18)
        Me.ex_Metal6.StackOnLevel = CType(0, Short)
        Me.ex_Metal6.TabIndex = 1
        Me.ex_Metal6.Tag = "6"
        Me.ex_Metal6.tHeight = BRASADEX.TileHeights.TH_6
        Me.ex_Metal6.TileBottom = CType(0, Integer)
        Me.ex_Metal6.tLoadBar = False
        Me.ToolTip.SetToolTip(Me.ex_Metal6, "Metal Slatwall Steel Tiles")
        Me.ex_Metal6.tType = BRASADEX.TileTypes.None_PT
        '
        'Ex_PowerAccess_PPB
        '
        Me.Ex_PowerAccess_PPB.ACADColor = "999"
        Me.Ex_PowerAccess_PPB.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_PowerAccess_PPB.BackgroundImage = CType(resources.GetObject("Ex_PowerAccess_PPB.BackgroundImage"), System.Drawing.Image)
        Me.Ex_PowerAccess_PPB.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_PowerAccess_PPB.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_PowerAccess_PPB.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_PowerAccess_PPB.Caption = "06'' H"
        Me.Ex_PowerAccess_PPB.Complete = False
        Me.Ex_PowerAccess_PPB.Index = CType(0, Short)
        Me.Ex_PowerAccess_PPB.Level = CType(0, Short)
        Me.Ex_PowerAccess_PPB.Location = New System.Drawing.Point(86, 134)
        Me.Ex_PowerAccess_PPB.Name = "Ex_PowerAccess_PPB"
        Me.Ex_PowerAccess_PPB.PanelLocation = DragButton.PBDragButton.PanelLocations.plNone
        Me.Ex_PowerAccess_PPB.PartNumber = Nothing
        Me.Ex_PowerAccess_PPB.Picture = CType(resources.GetObject("Ex_PowerAccess_PPB.Picture"), System.Drawing.Image)
        Me.Ex_PowerAccess_PPB.Place_Type = BRASADEX.TileTypes.None_PT
        Me.Ex_PowerAccess_PPB.Placeable = DragButton.PBDragButton.PlacementConstants.None
        Me.Ex_PowerAccess_PPB.Placed = False
        Me.Ex_PowerAccess_PPB.PlacedLeft = CType(0, Integer)
        Me.Ex_PowerAccess_PPB.PlacedLevel = CType(0, Short)
        Me.Ex_PowerAccess_PPB.PlacedLocation = DragButton.PBDragButton.PanelLocations.plNone
        Me.Ex_PowerAccess_PPB.PlacedTop = CType(0, Integer)
        Me.Ex_PowerAccess_PPB.Size = New System.Drawing.Size(115, 18)
        Me.Ex_PowerAccess_PPB.StackOnLevel = CType(0, Short)
        Me.Ex_PowerAccess_PPB.TabIndex = 3
        Me.Ex_PowerAccess_PPB.Tag = "6"
        Me.Ex_PowerAccess_PPB.tHeight = BRASADEX.TileHeights.TH_6
        Me.Ex_PowerAccess_PPB.TileBottom = CType(0, Integer)
        Me.Ex_PowerAccess_PPB.tLoadBar = False
        Me.ToolTip.SetToolTip(Me.Ex_PowerAccess_PPB, "Power Access  / Data Tiles")
        Me.Ex_PowerAccess_PPB.tType = BRASADEX.TileTypes.None_PT
        '
        'Ex_PowerAccess_NPPB
        '
        Me.Ex_PowerAccess_NPPB.ACADColor = "999"
        Me.Ex_PowerAccess_NPPB.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_PowerAccess_NPPB.BackgroundImage = CType(resources.GetObject("Ex_PowerAccess_NPPB.BackgroundImage"), System.Drawing.Image)
        Me.Ex_PowerAccess_NPPB.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_PowerAccess_NPPB.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_PowerAccess_NPPB.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_PowerAccess_NPPB.Caption = "06'' H"
        Me.Ex_PowerAccess_NPPB.Complete = False
        Me.Ex_PowerAccess_NPPB.Index = CType(0, Short)
        Me.Ex_PowerAccess_NPPB.Level = CType(0, Short)
        Me.Ex_PowerAccess_NPPB.Location = New System.Drawing.Point(86, 44)
        Me.Ex_PowerAccess_NPPB.Name = "Ex_PowerAccess_NPPB"
        Me.Ex_PowerAccess_NPPB.PanelLocation = DragButton.PBDragButton.PanelLocations.plNone
        Me.Ex_PowerAccess_NPPB.PartNumber = Nothing
        Me.Ex_PowerAccess_NPPB.Picture = CType(resources.GetObject("Ex_PowerAccess_NPPB.Picture"), System.Drawing.Image)
        Me.Ex_PowerAccess_NPPB.Place_Type = BRASADEX.TileTypes.None_PT
        Me.Ex_PowerAccess_NPPB.Placeable = DragButton.PBDragButton.PlacementConstants.None
        Me.Ex_PowerAccess_NPPB.Placed = False
        Me.Ex_PowerAccess_NPPB.PlacedLeft = CType(0, Integer)
        Me.Ex_PowerAccess_NPPB.PlacedLevel = CType(0, Short)
        Me.Ex_PowerAccess_NPPB.PlacedLocation = DragButton.PBDragButton.PanelLocations.plNone
        Me.Ex_PowerAccess_NPPB.PlacedTop = CType(0, Integer)
        Me.Ex_PowerAccess_NPPB.Size = New System.Drawing.Size(115, 18)
        Me.Ex_PowerAccess_NPPB.StackOnLevel = CType(0, Short)
        Me.Ex_PowerAccess_NPPB.TabIndex = 2
        Me.Ex_PowerAccess_NPPB.Tag = "6"
        Me.Ex_PowerAccess_NPPB.tHeight = BRASADEX.TileHeights.TH_6
        Me.Ex_PowerAccess_NPPB.TileBottom = CType(0, Integer)
        Me.Ex_PowerAccess_NPPB.tLoadBar = False
        Me.ToolTip.SetToolTip(Me.Ex_PowerAccess_NPPB, "Power Access  / Data Tiles")
        Me.Ex_PowerAccess_NPPB.tType = BRASADEX.TileTypes.None_PT
        '
        'Ex_BlankPowerData
        '
        Me.Ex_BlankPowerData.ACADColor = "999"
        Me.Ex_BlankPowerData.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_BlankPowerData.BackgroundImage = CType(resources.GetObject("Ex_BlankPowerData.BackgroundImage"), System.Drawing.Image)
        Me.Ex_BlankPowerData.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_BlankPowerData.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_BlankPowerData.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_BlankPowerData.Caption = "06'' H"
        Me.Ex_BlankPowerData.Complete = False
        Me.Ex_BlankPowerData.Index = CType(0, Short)
        Me.Ex_BlankPowerData.Level = CType(0, Short)
        Me.Ex_BlankPowerData.Location = New System.Drawing.Point(86, 210)
        Me.Ex_BlankPowerData.Name = "Ex_BlankPowerData"
        Me.Ex_BlankPowerData.PanelLocation = DragButton.PBDragButton.PanelLocations.plNone
        Me.Ex_BlankPowerData.PartNumber = Nothing
        Me.Ex_BlankPowerData.Picture = CType(resources.GetObject("Ex_BlankPowerData.Picture"), System.Drawing.Image)
        Me.Ex_BlankPowerData.Place_Type = BRASADEX.TileTypes.None_PT
        Me.Ex_BlankPowerData.Placeable = DragButton.PBDragButton.PlacementConstants.None
        Me.Ex_BlankPowerData.Placed = False
        Me.Ex_BlankPowerData.PlacedLeft = CType(0, Integer)
        Me.Ex_BlankPowerData.PlacedLevel = CType(0, Short)
        Me.Ex_BlankPowerData.PlacedLocation = DragButton.PBDragButton.PanelLocations.plNone
        Me.Ex_BlankPowerData.PlacedTop = CType(0, Integer)
        Me.Ex_BlankPowerData.Size = New System.Drawing.Size(115, 18)
        Me.Ex_BlankPowerData.StackOnLevel = CType(0, Short)
        Me.Ex_BlankPowerData.TabIndex = 185
        Me.Ex_BlankPowerData.Tag = "6"
        Me.Ex_BlankPowerData.tHeight = BRASADEX.TileHeights.TH_6
        Me.Ex_BlankPowerData.TileBottom = CType(0, Integer)
        Me.Ex_BlankPowerData.tLoadBar = False
        Me.ToolTip.SetToolTip(Me.Ex_BlankPowerData, "Power Access  / Data Tiles")
        Me.Ex_BlankPowerData.tType = BRASADEX.TileTypes.None_PT
        '
        'Ex_PowerData_PPB
        '
        Me.Ex_PowerData_PPB.ACADColor = "999"
        Me.Ex_PowerData_PPB.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_PowerData_PPB.BackgroundImage = CType(resources.GetObject("Ex_PowerData_PPB.BackgroundImage"), System.Drawing.Image)
        Me.Ex_PowerData_PPB.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_PowerData_PPB.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_PowerData_PPB.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_PowerData_PPB.Caption = "06'' H"
        Me.Ex_PowerData_PPB.Complete = False
        Me.Ex_PowerData_PPB.Index = CType(0, Short)
        Me.Ex_PowerData_PPB.Level = CType(0, Short)
        Me.Ex_PowerData_PPB.Location = New System.Drawing.Point(86, 134)
        Me.Ex_PowerData_PPB.Name = "Ex_PowerData_PPB"
        Me.Ex_PowerData_PPB.PanelLocation = DragButton.PBDragButton.PanelLocations.plNone
        Me.Ex_PowerData_PPB.PartNumber = Nothing
        Me.Ex_PowerData_PPB.Picture = CType(resources.GetObject("Ex_PowerData_PPB.Picture"), System.Drawing.Image)
        Me.Ex_PowerData_PPB.Place_Type = BRASADEX.TileTypes.None_PT
        Me.Ex_PowerData_PPB.Placeable = DragButton.PBDragButton.PlacementConstants.None
        Me.Ex_PowerData_PPB.Placed = False
        Me.Ex_PowerData_PPB.PlacedLeft = CType(0, Integer)
        Me.Ex_PowerData_PPB.PlacedLevel = CType(0, Short)
        Me.Ex_PowerData_PPB.PlacedLocation = DragButton.PBDragButton.PanelLocations.plNone
        Me.Ex_PowerData_PPB.PlacedTop = CType(0, Integer)
        Me.Ex_PowerData_PPB.Size = New System.Drawing.Size(115, 18)
        Me.Ex_PowerData_PPB.StackOnLevel = CType(0, Short)
        Me.Ex_PowerData_PPB.TabIndex = 182
        Me.Ex_PowerData_PPB.Tag = "6"
        Me.Ex_PowerData_PPB.tHeight = BRASADEX.TileHeights.TH_6
        Me.Ex_PowerData_PPB.TileBottom = CType(0, Integer)
        Me.Ex_PowerData_PPB.tLoadBar = False
        Me.ToolTip.SetToolTip(Me.Ex_PowerData_PPB, "Power Access  / Data Tiles")
        Me.Ex_PowerData_PPB.tType = BRASADEX.TileTypes.None_PT
        '
        'Ex_PowerData_NPPB
        '
        Me.Ex_PowerData_NPPB.ACADColor = "999"
        Me.Ex_PowerData_NPPB.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_PowerData_NPPB.BackgroundImage = CType(resources.GetObject("Ex_PowerData_NPPB.BackgroundImage"), System.Drawing.Image)
        Me.Ex_PowerData_NPPB.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_PowerData_NPPB.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_PowerData_NPPB.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_PowerData_NPPB.Caption = "06'' H"
        Me.Ex_PowerData_NPPB.Complete = False
        Me.Ex_PowerData_NPPB.Index = CType(0, Short)
        Me.Ex_PowerData_NPPB.Level = CType(0, Short)
        Me.Ex_PowerData_NPPB.Location = New System.Drawing.Point(86, 44)
        Me.Ex_PowerData_NPPB.Name = "Ex_PowerData_NPPB"
        Me.Ex_PowerData_NPPB.PanelLocation = DragButton.PBDragButton.PanelLocations.plNone
        Me.Ex_PowerData_NPPB.PartNumber = Nothing
        Me.Ex_PowerData_NPPB.Picture = CType(resources.GetObject("Ex_PowerData_NPPB.Picture"), System.Drawing.Image)
        Me.Ex_PowerData_NPPB.Place_Type = BRASADEX.TileTypes.None_PT
        Me.Ex_PowerData_NPPB.Placeable = DragButton.PBDragButton.PlacementConstants.None
        Me.Ex_PowerData_NPPB.Placed = False
        Me.Ex_PowerData_NPPB.PlacedLeft = CType(0, Integer)
        Me.Ex_PowerData_NPPB.PlacedLevel = CType(0, Short)
        Me.Ex_PowerData_NPPB.PlacedLocation = DragButton.PBDragButton.PanelLocations.plNone
        Me.Ex_PowerData_NPPB.PlacedTop = CType(0, Integer)
        Me.Ex_PowerData_NPPB.Size = New System.Drawing.Size(115, 18)
        Me.Ex_PowerData_NPPB.StackOnLevel = CType(0, Short)
        Me.Ex_PowerData_NPPB.TabIndex = 181
        Me.Ex_PowerData_NPPB.Tag = "6"
        Me.Ex_PowerData_NPPB.tHeight = BRASADEX.TileHeights.TH_6
        Me.Ex_PowerData_NPPB.TileBottom = CType(0, Integer)
        Me.Ex_PowerData_NPPB.tLoadBar = False
        Me.ToolTip.SetToolTip(Me.Ex_PowerData_NPPB, "Power Access  / Data Tiles")
        Me.Ex_PowerData_NPPB.tType = BRASADEX.TileTypes.None_PT
        '
        'Ex_Window36
        '
        Me.Ex_Window36.ACADColor = "999"
        Me.Ex_Window36.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Window36.BackgroundImage = CType(resources.GetObject("Ex_Window36.BackgroundImage"), System.Drawing.Image)
        Me.Ex_Window36.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_Window36.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Window36.Caption = "36'' H"
        Me.Ex_Window36.Complete = False
        Me.Ex_Window36.Index = CType(0, Short)
        Me.Ex_Window36.Level = CType(0, Short)
        Me.Ex_Window36.Location = New System.Drawing.Point(151, 214)
        Me.Ex_Window36.Name = "Ex_Window36"
        Me.Ex_Window36.PanelLocation = DragButton.PBDragButton.PanelLocations.plNone
        Me.Ex_Window36.PartNumber = Nothing
        Me.Ex_Window36.Picture = CType(resources.GetObject("Ex_Window36.Picture"), System.Drawing.Image)
        Me.Ex_Window36.Place_Type = BRASADEX.TileTypes.None_PT
        Me.Ex_Window36.Placeable = DragButton.PBDragButton.PlacementConstants.None
        Me.Ex_Window36.Placed = False
        Me.Ex_Window36.PlacedLeft = CType(0, Integer)
        Me.Ex_Window36.PlacedLevel = CType(0, Short)
        Me.Ex_Window36.PlacedLocation = DragButton.PBDragButton.PanelLocations.plNone
        Me.Ex_Window36.PlacedTop = CType(0, Integer)
        Me.Ex_Window36.Size = New System.Drawing.Size(115, 108)
        Me.Ex_Window36.StackOnLevel = CType(0, Short)
        Me.Ex_Window36.TabIndex = 11
        Me.Ex_Window36.Tag = "36"
        Me.Ex_Window36.tHeight = BRASADEX.TileHeights.TH_36
        Me.Ex_Window36.TileBottom = CType(0, Integer)
        Me.Ex_Window36.tLoadBar = False
        Me.ToolTip.SetToolTip(Me.Ex_Window36, "Window Tiles")
        Me.Ex_Window36.tType = BRASADEX.TileTypes.None_PT
        '
        'Ex_Window30
        '
        Me.Ex_Window30.ACADColor = "999"
        Me.Ex_Window30.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Window30.BackgroundImage = CType(resources.GetObject("Ex_Window30.BackgroundImage"), System.Drawing.Image)
        Me.Ex_Window30.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_Window30.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Window30.Caption = "30'' H"
        Me.Ex_Window30.Complete = False
        Me.Ex_Window30.Index = CType(0, Short)
        Me.Ex_Window30.Level = CType(0, Short)
        Me.Ex_Window30.Location = New System.Drawing.Point(151, 33)
        Me.Ex_Window30.Name = "Ex_Window30"
        Me.Ex_Window30.PanelLocation = DragButton.PBDragButton.PanelLocations.plNone
        Me.Ex_Window30.PartNumber = Nothing
        Me.Ex_Window30.Picture = CType(resources.GetObject("Ex_Window30.Picture"), System.Drawing.Image)
        Me.Ex_Window30.Place_Type = BRASADEX.TileTypes.None_PT
        Me.Ex_Window30.Placeable = DragButton.PBDragButton.PlacementConstants.None
        Me.Ex_Window30.Placed = False
        Me.Ex_Window30.PlacedLeft = CType(0, Integer)
        Me.Ex_Window30.PlacedLevel = CType(0, Short)
        Me.Ex_Window30.PlacedLocation = DragButton.PBDragButton.PanelLocations.plNone
        Me.Ex_Window30.PlacedTop = CType(0, Integer)
        Me.Ex_Window30.Size = New System.Drawing.Size(115, 90)
        Me.Ex_Window30.StackOnLevel = CType(0, Short)
        Me.Ex_Window30.TabIndex = 10
        Me.Ex_Window30.Tag = "30"
        Me.Ex_Window30.tHeight = BRASADEX.TileHeights.TH_30
        Me.Ex_Window30.TileBottom = CType(0, Integer)
        Me.Ex_Window30.tLoadBar = False
        Me.ToolTip.SetToolTip(Me.Ex_Window30, "Window Tiles")
        Me.Ex_Window30.tType = BRASADEX.TileTypes.None_PT
        '
        'Ex_Window24
        '
        Me.Ex_Window24.ACADColor = "999"
        Me.Ex_Window24.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Window24.BackgroundImage = CType(resources.GetObject("Ex_Window24.BackgroundImage"), System.Drawing.Image)
        Me.Ex_Window24.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_Window24.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Window24.Caption = "24'' H"
        Me.Ex_Window24.Complete = False
        Me.Ex_Window24.Index = CType(0, Short)
        Me.Ex_Window24.Level = CType(0, Short)
        Me.Ex_Window24.Location = New System.Drawing.Point(21, 250)
        Me.Ex_Window24.Name = "Ex_Window24"
        Me.Ex_Window24.PanelLocation = DragButton.PBDragButton.PanelLocations.plNone
        Me.Ex_Window24.PartNumber = Nothing
        Me.Ex_Window24.Picture = CType(resources.GetObject("Ex_Window24.Picture"), System.Drawing.Image)
        Me.Ex_Window24.Place_Type = BRASADEX.TileTypes.None_PT
        Me.Ex_Window24.Placeable = DragButton.PBDragButton.PlacementConstants.None
        Me.Ex_Window24.Placed = False
        Me.Ex_Window24.PlacedLeft = CType(0, Integer)
        Me.Ex_Window24.PlacedLevel = CType(0, Short)
        Me.Ex_Window24.PlacedLocation = DragButton.PBDragButton.PanelLocations.plNone
        Me.Ex_Window24.PlacedTop = CType(0, Integer)
        Me.Ex_Window24.Size = New System.Drawing.Size(115, 72)
        Me.Ex_Window24.StackOnLevel = CType(0, Short)
        Me.Ex_Window24.TabIndex = 9
        Me.Ex_Window24.Tag = "24"
        Me.Ex_Window24.tHeight = BRASADEX.TileHeights.TH_24
        Me.Ex_Window24.TileBottom = CType(0, Integer)
        Me.Ex_Window24.tLoadBar = False
        Me.ToolTip.SetToolTip(Me.Ex_Window24, "Window Tiles")
        Me.Ex_Window24.tType = BRASADEX.TileTypes.None_PT
        '
        'Ex_Window18
        '
        Me.Ex_Window18.ACADColor = "999"
        Me.Ex_Window18.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Window18.BackgroundImage = CType(resources.GetObject("Ex_Window18.BackgroundImage"), System.Drawing.Image)
        Me.Ex_Window18.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_Window18.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Window18.Caption = "18'' H"
        Me.Ex_Window18.Complete = False
        Me.Ex_Window18.Index = CType(0, Short)

    End Sub

End Class
