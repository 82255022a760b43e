Option Strict Off
Option Explicit On
Imports DragButton
Partial Public Class frmBuilder
    Inherits System.Windows.Forms.Form
	
	Private Function SaveFiles() As Boolean
        'save files and make sure file save succeeded
        'Check whether we have panels/tiles in the layout before saving anything
        If mDeclare.cPanel(0).Type = cCAPPanel.PanelTypes.None Or mDeclare.cPanel(0).Visible = False Then
            Call MsgBox("There is currently no type to save.", MsgBoxStyle.Information, "Save File")
            SaveFiles = False
            Exit Function
        End If
        'Make sure project path exists
        If mDeclare.strTheProjectPath = "" Then
            Call MsgBox("There is currently no project path set." & vbCr & "Save files are saved to the project directory, so can not continue.", MsgBoxStyle.Exclamation, "  No Project Path Specified - Can Not Save")
            SaveFiles = False
            Exit Function
        End If
        'Make sure a panel name is entered
        If mDeclare.strPanelTypeName = "" Then
            'Tell user to enter a name
            Call cboTypes.Focus()
            Call MsgBox("Enter a type name.", MsgBoxStyle.Exclamation, "Save File")
            SaveFiles = False
            Exit Function
        End If
		
        'check validity of type name
        mDeclare.strPanelTypeName = PBComm.cValidation.ValidPanelTypeName(mDeclare.strPanelTypeName)
        'update UI
        cboTypes.Text = mDeclare.strPanelTypeName
		
		' The early exits above return before the wait cursor and Wait are set, so nothing needs
		' restoring on those paths. From here on, both are reset at the end on either branch.
		Me.Cursor = System.Windows.Forms.Cursors.WaitCursor
		
		Wait = True
		'save as pty file
        If Save_PTY(mDeclare.strTheProjectPath & "\" & mDeclare.strPanelTypeName & ".pty", False) Then
            'save as SIF file
            Call Save_SIF(mDeclare.strTheSIFFiles_Dir)
            'save as MSB file
            Call Save_MSB(mDeclare.strThe3DSym_Dir & "\" & mDeclare.strPanelTypeName & ".msb")
            'Create .BMP file
            Call SavePanelBMP(IO.Path.Combine(mDeclare.strTheSIFFiles_Dir, mDeclare.strPanelTypeName))
            'Add type name to list box
            Dim strTypeFile As String = mDeclare.strPanelTypeName & ".pty"
            Dim intItem As Integer
            With lstTypesList
                ' FindString matches the start of an item without regard to case, so a type
                ' already listed is not added again.
                If .FindString(strTypeFile) < 0 Then .Items.Add(strTypeFile)
                ' Clear any current selection first so that only the saved type ends up selected.
                For intItem = 0 To lstTypesList.Items.Count - 1
                    If .SelectedIndex = intItem Then .SetSelected(intItem, False)
                Next
                .SelectedIndex = .FindString(strTypeFile)
            End With
            newType = False
            ' typeChanged is cleared only once the PTY file has been saved.
            If mDeclare.typeChanged Then
                mDeclare.typeChanged = False
            End If
            SaveFiles = True
            'reset so that next save will prompt to replace
            CommComponent.ReplaceExistingFile = False
            'change to panel-types tab
            C1DockingTab.SelectedTab = c1dtpPanelTypes
        Else 'File not saved
            'File not saved
            Status_Text_Icon("File not saved.", Nothing)
            SaveFiles = False
        End If
		
		Me.Cursor = System.Windows.Forms.Cursors.Default
		
		Wait = False
		
    End Function
	Private Sub FindInsideOutsideTiles()
		
		' Slots 1 to 11 are cleared, though only levels 1 to 10 are recorded below, so both flag
		' arrays need an upper bound of at least 11. The tile index arrays are not cleared, so an
		' index there means something only where the matching flag is True.
		For intCp As Short = 1 To 11
			boolFoundInside(intCp) = False
			boolFoundOutside(intCp) = False
		Next
		
		' Tiles 0 to 19 are scanned in order. When two placed tiles share a side and level, the
		' higher index wins. Tiles with a level outside 1 to 10, or on neither side, are skipped.
		For intT As Short = 0 To 19
            If mDeclare.cTile(intT).Placed Then 'if the tile is placed
                'determine if placed inside or outside and record correct tile
                If mDeclare.cTile(intT).PanelLocation = DragButton.PBDragButton.PanelLocations.Inside Then
                    If mDeclare.cTile(intT).Level = 1 Then
                        intTileInside(1) = intT
                        boolFoundInside(1) = True
                    ElseIf mDeclare.cTile(intT).Level = 2 Then 
                        intTileInside(2) = intT
                        boolFoundInside(2) = True
                    ElseIf mDeclare.cTile(intT).Level = 3 Then 
                        intTileInside(3) = intT
                        boolFoundInside(3) = True
                    ElseIf mDeclare.cTile(intT).Level = 4 Then 
                        intTileInside(4) = intT
                        boolFoundInside(4) = True
                    ElseIf mDeclare.cTile(intT).Level = 5 Then 
                        intTileInside(5) = intT
                        boolFoundInside(5) = True
                    ElseIf mDeclare.cTile(intT).Level = 6 Then 
                        intTileInside(6) = intT
                        boolFoundInside(6) = True
                    ElseIf mDeclare.cTile(intT).Level = 7 Then 
                        intTileInside(7) = intT
                        boolFoundInside(7) = True
                    ElseIf mDeclare.cTile(intT).Level = 8 Then 
                        intTileInside(8) = intT
                        boolFoundInside(8) = True
                    ElseIf mDeclare.cTile(intT).Level = 9 Then 
                        intTileInside(9) = intT
                        boolFoundInside(9) = True
                    ElseIf mDeclare.cTile(intT).Level = 10 Then 
                        intTileInside(10) = intT
                        boolFoundInside(10) = True
                    End If
                ElseIf mDeclare.cTile(intT).PanelLocation = DragButton.PBDragButton.PanelLocations.Outside Then 
                    'Outside Tile
                    If mDeclare.cTile(intT).Level = 1 Then
                        intTileOutside(1) = intT
                        boolFoundOutside(1) = True
                    ElseIf mDeclare.cTile(intT).Level = 2 Then 
                        intTileOutside(2) = intT
                        boolFoundOutside(2) = True
                    ElseIf mDeclare.cTile(intT).Level = 3 Then 
                        intTileOutside(3) = intT
                        boolFoundOutside(3) = True
                    ElseIf mDeclare.cTile(intT).Level = 4 Then 
                        intTileOutside(4) = intT
                        boolFoundOutside(4) = True
                    ElseIf mDeclare.cTile(intT).Level = 5 Then 
                        intTileOutside(5) = intT
                        boolFoundOutside(5) = True
                    ElseIf mDeclare.cTile(intT).Level = 6 Then 
                        intTileOutside(6) = intT
                        boolFoundOutside(6) = True
                    ElseIf mDeclare.cTile(intT).Level = 7 Then 
                        intTileOutside(7) = intT
                        boolFoundOutside(7) = True
                    ElseIf mDeclare.cTile(intT).Level = 8 Then 
                        intTileOutside(8) = intT
                        boolFoundOutside(8) = True
                    ElseIf mDeclare.cTile(intT).Level = 9 Then 
                        intTileOutside(9) = intT
                        boolFoundOutside(9) = True
                    ElseIf mDeclare.cTile(intT).Level = 10 Then 
                        intTileOutside(10) = intT
                        boolFoundOutside(10) = True
                    End If
                End If
            End If
		Next ' intT
	End Sub
	''' <summary>
	''' Width 20 is accepted only for a standard panel with a standard beltway and a BB cover. Every
	''' other width is accepted for any panel.
	''' </summary>
	Private Function WidthOK(TheWidth As Integer) As Boolean
        'function check to make sure the width selected is valid with the type
        'selected
        'all tile are allowed
        WidthOK = True
        Select Case mDeclare.cPanel(0).Type 'check panel type
        Case cCAPPanel.PanelTypes.Standard
            'ok only BB panels 20W
            Select Case mDeclare.cPanel(0).Beltway
            Case cCAPPanel.BeltwayType.Standard
                'only 20W BB panels
                Select Case mDeclare.cPanel(0).Cover
                Case cCAPPanel.CoverType.BB
                    'ok 20W panel
                    WidthOK = True
                Case Else
                    'make sure not 20W
                    Select Case TheWidth
                    Case 20
                        WidthOK = False
                    Case Else
                        WidthOK = True
                    End Select
                End Select
            Case Else 'not standard beltway
                'make sure not 20W
                Select Case TheWidth
                Case 20
                    WidthOK = False
                Case Else
                    WidthOK = True
                End Select
            End Select
        Case Else 'not standard panel
            'make sure not 20W
            Select Case TheWidth
            Case 20
                WidthOK = False
            Case Else
                WidthOK = True
            End Select
        End Select
    End Function
    ''' <summary>
    ''' One component for the base panel plus one per stack-on. A count of 2 gives 3, and a count of
    ''' zero or below gives 1.
    ''' </summary>
    Private Function Component2D() As Integer
        '=====================================================================================
        'Purpose:   Counts the number of symbols for ONE width
        '
        'Variables
        '           nPanels = number of activated panels
        '
        'Calls:     nothing.
        '           
        'Called by: SaveSymbol()
        '
        'Created:   4/21/99
        '=====================================================================================
        Dim nPanels As Integer
        Dim pPanel As cCAPPanel
        Dim NumStackPanels As Integer
        ' Init to outside panels (1) + inside panels
        ' Changed to use the StackOnCount instead of setting them to zero
        pPanel = mDeclare.cPanel(0)
        nPanels = 1
        'Get the number of visible Stack on panels
        NumStackPanels = pPanel.StackOnCount
        If NumStackPanels > 0 Then nPanels = nPanels + NumStackPanels
        Component2D = nPanels
    End Function
	''' <summary>
	''' Two fixed components, plus stack-ons, plus each placed tile except the default belt power
	''' one. For example, 1 stack-on and 4 placed tiles, one of them default belt power, give 2 + 1
	''' + 3 = 6.
	''' </summary>
	Private Function Component3D() As Integer

        'return the 3D number
        'use 2D number and add the number of rearbars
        Dim intReturn As Integer
        Dim pPanel As cCAPPanel
        Dim NumStackPanels As Integer

        pPanel = mDeclare.cPanel(0)
        intReturn = 2
        'Get the number of visible Stack on panels
        NumStackPanels = pPanel.StackOnCount
        If NumStackPanels > 0 Then intReturn = intReturn + NumStackPanels
        For intT As Integer = 0 To 19
            If mDeclare.cTile(intT).Placed Then
                'exclude DP side beltway
                If mDeclare.cTile(intT).isDefaultBeltPower = False Then
                    intReturn = intReturn + 1
                End If
            End If
        Next
        Component3D = intReturn
    End Function
	
	
	''' <summary>
	''' Writes to file number 1, which the caller must already have open. 3D components carry EX=0
	''' and a layer colour prefixed with "HC3".
	''' </summary>
	Private Sub WriteSymbol_3D(ByVal MyComp As Integer, ByVal iSym As Integer, ByVal iWidth As Integer, ByVal SymType As String, ByVal RT As Short, ByVal iP As String, ByVal SymName As String, ByVal LayerColor As String)
		
		PrintLine(1,"")
		PrintLine(1,"[Comp_" & iSym & "_" & MyComp & "]")
		PrintLine(1,"CT=3D" & SymType)
		
		PrintLine(1,"LC=HC3" & LayerColor)
		
		PrintLine(1,"SN=" & SymName)
		PrintLine(1,"IP=" & iP)
		PrintLine(1,"RT=" & CStr(RT))
		
		
		PrintLine(1,"EX=0")
		
		
	End Sub
	''' <summary>
	''' 2D components are always inserted at the origin with no rotation and carry EX=1.
	''' </summary>
	Private Sub WriteSymbol_2D(ByVal MyComp As Integer, ByVal iSym As Integer, ByVal iWidth As Integer, ByVal SymType As String, ByVal SymName As String, ByVal LColor As String)
		
		PrintLine(1,"")
		PrintLine(1,"[Comp_" & iSym & "_" & MyComp & "]")
		PrintLine(1,"CT=2D" & SymType)
		
		PrintLine(1,"LC=" & LColor)
		PrintLine(1,"SN=" & SymName)
		PrintLine(1,"IP=0,0,0")
		PrintLine(1,"RT=0")
		
		PrintLine(1,"EX=1")
		
		
	End Sub
	''' <summary>
	''' Centre of the tile footprint. Width 24, depth 6 and height "40" give "12,3,40". An odd width
	''' such as 15 gives 7.5, because / divides as a Double.
	''' </summary>
	Private Function TileInsertionPoint_3D(ByVal iWidth As Integer, ByVal iDepth As Double, ByVal tHeight As String) As String
		
		TileInsertionPoint_3D = iWidth / 2 & "," & iDepth / 2 & "," & tHeight
	End Function
    Private Function Symbol2DName(ByVal i As Integer, ByVal width As String, ByVal isFrame As Boolean) As String
        'returns the part number including the width
        'isFrame = flag for panel frame or tile
        If isFrame Then
            Symbol2DName = mPanelBuilder.FindPartNumber_Full(mDeclare.cPanel(i).PartNumber, width)
        Else
            Symbol2DName = mPanelBuilder.FindPartNumber_Full(mDeclare.cTile(i).PartNumber, width)
        End If
    End Function
	''' <summary>
	''' Same name as Symbol2DName with "_3" appended. i indexes cPanel when isFrame is True and
	''' cTile otherwise.
	''' </summary>
	Private Function Symbol3DName(ByVal i As Integer, ByVal width As String, ByVal isFrame As Boolean) As String
		'returns the part number including the width 3
        'isFrame = flag for panel frame or tile
        If isFrame Then
            Symbol3DName = mPanelBuilder.FindPartNumber_Full(mDeclare.cPanel(i).PartNumber, width) & "_3"
        Else
            Symbol3DName = mPanelBuilder.FindPartNumber_Full(mDeclare.cTile(i).PartNumber, width) & "_3"
        End If
	End Function
		
	''' <summary>
	''' StackOn1 takes precedence over StackOn2. With panel heights 30 and 20 and only StackOn2 set,
	''' the result is 30 + 20 − 0.91 = 49.09. With both flags False the result stays 0 and "0" is
	''' returned.
	''' </summary>
	Private Function StackOnIPZ(ByVal StackOn1 As Boolean, ByVal StackOn2 As Boolean) As String
	Dim result As Double
		'determines the IPZ as either panel height or panel height + stack-on 1 height.
		
		Select Case StackOn1
			Case True
				result = CommComponent.ConvertStrToDbl(mDeclare.cPanel(0).pHeightSTR) - 0.91
			Case Else
				Select Case StackOn2
					Case True
						result = CommComponent.ConvertStrToDbl(mDeclare.cPanel(0).pHeightSTR) + CommComponent.ConvertStrToDbl(mDeclare.cPanel(1).pHeightSTR) - 0.91
				End Select
		End Select
		StackOnIPZ = CStr(result)
	End Function
	''' <summary>
	''' Attribute numbers match those used by FindAttribute. A number not listed leaves X, Y and Z
	''' as the caller passed them. CShort rounds halves to even, so a width of 13 gives X = 6 and a
	''' width of 15 gives X = 8.
	''' </summary>
	Private Sub TextPlacementLocation(ByVal iAttribute As Short, ByVal iWidth As Integer, ByVal iDepth As Double, ByRef X As Short, ByRef Y As Short, ByRef Z As Short)
		
		'function to return the x, y and z text values based on the attribute location.
		Select Case iAttribute
			Case 1, 4, 8, 9, 10, 11 'Part Number
				'use attribute default location
				X = 0
				Y = 0
				Z = 0
				
			Case 2 'quantity
				
				'top left
				X = 0
				Y = - 1
				Z = 0
				
			Case 3 'intallation text
				'below bottom center
				X = CShort(iWidth / 2)
				Y = CShort(iDepth + 5)
				Z = 0
			Case 5 'cap2
				'top left
				X = 0
				Y = CShort(iDepth)
				Z = 0
			Case 6 'cap 3
				'top right
				X = CShort(iWidth)
				Y = CShort(iDepth)
				Z = 0
			Case 7 'cap 4
				'top of panel right corner
				X = CShort(iWidth)
				Y = 0
				Z = 0
		End Select
	End Sub
 ''' <summary>
 ''' Builds the dash-separated value for the cap attributes. With width 16, total label "24", a
 ''' full-frame cap, base label "CS" and one stack-on of height "30", the result is
 ''' "16-24-F-B-CS-1-30".
 ''' </summary>
 Public Function FindAtrValue(ByVal Widthh As Integer, ByVal AtrTag As String) As String
        'help: The following code returns the value to be used for a
        'symbol's attributes.  It returns the string.
        'Inputs: none
        'Outputs: string with attributevalues

        'set fields from General tab
        Dim Hght, baseHght, BaseText, StakNum, B, CAP1 As String
        B = "B"
        Dim Tileg1 As String = ""
        Dim Tileg2 As String = ""

        Hght = Widthh
        ' The label texts are read as they stand, so they must be filled in before symbols are
        ' written.
        baseHght = Me.lblTotalHeight.Text
        BaseText = Me.lblBaseHeight.Text
        StakNum = CStr(mDeclare.cPanel(0).StackOnCount)

        ' Only counts 1 and 2 read stack-on heights, from cPanel(1) and cPanel(2), so those panels
        ' must exist for those counts.
        Select Case StakNum
            Case "1"
                Tileg1 = mPanelInfo.ConvertPanelHeight_PH_STR(mDeclare.cPanel(1).pHeight)

            Case "2"

                Tileg1 = mPanelInfo.ConvertPanelHeight_PH_STR(mDeclare.cPanel(1).pHeight)
                Tileg2 = mPanelInfo.ConvertPanelHeight_PH_STR(mDeclare.cPanel(2).pHeight)

        End Select

        'get the cap styles as numeric values for compare purposes
        If mDeclare.cPanel(0).TopCap = cCAPPanel.TopTrim.FullFrameTopCap Then
            CAP1 = "F"
        ElseIf mDeclare.cPanel(0).TopCap = cCAPPanel.TopTrim.FramelessTopCap Then
            CAP1 = "G"
        End If

        '======================================= Attributes ==========================================
        '
        ' Attributes/Functions order are  1)PartNumb 2)Tag1 3)Tag2 4)Tag3 5)StackNumb
        '
        '                     													example	  required
        ' Everything but 0 g1 g2 (only one Type Attribute)
        '                ($1)-($2)-($3)-($4)-($5)                              -->16-24FF-B-CS-F
        '                16   - 24     - FF  - B  - CS - F
        ' total      ($1)-($2)-($3)-($4)-($5)          (Cap1)   (Type Path) -->16-24-FF-B-CS-F -FF- SIFFiles\16TFP.SIF
        ' w + h1    1) width ($1) 2) total panel height ($2) 3) Attr ($3)  -->16-24-FF-B-CS-1-30 (Where $4 = 'B')
        ' w + h1 + h2   ($1)-($2)-($3)-($4)-($5)-($6)                        -->16-24-FF-B-CS-2-30-20

        '================================== End Of Attributes =======================================
        'PURPOSE:   This Function will return with the string to Tile AtrValue

        Select Case StakNum
            Case "0" 'no flat

                'total height (1) = height (2) 
                'Type path = (3)
                'Cap1 = (4)

                Return (Hght & "-" & baseHght & "-" & CAP1 & "-" & B & "-" & BaseText & "-" & StakNum)

            Case "1" '16-24-FF-B-CS-1-30

                'total height (1) = height (2)
                'Type path = (3)
                'Cap1 = (4)
                '16-24-FF-B-CS-1-30
                'width (1)-total height (2)-FF(Cap1) (3)- (4)-STN-Hght
                Return (Hght & "-" & baseHght & "-" & CAP1 & "-" & B & "-" & BaseText & "-" & StakNum & "-" & Tileg1)

            Case "2"

                'total height (1) = height (2) 
                'Type path = (3)
                'Cap1 = (4)
                'B = (4)
                'STN = (5)
                'Hght = (6)

                Return (Hght & "-" & baseHght & "-" & CAP1 & "-" & B & "-" & BaseText & "-" & StakNum & "-" & Tileg1 & "-" & Tileg2)

            ' Any stack-on count other than 0, 1 or 2 gives an empty attribute value.
            Case Else

                Return ("")

        End Select


    End Function
    ''' <summary>
    ''' Attribute numbers 1 to 11 are shared with TextPlacementLocation. A number outside that range
    ''' leaves every ByRef argument unchanged.
    ''' </summary>
    Public Sub FindAttribute(ByVal iAttribute As Short, ByRef sAttrTag As String, ByRef sAttrPrompt As String, ByRef sAttrVal As String, ByRef sAttrAj As String, ByVal iWid As Integer)

        'global function that loops through a symbol(s) until it matches the passed attribute number
        'after matching the attribute number,  the start, end, tag and value are set to the arguement.
        'A static numbering scheme is used to maintain all attribute requirements into this function.
        Select Case iAttribute
            Case 1 'part number
                sAttrTag = "PARTNUMB"
                sAttrPrompt = "Part Number"
                ' Width 16 with combo text "TFP" gives "16TFP.SIF".
                sAttrVal = iWid.ToString _
                & Trim(cboTypes.Text) & ".SIF" 'this will need to be modified if min width changes from 10 to something else 
                sAttrAj = "BC"
            Case 2
                'quantity 'number of panels contained in the shipment
                'if there is a pie, then you can place multiple panels in a single shipping "box"
                sAttrTag = "QUANT"
                sAttrPrompt = "Quantity"
                sAttrVal = "1"
                sAttrAj = "BC"
            Case 3
                'insertion text
                'the text listed desribing the panel ie PS6000 16TFP
                sAttrTag = "ITEXT"
                sAttrPrompt = "Install Text"
                sAttrVal = iWid.ToString _
                & Trim(cboTypes.Text)
                sAttrAj = "MC"
            Case 4
                'cap-1
                sAttrTag = "CAP1"
                sAttrPrompt = "CAP1"
                sAttrVal = FindAtrValue(iWid, sAttrTag)
                sAttrAj = ""
            ' CAP1 to CAP4 all get the same string from FindAtrValue; only the tag and text
            ' position differ.
            Case 5
                'cap-2
                sAttrTag = "CAP2"
                sAttrPrompt = "CAP2"
                sAttrVal = FindAtrValue(iWid, sAttrTag)
                sAttrAj = ""
            Case 6
                'cap-3
                sAttrTag = "CAP3"
                sAttrPrompt = "CAP3"
                sAttrVal = FindAtrValue(iWid, sAttrTag)
                sAttrAj = ""

            Case 7
                'cap-4
                sAttrTag = "CAP4"
                sAttrPrompt = "CAP4"
                sAttrVal = FindAtrValue(iWid, sAttrTag)
                sAttrAj = ""

            Case 8
                'type path
                sAttrTag = "TYPE"
                sAttrPrompt = "TYPE Path"
                ' Built from strPanelTypeName rather than the combo text. SaveFiles sets the two
                ' equal after validating the name.
                sAttrVal = mDeclare.strTheSIFFiles_Dir _
                & "\" & iWid & mDeclare.strPanelTypeName & ".sif"
                sAttrAj = "BC"
            Case 9
                'tag 1, 2 and 3 are blank when the panel is placed
                'they are here, in case the user wishes to enter a custom
                'value while editing a photo montage.
                sAttrTag = "PST1"
                sAttrPrompt = "Tag 1"
                sAttrVal = ""
                sAttrAj = "BC"
            Case 10
                sAttrTag = "PST2"
                sAttrPrompt = "Tag 2"
                sAttrVal = ""
                sAttrAj = "BC"
            Case 11
                sAttrTag = "PST3"
                sAttrPrompt = "Tag 3"
                sAttrVal = ""
                sAttrAj = "BC"
        End Select
    End Sub

    ''' <summary>
    ''' For every listed pair the result is 6 + 8 × TileLevel + 20 − tile height, in inches. For
    ''' example, level 4 with a 16 tile gives 6 + 32 + 20 − 16 = 42. Level 1 always gives 6. Levels
    ''' above 9, or heights not listed for a level, leave NewHght at 0, so "0" is returned.
    ''' </summary>
    Private Function NewHeights(ByVal TileLevel As Short, ByVal TheTileHeight As CAPPAD.TileHeights) As String
        'function to determine based on tile height how far from the base an imaginary
        'line would be.
        'this imaginary line is the top edge of a tile when comparing between a 49 and
        '61 panel.
        'the difference between these two panels is a diagnal line is used to separate the
        'shading and colors.
        'TileLevel = the logical array number to determine the direction the line goes
        'TheTileHeight = the height of the tile in question
        'set it to 8" because the 6" base height is accounted for when the creation of
        'the pts file are created.
        Dim NewHght As Double
        Dim oldheight As String
        Dim TotBaseIN As Double

        TotBaseIN = 6 'this used to be the base height in inches.
        oldheight = mTileInfo.ConvertTileHeight_TH_STR(TheTileHeight)


        Select Case TileLevel
            Case 1
                NewHght = TotBaseIN
            Case 2
                Select Case oldheight
                    Case "36"
                        NewHght = TotBaseIN
                    Case "8"
                        NewHght = TotBaseIN + 28
                End Select
            Case 3
                Select Case oldheight
                    Case "44"
                        NewHght = TotBaseIN
                    Case "16"
                        NewHght = TotBaseIN + 28
                    Case "8"
                        NewHght = TotBaseIN + 36
                End Select
            Case 4
                Select Case oldheight
                    Case "52"
                        NewHght = TotBaseIN
                    Case "24"
                        NewHght = TotBaseIN + 28
                    Case "16"
                        NewHght = TotBaseIN + 36
                    Case "8"
                        NewHght = TotBaseIN + 44
                End Select
            Case 5
                Select Case oldheight
                    Case "60"
                        NewHght = TotBaseIN
                    Case "32"
                        NewHght = TotBaseIN + 28
                    Case "24"
                        NewHght = TotBaseIN + 36
                    Case "16"
                        NewHght = TotBaseIN + 44
                    Case "8"
                        NewHght = TotBaseIN + 52
                End Select
             Case 6
                Select Case oldheight

                    Case "32"
                        NewHght = TotBaseIN + 36
                    Case "24"
                        NewHght = TotBaseIN + 44
                    Case "16"
                        NewHght = TotBaseIN + 52
                    Case "8"
                        NewHght = TotBaseIN + 60
                End Select
            Case 7
                Select Case oldheight
                    Case "32"
                        NewHght = TotBaseIN + 44
                    Case "24"
                        NewHght = TotBaseIN + 52
                    Case "16"
                        NewHght = TotBaseIN + 60
                    Case "8"
                        NewHght = TotBaseIN + 68
                End Select
            Case 8
                Select Case oldheight
                    Case "32"
                        NewHght = TotBaseIN + 52
                    Case "24"
                        NewHght = TotBaseIN + 60
                    Case "16"
                        NewHght = TotBaseIN + 68
                    Case "8"
                        NewHght = TotBaseIN + 76
                End Select
            Case 9
                Select Case oldheight
                    Case "32"
                        NewHght = TotBaseIN + 60
                    Case "24"
                        NewHght = TotBaseIN + 68
                    Case "16"
                        NewHght = TotBaseIN + 76
                    Case "8"
                        NewHght = TotBaseIN + 84
                End Select

        End Select


        Return (CStr(NewHght))

    End Function

 
End Class
