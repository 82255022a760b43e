' Writes one SIF text file per cabinet width that WidthOK accepts, listing the visible panels and
' placed tiles as key=value lines. For each width, every item gets a full part number from
' FindPartNumber_Full. Its option string is then passed through cPriceLine, and the resulting
' price line is stored back on the panel or tile before its PD, PL and option lines are written.
' ListPriceTotal sums list prices within one file, is written as the TL line, and is reset before
' the next width. File number 1 is shared by every open and close, so it is closed before
' reopening and again on error.
Option Explicit On

Imports PBComm
Imports DragButton.PBDragButton
Imports System.IO

Partial Public Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

    'Globals for this form

    Private Function Save_SIF(ByVal FilePath As String) As Boolean
        Dim I As Short
        Dim TileString As String
        ' Holds the width plus type text only when bool_TAG4 is set; otherwise every file gets an
        ' empty T4 value.
        Dim stringForTag4 As String = ""      '-For Tag 4  column   'Cabinet Box column
        Dim strTempONs As String = ""


        Dim strFileName As String


        Try


            'Replace existing file with same Name
            If cmm.ReplaceExistingFile = True Then
                ' Deletes the files for widths 12, 18, 24, 30, 36, 42, 48 and 60 whether or not
                ' WidthOK would accept them; 54 is skipped here.
                For N As Integer = 12 To 60 Step 6
                    If Not N = 54 Then
                        TileString = FilePath & "\" & N & cboTypes.Text & ".sif"  'each width has a different file.
                        If Dir(TileString) <> "" Then Kill(TileString)
                    End If
                Next
            End If

            For Width As Integer = 12 To 60 Step 6
                If WidthOK(Width, 0) Then

                    If bool_TAG4 Then stringForTag4 = Width & cboTypes.Text

                    'File name
                    strFileName = FilePath & "\" & Width & cboTypes.Text & ".sif"

                    'kill existing files with same name.
                    If FilePath = "" Then
                        ' The empty-path check runs at the first accepted width, before any file
                        ' is opened, so it returns False without writing anything.
                        MsgBox("No file path specified to save to.", MsgBoxStyle.Exclamation, "  No Save Path Specified")
                        Save_SIF = False
                        Exit Function
                    End If

                    If Dir(strFileName) <> "" Then Kill(strFileName)


                    ' Closes file number 1 in case an earlier call left it open, since FileOpen
                    ' fails on a number already in use.
                    FileClose(1)

                    FileOpen(1, strFileName, OpenMode.Output)


                    ' The ST line comes from the first panel once per file, whether or not that
                    ' panel is visible.
                    PrintLine(1, "ST=" & cPanel(0).TypeDescription)
                    ' Only panels whose Insidepanel control is visible are written, each as its
                    ' own block of lines.
                    For i1 As Short = 0 To 2  'to the number of panels on screen
                        If Insidepanel(i1).Visible Then
                            PrintLine(1, "PN=" & FindPartNumber_Full(cPanel(i1).PartNumber, Width))
                            strTempONs = cPanel(i1).FrameOptions
                            ' The option string must be loaded into cPriceLine before
                            ' PriceLineInfo runs, and getPL is read afterwards; the result is
                            ' stored on the panel for later use.
                            cPriceLine.OptionsPassIntoPriceLineInfo(strTempONs, cPanel(i1).FrameON_Counter)
                            cPriceLine.PriceLineInfo(FindPartNumber_Full(cPanel(i1).PartNumber, Width), CatalogCode, strTempONs, runInsideProjectSpec)
                            cPanel(i1).panelPriceLine = cPriceLine.getPL
                            ' An empty PL is skipped so a blank price is not converted and added
                            ' to the file total.
                            If cPanel(i1).panelPriceLine.PL <> "" Then ListPriceTotal += cmm.ConvertStrToDbl((cPanel(i1).panelPriceLine.PL))
                            PrintLine(1, "PD=" & cPanel(i1).panelPriceLine.PD)
                            PrintLine(1, "PL=" & cPanel(i1).panelPriceLine.PL)

                            PrintLine(1, "MC=" & MC)

                            PrintLine(1, "QT=1")

                            PrintLine(1, "T3=" & strTag3)

                            PrintLine(1, "T4=" & stringForTag4)
                            PrintLine(1, "T5=" & ConvertPanelTypeToString(cPanel(i1).Type))


                            PrintLine(1, "WT=" & cPanel(i1).sifData.WT)      'weight
                            PrintLine(1, "PZ=" & cPanel(i1).sifData.PZ)      'Perimeter
                            PrintLine(1, "IM=" & cPanel(i1).sifData.IM)      'Image
                            PrintLine(1, "CG=" & cPanel(i1).sifData.CG)      'Width of Cut glass
                            PrintLine(1, "VO=" & cPanel(i1).sifData.VO)      'Opening

                            ' Each option with a non-blank code is written as four lines (ON, OD,
                            ' OG, OL), and its list price is also added to the file total.
                            If cPanel(i1).panelPriceLine.ON_Count > 0 Then
                                For iON As Integer = 0 To cPanel(i1).panelPriceLine.ON_Count - 1
                                    If cPanel(i1).panelPriceLine.ONs(iON).Trim <> "" Then    '- Reject options without a value
                                        PrintLine(1, "ON" & "=" & cPanel(i1).panelPriceLine.ONs(iON))
                                        PrintLine(1, "OD" & "=" & cPanel(i1).panelPriceLine.ODs(iON))
                                        PrintLine(1, "OG" & "=" & cPanel(i1).panelPriceLine.OGs(iON))
                                        PrintLine(1, "OL" & "=" & cPanel(i1).panelPriceLine.OLs(iON))
                                        If cPanel(i1).panelPriceLine.OLs(iON) <> "" Then ListPriceTotal += cmm.ConvertStrToDbl(cPanel(i1).panelPriceLine.OLs(iON))
                                    End If
                                Next
                            End If

                        End If

                    Next

                    ' Scans tiles 0 through nMaxTiles inclusive, writing only placed tiles and
                    ' leaving out the Window_Back and Passage_Back types.
                    For I = 0 To nMaxTiles
                        With cTile(I)
                            If .Placed Then
                                If .tType <> BRASADEX.TileTypes.Window_Back And .tType <> BRASADEX.TileTypes.Passage_Back Then
                                    PrintLine(1, "PN=" & FindPartNumber_Full(.PartNumber, Width))
                                    strTempONs = .TileOptions
                                    cPriceLine.OptionsPassIntoPriceLineInfo(strTempONs, .TileON_Counter)
                                    cPriceLine.PriceLineInfo(FindPartNumber_Full(.PartNumber, Width), CatalogCode, strTempONs, runInsideProjectSpec)
                                    .PriceLine = cPriceLine.getPL
                                    If .PriceLine.PL <> "" Then ListPriceTotal += cmm.ConvertStrToDbl(.PriceLine.PL)
                                    PrintLine(1, "PD=" & .PriceLine.PD)
                                    PrintLine(1, "PL=" & .PriceLine.PL)

                                    PrintLine(1, "MC=" & MC)

                                    PrintLine(1, "QT=1")

                                    PrintLine(1, "T3=" & strTag3)

                                    PrintLine(1, "T4=" & stringForTag4)

                                    If bool_TAG5_IsColor Then
                                        PrintLine(1, "T5=" & FindTileColorLabel(.ButtonColor, I))

                                    Else
                                        If .PanelLocation = DragButton.PBDragButton.PanelLocations.Inside Then
                                            PrintLine(1, "T5=" & cboTypes.Text & "I" & CStr(.Level))
                                        Else
                                            PrintLine(1, "T5=" & cboTypes.Text & "O" & CStr(.Level))
                                        End If

                                    End If


                                    PrintLine(1, "WT=" & .sifData.WT)         'weight
                                    PrintLine(1, "PZ=" & .sifData.PZ)         'Perimeter
                                    PrintLine(1, "IM=" & .sifData.IM)         'Image
                                    PrintLine(1, "CG=" & .sifData.CG)         'Width of Cut glass
                                    PrintLine(1, "VO=" & .sifData.VO)         'Opening

                                    If .PriceLine.ON_Count > 0 Then
                                        For oni As Integer = 0 To .PriceLine.ON_Count - 1
                                            If .PriceLine.ONs(oni).Trim <> "" Then    '- Reject options without a value
                                                PrintLine(1, "ON" & "=" & .PriceLine.ONs(oni))
                                                PrintLine(1, "OD" & "=" & .PriceLine.ODs(oni))
                                                PrintLine(1, "OG" & "=" & .PriceLine.OGs(oni))
                                                PrintLine(1, "OL" & "=" & .PriceLine.OLs(oni))
                                                If .PriceLine.OLs(oni) <> "" Then ListPriceTotal += cmm.ConvertStrToDbl(.PriceLine.OLs(oni))
                                            End If
                                        Next
                                    End If
                                End If
                            End If
                        End With
                    Next

                    ' TL is the sum of all part and option list prices in this width's file;
                    ' resetting it makes the next width start from zero.
                    PrintLine(1, "TL=" & ListPriceTotal.ToString())
                    ListPriceTotal = 0
                    FileClose(1)
                End If
            Next
        Catch ex As Exception
            ' On any exception, file number 1 is closed and the error is shown, then False is
            ' returned; files already finished for earlier widths stay on disk.
            FileClose(1)
            MsgBox(ex.Message, MsgBoxStyle.Information, "Saving sif Files  - Error")
            Save_SIF = False
            Exit Function
        End Try


        ' True is reached only after every width from 12 to 60 has been processed without an
        ' exception.
        Save_SIF = True


    End Function

End Class
