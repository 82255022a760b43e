' Writes the current panel design to an MSB text file of INI-style sections: a [Global] header,
' then one [Sym_n] section per symbol listing its components, with eleven [Attr_n_k] sections
' after each 2D symbol. Every width that passes WidthOK gets a 2D symbol followed by a 3D symbol,
' so symbol indices alternate 2D/3D and the width only advances after a 3D symbol. The component
' and attribute helpers are called in the middle of each section while file number 1 is open. The
' 3D tile components rely on the inside/outside tile lookup done at the start.
Option Strict Off
Option Explicit On

Imports C1.Win.C1Command

Imports PBPrint.PrintForm


Partial Public Class frmPanelBuilder

    Inherits System.Windows.Forms.Form

#Region "Save Files"

    ''' <summary>
    ''' Needs a non-empty path. Any exception is shown in a message box instead of being rethrown,
    ''' and the file is closed.
    ''' </summary>
    Private Sub Save_MSB(ByVal FilePath As String)

        Try

            ' Runs before the path check, so it runs even when nothing is saved. The tile loop
            ' below reads boolFoundInside, boolFoundOutside, intTileInside and intTileOutside.
            FindInsideOutsideTiles()

            If FilePath = "" Then
                MsgBox("No file path specified to save to.", MsgBoxStyle.Exclamation, "  No Save Path Specified")
                Exit Sub
            End If

            ' Removes any existing file at the path before it is reopened for output.
            If Dir(FilePath) <> "" Then Kill(FilePath)

            ' Frees file number 1 in case an earlier run left it open.
            FileClose(1)
            FileOpen(1, FilePath, OpenMode.Output)


            Dim t As Integer = 0

            Dim intLCV As Integer

            Dim sglHWD As Double

            Dim intSW As Integer   ' Symbol width  
            ' Counts the usable widths among 12, 18, ..., 60. That is nine candidates, so t is at
            ' most 9.
            For i As Integer = 12 To 60 Step 6
                If WidthOK(i, 0) Then t += 1
            Next
            ' Each usable width produces two symbols, one 2D and one 3D. For example, 3 usable
            ' widths give NumSym=6.
            t = t * 2
            Dim intTotalSymbol As Integer = t

            ' Starts at the smallest width that passes WidthOK.
            For i As Integer = 12 To 60 Step 6
                If WidthOK(i, 0) Then
                    intSW = i

                    Exit For
                End If
            Next

            ' This fixed depth feeds PD, the W2 corner, the tile insertion points and the text
            ' placement.
            sglHWD = 3.0

            PrintLine(1, "[Global]")
            PrintLine(1, "NumSym=" & t)
            PrintLine(1, "IF=TC")
            PrintLine(1, "TY=" & Trim(cboTypes.Text))
            PrintLine(1, "MF=" & MC)
            PrintLine(1, "SS= ")
            PrintLine(1, "SL=" & "-TCSMT.SYL")

            Dim strType As String
            Dim intNC As Integer
            Dim sAttr As Short
            Dim intLCV2 As Short
            Dim sI2 As Integer
            Dim intComp As Integer

            For intLCV = 1 To intTotalSymbol
                sI2 = intLCV
                ' Odd indices are 2D and even indices are 3D. With widths 12 and 18 usable,
                ' symbols 1 and 2 use 12 and symbols 3 and 4 use 18. Only 2D symbols declare 11
                ' attributes.
                If intLCV Mod 2 = 0 Then
                    strType = "3D"
                    intNC = Component3D()
                    sAttr = 0

                Else
                    strType = "2D"
                    intNC = Component2D()
                    sAttr = 11
                End If

                ' If the current width fails WidthOK, the section is skipped but intLCV still
                ' advances, so that symbol number is left unwritten.
                If WidthOK(intSW, 0) Then
                    PrintLine(1, "")
                    PrintLine(1, "[Sym_" & sI2 & "]")
                    PrintLine(1, "NumComp=" & intNC)
                    PrintLine(1, "NumAttr=" & sAttr)
                    PrintLine(1, "ST=" & strType.Substring(0))
                    PrintLine(1, "PW=" & intSW)
                    PrintLine(1, "PD=" & sglHWD)
                    PrintLine(1, "W1=-6,-6")
                    ' + binds tighter than &, so the sums are added before joining. For intSW=12
                    ' this line is W2=18,18.
                    PrintLine(1, "W2=" & intSW + 6 & "," & sglHWD + 15)
                    If strType = "2D" Then
                        ' The block name is width plus type text, for example 12 followed by the
                        ' trimmed type. The 3D name adds "-3".
                        PrintLine(1, "BL=" & intSW.ToString & Trim(cboTypes.Text))
                    Else
                        PrintLine(1, "BL=" & intSW.ToString & Trim(cboTypes.Text) & "-3")
                    End If
                    PrintLine(1, "IP=0,0,0")

                    If strType = "2D" Then
                        intComp = 1
                        Call WriteSymbol_2D(intComp, sI2, intSW, ConvertPanelTypeToString(cPanel(0).Type), Symbol2DName(0, intSW.ToString, True), "Panel_201-001")

                        ' The 2D symbol adds a component for each visible stacked panel 1 and 2,
                        ' numbering them after panel 0.
                        If cPanel(0).StackOnCount > 0 Then
                            For j As Integer = 1 To 2
                                If cPanel(j).Visible Then
                                    intComp += 1
                                    Call WriteSymbol_2D(intComp, sI2, intSW, ConvertPanelTypeToString(cPanel(j).Type), Symbol2DName(j, intSW.ToString, True), "Panel_201-001")
                                End If
                            Next
                        End If
                    Else
                        intComp = 1
                        Call WriteSymbol_3D(intComp, sI2, intSW, ConvertPanelTypeToString(cPanel(0).Type), 0, "0,0,0", Symbol3DName(0, intSW.ToString, True), "Panel_201-001")

                        ' In 3D, stacked panels are raised on Z by StackOnIPZ. The first stacked
                        ' panel uses (True, False) and the second uses (False, True).
                        If cPanel(0).StackOnCount = 1 Then
                            intComp += 1
                            Call WriteSymbol_3D(intComp, sI2, intSW, ConvertPanelTypeToString(cPanel(1).Type), 0, "0,0," & StackOnIPZ(True, False), Symbol3DName(1, intSW.ToString, True), "Panel_201-001")
                        ElseIf cPanel(0).StackOnCount = 2 Then

                            For sCount As Integer = 1 To 2
                                intComp += 1
                                If sCount = 1 Then
                                    Call WriteSymbol_3D(intComp, sI2, intSW, ConvertPanelTypeToString(cPanel(sCount).Type), 0, "0,0," & StackOnIPZ(True, False), Symbol3DName(sCount, intSW.ToString, True), "Panel_201-001")
                                Else
                                    Call WriteSymbol_3D(intComp, sI2, intSW, ConvertPanelTypeToString(cPanel(sCount).Type), 0, "0,0," & StackOnIPZ(False, True), Symbol3DName(sCount, intSW.ToString, True), "Panel_201-001")
                                End If
                            Next

                        End If


                        ' Walks 16 tile positions. Each found tile becomes the next component, and
                        ' its component number is also built into its name.
                        For y As Integer = 1 To 16
                            If boolFoundInside(y) Then
                                With cTile(intTileInside(y))
                                    ' Inside tiles of type Window_Back or Passage_Back are left
                                    ' out. Outside tiles have no such filter.
                                    If (.tType <> BRASADEX.TileTypes.Window_Back) And (.tType <> BRASADEX.TileTypes.Passage_Back) Then
                                        intComp += 1
                                        Call WriteSymbol_3D(intComp, sI2, intSW, "In_Tile_" & intComp, 0, TileInsertionPoint_3D(intSW, sglHWD, NewHeights(.Level, .tHeight)), Symbol3DName(intTileInside(y), intSW.ToString, False), FindTileColorLabel(.ButtonColor, intTileInside(y)) & "-" & .ACADColor)
                                    End If
                                End With
                            End If
                            If boolFoundOutside(y) Then
                                With cTile(intTileOutside(y))
                                    intComp += 1
                                    ' Outside tiles are inserted rotated 180 instead of 0.
                                    Call WriteSymbol_3D(intComp, sI2, intSW, "Out_Tile_" & intComp, 180, TileInsertionPoint_3D(intSW, sglHWD, NewHeights(.Level, .tHeight)), Symbol3DName(intTileOutside(y), intSW.ToString, False), FindTileColorLabel(.ButtonColor, intTileOutside(y)) & "-" & .ACADColor)
                                End With
                            End If

                        Next
                        ' The width steps by 6 only after a 3D symbol, so the next 2D/3D pair gets
                        ' the next width. A step to 54 jumps to 60, and at 60 the width stays put.
                        If intSW < 60 Then
                            intSW = (intSW + 6)

                            If intSW = 54 Then intSW = 60

                        End If
                    End If

                    If strType = "2D" Then
                        'print attribute information


                        For intLCV2 = 1 To 11
                            PrintLine(1, "")
                            PrintLine(1, "[Attr_" & sI2 & "_" & intLCV2 & "]")

                            ' Attributes 1, 2 and 4–7 get the small hidden style (VI=0). Attribute
                            ' 3 gets the visible 6-high text style. Attributes 8–11 write no LC,
                            ' TH, TW or VI lines.
                            If intLCV2 = 1 Or intLCV2 = 2 Or intLCV2 = 4 Or intLCV2 = 5 Or intLCV2 = 6 Or intLCV2 = 7 Then
                                PrintLine(1, "LC=Specattr-003")
                                PrintLine(1, "TH=0.7171")
                                PrintLine(1, "TW=0.625")
                                PrintLine(1, "VI=0")
                            ElseIf intLCV2 = 3 Then
                                PrintLine(1, "LC=Pnltext_221-007")
                                PrintLine(1, "TH=6")
                                PrintLine(1, "TW=0.5")
                                PrintLine(1, "VI=1")

                            End If

                            Dim sX As Short = 0
                            Dim sY As Short = 0
                            Dim sJ As Short = 0

                            ' sX, sY and sJ start at 0. Whatever they hold after this call is
                            ' written as TP, joined by commas.
                            TextPlacementLocation(intLCV2, intSW, sglHWD, sX, sY, sJ)

                            Dim XYJ As String = Trim(CStr(sX)) & "," & Trim(CStr(sY)) & "," & Trim(CStr(sJ))

                            PrintLine(1, "TP=" & XYJ)

                            Dim strAT As String
                            Dim strAP As String
                            Dim strAV As String
                            Dim strAJ As String

                            strAT = ""
                            strAP = ""
                            strAV = ""
                            strAJ = ""

                            ' The four strings start empty. Any that FindAttribute leaves unset
                            ' are written as empty values.
                            FindAttribute(intLCV2, strAT, strAP, strAV, strAJ, intSW)




                            PrintLine(1, "AT=" & strAT)
                            PrintLine(1, "AP=" & strAP)
                            PrintLine(1, "AV=" & strAV)
                            PrintLine(1, "AJ=" & strAJ)
                        Next

                    End If

                End If

            Next


        Catch ex As Exception
            ' On failure the file is closed and the cursor is reset. The partly written file stays
            ' on disk.
            MsgBox(ex.Message, MsgBoxStyle.Information, "Saving msb File  - Error")
            Call FileClose(1)
            Me.Cursor = Cursors.Default
        End Try

        ' Reached after success and after a caught error, so file number 1 is closed either way.
        Call FileClose(1)


    End Sub

#End Region

End Class
