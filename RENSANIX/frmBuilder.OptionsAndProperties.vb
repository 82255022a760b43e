' Handles the mouse, menu, toolbar and property-grid events of the builder form, and ties them to
' the panel and tile data held in cPanel and cTile. Hovering an option label builds a tooltip
' listing option codes and descriptions. Moving over a label sets OptionEditing or
' topCapOptionEditing, which mnuPopupPanel_Opening reads to enable the catalog view item. While
' UpdateFrameProperty, UpdatePadProperty and mnuCatalogView_Tile_Click load or refresh a grid,
' they keep newProperty True so the SelectedGridItemChanged handlers ignore those selection
' changes. selectedPanelIndex, Tips, strTag3 and typeChanged are shared by many of these handlers.
Imports System.Drawing.Printing.PrintDocument
Imports System.Drawing.Drawing2D
Imports PBComm.cComm

Partial Public Class frmBuilder
    Inherits System.Windows.Forms.Form

#Region " Event Handler "

    Private Sub lblFrameOPT_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblFrame0OPT.MouseMove, lblFrame1OPT.MouseMove, lblFrame2OPT.MouseMove
        ' The label's Tag must hold a number, because it is used directly as the cPanel index.
        selectedPanelIndex = CommComponent.ConvertStrToInt(DirectCast(sender, Control).Tag.ToString)
        OptionEditing = True
        If cPanel(selectedPanelIndex).Complete Then
            ' The status hint depends only on the panel's Complete flag; the tooltip itself is
            ' built by the hover handler.
            Status_Text_Icon("Right click for changing options.", Nothing)
        Else
            Status_Text_Icon("Option incomplete. Right click for Options.", Nothing)
        End If

    End Sub

    Private Sub lblFrameOPT_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblFrame0OPT.MouseHover, lblFrame1OPT.MouseHover, lblFrame2OPT.MouseHover
        selectedPanelIndex = CommComponent.ConvertStrToInt(DirectCast(sender, Control).Tag.ToString)
        ' The tooltip is rebuilt only when the panel has at least one option; otherwise the
        ' control keeps whatever tooltip it had.
        If cPanel(selectedPanelIndex).FrameON_Counter > 0 Then
            ShowPanelColorOption(selectedPanelIndex, sender, cPanel(selectedPanelIndex).PartNumber, False)
        End If
    End Sub

    Private Sub picTopTrimOption_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles picTopTrimOption.MouseLeave, lblFrame0OPT.MouseLeave, lblFrame1OPT.MouseLeave, lblFrame2OPT.MouseLeave
        ' ToolTipTitle belongs to the whole ToolTip component and not to one control, so it is
        ' cleared here to keep it off the next tooltip shown.
        OptionEditing = False
        ToolTip.ToolTipTitle = Nothing
    End Sub

    Private Sub picTopTrimOption_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles picTopTrimOption.MouseMove
        ' Both flags are set, so a right click over the top trim picture enables the catalog view
        ' item.
        topCapOptionEditing = True
        OptionEditing = True
    End Sub

    Private Sub picTopTrimOption_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles picTopTrimOption.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            ' A left click opens the catalog view for panel 0. The top trim always belongs to
            ' cPanel(0).
            CatalogView_Panel(0, True, True, True)
        End If
    End Sub

    Private Sub picTopTrimOption_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picTopTrimOption.MouseHover
        If cPanel(0).TopTrimON_Counter > 0 Then
            ' The top trim's part number is passed as the tooltip title, and True selects the top
            ' trim option tables.
            ShowPanelColorOption(0, sender, cPanel(0).TopCapPartnumber, True)
            Status_Text_Icon("Right click for changing options.", Nothing)
        Else
            Status_Text_Icon("Option incomplete. Right click for Options.", Nothing)
            ' With no top trim options, the tooltip text is emptied so an older list is not shown.
            SetToolTips(DirectCast(sender, Control), "")
        End If
    End Sub

    ''' <summary>
    ''' Builds the text from three parts: the PD description, two line breaks, and a header row plus
    ''' a dashed rule. After that come one row per option, for each level from 1 to the table
    ''' counter and each position from 1 to that level's count. For example, a table counter of 2
    ''' with level counts 3 and 1 adds 4 rows. The text is kept in Me.Tips and also returned.
    ''' </summary>
    Private Function ShowPanelColorOption(ByVal index As Integer, ByVal sender As Object, Optional ByVal Title As String = "", Optional ByVal isTopTrim As Boolean = False) As String
        Dim i As Integer, iLevel As Integer
        Dim strHead As String = CommComponent.OptionsOnToolTip(1, "Option", "Description")
        strHead &= "-----------------------------------------------------"
        With cPanel(index)
            If isTopTrim Then
                Me.Tips = .TopTrimOption.PD & vbCr & vbCr
                Me.Tips &= strHead & vbCr
                ' A table counter of zero keeps the header with no rows. A positive table counter
                ' with an option counter of zero empties Tips, so the tooltip is cleared.
                If .TopTrim_Gtable_Counter > 0 Then
                    If .TopTrimON_Counter > 0 Then
                        For iLevel = 1 To .TopTrim_Gtable_Counter
                            For i = 1 To .TopTrimON_Level(iLevel)
                                ' ONs and ODs are indexed by (level, position), both starting at
                                ' 1. The first argument is the total option counter, not the row
                                ' number.
                                Me.Tips &= CommComponent.OptionsOnToolTip(.TopTrimON_Counter, .TopTrimOption.ONs(iLevel, i), .TopTrimOption.ODs(iLevel, i))
                            Next i
                        Next iLevel
                    Else
                        Me.Tips = ""
                    End If
                End If
            Else
                Me.Tips = .sifData.PD & vbCr & vbCr
                Me.Tips &= strHead & vbCr
                If .GTable_Counter > 0 Then
                    If .FrameON_Counter > 0 Then
                        For iLevel = 1 To .GTable_Counter
                            For i = 1 To .FrameON_Level(iLevel)
                                ' The frame path mirrors the top trim path but reads sifData,
                                ' GTable_Counter and FrameON_Level.
                                Me.Tips &= CommComponent.OptionsOnToolTip(.FrameON_Counter, .sifData.ONs(iLevel, i), .sifData.ODs(iLevel, i))
                            Next i
                        Next iLevel
                    Else
                        Me.Tips = ""
                    End If
                End If
            End If
        End With
        ' The tooltip shows the title and the Info icon, then SetToolTips echoes the whole list to
        ' the status bar.
        SetToolTips(DirectCast(sender, Control), Me.Tips, Title, ToolTipIcon.Info)
        ' This overwrites the status text that SetToolTips just set, so the status bar ends up
        ' showing the short prompt.
        Status_Text_Icon("Right click for Options", Nothing)
        Return Me.Tips

    End Function

    ''' <summary>
    ''' Sets the title and icon on the form's single ToolTip before assigning the text. Title and
    ''' icon apply to every control that uses this component, so callers pass them on each call. The
    ''' same text is also shown in the status bar.
    ''' </summary>
    Private Sub SetToolTips(ByVal sender As Object, ByVal text As String, Optional ByVal title As String = "", Optional ByVal ico As ToolTipIcon = ToolTipIcon.None)
        Dim TI As System.Windows.Forms.ToolTip = ToolTip
        With TI
            .ToolTipTitle = title
            .ToolTipIcon = ico
            .SetToolTip(sender, text)
            Status_Text_Icon(text, Nothing)
        End With
        ' Only the local reference is released; the form's ToolTip component stays in use.
        TI = Nothing
        Return
    End Sub

    Private Sub pnlSideLabel_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pnlSideLabel.MouseMove
        ' Emptying Tips also empties the title used by the next part-number hover, because that
        ' handler passes Tips as the title.
        Tips = ""
        ToolTip.ToolTipIcon = ToolTipIcon.None
        ToolTip.ToolTipTitle = Nothing
    End Sub

    Private Sub lblFrame0PN_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pnlPartnumber0.MouseLeave, pnlPartnumber1.MouseLeave, pnlPartnumber2.MouseLeave, lblFrame0PN.MouseLeave, lblFrame1PN.MouseLeave, lblFrame2PN.MouseLeave
        Tips = ""
        Status_Text_Icon(Tips, Nothing)
    End Sub

    ''' <summary>
    ''' Tips is passed as the title, so the title is whatever Tips last held. That may be an option
    ''' list left by ShowPanelColorOption, or empty after pnlSideLabel_MouseMove or a part-number
    ''' leave.
    ''' </summary>
    Private Sub lblFrame1PN_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pnlPartnumber0.MouseHover, pnlPartnumber1.MouseHover, pnlPartnumber2.MouseHover, lblFrame0PN.MouseHover, lblFrame1PN.MouseHover, lblFrame2PN.MouseHover
        ' Unlike the option labels, the Tag here is read with CInt, so it must convert to an
        ' integer or the handler throws.
        selectedPanelIndex = CInt(DirectCast(sender, Control).Tag)
        SetToolTips(sender, lblFramePN(selectedPanelIndex).Text, Tips, ToolTipIcon.Info)
    End Sub

    Private Sub PanelTypeToolBar_ItemClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles PanelTypeTooBar.ItemClicked

        ' Each toolbar button is dispatched by its Tag string; unknown tags return without action.
        Select Case e.ClickedItem.Tag.ToString

            Case "Save" 'save as type(s) files
                Call SaveFiles()

            Case "Open"
                ' Open needs a list selection, which is checked as SelectedListIndex not being
                ' negative.
                If SelectedListIndex < 0 Then
                    MsgBox("Please select one type to open.", MsgBoxStyle.Information, STITLE)
                    Exit Sub
                End If
                OpenPanelTypeSelected()

            Case "Preview"
                ' Preview and Delete both refresh SelectedListIndex from MultiselectedIndex and go
                ' on only when it is greater than 0.
                SelectedListIndex = MultiselectedIndex()
                If SelectedListIndex > 0 Then
                    ' The last list index is passed along with SelectedTypes.
                    SetPrintVariables(lstTypesList.Items.Count - 1, SelectedTypes)
                Else
                    MsgBox("Please select panel type(s) to preview.", MsgBoxStyle.Information, STITLE)
                End If

            Case "Delete"
                ' Before deleting, the code notes whether the loaded type (strPanelTypeName plus
                ' ".pty") is among SelectedTypes. For example, with "A" loaded and "A.pty"
                ' selected, the frame is cleared after the delete. The loop reads SelectedTypes at
                ' every list index, so that array must be at least as long as the list.
                Dim ftoClearActivated As String = Nothing
                SelectedListIndex = MultiselectedIndex()
                If SelectedListIndex > 0 Then
                    For i As Integer = 0 To (lstTypesList.Items.Count - 1)
                        If SelectedTypes(i) = strPanelTypeName & ".pty" Then
                            ftoClearActivated = SelectedTypes(i)
                        End If
                    Next
                End If
                If CommComponent.DeletPanelTypeSelected(lstTypesList, strTheProjectPath, strThe3DSym_Dir, strTheSIFFiles_Dir, ".pty") Then
                    ' ClearFrame runs only when the delete helper returns True and the loaded type
                    ' was among those selected.
                    If ftoClearActivated = strPanelTypeName & ".pty" Then
                        Call ClearFrame()
                    End If
                End If

            Case "Refresh"
                lstTypesList.Refresh()

            Case "Select"
                ' Every list entry is selected; nothing is deselected first.
                For i As Integer = 0 To (lstTypesList.Items.Count - 1)
                    lstTypesList.SetSelected(i, True)
                Next

            Case Else
                Exit Sub
        End Select
    End Sub

    Private Sub PropertyGrid_PropertyValueChanged(ByVal s As Object, ByVal e As System.Windows.Forms.PropertyValueChangedEventArgs) Handles PanelPropertyGrid.PropertyValueChanged
        ' Every property edit first reassigns panel 0's part number, then copies a changed Tag3
        ' into strTag3. After that the grid is refreshed and typeChanged is set.
        Call AssignPanelPartNumber(0)
        Select Case e.ChangedItem.PropertyDescriptor.Name
            Case "Tag3"
                strTag3 = e.ChangedItem.Value
        End Select
        PropertyWindowUpdtated(False, False)
        typeChanged = True
    End Sub

    Private Sub PanelPropertyGrid_SelectedGridItemChanged(sender As Object, e As System.Windows.Forms.SelectedGridItemChangedEventArgs) Handles PanelPropertyGrid.SelectedGridItemChanged
        ' newProperty is True while a grid is being loaded, so selection changes raised by the
        ' load do not open the catalog view.
        If newProperty Then Exit Sub
        ' Selecting these category labels is ignored before PropertyDescriptor is read.
        If e.NewSelection.Label = "Panel Frame" Or e.NewSelection.Label = "SIF Tag" Then Exit Sub

        Select Case e.NewSelection.PropertyDescriptor.Name
            Case "Options"
                CatalogView_Panel(selectedPanelIndex, True, True, False)
        End Select

        ' The current grid item is selected again once the catalog view returns.
        PanelPropertyGrid.SelectedGridItem.Select()
    End Sub

    Private Sub ElementPropertyGrid_SelectedGridItemChanged(sender As Object, e As System.Windows.Forms.SelectedGridItemChangedEventArgs) Handles ElementPropertyGrid.SelectedGridItemChanged
        If newProperty Then Exit Sub
        ' A negative IntcurrentTile means no tile is current, so cTile is not read.
        If IntcurrentTile < 0 Then Exit Sub
        If e.NewSelection.Label = "Pad" Or e.NewSelection.Label = "SIF Tag" Then Exit Sub

        Select Case e.NewSelection.PropertyDescriptor.Name
            Case "Options"
                Call GetTileCatalogView()
                ElementPropertyGrid.SelectedGridItem.Select()
            Case "Color"
                ' Only tiles tagged "Fabric" open the color editor when Color is selected.
                If cTile(IntcurrentTile).Tag.ToString = "Fabric" Then
                    Call EditTileColor(cTile(IntcurrentTile).ButtonColor, True)
                    ElementPropertyGrid.SelectedGridItem.Select()
                End If
        End Select

    End Sub

    Private Sub ElementPropertyGrid_PropertyValueChanged(ByVal s As Object, ByVal e As System.Windows.Forms.PropertyValueChangedEventArgs) Handles ElementPropertyGrid.PropertyValueChanged
        With cTile(IntcurrentTile)
            Select Case e.ChangedItem.PropertyDescriptor.Name
                ' A Color change redraws the tile. Options needs nothing beyond the grid refresh
                ' below, and Tag3 is copied to strTag3 as for panels.
                Case "Color"
                    .Refresh()
                Case "Options"

                Case "Tag3"
                    strTag3 = e.ChangedItem.Value
            End Select

            PropertyWindowUpdtated(False, True)
            typeChanged = True
        End With
    End Sub

    Private Sub GetTileCatalogView()
        ' The last argument is True when the tile already has options. Afterwards the counter is
        ' read again, so a tile still without options after the catalog view is marked incomplete.
        If cTile(IntcurrentTile).TileON_Counter > 0 Then
            CatalogView_Tile(IntcurrentTile, False, False, True)
        Else
            CatalogView_Tile(IntcurrentTile, False, False, False)
        End If
        If cTile(IntcurrentTile).TileON_Counter <= 0 Then
            cTile(IntcurrentTile).Complete = False
        End If
    End Sub

    Private Sub mnuCatalogView_Tile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuCatalogView_Tile.Click
        Call GetTileCatalogView()

        ' newProperty stays True while the tile grid is shown and refreshed, so
        ' ElementPropertyGrid_SelectedGridItemChanged does not reopen the catalog.
        newProperty = True
        ShowPropertyWindow(False, True)
        PropertyWindowUpdtated(False, True)
        newProperty = False
    End Sub

    Private Sub UpdateFrameProperty(ByVal I As Integer)
        ' The grid is emptied first, so a hidden panel leaves it blank. The property window is
        ' still shown in that case.
        PanelPropertyGrid.SelectedObject = Nothing

        newProperty = True
        With cPanel(I)
            If .Visible Then
                ' Each refresh builds a new property object from the current strTag3 and the panel
                ' index, so values edited elsewhere, such as through mnuSIFTAG3, appear in the
                ' grid.
                PanelPropertyGrid.SelectedObject = New cPanelFrameProperty(strTag3, I)
                PanelPropertyGrid.Refresh()
            End If
        End With
        ShowPropertyWindow(False, False)
        newProperty = False
    End Sub

    Private Sub UpdatePadProperty(ByVal I As Integer)
        ElementPropertyGrid.SelectedObject = Nothing

        newProperty = True
        With cTile(I)
            ' Unlike UpdateFrameProperty, the property window is shown only when the tile is
            ' placed.
            If .Placed Then
                ElementPropertyGrid.SelectedObject = New cPadProperty(I)
                ElementPropertyGrid.Refresh()
                ShowPropertyWindow(False, True)
            End If
        End With
        newProperty = False
    End Sub

    Private Sub lstTypesList_MouseEnter(sender As Object, e As System.EventArgs)
        ' The list is enlarged to 142 by 340 only when it is at its collapsed height and its
        ' contents need more room. The two handlers below shrink it back.
        If lstTypesList.Height = lstTypeHeight And lstTypesList.PreferredHeight > lstTypeHeight Then
            lstTypesList.Size = New Size(142, 340)
        End If

    End Sub

    Private Sub pnlGroup_MouseEnter(sender As Object, e As System.EventArgs)
        If lstTypesList.Height > lstTypeHeight Then lstTypesList.Size = New Size(142, lstTypeHeight)
    End Sub

    Private Sub pnlProperty_MouseLeave(sender As Object, e As System.EventArgs) Handles pnlProperty.MouseLeave
        If lstTypesList.Height > lstTypeHeight Then lstTypesList.Size = New Size(142, lstTypeHeight)
    End Sub

    Private Sub ShowPropertyWindow(ByVal isToptrim As Boolean, ByVal tile As Boolean)
        ' The tile flag takes priority over isToptrim. In every case the properties tab is then
        ' made active.
        If Not tile Then
            If isToptrim Then
                lblProperties.Text = "Toptrim Properties"
                ToptrimPropertyGrid.BringToFront()
            Else
                lblProperties.Text = "Panel Frame Properties"
                PanelPropertyGrid.BringToFront()
            End If
        Else
            ElementPropertyGrid.BringToFront()
            lblProperties.Text = "Tile Properties"
        End If
        C1DockingTab.SelectedTab = c1dtpProperties
    End Sub

    Private Sub PropertyWindowUpdtated(ByVal isToptrim As Boolean, ByVal isTile As Boolean)

        ' The grid chosen follows the same flag rules as ShowPropertyWindow.
        If Not isTile Then
            If isToptrim Then
                ToptrimPropertyGrid.Update()
                ToptrimPropertyGrid.Refresh()
            Else
                PanelPropertyGrid.Update()
                PanelPropertyGrid.Refresh()
            End If
        Else
            ElementPropertyGrid.Update()
            ElementPropertyGrid.Refresh()
        End If
    End Sub

    Private Sub UpdatePanelOptionMenu()
        Dim isPlaced As Boolean
        ' All 20 tile slots are scanned. The clear and match items are enabled once any tile is
        ' placed.
        For I As Integer = 0 To 19
            If cTile(I).Placed Then
                isPlaced = True
                Exit For
            End If
        Next
        mnuCClearAll.Enabled = isPlaced
        mnuClearAll.Enabled = isPlaced
        mnuMatch.Enabled = isPlaced
        mnuCMatch.Enabled = isPlaced

        ' Panel options depend on panel 0 being visible. The remove items depend on the panel
        ' whose index is cPanel(0).StackOnCount; for example, a count of 2 checks cPanel(2).
        mnuPanelOptions.Enabled = cPanel(0).Visible
        mnuCRemoveTop.Enabled = cPanel(cPanel(0).StackOnCount).Visible
        mnuCRemoveAll.Enabled = cPanel(cPanel(0).StackOnCount).Visible
        mnuRemoveAll.Enabled = cPanel(cPanel(0).StackOnCount).Visible
        mnuRemoveTop.Enabled = cPanel(cPanel(0).StackOnCount).Visible
    End Sub

    Private Sub mnuPopupPanel_Opening(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles mnuPopupPanel.Opening
        Call UpdatePanelOptionMenu()
        ' The catalog item is enabled only after the mouse has passed over an option label or the
        ' top trim picture. OptionEditing is reset here so a later right click elsewhere finds it
        ' False, but topCapOptionEditing is not reset.
        If OptionEditing Or topCapOptionEditing Then
            mnuCatalogView_Panel.Enabled = True
            OptionEditing = False
        Else
            mnuCatalogView_Panel.Enabled = False
        End If
    End Sub

    Private Sub mnuOptions_DropDownOpening(ByVal sender As Object, ByVal e As EventArgs) Handles mnuOptions.DropDownOpening
        Call UpdatePanelOptionMenu()
    End Sub

    Private Sub TextBox_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        If e.KeyCode = Windows.Forms.Keys.Enter Then
            ' Enter saves only when cboTypes has text.
            If cboTypes.Text <> "" Then
                SaveFiles()
            End If
        End If
    End Sub

    Private Sub txtPanelTypeDescription_TextChanged(sender As Object, e As EventArgs) Handles txtPanelTypeDescription.TextChanged
        ' The description is copied into panel 0 on every change, and the grid is redrawn so it
        ' shows the new value.
        cPanel(0).TypeDescription = txtPanelTypeDescription.Text
        PanelPropertyGrid.Refresh()
        PanelPropertyGrid.Update()
    End Sub
    Private Sub txtPanelTypeDescription_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPanelTypeDescription.MouseHover
        SetToolTips(DirectCast(sender, TextBox), txtPanelTypeDescription.Text)
    End Sub

    Private Sub txtPanelTypeDescription_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPanelTypeDescription.Leave
        SetToolTips(DirectCast(sender, Control), "")
    End Sub

    Private Sub pnlType_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pnlType.MouseUp
        selectedPanelIndex = 0
    End Sub

    Private Sub cboTypes_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtPanelTypeDescription.KeyUp, cboTypes.KeyUp
        If e.KeyCode = Windows.Forms.Keys.Enter Then
            ' This handler serves both the description box and the type combo, so Enter in either
            ' saves as long as cboTypes has text.
            If cboTypes.Text <> "" Then
                SaveFiles()
            End If
        End If
    End Sub

    Private Sub mnuPopupTile_Opened(ByVal sender As Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub frmBuilder_VisibleChanged(sender As Object, e As System.EventArgs) Handles Me.VisibleChanged
        If Me.Visible Then
            ' Showing the form again clears the PrintPreview flag.
            If PrintPreview Then
                PrintPreview = False
            End If
        End If
    End Sub

    Private Sub mnuSIFTAG3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuSIFTAG3.Click
        ' TopMost is switched off while the input box is open, then set back to boolAlwaysOnTop.
        Me.TopMost = False
        Dim strtemp As String = InputBox(vbLf & "Enter the new SIF Tag 3 value below:", "SIF Tag 3 Value", strTag3)
        ' An empty reply, which is also what InputBox returns on Cancel, leaves strTag3 unchanged.
        ' Otherwise the panel 0 grid is rebuilt so it shows the new Tag3.
        If Not strtemp = "" Then
            strTag3 = strtemp
            UpdateFrameProperty(0)
        End If
        Me.TopMost = boolAlwaysOnTop

    End Sub

#End Region ' Event Handlers

End Class
