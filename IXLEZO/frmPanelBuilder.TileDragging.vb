' Runs the drag and drop of tiles onto the panel faces of the panel builder form, and the status
' bar, panel type box and tab buttons around it. cTile_MouseDown passes to TileMouseDown, which
' sets Dragging and the grab offset. cTile_MouseMove passes to TileMouseMove, which tests the tile
' against each visible outside and inside panel, sets Placeable, and clamps the tile inside
' pnlGroup. TileMouseUp then removes the tile or snaps it in, and gives windows and passages a
' back tile on the inside face. These steps share Dragging, mouseX/mouseY, intcurrentTile,
' Captured_Index and the cTile array, where index 100 means no free tile.
Option Strict Off
Option Explicit On
Imports DragButton.PBDragButton
Imports C1.Win.C1Command
Imports IXLEZO.BRASADEX
Imports IXLEZO.cOBMEVEXPanel
Imports System.Xml.XPath
Imports IXLEZO.mX_UI
Imports PBPrint.cPaperSize
Imports IXLEZO.PBPrint
Imports IXLEZO.cStack

Partial Public Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' On failure it resets the tile to an Undefined location and level 0 and blanks status slots 1
    ''' and 2. On success it records Location, shows Inside or Outside in slot 1, and gets Level
    ''' from the tile's Top through mTileInfo.CheckTileLevel. Result is returned unchanged, so a
    ''' caller can use the call directly as a condition.
    ''' </summary>
    Private Function PlaceResult(ByVal Index As Short, ByVal Result As Boolean, ByVal Location As PanelLocations) As Boolean
        If Not Result Then
            mDeclare.cTile(Index).PanelLocation = PanelLocations.Undefined
            mDeclare.cTile(Index).Level = 0
            StatusBar.Items(1).Text = ""
            StatusBar.Items(2).Text = ""
        Else
            mDeclare.cTile(Index).PanelLocation = Location
            If mDeclare.cTile(Index).PanelLocation = PanelLocations.Inside Then
                ' The text is only written when it differs. A location that is neither Inside nor
                ' Outside leaves slot 1 showing its previous text.
                If Not StatusBar.Items(1).Text = "Inside" Then StatusBar.Items(1).Text = "Inside"
            ElseIf mDeclare.cTile(Index).PanelLocation = PanelLocations.Outside Then
                If Not StatusBar.Items(1).Text = "Outside" Then StatusBar.Items(1).Text = "Outside"
            End If
            mDeclare.cTile(Index).Level = mTileInfo.CheckTileLevel(mDeclare.cTile(Index).Top)
            With StatusBar
                .Items(2).Text = CStr(mDeclare.cTile(Index).Level)
                ' IconGreen and IconRed record which image slot 0 holds, so the green image is
                ' only assigned when switching from another state.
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
    ''' Does the same reset as the failure branch of PlaceResult, but takes an Integer index and
    ''' returns nothing.
    ''' </summary>
    Private Sub PlaceResultFalse(ByVal Index As Integer)
        mDeclare.cTile(Index).PanelLocation = PanelLocations.Undefined
        mDeclare.cTile(Index).Level = 0
        StatusBar.Items(1).Text = ""
        StatusBar.Items(2).Text = ""
    End Sub

    Private Sub cboTypes_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles cboTypes.MouseMove
        ' The hint shows only while the name is under 20 characters. At 20 or more, KeyDown shows
        ' the length-limit message instead.
        If cboTypes.Text.Length < 20 Then Status_Text_Icon("Click to change panel type name.")
    End Sub

    Private Sub cboTypes_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboTypes.Click
        ' Moves the caret to the end of the text, so further typing appends to the name rather
        ' than inserting at the click point.
        System.Windows.Forms.SendKeys.Send("{END}")
    End Sub

    Private Sub cboTypes_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboTypes.DropDown
        ' The initial 65 is overwritten by the loop below.
        Dim A As Integer = 65

        Dim strText As String

        ' The typed name is saved before Items.Clear and restored after, so the user's entry
        ' survives the rebuild of the list.
        strText = cboTypes.Text
        cboTypes.Items.Clear()
        If OutsidePanel_0.Visible Then
            ' Codes 65 to 90 are the letters A to Z. With a total height label of "96", the list
            ' holds "96A" through "96Z". If OutsidePanel_0 is hidden, the list stays empty.
            For A = 65 To 90
                cboTypes.Items.Add(lblTotalHeight.Text & Chr(A))
            Next
        End If

        cboTypes.Text = strText
    End Sub

    Private Sub cboTypes_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cboTypes.KeyDown
        If cboTypes.Text.Length >= 20 Then Status_Text_Icon("Panel type name cannot be longer than 20 characters.")
    End Sub

    Private Sub cboTypes_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles cboTypes.KeyPress
        ' Any key that PBComm.cValidation.InvalidKeyChar flags is marked handled, so it never
        ' reaches the box.
        e.Handled = PBComm.cValidation.InvalidKeyChar(e)
    End Sub

    Private Sub cboTypes_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboTypes.MouseLeave
        Status_Text_Icon("")
    End Sub

    Private Sub cboTypes_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboTypes.TextChanged
        ' Uppercases the entry and copies it into strPanelTypeName, so that field holds the
        ' uppercase form of what is shown.
        cboTypes.Text = UCase(cboTypes.Text)
        strPanelTypeName = cboTypes.Text
    End Sub

    Private Sub cboTypes_TextUpdate(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboTypes.TextUpdate
        ' Puts the caret back at the end after each user edit, matching the Click handler.
        System.Windows.Forms.SendKeys.Send("{END}")
    End Sub

    ''' <summary>
    ''' Writes txt into status slot 0. With no image given, it falls back to Button_Default, so
    ''' calling it with "" both clears the message and resets the icon. It does not update the
    ''' IconGreen or IconRed flags.
    ''' </summary>
    Private Sub Status_Text_Icon(ByVal txt As String, Optional ByVal imgName As Image = Nothing)
        With StatusBar.Items(0)
            .Text = txt
            If imgName Is Nothing Then
                .Image = My.Resources.Button_Default
            Else
                .Image = imgName
            End If
        End With
    End Sub

    Private Sub TabG_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabG_0.CheckedChanged, TabG_1.CheckedChanged, TabG_2.CheckedChanged, TabG_3.CheckedChanged, TabG_4.CheckedChanged, TabG_5.CheckedChanged, TabG_6.CheckedChanged, TabG_7.CheckedChanged, TabG_8.CheckedChanged, TabG_9.CheckedChanged, TabG_10.CheckedChanged, TabG_11.CheckedChanged, TabG_12.CheckedChanged, TabG_13.CheckedChanged, tabG_14.CheckedChanged
        ' Wait lets other code change Checked without running these rules or switching pages.
        If Wait = True Then Exit Sub
        ' The tab number comes from the radio button's Tag, and it indexes both Pages and
        ' Tab_Page.
        Dim Index As Integer = cmm.ConvertStrToInt(CType(sender, RadioButton).Tag)
        Select Case Index
            ' Tab 6 is refused for sliding doors. For other types it first brings the stacker that
            ' matches the panel type to the front. For example, a Raw_Frame brings RawStacker
            ' forward and then Tab_Page(6) is shown. Types not listed bring no stacker forward but
            ' still continue.
            Case 6
                If cPanel(0).Type = PanelTypes.System_Sliding_Door Then Exit Sub
                Select Case cPanel(0).Type
                    Case PanelTypes.Filler_Frame
                        FillerStacker.BringToFront()
                    Case PanelTypes.System_Frame, PanelTypes.System_Door
                        SystemStracker.BringToFront()
                    Case PanelTypes.Raw_Frame
                        RawStacker.BringToFront()
                    Case PanelTypes.FullHeight_Filler_Frame
                        FullHeightFillerStacker.BringToFront()
                    Case PanelTypes.FullHeight_Frame, PanelTypes.FullHeight_Door
                        FullHeightSystemStacker.BringToFront()
                End Select
            ' These tabs are refused on filler frames, full-height filler frames and sliding
            ' doors. Tabs 0, 5 and 11 have no case, so they always proceed.
            Case 1, 2, 3, 4, 8, 9, 10, 12, 13, 14
                If cPanel(0).Type = PanelTypes.Filler_Frame Or _
                    cPanel(0).Type = PanelTypes.FullHeight_Filler_Frame Or _
                    cPanel(0).Type = PanelTypes.System_Sliding_Door Then Exit Sub
            ' Tab 7 proceeds only for the two filler frame types, so it is refused on every other
            ' type, including sliding doors.
            Case 7      '"System Frame"
                If cPanel(0).Type <> PanelTypes.Filler_Frame And _
                    cPanel(0).Type <> PanelTypes.FullHeight_Filler_Frame Then Exit Sub
        End Select

        With Pages(Index)
            ' The checked button is drawn flat and an unchecked one standard, so the handler
            ' restyles whichever button raised the event.
            If .Checked Then
                .FlatStyle = FlatStyle.Flat
            Else
                .FlatStyle = FlatStyle.Standard
            End If
        End With
        Tab_Page(Index).BringToFront()
    End Sub

    Private Sub TabG_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabG_0.MouseLeave, TabG_1.MouseLeave, TabG_2.MouseLeave, TabG_3.MouseLeave, TabG_4.MouseLeave, TabG_5.MouseLeave, TabG_6.MouseLeave, TabG_7.MouseLeave, TabG_8.MouseLeave, TabG_9.MouseLeave, TabG_10.MouseLeave, TabG_11.MouseLeave, TabG_12.MouseLeave, TabG_13.MouseLeave, tabG_14.MouseLeave
        CType(sender, Control).Cursor = Cursors.Default
        Status_Text_Icon("")
    End Sub

    Private Sub TabG_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TabG_0.MouseMove, TabG_1.MouseMove, TabG_2.MouseMove, TabG_3.MouseMove, TabG_4.MouseMove, TabG_5.MouseMove, TabG_6.MouseMove, TabG_7.MouseMove, TabG_8.MouseMove, TabG_9.MouseMove, TabG_10.MouseMove, TabG_11.MouseMove, TabG_12.MouseMove, TabG_13.MouseMove, tabG_14.MouseMove
        ' Follows the same tab rules as TabG_CheckedChanged. Before any click, a refused tab shows
        ' customCursors(6) and a red message built from its tooltip, while an allowed tab shows
        ' the Hand cursor and the plain tooltip.
        Dim Index As Integer = cmm.ConvertStrToInt(CType(sender, RadioButton).Tag)

        If cPanel(0).Type = PanelTypes.Filler_Frame Or _
            cPanel(0).Type = PanelTypes.FullHeight_Filler_Frame Then
            Select Case Index
                Case 1, 2, 3, 4, 8, 9, 10, 12, 13, 14
                    CType(sender, Control).Cursor = cCursors.customCursors(6)
                    Status_Text_Icon(ToolTip.GetToolTip(Pages(Index)) & " cannot be placed on Filler Frame.", My.Resources.Button_Red)
                    Exit Sub
                Case Else
                    CType(sender, Control).Cursor = Cursors.Hand
            End Select
        ElseIf cPanel(0).Type = PanelTypes.System_Sliding_Door Then
            Select Case Index
                Case 6
                    CType(sender, Control).Cursor = cCursors.customCursors(6)
                    Status_Text_Icon(ToolTip.GetToolTip(Pages(Index)) & " cannot be placed on top of sliding door.", My.Resources.Button_Red)
                    Exit Sub
                Case 1, 2, 3, 4, 7, 8, 9, 10, 12, 13, 14
                    CType(sender, Control).Cursor = cCursors.customCursors(6)
                    Status_Text_Icon(ToolTip.GetToolTip(Pages(Index)) & " cannot be placed on sliding door.", My.Resources.Button_Red)
                    Exit Sub
                Case Else
                    CType(sender, Control).Cursor = Cursors.Hand
            End Select
        Else
            Select Case Index
                Case 7
                    CType(sender, Control).Cursor = cCursors.customCursors(6)
                    Status_Text_Icon(ToolTip.GetToolTip(Pages(Index)) & " cannot be placed on System Frame.", My.Resources.Button_Red)
                    Exit Sub
                Case Else
                    CType(sender, Control).Cursor = Cursors.Hand
            End Select
        End If
        Status_Text_Icon(ToolTip.GetToolTip(Pages(Index)))
    End Sub

    Private Sub TileMouseDown(ByVal Index As Integer, ByVal TP As TileTypes, ByVal TH As TileHeights, ByVal e As System.Windows.Forms.MouseEventArgs, ByVal TileEvent As Boolean)
        ' Index 100 means no free tile was found. Dragging stays False, so the move and up
        ' handlers do nothing for this press.
        If Index = 100 Then
            MsgBox("Run out of Tiles.")
            Dragging = False
        Else
            Dragging = True
            ' The grab point is stored negated, so offsetting the cursor position by it keeps the
            ' same spot of the tile under the cursor. A grab at (10,5) inside the tile stores -10
            ' and -5.
            mouseX = -e.X
            mouseY = -e.Y

            With cTile(Index)
                ' TileEvent False means a new tile is coming from the palette, so it gets its
                ' type, index and height and is made visible. True means an already placed tile is
                ' being dragged, and it keeps its properties.
                If TileEvent = False Then
                    .tType = TP
                    .Index = Index
                    .tHeight = TH
                    .Visible = True
                End If
                .BringToFront()
            End With

            If TileEvent = False Then
                ' Fabric-type tiles take the current status bar colour and its ACAD colour. They
                ' are tagged "Fabric", which cTile_MouseDown checks to offer the colour menu.
                If TP = TileTypes.Fabric_Filler Or TP = TileTypes.Acoustic Or TP = TileTypes.Tackable Then
                    cTile(Index).ButtonColor = picStatusBarColor.BackColor
                    cTile(Index).ACADColor = cColor.FindACAD_Color(cTile(Index).ButtonColor)
                    cTile(Index).Tag = "Fabric"
                Else
                    cTile(Index).Tag = ""
                End If
            End If
        End If
    End Sub

    Private Sub TileMouseMove(ByVal Index As Integer)
        If Dragging = True Then
            If Index <> 100 Then
                Dim P As New Point
                ' P is the target top-left in form coordinates. Cursor (300,200) with offsets -10
                ' and -5 gives P = (292,197) after the 2-pixel offset.
                P = PointToClient(MousePosition)
                P.Offset(mouseX + 2, mouseY + 2)

                Dim TileRight As Integer
                Dim TileBottom As Integer

                TileRight = cTile(Index).Left + cTile(Index).Width
                TileBottom = cTile(Index).Top + cTile(Index).Height

                Dim PnlRight As Integer
                Dim PnlBottom As Integer
                Dim pnlBottmInside As Integer
                Dim PnlInsideBottom As Integer

                ' Panel bounds are shifted by panelLeft and panelTop into the tile's coordinates.
                ' All three outside tests use Outsidepanel(0)'s right and bottom edges, and the
                ' inside tests use Insidepanel(0)'s right edge with the outside bottom.
                PnlRight = Outsidepanel(0).Left + Outsidepanel(0).Width + panelLeft
                PnlBottom = Outsidepanel(0).Top + Outsidepanel(0).Height + panelTop
                pnlBottmInside = Insidepanel(0).Left + Insidepanel(0).Width + panelLeft
                PnlInsideBottom = PnlBottom

                ' The tile must lie within the panel with 3 pixels of slack on each side, and the
                ' panel must be visible. Example: panel Left 50, Width 200, panelLeft 10 gives a
                ' right edge of 260. A tile at Left 62, Width 100 ends at 162, below 263, and
                ' starts after 57, so it fits horizontally. The branches are tried in order, so
                ' outside panels win over inside ones.
                If (TileRight < PnlRight + 3 And TileBottom < PnlBottom + 3 And cTile(Index).Left > (Outsidepanel(0).Left - 3) + panelLeft And cTile(Index).Top > (Outsidepanel(0).Top - 3) + panelTop) And Outsidepanel(0).Visible = True Then
                    If CheckIf_OK_ToPlaceTile(Index, 1) = True Then
                        ' Placeable 2 is what TileMouseUp treats as a valid drop. The test uses
                        ' the tile's current position, before this move is applied.
                        cTile(Index).Placeable = 2  'CAN PLACE ON Outsidepanel(0)
                    Else
                        CanNotPlace(Index)
                    End If
                ElseIf (TileRight < PnlRight + 3 And TileBottom < PnlBottom + 3 And cTile(Index).Left > (Outsidepanel(1).Left - 3) + panelLeft And cTile(Index).Top > (Outsidepanel(1).Top - 3) + panelTop) And Outsidepanel(1).Visible = True Then
                    If CheckIf_OK_ToPlaceTile(Index, 1) = True Then
                        cTile(Index).Placeable = 2
                    Else
                        CanNotPlace(Index)
                    End If
                ElseIf (TileRight < PnlRight + 3 And TileBottom < PnlBottom + 3 And cTile(Index).Left > (Outsidepanel(2).Left - 3) + panelLeft And cTile(Index).Top > (Outsidepanel(2).Top - 3) + panelTop) And Outsidepanel(2).Visible = True Then
                    If CheckIf_OK_ToPlaceTile(Index, 1) = True Then
                        cTile(Index).Placeable = 2
                    Else
                        CanNotPlace(Index)
                    End If
                ElseIf (TileRight < pnlBottmInside + 3 And TileBottom < PnlInsideBottom + 3 And cTile(Index).Left > (Insidepanel(0).Left - 3) + panelLeft And cTile(Index).Top > (Insidepanel(0).Top - 3) + panelTop) And Insidepanel(0).Visible = True Then
                    ' Inside panels pass 2 to CheckIf_OK_ToPlaceTile, where outside panels pass 1.
                    If CheckIf_OK_ToPlaceTile(Index, 2) = True Then
                        cTile(Index).Placeable = 2
                    Else
                        CanNotPlace(Index)
                    End If
                ElseIf (TileRight < pnlBottmInside + 3 And TileBottom < PnlInsideBottom + 3 And cTile(Index).Left > (Insidepanel(1).Left - 3) + panelLeft And cTile(Index).Top > (Insidepanel(1).Top - 3) + panelTop) And Insidepanel(1).Visible = True Then
                    If CheckIf_OK_ToPlaceTile(Index, 2) = True Then
                        cTile(Index).Placeable = 2
                    Else
                        CanNotPlace(Index)
                    End If
                ElseIf (TileRight < pnlBottmInside + 3 And TileBottom < PnlInsideBottom + 3 And cTile(Index).Left > (Insidepanel(2).Left - 3) + panelLeft And cTile(Index).Top > (Insidepanel(2).Top - 3) + panelTop) And Insidepanel(2).Visible = True Then
                    If CheckIf_OK_ToPlaceTile(Index, 2) = True Then
                        cTile(Index).Placeable = 2
                    Else
                        CanNotPlace(Index)
                    End If
                Else
                    CanNotPlace(Index)
                End If

                ' Clamping starts here. Each bound is checked against both the target P and the
                ' tile's current position, so a tile already past an edge stays pinned to it. The
                ' corners are settled inside the left and top blocks before the single-edge cases.
                If P.X < pnlGroup.Left Or cTile(Index).Left < pnlGroup.Left Then
                    If P.Y < pnlGroup.Top Or cTile(Index).Top < pnlGroup.Top Then
                        cTile(Index).TileMove(pnlGroup.Left, pnlGroup.Top)
                    ElseIf P.Y > StatusBar.Top - cTile(Index).Height Or _
                        cTile(Index).Top > StatusBar.Top - cTile(Index).Height Then
                        cTile(Index).TileMove(pnlGroup.Left, StatusBar.Top - cTile(Index).Height)
                    Else
                        cTile(Index).TileMove(pnlGroup.Left, P.Y)
                    End If
                    Exit Sub
                End If

                If P.Y < pnlGroup.Top Or cTile(Index).Top < pnlGroup.Top Then
                    If P.X < pnlGroup.Left Or cTile(Index).Left < pnlGroup.Left Then
                        cTile(Index).TileMove(pnlGroup.Left, pnlGroup.Top)
                    ElseIf P.X > pnlGroup.Width + pnlGroup.Left - cTile(Index).Width Or _
                        cTile(Index).Left > pnlGroup.Width + pnlGroup.Left - cTile(Index).Width Then
                        cTile(Index).TileMove(pnlGroup.Width + pnlGroup.Left - cTile(Index).Width, pnlGroup.Top)
                    Else
                        cTile(Index).TileMove(P.X, pnlGroup.Top)
                    End If
                    Exit Sub
                End If

                ' The lowest allowed Y is StatusBar.Top minus the tile height, so the tile's
                ' bottom meets the status bar. StatusBar.Top 600 and a height of 80 cap Y at 520.
                If P.Y > StatusBar.Top - cTile(Index).Height Or _
                    cTile(Index).Top > StatusBar.Top - cTile(Index).Height Then
                    If P.X > pnlGroup.Width + pnlGroup.Left - cTile(Index).Width Or _
                        cTile(Index).Left > pnlGroup.Width + pnlGroup.Left - cTile(Index).Width Then
                        cTile(Index).TileMove(pnlGroup.Width + pnlGroup.Left - cTile(Index).Width, StatusBar.Top - cTile(Index).Height)
                    Else
                        cTile(Index).TileMove(P.X, StatusBar.Top - cTile(Index).Height)
                    End If
                    Exit Sub
                End If

                If P.X > pnlGroup.Width + pnlGroup.Left - cTile(Index).Width Or _
                    cTile(Index).Left > pnlGroup.Width + pnlGroup.Left - cTile(Index).Width Then
                    cTile(Index).TileMove(pnlGroup.Width + pnlGroup.Left - cTile(Index).Width, P.Y)
                Else
                    ' Only an unclamped move assigns Location directly. Every clamped position
                    ' goes through TileMove.
                    cTile(Index).Location = P
                End If
            End If
        End If
    End Sub

    Private Sub TileMouseUp(ByVal Index As Integer, ByVal TileEvent As Boolean)
        Dim Reply As MsgBoxResult = MsgBoxResult.No

        ' Dragging is cleared first, so a second MouseUp does nothing. A Placeable value other
        ' than 1 or 2 only resets the status bar.
        If Dragging = True Then
            Dragging = False
            ' Placeable 1 means the tile was released where it cannot go. A dragged existing tile
            ' asks for confirmation, while a new palette tile is simply cleared.
            If cTile(Index).Placeable = 1 Then
                If TileEvent = True Then
                    Reply = MsgBox("Are you sure you want to delete this tile?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "  Confirm Delete")
                    If Reply = MsgBoxResult.No Then
                        ' Declining the delete restores the saved level and location and snaps the
                        ' tile back. Full-height tiles go through PlaceFullHeightTile.
                        cTile(Index).Level = cTile(Index).PlacedLevel
                        cTile(Index).PanelLocation = cTile(Index).PlacedLocation
                        If cTile(Index).tType = TileTypes.FullHeight_Fabric Or cTile(Index).tType = TileTypes.FullHeight_Veneer Then
                            PlaceFullHeightTile(Index, cTile(Index).tType, cTile(Index).PanelLocation, False)
                        Else
                            SnapTileIntoPlace(Index, cTile(Index).PanelLocation)
                        End If
                    Else
                        ' A deleted full-height tile also drops its stack entry, before the tile
                        ' itself is cleared.
                        If cTile(Index).tType = TileTypes.FullHeight_Fabric Or cTile(Index).tType = TileTypes.FullHeight_Veneer Then StackOn_Remove(cPanel(0).StackOnCount)
                        mTileInfo.ClearTile(Index)
                    End If
                Else
                    mTileInfo.ClearTile(Index)
                End If
                ' Removing a window or passage can leave its back tile without a front, so strays
                ' are swept after any removal.
                CheckForStrays()
                mDeclare.Captured = False
                Captured_Index = 100
                Me.Cursor = cCursors.customCursors(1)
            ElseIf cTile(Index).Placeable = 2 Then      'CAN PLACE ON Outsidepanel(0)
                SnapTileIntoPlace(Index, cTile(Index).PanelLocation)

                'Deal with Stack Levels for part lists 
                If cTile(Index).Top >= Insidepanel(0).Top + panelTop - 3 Then
                    cTile(Index).StackOnLevel = 0
                ElseIf cTile(Index).Top >= Insidepanel(1).Top + panelTop - 3 Then
                    cTile(Index).StackOnLevel = 1
                ElseIf cTile(Index).Top >= Insidepanel(2).Top + panelTop - 3 Then
                    cTile(Index).StackOnLevel = 2
                End If

                ' Windows and passages need a matching back tile on the inside face.
                If cTile(Index).tType = TileTypes.Window Or cTile(Index).tType = TileTypes.Passage Then PlaceGlazeOpenBack(Index)
                Me.Cursor = cCursors.customCursors(1)
                ' Only a new tile gets a part number and option handling. A moved tile keeps its
                ' existing ones.
                If TileEvent = False Then
                    cTile(Index).PartNumber = FindPartNumber_Tile(Index, ConvertTileHeight_TH_STR(cTile(Index).tHeight), "xx")
                    If boolCatalogView = True Then
                        Me.Cursor = Cursors.Default
                        GetTileCatalogView()
                        ' In catalog view, a tile with no TileON entries after the catalog step is
                        ' marked incomplete. Outside catalog view, IncompleteOptions handles this.
                        If cTile(Index).TileON_Counter = 0 Then cTile(Index).Complete = False
                    Else
                        IncompleteOptions(Index)
                    End If
                End If
                CaptureTile(Index)
                ' Resets the current tile to 100, the no-tile value, after the tile is captured.
                intcurrentTile = 100
            End If
        End If
        Status_Text_Icon("", My.Resources.Button_Default)
    End Sub

    Private Sub PlaceGlazeOpenBack(ByVal Index As Integer)
        ' Nothing is added when this row already has as many back tiles as windows and passages.
        If HasBackTile(Index) Then Exit Sub
        Dim intX As Short = FindAvailableTileIndex()
        If intX = 100 Then
            MsgBox("Run out of Tiles.")
            Exit Sub
        End If
        ' The back tile copies the front tile's tag, height, level, stack level and colour. It is
        ' disabled, always on the Inside face, and starts with no TileON entries.
        With cTile(intX)
            .Index = intX
            If cTile(Index).tType = TileTypes.Window Then
                .tType = TileTypes.Window_Back
            ElseIf cTile(Index).tType = TileTypes.Passage Then
                .tType = TileTypes.Passage_Back
            End If
            .Tag = cTile(Index).Tag
            .Enabled = False
            .tHeight = cTile(Index).tHeight
            .Level = cTile(Index).Level
            .PanelLocation = PanelLocations.Inside
            .StackOnLevel = cTile(Index).StackOnLevel
            .Visible = True
            .ButtonColor = cTile(Index).ButtonColor
            .TileON_Counter = 0
            SnapTileIntoPlace(intX, .PanelLocation)
            CheckForStrays()
        End With
    End Sub

    ''' <summary>
    ''' Counts the fronts and backs in the same row as tile Index: placed tiles whose Top is
    ''' strictly within 2 pixels of its Top. Fronts starts at 1 for the tile itself, which the A
    ''' &lt;&gt; Index test excludes. Two windows and one back give Fronts 2 and Backs 1, so the
    ''' result is False and another back is added.
    ''' </summary>
    Private Function HasBackTile(ByVal Index As Integer) As Boolean
        Dim A As Integer
        Dim Fronts As Integer = 1
        Dim Backs As Integer = 0
        ' The loop runs up to nMaxTiles inclusive, so cTile must have nMaxTiles + 1 entries.
        For A = 0 To nMaxTiles
            If A <> Index And cTile(A).Placed = True Then
                If cTile(A).Top > cTile(Index).Top - 2 And cTile(A).Top < cTile(Index).Top + 2 Then
                    If cTile(A).tType = TileTypes.Window Or cTile(A).tType = TileTypes.Passage Then Fronts += 1
                    If cTile(A).tType = TileTypes.Window_Back Or cTile(A).tType = TileTypes.Passage_Back Then Backs += 1
                End If
            End If
        Next
        Return Backs >= Fronts
    End Function

    ''' <summary>
    ''' Each placed back tile is kept if any other placed window or passage shares its row, within
    ''' the same 2-pixel test. Otherwise it is cleared. It checks only that a front exists, not that
    ''' the counts match.
    ''' </summary>
    Private Sub CheckForStrays()
        Dim A As Integer
        Dim B As Integer
        Dim X As Boolean

        For A = 0 To nMaxTiles
            If cTile(A).tType = TileTypes.Window_Back Or cTile(A).tType = TileTypes.Passage_Back Then
                If cTile(A).Placed = True Then
                    For B = 0 To nMaxTiles
                        If B <> A And cTile(B).Placed = True Then
                            If cTile(B).Top > cTile(A).Top - 2 And cTile(B).Top < cTile(A).Top + 2 Then
                                If cTile(B).tType = TileTypes.Window Or cTile(B).tType = TileTypes.Passage Then
                                    X = True
                                    Exit For
                                End If
                            End If
                        End If
                    Next
                    If X = False Then
                        mTileInfo.ClearTile(A)
                    Else
                        ' X carries over between iterations of the outer loop, so it must be reset
                        ' before the next back tile is checked.
                        X = False
                    End If
                End If
            End If
        Next
    End Sub

    ''' <summary>
    ''' First it clears every placed inside tile except back tiles, which frees slots for the
    ''' copies. Then it copies each placed outside tile, other than windows and passages, into a new
    ''' inside tile. Windows and passages are skipped because their backs survive the first pass.
    ''' The copies are marked Inside, so the second loop never copies them again.
    ''' </summary>
    Private Sub MatchInside2Outside()
        Dim A As Integer
        For A = 0 To nMaxTiles
            If cTile(A).Placed = True Then
                If cTile(A).PanelLocation = PanelLocations.Inside Then
                    If cTile(A).tType <> TileTypes.Passage_Back And _
                        cTile(A).tType <> TileTypes.Window_Back Then mTileInfo.ClearTile(A)
                End If
            End If
        Next
        For A = 0 To nMaxTiles
            If cTile(A).Placed = True And cTile(A).PanelLocation = PanelLocations.Outside Then
                If cTile(A).tType <> TileTypes.Window And _
                    cTile(A).tType <> TileTypes.Passage Then
                    ' On the first failure to find a free slot, copying stops. Copies already made
                    ' stay placed.
                    Dim Index As Short = FindAvailableTileIndex()
                    If Index <> 100 Then
                        With cTile(Index)
                            .Index = Index
                            .Enabled = True
                            .Placed = True
                            .tType = cTile(A).tType
                            .Tag = cTile(A).Tag
                            .tHeight = cTile(A).tHeight
                            .ButtonColor = cTile(A).ButtonColor
                            .ACADColor = cTile(A).ACADColor
                            .StackOnLevel = cTile(A).StackOnLevel
                            .Level = cTile(A).Level
                            .PanelLocation = PanelLocations.Inside
                            .Picture = cTile(A).Picture
                            .TileON_Counter = cTile(A).TileON_Counter
                            .TileON_Level = cTile(A).TileON_Level
                            .TileOptionDescriptions = cTile(A).TileOptionDescriptions
                            .TileOptions = cTile(A).TileOptions
                            .GTable_Counter = cTile(A).GTable_Counter
                            .sifData = cTile(A).sifData
                            .Complete = cTile(A).Complete
                            ' Full-height tiles are positioned by PlaceFullHeightTile and all
                            ' others by SnapTileIntoPlace, the same split used when a delete is
                            ' cancelled.
                            If .tType = TileTypes.FullHeight_Fabric Or .tType = TileTypes.FullHeight_Veneer Then
                                PlaceFullHeightTile(Index, .tType, .PanelLocation, False)
                            Else
                                SnapTileIntoPlace(Index, .PanelLocation)
                            End If
                            .Visible = True
                        End With
                    Else
                        MsgBox("Ran out of tiles to place", MsgBoxStyle.Critical, "  No More Tiles Available")
                        Exit For
                    End If
                End If
            End If
        Next
    End Sub

    Public Function TextWidth(ByVal e As PaintEventArgs, ByVal index As Short) As Single
        Dim sz As New SizeF
        ' Measures the tile's caption in its own font on the paint event's Graphics. TextHeight
        ' below makes the same measurement and returns the height instead.
        sz = e.Graphics.MeasureString(cTile(index).Caption, cTile(index).Font)
        TextWidth = sz.Width
    End Function

    Private Function TextHeight(ByVal e As PaintEventArgs, ByVal index As Short) As Single
        Dim sz As New SizeF
        sz = e.Graphics.MeasureString(cTile(index).Caption, cTile(index).Font)
        TextHeight = sz.Height
    End Function

    Private Sub cTile_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        ' The index is recorded as the current tile before deciding between a drag and the context
        ' menu.
        Dim Index As Short = CType(sender, BRASADEX).Index
        intcurrentTile = Index

        ' Only a left press without Ctrl starts a drag, and it passes TileEvent True so the tile's
        ' properties are kept. Any other press cancels dragging and shows the colour menu only for
        ' tiles tagged "Fabric".
        If e.Button = Windows.Forms.MouseButtons.Left And CtrL_Down = False Then
            Me.Cursor = cCursors.customCursors(0)
            TileMouseDown(Index, cTile(Index).tType, cTile(Index).tHeight, e, True)
        Else
            Dragging = False
            Select Case cTile(Index).Tag.ToString
                Case "Fabric"
                    mnuTileColor.Visible = True
                Case Else
                    mnuTileColor.Visible = False
            End Select
        End If
    End Sub

    Private Sub cTile_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs)
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub cTile_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        Dim Index As Integer = cmm.ConvertStrToInt(CType(sender, BRASADEX).Index)

        ' Moves are forwarded only while dragging with the left button and Ctrl up. Otherwise the
        ' cursor shows customCursors(1), or whatever InsertStatus(False) returns while Ctrl is
        ' held.
        If Dragging = True And e.Button = MouseButtons.Left And CtrL_Down = False Then
            TileMouseMove(Index)
        Else
            If CtrL_Down = False Then
                Me.Cursor = cCursors.customCursors(1)
            Else
                Me.Cursor = InsertStatus(False)
            End If
        End If
    End Sub

End Class
