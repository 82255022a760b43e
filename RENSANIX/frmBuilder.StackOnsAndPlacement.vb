' Removes stacked panels (stack-ons) from the builder form and checks and places tiles 0 to 19
' onto the base panel. Stack-ons are always taken off from the top: StackOn_Remove reads the
' current count held on cPanel(0), clears that panel's tiles and counters, and shrinks the design
' area. CheckIf_OK_ToPlaceTile tests visibility, overlap and height rules, then records the tile's
' side and level through PlaceResult. SnapTileIntoPlace reads that level to align the tile and
' record its placed state. Status bar item 0 shows the icon, item 1 the side and item 2 the level,
' and IconRed and IconGreen track which icon is showing. The rest handles the panel-type combo
' box, the tab radio buttons and the panel options dialog.
Imports DragButton.PBDragButton
Imports PBPrint

Partial Public Class frmBuilder
    Inherits Form

#Region "Stack On"

    ''' <summary>
    ''' Removes the topmost stack-on, whatever Index is. Index is used only at the end, to choose
    ''' which inside panel's height is taken off pnlType.
    ''' </summary>
    Public Sub StackOn_Remove(ByVal Index As Integer)
        Dim t As Integer
        Dim PanelIndex As Integer

        ' The stack count doubles as the index of the top stack-on panel, so with 3 stack-ons,
        ' panel 3 is the one removed.
        PanelIndex = cPanel(0).StackOnCount
        If PanelIndex = 0 Then Exit Sub
        'REMOVE TILES ASSOCIATED WITH THIS STACK ON
        For t = 0 To 19
            ' Only placed tiles that sit on this stack level are cleared, so tiles on lower
            ' stack-ons and on the base panel stay.
            If cTile(t).Placed Then
                If cTile(t).StackOnLevel = PanelIndex Then
                    mTileInfo.ClearTile(t)
                End If
            End If
        Next

        'RESET THE NUMBER OF STACKON IN THE STATUS
        If cPanel(PanelIndex).Type = cCAPPanel.PanelTypes.Glass_Stacker Then
            ' Lowers the matching per-kind counter label and restores its add-frame image. A
            ' height with no Case here leaves the counters unchanged.
            Select Case cPanel(PanelIndex).pHeight
                Case cCAPPanel.PanelHeights.PH_8
                    lblStackNumber_0.Text = CommComponent.ConvertStrToInt(lblStackNumber_0.Text) - 1
                    Ex_AddFrame_0.Image = My.Resources.StackG16
                Case cCAPPanel.PanelHeights.PH_16
                    lblStackNumber_1.Text = CommComponent.ConvertStrToInt(lblStackNumber_1.Text) - 1
                    Ex_AddFrame_1.Image = My.Resources.StackG16
                Case cCAPPanel.PanelHeights.PH_24
                    lblStackNumber_2.Text = CommComponent.ConvertStrToInt(lblStackNumber_2.Text) - 1
                    Ex_AddFrame_2.Image = My.Resources.StackG24
            End Select

        ElseIf cPanel(PanelIndex).Type = cCAPPanel.PanelTypes.Stacker Then
            Select Case cPanel(PanelIndex).pHeight
                Case cCAPPanel.PanelHeights.PH_8
                    lblStackNumber_3.Text = CommComponent.ConvertStrToInt(lblStackNumber_3.Text) - 1
                    Ex_AddFrame_3.Image = My.Resources.Stack8
                Case cCAPPanel.PanelHeights.PH_16
                    lblStackNumber_4.Text = CommComponent.ConvertStrToInt(lblStackNumber_4.Text) - 1
                    Ex_AddFrame_4.Image = My.Resources.Stack16

            End Select

        ElseIf cPanel(PanelIndex).Type = cCAPPanel.PanelTypes.Screen Then
            lblStackNumber_5.Text = CommComponent.ConvertStrToInt(lblStackNumber_5.Text) - 1
            Ex_AddFrame_5.Image = My.Resources.StackG8
            ' Screen stack-ons also reset the base panel's top cap to the full-frame cap. The same
            ' happens for screen channel below.
            cPanel(0).TopCap = cCAPPanel.TopTrim.FullFrameTopCap

        ElseIf cPanel(PanelIndex).Type = cCAPPanel.PanelTypes.ScreenChanel Then
            Select Case cPanel(PanelIndex).pHeight
                Case cCAPPanel.PanelHeights.PH_8
                    lblStackNumber_6.Text = CommComponent.ConvertStrToInt(lblStackNumber_6.Text) - 1
                    Ex_AddFrame_6.Image = My.Resources.StackGSC
                Case cCAPPanel.PanelHeights.PH_16
                    lblStackNumber_7.Text = CommComponent.ConvertStrToInt(lblStackNumber_7.Text) - 1
                    Ex_AddFrame_7.Image = My.Resources.StackGSC16

            End Select
            cPanel(0).TopCap = cCAPPanel.TopTrim.FullFrameTopCap
        End If

        ' Resets the removed panel to an empty, hidden, typeless slot so that it can be reused by
        ' a later add.
        cPanel(PanelIndex).pHeight = cCAPPanel.PanelHeights.PH_0
        Outsidepanel(PanelIndex).Visible = False
        Insidepanel(PanelIndex).Visible = False
        pnlPartnumber(PanelIndex).Visible = False
        cPanel(PanelIndex).PartNumber = ""
        cPanel(PanelIndex).Visible = False
        cPanel(PanelIndex).Type = cCAPPanel.PanelTypes.None
        ' The count is decremented, so the next call removes the panel beneath. The new top
        ' panel's height then becomes the shown stack height.
        cPanel(0).StackOnCount = PanelIndex - 1
        If cPanel(0).StackOnCount > 0 Then
            lblStackHeight.Text = cPanel(cPanel(0).StackOnCount).pHeightSTR
        Else
            lblStackHeight.Text = "0"
        End If
        ' A non-numeric or zero stack height falls back to the base height alone. For example, a
        ' stack of "16" on a base of "42" gives 58.
        If (IsNumeric(lblStackHeight.Text) = False) Or (lblStackHeight.Text = "0") Then
            lblTotalHeight.Text = lblBaseHeight.Text
        Else
            lblTotalHeight.Text = CInt(lblStackHeight.Text) + CInt(lblBaseHeight.Text)
        End If
        ' The panel type name is reset to the new total height.
        cboTypes.Text = lblTotalHeight.Text
        SetTopcap()
        lblNumberOfStack.Text = "(" & cPanel(0).StackOnCount & ")"

        ' Shrinks pnlType and moves its top down by the same amount, so its bottom edge stays
        ' fixed. panelTop is then recomputed in form coordinates for the placement checks.
        pnlType.Height = pnlType.Height - Insidepanel(Index).Height
        pnlType.Top = pnlType.Top + Insidepanel(Index).Height
        panelTop = pnlDesign.Top + pnlGroup.Top + pnlType.Top
        pnlDesign.Refresh()

    End Sub

    Private Sub RemoveAllStackOns()
        Dim t As Integer
        Dim PanelIndex As Integer

        ' The count is copied before the loop because each StackOn_Remove call decrements it. Each
        ' call removes the current top, so the loop empties the whole stack.
        If cPanel(0).StackOnCount = 0 Then Exit Sub
        PanelIndex = cPanel(0).StackOnCount
        For t = 1 To PanelIndex
            StackOn_Remove(t)
        Next


    End Sub
