' Lets the user place copies of a captured tile on the inside and outside panels, and handles the
' form's menus and toolbar. CaptureTile records which tile is the source. KeyDown sets CtrL_Down
' while Ctrl is held, but only after a tile is captured. On each mouse move, the handlers check
' the tile's bounds against the panel band and BadInsertionPoint, then InsertStatus sets
' Ctrl_Insert and the cursor. A left click calls InsertTile, which copies the source into a free
' slot only when Captured, CtrL_Down and Ctrl_Insert are all true. Menu and toolbar items go
' through Menu_Click by string key, and view toggles are saved to My.Settings.
Imports PBComm

Partial Public Class frmBuilder
    Inherits System.Windows.Forms.Form

#Region "Form Variable Declaration"
    'Unique to builder

#End Region

    ''' <summary>
    ''' Handles mouse moves over the three inside panels. selectedPanelIndex is set on every move,
    ''' even with no tile captured, and mnuProperties_Click later reads it, so the properties
    ''' command acts on the panel the mouse last crossed.
    ''' </summary>
    Private Sub InsidePanel_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles _
        InsidePanel_0.MouseMove, InsidePanel_1.MouseMove, InsidePanel_2.MouseMove

        ' The Tag is used as an index into Insidepanel, so each handled panel's Tag must hold its
        ' own position in that array.
        selectedPanelIndex = CommComponent.ConvertStrToInt(CType(sender, Panel).Tag)

        ' With no captured tile there is nothing to place, so only the right-click hint is shown.
        If Not Captured Then
            Status_Text_Icon("Right click for options.", Nothing)
            Exit Sub
        End If

        'Check Cursor location
        'Is position within Mother Panel limits

        Insidepanel(selectedPanelIndex).Focus()
        ' The panel cursor is reset on every move and set again below when Ctrl is held.
        Insidepanel(selectedPanelIndex).Cursor = Cursors.Default

        'Collect Cursor Location
        Dim CursorLeft As Integer = (e.X + Insidepanel(selectedPanelIndex).Left + panelLeft)
        Dim CursorRight As Integer = CursorLeft + CType(cTile(Captured_Index), Control).Width
        ' Converts the panel-relative Y into the coordinates used for the limits, then subtracts
        ' 5. For example, e.Y 40, panel Top 100 and panelTop 20 give 155.
        Dim CursorTop As Integer = (e.Y + Insidepanel(selectedPanelIndex).Top + panelTop) - 5
        ' The bottom edge adds the captured tile's height, so the limit test below checks that the
        ' whole tile would fit, not just the cursor point.
        Dim CursorBottom As Integer = CursorTop + CType(cTile(Captured_Index), Control).Height

        'Collect Panel Y Limits
        Dim PanelTopLimit As Integer = (Insidepanel(cPanel(0).StackOnCount).Top + panelTop)
        ' With the line above, the allowed vertical band runs from the top of the panel whose
        ' index equals cPanel(0).StackOnCount down to the bottom of panel 0.
        Dim PanelBottomLimit As Integer = (Insidepanel(0).Bottom + panelTop)

        'Collect Panel X Limits 
        Dim PanelLeftLimit As Integer = (Insidepanel(selectedPanelIndex).Left + panelLeft)
        Dim PanelRightLimit As Integer = (PanelLeftLimit + Insidepanel(selectedPanelIndex).Width)

        ' CtrL_Down is only set by KeyDown while a tile is captured, so this branch is the insert
        ' preview.
        If CtrL_Down Then
            ' Insert_Level is recomputed before the band test, so it always reflects the last
            ' move, and InsertTile stores it as the new tile's Level. The probe point is 5 above
            ' CursorTop, which makes it 10 above the converted mouse Y in total.
            Insert_Level = CheckTileLevel(CursorTop - 5)
            ' The tile is accepted only if its top is strictly below the band top and its bottom
            ' is at or above the band bottom. With a band of 120 to 400 and a tile height of 30,
            ' CursorTop 121 passes, and so does any CursorTop up to 370.
            If CursorTop > PanelTopLimit And CursorBottom <= PanelBottomLimit Then
                StatusBar.Items(2).Text = Insert_Level
                StatusBar.Items(1).Text = "Inside"
                ' An overlap with a placed tile shows the No cursor and clears Ctrl_Insert, so a
                ' click here does nothing.
                If BadInsertionPoint(CursorLeft, CursorTop, CursorBottom) Then
                    Insidepanel(selectedPanelIndex).Cursor = InsertStatus(False)
                Else
                    Insidepanel(selectedPanelIndex).Cursor = InsertStatus(True)
                End If
            Else
                ' Outside the band, InsertStatus(False) is still needed for its side effect of
                ' clearing Ctrl_Insert and showing the red status.
                Me.Cursor = InsertStatus(False)
            End If
        Else
            ' Ctrl_Insert is not cleared here, but InsertTile also requires CtrL_Down, so a click
            ' without Ctrl does not insert.
            Me.Cursor = Cursors.Arrow
        End If
    End Sub

    ''' <summary>
    ''' A left click asks InsertTile to place the tile as Inside. All gating on the capture, Ctrl
    ''' and position flags happens inside InsertTile.
    ''' </summary>
    Private Sub InsidePanel_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles _
     InsidePanel_0.MouseDown, InsidePanel_1.MouseDown, InsidePanel_2.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            Call InsertTile(DragButton.PBDragButton.PanelLocations.Inside)
        End If
    End Sub

#Region "Mouse Key Down"
    ''' <summary>
    ''' Same as the inside handler, but the tile is placed as OutSide. InsidePanelRaceway is routed
    ''' here, so its tiles get the OutSide location.
    ''' </summary>
    Private Sub OutsidePanel_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles _
        InsidePanelRaceway.MouseDown, OutsidePanel_1.MouseDown, OutsidePanelTwo.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            Call InsertTile(DragButton.PBDragButton.PanelLocations.OutSide)
        End If
    End Sub
#End Region

#Region "Mouse Position"

    ''' <summary>
    ''' Mirrors InsidePanel_MouseMove, using the Outsidepanel array for offsets and limits. It
    ''' writes the same selectedPanelIndex field.
    ''' </summary>
    Private Sub OutsidePanel_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles _
        InsidePanelRaceway.MouseMove, OutsidePanel_1.MouseMove, OutsidePanelTwo.MouseMove
        selectedPanelIndex = CommComponent.ConvertStrToInt(CType(sender, Panel).Tag)

        If Not Captured Then
            Status_Text_Icon("Right click for options.", Nothing)
            Exit Sub
        End If

        'Check Cursor location
        'Is position within Mother Panel limits

        Outsidepanel(selectedPanelIndex).Cursor = Cursors.Default
        Outsidepanel(selectedPanelIndex).Focus()

        'Collect Cursor Location
        Dim CursorLeft As Integer = (e.X + Outsidepanel(selectedPanelIndex).Left + panelLeft)
        Dim CursorRight As Integer = CursorLeft + CType(cTile(Captured_Index), Control).Width
        Dim CursorTop As Integer = (e.Y + Outsidepanel(selectedPanelIndex).Top + panelTop) - 5
        Dim CursorBottom As Integer = CursorTop + CType(cTile(Captured_Index), Control).Height

        'Collect Panel Y Limits
        Dim PanelTopLimit As Integer = (Outsidepanel(cPanel(0).StackOnCount).Top + panelTop)
        ' The band runs from the top of the outside panel at index cPanel(0).StackOnCount down to
        ' the bottom of outside panel 0.
        Dim PanelBottomLimit As Integer = (Outsidepanel(0).Bottom + panelTop)

        'Collect Panel X Limits 
        Dim PanelLeftLimit As Integer = (Outsidepanel(selectedPanelIndex).Left + panelLeft)
        Dim PanelRightLimit As Integer = (PanelLeftLimit + Outsidepanel(selectedPanelIndex).Width)

        If CtrL_Down Then
            Insert_Level = CheckTileLevel(CursorTop - 5)
            ' Uses the same strict top and inclusive bottom test as the inside handler.
            If CursorTop > PanelTopLimit And CursorBottom <= PanelBottomLimit Then
                StatusBar.Items(2).Text = Insert_Level
                StatusBar.Items(1).Text = "Outside"

                If BadInsertionPoint(CursorLeft, CursorTop, CursorBottom) = True Then
                    Outsidepanel(selectedPanelIndex).Cursor = InsertStatus(False)
                Else
                    Outsidepanel(selectedPanelIndex).Cursor = InsertStatus(True)
                End If
            Else
                Me.Cursor = InsertStatus(False)
            End If
        Else
            Me.Cursor = Cursors.Arrow
        End If
    End Sub

#End Region

#Region "Returns Cursor Icon Depending On Insertion Point"
    ''' <summary>
    ''' Sets Ctrl_Insert and the status text and icon, as well as returning the cursor. InsertTile
    ''' depends on Ctrl_Insert, so the move handlers must call this on each Ctrl move for the flag
    ''' to match what the user sees.
    ''' </summary>
    Private Function InsertStatus(ByVal goodPoint As Boolean) As System.Windows.Forms.Cursor
        If goodPoint = False Then
            Ctrl_Insert = False
            Status_Text_Icon("Cannot insert tile.", My.Resources.Button_Red)
            InsertStatus = Cursors.No
        Else
            Ctrl_Insert = True
            Status_Text_Icon("Click to insert tile.", My.Resources.Button_Green)
            InsertStatus = Cursors.Default
        End If
    End Function
