' Handles the panel builder form's mouse, keyboard, menu and toolbar events. Holding Ctrl while a
' tile is captured puts the form in insert mode: each mouse move over an inside or outside panel
' works out where the captured tile would sit, tests that spot against the placed tiles, and sets
' Ctrl_Insert along with the cursor and status feedback. A left click then calls InsertTile, which
' needs Captured, CtrL_Down and Ctrl_Insert all true at once. Menu and toolbar items go through
' Menu_Click by name, which flips a view flag and calls a helper that syncs the checks and saves
' My.Settings. Tile color editing and capturing the panel image are also here.
Option Explicit On

Imports System.Runtime.InteropServices
Imports C1.Win.C1Command
Imports System.IO
Imports System.Drawing.Imaging

Partial Public Class frmPanelBuilder
    Inherits System.Windows.Forms.Form
#Region " Windows Form Designer generated code "

#End Region

    ''' <summary>
    ''' Ends a tile drag, but only when Ctrl insert mode is off; frmBuilder_KeyDown clears Dragging
    ''' when Ctrl goes down, so a drag never finishes while inserting.
    ''' </summary>
    Private Sub cTile_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        ' The sender's Index goes to Integer, then String, then back to Integer through
        ' cmm.ConvertStrToInt before being passed to TileMouseUp.
        Dim Index As Integer = cmm.ConvertStrToInt(CStr(CInt(CType(sender, BRASADEX).Index)))
        If (Dragging = True) And (CtrL_Down = False) Then
            Call TileMouseUp(Index, True)
            Dragging = False
            Cursor = cCursors.customCursors(1)
        End If
    End Sub

    Private Sub InsidePanel_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles InsidePanel_1.MouseMove, InsidePanel_0.MouseMove, InsidePanel_2.MouseMove
        ' Each inside panel's Tag holds its index, 0 to 2. Storing it in the shared
        ' selectedPanelIndex also sets the panel that mnuProperties_Click later passes to
        ' UpdateFrameProperty.
        selectedPanelIndex = cmm.ConvertStrToInt(CStr(CType(sender, Panel).Tag))

        ' With no captured tile, the move only shows the right-click hint and exits before any
        ' geometry or cursor work.
        If Captured = False Then
            Status_Text_Icon("Right click for options.", Nothing) : Exit Sub
        End If
        Insidepanel(selectedPanelIndex).Focus() : Insidepanel(selectedPanelIndex).Cursor = Cursors.Default

        ' OnTile Location
        Dim OnTileX1 As Integer = e.X + Insidepanel(selectedPanelIndex).Left + panelLeft
        Dim OnTileX2 As Integer = OnTileX1 + cTile(Captured_Index).Width
        ' Panel-local mouse coordinates are shifted by the panel and container offsets, and then 5
        ' is taken off Y. With e.Y = 20, panel Top = 100 and panelTop = 30, OnTileY1 = 145, and a
        ' tile 40 high gives OnTileY2 = 185. These are the values BadInsertionPoint compares with
        ' each placed tile's Top and Left.
        Dim OnTileY1 As Integer = e.Y + Insidepanel(selectedPanelIndex).Top + panelTop - 5
        Dim OnTileY2 As Integer = OnTileY1 + cTile(Captured_Index).Height
        ' OnTile Location
        Dim InPanelTop As Integer = Insidepanel(cPanel(0).StackOnCount).Top + panelTop
        ' The allowed vertical band runs from the top of the panel indexed by
        ' cPanel(0).StackOnCount down to the bottom of panel 0, so it covers every stacked panel
        ' from the base up.
        Dim InPanelBottom As Integer = Insidepanel(0).Bottom + panelTop
        Dim InPanelLeft As Integer = Insidepanel(selectedPanelIndex).Left + panelLeft
        Dim InPanelRight As Integer = InPanelLeft + Insidepanel(selectedPanelIndex).Width

        If CtrL_Down = True Then
            ' Insert_Level is shared state that InsertTile later copies into the new tile's Level.
            ' The extra 5 makes the probe point 10 above the raw mouse offset. CType to Short
            ' raises an overflow error for coordinates outside the Short range.
            Insert_Level = CheckTileLevel(CType((OnTileY1 - 5), Short))
            ' The tile top must be strictly below the band top, and the tile bottom must be at or
            ' above the band bottom. With a band of 100 to 400, a tile spanning 145 to 185 passes.
            If (OnTileY1 > InPanelTop) And (OnTileY2 <= InPanelBottom) Then
                ' Status bar item 2 shows the computed level and item 1 shows which panel side is
                ' targeted.
                StatusBar.Items(2).Text = CStr(CInt(Insert_Level)) : StatusBar.Items(1).Text = "Inside"
                If BadInsertionPoint(X1:=OnTileX1, Y1:=OnTileY1, Y2:=OnTileY2) = True Then
                    Insidepanel(selectedPanelIndex).Cursor = InsertStatus(goodPoint:=False)
                Else
                    Insidepanel(selectedPanelIndex).Cursor = InsertStatus(goodPoint:=True)
                End If
            Else
                ' When the tile lies outside the band, the form's own cursor is set instead of the
                ' panel's. InsertStatus(False) also clears Ctrl_Insert, so a click here inserts
                ' nothing.
                Cursor = InsertStatus(goodPoint:=False)
            End If
        Else
            ' Ctrl_Insert keeps its last value here, but InsertTile also requires CtrL_Down, so no
            ' insertion can happen without Ctrl.
            Cursor = Cursors.Arrow
        End If
    End Sub

    Private Sub InsidePanel_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles InsidePanel_1.MouseDown, InsidePanel_0.MouseDown, InsidePanel_2.MouseDown
        If e.Button = MouseButtons.Left Then Call InsertTile(TheLocation:=DragButton.PBDragButton.PanelLocations.InsidePanel)
    End Sub

    Private Sub OutsidePanel_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles OutsidePanel_1.MouseDown, OutsidePanel_2.MouseDown, OutsidePanel_0.MouseDown
        If e.Button = MouseButtons.Left Then Call InsertTile(TheLocation:=DragButton.PBDragButton.PanelLocations.OutsidePanel)
    End Sub

    Private Sub OutsidePanel_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles OutsidePanel_1.MouseMove, OutsidePanel_2.MouseMove, OutsidePanel_0.MouseMove
        ' Same logic as InsidePanel_MouseMove, applied to the Outsidepanel array and labelled
        ' "Outside" in the status bar.
        selectedPanelIndex = cmm.ConvertStrToInt(CStr(CType(sender, Panel).Tag))

        If Captured = False Then
            Status_Text_Icon("Right click for options.", Nothing) : Exit Sub
        End If
        Outsidepanel(selectedPanelIndex).Cursor = Cursors.Default : Outsidepanel(selectedPanelIndex).Focus()

        ' OnTile Location
        Dim OnTileX1 As Integer = e.X + Outsidepanel(selectedPanelIndex).Left + panelLeft
        Dim OnTileX2 As Integer = OnTileX1 + cTile(Captured_Index).Width
        Dim OnTileY1 As Integer = e.Y + Outsidepanel(selectedPanelIndex).Top + panelTop - 5
        Dim OnTileY2 As Integer = OnTileY1 + cTile(Captured_Index).Height
        ' OnTile Location

        Dim InPanelTop As Integer = Outsidepanel(cPanel(0).StackOnCount).Top + panelTop
        Dim InPanelBottom As Integer = Outsidepanel(0).Bottom + panelTop
        Dim InPanelLeft As Integer = Outsidepanel(selectedPanelIndex).Left + panelLeft
        Dim InPanelRight As Integer = InPanelLeft + Outsidepanel(selectedPanelIndex).Width

        If CtrL_Down = True Then
            Insert_Level = CheckTileLevel(CType((OnTileY1 - 5), Short))
            If (OnTileY1 > InPanelTop) And (OnTileY2 <= InPanelBottom) Then
                StatusBar.Items(2).Text = CStr(CInt(Insert_Level)) : StatusBar.Items(1).Text = "Outside"
                If BadInsertionPoint(X1:=OnTileX1, Y1:=OnTileY1, Y2:=OnTileY2) = True Then
                    Outsidepanel(selectedPanelIndex).Cursor = InsertStatus(goodPoint:=False)
                Else
                    Outsidepanel(selectedPanelIndex).Cursor = InsertStatus(goodPoint:=True)
                End If
            Else
                Cursor = InsertStatus(goodPoint:=False)
            End If
        Else
            Cursor = Cursors.Arrow
        End If
    End Sub

    ''' <summary>
    ''' Returns the cursor for the caller to apply. Its real effect is setting Ctrl_Insert, the flag
    ''' InsertTile checks before inserting, and showing a red or green status icon to match.
    ''' </summary>
    Private Function InsertStatus(ByVal goodPoint As Boolean) As Cursor
        If goodPoint = False Then
            Ctrl_Insert = False
            Status_Text_Icon("Cannot insert tile.", My.Resources.Button_Red)
            Return Cursors.No
        Else
            Ctrl_Insert = True
            Status_Text_Icon("Click to insert tile.", My.Resources.Button_Green)
            Return Cursors.Default
        End If
    End Function

    ''' <summary>
    ''' Ctrl counts only while a tile is captured. Entering Ctrl mode cancels any drag. Any other
    ''' key press clears CtrL_Down, for example pressing Shift while still holding Ctrl.
    ''' </summary>
    Private Sub frmBuilder_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If (e.KeyCode = Keys.ControlKey) And (Captured = True) Then
            CtrL_Down = True : Dragging = False
        Else
            CtrL_Down = False
        End If
    End Sub

    Private Sub frmBuilder_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        ' Releasing any key leaves insert mode and blanks the level, location and status text.
        CtrL_Down = False : StatusBar.Items(2).Text = "" : StatusBar.Items(1).Text = "" : Status_Text_Icon("", Nothing)
    End Sub

    ''' <summary>
    ''' Scans every slot from 0 to nMaxTiles inclusive and flags the spot if the new tile would
    ''' straddle a placed tile's top edge. Only X1 is tested horizontally, in the range Left-10 to
    ''' Right. For a tile with Left 50, Width 100 and Top 200, X1 must be 40 to 150; then Y1 = 180
    ''' with Y2 = 220 is bad (220 &gt; 210), while Y2 = 205 is not. With no placed tiles, it returns
    ''' False.
    ''' </summary>
    Private Function BadInsertionPoint(ByVal X1 As Integer, ByVal Y1 As Integer, ByVal Y2 As Integer) As Boolean
        For i As Integer = 0 To nMaxTiles
            If cTile(i).Placed = True Then
                Dim OnTileTop As Integer = cTile(i).Top, OnTileLeft, OnTileRight As Integer
                Dim OnTileBottom As Integer = OnTileTop + cTile(i).Height
                OnTileLeft = cTile(i).Left : OnTileRight = cTile(i).Left + cTile(i).Width
                If (X1 <= OnTileRight) And (X1 >= (OnTileLeft - 10)) Then
                    If (Y1 <= OnTileTop) And (Y2 > (OnTileTop + 10)) Then
                        Return True
                    End If
                End If
            End If
        Next
        Return False
    End Function

    Private Sub InsertTile(ByVal TheLocation As DragButton.PBDragButton.PanelLocations)
        ' Ctrl_Insert reflects the most recent mouse-move test, so a click inserts only where the
        ' last move showed the green status.
        If Captured And CtrL_Down And Ctrl_Insert Then
            Dim NewTileIndex As Short = FindAvailableTileIndex()
            ' A result of 100 from FindAvailableTileIndex is treated as "no free slot".
            If NewTileIndex = 100 Then
                MsgBox(Prompt:="Ran out of tiles to insert.", Buttons:=MsgBoxStyle.Critical, Title:="  Could Not Find Available Tile") : Exit Sub
            End If
            ' Most properties are taken from the captured tile. Index comes from the new slot,
            ' Level from the last mouse move's Insert_Level, and PanelLocation from the panel that
            ' was clicked.
            With cTile(NewTileIndex)
                .Enabled = True : .Placed = True : .tType = cTile(Captured_Index).tType
                .Picture = cTile(Captured_Index).Picture : .ButtonColor = cTile(Captured_Index).ButtonColor
                .ACADColor = cTile(Captured_Index).ACADColor : .StackOnLevel = cTile(Captured_Index).StackOnLevel
                .Height = cTile(Captured_Index).Height : .tHeight = cTile(Captured_Index).tHeight
                .Index = NewTileIndex : .Level = Insert_Level : .PanelLocation = TheLocation
                .TileBottom = cTile(Captured_Index).TileBottom : .TileON_Counter = cTile(Captured_Index).TileON_Counter
                .TileON_Level = cTile(Captured_Index).TileON_Level
                .TileOptionDescriptions = cTile(Captured_Index).TileOptionDescriptions
                .TileOptions = cTile(Captured_Index).TileOptions : .GTable_Counter = cTile(Captured_Index).GTable_Counter
                .sifData = cTile(Captured_Index).sifData : .Complete = cTile(Captured_Index).Complete
                ' The tile is snapped into position before it is made visible, so it never shows
                ' at its old location.
                Call SnapTileIntoPlace(NewTileIndex, TheLocation)
                .Visible = True
            End With
        End If
    End Sub

    ''' <summary>
    ''' Callers flip boolAlwaysOnTop first. This then applies it to the form, the toolbar button and
    ''' the menu check, and saves it to My.Settings.
    ''' </summary>
    Private Sub AllWaysOnTop()
        TopMost = boolAlwaysOnTop : btOnTop.Checked = boolAlwaysOnTop : mnuOnTop.Checked = boolAlwaysOnTop
        My.Settings.AlwaysOnTop = boolAlwaysOnTop : My.Settings.Save()
    End Sub

    ''' <summary>
    ''' Hiding or showing the status bar also switches the form between two stored heights so the
    ''' layout keeps its size.
    ''' </summary>
    Private Sub ViewStatusbar()
        mnuStatusbar.Checked = boolViewStatusBar : btStatus.Checked = boolViewStatusBar : StatusBar.Visible = boolViewStatusBar
        If boolViewStatusBar = False Then
            Height = HeightNoStatusbar
        Else
            Height = HeightStatusbar
        End If
        My.Settings.ViewStatusBar = boolViewStatusBar : My.Settings.Save()
    End Sub

    ''' <summary>
    ''' After saving the setting, the part number is re-applied to every tile slot from 0 to
    ''' nMaxTiles and to all three panels, so each display follows the new flag.
    ''' </summary>
    Private Sub ViewPN()
        btPN.Checked = boolViewPartNumber : mnuPN.Checked = boolViewPartNumber
        My.Settings.ViewPartNumber = boolViewPartNumber : My.Settings.Save()
        Dim i As Integer
        For i = 0 To nMaxTiles
            Call AssignTilePartnumber(i)
        Next
        For i = 0 To 2
            Call AssignPanelPartNumber(i)
        Next
    End Sub

    ''' <summary>
    ''' Saves the image-on-tile flag, then redraws every tile's image to match.
    ''' </summary>
    Private Sub ViewImg()
        btGraphic.Checked = boolViewImgOnTile : mnuGraphic.Checked = boolViewImgOnTile
        My.Settings.ViewImgOnTile = boolViewImgOnTile : My.Settings.Save()
        Call AssignAllTileImage()
    End Sub

    ''' <summary>
    ''' ToolTip.Active switches all tips on or off at once, along with the menu and button checks
    ''' and the saved setting.
    ''' </summary>
    Private Sub ShowTips()
        mnuShowTip.Checked = boolViewTips : btToolTip.Checked = boolViewTips
        ToolTip.Active = boolViewTips : My.Settings.ViewTips = boolViewTips : My.Settings.Save()
    End Sub

    Private Sub mnuClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuClose.Click
        BuiltPanel = False : Close()
    End Sub

    Private Sub mnuSIFTag4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuSIFTag4.Click
        ' The new check state goes to key "TAG 4" in the INI file's "Options" section as the text
        ' "True" or "False", and into bool_TAG4.
        mnuSIFTag4.Checked = Not mnuSIFTag4.Checked
        cmm.INI_Write("Options", "TAG 4", CStr(mnuSIFTag4.Checked), strPathINI)
        bool_TAG4 = mnuSIFTag4.Checked
    End Sub

    Private Sub mnuNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuNew.Click
        Menu_Click(mnuName:="NEW")
    End Sub

    Private Sub mnuGraphic_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuGraphic.Click
        Menu_Click(mnuName:="Graph")
    End Sub

    Private Sub mnuPN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuPN.Click
        Menu_Click(mnuName:="PN")
    End Sub

    ''' <summary>
    ''' Routes menu and toolbar actions by exact name. A name with no matching case does nothing.
    ''' Toggle cases flip their flag before calling the helper that applies and saves it.
    ''' </summary>
    Private Sub Menu_Click(ByVal mnuName As String)
        Select Case mnuName
            Case "Open" ' Open
                ' The dialog's stream is opened only to confirm the chosen file can be opened.
                ' Load_PTY reads the file by its name, and the stream is closed afterwards.
                Dim OpenFile As New OpenFileDialog, aStream As Stream = Nothing
                With OpenFile
                    .DefaultExt = "pty" : .Title = "Select ProjectPanel Save File To Open"
                    .FileName = "" : .Filter = "pty files (*.pty)|*.pty|All files (*.*)|*.*"
                    .InitialDirectory = strTheProjectPath
                    If .ShowDialog = DialogResult.OK Then
                        aStream = .OpenFile()
                        If aStream IsNot Nothing Then
                            If Load_PTY(.FileName) = True Then
                                Dim lastSlash As Integer = InStrRev(StringCheck:=.FileName, StringMatch:="\")
                                ' Takes the file name without folder and ".pty". For
                                ' "C:\P\Deck.pty" (length 13), InStrRev gives 5, the 1-based
                                ' position of the last slash. ToCharArray(5, 4) then starts at the
                                ' 0-based character after the slash and yields "Deck". With no
                                ' backslash, strPanelTypeName is left unchanged.
                                If lastSlash > 0 Then strPanelTypeName = New String(.FileName.ToCharArray(lastSlash, (.FileName.Length - lastSlash - 4)))
                                ' Refreshes the stored panel image after a successful load.
                                Call PicturePanelType()
                            Else
                                SelectedListIndex = 0 ' deselect files
                            End If
                            aStream.Close()
                        End If
                    End If
                End With
            Case "PN" ' Part Number
                boolViewPartNumber = Not boolViewPartNumber : Call ViewPN()
            Case "Graph" ' Image Of Tile Option.
                boolViewImgOnTile = Not boolViewImgOnTile : Call ViewImg()
            Case "NEW" ' New file.
                ClearFrame()
            Case "OnTop" ' Menu form always on top.
                boolAlwaysOnTop = Not boolAlwaysOnTop : Call AllWaysOnTop()
            Case "StatusBar"
                boolViewStatusBar = Not boolViewStatusBar : Call ViewStatusbar()
            Case "Help"

                Dim CopyrightVersion As String = My.Application.Info.Copyright, cSplash As New cPBCNU
                Call cmm.ShowSplash(True, cSplash.PanelBuilderBitmap, "Version: " & pbCADVersion, CopyrightVersion)
        End Select
    End Sub

    Private Sub mnuPath_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuPath.Click
        ' TopMost is dropped while the project path window is shown, so it can appear above this
        ' form, then restored from the saved setting.
        TopMost = False : Call cmm.ShowProjectPath(strTheProjectPath) : TopMost = boolAlwaysOnTop
    End Sub

    Private Sub mnuOnTop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuOnTop.Click
        Menu_Click(mnuName:="OnTop")
    End Sub

    Private Sub mnuAbout_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuAbout.Click
        Menu_Click(mnuName:="Help")
    End Sub

    Private Sub mnuStatusbar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuStatusbar.Click
        Menu_Click(mnuName:="StatusBar")
    End Sub

    Private Sub mnuShowTip_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuShowTip.Click
        boolViewTips = Not boolViewTips : ShowTips()
    End Sub

    Private Sub mnuSIFTag5SideLevel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuSIFTag5SideLevel.Click
        sifOption_Color(False)
    End Sub

    ''' <summary>
    ''' The two TAG 5 menu items act as a pair: one is always checked and the other not. The choice
    ''' is saved to the INI file as "TAG 5 Is Color".
    ''' </summary>
    Private Sub sifOption_Color(ByVal optionColor As Boolean)
        mnuSIFTag5Color.Checked = optionColor : mnuSIFTag5SideLevel.Checked = Not optionColor
        bool_TAG5_IsColor = optionColor
        cmm.INI_Write("Options", "TAG 5 Is Color", CStr(optionColor), strPathINI)
    End Sub

    Private Sub mnuSIFTag4Color_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuSIFTag5Color.Click
        sifOption_Color(True)
    End Sub

    Private Sub mnuRemoveTop_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuRemoveTop.Click
        ' Uses the stack-on count as the level to remove, so the topmost stacked panel goes.
        Call StackOn_Remove(cPanel(0).StackOnCount)
    End Sub

    Private Sub mnuCRemoveTop_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuCRemoveTop.Click
        Call StackOn_Remove(cPanel(0).StackOnCount)
    End Sub

    Private Sub mnuRemoveAll_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuRemoveAll.Click
        Call RemoveAllStackOns()
    End Sub

    Private Sub mnuCRemoveAll_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuCRemoveAll.Click
        Call RemoveAllStackOns()
    End Sub

    Private Sub mnuClearAll_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuClearAll.Click
        ' Clearing runs only when at least one tile is placed.
        If CheckIfTilesPlaced() = True Then Call ClearAllTiles()
    End Sub

    Private Sub mnuCClearAll_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuCClearAll.Click
        If CheckIfTilesPlaced() = True Then Call ClearAllTiles()
    End Sub

    Private Sub mnuProperties_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuCProperties.Click, mnuProperties.Click
        Call UpdateFrameProperty(selectedPanelIndex)
    End Sub

    Private Sub mnuDeleteTile_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuDeleteTile.Click
        ' Deleting a full-height fabric or veneer tile also removes the stack-on level recorded on
        ' that tile. The tile is then cleared and CheckForStrays runs.
        If cTile(IntcurrentTile).tType = BRASADEX.TileTypes.FullHeight_Fabric Or cTile(IntcurrentTile).tType = BRASADEX.TileTypes.FullHeight_Veneer Then
            StackOn_Remove(cTile(IntcurrentTile).StackOnLevel)
        End If
        Call ClearTile(IntcurrentTile) : Call CheckForStrays()
    End Sub

    Private Sub mnuTileProperties_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuTileProperties.Click
        Call UpdatePadProperty(IntcurrentTile)
    End Sub

    Private Sub mnuMatch_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuMatch.Click
        Call MatchInside2Outside()
    End Sub

    Private Sub mnuCMatch_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuCMatch.Click
        Call MatchInside2Outside()
    End Sub

    Private Sub MnuToolBar_ItemClicked(sender As Object, e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles MnuToolBar.ItemClicked
        ' Actions are chosen by each toolbar item's Tag text, and errors raised here or in the
        ' called actions are reported to the user.
        On Error GoTo ToolbarError

        ' Items are matched by Tag text. An item with no Tag turns into an empty string and
        ' matches no case.
        Select Case CStr(e.ClickedItem.Tag)
            Case "New"
                Menu_Click(mnuName:="NEW")
            Case "Open"
                Menu_Click("Open")
            Case "Save"
                SaveFiles()
            Case "Print"
                DoPrint()
            Case "Preview"
                DoPrintPreview()
            Case "PN"
                Menu_Click(mnuName:="PN")
            Case "Graph"
                Menu_Click(mnuName:="Graph")
            Case "OnTop"
                Menu_Click(mnuName:="OnTop")
            Case "Status"
                Menu_Click(mnuName:="StatusBar")
            Case "Help"
                Menu_Click(mnuName:="Help")
            Case "Exit"
                Close()
            Case "Catalog"
                ' The catalog toggle is applied inline, not through Menu_Click, and is saved to
                ' My.Settings.
                btCatalogView.Checked = Not btCatalogView.Checked : boolCatalogView = btCatalogView.Checked
                My.Settings.CatalogView = boolCatalogView : My.Settings.Save()
        End Select
        ' Keeps normal completion from falling into the error handler below.
        Exit Sub
ToolbarError:
        MsgBox(Prompt:=Err.Description, Buttons:=MsgBoxStyle.Critical)
    End Sub

    ''' <summary>
    ''' Builds two space-separated lists from palette slots 1 to 10: the colors as OLE integers and
    ''' the labels in upper case. Both go to the color picker. On OK, the chosen color goes to the
    ''' current tile, with its ACAD color, or to the status bar swatch. The palette is then read
    ''' back so edits made in the picker are kept.
    ''' </summary>
    Private Sub EditTileColor(ByVal LoadColor As System.Drawing.Color, ByVal EditTile As Boolean)
        Dim j As Short, strColor As String = "", strText As String = ""
        TopMost = False
        For j = 1 To 10
            If strColor = "" Then
                ' ToOle gives a Windows color integer (red becomes 255). The first entry has no
                ' leading space, so the list reads like "255 65280 …".
                strColor = CStr(System.Drawing.ColorTranslator.ToOle(ColorColor(j)))
            Else
                strColor = strColor & " " & CStr(System.Drawing.ColorTranslator.ToOle(ColorColor(j)))
            End If
        Next
        For j = 1 To 10
            If j = 1 Then
                strText = UCase(ColorText(j))
            Else
                strText = strText & " " & UCase(ColorText(j))
            End If
        Next
        cColor.LoadColorPicker(LoadColor, strColor, strText)
        If cColor.OkToChangeColor = True Then
            If EditTile = True Then
                cTile(IntcurrentTile).ButtonColor = cColor.ColorToChangeTo
                cTile(IntcurrentTile).ACADColor = cColor.FindACAD_Color(cColor.ColorToChangeTo)
            Else
                picStatusBarColor.BackColor = cColor.ColorToChangeTo
            End If
            For j = 1 To 10
                ColorColor(j) = cColor.ColorPal_Color(j) : ColorText(j) = cColor.ColorPal_Label(j)
            Next
        End If
        ' Restores the always-on-top state that was dropped while the picker was open.
        If boolAlwaysOnTop = True Then TopMost = True Else TopMost = False
    End Sub

    Private Sub mnuEditColor_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuEditColor.Click
        ' After a tile color change, the property window is shown and refreshed with newProperty
        ' set to True, and the flag is reset afterwards.
        Call EditTileColor(LoadColor:=cTile(IntcurrentTile).ButtonColor, EditTile:=True)
        newProperty = True
        Call ShowPropertyWindow(False, True)
        Call PropertyWindowUpdtated(False, True)
        newProperty = False
    End Sub

    Private Sub picStatusBarColor_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles picStatusBarColor.Click
        Call EditTileColor(LoadColor:=picStatusBarColor.BackColor, EditTile:=False)
    End Sub

    Private Sub mnuSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuSave.Click
        SaveFiles()
    End Sub

    Private Sub mnuOpen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuOpen.Click
        Menu_Click(mnuName:="Open")
    End Sub

    Private Sub lstTypesList_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles lstTypesList.KeyDown
        Select Case e.KeyCode
            Case Keys.Delete : Call cmm.DeletPanelTypeSelected(lstTypesList, strTheProjectPath, strThe3DSym_Dir, strTheSIFFiles_Dir, ".pty")
            ' Return opens the selected type only when a list index is selected.
            Case Keys.Return : If SelectedListIndex >= 0 Then Call OpenPanelTypeSelected()
        End Select
    End Sub

    Private Sub mnuCOpen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Opening requires a selected type, or a prompt is shown.
        If SelectedListIndex < 0 Then MsgBox("Please select one type to open.") : Exit Sub
        Call OpenPanelTypeSelected()
    End Sub

    Private Sub mnuRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        lstTypesList.Refresh()
    End Sub

    Private Sub mnuSelectAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim j As Integer
        ' Selects every entry, from index 0 to Count-1.
        For j = 0 To (lstTypesList.Items.Count - 1)
            lstTypesList.SetSelected(j, True)
        Next
    End Sub

    Private Sub mnuDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim strCurrentSelected As String = Nothing, j As Integer

        ' When MultiselectedIndex returns more than zero, the loop checks whether the loaded panel
        ' type (strPanelTypeName plus ".pty") is among SelectedTypes. If the delete then succeeds,
        ' the open frame is cleared.
        SelectedListIndex = MultiselectedIndex()
        If SelectedListIndex > 0 Then
            For j = 0 To lstTypesList.Items.Count - 1
                If SelectedTypes(j) = (strPanelTypeName & ".pty") Then strCurrentSelected = SelectedTypes(j)
            Next
        End If

        If cmm.DeletPanelTypeSelected(lstTypesList, strTheProjectPath, strThe3DSym_Dir, strTheSIFFiles_Dir, ".pty") = True Then
            If strCurrentSelected = (strPanelTypeName & ".pty") Then Call ClearFrame()
        End If
    End Sub

    Private Sub mnuCPreview_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        SelectedListIndex = MultiselectedIndex()
        ' Previews printing of the selected types. With no selection, the user is asked to pick
        ' one.
        If SelectedListIndex > 0 Then
            Call SetPrintVariables((lstTypesList.Items.Count - 1), SelectedTypes)
        Else
            MsgBox("Please select panel type to print.")
        End If
    End Sub

    Private Sub mnuPrintPreview_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuPrintPreview.Click
        Call DoPrintPreview()
    End Sub

    Private Sub mnuPrint_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuPrint.Click
        Call DoPrint()
    End Sub

    Private Sub mnuInsertTile_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuInsertTile.Click
        Call CaptureTile(IntcurrentTile)
    End Sub

    ''' <summary>
    ''' Hides the option markers, then calls DoEvents so the hidden state repaints before pnlType is
    ''' captured. The image is scaled by "0.85" and the markers are shown again, so they never
    ''' appear in the saved picture.
    ''' </summary>
    Private Sub PicturePanelType()
        Call OptionCheckMarkerOff(taking:=False) : Application.DoEvents()
        bmpPanelType = cCopy.GetFormImage(pnlType)
        bmpPanelType = cmm.ResizedBitmap("0.85", bmpPanelType)
        Call OptionCheckMarkerOff(taking:=True)
    End Sub

    ''' <summary>
    ''' Saves the panel picture as JPEG. ImageFormat.Jpeg.ToString() is "Jpeg", so a path
    ''' "C:\x\Deck" becomes "C:\x\Deck.Jpeg". On Error Resume Next means a failed capture or save is
    ''' silently ignored.
    ''' </summary>
    Private Sub SavePanelBMP(ByVal filePath As String)
        On Error Resume Next
        Dim BitmapPath As String, apply_Format As ImageFormat = ImageFormat.Jpeg
        Call PicturePanelType()
        BitmapPath = filePath & "." & apply_Format.ToString()
        bmpPanelType.Save(BitmapPath, apply_Format)
    End Sub

    ''' <summary>
    ''' The taking value sets marker visibility directly: False hides and True shows. It affects
    ''' option pictures on placed tiles and frame option labels on visible outside panels only.
    ''' </summary>
    Private Sub OptionCheckMarkerOff(ByVal taking As Boolean)
        For i As Integer = 0 To nMaxTiles
            If cTile(i).Placed = True Then cTile(i).picOption.Visible = taking
        Next
        For i As Integer = 0 To 2
            If Outsidepanel(i).Visible = True Then lblFrameOPT(i).Visible = taking
        Next
    End Sub
End Class