#End Region
#Region "Assign"
    ''' <summary>
    ''' Sets a placed tile's picture from its type when image view is on, and clears it when image
    ''' view is off. Unplaced tiles, and types with no Case here, keep their current picture.
    ''' </summary>
    Public Sub AssignTileImage(ByVal Index As Integer)
        Dim x As Color

        If cTile(Index).Placed Then
            If boolViewImgOnTile Then
                Select Case cTile(Index).Type
                    Case CAPPAD.TileTypes.Fabric_Tackable
                        cTile(Index).Picture = My.Resources.Fabric
                    Case CAPPAD.TileTypes.Markerboard
                        ' Markerboard pictures are chosen by tile height. A height not listed
                        ' leaves the picture unchanged.
                        If cTile(Index).TileHeight = CAPPAD.TileHeights.TH_8 Then
                            cTile(Index).Picture = Ex_Markboard_0.Picture
                        ElseIf cTile(Index).TileHeight = CAPPAD.TileHeights.TH_16 Then
                            cTile(Index).Picture = Ex_Markboard_1.Picture
                        ElseIf cTile(Index).TileHeight = CAPPAD.TileHeights.TH_24 Then
                            cTile(Index).Picture = Ex_Markboard_2.Picture
                        ElseIf cTile(Index).TileHeight = CAPPAD.TileHeights.TH_28 Then
                            cTile(Index).Picture = Ex_Markboard_3.Picture
                        ElseIf cTile(Index).TileHeight = CAPPAD.TileHeights.TH_32 Then
                            cTile(Index).Picture = Ex_Markboard_4.Picture
                        End If
                    Case CAPPAD.TileTypes.Slatwall
                        cTile(Index).Picture = Ex_Slat_0.Picture
                    Case CAPPAD.TileTypes.Laminate, CAPPAD.TileTypes.LaminateSet
                        cTile(Index).Picture = My.Resources.Wood
                    Case CAPPAD.TileTypes.Power_Data
                        ' The button colour is captured before the picture is assigned and written
                        ' back for FF and untagged tiles. PF tiles get the perforated colour
                        ' instead.
                        x = cTile(Index).ButtonColor
                        If cTile(Index).Tag = "FF" Then
                            cTile(Index).Picture = My.Resources.Power_data_FF
                            cTile(Index).ButtonColor = x
                        ElseIf cTile(Index).Tag = "PF" Then
                            cTile(Index).Picture = My.Resources.Power_Data_PF
                            cTile(Index).ButtonColor = cColor.tileColorPerforated
                        Else
                            cTile(Index).Picture = My.Resources.Power_data_FF
                            cTile(Index).ButtonColor = x
                        End If

                    Case CAPPAD.TileTypes.Steel
                        cTile(Index).Picture = My.Resources.Steel
                End Select
            Else
                cTile(Index).Picture = Nothing
            End If
        End If
    End Sub
    ''' <summary>
    ''' Refreshes the pictures of all 20 tile slots, for example after image view is toggled.
    ''' </summary>
    Private Sub AssignAllTileImage()
        Dim t As Integer

        For t = 0 To 19
            AssignTileImage(t)
        Next
    End Sub

#End Region


#Region "Clear Tiles"
    ''' <summary>
    ''' Clears every tile except default beltway power tiles and drops any drag capture.
    ''' </summary>
    Private Sub ClearAllTiles()
        Dim t As Integer

        Captured = False
        ' 100 is used as the "no tile" index, the same value FindTile_OppositeSide_Index returns
        ' when nothing is found.
        Captured_Index = 100
        For t = 0 To 19
            If cTile(t).isDefaultBeltPower Then
                ' do nothing
            Else
                mTileInfo.ClearTile(t)
            End If
        Next t

    End Sub
