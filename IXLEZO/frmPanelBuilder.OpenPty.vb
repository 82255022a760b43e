' Loads a saved panel-type file, which is read key by key through cmm.INI_Read, back into the
' form's panels, tiles, colours and notes. A double-click on the type list goes to
' OpenPanelTypeSelected, which builds the path under strTheProjectPath. It asks FileAlreadOpen
' whether that name is already loaded, then calls Load_PTY. Load_PTY clears the frame, checks the
' file's identity, rebuilds base and stacked panels into cPanel, places each saved tile into a
' free cTile slot, and finally sets FileOpened, newType and typeChanged. FileAlreadOpen reads
' FileOpened and strPanelTypeName on the next open. MultiselectedIndex separately copies the
' selected list entries into SelectedTypes.
Option Explicit On

Imports System.Runtime.InteropServices
Imports PBComm
Imports System.Math
Imports System.IO

Partial Public Class frmPanelBuilder
    Inherits System.Windows.Forms.Form


#Region " Properties "

#End Region

#Region " Methods "

    Private Function Load_PTY(FilePath As String) As Boolean
        ' J is reused, first as the form's tile slot and later as the notes index; K and L index
        ' option groups and options.
        Dim I As Short, J As Short, K As Integer, L As Integer
        Dim lMAX As Integer, lMAX2 As Integer

        ' Any exception below is caught at the end, shown in a message box, and makes the function
        ' return False.
        Try
            'CLEAR EVERYTHING
            ClearFrame()

            Dim strName As String
            ' An empty path is rejected before any read, but ClearFrame has already run, so even a
            ' rejected load leaves the form after ClearFrame.
            If FilePath = "" Then
                MsgBox("No file path specified to load from.", MsgBoxStyle.Exclamation, "  No Load Path Specified")
                Load_PTY = False
                Exit Function
            End If

            ' Dir returns an empty string when nothing matches the path, which is treated as a
            ' missing file.
            If Dir(FilePath) = "" Then
                MsgBox(FilePath & vbCr & "This file could not be located to load.", MsgBoxStyle.Exclamation, "  File Not Found")
                Load_PTY = False
                Exit Function
            End If

            ' The file counts as valid only if its PanelBuilder Info Name equals STITLE exactly; a
            ' missing key reads back as "" and fails too.
            strName = cmm.INI_Read("PanelBuilder Info", "Name", FilePath, "")

            If strName <> STITLE Then
                MsgBox(FilePath & vbCr & "The selected file is not a valid " & STITLE & " save file.", MsgBoxStyle.Exclamation, "  Invalid Save File")
                Load_PTY = False
                Exit Function
            End If

            Dim strVersion As String = cmm.INI_Read("PanelBuilder Info", "Version", FilePath, "")
            ' Only the first character of the version is kept; an empty Version value makes
            ' ToCharArray throw, so the load ends through the Catch block.
            strVersion = New String(strVersion.ToCharArray(0, 1))

            strTag3 = cmm.INI_Read("SIF Tag 3", "Tag 3", FilePath, "")

            'UPDATE HEIGHTS
            lblBaseHeight.Text = cmm.INI_Read("Panels", "Base Height", FilePath, "")
            ' Heights are copied into the labels as raw text; Total Height is converted back into
            ' a panel height further down.
            lblTotalHeight.Text = cmm.INI_Read("Panels", "Total Height", FilePath, "")
            lblStackHeight.Text = cmm.INI_Read("Panels", "Total Stack Height", FilePath, "")

            'UPDATE PANELS
            With cPanel(0)
                ' Panel slots 0 to 2 are read; a slot is loaded only when its _Visible value is
                ' exactly the text "True", so absent slots keep whatever ClearFrame left.
                For I = 0 To 2
                    If cmm.INI_Read("Panels", I & "_Visible", FilePath, "") = "True" Then
                        With cPanel(I)

                            ' The panel type is saved as a number and turned into a PanelTypes
                            ' value; the height is saved as text.
                            .Type = ConvertPanelType_STR_PT(cmm.ConvertStrToInt(cmm.INI_Read("Panels", I & "_pType", FilePath, "")))
                            .pHeight = ConvertPanelHeight_STR_PH(cmm.INI_Read("Panels", I & "_pHeightSTR", FilePath, ""))

                            ' Slot 0 is the base panel: its type selects the door tab group
                            ' (TabG_0) or the frame group (TabG_5) and the matching page. Types
                            ' not listed leave the tabs as they are.
                            If I = 0 Then
                                Select Case .Type
                                    Case cOBMEVEXPanel.PanelTypes.Filler_Frame
                                        TabG_5.Checked = True
                                        Tab_Page5.SelectedTab = TabPage_FillerFrame
                                    Case cOBMEVEXPanel.PanelTypes.System_Door
                                        TabG_0.Checked = True
                                        Tab_Page0.SelectedTab = TabPage_systemDoor
                                    Case cOBMEVEXPanel.PanelTypes.System_Frame
                                        TabG_5.Checked = True
                                        Tab_Page5.SelectedTab = TabPage_systemFrame
                                    Case cOBMEVEXPanel.PanelTypes.Raw_Frame
                                        TabG_5.Checked = True
                                        Tab_Page5.SelectedTab = TabPage_RawFrame
                                    Case cOBMEVEXPanel.PanelTypes.FullHeight_Door
                                        TabG_0.Checked = True
                                        Tab_Page0.SelectedTab = TabPage_fullHeightDoor
                                    Case cOBMEVEXPanel.PanelTypes.System_Sliding_Door
                                        TabG_0.Checked = True
                                        Tab_Page0.SelectedTab = TabPage_SlidingDoor
                                    Case cOBMEVEXPanel.PanelTypes.FullHeight_Filler_Frame, cOBMEVEXPanel.PanelTypes.FullHeight_Frame
                                        TabG_5.Checked = True
                                        Tab_Page5.SelectedTab = TabPage_FullheightFrame
                                End Select

                                Call SetBaseFrameInfo()

                            Else

                                ' Slots 1 and 2 are stacked on the base, so the base must already
                                ' be loaded from slot 0 in this same pass before these calls.
                                cPanel(0).StackOn_Add(cPanel(I).pHeight, cPanel(I).Type)
                                Call SetExFrameImage(I)

                                ' The panel index passed here is the base's StackOnCount after the
                                ' add, not I, and its height is read from cPanel at that same
                                ' index.
                                Call SetPanelFrameHeights(cPanel(0).StackOnCount, cPanel(cPanel(0).StackOnCount).pHeight)

                                ' The stack-on label code depends on type and height, e.g. a
                                ' System_Stacker_Frame at PH_18 gives SetStackOnLabel(2). A
                                ' combination not listed, such as a Filler_Stacker_Frame at PH_6,
                                ' sets no label.
                                Select Case .Type
                                    Case cOBMEVEXPanel.PanelTypes.Filler_Stacker_Frame
                                        Select Case .pHeight
                                            Case cOBMEVEXPanel.PanelHeights.PH_12
                                                SetStackOnLabel(4)
                                            Case cOBMEVEXPanel.PanelHeights.PH_18
                                                SetStackOnLabel(5)
                                            Case cOBMEVEXPanel.PanelHeights.PH_24
                                                SetStackOnLabel(6)
                                        End Select
                                    Case cOBMEVEXPanel.PanelTypes.FullHeight_Filler_Stacker_Frame
                                        Select Case .pHeight
                                            Case cOBMEVEXPanel.PanelHeights.PH_12
                                                SetStackOnLabel(13)
                                            Case cOBMEVEXPanel.PanelHeights.PH_6
                                                SetStackOnLabel(12)
                                        End Select
                                    Case cOBMEVEXPanel.PanelTypes.FullHeight_Stacker_Frame
                                        Select Case .pHeight
                                            Case cOBMEVEXPanel.PanelHeights.PH_12
                                                SetStackOnLabel(11)
                                            Case cOBMEVEXPanel.PanelHeights.PH_6
                                                SetStackOnLabel(10)
                                        End Select
                                    Case cOBMEVEXPanel.PanelTypes.Raw_stacker_Frame
                                        Select Case .pHeight
                                            Case cOBMEVEXPanel.PanelHeights.PH_12
                                                SetStackOnLabel(7)
                                            Case cOBMEVEXPanel.PanelHeights.PH_18
                                                SetStackOnLabel(8)
                                            Case cOBMEVEXPanel.PanelHeights.PH_24
                                                SetStackOnLabel(9)
                                        End Select
                                    Case cOBMEVEXPanel.PanelTypes.System_Stacker_Frame
                                        Select Case .pHeight
                                            Case cOBMEVEXPanel.PanelHeights.PH_12
                                                SetStackOnLabel(1)
                                            Case cOBMEVEXPanel.PanelHeights.PH_18
                                                SetStackOnLabel(2)
                                            Case cOBMEVEXPanel.PanelHeights.PH_24
                                                SetStackOnLabel(3)
                                        End Select
                                End Select 'case
                            End If

                            ' FrameON_Counter is the largest option count in any group, and
                            ' GTable_Counter is the number of option groups.
                            .FrameON_Counter = cmm.ConvertStrToInt(cmm.INI_Read("Panels", I & "_pONCounter", FilePath, ""))
                            .GTable_Counter = cmm.ConvertStrToInt(cmm.INI_Read("Panels", I & "_pGtableCounter", FilePath, ""))

                            If .GTable_Counter > 0 Then
                                ' The array is sized to GTable_Counter and filled from 1, leaving
                                ' index 0 unused. For panel 1, group 2's count comes from the key
                                ' 1_2_pONGtableCounter.
                                ReDim .FrameON_Level(.GTable_Counter)
                                For K = 1 To .GTable_Counter
                                    .FrameON_Level(K) = cmm.ConvertStrToInt(cmm.INI_Read("Panels", I & "_" & K & "_pONGtableCounter", FilePath, ""))
                                Next
                            End If

                            .Complete = cmm.ConvertStrToBool(cmm.INI_Read("Panels", I & "_pComplete", FilePath, ""))

                            .sifData.PD = cmm.INI_Read("Panels", I & "_pPD", FilePath, "")
                            .sifData.PL = cmm.INI_Read("Panels", I & "_pPL", FilePath, "")
                            .sifData.WT = cmm.INI_Read("Panels", I & "_pWT", FilePath, "")
                            .sifData.PZ = cmm.INI_Read("Panels", I & "_pPZ", FilePath, "")
                            .sifData.IM = cmm.INI_Read("Panels", I & "_pIM", FilePath, "")
                            .sifData.CG = cmm.INI_Read("Panels", I & "_pCG", FilePath, "")
                            .sifData.VO = cmm.INI_Read("Panels", I & "_pVO", FilePath, "")

                            If .FrameON_Counter > 0 Then
                                ' The four option arrays are sized (groups, FrameON_Counter), so
                                ' each per-group count in FrameON_Level must not exceed
                                ' FrameON_Counter.
                                ReDim .sifData.ONs(.GTable_Counter, .FrameON_Counter)
                                ReDim .sifData.ODs(.GTable_Counter, .FrameON_Counter)
                                ReDim .sifData.OGs(.GTable_Counter, .FrameON_Counter)
                                ReDim .sifData.OLs(.GTable_Counter, .FrameON_Counter)

                                ' Keys carry panel, group and option, e.g. 2_1_3_pON is option 3
                                ' of group 1 on panel 2.
                                For L = 1 To .GTable_Counter
                                    For K = 1 To .FrameON_Level(L)
                                        .sifData.ONs(L, K) = cmm.INI_Read("Panels", I & "_" & L & "_" & K & "_pON", FilePath, "")
                                        .sifData.ODs(L, K) = cmm.INI_Read("Panels", I & "_" & L & "_" & K & "_pOD", FilePath, "")
                                        ' Option numbers and descriptions are appended with a
                                        ' trailing space each, so options A and B give "A B ".
                                        cPanel(I).FrameOptions &= cPanel(I).sifData.ONs(L, K) & " "
                                        cPanel(I).FrameOptionDescriptions &= cPanel(I).sifData.ODs(L, K) & " "
                                        .sifData.OGs(L, K) = cmm.INI_Read("Panels", I & "_" & L & "_" & K & "_pOG", FilePath, "")
                                        .sifData.OLs(L, K) = cmm.INI_Read("Panels", I & "_" & L & "_" & K & "_pOL", FilePath, "")

                                    Next
                                Next
                            End If

                            ' The status image for this slot comes from the saved Complete flag.
                            If .Complete = True Then
                                lblFrameOPT(I).Image = My.Resources.Complete

                            Else
                                lblFrameOPT(I).Image = My.Resources.Incomplete

                            End If
                        End With

                        Call SetPanelOptionLabel(I)

                    End If

                Next
            End With


            cboTypes.Text = cmm.INI_Read("PanelBuilder Info", "Panel Type", FilePath, "")

            txtPanelTypeDescription.Text = cmm.INI_Read("PanelBuilder Info", "Panel Type Description", FilePath, "")

            ' The total height label, read near the start, is converted and stored on the base
            ' panel.
            cPanel(0).pHeightTotal = ConvertPanelHeight_STR_PH(lblTotalHeight.Text)

            'UPDATE TILES
            For I = 0 To nMaxTiles
                If cmm.INI_Read("Tiles", "Tile_" & I & "_tPlaced", FilePath, "") = "True" Then
                    J = FindAvailableTileIndex()

                    ' A return of 100 from FindAvailableTileIndex is treated as no free slot;
                    ' loading stops with False, and tiles already placed stay on the form.
                    If J = 100 Then
                        MsgBox("Ran out of tiles to place", MsgBoxStyle.Critical, "  No More Tiles To Place")
                        Me.Cursor = Cursors.Default
                        Load_PTY = False
                        Exit Function
                    End If
                    With cTile(J)
                        .Index = J
                        .Placed = True
                        ' CInt raises an error on empty or non-numeric text, which ends the whole
                        ' load through the Catch block.
                        .tType = ConvertTileType_Num_TT(CInt(cmm.INI_Read("Tiles", "Tile_" & I & "_tType", FilePath, "")))
                        .tHeight = ConvertTileHeight_STR_TH(Trim(cmm.INI_Read("Tiles", "Tile_" & I & "_tHeightSTR", FilePath, "")))
                        .PanelLocation = ConvertLocation_STR_PL(cmm.INI_Read("Tiles", "Tile_" & I & "_tLocationSTR", FilePath, ""))

                        .Level = cmm.ConvertStrToShort(cmm.INI_Read("Tiles", "Tile_" & I & "_tLevel", FilePath, ""))
                        .StackOnLevel = cmm.ConvertStrToShort(cmm.INI_Read("Tiles", "Tile_" & I & "_tStackOnLevel", FilePath, ""))
                        ' The colour is saved as an OLE colour integer and converted back with
                        ' ColorTranslator.FromOle.
                        .ButtonColor = ColorTranslator.FromOle(cmm.ConvertStrToInt(cmm.INI_Read("Tiles", "Tile_" & I & "_tColor", FilePath, "")))
                        .ACADColor = cmm.INI_Read("Tiles", "Tile_" & I & "_tColor_ACAD", FilePath, "")

                        .sifData.PD = cmm.INI_Read("Tiles", "Tile_" & I & "_tPD", FilePath, "")
                        .sifData.PL = cmm.INI_Read("Tiles", "Tile_" & I & "_tPL", FilePath, "")
                        .sifData.WT = cmm.INI_Read("Tiles", "Tile_" & I & "_tWT", FilePath, "")
                        .sifData.PZ = cmm.INI_Read("Tiles", "Tile_" & I & "_tPZ", FilePath, "")
                        .sifData.IM = cmm.INI_Read("Tiles", "Tile_" & I & "_tIM", FilePath, "")
                        .sifData.CG = cmm.INI_Read("Tiles", "Tile_" & I & "_tCG", FilePath, "")
                        .sifData.VO = cmm.INI_Read("Tiles", "Tile_" & I & "_tVO", FilePath, "")

                        .TileON_Counter = cmm.ConvertStrToInt(cmm.INI_Read("Tiles", "Tile_" & I & "_tONCounter", FilePath, ""))
                        .GTable_Counter = cmm.ConvertStrToInt(cmm.INI_Read("Tiles", "Tile_" & I & "_tGtableCounter", FilePath, ""))

                        If .GTable_Counter > 0 Then
                            ReDim .TileON_Level(.GTable_Counter)
                            ' The tile option groups follow the same layout as the panel ones: a
                            ' per-group count array indexed from 1, then (group, option) arrays.
                            lMAX = CInt(.GTable_Counter)
                            For K = 1 To lMAX
                                .TileON_Level(K) = cmm.ConvertStrToInt(cmm.INI_Read("Tiles", "Tile_" & I & "_" & K & "_tONGtableCounter", FilePath, ""))
                            Next
                        End If

                        If .TileON_Counter > 0 Then

                            ' As with panels, each TileON_Level entry must not exceed
                            ' TileON_Counter or the writes below fall outside the arrays.
                            ReDim .sifData.ONs(.GTable_Counter, .TileON_Counter)
                            ReDim .sifData.ODs(.GTable_Counter, .TileON_Counter)
                            ReDim .sifData.OGs(.GTable_Counter, .TileON_Counter)
                            ReDim .sifData.OLs(.GTable_Counter, .TileON_Counter)

                            lMAX = .GTable_Counter
                            For L = 1 To lMAX
                                lMAX2 = .TileON_Level(L)
                                For K = 1 To lMAX2
                                    .sifData.ONs(L, K) = cmm.INI_Read("Tiles", "Tile_" & I & "_" & L & "_" & K & "_tON", FilePath, "")
                                    .sifData.ODs(L, K) = cmm.INI_Read("Tiles", "Tile_" & I & "_" & L & "_" & K & "_tOD", FilePath, "")
                                    .sifData.OGs(L, K) = cmm.INI_Read("Tiles", "Tile_" & I & "_" & L & "_" & K & "_tOG", FilePath, "")
                                    .sifData.OLs(L, K) = cmm.INI_Read("Tiles", "Tile_" & I & "_" & L & "_" & K & "_tOL", FilePath, "")
                                    'Create string containing Tile Options and Descriptions
                                    .TileOptions &= .sifData.ONs(L, K) & " "
                                    .TileOptionDescriptions &= .sifData.ODs(L, K) & " "

                                Next K
                            Next L

                        End If

                        ' Full-height fabric and veneer tiles go through PlaceFullHeightTile;
                        ' every other type is snapped to its saved panel location.
                        If .tType = BRASADEX.TileTypes.FullHeight_Fabric Or .tType = BRASADEX.TileTypes.FullHeight_Veneer Then
                            PlaceFullHeightTile(J, .tType, .PanelLocation, False)

                        Else
                            Call SnapTileIntoPlace(J, .PanelLocation)

                        End If

                        .Visible = True
                        ' Window and Passage tiles also get their back tile placed, after the tile
                        ' has been made visible.
                        If .tType = BRASADEX.TileTypes.Window Or .tType = BRASADEX.TileTypes.Passage Then
                            PlaceGlazeOpenBack(J)
                        End If

                        ' Back tiles never take a Complete value from the file; they are marked
                        ' incomplete and disabled because they are the second half of a window or
                        ' passage.
                        If .tType <> BRASADEX.TileTypes.Window_Back And .tType <> BRASADEX.TileTypes.Passage_Back Then
                            .Complete = cmm.ConvertStrToBool(cmm.INI_Read("Tiles", "Tile_" & I & "_tComplete", FilePath, ""))
                        Else
                            'Set opening Back to false...this is the 2nd tile of a Window/Passage
                            .Complete = False
                            .Enabled = False
                        End If

                    End With
                End If
            Next I

            'UPDATE COLORS
            For I = 1 To 10
                ColorColor(I) = ColorTranslator.FromOle(cmm.ConvertStrToInt(cmm.INI_Read("Color", "Color_" & I & "_Color", FilePath, "")))
                ColorText(I) = cmm.INI_Read("Color", "Color_" & I & "_Text", FilePath, "")
            Next

            'UPDATE NOTES
            For J = 0 To 2
                Text_Note(J) = cmm.INI_Read("Notes", "Notes_" & J, FilePath, "")
            Next

            newType = False

            ' FileOpened is what FileAlreadOpen checks before a second open of the same name.
            FileOpened = True

            typeChanged = False

            'Hightlight the loaded file in the list
            cmm.HightlightPanelTypeList(lstTypesList, ".pty", strPanelTypeName)

            Return True

        Catch ex As Exception
            ' Any read, conversion or placement error ends here with False, so
            ' OpenPanelTypeSelected clears cboTypes.
            MsgBox(ex.Message, MsgBoxStyle.Information, "Open File - Error")
            Return False
        End Try

    End Function


    ''' <summary>
    ''' Returns True, after a message, only when a file is open and fileName equals strPanelTypeName
    ''' plus ".pty"; every other path returns the default False.
    ''' </summary>
    Private Function FileAlreadOpen(ByVal fileName As String) As Boolean

        If FileOpened = True Then
            If fileName = strPanelTypeName & ".pty" Then
                MsgBox("File already opened", vbInformation, "Open File")
                Return True
            Else
            End If
        Else
        End If
    End Function

    ''' <summary>
    ''' Opens the list entry under the cursor. PicturePanelType runs only after a successful load,
    ''' and a failed load blanks the type box.
    ''' </summary>
    Private Sub OpenPanelTypeSelected()
        Dim ind As Integer
        Dim selFile As String
        Dim PathPTY As String

        ind = lstTypesList.SelectedIndex

        If ind >= 0 Then
            selFile = CStr(lstTypesList.Items(ind))
            ' List entries are file names, so the path is the project folder, a backslash and the
            ' name, e.g. a project path plus "\" plus "A.pty".
            PathPTY = strTheProjectPath & "\" & selFile
            ' FileAlreadOpen is checked before Load_PTY, so re-opening the loaded file never
            ' clears the form.
            If FileAlreadOpen(selFile) Then
                Exit Sub
            End If

            'Retrieve the PTY file here
            If Load_PTY(PathPTY) Then
                ' DoEvents lets pending form messages run before the panel picture is drawn.
                Application.DoEvents()
                PicturePanelType()
            Else
                cboTypes.Text = ""
            End If
        Else
            ' SelectedIndex is -1 when nothing is selected, which only gives this prompt.
            MsgBox("Please select a panel type to open.")
        End If
    End Sub

    Private Sub lstTypesList_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstTypesList.DoubleClick
        OpenPanelTypeSelected()
    End Sub

    ''' <summary>
    ''' Counts the selected list entries and records each one at its own list position in
    ''' SelectedTypes. Unselected positions stay Nothing, e.g. five items with 1 and 3 selected
    ''' return 2 and fill only SelectedTypes(1) and (3).
    ''' </summary>
    Private Function MultiselectedIndex() As Integer
        Dim i, cnt As Integer

        ' SelectedTypes is resized to the full list on every call, discarding earlier contents;
        ' for an empty list the upper bound is -1, which gives an empty array and a count of 0.
        ReDim SelectedTypes(lstTypesList.Items.Count - 1)

        For i = 0 To lstTypesList.Items.Count - 1
            If lstTypesList.GetSelected(i) = True Then
                cnt += 1
                SelectedTypes(i) = CStr(lstTypesList.Items(i))
            End If
        Next
        Return cnt
    End Function


#End Region
End Class
