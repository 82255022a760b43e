' Runs the panel builder form's life cycle. Load reads the last selected type from the INI file,
' builds the frame and tile arrays, applies saved settings, lists the project's .pty files and
' fills the fabric colour tables, then loads the saved type if there is one. The Timer refreshes
' the caption while the form is open, and FormClosing asks about unsaved changes before FormClosed
' writes the type back to the INI file. In the stacking-frame handlers, MouseMove checks the
' limits and sets Stack_Ok, and MouseDown acts only if that check passed.
Imports System.Windows.Forms
Imports C1.Win.C1Command.C1CommandHolder

Partial Public Class frmBuilder
    Inherits System.Windows.Forms.Form

#Region "Private Declarations"
    ''' <summary>
    ''' Holds only the most recently created tile, because each pass of the loop in SetControlArray
    ''' overwrites it. The tiles themselves live in cTile, and their mouse events are wired with
    ''' AddHandler.
    ''' </summary>
    Private WithEvents _CAPPAD As CAPPAD

#End Region
    ''' <summary>
    ''' Load calls this when PMRegistered is False. Print, preview, save, the type combo and help
    ''' are switched off together, and EnableProjectPanel turns the same five back on.
    ''' </summary>
    Private Sub DisableProjectPanel()
        mnuPrint.Enabled = False
        mnuPrintPreview.Enabled = False
        mnuSave.Enabled = False
        cboTypes.Enabled = False
        mnuHelp.Enabled = False
    End Sub
    Private Sub EnableProjectPanel()
        mnuPrint.Enabled = True
        mnuPrintPreview.Enabled = True
        mnuSave.Enabled = True
        cboTypes.Enabled = True
        mnuHelp.Enabled = True
    End Sub

#Region "background picture"


    ''' <summary>
    ''' Fills the index-addressed arrays so other code can reach frame slots 0 to 2, the nine tab
    ''' groups and the 20 tiles by number instead of by control name.
    ''' </summary>
    Private Sub SetControlArray()
        mDeclare.Outsidepanel(0) = Me.InsidePanelRaceway
        mDeclare.Outsidepanel(1) = Me.OutsidePanel_1
        mDeclare.Outsidepanel(2) = Me.OutsidePanelTwo
        mDeclare.Insidepanel(0) = Me.InsidePanel_0
        mDeclare.Insidepanel(1) = Me.InsidePanel_1
        mDeclare.Insidepanel(2) = Me.InsidePanel_2
        pnlPartnumber(0) = pnlPartnumber0
        pnlPartnumber(1) = pnlPartnumber1
        pnlPartnumber(2) = pnlPartnumber2

        lblFramePN(0) = Me.lblFrame0PN
        lblFramePN(1) = Me.lblFrame1PN
        lblFramePN(2) = Me.lblFrame2PN
        lblFrameOPT(0) = Me.lblFrame0OPT
        lblFrameOPT(1) = Me.lblFrame1OPT
        lblFrameOPT(2) = Me.lblFrame2OPT

        ' Pages and Tab_Page are built in suffix order, so element n is the control named with n.
        Pages = {TabG_0, TabG_1, TabG_2, TabG_3, TabG_4, TabG_5, TabG_6, TabG_7, TabG_8}
        Tab_Page = {Tab_Page0, Tab_Page1, Tab_Page2, Tab_Page3, Tab_Page4, Tab_Page5, Tab_Page6, Tab_Page7, Tab_Page8}

        Dim I As Integer
        For I = 0 To 2
            cPanel(I) = New cCAPPanel
            cPanel(I).Index = I
        Next
        ' Creates 20 hidden tiles, CAPPAD0 to CAPPAD19, all at (100, 500) and 115 wide, each added
        ' to the form's Controls.
        For I = 0 To 19
            _CAPPAD = New CAPPAD()
            With _CAPPAD
                .Name = "CAPPAD" & I.ToString()
                .Parent = Me
                .Location = New System.Drawing.Point(100, 500)
                .Index = I
                .Visible = False
                .Width = 115
                Me.Controls.Add(_CAPPAD)
            End With
            ' All 20 tiles share the same four cTile_ mouse handlers, so those handlers have to
            ' tell tiles apart by sender or Index.
            AddHandler _CAPPAD.MouseDown, AddressOf cTile_MouseDown
            AddHandler _CAPPAD.MouseMove, AddressOf cTile_MouseMove
            AddHandler _CAPPAD.MouseLeave, AddressOf cTile_MouseLeave
            AddHandler _CAPPAD.MouseUp, AddressOf cTile_MouseUp
            ' cTile(I) keeps the reference, since _CAPPAD is reassigned on the next pass.
            cTile(I) = _CAPPAD
        Next
    End Sub

#End Region
#Region "FORM LOADING/CLOSING"
    ''' <summary>
    ''' Runs only when FormClosing did not cancel, so CloseBuilder is reached only after the save
    ''' prompt let the close go ahead.
    ''' </summary>
    Private Sub frmBuilder_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        CloseBuilder()
    End Sub
    ''' <summary>
    ''' Setting PanelBuilderClosed makes the next Timer tick go down its Else branch and disable the
    ''' timer.
    ''' </summary>
    Private Sub CloseBuilder()
        PanelBuilderClosed = True
        PrintPreview = False
        cPrint = Nothing
        ' Stores the current type name so that frmBuilder_Load can reopen it next time. This has
        ' to come before CommComponent is set to Nothing, because the write goes through that
        ' object.
        CommComponent.INI_Write(iniFileName, "Current Selected Type", strPanelTypeName, strPathINI)
        CommComponent = Nothing
        cCopy = Nothing
        cCursors = Nothing
        ' PrintPreview was set to False a few lines up, so this always stores True.
        cPBCAP.PrintPreviewClosed = Not PrintPreview
        Timer.Enabled = False
    End Sub
    ''' <summary>
    ''' PromptForSaving returns True when the user chose Cancel or a save did not complete, and that
    ''' keeps the form open.
    ''' </summary>
    Private Sub frmBuilder_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If PromptForSaving() Then
            e.Cancel = True
        End If
    End Sub
    ''' <summary>
    ''' DoEvents lets pending window messages run before PicturePanelType. The two INI writes reset
    ''' the print flags, and Timer_Tick reads PrintClosed back while a preview is shown.
    ''' </summary>
    Private Sub frmPanelBuilder_Shown(sender As Object, e As System.EventArgs) Handles Me.Shown
        Application.DoEvents()
        PicturePanelType()
        CommComponent.INI_Write("Print", "MeVisible", "True", strPathINI)
        CommComponent.INI_Write("Print", "PrintClosed", "False", strPathINI)
    End Sub
    ''' <summary>
    ''' When typeChanged is False no Return is reached, so the function yields its default False and
    ''' the close proceeds without a prompt.
    ''' </summary>
    Private Function PromptForSaving() As Boolean
        Dim msgResult As MsgBoxResult, msgType As MsgBoxStyle

        If typeChanged Then
            ' "Untitled" is used only as the display name in the message and is reset to ""
            ' afterwards, so the empty-name test below still sends the save to SaveAs.
            If strPanelTypeName = "" Then
                strPanelTypeName = "Untitled"
            End If
            ' The flags are OR-ed numerically. OkCancel (1) Or AbortRetryIgnore (2) gives 3, which
            ' is the YesNoCancel button set, so the result is Yes, No or Cancel.
            msgType = MsgBoxStyle.Question Or MsgBoxStyle.AbortRetryIgnore Or MsgBoxStyle.OkCancel Or MsgBoxStyle.Critical
            msgResult = MsgBox("Do you want to save changes to """ & strPanelTypeName & """ ?", msgType)
            If strPanelTypeName = "Untitled" Then
                strPanelTypeName = ""
            End If
            ' Returning True makes FormClosing cancel the close. No returns False, and Yes returns
            ' False once the save succeeds, so the form closes.
            If msgResult = MsgBoxResult.Cancel Then
                Return True
            ElseIf msgResult = MsgBoxResult.No Then
                typeChanged = False
                Return False
            Else
                ' An unnamed type goes through SaveAs. If that dialog is cancelled, or base frame
                ' 0 is not visible, SaveAs returns False, so this returns True and the close is
                ' cancelled.
                If strPanelTypeName = "" Then
                    Return Not SaveAs()
                Else
                    Return Not SaveFiles()
                End If
            End If
        Else
        End If

    End Function

    ''' <summary>
    ''' Returns SaveFiles' result only when base frame 0 is visible and the dialog returns OK. In
    ''' every other case it falls through without a Return and yields False.
    ''' </summary>
    Private Function SaveAs() As Boolean

        If mDeclare.Outsidepanel(0).Visible Then
            Dim SaveFileDialog As New SaveFileDialog()
            Dim lastPtyName As String = mDeclare.strPanelTypeName
            With SaveFileDialog
                .Title = "Save As"
                .Filter = "pty files (*.pty)|*.pty|All files (*.*)|*.*"
                .DefaultExt = "pty"
                .InitialDirectory = mDeclare.strTheProjectPath
                .FileName = mDeclare.strPanelTypeName & ".pty"
                If .ShowDialog() = System.Windows.Forms.DialogResult.OK Then

                    ' InStrRev gives the 1-based position of the last backslash, and Substring(i)
                    ' is 0-based, so it starts just after that backslash. For "C:\Proj\Desk.pty",
                    ' i = 8 and the result is "Desk.pty". The next line drops the last four
                    ' characters, leaving "Desk".
                    Dim i As Integer = InStrRev(.FileName, "\")
                    mDeclare.strPanelTypeName = .FileName.Substring(i)
                    mDeclare.strPanelTypeName = mDeclare.strPanelTypeName.Substring(0, mDeclare.strPanelTypeName.Length - 4)
                    cboTypes.Text = mDeclare.strPanelTypeName

                    ' ReplaceExistingFile is set only when the chosen name matches the name held
                    ' before the dialog opened.
                    If mDeclare.strPanelTypeName = lastPtyName Then
                        CommComponent.ReplaceExistingFile = True
                    End If


                    Return SaveFiles()

                End If
            End With

        End If
    End Function

    ''' <summary>
    ''' Each tick rebuilds the caption, which shows the project and type name, or a DEMO MODE marker
    ''' when PMRegistered is False. It also refreshes the type label while frame 0 is visible.
    ''' During a print preview it shows the form again once the INI file reports PrintClosed =
    ''' "True".
    ''' </summary>
    Private Sub Timer_Tick(sender As Object, e As System.EventArgs) Handles Timer.Tick
        If Not PanelBuilderClosed Then
            Timer.Enabled = True
            If Not PMRegistered Then
                Me.Text = mDeclare.STITLE & " - Panel Builder" & "   [ " & strTheProjectName & " ] - DEMO MODE"
            Else
                Me.Text = mDeclare.STITLE & " - Panel Builder [" & strTheProjectName & " - " & strPanelTypeName & ".pty]"
            End If
            If cPanel(0).Visible = True Then
                Me.lblPanelTypeName.Text = ConvertPanelTypeToStirng(0) & "-" & BeltwayPower()
            End If
            If PrintPreview Then
                If CommComponent.INI_Read("Print", "PrintClosed", strPathINI, "") = "True" Then
                    Me.Visible = True
                End If
            End If
        Else
            Timer.Enabled = False
        End If
    End Sub
#End Region
#Region "Load PanelType from pty"
    ''' <summary>
    ''' Gives the short code printed for a tile. A colour whose OLE value is 0 (black) gives "". A
    ''' fabric tile gives the FB code whose ColorColor entry has the same ToString text, and the
    ''' other tile types give a fixed code.
    ''' </summary>
    Private Function FindTileColorLabel(TilesColor As System.Drawing.Color, Index As Integer) As String
        Dim strlabel As String, i As Short
        If System.Drawing.ColorTranslator.ToOle(TilesColor) = 0 Then
            Return ""
        Else
            Select Case cTile(Index).Type
                Case CAPPAD.TileTypes.Fabric_Tackable
                    strlabel = ""
                    ' ColorColor and ColorText are filled at indices 1 to 10 in frmBuilder_Load.
                    ' If no fabric colour matches, the loop ends without a Return and the function
                    ' yields Nothing.
                    For i = 1 To 10
                        If TilesColor.ToString = ColorColor(i).ToString Then
                            strlabel = ColorText(i)
                            Return strlabel
                        End If
                    Next i
                Case CAPPAD.TileTypes.Markerboard
                    Return "MARKBD"
                Case CAPPAD.TileTypes.Steel
                    Return "STEEL"
                Case CAPPAD.TileTypes.Laminate, CAPPAD.TileTypes.LaminateSet
                    Return "LAMINA"
                Case CAPPAD.TileTypes.Slatwall
                    Return "SLAT"
                Case CAPPAD.TileTypes.Power_Data
                    Return "POWER"
                Case Else
                    Return ""
            End Select
        End If

    End Function
    ''' <summary>
    ''' Tile rows are spaced 24 pixels apart, counting upward from InsidePanel_0. For example, with
    ''' Bottom = 400 and panelTop = 20, Level1 = 400 + 20 - 84 + 1 = 337, Level2 = 313, and Level10
    ''' = 337 - 9 × 24 = 121.
    ''' </summary>
    Private Sub SetupLevel()
        mDeclare.Tile_Level1 = InsidePanel_0.Bottom + panelTop - 84 + 1
        mDeclare.Tile_Level2 = mDeclare.Tile_Level1 - 24
        mDeclare.Tile_Level3 = mDeclare.Tile_Level2 - 24
        mDeclare.Tile_Level4 = mDeclare.Tile_Level3 - 24
        mDeclare.Tile_Level5 = mDeclare.Tile_Level4 - 24
        mDeclare.Tile_Level6 = mDeclare.Tile_Level5 - 24
        mDeclare.Tile_Level7 = mDeclare.Tile_Level6 - 24
        mDeclare.Tile_Level8 = mDeclare.Tile_Level7 - 24
        mDeclare.Tile_Level9 = mDeclare.Tile_Level8 - 24
        mDeclare.Tile_Level10 = mDeclare.Tile_Level9 - 24

    End Sub
#End Region

#Region "ToolBars Captions"
    ''' <summary>
    ''' Each saved setting is copied into its flag before the matching apply method is called, so
    ''' each of those methods sees the restored value.
    ''' </summary>
    Private Sub GetPanelSettings()
        boolAlwaysOnTop = My.Settings.AlwaysOnTop
        AllWaysOnTop()
        boolViewStatusBar = My.Settings.ViewStatusBar
        ViewStatusbar()
        mDeclare.boolViewPartNumber = My.Settings.ViewPartNumber
        ViewPN()
        mDeclare.boolViewImgOnTile = My.Settings.ViewImgOnTile
        ViewImg()
        boolViewTips = My.Settings.ViewTips
        ShowTips()
        sifOption_Color(My.Settings.Tag5IsColor)
        bool_TAG4 = My.Settings.Tag4
        mnuSIFTag4.Checked = bool_TAG4
        boolCatalogView = My.Settings.CatalogView
        btCatalogView.Checked = boolCatalogView
        picStatusBarColor.BackColor = My.Settings.FabricColor
    End Sub

#End Region

    ''' <summary>
    ''' TopMost is reapplied on every activation, so the always-on-top setting holds even after
    ''' other windows take focus.
    ''' </summary>
    Private Sub frmBuilder_Activated(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Activated
        Me.TopMost = boolAlwaysOnTop
    End Sub

    ''' <summary>
    ''' The order of steps matters here. Layout offsets and the control arrays are set up first,
    ''' then settings, the file list and the colour tables, and the saved .pty is loaded last, after
    ''' everything it may index exists.
    ''' </summary>
    Private Sub frmBuilder_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim sFile As String


        PanelBuilderClosed = False
        lstTypeHeight = lstTypesList.Height

        CurrentSelectedType = CommComponent.INI_Read(iniFileName, "Current Selected Type", strPathINI, "")
        strPanelTypeName = CurrentSelectedType
        cboTypes.Text = CurrentSelectedType
        lstTypeHeight = lstTypesList.Height
        ' The two heights are the form height with and without the status bar, kept so the bar can
        ' be toggled by resizing the form.
        HeightStatusbar = Me.Height
        HeightNoStatusbar = Me.Height - StatusBar.Height

        ' Adding the Left values of the nested containers gives the panel's x offset relative to
        ' the form. The inside and outside frame positions add 2 more to that offset.
        panelLeft = pnlDesign.Left + pnlGroup.Left + pnlType.Left
        insidepanelleft = InsidePanel_0.Left + panelLeft + 2
        outsidepanelleft = InsidePanelRaceway.Left + panelLeft + 2
        Stack_Ok = True

        ' Runs before settings are applied and before Load_PTY, so cPanel, cTile and the label
        ' arrays are filled by then.
        SetControlArray()

        GetPanelSettings()
        With lstTypesList
            .Items.Clear()
            .Refresh()
            ' Dir called with a pattern returns the first match, and Dir() with no argument
            ' returns the next one. The loop ends when it returns an empty string, which VB treats
            ' as equal to Nothing. Only bare file names are added, not paths.
            sFile = Dir(strTheProjectPath & "\" & "*.pty", FileAttribute.Normal)
            Do Until sFile = Nothing
                .Items.Add(sFile)
                sFile = Dir()
                Application.DoEvents()
            Loop
        End With

        ' The two tables are filled in parallel, so ColorText(n) is the code for ColorColor(n).
        ' FindTileColorLabel depends on this pairing.
        With cColor
            ColorColor(1) = .Color_1
            ColorColor(2) = .Color_2
            ColorColor(3) = .Color_3
            ColorColor(4) = .Color_4
            ColorColor(5) = .Color_5
            ColorColor(6) = .Color_6
            ColorColor(7) = .Color_7
            ColorColor(8) = .Color_8
            ColorColor(9) = .Color_9
            ColorColor(10) = .Color_10

            ColorText(1) = "FB1"
            ColorText(2) = "FB2"
            ColorText(3) = "FB3"
            ColorText(4) = "FB4"
            ColorText(5) = "FB5"
            ColorText(6) = "FB6"
            ColorText(7) = "FB7"
            ColorText(8) = "FB8"
            ColorText(9) = "FB9"
            ColorText(10) = "FB10"
        End With

        cCursors.LoadCustomCursors()
        If Not PMRegistered Then
            DisableProjectPanel()
        Else
            EnableProjectPanel()
        End If

        TabG_5.Checked = True
        ' A .pty file is loaded only when the INI file held a name. CurrentSelectedType is cleared
        ' afterwards, while strPanelTypeName keeps the name.
        If Not CurrentSelectedType = "" Then
            Load_PTY(strTheProjectPath & "\" & CurrentSelectedType & ".pty")
            CurrentSelectedType = ""
        End If

        ' The timer starts only after loading, so the first caption update already sees the loaded
        ' type.
        Timer.Enabled = True
        pnlDesign.Refresh()
    End Sub
#Region "Ex FRAME"
    Private Sub SetPanelOptionLabel(ByVal I As Integer)
        lblFramePN(I).Text = cPanel(I).PartNumber
        pnlDesign.Refresh()
        mDeclare.Insidepanel(0).Refresh()
        mDeclare.Outsidepanel(0).Refresh()
    End Sub
    ''' <summary>
    ''' Only placed tiles are relabelled. The caption is either the part number or the tile-type
    ''' text at height TH_0, depending on boolViewPartNumber.
    ''' </summary>
    Private Sub AssignTilePartnumber(ByVal cnt As Integer)
        If cTile(cnt).Placed Then
            If boolViewPartNumber Then
                cTile(cnt).Caption = cTile(cnt).PartNumber
            Else
                cTile(cnt).Caption = ConvertTileType_TT_STR(cTile(cnt).Type, CAPPAD.TileHeights.TH_0)
            End If
            cTile(cnt).Refresh()
        End If
    End Sub
    ''' <summary>
    ''' Hidden frame slots are skipped, so their labels keep their old text.
    ''' </summary>
    Private Sub AssignPanelPartNumber(ByVal i As Integer)
        If Outsidepanel(i).Visible Then
            If boolViewPartNumber Then
                lblFramePN(i).Text = cPanel(i).PartNumber
            Else
                lblFramePN(i).Text = mPanelInfo.ConvertPanelTypeToStirng(i)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Works on the frame in slot StackOnCount, which is the stacker just added because slot 0 is
    ''' the base. It raises the counter label for that type and height and sets the same background
    ''' image on both panels of that slot. Example: a 24-inch glass stacker turns lblStackNumber_2
    ''' from "0" into "1". An 8-inch glass stacker matches no Case, so it changes only the image.
    ''' </summary>
    Private Sub SetStackOnLabel()

        If cPanel(cPanel(0).StackOnCount).Type = cCAPPanel.PanelTypes.Glass_Stacker Then
            Select Case cPanel(cPanel(0).StackOnCount).pHeight
                Case cCAPPanel.PanelHeights.PH_24
                    Me.lblStackNumber_2.Text = CStr(CShort(Me.lblStackNumber_2.Text) + 1)
                Case cCAPPanel.PanelHeights.PH_16
                    Me.lblStackNumber_1.Text = CStr(CShort(Me.lblStackNumber_1.Text) + 1)
            End Select
            Outsidepanel(cPanel(0).StackOnCount).BackgroundImage = My.Resources.GlassFrame
            Insidepanel(cPanel(0).StackOnCount).BackgroundImage = My.Resources.GlassFrame

        ElseIf cPanel(cPanel(0).StackOnCount).Type = cCAPPanel.PanelTypes.Stacker Then
            Select Case cPanel(cPanel(0).StackOnCount).pHeight
                Case cCAPPanel.PanelHeights.PH_16
                    Me.lblStackNumber_4.Text = CStr(CShort(Me.lblStackNumber_4.Text) + 1)
                Case cCAPPanel.PanelHeights.PH_8
                    Me.lblStackNumber_3.Text = CStr(CShort(Me.lblStackNumber_3.Text) + 1)
            End Select
            Outsidepanel(cPanel(0).StackOnCount).BackgroundImage = My.Resources.Frame
            Insidepanel(cPanel(0).StackOnCount).BackgroundImage = My.Resources.Frame

        ElseIf cPanel(cPanel(0).StackOnCount).Type = cCAPPanel.PanelTypes.Screen Then
            lblStackNumber_5.Text = CStr(CShort(lblStackNumber_5.Text) + 1)
            Outsidepanel(cPanel(0).StackOnCount).BackgroundImage = My.Resources.Frameless_glass_screen_B
            Insidepanel(cPanel(0).StackOnCount).BackgroundImage = My.Resources.Frameless_glass_screen_B

        ElseIf cPanel(cPanel(0).StackOnCount).Type = cCAPPanel.PanelTypes.ScreenChanel Then

            Select Case cPanel(cPanel(0).StackOnCount).pHeight
                Case cCAPPanel.PanelHeights.PH_16
                    lblStackNumber_7.Text = CStr(CShort(lblStackNumber_7.Text) + 1)
                    Outsidepanel(cPanel(0).StackOnCount).BackgroundImage = My.Resources.Frameless_glass_screen_C16
                    Insidepanel(cPanel(0).StackOnCount).BackgroundImage = My.Resources.Frameless_glass_screen_C16
                Case cCAPPanel.PanelHeights.PH_8
                    lblStackNumber_6.Text = CStr(CShort(lblStackNumber_6.Text) + 1)
                    Outsidepanel(cPanel(0).StackOnCount).BackgroundImage = My.Resources.Frameless_glass_screen_C
                    Insidepanel(cPanel(0).StackOnCount).BackgroundImage = My.Resources.Frameless_glass_screen_C
            End Select

        End If

        ' Shows the stack count in brackets, for example "(2)" after two stackers.
        lblNumberOfStack.Text = "(" & cPanel(0).StackOnCount & ")"

    End Sub

    ''' <summary>
    ''' Stack_Ok was set by the MouseMove handler, so a click acts only if the hover check passed.
    ''' The PictureBox Tag selects the frame: 0 to 2 are glass stackers (8, 16, 24), 3 and 4 are
    ''' stackers (8, 16), 5 is a screen (8), and 6 and 7 are screen channels (8, 16).
    ''' </summary>
    Private Sub Ex_AddFrame_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Ex_AddFrame_5.MouseDown, Ex_AddFrame_0.MouseDown, Ex_AddFrame_3.MouseDown, Ex_AddFrame_6.MouseDown, Ex_AddFrame_7.MouseDown, Ex_AddFrame_1.MouseDown, Ex_AddFrame_2.MouseDown, Ex_AddFrame_4.MouseDown

        If Not Stack_Ok Then
            Exit Sub
        End If
        Dim Index As Integer = CommComponent.ConvertStrToInt(CStr(CType(sender, PictureBox).Tag))
        Select Case Index
            Case 7
                cPanel(0).StackOn_Add(cCAPPanel.PanelHeights.PH_16, cCAPPanel.PanelTypes.ScreenChanel)
            Case 6
                cPanel(0).StackOn_Add(cCAPPanel.PanelHeights.PH_8, cCAPPanel.PanelTypes.ScreenChanel)
            Case 5
                cPanel(0).StackOn_Add(cCAPPanel.PanelHeights.PH_8, cCAPPanel.PanelTypes.Screen)
            Case 4
                cPanel(0).StackOn_Add(cCAPPanel.PanelHeights.PH_16, cCAPPanel.PanelTypes.Stacker)
            Case 3
                cPanel(0).StackOn_Add(cCAPPanel.PanelHeights.PH_8, cCAPPanel.PanelTypes.Stacker)
            Case 2
                cPanel(0).StackOn_Add(cCAPPanel.PanelHeights.PH_24, cCAPPanel.PanelTypes.Glass_Stacker)
            Case 1
                cPanel(0).StackOn_Add(cCAPPanel.PanelHeights.PH_16, cCAPPanel.PanelTypes.Glass_Stacker)
            Case 0
                cPanel(0).StackOn_Add(cCAPPanel.PanelHeights.PH_8, cCAPPanel.PanelTypes.Glass_Stacker)
        End Select
        SetExFrameImage(cPanel(0).StackOnCount)

        ' The screen frames (5, 6, 7) get a frameless top cap, and CatalogView_Panel is called for
        ' them with True before the shared call with False. All other frames take only the False
        ' call.
        If Index = 6 Or Index = 7 Or Index = 5 Then
            cPanel(0).TopCap = cCAPPanel.TopTrim.FramelessTopCap
            CatalogView_Panel(cPanel(0).StackOnCount, boolCatalogView, False, True)
        Else
            cPanel(0).TopCap = cCAPPanel.TopTrim.FullFrameTopCap
        End If
        CatalogView_Panel(cPanel(0).StackOnCount, boolCatalogView, False, False)
        SetPanelFrameHeights(cPanel(0).StackOnCount, cPanel(cPanel(0).StackOnCount).pHeight)
        ' The type combo shows the new total height text after SetPanelFrameHeights has run.
        cboTypes.Text = lblTotalHeight.Text
        SetStackOnLabel()
    End Sub

    Private Sub Ex_AddFrame_MouseLeave(sender As Object, e As System.EventArgs) Handles Ex_AddFrame_5.MouseLeave, Ex_AddFrame_0.MouseLeave, Ex_AddFrame_3.MouseLeave, Ex_AddFrame_6.MouseLeave, Ex_AddFrame_7.MouseLeave, Ex_AddFrame_1.MouseLeave, Ex_AddFrame_2.MouseLeave, Ex_AddFrame_4.MouseLeave
        Status_Text_Icon("", Nothing)
    End Sub

    ''' <summary>
    ''' The checks run in a fixed order: a base frame must be visible, Wait must be off, fewer than
    ''' two stackers may exist, the total height must be under 98, the top frame must not be glass
    ''' or a screen, and the new frame must still fit. The first check that fails sets Stack_Ok to
    ''' False and picks the message.
    ''' </summary>
    Private Sub Ex_AddFrame_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Ex_AddFrame_5.MouseMove, Ex_AddFrame_0.MouseMove, Ex_AddFrame_3.MouseMove, Ex_AddFrame_6.MouseMove, Ex_AddFrame_7.MouseMove, Ex_AddFrame_1.MouseMove, Ex_AddFrame_2.MouseMove, Ex_AddFrame_4.MouseMove
        Dim stText As String = ""
        Dim Index As Integer = CommComponent.ConvertStrToInt(CStr(CType(sender, PictureBox).Tag))

        If Not Outsidepanel(0).Visible Then
            Stack_Ok = False
            stText = "Select base frame first."
        Else
            If Not Wait Then
                If cPanel(0).StackOnCount >= 2 Then
                    Stack_Ok = False
                    stText = "A maximum of two Stacker Frames can be added."
                Else
                    If CommComponent.ConvertStrToInt(lblTotalHeight.Text) >= 98 Then
                        Stack_Ok = False
                        stText = "98'' is the maximum height of panel frame."

                    Else
                        If cPanel(0).StackOnCount > 0 Then
                            If cPanel(cPanel(0).StackOnCount).Type = cCAPPanel.PanelTypes.Glass_Stacker Or
                            cPanel(cPanel(0).StackOnCount).Type = cCAPPanel.PanelTypes.Screen Or
                            cPanel(cPanel(0).StackOnCount).Type = cCAPPanel.PanelTypes.ScreenChanel Then
                                Stack_Ok = False
                                stText = "Can not be added on glass frame."
                            Else
                                Stack_Ok = CheckMaximumPanelHeight(Index)
                                If Not Stack_Ok Then
                                    stText = "98'' is the maximum height of panel frame."
                                End If
                            End If

                        Else
                            Stack_Ok = CheckMaximumPanelHeight(Index)
                            If Not Stack_Ok Then
                                stText = "98'' is the maximum height of panel frame."
                            End If
                        End If
                    End If
                End If

            Else
                ' When Wait is set, Stack_Ok becomes False with no message, so the red icon is
                ' shown with empty text.
                Stack_Ok = False
            End If

        End If

        ' A blocked frame gets custom cursor 6 and the red status icon, while an allowed one gets
        ' the hand cursor and no icon.
        If Not Stack_Ok Then
            CType(sender, PictureBox).Cursor = cCursors.customCursors(6)
            Status_Text_Icon(stText, My.Resources.Button_Red)
        Else
            stText = "Click To Select Stacking Frame."
            DirectCast(sender, PictureBox).Cursor = Cursors.Hand
            Status_Text_Icon(stText, Nothing)
        End If

    End Sub
    ''' <summary>
    ''' Each limit is 98 minus the height of the frame being added: 8-inch frames (0, 3, 5, 6) need
    ''' a total of 90 or less, 24-inch (2) need 74 or less, and 16-inch (1, 4, 7) need 82 or less.
    ''' For example, a total of 84 blocks index 1. Any other index matches no Case, so it yields
    ''' False.
    ''' </summary>
    Private Function CheckMaximumPanelHeight(index As Integer) As Boolean

        Select Case index
            Case 0, 3, 5, 6
                If CommComponent.ConvertStrToInt(lblTotalHeight.Text) <= 90 Then
                    Return True
                Else
                    Return False
                End If
            Case 2
                If CommComponent.ConvertStrToInt(lblTotalHeight.Text) <= 74 Then
                    Return True
                Else
                    Return False
                End If
            Case 1, 4, 7
                If CommComponent.ConvertStrToInt(lblTotalHeight.Text) <= 82 Then
                    Return True
                Else
                    Return False
                End If
        End Select


    End Function


#End Region

    ''' <summary>
    ''' The Tag values 1 to 4 map to heights 42, 50, 58 and 66. Panel 0 becomes a Standard frame
    ''' with a Powered beltway before the option window opens, so that window sees the new choice.
    ''' </summary>
    Private Sub Ex_SPBaseFrame_1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles _
        Ex_SPBaseFrame_1.MouseDown, Ex_SPBaseFrame_2.MouseDown, Ex_SPBaseFrame_3.MouseDown, Ex_SPBaseFrame_4.MouseDown
        Dim Index As Integer = CommComponent.ConvertStrToInt(CStr(CType(sender, PictureBox).Tag))
        ' The old type, height and beltway are kept so they can be restored if the option window
        ' sets Cancel.
        Dim oldPanelType As cCAPPanel.PanelTypes = cPanel(0).Type
        Dim oldPanelHeight As cCAPPanel.PanelHeights = cPanel(0).pHeight
        Dim oldBeltway As cCAPPanel.BeltwayType = cPanel(0).Beltway
        cPanel(0).Type = cCAPPanel.PanelTypes.Standard
        cPanel(0).Beltway = cCAPPanel.BeltwayType.Powered
        Select Case Index
            Case 1
                cPanel(0).pHeight = cCAPPanel.PanelHeights.PH_42
            Case 2
                cPanel(0).pHeight = cCAPPanel.PanelHeights.PH_50
            Case 3
                cPanel(0).pHeight = cCAPPanel.PanelHeights.PH_58
            Case 4
                cPanel(0).pHeight = cCAPPanel.PanelHeights.PH_66
        End Select
        If ShowOptionWindow Then
            ShowPanelOption(True)
        End If

        ' Cancel is reset so that the next click does not restore the old frame as well. On Cancel
        ' the saved type, height and beltway are put back. Otherwise the frame is cleared and
        ' rebuilt as a base frame with a full top cap.
        If Cancel Then
            Cancel = False
            cPanel(0).Type = oldPanelType
            cPanel(0).pHeight = oldPanelHeight
            cPanel(0).Beltway = oldBeltway
        Else
            ClearFrame()
            SetBaseFrameInfo(True)
            cPanel(0).TopCap = cCAPPanel.TopTrim.FullFrameTopCap
            CatalogView_Panel(0, boolCatalogView, False, True)
            CatalogView_Panel(0, boolCatalogView, False, False)
            setDefaultbeltpowerTileOption()
        End If

    End Sub

End Class
