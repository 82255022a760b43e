' Saves the current panel layout as a plain-text file of INI-style sections, written in order
' through file number 1. Save_PTY first checks the path and the overwrite setting in cmm, and may
' hand the save to SaveAs. It then writes the program and panel-type info, an optional SIF tag,
' the three inside panels, the placed tiles and a ten-entry color palette. Writing also changes
' in-memory data: on panel 0, any option whose group is "Panel Type" has its name replaced with
' the current panel type name.
Imports PBComm.modConstants.wsColumnEnums
Imports System.IO
Imports PBComm

Partial Public Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

#Region "Declare"

#End Region

#Region "IO"

#Region "Save"

    ''' <summary>
    ''' Returns True once the file is written. Returns False if the path is empty or the overwrite
    ''' is declined. Otherwise returns whatever SaveAs returns when the save is redirected there.
    ''' </summary>
    Private Function Save_PTY(FilePath As String) As Boolean
        Dim d As Short, d1 As Integer
        If FilePath = "" Then
            MsgBox("No file path specified to save to.", MsgBoxStyle.Exclamation, "  No Save Path Specified")
            Me.Cursor = Cursors.Default
            Return False
        End If
        ' When ReplaceExistingFile is already set, an existing file is deleted without asking.
        If cmm.ReplaceExistingFile Then
            If File.Exists(FilePath) Then Kill(FilePath)
        Else
            If File.Exists(FilePath) Then
                If cmm.ConfirmFileOverwrite(strPanelTypeName, STITLE) Then
                    ' ReplaceExistingFile is read again after the confirmation. If the user agreed
                    ' but that setting is still off, the save goes through SaveAs instead of
                    ' overwriting this path.
                    If cmm.ReplaceExistingFile Then
                        Kill(FilePath)
                    Else
                        Return SaveAs()
                    End If
                Else
                    ' Declining leaves the changed flag as it is, because no file was written.
                    Me.Cursor = Cursors.Default
                    Return False
                End If
            End If
        End If

        Me.Cursor = Cursors.WaitCursor
        ' Closing file number 1 first frees the number in case a file was left open on it. Output
        ' mode then creates the file or empties it.
        FileClose(1)
        FileOpen(1, FilePath, OpenMode.Output)
        PrintLine(1, "[PanelBuilder Info]")
        PrintLine(1, "Name=" & STITLE)
        PrintLine(1, "Version=" & strVersion)
        PrintLine(1, "Location=" & My.Application.Info.DirectoryPath)
        PrintLine(1, "INI Location=" & strPathINI)
        PrintLine(1, "Panel Type=" & strPanelTypeName)
        ' The description comes from panel 0 only, even when other panels are visible.
        PrintLine(1, "Panel Type Description=" & cPanel(0).TypeDescription)
        ' The whole [SIF Tag 3] section is left out when the tag is empty.
        If strTag3 <> "" Then
            PrintLine(1, "")
            PrintLine(1, "[SIF Tag 3]")
            PrintLine(1, "Tag 3=" & strTag3)
        End If

        PrintLine(1, "")
        PrintLine(1, "[Panels]")
        ' Heights are stored as the labels' display text, not as numbers.
        PrintLine(1, "Base Height=" & lblBaseHeight.Text)
        PrintLine(1, "Total Height=" & lblTotalHeight.Text)
        PrintLine(1, "Total Stack Height=" & lblStackHeight.Text)
        ' Each of panels 0 to 2 always gets a Visible line. A hidden panel writes nothing more, so
        ' a reader must check Visible before looking for that panel's other keys.
        For d = 0 To 2
            PrintLine(1, d & "_Visible=" & Insidepanel(d).Visible)
            If Insidepanel(d).Visible Then
                PrintLine(1, d & "_pHeightSTR=" & cPanel(d).pHeightSTR)
                PrintLine(1, d & "_pType=" & cPanel(d).Type)
                ' ToOle stores the color as an OLE integer, so reading it back needs
                ' ColorTranslator.FromOle.
                PrintLine(1, d & "_pColor=" & ColorTranslator.ToOle(cPanel(d).PanelColor))
                PrintLine(1, d & "_pColor_ACAD=" & cPanel(d).PanelACADColor)
                PrintLine(1, d & "_pPartNumber=" & cPanel(d).PartNumber)
                PrintLine(1, d & "_pComplete=" & cPanel(d).Complete)
                PrintLine(1, d & "_pONCounter=" & cPanel(d).FrameON_Counter)
                PrintLine(1, d & "_pGtableCounter=" & cPanel(d).GTable_Counter)
                ' One level count is written per group table. For example, a counter of 2 on panel
                ' 1 writes 1_1_pONGtableCounter and 1_2_pONGtableCounter.
                If cPanel(d).GTable_Counter > 0 Then
                    For d1 = 1 To cPanel(d).GTable_Counter
                        PrintLine(1, d & "_" & d1 & "_pONGtableCounter=" & cPanel(d).FrameON_Level(d1).ToString)
                    Next
                End If

                PrintLine(1, d & "_pPD=" & cPanel(d).sifData.PD)
                PrintLine(1, d & "_pPL=" & cPanel(d).sifData.PL)
                PrintLine(1, d & "_pWT=" & cPanel(d).sifData.WT)
                PrintLine(1, d & "_pPZ=" & cPanel(d).sifData.PZ)
                PrintLine(1, d & "_pIM=" & cPanel(d).sifData.IM)
                PrintLine(1, d & "_pCG=" & cPanel(d).sifData.CG)
                PrintLine(1, d & "_pVO=" & cPanel(d).sifData.VO)
                If cPanel(d).GTable_Counter > 0 Then
                    Dim d2, d3 As Integer
                    For d2 = 1 To cPanel(d).GTable_Counter
                        ' The inner loop runs to the level count of that table. Entries with an
                        ' empty name are skipped, so the saved indices can have gaps. For example,
                        ' panel 1, table 2, entry 3 gets the prefix "1_2_3_".
                        For d3 = 1 To cPanel(d).FrameON_Level(d2)
                            If cPanel(d).sifData.ONs(d2, d3) <> "" Then
                                ' This assignment changes panel 0's data in memory, not just the
                                ' file, so the new name remains after the save.
                                If d = 0 Then
                                    If cPanel(d).sifData.OGs(d2, d3) = "Panel Type" Then
                                        cPanel(d).sifData.ONs(d2, d3) = strPanelTypeName
                                    End If
                                End If
                                PrintLine(1, d & "_" & d2 & "_" & d3 & "_pON=" & cPanel(d).sifData.ONs(d2, d3))
                                PrintLine(1, d & "_" & d2 & "_" & d3 & "_pOD=" & cPanel(d).sifData.ODs(d2, d3))
                                PrintLine(1, d & "_" & d2 & "_" & d3 & "_pOG=" & cPanel(d).sifData.OGs(d2, d3))
                                PrintLine(1, d & "_" & d2 & "_" & d3 & "_pOL=" & cPanel(d).sifData.OLs(d2, d3))
                            End If
                        Next
                    Next
                End If
            End If
        Next

        PrintLine(1, "")
        PrintLine(1, "[Tiles]")
        ' Tile indices run from 0 to nMaxTiles inclusive. Unplaced tiles and the Passage_Back and
        ' Window_Back types write no lines at all. Keys use the array index, so tile numbers in
        ' the file can skip.
        For d = 0 To nMaxTiles
            If cTile(d).Placed Then
                With cTile(d)
                    If .tType = BRASADEX.TileTypes.Passage_Back Or
                        .tType = BRASADEX.TileTypes.Window_Back Then Continue For
                    PrintLine(1, "Tile_" & d & "_tPlaced=" & cTile(d).Placed)
                    PrintLine(1, "Tile_" & d & "_tStackOnLevel=" & .StackOnLevel)
                    PrintLine(1, "Tile_" & d & "_tColor=" & ColorTranslator.ToOle(.ButtonColor))
                    PrintLine(1, "Tile_" & d & "_tColor_ACAD=" & .ACADColor)
                    PrintLine(1, "Tile_" & d & "_tHeightSTR=" & .tHeightSTR)
                    PrintLine(1, "Tile_" & d & "_tLevel=" & .Level)
                    PrintLine(1, "Tile_" & d & "_tLocationSTR=" & .PanelLocation)
                    PrintLine(1, "Tile_" & d & "_tPartNumber=" & .PartNumber)
                    PrintLine(1, "Tile_" & d & "_tType=" & .tType)
                    PrintLine(1, "Tile_" & d & "_tPD=" & .sifData.PD)
                    ' The key here is spelled _tPl, unlike the panels' _pPL. Any reader must match
                    ' this exact spelling.
                    PrintLine(1, "Tile_" & d & "_tPl=" & .sifData.PL)
                    PrintLine(1, "Tile_" & d & "_tWT=" & .sifData.WT)
                    PrintLine(1, "Tile_" & d & "_tPZ=" & .sifData.PZ)
                    PrintLine(1, "Tile_" & d & "_tIM=" & .sifData.IM)
                    PrintLine(1, "Tile_" & d & "_tCG=" & .sifData.CG)
                    PrintLine(1, "Tile_" & d & "_tVO=" & .sifData.VO)
                    PrintLine(1, "Tile_" & d & "_tONCounter=" & .TileON_Counter)
                    PrintLine(1, "Tile_" & d & "_tGtableCounter=" & .GTable_Counter)
                    If .GTable_Counter > 0 Then
                        For d1 = 1 To .GTable_Counter
                            PrintLine(1, "Tile_" & d & "_" & d1 & "_tONGtableCounter=" & .TileON_Level(d1))
                        Next
                    End If
                    If .GTable_Counter > 0 Then
                        Dim d2, d3 As Integer
                        For d2 = 1 To .GTable_Counter
                            ' Tile entries follow the same pattern as the panels but use
                            ' TileON_Level for each table's count. No "Panel Type" substitution is
                            ' done for tiles.
                            For d3 = 1 To .TileON_Level(d2)
                                If .sifData.ONs(d2, d3) <> "" Then
                                    PrintLine(1, "Tile_" & d & "_" & d2 & "_" & d3 & "_tON=" & .sifData.ONs(d2, d3))
                                    PrintLine(1, "Tile_" & d & "_" & d2 & "_" & d3 & "_tOD=" & .sifData.ODs(d2, d3))
                                    PrintLine(1, "Tile_" & d & "_" & d2 & "_" & d3 & "_tOG=" & .sifData.OGs(d2, d3))
                                    PrintLine(1, "Tile_" & d & "_" & d2 & "_" & d3 & "_tOL=" & .sifData.OLs(d2, d3))
                                End If
                            Next
                        Next
                    End If
                    ' Complete is written last for each tile, after all of its option entries.
                    PrintLine(1, "Tile_" & d & "_tComplete=" & .Complete)
                End With
            End If
        Next

        PrintLine(1, "")
        PrintLine(1, "[Color]")
        ' Palette entries are numbered 1 to 10. Index 0 of ColorColor and ColorText is not saved.
        For d = 1 To 10
            PrintLine(1, "Color_" & d & "_Color=" & ColorTranslator.ToOle(ColorColor(d)))
            PrintLine(1, "Color_" & d & "_Text=" & ColorText(d))
        Next
        ' Closing the file flushes its contents to disk, so the data is only complete after this
        ' call.
        FileClose(1)

        lstTypesList.Refresh()

        ' The status bar reports success only after the file has been closed.
        Status_Text_Icon("File saved.", Nothing)
        Return True

    End Function

#End Region

#End Region

End Class