#End Region
#Region "Placement Tiles"

    ''' <summary>
    ''' Aligns a tile to its side's column and to its level's top, then records its placed state.
    ''' Level must already be set, normally by PlaceResult.
    ''' </summary>
    Public Sub SnapTileIntoPlace(ByVal Index As Integer, ByVal TileLocation As PanelLocations)
        Dim tile As CAPPAD
        tile = cTile(Index)
        If TileLocation = PanelLocations.Inside Then
            Select Case tile.Level
                ' Level 0 means the tile was rejected, so it is left where it is and not marked
                ' placed.
                Case 0 : Exit Sub
                Case 1
                    tile.Left = insidepanelleft
                    tile.Top = Tile_Level1
                Case 2
                    tile.Left = insidepanelleft
                    tile.Top = Tile_Level2
                Case 3
                    tile.Left = insidepanelleft
                    tile.Top = Tile_Level3
                Case 4
                    tile.Left = insidepanelleft
                    tile.Top = Tile_Level4
                Case 5
                    tile.Left = insidepanelleft
                    tile.Top = Tile_Level5
                Case 6
                    tile.Left = insidepanelleft
                    tile.Top = Tile_Level6
                Case 7
                    tile.Left = insidepanelleft
                    tile.Top = Tile_Level7
                Case 8
                    tile.Left = insidepanelleft
                    tile.Top = Tile_Level8
                Case 9
                    tile.Left = insidepanelleft
                    tile.Top = Tile_Level9
                Case 10
                    tile.Left = insidepanelleft
                    tile.Top = Tile_Level10
            End Select
        ElseIf TileLocation = PanelLocations.Outside Then
            Select Case tile.Level
                Case 0 : Exit Sub
                Case 1
                    tile.Left = outsidepanelleft
                    tile.Top = Tile_Level1
                Case 2
                    tile.Left = outsidepanelleft
                    tile.Top = Tile_Level2
                Case 3
                    tile.Left = outsidepanelleft
                    tile.Top = Tile_Level3
                Case 4
                    tile.Left = outsidepanelleft
                    tile.Top = Tile_Level4
                Case 5
                    tile.Left = outsidepanelleft
                    tile.Top = Tile_Level5
                Case 6
                    tile.Left = outsidepanelleft
                    tile.Top = Tile_Level6
                Case 7
                    tile.Left = outsidepanelleft
                    tile.Top = Tile_Level7
                Case 8
                    tile.Left = outsidepanelleft
                    tile.Top = Tile_Level8
                Case 9
                    tile.Left = outsidepanelleft
                    tile.Top = Tile_Level9
                Case 10
                    tile.Left = outsidepanelleft
                    tile.Top = Tile_Level10
            End Select

        End If

        ' These lines also run for levels above 10 or a location of None. In that case the tile is
        ' marked placed at its current position.
        tile.Placeable = PlacementConstants.[true]
        tile.Placed = True
        tile.Place_Type = tile.Type
        ' The Placed* fields snapshot the final position, level and side.
        tile.PlacedLeft = tile.Left
        tile.PlacedTop = tile.Top
        tile.PlacedLevel = tile.Level
        tile.PlacedLocation = tile.PanelLocation
        ' The part number is looked up from the tile height string, with "xx" as the third
        ' argument.
        tile.PartNumber = mTileInfo.FindPartNumber_Tile(Index, mTileInfo.ConvertTileHeight_TH_STR(tile.TileHeight), "xx")
        tile.BringToFront()
        AssignTilePartnumber(Index)
        AssignTileImage(Index)
        tile = Nothing

        With StatusBar
            .Items(1).Text = ""
            .Items(2).Text = ""

        End With
    End Sub

    ''' <summary>
    ''' Rejects a tile, clearing its side and level, and turns the status icon red. The icon is only
    ''' set when it is not already red.
    ''' </summary>
    Private Sub CanNotPlace(ByVal Index As Integer)

        cTile(Index).Placeable = PlacementConstants.[false]
        cTile(Index).PanelLocation = PanelLocations.None
        cTile(Index).Level = 0

        With StatusBar
            .Items(2).Text = ""
            .Items(1).Text = ""

            If IconRed = False Then
                .Items(0).Image = My.Resources.Button_Red
                IconRed = True
                IconGreen = False
            End If
        End With


    End Sub