#End Region

#Region "Detect  CTRL & Left Click Combinations"

    ''' <summary>
    ''' KeyDown repeats while a key is held, so CtrL_Down stays true as long as Ctrl is down and a
    ''' tile is captured. Pressing any other key, for example Shift while holding Ctrl, clears
    ''' CtrL_Down.
    ''' </summary>
    Private Sub frmBuilder_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        'rerouted for Ctrl_Left For the insertion and area search/ repaint
        'Detect the Ctrl & clickloc combination
        If e.KeyCode = Keys.ControlKey And Captured = True Then
            CtrL_Down = True
            Dragging = False
        Else
            CtrL_Down = False
        End If
    End Sub

    ''' <summary>
    ''' Releasing any key ends insert mode and blanks status items 1 and 2 and the status text.
    ''' Ctrl_Insert is left as it was, but InsertTile also needs CtrL_Down.
    ''' </summary>
    Private Sub frmBuilder_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyUp
        'rerouted to display icons depending upon insertion point
        CtrL_Down = False
        StatusBar.Items(2).Text = ""
        StatusBar.Items(1).Text = ""
        Status_Text_Icon("", Nothing)
    End Sub
#End Region


    ''' <summary>
    ''' Captured_Index names the source tile. The move handlers use its size for the fit test, and
    ''' InsertTile copies its properties.
    ''' </summary>
    Public Sub CaptureTile(ByVal Index As Integer)
        'capture the tile to be inserted
        Captured_Index = Index
        Captured = True
    End Sub

#Region "Mouse Movement For Dragging"
    ''' <summary>
    ''' Returns True when the candidate would cover the top of a placed tile among slots 0 to 19.
    ''' The variable names do not match their contents: posX1 holds Top, posX2 holds Left and poxY2
    ''' holds Right. For example, a placed tile at Left 50, Width 100 and Top 200 is hit when X1 is
    ''' from 40 to 150, Y1 is at most 200 and Y2 is greater than 210. So Y1 180 with Y2 215 is bad,
    ''' while Y2 205 is accepted. If nothing is hit, the function returns the default False.
    ''' </summary>
    Private Function BadInsertionPoint(ByVal X1 As Integer, ByVal Y1 As Integer, ByVal Y2 As Integer) As Boolean
        Dim idx As Integer
        For idx = 0 To 19
            'are we over a placed tile?
            If cTile(idx).Placed Then
                Dim posX1 As Integer = CType(cTile(idx), Control).Top
                Dim posY1 As Integer = posX1 + CType(cTile(idx), Control).Height
                Dim posX2 As Integer = CType(cTile(idx), Control).Left
                Dim poxY2 As Integer = CType(cTile(idx), Control).Left + CType(cTile(idx), Control).Width

                If X1 <= poxY2 And X1 >= posX2 - 10 Then
                    If Y1 <= posX1 And Y2 > posX1 + 10 Then
                        BadInsertionPoint = True
                        Exit For
                    End If
                End If
            End If
        Next idx
    End Function

    ''' <summary>
    ''' Copies the captured tile into a free slot. It needs Captured, CtrL_Down and Ctrl_Insert,
    ''' where Ctrl_Insert was set by the last mouse move's InsertStatus call.
    ''' </summary>
    Private Sub InsertTile(ByVal TheLocation As DragButton.PBDragButton.PanelLocations)
        'Create and insert ToBE inserted tile
        If Captured = True And CtrL_Down = True And Ctrl_Insert = True Then
            Dim ndx As Short = FindAvailableTileIndex()
            ' FindAvailableTileIndex returns 100 when no slot is free, so the insert stops with a
            ' message.
            If ndx = 100 Then
                MsgBox("Ran out of tiles to insert.", MsgBoxStyle.Critical, "  Could Not Find Available Tile")
                Exit Sub
            End If
            With cTile(ndx)
                CType(cTile(ndx), Control).Enabled = True

                ' Placed is set before snapping, and BadInsertionPoint and OptionCheckMarkerOff
                ' only consider placed tiles.
                cTile(ndx).Placed = True

                'Assign Property
                cTile(ndx).Type = cTile(Captured_Index).Type
                cTile(ndx).Tag = cTile(Captured_Index).Tag
                cTile(ndx).Picture = cTile(Captured_Index).Picture
                cTile(ndx).ButtonColor = cTile(Captured_Index).ButtonColor
                cTile(ndx).ACADColor = cTile(Captured_Index).ACADColor
                cTile(ndx).StackOnLevel = cTile(Captured_Index).StackOnLevel
                CType(cTile(ndx), Control).Height = CType(cTile(Captured_Index), Control).Height
                cTile(ndx).TileHeight = cTile(Captured_Index).TileHeight
                ' The copy gets its own slot number as its Index, not the source's. Its Level
                ' comes from Insert_Level at the last mouse move, and its PanelLocation comes from
                ' the click handler.
                cTile(ndx).Index = ndx
                cTile(ndx).Level = Insert_Level
                cTile(ndx).PanelLocation = TheLocation

                cTile(ndx).TileBottom = cTile(Captured_Index).TileBottom
                cTile(ndx).TileON_Counter = cTile(Captured_Index).TileON_Counter
                cTile(ndx).TileON_Level = cTile(Captured_Index).TileON_Level
                cTile(ndx).TileOptionDescriptions = cTile(Captured_Index).TileOptionDescriptions
                cTile(ndx).TileOptions = cTile(Captured_Index).TileOptions
                cTile(ndx).GTable_Counter = cTile(Captured_Index).GTable_Counter
                cTile(ndx).sifData = cTile(Captured_Index).sifData
                cTile(ndx).Complete = cTile(Captured_Index).Complete

                'Snap Tile into place
                Call SnapTileIntoPlace(ndx, TheLocation)

                ' re-enable visability
                CType(cTile(ndx), Control).Visible = True
            End With
        End If

    End Sub

