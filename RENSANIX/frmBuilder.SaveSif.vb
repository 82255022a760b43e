' Writes one SIF text file for each allowed panel width and finds tiles that line up vertically
' with a given tile. Save_SIF steps through widths 18 to 48 in steps of 6, with 18 written as 20.
' For each width it writes records for the visible inside panels, the top trim held on cPanel(0)
' and the placed tiles. Each record is priced through PBComm.cPriceLine, and its list prices are
' added to the shared ListPriceTotal before a closing TL line. The two opposite-side finders scan
' the same 20-entry cTile array and return 100 when no tile matches.
Partial Public Class frmBuilder
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Scans all 20 tiles and returns True at the first laminate-set tile whose location is
    ''' laminate_outside. It returns False if no tile has both properties.
    ''' </summary>
    Private Function PreconfiguredTileOutside() As Boolean
        Dim cp_Tile As Short
        PreconfiguredTileOutside = False
        For cp_Tile = 0 To 19
            If cTile(cp_Tile).Type = CAPPAD.TileTypes.LaminateSet Then
                If cTile(cp_Tile).PanelLocation = DragButton.PBDragButton.PanelLocations.laminate_outside Then
                    PreconfiguredTileOutside = True
                    Exit Function
                End If
            End If
        Next
    End Function

    ''' <summary>
    ''' Returns the first other placed tile, in index order, that meets one of three tests against
    ''' tile Index: its top is within 7 units of Index's top, its bottom is within 7 units of
    ''' Index's bottom, or its span lies inside Index's span. Horizontal position is ignored.
    ''' Example: Index has top 100 and bottom 150; a tile at 107–157 matches on its top, while a
    ''' tile at 108–158 fails all three tests. A result of 100 means no match and is outside 0–19.
    ''' </summary>
    Public Function FindPad_OppositeSide_Idx(ByVal Index As Integer) As Integer
        Dim cp_next As Integer
        Dim iT1 As Integer
        Dim iB1 As Integer
        Dim iT2 As Integer
        Dim iB2 As Integer

        For cp_next = 0 To 19
            If cp_next <> Index Then
                If cTile(cp_next).Placed = True Then
                    iT1 = cTile(cp_next).Top
                    iB1 = cTile(cp_next).Top + cTile(cp_next).Height

                    'create a cap pad template around the original pad unit.
                    iT2 = cTile(Index).Top
                    iB2 = cTile(Index).Top + cTile(Index).Height

                    If iT1 > iT2 - 8 And iT1 < iT2 + 8 Then Return cp_next
                    If iB1 > iB2 - 8 And iB1 < iB2 + 8 Then Return cp_next

                    If iT1 >= iT2 And iB1 <= iB2 Then Return cp_next
                End If
            End If
        Next
        Return 100
    End Function

    ''' <summary>
    ''' Same scan as FindPad_OppositeSide_Idx but with a wider tolerance: edges match when within 9
    ''' units. For example, tops of 100 and 109 match here but not there. It also returns 100 when
    ''' nothing matches.
    ''' </summary>
    Public Function FindTile_OppositeSide_Idx(ByVal Index As Integer) As Integer
        Dim cp_next As Integer
        Dim iT1 As Integer
        Dim iB1 As Integer
        Dim iT2 As Integer
        Dim iB2 As Integer

        For cp_next = 0 To 19
            If cp_next <> Index Then
                If cTile(cp_next).Placed = True Then
                    iT1 = cTile(cp_next).Top
                    iB1 = cTile(cp_next).Top + cTile(cp_next).Height

                    iT2 = cTile(Index).Top
                    iB2 = cTile(Index).Top + cTile(Index).Height

                    If iT1 > iT2 - 10 And iT1 < iT2 + 10 Then Return cp_next
                    If iB1 > iB2 - 10 And iB1 < iB2 + 10 Then Return cp_next

                    If iT1 >= iT2 And iB1 <= iB2 Then Return cp_next
                End If
            End If
        Next
        Return 100
    End Function

    ''' <summary>
    ''' Uses file number 1 for every output file. Returns False on an empty FilePath or on any
    ''' exception, and True once every allowed width has been written.
    ''' </summary>
    Private Function Save_SIF(ByVal FilePath As String) As Boolean
        Dim PartCount As Integer

        Dim PanelCount As Short
        Dim CombinedFileName As String

        Dim strInsideOptions As String = ""
        Dim strOutSideTrimOPtions As String = ""
        Dim strAdditionalSpacer As String = ""

        Dim strTag4 As String = ""

        Try
            ' Deletes the file for every width of the current type, including widths WidthOK will
            ' later skip, so that no file is left behind for a width that is no longer allowed.
            ' Dir returns "" for a missing file, and Continue For then skips the Kill call.
            If CommComponent.ReplaceExistingFile Then
                For i As Integer = 18 To 48 Step 6
                    ' Width 18 is stored as part count 20, so file names use 20, 24, 30, 36, 42
                    ' and 48. Example: FilePath "C:\Jobs" with type text "X" gives C:\Jobs\20X.sif
                    ' as the first file.
                    If i = 18 Then
                        PartCount = i + 2
                    Else
                        PartCount = i
                    End If

                    CombinedFileName = FilePath & "\" & PartCount & cboTypes.Text & ".sif"
                    If Dir(CombinedFileName) = "" Then Continue For
                    Kill(CombinedFileName)
                Next
            End If

            For iWidth As Integer = 18 To 48 Step 6
                If iWidth = 18 Then
                    PartCount = iWidth + 2
                Else
                    PartCount = iWidth
                End If
                ' Widths that WidthOK rejects get no file, and none of the writing below runs for
                ' them.
                If WidthOK(PartCount) = False Then Continue For


                ' When bool_TAG4 is False, strTag4 keeps its initial empty value and every T4 line
                ' is written blank.
                If bool_TAG4 = True Then
                    strTag4 = CStr(PartCount) & cboTypes.Text
                End If

                CombinedFileName = FilePath & "\" & PartCount & cboTypes.Text & ".sif"

                ' This check only runs after a width passes WidthOK. If no width passes, the
                ' function returns True without showing this message.
                If FilePath = "" Then
                    MsgBox("No file path specified to save to.", MsgBoxStyle.Exclamation, "  No Save Path Specified")
                    Save_SIF = False
                    Exit Function
                End If


                ' FileClose(1) comes before FileOpen so that number 1 is released even if an
                ' earlier pass left it open. FileOpen on a number that is already open would
                ' raise.
                If Dir(CombinedFileName) <> "" Then Kill(CombinedFileName)
                FileClose(1)
                FileOpen(1, CombinedFileName, OpenMode.Output)

                ' The ST header always comes from cPanel(0), whether or not that panel is visible.
                PrintLine(1, "ST=" & cPanel(0).TypeDescription)

                ' Only panels whose Insidepanel control is visible get a record. Each record is
                ' PN, PD, PL, MC, QT, T3, T4, T5, WT, PZ, IM and CG, then VO and its option lines.
                For PanelCount = 0 To 2
                    If Insidepanel(PanelCount).Visible = True Then
                        PrintLine(1, "PN=" & FindPartNumber_Full(cPanel(PanelCount).PartNumber, CStr(PartCount)))

                        strInsideOptions = cPanel(PanelCount).FrameOptions

                        Dim cpONF As Integer = cPanel(PanelCount).FrameON_Counter
                        ' The options string and counter must be passed in before PriceLineInfo
                        ' runs. getPL then returns that call's result, which is stored on the
                        ' panel for the lines below.
                        PBComm.cPriceLine.OptionsPassIntoPriceLineInfo(strInsideOptions, cpONF)


                        PBComm.cPriceLine.PriceLineInfo(FindPartNumber_Full(cPanel(PanelCount).PartNumber, CStr(PartCount)), CatalogCode, strInsideOptions, runInsideProjectSpec)
                        cPanel(PanelCount).panelPriceLine = PBComm.cPriceLine.getPL
                        ' A blank PL is skipped, so only non-empty prices reach ConvertStrToDbl
                        ' and the running total.
                        If cPanel(PanelCount).panelPriceLine.PL <> "" Then ListPriceTotal += CommComponent.ConvertStrToDbl(cPanel(PanelCount).panelPriceLine.PL)

                        PrintLine(1, "PD=" & cPanel(PanelCount).panelPriceLine.PD)
                        PrintLine(1, "PL=" & cPanel(PanelCount).panelPriceLine.PL)
                        PrintLine(1, "MC=" & MC)
                        PrintLine(1, "QT=1")

                        PrintLine(1, "T3=" & strTag3)

                        PrintLine(1, "T4=" & strTag4)

                        PrintLine(1, "T5=" & ConvertPanelTypeToStirng(PanelCount))
                        PrintLine(1, "WT=" & cPanel(PanelCount).sifData.WT)
                        PrintLine(1, "PZ=" & cPanel(PanelCount).sifData.PZ)
                        PrintLine(1, "IM=" & cPanel(PanelCount).sifData.IM)
                        PrintLine(1, "CG=" & cPanel(PanelCount).sifData.CG)
                        PrintLine(1, "VO=" & cPanel(PanelCount).sifData.VO)

                        ' Options with a blank ON name are skipped entirely, so they get no lines
                        ' and their OL price is not totalled.
                        If cPanel(PanelCount).panelPriceLine.ON_Count > 0 Then
                            For i As Integer = 0 To cPanel(PanelCount).panelPriceLine.ON_Count - 1
                                If cPanel(PanelCount).panelPriceLine.ONs(i).Trim <> "" Then
                                    PrintLine(1, "ON=" & cPanel(PanelCount).panelPriceLine.ONs(i))
                                    PrintLine(1, "OD=" & cPanel(PanelCount).panelPriceLine.ODs(i))
                                    PrintLine(1, "OG=" & cPanel(PanelCount).panelPriceLine.OGs(i))
                                    PrintLine(1, "OL=" & cPanel(PanelCount).panelPriceLine.OLs(i))
                                    If cPanel(PanelCount).panelPriceLine.OLs(i) <> "" Then ListPriceTotal += CommComponent.ConvertStrToDbl(cPanel(PanelCount).panelPriceLine.OLs(i))
                                End If
                            Next
                        End If
                    End If
                Next

                ' Exactly one top trim record is written per file, always from cPanel(0). Unlike
                ' panel records, it writes an empty GC, uses CatalogCode for MC, has no T3 line,
                ' uses a fixed T5 and writes VO before PZ.
                With cPanel(0)
                    PrintLine(1, "PN=" & FindPartNumber_Full(.TopTrimPartNumber, CStr(PartCount)))
                    strOutSideTrimOPtions = .TopTrimOptions

                    Dim cpCON As Integer = .TopTrimON_Counter
                    PBComm.cPriceLine.OptionsPassIntoPriceLineInfo(strOutSideTrimOPtions, cpCON)



                    PBComm.cPriceLine.PriceLineInfo(FindPartNumber_Full(.TopTrimPartNumber, CStr(PartCount)), CatalogCode, strOutSideTrimOPtions, runInsideProjectSpec)
                    .ToptrimPriceLine = PBComm.cPriceLine.getPL
                    If .ToptrimPriceLine.PL <> "" Then ListPriceTotal += CommComponent.ConvertStrToDbl(.ToptrimPriceLine.PL)

                    PrintLine(1, "PD=" & .ToptrimPriceLine.PD)
                    PrintLine(1, "PL=" & .ToptrimPriceLine.PL)
                    PrintLine(1, "GC=")

                    PrintLine(1, "T4=" & strTag4)
                    PrintLine(1, "T5=Top Trim")

                    PrintLine(1, "MC=" & CatalogCode)
                    PrintLine(1, "QT=1")
                    PrintLine(1, "WT=" & .TopTrimOption.WT)
                    PrintLine(1, "VO=" & .TopTrimOption.VO)
                    PrintLine(1, "PZ=" & .TopTrimOption.PZ)
                    PrintLine(1, "IM=" & .TopTrimOption.IM)
                    PrintLine(1, "CG=" & .TopTrimOption.CG)

                    If .ToptrimPriceLine.ON_Count > 0 Then
                        For i As Integer = 0 To .ToptrimPriceLine.ON_Count - 1
                            If .ToptrimPriceLine.ONs(i).Trim <> "" Then
                                PrintLine(1, "ON=" & .ToptrimPriceLine.ONs(i))
                                PrintLine(1, "OD=" & .ToptrimPriceLine.ODs(i))
                                PrintLine(1, "OG=" & .ToptrimPriceLine.OGs(i))
                                PrintLine(1, "OL=" & .ToptrimPriceLine.OLs(i))
                                If .ToptrimPriceLine.OLs(i) <> "" Then ListPriceTotal += CommComponent.ConvertStrToDbl(.ToptrimPriceLine.OLs(i))
                            End If
                        Next
                    End If
                End With

                ' Only tiles that are placed and are not the default belt power get a record. They
                ' are written in array order, 0 to 19.
                For i As Short = 0 To 19
                    With cTile(i)
                        If .Placed = True Then
                            If Not .isDefaultBeltPower Then

                                Dim part As String = FindPartNumber_Full(.PartNumber, CStr(PartCount))

                                PrintLine(1, "PN=" & FindPartNumber_Full(.PartNumber, CStr(PartCount)))
                                strAdditionalSpacer = .TileOptions

                                Dim cpTON As Integer = .TileON_Counter
                                PBComm.cPriceLine.OptionsPassIntoPriceLineInfo(strAdditionalSpacer, cpTON)

                                PBComm.cPriceLine.PriceLineInfo(FindPartNumber_Full(.PartNumber, CStr(PartCount)), CatalogCode, strAdditionalSpacer, runInsideProjectSpec)
                                .PriceLine = PBComm.cPriceLine.getPL
                                If .PriceLine.PL <> "" Then ListPriceTotal += CommComponent.ConvertStrToDbl(.PriceLine.PL)

                                PrintLine(1, "PD=" & .PriceLine.PD)
                                PrintLine(1, "PL=" & .PriceLine.PL)
                                PrintLine(1, "MC=" & MC)
                                PrintLine(1, "QT=1")
                                PrintLine(1, "T3=" & strTag3)
                                PrintLine(1, "T4=" & strTag4)
                                If bool_TAG5_IsColor = True Then
                                    PrintLine(1, "T5=" & FindTileColorLabel(.ButtonColor, i))
                                Else
                                    If .PanelLocation = DragButton.PBDragButton.PanelLocations.laminate_inside Then
                                        PrintLine(1, "T5=" & cboTypes.Text & "I" & CStr(.Level))
                                    Else
                                        PrintLine(1, "T5=" & cboTypes.Text & "O" & CStr(.Level))
                                    End If
                                End If

                                PrintLine(1, "WT=" & .sifData.WT)
                                PrintLine(1, "PZ=" & .sifData.PZ)
                                PrintLine(1, "IM=" & .sifData.IM)
                                PrintLine(1, "CG=" & .sifData.CG)
                                PrintLine(1, "VO=" & .sifData.VO)

                                ' Tile options follow the same rule as panel options: blank ON
                                ' names are dropped and non-empty OL prices are added to the
                                ' total.
                                If .PriceLine.ON_Count > 0 Then
                                    For i1 As Integer = 0 To .PriceLine.ON_Count - 1
                                        If .PriceLine.ONs(i1).Trim <> "" Then
                                            PrintLine(1, "ON=" & .PriceLine.ONs(i1))
                                            PrintLine(1, "OD=" & .PriceLine.ODs(i1))
                                            PrintLine(1, "OG=" & .PriceLine.OGs(i1))
                                            PrintLine(1, "OL=" & .PriceLine.OLs(i1))
                                            If .PriceLine.OLs(i1) <> "" Then ListPriceTotal += CommComponent.ConvertStrToDbl(.PriceLine.OLs(i1))
                                        End If
                                    Next
                                End If
                            End If
                        End If
                    End With
                Next
                'add total tag at the end of sif file.
                PrintLine(1, "TL=" & ListPriceTotal.ToString)
                ' The total is reset after each TL line so that the next width's file starts its
                ' sum from zero.
                ListPriceTotal = 0
                FileClose(1)
            Next

        Catch ex As Exception
            ' Closes file number 1 so it is not left open for the next save. Files already written
            ' for earlier widths stay on disk.
            FileClose(1)
            MsgBox(ex.Message, MsgBoxStyle.Information, "Saving sif Files  - Error")
            Return False
        End Try
        Return True
    End Function
End Class
