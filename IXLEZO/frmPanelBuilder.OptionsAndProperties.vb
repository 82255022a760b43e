' Handles the panel builder form's panel-type toolbar, its property grids, the option menus and
' the palette pictures that start a base frame, add a stacker or place a pair of full-height
' tiles. Clicking a palette picture turns its Tag into an index, resets the frame and configures
' the base panel at cPanel(0). Stackers are then added on top of it, and the panel at
' cPanel(0).StackOnCount is treated as the current top. Grid edits write back through property
' objects built on a panel or tile index and set typeChanged. The newProperty flag is raised while
' a grid's selected object is swapped, so the selection handlers do not open catalog views during
' the rebuild.
Imports PBComm
Imports DragButton

Partial Public Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

    Private Sub PanelTypeToolBar_ItemClicked(ByVal sender As Object, _
       ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) _
       Handles PanelTypeTooBar.ItemClicked
        ' Dispatches on the clicked item's Tag string, so the toolbar items' Tag values must match
        ' these case labels exactly; an unmatched Tag does nothing.
        Select Case e.ClickedItem.Tag.ToString
            Case "Save"
                SaveFiles()
            Case "Open"
                ' A negative SelectedListIndex means nothing is selected in the list, so there is
                ' no type to open.
                If SelectedListIndex < 0 Then
                    MsgBox("Please select one type to open.", MsgBoxStyle.Information, STITLE)
                Else
                    OpenPanelTypeSelected()
                End If
            Case "Preview"
                ' MultiselectedIndex refreshes both the selection count held in SelectedListIndex
                ' and the SelectedTypes array that preview and delete read.
                SelectedListIndex = MultiselectedIndex()
                If SelectedListIndex > 0 Then SetPrintVariables(lstTypesList.Items.Count - 1, SelectedTypes) _
                       Else MsgBox("Please select panel type(s) to preview.", MsgBoxStyle.Information, STITLE)
            Case "Delete"
                Dim cPT As String = Nothing
                SelectedListIndex = MultiselectedIndex()
                ' Records whether the type now open in the builder (strPanelTypeName plus ".pty")
                ' is among the selected ones, before the files are deleted.
                If SelectedListIndex > 0 Then
                    For j As Integer = 0 To lstTypesList.Items.Count - 1
                        If SelectedTypes(j) = strPanelTypeName & ".pty" Then _
                            cPT = SelectedTypes(j)
                    Next
                End If
                ' The frame is cleared only when the delete reports success and the open type was
                ' one of those removed, so the builder does not keep showing a deleted type.
                If cmm.DeletPanelTypeSelected(lstTypesList, strTheProjectPath, strThe3DSym_Dir, strTheSIFFiles_Dir, ".pty") Then
                    If cPT = strPanelTypeName & ".pty" Then ClearFrame()
                End If
            Case "Refresh"
                lstTypesList.Refresh()
            Case "Select"
                ' Selects every item in the list, one index at a time.
                For j As Integer = 0 To lstTypesList.Items.Count - 1
                    lstTypesList.SetSelected(j, True)
                Next
            Case Else
        End Select
    End Sub

    Private Sub PropertyGrid_PropertyValueChanged(ByVal s As Object, _
        ByVal e As System.Windows.Forms.PropertyValueChangedEventArgs) _
        Handles PanelPropertyGrid.PropertyValueChanged
        ' The base panel's part number is reassigned before anything else, so every edit to the
        ' frame grid is reflected in the part number.
        AssignPanelPartNumber(0)
        Select Case e.ChangedItem.PropertyDescriptor.Name
            ' Tag3 is also kept in strTag3, which UpdateFrameProperty passes to each new
            ' cPanelFrameProperty; this keeps the grid value and the field in step.
            Case "Tag3"
                strTag3 = CStr(e.ChangedItem.Value)
            Case Else
        End Select
        PropertyWindowUpdtated(False, False)
        ' Marks the type as modified.
        typeChanged = True
    End Sub

    Private Sub PanelPropertyGrid_SelectedGridItemChanged(ByVal sender As Object, _
        ByVal e As System.Windows.Forms.SelectedGridItemChangedEventArgs) _
        Handles PanelPropertyGrid.SelectedGridItemChanged
        ' newProperty is True while UpdateFrameProperty or mnuCatalogView_Tile_Click is swapping
        ' grid contents, so selection changes raised by that swap are ignored here.
        If newProperty Then Exit Sub
        ' Rows labelled "Panel Frame" or "SIF Tag" are filtered out here, before the
        ' PropertyDescriptor name is read below.
        If e.NewSelection.Label = "Panel Frame" Or e.NewSelection.Label = "SIF Tag" Then Exit Sub
        Select Case e.NewSelection.PropertyDescriptor.Name
            Case "Options"
                ' Selecting the Options row opens the catalog view for the panel at
                ' selectedPanelIndex.
                CatalogView_Panel(selectedPanelIndex, True, True, False)
            Case Else
        End Select
        ' Re-selects the current grid item after any catalog view, so the grid keeps its
        ' selection.
        PanelPropertyGrid.SelectedGridItem.Select()
    End Sub

    Private Sub ElementPropertyGrid_SelectedGridItemChanged(ByVal sender As Object, _
       ByVal e As System.Windows.Forms.SelectedGridItemChangedEventArgs) _
       Handles PadPropertyGrid.SelectedGridItemChanged
        ' The same guards as the frame grid apply, and a negative IntcurrentTile means no tile is
        ' current, so cTile cannot be indexed.
        If newProperty Then Exit Sub
        If IntcurrentTile < 0 Then Exit Sub
        If e.NewSelection.Label = "Pad" Or e.NewSelection.Label = "SIF Tag" Then Exit Sub

        Select Case e.NewSelection.PropertyDescriptor.Name
            Case "Options"
                GetTileCatalogView()
                PadPropertyGrid.SelectedGridItem.Select()
            Case "Color"
                ' The colour editor opens only for tiles tagged "Fabric"; PlaceFullHeightTile sets
                ' that Tag only for the FullHeight_Fabric type.
                If cTile(IntcurrentTile).Tag.ToString = "Fabric" Then
                    EditTileColor(cTile(IntcurrentTile).ButtonColor, True)
                    PadPropertyGrid.SelectedGridItem.Select()
                End If
            Case Else
        End Select
    End Sub

    Private Sub ElementPropertyGrid_PropertyValueChanged(ByVal s As Object, _
        ByVal e As System.Windows.Forms.PropertyValueChangedEventArgs) _
        Handles PadPropertyGrid.PropertyValueChanged
        ' Takes the current tile once; a Color change needs a Refresh so the tile redraws in its
        ' new colour.
        Dim p As BRASADEX = cTile(IntcurrentTile)
        Select Case e.ChangedItem.PropertyDescriptor.Name
            Case "Color"
                p.Refresh()
            Case "Options"
            Case "Tag3"
                strTag3 = CStr(e.ChangedItem.Value)
            Case Else
        End Select
        ' The pad grid is the one refreshed (isFascia True), and typeChanged marks the type as
        ' modified.
        PropertyWindowUpdtated(False, True)
        typeChanged = True
        p = Nothing
    End Sub

    Private Sub GetTileCatalogView()
        ' The catalog is read with the default valid width and the tile's part number. The last
        ' flag is True only when the tile's TileON_Counter is above zero.
        Dim strWidth As String = theDefaultValidWidth()
        If cTile(IntcurrentTile).TileON_Counter > 0 Then
            CatalogReader(IntcurrentTile, cTile(IntcurrentTile).PartNumber, strWidth, False, False, True)
        Else
            CatalogReader(IntcurrentTile, cTile(IntcurrentTile).PartNumber, strWidth, False, False, False)
        End If
        ' A tile whose TileON_Counter is zero or below after the catalog read is marked
        ' incomplete.
        If cTile(IntcurrentTile).TileON_Counter <= 0 Then cTile(IntcurrentTile).Complete = False
        ' A cancelled new tile is already cleared, so its Cancel is not left for the next frame.
        Cancel = False
    End Sub

    Private Sub mnuCatalogView_Tile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuCatalogView_Tile.Click
        ' newProperty is held True across the catalog view and the grid refresh, so the pad grid's
        ' selection handler does not reopen the catalog while its contents change.
        GetTileCatalogView()
        newProperty = True
        ShowPropertyWindow(False, True)
        PropertyWindowUpdtated(False, True)
        newProperty = False
    End Sub

    Private Sub UpdateFrameProperty(ByVal I As Integer)
        ' The grid is emptied first, so a hidden panel leaves the grid blank rather than showing
        ' the previous object.
        PanelPropertyGrid.SelectedObject = Nothing
        newProperty = True
        Dim p As cOBMEVEXPanel = cPanel(I)
        If p.Visible Then
            ' The frame property object is built from the current strTag3 and the panel index, so
            ' a changed SIF Tag 3 must be stored in strTag3 before this is called.
            PanelPropertyGrid.SelectedObject = New cPanelFrameProperty(strTag3, I)
            PanelPropertyGrid.Refresh()
        End If
        p = Nothing
        ' The frame grid is brought forward even when the panel is not visible and the grid is
        ' empty.
        ShowPropertyWindow(False, False)
        newProperty = False
    End Sub

    Private Sub UpdatePadProperty(ByVal I As Integer)
        PadPropertyGrid.SelectedObject = Nothing
        newProperty = True
        Dim p As BRASADEX = cTile(I)
        ' Only a placed tile gets a property object, and only then is the tile grid brought
        ' forward; for an unplaced tile the grid stays empty and the visible window is left as it
        ' was.
        If p.Placed Then
            PadPropertyGrid.SelectedObject = New cPadProperty(I)
            PadPropertyGrid.Refresh()
            ShowPropertyWindow(False, True)
        End If
        p = Nothing
        newProperty = False
    End Sub

    Private Sub lstTypesList_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Expands the list to 142 by 340 only while it is at its collapsed height and its items
        ' need more room than that.
        If lstTypesList.Height = lstTypeHeight And lstTypesList.PreferredHeight > lstTypeHeight Then _
            lstTypesList.Size = New Size(142, 340)
    End Sub

    Private Sub pnlGroup_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Collapses the list back to lstTypeHeight once the pointer reaches the group panel.
        If lstTypesList.Height > lstTypeHeight Then lstTypesList.Size = New Size(142, lstTypeHeight)
    End Sub

    Private Sub pnlProperty_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles pnlProperty.MouseLeave

        ' Leaving the property panel collapses the list as well, keeping width 142.
        If lstTypesList.Height > lstTypeHeight Then lstTypesList.Size = New Size(142, lstTypeHeight)
    End Sub
    Private Sub ShowPropertyWindow(ByVal isToptrim As Boolean, ByVal tile As Boolean)
        ' The tile flag takes priority: when it is True, isToptrim is ignored and the tile grid is
        ' shown. Every branch then switches the docking tab to the properties page.
        If tile = False Then
            If isToptrim = True Then
                lblProperties.Text = "Toptrim Properties"
                ToptrimPropertyGrid.BringToFront()
            Else
                lblProperties.Text = "Panel Frame Properties"
                PanelPropertyGrid.BringToFront()
            End If
        Else
            PadPropertyGrid.BringToFront()
            lblProperties.Text = "Tile Properties"
        End If
        C1DockingTab.SelectedTab = c1dtpProperties
    End Sub

    Private Sub PropertyWindowUpdtated(ByVal isToptrim As Boolean, ByVal isFascia As Boolean)
        ' Picks the same grid as ShowPropertyWindow, with isFascia selecting the tile grid and
        ' isToptrim used only when isFascia is False.
        If Not isFascia Then
            If isToptrim = True Then
                ToptrimPropertyGrid.Update()
                ToptrimPropertyGrid.Refresh()
            Else
                PanelPropertyGrid.Update()
                PanelPropertyGrid.Refresh()
            End If
        Else
            PadPropertyGrid.Update()
            PadPropertyGrid.Refresh()
        End If
    End Sub

    Private Sub UpdatePanelOptionMenu()
        Dim blnTempPlaced As Boolean
        ' The scan runs from 0 through nMaxTiles inclusive and stops at the first placed tile,
        ' since a single placed tile is enough to enable the clear and match items.
        For j As Integer = 0 To nMaxTiles
            If cTile(j).Placed Then blnTempPlaced = True : Exit For
        Next

        mnuCClearAll.Enabled = blnTempPlaced
        mnuClearAll.Enabled = blnTempPlaced
        mnuMatch.Enabled = blnTempPlaced
        mnuCMatch.Enabled = blnTempPlaced
        ' Panel options depend on the base panel being visible.
        mnuPanelOptions.Enabled = cPanel(0).Visible
        ' The remove items follow the panel at index cPanel(0).StackOnCount, the last one added by
        ' StackOn_Add.
        mnuCRemoveTop.Enabled = cPanel(cPanel(0).StackOnCount).Visible
        mnuCRemoveAll.Enabled = cPanel(cPanel(0).StackOnCount).Visible
        mnuRemoveAll.Enabled = cPanel(cPanel(0).StackOnCount).Visible
        mnuRemoveTop.Enabled = cPanel(cPanel(0).StackOnCount).Visible
    End Sub

    Private Sub mnuPopupPanel_Opening(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles mnuPopupPanel.Opening
        ' The popup menu and the Options drop-down call the same method, so both show the same
        ' enabled state each time they open.
        UpdatePanelOptionMenu()
    End Sub

    Private Sub mnuOptions_DropDownOpening(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuOptions.DropDownOpening
        UpdatePanelOptionMenu()
    End Sub

    Private Sub TextBox_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        If e.KeyCode = Keys.Enter Then
            ' Enter saves only when a type name has been typed in the combo box.
            If cboTypes.Text <> "" Then SaveFiles()
        End If
    End Sub

    Private Sub txtPanelTypeDescription_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPanelTypeDescription.TextChanged
        ' Each keystroke copies the description to the base panel and redraws the frame grid, so
        ' the grid shows the text as it is typed.
        cPanel(0).TypeDescription = txtPanelTypeDescription.Text
        PanelPropertyGrid.Refresh()
        PanelPropertyGrid.Update()
    End Sub

    Private Sub txtPanelTypeDescription_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPanelTypeDescription.MouseHover
        ' The tooltip shows the full description, which may be longer than the box can display.
        SetToolTips(CType(sender, TextBox), txtPanelTypeDescription.Text, "", ToolTipIcon.None)
    End Sub

    Private Sub txtPanelTypeDescription_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPanelTypeDescription.Leave
        ' Clears the tooltip text when focus leaves the box.
        SetToolTips(sender, "", "", ToolTipIcon.None)
    End Sub

    Private Sub pnlType_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pnlType.MouseUp
        ' A mouse-up on the type panel makes the base panel at index 0 the selected one.
        selectedPanelIndex = 0
    End Sub

    Private Sub cboTypes_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cboTypes.KeyUp, txtPanelTypeDescription.KeyUp
        ' cboTypes and the description box share this handler, so Enter in either one saves when a
        ' type name is present.
        If e.KeyCode = Keys.Enter Then
            If cboTypes.Text <> "" Then SaveFiles()
        End If
    End Sub

    Private Sub mnuPopupTile_Opened(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuPopupTile.Opened
        mnuCatalogView_Tile.Enabled = True
        ' The full-height menu item appears only for the two full-height tile types; the catalog
        ' view item is enabled each time the menu opens.
        If cTile(IntcurrentTile).tType = BRASADEX.TileTypes.FullHeight_Fabric Or cTile(IntcurrentTile).tType = BRASADEX.TileTypes.FullHeight_Veneer Then
            mnuFullHeightTile.Visible = True
        Else
            mnuFullHeightTile.Visible = False
        End If
    End Sub

    Private Sub frmBuilder_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        ' Whenever the form is shown again, the PrintPreview flag is cleared.
        If Me.Visible Then _
            If PrintPreview = True Then PrintPreview = False
    End Sub

    Private Sub mnuSIFTAG3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuSIFTAG3.Click
        ' TopMost is dropped while the input box is open, then set back to the user's
        ' boolAlwaysOnTop setting.
        Me.TopMost = False
        Dim strMessage As String = InputBox( _
                                vbLf & "Enter the new SIF Tag 3 value below:", "SIF Tag 3 Value", strTag3, -1, -1)
        ' InputBox returns an empty string both on Cancel and on blank input, so in either case
        ' strTag3 and the grid are left unchanged.
        If strMessage <> "" Then
            strTag3 = strMessage
            UpdateFrameProperty(0)
        End If
        Me.TopMost = boolAlwaysOnTop
    End Sub

    Private Function SelectedBasePanelHeight(ByVal I As Integer) As cOBMEVEXPanel.PanelHeights
        ' Maps a palette picture's Tag index to a height: 0 gives PH_37 and 8 gives PH_85. Both 5
        ' and 66 give PH_66. Any other index leaves pHeight at the enum's default value.
        Dim pHeight As cOBMEVEXPanel.PanelHeights
        Select Case I
            Case 0
                pHeight = cOBMEVEXPanel.PanelHeights.PH_37
            Case 1
                pHeight = cOBMEVEXPanel.PanelHeights.PH_43
            Case 2
                pHeight = cOBMEVEXPanel.PanelHeights.PH_49
            Case 3
                pHeight = cOBMEVEXPanel.PanelHeights.PH_55
            Case 4
                pHeight = cOBMEVEXPanel.PanelHeights.PH_61
            Case 5, 66
                pHeight = cOBMEVEXPanel.PanelHeights.PH_66
            Case 6
                pHeight = cOBMEVEXPanel.PanelHeights.PH_73
            Case 7
                pHeight = cOBMEVEXPanel.PanelHeights.PH_79
            Case 8
                pHeight = cOBMEVEXPanel.PanelHeights.PH_85
        End Select
        Return pHeight
    End Function

    Private Sub Ex_SlidingDoorL_MouseDown(ByVal sender As System.Object, _
        ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_SlidingDoorL.MouseDown
        ' The picture's Tag carries the height index, which is turned into a number and passed to
        ' SelectedBasePanelHeight.
        Dim intIndex As Integer = cmm.ConvertStrToInt(DirectCast(sender, PictureBox).Tag)
        ' ClearFrame runs first, so the previous frame is reset before the base panel's type and
        ' height are set. SetBaseFrameInfo and the catalog view then see only the new values.
        ClearFrame()
        cPanel(0).Type = cOBMEVEXPanel.PanelTypes.System_Sliding_Door
        ' The left and right sliding-door handlers differ only in SlidingDoorRH: False here and
        ' True in the right-hand one.
        cPanel(0).SlidingDoorRH = False
        cPanel(0).pHeight = SelectedBasePanelHeight(intIndex)
        SetBaseFrameInfo()
        CatalogView_Panel(0, boolCatalogView, False, False)
    End Sub

    Private Sub Ex_Door_MouseDown(ByVal sender As System.Object, _
        ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_Door.MouseDown
        Dim intIndex As Integer = cmm.ConvertStrToInt(DirectCast(sender, PictureBox).Tag)
        ClearFrame()
        cPanel(0).Type = cOBMEVEXPanel.PanelTypes.System_Door
        cPanel(0).pHeight = SelectedBasePanelHeight(intIndex)
        SetBaseFrameInfo()
        CatalogView_Panel(0, boolCatalogView, False, False)
    End Sub

    Private Sub Ex_FullHeightDoor_MouseDown(ByVal sender As System.Object, _
        ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_FullHeightDoor.MouseDown
        Dim intIndex As Integer = cmm.ConvertStrToInt(DirectCast(sender, PictureBox).Tag)
        ClearFrame()
        cPanel(0).Type = cOBMEVEXPanel.PanelTypes.FullHeight_Door
        cPanel(0).pHeight = SelectedBasePanelHeight(intIndex)
        SetBaseFrameInfo()
        CatalogView_Panel(0, boolCatalogView, False, False)
    End Sub

    Private Sub Ex_SlidingDoorR_MouseDown(ByVal sender As System.Object, _
        ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_SlidingDoorR.MouseDown
        Dim intIndex As Integer = cmm.ConvertStrToInt(DirectCast(sender, PictureBox).Tag)
        ClearFrame()
        cPanel(0).Type = cOBMEVEXPanel.PanelTypes.System_Sliding_Door
        cPanel(0).SlidingDoorRH = True
        cPanel(0).pHeight = SelectedBasePanelHeight(intIndex)
        SetBaseFrameInfo()
        CatalogView_Panel(0, boolCatalogView, False, False)
    End Sub

    Private Sub Ex_SSBaseFrame_MouseDown(ByVal sender As System.Object, _
       ByVal e As System.Windows.Forms.MouseEventArgs) _
       Handles Ex_SSBaseFrame_0.MouseDown, Ex_SSBaseFrame_1.MouseDown, _
       Ex_SSBaseFrame_2.MouseDown, Ex_SSBaseFrame_3.MouseDown, _
       Ex_SSBaseFrame_4.MouseDown, Ex_SSBaseFrame_5.MouseDown, _
       Ex_SSBaseFrame_6.MouseDown, Ex_SSBaseFrame_7.MouseDown, _
       Ex_SSBaseFrame_8.MouseDown
        ' All nine system base-frame pictures share this handler; only their Tag index changes the
        ' height.
        Dim intIndex As Integer = cmm.ConvertStrToInt(DirectCast(sender, PictureBox).Tag)
        ClearFrame()
        cPanel(0).Type = cOBMEVEXPanel.PanelTypes.System_Frame
        cPanel(0).pHeight = SelectedBasePanelHeight(intIndex)
        SetBaseFrameInfo()
        CatalogView_Panel(0, boolCatalogView, False, False)
    End Sub

    Private Sub Ex_FBaseFrame0_MouseDown(ByVal sender As System.Object, _
        ByVal e As System.Windows.Forms.MouseEventArgs) _
        Handles Ex_FBaseFrame0.MouseDown, Ex_FBaseFrame1.MouseDown, _
        Ex_FBaseFrame2.MouseDown, Ex_FBaseFrame3.MouseDown, _
        Ex_FBaseFrame4.MouseDown, Ex_FBaseFrame5.MouseDown, _
        Ex_FBaseFrame6.MouseDown, Ex_FBaseFrame7.MouseDown, _
        Ex_FBaseFrame8.MouseDown
        ' The same flow applies to filler frames: the Tag index picks the height and the type is
        ' Filler_Frame.
        Dim intIndex As Integer = cmm.ConvertStrToInt(DirectCast(sender, PictureBox).Tag)
        ClearFrame()
        cPanel(0).Type = cOBMEVEXPanel.PanelTypes.Filler_Frame
        cPanel(0).pHeight = SelectedBasePanelHeight(intIndex)
        SetBaseFrameInfo()
        CatalogView_Panel(0, boolCatalogView, False, False)
    End Sub

    Private Sub Ex_RawFrame2_MouseDown(ByVal sender As System.Object, _
        ByVal e As System.Windows.Forms.MouseEventArgs) _
        Handles Ex_RawFrame0.MouseDown, Ex_RawFrame1.MouseDown, _
        Ex_RawFrame2.MouseDown, Ex_RawFrame3.MouseDown, Ex_RawFrame4.MouseDown, _
        Ex_RawFrame5.MouseDown, Ex_RawFrame6.MouseDown, Ex_RawFrame7.MouseDown, _
        Ex_RawFrame8.MouseDown
        ' The same flow applies to raw frames: the Tag index picks the height and the type is
        ' Raw_Frame.
        Dim intIndex As Integer = cmm.ConvertStrToInt(DirectCast(sender, PictureBox).Tag)
        ClearFrame()
        cPanel(0).Type = cOBMEVEXPanel.PanelTypes.Raw_Frame
        cPanel(0).pHeight = SelectedBasePanelHeight(intIndex)
        SetBaseFrameInfo()
        CatalogView_Panel(0, boolCatalogView, False, False)
    End Sub

    Private Sub Ex_BaseFrame_MouseLeave(ByVal sender As System.Object, _
       ByVal e As System.EventArgs) _
       Handles Ex_SSBaseFrame_0.MouseLeave, Ex_SSBaseFrame_1.MouseLeave, _
       Ex_SSBaseFrame_2.MouseLeave, Ex_SSBaseFrame_3.MouseLeave, _
       Ex_SSBaseFrame_4.MouseLeave, Ex_SSBaseFrame_5.MouseLeave, _
       Ex_SSBaseFrame_6.MouseLeave, Ex_SSBaseFrame_7.MouseLeave, _
       Ex_SSBaseFrame_8.MouseLeave, Ex_FHFFrame8.MouseLeave, Ex_FHSFrame8.MouseLeave, _
       Ex_FullHeightDoor.MouseLeave, Ex_RawFrame0.MouseLeave, _
       Ex_RawFrame1.MouseLeave, Ex_RawFrame2.MouseLeave, Ex_RawFrame3.MouseLeave, _
       Ex_RawFrame4.MouseLeave, Ex_RawFrame5.MouseLeave, Ex_RawFrame6.MouseLeave, _
       Ex_RawFrame7.MouseLeave, Ex_RawFrame8.MouseLeave, Ex_SlidingDoorL.MouseLeave, _
       Ex_SlidingDoorR.MouseLeave, Ex_Door.MouseLeave, Ex_FBaseFrame0.MouseLeave, _
       Ex_FBaseFrame1.MouseLeave, Ex_FBaseFrame2.MouseLeave, Ex_FBaseFrame3.MouseLeave, _
       Ex_FBaseFrame4.MouseLeave, Ex_FBaseFrame5.MouseLeave, Ex_FBaseFrame6.MouseLeave, _
       Ex_FBaseFrame7.MouseLeave, Ex_FBaseFrame8.MouseLeave
        ' Restores the cursor and clears the status text that the MouseMove handler set.
        DirectCast(sender, Control).Cursor = Cursors.Default
        Status_Text_Icon("", Nothing)
    End Sub

    Private Sub Ex_BaseFrame_MouseMove(ByVal sender As System.Object, _
       ByVal e As System.Windows.Forms.MouseEventArgs) _
       Handles Ex_SSBaseFrame_0.MouseMove, Ex_SSBaseFrame_1.MouseMove, _
       Ex_SSBaseFrame_2.MouseMove, Ex_SSBaseFrame_3.MouseMove, _
       Ex_SSBaseFrame_4.MouseMove, Ex_SSBaseFrame_5.MouseMove, _
       Ex_SSBaseFrame_6.MouseMove, Ex_SSBaseFrame_7.MouseMove, _
       Ex_SSBaseFrame_8.MouseMove, Ex_FHFFrame8.MouseMove, Ex_FHSFrame8.MouseMove, _
       Ex_FullHeightDoor.MouseMove, Ex_RawFrame0.MouseMove, _
       Ex_RawFrame1.MouseMove, Ex_RawFrame2.MouseMove, Ex_RawFrame3.MouseMove, _
       Ex_RawFrame4.MouseMove, Ex_RawFrame5.MouseMove, Ex_RawFrame6.MouseMove, _
       Ex_RawFrame7.MouseMove, Ex_RawFrame8.MouseMove, Ex_SlidingDoorL.MouseMove, _
       Ex_SlidingDoorR.MouseMove, Ex_Door.MouseMove, Ex_FBaseFrame0.MouseMove, _
       Ex_FBaseFrame1.MouseMove, Ex_FBaseFrame2.MouseMove, Ex_FBaseFrame3.MouseMove, _
       Ex_FBaseFrame4.MouseMove, Ex_FBaseFrame5.MouseMove, Ex_FBaseFrame6.MouseMove, _
       Ex_FBaseFrame7.MouseMove, Ex_FBaseFrame8.MouseMove
        ' Every base-frame picture shows a hand cursor and the same status hint while hovered.
        DirectCast(sender, Control).Cursor = Cursors.Hand
        Status_Text_Icon("Click to select a base frame.", Nothing)
    End Sub

    Private Sub Ex_FHSFrame8_MouseDown(ByVal sender As System.Object, _
        ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_FHSFrame8.MouseDown
        ' Full-height frames ignore the picture's Tag and always use PH_85.
        ClearFrame()
        cPanel(0).Type = cOBMEVEXPanel.PanelTypes.FullHeight_Frame
        cPanel(0).pHeight = cOBMEVEXPanel.PanelHeights.PH_85
        SetBaseFrameInfo()
        CatalogView_Panel(0, boolCatalogView, False, False)
    End Sub

    Private Sub Ex_FHFFrame8_MouseDown(ByVal sender As System.Object, _
       ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_FHFFrame8.MouseDown
        ClearFrame()
        cPanel(0).Type = cOBMEVEXPanel.PanelTypes.FullHeight_Filler_Frame
        cPanel(0).pHeight = cOBMEVEXPanel.PanelHeights.PH_85
        SetBaseFrameInfo()
        CatalogView_Panel(0, boolCatalogView, False, False)
    End Sub

    Private Function FindTheLevel_FullHeightTile() As Short
        ' The total-height label text is trimmed and converted to Integer, so non-numeric text
        ' throws. Dividing by 6 produces a Double that is rounded into the Short result; for
        ' example, 85 becomes 85 / 6 = 14.17, returned as 14.
        Dim intHeight As Integer = Trim(lblTotalHeight.Text)
        Return intHeight / 6
    End Function

    Private Sub PlaceFullHeightTile(ByVal Index As Integer,
                           ByVal Tile_Type As BRASADEX.TileTypes,
                           ByVal Location As PBDragButton.PanelLocations, _
                           Optional ByVal newTile As Boolean = True)
        Dim p As BRASADEX = cTile(Index)
        ' Type, tag, height, level, stack level and visibility are set only for a new tile. An
        ' existing tile keeps its fields and is only moved to the new location.
        If newTile Then
            p.Index = Index
            p.tType = Tile_Type
            If p.tType = BRASADEX.TileTypes.FullHeight_Fabric _
              Then p.Tag = "Fabric" Else p.Tag = ""
            p.tHeight = FH_Height
            ' The level comes from the frame's total height, and StackOnLevel records how many
            ' stackers were on the base panel when the tile was placed.
            p.Level = FindTheLevel_FullHeightTile()
            p.StackOnLevel = cPanel(0).StackOnCount
            p.Visible = True
        End If
        p.PanelLocation = Location
        SnapTileIntoPlace(Index, Location)

        ' These offsets are applied after SnapTileIntoPlace, so they shift the snapped position:
        ' TH_10 tiles move up 12 and TH_14 tiles move up 6.
        Select Case p.tHeight
            Case BRASADEX.TileHeights.TH_10 : p.Top -= 12
            Case BRASADEX.TileHeights.TH_14 : p.Top -= 6
        End Select
        If newTile Then
            ' A new tile either opens the catalog view, when boolCatalogView is set, or is sent to
            ' IncompleteOptions. A tile left with a zero TileON_Counter after the catalog is
            ' marked incomplete.
            If boolCatalogView Then
                GetTileCatalogView()
                If p.TileON_Counter = 0 Then p.Complete = False
            Else
                IncompleteOptions(Index)
            End If
        End If
        p = Nothing
    End Sub
    Private Sub CaptureTile(ByVal Index As Integer)
        ' Full-height tiles, tiles at least 108 high, and passage or window tiles are never
        ' captured. Captured_Index changes only when Captured becomes True.
        If cTile(Index).tType = BRASADEX.TileTypes.FullHeight_Fabric Or cTile(Index).tType = BRASADEX.TileTypes.FullHeight_Veneer Then
            Captured = False
        ElseIf cTile(Index).tHeight >= 108 Then
            Captured = False

        ElseIf cTile(Index).tType = BRASADEX.TileTypes.Passage Or cTile(Index).tType = BRASADEX.TileTypes.Window Then
            Captured = False
        Else
            Captured_Index = Index
            Captured = True
        End If
    End Sub
    Private Sub mnuFullHeightTile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuFullHeightTile.Click

        ' The dialog leaves its choice in FH_Type, which is read here and again by
        ' SelectFullHeightTile.
        Dim frmFHTile As New frmFullHeightOptions
        frmFHTile.ShowDialog()
        frmFHTile.Dispose()
        ' On cancel, existing full-height tiles are kept.
        If FH_Type = FullHeightType.FH_Canceled Then Exit Sub
        ' Every placed or visible full-height tile is cleared before the new pair is placed.
        For i As Integer = 0 To nMaxTiles
            If cTile(i).Placed Or cTile(i).Visible Then
                If cTile(i).tType = BRASADEX.TileTypes.FullHeight_Fabric Or cTile(i).tType = BRASADEX.TileTypes.FullHeight_Veneer _
                                                  Then ClearTile(i)
            End If
        Next
        SelectFullHeightTile()
    End Sub

    Private Sub SelectFullHeightTile()
        Dim intIndex As Integer
        ' Each choice places a left tile and then a right tile. The right tile's index is looked
        ' up only after the left tile is placed, and a lookup result of 100 skips that placement.
        Select Case FH_Type
            Case FullHeightType.FH_Fbrc_Fbrc
                intIndex = FindAvailableTileIndex()
                If intIndex <> 100 Then PlaceFullHeightTile(intIndex, BRASADEX.TileTypes.FullHeight_Fabric, PBDragButton.PanelLocations.Left, True)
                intIndex = FindAvailableTileIndex()
                If intIndex <> 100 Then PlaceFullHeightTile(intIndex, BRASADEX.TileTypes.FullHeight_Fabric, PBDragButton.PanelLocations.Right, True)
            Case FullHeightType.FH_Fbrc_Veneer
                intIndex = FindAvailableTileIndex()
                If intIndex <> 100 Then PlaceFullHeightTile(intIndex, BRASADEX.TileTypes.FullHeight_Fabric, PBDragButton.PanelLocations.Left, True)
                intIndex = FindAvailableTileIndex()
                If intIndex <> 100 Then PlaceFullHeightTile(intIndex, BRASADEX.TileTypes.FullHeight_Veneer, PBDragButton.PanelLocations.Right, True)
            Case FullHeightType.FH_Veneer_Fbrc
                intIndex = FindAvailableTileIndex()
                If intIndex <> 100 Then PlaceFullHeightTile(intIndex, BRASADEX.TileTypes.FullHeight_Veneer, PBDragButton.PanelLocations.Left, True)
                intIndex = FindAvailableTileIndex()
                If intIndex <> 100 Then PlaceFullHeightTile(intIndex, BRASADEX.TileTypes.FullHeight_Fabric, PBDragButton.PanelLocations.Right, True)
            Case FullHeightType.FH_Veneer_Veneer
                intIndex = FindAvailableTileIndex()
                If intIndex <> 100 Then PlaceFullHeightTile(intIndex, BRASADEX.TileTypes.FullHeight_Veneer, PBDragButton.PanelLocations.Left, True)
                intIndex = FindAvailableTileIndex()
                If intIndex <> 100 Then PlaceFullHeightTile(intIndex, BRASADEX.TileTypes.FullHeight_Veneer, PBDragButton.PanelLocations.Right, True)
        End Select
    End Sub

    Private Sub Ex_Stacker_MouseDown(ByVal sender As System.Object, _
    ByVal e As System.Windows.Forms.MouseEventArgs) _
    Handles Ex_Stacker1.MouseDown, Ex_Stacker2.MouseDown, _
   Ex_Stacker3.MouseDown, Ex_Stacker4.MouseDown, Ex_Stacker5.MouseDown, _
    Ex_Stacker6.MouseDown, Ex_Stacker7.MouseDown, Ex_Stacker8.MouseDown, _
    Ex_Stacker9.MouseDown, Ex_Stacker10.MouseDown, Ex_Stacker11.MouseDown, _
    Ex_Stacker12.MouseDown, Ex_Stacker13.MouseDown

        ' Nothing happens unless Stack_Ok is set. The picture's Tag index (1 to 13) selects the
        ' stacker's height and type, and any other index adds no stacker.
        If Stack_Ok Then
            Dim intIndex As Integer = cmm.ConvertStrToInt(DirectCast(sender, PictureBox).Tag)
            Dim FFS As Boolean = False
            Select Case intIndex
                ' Indexes 10 to 13 add full-height stackers, and FFS triggers the full-height tile
                ' dialog after the stacker is added.
                Case 13
                    cPanel(0).StackOn_Add(cOBMEVEXPanel.PanelHeights.PH_12, cOBMEVEXPanel.PanelTypes.FullHeight_Filler_Stacker_Frame)
                    FFS = True
                Case 12
                    cPanel(0).StackOn_Add(cOBMEVEXPanel.PanelHeights.PH_6, cOBMEVEXPanel.PanelTypes.FullHeight_Filler_Stacker_Frame)
                    FFS = True
                Case 11
                    cPanel(0).StackOn_Add(cOBMEVEXPanel.PanelHeights.PH_12, cOBMEVEXPanel.PanelTypes.FullHeight_Stacker_Frame)
                    FFS = True
                Case 10
                    cPanel(0).StackOn_Add(cOBMEVEXPanel.PanelHeights.PH_6, cOBMEVEXPanel.PanelTypes.FullHeight_Stacker_Frame)
                    FFS = True
                Case 9
                    cPanel(0).StackOn_Add(cOBMEVEXPanel.PanelHeights.PH_24, cOBMEVEXPanel.PanelTypes.Raw_stacker_Frame)
                Case 8
                    cPanel(0).StackOn_Add(cOBMEVEXPanel.PanelHeights.PH_18, cOBMEVEXPanel.PanelTypes.Raw_stacker_Frame)
                Case 7
                    cPanel(0).StackOn_Add(cOBMEVEXPanel.PanelHeights.PH_12, cOBMEVEXPanel.PanelTypes.Raw_stacker_Frame)
                Case 6
                    cPanel(0).StackOn_Add(cOBMEVEXPanel.PanelHeights.PH_24, cOBMEVEXPanel.PanelTypes.Filler_Stacker_Frame)
                Case 5
                    cPanel(0).StackOn_Add(cOBMEVEXPanel.PanelHeights.PH_18, cOBMEVEXPanel.PanelTypes.Filler_Stacker_Frame)
                Case 4
                    cPanel(0).StackOn_Add(cOBMEVEXPanel.PanelHeights.PH_12, cOBMEVEXPanel.PanelTypes.Filler_Stacker_Frame)
                Case 3
                    cPanel(0).StackOn_Add(cOBMEVEXPanel.PanelHeights.PH_24, cOBMEVEXPanel.PanelTypes.System_Stacker_Frame)
                Case 2
                    cPanel(0).StackOn_Add(cOBMEVEXPanel.PanelHeights.PH_18, cOBMEVEXPanel.PanelTypes.System_Stacker_Frame)
                Case 1
                    cPanel(0).StackOn_Add(cOBMEVEXPanel.PanelHeights.PH_12, cOBMEVEXPanel.PanelTypes.System_Stacker_Frame)
                Case Else

            End Select
            ' After StackOn_Add, cPanel(0).StackOnCount indexes the new stacker. The image,
            ' catalog view and frame heights are updated for that panel, and the label follows the
            ' picked index.
            SetExFrameImage(cPanel(0).StackOnCount)
            CatalogView_Panel(cPanel(0).StackOnCount, boolCatalogView, False, False)
            SetPanelFrameHeights(cPanel(0).StackOnCount, cPanel(cPanel(0).StackOnCount).pHeight)
            SetStackOnLabel(intIndex)
            If FFS Then
                Dim frmFHTile As New frmFullHeightOptions
                frmFHTile.ShowDialog()
                ' Cancelling the full-height choice removes the stacker just added, so a
                ' full-height stacker is not left without its tiles.
                If FH_Type = FullHeightType.FH_Canceled Then
                    StackOn_Remove(cPanel(0).StackOnCount)
                Else
                    SelectFullHeightTile()
                End If
            End If
        End If
    End Sub

    Private Sub Ex_Stacker_MouseLeave(ByVal sender As System.Object, _
    ByVal e As System.EventArgs) Handles Ex_Stacker1.MouseLeave, Ex_Stacker2.MouseLeave, _
     Ex_Stacker3.MouseLeave, Ex_Stacker4.MouseLeave, Ex_Stacker5.MouseLeave, _
     Ex_Stacker6.MouseLeave, Ex_Stacker7.MouseLeave, Ex_Stacker8.MouseLeave, _
     Ex_Stacker9.MouseLeave, Ex_Stacker10.MouseLeave, Ex_Stacker11.MouseLeave, _
     Ex_Stacker12.MouseLeave, Ex_Stacker13.MouseLeave
        ' Only the status text is cleared here.
        Status_Text_Icon("", Nothing)
    End Sub
End Class
