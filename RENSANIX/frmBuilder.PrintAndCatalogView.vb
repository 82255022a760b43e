' Turns the builder's current panel type into print and preview data, and handles the editing
' gestures around the design panel. For printing or preview, SetPrintVariables sizes shared arrays
' from SelectedListIndex. It then loads each chosen type file with Load_PTY. While that type fills
' cPanel and cTile, it captures the type's description, tile colour labels and offsets, form
' image, option rows, fabric legend and notes before the next type loads, and afterwards hides the
' form while the preview runs. The catalog methods open CatalogReader for a tile, a frame or the
' top trim, using a width picked by theDefaultValidWidth, and then set the complete or incomplete
' icons; pnlDesign_Paint draws the height guides only when PrintPreview is off.
Imports System.Drawing.Drawing2D
Imports DragButton
Imports PBPrint
Imports PBComm

Partial Public Class frmBuilder
    Inherits System.Windows.Forms.Form

    'boolViewTips = True / false to view the tool tips
    'if true--> tool tips for all tiles are seen
    'if false--> tool tips for all tiles are not seen

    Private Sub SetupPanelOptionStructure(m As Integer)
        ' Builds preview row set m for the type currently loaded into cPanel and cTile: one row
        ' per visible frame with option levels, then one per placed tile with option levels. Each
        ' row is spread over six parallel arrays (PN, OC, OD, UL, Side, IndexLevel) that are
        ' always grown together, so a single index names one row. currentItemcount is the last row
        ' index written, so it starts at -1 and the first row lands at 0.
        Dim j As Integer, curPanelCol As Integer
        Dim currentItemcount As Integer
        Dim indexTopCapOption As Integer = 14
        Dim indexPanelSelected As Integer = 10
        currentItemcount = -1

        ' Preserve keeps the rows of types already built at lower indexes, since SetPrintVariables
        ' calls this once per loaded type with m counting up from 0.
        ReDim Preserve PanelOptionPreview(m)
        ' With no frame options on, the entry gets a blank row at index 0, so the preview still has
        ' a row for this type. The frames and tiles with options follow it.
        If cPanel(0).FrameON_Counter <= 0 Then
            currentItemcount += 1
            ReDim Preserve PanelOptionPreview(m).PN(currentItemcount)
            ReDim Preserve PanelOptionPreview(m).OC(currentItemcount)
            ReDim Preserve PanelOptionPreview(m).OD(currentItemcount)
            ReDim Preserve PanelOptionPreview(m).UL(currentItemcount)
            ReDim Preserve PanelOptionPreview(m).Side(currentItemcount)
            ReDim Preserve PanelOptionPreview(m).IndexLevel(currentItemcount)

        End If
        ' Only frame columns 0 to 2 are examined; a hidden frame or one whose GTable_Counter is 0
        ' adds no row.
        For curPanelCol = 0 To 2
            If Outsidepanel(curPanelCol).Visible Then
                If cPanel(curPanelCol).GTable_Counter > 0 Then
                    currentItemcount += 1
                    ReDim Preserve PanelOptionPreview(m).PN(currentItemcount)
                    ReDim Preserve PanelOptionPreview(m).OC(currentItemcount)
                    ReDim Preserve PanelOptionPreview(m).OD(currentItemcount)
                    ReDim Preserve PanelOptionPreview(m).UL(currentItemcount)
                    ReDim Preserve PanelOptionPreview(m).Side(currentItemcount)
                    ReDim Preserve PanelOptionPreview(m).IndexLevel(currentItemcount)

                    With PanelOptionPreview(m)
                        .PN(currentItemcount) = cPanel(curPanelCol).PartNumber
                        .Side(currentItemcount) = " "
                        ' Frames get IndexLevel 11, 12 and 13 for columns 0, 1 and 2 (10 + column
                        ' + 1), while tile rows take their level from the tile itself.
                        .IndexLevel(currentItemcount) = curPanelCol + indexPanelSelected + 1

                        Dim intFrameLevelShow As Integer, col As Integer, intCountOptionONs As Integer
                        intFrameLevelShow = cPanel(curPanelCol).GTable_Counter
                        ' Options are read level by level, j from 1 to GTable_Counter, and within
                        ' a level from column 1 to the count FrameON_Level(j) gives for it.
                        For j = 1 To intFrameLevelShow
                            intCountOptionONs = cPanel(curPanelCol).FrameON_Level(j)

                            For col = 1 To intCountOptionONs
                                ' Blank option cells are skipped, so the values of one frame row
                                ' stay aligned line by line across OC, OD and UL.
                                If cPanel(curPanelCol).sifData.ONs(j, col) <> "" Then
                                    ' An empty OC means no option has been written to this row
                                    ' yet, so the three fields are set outright; otherwise each
                                    ' gets a new line and the value appended. For example, ONs "A"
                                    ' then "B" yields OC "A" & NewLine & "B", with the matching
                                    ' ODs and OLs values on the same two lines of OD and UL.
                                    Dim firstOption As Boolean = (.OC(currentItemcount) = "")
                                    If firstOption Then
                                        .OC(currentItemcount) = cPanel(curPanelCol).sifData.ONs(j, col)
                                    Else
                                        .OC(currentItemcount) &= Environment.NewLine & cPanel(curPanelCol).sifData.ONs(j, col)
                                    End If
                                    If firstOption Then
                                        .OD(currentItemcount) = cPanel(curPanelCol).sifData.ODs(j, col)
                                    Else
                                        .OD(currentItemcount) &= Environment.NewLine & cPanel(curPanelCol).sifData.ODs(j, col)
                                    End If

                                    If firstOption Then
                                        .UL(currentItemcount) = cPanel(curPanelCol).sifData.OLs(j, col)
                                    Else
                                        .UL(currentItemcount) &= Environment.NewLine & cPanel(curPanelCol).sifData.OLs(j, col)
                                    End If
                                End If
                            Next
                        Next
                    End With
                End If
            End If
        Next curPanelCol

        Dim indexTileSelected As Integer

        Dim i As Integer
        Dim curTile As CAPPAD
        ' The twenty tile slots, 0 to 19, are scanned in order, so tile rows follow the frame rows
        ' in slot order.
        For indexTileSelected = 0 To 19
            curTile = cTile(indexTileSelected)

            If curTile.Placed Then

                If curTile.GTable_Counter > 0 Then
                    currentItemcount += 1
                    ReDim Preserve PanelOptionPreview(m).PN(currentItemcount)
                    ReDim Preserve PanelOptionPreview(m).OC(currentItemcount)
                    ReDim Preserve PanelOptionPreview(m).OD(currentItemcount)
                    ReDim Preserve PanelOptionPreview(m).UL(currentItemcount)
                    ReDim Preserve PanelOptionPreview(m).Side(currentItemcount)
                    ReDim Preserve PanelOptionPreview(m).IndexLevel(currentItemcount)

                    PanelOptionPreview(m).PN(currentItemcount) = curTile.PartNumber
                    ' Unlike a frame row, a tile row records its side from ConvertTileLocation_Str
                    ' and uses the tile's own Level as IndexLevel.
                    PanelOptionPreview(m).Side(currentItemcount) = ConvertTileLocation_Str(curTile.PanelLocation)
                    PanelOptionPreview(m).IndexLevel(currentItemcount) = curTile.Level


                    Dim intTileLevelShow As Integer, intCountOptionTileONs As Integer
                    intTileLevelShow = curTile.GTable_Counter
                    For j = 1 To intTileLevelShow
                        intCountOptionTileONs = curTile.TileON_Level(j)

                        ' Tile options are appended without the blank check used for frames; the
                        ' first-value rule is the same OC-empty test.
                        For i = 1 To intCountOptionTileONs
                            Dim firstOption As Boolean = (PanelOptionPreview(m).OC(currentItemcount) = "")
                            If firstOption Then
                                PanelOptionPreview(m).OC(currentItemcount) = curTile.sifData.ONs(j, i)
                            Else
                                PanelOptionPreview(m).OC(currentItemcount) &= Environment.NewLine & curTile.sifData.ONs(j, i)
                            End If
                            If firstOption Then
                                PanelOptionPreview(m).OD(currentItemcount) = curTile.sifData.ODs(j, i)
                            Else
                                PanelOptionPreview(m).OD(currentItemcount) &= Environment.NewLine & curTile.sifData.ODs(j, i)
                            End If

                            If firstOption Then
                                PanelOptionPreview(m).UL(currentItemcount) = curTile.sifData.OLs(j, i)
                            Else
                                PanelOptionPreview(m).UL(currentItemcount) &= Environment.NewLine & curTile.sifData.OLs(j, i)
                            End If
                        Next
                    Next

                End If
            End If
            curTile = Nothing
        Next indexTileSelected

        ' ItemCount receives the last row index, not the row count; when no row was written it is
        ' left as it was.
        If currentItemcount >= 0 Then
            PanelOptionPreview(m).ItemCount = currentItemcount
        End If
    End Sub

    Private Sub DoPrint()
        ' Printing works only from a saved type: a new or changed type shows a message and nothing
        ' is printed. Otherwise cPrint.DoPrint gets the project path and an embedded resource and
        ' returns the value kept in SelectedListIndex. A negative value ends here; any other value
        ' is passed, with the chosen type names, to SetPrintVariables.
        If Not newType And Not typeChanged Then
            SelectedListIndex = cPrint.DoPrint(strTheProjectPath, My.Resources.RENSANIX)
            If SelectedListIndex >= 0 Then
                ' Pending window messages are processed before the long load-and-capture loop in
                ' SetPrintVariables starts.
                Application.DoEvents()
                SetPrintVariables(cPrint.TotalPanelTypeToPrint, cPrint.SelectedTypesToPrint)
            Else
                Exit Sub
            End If
        Else
            MsgBox($"To print, You must save this panel type.", MsgBoxStyle.Information, STITLE)
            Exit Sub
        End If

    End Sub

    ''' <summary>
    ''' Previews only the type being edited, and only once it is saved; a new or changed type shows
    ''' a message instead.
    ''' </summary>
    Private Sub DoPrintPreview()

        ' Preview is offered only when frame 0 or frame 1 is shown; otherwise the call does
        ' nothing.
        If Outsidepanel(0).Visible Or Outsidepanel(1).Visible Then
            If newType Or typeChanged Then
                MsgBox($"To preview, You must save this panel type.", MsgBoxStyle.Information, $"Panel Type Preview")
                Exit Sub
            Else
                ' SelectedTypes gets one slot per list entry, but only the slot whose text equals
                ' the current type's file name is filled. The rest stay Nothing, which VB compares
                ' equal to "", so SetPrintVariables skips them.
                ReDim SelectedTypes(lstTypesList.Items.Count - 1)
                Dim j As Integer
                Dim item As String
                item = $"{strPanelTypeName}.pty"
                For j = 0 To lstTypesList.Items.Count - 1
                    If item = CStr(lstTypesList.Items(j)) Then
                        SelectedTypes(j) = item
                        Exit For
                    End If
                Next

                ' Setting SelectedListIndex to 1 makes SetPrintVariables size its arrays for
                ' exactly one type: PreviewPanelType(0), PanelTypeBitmap(0) and
                ' TileColorTextLabel(1).
                SelectedListIndex = 1
                Application.DoEvents()
                SetPrintVariables(lstTypesList.Items.Count - 1, SelectedTypes)
            End If
        End If


    End Sub
    ''' <summary>
    ''' get the tile top offsets based on tile location - small or big
    ''' </summary>
    ''' <returns>string of tile top offsets for small and big tiles - small|big</returns>

    Private Function ColorTextLabelTop() As String
        ' Walks the 20 tile slots and returns the Top of each placed tile minus 60, comma-joined,
        ' with the small-tile list before the "|" and the large-tile list after it. Any placed
        ' tile whose location is not LargeTile goes to the small list. For example, small tiles at
        ' Top 100 and 160 and a large tile at 220 give "40,100|160"; with no placed tiles the
        ' result is just "|".
        Dim arrTileLabels1(19) As Integer
        Dim arrTileLabels2(19) As Integer

        Dim strTilelabel2 As String = ""
        Dim strTilelabel1 As String = ""

        Dim i As Integer, tile_indexBig As Integer, tile_indexSmall As Integer

        For i = 0 To 19
            If cTile(i).Placed Then
                If cTile(i).PanelLocation = PBDragButton.PanelLocations.LargeTile Then
                    ' The array slots only hold each value until it is joined into the string; the
                    ' counters start at 0 and cannot pass 19 because at most 20 tiles are scanned.
                    arrTileLabels2(tile_indexBig) = cTile(i).Top - 60
                    If strTilelabel2 = "" Then
                        strTilelabel2 = CStr(arrTileLabels2(tile_indexBig))
                    Else
                        strTilelabel2 = $"{strTilelabel2},{arrTileLabels2(tile_indexBig)}"
                    End If

                    tile_indexBig += 1
                Else
                    arrTileLabels1(tile_indexSmall) = cTile(i).Top - 60
                    If strTilelabel1 = "" Then
                        strTilelabel1 = CStr(arrTileLabels1(tile_indexSmall))
                    Else
                        strTilelabel1 = $"{strTilelabel1},{arrTileLabels1(tile_indexSmall)}"
                    End If

                    tile_indexSmall += 1
                End If

            End If
        Next i
        Dim strTTilelabel As String
        strTTilelabel = strTilelabel1 & "|" & strTilelabel2
        Return strTTilelabel
    End Function
    ''' <summary>
    ''' Builds the colour labels in the same small|large layout as ColorTextLabelTop, each from
    ''' FindTileColorLabel with the tile's ButtonColor and slot index. Here a tile is listed only if
    ''' its location is LargeTile or smallTile, so tiles in other locations add no entry.
    ''' </summary>
    Private Function ColorTextLabel() As String
        Dim arrTileLabels1(19) As String
        Dim strTilelabel1 As String = ""

        Dim arrTileLabels2(19) As String
        Dim strTilelabel2 As String = ""

        Dim i As Integer, tile_indexBig As Integer, tile_indexSmall As Integer

        For i = 0 To 19
            If cTile(i).Placed Then
                If cTile(i).PanelLocation = PBDragButton.PanelLocations.LargeTile Then
                    arrTileLabels2(tile_indexBig) = FindTileColorLabel(cTile(i).ButtonColor, i)
                    If strTilelabel2 = "" Then
                        strTilelabel2 = arrTileLabels2(tile_indexBig)
                    Else
                        strTilelabel2 = $"{strTilelabel2},{arrTileLabels2(tile_indexBig)}"
                    End If

                    tile_indexBig += 1
                End If
                If cTile(i).PanelLocation = PBDragButton.PanelLocations.smallTile Then
                    arrTileLabels1(tile_indexSmall) = FindTileColorLabel(cTile(i).ButtonColor, i)
                    If strTilelabel1 = "" Then
                        strTilelabel1 = arrTileLabels1(tile_indexSmall)
                    Else
                        strTilelabel1 = $"{strTilelabel1},{arrTileLabels1(tile_indexSmall)}"
                    End If
                    tile_indexSmall += 1
                End If

            End If
        Next i
        Dim strTilelabel As String
        strTilelabel = strTilelabel1 & "|" & strTilelabel2
        Return strTilelabel
    End Function
    ''' <summary>
    ''' Loads each named type in turn and stores what the preview needs for it. SelectedListIndex
    ''' must already hold the number of types to show. Most arrays get indexes 0 to
    ''' SelectedListIndex - 1, while TileColorTextLabel and TileColorTextLabelTop get 0 to
    ''' SelectedListIndex and are filled from index 1. pnlIndex is the last index of pnlTypeName to
    ''' examine, and empty names are skipped.
    ''' </summary>
    Public Sub SetPrintVariables(pnlIndex As Integer, pnlTypeName() As String)
        'set the index 
        ReDim PreviewPanelType(SelectedListIndex - 1)
        ReDim TileColorTextLabel(SelectedListIndex)
        ReDim TileColorTextLabelTop(SelectedListIndex)
        ReDim PanelTypeBitmap(SelectedListIndex - 1)

        ReDim strFabricLegend(SelectedListIndex - 1, 1)
        ReDim Text_Notes(SelectedListIndex - 1, 2)

        ReDim PreviewPanelTypeDescription(SelectedListIndex - 1)

        ' PanelOptionPreview is reset to one element here; SetupPanelOptionStructure grows it as
        ' each type is added.
        ReDim PanelOptionPreview(0)

        ' While PrintPreview is set, pnlDesign_Paint draws none of its guide lines.
        PrintPreview = True

        Dim i As Integer, typeNameIndex As Integer, j As Integer

        ' typeNameIndex counts loaded types from 1, so the nth loaded type lands in slot n - 1 of
        ' the zero-based arrays and in slot n of the two tile-label arrays. For example, names "",
        ' "A.pty", "B.pty" fill slots 0 and 1, and label slots 1 and 2.
        typeNameIndex = 1
        For i = 0 To pnlIndex
            If Not (pnlTypeName(i) = "") Then

                ' Load_PTY replaces the form's current panel state, and the captures below read
                ' cPanel, cTile and pnlDesign directly. They must therefore run after this load
                ' and before the next type loads.
                If Load_PTY($"{strTheProjectPath}\{pnlTypeName(i)}") Then
                    Application.DoEvents()
                    'Indexing the array of panel type to print in multiple print
                    PreviewPanelType(typeNameIndex - 1) = $"{strTheProjectPath}\{strPanelTypeName}.pty"
                    PreviewPanelTypeDescription(typeNameIndex - 1) = cPanel(0).TypeDescription
                    TileColorTextLabel(typeNameIndex) = ColorTextLabel()
                    TileColorTextLabelTop(typeNameIndex) = ColorTextLabelTop()
                    PanelTypeBitmap(typeNameIndex - 1) = cCopy.GetFormImage(pnlDesign)

                    SetupPanelOptionStructure(typeNameIndex - 1)

                    ' Both legend columns receive the same FabricColorLegend result.
                    For j = 0 To 1
                        strFabricLegend(typeNameIndex - 1, j) = FabricColorLegend()
                    Next
                    For j = 0 To 2
                        Text_Notes(typeNameIndex - 1, j) = Text_Note(j)
                    Next

                    typeNameIndex += 1

                Else
                    ' A type that fails to load ends the whole call before the INI keys are
                    ' written and before the form is hidden, so no preview is shown.
                    Exit Sub
                End If
            End If
        Next


        ' Both Print keys in the INI file are set to False at the start of each preview run.
        CommComponent.INI_Write("Print", "MeVisible", "False", strPathINI)
        CommComponent.INI_Write("Print", "PrintClosed", "False", strPathINI)
        Me.Visible = False
        ShowPrintPreview(SelectedListIndex)
        ' A form hidden in ShowDialog ends its dialog once this handler returns: answer messages
        ' here until Timer_Tick has shown it again.
        Do Until Visible : Application.DoEvents() : Threading.Thread.Sleep(10) : Loop
        ' The count is reset to 0 once the form is visible again, so the next print or preview
        ' starts from nothing.
        SelectedListIndex = 0
    End Sub

    ''' <summary>
    ''' This handler is shared by the design panel, its labels and both raceway controls. A
    ''' right-click while InsidePanelRaceway is visible attaches mnuPopupPanel to pnlDesign,
    ''' whichever control raised the event.
    ''' </summary>
    Private Sub pnlDesign_MouseDown(sender As Object, e As MouseEventArgs) Handles pnlDesign.MouseDown, pnlSideLabel.MouseDown, lblOutside.MouseDown, lblInside.MouseDown, OutsidePanel_raceway.MouseDown, InsidePanel_raceway.MouseDown
        If InsidePanelRaceway.Visible Then
            If e.Button = MouseButtons.Right Then
                pnlDesign.ContextMenuStrip = mnuPopupPanel
            End If
        End If

    End Sub

    Private Sub pnlDesign_MouseMove(sender As Object, e As MouseEventArgs) Handles pnlDesign.MouseMove
        ' While CtrL_Down is set, the cursor over the design panel shows No; the two raceway
        ' handlers below follow the same rule.
        If CtrL_Down Then
            Cursor = Cursors.No
        Else
            Cursor = Cursors.Default
        End If
    End Sub


    Private Sub btToolTip_Click(sender As Object, e As EventArgs) Handles btToolTip.Click
        ' Flips boolViewTips, and ShowTips then applies the new state to the tiles.
        boolViewTips = Not boolViewTips
        ShowTips()

    End Sub
    Private Sub OutsidePanel_raceway_MouseMove(sender As Object, e As MouseEventArgs) Handles OutsidePanel_raceway.MouseMove
        If CtrL_Down Then
            Cursor = Cursors.No
        Else
            Cursor = Cursors.Default
        End If
    End Sub
    Private Sub InsidePanel_raceway_MouseMove(sender As Object, e As MouseEventArgs) Handles InsidePanel_raceway.MouseMove
        If CtrL_Down Then
            Cursor = Cursors.No
        Else
            Cursor = Cursors.Default
        End If
    End Sub

    Private Sub mnuTileToDefault_Click(sender As Object, e As EventArgs) Handles mnuTileToDefault.Click
        ' Gives the current tile the status-bar colour and the ACAD colour that
        ' cColor.FindACAD_Color matches to it.
        cTile(IntcurrentTile).ButtonColor = picStatusBarColor.BackColor
        cTile(IntcurrentTile).ACADColor = cColor.FindACAD_Color(picStatusBarColor.BackColor)

    End Sub

    Private Sub mnuDefaultToTile_Click(sender As Object, e As EventArgs) Handles mnuDefaultToTile.Click
        ' The reverse copy: the current tile's colour becomes the status-bar colour and is saved
        ' in My.Settings.FabricColor, so it persists across runs.
        picStatusBarColor.BackColor = cTile(IntcurrentTile).ButtonColor
        My.Settings.FabricColor = picStatusBarColor.BackColor
        My.Settings.Save()
    End Sub


    Private Sub CatalogView_Tile(index As Integer, Optional isFrame As Boolean = False, Optional isToptrim As Boolean = False, Optional editOption As Boolean = False)
        Dim w As String, cButton As CAPPAD
        ' Opens the catalog for tile index with its part number and the default width; isFrame,
        ' isToptrim and editOption pass through to CatalogReader unchanged.
        w = theDefaultValidWidth()
        cButton = cTile(index)

        CatalogReader(index, cTile(index).PartNumber, w, isFrame, isToptrim, editOption)
        ' A cancelled new tile is already cleared, so its Cancel is not left for the next frame.
        Cancel = False
        ' The tile image is assigned after the catalog closes, whether or not the catalog was
        ' cancelled.
        AssignTileImage(index)
        cButton = Nothing
    End Sub
    ''' <summary>
    ''' Returns the first width WidthOK accepts from 20, 24, 30, 36, 42 and 48 (the loop's 18 is
    ''' tried as 20), or 30 if none is accepted. Str puts a leading space before a positive number,
    ''' which Trim removes; for example, if WidthOK rejects 20 and accepts 24, the result is "24".
    ''' </summary>
    Private Function theDefaultValidWidth() As String

        Dim defaultWidth As Integer = 30
        Dim testH As Integer, theH As Integer
        For theH = 18 To 48 Step 6
            If theH = 18 Then testH = theH + 2 Else testH = theH
            If WidthOK(testH) Then
                defaultWidth = testH
                Exit For
            End If
        Next
        Return Str(defaultWidth).Trim
    End Function
    ''' <summary>
    ''' With CatalogView True, it opens CatalogReader for either the top trim
    ''' (cPanel(0).TopCapPartnumber) or frame index, always as a frame. A cancel is cleared, the
    ''' matching options are marked incomplete through IncompleteOptions_Panel, and the icon is then
    ''' set from the completion flag. With CatalogView False no catalog opens: the options are
    ''' marked incomplete directly, the top-trim icon is forced to Incomplete, and the frame icon
    ''' follows cPanel(index).Complete.
    ''' </summary>
    Private Sub CatalogView_Panel(index As Integer, Optional CatalogView As Boolean = True, Optional edition As Boolean = False, Optional toptrimOption As Boolean = False)
        Dim w As String
        If CatalogView Then
            w = theDefaultValidWidth()
            If toptrimOption Then
                CatalogReader(index, cPanel(0).TopCapPartnumber, w, True, True, edition)
                ' Cancel is cleared here so it does not carry into the next catalog call.
                If Cancel Then
                    Cancel = False
                    IncompleteOptions_Panel(False, 0)
                End If
                If cPanel(0).TopTrimOptionComplete Then
                    picTopTrimOption.Image = My.Resources.Complete
                Else
                    picTopTrimOption.Image = My.Resources.Incomplete
                End If
            Else

                CatalogReader(index, cPanel(index).PartNumber, w, True, False, edition)
                If Cancel Then
                    Cancel = False
                    IncompleteOptions_Panel(True, index)
                End If
                If cPanel(index).Complete Then
                    lblFrameOPT(index).Image = My.Resources.Complete
                Else
                    lblFrameOPT(index).Image = My.Resources.Incomplete
                End If
                setDefaultbeltpowerTileOption()
            End If
        Else
            If toptrimOption Then
                IncompleteOptions_Panel(False, 0)
                picTopTrimOption.Image = My.Resources.Incomplete
            Else

                IncompleteOptions_Panel(True, index)

                If Not cPanel(index).Complete Then
                    lblFrameOPT(index).Image = My.Resources.Incomplete
                Else
                    lblFrameOPT(index).Image = My.Resources.Complete
                End If
            End If
        End If


    End Sub

    Private Sub mnuCatalogView_Panel_Click(sender As Object, e As EventArgs) Handles mnuCatalogView_Panel.Click
        ' topCapOptionEditing picks the top trim or the frame for this one opening and is then
        ' cleared, so the next use of the menu edits the frame unless the flag is set again.
        CatalogView_Panel(selectedPanelIndex, True, True, topCapOptionEditing)
        topCapOptionEditing = False
        ' newProperty is True only while the property window is shown and updated.
        newProperty = True
        ShowPropertyWindow(False, False)
        PropertyWindowUpdtated(False, False)
        newProperty = False

    End Sub

    ''' <summary>
    ''' In design mode, it draws a dashed line at y = 85 across 363 pixels, labelled with the
    ''' maximum height. It then draws dimension guides beside the outside panels: vertical lines at
    ''' x = 20, ticks from x = 13 to 29, and inch labels. Nothing is drawn while PrintPreview is
    ''' True.
    ''' </summary>
    Private Sub pnlDesign_Paint(sender As Object, e As PaintEventArgs) Handles pnlDesign.Paint
        Dim dash_pen As New Pen(Color.Red, 1.0F)
        Dim dash_pen_design As New Pen(Color.DarkBlue, 1.0F)
        ' Brushes.DarkBlue is a shared system brush, so it is not disposed with the pens and font
        ' at the end.
        Dim br As Brush = Brushes.DarkBlue
        Dim gr As Graphics = e.Graphics
        Dim f As Font = New Font("Arial", 6.75F)

        If Not PrintPreview Then
            dash_pen_design.DashCap = DashCap.Round
            dash_pen_design.DashStyle = DashStyle.Dash
            e.Graphics.DrawLine(dash_pen_design, 0, 85, 363, 85)
            Using fMax As New Font("Arial", 7)
                e.Graphics.DrawString($"Max Height 98'' ", fMax, Brushes.Fuchsia, 10, 64)
            End Using
            ' The pen switches back to solid for every guide line after the max-height line.
            dash_pen_design.DashStyle = DashStyle.Solid
            If Outsidepanel(0).Visible Then
                Dim bbTopOfPanel As Integer, bbBottomOfPanel As Integer
                Dim bigBottomline As Integer, smallBottomline As Integer
                ' Each control's Top is shifted by pnlType.Top, so the guides move with pnlType;
                ' bbTopOfPanel and bbBottomOfPanel add fixed offsets to the raceway top and to the
                ' bottom of frame 0.
                bbTopOfPanel = OutsidePanel_raceway.Top - 108 + pnlType.Top
                bbBottomOfPanel = Outsidepanel(0).Bottom - 84 + pnlType.Top
                Dim hLineCap As System.Drawing.Drawing2D.LineCap = Drawing2D.LineCap.ArrowAnchor
                Dim hLineCap1 As System.Drawing.Drawing2D.LineCap = Drawing2D.LineCap.NoAnchor
                Dim bPnlTopOfPanel As Integer
                Dim bigLightwayHeigh As Integer
                bPnlTopOfPanel = Outsidepanel(0).Top + pnlType.Top
                bigLightwayHeigh = OutsidePanel_raceway.Height
                ' bigBottomline is the bottom of frame 0, and smallBottomline sits one raceway
                ' height below it; the 6-inch label is drawn between them.
                bigBottomline = bPnlTopOfPanel + Outsidepanel(0).Height
                smallBottomline = bigBottomline + bigLightwayHeigh
                Dim temp As String, m As Integer, ptm As Integer, bigLightwayTemp As Double, bigBottomTemp1 As Double, smallLightwayTemp As Double, smallBottomTemp As Double
                Dim g As Integer, k As Integer, tmp As Integer
                bigBottomTemp1 = (bigBottomline - bPnlTopOfPanel) / 3
                bigLightwayTemp = (bbTopOfPanel - bPnlTopOfPanel) / 3
                smallLightwayTemp = (smallBottomline - bigBottomline) / 3
                smallBottomTemp = (smallBottomline - bPnlTopOfPanel) / 3
                temp = "6" & Chr(34)
                g = 20
                k = 13
                tmp = 29
                gr.DrawLine(dash_pen_design, g, bigBottomline + 4, g, bigBottomline)
                gr.DrawLine(dash_pen_design, k, bigBottomline, tmp, bigBottomline)
                gr.DrawString(temp, f, br, k, bigBottomline + 4)
                gr.DrawLine(dash_pen_design, g, smallBottomline - 4, g, smallBottomline)
                gr.DrawLine(dash_pen_design, k, smallBottomline, tmp, smallBottomline)
                If Outsidepanel(0).Visible Then
                    ' m is half of frame 0's height plus 18, rounded to an integer on assignment.
                    ' A 200-pixel frame gives m = 109, so the height text sits at top + 107, with
                    ' one guide line running down to it from the top and another running up to
                    ' smallBottomline - 107.
                    m = (Outsidepanel(0).Height + 18) / 2
                    temp = ConvertPanelHeight_PH_STR(cPanel(0).pHeight) & Chr(34)
                    gr.DrawLine(dash_pen_design, 5, bPnlTopOfPanel, 5, bPnlTopOfPanel + m - 2)
                    gr.DrawLine(dash_pen_design, 1, bPnlTopOfPanel, tmp, bPnlTopOfPanel)
                    gr.DrawString(temp, f, br, 1, bPnlTopOfPanel + m - 2)
                    gr.DrawLine(dash_pen_design, 1, smallBottomline, tmp, smallBottomline)
                    gr.DrawLine(dash_pen_design, 5, smallBottomline, 5, smallBottomline - m + 2)
                    temp = "28" & Chr(34)
                    ptm = 40
                    gr.DrawLine(dash_pen_design, g, bbBottomOfPanel, g, bbBottomOfPanel + 40)
                    gr.DrawString(temp, f, br, k, bbBottomOfPanel + 40)
                    gr.DrawLine(dash_pen_design, g, bigBottomline, g, bigBottomline - 40)
                    ' The branch for frame 0's pHeight decides which 8-inch and 16-inch segment
                    ' labels are drawn above bbBottomOfPanel; any other height draws none of them.
                    If cPanel(0).pHeight = cCAPPanel.PanelHeights.PH_42 Then
                        temp = "8" & Chr(34)
                        gr.DrawLine(dash_pen_design, g, bbTopOfPanel, g, bbTopOfPanel + 10)
                        gr.DrawString(temp, f, br, k, bbTopOfPanel + 10)
                        gr.DrawLine(dash_pen_design, g, bbTopOfPanel + 14, g, bbBottomOfPanel)
                        gr.DrawLine(dash_pen_design, k, bbBottomOfPanel, tmp, bbBottomOfPanel)
                    ElseIf cPanel(0).pHeight = cCAPPanel.PanelHeights.PH_50 Then
                        temp = "8" & Chr(34)
                        gr.DrawLine(dash_pen_design, g, bPnlTopOfPanel, g, bPnlTopOfPanel + 8)
                        gr.DrawString(temp, f, br, k, bPnlTopOfPanel + 8)
                        gr.DrawLine(dash_pen_design, g, bPnlTopOfPanel + 14, g, bPnlTopOfPanel + 24)
                        gr.DrawLine(dash_pen_design, k, bbBottomOfPanel, tmp, bbBottomOfPanel)
                        gr.DrawLine(dash_pen_design, k, bbTopOfPanel, tmp, bbTopOfPanel)
                        gr.DrawLine(dash_pen_design, g, bPnlTopOfPanel + 24, g, bPnlTopOfPanel + 34)
                        gr.DrawString(temp, f, br, k, bPnlTopOfPanel + 34)
                        gr.DrawLine(dash_pen_design, g, bPnlTopOfPanel + 38, g, bbBottomOfPanel)
                    ElseIf cPanel(0).pHeight = cCAPPanel.PanelHeights.PH_58 Then
                        temp = "8" & Chr(34)
                        gr.DrawLine(dash_pen_design, g, bPnlTopOfPanel, g, bPnlTopOfPanel + 10)
                        gr.DrawString(temp, f, br, k, bPnlTopOfPanel + 10)
                        gr.DrawLine(dash_pen_design, g, bPnlTopOfPanel + 14, g, bPnlTopOfPanel + 24)
                        gr.DrawLine(dash_pen_design, k, bbTopOfPanel - 24, tmp, bbTopOfPanel - 24)
                        gr.DrawLine(dash_pen_design, g, bbTopOfPanel - 24, g, bbTopOfPanel - 14)
                        gr.DrawString(temp, f, br, k, bbTopOfPanel - 14)
                        gr.DrawLine(dash_pen_design, g, bbTopOfPanel - 14, g, bbTopOfPanel)
                        gr.DrawLine(dash_pen_design, g, bbTopOfPanel, g, bbTopOfPanel + 10)
                        gr.DrawString(temp, f, br, k, bbTopOfPanel + 10)
                        gr.DrawLine(dash_pen_design, g, bbTopOfPanel + 14, g, bbBottomOfPanel)
                        gr.DrawLine(dash_pen_design, k, bbBottomOfPanel, tmp, bbBottomOfPanel)
                        gr.DrawLine(dash_pen_design, k, bbTopOfPanel, tmp, bbTopOfPanel)
                    ElseIf cPanel(0).pHeight = cCAPPanel.PanelHeights.PH_66 Then
                        temp = "16" & Chr(34)
                        gr.DrawLine(dash_pen_design, g, bPnlTopOfPanel, g, bPnlTopOfPanel + 22)
                        gr.DrawString(temp, f, br, k, bPnlTopOfPanel + 22)
                        gr.DrawLine(dash_pen_design, g, bPnlTopOfPanel + 26, g, bbTopOfPanel - 24)
                        gr.DrawLine(dash_pen_design, k, bbTopOfPanel - 24, tmp, bbTopOfPanel - 24)
                        temp = "8" & Chr(34)
                        gr.DrawLine(dash_pen_design, g, bbTopOfPanel - 24, g, bbTopOfPanel - 14)
                        gr.DrawString(temp, f, br, k, bbTopOfPanel - 14)
                        gr.DrawLine(dash_pen_design, g, bbTopOfPanel - 10, g, bbTopOfPanel)
                        gr.DrawLine(dash_pen_design, k, bbTopOfPanel, tmp, bbTopOfPanel)
                        gr.DrawLine(dash_pen_design, g, bbTopOfPanel, g, bbTopOfPanel + 10)
                        gr.DrawString(temp, f, br, k, bbTopOfPanel + 10)
                        gr.DrawLine(dash_pen_design, g, bbTopOfPanel + 14, g, bbBottomOfPanel)
                        gr.DrawLine(dash_pen_design, k, bbBottomOfPanel, tmp, bbBottomOfPanel)
                    End If

                End If
                Dim ib As Integer, k1 As Integer
                ' Frames 1 and 2 each get a tick at their top, a height label at their middle, and
                ' a vertical line above and below that label, all placed from their own Height.
                For ib = 1 To 2
                    If Outsidepanel(ib).Visible Then
                        k1 = Outsidepanel(ib).Top + pnlType.Top
                        temp = ConvertPanelHeight_PH_STR(cPanel(ib).pHeight) & Chr(34)
                        gr.DrawLine(dash_pen_design, k, k1, tmp, k1)
                        gr.DrawLine(dash_pen_design, g, k1, g, k1 + CInt(Outsidepanel(ib).Height / 2 - 4))
                        gr.DrawString(temp, f, br, k, k1 + CInt(Outsidepanel(ib).Height / 2 - 4))
                        gr.DrawLine(dash_pen_design, g, k1 + CInt((Outsidepanel(ib).Height / 2) + 5), g, k1 + Outsidepanel(ib).Height)
                    End If
                Next
            End If
        End If
        ' The pens and the Arial font are created on every paint, so they are disposed at its end.
        dash_pen_design.Dispose()
        dash_pen.Dispose()
        f.Dispose()
    End Sub

    Private Sub lblFrameOPT_MouseDown(sender As Object, e As MouseEventArgs) Handles lblFrame0OPT.MouseDown, lblFrame2OPT.MouseDown, lblFrame1OPT.MouseDown
        ' A left click on any of the three frame option labels opens the catalog for
        ' selectedPanelIndex in editing mode, for the frame rather than the top trim.
        If e.Button = MouseButtons.Left Then
            CatalogView_Panel(selectedPanelIndex, True, True)
        End If
    End Sub


End Class
