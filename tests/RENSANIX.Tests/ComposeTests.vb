Imports RENSANIX
Imports RENSANIX.cCAPPanel
Imports DragButton.PBDragButton

Public Class ComposeTests
    <Fact>
    Public Sub StackersStackOnTheBaseUpToTwoAndComeOffAgain()
        Builder.Run(Sub(f)
                        Base(f, "Ex_SSBaseFrame_1")
                        ' Ex_AddFrame_3 adds an 8'' stacker and Ex_AddFrame_4 a 16'' one. They
                        ' take cPanel(1) and cPanel(2) in the order they are added, and the second
                        ' one's faces are at index 2.
                        Click(f, "Ex_AddFrame_3")
                        Click(f, "Ex_AddFrame_4")
                        Assert.Equal(2, mDeclare.cPanel(0).StackOnCount)
                        Assert.Equal((PanelTypes.Stacker, PanelHeights.PH_8), (mDeclare.cPanel(1).Type, mDeclare.cPanel(1).pHeight))
                        Assert.Equal((PanelTypes.Stacker, PanelHeights.PH_16), (mDeclare.cPanel(2).Type, mDeclare.cPanel(2).pHeight))
                        Assert.True(mDeclare.Outsidepanel(2).Visible And mDeclare.Insidepanel(2).Visible)
                        Assert.Equal("CSFRxx16", Field(Of Label)(f, "lblFrame2PN").Text)
                        ' The base is 42'' tall, so 42 + 8 + 16 = 66. After the top stacker is
                        ' removed the height is 42 + 8 = 50, and after all stackers are removed
                        ' only the base's 42 is left.
                        Assert.Equal("66", Field(Of Label)(f, "lblTotalHeight").Text)
                        ' A third stacker is refused: the count stays at 2 and the status bar
                        ' explains why.
                        Click(f, "Ex_AddFrame_3")
                        Assert.Equal(2, mDeclare.cPanel(0).StackOnCount)
                        Assert.Equal("A maximum of two Stacker Frames can be added.", StatusText(f))

                        ' mnuRemoveTop removes only the last stacker added, the 16'' one, and
                        ' hides its faces. mnuCRemoveAll then removes what is left.
                        Field(Of ToolStripMenuItem)(f, "mnuRemoveTop").PerformClick()
                        Assert.Equal(1, mDeclare.cPanel(0).StackOnCount)
                        Assert.False(mDeclare.Outsidepanel(2).Visible)
                        Assert.Equal("50", Field(Of Label)(f, "lblTotalHeight").Text)
                        Field(Of ToolStripMenuItem)(f, "mnuCRemoveAll").PerformClick()
                        Assert.Equal(0, mDeclare.cPanel(0).StackOnCount)
                        Assert.Equal("42", Field(Of Label)(f, "lblTotalHeight").Text)
                    End Sub)
    End Sub

    <Fact>
    Public Sub StackersNeedABaseStayUnder98InchesAndNoneGoesOnGlass()
        Builder.Run(Sub(f)
                        ' With no base frame there is nothing to stack on, so the click only sets
                        ' the status text.
                        Click(f, "Ex_AddFrame_3")
                        Assert.Equal("Select base frame first.", StatusText(f))
                        Assert.Equal(0, mDeclare.cPanel(0).StackOnCount)

                        Base(f, "Ex_SSBaseFrame_4")
                        Click(f, "Ex_AddFrame_4")
                        ' 66'' and 16'': a 24'' glass frame would pass 98''.
                        Click(f, "Ex_AddFrame_2")
                        Assert.Equal(1, mDeclare.cPanel(0).StackOnCount)
                        Assert.Equal("98'' is the maximum height of panel frame.", StatusText(f))
                        ' 98 - 66 - 16 leaves exactly 16'', which this glass stacker fills. It
                        ' lands in cPanel(2) as a Glass_Stacker, and the total reaches the 98''
                        ' limit.
                        Click(f, "Ex_AddFrame_1")
                        Assert.Equal("98", Field(Of Label)(f, "lblTotalHeight").Text)
                        Assert.Equal(PanelTypes.Glass_Stacker, mDeclare.cPanel(2).Type)

                        ' The new 34'' base replaces the stacked frame. Ex_AddFrame_0 puts a glass
                        ' frame on it, and the stacker that follows is refused, so the count stays
                        ' at 1.
                        Base(f, "Ex_SSBaseFrame_0")
                        Click(f, "Ex_AddFrame_0")
                        Click(f, "Ex_AddFrame_3")
                        Assert.Equal(1, mDeclare.cPanel(0).StackOnCount)
                        Assert.Equal("Can not be added on glass frame.", StatusText(f))
                    End Sub)
    End Sub

    <Fact>
    Public Sub TilesOfEachPaletteGroupSnapIntoTheirPlacesOnEitherFace()
        ' Each tuple holds the palette button, the level to drop on, whether the drop is on the
        ' inside face, and the expected tile type and part number.
        Dim drops = {("Ex_Fabric_3", 1, False, CAPPAD.TileTypes.Fabric_Tackable, "CTTxx28"),
                     ("Ex_Power0", 2, False, CAPPAD.TileTypes.Power_Data, "CPDTxx8"),
                     ("Ex_Markboard_1", 4, False, CAPPAD.TileTypes.Markerboard, "CMTxx16"),
                     ("Ex_Slat_0", 5, False, CAPPAD.TileTypes.Slatwall, "CSWTxx8"),
                     ("Ex_WoodSet_5", 2, True, CAPPAD.TileTypes.LaminateSet, "CLTSxx36"),
                     ("Ex_Wood_0", 3, True, CAPPAD.TileTypes.Laminate, "CLTxx8"),
                     ("Ex_Steel1", 5, True, CAPPAD.TileTypes.Steel, "SSTxx16")}
        Builder.Run(Sub(f)
                        Base(f, "Ex_SSBaseFrame_4")
                        For Each d In drops
                            DragTile(f, d.Item1, Slot(d.Item2, d.Item3))
                            ' The last placed tile is the one just dropped, because the tiles come
                            ' back in placing order.
                            Dim t As CAPPAD = PlacedTiles().Last()
                            Assert.Equal((d.Item4, d.Item5), (t.Type, t.PartNumber))
                            Assert.Equal(If(d.Item3, PanelLocations.Inside, PanelLocations.Outside), t.PanelLocation)
                            Assert.Equal(Slot(d.Item2, d.Item3), t.Location)
                        Next
                        Assert.Equal(drops.Length, PlacedTiles().Count)
                        Dim fabric = PlacedTiles().First()
                        ' The fabric tile takes its colour from the status-bar swatch, while the
                        ' laminate tile gets the fixed panelColorLaminate.
                        Assert.Equal(Field(Of ToolStripStatusLabel)(f, "picStatusBarColor").BackColor, fabric.ButtonColor)
                        Assert.Equal(mDeclare.cColor.panelColorLaminate, PlacedTiles().Single(Function(t) t.Type = CAPPAD.TileTypes.Laminate).ButtonColor)
                    End Sub)
    End Sub

    <Fact>
    Public Sub ATileOffTheFrameOverAnotherOrBelowItsHeightIsRefused()
        Builder.Run(Sub(f)
                        Base(f, "Ex_SSBaseFrame_4")
                        ' An x 40 pixels right of outsidepanelleft at level 3's height is a point
                        ' off the frame, so nothing is placed.
                        DragTile(f, "Ex_Fabric_0", New Point(mDeclare.outsidepanelleft + 40, Slot(3).Y))
                        Assert.Empty(PlacedTiles())
                        ' Only a 28'' tile fills the place at the bottom.
                        DragTile(f, "Ex_Fabric_0", Slot(1))
                        Assert.Empty(PlacedTiles())
                        DragTile(f, "Ex_Fabric_0", Slot(2))
                        ' A second fabric tile at level 3 would overlap the 28'' tile already at
                        ' level 2, so it is refused.
                        DragTile(f, "Ex_Fabric_1", Slot(3))
                        Assert.Single(PlacedTiles())
                        Assert.False(mDeclare.cTile(1).Visible)
                    End Sub)
    End Sub

    <Fact>
    Public Sub CtrlClickOnAFaceInsertsTheLastTile()
        Builder.Run(Sub(f)
                        Base(f, "Ex_SSBaseFrame_4")
                        DragTile(f, "Ex_Fabric_0", Slot(2))
                        Dim face As Control = Field(Of Control)(f, "InsidePanelRaceway")
                        Key(face, Keys.ControlKey, down:=True)
                        ' The pointer over the face at the height of level 4.
                        Dim y As Integer = Slot(4).Y - face.Top - mDeclare.panelTop + 12
                        Raise(face, "OnMouseMove", Mouse(20, y, MouseButtons.None))
                        Raise(face, "OnMouseDown", Mouse(20, y))
                        Key(face, Keys.ControlKey, down:=False)
                        Dim tiles = PlacedTiles()
                        Assert.Equal(2, tiles.Count)
                        Assert.All(tiles, Sub(t) Assert.Equal(CAPPAD.TileTypes.Fabric_Tackable, t.Type))
                        Assert.Equal(Slot(4), tiles.Last().Location)
                        ' The inserted tile opens the tile pop-up, with the colour item of a fabric tile.
                        Raise(tiles.Last(), "OnMouseDown", Mouse(5, 5, MouseButtons.Right))
                        Assert.Same(Field(Of ContextMenuStrip)(f, "mnuPopupTile"), tiles.Last().ContextMenuStrip)
                        Assert.True(Field(Of ToolStripMenuItem)(f, "mnuTileColor").Available)
                    End Sub)
    End Sub

    <Fact>
    Public Sub TheTileMenuDeletesAndSwapsColoursAndTheFrameMenuClearsAndMatches()
        Builder.Run(Sub(f)
                        Base(f, "Ex_SSBaseFrame_4")
                        DragTile(f, "Ex_Fabric_0", Slot(2))
                        DragTile(f, "Ex_Wood_0", Slot(3))
                        Dim fabric = PlacedTiles().First()
                        Dim swatch = Field(Of ToolStripStatusLabel)(f, "picStatusBarColor")

                        Raise(fabric, "OnMouseDown", Mouse(5, 5, MouseButtons.Right))
                        Assert.True(Field(Of ToolStripMenuItem)(f, "mnuTileColor").Available)
                        ' Colours are compared by ToArgb, because Color equality also compares
                        ' names, and a named Color.Red does not equal an unnamed colour with the
                        ' same value.
                        fabric.ButtonColor = Color.Red
                        Field(Of ToolStripMenuItem)(f, "mnuDefaultToTile").PerformClick()
                        Assert.Equal(Color.Red.ToArgb(), swatch.BackColor.ToArgb())
                        swatch.BackColor = Color.Green
                        Field(Of ToolStripMenuItem)(f, "mnuTileToDefault").PerformClick()
                        Assert.Equal(Color.Green.ToArgb(), fabric.ButtonColor.ToArgb())

                        ' mnuMatch copies the two outside tiles onto the inside face: 2 tiles
                        ' become 4, and 2 of them are inside.
                        Field(Of ToolStripMenuItem)(f, "mnuMatch").PerformClick()
                        Assert.Equal(4, PlacedTiles().Count)
                        Assert.Equal(2, PlacedTiles().Where(Function(t) t.PanelLocation = PanelLocations.Inside).Count())

                        Raise(fabric, "OnMouseDown", Mouse(5, 5, MouseButtons.Right))
                        ' The right-button press first makes the fabric tile the one the tile menu
                        ' deletes. It ends unplaced, and 3 of the 4 tiles remain.
                        Field(Of ToolStripMenuItem)(f, "mnuDeleteTile").PerformClick()
                        Assert.False(fabric.Placed)
                        Assert.Equal(3, PlacedTiles().Count)

                        Field(Of ToolStripMenuItem)(f, "mnuClearAll").PerformClick()
                        Assert.Empty(PlacedTiles())
                    End Sub)
    End Sub

    <Fact>
    Public Sub TheOptionsMenuAndThePopupEnableWhatTheFrameHas()
        Builder.Run(Sub(f)
                        Dim popup = Field(Of ContextMenuStrip)(f, "mnuPopupPanel")
                        Dim options = Field(Of ToolStripMenuItem)(f, "mnuOptions")
                        Base(f, "Ex_SSBaseFrame_4")
                        ' Raising OnOpening runs the pop-up's enabling code without showing the
                        ' menu.
                        Raise(popup, "OnOpening", New ComponentModel.CancelEventArgs())
                        ' With no tile placed, Clear All and Match are off in the pop-up and the menu.
                        Assert.False(Field(Of ToolStripMenuItem)(f, "mnuCClearAll").Enabled Or Field(Of ToolStripMenuItem)(f, "mnuClearAll").Enabled)
                        Assert.False(Field(Of ToolStripMenuItem)(f, "mnuMatch").Enabled)

                        DragTile(f, "Ex_Fabric_0", Slot(2))
                        ' Opening and closing the drop-down runs the Options menu's enabling code,
                        ' so the items now reflect the placed tile.
                        options.ShowDropDown()
                        options.HideDropDown()
                        Assert.True(Field(Of ToolStripMenuItem)(f, "mnuClearAll").Enabled)
                        Assert.True(Field(Of ToolStripMenuItem)(f, "mnuMatch").Enabled)
                    End Sub)
    End Sub
End Class
