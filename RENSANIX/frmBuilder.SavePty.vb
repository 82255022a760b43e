' Writes the current panel builder layout to a sectioned key=value text file and offers checks
' over the twenty tile slots. Save_PTY first settles whether an existing file may be replaced,
' through CommComponent, then writes everything through file number 1 in a fixed order: header,
' optional SIF tag, top trim, up to three panels, tiles, then colors. The keys carry numeric
' prefixes for panel index, tile slot, location and level, so a reader can rebuild the cPanel and
' cTile arrays. CheckIfPanelComplete and the two tile finders only read cTile and the height
' labels, and change nothing.
Imports System.IO
Imports System.Drawing.Color
Imports C1.Win.C1Command
Imports DragButton
Imports PBComm

Partial Public Class frmBuilder
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Returns True only when the whole file was written. It returns False for an empty path, a
    ''' declined overwrite or any exception, and returns the result of SaveAs when the overwrite
    ''' prompt leads there.
    ''' </summary>
    Private Function Save_PTY(ByVal FilePath As String, Optional ByVal oldFile As Boolean = False) As Boolean

        Dim levels, locations As Integer
        Dim pindex As Short

        Try
            ' An empty path stops here with a message, before any existing file is touched or
            ' opened.
            If FilePath = "" Then
                MsgBox("No file path specified to save to.", MsgBoxStyle.Exclamation, "  No Save Path Specified")
                Me.Cursor = Cursors.Default
                Save_PTY = False
                Exit Function
            End If

            ' With ReplaceExistingFile already set, an existing file is deleted without asking.
            ' Otherwise ReplaceExistingFile is read again after the prompt, and that second check
            ' chooses between deleting the file and handing off to SaveAs.
            If CommComponent.ReplaceExistingFile Then
                If File.Exists(FilePath) Then Kill(FilePath)
            Else
                If File.Exists(FilePath) Then
                    If CommComponent.ConfirmFileOverwrite(strPanelTypeName, STITLE) Then
                        If CommComponent.ReplaceExistingFile Then
                            'replace file by deleting the current contents because of the number of allowed panels and
                            'tiles, it is easier to just delete it than delete what is not being saved.
                            Kill(FilePath)
                        Else
                            ' SaveAs does the writing on this path, so this call writes nothing
                            ' itself and passes on whatever SaveAs returns.
                            Save_PTY = SaveAs()
                            Exit Function
                        End If
                    Else
                        ' Declining leaves the changed flag as it is, because no file was written.
                        Me.Cursor = Cursors.Default
                        Save_PTY = False
                        Exit Function
                    End If
                End If
            End If

            Me.Cursor = Cursors.WaitCursor
            ' Closing file number 1 first releases it if an earlier save left it open, because
            ' FileOpen raises an error on a file number that is already in use.
            FileClose(1)
            FileOpen(1, FilePath, OpenMode.Output)
            PrintLine(1, "[PanelBuilder Info]")
            PrintLine(1, "Name=" & STITLE)
            PrintLine(1, "Version=" & strVersion)
            PrintLine(1, "Location=" & My.Application.Info.DirectoryPath)
            PrintLine(1, "INI Location=" & strPathINI)
            PrintLine(1, "Panel Type=" & strPanelTypeName)       'save this # to remember which panel this is...
            PrintLine(1, "Panel Type Description=" & cPanel(0).TypeDescription)
            If strTag3 <> "" Then
                PrintLine(1, "")
                PrintLine(1, "[SIF Tag 3]")
                PrintLine(1, "Tag 3=" & strTag3)
            End If

            PrintLine(1, "")
            PrintLine(1, "[Panels]")
            PrintLine(1, "Base Height=" & lblBaseHeight.Text)
            PrintLine(1, "Total Height=" & lblTotalHeight.Text)
            PrintLine(1, "Total Stack Height=" & lblStackHeight.Text)

            ' The top trim always comes from cPanel(0) and uses "_tr" keys, which keeps it apart
            ' from panel 0's own "_p" keys under the same 0 prefix.
            PrintLine(1, "pTopTrim=" & cPanel(0).TopCap)
            PrintLine(1, 0 & "_trON_Complete=" & cPanel(0).TopTrimOptionComplete.ToString())
            PrintLine(1, 0 & "_trON_Counter=" & cPanel(0).TopTrimON_Counter.ToString())
            PrintLine(1, 0 & "_trGtable_Counter=" & cPanel(0).TopTrim_Gtable_Counter.ToString())

            ' One level count is written per location so a reader knows how many entries follow.
            ' For example, a counter of 2 with TopTrimON_Level(1)=3 and TopTrimON_Level(2)=1 gives
            ' 0_1_trON_G_Counter=3 and 0_2_trON_G_Counter=1, and later (3+1)×4 = 16 entry lines.
            If cPanel(0).TopTrim_Gtable_Counter > 0 Then
                For levels = 1 To cPanel(0).TopTrim_Gtable_Counter
                    PrintLine(1, 0 & "_" & levels & "_trON_G_Counter=" & cPanel(0).TopTrimON_Level(levels).ToString())
                Next
            End If

            PrintLine(1, 0 & "_trPD=" & cPanel(0).TopTrimOption.PD)
            PrintLine(1, 0 & "_trPL=" & cPanel(0).TopTrimOption.PL)
            PrintLine(1, 0 & "_trWT=" & cPanel(0).TopTrimOption.WT)
            PrintLine(1, 0 & "_trPZ=" & cPanel(0).TopTrimOption.PZ)
            PrintLine(1, 0 & "_trIM=" & cPanel(0).TopTrimOption.IM)
            PrintLine(1, 0 & "_trCG=" & cPanel(0).TopTrimOption.CG)
            PrintLine(1, 0 & "_trVO=" & cPanel(0).TopTrimOption.VO)

            If cPanel(0).TopTrim_Gtable_Counter > 0 Then
                For locations = 1 To cPanel(0).TopTrim_Gtable_Counter
                    For levels = 1 To cPanel(0).TopTrimON_Level(locations)
                        ' Top trim entries are written for every level, including those whose ON
                        ' value is empty, unlike the panel and tile entries below.
                        PrintLine(1, 0 & "_" & locations & "_" & levels & "_trON=" & cPanel(0).TopTrimOption.ONs(locations, levels))
                        PrintLine(1, 0 & "_" & locations & "_" & levels & "_trOD=" & cPanel(0).TopTrimOption.ODs(locations, levels))
                        PrintLine(1, 0 & "_" & locations & "_" & levels & "_trOG=" & cPanel(0).TopTrimOption.OGs(locations, levels))
                        PrintLine(1, 0 & "_" & locations & "_" & levels & "_trOL=" & cPanel(0).TopTrimOption.OLs(locations, levels))
                    Next
                Next
            End If

            ' Every slot writes its Visible line, but only visible panels add their details, so
            ' the loader must treat the detail keys of hidden panels as absent.
            For pindex = 0 To 2
                PrintLine(1, pindex & "_Visible=" & Insidepanel(pindex).Visible)
                If Insidepanel(pindex).Visible Then
                    PrintLine(1, pindex & "_pHeightSTR=" & cPanel(pindex).pHeightSTR)
                    PrintLine(1, pindex & "_pType=" & cPanel(pindex).Type)
                    PrintLine(1, pindex & "_pBeltway=" & cPanel(pindex).Beltway)
                    PrintLine(1, pindex & "_pCover=" & cPanel(pindex).Cover)
                    ' ColorTranslator.ToOle stores the color as an OLE integer. The CAD color is
                    ' written separately as its own value.
                    PrintLine(1, pindex & "_pColor=" & ColorTranslator.ToOle(cPanel(pindex).PanelColor))
                    PrintLine(1, pindex & "_pColor_ACAD=" & cPanel(pindex).PanelACADColor)
                    PrintLine(1, pindex & "_pPartNumber=" & cPanel(pindex).PartNumber)
                    PrintLine(1, pindex & "_pComplete=" & cPanel(pindex).Complete)
                    PrintLine(1, pindex & "_pONCounter=" & cPanel(pindex).FrameON_Counter)
                    PrintLine(1, pindex & "_pGtableCounter=" & cPanel(pindex).GTable_Counter)

                    If cPanel(pindex).GTable_Counter > 0 Then
                        For levels = 1 To cPanel(pindex).GTable_Counter
                            PrintLine(1, pindex & "_" & levels & "_pONGtableCounter=" & cPanel(pindex).FrameON_Level(levels).ToString())
                        Next
                    End If

                    PrintLine(1, pindex & "_pPD=" & cPanel(pindex).sifData.PD)
                    PrintLine(1, pindex & "_pPL=" & cPanel(pindex).sifData.PL)
                    PrintLine(1, pindex & "_pWT=" & cPanel(pindex).sifData.WT)
                    PrintLine(1, pindex & "_pPZ=" & cPanel(pindex).sifData.PZ)
                    PrintLine(1, pindex & "_pIM=" & cPanel(pindex).sifData.IM)
                    PrintLine(1, pindex & "_pCG=" & cPanel(pindex).sifData.CG)
                    PrintLine(1, pindex & "_pVO=" & cPanel(pindex).sifData.VO)

                    If cPanel(pindex).GTable_Counter > 0 Then
                        'save the on bool data if the frame is on
                        For locations = 1 To cPanel(pindex).GTable_Counter
                            For levels = 1 To cPanel(pindex).FrameON_Level(locations)
                                ' Levels with an empty ON value are skipped, so the level count
                                ' written above can be larger than the number of entries. For
                                ' example, FrameON_Level(1)=3 with level 2 empty writes only the
                                ' 0_1_1_* and 0_1_3_* keys.
                                If cPanel(pindex).sifData.ONs(locations, levels) <> "" Then
                                    'in some older files this was the
                                    'only line of code I needed. - but
                                    'now if my typing changes my grids
                                    'register change.
                                    ' this is a quick fix.
                                    If pindex = 0 Then
                                        ' For panel 0, an option in the "Panel Type" group has its
                                        ' in-memory ON value overwritten with the current
                                        ' strPanelTypeName before it is written. Saving therefore
                                        ' changes cPanel(0).sifData, not just the file.
                                        If cPanel(pindex).sifData.OGs(locations, levels) = "Panel Type" Then
                                            cPanel(pindex).sifData.ONs(locations, levels) = strPanelTypeName
                                        End If
                                    End If
                                    PrintLine(1, pindex & "_" & locations & "_" & levels & "_pON=" & cPanel(pindex).sifData.ONs(locations, levels))
                                    PrintLine(1, pindex & "_" & locations & "_" & levels & "_pOD=" & cPanel(pindex).sifData.ODs(locations, levels))
                                    PrintLine(1, pindex & "_" & locations & "_" & levels & "_pOG=" & cPanel(pindex).sifData.OGs(locations, levels))
                                    PrintLine(1, pindex & "_" & locations & "_" & levels & "_pOL=" & cPanel(pindex).sifData.OLs(locations, levels))
                                End If
                            Next
                        Next
                    End If

                End If
            Next

            PrintLine(1, "")
            'any panels that are visible need to save
            PrintLine(1, "[Tiles]")
            ' All twenty slots write a tPlaced line, and only placed tiles add details. Inside the
            ' With block, cTile(pindex) and the dot shorthand refer to the same tile.
            For pindex = 0 To 19

                With cTile(pindex)
                    PrintLine(1, "Tile_" & pindex & "_tPlaced=" & cTile(pindex).Placed)
                    If cTile(pindex).Placed Then
                        PrintLine(1, "Tile_" & pindex & "_tStackOnLevel=" & .StackOnLevel)
                        PrintLine(1, "Tile_" & pindex & "_tColor=" & ColorTranslator.ToOle(.ButtonColor))        'save the #
                        PrintLine(1, "Tile_" & pindex & "_tColor_ACAD=" & .ACADColor)
                        PrintLine(1, "Tile_" & pindex & "_tHeightSTR=" & .HeightSTR)        'save the #
                        PrintLine(1, "Tile_" & pindex & "_tLevel=" & .Level)
                        PrintLine(1, "Tile_" & pindex & "_tLocationSTR=" & .PanelLocation)
                        PrintLine(1, "Tile_" & pindex & "_tPartNumber=" & .PartNumber)

                        PrintLine(1, "Tile_" & pindex & "_tPlace_Left=" & .PlacedLeft)
                        PrintLine(1, "Tile_" & pindex & "_tPlace_Level=" & .PlacedLevel)
                        PrintLine(1, "Tile_" & pindex & "_tPlace_LocationSTR=" & .PlacedLocation)
                        PrintLine(1, "Tile_" & pindex & "_tPlace_Top=" & .PlacedTop)
                        PrintLine(1, "Tile_" & pindex & "_tPlace_Type=" & .Place_Type)

                        PrintLine(1, "Tile_" & pindex & "_tType=" & .Type)
                        PrintLine(1, "Tile_" & pindex & "_tPD=" & .sifData.PD)
                        ' This key is spelled "_tPl", with a lowercase l, unlike "_pPL" and
                        ' "_trPL", so the loader must match this exact spelling.
                        PrintLine(1, "Tile_" & pindex & "_tPl=" & .sifData.PL)
                        PrintLine(1, "Tile_" & pindex & "_tWT=" & .sifData.WT)
                        PrintLine(1, "Tile_" & pindex & "_tPZ=" & .sifData.PZ)
                        PrintLine(1, "Tile_" & pindex & "_tIM=" & .sifData.IM)
                        PrintLine(1, "Tile_" & pindex & "_tCG=" & .sifData.CG)
                        PrintLine(1, "Tile_" & pindex & "_tVO=" & .sifData.VO)
                        PrintLine(1, "Tile_" & pindex & "_tONCounter=" & .TileON_Counter)
                        PrintLine(1, "Tile_" & pindex & "_tGtableCounter=" & .GTable_Counter)
                        PrintLine(1, "Tile_" & pindex & "_tisDefaultBeltPower=" & .isDefaultBeltPower)
                        PrintLine(1, "Tile_" & pindex & "_tTag=" & CStr(.Tag))

                        If .GTable_Counter > 0 Then
                            For levels = 1 To .GTable_Counter
                                PrintLine(1, "Tile_" & pindex & "_" & levels & "_tONGtableCounter=" & .TileON_Level(levels))
                            Next
                        End If


                        If .GTable_Counter > 0 Then
                            'save the on bool data if the frame is on
                            For locations = 1 To .GTable_Counter
                                For levels = 1 To .TileON_Level(locations)
                                    ' Tiles skip empty ON entries the same way panels do, but they
                                    ' get no "Panel Type" substitution.
                                    If .sifData.ONs(locations, levels) <> "" Then
                                        PrintLine(1, "Tile_" & pindex & "_" & locations & "_" & levels & "_tON=" & .sifData.ONs(locations, levels))
                                        PrintLine(1, "Tile_" & pindex & "_" & locations & "_" & levels & "_tOD=" & .sifData.ODs(locations, levels))
                                        PrintLine(1, "Tile_" & pindex & "_" & locations & "_" & levels & "_tOG=" & .sifData.OGs(locations, levels))
                                        PrintLine(1, "Tile_" & pindex & "_" & locations & "_" & levels & "_tOL=" & .sifData.OLs(locations, levels))
                                    End If
                                Next
                            Next
                        End If

                        'save the sif data if the tile is complete
                        PrintLine(1, "Tile_" & pindex & "_tComplete=" & .Complete)
                    End If
                End With
            Next

            ' apparently you can add colors past 10 in pa. But PM Ends on 10 so this code was not saving those then.
            PrintLine(1, "")
            PrintLine(1, "[Color]")
            ' Only indexes 1 to 10 of ColorColor and ColorText are written; index 0 is never
            ' saved.
            For pindex = 1 To 10
                PrintLine(1, "Color_" & pindex & "_Color=" & ColorTranslator.ToOle(ColorColor(pindex)))      ' save the # of the color (29)
                PrintLine(1, "Color_" & pindex & "_Text=" & ColorText(pindex))          'save the color name
            Next
            ' The file is closed before the list refresh and the status message, so the data is
            ' complete on disk by the time the user is told it was saved.
            FileClose(1)
            lstTypesList.Refresh()

            Status_Text_Icon("File saved.", Nothing)
            Me.Cursor = Cursors.Default

            'added because occasionally a file would not save right and I have to figure out where I left off...
        Catch ex As Exception
            ' The error message shows the full exception text. Closing file number 1 here lets the
            ' next save reopen it, but a partly written file stays on disk.
            MsgBox(ex.Message & vbCr & vbCr & ex.ToString, MsgBoxStyle.Information, "Saving pty File  - Error")
            FileClose(1)
            Me.Cursor = Cursors.Default
            Save_PTY = False
            Exit Function
        End Try

        ' Only a Try block that ran to the end without an early exit gets here.
        Save_PTY = True
    End Function

    ''' <summary>
    ''' Estimates the tile capacity from the total height label, less the stack allowances, and
    ''' reports True once the heights of the placed tiles reach it. For example, a total of 66 with
    ''' both stack labels at "0" gives (66-18)/8*2 = 12.
    ''' </summary>
    Private Function CheckIfPanelComplete() As Boolean
        Dim index, PanelHeights_tiles, PlacedHeights_tiles, PanelHeights As Integer

        PanelHeights = CommComponent.ConvertStrToInt(lblTotalHeight.Text)

        ' A non-zero second stack removes 24. For the first stack, "1" removes 16 and any other
        ' non-zero number removes 32, so a total of 98 with stacks "2" and "1" becomes 98-24-16 =
        ' 58.
        If IsNumeric(Me.lblStackNumber_2.Text) And Not lblStackNumber_2.Text = "0" Then PanelHeights = PanelHeights - 24

        If IsNumeric(Me.lblStackNumber_1.Text) And Not lblStackNumber_1.Text = "0" Then
            If Me.lblStackNumber_1.Text = "1" Then
                PanelHeights = PanelHeights - 16
            Else
                PanelHeights = PanelHeights - 32
            End If
        End If

        ' Division with "/" is floating point, and the result is rounded when assigned to the
        ' Integer. For example, a height of 61 gives 43/8*2 = 10.75, which is stored as 11.
        PanelHeights_tiles = (PanelHeights - 18) / 8 * 2

        ' When the needed value is 0, the tile loop is skipped and 0 < 0 is false, so the check
        ' returns True. A height below 18 gives a negative value, which also returns True.
        If (PanelHeights_tiles <> 0) Then

            For index = 0 To 19
                If cTile(index).Placed Then
                    ' Each tile adds its converted height divided by 8, and the sum is rounded on
                    ' every addition. For example, 0 + 12/8 = 1.5 is stored as 2, and tiles of
                    ' height 16 add 2 each, so six of them reach a need of 12.
                    PlacedHeights_tiles = PlacedHeights_tiles + (CInt(ConvertTileHeight_TH_STR(cTile(index).Height)) / 8)
                End If
            Next
        End If

        If PlacedHeights_tiles < PanelHeights_tiles Then
            CheckIfPanelComplete = False
        Else
            CheckIfPanelComplete = True
        End If

    End Function

    ''' <summary>
    ''' Returns True as soon as any placed tile is a LaminateSet. If none is found, the loop ends
    ''' and the function returns the default Boolean value, False.
    ''' </summary>
    Private Function FindPreconfiguredTile() As Boolean
        Dim index As Short
        For index = 0 To 19
            If cTile(index).Placed Then
                If cTile(index).Type = CAPPAD.TileTypes.LaminateSet Then
                    Return True
                End If
            End If
        Next
    End Function
    ''' <summary>
    ''' Works like FindPreconfiguredTile, but the LaminateSet tile must also sit at the Inside panel
    ''' location. Otherwise the function falls through and returns False.
    ''' </summary>
    Private Function PreconfiguredTileInside() As Boolean
        Dim index As Short
        For index = 0 To 19
            If cTile(index).Placed Then
                If cTile(index).Type = CAPPAD.TileTypes.LaminateSet Then
                    If cTile(index).PanelLocation = DragButton.PBDragButton.PanelLocations.Inside Then
                        Return True
                    End If
                End If
            End If
        Next
    End Function
End Class
