' Handles dragging pad tiles on the builder form, both new tiles pulled from the palette controls
' and tiles already placed on the panels. A press on a palette control calls newTile_MouseDown,
' which takes a free cTile slot and calls TileMouseDown; a press on a placed tile calls
' TileMouseDown directly. While Dragging is set, each move goes to TileMouseMove, which tests
' panel fit, sets Placeable and keeps the tile inside pnlGroup; the release goes to TileMouseUp,
' which snaps, clears or restores the tile. Dragging, intcurrentTile, mouseX and mouseY carry
' state from press to release, and 100 serves as the no-tile index.
Imports System.Math

Partial Public Class frmBuilder
    Inherits System.Windows.Forms.Form

#Region "Declarations"

    ''' <summary>
    ''' Popup menu that cTile_MouseDown attaches to a tile on a non-drag click; WithEvents lets its
    ''' items be wired with Handles clauses.
    ''' </summary>
    Protected WithEvents mnuPopupTile As System.Windows.Forms.ContextMenuStrip

#End Region

#Region "Methods"
    ''' <summary>
    ''' TileEvent is True when an already placed tile is picked up and False when a new tile comes
    ''' from the palette, in which case the slot is given its type, height and index here.
    ''' </summary>
    Private Sub TileMouseDown(ByVal Index As Short, ByVal TP As CAPPAD.TileTypes, ByVal TH As CAPPAD.TileHeights, ByVal e As System.Windows.Forms.MouseEventArgs, ByVal TileEvent As Boolean)
        '----------------------------------------------------------------------------
        '   TileMouseDown sets the inital X and Y values when clicked
        '----------------------------------------------------------------------------
        Dim _tileCat As CAPPAD
        ' Set before the index check so the Else branch can rely on it; the out-of-tiles branch
        ' turns it back off.
        Dragging = True

        ' 100 is the index the code treats as no free tile, so nothing is dragged.
        If Index = 100 Then
            MsgBox("Run out of Tiles.")
            Dragging = False
        Else
            ' The grab point inside the tile is stored negated so TileMouseMove can add it to the
            ' pointer position; grabbing at (10,5) and pointing at client (200,150) gives a tile
            ' origin of (192,147) after the extra 2 pixels.
            mouseX = -e.X
            mouseY = -e.Y

            _tileCat = cTile(Index)
            If Not TileEvent Then
                _tileCat.Type = TP
                _tileCat.Index = Index
                _tileCat.TileHeight = TH
                _tileCat.Visible = True
            End If
            ' Raised above the other controls so it stays visible while it is dragged across them.
            _tileCat.BringToFront()
            _tileCat = Nothing

            If Not TileEvent Then
                ' Only fabric tiles take the colour currently shown in picStatusBarColor, and the
                ' "Fabric" tag is what later lets cTile_MouseDown show the tile colour menu.
                If TP = CAPPAD.TileTypes.Fabric_Tackable Then
                    cTile(Index).ButtonColor = picStatusBarColor.BackColor
                    cTile(Index).ACADColor = cColor.FindACAD_Color(cTile(Index).ButtonColor)
                    cTile(Index).Tag = "Fabric"
                Else
                    cTile(Index).Tag = ""
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Called on each mouse move during a drag; first decides whether the tile may be dropped where
    ''' it is, then moves it to the pointer, clamped to pnlGroup and the status bar.
    ''' </summary>
    Private Sub TileMouseMove(ByVal Index As Integer)
        '----------------------------------------------------------------------------
        '   TileMouseMove will move the tile and determine when its inside the correct
        '   panel location it is able to be placed.
        '----------------------------------------------------------------------------
        If Not Dragging Then Exit Sub
        If Index = 100 Then Exit Sub
        ' x and y are the tile's right and bottom edges taken before this move, so the fit test
        ' uses the position left by the previous event.
        Dim x As Integer, y As Integer, OSX As Integer, OSY As Integer, ISX As Integer, ISY As Integer
        Dim p As New Point
        p = Me.PointToClient(MousePosition)
        p.Offset(mouseX + 2, mouseY + 2)

        x = cTile(Index).Left + cTile(Index).Width
        y = cTile(Index).Top + cTile(Index).Height

        ' Right and bottom limits of the first outside and inside panels in form coordinates; with
        ' Outsidepanel(0).Left 10, Width 100 and panelLeft 20, OSX is 130, so the tile's right
        ' edge must be under 133.
        OSX = Outsidepanel(0).Left + Outsidepanel(0).Width + panelLeft
        OSY = Outsidepanel(0).Top + Outsidepanel(0).Height + panelTop
        ISX = Insidepanel(0).Left + Insidepanel(0).Width + panelLeft
        ' The inside test reuses the outside panel's bottom limit.
        ISY = OSY

        ' Each branch allows 3 pixels of slack on every side; the right and bottom limits always
        ' come from panel 0 while only the left and top limits change per panel, and the first
        ' matching branch wins.
        If x < (OSX + 3) And y < (OSY + 3) And _
            cTile(Index).Left > (Outsidepanel(0).Left - 3 + panelLeft) And _
            cTile(Index).Top > (Outsidepanel(0).Top - 3 + panelTop) And Outsidepanel(0).Visible Then
            ' A second argument of 1 checks the outside side and 2 the inside side, the same
            ' values that PanelLocation holds for those sides; a Placeable of 2 is what
            ' TileMouseUp snaps into place.
            If CheckIf_OK_ToPlaceTile(Index, 1) Then
                cTile(Index).Placeable = 2
            Else
                CanNotPlace(Index)
            End If
        ElseIf x < (OSX + 3) And y < (OSY + 3) And _
            cTile(Index).Left > (Outsidepanel(1).Left - 3 + panelLeft) And _
            cTile(Index).Top > (Outsidepanel(1).Top - 3 + panelTop) And Outsidepanel(1).Visible Then
            ' Panels 1 and 2 refuse tiles on both sides when their cPanel type is Glass_Stacker;
            ' panel 0 is never checked for that type.
            If Not (cPanel(1).Type = cCAPPanel.PanelTypes.Glass_Stacker) Then
                If CheckIf_OK_ToPlaceTile(Index, 1) Then
                    cTile(Index).Placeable = 2
                Else
                    CanNotPlace(Index)
                End If
            Else
                CanNotPlace(Index)
            End If
        ElseIf x < (OSX + 3) And y < (OSY + 3) And _
            cTile(Index).Left > (Outsidepanel(2).Left - 3 + panelLeft) And _
            cTile(Index).Top > (Outsidepanel(2).Top - 3 + panelTop) And Outsidepanel(2).Visible Then
            If Not (cPanel(2).Type = cCAPPanel.PanelTypes.Glass_Stacker) Then
                If CheckIf_OK_ToPlaceTile(Index, 1) Then
                    cTile(Index).Placeable = 2
                Else
                    CanNotPlace(Index)
                End If
            Else
                CanNotPlace(Index)
            End If
        ElseIf x < (ISX + 3) And y < (ISY + 3) And _
            cTile(Index).Left > (Insidepanel(0).Left - 3 + panelLeft) And _
            cTile(Index).Top > (Insidepanel(0).Top - 3 + panelTop) And _
            Insidepanel(0).Visible Then
            If CheckIf_OK_ToPlaceTile(Index, 2) Then
                cTile(Index).Placeable = 2
            Else
                CanNotPlace(Index)
            End If
        ElseIf x < (ISX + 3) And y < (ISY + 3) And _
            cTile(Index).Left > (Insidepanel(1).Left - 3 + panelLeft) And _
            cTile(Index).Top > (Insidepanel(1).Top - 3 + panelTop) And _
            Insidepanel(1).Visible Then
            If Not (cPanel(1).Type = cCAPPanel.PanelTypes.Glass_Stacker) Then
                If CheckIf_OK_ToPlaceTile(Index, 2) Then
                    cTile(Index).Placeable = 2
                Else
                    CanNotPlace(Index)
                End If
            Else
                CanNotPlace(Index)
            End If
        ElseIf x < (ISX + 3) And y < (ISY + 3) And _
            cTile(Index).Left > (Insidepanel(2).Left - 3 + panelLeft) And _
            cTile(Index).Top > (Insidepanel(2).Top - 3 + panelTop) And _
            Insidepanel(2).Visible Then
            If Not (cPanel(2).Type = cCAPPanel.PanelTypes.Glass_Stacker) Then
                If CheckIf_OK_ToPlaceTile(Index, 2) Then
                    cTile(Index).Placeable = 2
                Else
                    CanNotPlace(Index)
                End If
            Else
                CanNotPlace(Index)
            End If
        Else
            ' Outside every visible panel's limits, so the drop is refused.
            CanNotPlace(Index)
        End If

        ' Check to see if the new location of the tile is outside the
        ' pnlGroup pannel.  If it is the truncate the result to keep 
        ' the tile inside pnlGroup

        If p.X < pnlGroup.Left Or cTile(Index).Left < pnlGroup.Left Then
            ' Pointer or tile left of pnlGroup: the tile is pinned to the left edge and its top is
            ' then clamped to pnlGroup's top or to just above the status bar; each clamping block
            ' exits so the plain move at the end is skipped.
            If (p.Y < pnlGroup.Top Or cTile(Index).Top < pnlGroup.Top) Then
                cTile(Index).TileMove(pnlGroup.Left, pnlGroup.Top)
            ElseIf p.Y > StatusBar.Top - cTile(Index).Height Or cTile(Index).Top > StatusBar.Top - cTile(Index).Height = True Then
                cTile(Index).TileMove(pnlGroup.Left, StatusBar.Top - cTile(Index).Height)
            Else
                cTile(Index).TileMove(pnlGroup.Left, p.Y)
            End If
            Exit Sub
        End If

        ' Pointer or tile above pnlGroup: the tile is pinned to the top and its left is clamped to
        ' the group's right edge less the tile width.
        If p.Y < pnlGroup.Top Or cTile(Index).Top < pnlGroup.Top Then
            If (p.X < pnlGroup.Left Or cTile(Index).Left < pnlGroup.Left) Then
                cTile(Index).TileMove(pnlGroup.Left, pnlGroup.Top)
            ElseIf p.X > (pnlGroup.Width + pnlGroup.Left) - cTile(Index).Width Or cTile(Index).Left > (pnlGroup.Width + pnlGroup.Left) - cTile(Index).Width Then
                cTile(Index).TileMove((pnlGroup.Width + pnlGroup.Left) - cTile(Index).Width, pnlGroup.Top)
            Else
                cTile(Index).TileMove(p.X, pnlGroup.Top)
            End If
            Exit Sub
        End If
        ' The lowest allowed top is the status bar's top less the tile height, so the tile never
        ' covers the status bar.
        If p.Y > StatusBar.Top - cTile(Index).Height Or cTile(Index).Top > StatusBar.Top - cTile(Index).Height = True Then
            If p.X > (pnlGroup.Width + pnlGroup.Left) - cTile(Index).Width Or cTile(Index).Left > (pnlGroup.Width + pnlGroup.Left) - cTile(Index).Width = True Then
                cTile(Index).TileMove((pnlGroup.Width + pnlGroup.Left) - cTile(Index).Width, StatusBar.Top - cTile(Index).Height)
            Else
                cTile(Index).TileMove(p.X, StatusBar.Top - cTile(Index).Height)
            End If
            Exit Sub
        End If

        ' Only the right edge is exceeded, so the tile keeps the pointer's vertical position.
        If p.X > (pnlGroup.Width + pnlGroup.Left) - cTile(Index).Width Or cTile(Index).Left > (pnlGroup.Width + pnlGroup.Left) - cTile(Index).Width = True Then
            cTile(Index).TileMove((pnlGroup.Width + pnlGroup.Left) - cTile(Index).Width, p.Y)
            Exit Sub
        End If

        ' Reached only when no edge was crossed, so the tile follows the pointer exactly.
        cTile(Index).Location = p
    End Sub

    ''' <summary>
    ''' Ends a drag: a Placeable of 1 removes the tile, or puts it back after a refused delete; a
    ''' Placeable of 2 snaps it, sets its stack level and, for new tiles, gives it a part number and
    ''' options. Any other value leaves the tile where it was dropped.
    ''' </summary>
    Private Sub TileMouseUp(ByVal Index As Integer, ByVal TileEvent As Boolean)
        '----------------------------------------------------------------------------
        '   TileMouseUp will drop the tile and determine if can be placed
        '----------------------------------------------------------------------------
        Dim intresult As MsgBoxResult = MsgBoxResult.No
        If Dragging = True Then
            Dragging = False

            ' A placed tile dropped where it is refused asks before deleting; answering No
            ' restores the level and side saved in PlacedLevel and PlacedLocation and snaps it
            ' back, while a new tile is cleared without asking.
            If cTile(Index).Placeable = 1 Then
                If TileEvent Then
                    intresult = MsgBox("Are you sure you want to delete this tile?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, _
                                       "  Confirm Delete")
                    If intresult = vbNo Then
                        cTile(Index).Level = cTile(Index).PlacedLevel
                        cTile(Index).PanelLocation = cTile(Index).PlacedLocation
                        SnapTileIntoPlace(Index, cTile(Index).PanelLocation)
                    Else
                        Call ClearTile(Index)
                    End If
                Else
                    Call ClearTile(Index)
                End If
                ' The capture is dropped on both removal paths, with 100 again meaning none.
                Captured = False
                Captured_Index = 100
            ElseIf cTile(Index).Placeable = 2 Then
                SnapTileIntoPlace(Index, cTile(Index).PanelLocation)
                ' Tops are checked from inside panel 0 to 2 with 3 pixels of slack, and the first
                ' panel whose top the tile reaches gives the level; with Insidepanel(0).Top 300
                ' and panelTop 20, a top of 317 or more gives level 0. If none match, the old
                ' StackOnLevel is kept.
                If cTile(Index).Top >= Insidepanel(0).Top + panelTop - 3 Then
                    cTile(Index).StackOnLevel = 0
                ElseIf cTile(Index).Top >= Insidepanel(1).Top + panelTop - 3 Then
                    cTile(Index).StackOnLevel = 1
                ElseIf cTile(Index).Top >= Insidepanel(2).Top + panelTop - 3 Then
                    cTile(Index).StackOnLevel = 2
                End If
                ' Only new tiles get a part number, built from the tile height string; moved tiles
                ' keep theirs.
                If TileEvent = False Then
                    cTile(Index).PartNumber = FindPartNumber_Tile(Index, ConvertTileHeight_TH_STR(cTile(Index).TileHeight), "xx")
                    AssignTilePartnumber(Index)
                End If
                CaptureTile(Index)
                ' The drag is finished, so the current tile goes back to the no-tile index.
                intcurrentTile = 100
                ' Lets queued window messages, such as repaints of the snapped tile, run before
                ' the catalog or options step.
                Application.DoEvents()
                If TileEvent = False Then
                    If boolCatalogView Then
                        CatalogView_Tile(Index, False, False, False)
                        ' A catalog-view tile with a zero TileON_Counter is marked incomplete.
                        If cTile(Index).TileON_Counter = 0 Then
                            cTile(Index).Complete = False
                        End If
                    Else
                        IncompleteOptions(Index)
                    End If
                End If
            End If
        End If
        ' Runs whether or not a drag was active, so the cursor and status bar always return to the
        ' default.
        Me.Cursor = cCursors.customCursors(1)
        Status_Text_Icon("", My.Resources.Button_Default)
    End Sub

    ''' <summary>
    ''' Makes the inside side match the outside: first clears the placed inside tiles, except
    ''' default belt power ones, then copies each placed outside tile into a free slot on the
    ''' inside.
    ''' </summary>
    Private Sub MatchInside2Outside()
        Dim i As Integer, z As Integer
        '-------------------------------------------------------------
        ' Remove the tiles on the inside panel
        '-------------------------------------------------------------
        For i = 0 To 19
            If cTile(i).PanelLocation = 2 Then
                If cTile(i).Placed Then
                    If Not cTile(i).isDefaultBeltPower Then mTileInfo.ClearTile(i)
                End If
            End If
        Next i

        '----------------------------------------------------------------
        ' Now take Outside and make copies to Inside
        '----------------------------------------------------------------
        For i = 0 To 19
            If cTile(i).Placed = True And cTile(i).PanelLocation = 1 Then
                Dim TN As Short
                ' A copy is made only when FindPad_OppositeSide_Idx returns 100 for the outside
                ' tile.
                z = FindPad_OppositeSide_Idx(i)
                If z = 100 Then
                    TN = mTileInfo.FindAvailableTileIndex
                    If Not TN = 100 Then

                        ' The Placed fields are filled as well, so a later refused delete in
                        ' TileMouseUp can restore this copy to the inside side.
                        With cTile(TN)
                            .Index = TN
                            .Enabled = True
                            .Placed = True
                            .Placeable = 0
                            .Type = cTile(i).Type
                            .Height = cTile(i).Height
                            .TileHeight = cTile(i).TileHeight
                            .Caption = cTile(i).Caption
                            .ButtonColor = cTile(i).ButtonColor
                            .ACADColor = cTile(i).ACADColor
                            .StackOnLevel = cTile(i).StackOnLevel
                            .Level = cTile(i).Level
                            .PanelLocation = 2
                            .Top = cTile(i).Top
                            .Tag = cTile(i).Tag
                            ' The copy keeps the outside tile's top but moves to the inside
                            ' panel's left edge.
                            .Left = insidepanelleft
                            .PlacedLeft = .Left
                            .PlacedLevel = cTile(i).Level
                            .PlacedLocation = .PanelLocation
                            .PlacedTop = cTile(i).Top
                            .Place_Type = cTile(i).Type
                            .PartNumber = cTile(i).PartNumber
                            .Caption = cTile(i).Caption
                            .Picture = cTile(i).Picture
                            .TileON_Counter = cTile(i).TileON_Counter
                            .TileON_Level = cTile(i).TileON_Level
                            .TileOptionDescriptions = cTile(i).TileOptionDescriptions
                            .TileOptions = cTile(i).TileOptions
                            .GTable_Counter = cTile(i).GTable_Counter
                            .sifData = cTile(i).sifData
                            .Complete = cTile(i).Complete
                            .isDefaultBeltPower = cTile(i).isDefaultBeltPower
                            .BringToFront()
                            .Visible = True
                        End With

                    Else
                        ' Once no free slot is left the loop stops, so the remaining outside tiles
                        ' are not copied.
                        MsgBox("Ran out of tiles to place",
                               MsgBoxStyle.Critical, "  No More Tiles Available")
                        Exit For
                    End If
                End If
            End If
        Next i
    End Sub

    ''' <summary>
    ''' Copies a tile into a free slot on the other side and returns that slot, or 100 when none is
    ''' free, which the caller has to check.
    ''' </summary>
    Private Function SnaptileIntoOtherSide(ByVal Index As Integer) As Integer
        ' SnaptileIntoOtherSide will copy the tile onto the opposite side of the CAP

        Dim intNextIndex As Short = mTileInfo.FindAvailableTileIndex
        If Not intNextIndex = 100 Then
            ' cOppositeTile and cTile(intNextIndex) are the same tile, so the With block and later
            ' assignments change one object.
            Dim cOppositeTile As CAPPAD = cTile(intNextIndex)

            With cTile(intNextIndex)
                .Index = intNextIndex
                .Enabled = True
                .BringToFront()
                .Visible = True
                .Type = cTile(Index).Type
                .TileHeight = cTile(Index).TileHeight
                .StackOnLevel = cTile(Index).StackOnLevel
                .Level = cTile(Index).Level
            End With

            ' A side of 2 maps to 1 and 1 maps to 2; any other value leaves the new tile's side as
            ' it was.
            If cTile(Index).PanelLocation = 2 Then
                cOppositeTile.PanelLocation = 1
            ElseIf cTile(Index).PanelLocation = 1 Then
                cOppositeTile.PanelLocation = 2
            End If
            SnapTileIntoPlace(intNextIndex, cOppositeTile.PanelLocation)

            'Pass along the items that are tile specific to match
            'Only thing added is items that are on the tile level, not on the panel level.
            'So for example - the opposite side pad doesn't need to have the same pad ON's
            'or OFF's

            cOppositeTile.TileON_Counter = cTile(Index).TileON_Counter
            cOppositeTile.TileON_Level = cTile(Index).TileON_Level
            cOppositeTile.TileOptionDescriptions = cTile(Index).TileOptionDescriptions
            cOppositeTile.TileOptions = cTile(Index).TileOptions
            cOppositeTile.GTable_Counter = cTile(Index).GTable_Counter
            cOppositeTile.sifData = cTile(Index).sifData
            cOppositeTile.Complete = cTile(Index).Complete

            cOppositeTile = Nothing
        End If
        Return intNextIndex
    End Function

    ''' <summary>
    ''' index is the palette control's Tag as text; "0" to "8" pick heights 8 to 60, in that order,
    ''' for the new tile.
    ''' </summary>
    Private Sub newTile_MouseDown(ByVal index As String, ByVal e As System.Windows.Forms.MouseEventArgs, ByVal TileType As CAPPAD.TileTypes)
        '----------------------------------------------------------------------------
        '   NewTile_MouseDown calls the TileMouseDown which makes the tile picture box
        '   visible when a tile is clicked then dragged.
        '----------------------------------------------------------------------------
        Me.Cursor = cCursors.customCursors(0)
        ' The free slot becomes the current tile so the palette control's move and up handlers can
        ' find it.
        intcurrentTile = mTileInfo.FindAvailableTileIndex
        If intcurrentTile = 100 Then
            MsgBox("Error - Ran out of Tiles to place.", MsgBoxStyle.Critical, "  ProjectPanel - Error")
            Exit Sub
        End If


        ' Any other tag starts no drag, even though intcurrentTile and the cursor have already
        ' been set.
        Select Case index
            Case "0"
                TileMouseDown(intcurrentTile, TileType, CAPPAD.TileHeights.TH_8, e, False)
            Case "1"
                TileMouseDown(intcurrentTile, TileType, CAPPAD.TileHeights.TH_16, e, False)
            Case "2"
                TileMouseDown(intcurrentTile, TileType, CAPPAD.TileHeights.TH_24, e, False)
            Case "3"
                TileMouseDown(intcurrentTile, TileType, CAPPAD.TileHeights.TH_28, e, False)
            Case "4"
                TileMouseDown(intcurrentTile, TileType, CAPPAD.TileHeights.TH_32, e, False)
            Case "5"
                TileMouseDown(intcurrentTile, TileType, CAPPAD.TileHeights.TH_36, e, False)
            Case "6"
                TileMouseDown(intcurrentTile, TileType, CAPPAD.TileHeights.TH_44, e, False)
            Case "7"
                TileMouseDown(intcurrentTile, TileType, CAPPAD.TileHeights.TH_52, e, False)
            Case "8"
                TileMouseDown(intcurrentTile, TileType, CAPPAD.TileHeights.TH_60, e, False)
        End Select
    End Sub

    ''' <summary>
    ''' Measures the whole caption with the tile's own font on the Graphics of the paint event.
    ''' </summary>
    Public Function TextWidth(ByVal e As System.Windows.Forms.PaintEventArgs, ByVal index As Short) As Single
        '----------------------------------------------------------------------------------
        '   This function returns the width of a tile's caption
        '----------------------------------------------------------------------------------
        Dim sz As New SizeF
        sz = e.Graphics.MeasureString(cTile(index).Caption, cTile(index).Font)
        Return sz.Width
    End Function

    ''' <summary>
    ''' Same measurement as TextWidth, returning the height.
    ''' </summary>
    Private Function TextHeight(ByVal e As System.Windows.Forms.PaintEventArgs, ByVal index As Short) As Single
        '----------------------------------------------------------------------------------
        '   This function returns the height of a tile's caption
        '----------------------------------------------------------------------------------
        Dim sz As New SizeF
        sz = e.Graphics.MeasureString(cTile(index).Caption, cTile(index).Font)
        Return sz.Height
    End Function

    ''' <summary>
    ''' A plain left press on a tile that is not default belt power starts a drag with TileEvent
    ''' True; any other press, such as a right click or a Ctrl click, stops any drag and prepares
    ''' the popup menu for this tile.
    ''' </summary>
    Private Sub cTile_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        intcurrentTile = DirectCast(sender, CAPPAD).Index
        If e.Button = Windows.Forms.MouseButtons.Left And Not CtrL_Down And Not cTile(intcurrentTile).isDefaultBeltPower Then

            Me.Cursor = cCursors.customCursors(0)
            TileMouseDown(intcurrentTile, cTile(intcurrentTile).Type, cTile(intcurrentTile).TileHeight, e, True)
        Else
            Dragging = False
            ' Default belt power tiles get the menu only when tagged "Fabric"; all other tiles
            ' always get it.
            If cTile(intcurrentTile).isDefaultBeltPower Then
                If cTile(intcurrentTile).Tag = "Fabric" Then
                    cTile(intcurrentTile).ContextMenuStrip = mnuPopupTile
                Else
                    cTile(intcurrentTile).ContextMenuStrip = Nothing
                End If
            Else
                cTile(intcurrentTile).ContextMenuStrip = mnuPopupTile
            End If
            Select Case cTile(intcurrentTile).Tag.ToString
                Case Is = "Fabric"
                    Me.mnuTileColor.Visible = True
                Case Else
                    Me.mnuTileColor.Visible = False
            End Select
            ' The catalog, delete and properties items are disabled for default belt power tiles.
            Me.mnuCatalogView_Tile.Enabled = Not cTile(intcurrentTile).isDefaultBeltPower
            Me.mnuDeleteTile.Enabled = Not cTile(intcurrentTile).isDefaultBeltPower
            Me.mnuTileProperties.Enabled = Not cTile(intcurrentTile).isDefaultBeltPower

            ' Keeps the Y of the click within the tile in intColorSpecify.
            intColorSpecify = e.Y
        End If
    End Sub

    Private Sub cTile_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub cTile_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        ' The tile's index is read from the sender and converted through a string to an integer.
        Dim tIndex As Integer = CommComponent.ConvertStrToInt(CStr(CInt(DirectCast(sender, CAPPAD).Index)))

        ' Moves the tile only while a left-button drag is active and Ctrl is up; otherwise only
        ' the cursor changes, with Ctrl giving the cursor that InsertStatus(False) returns.
        If Dragging = True And e.Button = Windows.Forms.MouseButtons.Left And Not CtrL_Down Then
            TileMouseMove(tIndex)
        Else
            If Not CtrL_Down Then
                If Not cTile(tIndex).isDefaultBeltPower Then
                    Me.Cursor = cCursors.customCursors(1)
                Else
                    Me.Cursor = Cursors.Default
                End If
            Else
                Me.Cursor = (InsertStatus(False))
            End If

        End If
    End Sub

    Private Sub cTile_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs)

        Dim tIndex As Integer = CommComponent.ConvertStrToInt(CStr(CInt(DirectCast(sender, CAPPAD).Index)))

        ' If dragging is not set then just exit sub
        If Dragging = True And CtrL_Down = False Then
            ' TileEvent True marks this as a drop of an already placed tile.
            TileMouseUp(tIndex, True)
            Dragging = False   ' set dragging to False
            Me.Cursor = cCursors.customCursors(1)

        End If
    End Sub

    ''' <summary>
    ''' The palette controls share these handlers; since the press began on a palette control, its
    ''' move and release events keep arriving there while a new tile is dragged.
    ''' </summary>
    Private Sub Ex_Tile_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ex_Markboard_0.MouseLeave, Ex_Markboard_1.MouseLeave, Ex_Markboard_2.MouseLeave, Ex_Markboard_3.MouseLeave, Ex_Markboard_4.MouseLeave, Ex_Power0.MouseLeave, Ex_Steel0.MouseLeave, Ex_Steel1.MouseLeave, Ex_Steel2.MouseLeave, Ex_Steel3.MouseLeave, Ex_Steel4.MouseLeave, Ex_Wood_0.MouseLeave, Ex_Wood_1.MouseLeave, Ex_Wood_2.MouseLeave, Ex_Wood_3.MouseLeave, Ex_Wood_4.MouseLeave, Ex_WoodSet_5.MouseLeave, Ex_WoodSet_6.MouseLeave, Ex_WoodSet_7.MouseLeave, Ex_WoodSet_8.MouseLeave, Ex_Fabric_0.MouseLeave, Ex_Fabric_1.MouseLeave, Ex_Fabric_2.MouseLeave, Ex_Fabric_3.MouseLeave, Ex_Fabric_4.MouseLeave, Ex_Fabric_5.MouseLeave, Ex_Fabric_6.MouseLeave, Ex_Fabric_7.MouseLeave, Ex_Fabric_8.MouseLeave
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub Ex_Tile_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_Markboard_0.MouseMove, Ex_Markboard_1.MouseMove, Ex_Markboard_2.MouseMove, Ex_Markboard_3.MouseMove, Ex_Markboard_4.MouseMove, Ex_Power0.MouseMove, Ex_Slat_0.MouseMove, Ex_Steel0.MouseMove, Ex_Steel1.MouseMove, Ex_Steel2.MouseMove, Ex_Steel3.MouseMove, Ex_Steel4.MouseMove, Ex_Wood_0.MouseMove, Ex_Wood_1.MouseMove, Ex_Wood_2.MouseMove, Ex_Wood_3.MouseMove, Ex_Wood_4.MouseMove, Ex_WoodSet_5.MouseMove, Ex_WoodSet_6.MouseMove, Ex_WoodSet_7.MouseMove, Ex_WoodSet_8.MouseMove, Ex_Fabric_0.MouseMove, Ex_Fabric_1.MouseMove, Ex_Fabric_2.MouseMove, Ex_Fabric_3.MouseMove, Ex_Fabric_4.MouseMove, Ex_Fabric_5.MouseMove, Ex_Fabric_6.MouseMove, Ex_Fabric_7.MouseMove, Ex_Fabric_8.MouseMove
        If Dragging = True Then
            ' The sender is the palette control, so the tile being dragged is found through
            ' intcurrentTile.
            TileMouseMove(intcurrentTile)
        Else
            Me.Cursor = cCursors.customCursors(1)
        End If
    End Sub

    Private Sub Ex_tile_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_Markboard_0.MouseUp, Ex_Markboard_1.MouseUp, Ex_Markboard_2.MouseUp, Ex_Markboard_3.MouseUp, Ex_Markboard_4.MouseUp, Ex_Power0.MouseUp, Ex_Slat_0.MouseUp, Ex_Steel0.MouseUp, Ex_Steel1.MouseUp, Ex_Steel2.MouseUp, Ex_Steel3.MouseUp, Ex_Steel4.MouseUp, Ex_Wood_0.MouseUp, Ex_Wood_1.MouseUp, Ex_Wood_2.MouseUp, Ex_Wood_3.MouseUp, Ex_Wood_4.MouseUp, Ex_WoodSet_5.MouseUp, Ex_WoodSet_6.MouseUp, Ex_WoodSet_7.MouseUp, Ex_WoodSet_8.MouseUp, Ex_Fabric_0.MouseUp, Ex_Fabric_1.MouseUp, Ex_Fabric_2.MouseUp, Ex_Fabric_3.MouseUp, Ex_Fabric_4.MouseUp, Ex_Fabric_5.MouseUp, Ex_Fabric_6.MouseUp, Ex_Fabric_7.MouseUp, Ex_Fabric_8.MouseUp

        ' If dragging is not set then just exit sub
        If Dragging = True Then
            ' TileEvent False marks a new tile, so TileMouseUp assigns its part number and
            ' options.
            TileMouseUp(intcurrentTile, False)
        End If
    End Sub

    Private Sub Ex_Power0_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_Power0.MouseDown
        ' Each palette handler starts a new tile only on a left press while RunCatalog is off; the
        ' control's Tag gives the height and the handler gives the tile type.
        If e.Button = Windows.Forms.MouseButtons.Left And Not RunCatalog Then
            newTile_MouseDown(CStr(CType(sender, Control).Tag), e, CAPPAD.TileTypes.Power_Data)
        End If
    End Sub

    Private Sub Ex_Slat_0_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_Slat_0.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left And Not RunCatalog Then
            newTile_MouseDown(CStr(CType(sender, Control).Tag), e, CAPPAD.TileTypes.Slatwall)
        End If
    End Sub

    Private Sub Ex_Wood_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_Wood_0.MouseDown, Ex_Wood_1.MouseDown, Ex_Wood_2.MouseDown, Ex_Wood_3.MouseDown, Ex_Wood_4.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left And Not RunCatalog Then
            newTile_MouseDown(CStr(CType(sender, Control).Tag), e, CAPPAD.TileTypes.Laminate)
        End If
    End Sub

    Private Sub Ex_WoodSet_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_WoodSet_5.MouseDown, Ex_WoodSet_6.MouseDown, Ex_WoodSet_7.MouseDown, Ex_WoodSet_8.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left And Not RunCatalog Then
            newTile_MouseDown(CStr(CType(sender, CAPPAD).Tag), e, CAPPAD.TileTypes.LaminateSet)
        End If
    End Sub

    Private Sub Ex_Fabric_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_Fabric_8.MouseDown, Ex_Fabric_7.MouseDown, Ex_Fabric_6.MouseDown, Ex_Fabric_5.MouseDown, Ex_Fabric_4.MouseDown, Ex_Fabric_3.MouseDown, Ex_Fabric_2.MouseDown, Ex_Fabric_1.MouseDown, Ex_Fabric_0.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left And Not RunCatalog Then
            newTile_MouseDown(CStr(CType(sender, Control).Tag), e, CAPPAD.TileTypes.Fabric_Tackable)
        End If
    End Sub

    Private Sub Ex_Steel_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_Steel0.MouseDown, Ex_Steel1.MouseDown, Ex_Steel2.MouseDown, Ex_Steel3.MouseDown, Ex_Steel4.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left And Not RunCatalog Then
            newTile_MouseDown(CStr(CType(sender, Control).Tag), e, CAPPAD.TileTypes.Steel)
        End If
    End Sub

    Private Sub Ex_Markboard_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_Markboard_0.MouseDown, Ex_Markboard_1.MouseDown, Ex_Markboard_2.MouseDown, Ex_Markboard_3.MouseDown, Ex_Markboard_4.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left And Not RunCatalog Then
            newTile_MouseDown(CStr(CType(sender, Control).Tag), e, CAPPAD.TileTypes.Markerboard)
        End If
    End Sub
#End Region

End Class
