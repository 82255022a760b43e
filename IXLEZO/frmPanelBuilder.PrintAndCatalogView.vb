' Collects print and preview data for saved panel types and handles catalog-option, tooltip and
' cursor events on the panel design surface. SetPrintVariables does the collecting: for each
' chosen type name it loads the .pty file, then stores the description, tile label strings, a
' pnlDesign image, option rows, fabric legend and notes in arrays indexed by the type's position,
' and finally hides the form and opens the preview. DoPrint and DoPrintPreview call it only when
' the current type is neither new nor changed, and they set SelectedListIndex first because that
' value sizes the arrays. While PrintPreview is True, pnlDesign_Paint draws nothing. The mouse
' handlers share selectedPanelIndex, OptionEditing and topCapOptionEditing, which are set on move
' or hover and read on click.
Imports PBComm
Imports PBPrint
Imports DragButton
Partial Public Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

#Region "VARIABLES"

#End Region

#Region "MISC SUBS"
    ''' <summary>
    ''' Fills slot m of PanelOptionPreview with one row per visible frame and per placed tile that
    ''' has options. Frames 0 to 2 come first, then tiles 0 to nMaxTiles. j starts at -1 and each
    ''' row grows all six parallel arrays by one, so they stay equal in length. For example: no
    ''' frame options, frame 0 visible with options, and one tile with options gives rows 0 (empty),
    ''' 1 and 2, so ItemCount is 2.
    ''' </summary>
    Private Sub SetupPanelOptionStructure(ByVal m As Integer)
        Dim i As Integer
        Dim k As Integer
        Dim l As Integer
        Dim j As Integer = -1
        Dim MaxOptionNumber As Integer = 14
        ' Gives each frame an index level of i + 11, so frames 0, 1 and 2 are recorded as 11, 12
        ' and 13.
        Dim totalPanels As Integer = 10
        ' Preserve keeps the slots filled by earlier calls. SetPrintVariables passes m in
        ' ascending order, so each call adds one slot.
        ReDim Preserve PanelOptionPreview(m)
        ' With no frame options, one empty slot comes first. The frames and tiles with options follow it.
        If cPanel(0).FrameON_Counter <= 0 Then
            j += 1
            ReDim Preserve PanelOptionPreview(m).PN(j)
            ReDim Preserve PanelOptionPreview(m).OC(j)
            ReDim Preserve PanelOptionPreview(m).OD(j)
            ReDim Preserve PanelOptionPreview(m).UL(j)
            ReDim Preserve PanelOptionPreview(m).Side(j)
            ReDim Preserve PanelOptionPreview(m).IndexLevel(j)
        End If
        For i = 0 To 2
            If Outsidepanel(i).Visible Then
                If cPanel(i).GTable_Counter > 0 Then
                    j += 1
                    ReDim Preserve PanelOptionPreview(m).PN(j)
                    ReDim Preserve PanelOptionPreview(m).OC(j)
                    ReDim Preserve PanelOptionPreview(m).OD(j)
                    ReDim Preserve PanelOptionPreview(m).UL(j)
                    ReDim Preserve PanelOptionPreview(m).Side(j)
                    ReDim Preserve PanelOptionPreview(m).IndexLevel(j)
                    With PanelOptionPreview(m)
                        .PN(j) = cPanel(i).PartNumber
                        .Side(j) = " "
                        .IndexLevel(j) = CInt(i + totalPanels + 1)

                        For k = 1 To cPanel(i).GTable_Counter
                            ' FrameON_Level(k) bounds the entries of group k. Blank entries are
                            ' skipped so they add no empty lines.
                            For l = 1 To cPanel(i).FrameON_Level(k)
                                If cPanel(i).sifData.ONs(k, l) <> "" Then
                                    ' The first-option test reads OC only, and OD and UL follow
                                    ' that test. This keeps the three strings line-aligned:
                                    ' options A then B give OC "A" newline "B", with OD and UL
                                    ' built the same way.
                                    Dim firstOption As Boolean = (.OC(j) = "")
                                    If firstOption Then
                                        .OC(j) = cPanel(i).sifData.ONs(k, l)
                                    Else
                                        .OC(j) += Environment.NewLine & cPanel(i).sifData.ONs(k, l)
                                    End If

                                    If firstOption Then
                                        .OD(j) = cPanel(i).sifData.ODs(k, l)
                                    Else
                                        .OD(j) += Environment.NewLine & cPanel(i).sifData.ODs(k, l)
                                    End If

                                    If firstOption Then
                                        .UL(j) = cPanel(i).sifData.OLs(k, l)
                                    Else
                                        .UL(j) += Environment.NewLine & cPanel(i).sifData.OLs(k, l)
                                    End If
                                End If
                            Next
                        Next
                    End With
                End If
            End If
        Next

        ' The bound is inclusive, so tile nMaxTiles is scanned too. Each tile row takes its side
        ' text from ConvertTileLocation_Str and its index level from the tile's own Level.
        For i = 0 To nMaxTiles
            With cTile(i)
                If .Placed Then
                    If .GTable_Counter > 0 Then
                        j += 1
                        ReDim Preserve PanelOptionPreview(m).PN(j)
                        ReDim Preserve PanelOptionPreview(m).OC(j)
                        ReDim Preserve PanelOptionPreview(m).OD(j)
                        ReDim Preserve PanelOptionPreview(m).UL(j)
                        ReDim Preserve PanelOptionPreview(m).Side(j)
                        ReDim Preserve PanelOptionPreview(m).IndexLevel(j)

                        PanelOptionPreview(m).PN(j) = .PartNumber
                        PanelOptionPreview(m).Side(j) = ConvertTileLocation_Str(.PanelLocation)
                        PanelOptionPreview(m).IndexLevel(j) = .Level

                        For k = 1 To .GTable_Counter
                            For l = 1 To .TileON_Level(k)
                                Dim firstOption As Boolean = (PanelOptionPreview(m).OC(j) = "")
                                If firstOption Then
                                    PanelOptionPreview(m).OC(j) = .sifData.ONs(k, l)
                                Else
                                    PanelOptionPreview(m).OC(j) += Environment.NewLine & .sifData.ONs(k, l)
                                End If

                                If firstOption Then
                                    PanelOptionPreview(m).OD(j) = .sifData.ODs(k, l)
                                Else
                                    PanelOptionPreview(m).OD(j) += Environment.NewLine & .sifData.ODs(k, l)
                                End If

                                If firstOption Then
                                    PanelOptionPreview(m).UL(j) = .sifData.OLs(k, l)
                                Else
                                    PanelOptionPreview(m).UL(j) += Environment.NewLine & .sifData.OLs(k, l)
                                End If
                            Next
                        Next
                    End If
                End If
            End With
        Next
        ' ItemCount holds the last used index, one less than the row count. When no row was added,
        ' it keeps its earlier value.
        If j >= 0 Then PanelOptionPreview(m).ItemCount = j
    End Sub

    ''' <summary>
    ''' Builds print data for the types chosen in cPrint's dialog, but only when the current type
    ''' has been saved.
    ''' </summary>
    Private Sub DoPrint()
        If Not newType And Not typeChanged Then
            ' The returned value also becomes the type count that SetPrintVariables uses to size
            ' its arrays. A negative value ends the print with nothing built.
            SelectedListIndex = cPrint.DoPrint(strTheProjectPath, My.Resources.Resources.IXLEZO)
            If SelectedListIndex >= 0 Then
                Application.DoEvents()
                SetPrintVariables(cPrint.TotalPanelTypeToPrint, cPrint.SelectedTypesToPrint)
            Else
                Return
            End If
        Else
            MsgBox("To print, You must save this panel type.", MsgBoxStyle.Information, STITLE)
        End If
    End Sub

    Private Sub DoPrintPreview()
        ' Runs only when outside panel 0 or 1 is visible. Otherwise the call does nothing and
        ' shows no message.
        If Outsidepanel(0).Visible = True Or Outsidepanel(1).Visible = True Then
            If newType Or typeChanged Then
                MsgBox("To preview, You must save this panel type.", MsgBoxStyle.Information, "Panel Type Preview")
                Exit Sub
            Else
                Dim i As Integer
                ' Every entry stays Nothing except the one matching the current type's .pty name.
                ' SetPrintVariables skips those entries because VB compares a Nothing string as
                ' equal to "".
                ReDim SelectedTypes(lstTypesList.Items.Count - 1)
                Dim Selected_PTY As String = strPanelTypeName & ".pty"
                For i = 0 To lstTypesList.Items.Count - 1
                    If Selected_PTY = CStr(lstTypesList.Items(i)) Then
                        SelectedTypes(i) = Selected_PTY
                        Exit For
                    End If
                Next
            End If
            ' Sizes SetPrintVariables' arrays for exactly one type.
            SelectedListIndex = 1
            Application.DoEvents()
            SetPrintVariables(lstTypesList.Items.Count - 1, SelectedTypes)
        End If
    End Sub

    ''' <summary>
    ''' Returns the tops (Top minus 60) of placed tiles as "others|topTrim". Each half is
    ''' comma-separated in tile order. For example, side tiles at Top 100 and 160 plus a top-trim
    ''' tile at 70 give "40,100|10". l and m start at 0 by default.
    ''' </summary>
    Private Function ColorTextLabelTop() As String

        Dim Label(16) As Integer
        Dim Top(16) As Integer
        Dim strLabel As String = ""
        Dim strTop As String = ""
        Dim k As Integer = 0
        Dim l As Integer
        Dim m As Integer

        Do While k <= nMaxTiles
            If cTile(k).Placed Then
                If cTile(k).PanelLocation = PBDragButton.PanelLocations.PP_TOP_TRIM Then
                    Top(l) = CType(cTile(k), Control).Top - 60
                    If strTop = "" Then
                        strTop = CStr(Top(l))
                    Else
                        strTop = strTop & "," & CStr(Top(l))
                    End If
                    l += 1
                Else
                    Label(m) = CType(cTile(k), Control).Top - 60
                    If strLabel = "" Then
                        strLabel = CStr(Label(m))
                    Else
                        strLabel = strLabel & "," & CStr(Label(m))
                    End If
                    m += 1
                End If
            End If
            k += 1
        Loop

        Return strLabel & "|" & strTop

    End Function

    ''' <summary>
    ''' Builds the same "side|topTrim" shape as ColorTextLabelTop, but from FindTileColorLabel. Only
    ''' PP_SIDE tiles go into the first half, whereas ColorTextLabelTop puts every non-top-trim tile
    ''' there.
    ''' </summary>
    Private Function ColorTextLabel() As String

        Dim Lable(16) As String
        Dim LabelTop As String = ""
        Dim Top(16) As String
        Dim TopTop As String = ""
        Dim k As Integer = 0
        Dim l As Integer
        Dim m As Integer

        Do While k <= nMaxTiles

            If cTile(k).Placed Then

                If cTile(k).PanelLocation = PBDragButton.PanelLocations.PP_TOP_TRIM Then

                    Top(m) = FindTileColorLabel(cTile(k).ButtonColor, k)
                    If TopTop = "" Then
                        TopTop = Top(m)
                    Else
                        TopTop = TopTop & "," & Top(m)
                    End If
                    m += 1
                End If
                If cTile(k).PanelLocation = PBDragButton.PanelLocations.PP_SIDE Then

                    Lable(l) = FindTileColorLabel(cTile(k).ButtonColor, k)
                    If LabelTop = "" Then
                        LabelTop = Lable(l)
                    Else
                        LabelTop = LabelTop & "," & Lable(l)
                    End If
                    l += 1
                End If
            End If
            k += 1
        Loop

        Return LabelTop & "|" & TopTop
    End Function

    ''' <summary>
    ''' pnlIndex is the last index of pnlTypeName to scan. Blank names are skipped and do not
    ''' advance j. Most arrays are 0-based (j - 1), while TileColorTextLabel and
    ''' TileColorTextLabelTop are 1-based (j), leaving slot 0 unused. For example, names "",
    ''' "A.pty", "B.pty" put A at 0 (labels at 1) and B at 1 (labels at 2).
    ''' </summary>
    Public Sub SetPrintVariables(ByVal pnlIndex As Integer, ByVal pnlTypeName() As String)
        ReDim PreviewPanelType(SelectedListIndex - 1)
        ReDim TileColorTextLabel(SelectedListIndex)
        ReDim TileColorTextLabelTop(SelectedListIndex)

        ReDim PanelTypeBitmap(SelectedListIndex - 1)
        ReDim strFabricLegend(SelectedListIndex - 1, 1)
        ReDim Text_Notes(SelectedListIndex - 1, 2)

        ReDim PreviewPanelTypeDescription(SelectedListIndex - 1)
        ' Clears option rows left from an earlier print. SetupPanelOptionStructure grows the array
        ' again, one slot per loaded type.
        ReDim PanelOptionPreview(0)
        ' pnlDesign_Paint returns at once while this is True.
        PrintPreview = True
        Dim j As Integer = 1
        Dim i As Integer
        Dim k As Integer

        For i = 0 To pnlIndex
            If pnlTypeName(i) <> "" Then
                ' Loading replaces the current panel and tile state, and every value captured
                ' below reads that state. A failed load leaves the sub early: the form stays
                ' visible, no preview opens and SelectedListIndex keeps its value.
                If Load_PTY(strTheProjectPath & "\" & pnlTypeName(i)) Then
                    ' Lets queued window messages, repaints among them, run before the state and
                    ' the pnlDesign image are captured.
                    Application.DoEvents()
                    ' The path uses strPanelTypeName as set by the load, not the name passed in.
                    PreviewPanelType(j - 1) = strTheProjectPath & "\" & strPanelTypeName & ".pty"
                    PreviewPanelTypeDescription(j - 1) = cPanel(0).TypeDescription
                    TileColorTextLabel(j) = ColorTextLabel()
                    TileColorTextLabelTop(j) = ColorTextLabelTop()

                    PanelTypeBitmap(j - 1) = cCopy.GetFormImage(pnlDesign)
                    SetupPanelOptionStructure(j - 1)

                    ' Both legend columns receive the result of the same FabricColorLegend call.
                    For k = 0 To 1
                        strFabricLegend(j - 1, k) = FabricColorLegend()
                    Next

                    For k = 0 To 2
                        Text_Notes(j - 1, k) = Text_Note(k)
                    Next

                    j += 1
                Else
                    Exit Sub
                End If
            End If
        Next
        ' Writes "False" to the MeVisible and PrintClosed keys of the Print section in strPathINI
        ' before the form hides.
        cmm.INI_Write("Print", "MeVisible", "False", strPathINI)
        cmm.INI_Write("Print", "PrintClosed", "False", strPathINI)
        Visible = False

        ShowPrintPreview(SelectedListIndex)
        ' A form hidden in ShowDialog ends its dialog once this handler returns: answer messages
        ' here until Timer_Tick has shown it again.
        Do Until Visible : Application.DoEvents() : Threading.Thread.Sleep(10) : Loop
        ' Reset only after the form is visible again, so the next print starts from zero.
        SelectedListIndex = 0
    End Sub

#End Region

#Region "FORM EVENTS"
    ''' <summary>
    ''' Right-click attaches mnuPopupPanel only while OutsidePanel_0 is shown. Nothing here detaches
    ''' the menu afterwards.
    ''' </summary>
    Private Sub pnlDesign_MouseDown(sender As Object, e As MouseEventArgs) Handles pnlDesign.MouseDown, lblOutside.MouseDown, lblInside.MouseDown, Insidepanel_raceway.MouseDown, OutsidePanel_Raceway.MouseDown, pnlSideLabel.MouseDown
        If OutsidePanel_0.Visible = True Then
            If e.Button = Windows.Forms.MouseButtons.Right Then
                pnlDesign.ContextMenuStrip = mnuPopupPanel
            End If
        End If
    End Sub
    ''' <summary>
    ''' Shows the No cursor while CtrL_Down is set. The two raceway handlers below do the same.
    ''' </summary>
    Private Sub pnlDesign_MouseMove(sender As Object, e As MouseEventArgs) Handles pnlDesign.MouseMove
        If CtrL_Down Then
            Cursor = Cursors.No
        Else
            Cursor = Cursors.Default
        End If
    End Sub
    ''' <summary>
    ''' Toggles the tip setting, then ShowTips applies the new state.
    ''' </summary>
    Private Sub btToolTip_Click(sender As Object, e As EventArgs) Handles btToolTip.Click
        boolViewTips = Not boolViewTips
        ShowTips()
    End Sub

    Private Sub OutsidePanel_raceway_MouseMove(sender As Object, e As MouseEventArgs) Handles OutsidePanel_Raceway.MouseMove
        If CtrL_Down = True Then
            Cursor = Cursors.No
        Else
            Cursor = Cursors.Default
        End If
    End Sub
    Private Sub InsidePanel_raceway_MouseMove(sender As Object, e As MouseEventArgs) Handles Insidepanel_raceway.MouseMove
        If CtrL_Down = True Then
            Cursor = Cursors.No
        Else
            Cursor = Cursors.Default
        End If
    End Sub

    ''' <summary>
    ''' Sets the ACAD color from the same status-bar color, so the tile's two color values stay
    ''' matched.
    ''' </summary>
    Private Sub mnuTileToDefault_Click(sender As Object, e As EventArgs) Handles mnuTileToDefault.Click
        cTile(IntcurrentTile).ButtonColor = picStatusBarColor.BackColor
        cTile(IntcurrentTile).ACADColor = cColor.FindACAD_Color(picStatusBarColor.BackColor)
    End Sub

    ''' <summary>
    ''' Copies only the display color; the ACAD color is not read here.
    ''' </summary>
    Private Sub mnuDefaultToTile_Click(sender As Object, e As EventArgs) Handles mnuDefaultToTile.Click
        picStatusBarColor.BackColor = cTile(IntcurrentTile).ButtonColor
    End Sub
    ''' <summary>
    ''' Picks the first width from 12, 18, up to 60 that WidthOK accepts with a second argument of
    ''' 0, or 24 if none is accepted. Frame types are raised to at least 24. For example, if 18 is
    ''' the first width accepted, System_Frame gets "24" and other types get "18". Trim removes the
    ''' leading space that Str adds to non-negative numbers.
    ''' </summary>
    Private Function theDefaultValidWidth() As String
        Dim h As Integer = 24
        Const iW As Integer = 0
        For ValidW As Integer = 12 To 60 Step 6
            If WidthOK(ValidW, iW) Then
                h = ValidW
                Exit For
            End If
        Next
        If cPanel(0).Type = cOBMEVEXPanel.PanelTypes.System_Frame Or
            cPanel(0).Type = cOBMEVEXPanel.PanelTypes.FullHeight_Frame Or
            cPanel(0).Type = cOBMEVEXPanel.PanelTypes.Raw_Frame Then
            If h < 24 Then
                h = 24
            End If
        End If
        Return Str(h).Trim
    End Function
    ''' <summary>
    ''' When CatalogView is True and the panel is not top trim, opens the catalog reader at the
    ''' default width. A set Cancel flag afterwards is cleared and leads to IncompleteOptions_Panel.
    ''' Without the catalog, IncompleteOptions_Panel runs directly. In both cases the frame's icon
    ''' then shows whether cPanel(index) is Complete.
    ''' </summary>
    Private Sub CatalogView_Panel(ByVal index As Integer, Optional ByVal CatalogView As Boolean = True, Optional edition As Boolean = False, Optional toptrimOption As Boolean = False)
        Dim validW As String
        If CatalogView = True Then
            validW = theDefaultValidWidth()

            If toptrimOption Then
            Else
                CatalogReader(index, cPanel(index).PartNumber, validW, True, False, edition)

                If Cancel Then
                    Cancel = False
                    IncompleteOptions_Panel(True, index)
                End If

                If cPanel(index).Complete Then
                    lblFrameOPT(index).Image = My.Resources.Complete
                Else
                    lblFrameOPT(index).Image = My.Resources.Incomplete
                End If
            End If
        Else
            If toptrimOption Then
                IncompleteOptions_Panel(False, 0)
                picTopTrimOption.Image = My.Resources.Incomplete
            Else
                IncompleteOptions_Panel(True, index)
                If cPanel(index).Complete = False Then
                    lblFrameOPT(index).Image = My.Resources.Incomplete
                Else
                    lblFrameOPT(index).Image = My.Resources.Complete
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' topCapOptionEditing is set by picTopTrimOption_MouseMove. Clearing it after use means later
    ''' menu clicks target the frame again. newProperty is True only during the two property-window
    ''' calls.
    ''' </summary>
    Private Sub mnuCatalogView_Panel_Click(sender As Object, e As EventArgs) Handles mnuCatalogView_Panel.Click
        CatalogView_Panel(selectedPanelIndex, True, True, topCapOptionEditing)

        topCapOptionEditing = False
        newProperty = True
        ShowPropertyWindow(False, False)
        PropertyWindowUpdtated(False, False)
        newProperty = False
    End Sub

    ''' <summary>
    ''' Draws dimension guides on the design surface. It is skipped when panel 0 is hidden or while
    ''' print data is being built. The dashed line at y 85 spans 363 pixels, with the max-height
    ''' label drawn just above it.
    ''' </summary>
    Private Sub pnlDesign_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles pnlDesign.Paint
        If cPanel(0).Visible = False Then Exit Sub
        If PrintPreview = True Then Exit Sub
        Dim myPen As New Pen(Color.Red, 1)
        Dim myperforation As New Pen(Color.DarkBlue, 1)
        Dim mybrush As Brush = System.Drawing.Brushes.DarkBlue

        Dim printFont As New Font("Arial", 6.75)

        myperforation.DashCap = Drawing2D.DashCap.Round
        myperforation.DashStyle = Drawing2D.DashStyle.Dash

        Const Sys_45_Hight As Integer = 85
        e.Graphics.DrawLine(myperforation, 0, Sys_45_Hight, 363, Sys_45_Hight)

        Using fMax As New Font("Arial", 7)
            e.Graphics.DrawString("Max Height 97'' ", fMax, Brushes.Fuchsia, 10, 64)
        End Using

        ' The same pen draws solid lines from here on, for the height markers.
        myperforation.DashStyle = Drawing2D.DashStyle.Solid

        Dim myend As Drawing2D.LineCap = Drawing2D.LineCap.ArrowAnchor
        Dim Otop, Rheight, RBottom, OBottom As Integer
        Dim Otext As String
        Dim Left As Integer
        Dim LeftIndent, RigtIndent As Integer
        Dim halfHeight As Integer
        Otop = Outsidepanel(0).Top + pnlType.Top
        Rheight = OutsidePanel_Raceway.Height
        OBottom = Otop + Outsidepanel(0).Height
        RBottom = OBottom

        ' For non-door types, the height marker also covers the raceway. For example, a top of
        ' 100, height 200 and raceway 20 give a bottom of 320 rather than 300.
        If (cPanel(0).Type <> cOBMEVEXPanel.PanelTypes.FullHeight_Door) And _
            (cPanel(0).Type <> cOBMEVEXPanel.PanelTypes.System_Door) And _
            (cPanel(0).Type <> cOBMEVEXPanel.PanelTypes.System_Sliding_Door) Then
            RBottom = RBottom + Rheight
        End If
        Otext = "6" & ChrW(34)
        Left = 20
        LeftIndent = 13
        RigtIndent = 29

        If Outsidepanel(0).Visible = True Then
            ' For a height of 200, halfHeight is 109, so the height text sits at Otop + 107.
            halfHeight = CInt((Outsidepanel(0).Height + 18) / 2)
            Otext = ConvertPanelHeight_PH_STR(cPanel(0).pHeight) & ChrW(34)
            e.Graphics.DrawLine(myperforation, 5, Otop, 5, RBottom)
            e.Graphics.DrawLine(myperforation, 1, Otop, RigtIndent, Otop)
            e.Graphics.DrawString(Otext, printFont, mybrush, 8, Otop + halfHeight - 2)
            e.Graphics.DrawLine(myperforation, 1, RBottom, RigtIndent, RBottom)
        End If
        ' Side labels top
        Dim panelTop As Integer
        ' Panels 1 and 2 get a short tick and a vertical line. The line is broken from half height
        ' minus 4 to half height plus 5 so the height text fits in the gap.
        Dim j As Integer = 1
        Do While j <= 2
            If Outsidepanel(j).Visible = True Then
                panelTop = Outsidepanel(j).Top + pnlType.Top
                Otext = ConvertPanelHeight_PH_STR(cPanel(j).pHeight) & ChrW(34)
                e.Graphics.DrawLine(myperforation, LeftIndent, panelTop, RigtIndent, panelTop)
                e.Graphics.DrawLine(myperforation, Left, panelTop, Left, panelTop + CInt(Outsidepanel(j).Height / 2 - 4))
                e.Graphics.DrawString(Otext, printFont, mybrush, LeftIndent, panelTop + CInt(Outsidepanel(j).Height / 2 - 4))
                e.Graphics.DrawLine(myperforation, Left, panelTop + CInt(Outsidepanel(j).Height / 2 + 5), Left, panelTop + Outsidepanel(j).Height)
            End If
            j += 1
        Loop
        ' mybrush comes from the shared Brushes set and is not disposed here.
        myperforation.Dispose()
        myPen.Dispose()
        printFont.Dispose()

    End Sub

    ''' <summary>
    ''' selectedPanelIndex was set from the label's Tag by the MouseMove and MouseHover handlers.
    ''' </summary>
    Private Sub lblFrameOPT_MouseDown(sender As Object, e As MouseEventArgs) Handles lblFrame0OPT.MouseDown, lblFrame1OPT.MouseDown, lblFrame2OPT.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            CatalogView_Panel(selectedPanelIndex, True, True)
        End If
    End Sub

    ''' <summary>
    ''' The frame index comes from the label's Tag. OptionEditing stays True until MouseLeave clears
    ''' it.
    ''' </summary>
    Private Sub lblFrameOPT_MouseMove(sender As Object, e As MouseEventArgs) Handles lblFrame0OPT.MouseMove, lblFrame1OPT.MouseMove, lblFrame2OPT.MouseMove
        selectedPanelIndex = cmm.ConvertStrToInt(CType(sender, Control).Tag.ToString)
        OptionEditing = True
        If cPanel(selectedPanelIndex).Complete Then
            Status_Text_Icon("Right click for changing options.", Nothing)
        Else
            Status_Text_Icon("Option incomplete. Right click for Options.", Nothing)
        End If

    End Sub

    ''' <summary>
    ''' Shows the option tooltip only for frames that have options.
    ''' </summary>
    Private Sub lblFrameOPT_MouseHover(sender As Object, e As EventArgs) Handles lblFrame0OPT.MouseHover, lblFrame1OPT.MouseHover, lblFrame2OPT.MouseHover
        selectedPanelIndex = cmm.ConvertStrToInt(CType(sender, Control).Tag.ToString)
        If cPanel(selectedPanelIndex).FrameON_Counter > 0 Then
            ShowPanelColorOption(selectedPanelIndex, sender, cPanel(selectedPanelIndex).PartNumber)
        End If
    End Sub

    ''' <summary>
    ''' topCapOptionEditing is not cleared here; only the catalog menu click clears it.
    ''' </summary>
    Private Sub picTopTrimOption_MouseLeave(sender As Object, e As EventArgs) Handles picTopTrimOption.MouseLeave, lblFrame0OPT.MouseLeave, lblFrame1OPT.MouseLeave, lblFrame2OPT.MouseLeave
        OptionEditing = False
        ToolTip.ToolTipTitle = Nothing
    End Sub

    Private Sub picTopTrimOption_MouseMove(sender As Object, e As MouseEventArgs) Handles picTopTrimOption.MouseMove
        topCapOptionEditing = True
        OptionEditing = True

    End Sub
    Private Sub picTopTrimOption_MouseDown(sender As Object, e As MouseEventArgs) Handles picTopTrimOption.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            CatalogView_Panel(0, True, True, True)
        End If
    End Sub

    Private Sub picTopTrimOption_MouseHover(sender As Object, e As EventArgs) Handles picTopTrimOption.MouseHover

    End Sub

    ''' <summary>
    ''' Builds the tooltip text: description, two carriage returns, a header row and a dash rule,
    ''' then one row per option entry across groups 1 to the group counter. If groups exist but the
    ''' option counter is 0, the text becomes "". If there are no groups, only the description and
    ''' header remain. The result is kept in the shared Tips and also returned.
    ''' </summary>
    Private Function ShowPanelColorOption(ByVal index As Integer, ByVal sender As Object, Optional ByVal title As String = "",
    Optional ByVal isTopTrim As Boolean = False) As String
        Dim t As String
        Dim p As Integer
        Dim n As Integer
        t = cmm.OptionsOnToolTip(1, "Option", "Description")
        t &= "-----------------------------------------------------"
        With cPanel(index)
            If isTopTrim Then
                Tips = .TopTrimOption.PD & ControlChars.Cr & ControlChars.Cr
                Tips &= t & ControlChars.Cr
                If .TopTrim_Gtable_Counter > 0 Then
                    If .TopTrimON_Counter > 0 Then
                        For p = 1 To .TopTrim_Gtable_Counter
                            For n = 1 To .TopTrimON_Level(p)
                                Tips &= cmm.OptionsOnToolTip(.TopTrimON_Counter, .TopTrimOption.ONs(p, n), .TopTrimOption.ODs(p, n))
                            Next
                        Next

                    Else
                        Tips = ""
                    End If
                End If
            Else
                Tips = .sifData.PD & ControlChars.Cr & ControlChars.Cr
                Tips &= t & ControlChars.Cr
                If .GTable_Counter > 0 Then
                    If .FrameON_Counter > 0 Then
                        For p = 1 To .GTable_Counter
                            For n = 1 To .FrameON_Level(p)
                                Tips &= cmm.OptionsOnToolTip(.FrameON_Counter, .sifData.ONs(p, n), .sifData.ODs(p, n))
                            Next
                        Next
                    Else
                        Tips = ""
                    End If
                End If
            End If
        End With

        SetToolTips(sender, Tips, title, ToolTipIcon.Info)
        Status_Text_Icon("Right click for Options", Nothing)
        Return Tips
    End Function

    ''' <summary>
    ''' Title and icon are properties of the shared ToolTip component, so they apply to every
    ''' control's tip until they are changed again. The same text is also sent to the status bar.
    ''' </summary>
    Private Sub SetToolTips(ByVal sender As Object, ByVal text As String, Optional ByVal title As String = "",
                         Optional ByVal ico As ToolTipIcon = ToolTipIcon.None)
        With ToolTip
            .ToolTipTitle = title
            .ToolTipIcon = ico
            .SetToolTip(CType(sender, Control), text)
            Status_Text_Icon(text, Nothing)
        End With
    End Sub

    ''' <summary>
    ''' Clears the shared tip text and the tooltip title and icon while the pointer is over the side
    ''' label.
    ''' </summary>
    Private Sub pnlSideLabel_MouseMove(sender As Object, e As MouseEventArgs) Handles pnlSideLabel.MouseMove
        Tips = ""
        ToolTip.ToolTipIcon = ToolTipIcon.None
        ToolTip.ToolTipTitle = Nothing
    End Sub

    Private Sub lblFrame0PN_MouseLeave(sender As Object, e As EventArgs) Handles lblFrame0PN.MouseLeave, lblFrame1PN.MouseLeave, lblFrame2PN.MouseLeave, pnlPartnumber1.MouseLeave, pnlPartnumber0.MouseLeave, pnlPartnumber2.MouseLeave
        Tips = ""
        Status_Text_Icon(Tips, Nothing)
    End Sub

    ''' <summary>
    ''' Reads the frame index with CInt on Tag. The label text becomes the tooltip body, and the
    ''' shared Tips value becomes its title, which is "" after a part-number MouseLeave.
    ''' </summary>
    Private Sub lblFrame1PN_MouseHover(sender As Object, e As EventArgs) Handles lblFrame1PN.MouseHover, lblFrame0PN.MouseHover, lblFrame2PN.MouseHover, pnlPartnumber1.MouseHover, pnlPartnumber0.MouseHover, pnlPartnumber2.MouseHover
        selectedPanelIndex = CInt(CType(sender, Control).Tag)
        SetToolTips(sender, lblFramePN(selectedPanelIndex).Text, Tips, ToolTipIcon.Info)
    End Sub

#End Region

End Class