#End Region

#Region "Menu Items & ToolBar "
    ''' <summary>
    ''' Callers flip boolAlwaysOnTop first. This then syncs the form, the toolbar button, the menu
    ''' check and the saved setting to that value.
    ''' </summary>
    Private Sub AllWaysOnTop()
        Me.TopMost = boolAlwaysOnTop
        btOnTop.Checked = boolAlwaysOnTop
        mnuOnTop.Checked = boolAlwaysOnTop
        Me.TopMost = boolAlwaysOnTop
        My.Settings.AlwaysOnTop = boolAlwaysOnTop
        My.Settings.Save()
    End Sub

    ''' <summary>
    ''' The form height switches between two stored heights, so hiding the status bar also shrinks
    ''' the window.
    ''' </summary>
    Private Sub ViewStatusbar()
        mnuStatusbar.Checked = boolViewStatusBar
        btStatus.Checked = boolViewStatusBar
        StatusBar.Visible = boolViewStatusBar
        If boolViewStatusBar = False Then
            Me.Height = HeightNoStatusbar
        Else
            Me.Height = HeightStatusbar
        End If
        My.Settings.ViewStatusBar = boolViewStatusBar
        My.Settings.Save()
    End Sub

    ''' <summary>
    ''' After saving the setting, the part number is reapplied to all 20 tiles and all 3 panels so
    ''' the display matches the new flag.
    ''' </summary>
    Private Sub ViewPN()
        btPN.Checked = boolViewPartNumber
        mnuPN.Checked = boolViewPartNumber
        My.Settings.ViewPartNumber = boolViewPartNumber
        My.Settings.Save()
        For Index As Integer = 0 To 19
            Call AssignTilePartnumber(Index)
        Next Index
        For Index As Integer = 0 To 2
            Call AssignPanelPartNumber(Index)
        Next Index
    End Sub

    ''' <summary>
    ''' Saves the flag, then redraws every tile's image through AssignAllTileImage.
    ''' </summary>
    Private Sub ViewImg()
        btGraphic.Checked = boolViewImgOnTile
        mnuGraphic.Checked = boolViewImgOnTile
        My.Settings.ViewImgOnTile = boolViewImgOnTile
        My.Settings.Save()
        AssignAllTileImage()
    End Sub

    Private Sub ShowTips()
        mnuShowTip.Checked = boolViewTips
        btToolTip.Checked = boolViewTips
        ' ToolTip.Active turns all of the form's tips on or off at once.
        ToolTip.Active = boolViewTips
        My.Settings.ViewTips = boolViewTips
        My.Settings.Save()
    End Sub

    Private Sub mnuClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuClose.Click
        BuiltPanel = False
        Me.Close()
    End Sub

    ''' <summary>
    ''' The item's check is toggled in code, and the flag and setting copy the new check state.
    ''' </summary>
    Private Sub mnuSIFTag4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuSIFTag4.Click
        mnuSIFTag4.Checked = Not (mnuSIFTag4.Checked)
        bool_TAG4 = mnuSIFTag4.Checked
        My.Settings.Tag4 = bool_TAG4
        My.Settings.Save()
    End Sub

    Private Sub mnuNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuNew.Click
        Call Menu_Click("NEW")
    End Sub

    Private Sub mnuGraphic_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuGraphic.Click
        Call Menu_Click("Graph")
    End Sub

    Private Sub mnuPN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuPN.Click
        Call Menu_Click("PN")
    End Sub

    ''' <summary>
    ''' Takes exact, case-sensitive keys, and an unknown key does nothing. The toolbar passes
    ''' "StatusBar" and "NEW", not its own Tag names. Each toggle case flips its flag before calling
    ''' the matching sync routine.
    ''' </summary>
    Private Sub Menu_Click(ByVal mnuName As String)
        Select Case mnuName
            Case "Open"
                Dim myStream As System.IO.Stream
                Dim START_OF_RECORD As Integer

                Dim OpenFile As New OpenFileDialog()
                With OpenFile
                    .DefaultExt = "pty"
                    .Title = "Select ProjectPanel Save File To Open"
                    .FileName = ""
                    .Filter = "pty files (*.pty)|*.pty|All files (*.*)|*.*"

                    .InitialDirectory = strTheProjectPath

                    If .ShowDialog = System.Windows.Forms.DialogResult.OK Then
                        ' The dialog's stream is opened here, but Load_PTY reads by file name, and
                        ' the stream is closed only after loading.
                        myStream = .OpenFile
                        If Not (myStream Is Nothing) Then
                            If Load_PTY(.FileName) Then
                                ' InStrRev gives the 1-based position of the last backslash. Used
                                ' as a 0-based start index, it points to the first character after
                                ' the backslash, and the length drops the 4-character ".pty". For
                                ' example, "C:\P\ABC.pty" has length 12 and the backslash at 5, so
                                ' the name is 3 characters from index 5: "ABC".
                                START_OF_RECORD = InStrRev(.FileName, "\")
                                If START_OF_RECORD > 0 Then
                                    strPanelTypeName = New String(.FileName.ToCharArray((START_OF_RECORD), (.FileName.Length - START_OF_RECORD - 4)))
                                End If
                                ' Refreshes bmpPanelType to match the newly loaded panel type.
                                Call PicturePanelType()
                            Else
                                ' A failed load resets the list selection index to 0.
                                SelectedListIndex = 0
                            End If
                            myStream.Close()
                        End If
                    End If
                End With ' openFile
            Case "PN"
                boolViewPartNumber = Not (boolViewPartNumber)
                Call ViewPN()
            Case "Graph"
                boolViewImgOnTile = Not (boolViewImgOnTile)
                Call ViewImg()
            Case "NEW"
                Call ClearFrame()
            Case "OnTop"
                boolAlwaysOnTop = Not (boolAlwaysOnTop)
                Call AllWaysOnTop()
            Case "StatusBar"
                boolViewStatusBar = Not (boolViewStatusBar)
                Call ViewStatusbar()
            Case "Help"
                Dim msg As String = My.Application.Info.Copyright
                Dim b As New cPBCAP
                CommComponent.ShowSplash(True, b.PanelBuilderBitmap, "Version: " & pbCADVersion, msg)
        End Select
    End Sub

    ''' <summary>
    ''' TopMost is dropped while the project path dialog is shown, then restored from
    ''' boolAlwaysOnTop.
    ''' </summary>
    Private Sub mnuPath_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuPath.Click
        Me.TopMost = False
        CommComponent.ShowProjectPath(strTheProjectPath)
        Me.TopMost = boolAlwaysOnTop
    End Sub

    Private Sub mnuOnTop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuOnTop.Click
        Call Menu_Click("OnTop")
    End Sub

    Private Sub mnuAbout_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuAbout.Click
        Call Menu_Click("Help")
    End Sub

    Private Sub mnuStatusbar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuStatusbar.Click
        Call Menu_Click("StatusBar")
    End Sub

    Private Sub mnuShowTip_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuShowTip.Click
        boolViewTips = Not (boolViewTips)
        Call ShowTips()
    End Sub

    Private Sub mnuSIFTag5SideLevel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuSIFTag5SideLevel.Click
        Call sifOption_Color(False)
    End Sub

    ''' <summary>
    ''' Keeps the Tag5 Color and SideLevel items mutually exclusive and saves the choice.
    ''' </summary>
    Private Sub sifOption_Color(ByVal optionColor As Boolean)
        mnuSIFTag5Color.Checked = optionColor
        mnuSIFTag5SideLevel.Checked = Not (optionColor)
        bool_TAG5_IsColor = optionColor
        My.Settings.Tag5IsColor = optionColor
        My.Settings.Save()
    End Sub

    ''' <summary>
    ''' Handles the Tag5 color item and selects the color option.
    ''' </summary>
    Private Sub mnuSIFTag4Color_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuSIFTag5Color.Click
        Call sifOption_Color(True)
    End Sub

#Region "Stackon Menu"
    ''' <summary>
    ''' Passes the current stack-on count, so the highest-numbered stack-on is removed.
    ''' </summary>
    Private Sub mnuRemoveTop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuRemoveTop.Click
        Call StackOn_Remove(cPanel(0).StackOnCount)
    End Sub
    Private Sub mnuCRemoveTop_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuCRemoveTop.Click
        Call StackOn_Remove(cPanel(0).StackOnCount)
    End Sub

    Private Sub mnuRemoveAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuRemoveAll.Click
        Call RemoveAllStackOns()
    End Sub
    Private Sub mnuCRemoveAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuCRemoveAll.Click
        Call RemoveAllStackOns()
    End Sub

