' Loads a saved panel type file, an INI-style file read key by key through CommComponent.INI_Read,
' back into the builder form, and wires that load to the panel type list. Load_PTY clears the
' frame, checks the file, then restores the base top trim, the visible panel frames, up to twenty
' placed tiles, the colour table and the notes, in that order. Frames must be restored before
' tiles because tile snapping depends on the panel heights. OpenPanelTypeSelected joins the
' project path to the selected list item, uses FileAlreadOpen to skip the file already shown, and
' calls Load_PTY. MultiselectedIndex records which list entries are selected.
Imports PBComm

Partial Public Class frmBuilder
    Inherits System.Windows.Forms.Form

    'This part is going to cover the panel type subroutines

    'This array holds the picture boxes that display the option image for the panel

    'This array holds the text that is placed in the notes.  

    'This object is used for general functions

    Private Function Load_PTY(ByVal FilePath As String) As Boolean
        Dim I As Short
        Dim j, L As Integer
        Dim tile As CAPPAD
        Dim intX As Short
        Dim PanelVersion As String
        Dim e As MouseEventArgs = Nothing

        Try
            ' Clears the form first, so every early exit below leaves an empty frame rather than
            ' the previous panel type.
            ClearFrame()

            If FilePath = "" Then
                MsgBox("No file path specified to load from.", MsgBoxStyle.Exclamation, "  No Load Path Specified")
                Load_PTY = False
                Exit Function
            End If

            If Dir(FilePath) = "" Then
                MsgBox(FilePath & vbCr & "This file could not be located to load.", MsgBoxStyle.Exclamation, "  File Not Found")
                Load_PTY = False
                Exit Function
            End If

            ' The file must carry the application title under PanelBuilder Info/Name; any other
            ' INI file is rejected before any state is changed.
            If (CommComponent.INI_Read("PanelBuilder Info", "Name", FilePath) <> STITLE) Then
                MsgBox(FilePath & vbCr & "The selected file is not a valid " & STITLE & " save file.", MsgBoxStyle.Exclamation, "  Invalid Save File")
                Load_PTY = False
                Exit Function
            End If

            PanelVersion = CommComponent.INI_Read("PanelBuilder Info", "Version", FilePath)
            ' Keeps only the first character of the version string. An empty Version value makes
            ' ToCharArray throw, and the Catch turns that into a False result.
            PanelVersion = New String(PanelVersion.ToCharArray(0, 1))

            'Obtain the SIF tag 3
            strTag3 = CommComponent.INI_Read("SIF Tag 3", "Tag 3", FilePath)

            ' The height labels are filled from the file first; the total height label is parsed
            ' back into cPanel(0).pHeightTotal after the frames are loaded.
            lblBaseHeight.Text = CommComponent.INI_Read("Panels", "Base Height", FilePath)
            lblTotalHeight.Text = CommComponent.INI_Read("Panels", "Total Height", FilePath)
            lblStackHeight.Text = CommComponent.INI_Read("Panels", "Total Stack Height", FilePath)

            'Load up the base attributes first
            With cPanel(0)
                .TopCap = CommComponent.INI_Read("Panels", "pTopTrim", FilePath)
                'top trim
                .TopTrimOptionComplete = CommComponent.ConvertStrToBool(CommComponent.INI_Read("Panels", "0_trON_Complete", FilePath))
                ' The ON counter sizes the second dimension of the option arrays, and the Gtable
                ' counter gives the number of groups. TopTrimON_Level(g) holds how many options
                ' group g has.
                .TopTrimON_Counter = CommComponent.ConvertStrToInt(CommComponent.INI_Read("Panels", "0_trON_Counter", FilePath)) '# of ON
                .TopTrim_Gtable_Counter = CommComponent.ConvertStrToInt(CommComponent.INI_Read("Panels", "0_trGtable_Counter", FilePath)) 'GTable
                ' Index 0 of TopTrimON_Level is never filled; groups are numbered from 1 to match
                ' the keys, such as 0_1_trON_G_Counter.
                If .TopTrim_Gtable_Counter > 0 Then
                    ReDim .TopTrimON_Level(.TopTrim_Gtable_Counter)
                    For j = 1 To .TopTrim_Gtable_Counter
                        .TopTrimON_Level(j) = CommComponent.ConvertStrToInt(CommComponent.INI_Read("Panels", "0" & "_" & j & "_trON_G_Counter", FilePath))
                    Next j
                End If

                .TopTrimOption.PD = CommComponent.INI_Read("Panels", "0" & "_trPD", FilePath)
                .TopTrimOption.PL = CommComponent.INI_Read("Panels", "0" & "_trPL", FilePath)
                .TopTrimOption.WT = CommComponent.INI_Read("Panels", "0" & "_trWT", FilePath)
                .TopTrimOption.PZ = CommComponent.INI_Read("Panels", "0" & "_trPZ", FilePath)
                .TopTrimOption.IM = CommComponent.INI_Read("Panels", "0" & "_trIM", FilePath)
                .TopTrimOption.CG = CommComponent.INI_Read("Panels", "0" & "_trCG", FilePath)
                .TopTrimOption.VO = CommComponent.INI_Read("Panels", "0" & "_trVO", FilePath)


                If .TopTrimON_Counter > 0 Then
                    ' Arrays get upper bounds (groups, ONs) and row and column 0 stay unused. A
                    ' group's level count must not exceed the ON counter, or the assignment goes
                    ' out of range and the Catch ends the load. If the Gtable counter is 0, the
                    ' loop below does nothing even when ONs exist.
                    ReDim .TopTrimOption.ONs(.TopTrim_Gtable_Counter, .TopTrimON_Counter)
                    ReDim .TopTrimOption.ODs(.TopTrim_Gtable_Counter, .TopTrimON_Counter)
                    ReDim .TopTrimOption.OGs(.TopTrim_Gtable_Counter, .TopTrimON_Counter)
                    ReDim .TopTrimOption.OLs(.TopTrim_Gtable_Counter, .TopTrimON_Counter)
                    For L = 1 To .TopTrim_Gtable_Counter
                        For j = 1 To .TopTrimON_Level(L)
                            ' Keys join panel 0, group and option number, e.g. group 2 option 3
                            ' reads 0_2_3_trON. With two groups of 3 and 1 options, the reads are
                            ' 0_1_1 to 0_1_3 and then 0_2_1.
                            .TopTrimOption.ONs(L, j) = CommComponent.INI_Read("Panels", "0" & "_" & L & "_" & j & "_trON", FilePath)
                            .TopTrimOption.ODs(L, j) = CommComponent.INI_Read("Panels", "0" & "_" & L & "_" & j & "_trOD", FilePath)
                            .TopTrimOption.OGs(L, j) = CommComponent.INI_Read("Panels", "0" & "_" & L & "_" & j & "_trOG", FilePath)
                            .TopTrimOption.OLs(L, j) = CommComponent.INI_Read("Panels", "0" & "_" & L & "_" & j & "_trOL", FilePath)
                            ' Builds space-separated summaries by appending, so options A and B
                            ' give "A B " with a trailing space. Nothing here resets the strings
                            ' first.
                            .TopTrimOptions &= .TopTrimOption.ONs(L, j) & " "
                            .TopTrimOptiondescriptions &= .TopTrimOption.ODs(L, j) & " "
                        Next j
                    Next L
                End If

                If .TopTrimOptionComplete Then
                    picTopTrimOption.Image = My.Resources.Complete
                Else
                    picTopTrimOption.Image = My.Resources.Incomplete
                End If
            End With

            ' It is very important that that the frames are loaded before tiles are placed.  The panel heights effect tile locations.
            For I = 0 To 2
                ' Only sections saved with _Visible exactly "True" are restored; hidden stack-on
                ' slots keep whatever ClearFrame left.
                If CommComponent.INI_Read("Panels", I & "_Visible", FilePath) = "True" Then
                    With cPanel(I)
                        'Loading frame information
                        .Type = ConvertPanelType_STR_PT(CommComponent.ConvertStrToInt(CommComponent.INI_Read("Panels", I & "_" & "pType", FilePath)))
                        .Beltway = CommComponent.ConvertStrToInt(CommComponent.INI_Read("Panels", I & "_" & "pBeltway", FilePath))
                        .Cover = CommComponent.ConvertStrToInt(CommComponent.INI_Read("Panels", I & "_" & "pCover", FilePath))
                        .pHeight = ConvertPanelHeight_STR_PH(CommComponent.INI_Read("Panels", I & "_" & "pHeightSTR", FilePath))
                        ' Panel 0 is the base and only selects the matching base tab for its type.
                        ' Panels 1 and 2 are stack-ons and are registered with the base instead.
                        If I = 0 Then
                            If cPanel(0).Type = cCAPPanel.PanelTypes.Standard Then
                                TabG_5.Checked = True
                                Tab_Page5.SelectedTab = StandardBase
                            ElseIf cPanel(0).Type = cCAPPanel.PanelTypes.Powered Then
                                TabG_5.Checked = True
                                Tab_Page5.SelectedTab = PoweredBase
                            ElseIf cPanel(0).Type = cCAPPanel.PanelTypes.Hardwire Then
                                TabG_5.Checked = True
                                Tab_Page5.SelectedTab = HardwireBase
                            End If
                        Else
                            ' StackOn_Add runs first because the next call reads
                            ' cPanel(0).StackOnCount afterwards, using it as the level and as the
                            ' cPanel index whose height is applied.
                            cPanel(0).StackOn_Add(cPanel(I).pHeight, cPanel(I).Type)
                            SetExFrameImage(I)
                            SetPanelFrameHeights(cPanel(0).StackOnCount, cPanel(cPanel(0).StackOnCount).pHeight)
                            SetStackOnLabel()
                        End If
                        .FrameON_Counter = CommComponent.ConvertStrToInt(CommComponent.INI_Read("Panels", I & "_" & "pONCounter", FilePath))
                        .GTable_Counter = CommComponent.ConvertStrToInt(CommComponent.INI_Read("Panels", I & "_" & "pGtableCounter", FilePath))
                        ' Same group and level layout as the top trim, with per-panel keys such as
                        ' 1_2_pONGtableCounter for panel 1, group 2.
                        If .GTable_Counter > 0 Then
                            ReDim .FrameON_Level(.GTable_Counter)
                            For j = 1 To .GTable_Counter
                                .FrameON_Level(j) = CommComponent.ConvertStrToInt(CommComponent.INI_Read("Panels", I & "_" & j & "_pONGtableCounter", FilePath))
                            Next j
                        End If
                        .Complete = CommComponent.ConvertStrToBool(CommComponent.INI_Read("Panels", I & "_" & "pComplete", FilePath))

                        'Load the original SIF language attributes
                        .sifData.PD = CommComponent.INI_Read("Panels", I & "_pPD", FilePath)
                        .sifData.PL = CommComponent.INI_Read("Panels", I & "_pPL", FilePath)
                        .sifData.WT = CommComponent.INI_Read("Panels", I & "_pWT", FilePath)
                        .sifData.PZ = CommComponent.INI_Read("Panels", I & "_pPZ", FilePath)
                        .sifData.IM = CommComponent.INI_Read("Panels", I & "_pIM", FilePath)
                        .sifData.CG = CommComponent.INI_Read("Panels", I & "_pCG", FilePath)
                        .sifData.VO = CommComponent.INI_Read("Panels", I & "_pVO", FilePath)

                        'update CAPPAnel sifComponents
                        If .FrameON_Counter > 0 Then
                            ' Same bounds rule as the top trim: rows are groups, columns are
                            ' options, index 0 is unused, and no group may list more options than
                            ' pONCounter.
                            ReDim .sifData.ONs(.GTable_Counter, .FrameON_Counter)
                            ReDim .sifData.ODs(.GTable_Counter, .FrameON_Counter)
                            ReDim .sifData.OGs(.GTable_Counter, .FrameON_Counter)
                            ReDim .sifData.OLs(.GTable_Counter, .FrameON_Counter)
                            For L = 1 To .GTable_Counter
                                For j = 1 To .FrameON_Level(L)
                                    .sifData.ONs(L, j) = CommComponent.INI_Read("Panels", I & "_" & L & "_" & j & "_pON", FilePath)
                                    .sifData.ODs(L, j) = CommComponent.INI_Read("Panels", I & "_" & L & "_" & j & "_pOD", FilePath)
                                    .FrameOptions &= cPanel(I).sifData.ONs(L, j) & " "
                                    .FrameOptionDescriptions &= cPanel(I).sifData.ODs(L, j) & " "
                                    .sifData.OGs(L, j) = CommComponent.INI_Read("Panels", I & "_" & L & "_" & j & "_pOG", FilePath)
                                    .sifData.OLs(L, j) = CommComponent.INI_Read("Panels", I & "_" & L & "_" & j & "_pOL", FilePath)
                                Next j
                            Next L
                        End If

                        ' The completion flag only chooses the Complete or Incomplete image shown
                        ' beside the frame's option label.
                        If .Complete Then
                            lblFrameOPT(I).Image = My.Resources.Complete
                        Else
                            lblFrameOPT(I).Image = My.Resources.Incomplete
                        End If

                        If I = 0 Then
                            ' Applies the base frame settings only after all base fields,
                            ' including its options, have been loaded.
                            SetBaseFrameInfo(False)
                        End If

                    End With
                    SetPanelOptionLabel(I)
                End If
            Next

            cboTypes.Text = CommComponent.INI_Read("PanelBuilder Info", "Panel Type", FilePath)
            txtPanelTypeDescription.Text = CommComponent.INI_Read("PanelBuilder Info", "Panel Type Description", FilePath)
            ' Parses the total height label, which was read back from the file at the start of the
            ' load.
            cPanel(0).pHeightTotal = ConvertPanelHeight_STR_PH(lblTotalHeight.Text)

            ' The file holds twenty tile slots, numbered 0 to 19. Each placed one takes the next
            ' free tile control, so its saved number need not match its new index.
            For I = 0 To 19
                If (CommComponent.INI_Read("Tiles", "Tile_" & I & "_tPlaced", FilePath) = "True") Then
                    intX = FindAvailableTileIndex()
                    ' FindAvailableTileIndex returns 100 when no tile is free. The load then
                    ' returns False, and the frames and tiles restored so far stay on the form.
                    If intX = 100 Then
                        MsgBox("Ran out of tiles to place", MsgBoxStyle.Critical, "  No More Tiles To Place")
                        Cursor = System.Windows.Forms.Cursors.Default
                        Return False
                    End If
                    ' Every field of the tile is set from its own Tile_n key. Tile types and
                    ' locations pass through the same converters that the panels use.
                    tile = cTile(intX)
                    tile.Index = intX
                    tile.Placed = True
                    tile.Type = ConvertTileType_Num_TT(CommComponent.ConvertStrToInt(CommComponent.INI_Read("Tiles", "Tile_" & I & "_tType", FilePath)))
                    tile.TileHeight = ConvertTileHeight_STR_TH(Trim(CommComponent.INI_Read("Tiles", "Tile_" & I & "_tHeightSTR", FilePath)))
                    tile.PanelLocation = ConvertLocation_STR_PL(CommComponent.INI_Read("Tiles", "Tile_" & I & "_tLocationSTR", FilePath))
                    tile.Level = CommComponent.INI_Read("Tiles", "Tile_" & I & "_tLevel", FilePath)
                    tile.StackOnLevel = CommComponent.INI_Read("Tiles", "Tile_" & I & "_tStackOnLevel", FilePath)
                    ' Colours are stored as OLE colour integers, and ColorTranslator.FromOle turns
                    ' them back into a Color.
                    tile.ButtonColor = ColorTranslator.FromOle(CommComponent.ConvertStrToInt(CommComponent.INI_Read("Tiles", "Tile_" & I & "_tColor", FilePath)))
                    tile.ACADColor = CommComponent.INI_Read("Tiles", "Tile_" & I & "_tColor_ACAD", FilePath)
                    tile.PartNumber = CommComponent.INI_Read("Tiles", "Tile_" & I & "_tPartNumber", FilePath)
                    ' CShort is strict: an empty or non-numeric placement value throws, and the
                    ' Catch ends the whole load with False.
                    tile.PlacedLeft = CShort(CommComponent.INI_Read("Tiles", "Tile_" & I & "_tPlace_Left", FilePath))
                    tile.PlacedLevel = CommComponent.INI_Read("Tiles", "Tile_" & I & "_tPlace_Level", FilePath)
                    tile.PlacedLocation = ConvertLocation_STR_PL(CommComponent.INI_Read("Tiles", "Tile_" & I & "_tPlace_LocationSTR", FilePath))
                    tile.PlacedTop = CShort(CommComponent.INI_Read("Tiles", "Tile_" & I & "_tPlace_Top", FilePath))
                    tile.Place_Type = ConvertTileType_Num_TT(CommComponent.ConvertStrToInt(CommComponent.INI_Read("Tiles", "Tile_" & I & "_tPlace_Type", FilePath)))

                    'update sif components
                    tile.sifData.PD = CommComponent.INI_Read("Tiles", "Tile_" & I & "_tPD", FilePath)
                    tile.sifData.PL = CommComponent.INI_Read("Tiles", "Tile_" & I & "_tPL", FilePath)
                    tile.sifData.WT = CommComponent.INI_Read("Tiles", "Tile_" & I & "_tWT", FilePath)
                    tile.sifData.PZ = CommComponent.INI_Read("Tiles", "Tile_" & I & "_tPZ", FilePath)
                    tile.sifData.IM = CommComponent.INI_Read("Tiles", "Tile_" & I & "_tIM", FilePath)
                    tile.sifData.CG = CommComponent.INI_Read("Tiles", "Tile_" & I & "_tCG", FilePath)
                    tile.sifData.VO = CommComponent.INI_Read("Tiles", "Tile_" & I & "_tVO", FilePath)

                    tile.TileON_Counter = CommComponent.ConvertStrToInt(CommComponent.INI_Read("Tiles", "Tile_" & I & "_tONCounter", FilePath))
                    tile.GTable_Counter = CommComponent.ConvertStrToInt(CommComponent.INI_Read("Tiles", "Tile_" & I & "_tGtableCounter", FilePath))

                    ' Reuses the PanelVersion variable as a scratch string for this key. A missing
                    ' key reads as empty and is treated as False, so files without this key still
                    ' load.
                    PanelVersion = CommComponent.INI_Read("Tiles", "Tile_" & I & "_tisDefaultBeltPower", FilePath)
                    If PanelVersion = "" Then
                        tile.isDefaultBeltPower = False
                    Else
                        tile.isDefaultBeltPower = CommComponent.ConvertStrToBool(PanelVersion)
                    End If

                    tile.Tag = CommComponent.INI_Read("Tiles", "Tile_" & I & "_tTag", FilePath)

                    ' Tile option groups follow the same scheme as panels, with keys such as
                    ' Tile_3_1_2_tON for saved tile 3, group 1, option 2.
                    If tile.GTable_Counter > 0 Then
                        ReDim tile.TileON_Level(tile.GTable_Counter)

                        For j = 1 To tile.GTable_Counter
                            tile.TileON_Level(j) = CommComponent.ConvertStrToInt(CommComponent.INI_Read("Tiles", "Tile_" & I & "_" & j & "_tONGtableCounter", FilePath))
                        Next j
                    End If

                    If tile.TileON_Counter > 0 Then
                        ' Same bounds rule as the frames: a group with more options than
                        ' tONCounter goes out of range and aborts the load.
                        ReDim tile.sifData.ONs(tile.GTable_Counter, tile.TileON_Counter)
                        ReDim tile.sifData.ODs(tile.GTable_Counter, tile.TileON_Counter)
                        ReDim tile.sifData.OGs(tile.GTable_Counter, tile.TileON_Counter)
                        ReDim tile.sifData.OLs(tile.GTable_Counter, tile.TileON_Counter)

                        For L = 1 To tile.GTable_Counter
                            For j = 1 To tile.TileON_Level(L)
                                tile.sifData.ONs(L, j) = CommComponent.INI_Read("Tiles", "Tile_" & I & "_" & L & "_" & j & "_tON", FilePath)
                                tile.sifData.ODs(L, j) = CommComponent.INI_Read("Tiles", "Tile_" & I & "_" & L & "_" & j & "_tOD", FilePath)
                                tile.sifData.OGs(L, j) = CommComponent.INI_Read("Tiles", "Tile_" & I & "_" & L & "_" & j & "_tOG", FilePath)
                                tile.sifData.OLs(L, j) = CommComponent.INI_Read("Tiles", "Tile_" & I & "_" & L & "_" & j & "_tOL", FilePath)

                                tile.TileOptions &= tile.sifData.ONs(L, j) & " "
                                tile.TileOptionDescriptions &= tile.sifData.ODs(L, j) & " "

                            Next j
                        Next L
                    End If

                    tile.Complete = CommComponent.ConvertStrToBool(CommComponent.INI_Read("Tiles", "Tile_" & I & "_tComplete", FilePath))
                    ' The completion flag is read before this check, so a default belt power tile
                    ' keeps its saved Complete value even though its option image is cleared.
                    If tile.isDefaultBeltPower Then
                        ' when a default belt power is placed on the grid, it doesn't need an option(the image is the OPTION)
                        tile.picOption.Image = Nothing
                    End If
                    ' Shows the tile above the panel images before snapping it, so the snap works
                    ' on a visible, front-most control.
                    tile.Visible = True
                    tile.BringToFront()

                    'Have to snap the tile into the panel again
                    SnapTileIntoPlace(intX, tile.PanelLocation)

                End If 'check to see if there is an tile
            Next

            ' The colour table runs from 1 to 10, and the notes below run from 0 to 2, matching
            ' the index ranges of the keys in the file.
            For I = 1 To 10
                ColorColor(I) = ColorTranslator.FromOle(CommComponent.ConvertStrToInt(CommComponent.INI_Read("Color", "Color_" & I & "_Color", FilePath)))
                ColorText(I) = CommComponent.INI_Read("Color", "Color_" & I & "_Text", FilePath)
            Next

            For intX = 0 To 2
                Text_Note(intX) = CommComponent.INI_Read("Notes", "Notes_" & intX, FilePath)
            Next

            ' These flags are set only on success. They mark the form as holding an unchanged,
            ' saved type, and FileAlreadOpen relies on FileOpened.
            newType = False
            FileOpened = True
            typeChanged = False
            CommComponent.HightlightPanelTypeList(lstTypesList, ".pty", strPanelTypeName)
            Load_PTY = True

        Catch ex As Exception
            ' Any exception, including conversion errors on bad key values, is shown as a message
            ' and reported as a failed load. Nothing is rolled back.
            MsgBox(ex.Message, MsgBoxStyle.Information, "Load pty File - Error")
            Load_PTY = False
        End Try
    End Function

    Private Function FileAlreadOpen(fileName As String) As Boolean

        ' Returns True only when a file is open and its name equals the current type name plus
        ' ".pty". In every other case the function ends without a Return, so Visual Basic returns
        ' its default, False.
        If FileOpened Then
            ' The comparison is case-sensitive string equality. A list entry that differs only in
            ' letter case is opened again.
            If fileName = strPanelTypeName & ".pty" Then
                MsgBox("File already opened",
                       MsgBoxStyle.Information, "Open File")
                Return True
            Else
            End If
        Else
            ' do nothing
        End If
    End Function

    Private Sub OpenPanelTypeSelected()
        Dim sFileName As String
        Dim sFolder As String

        Dim iSelected As Integer

        ' SelectedIndex is -1 when nothing is selected, and that case goes to the prompt below.
        iSelected = lstTypesList.SelectedIndex
        If iSelected >= 0 Then
            sFileName = lstTypesList.Items.Item(iSelected)
            ' The list holds bare file names, so the full path is formed by joining the project
            ' folder and the name with a backslash.
            sFolder = strTheProjectPath & "\" & sFileName
            ' if file already opened don't try to open it again
            If Not FileAlreadOpen(sFileName) Then
                ' On success the form is redrawn for the new type. On failure only the type combo
                ' text is cleared, because Load_PTY has already shown its own message.
                If Load_PTY(sFolder) Then
                    Application.DoEvents()
                    ' give processing user interface time to update before showing the type again
                    PicturePanelType()
                Else
                    ' Load_PTY's early ClearFrame has already emptied the frame, so blanking the
                    ' combo keeps the form from showing a stale type name.
                    cboTypes.Text = ""
                End If
            Else
                ' don't try to open this type again
            End If
        Else
            MsgBox("Please select a panel type to open.")
        End If
    End Sub

    Private Sub lstTypesList_DoubleClick(sender As Object, e As EventArgs) Handles lstTypesList.DoubleClick
        ' Opening a type happens on double-click; the same routine can be called from other
        ' actions.
        OpenPanelTypeSelected()
    End Sub

    Private Function MultiselectedIndex() As Integer
        Dim i As Integer
        Dim j As Integer
        ' SelectedTypes is resized to one slot per list item every call, which drops any earlier
        ' selection record. An empty list gives an upper bound of -1, an empty array, and a result
        ' of 0.
        ReDim SelectedTypes(lstTypesList.Items.Count - 1)
        For i = 0 To lstTypesList.Items.Count - 1
            If lstTypesList.GetSelected(i) Then
                j = j + 1
                ' Names are stored at the item's own index, not packed, and unselected slots stay
                ' Nothing. For items a, b, c, d with b and d selected, the array holds Nothing, b,
                ' Nothing, d.
                SelectedTypes(i) = lstTypesList.Items.Item(i)
            End If
        Next i
        ' Returns the number of selected items, 2 in the example above, not an index. Callers must
        ' scan SelectedTypes for non-Nothing entries to find which ones.
        Return (j)
    End Function

End Class