#End Region
#Region "Placement"

    ''' <summary>
    ''' Returns True when the tile overlaps any other placed tile. The check is vertical first, then
    ''' whether either horizontal edge lies within the other tile.
    ''' </summary>
    Private Function CheckIfTileOverTile(Index As Integer) As Boolean
        Dim t As Integer
        Dim Tile_Left As Integer
        Dim Tile_Right As Integer
        Dim Tile_Top As Integer
        Dim Tile_Bottom As Integer
        Dim New_Left As Integer
        Dim New_Right As Integer
        Dim New_Top As Integer
        Dim New_Bottom As Integer


        For t = 0 To 19
            If t <> Index Then
                If cTile(t).Placed Then
                    Tile_Left = cTile(t).Left
                    Tile_Right = cTile(t).Left + cTile(t).Width
                    Tile_Top = cTile(t).Top
                    Tile_Bottom = cTile(t).Top + cTile(t).Height

                    New_Left = cTile(Index).Left
                    New_Right = cTile(Index).Left + cTile(Index).Width
                    New_Top = cTile(Index).Top
                    New_Bottom = cTile(Index).Top + cTile(Index).Height

                    ' There are three vertical cases: the new top lies inside the other tile, the
                    ' new bottom lies inside it, or the new tile spans it. The 3-pixel margins let
                    ' edges touch. With the other tile at Top 100 and Bottom 150, a new top of 148
                    ' is accepted but 147 counts as an overlap.
                    If New_Top >= Tile_Top And New_Top <= (Tile_Bottom - 3) Then
                        If New_Left >= Tile_Left And New_Left <= Tile_Right Then
                            Return True
                        ElseIf New_Right <= Tile_Right And New_Right >= Tile_Left Then
                            Return True
                        End If
                    ElseIf New_Bottom >= (Tile_Top + 3) And New_Bottom <= Tile_Bottom Then
                        If New_Left >= Tile_Left And New_Left <= Tile_Right Then
                            Return True
                        ElseIf New_Right <= Tile_Right And New_Right >= Tile_Left Then
                            Return True
                        End If
                    ElseIf New_Top <= Tile_Top And New_Bottom >= Tile_Bottom Then
                        If New_Left >= Tile_Left And New_Left <= Tile_Right Then
                            Return True
                        ElseIf New_Right <= Tile_Right And New_Right >= Tile_Left Then
                            Return True
                        End If
                    End If

                End If
            End If
        Next t
        Return False
    End Function
    ''' <summary>
    ''' Checks a tile's vertical position against the level lines. Tall tiles need their top at or
    ''' below a given level line, power/data tiles also depend on the panel's beltway and cover, and
    ''' all other tiles must end above Tile_Level1 plus 3.
    ''' </summary>
    Private Function CheckTilePlacement(Index As Integer, tileLocation As PanelLocations) As Boolean
        Dim retVal As Boolean
        Dim AllowancePowerTile, Allowance As Integer
        Dim Value As Boolean = True
        Dim tileBottom, tileHeight As Integer
        Dim PanelHeightTotal As Integer
        Dim PanelHeight As Integer
        Dim StackOnHeight As Integer
        Dim toptilePos As Integer

        ' The power tile allowance moves the power tile's top limit: (Tile_Level2 - 12) + 3, which
        ' is Tile_Level2 - 9.
        AllowancePowerTile = 12
        tileBottom = cTile(Index).Bottom
        tileHeight = cTile(Index).Height
        toptilePos = cTile(Index).Top


        '---------PANEL HEIGHT
        PanelHeightTotal = CInt(cPanel(0).pHeightTotal)
        PanelHeight = CInt(cPanel(0).pHeight)
        ' The 34 and 42 heights are reduced by one.
        If cPanel(0).pHeight = cCAPPanel.PanelHeights.PH_34 Or cPanel(0).pHeight = cCAPPanel.PanelHeights.PH_42 Then
            PanelHeight = PanelHeight - 1
        End If


        If cPanel(2).Visible Then
            StackOnHeight = PanelHeightTotal - cPanel(2).pHeight
        End If

        '-----------THE BOTTOM OF THE TILE MUST BE PLACED ACROSS THE BOTTOM LINE IN GREEN

        Allowance = Outsidepanel(0).Bottom + 3 + panelTop

        '---------------OTHER TILES VERSUS POWER TILE - BELTWAY BEING POWERED ON 60" AND ABOVE
        '           STANDARD VERSUS PFZ, FF AND CG, Or Standard VS one of Standard.
        '           CHECK TOP OF EACH TILES VS BOTTOM OF ANOTHER IN SAME LEVEL
        '           CHECK BOTTOM OF EACH TILES VS BOTTOM OF ANOTHER

        If cTile(Index).TileHeight = CAPPAD.TileHeights.TH_28 Then
            ' Each tall height has its own minimum top, 3 pixels above its level line. retVal
            ' stays False if the tile is higher than that.
            If toptilePos >= Tile_Level1 - 3 Then
                retVal = True
            Else
            End If

        ElseIf cTile(Index).TileHeight = CAPPAD.TileHeights.TH_36 Then
            If toptilePos >= (Tile_Level2 - AllowancePowerTile) + 3 Then
                retVal = True
            Else
            End If

        ElseIf cTile(Index).TileHeight = CAPPAD.TileHeights.TH_44 Then
            If toptilePos >= Tile_Level3 - 3 Then
                retVal = True
            Else
            End If
        ElseIf cTile(Index).TileHeight = CAPPAD.TileHeights.TH_52 Then
            If toptilePos >= Tile_Level4 - 3 Then
                retVal = True
            Else
            End If
        ElseIf cTile(Index).TileHeight = CAPPAD.TileHeights.TH_60 Then
            If toptilePos >= Tile_Level5 - 3 Then
                retVal = True
            Else
            End If
        Else
            If cTile(Index).Type = CAPPAD.TileTypes.Power_Data Then
                ' A power/data tile must lie between Tile_Level2 - 9 at its top and Tile_Level1 +
                ' 3 at its bottom. Outside that band it falls through and returns False.
                If toptilePos >= (Tile_Level2 - AllowancePowerTile) + 3 And tileBottom <= Tile_Level1 + 3 Then


                    With cPanel(0)
                        Select Case .Type
                            Case cCAPPanel.PanelTypes.Standard
                                ' On a powered beltway, cover BB allows the tile and cover CC
                                ' rejects it. Cover CB allows it only left of the outside panel's
                                ' right edge in form coordinates, plus 3 pixels. Other covers and
                                ' panel types leave retVal False.
                                If .Beltway = cCAPPanel.BeltwayType.Powered Then
                                    If .Cover = cCAPPanel.CoverType.BB Then
                                        retVal = True
                                    ElseIf .Cover = cCAPPanel.CoverType.CC Then
                                        retVal = False
                                    ElseIf .Cover = cCAPPanel.CoverType.CB Then
                                        If cTile(Index).Left + cTile(Index).Width < Outsidepanel(0).Left + Outsidepanel(0).Width + panelLeft + 3 Then
                                            retVal = True
                                        Else
                                            retVal = False
                                        End If
                                    End If
                                Else
                                    retVal = True
                                End If
                            Case cCAPPanel.PanelTypes.Powered
                                If .Beltway = cCAPPanel.BeltwayType.Standard Then
                                    retVal = True
                                Else
                                    If .Cover = cCAPPanel.CoverType.BB Then
                                        retVal = True
                                    ElseIf .Cover = cCAPPanel.CoverType.CC Then
                                        retVal = False
                                    ElseIf .Cover = cCAPPanel.CoverType.CB Then
                                        If cTile(Index).Left + cTile(Index).Width < Outsidepanel(0).Left + Outsidepanel(0).Width + panelLeft + 3 Then
                                            retVal = True
                                        Else
                                            retVal = False
                                        End If
                                    End If
                                End If
                            Case cCAPPanel.PanelTypes.Hardwire
                                retVal = True
                        End Select
                    End With

                    Return retVal
                End If

            Else

                ' Every other tile passes only if its bottom lies above Tile_Level1 + 3.
                If tileBottom < (Tile_Level1 + 3) Then
                    retVal = True
                Else
                End If
            End If


        End If

        Return retVal

    End Function
    ''' <summary>
    ''' Runs the checks in order: both base panel sides visible, no overlap, then the height rules.
    ''' ElseIf skips the later checks once one fails, and every outcome goes through PlaceResult, so
    ''' the tile state and status bar are always updated.
    ''' </summary>
    Private Function CheckIf_OK_ToPlaceTile(ByVal Index As Integer, ByVal Location As PanelLocations) As Boolean


        If Outsidepanel(0).Visible = False Or Insidepanel(0).Visible = False Then
            Return PlaceResult(Index, False, Location)
        ElseIf CheckIfTileOverTile(Index) = True Then
            Return PlaceResult(Index, False, Location)
        ElseIf Not CheckTilePlacement(Index, Location) Then
            Return PlaceResult(Index, False, Location)
        Else
            Return PlaceResult(Index, True, Location)
        End If

    End Function
    ''' <summary>
    ''' Returns the first other placed tile whose vertical extent overlaps this tile, or 100 if
    ''' there is none. Horizontal position and side are not compared.
    ''' </summary>
    Private Function FindTile_OppositeSide_Index(ByVal Index As Integer) As Integer
        Dim t As Integer
        Dim Tile_Top As Integer
        Dim Tile_Bottom As Integer
        Dim New_Top As Integer
        Dim New_Bottom As Integer

        For t = 0 To 19
            If t <> Index Then
                If cTile(t).Placed Then
                    New_Top = cTile(Index).Top
                    New_Bottom = cTile(Index).Top + cTile(Index).Height
                    Tile_Top = cTile(t).Top
                    Tile_Bottom = cTile(t).Top + cTile(t).Height

                    ' With the other tile at Top 100 and Bottom 150, a tile from 120 to 170
                    ' matches the first case. A tile from 148 to 198 matches none of the cases
                    ' because of the 3-pixel margin.
                    If New_Top <= (Tile_Bottom - 3) And New_Bottom >= Tile_Bottom Then
                        Return t
                    ElseIf New_Top >= Tile_Top And New_Bottom <= Tile_Bottom Then

                        Return t
                    ElseIf New_Bottom >= Tile_Top + 3 And New_Bottom <= Tile_Bottom Then
                        Return t

                    End If

                End If
            End If
        Next t
        Return 100
    End Function
    ''' <summary>
    ''' True only when the tile's top exactly equals the frame's inside top in form coordinates plus
    ''' 1.
    ''' </summary>
    Private Function TileAtTopPositionOfPanelFrame(ByVal fIndex As Integer, ByVal tIndex As Integer) As Boolean
        Dim toptilePos As Integer

        '-----------THIS IS TO SEE IF THE TILE IS PUT  IN PLACE FOR THE FIRST TIME
        toptilePos = Insidepanel(fIndex).Top + panelTop + 1
        If cTile(tIndex).Top = toptilePos Then
            Return True
        Else
            Return False
        End If


    End Function
    ''' <summary>
    ''' Applies a placement result to the tile and the status bar and returns Result unchanged. A
    ''' failure clears the side, level and texts but leaves the icon alone, since CanNotPlace sets
    ''' the red icon.
    ''' </summary>
    Private Function PlaceResult(ByVal Index As Integer, ByVal Result As Boolean, ByVal Location As PanelLocations) As Boolean
        If Result = False Then
            cTile(Index).PanelLocation = PanelLocations.None
            cTile(Index).Level = 0

            With StatusBar
                .Items(1).Text = ""
                .Items(1).Text = ""
                .Items(2).Text = ""

            End With
        Else
            cTile(Index).PanelLocation = Location
            If cTile(Index).PanelLocation = PanelLocations.Inside Then
                ' The side text is only written when it differs from what is shown.
                If StatusBar.Items(1).Text <> "Inside" Then
                    StatusBar.Items(1).Text = "Inside"
                End If
            ElseIf cTile(Index).PanelLocation = PanelLocations.Outside Then
                If StatusBar.Items(1).Text <> "Outside" Then
                    StatusBar.Items(1).Text = "Outside"
                End If
            End If


            ' The level comes from the tile's current Top. SnapTileIntoPlace later uses this level
            ' to choose the snap position.
            cTile(Index).Level = mTileInfo.CheckTileLevel(cTile(Index).Top)

            With StatusBar
                .Items(2).Text = CInt(cTile(Index).Level)
                ' The icon is only changed when green is not already showing, and both flags are
                ' kept opposite.
                If IconGreen = False Then
                    .Items(0).Image = My.Resources.Button_Green
                    IconGreen = True
                    IconRed = False
                End If

            End With

        End If
        Return Result
    End Function
    ''' <summary>
    ''' Same reset as PlaceResult's failure branch, without a return value.
    ''' </summary>
    Private Sub PlaceResultFalse(ByVal Index As Integer)
        cTile(Index).PanelLocation = PanelLocations.None
        cTile(Index).Level = 0
        StatusBar.Items(1).Text = ""
        StatusBar.Items(2).Text = ""

    End Sub

