' Saves the panel type being edited and supplies the helpers that support the save. SaveFiles
' checks that there is a panel, a project path and a type name. It then writes the .pty file, and
' only if that succeeds does it go on to write the SIF, MSB and bitmap outputs and update the type
' list. The helpers work from the shared cPanel array and from cTile entries 0 to nMaxTiles. They
' count components, test whether a width suits the panel type and its placed tiles, and return
' attribute tags, values and text offsets. The WriteSymbol routines print to file number 1, so the
' caller must open that file before calling them and close it afterwards.
Imports PBComm.cValidation
Imports PBComm.cComm
Imports PBComm.cGlobal
Imports PBComm.cDrawing
Imports PBComm.cFileIO
Imports PBComm.cXLS
Imports System.Math
Imports System.IO
Imports Microsoft.VisualBasic.FileSystem
Partial Public Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

#Region "Save Files ... "
    Private Function SaveFiles() As Boolean

        ' Or evaluates both operands, so cPanel(0) must exist even when its Type is None. Every
        ' early exit below returns before the cursor or the Wait flag is touched, so there is
        ' nothing to restore on these paths.
        If cPanel(0).Type = cOBMEVEXPanel.PanelTypes.None Or Not cPanel(0).Visible Then
            MsgBox("There is currently no type to save.", MsgBoxStyle.Information, "Save File")
            Return False
        End If

        ' The .pty file is written straight into strTheProjectPath, so without a path there is
        ' nowhere to save it.
        If strTheProjectPath = "" Then
            MsgBox("There is currently no project path set." & vbCr & "Save files are saved to the project directory, so can not continue.", MsgBoxStyle.Exclamation, "  No Project Path Specified - Can Not Save")
            Return False
        End If

        If strPanelTypeName = "" Then
            cboTypes.Focus()
            MsgBox("Enter a type name.", MsgBoxStyle.Exclamation, "Save File")
            Return False
        End If

        ' The name is normalised before it is used in any file name. It is written back to the
        ' combo so the user sees the exact name the files are given.
        strPanelTypeName = ValidPanelTypeName(strPanelTypeName)
        cboTypes.Text = strPanelTypeName

        ' The wait cursor and the Wait flag are cleared again at the end of both the success
        ' branch and the failure branch.
        Me.Cursor = Cursors.WaitCursor
        Wait = True
        Status_Text_Icon("Save File..., Please wait.", Nothing)
        ' The .pty result alone decides success. The SIF, MSB and bitmap saves run only after it
        ' succeeds, and their own outcomes do not change the return value.
        If Save_PTY(strTheProjectPath & "\" & strPanelTypeName & ".pty") Then
            Save_SIF(strTheSIFFiles_Dir)
            Save_MSB(strThe3DSym_Dir & "\" & strPanelTypeName & ".msb")

            ' Only the directory and the type name are passed, with no extension, so SavePanelBMP
            ' builds the final file name itself.
            Call SavePanelBMP(IO.Path.Combine(strTheSIFFiles_Dir, strPanelTypeName))

            Dim ThisFile As String = strPanelTypeName & ".pty"

            'Make sure name in type list
            With lstTypesList
                Dim i As Integer
                ' ListBox.FindString does a case-insensitive prefix match, so an existing entry
                ' that starts with the same text is treated as already present.
                If .FindString(ThisFile) < 0 Then .Items.Add(ThisFile)
                ' Every selected row is cleared first, so in a multi-select list the saved type
                ' ends up as the only highlighted entry.
                For i = 0 To lstTypesList.Items.Count - 1
                    If .SelectedIndex = i Then .SetSelected(i, False)
                Next i
                .SelectedIndex = .FindString(ThisFile)
            End With

            ' After a successful save the type is no longer new or changed, and later saves do not
            ' replace existing files unless the flag is set again.
            newType = False

            If typeChanged Then typeChanged = False

            SaveFiles = True
            cmm.ReplaceExistingFile = False
            C1DockingTab.SelectedTab = c1dtpPanelTypes
        Else
            ' On failure the new-type, changed and replace flags are left as they were, so the
            ' user can retry without losing that state.
            Status_Text_Icon("File not saved.", Nothing)
            SaveFiles = False
        End If
        Me.Cursor = Cursors.Default
        Wait = False
    End Function
#End Region


    ''' <summary>
    ''' For each level from 1 to 16 and each side, inside and outside, records the index of a placed
    ''' tile at that level. If several tiles share a level and side, the highest index wins, because
    ''' later tiles overwrite earlier ones. Levels outside 1 to 16 are ignored.
    ''' </summary>
    Private Sub FindInsideOutsideTiles()
        Dim i As Short

        ' Only the found flags are reset. intTileInside and intTileOutside keep old indexes, so
        ' readers must check boolFoundInside or boolFoundOutside before trusting an index. Element
        ' 0 is cleared but never set.
        For i = 0 To 16
            boolFoundInside(i) = False
            boolFoundOutside(i) = False
        Next i

        ' The bound is inclusive, so the tile array needs nMaxTiles + 1 entries.
        For i = 0 To nMaxTiles
            If cTile(i).Placed Then
                If cTile(i).PanelLocation = DragButton.PBDragButton.PanelLocations.Inside Then
                    If cTile(i).Level = 1 Then
                        intTileInside(1) = i
                        boolFoundInside(1) = True
                    ElseIf cTile(i).Level = 2 Then
                        intTileInside(2) = i
                        boolFoundInside(2) = True
                    ElseIf cTile(i).Level = 3 Then
                        intTileInside(3) = i
                        boolFoundInside(3) = True
                    ElseIf cTile(i).Level = 4 Then
                        intTileInside(4) = i
                        boolFoundInside(4) = True
                    ElseIf cTile(i).Level = 5 Then
                        intTileInside(5) = i
                        boolFoundInside(5) = True
                    ElseIf cTile(i).Level = 6 Then
                        intTileInside(6) = i
                        boolFoundInside(6) = True

                    ElseIf cTile(i).Level = 7 Then
                        intTileInside(7) = i
                        boolFoundInside(7) = True
                    ElseIf cTile(i).Level = 8 Then
                        intTileInside(8) = i
                        boolFoundInside(8) = True
                    ElseIf cTile(i).Level = 9 Then
                        intTileInside(9) = i
                        boolFoundInside(9) = True
                    ElseIf cTile(i).Level = 10 Then
                        intTileInside(10) = i
                        boolFoundInside(10) = True
                    ElseIf cTile(i).Level = 11 Then
                        intTileInside(11) = i
                        boolFoundInside(11) = True
                    ElseIf cTile(i).Level = 12 Then
                        intTileInside(12) = i
                        boolFoundInside(12) = True

                    ElseIf cTile(i).Level = 13 Then
                        intTileInside(13) = i
                        boolFoundInside(13) = True
                    ElseIf cTile(i).Level = 14 Then
                        intTileInside(14) = i
                        boolFoundInside(14) = True
                    ElseIf cTile(i).Level = 15 Then
                        intTileInside(15) = i
                        boolFoundInside(15) = True
                    ElseIf cTile(i).Level = 16 Then
                        intTileInside(16) = i
                        boolFoundInside(16) = True
                    End If
                ElseIf cTile(i).PanelLocation = DragButton.PBDragButton.PanelLocations.Outside Then
                    If cTile(i).Level = 1 Then
                        intTileOutside(1) = i
                        boolFoundOutside(1) = True
                    ElseIf cTile(i).Level = 2 Then
                        intTileOutside(2) = i
                        boolFoundOutside(2) = True
                    ElseIf cTile(i).Level = 3 Then
                        intTileOutside(3) = i
                        boolFoundOutside(3) = True
                    ElseIf cTile(i).Level = 4 Then
                        intTileOutside(4) = i
                        boolFoundOutside(4) = True
                    ElseIf cTile(i).Level = 5 Then
                        intTileOutside(5) = i
                        boolFoundOutside(5) = True
                    ElseIf cTile(i).Level = 6 Then
                        intTileOutside(6) = i
                        boolFoundOutside(6) = True

                    ElseIf cTile(i).Level = 7 Then
                        intTileOutside(7) = i
                        boolFoundOutside(7) = True
                    ElseIf cTile(i).Level = 8 Then
                        intTileOutside(8) = i
                        boolFoundOutside(8) = True
                    ElseIf cTile(i).Level = 9 Then
                        intTileOutside(9) = i
                        boolFoundOutside(9) = True
                    ElseIf cTile(i).Level = 10 Then
                        intTileOutside(10) = i
                        boolFoundOutside(10) = True
                    ElseIf cTile(i).Level = 11 Then
                        intTileOutside(11) = i
                        boolFoundOutside(11) = True
                    ElseIf cTile(i).Level = 12 Then
                        intTileOutside(12) = i
                        boolFoundOutside(12) = True

                    ElseIf cTile(i).Level = 13 Then
                        intTileOutside(13) = i
                        boolFoundOutside(13) = True
                    ElseIf cTile(i).Level = 14 Then
                        intTileOutside(14) = i
                        boolFoundOutside(14) = True
                    ElseIf cTile(i).Level = 15 Then
                        intTileOutside(15) = i
                        boolFoundOutside(15) = True
                    ElseIf cTile(i).Level = 16 Then
                        intTileOutside(16) = i
                        boolFoundOutside(16) = True
                    End If
                End If
            End If
        Next i
        ' Lets the form handle pending messages before the caller carries on.
        Application.DoEvents()
    End Sub


#Region "Widths... "
    ''' <summary>
    ''' Applies three tests in order: 54 is always refused, then the rule for the panel type, then
    ''' the rule for each placed tile. Only pIndex picks the panel; the tiles always come from the
    ''' shared cTile array. Example: a System_Door at 42 passes the door rule, but one placed
    ''' Fabric_Filler then fails it, because that tile needs 18.
    ''' </summary>
    Private Function WidthOK(ByVal TheWidth As Integer, Optional ByVal pIndex As Integer = 0) As Boolean
        Dim i As Integer

        If TheWidth = 54 Then Return False

        ' The door branch only ever sets False, so a door width of 42 relies on this starting
        ' value.
        WidthOK = True  'Assume frame can be made of this width

        Select Case cPanel(pIndex).Type
            Case cOBMEVEXPanel.PanelTypes.Filler_Frame, cOBMEVEXPanel.PanelTypes.Filler_Stacker_Frame, cOBMEVEXPanel.PanelTypes.FullHeight_Filler_Stacker_Frame     'If width is anything but 18, then DISABLE
                If TheWidth = 18 Then WidthOK = True Else WidthOK = False
            Case cOBMEVEXPanel.PanelTypes.System_Stacker_Frame, cOBMEVEXPanel.PanelTypes.FullHeight_Stacker_Frame, cOBMEVEXPanel.PanelTypes.Raw_stacker_Frame 'Disable 60" widths
                If TheWidth = 60 Then WidthOK = False Else WidthOK = True
            Case cOBMEVEXPanel.PanelTypes.System_Door, cOBMEVEXPanel.PanelTypes.System_Sliding_Door, cOBMEVEXPanel.PanelTypes.FullHeight_Door                  'Only Widths that are allowed for doors is 42
                If TheWidth <> 42 Then WidthOK = False
            Case Else
                WidthOK = True
        End Select

        ' The tile checks run only if the panel-type check passed, so a width the panel type
        ' refuses can never be accepted by a tile.
        If WidthOK Then
            For i = 0 To nMaxTiles
                If cTile(i).Placed = True Then
                    Select Case cTile(i).tType
                        Case BRASADEX.TileTypes.Perforated_Steel, BRASADEX.TileTypes.Marker, BRASADEX.TileTypes.Slatwall, BRASADEX.TileTypes.PowerAccess_NPPB, _
                             BRASADEX.TileTypes.PowerAccess_PPB, BRASADEX.TileTypes.PowerData_NPPB, BRASADEX.TileTypes.PowerData_PPB
                            Select Case TheWidth
                                ' Example: a Filler_Frame at 18 passes its own rule, but a placed
                                ' Slatwall tile refuses it, because 18 is not one of these five
                                ' widths.
                                Case 24, 30, 36, 42, 48
                                    WidthOK = True
                                Case Else
                                    WidthOK = False
                            End Select
                        Case BRASADEX.TileTypes.Fabric_Filler
                            If TheWidth = 18 Then WidthOK = True Else WidthOK = False
                        Case BRASADEX.TileTypes.Veneer, BRASADEX.TileTypes.Passage, BRASADEX.TileTypes.Window, BRASADEX.TileTypes.BlankPowerData
                            If TheWidth = 60 Then WidthOK = False Else WidthOK = True
                        Case Else
                            WidthOK = True
                    End Select
                    ' A width that one tile refuses stays refused, whatever tile comes later.
                    If Not WidthOK Then Exit For
                End If
            Next i
        End If
    End Function
#End Region

#Region "Write Class Formats... "
    ''' <summary>
    ''' Counts the 2D components: the panel plus one for each stacker frame. Example: a StackOnCount
    ''' of 2 gives 3, and zero or a negative count gives 1.
    ''' </summary>
    Private Function Component2D() As Integer
        Dim i As Integer = 0

        With cPanel(0)
            'My total number of components is based on the number of stacker frames.

            i = 1   'start with panel itself

            If .StackOnCount > 0 Then i += .StackOnCount
        End With

        Return i
    End Function

    ''' <summary>
    ''' Counts the 3D components: the panel, its stacker frames, and each placed tile except
    ''' Window_Back and Passage_Back. Example: a StackOnCount of 1 and three placed tiles, one of
    ''' them a Window_Back, gives 1 + 1 + 2 = 4.
    ''' </summary>
    Private Function Component3D() As Integer
        Dim i As Integer

        With cPanel(0)
            'My total number of components is based on the number of tiles and stacker frames.

            Component3D = 1   'start with panel itself

            If .StackOnCount > 0 Then Component3D += .StackOnCount
        End With

        For i = 0 To nMaxTiles
            If cTile(i).Placed = True Then
                If cTile(i).tType <> BRASADEX.TileTypes.Window_Back And cTile(i).tType <> BRASADEX.TileTypes.Passage_Back Then Component3D += 1
            End If
        Next i
    End Function


#Region "Write 2D CUF File ... "

    ''' <summary>
    ''' Writes one 3D component section to open file 1. The section is headed [Comp_iSym_MyComp] and
    ''' is preceded by a blank line. The layer gets an OBMEVEX3 prefix, the insertion point and
    ''' rotation are passed in, and EX is 0.
    ''' </summary>
    <System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.NoInlining Or System.Runtime.CompilerServices.MethodImplOptions.NoOptimization)>
    Private Sub WriteSymbol_3D(ByVal MyComp As Integer, ByVal iSym As Integer, ByVal iWidth As Integer, ByVal SymType As String, ByVal RT As Short, ByVal iP As String, ByVal SymName As String, ByVal LayerColor As String)

        PrintLine(1, "")
        PrintLine(1, "[Comp_" & iSym & "_" & MyComp & "]")
        PrintLine(1, "CT=3D" & SymType)
        PrintLine(1, "LC=OBMEVEX3" & LayerColor)
        PrintLine(1, "SN=" & SymName)
        PrintLine(1, "IP=" & iP)
        PrintLine(1, "RT=" & RT)
        PrintLine(1, "EX=0")
    End Sub

    ''' <summary>
    ''' Writes one 2D component section in the same layout as the 3D one. Here the layer is used
    ''' exactly as given, the insertion point is fixed at the origin with no rotation, and EX is 1.
    ''' </summary>
    <System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.NoInlining Or System.Runtime.CompilerServices.MethodImplOptions.NoOptimization)>
    Private Sub WriteSymbol_2D(ByVal MyComp As Integer, ByVal iSym As Integer, ByVal iWidth As Integer, ByVal SymType As String, ByVal SymName As String, ByVal LColor As String)

        PrintLine(1, "")
        PrintLine(1, "[Comp_" & iSym & "_" & MyComp & "]")
        PrintLine(1, "CT=2D" & SymType)
        PrintLine(1, "LC=" & LColor)
        PrintLine(1, "SN=" & SymName)
        PrintLine(1, "IP=0,0,0")
        PrintLine(1, "RT=0")
        PrintLine(1, "EX=1")

    End Sub


    ''' <summary>
    ''' Puts the insertion point at the centre of the tile's footprint, at the given height. The /
    ''' operator divides in floating point, so half-widths are not truncated. Example: a width of
    ''' 30, a depth of 2.5 and a height of "12" give "15,1.25,12".
    ''' </summary>
    Private Function TileInsertionPoint_3D(ByVal iWidth As Integer, ByVal iDepth As Double, ByVal tHeight As String) As String

        TileInsertionPoint_3D = iWidth / 2 & "," & iDepth / 2 & "," & tHeight

    End Function

    ''' <summary>
    ''' The index i points into cPanel when isFrame is True and into cTile otherwise, so the caller
    ''' must pass an index that is valid for the chosen array.
    ''' </summary>
    Private Function Symbol2DName(ByVal i As Integer, ByVal width As String, ByVal isFrame As Boolean) As String
        If isFrame Then
            Symbol2DName = FindPartNumber_Full(cPanel(i).PartNumber, width)
        Else
            Symbol2DName = FindPartNumber_Full(cTile(i).PartNumber, width)
        End If
    End Function

    ''' <summary>
    ''' Uses the same lookup as Symbol2DName and adds "_3", so the 2D and 3D names of a part differ
    ''' only by that suffix.
    ''' </summary>
    Private Function Symbol3DName(ByVal i As Integer, ByVal width As String, ByVal isFrame As Boolean) As String
        If isFrame Then
            Symbol3DName = FindPartNumber_Full(cPanel(i).PartNumber, width) & "_3"
        Else
            Symbol3DName = FindPartNumber_Full(cTile(i).PartNumber, width) & "_3"
        End If
    End Function

    ''' <summary>
    ''' Gives the Z for a stacker frame: 0.91 below the top of the panel or panels beneath it.
    ''' Example: heights of "39" and "12" give 38.09 for the first stacker and 50.09 for the second.
    ''' If both flags are set, StackOn1 wins; if neither is set, the result is 0.
    ''' </summary>
    Private Function StackOnIPZ(ByVal StackOn1 As Boolean, ByVal StackOn2 As Boolean) As String
        Dim s As Double

        If StackOn1 Then
            s = cmm.ConvertStrToDbl(cPanel(0).pHeightSTR) - 0.91
        ElseIf StackOn2 Then
            s = cmm.ConvertStrToDbl(cPanel(0).pHeightSTR) + cmm.ConvertStrToDbl(cPanel(1).pHeightSTR) - 0.91
        End If

        StackOnIPZ = s

    End Function

#End Region

    ''' <summary>
    ''' Attribute numbers match FindAttribute: 1 PartNumber, 2 Quantity, 3 InstallText, 4 to 7 OBMEVEX1
    ''' to OBMEVEX4, 8 TYPE, 9 to 11 PST1 to PST3. Any other number leaves X, Y and Z unchanged.
    ''' </summary>
    Private Sub TextPlacementLocation(ByVal iAttribute As Short, ByVal iWidth As Integer, ByVal iDepth As Double, ByRef X As Short, ByRef Y As Short, ByRef Z As Short)

        ' Where to put attributs on the 3D symbols depends on what attribute it is.
        ' The x coordinate is the zero line of the symbol, the outside left of the symbol.
        ' The y coordinate is like the x coordinate.  The zero line is the lower edge of the symbol when looking at the front.
        ' The z coordinate is always 0.

        ' PartNumber (0,0,0)
        ' InstallText (W/2, D+5, 0)
        ' OBMEVEX1 (0,0,0)
        ' OBMEVEX2 (0,D,0)
        ' OBMEVEX3 (W,D,0)
        ' OBMEVEX4 (W,0,0)
        ' TYPE (0,0,0)
        ' Quantity (0, -1, 0)
        ' PST1, PST2, PST3 (0,0,0)

        Select Case iAttribute
            ' These attributes all sit at the symbol's origin.
            Case 1, 4, 8, 9, 10, 11
                X = 0
                Y = 0
                Z = 0
            Case 2
                X = 0
                Y = -1
                Z = 0
            Case 3
                ' Assigning to a Short rounds to the nearest even integer. Example: a width of 30
                ' and a depth of 2.5 give X = 15 and Y = 7.5, which rounds to 8.
                X = iWidth / 2
                Y = iDepth + 5
                Z = 0
            Case 5
                X = 0
                ' With the same depth of 2.5, Y rounds to 2 here, because halves round to even.
                Y = iDepth
                Z = 0
            Case 6
                X = iWidth
                Y = iDepth
                Z = 0
            Case 7
                X = iWidth
                Y = 0
                Z = 0
        End Select
    End Sub
#End Region


#Region "Find Attribute... "
    ''' <summary>
    ''' Builds the value "width-totalheight--B-baseheight-count", adding one stacker height per
    ''' stacker frame. Example: a width of 30, a total height of "65", a base of "2" and one stacker
    ''' of height "12" give "30-65--B-2-1-12". The heights are the label texts exactly as shown.
    ''' </summary>
    Function FindAtrValue(ByVal Widthh As Int32, ByVal AtrTag As String) As String
        Dim iHeight As String
        Dim iPFCNT As String = "DEFAULT"
        Dim TypeValue1 As String = "B"
        Dim Width As String
        Dim BaseHt As String
        Dim PanelHeight_1 As String = ""
        Dim PH2 As String = ""

        Width = CStr(Widthh)
        iHeight = lblTotalHeight.Text

        BaseHt = lblBaseHeight.Text
        ' The numeric StackOnCount is turned into a string here, which replaces "DEFAULT". The
        ' Select blocks below then compare it as text.
        iPFCNT = cPanel(0).StackOnCount

        Select Case iPFCNT
            Case "1"
                PanelHeight_1 = ConvertPanelHeight_PH_STR(cPanel(1).pHeight)
            Case "2"
                PanelHeight_1 = ConvertPanelHeight_PH_STR(cPanel(1).pHeight)
                PH2 = ConvertPanelHeight_PH_STR(cPanel(2).pHeight)
        End Select

        Select Case iPFCNT
            Case "1"
                FindAtrValue = Width & "-" & iHeight & "--" & TypeValue1 & "-" & BaseHt & "-" & iPFCNT & "-" & PanelHeight_1
            Case "2"
                FindAtrValue = Width & "-" & iHeight & "--" & TypeValue1 & "-" & BaseHt & "-" & iPFCNT & "-" & PanelHeight_1 & "-" & PH2
            Case "0"
                FindAtrValue = Width & "-" & iHeight & "--" & TypeValue1 & "-" & BaseHt & "-" & iPFCNT
            ' Any stacker count other than 0, 1 or 2 gives an empty value rather than an error.
            Case Else
                FindAtrValue = ""
        End Select
    End Function

    ''' <summary>
    ''' Fills in the tag, prompt, value and justification for attribute numbers 1 to 11. For any
    ''' other number, all four ByRef strings are left exactly as the caller passed them.
    ''' </summary>
    Sub FindAttribute(ByVal iAttribute As Short, ByRef sAttrTag As String, ByRef sAttrPrompt As String, ByRef sAttrVal As String, ByRef sAttrAj As String, ByVal iWid As Integer)
        'To find attribute characteristics needed to pass to the PutAttribute call.

        Select Case iAttribute
            Case 1  'PartNumber

                sAttrTag = "PARTNUMB"
                sAttrPrompt = "Part Number"
                ' Example: a width of 30 and a combo text of " ABC " give "30ABC.SIF".
                sAttrVal = iWid.ToString() & Trim(cboTypes.Text) & ".SIF"
                sAttrAj = "BC"


            Case 2  'Quantity - this is the default, which is the header height of the CUP file.
                sAttrTag = "QUANT"
                sAttrPrompt = "Quantity"
                sAttrVal = "1"
                sAttrAj = "BC"

            Case 3  'InstallText
                sAttrTag = "ITEXT"
                sAttrPrompt = "Install Text"
                sAttrVal = iWid.ToString() & Trim(cboTypes.Text)
                sAttrAj = "MC"

            Case 4  'OBMEVEX1
                sAttrTag = "OBMEVEX1"
                sAttrPrompt = "OBMEVEX1"
                ' OBMEVEX1 to OBMEVEX4 all get the same value, and only their placement differs.
                sAttrVal = FindAtrValue(iWid, sAttrTag)
                sAttrAj = ""

            Case 5  'OBMEVEX2
                sAttrTag = "OBMEVEX2"
                sAttrPrompt = "OBMEVEX2"
                sAttrVal = FindAtrValue(iWid, sAttrTag)
                sAttrAj = ""

            Case 6  'OBMEVEX3
                sAttrTag = "OBMEVEX3"
                sAttrPrompt = "OBMEVEX3"
                sAttrVal = FindAtrValue(iWid, sAttrTag)
                sAttrAj = ""

            Case 7  'OBMEVEX4
                sAttrTag = "OBMEVEX4"
                sAttrPrompt = "OBMEVEX4"
                sAttrVal = FindAtrValue(iWid, sAttrTag)
                sAttrAj = ""

            Case 8  'TYPE
                sAttrTag = "TYPE"
                sAttrPrompt = "TYPE Path"
                ' This value uses strPanelTypeName and a lowercase extension, while PARTNUMB uses
                ' the combo text. The two names match after SaveFiles copies the validated name
                ' into the combo.
                sAttrVal = strTheSIFFiles_Dir & "\" & iWid & strPanelTypeName & ".sif"

                sAttrAj = "BC"

            Case 9  'PST1 - Position Stack Tag 1
                sAttrTag = "PST1"
                sAttrPrompt = "Tag 1"
                ' The position-stack tags are created with empty values.
                sAttrVal = ""
                sAttrAj = "BC"

            Case 10  'PST2 - Position Stack Tag 2
                sAttrTag = "PST2"
                sAttrPrompt = "Tag 2"
                sAttrVal = ""
                sAttrAj = "BC"

            Case 11  'PST3 - Position Stack Tag 3
                sAttrTag = "PST3"
                sAttrPrompt = "Tag 3"
                sAttrVal = ""
                sAttrAj = "BC"

        End Select

    End Sub
#End Region

    'Return the new heights for sym info
    Private Function NewHeights(ByVal TileLevel As Integer, ByVal TileHeight As BRASADEX.TileHeights) As String
        ' Gives the height as 6 × (TileLevel − k), where k is the tile height divided by 6.
        ' Example: a TH_12 tile at level 5 gives 6 × 3 = 18. Values are not clamped, so a level
        ' below k gives a negative height.
        Dim iLvl As Integer = 6

        Select Case TileHeight
            Case BRASADEX.TileHeights.TH_6
                Return (iLvl * (TileLevel - 1))
            Case BRASADEX.TileHeights.TH_12
                Return (iLvl * (TileLevel - 2))
            Case BRASADEX.TileHeights.TH_18
                Return (iLvl * (TileLevel - 3))
            Case BRASADEX.TileHeights.TH_24
                Return (iLvl * (TileLevel - 4))
            Case BRASADEX.TileHeights.TH_30
                Return (iLvl * (TileLevel - 5))
            Case BRASADEX.TileHeights.TH_36
                Return (iLvl * (TileLevel - 6))
            ' Tile heights other than the six listed give "0".
            Case Else
                Return "0"
        End Select

    End Function
End Class