#End Region

#Region "ClearAll Menu"
    ''' <summary>
    ''' ClearAllTiles runs only when CheckIfTilesPlaced reports True.
    ''' </summary>
    Private Sub mnuClearAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuClearAll.Click
        'check Tiles
        If CheckIfTilesPlaced() = True Then
            'call clear all
            Call ClearAllTiles()
        End If
    End Sub

    Private Sub mnuCClearAll_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuCClearAll.Click
        'check Tiles
        If CheckIfTilesPlaced() = True Then
            'call clear all
            Call ClearAllTiles()
        End If
    End Sub
#End Region

#Region "Properties Menu"
    ''' <summary>
    ''' Both properties items act on selectedPanelIndex, which the last mouse move set.
    ''' </summary>
    Private Sub mnuProperties_Click(sender As Object, e As EventArgs) Handles mnuProperties.Click, mnuCProperties.Click
        Call UpdateFrameProperty(selectedPanelIndex)
    End Sub

    Private Sub mnuDeleteTile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuDeleteTile.Click
        Call ClearTile(IntcurrentTile)
    End Sub

    Private Sub mnuTileProperties_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuTileProperties.Click
        Call UpdatePadProperty(IntcurrentTile)
    End Sub

    Private Sub mnuMatch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuMatch.Click
        Call MatchInside2Outside()
    End Sub

    Private Sub mnuCMatch_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuCMatch.Click
        Call MatchInside2Outside()
    End Sub

    ''' <summary>
    ''' Dispatches on the clicked item's Tag text. Under On Error Resume Next, any error here,
    ''' including one from a called routine without its own handler or an item whose Tag is Nothing,
    ''' is ignored and execution continues at the next statement.
    ''' </summary>
    Private Sub MnuToolBar_ItemClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles MnuToolBar.ItemClicked
        On Error Resume Next
        Select Case e.ClickedItem.Tag.ToString
            Case "New"
                Call Menu_Click("NEW")
            Case "Open"
                Call Menu_Click("Open")
            Case "Save"
                Call SaveFiles()
            Case "Print"
                Call DoPrint()
            Case "Preview"
                Call DoPrintPreview()
            Case "PN"
                Call Menu_Click("PN")
            Case "Graph"
                Call Menu_Click("Graph")
            Case "OnTop"
                Call Menu_Click("OnTop")
            Case "Status"
                Call Menu_Click("StatusBar")
            Case "Help"
                Call Menu_Click("Help")
            Case "Exit"
                Call Me.Close()
            Case "Catalog"
                ' The Catalog button toggles its own check, and the flag and setting copy it.
                btCatalogView.Checked = Not (btCatalogView.Checked)
                boolCatalogView = btCatalogView.Checked
                My.Settings.CatalogView = boolCatalogView
                My.Settings.Save()
        End Select
    End Sub

    ''' <summary>
    ''' A Cancel left by the property window is reset after ShowPanelOption returns, so it does not
    ''' carry over to the next use.
    ''' </summary>
    Private Sub mnuPanelOptions_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuPanelOptions.Click
        Call ShowPanelOption(False)
        'Check if cancel was clicked in propertyWindow
        If Cancel = True Then
            Cancel = False
        End If
    End Sub

    Private Sub mnuCPanel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuCPanel.Click
        Call ShowPanelOption(False)
        'Check if cancel was clicked in propertyWindow
        If Cancel = True Then
            Cancel = False
        End If
    End Sub

#End Region

#End Region

#Region "Edit Color "
    ''' <summary>
    ''' Builds two space-separated lists from palette entries 1 to 10 and passes them to the picker:
    ''' OLE color values in DefaultFileName and uppercased labels in DefaultFileTitle. Red and green
    ''' give "255 65280 ...". On OK, the chosen color goes to the current tile or to the status bar
    ''' swatch, and the picker's palette is copied back. TopMost is off while the picker is shown.
    ''' </summary>
    Private Sub EditTileColor(ByVal LoadColor As Color, ByVal EditTile As Boolean)
        Dim Index As Short
        Dim DefaultFileName As String = ""
        Dim DefaultFileTitle As String = ""
        Me.TopMost = False
        'Last Selected Color
        For Index = 1 To 10
            If DefaultFileName = "" Then
                DefaultFileName = ColorTranslator.ToOle(ColorColor(Index))
            Else
                DefaultFileName = DefaultFileName & " " & ColorTranslator.ToOle(ColorColor(Index))
            End If
        Next Index

        For Index = 1 To 10
            If Index = 1 Then
                DefaultFileTitle = UCase(ColorText(Index))
            Else
                DefaultFileTitle = DefaultFileTitle & " " & UCase(ColorText(Index))
            End If
        Next Index

        cColor.LoadColorPicker(LoadColor, DefaultFileName, DefaultFileTitle)
        If cColor.OkToChangeColor Then

            If EditTile = True Then
                'Tile
                cTile(IntcurrentTile).ButtonColor = cColor.ColorToChangeTo
                ' The tile's ACADColor is looked up from the chosen screen color, so the two stay
                ' paired.
                cTile(IntcurrentTile).ACADColor = cColor.FindACAD_Color(cColor.ColorToChangeTo)
            Else
                picStatusBarColor.BackColor = cColor.ColorToChangeTo
            End If

            For Index = 1 To 10
                ColorColor(Index) = cColor.ColorPal_Color(Index)
                ColorText(Index) = cColor.ColorPal_Label(Index)
            Next

        End If
        If boolAlwaysOnTop = True Then
            Me.TopMost = True
        Else
            Me.TopMost = False
        End If
    End Sub

    ''' <summary>
    ''' Edits the current tile's color, then refreshes the property window and the tile's properties
    ''' with newProperty held True during those calls.
    ''' </summary>
    Private Sub mnuEditColor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuEditColor.Click
        Call EditTileColor(cTile(IntcurrentTile).ButtonColor, True)
        newProperty = True
        Call ShowPropertyWindow(False, True)
        Call PropertyWindowUpdtated(False, True)
        Call UpdatePadProperty(IntcurrentTile)
        newProperty = False
    End Sub

    Private Sub picStatusBarColor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picStatusBarColor.Click
        Call EditTileColor(picStatusBarColor.BackColor, False)
        ' The swatch color is saved even on cancel, in which case it is the unchanged value.
        My.Settings.FabricColor = picStatusBarColor.BackColor
        My.Settings.Save()
    End Sub

#End Region

#Region "ToolBar Selections"
    Private Sub mnuSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuSave.Click
        Call SaveFiles()
    End Sub
    Private Sub mnuOpen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuOpen.Click
        Call Menu_Click("Open")
    End Sub
#End Region

#Region "ListBox Selected"

    Private Sub lstTypesList_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles lstTypesList.KeyDown
        Select Case e.KeyCode

            Case Keys.Delete
                ' Delete removes the selected panel types through CommComponent, with the project,
                ' 3D symbol and SIF folders and the ".pty" extension.
                CommComponent.DeletPanelTypeSelected(lstTypesList, strTheProjectPath, strThe3DSym_Dir, strTheSIFFiles_Dir, ".pty")
            Case Keys.Enter
                If SelectedListIndex >= 0 Then
                    Call OpenPanelTypeSelected()
                End If
        End Select
    End Sub

    Private Sub mnuCOpen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If SelectedListIndex < 0 Then
            MsgBox("Please select one type to open.")
        Else
            Call OpenPanelTypeSelected()
        End If
    End Sub

    Private Sub mnuRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        lstTypesList.Refresh()
    End Sub

    Private Sub mnuSelectAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim X As Integer
        For X = 0 To lstTypesList.Items.Count - 1
            lstTypesList.SetSelected(X, True)
        Next
    End Sub

    ''' <summary>
    ''' If the loaded panel type's file is among the selected types and the delete succeeds, the
    ''' frame is cleared so it does not show a deleted type. SelectedTypes is indexed up to
    ''' Items.Count - 1, so it must be at least that long.
    ''' </summary>
    Private Sub mnuDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim DeletedPanelType As String = Nothing
        SelectedListIndex = MultiselectedIndex()
        If SelectedListIndex > 0 Then
            For idx As Integer = 0 To lstTypesList.Items.Count - 1
                If SelectedTypes(idx) = (strPanelTypeName & ".pty") Then
                    DeletedPanelType = SelectedTypes(idx)
                End If
            Next
        End If

        If CommComponent.DeletPanelTypeSelected(lstTypesList, strTheProjectPath, strThe3DSym_Dir, strTheSIFFiles_Dir, ".pty") Then
            If DeletedPanelType = (strPanelTypeName & ".pty") Then
                Call ClearFrame()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Sends the selected types to SetPrintVariables. Like mnuDelete_Click, it acts only when
    ''' MultiselectedIndex returns more than 0.
    ''' </summary>
    Private Sub mnuCPreview_Click(ByVal sender As Object, ByVal e As EventArgs)
        SelectedListIndex = MultiselectedIndex()
        If SelectedListIndex > 0 Then
            Call SetPrintVariables(lstTypesList.Items.Count - 1, SelectedTypes)
        Else
            MsgBox("Please select panel type to print.")
        End If
    End Sub

    Private Sub mnuPrintPreview_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuPrintPreview.Click
        Call DoPrintPreview()
    End Sub

    Private Sub mnuPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuPrint.Click
        Call DoPrint()
    End Sub

    Private Sub mnuInsertTile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuInsertTile.Click
        Call CaptureTile(IntcurrentTile)
    End Sub