#End Region
#Region "Types"
    Private Sub cboTypes_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles cboTypes.MouseMove
        ' The hint only shows while the name is under 20 characters. At that length KeyDown shows
        ' the limit message instead.
        If cboTypes.Text.Length < 20 Then Status_Text_Icon("Click to change panel type name.")
    End Sub

    Private Sub cboTypes_Click(sender As Object, e As System.EventArgs) Handles cboTypes.Click
        ' Sends End to the active window so the caret goes to the end of the text.
        SendKeys.Send("{END}")
    End Sub
    Private Sub cboTypes_DropDown(sender As Object, e As System.EventArgs) Handles cboTypes.DropDown
        Dim x As Integer
        Dim TypeTemp As String

        ' Clearing the items can change the text, so it is saved here and put back after the list
        ' is rebuilt.
        TypeTemp = cboTypes.Text
        cboTypes.Items.Clear()
        If InsidePanelRaceway.Visible Then
            ' Codes 65 to 90 are A to Z, so a total height of "42" offers "42A" to "42Z". The list
            ' is filled only when the inside raceway is visible.
            For x = 65 To 90
                cboTypes.Items.Add(lblTotalHeight.Text & Chr(x))
            Next
        End If
        cboTypes.Text = TypeTemp

    End Sub

    Private Sub cboTypes_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles cboTypes.KeyDown

        ' Only shows a message here. Which keys are blocked is decided in KeyPress.
        If cboTypes.Text.Length >= 20 Then
            Status_Text_Icon("Panel type name cannot be longer than 20 characters.")
            Exit Sub
        End If

    End Sub
    Private Sub cboTypes_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles cboTypes.KeyPress
        ' Setting Handled to True stops the key from reaching the text box.
        e.Handled = PBComm.cValidation.InvalidKeyChar(e)
    End Sub
    Private Sub cboTypes_MouseLeave(sender As Object, e As System.EventArgs) Handles cboTypes.MouseLeave
        Status_Text_Icon("")
    End Sub

    Private Sub cboTypes_TextChanged(sender As Object, e As System.EventArgs) Handles cboTypes.TextChanged
        ' Upper-cases the text and keeps strPanelTypeName in step with the box.
        cboTypes.Text = UCase(cboTypes.Text)
        strPanelTypeName = cboTypes.Text

    End Sub

    Private Sub cboTypes_TextUpdate(sender As Object, e As System.EventArgs) Handles cboTypes.TextUpdate
        SendKeys.Send("{END}")
    End Sub
