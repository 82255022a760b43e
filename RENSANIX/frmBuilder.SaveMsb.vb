' Writes an MSB text file that defines symbols for the panel set up on the form. It starts with a
' [Global] section, then writes [Sym_n] sections in 2D/3D pairs, and each 2D symbol is followed by
' eleven [Attr_n_k] sections. The number of symbols and their widths come from the widths that
' WidthOK accepts in the series 20, 24, 30 … 48. Components are drawn from cPanel (the base panel
' and stack-on panels), from cTile (the inside and outside tile slots) and from the top cap. All
' output goes through VB file number 1, which is opened for output only after any existing file at
' the path has been deleted.
Option Explicit On
Option Strict On

Partial Public Class frmBuilder
    Inherits Form

#Region "Member Variables"

#End Region

#Region "Save MSB"
    ''' <summary>
    ''' An empty path shows a message and returns before any file is touched. Any exception shows
    ''' its message, closes file 1 and restores the default cursor, and whatever was already written
    ''' stays in the file.
    ''' </summary>
    Private Sub Save_MSB(ByVal FilePath As String)
        Dim strPartNumber As String
        Dim strAttribute As String
        Dim strPrompt As String
        Dim strDefaultValue As String

        Dim intXPosition As Short
        Dim intYPosition As Short
        Dim intRotation As Short

        Dim strTextPlacement As String

        Dim sngDepth As Double
        Dim intAttrIndex As Short
        Dim intWidth As Integer

        Dim intCount As Integer
        Dim intNumAttributes As Short
        Dim intNumComp As Short
        Dim intNumSym As Integer

        Dim strType As String

        Dim intii As Integer
        Dim intTempWidth As Integer
        Dim intCompIndex2D As Integer
        Dim intCompIndex3D As Integer
        Dim intNumSymbols As Integer
        Dim intx As Integer
        Dim intzz As Integer

        Try

            ' Runs before anything is written, because the 3D tile loop below reads
            ' boolFoundInside, boolFoundOutside, intTileInside and intTileOutside.
            FindInsideOutsideTiles()

            If FilePath = "" Then
                MsgBox("No file path specified to save to.", MsgBoxStyle.Exclamation, "  No Save Path Specified")
                Exit Sub
            End If

            ' Removes an existing file at the path before it is opened again.
            If Dir(FilePath) <> "" Then
                Kill(FilePath)
            End If

            ' Closes file number 1 first, because FileOpen fails on a file number that is still
            ' open, for example after an earlier save stopped partway.
            FileClose(1)
            FileOpen(1, FilePath, OpenMode.Output)

            'get the number of symbols needed
            intNumSym = 0
            ' Counts accepted widths over the series 18, 24, 30, 36, 42, 48, where 18 is tested as
            ' 20. For example, if WidthOK accepts 20, 24 and 30, the count is 3.
            For intzz = 18 To 48 Step 6
                If intzz = 18 Then
                    intTempWidth = intzz + 2
                Else
                    intTempWidth = intzz
                End If

                If WidthOK(intTempWidth) Then
                    intNumSym = intNumSym + 1
                End If
            Next intzz

            ' The count is doubled because every width gets a 2D symbol and a 3D symbol, so 3
            ' widths give Sym_1 to Sym_6.
            intNumSym = intNumSym * 2

            intNumSymbols = intNumSym

            ' Takes the first accepted width as the starting width. If no width is accepted,
            ' intWidth stays 0 and intNumSym is 0, so no [Sym_] sections are written.
            For intzz = 18 To 48 Step 6
                If intzz = 18 Then
                    intTempWidth = intzz + 2
                Else
                    intTempWidth = intzz
                End If

                If WidthOK(intTempWidth) Then
                    intWidth = intTempWidth
                    Exit For
                End If
            Next intzz

            'based on 201-001 table
            sngDepth = 3

            '[Global]
            PrintLine(1, "[Global]")
            '#Symbols
            PrintLine(1, "NumSym=" & CStr(intNumSym))

            'IF=TC       TANG CAP
            PrintLine(1, "IF=TC")

            'product type
            PrintLine(1, "TY=" & Trim(cboTypes.Text))

            '  ur_blanking_panels or blank_custom_parts    ARCHITECT Organizer
            PrintLine(1, "MF=" & MC)

            'If you want icon on menubar
            PrintLine(1, "SS= ")

            '"L"                The WorkSpace setting for lights
            PrintLine(1, "SL=-TCSMT.SYL")

            For intCount = 1 To intNumSymbols
                intx = intCount

                ' Odd counts are 2D and even counts are 3D. There are at most six widths, so
                ' intNumSymbols is at most 12, and 1 to 11 covers every odd count. The 11
                ' attributes match the attribute loop further down; 3D symbols declare none.
                If intCount = 1 Or intCount = 3 Or intCount = 5 Or intCount = 7 Or intCount = 9 Or intCount = 11 Then
                    strType = "2D"

                    intNumComp = CShort(Component2D())
                    intNumAttributes = 11
                Else
                    strType = "3D"

                    intNumComp = CShort(Component3D())
                    intNumAttributes = 0
                End If

                If WidthOK(intWidth) Then

                    ' Each section is preceded by a blank line. W2 is the width plus 6 and the
                    ' depth plus 15, so width 20 gives W2=26,18.
                    PrintLine(1, "")
                    'this is the name of the symbol (must start with [Sym_)
                    PrintLine(1, "[Sym_" & CStr(intx) & "]")

                    PrintLine(1, "NumComp=" & CStr(intNumComp))

                    PrintLine(1, "NumAttr=" & CStr(intNumAttributes))

                    '2D or 3D
                    PrintLine(1, "ST=" & strType.Substring(0))

                    'PW=20
                    PrintLine(1, "PW=" & CStr(intWidth))

                    'PD=3.0
                    PrintLine(1, "PD=" & CStr(sngDepth))

                    'W1=-6,-6
                    PrintLine(1, "W1=-6,-6")

                    'W2=34.0,18.0
                    PrintLine(1, "W2=" & CStr(intWidth + 6) & "," & CStr(sngDepth + 15))

                    'BL=47-001-20
                    If strType = "2D" Then
                        ' The block name is the width followed by the trimmed type text, and the
                        ' 3D name adds "-3".
                        PrintLine(1, "BL=" & intWidth.ToString() & Trim(cboTypes.Text))
                    Else
                        PrintLine(1, "BL=" & intWidth.ToString() & Trim(cboTypes.Text) & "-3")
                    End If

                    'IP=0,0,0
                    PrintLine(1, "IP=0,0,0")

                    ' Panel 0 is always component 1. Panels 1 and 2 are added only when
                    ' StackOnCount is above 0, and each only if it is Visible. The index grows
                    ' only for panels that are written, so component numbers stay consecutive.
                    If strType = "2D" Then
                        intCompIndex2D = 1
                        WriteSymbol_2D(intCompIndex2D, intx, intWidth, mPanelInfo.ConvertPanelTypeToStirng(0), Symbol2DName(0, intWidth.ToString(), True), "Panel_201-001")

                        If cPanel(0).StackOnCount > 0 Then
                            For intii = 1 To 2

                                If cPanel(intii).Visible Then
                                    intCompIndex2D = intCompIndex2D + 1
                                    WriteSymbol_2D(intCompIndex2D, intx, intWidth, mPanelInfo.ConvertPanelTypeToStirng(intii), Symbol2DName(intii, intWidth.ToString(), True), "Panel_201-001")
                                End If
                            Next intii
                        End If

                    Else
                        ' Panel 0 sits at the origin. A StackOnCount of 1 or 2 stacks that many
                        ' panels, with z from StackOnIPZ: the flags are (True, False) for panel 1
                        ' and (False, True) for panel 2. Any other count adds no stack-on panel.
                        intCompIndex3D = 1
                        WriteSymbol_3D(intCompIndex3D, intx, intWidth, mPanelInfo.ConvertPanelTypeToStirng(0), 0, "0,0,0", Symbol3DName(0, intWidth.ToString(), True), "Panel_201-001")

                        If cPanel(0).StackOnCount = 1 Then
                            intCompIndex3D = intCompIndex3D + 1
                            WriteSymbol_3D(intCompIndex3D, intx, intWidth, mPanelInfo.ConvertPanelTypeToStirng(1), 0, "0,0," & StackOnIPZ(True, False), Symbol3DName(1, intWidth.ToString(), True), "Panel_201-001")
                        ElseIf cPanel(0).StackOnCount = 2 Then
                            For intii = 1 To 2
                                intCompIndex3D = intCompIndex3D + 1
                                If intii = 1 Then
                                    WriteSymbol_3D(intCompIndex3D, intx, intWidth, mPanelInfo.ConvertPanelTypeToStirng(intii), 0, "0,0," & StackOnIPZ(True, False), Symbol3DName(intii, intWidth.ToString(), True), "Panel_201-001")

                                Else
                                    WriteSymbol_3D(intCompIndex3D, intx, intWidth, mPanelInfo.ConvertPanelTypeToStirng(intii), 0, "0,0," & StackOnIPZ(False, True), Symbol3DName(intii, intWidth.ToString(), True), "Panel_201-001")
                                End If
                            Next intii
                        End If

                        ' Walks ten tile slots. Inside tiles are inserted at rotation 0 and
                        ' outside tiles at 180. Default belt-power tiles are skipped, and each
                        ' tile name carries the running component index.
                        For intii = 1 To 10

                            If boolFoundInside(intii) = True Then
                                With cTile(intTileInside(intii))
                                    If .isDefaultBeltPower = False Then
                                        ' 3 Inside tile will include belt power tile 
                                        intCompIndex3D = intCompIndex3D + 1
                                        WriteSymbol_3D(intCompIndex3D, intx, intWidth, "In_Tile_" & CStr(intCompIndex3D), 0, TileInsertionPoint_3D(intWidth, sngDepth, NewHeights(.Level, .TileHeight)), Symbol3DName(intTileInside(intii), intWidth.ToString(), False), FindTileColorLabel(.ButtonColor, intTileInside(intii)) & "-" & .ACADColor)
                                    End If
                                End With
                            End If

                            If boolFoundOutside(intii) = True Then
                                With cTile(intTileOutside(intii))
                                    If .isDefaultBeltPower = False Then
                                        ' 6 Outside tile will include belt power tile 
                                        intCompIndex3D = intCompIndex3D + 1
                                        WriteSymbol_3D(intCompIndex3D, intx, intWidth, "Out_Tile_" & CStr(intCompIndex3D), 180, TileInsertionPoint_3D(intWidth, sngDepth, NewHeights(.Level, .TileHeight)), Symbol3DName(intTileOutside(intii), intWidth.ToString(), False), FindTileColorLabel(.ButtonColor, intTileOutside(intii)) & "-" & .ACADColor)
                                    End If
                                End With
                            End If
                        Next intii

                        ' The top cap is always the last 3D component. It is placed at a z taken
                        ' from the lblTotalHeight text, and its part number gets "_3" appended.
                        intCompIndex3D = intCompIndex3D + 1

                        WriteSymbol_3D(intCompIndex3D, intx, intWidth, "Top Cap" & CStr(intCompIndex3D), 0, "0,0," & lblTotalHeight.Text, FindPartNumber_Full(cPanel(0).TopCapPartnumber, CStr(intWidth)) & "_3", "Panel_201-001")

                        ' The width moves on only after a 3D symbol, so a 2D/3D pair shares one
                        ' width and the 2D attributes below still use it. 20 becomes 24, other
                        ' widths add 6 (for example 30 becomes 36), and 48 stays as it is.
                        If intWidth < 48 Then
                            If intWidth = 20 Then
                                intWidth = intWidth + 4
                            Else
                                intWidth = intWidth + 6
                            End If
                        End If

                    End If

                    If strType = "2D" Then

                        ' Attributes 1, 2 and 4 to 7 are hidden small text on the Specattr-003
                        ' layer, and attribute 3 is visible larger text on Pnltext_221-007.
                        ' Attributes 8 to 11 get no LC, TH, TW or VI lines.
                        For intAttrIndex = 1 To 11
                            PrintLine(1, "")

                            'AT & method of getting AP & AV
                            PrintLine(1, "[Attr_" & CStr(intx) & "_" & CStr(intAttrIndex) & "]")

                            If intAttrIndex = 1 Or intAttrIndex = 2 Or intAttrIndex = 4 Or intAttrIndex = 5 Or intAttrIndex = 6 Or intAttrIndex = 7 Then
                                PrintLine(1, "LC=Specattr-003")
                                PrintLine(1, "TH=0.7171")
                                PrintLine(1, "TW=0.625")
                                PrintLine(1, "VI=0")
                            ElseIf intAttrIndex = 3 Then
                                PrintLine(1, "LC=Pnltext_221-007")
                                PrintLine(1, "TH=6")
                                PrintLine(1, "TW=0.5")
                                PrintLine(1, "VI=1")
                            End If

                            ' Reset for every attribute. After TextPlacementLocation, the three
                            ' values are joined as x,y,rotation for TP.
                            intXPosition = 0
                            intYPosition = 0
                            intRotation = 0

                            'leaders xPos & yPos
                            TextPlacementLocation(intAttrIndex, intWidth, sngDepth, intXPosition, intYPosition, intRotation)

                            strTextPlacement = Trim(CStr(intXPosition)) & "," & Trim(CStr(intYPosition)) & "," & Trim(CStr(intRotation))

                            PrintLine(1, "TP=" & strTextPlacement)

                            ' Cleared for every attribute before FindAttribute, which gets the
                            ' attribute index and width. The prompt is written as AV and the
                            ' default value as AJ.
                            strAttribute = ""
                            strPartNumber = ""
                            strPrompt = ""
                            strDefaultValue = ""

                            FindAttribute(intAttrIndex, strAttribute, strPartNumber, strPrompt, strDefaultValue, intWidth)

                            PrintLine(1, "AT=" & strAttribute)
                            PrintLine(1, "AP=" & strPartNumber)
                            PrintLine(1, "AV=" & strPrompt)
                            PrintLine(1, "AJ=" & strDefaultValue)

                        Next intAttrIndex
                    End If
                End If
            Next intCount

        Catch ex As Exception
            ' The file is closed here and then closed again at the end of the method.
            MsgBox(ex.Message, MsgBoxStyle.Information, "Saving msb File  - Error")
            FileClose(1)
            Me.Cursor = Cursors.Default
        End Try

        ' Closes the file after a normal run. An empty path returns earlier, before the file was
        ' opened.
        FileClose(1)

    End Sub

#End Region

End Class
