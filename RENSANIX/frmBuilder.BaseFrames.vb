' Lets the user pick the base frame of the panel being built and redraws the design to match. A
' MouseDown handler per base-frame family saves the current type, height and beltway of
' mDeclare.cPanel(0), writes the new values from the clicked box's Tag, and may open the option
' window. After that it either restores the saved values or rebuilds the design in a fixed order:
' ClearFrame wipes tiles, images and options, SetBaseFrameInfo lays out panel 0 and its cutouts,
' then the feature data is reloaded. The powered-beltway family also re-tags its default
' power/data tiles at the end, because the tags set during the rebuild come from cleared option
' data.
Option Explicit On

Imports RENSANIX.cCAPPad
Imports RENSANIX.clsMakePropertyString
Imports RENSANIX.cCAPPanel
Imports RENSANIX.frmSnapShot
Imports System.Runtime.InteropServices
Partial Public Class frmBuilder
    Inherits System.Windows.Forms.Form

#Region "BaseFrames"
	''' <summary>
	''' Handles the powered, standard-beltway boxes. Tags 0 to 4 map to PH_34, PH_42, PH_50, PH_58
	''' and PH_66, so a box tagged "2" selects PH_50.
	''' </summary>
	Private Sub Ex_PSBaseFrame_0_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles _
        Ex_PSBaseFrame_0.MouseDown, Ex_PSBaseFrame_1.MouseDown, Ex_PSBaseFrame_2.MouseDown, Ex_PSBaseFrame_3.MouseDown, Ex_PSBaseFrame_4.MouseDown

		Dim index As Integer
        Dim oldtype As cCAPPanel.PanelTypes
        Dim oldheight As cCAPPanel.PanelHeights

        index = CommComponent.ConvertStrToInt(CType(sender, PictureBox).Tag) '0 - top cap panel
        ' The old values are read before anything changes, so the cancel branch can put all three
        ' back exactly.
        oldtype = mDeclare.cPanel(0).Type
        oldheight = mDeclare.cPanel(0).pHeight
        Dim oldbeltway As cCAPPanel.BeltwayType = mDeclare.cPanel(0).Beltway


        ' Type and beltway are set before ShowPanelOption runs, so that call sees the candidate
        ' selection rather than the previous one.
        mDeclare.cPanel(0).Type = cCAPPanel.PanelTypes.Powered
		mDeclare.cPanel(0).Beltway = cCAPPanel.BeltwayType.Standard


		' No Case Else: a Tag outside 0 to 4 keeps the previous height while type and beltway
		' still change.
		Select Case index

            Case 0
                mDeclare.cPanel(0).pHeight = cCAPPanel.PanelHeights.PH_34

            Case 1
                mDeclare.cPanel(0).pHeight = cCAPPanel.PanelHeights.PH_42

            Case 2
                mDeclare.cPanel(0).pHeight = cCAPPanel.PanelHeights.PH_50

            Case 3
                mDeclare.cPanel(0).pHeight = cCAPPanel.PanelHeights.PH_58

            Case 4
                mDeclare.cPanel(0).pHeight = cCAPPanel.PanelHeights.PH_66

        End Select

        ' The Cancel test below runs whether or not the window was shown, so its current value
        ' decides the outcome either way.
        If mDeclare.ShowOptionWindow = True Then
            Call ShowPanelOption(True)
        End If

        ' On Cancel from the option window, type, height and beltway return to the saved values and
        ' nothing is cleared. The flag is reset so the next selection is not treated as cancelled.
        If mDeclare.Cancel Then
            mDeclare.Cancel = False
            mDeclare.cPanel(0).Type = oldtype
            mDeclare.cPanel(0).pHeight = oldheight
            mDeclare.cPanel(0).Beltway = oldbeltway
        Else
            ' ClearFrame must come first. It hides panel 0, resets every frame image and empties
            ' the options. SetBaseFrameInfo then makes the panel visible again and highlights the
            ' chosen image, so reversing the order would erase the new layout.
            ClearFrame()
            ' Passing True lets the beltway cutout code place the default power/data tiles for a
            ' new base.
            SetBaseFrameInfo(True)
            ' SetBaseFrameInfo has already refreshed the top cap label through SetTopcap before
            ' this assignment runs.
            mDeclare.cPanel(0).TopCap = cCAPPanel.TopTrim.FullFrameTopCap

            'set feature selection data
            CatalogView_Panel(0, boolCatalogView, False, True)
            CatalogView_Panel(0, boolCatalogView, False, False)
        End If

    End Sub
	''' <summary>
	''' Handles the powered, powered-beltway boxes. Only tags 1 to 4 exist here, matching
	''' SetExFrameImage, which has no PH_34 case for a powered beltway.
	''' </summary>
	Private Sub Ex_PPBaseFrame_1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles _
        Ex_PPBaseFrame_1.MouseDown, Ex_PPBaseFrame_2.MouseDown, Ex_PPBaseFrame_3.MouseDown, Ex_PPBaseFrame_4.MouseDown
		Dim index As Integer
        Dim oldtype As cCAPPanel.PanelTypes
        Dim oldheight As cCAPPanel.PanelHeights

		index = CommComponent.ConvertStrToInt(CType(sender, PictureBox).Tag) '0 - top cap panel
		oldtype = mDeclare.cPanel(0).Type
		oldheight = mDeclare.cPanel(0).pHeight


		Dim oldbeltway As cCAPPanel.BeltwayType = mDeclare.cPanel(0).Beltway
		mDeclare.cPanel(0).Type = cCAPPanel.PanelTypes.Powered
		' A powered beltway sends SetBaseFrameInfo into setBeltwayCutouts, where default
		' power/data tiles can be added for a new base.
		mDeclare.cPanel(0).Beltway = cCAPPanel.BeltwayType.Powered


		' Tag 0, or any other value without a case, leaves the previous height in place.
		Select Case index
            Case 1
                mDeclare.cPanel(0).pHeight = cCAPPanel.PanelHeights.PH_42
            Case 2
                mDeclare.cPanel(0).pHeight = cCAPPanel.PanelHeights.PH_50
            Case 3
                mDeclare.cPanel(0).pHeight = cCAPPanel.PanelHeights.PH_58
            Case 4
                mDeclare.cPanel(0).pHeight = cCAPPanel.PanelHeights.PH_66
		End Select

		If mDeclare.ShowOptionWindow = True Then
            Call ShowPanelOption(True)
        End If

        If mDeclare.Cancel Then
			mDeclare.Cancel = False
			mDeclare.cPanel(0).Type = oldtype
			mDeclare.cPanel(0).pHeight = oldheight
			mDeclare.cPanel(0).Beltway = oldbeltway
		Else
			ClearFrame()
			SetBaseFrameInfo(True)
			mDeclare.cPanel(0).TopCap = cCAPPanel.TopTrim.FullFrameTopCap

			'set feature selection data
			CatalogView_Panel(0, boolCatalogView, False, True)
			' Both calls use the same arguments except the last, which is True first and False
			' second.
			CatalogView_Panel(0, boolCatalogView, False, False)

			'set default belt power tiles...
			setDefaultbeltpowerTileOption()
		End If
	End Sub
    ''' <summary>
    ''' Walks the 20 tile slots and retags and redraws only tiles that are placed and carry
    ''' isDefaultBeltPower, the flag setBeltwayPowerDataTile sets.
    ''' </summary>
    Private Sub setDefaultbeltpowerTileOption()
        Dim x As Integer

        For x = 0 To 19
            If mDeclare.cTile(x).Placed Then
                If mDeclare.cTile(x).isDefaultBeltPower Then

                    mDeclare.cTile(x).Tag = DefaultBeltPowerTileOption()
                    AssignTileImage(x)
                End If
            End If
        Next


    End Sub
    ''' <summary>
    ''' Scans the ONs table of panel 0 row by row, rows 1 to GTable_Counter and columns 1 to
    ''' FrameON_Level(row), and stops at the first ".PF" or ".FF" cell. For example, a row holding
    ''' ".XX" then ".FF" gives "Fabric". Blank and other cells are skipped. When nothing matches, or
    ''' GTable_Counter is 0 as right after ClearFrameOptions, the result is "" and sifData is never
    ''' read.
    ''' </summary>
    Private Function DefaultBeltPowerTileOption() As String
        Dim currentGTableRowNo As Integer
        Dim CurrentGTableColNo As Integer

        With mDeclare.cPanel(0)


            If .GTable_Counter > 0 Then
                For currentGTableRowNo = 1 To .GTable_Counter
                    For CurrentGTableColNo = 1 To .FrameON_Level(currentGTableRowNo)


                        ' mDeclare.cPanel(0) is the same panel the With block names, and blank
                        ' cells are passed over before the two codes are compared.
                        If mDeclare.cPanel(0).sifData.ONs(currentGTableRowNo, CurrentGTableColNo) <> "" Then
                            If .sifData.ONs(currentGTableRowNo, CurrentGTableColNo) = ".PF" Then
                                Return "PF"
                            ElseIf .sifData.ONs(currentGTableRowNo, CurrentGTableColNo) = ".FF" Then
                                Return "Fabric"
                            End If

                        End If

                    Next CurrentGTableColNo

                Next currentGTableRowNo

            End If
        End With

        Return ""


    End Function

    ''' <summary>
    ''' Handles the hardwire boxes, tags 0 to 4 for PH_34 to PH_66. The beltway is always forced
    ''' back to Standard.
    ''' </summary>
    Private Sub Ex_HBaseFrame_0_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles _
        Ex_HBaseFrame_0.MouseDown, Ex_HBaseFrame_1.MouseDown, Ex_HBaseFrame_2.MouseDown, Ex_HBaseFrame_3.MouseDown, Ex_HBaseFrame_4.MouseDown
		Dim index As Integer
        Dim oldtype As cCAPPanel.PanelTypes
        Dim oldheight As cCAPPanel.PanelHeights

		index = CommComponent.ConvertStrToInt(CType(sender, PictureBox).Tag) '0 - top cap panel
		oldtype = mDeclare.cPanel(0).Type
		oldheight = mDeclare.cPanel(0).pHeight
		Dim oldbeltway As cCAPPanel.BeltwayType = mDeclare.cPanel(0).Beltway


		' In SetBaseFrameInfo the Hardwire branch ignores Beltway, always using the raceway
		' cutouts and hiding the beltway ones.
		mDeclare.cPanel(0).Type = cCAPPanel.PanelTypes.Hardwire
		mDeclare.cPanel(0).Beltway = cCAPPanel.BeltwayType.Standard


		Select Case index

            Case 0
                mDeclare.cPanel(0).pHeight = cCAPPanel.PanelHeights.PH_34

            Case 1
                mDeclare.cPanel(0).pHeight = cCAPPanel.PanelHeights.PH_42

            Case 2
                mDeclare.cPanel(0).pHeight = cCAPPanel.PanelHeights.PH_50

            Case 3
                mDeclare.cPanel(0).pHeight = cCAPPanel.PanelHeights.PH_58

            Case 4
                mDeclare.cPanel(0).pHeight = cCAPPanel.PanelHeights.PH_66

        End Select

        If mDeclare.ShowOptionWindow = True Then
            Call ShowPanelOption(True)
        End If

        If mDeclare.Cancel Then
			mDeclare.Cancel = False
			mDeclare.cPanel(0).Type = oldtype
			mDeclare.cPanel(0).pHeight = oldheight
			mDeclare.cPanel(0).Beltway = oldbeltway
		Else
			ClearFrame()
			SetBaseFrameInfo(True)
			mDeclare.cPanel(0).TopCap = cCAPPanel.TopTrim.FullFrameTopCap

			'set feature selection data
			CatalogView_Panel(0, boolCatalogView, False, True)
			CatalogView_Panel(0, boolCatalogView, False, False)
		End If

	End Sub

    ''' <summary>
    ''' Handles the standard, standard-beltway boxes, with the same tag-to-height mapping as the
    ''' other five-box families.
    ''' </summary>
    Private Sub Ex_SSBaseFrame_0_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles _
        Ex_SSBaseFrame_0.MouseDown, Ex_SSBaseFrame_1.MouseDown, Ex_SSBaseFrame_2.MouseDown, Ex_SSBaseFrame_3.MouseDown, Ex_SSBaseFrame_4.MouseDown

		Dim index As Integer
        Dim oldtype As cCAPPanel.PanelTypes
        Dim oldheight As cCAPPanel.PanelHeights

		index = CommComponent.ConvertStrToInt(CType(sender, PictureBox).Tag) '0 - top cap panel
		oldtype = mDeclare.cPanel(0).Type
		oldheight = mDeclare.cPanel(0).pHeight
		Dim oldbeltway As cCAPPanel.BeltwayType = mDeclare.cPanel(0).Beltway


		' Standard type with a standard beltway takes the raceway-cutout path in SetBaseFrameInfo.
		mDeclare.cPanel(0).Type = cCAPPanel.PanelTypes.Standard
		mDeclare.cPanel(0).Beltway = cCAPPanel.BeltwayType.Standard


		Select Case index

            Case 0
                mDeclare.cPanel(0).pHeight = cCAPPanel.PanelHeights.PH_34

            Case 1
                mDeclare.cPanel(0).pHeight = cCAPPanel.PanelHeights.PH_42

            Case 2
                mDeclare.cPanel(0).pHeight = cCAPPanel.PanelHeights.PH_50

            Case 3
                mDeclare.cPanel(0).pHeight = cCAPPanel.PanelHeights.PH_58

            Case 4
                mDeclare.cPanel(0).pHeight = cCAPPanel.PanelHeights.PH_66

        End Select

        If mDeclare.ShowOptionWindow = True Then
            Call ShowPanelOption(True)
        End If

        If mDeclare.Cancel Then
			mDeclare.Cancel = False
			mDeclare.cPanel(0).Type = oldtype
			mDeclare.cPanel(0).pHeight = oldheight
			mDeclare.cPanel(0).Beltway = oldbeltway
		Else
			ClearFrame()
			SetBaseFrameInfo(True)
			mDeclare.cPanel(0).TopCap = cCAPPanel.TopTrim.FullFrameTopCap

			'set feature selection data
			CatalogView_Panel(0, boolCatalogView, False, True)
			CatalogView_Panel(0, boolCatalogView, False, False)
		End If


    End Sub
	''' <summary>
	''' Shared by all base-frame boxes of the five families: restores the default cursor and blanks
	''' the status text when the pointer leaves.
	''' </summary>
	Private Sub Ex_BaseFrame_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
        Ex_SSBaseFrame_0.MouseLeave, Ex_SSBaseFrame_1.MouseLeave, Ex_SSBaseFrame_2.MouseLeave, Ex_SSBaseFrame_3.MouseLeave, Ex_SSBaseFrame_4.MouseLeave, _
        Ex_SPBaseFrame_1.MouseLeave, Ex_SPBaseFrame_2.MouseLeave, Ex_SPBaseFrame_3.MouseLeave, Ex_SPBaseFrame_4.MouseLeave, _
        Ex_PSBaseFrame_0.MouseLeave, Ex_PSBaseFrame_1.MouseLeave, Ex_PSBaseFrame_2.MouseLeave, Ex_PSBaseFrame_3.MouseLeave, Ex_PSBaseFrame_4.MouseLeave, _
        Ex_PPBaseFrame_1.MouseLeave, Ex_PPBaseFrame_2.MouseLeave, Ex_PPBaseFrame_3.MouseLeave, Ex_PPBaseFrame_4.MouseLeave, _
        Ex_HBaseFrame_0.MouseLeave, Ex_HBaseFrame_1.MouseLeave, Ex_HBaseFrame_2.MouseLeave, Ex_HBaseFrame_3.MouseLeave, Ex_HBaseFrame_4.MouseLeave
		CType(sender, Control).Cursor = Cursors.Default
		Status_Text_Icon("", Nothing)
    End Sub

	''' <summary>
	''' Fires on every pointer move over a box, not only on entry, so the hand cursor and prompt are
	''' reapplied continuously.
	''' </summary>
	Private Sub Ex_BaseFrame_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles _
        Ex_SSBaseFrame_0.MouseMove, Ex_SSBaseFrame_1.MouseMove, Ex_SSBaseFrame_2.MouseMove, Ex_SSBaseFrame_3.MouseMove, Ex_SSBaseFrame_4.MouseMove, _
        Ex_SPBaseFrame_1.MouseMove, Ex_SPBaseFrame_2.MouseMove, Ex_SPBaseFrame_3.MouseMove, Ex_SPBaseFrame_4.MouseMove, _
        Ex_PSBaseFrame_0.MouseMove, Ex_PSBaseFrame_1.MouseMove, Ex_PSBaseFrame_2.MouseMove, Ex_PSBaseFrame_3.MouseMove, Ex_PSBaseFrame_4.MouseMove, _
        Ex_PPBaseFrame_1.MouseMove, Ex_PPBaseFrame_2.MouseMove, Ex_PPBaseFrame_3.MouseMove, Ex_PPBaseFrame_4.MouseMove, _
        Ex_HBaseFrame_0.MouseMove, Ex_HBaseFrame_1.MouseMove, Ex_HBaseFrame_2.MouseMove, Ex_HBaseFrame_3.MouseMove, Ex_HBaseFrame_4.MouseMove
		CType(sender, Control).Cursor = Cursors.Hand
		Status_Text_Icon("Click to select a base frame.", Nothing)

	End Sub


    ''' <summary>
    ''' pnlType here is the cPanel index, and it hides the pnlType control inside this method. Only
    ''' the one PictureBox matching type, beltway and height gets its "a" image. Combinations
    ''' without a case, such as a powered beltway at PH_34, change nothing.
    ''' </summary>
    Private Sub SetExFrameImage(ByVal pnlType As Integer)

        ' Only highlights and never clears. The earlier highlight stays unless ClearExFrameImage
        ' ran first, as ClearFrame does before SetBaseFrameInfo calls this.
        Select Case cPanel(pnlType).Type

            Case cCAPPanel.PanelTypes.Standard
                If cPanel(pnlType).Beltway = cCAPPanel.BeltwayType.Standard Then
                    Select Case cPanel(pnlType).pHeight
                        Case cCAPPanel.PanelHeights.PH_34
                            Ex_SSBaseFrame_0.Image = My.Resources.Base34a
                        Case cCAPPanel.PanelHeights.PH_42
                            Ex_SSBaseFrame_1.Image = My.Resources.Base42a
                        Case cCAPPanel.PanelHeights.PH_50
                            Ex_SSBaseFrame_2.Image = My.Resources.Base50a
                        Case cCAPPanel.PanelHeights.PH_58
                            Ex_SSBaseFrame_3.Image = My.Resources.Base58a
                        Case cCAPPanel.PanelHeights.PH_66
                            Ex_SSBaseFrame_4.Image = My.Resources.Base66a

                    End Select
                Else
                    Select Case cPanel(pnlType).pHeight
                        Case cCAPPanel.PanelHeights.PH_42
                            Ex_SPBaseFrame_1.Image = My.Resources.Base42a
                        Case cCAPPanel.PanelHeights.PH_50
                            Ex_SPBaseFrame_2.Image = My.Resources.Base50a
                        Case cCAPPanel.PanelHeights.PH_58
                            Ex_SPBaseFrame_3.Image = My.Resources.Base58a
                        Case cCAPPanel.PanelHeights.PH_66
                            Ex_SPBaseFrame_4.Image = My.Resources.Base66a

                    End Select
                End If
            ' The powered type has two rows of boxes: PS for a standard beltway with five heights,
            ' and PP for a powered beltway with four.
            Case cCAPPanel.PanelTypes.Powered
                If cPanel(pnlType).Beltway = cCAPPanel.BeltwayType.Standard Then
                    Select Case cPanel(pnlType).pHeight
                        Case cCAPPanel.PanelHeights.PH_34
                            Ex_PSBaseFrame_0.Image = My.Resources.Base34a
                        Case cCAPPanel.PanelHeights.PH_42
                            Ex_PSBaseFrame_1.Image = My.Resources.Base42a
                        Case cCAPPanel.PanelHeights.PH_50
                            Ex_PSBaseFrame_2.Image = My.Resources.Base50a
                        Case cCAPPanel.PanelHeights.PH_58
                            Ex_PSBaseFrame_3.Image = My.Resources.Base58a
                        Case cCAPPanel.PanelHeights.PH_66
                            Ex_PSBaseFrame_4.Image = My.Resources.Base66a

                    End Select
                Else

                    Select Case cPanel(pnlType).pHeight
                        Case cCAPPanel.PanelHeights.PH_42
                            Ex_PPBaseFrame_1.Image = My.Resources.Base42a
                        Case cCAPPanel.PanelHeights.PH_50
                            Ex_PPBaseFrame_2.Image = My.Resources.Base50a
                        Case cCAPPanel.PanelHeights.PH_58
                            Ex_PPBaseFrame_3.Image = My.Resources.Base58a
                        Case cCAPPanel.PanelHeights.PH_66
                            Ex_PPBaseFrame_4.Image = My.Resources.Base66a

                    End Select
                End If

            Case cCAPPanel.PanelTypes.Hardwire
                Select Case cPanel(pnlType).pHeight
                    Case cCAPPanel.PanelHeights.PH_34
                        Ex_HBaseFrame_0.Image = My.Resources.Base34a
                    Case cCAPPanel.PanelHeights.PH_42
                        Ex_HBaseFrame_1.Image = My.Resources.Base42a
                    Case cCAPPanel.PanelHeights.PH_50
                        Ex_HBaseFrame_2.Image = My.Resources.Base50a
                    Case cCAPPanel.PanelHeights.PH_58
                        Ex_HBaseFrame_3.Image = My.Resources.Base58a
                    Case cCAPPanel.PanelHeights.PH_66
                        Ex_HBaseFrame_4.Image = My.Resources.Base66a

                End Select

            ' A screen panel ignores its height and always lights Ex_AddFrame_5.
            Case cCAPPanel.PanelTypes.Screen
                Ex_AddFrame_5.Image = My.Resources.StackGSBa
            Case cCAPPanel.PanelTypes.ScreenChanel
                Select Case cPanel(pnlType).pHeight
                    Case cCAPPanel.PanelHeights.PH_16
                        Ex_AddFrame_7.Image = My.Resources.StackGSC16a
                    Case cCAPPanel.PanelHeights.PH_8
                        Ex_AddFrame_6.Image = My.Resources.StackGSCa
                End Select
            ' Stacker heights map to boxes 3 (PH_8) and 4 (PH_16). Glass stacker below uses boxes
            ' 0, 1 and 2 for PH_8, PH_16 and PH_24.
            Case cCAPPanel.PanelTypes.Stacker
                Select Case cPanel(pnlType).pHeight
                    Case cCAPPanel.PanelHeights.PH_16
                        Ex_AddFrame_4.Image = My.Resources.Stack16a
                    Case cCAPPanel.PanelHeights.PH_8
                        Ex_AddFrame_3.Image = My.Resources.Stack8a
                End Select
            Case cCAPPanel.PanelTypes.Glass_Stacker
                Select Case cPanel(pnlType).pHeight
                    Case cCAPPanel.PanelHeights.PH_16
                        Ex_AddFrame_1.Image = My.Resources.Stack16a
                    Case cCAPPanel.PanelHeights.PH_24
                        Ex_AddFrame_2.Image = My.Resources.Stack24a
                    Case cCAPPanel.PanelHeights.PH_8
                        Ex_AddFrame_0.Image = My.Resources.Stack8a
                End Select

        End Select

    End Sub

    ''' <summary>
    ''' Puts the plain image back on the 23 base-frame boxes and the 8 add-frame boxes, so at most
    ''' the box SetExFrameImage picks afterwards is highlighted.
    ''' </summary>
    Private Sub ClearExFrameImage()
        Ex_SSBaseFrame_0.Image = My.Resources.Base34
        Ex_SSBaseFrame_1.Image = My.Resources.Base42
        Ex_SSBaseFrame_2.Image = My.Resources.Base50
        Ex_SSBaseFrame_3.Image = My.Resources.Base58
        Ex_SSBaseFrame_4.Image = My.Resources.Base66
        Ex_SPBaseFrame_1.Image = My.Resources.Base42
        Ex_SPBaseFrame_2.Image = My.Resources.Base50
        Ex_SPBaseFrame_3.Image = My.Resources.Base58
        Ex_SPBaseFrame_4.Image = My.Resources.Base66
        Ex_PSBaseFrame_0.Image = My.Resources.Base34
        Ex_PSBaseFrame_1.Image = My.Resources.Base42
        Ex_PSBaseFrame_2.Image = My.Resources.Base50
        Ex_PSBaseFrame_3.Image = My.Resources.Base58
        Ex_PSBaseFrame_4.Image = My.Resources.Base66
        Ex_PPBaseFrame_1.Image = My.Resources.Base42
        Ex_PPBaseFrame_2.Image = My.Resources.Base50
        Ex_PPBaseFrame_3.Image = My.Resources.Base58
        Ex_PPBaseFrame_4.Image = My.Resources.Base66
        Ex_HBaseFrame_0.Image = My.Resources.Base34
        Ex_HBaseFrame_1.Image = My.Resources.Base42
        Ex_HBaseFrame_2.Image = My.Resources.Base50
        Ex_HBaseFrame_3.Image = My.Resources.Base58
        Ex_HBaseFrame_4.Image = My.Resources.Base66
        Ex_AddFrame_0.Image = My.Resources.StackG8
        Ex_AddFrame_1.Image = My.Resources.StackG16
        Ex_AddFrame_2.Image = My.Resources.StackG24
        Ex_AddFrame_3.Image = My.Resources.Stack8
        Ex_AddFrame_4.Image = My.Resources.Stack16
        Ex_AddFrame_5.Image = My.Resources.StackGSB
        Ex_AddFrame_6.Image = My.Resources.StackGSC
        Ex_AddFrame_7.Image = My.Resources.StackGSC16



    End Sub

    ''' <summary>
    ''' The cover type of panel 0 sets raceway cutout visibility: BB shows none, CC shows both, CB
    ''' shows the inside only. Any other cover leaves both as they were.
    ''' </summary>
    Private Sub setBaseRacewayCutouts()
        With cPanel(0)


            If .Cover = cCAPPanel.CoverType.BB Then
                BaseOutsideCutouts.Visible = False
                BaseInsideCutouts.Visible = False
            ElseIf .Cover = cCAPPanel.CoverType.CC Then
                BaseOutsideCutouts.Visible = True
                BaseInsideCutouts.Visible = True
            ElseIf .Cover = cCAPPanel.CoverType.CB Then
                BaseOutsideCutouts.Visible = False
                BaseInsideCutouts.Visible = True
            End If


        End With

    End Sub

    ''' <summary>
    ''' Places one default power/data tile on the given side of panel 0. A return of 100 from
    ''' FindAvailableTileIndex ends the method without placing a tile.
    ''' </summary>
    Private Sub setBeltwayPowerDataTile(ByVal side As DragButton.PBDragButton.PanelLocations)
        Dim tileindex As Integer
        tileindex = FindAvailableTileIndex()
        If tileindex = 100 Then
            Exit Sub
        End If

        With cTile(tileindex)


            .Type = CAPPAD.TileTypes.Power_Data
            .Index = tileindex
            ' The tile is fixed at height TH_8 on level 2 and is not stacked on another tile.
            .StackOnLevel = 0

            .TileHeight = CAPPAD.TileHeights.TH_8

            .PanelLocation = side
            .Level = 2

            ' This flag is what setDefaultbeltpowerTileOption selects on when it retags tiles
            ' later.
            .isDefaultBeltPower = True

            'snap tile into place..
            Call SnapTileIntoPlace(tileindex, .PanelLocation)
            'set tile on....
            .Visible = True
            .Enabled = True
            'set draw of power/data tile ability for F5 users
            .Tag = DefaultBeltPowerTileOption()
            Call AssignTileImage(tileindex)

        End With

    End Sub
	''' <summary>
	''' Shows beltway cutouts by cover type, the same way setBaseRacewayCutouts does for the
	''' raceway. When newbase is True, CC adds two tiles (R2L and L2R), CB adds one (R2L) and BB
	''' adds none. Each call places a new tile and nothing here checks for one already at that
	''' location.
	''' </summary>
	Private Sub setBeltwayCutouts(Optional ByVal newbase As Boolean = False)

		With cPanel(0)

			If .Cover = cCAPPanel.CoverType.BB Then
				BeltwayOutsideCutouts.Visible = False
				BeltwayInsideCutouts.Visible = False
            ElseIf .Cover = cCAPPanel.CoverType.CC Then
                BeltwayOutsideCutouts.Visible = True
                BeltwayInsideCutouts.Visible = True
                If newbase = True Then
                    setBeltwayPowerDataTile(DragButton.PBDragButton.PanelLocations.pnl0_BPBinR2L)
                    setBeltwayPowerDataTile(DragButton.PBDragButton.PanelLocations.pnl0_BPBinL2R)
                End If
            ElseIf .Cover = cCAPPanel.CoverType.CB Then
                BeltwayOutsideCutouts.Visible = False
                BeltwayInsideCutouts.Visible = True
                If newbase = True Then
                    setBeltwayPowerDataTile(DragButton.PBDragButton.PanelLocations.pnl0_BPBinR2L)

                End If

			End If

		End With
	End Sub
	''' <summary>
	''' Rebuilds panel 0 for the current selection: part number, then geometry, then cutouts chosen
	''' by type and beltway, then the highlighted image. Types other than Standard, Powered and
	''' Hardwire change no cutouts here.
	''' </summary>
	Private Sub SetBaseFrameInfo(Optional ByVal newbase As Boolean = False)
        With mDeclare.cPanel(0)

            ' The part number must be set before SetPanelFrameHeights, which copies
            ' cPanel(index).PartNumber into lblFramePN.
            .PartNumber = mPanelInfo.FindPartNumber_Panel(mDeclare.cPanel(0).Type, mPanelInfo.ConvertPanelHeight_PH_STR(mDeclare.cPanel(0).pHeight), "xx")
			SetPanelFrameHeights(0, mDeclare.cPanel(0).pHeight)

			Select Case .Type
                Case cCAPPanel.PanelTypes.Standard

                    ' Standard type with a powered beltway hides the raceway cutouts completely
                    ' and uses only the beltway cutouts.
                    If .Beltway = cCAPPanel.BeltwayType.Powered Then

                        BaseOutsideCutouts.Visible = False
                        BaseInsideCutouts.Visible = False
                        setBeltwayCutouts(newbase)

                    Else

                        Call setBaseRacewayCutouts()
                        BeltwayOutsideCutouts.Visible = False
                        BeltwayInsideCutouts.Visible = False

                    End If

                Case cCAPPanel.PanelTypes.Powered 'Standard panel powered base

                    If .Beltway = cCAPPanel.BeltwayType.Standard Then
                        Call setBaseRacewayCutouts()
                        BeltwayOutsideCutouts.Visible = False
                        BeltwayInsideCutouts.Visible = False
                    Else

                        ' Powered type with a powered beltway shows both cutout sets, each by
                        ' cover type.
                        Call setBaseRacewayCutouts()

                        Call setBeltwayCutouts(newbase)

                    End If

                Case cCAPPanel.PanelTypes.Hardwire 'Hardwire panels no cutouts

                    Call setBaseRacewayCutouts()
                    BeltwayOutsideCutouts.Visible = False
                    BeltwayInsideCutouts.Visible = False

            End Select

		End With

		' ClearFrame has already reset every image, so this leaves exactly the matching box
		' highlighted, if any.
		SetExFrameImage(0)

	End Sub


    ''' <summary>
    ''' Sizes and places the inside and outside panels of one level and grows pnlType to fit. The
    ''' numeric value of PnlHeight is used directly as pixels. Level 1 sits on top of level 0 and
    ''' level 2 on top of level 1, so the levels must be laid out in order 0, 1, 2.
    ''' </summary>
    Private Sub SetPanelFrameHeights(ByVal index As Integer, ByVal PnlHeight As cCAPPanel.PanelHeights)

        Dim newTop As Integer
        Dim newTopOrginal As Integer
        Dim newBottom As Integer
        Dim cur_panel_group_index As Integer
        Try


            ' This simplifies to OutsidePanel_raceway.Top, so level 0 ends at the top of the
            ' raceway. With that top at 120 and a height value of 42, the new top is 78.
            newTopOrginal = pnlType.Height - (pnlType.Height - OutsidePanel_raceway.Top)       'this is original height of the outside panel
            newBottom = newTopOrginal - PnlHeight
            newTop = newBottom


            If index = 1 Then
                ' Upper levels are measured from the top of the level below, not from the raceway.
                newTop = mDeclare.Outsidepanel(0).Top - PnlHeight
            ElseIf index = 2 Then
                newTop = mDeclare.Outsidepanel(1).Top - PnlHeight 'this is the TOP of the outside panel that the pnlType will be placed too
            End If

            mDeclare.cPanel(index).Visible = True
            mDeclare.Insidepanel(index).Height = PnlHeight
            mDeclare.Insidepanel(index).Top = newTop

            mDeclare.Outsidepanel(index).Height = PnlHeight
            mDeclare.Outsidepanel(index).Top = newTop


            ' pnlType.Top is added to turn the offset inside pnlType into the coordinate used by
            ' pnlPartnumber.
            pnlPartnumber(index).Top = newTop + pnlType.Top


            ' A PH_0 height hides the level's panels and part number box but still marks
            ' cPanel(index) visible.
            If PnlHeight = cCAPPanel.PanelHeights.PH_0 Then
                mDeclare.Insidepanel(index).Visible = False
                mDeclare.Outsidepanel(index).Visible = False
                pnlPartnumber(index).Visible = False
            Else

                ' Upper levels are aligned horizontally with level 0.
                mDeclare.Insidepanel(index).Left = mDeclare.Insidepanel(0).Left
                mDeclare.Insidepanel(index).Visible = True
                mDeclare.Outsidepanel(index).Left = mDeclare.Outsidepanel(0).Left
                mDeclare.Outsidepanel(index).Visible = True
                pnlPartnumber(index).Visible = True
                lblFramePN(index).Text = mDeclare.cPanel(index).PartNumber

            End If


            ' For index 0 this branch hides nothing. For other types, all eight stack-on openings
            ' are shown, including those of the level not being set.
            If mDeclare.cPanel(index).Type = cCAPPanel.PanelTypes.Screen Or mDeclare.cPanel(index).Type = cCAPPanel.PanelTypes.ScreenChanel Or mDeclare.cPanel(index).Type = cCAPPanel.PanelTypes.Glass_Stacker Then
                'screen panel has frameon opening on the bottom only
                'or the twin glass has frameon openings on the bottom only

                If index = 1 Then
                    OutsideStackOn_0.Visible = False
                    OutsideStackOn_1.Visible = False
                    InsideStackOn_0.Visible = False
                    InsideStackOn_1.Visible = False
                ElseIf index = 2 Then
                    OutsideStackOnThree.Visible = False
                    OutsideStackOnTwo.Visible = False
                    InsideStackOn_3.Visible = False
                    InsideStackOn_2.Visible = False

                End If

            Else

                OutsideStackOnThree.Visible = True
                OutsideStackOnTwo.Visible = True
                InsideStackOn_3.Visible = True
                InsideStackOn_2.Visible = True
                OutsideStackOn_0.Visible = True
                OutsideStackOn_1.Visible = True
                InsideStackOn_0.Visible = True
                InsideStackOn_1.Visible = True

            End If

            ' Total height is stack plus base as integers, for example "42" plus "16" gives "58".
            ' That text is converted back to a height for pHeightTotal and shown in cboTypes.
            lblBaseHeight.Text = mDeclare.cPanel(0).pHeightSTR
            lblStackHeight.Text = mDeclare.cPanel(0).Find_TotalHeight_StackOnsSTR
            lblTotalHeight.Text = CStr(CommComponent.ConvertStrToInt(lblStackHeight.Text) + CommComponent.ConvertStrToInt(lblBaseHeight.Text))
            mDeclare.cPanel(0).pHeightTotal = mPanelInfo.ConvertPanelHeight_STR_PH(lblTotalHeight.Text)
            cboTypes.Text = lblTotalHeight.Text

            Dim anchorToTop As AnchorStyles

            ' Bottom and left anchoring keeps the level panels tied to pnlType's bottom edge,
            ' which the resize below holds fixed while the top moves up.
            anchorToTop = AnchorStyles.Bottom Or AnchorStyles.Left

            For cur_panel_group_index = 0 To 2
                mDeclare.Outsidepanel(cur_panel_group_index).Anchor = anchorToTop
                mDeclare.Insidepanel(cur_panel_group_index).Anchor = anchorToTop
            Next

            ' newTopOrginal is reused here as the bottom edge of pnlType.
            newTopOrginal = pnlType.Height + pnlType.Top

            If index = 0 Then
                ' Level 0 resets pnlType to its height plus the raceway, side label, top cap and 3
                ' pixels. With a bottom of 500, a height of 42 and 20+10+15 of extras, the height
                ' is 90 and the top is 410.
                newBottom = newTopOrginal - PnlHeight - (OutsidePanel_raceway.Height + pnlSideLabel.Height + pnlTopCap.Height + 3)
                pnlType.Height = PnlHeight + (OutsidePanel_raceway.Height + pnlSideLabel.Height + pnlTopCap.Height + 3)
            Else
                ' Upper levels add to the current height, so each call for index 1 or 2 grows
                ' pnlType again by PnlHeight.
                newBottom = newTopOrginal - pnlType.Height - PnlHeight
                pnlType.Height = pnlType.Height + PnlHeight
            End If

            pnlType.Top = newBottom
            ' panelTop is pnlType's top in the form's terms, found by adding the tops of pnlDesign
            ' and pnlGroup.
            mDeclare.panelTop = pnlDesign.Top + pnlGroup.Top + pnlType.Top


            Call SetupLevel()

            Call SetTopcap()


            newType = True
            pnlDesign.Refresh()
        Catch ex As Exception
            ' Any exception ends the method with a message box, and steps already done stay
            ' applied.
            MsgBox(ex.Message, MsgBoxStyle.Information, "Set Panel Frame Heights  - Error")

        End Try
    End Sub


	''' <summary>
	''' Shows the top cap box and labels it with panel 0's top cap part number.
	''' </summary>
	Private Sub SetTopcap()

        pnlTopCap.Visible = True
        lblTopCap.Text = mDeclare.cPanel(0).TopCapPartnumber


	End Sub
	''' <summary>
	''' Resets the design to empty: removes placed tiles from the 20 slots and all stack-ons,
	''' restores plain images, blanks the type text, clears all frame and top trim options, and
	''' hides panel 0.
	''' </summary>
	Private Sub ClearFrame()
        Dim tileindex As Integer
		For tileindex = 0 To 19         '20 tiles original design for the ipobuilder
			If mDeclare.cTile(tileindex).Placed = True Then
				mTileInfo.ClearTile(tileindex)
			End If
        Next tileindex

		' The design counts as not loaded from a file once it has been cleared.
		FileOpened = False

        'clears the stack ons
        RemoveAllStackOns()

        'clear base images...
        ClearExFrameImage()

        cboTypes.Text = ""
        txtPanelTypeDescription.Text = ""

        Call ClearFrameOptions()

        mDeclare.Outsidepanel(0).Visible = False
        mDeclare.Insidepanel(0).Visible = False
        mDeclare.cPanel(0).Visible = False

        pnlTopCap.Visible = False
        pnlPartnumber(0).Visible = False

        pnlDesign.Refresh()
    End Sub
    ''' <summary>
    ''' Both parts are cleared by default. The frame part empties the option data of all three
    ''' panels, so DefaultBeltPowerTileOption returns "" until GTable_Counter is set again. The top
    ''' trim part touches panel 0 only.
    ''' </summary>
    Private Sub ClearFrameOptions(Optional ByVal toptrim As Boolean = True, Optional ByVal frame As Boolean = True)
        Dim Panelindex As Integer

        'sets all frame and topcap options as non selected....

        If frame Then
            For Panelindex = 0 To 2
                With mDeclare.cPanel(Panelindex)
                    .sifData = Nothing
                    .FrameON_Counter = 0
                    .GTable_Counter = 0
                    .FrameON_Level = Nothing

                    .FrameOptions = ""
                    .FrameOptionDescriptions = ""
                    .Complete = False
                    ' Each panel's option indicator goes back to the incomplete image, matching
                    ' Complete = False.
                    lblFrameOPT(Panelindex).Image = My.Resources.Incomplete
                End With
            Next
        End If

        If toptrim Then
            'top trim information
            With mDeclare.cPanel(0)
                .TopTrimON_Counter = 0
                .TopTrim_Gtable_Counter = 0
                .TopTrimON_Level = Nothing

                .TopTrimOption = Nothing
                .TopTrimOptions = ""
                .TopTrimOptiondescriptions = ""

                picTopTrimOption.Image = My.Resources.Incomplete

            End With

        End If
    End Sub

#End Region

End Class
