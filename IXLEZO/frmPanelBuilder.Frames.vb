' Keeps the panel builder form's frame display in step with the cPanel array, where index 0 is the
' base frame and indices 1 and 2 are stacked above it. SetBaseFrameInfo looks up the base part
' number and then calls SetPanelFrameHeights. That method sizes and stacks the inside and outside
' panels, lets SetFrame choose backgrounds, filler and raceway visibility, refreshes the height
' labels and grows the surrounding pnlType. SetExFrameImage then swaps the matching thumbnail to
' its "a" resource. ClearFrame undoes this by clearing tiles, stack-ons, thumbnails and options,
' then hiding the base panels. CheckMaximumPanelHeight reads lblTotalHeight, so it only reflects
' heights that SetPanelFrameHeights has already written.
Imports System.Drawing.Drawing2D
Imports System.Drawing.Printing
Imports PBComm
Imports PBPrint

Partial Public Class frmPanelBuilder
    Inherits Form

    ''' <summary>
    ''' Shows either the part number or the readable type name on frame label i, depending on
    ''' boolViewPartNumber. Hidden panels are skipped, so their label keeps whatever text it had
    ''' before.
    ''' </summary>
    Private Sub AssignPanelPartNumber(ByVal i As Integer)
        If Outsidepanel(i).Visible = True Then
            If boolViewPartNumber = True Then
                lblFramePN(i).Text = cPanel(i).PartNumber
            Else
                lblFramePN(i).Text = ConvertPanelTypeToString(cPanel(i).Type)
            End If
        End If
    End Sub

    ''' <summary>
    ''' The cPanel entry examined is cPanel(0).StackOnCount, not the index parameter. The parameter
    ''' only chooses which zero-based lblStackNumber counter (index - 1) is incremented.
    ''' </summary>
    Private Sub SetStackOnLabel(ByVal index As Integer)

        ' Only the two filler stacker types show the filler panels at that slot; every other type
        ' hides them.
        If (cPanel(cPanel(0).StackOnCount).Type = cOBMEVEXPanel.PanelTypes.FullHeight_Filler_Stacker_Frame) Or (cPanel(cPanel(0).StackOnCount).Type = cOBMEVEXPanel.PanelTypes.Filler_Stacker_Frame) Then
            SetFilerPanel(True, cPanel(0).StackOnCount)
        Else
            SetFilerPanel(False, cPanel(0).StackOnCount)
        End If
        ' The label text must hold an integer for CInt to succeed; a label reading "2" becomes
        ' "3".
        lblStackNumber(index - 1).Text = CInt(lblStackNumber(index - 1).Text) + 1
        ' Shows the stack-on count in parentheses, for example "(2)".
        lblNumberOfStack.Text = "(" & cPanel(0).StackOnCount & ")"

    End Sub

    ''' <summary>
    ''' Returns True when the total height shown in lblTotalHeight is within the limit for the
    ''' option index's group. For example, index 5 with a total of "79" passes, but a total of "85"
    ''' fails. Any index not listed returns False.
    ''' </summary>
    Private Function CheckMaximumPanelHeight(ByVal index As Integer) As Boolean
        'Check option panel heights do not exceed maximum height.
        Select Case index
            Case 1, 4, 7, 11, 13
                ' The limit for this group is 85; the other groups allow 79, 73 or 91.
                If cmm.ConvertStrToInt(lblTotalHeight.Text) <= 85 Then
                    Return True
                Else
                    Return False
                End If
            Case 2, 5, 8
                If cmm.ConvertStrToInt(lblTotalHeight.Text) <= 79 Then
                    Return True
                Else
                    Return False
                End If
            Case 3, 6, 9
                If cmm.ConvertStrToInt(lblTotalHeight.Text) <= 73 Then
                    Return True
                Else
                    Return False
                End If
            Case 10, 12
                If cmm.ConvertStrToInt(lblTotalHeight.Text) <= 91 Then
                    Return True
                Else
                    Return False
                End If
            Case Else
                Return False
        End Select
    End Function

    ''' <summary>
    ''' Chooses one thumbnail control by panel type and then by height, and assigns it the
    ''' "a"-suffixed resource. At most one control changes per call. A height not listed under a
    ''' type leaves every thumbnail unchanged, and ClearExFrameImage puts the plain images back.
    ''' </summary>
    Private Sub SetExFrameImage(ByVal I As Integer)
        If cPanel(I).Type = cOBMEVEXPanel.PanelTypes.System_Frame Then
            'System Frames
            Select Case cPanel(I).pHeight
                Case cOBMEVEXPanel.PanelHeights.PH_37
                    Ex_SSBaseFrame_0.Image = My.Resources.BaseFrame37a
                Case cOBMEVEXPanel.PanelHeights.PH_43
                    Ex_SSBaseFrame_1.Image = My.Resources.BaseFrame43a
                Case cOBMEVEXPanel.PanelHeights.PH_49
                    Ex_SSBaseFrame_2.Image = My.Resources.BaseFrame49a
                Case cOBMEVEXPanel.PanelHeights.PH_55
                    Ex_SSBaseFrame_3.Image = My.Resources.BaseFrame55a
                Case cOBMEVEXPanel.PanelHeights.PH_61
                    Ex_SSBaseFrame_4.Image = My.Resources.BaseFrame61a
                ' The PH_66 height uses the resources numbered 67, both here and in
                ' ClearExFrameImage.
                Case cOBMEVEXPanel.PanelHeights.PH_66
                    Ex_SSBaseFrame_5.Image = My.Resources.BaseFrame67a
                Case cOBMEVEXPanel.PanelHeights.PH_73
                    Ex_SSBaseFrame_6.Image = My.Resources.BaseFrame73a
                Case cOBMEVEXPanel.PanelHeights.PH_79
                    Ex_SSBaseFrame_7.Image = My.Resources.BaseFrame79a
                Case cOBMEVEXPanel.PanelHeights.PH_85
                    Ex_SSBaseFrame_8.Image = My.Resources.BaseFrame85a
            End Select
        ElseIf cPanel(I).Type = cOBMEVEXPanel.PanelTypes.Filler_Frame Then
            'Filler Frames
            Select Case cPanel(I).pHeight
                Case cOBMEVEXPanel.PanelHeights.PH_37
                    Ex_FBaseFrame0.Image = My.Resources._37_Filler1
                Case cOBMEVEXPanel.PanelHeights.PH_43
                    Ex_FBaseFrame1.Image = My.Resources._43_Filler1
                Case cOBMEVEXPanel.PanelHeights.PH_49
                    Ex_FBaseFrame2.Image = My.Resources._49_Filler1
                Case cOBMEVEXPanel.PanelHeights.PH_55
                    Ex_FBaseFrame3.Image = My.Resources._55_Filler1
                Case cOBMEVEXPanel.PanelHeights.PH_61
                    Ex_FBaseFrame4.Image = My.Resources._61_Filler1
                Case cOBMEVEXPanel.PanelHeights.PH_66
                    Ex_FBaseFrame5.Image = My.Resources._67_Filler1
                Case cOBMEVEXPanel.PanelHeights.PH_73
                    Ex_FBaseFrame6.Image = My.Resources._73_Filler1
                Case cOBMEVEXPanel.PanelHeights.PH_79
                    Ex_FBaseFrame7.Image = My.Resources._79_Filler1
                Case cOBMEVEXPanel.PanelHeights.PH_85
                    Ex_FBaseFrame8.Image = My.Resources._85_Filler1
            End Select
        ElseIf cPanel(I).Type = cOBMEVEXPanel.PanelTypes.Raw_Frame Then
            'Raw Frames
            Select Case cPanel(I).pHeight
                Case cOBMEVEXPanel.PanelHeights.PH_37
                    Ex_RawFrame0.Image = My.Resources.BaseFrame37a
                Case cOBMEVEXPanel.PanelHeights.PH_43
                    Ex_RawFrame1.Image = My.Resources.BaseFrame43a
                Case cOBMEVEXPanel.PanelHeights.PH_49
                    Ex_RawFrame2.Image = My.Resources.BaseFrame49a
                Case cOBMEVEXPanel.PanelHeights.PH_55
                    Ex_RawFrame3.Image = My.Resources.BaseFrame55a
                Case cOBMEVEXPanel.PanelHeights.PH_61
                    Ex_RawFrame4.Image = My.Resources.BaseFrame61a
                Case cOBMEVEXPanel.PanelHeights.PH_66
                    Ex_RawFrame5.Image = My.Resources.BaseFrame67a
                Case cOBMEVEXPanel.PanelHeights.PH_73
                    Ex_RawFrame6.Image = My.Resources.BaseFrame73a
                Case cOBMEVEXPanel.PanelHeights.PH_79
                    Ex_RawFrame7.Image = My.Resources.BaseFrame79a
                Case cOBMEVEXPanel.PanelHeights.PH_85
                    Ex_RawFrame8.Image = My.Resources.BaseFrame85a
            End Select
        ElseIf cPanel(I).Type = cOBMEVEXPanel.PanelTypes.System_Stacker_Frame Then
            'System Stacker Frame
            Select Case cPanel(I).pHeight
                ' Stacker types use their own height range (6, 12, 18, 24) instead of the 37–85
                ' range used for base frames.
                Case cOBMEVEXPanel.PanelHeights.PH_12
                    Ex_Stacker1.Image = My.Resources.Stack12a
                Case cOBMEVEXPanel.PanelHeights.PH_18
                    Ex_Stacker2.Image = My.Resources.Stack18a
                Case cOBMEVEXPanel.PanelHeights.PH_24
                    Ex_Stacker3.Image = My.Resources.Stack24a
            End Select
        ElseIf cPanel(I).Type = cOBMEVEXPanel.PanelTypes.FullHeight_Stacker_Frame Then
            'Full Height Stacker Frame
            Select Case cPanel(I).pHeight
                Case cOBMEVEXPanel.PanelHeights.PH_12
                    Ex_Stacker11.Image = My.Resources.Stack12a
                Case cOBMEVEXPanel.PanelHeights.PH_6
                    Ex_Stacker10.Image = My.Resources.Stack6a
            End Select
        ElseIf cPanel(I).Type = cOBMEVEXPanel.PanelTypes.FullHeight_Filler_Stacker_Frame Then
            'Full Height Filler Stacker Frame
            Select Case cPanel(I).pHeight
                Case cOBMEVEXPanel.PanelHeights.PH_12
                    Ex_Stacker13.Image = My.Resources._12_Stacker_Filler1
                Case cOBMEVEXPanel.PanelHeights.PH_6
                    Ex_Stacker12.Image = My.Resources._12_Stacker_Filler1
            End Select
        ElseIf cPanel(I).Type = cOBMEVEXPanel.PanelTypes.Filler_Stacker_Frame Then
            'Filler Stacker Frame
            Select Case cPanel(I).pHeight
                Case cOBMEVEXPanel.PanelHeights.PH_12
                    Ex_Stacker4.Image = My.Resources._12_Stacker_Filler1
                Case cOBMEVEXPanel.PanelHeights.PH_18
                    Ex_Stacker5.Image = My.Resources._18_Stacker_Filler1
                Case cOBMEVEXPanel.PanelHeights.PH_24
                    Ex_Stacker6.Image = My.Resources._24_Stacker_Filler1
            End Select
        ElseIf cPanel(I).Type = cOBMEVEXPanel.PanelTypes.Raw_stacker_Frame Then
            Select Case cPanel(I).pHeight
                Case cOBMEVEXPanel.PanelHeights.PH_12
                    Ex_Stacker7.Image = My.Resources.Stack12a
                Case cOBMEVEXPanel.PanelHeights.PH_18
                    Ex_Stacker8.Image = My.Resources.Stack18a
                Case cOBMEVEXPanel.PanelHeights.PH_24
                    Ex_Stacker9.Image = My.Resources.Stack24a
            End Select
        ElseIf cPanel(I).Type = cOBMEVEXPanel.PanelTypes.FullHeight_Frame Then
            'Full Height Frame
            Ex_FHSFrame8.Image = My.Resources.BaseFrame85a
        ElseIf cPanel(I).Type = cOBMEVEXPanel.PanelTypes.FullHeight_Filler_Frame Then
            'Full Height Filler Frame
            Ex_FHFFrame8.Image = My.Resources._85_Filler1
        ElseIf cPanel(I).Type = cOBMEVEXPanel.PanelTypes.System_Sliding_Door Then
            'Sliding Door
            If cPanel(I).SlidingDoorRH = True Then
                Ex_SlidingDoorR.Image = My.Resources.Contrada_slidingR66a
            Else
                Ex_SlidingDoorL.Image = My.Resources.Contrada_slidingL66a
            End If
        ElseIf cPanel(I).Type = cOBMEVEXPanel.PanelTypes.System_Door Then
            Ex_Door.Image = My.Resources.Contrada_door85a
        ElseIf cPanel(I).Type = cOBMEVEXPanel.PanelTypes.FullHeight_Door Then
            Ex_FullHeightDoor.Image = My.Resources.Contrada_doorLit85a
        End If
    End Sub

    ''' <summary>
    ''' Resets every thumbnail that SetExFrameImage can change to its plain resource, so a later
    ''' SetExFrameImage leaves only the new selection showing the alternate image.
    ''' </summary>
    Private Sub ClearExFrameImage()
        Ex_SSBaseFrame_0.Image = My.Resources.BaseFrame37
        Ex_SSBaseFrame_1.Image = My.Resources.BaseFrame43
        Ex_SSBaseFrame_2.Image = My.Resources.BaseFrame49
        Ex_SSBaseFrame_3.Image = My.Resources.BaseFrame55
        Ex_SSBaseFrame_4.Image = My.Resources.BaseFrame61
        Ex_SSBaseFrame_5.Image = My.Resources.BaseFrame67
        Ex_SSBaseFrame_6.Image = My.Resources.BaseFrame73
        Ex_SSBaseFrame_7.Image = My.Resources.BaseFrame79
        Ex_SSBaseFrame_8.Image = My.Resources.BaseFrame85
        Ex_FBaseFrame0.Image = My.Resources._37_Filler
        Ex_FBaseFrame1.Image = My.Resources._43_Filler
        Ex_FBaseFrame2.Image = My.Resources._49_Filler
        Ex_FBaseFrame3.Image = My.Resources._55_Filler
        Ex_FBaseFrame4.Image = My.Resources._61_Filler
        Ex_FBaseFrame5.Image = My.Resources._67_Filler
        Ex_FBaseFrame6.Image = My.Resources._73_Filler
        Ex_FBaseFrame7.Image = My.Resources._79_Filler
        Ex_FBaseFrame8.Image = My.Resources._85_Filler
        Ex_RawFrame0.Image = My.Resources.BaseFrame37
        Ex_RawFrame1.Image = My.Resources.BaseFrame43
        Ex_RawFrame2.Image = My.Resources.BaseFrame49
        Ex_RawFrame3.Image = My.Resources.BaseFrame55
        Ex_RawFrame4.Image = My.Resources.BaseFrame61
        Ex_RawFrame5.Image = My.Resources.BaseFrame67
        Ex_RawFrame6.Image = My.Resources.BaseFrame73
        Ex_RawFrame7.Image = My.Resources.BaseFrame79
        Ex_RawFrame8.Image = My.Resources.BaseFrame85
        Ex_FHSFrame8.Image = My.Resources.BaseFrame85
        Ex_FHFFrame8.Image = My.Resources._85_Filler
        Ex_Stacker1.Image = My.Resources.Stack12
        Ex_Stacker2.Image = My.Resources.Stack18
        Ex_Stacker3.Image = My.Resources.Stack24
        Ex_Stacker10.Image = My.Resources.Stack6
        Ex_Stacker11.Image = My.Resources.Stack12
        Ex_Stacker12.Image = My.Resources._12_Stacker_Filler
        Ex_Stacker13.Image = My.Resources._12_Stacker_Filler
        Ex_Stacker4.Image = My.Resources._12_Stacker_Filler
        Ex_Stacker5.Image = My.Resources._18_Stacker_Filler
        Ex_Stacker6.Image = My.Resources._24_Stacker_Filler
        Ex_Stacker7.Image = My.Resources.Stack12
        Ex_Stacker8.Image = My.Resources.Stack18
        Ex_Stacker9.Image = My.Resources.Stack24
        Ex_FHSFrame8.Image = My.Resources.BaseFrame85
        Ex_FHFFrame8.Image = My.Resources._85_Filler
        Ex_SlidingDoorL.Image = My.Resources.Contrada_slidingL66
        Ex_SlidingDoorR.Image = My.Resources.Contrada_slidingR66
        Ex_Door.Image = My.Resources.Contrada_door85
        Ex_FullHeightDoor.Image = My.Resources.Contrada_doorLit85
    End Sub

    ''' <summary>
    ''' The part number must be set first, because SetPanelFrameHeights copies
    ''' cPanel(index).PartNumber into lblFramePN. SetExFrameImage runs last, after the type and
    ''' height are final.
    ''' </summary>
    Private Sub SetBaseFrameInfo()
        cPanel(0).PartNumber = FindPartNumber_Panel(cPanel(0).Type, ConvertPanelHeight_PH_STR(cPanel(0).pHeight), "xx")
        SetPanelFrameHeights(0, cPanel(0).pHeight)
        SetExFrameImage(0)
    End Sub

    ''' <summary>
    ''' Inside and outside fillers at the same index are always toggled together, so both views
    ''' agree.
    ''' </summary>
    Private Sub SetFilerPanel(ByVal _fillerVisible As Boolean, ByVal index As Integer)
        'Set filler panel visibility.
        InsideFiler(index).Visible = _fillerVisible
        OutsideFiler(index).Visible = _fillerVisible
    End Sub

    ''' <summary>
    ''' Covers markers 0 through 12, which is 13 per side, so both marker arrays must hold at least
    ''' 13 entries.
    ''' </summary>
    Private Sub SetBaseMarkerLable(ByVal _visible As Boolean)
        For i As Integer = 0 To 12
            MarkOutside(i).Visible = _visible
            MarkInside(i).Visible = _visible
        Next
    End Sub

    ''' <summary>
    ''' Type decides filler, marker, background and raceway state. Frame backgrounds and markers
    ''' change only when index is 0. The sliding door branch, however, writes the index-0
    ''' backgrounds for any index.
    ''' </summary>
    Private Sub SetFrame(ByVal index As Integer)
        'This set which frame is being viewed
        If cPanel(index).Type = cOBMEVEXPanel.PanelTypes.Filler_Frame Or cPanel(index).Type = cOBMEVEXPanel.PanelTypes.FullHeight_Filler_Frame Then
            SetFilerPanel(True, index)
            If index = 0 Then
                SetBaseMarkerLable(True)
                Outsidepanel(0).BackgroundImage = My.Resources.Frame
                Insidepanel(0).BackgroundImage = My.Resources.Frame
            End If
            OutsidePanel_Raceway.Visible = True
            Insidepanel_raceway.Visible = True

        ElseIf cPanel(index).Type = cOBMEVEXPanel.PanelTypes.System_Sliding_Door Then
            'Sliding Door
            SetFilerPanel(False, index)
            ' For a sliding door, the raceways are hidden only when the base is the sliding door.
            ' The door branch below hides them for any index.
            If index = 0 Then
                SetBaseMarkerLable(False)
                OutsidePanel_Raceway.Visible = False
                Insidepanel_raceway.Visible = False
            End If

            ' A right-hand door puts SlidingOut on the inside view and SlidingIn on the outside
            ' view; a left-hand door reverses this.
            If cPanel(index).SlidingDoorRH = True Then
                Insidepanel(0).BackgroundImage = My.Resources.SlidingOut_66
                Outsidepanel(0).BackgroundImage = My.Resources.SlidingIn_66
            Else
                Insidepanel(0).BackgroundImage = My.Resources.SlidingIn_66
                Outsidepanel(0).BackgroundImage = My.Resources.SlidingOut_66
            End If
        ElseIf cPanel(index).Type = cOBMEVEXPanel.PanelTypes.System_Door Or cPanel(index).Type = cOBMEVEXPanel.PanelTypes.FullHeight_Door Then
            SetFilerPanel(False, index)
            If index = 0 Then
                SetBaseMarkerLable(False)
                Outsidepanel(0).BackgroundImage = My.Resources.DoorOut85
                Insidepanel(0).BackgroundImage = My.Resources.DoorIn85
            End If


            ' Doors hide both raceways whatever the index, while the filler and default branches
            ' show them.
            OutsidePanel_Raceway.Visible = False
            Insidepanel_raceway.Visible = False
        Else
            SetFilerPanel(False, index)
            If index = 0 Then

                SetBaseMarkerLable(True)

                Outsidepanel(0).BackgroundImage = My.Resources.Frame
                Insidepanel(0).BackgroundImage = My.Resources.Frame
            End If
            OutsidePanel_Raceway.Visible = True
            Insidepanel_raceway.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' The numeric value of the PanelHeights enum is used directly as a pixel height and offset.
    ''' Calls must go in the order 0, 1, 2, because each stack-on reads the Top of the panel below
    ''' it.
    ''' </summary>
    Private Sub SetPanelFrameHeights(ByVal index As Integer, ByVal PnlHeight As cOBMEVEXPanel.PanelHeights)
        Dim x As Integer
        Dim z As Integer
        Dim ptemp As Integer
        Dim i As Integer

        Try

            ' This reduces to OutsidePanel_Raceway.Top, so the base frame sits directly on the
            ' raceway. With the raceway Top at 120 and PH_37, x = 83.
            z = pnlType.Height - ((pnlType.Height) - OutsidePanel_Raceway.Top)
            x = z - PnlHeight


            'Need to recalculate x (top position)
            If index = 1 Then
                ' Stack-on 1 is placed directly above the base frame; stack-on 2 below is placed
                ' above stack-on 1.
                x = Outsidepanel(0).Top - PnlHeight
            ElseIf index = 2 Then
                x = Outsidepanel(1).Top - PnlHeight
            End If

            cPanel(index).Visible = True
            Insidepanel(index).Height = PnlHeight
            Insidepanel(index).Top = x

            Outsidepanel(index).Height = PnlHeight
            Outsidepanel(index).Top = x

            ' pnlPartnumber lies outside pnlType, so pnlType.Top is added to line the label up
            ' with its frame.
            pnlPartnumber(index).Top = x + pnlType.Top


            ' PH_0 hides the frame and its part number label, but the sizing above has already
            ' been applied.
            If PnlHeight = cOBMEVEXPanel.PanelHeights.PH_0 Then
                Insidepanel(index).Visible = False
                Outsidepanel(index).Visible = False
                pnlPartnumber(index).Visible = False

            Else
                Insidepanel(index).Left = Insidepanel(0).Left
                Insidepanel(index).Visible = True


                Outsidepanel(index).Left = Outsidepanel(0).Left
                Outsidepanel(index).Visible = True

                pnlPartnumber(index).Visible = True
                lblFramePN(index).Text = cPanel(index).PartNumber
            End If

            ' SetFrame runs after sizing so that visibility and backgrounds apply to the resized
            ' panels.
            SetFrame(index)


            'Set system height info label
            lblBaseHeight.Text = cPanel(0).pHeightSTR
            lblStackHeight.Text = cPanel(0).Find_TotalHeight_StackOnsSTR
            ' The total is the stack-on height plus the base height. For example, a base of "49"
            ' with stacks of "24" gives "73", which is converted back to a PanelHeights value for
            ' pHeightTotal.
            lblTotalHeight.Text = cmm.ConvertStrToInt(lblStackHeight.Text) + cmm.ConvertStrToInt(lblBaseHeight.Text)
            cPanel(0).pHeightTotal = ConvertPanelHeight_STR_PH(lblTotalHeight.Text)
            cboTypes.Text = lblTotalHeight.Text

            'set anchor points
            For i = 0 To 2
                ' Bottom-left anchoring keeps all three frames pinned to the bottom edge when
                ' their container resizes.
                Outsidepanel(i).Anchor = AnchorStyles.Bottom Or AnchorStyles.Left
                Insidepanel(i).Anchor = AnchorStyles.Bottom Or AnchorStyles.Left
            Next

            'Calculating size and position of construction base panel
            z = pnlType.Height + pnlType.Top
            ' z is the bottom edge of pnlType, and the top is moved so that this edge stays fixed.
            ' For the base, the height is the frame plus raceway, side label, top cap and 3
            ' pixels. With z = 400, PH_37 and extras of 60, the height is 100 and the top is 300.
            If index = 0 Then
                x = z - PnlHeight - (OutsidePanel_Raceway.Height + pnlSideLabel.Height + pnlTopCap.Height + 3)
                pnlType.Height = PnlHeight + (OutsidePanel_Raceway.Height + pnlSideLabel.Height + pnlTopCap.Height + 3)
            Else
                ' A stack-on grows pnlType by its own height and raises the top by the same
                ' amount. For example, with a height of 100, z = 400 and PH_12, the top becomes
                ' 288 and the height 112.
                x = (z - pnlType.Height) - PnlHeight
                ptemp = PnlHeight
                pnlType.Height = pnlType.Height + ptemp
            End If
            pnlType.Top = x
            ' Records the panel's top relative to the form by adding the tops of the nested
            ' containers pnlDesign, pnlGroup and pnlType.
            mDeclare.panelTop = pnlDesign.Top + pnlGroup.Top + pnlType.Top


            'Set up panel image
            SetupLevel()
            newType = True
            pnlDesign.Refresh()
        Catch ex As Exception
            ' Any exception is shown in a message box instead of being raised, so the layout may
            ' be only partly updated.
            MsgBox(ex.Message, MsgBoxStyle.Information, "Set Panel Frame Heights  - Error")
        End Try
    End Sub

    Private Sub ClearFrame()

        ' Tiles and stack-ons are removed before thumbnails and options are reset and the base
        ' panels are hidden.
        ClearAllTiles()
        FileOpened = False
        RemoveAllStackOns()
        ClearExFrameImage()

        cboTypes.Text = ""
        txtPanelTypeDescription.Text = ""
        ' Both frame options and top trim options are cleared.
        ClearFrameOptions(True, True)
        Outsidepanel(0).Visible = False
        Insidepanel(0).Visible = False
        cPanel(0).Visible = False
        pnlTopCap.Visible = False

        pnlPartnumber(0).Visible = False
        pnlDesign.Refresh()
    End Sub

    ''' <summary>
    ''' The frame flag clears the options on frames 0 through 2 and marks each one incomplete. The
    ''' toptrim flag resets only the top trim state held on cPanel(0).
    ''' </summary>
    Private Sub ClearFrameOptions(Optional toptrim As Boolean = True, Optional frame As Boolean = True)
        Dim i As Integer
        'Remove all options
        If frame Then
            For i = 0 To 2
                Dim classpaneilframe = cPanel(i)
                ' A fresh SIF data structure replaces any existing option data, and the counters
                ' and level restart from zero or Nothing.
                classpaneilframe.sifData = New cSifDataStructure.SIFDataStructure
                classpaneilframe.FrameON_Counter = 0
                classpaneilframe.GTable_Counter = 0
                classpaneilframe.FrameON_Level = Nothing
                classpaneilframe.FrameOptions = ""
                classpaneilframe.FrameOptionDescriptions = ""

                classpaneilframe.Complete = False
                ' Each frame's option label shows the Incomplete image until options are chosen
                ' again.
                lblFrameOPT(i).Image = My.Resources.Incomplete
            Next
        End If

        If toptrim Then
            Dim pnl As cOBMEVEXPanel = cPanel(0)
            pnl.TopTrimON_Counter = 0
            pnl.TopTrim_Gtable_Counter = 0
            pnl.TopTrimON_Level = Nothing

            pnl.TopTrimOption = New cSifDataStructure.SIFDataStructure
            pnl.TopTrimOptions = ""
            pnl.TopTrimOptiondescriptions = ""

            ' The top trim indicator goes back to the Incomplete image, matching the reset state
            ' above.
            picTopTrimOption.Image = My.Resources.Incomplete
        End If

    End Sub
End Class
