' Manages the stacker frames stacked on a panel and the tiles placed on it in the panel builder
' form. Stackers always come off from the top: StackOn_Remove clears the tiles on the topmost
' level, gives that stacker back to its palette count, resets its panel slot, updates the height
' labels and shifts the design area. It also recomputes panelTop, the offset the placement checks
' add to turn panel coordinates into form coordinates. Placement goes through
' CheckIf_OK_ToPlaceTile, which runs the rule checks in a fixed order and passes the first
' failure, or success, to PlaceResult; most failing checks also post a red status message.
' SnapTileIntoPlace moves an accepted tile onto its level row and records it, while CanNotPlace
' resets a rejected one. Slot 0 of cPanel is the base frame and holds the stack count, slots 1
' upward are stackers, and 100 is the value the checks treat as no tile.
Partial Public Class frmPanelBuilder
    Inherits Form

    ''' <summary>
    ''' Always removes the topmost stacker, whose slot number equals the current stack count,
    ''' whatever index is passed. The index is used only to choose which inside panel's height the
    ''' design area shrinks by.
    ''' </summary>
    Public Sub StackOn_Remove(index As Integer)
        Dim i, j, StackCount As Integer

        ' The stack count lives on the base frame in slot 0, so stacker slots run from 1 to that
        ' count and the top one sits at slot StackCount.
        StackCount = cPanel(0).StackOnCount
        If StackCount = 0 Then Exit Sub

        ' Clears only placed tiles that were dropped on the level being removed, so tiles on lower
        ' stackers and on the base frame stay where they are.
        For i = 0 To nMaxTiles Step 1
            If (cTile(i).Placed) Then
                If cTile(i).StackOnLevel = StackCount Then
                    ClearTile(i)
                End If
            End If
        Next

        ' Each stacker type and height has its own palette counter label and image. The counter
        ' goes down by one and the palette image is put back, so that size can be chosen again.
        ' Combinations not listed here leave the palette unchanged.
        Select Case cPanel(StackCount).Type
            Case cOBMEVEXPanel.PanelTypes.Filler_Stacker_Frame
                Select Case cPanel(StackCount).pHeight
                    Case cOBMEVEXPanel.PanelHeights.PH_12
                        lblStackNumber(3).Text = (CInt(lblStackNumber(3).Text) - 1)
                        Ex_Stacker4.Image = My.Resources._12_Stacker_Filler
                    Case cOBMEVEXPanel.PanelHeights.PH_18
                        lblStackNumber(4).Text = (CInt(lblStackNumber(4).Text) - 1)
                        Ex_Stacker5.Image = My.Resources._18_Stacker_Filler
                    Case cOBMEVEXPanel.PanelHeights.PH_24
                        lblStackNumber(5).Text = (CInt(lblStackNumber(5).Text) - 1)
                        Ex_Stacker6.Image = My.Resources._24_Stacker_Filler
                End Select
            Case cOBMEVEXPanel.PanelTypes.FullHeight_Filler_Stacker_Frame
                Select Case cPanel(StackCount).pHeight
                    Case cOBMEVEXPanel.PanelHeights.PH_12
                        lblStackNumber(12).Text = (CInt(lblStackNumber(12).Text) - 1)
                        Ex_Stacker13.Image = My.Resources._24_Stacker_Filler
                    Case cOBMEVEXPanel.PanelHeights.PH_6
                        lblStackNumber(11).Text = (CInt(lblStackNumber(11).Text) - 1)
                        Ex_Stacker12.Image = My.Resources._12_Stacker_Filler
                End Select
            Case cOBMEVEXPanel.PanelTypes.System_Stacker_Frame
                Select Case cPanel(StackCount).pHeight
                    Case cOBMEVEXPanel.PanelHeights.PH_12
                        lblStackNumber(0).Text = (CInt(lblStackNumber(0).Text) - 1)
                        Ex_Stacker1.Image = My.Resources.Stack12
                    Case cOBMEVEXPanel.PanelHeights.PH_18
                        lblStackNumber(1).Text = (CInt(lblStackNumber(1).Text) - 1)
                        Ex_Stacker2.Image = My.Resources.Stack18
                    Case cOBMEVEXPanel.PanelHeights.PH_24
                        lblStackNumber(2).Text = (CInt(lblStackNumber(2).Text) - 1)
                        Ex_Stacker3.Image = My.Resources.Stack24
                End Select
            Case cOBMEVEXPanel.PanelTypes.FullHeight_Stacker_Frame
                Select Case cPanel(StackCount).pHeight
                    Case cOBMEVEXPanel.PanelHeights.PH_12
                        lblStackNumber(10).Text = (CInt(lblStackNumber(10).Text) - 1)
                        Ex_Stacker11.Image = My.Resources.Stack12
                    Case cOBMEVEXPanel.PanelHeights.PH_6
                        lblStackNumber(9).Text = (CInt(lblStackNumber(9).Text) - 1)
                        Ex_Stacker10.Image = My.Resources.Stack6
                End Select
            Case cOBMEVEXPanel.PanelTypes.Raw_stacker_Frame
                Select Case cPanel(StackCount).pHeight
                    Case cOBMEVEXPanel.PanelHeights.PH_12
                        lblStackNumber(6).Text = (CInt(lblStackNumber(6).Text) - 1)
                        Ex_Stacker7.Image = My.Resources.Stack12
                    Case cOBMEVEXPanel.PanelHeights.PH_18
                        lblStackNumber(7).Text = (CInt(lblStackNumber(7).Text) - 1)
                        Ex_Stacker8.Image = My.Resources.Stack18
                    Case cOBMEVEXPanel.PanelHeights.PH_24
                        lblStackNumber(8).Text = (CInt(lblStackNumber(8).Text) - 1)
                        Ex_Stacker9.Image = My.Resources.Stack24
                End Select
        End Select

        ' The slot is reset to zero height, hidden, no part number and type None, so later code
        ' that reads cPanel by stack count sees it as empty.
        cPanel(StackCount).pHeight = cOBMEVEXPanel.PanelHeights.PH_0

        Outsidepanel(StackCount).Visible = False
        Insidepanel(StackCount).Visible = False
        pnlPartnumber(StackCount).Visible = False
        cPanel(StackCount).PartNumber = ""
        cPanel(StackCount).Visible = False
        cPanel(StackCount).Type = cOBMEVEXPanel.PanelTypes.None

        ' After the count drops, the stack height label takes the height string of the stacker now
        ' on top, or "0" once the stack is empty.
        cPanel(0).StackOnCount = StackCount - 1
        If cPanel(0).StackOnCount > 0 Then
            lblStackHeight.Text = cPanel(cPanel(0).StackOnCount).pHeightSTR
        Else
            lblStackHeight.Text = "0"
        End If

        ' The total is the base height alone when there is no numeric stack height. Otherwise it
        ' is the sum: base "30" with stack "12" gives 42.
        If Not IsNumeric(lblStackHeight.Text) Or lblStackHeight.Text = "0" Then
            lblTotalHeight.Text = lblBaseHeight.Text
        Else
            lblTotalHeight.Text = CInt(lblStackHeight.Text) + CInt(lblBaseHeight.Text)
        End If

        cboTypes.Text = lblTotalHeight.Text
        ' Shown in parentheses, so with two stackers left the label reads "(2)".
        lblNumberOfStack.Text = "(" & cPanel(0).StackOnCount & ")"

        ' The type panel gets shorter by one stacker height and moves down by the same amount, so
        ' its bottom edge stays put while the top loses the removed frame.
        pnlType.Height = pnlType.Height - Insidepanel(index).Height
        pnlType.Top = pnlType.Top + Insidepanel(index).Height

        ' panelTop is the sum of the nested panels' tops. The placement checks add it to panel
        ' positions to compare them with tile positions, so it must be recomputed after every move
        ' of pnlType.
        panelTop = pnlDesign.Top + pnlGroup.Top + pnlType.Top
        pnlDesign.Refresh()
    End Sub

    ''' <summary>
    ''' The loop limit is read once when the For starts, so it runs once per stacker present at the
    ''' start. Each call removes whatever is topmost at that moment, which takes the stack down
    ''' level by level until it is empty.
    ''' </summary>
    Private Sub RemoveAllStackOns()
        If cPanel(0).StackOnCount = 0 Then Exit Sub
        Dim intCount As Integer

        For intCount = 1 To cPanel(0).StackOnCount Step 1
            StackOn_Remove(intCount)
        Next intCount
    End Sub

    ''' <summary>
    ''' Does nothing for unplaced tiles. For a placed tile it either sets the picture that matches
    ''' its type, or clears the picture when tile images are switched off.
    ''' </summary>
    Sub AssignTileImage(Index As Integer)
        If cTile(Index).Placed Then
            If boolViewImgOnTile Then
                Dim t As BRASADEX
                t = cTile(Index)

                ' The back variants of Window and Passage share the picture of their front tile.
                ' Marker, Passage and Window pick a picture by height; any other height leaves the
                ' current picture as it is.
                Select Case t.tType
                    Case BRASADEX.TileTypes.Acoustic
                        t.Picture = My.Resources.Acoustic
                    Case BRASADEX.TileTypes.BlankPowerData
                        t.Picture = Ex_BlankPowerData.Picture
                    Case BRASADEX.TileTypes.Fabric_Filler
                        t.Picture = My.Resources.Fab_filer
                    Case BRASADEX.TileTypes.FullHeight_Fabric
                        t.Picture = My.Resources.Fabric
                    Case BRASADEX.TileTypes.FullHeight_Veneer
                        t.Picture = My.Resources.veneer
                    Case BRASADEX.TileTypes.Laminate_SPL
                        t.Picture = My.Resources.Laminite
                    Case BRASADEX.TileTypes.Marker
                        Select Case t.tHeight
                            Case BRASADEX.TileHeights.TH_24
                                t.Picture = Marker24.Picture
                            Case BRASADEX.TileHeights.TH_30
                                t.Picture = Marker30.Picture
                            Case BRASADEX.TileHeights.TH_36
                                t.Picture = Marker36.Picture
                        End Select
                    Case BRASADEX.TileTypes.Painted_MDF
                        t.Picture = My.Resources.painted
                    Case BRASADEX.TileTypes.Passage, BRASADEX.TileTypes.Passage_Back
                        Select Case t.tHeight
                            Case BRASADEX.TileHeights.TH_12
                                t.Picture = Ex_Passage12.Picture
                            Case BRASADEX.TileHeights.TH_18
                                t.Picture = Ex_Passage18.Picture
                            Case BRASADEX.TileHeights.TH_24
                                t.Picture = Ex_Passage24.Picture
                            Case BRASADEX.TileHeights.TH_30
                                t.Picture = Ex_Passage30.Picture
                            Case BRASADEX.TileHeights.TH_36
                                t.Picture = Ex_Passage36.Picture
                        End Select
                    Case BRASADEX.TileTypes.Perforated_Steel
                        t.Picture = My.Resources.Perforated
                    Case BRASADEX.TileTypes.PowerAccess_NPPB
                        t.Picture = Ex_PowerAccess_NPPB.Picture
                    Case BRASADEX.TileTypes.PowerAccess_PPB
                        t.Picture = Ex_PowerAccess_PPB.Picture
                    Case BRASADEX.TileTypes.PowerData_NPPB
                        t.Picture = Ex_PowerData_NPPB.Picture
                    Case BRASADEX.TileTypes.PowerData_PPB
                        t.Picture = Ex_PowerData_PPB.Picture
                    Case BRASADEX.TileTypes.Slatwall
                        t.Picture = ex_Metal6.Picture
                    Case BRASADEX.TileTypes.Tackable
                        t.Picture = My.Resources.Fabric
                    Case BRASADEX.TileTypes.Veneer
                        t.Picture = My.Resources.veneer
                    Case BRASADEX.TileTypes.Window, BRASADEX.TileTypes.Window_Back
                        Select Case t.tHeight
                            Case BRASADEX.TileHeights.TH_12
                                t.Picture = Ex_Window12.Picture
                            Case BRASADEX.TileHeights.TH_18
                                t.Picture = Ex_Window18.Picture
                            Case BRASADEX.TileHeights.TH_24
                                t.Picture = Ex_Window24.Picture
                            Case BRASADEX.TileHeights.TH_30
                                t.Picture = Ex_Window30.Picture
                            Case BRASADEX.TileHeights.TH_36
                                t.Picture = Ex_Window36.Picture
                        End Select
                    ' A type with no picture leaves the method early, so the tile keeps whatever
                    ' picture it had.
                    Case Else
                        Exit Sub
                End Select
                t = Nothing
            Else
                ' With images turned off, placed tiles are shown without a picture.
                cTile(Index).Picture = Nothing
            End If
        End If
    End Sub

    ''' <summary>
    ''' Refreshes pictures for every tile slot from 0 to nMaxTiles. Unplaced tiles are skipped
    ''' inside AssignTileImage, so this is how a change of the image setting gets applied.
    ''' </summary>
    Private Sub AssignAllTileImage()
        Dim intCount As Integer

        For intCount = 0 To nMaxTiles Step 1
            AssignTileImage(intCount)
        Next intCount
    End Sub

    Private Sub ClearAllTiles()
        Dim i As Short

        ' Drops any tile held by a drag. 100 is the same value the placement checks compare
        ' against to mean no tile.
        Captured = False
        Captured_Index = 100

        For i = 0 To nMaxTiles
            ' A full-height fabric or veneer tile also removes a stacker, using the tile's stack
            ' level only as the index for shrinking the design area. StackOn_Remove itself always
            ' takes the topmost stacker.
            If cTile(i).tType = BRASADEX.TileTypes.FullHeight_Fabric Or cTile(i).tType = BRASADEX.TileTypes.FullHeight_Veneer Then
                StackOn_Remove(cTile(i).StackOnLevel)
            End If
            ' The extra parentheses make VB pass a copy of i, so the call cannot change the loop
            ' counter even if ClearTile takes its argument ByRef.
            ClearTile((i))
        Next i
    End Sub

    ''' <summary>
    ''' Moves the tile to the left edge of the inside or outside face and to the top of the row for
    ''' its level, then marks it placed and records where. Example: level 3 on the Right side goes
    ''' to insidePanelLeft and Tile_Level3.
    ''' </summary>
    Sub SnapTileIntoPlace(Index As Integer, TileLocation As DragButton.PBDragButton.PanelLocations)
        Dim t As BRASADEX

        t = cTile(Index)

        ' Full-height tiles come as Left and Right: left is the outside face, drawn on the left, and
        ' right the inside face.
        If TileLocation = DragButton.PBDragButton.PanelLocations.Insidepanel Or TileLocation = DragButton.PBDragButton.PanelLocations.Right Then
            ' Level 0 means the tile is over no valid row, and it returns before anything is
            ' marked placed. A level above 16 keeps the tile's current position but still goes on
            ' to be recorded as placed.
            Select Case t.Level
                Case 0
                    Exit Sub
                Case 1
                    t.Left = insidePanelLeft
                    t.Top = Tile_Level1
                Case 2
                    t.Left = insidePanelLeft
                    t.Top = Tile_Level2
                Case 3
                    t.Left = insidePanelLeft
                    t.Top = Tile_Level3
                Case 4
                    t.Left = insidePanelLeft
                    t.Top = Tile_Level4
                Case 5
                    t.Left = insidePanelLeft
                    t.Top = Tile_Level5
                Case 6
                    t.Left = insidePanelLeft
                    t.Top = Tile_Level6
                Case 7
                    t.Left = insidePanelLeft
                    t.Top = Tile_Level7
                Case 8
                    t.Left = insidePanelLeft
                    t.Top = Tile_Level8
                Case 9
                    t.Left = insidePanelLeft
                    t.Top = Tile_Level9
                Case 10
                    t.Left = insidePanelLeft
                    t.Top = Tile_Level10
                Case 11
                    t.Left = insidePanelLeft
                    t.Top = Tile_Level11
                Case 12
                    t.Left = insidePanelLeft
                    t.Top = Tile_Level12
                Case 13
                    t.Left = insidePanelLeft
                    t.Top = Tile_Level13
                Case 14
                    t.Left = insidePanelLeft
                    t.Top = Tile_Level14
                Case 15
                    t.Left = insidePanelLeft
                    t.Top = Tile_Level15
                Case 16
                    t.Left = insidePanelLeft
                    t.Top = Tile_Level16
            End Select
        ElseIf TileLocation = DragButton.PBDragButton.PanelLocations.Outsidepanel Or TileLocation = DragButton.PBDragButton.PanelLocations.Left Then
            Select Case t.Level
                Case 0
                    Exit Sub
                Case 1
                    t.Left = outsidePanelLeft
                    t.Top = Tile_Level1
                Case 2
                    t.Left = outsidePanelLeft
                    t.Top = Tile_Level2
                Case 3
                    t.Left = outsidePanelLeft
                    t.Top = Tile_Level3
                Case 4
                    t.Left = outsidePanelLeft
                    t.Top = Tile_Level4
                Case 5
                    t.Left = outsidePanelLeft
                    t.Top = Tile_Level5
                Case 6
                    t.Left = outsidePanelLeft
                    t.Top = Tile_Level6
                Case 7
                    t.Left = outsidePanelLeft
                    t.Top = Tile_Level7
                Case 8
                    t.Left = outsidePanelLeft
                    t.Top = Tile_Level8
                Case 9
                    t.Left = outsidePanelLeft
                    t.Top = Tile_Level9
                Case 10
                    t.Left = outsidePanelLeft
                    t.Top = Tile_Level10
                Case 11
                    t.Left = outsidePanelLeft
                    t.Top = Tile_Level11
                Case 12
                    t.Left = outsidePanelLeft
                    t.Top = Tile_Level12
                Case 13
                    t.Left = outsidePanelLeft
                    t.Top = Tile_Level13
                Case 14
                    t.Left = outsidePanelLeft
                    t.Top = Tile_Level14
                Case 15
                    t.Left = outsidePanelLeft
                    t.Top = Tile_Level15
                Case 16
                    t.Left = outsidePanelLeft
                    t.Top = Tile_Level16
            End Select
        End If

        ' The Placed fields save the snapped position, level, face and type, so the tile's
        ' placement is kept apart from its live drag values.
        t.Placeable = DragButton.PBDragButton.PlacementConstants.True
        t.Placed = True
        t.Place_Type = t.tType
        t.PlacedLeft = t.Left
        t.PlacedTop = t.Top
        t.PlacedLevel = t.Level
        t.PlacedLocation = t.PanelLocation

        ' The part number depends on the tile and on its height in string form. It is set before
        ' AssignTilePartnumber and AssignTileImage, which show the tile's label and picture.
        t.PartNumber = FindPartNumber_Tile(Index, ConvertTileHeight_TH_STR(t.tHeight), "xx")

        t.BringToFront()
        AssignTilePartnumber(Index)
        AssignTileImage(Index)

        t = Nothing

        ' Clears the two status message slots, so any rule message from the drag is gone once the
        ' tile is placed.
        With StatusBar
            .Items(1).Text = ""
            .Items(2).Text = ""
        End With
    End Sub

    ''' <summary>
    ''' Marks the tile as not placeable, with no face and level 0, so SnapTileIntoPlace would leave
    ''' it before placing it.
    ''' </summary>
    Private Sub CanNotPlace(Index As Integer)
        cTile(Index).Placeable = DragButton.PBDragButton.PlacementConstants.False
        cTile(Index).PanelLocation = DragButton.PBDragButton.PanelLocations.NotSpecified
        ' Zero is the level value SnapTileIntoPlace treats as no row.
        cTile(Index).Level = 0

        With StatusBar
            .Items(2).Text = ""
            .Items(1).Text = ""

            ' The IconRed flag makes sure the red icon image is set once per change of state
            ' rather than on every call during a drag. It also clears the green flag, so the other
            ' state gets set again next time.
            If Not IconRed Then
                .Items(0).Image = My.Resources.Button_Red
                IconRed = True
                IconGreen = False
            End If
        End With
    End Sub

    ''' <summary>
    ''' Compares the tile at Index with every other placed tile. It returns True on the first one it
    ''' overlaps, using a 3-pixel allowance at top and bottom so that tiles in rows next to each
    ''' other do not count as overlapping.
    ''' </summary>
    Private Function CheckIfTileOverTile(Index As Integer) As Boolean
        Dim intCount As Integer
        Dim intAX1 As Integer, intAX2 As Integer
        Dim intAY1 As Integer, intAY2 As Integer
        Dim intBX1 As Integer, intBX2 As Integer
        Dim intBY1 As Integer, intBY2 As Integer

        For intCount = 0 To nMaxTiles Step 1
            ' The tile is never tested against itself, and unplaced tiles cannot block a drop.
            If intCount <> Index Then
                If cTile(intCount).Placed Then
                    intAX1 = cTile(intCount).Left
                    intAX2 = cTile(intCount).Left + cTile(intCount).Width

                    intAY1 = cTile(intCount).Top
                    intAY2 = cTile(intCount).Top + cTile(intCount).Height

                    intBX1 = cTile(Index).Left
                    intBX2 = cTile(Index).Left + cTile(Index).Width

                    intBY1 = cTile(Index).Top
                    intBY2 = cTile(Index).Top + cTile(Index).Height

                    ' Three vertical cases: the top edge is inside the other tile, the bottom edge
                    ' is inside it, or the tile spans it fully. With the other tile from 100 to
                    ' 150, a top of 147 counts but 148 does not, and a bottom of 103 counts but
                    ' 102 does not.
                    If intBY1 >= intAY1 And intBY1 <= intAY2 - 3 Then
                        ' The horizontal test passes when the left or right edge of the moving
                        ' tile lies within the other tile's span, with both ends included.
                        If intBX1 >= intAX1 And intBX1 <= intAX2 Then
                            Return True
                        ElseIf intBX2 <= intAX2 And intBX2 >= intAX1 Then
                            Return True
                        End If
                    ElseIf intBY2 >= intAY1 + 3 And intBY2 <= intAY2 Then
                        If intBX1 >= intAX1 And intBX1 <= intAX2 Then
                            Return True
                        ElseIf intBX2 <= intAX2 And intBX2 >= intAX1 Then
                            Return True
                        End If
                    ElseIf intBY1 <= intAY1 And intBY2 >= intAY2 Then
                        If intBX1 >= intAX1 And intBX1 <= intAX2 Then
                            Return True
                        ElseIf intBX2 <= intAX2 And intBX2 >= intAX1 Then
                            Return True
                        End If
                    End If
                End If
            End If

        Next intCount
        Return False
    End Function

    ''' <summary>
    ''' Only Window and Passage tiles are checked. Every other type passes, and a rejection also
    ''' posts its reason in the status bar.
    ''' </summary>
    Private Function CheckPlaceOpenGlazedTile(Index As Integer) As Boolean
        Dim intIndex As Integer

        ' Finds the tile on the other face at the same position, or 100 when there is none.
        intIndex = FindTile_OppositeSide_Index(Index)

        Select Case cTile(Index).tType
            Case BRASADEX.TileTypes.Window, BRASADEX.TileTypes.Passage
                ' A right edge past the outside panel's right edge (plus panelLeft, plus a 3-pixel
                ' allowance) is taken as a drop on the inside frame. With Left 10, Width 200 and
                ' panelLeft 50 the limit is 263, so a tile from 240 to 270 is refused.
                If cTile(Index).Left + cTile(Index).Width > Outsidepanel(0).Left + Outsidepanel(0).Width + panelLeft + 3 Then
                    Status_Text_Icon("Glazed / Open tile cannot be placed on inside frame.", My.Resources.Button_Red)
                    Return True
                ElseIf intIndex <> 100 Then
                    If cTile(intIndex).tType <> BRASADEX.TileTypes.Window_Back And cTile(intIndex).tType <> BRASADEX.TileTypes.Passage_Back Then
                        Status_Text_Icon("Glazed / Open tile cannot placed on the side of another tile.", My.Resources.Button_Red)
                        Return True
                    End If
                End If
        End Select

        Return False
    End Function

    ''' <summary>
    ''' Applies only to full-height fabric and veneer tiles, which must end no lower than the bottom
    ''' of the first stacker.
    ''' </summary>
    Private Function CheckFullHeightTile(Index As Integer) As Boolean
        Dim intTileTop As Integer
        Dim intTileBottom As Integer
        Dim intStackBottom As Integer

        intTileTop = cTile(Index).Top
        intTileBottom = cTile(Index).Bottom
        ' The bottom of the first stacker in form coordinates, plus 3 pixels of allowance. With
        ' Bottom 120 and panelTop 40 the limit is 163: a tile ending at 160 passes, one ending at
        ' 170 is refused.
        intStackBottom = Outsidepanel(1).Bottom + panelTop + 3

        If cTile(Index).tType = BRASADEX.TileTypes.FullHeight_Fabric Or cTile(Index).tType = BRASADEX.TileTypes.FullHeight_Veneer Then
            If intTileBottom > intStackBottom Then
                Status_Text_Icon(" Full-Height Top Tile Can only be placed on Full-Height Stacker Frame.", My.Resources.Button_Red)
                Return True
            Else
                Return False
            End If
        Else
            Return False
        End If
    End Function

    ''' <summary>
    ''' Filler frames take only Fabric_Filler and Veneer tiles, and Fabric_Filler tiles go only on
    ''' filler frames. Every other pairing passes.
    ''' </summary>
    Private Function CheckIfOnFillerFrame(Index As Integer) As Boolean
        ' The frame type checked is the base frame in slot 0, so stacker types play no part in
        ' this rule.
        If cPanel(0).Type = cOBMEVEXPanel.PanelTypes.Filler_Frame Or cPanel(0).Type = cOBMEVEXPanel.PanelTypes.FullHeight_Filler_Frame Then
            If cTile(Index).tType = BRASADEX.TileTypes.Fabric_Filler Or cTile(Index).tType = BRASADEX.TileTypes.Veneer Then
                Return False
            Else
                Status_Text_Icon("Cannot placed on Filler Frame.", My.Resources.Button_Red)
                Return True
            End If
        Else
            ' On an ordinary frame only Fabric_Filler is refused, so Veneer can go on both kinds
            ' of frame.
            If cTile(Index).tType = BRASADEX.TileTypes.Fabric_Filler Then
                Status_Text_Icon("Fabric Filler Tile Can only be placed on Filler Frame.", My.Resources.Button_Red)
                Return True
            End If
            Return False
        End If
    End Function

    ''' <summary>
    ''' True means the drop is refused. Frames that are not doors always pass, and a sliding door
    ''' refuses every tile.
    ''' </summary>
    Private Function CheckIfOnDoor(index As Integer) As Boolean
        Dim intAbsoluteTileBottom As Integer
        Dim intStackBottom As Integer

        If cPanel(0).Type = cOBMEVEXPanel.PanelTypes.System_Sliding_Door Then
            Return True
        ElseIf cPanel(0).Type = cOBMEVEXPanel.PanelTypes.FullHeight_Door Or cPanel(0).Type = cOBMEVEXPanel.PanelTypes.System_Door Then
            ' On a door with stackers, a tile is rejected once its bottom reaches the lowest
            ' stacker's bottom plus 3 pixels, so only tiles wholly on the stackers pass. On a door
            ' with no stackers, every tile is rejected.
            If cPanel(0).StackOnCount >= 1 Then
                'This is case one or more stacker is connected and the height of stacker is less than the height of door
                intStackBottom = Outsidepanel(1).Bottom + panelTop + 3

                ' Example: with the first stacker's Bottom at 120 and panelTop at 40 the limit is
                ' 163, so a tile ending at 163 is refused and one ending at 162 is accepted.
                intAbsoluteTileBottom = cTile(index).Bottom
                If intAbsoluteTileBottom >= intStackBottom Then Return True Else Return False
            Else
                Return True
            End If
        Else
            Return False
        End If
    End Function

    ''' <summary>
    ''' Power Access tiles must keep clear of a steel band at the top and at the bottom of the
    ''' panel. Power Access and Power Data tiles may not sit back to back, checked from either
    ''' tile's side.
    ''' </summary>
    Private Function CheckPowerDataTile(Index As Integer) As Boolean
        'Find top and bottom of the steel band on top and bottom of panel where power data tile can NOT be placed. 
        Dim intTopSteelStripTop(3) As Integer, intTileTop As Integer, intTileBottom As Integer, intBottomSteelStripTop As Integer
        Dim intSnapedSteelBarIndex As Integer
        Dim intTileIndexOnOtherSide As Integer

        ' 100 here means no tile on the opposite face, and the back-to-back checks are skipped.
        intTileIndexOnOtherSide = FindTile_OppositeSide_Index(Index)

        intTileTop = cTile(Index).Top
        intTileBottom = cTile(Index).Bottom

        ' The bottom band starts 18 pixels above the base frame's bottom edge, in form
        ' coordinates. With Bottom 300 and panelTop 40 that is 322, so a tile ending at 325
        ' reaches into it.
        intBottomSteelStripTop = Outsidepanel(0).Bottom + panelTop - 18

        ' The top band belongs to the topmost frame: the base frame with no stackers, otherwise
        ' the stacker at the current count. Only the entry for the current count is filled, and
        ' that is the only entry read below.
        Select Case cPanel(0).StackOnCount
            Case 0
                ' 18 pixels of band minus a 3-pixel allowance. With Top 20 and panelTop 40 the
                ' limit is 75, so a Power Access tile starting at 70 is refused.
                intTopSteelStripTop(0) = Outsidepanel(0).Top + panelTop + 18 - 3
            Case 1
                intTopSteelStripTop(1) = Outsidepanel(1).Top + panelTop + 18 - 3
            Case 2
                intTopSteelStripTop(2) = Outsidepanel(2).Top + panelTop + 18 - 3
            Case 3
                intTopSteelStripTop(3) = Outsidepanel(3).Top + panelTop + 18 - 3
        End Select

        Select Case cTile(Index).tType
            Case BRASADEX.TileTypes.PowerAccess_NPPB, BRASADEX.TileTypes.PowerAccess_PPB
                ' The tile is refused when its top is above the band limit or its bottom reaches
                ' past the top of the bottom band. Only when it fits between them is the other
                ' side checked.
                If intTileTop < intTopSteelStripTop(cPanel(0).StackOnCount) Or intTileBottom > intBottomSteelStripTop Then
                    Status_Text_Icon("Power Access Tiles cannot be placed on the topmost or bottommost positions.", My.Resources.Button_Red)
                    Return True
                ElseIf intTileIndexOnOtherSide <> 100 Then
                    If cTile(intTileIndexOnOtherSide).tType = BRASADEX.TileTypes.PowerData_NPPB Or cTile(intTileIndexOnOtherSide).tType = BRASADEX.TileTypes.PowerData_PPB Then
                        Status_Text_Icon("Power Access Tiles cannot be mounted back-to-back with Power Date Tiles.", My.Resources.Button_Red)
                        Return True
                    End If
                End If
            ' Power Data tiles have no position limit here; only the tile back to back with them
            ' is checked.
            Case BRASADEX.TileTypes.PowerData_NPPB, BRASADEX.TileTypes.PowerData_PPB
                If intTileIndexOnOtherSide <> 100 Then
                    If cTile(intTileIndexOnOtherSide).tType = BRASADEX.TileTypes.PowerAccess_NPPB Or cTile(intTileIndexOnOtherSide).tType = BRASADEX.TileTypes.PowerAccess_PPB Then
                        Status_Text_Icon("Power Access Tiles cannot be mounted back-to-back with Power Date Tiles.", My.Resources.Button_Red)
                        Return True
                    End If
                End If
        End Select

        Return False

    End Function

    ''' <summary>
    ''' Runs the rules in a fixed order and stops at the first that refuses the drop, so only that
    ''' rule's status message is shown. Every path goes through PlaceResult, with False for a
    ''' refusal and True when all rules pass.
    ''' </summary>
    Private Function CheckIf_OK_ToPlaceTile(Index As Short, Location As DragButton.PBDragButton.PanelLocations) As Boolean

        ' If the base frame's outside or inside panel is hidden, no tile can be placed.
        If Not Outsidepanel(0).Visible Or Not Insidepanel(0).Visible Then
            Return PlaceResult(Index, False, Location)
        ElseIf CheckIfTileOverTile(Index) Then
            '   ( Rule # 2 ) Can NOT place on Top or Bottom or Other side of another tile
            Return PlaceResult(Index, False, Location)
        ElseIf CheckPlaceOpenGlazedTile(Index) Then
            '   ( Rule # 3 ) Open or passage tile (glass window) can NOT be placed on other window or passage tile at the back 
            Return PlaceResult(Index, False, Location)
        ElseIf CheckFullHeightTile(Index) Then
            '   ( Rule # 4 ) Full height fabric or Veneer tile can NOT be placed on any stacker. ONLY on Full-height stacker (Left or right) frame
            Return PlaceResult(Index, False, Location)
        ElseIf CheckPowerDataTile(Index) Then
            '   ( Rule # 5 ) Power Access Tile can NOT be placed either on top most or bottom most position to
            '                avoid interference with steel floor or tiles mounted back-to-back 
            '                Both Power Data and Power access tiles can never be mounted back-to-back
            Return PlaceResult(Index, False, Location)
        ElseIf CheckIfOnFillerFrame(Index) Then
            '   ( Rule # 6 ) Filler and full height filler tile can be placed only on filler and full-height filler frame.
            Return PlaceResult(Index, False, Location)
        ElseIf CheckIfOnDoor(Index) Then
            '   ( Rule # 7 ) No tiles can be placed on System Sliding door 
            '   ( Rule # 8 ) No tiles can be placed on Top or Bottom of system door 
            Return PlaceResult(Index, False, Location)
        Else
            ' Reached only when every rule above has passed.
            Return PlaceResult(Index, True, Location)

        End If
    End Function

    ''' <summary>
    ''' True when the tile's top is exactly one pixel below the top of frame fIndex's inside panel,
    ''' in form coordinates. With Insidepanel(2).Top 10 and panelTop 40 only a tile top of 51
    ''' matches.
    ''' </summary>
    Private Function TileAtTopPositionOfPanelFrame(fIndex As Integer, tIndex As Integer) As Boolean
        Dim intYCoord As Integer

        intYCoord = Insidepanel(fIndex).Top + panelTop + 1
        If cTile(tIndex).Top = intYCoord Then
            Return True
        Else
            Return False
        End If
    End Function
End Class
