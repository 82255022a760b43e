Imports IXLEZO
Imports DragButton.PBDragButton

Public Class ComposeTests
    <Fact>
    Public Sub EachKindOfBaseFrameIsDrawnWithItsPartNumberAndHeight()
        ' Each pair names a palette item and the PanelTypes that cPanel(0) must have after it is
        ' clicked; every click replaces the base, so index 0 is checked each time.
        Dim kinds = {("Ex_SSBaseFrame_4", cOBMEVEXPanel.PanelTypes.System_Frame), ("Ex_FBaseFrame2", cOBMEVEXPanel.PanelTypes.Filler_Frame),
                     ("Ex_RawFrame8", cOBMEVEXPanel.PanelTypes.Raw_Frame), ("Ex_FHSFrame8", cOBMEVEXPanel.PanelTypes.FullHeight_Frame),
                     ("Ex_FHFFrame8", cOBMEVEXPanel.PanelTypes.FullHeight_Filler_Frame), ("Ex_Door", cOBMEVEXPanel.PanelTypes.System_Door),
                     ("Ex_FullHeightDoor", cOBMEVEXPanel.PanelTypes.FullHeight_Door), ("Ex_SlidingDoorL", cOBMEVEXPanel.PanelTypes.System_Sliding_Door)}
        Builder.Run(Sub(f)
                        For Each k In kinds
                            Click(f, k.Item1)
                            Dim p As cOBMEVEXPanel = mDeclare.cPanel(0)
                            Assert.Equal(k.Item2, p.Type)
                            ' And (not AndAlso) evaluates all three parts; k.Item1 in the message
                            ' names the frame that failed.
                            Assert.True(p.Visible And mDeclare.Outsidepanel(0).Visible And mDeclare.Insidepanel(0).Visible, k.Item1)
                            Assert.False(String.IsNullOrEmpty(p.PartNumber), k.Item1)
                            Assert.Equal(p.PartNumber, Field(Of Label)(f, "lblFrame0PN").Text)
                            ' The base height label shows the panel's pHeightSTR text unchanged.
                            Assert.Equal(p.pHeightSTR, Field(Of Label)(f, "lblBaseHeight").Text)
                        Next
                    End Sub)
    End Sub

    <Fact>
    Public Sub StackersStackOnTheBaseUpToTwoAndComeOffAgain()
        Builder.Run(Sub(f)
                        Click(f, "Ex_SSBaseFrame_4")
                        ' The base height is taken as an Integer so the expected totals below can
                        ' be summed.
                        Dim baseHeight As Integer = CInt(mDeclare.cPanel(0).pHeightSTR)
                        Click(f, "Ex_Stacker1")
                        Click(f, "Ex_Stacker2")
                        ' cPanel(1) holds the first stacker, so cPanel(2) is the second one
                        ' stacked.
                        Assert.Equal(2, mDeclare.cPanel(0).StackOnCount)
                        Assert.Equal(cOBMEVEXPanel.PanelTypes.System_Stacker_Frame, mDeclare.cPanel(2).Type)
                        ' Stacker1 adds 12 and Stacker2 adds 18; on a base of height h the label
                        ' reads h + 30.
                        Assert.Equal(CStr(baseHeight + 12 + 18), Field(Of Label)(f, "lblTotalHeight").Text)
                        Click(f, "Ex_Stacker1")
                        ' A third stacker is refused, so the count stays at two.
                        Assert.Equal(2, mDeclare.cPanel(0).StackOnCount)

                        ' mnuRemoveTop takes off the last one stacked, Stacker2, which leaves h +
                        ' 12.
                        Field(Of ToolStripMenuItem)(f, "mnuRemoveTop").PerformClick()
                        Assert.Equal(1, mDeclare.cPanel(0).StackOnCount)
                        Assert.Equal(CStr(baseHeight + 12), Field(Of Label)(f, "lblTotalHeight").Text)
                        Field(Of ToolStripMenuItem)(f, "mnuCRemoveAll").PerformClick()
                        Assert.Equal(0, mDeclare.cPanel(0).StackOnCount)
                        Assert.Equal(CStr(baseHeight), Field(Of Label)(f, "lblTotalHeight").Text)
                    End Sub)
    End Sub

    ''' <summary>
    ''' A Filler base refuses Stacker1 but takes Stacker4, and the 8 base with one Stacker1 already
    ''' stands at the 97'' limit.
    ''' </summary>
    <Fact>
    Public Sub OnlyStackersOfTheBaseTypeFitAndNonePast97Inches()
        Builder.Run(Sub(f)
                        Click(f, "Ex_FBaseFrame2")
                        Click(f, "Ex_Stacker1")
                        Assert.Equal(0, mDeclare.cPanel(0).StackOnCount)
                        Click(f, "Ex_Stacker4")
                        Assert.Equal(1, mDeclare.cPanel(0).StackOnCount)

                        Click(f, "Ex_SSBaseFrame_8")
                        Click(f, "Ex_Stacker1")
                        ' The total is exactly 97 here, so a second Stacker1 would go past the
                        ' limit.
                        Assert.Equal("97", Field(Of Label)(f, "lblTotalHeight").Text)
                        Click(f, "Ex_Stacker1")
                        ' The count is still 1, below the limit of two, so this refusal comes from
                        ' the height, as the status text says.
                        Assert.Equal(1, mDeclare.cPanel(0).StackOnCount)
                        Assert.Equal("97'' is the maximum height of panel frame.", Field(Of StatusStrip)(f, "StatusBar").Items(0).Text)
                    End Sub)
    End Sub

    ''' <summary>
    ''' Tiles dropped at Slot positions land on the matching face and take that face's colour rule:
    ''' the outside fabric takes the swatch colour and the inside veneer takes tileColorWood.
    ''' </summary>
    <Fact>
    Public Sub TilesDraggedOntoEachFaceSnapIntoPlace()
        Builder.Run(Sub(f)
                        Click(f, "Ex_SSBaseFrame_8")
                        DragTile(f, "ex_Acoustic12", Slot(3))
                        DragTile(f, "Ex_Veneer24", Slot(8, inside:=True))
                        Dim tiles = PlacedTiles()
                        Assert.Equal(2, tiles.Count)
                        Dim fabric = tiles.Single(Function(t) t.tType = BRASADEX.TileTypes.Acoustic)
                        Assert.Equal(PanelLocations.Outside, fabric.PanelLocation)
                        Assert.Equal(Slot(3), fabric.Location)
                        ' Traced from the shown code: the 12 acoustic tile dropped at level 3 gets
                        ' the part number ATxx02.
                        Assert.Equal("ATxx02", fabric.PartNumber)
                        Assert.Equal(Field(Of ToolStripStatusLabel)(f, "picStatusBarColor").BackColor, fabric.ButtonColor)
                        Dim wood = tiles.Single(Function(t) t.tType = BRASADEX.TileTypes.Veneer)
                        Assert.Equal(PanelLocations.Inside, wood.PanelLocation)
                        Assert.Equal(Slot(8, inside:=True), wood.Location)
                        Assert.Equal(mDeclare.cColor.tileColorWood, wood.ButtonColor)

                        ' A window gets one back tile on the inside face, also when it is dropped on its row again.
                        DragTile(f, "Ex_Window12", Slot(10))
                        ' Dropping the placed window on its own row again must not add a second
                        ' back tile.
                        DragTile(f, PlacedTiles().Single(Function(t) t.tType = BRASADEX.TileTypes.Window), Slot(10))
                        Assert.Single(PlacedTiles(), Function(t) t.tType = BRASADEX.TileTypes.Window_Back)
                    End Sub)
    End Sub

    <Fact>
    Public Sub ATileDroppedOffTheFrameOrOnAnotherIsRefused()
        Builder.Run(Sub(f)
                        Click(f, "Ex_SSBaseFrame_8")
                        ' The point is on level 3's row but 40 pixels right of the face's left
                        ' edge that Slot uses, and the drop is refused.
                        DragTile(f, "ex_Acoustic12", New Point(mDeclare.outsidePanelLeft + 40, Slot(3).Y))
                        Assert.Empty(PlacedTiles())
                        DragTile(f, "ex_Acoustic12", Slot(3))
                        ' Level 3 is already taken, so this second tile is refused.
                        DragTile(f, "ex_Acoustic24", Slot(3))
                        Assert.Single(PlacedTiles())
                    End Sub)
    End Sub

    <Fact>
    Public Sub CtrlClickOnAFaceInsertsTheLastTile()
        Builder.Run(Sub(f)
                        Click(f, "Ex_SSBaseFrame_8")
                        DragTile(f, "ex_Acoustic12", Slot(2))
                        ' Ctrl is held from here until the KeyUp below; the mouse down happens
                        ' while it is held.
                        Raise(f, "OnKeyDown", New KeyEventArgs(Keys.ControlKey Or Keys.Control))
                        Dim face As Control = Field(Of Control)(f, "OutsidePanel_0")
                        ' The pointer over the face at the height of level 6.
                        Dim y As Integer = Slot(6).Y - face.Top - mDeclare.panelTop + 10
                        Raise(face, "OnMouseMove", Mouse(20, y, MouseButtons.None))
                        Raise(face, "OnMouseDown", Mouse(20, y))
                        Raise(f, "OnKeyUp", New KeyEventArgs(Keys.ControlKey))
                        Dim tiles = PlacedTiles()
                        Assert.Equal(2, tiles.Count)
                        Assert.All(tiles, Sub(t) Assert.Equal(BRASADEX.TileTypes.Acoustic, t.tType))
                        ' The inserted tile snaps to level 6's top, not to the pointer's Y.
                        Assert.Equal(Slot(6).Y, tiles.Last().Top)
                    End Sub)
    End Sub

    ''' <summary>
    ''' mnuDefaultToTile copies the tile colour to the swatch and mnuTileToDefault does the reverse;
    ''' mnuMatch mirrors the outside tiles to the inside face; delete removes one tile and clear all
    ''' removes every tile.
    ''' </summary>
    <Fact>
    Public Sub TheTileMenuDeletesAndSwapsColoursAndTheFrameMenuClearsAndMatches()
        Builder.Run(Sub(f)
                        Click(f, "Ex_SSBaseFrame_8")
                        DragTile(f, "ex_Acoustic12", Slot(2))
                        DragTile(f, "Ex_Veneer24", Slot(7))
                        Dim fabric = PlacedTiles().First()
                        Dim swatch = Field(Of ToolStripStatusLabel)(f, "picStatusBarColor")

                        Raise(fabric, "OnMouseDown", Mouse(5, 5, MouseButtons.Right))
                        ' The colour is set after the right click, so the menu acts on this tile.
                        fabric.ButtonColor = Color.Red
                        Field(Of ToolStripMenuItem)(f, "mnuDefaultToTile").PerformClick()
                        ' ToArgb is compared because Color equality also compares names, so
                        ' Color.Red and an equal ARGB value from another source would differ.
                        Assert.Equal(Color.Red.ToArgb(), swatch.BackColor.ToArgb())
                        swatch.BackColor = Color.Green
                        Field(Of ToolStripMenuItem)(f, "mnuTileToDefault").PerformClick()
                        Assert.Equal(Color.Green.ToArgb(), fabric.ButtonColor.ToArgb())

                        Field(Of ToolStripMenuItem)(f, "mnuMatch").PerformClick()
                        ' The two outside tiles are copied to the inside face: 2 tiles become 4,
                        ' and 2 of them are inside.
                        Assert.Equal(4, PlacedTiles().Count)
                        Assert.Equal(2, PlacedTiles().Where(Function(t) t.PanelLocation = PanelLocations.Inside).Count())

                        Raise(fabric, "OnMouseDown", Mouse(5, 5, MouseButtons.Right))
                        Field(Of ToolStripMenuItem)(f, "mnuDeleteTile").PerformClick()
                        ' Only the right-clicked fabric tile is removed, so 3 tiles remain.
                        Assert.False(fabric.Placed)
                        Assert.Equal(3, PlacedTiles().Count)

                        Field(Of ToolStripMenuItem)(f, "mnuClearAll").PerformClick()
                        Assert.Empty(PlacedTiles())
                    End Sub)
    End Sub

    <Fact>
    Public Sub AFullHeightStackerPlacesTheChosenFullHeightTilesLeftAndRight()
        Builder.Run(Sub(f)
                        Click(f, "Ex_FHSFrame8")
                        ' The options window opened by the full-height stacker is answered with
                        ' optVeneerFabric, which puts veneer on the left and fabric on the right.
                        Later(Of frmFullHeightOptions)(Sub(d)
                                                          d.optVeneerFabric.Checked = True
                                                          d.btOK.PerformClick()
                                                      End Sub)
                        Click(f, "Ex_Stacker10")
                        Assert.Equal(1, mDeclare.cPanel(0).StackOnCount)
                        Dim tiles = PlacedTiles()
                        Assert.Equal(2, tiles.Count)
                        Dim left = tiles.Single(Function(t) t.PanelLocation = PanelLocations.Left)
                        Dim right = tiles.Single(Function(t) t.PanelLocation = PanelLocations.Right)
                        Assert.Equal(BRASADEX.TileTypes.FullHeight_Veneer, left.tType)
                        Assert.Equal(BRASADEX.TileTypes.FullHeight_Fabric, right.tType)
                        ' The left tile sits at the outside face's X and the right tile at the
                        ' inside face's X, at the same top.
                        Assert.Equal(mDeclare.outsidePanelLeft, left.Left)
                        Assert.Equal(mDeclare.insidePanelLeft, right.Left)
                        Assert.Equal(left.Top, right.Top)
                        ' The top is above the outside face's top in form coordinates
                        ' (Outsidepanel(0).Top + panelTop), because the tiles span the stacker
                        ' too.
                        Assert.True(left.Top < mDeclare.Outsidepanel(0).Top + mDeclare.panelTop)
                    End Sub)
    End Sub
End Class