#End Region

#Region "Convert PN to Bitmap"

    ''' <summary>
    ''' Hides the option markers and calls DoEvents so the hide is painted before the capture. It
    ''' then captures pnlType, scales the image by 0.85 and shows the markers again.
    ''' </summary>
    Private Sub PicturePanelType()
        Call OptionCheckMarkerOff(False)
        Application.DoEvents()
        ' create bitmap of the panel type
        bmpPanelType = cCopy.GetFormImage(pnlType)

        bmpPanelType = CommComponent.ResizedBitmap("0.85", bmpPanelType)

        Call OptionCheckMarkerOff(True)

    End Sub

    ''' <summary>
    ''' ImageFormat.Jpeg.ToString gives "Jpeg", so the file is saved as path plus ".Jpeg". On Error
    ''' Resume Next means a failed capture or save goes unreported.
    ''' </summary>
    Private Sub SavePanelBMP(ByVal filePath As String)
        On Error Resume Next
        Dim File As String ' file name
        Dim Imagetype As Imaging.ImageFormat ' Image type

        'create graphic of panel being created
        Imagetype = Imaging.ImageFormat.Jpeg
        Call PicturePanelType()
        'build the picture path
        File = (filePath & "." & Imagetype.ToString)
        'save bitmap to the picture path
        bmpPanelType.Save(File, Imagetype)
    End Sub

    ''' <summary>
    ''' taking=True shows the markers and False hides them. Only placed tiles and visible outside
    ''' panels are changed, and lblFrameOPT is indexed by outside panel.
    ''' </summary>
    Private Sub OptionCheckMarkerOff(ByVal taking As Boolean)
        Dim X As Integer
        For X = 0 To 19
            If cTile(X).Placed Then
                cTile(X).picOption.Visible = taking
            End If
        Next X

        For X = 0 To 2
            If Outsidepanel(X).Visible Then
                lblFrameOPT(X).Visible = taking
            End If
        Next X
    End Sub


#End Region

End Class