#End Region
#Region "Tab Pages"

    ''' <summary>
    ''' Sets status bar item 0's text and icon. The default button image is used when no image is
    ''' given.
    ''' </summary>
    Private Sub Status_Text_Icon(txt As String, Optional imgName As Image = Nothing)
        With StatusBar.Items(0)
            .Text = txt
            If imgName Is Nothing Then
                .Image = My.Resources.Button_Default
            Else
                .Image = imgName
            End If
        End With


    End Sub

    Private Sub TabG_CheckedChanged(sender As Object, e As System.EventArgs) _
    Handles TabG_0.CheckedChanged, TabG_1.CheckedChanged, TabG_2.CheckedChanged, TabG_3.CheckedChanged, TabG_4.CheckedChanged, TabG_5.CheckedChanged, TabG_6.CheckedChanged, TabG_7.CheckedChanged, TabG_8.CheckedChanged
        Dim TabIndex As Integer

        ' Wait suppresses these handlers while it is set.
        If Wait Then Exit Sub

        ' The button's Tag holds the index into Pages and Tab_Page. The event fires for both the
        ' newly checked and the unchecked button, so the old tab returns to the standard style.
        TabIndex = CommComponent.ConvertStrToInt(CStr(CType(sender, RadioButton).Tag))
        With Pages(TabIndex)
            If .Checked = True Then
                .FlatStyle = FlatStyle.Flat
            Else
                .FlatStyle = FlatStyle.Standard
            End If
        End With

        Tab_Page(TabIndex).BringToFront()

    End Sub
    Private Sub TabG_MouseLeave(sender As Object, e As System.EventArgs) _
    Handles TabG_0.MouseLeave, TabG_1.MouseLeave, TabG_2.MouseLeave, TabG_3.MouseLeave, TabG_4.MouseLeave, TabG_5.MouseLeave, TabG_6.MouseLeave, TabG_7.MouseLeave, TabG_8.MouseLeave
        CType(sender, Control).Cursor = Cursors.Default
    End Sub
    Private Sub TabG_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) _
