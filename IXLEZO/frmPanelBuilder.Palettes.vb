' Handles the palette side of the panel builder form. Hovering over a stacker frame picture
' decides whether that frame can be stacked on the current panel, then sets the cursor and status
' text to match. A left press on a tile picture claims a free tile slot and starts a drag with
' that tile's type and height. The per-family MouseDown handlers only fix the tile type and pass
' the picture's Tag to newTile_MouseDown. The shared MouseMove and MouseUp handlers forward to
' TileMouseMove and TileMouseUp while Dragging is set, using the slot kept in IntcurrentTile.
Imports System.Drawing.Drawing2D
Imports System.Runtime.InteropServices

Partial Public Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Holds the outcome of the latest hover check in Ex_Stacker_MouseMove. When it is False the
    ''' stacker picture gets the refusal cursor and a red status icon; when True it gets the hand
    ''' cursor and a click prompt.
    ''' </summary>
    Private Stack_Ok As Boolean

    'This event handles mouse movement over the stacker frames
    Private Sub Ex_Stacker_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_Stacker1.MouseMove, Ex_Stacker2.MouseMove, Ex_Stacker3.MouseMove, Ex_Stacker4.MouseMove, Ex_Stacker5.MouseMove, Ex_Stacker6.MouseMove, Ex_Stacker7.MouseMove, Ex_Stacker8.MouseMove, Ex_Stacker9.MouseMove, Ex_Stacker10.MouseMove, Ex_Stacker11.MouseMove, Ex_Stacker12.MouseMove, Ex_Stacker13.MouseMove
        ' Check to see if the panel can be stacked
        Dim msg As String = ""
        ' Each stacker picture's Tag holds its frame number, 1 to 13. The Select Case blocks below
        ' accept only the numbers that fit the base frame's type: 1-3 on system frames or doors,
        ' 4-6 on filler frames, 7-9 on raw frames, 10-11 on full-height frames or doors, and 12-13
        ' on full-height filler frames.
        Dim selectedPanel As Integer = cmm.ConvertStrToInt(CStr(CType(sender, System.Windows.Forms.PictureBox).Tag))
        ' The checks run in a fixed order, and the first one that fails decides the message: no
        ' base frame shown, the form's Wait flag set, two stackers already added, then the height
        ' limit.
        If mDeclare.Outsidepanel(0).Visible = False Then
            Stack_Ok = False
            msg = "Select base frame first."
        ElseIf Not Me.Wait Then
            ' StackOnCount on the base panel counts the stackers added so far. At 2 or more no
            ' further one is allowed, which also keeps the cPanel lookup below at slot 0 or 1.
            If Not mDeclare.cPanel(0).StackOnCount < 2 Then
                Stack_Ok = False
                msg = "A maximum of two Stacker Frames can be added."
            ElseIf cmm.ConvertStrToInt(Me.lblTotalHeight.Text) >= 97 Then
                Stack_Ok = False
                msg = "97'' is the maximum height of panel frame."
            Else
                ' Check against the frame to see if the panel can be stacked
                If (mDeclare.cPanel(mDeclare.cPanel(0).StackOnCount).Type = cOBMEVEXPanel.PanelTypes.FullHeight_Filler_Stacker_Frame) Or (mDeclare.cPanel(mDeclare.cPanel(0).StackOnCount).Type = cOBMEVEXPanel.PanelTypes.FullHeight_Stacker_Frame) Then
                    Stack_Ok = False
                    ' Refused with no text, so the status bar shows only the red icon.
                    msg = ""
                Else
                    ' Matching uses the base panel's type, not the topmost piece, so a second
                    ' stacker is limited to the same group of frame numbers as the first.
                    Select Case mDeclare.cPanel(0).Type
                        Case cOBMEVEXPanel.PanelTypes.System_Frame, cOBMEVEXPanel.PanelTypes.System_Door
                            Select Case selectedPanel
                                Case 1, 2, 3
                                    ' For a frame number that fits, the answer comes from
                                    ' CheckMaximumPanelHeight for that frame. A frame from another
                                    ' group is refused with no message.
                                    Stack_Ok = CheckMaximumPanelHeight(selectedPanel)
                                    If Not Stack_Ok Then msg = "97'' is the maximum height of panel frame."
                                Case Else
                                    Stack_Ok = False
                            End Select
                        Case cOBMEVEXPanel.PanelTypes.Filler_Frame
                            Select Case selectedPanel
                                Case 4, 5, 6
                                    Stack_Ok = CheckMaximumPanelHeight(selectedPanel)
                                    If Not Stack_Ok Then msg = "97'' is the maximum height of panel frame."
                                Case Else
                                    Stack_Ok = False
                            End Select
                        Case cOBMEVEXPanel.PanelTypes.FullHeight_Filler_Frame
                            Select Case selectedPanel
                                Case 12, 13
                                    Stack_Ok = CheckMaximumPanelHeight(selectedPanel)
                                    If Not Stack_Ok Then msg = "97'' is the maximum height of panel frame."
                                Case Else
                                    Stack_Ok = False
                            End Select
                        Case cOBMEVEXPanel.PanelTypes.FullHeight_Frame, cOBMEVEXPanel.PanelTypes.FullHeight_Door
                            Select Case selectedPanel
                                Case 10, 11
                                    Stack_Ok = CheckMaximumPanelHeight(selectedPanel)
                                    If Not Stack_Ok Then msg = "97'' is the maximum height of panel frame."
                                Case Else
                                    Stack_Ok = False
                            End Select

                        Case cOBMEVEXPanel.PanelTypes.Raw_Frame
                            Select Case selectedPanel
                                Case 7, 8, 9
                                    Stack_Ok = CheckMaximumPanelHeight(selectedPanel)
                                    If Not Stack_Ok Then msg = "97'' is the maximum height of panel frame."
                                Case Else
                                    Stack_Ok = False
                            End Select
                    End Select
                End If
            End If
        Else
            ' While the form's Wait flag is set, every stacker is refused with an empty message.
            Stack_Ok = False
        End If
        If Not Stack_Ok Then
            ' A refusal shows the cursor at index 6 of cCursors.customCursors and a red icon
            ' beside whatever message the checks left, which may be empty.
            CType(sender, System.Windows.Forms.Control).Cursor = cCursors.customCursors(6)
            Status_Text_Icon(msg, My.Resources.Button_Red)
        Else
            ' An accepted frame gets the hand cursor, a click prompt and no icon argument.
            msg = "Click To Select Stacking Frame."
            CType(sender, System.Windows.Forms.Control).Cursor = System.Windows.Forms.Cursors.Hand
            Status_Text_Icon(msg, Nothing)
        End If
    End Sub

    ''' <summary>
    ''' Common start of every tile drag. The family handlers pass the picture's Tag as a height
    ''' string together with their tile type. This method claims a free slot and records it in
    ''' IntcurrentTile for the later MouseMove and MouseUp handlers. It then hands slot, type and
    ''' height to TileMouseDown, with False as the last argument.
    ''' </summary>
    Private Sub newTile_MouseDown(ByVal index As String, ByVal e As System.Windows.Forms.MouseEventArgs, TileType As BRASADEX.TileTypes)
        Me.Cursor = cCursors.customCursors(0) ' Grabhand
        ' Check to see if you have available tiles for a button click.
        IntcurrentTile = FindAvailableTileIndex()
        ' A result of 100 is taken to mean no free slot. The drag is abandoned with an error box,
        ' and IntcurrentTile keeps the value 100.
        If IntcurrentTile = 100 Then
            MsgBox("Error - Ran out of Tiles to place.", MsgBoxStyle.Critical, "  ProjectPanel - Error")
            Exit Sub
        End If
        ' Tags "6" to "36", in steps of 6, pick the matching TileHeights value; for example, a
        ' picture tagged "24" starts a TH_24 drag. Any other tag starts no drag, although the grab
        ' cursor and IntcurrentTile have already been set above.
        Select Case index
            Case "6"
                TileMouseDown(IntcurrentTile, TileType, BRASADEX.TileHeights.TH_6, e, False)
            Case "12"
                TileMouseDown(IntcurrentTile, TileType, BRASADEX.TileHeights.TH_12, e, False)
            Case "18"
                TileMouseDown(IntcurrentTile, TileType, BRASADEX.TileHeights.TH_18, e, False)
            Case "24"
                TileMouseDown(IntcurrentTile, TileType, BRASADEX.TileHeights.TH_24, e, False)
            Case "30"
                TileMouseDown(IntcurrentTile, TileType, BRASADEX.TileHeights.TH_30, e, False)
            Case "36"
                TileMouseDown(IntcurrentTile, TileType, BRASADEX.TileHeights.TH_36, e, False)
        End Select
    End Sub

    Private Sub Ex_tile_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ex_Tackable36.MouseLeave, Ex_Tackable30.MouseLeave, Ex_Tackable24.MouseLeave, Ex_Tackable18.MouseLeave, Ex_Tackable12.MouseLeave, Ex_Tackable6.MouseLeave, ex_Metal6.MouseLeave, Ex_PowerAccess_PPB.MouseLeave, Ex_PowerAccess_NPPB.MouseLeave, Ex_BlankPowerData.MouseLeave, Ex_PowerData_PPB.MouseLeave, Ex_PowerData_NPPB.MouseLeave, Ex_Veneer36.MouseLeave, Ex_Veneer30.MouseLeave, Ex_Veneer24.MouseLeave, Ex_Veneer18.MouseLeave, Ex_Veneer12.MouseLeave, Ex_Veneer6.MouseLeave, Marker36.MouseLeave, Marker30.MouseLeave, Marker24.MouseLeave, Ex_FabricFiller36.MouseLeave, Ex_FabricFiller30.MouseLeave, Ex_FabricFiller24.MouseLeave, Ex_FabricFiller18.MouseLeave, Ex_FabricFiller12.MouseLeave, Ex_FabricFiller6.MouseLeave, ex_Acoustic36.MouseLeave, ex_Acoustic30.MouseLeave, ex_Acoustic24.MouseLeave, ex_Acoustic18.MouseLeave, ex_Acoustic12.MouseLeave, ex_Acoustic6.MouseLeave, Ex_PerforatedSteel36.MouseLeave, Ex_PerforatedSteel30.MouseLeave, Ex_PerforatedSteel24.MouseLeave, Ex_Window36.MouseLeave, Ex_Window30.MouseLeave, Ex_Window24.MouseLeave, Ex_Window18.MouseLeave, Ex_Window12.MouseLeave, Ex_Special36.MouseLeave, Ex_Special30.MouseLeave, Ex_Special24.MouseLeave, Ex_Special18.MouseLeave, Ex_Special12.MouseLeave, Ex_Special6.MouseLeave, Ex_Passage36.MouseLeave, Ex_Passage30.MouseLeave, Ex_Passage24.MouseLeave, Ex_Passage18.MouseLeave, Ex_Passage12.MouseLeave, Ex_Laminate36.MouseLeave, Ex_Laminate30.MouseLeave, Ex_Laminate24.MouseLeave, Ex_Laminate18.MouseLeave, Ex_Laminate12.MouseLeave, Ex_Laminate6.MouseLeave
        ' Leaving a palette tile puts the form's own cursor back to the default.
        Me.Cursor = System.Windows.Forms.Cursors.Default
    End Sub
    Private Sub Ex_tile_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_Tackable36.MouseMove, Ex_Tackable30.MouseMove, Ex_Tackable24.MouseMove, Ex_Tackable18.MouseMove, Ex_Tackable12.MouseMove, Ex_Tackable6.MouseMove, ex_Metal6.MouseMove, Ex_PowerAccess_PPB.MouseMove, Ex_PowerAccess_NPPB.MouseMove, Ex_BlankPowerData.MouseMove, Ex_PowerData_PPB.MouseMove, Ex_PowerData_NPPB.MouseMove, Ex_Veneer36.MouseMove, Ex_Veneer30.MouseMove, Ex_Veneer24.MouseMove, Ex_Veneer18.MouseMove, Ex_Veneer12.MouseMove, Ex_Veneer6.MouseMove, Marker36.MouseMove, Marker30.MouseMove, Marker24.MouseMove, Ex_FabricFiller36.MouseMove, Ex_FabricFiller30.MouseMove, Ex_FabricFiller24.MouseMove, Ex_FabricFiller18.MouseMove, Ex_FabricFiller12.MouseMove, Ex_FabricFiller6.MouseMove, ex_Acoustic36.MouseMove, ex_Acoustic30.MouseMove, ex_Acoustic24.MouseMove, ex_Acoustic18.MouseMove, ex_Acoustic12.MouseMove, ex_Acoustic6.MouseMove, Ex_PerforatedSteel36.MouseMove, Ex_PerforatedSteel30.MouseMove, Ex_PerforatedSteel24.MouseMove, Ex_Window36.MouseMove, Ex_Window30.MouseMove, Ex_Window24.MouseMove, Ex_Window18.MouseMove, Ex_Window12.MouseMove, Ex_Special36.MouseMove, Ex_Special30.MouseMove, Ex_Special24.MouseMove, Ex_Special18.MouseMove, Ex_Special12.MouseMove, Ex_Special6.MouseMove, Ex_Passage36.MouseMove, Ex_Passage30.MouseMove, Ex_Passage24.MouseMove, Ex_Passage18.MouseMove, Ex_Passage12.MouseMove, Ex_Laminate36.MouseMove, Ex_Laminate30.MouseMove, Ex_Laminate24.MouseMove, Ex_Laminate18.MouseMove, Ex_Laminate12.MouseMove, Ex_Laminate6.MouseMove
        ' While a drag started by newTile_MouseDown is in progress, movement is forwarded to
        ' TileMouseMove for the slot in IntcurrentTile. Otherwise the form only shows the cursor
        ' at index 1 of customCursors.
        If Dragging Then TileMouseMove(IntcurrentTile) Else Me.Cursor = cCursors.customCursors(1)
    End Sub
    Private Sub Ex_tile_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_Tackable36.MouseUp, Ex_Tackable30.MouseUp, Ex_Tackable24.MouseUp, Ex_Tackable18.MouseUp, Ex_Tackable12.MouseUp, Ex_Tackable6.MouseUp, ex_Metal6.MouseUp, Ex_PowerAccess_PPB.MouseUp, Ex_PowerAccess_NPPB.MouseUp, Ex_BlankPowerData.MouseUp, Ex_PowerData_PPB.MouseUp, Ex_PowerData_NPPB.MouseUp, Ex_Veneer36.MouseUp, Ex_Veneer30.MouseUp, Ex_Veneer24.MouseUp, Ex_Veneer18.MouseUp, Ex_Veneer12.MouseUp, Ex_Veneer6.MouseUp, Marker36.MouseUp, Marker30.MouseUp, Marker24.MouseUp, Ex_FabricFiller36.MouseUp, Ex_FabricFiller30.MouseUp, Ex_FabricFiller24.MouseUp, Ex_FabricFiller18.MouseUp, Ex_FabricFiller12.MouseUp, Ex_FabricFiller6.MouseUp, ex_Acoustic36.MouseUp, ex_Acoustic30.MouseUp, ex_Acoustic24.MouseUp, ex_Acoustic18.MouseUp, ex_Acoustic12.MouseUp, ex_Acoustic6.MouseUp, Ex_PerforatedSteel36.MouseUp, Ex_PerforatedSteel30.MouseUp, Ex_PerforatedSteel24.MouseUp, Ex_Window36.MouseUp, Ex_Window30.MouseUp, Ex_Window24.MouseUp, Ex_Window18.MouseUp, Ex_Window12.MouseUp, Ex_Special36.MouseUp, Ex_Special30.MouseUp, Ex_Special24.MouseUp, Ex_Special18.MouseUp, Ex_Special12.MouseUp, Ex_Special6.MouseUp, Ex_Passage36.MouseUp, Ex_Passage30.MouseUp, Ex_Passage24.MouseUp, Ex_Passage18.MouseUp, Ex_Passage12.MouseUp, Ex_Laminate36.MouseUp, Ex_Laminate30.MouseUp, Ex_Laminate24.MouseUp, Ex_Laminate18.MouseUp, Ex_Laminate12.MouseUp, Ex_Laminate6.MouseUp
        ' Ends the drag for the slot chosen at mouse down. A release while Dragging is not set
        ' does nothing here.
        If Dragging Then TileMouseUp(IntcurrentTile, False)
    End Sub

    Private Sub Ex_Veneer_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_Veneer36.MouseDown, Ex_Veneer30.MouseDown, Ex_Veneer24.MouseDown, Ex_Veneer18.MouseDown, Ex_Veneer12.MouseDown, Ex_Veneer6.MouseDown
        ' Only a left press starts a drag, and none starts while mReadCatalog.RunCatalog is True.
        ' And is the non-short-circuit operator here, so RunCatalog is read even for other
        ' buttons. Each family handler below follows this same pattern and differs only in the
        ' tile type it passes.
        If e.Button = System.Windows.Forms.MouseButtons.Left And Not mReadCatalog.RunCatalog Then
            newTile_MouseDown(CStr(CType(sender, System.Windows.Forms.Control).Tag), e, BRASADEX.TileTypes.Veneer)
        End If
    End Sub

    Private Sub Ex_Marker_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Marker36.MouseDown, Marker30.MouseDown, Marker24.MouseDown
        If e.Button = System.Windows.Forms.MouseButtons.Left And Not mReadCatalog.RunCatalog Then
            newTile_MouseDown(CStr(CType(sender, System.Windows.Forms.Control).Tag), e, BRASADEX.TileTypes.Marker)
        End If
    End Sub

    Private Sub Ex_FabricFiller_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_FabricFiller36.MouseDown, Ex_FabricFiller30.MouseDown, Ex_FabricFiller24.MouseDown, Ex_FabricFiller18.MouseDown, Ex_FabricFiller12.MouseDown, Ex_FabricFiller6.MouseDown
        If e.Button = System.Windows.Forms.MouseButtons.Left And Not mReadCatalog.RunCatalog Then
            newTile_MouseDown(CStr(CType(sender, System.Windows.Forms.Control).Tag), e, BRASADEX.TileTypes.Fabric_Filler)
        End If
    End Sub

    Private Sub ex_Acoustic6_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ex_Acoustic36.MouseDown, ex_Acoustic30.MouseDown, ex_Acoustic24.MouseDown, ex_Acoustic18.MouseDown, ex_Acoustic12.MouseDown, ex_Acoustic6.MouseDown
        If e.Button = System.Windows.Forms.MouseButtons.Left And Not mReadCatalog.RunCatalog Then
            newTile_MouseDown(CStr(CType(sender, System.Windows.Forms.Control).Tag), e, BRASADEX.TileTypes.Acoustic)
        End If
    End Sub

    Private Sub Ex_Passage12_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_Passage36.MouseDown, Ex_Passage30.MouseDown, Ex_Passage24.MouseDown, Ex_Passage18.MouseDown, Ex_Passage12.MouseDown
        If e.Button = System.Windows.Forms.MouseButtons.Left And Not mReadCatalog.RunCatalog Then
            newTile_MouseDown(CStr(CType(sender, System.Windows.Forms.Control).Tag), e, BRASADEX.TileTypes.Passage)
        End If
    End Sub

    Private Sub Ex_Window12_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_Window36.MouseDown, Ex_Window30.MouseDown, Ex_Window24.MouseDown, Ex_Window18.MouseDown, Ex_Window12.MouseDown
        If e.Button = System.Windows.Forms.MouseButtons.Left And Not mReadCatalog.RunCatalog Then
            newTile_MouseDown(CStr(CType(sender, System.Windows.Forms.Control).Tag), e, BRASADEX.TileTypes.Window)
        End If
    End Sub

    Private Sub Ex_Special36_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_Special36.MouseDown, Ex_Special30.MouseDown, Ex_Special24.MouseDown, Ex_Special18.MouseDown, Ex_Special12.MouseDown, Ex_Special6.MouseDown
        If e.Button = System.Windows.Forms.MouseButtons.Left And Not mReadCatalog.RunCatalog Then
            ' Special pictures create Painted_MDF tiles.
            newTile_MouseDown(CStr(CType(sender, System.Windows.Forms.Control).Tag), e, BRASADEX.TileTypes.Painted_MDF)
        End If
    End Sub

    Private Sub Ex_Tackable6_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_Tackable36.MouseDown, Ex_Tackable30.MouseDown, Ex_Tackable24.MouseDown, Ex_Tackable18.MouseDown, Ex_Tackable12.MouseDown, Ex_Tackable6.MouseDown
        If e.Button = System.Windows.Forms.MouseButtons.Left And Not mReadCatalog.RunCatalog Then
            newTile_MouseDown(CStr(CType(sender, System.Windows.Forms.Control).Tag), e, BRASADEX.TileTypes.Tackable)
        End If
    End Sub

    Private Sub Ex_PerforatedSteel24_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_PerforatedSteel36.MouseDown, Ex_PerforatedSteel30.MouseDown, Ex_PerforatedSteel24.MouseDown
        If e.Button = System.Windows.Forms.MouseButtons.Left And Not mReadCatalog.RunCatalog Then
            newTile_MouseDown(CStr(CType(sender, System.Windows.Forms.Control).Tag), e, BRASADEX.TileTypes.Perforated_Steel)
        End If
    End Sub

    ''' <summary>
    ''' ex_Metal6 is the only control wired to this handler, and it creates Slatwall tiles.
    ''' </summary>
    Private Sub ex_Slatwall_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ex_Metal6.MouseDown
        If e.Button = System.Windows.Forms.MouseButtons.Left And Not mReadCatalog.RunCatalog Then
            newTile_MouseDown(CStr(CType(sender, System.Windows.Forms.Control).Tag), e, BRASADEX.TileTypes.Slatwall)
        End If
    End Sub

    ''' <summary>
    ''' Each power piece has a single picture. Its Tag still goes through newTile_MouseDown, so it
    ''' must be one of the height strings for a drag to start.
    ''' </summary>
    Private Sub Ex_PowerAccess_NPPB_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_PowerAccess_NPPB.MouseDown
        If e.Button = System.Windows.Forms.MouseButtons.Left And Not mReadCatalog.RunCatalog Then
            newTile_MouseDown(CStr(CType(sender, System.Windows.Forms.Control).Tag), e, BRASADEX.TileTypes.PowerAccess_NPPB)
        End If
    End Sub

    Private Sub Ex_PowerAccess_PPB_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_PowerAccess_PPB.MouseDown
        If e.Button = System.Windows.Forms.MouseButtons.Left And Not mReadCatalog.RunCatalog Then
            newTile_MouseDown(CStr(CType(sender, System.Windows.Forms.Control).Tag), e, BRASADEX.TileTypes.PowerAccess_PPB)
        End If
    End Sub

    Private Sub Ex_PowerData_NPPB_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_PowerData_NPPB.MouseDown
        If e.Button = System.Windows.Forms.MouseButtons.Left And Not mReadCatalog.RunCatalog Then
            newTile_MouseDown(CStr(CType(sender, System.Windows.Forms.Control).Tag), e, BRASADEX.TileTypes.PowerData_NPPB)
        End If
    End Sub

    Private Sub Ex_PowerData_PPB_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_PowerData_PPB.MouseDown
        If e.Button = System.Windows.Forms.MouseButtons.Left And Not mReadCatalog.RunCatalog Then
            newTile_MouseDown(CStr(CType(sender, System.Windows.Forms.Control).Tag), e, BRASADEX.TileTypes.PowerData_PPB)
        End If
    End Sub

    Private Sub Ex_BlankPowerData_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_BlankPowerData.MouseDown
        If e.Button = System.Windows.Forms.MouseButtons.Left And Not mReadCatalog.RunCatalog Then
            newTile_MouseDown(CStr(CType(sender, System.Windows.Forms.Control).Tag), e, BRASADEX.TileTypes.BlankPowerData)
        End If
    End Sub
    ''' <summary>
    ''' Laminate pictures create Laminate_SPL tiles.
    ''' </summary>
    Private Sub Ex_Laminate30_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_Laminate36.MouseDown, Ex_Laminate30.MouseDown, Ex_Laminate24.MouseDown, Ex_Laminate18.MouseDown, Ex_Laminate12.MouseDown, Ex_Laminate6.MouseDown
        If e.Button = System.Windows.Forms.MouseButtons.Left And Not mReadCatalog.RunCatalog Then
            newTile_MouseDown(CStr(CType(sender, System.Windows.Forms.Control).Tag), e, BRASADEX.TileTypes.Laminate_SPL)
        End If
    End Sub

End Class

''' <summary>
''' Global state shared by the builder form and the print and legend routines: tile and panel slot
''' arrays, the outer and inner panel controls, and the color and label tables read by
''' ShowPrintPreview and FabricColorLegend.
''' </summary>
Module mDeclare
    ' Global declarations
    Public CatalogCode As String = "OBMEVEX"
    Public MC As String = "TRC"
    Public STITLE As String = "ProjectPanel for Belrovo Contrada"
    Public iniFileName As String = "IXLEZO"

    Public cTile(44) As BRASADEX
    ''' <summary>
    ''' The highest tile slot that holds a tile: 44 tiles are made, 0 to 43.
    ''' </summary>
    Public Const nMaxTiles As Integer = 43
    ''' <summary>
    ''' The number of option types a print page lists.
    ''' </summary>
    Public Const IntMaxONTypes As Integer = 9
    ''' <summary>
    ''' Slots 0 to 2. Slot 0 carries the base frame's Type and StackOnCount, and the stacker check
    ''' reads slot StackOnCount, 0 or 1, as the topmost piece.
    ''' </summary>
    Public cPanel(2) As cOBMEVEXPanel
    Public cColor As New PBComm.cColorACAD
    Public strPathINI, strTheProjectName As String
    Public strThe3DSym_Dir, strTheSIFFiles_Dir, strTheProjectPath As String
    Public Tile_Level1, Tile_Level2, Tile_Level3, Tile_Level4, Tile_Level5, Tile_Level6, Tile_Level7, Tile_Level8 As Integer
    Public Tile_Level9, Tile_Level10, Tile_Level11, Tile_Level12, Tile_Level13, Tile_Level14, Tile_Level15, Tile_Level16 As Integer
    Public Tile_Level17, Tile_Level18, Tile_Level19, Tile_Level20, Tile_Level21, Tile_Level22 As Integer
    Public ShowOptionWindow As Boolean = True
    ''' <summary>
    ''' The stacker check takes Outsidepanel(0) being visible to mean that a base frame has been
    ''' chosen.
    ''' </summary>
    Public Outsidepanel(2) As Panel
    Public Insidepanel(2) As Panel
    Public insidePanelLeft As Integer
    Public outsidePanelLeft As Integer
    ''' <summary>
    ''' These unsized arrays must be sized and filled before ShowPrintPreview, which passes them
    ''' whole to LoadPrintPreview.
    ''' </summary>
    Public PreviewPanelTypeDescription() As String
    Public strPanelTypeName As String
    Public bmpPanelType As Bitmap
    Public SelectedTypes() As String
    Public Panel_type As String
    Public PreviewPanelType() As String
    ''' <summary>
    ''' ShowPrintPreview reads TileColorTextLabel and TileColorTextLabelTop at indices 1 to
    ''' pnlIndex, so each must hold at least pnlIndex + 1 entries.
    ''' </summary>
    Public TileColorTextLabel() As String
    Public TileColorTextLabelTop() As String
    Public ColorColor(10) As Color
    ''' <summary>
    ''' Eleven slots, 0 to 10. FabricColorLegend reads ColorText 1 to 10 only, so slot 0 is never
    ''' part of the legend.
    ''' </summary>
    Public ColorText(10) As String
    Public PanelTypeBitmap() As Bitmap
    Public strFabricLegend(,) As String
    Public SelectedListIndex As Integer
    Public bPrint As Boolean
    Public TotalPanelType As Integer
    Public Text_Notes(,) As String
    Public strVersion As String
    Public pbCADVersion As String
    ''' <summary>
    ''' Passed straight to LoadPrintPreview.
    ''' </summary>
    Public runInsideProjectSpec As Boolean = False
    Public Captured, boolViewPartNumber, boolViewImgOnTile As Boolean
    Public typeChanged, Cancel As Boolean
    Public panelTop As Integer
    Public PMRegistered As Boolean
    Public PanelBuilderClosed As Boolean

End Module