Handles TabG_0.MouseMove, TabG_1.MouseMove, TabG_2.MouseMove, TabG_3.MouseMove, TabG_4.MouseMove, TabG_5.MouseMove, TabG_6.MouseMove, TabG_7.MouseMove, TabG_8.MouseMove
        CType(sender, Control).Cursor = Cursors.Hand
    End Sub

#End Region

#Region "Panel Options"
    ''' <summary>
    ''' Shows the options dialog modally and reads the shared Cancel flag afterwards. When a new
    ''' panel is being created nothing is refreshed. Otherwise the base panel's part number is
    ''' looked up again and the catalog view is redrawn.
    ''' </summary>
    Private Sub ShowPanelOption(Optional newPanel As Boolean = False)
        Dim frm As frmPanelOptions

        frm = New frmPanelOptions
        frm.ShowDialog()
        If Cancel Then
        ElseIf newPanel Then
        Else
            If Outsidepanel(0).Visible Then
                cPanel(0).PartNumber = mPanelInfo.FindPartNumber_Panel(cPanel(0).Type, mPanelInfo.ConvertPanelHeight_PH_STR(cPanel(0).pHeight), "xx")

            End If
            CatalogView_Panel(0, boolCatalogView, False, False)

        End If
    End Sub
    Private Sub PanelOptions_Click(sender As Object, e As System.EventArgs) Handles PanelOptions1.Click
        ShowPanelOption()
        ' Cancel is reset so the next opening starts without a stale cancel.
        If Cancel = True Then Cancel = False
    End Sub
    Private Sub PanelOptions_MouseLeave(sender As Object, e As System.EventArgs) Handles PanelOptions1.MouseLeave
        CType(sender, Control).Cursor = Cursors.Default
        ' Restores the small corner image. Height 16 at Left 265 undoes the larger 31-pixel-high
        ' image at Left 190 set on MouseMove.
        CType(sender, PictureBox).Image = My.Resources.Page_Corner1
        CType(sender, PictureBox).Height = 16
        CType(sender, PictureBox).Left = 265
        Status_Text_Icon("")

    End Sub
    Private Sub PanelOptions_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles PanelOptions1.MouseMove
        CType(sender, PictureBox).Image = My.Resources.Page_Corner2
        CType(sender, PictureBox).Height = 31
        CType(sender, PictureBox).Left = 190
        Status_Text_Icon("Click to select panel options")
        CType(sender, Control).Cursor = Cursors.Hand
    End Sub

#End Region


End Class
