' Sets up the panel builder form on load, keeps its title and print state current while it is
' open, and tears it down on close. Load marks the builder open, calls SetControlArray,
' GetPanelSettings and SetupLevel in that order, lists the .pty files, fills the fabric color
' table, reloads the remembered panel type and starts the timer. Timer_Tick keeps running only
' while mDeclare.PanelBuilderClosed is False, and CloseBuilder sets that flag. Closing first goes
' through PromptForSaving, which can cancel it; FormClosed then saves the current type name to the
' INI file and releases the helper objects.
Partial Public Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Holds only the tile most recently built in SetControlArray's loop; every tile is kept in
    ''' mDeclare.cTile, and its mouse events are wired there with AddHandler.
    ''' </summary>
    Private WithEvents _BRASADEX As BRASADEX

    ''' <summary>
    ''' Load calls this when mDeclare.PMRegistered is False, which turns off printing, saving, type
    ''' selection and help.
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

    ''' <summary>
    ''' Gathers designer controls into indexed arrays so other code can reach them by number; each
    ''' array position matches the suffix in the control's name.
    ''' </summary>
    Private Sub SetControlArray()

        mDeclare.Outsidepanel(0) = OutsidePanel_0
        mDeclare.Outsidepanel(1) = OutsidePanel_1
        mDeclare.Outsidepanel(2) = OutsidePanel_2

        mDeclare.Insidepanel(0) = InsidePanel_0
        mDeclare.Insidepanel(1) = InsidePanel_1
        mDeclare.Insidepanel(2) = InsidePanel_2

        pnlPartnumber(0) = Me.pnlPartnumber0
        pnlPartnumber(1) = Me.pnlPartnumber1
        pnlPartnumber(2) = Me.pnlPartnumber2

        lblFramePN(0) = Me.lblFrame0PN
        lblFramePN(1) = Me.lblFrame1PN
        lblFramePN(2) = Me.lblFrame2PN

        lblFrameOPT(0) = Me.lblFrame0OPT
        lblFrameOPT(1) = Me.lblFrame1OPT
        lblFrameOPT(2) = Me.lblFrame2OPT


        ' Pages and Tab_Page each hold 15 entries, indexes 0 to 14, so a page index selects the
        ' same radio button and tab control.
        Pages = New RadioButton() {TabG_0, TabG_1, TabG_2, TabG_3, TabG_4, TabG_5, TabG_6, TabG_7, TabG_8, TabG_9, TabG_10, TabG_11, TabG_12, TabG_13, tabG_14}
        Tab_Page = New TabControl() {Tab_Page0, Tab_Page1, Tab_Page2, Tab_Page3, Tab_Page4, Tab_Page5, Tab_Page6, Tab_Page7, Tab_Page8, Tab_Page9, Tab_Page10, Tab_Page11, Tab_Page12, Tab_Page13, Tab_Page14}


        InsideFiler = New System.Windows.Forms.Panel() {Me.Insidefiler0, Me.InsideFiler1, Me.InsideFiler2}
        OutsideFiler = New System.Windows.Forms.Panel() {Me.OutsideFiler0, Me.OutsideFiler1, Me.OutsideFiler2}


        ' The stack labels and stacker pictures hold 13 entries each, but they are named from 1,
        ' so array index 0 is lblStackNumber_1 and Ex_Stacker1.
        lblStackNumber = New Label() {Me.lblStackNumber_1, Me.lblStackNumber_2, Me.lblStackNumber_3, Me.lblStackNumber_4, Me.lblStackNumber_5, Me.lblStackNumber_6, Me.lblStackNumber_7, Me.lblStackNumber_8, Me.lblStackNumber_9, Me.lblStackNumber_10, Me.lblStackNumber_11, Me.lblStackNumber_12, Me.lblStackNumber_13}
        Ex_Stacker = New PictureBox() {Ex_Stacker1, Ex_Stacker2, Ex_Stacker3, Ex_Stacker4, Ex_Stacker5, Ex_Stacker6, Ex_Stacker7, Ex_Stacker8, Ex_Stacker9, Ex_Stacker10, Ex_Stacker11, Ex_Stacker12, Ex_Stacker13}

        MarkInside = New System.Windows.Forms.Label() {MarkInside_0, MarkInside_1, MarkInside_2, MarkInside_3, MarkInside_4, MarkInside_5, MarkInside_6, MarkInside_7, MarkInside_8, MarkInside_9, MarkInside_10, MarkInside_11, MarkInside_12}
        MarkOutside = New System.Windows.Forms.Label() {MarkOutside_0, MarkOutside_1, MarkOutside_2, MarkOutside_3, MarkOutside_4, MarkOutside_5, MarkOutside_6, MarkOutside_7, MarkOutside_8, MarkOutside_9, MarkOutside_10, MarkOutside_11, MarkOutside_12}

        Dim x As Integer
        ' Creates one panel object for each of the three inside/outside slots and stores its own
        ' slot number in Index.
        For x = 0 To 2
            mDeclare.cPanel(x) = New cOBMEVEXPanel
            mDeclare.cPanel(x).Index = x
        Next x

        ' The bound is inclusive, so nMaxTiles + 1 tiles are made and mDeclare.cTile needs room
        ' for index nMaxTiles.
        For x = 0 To nMaxTiles
            _BRASADEX = New BRASADEX
            With _BRASADEX
                ' Tiles are named from their index, for example "BRASADEX0". Each one starts
                ' hidden at (100, 500), 110 wide, and shares the tile popup menu.
                .Name = "BRASADEX" + x.ToString
                .Parent = Me
                .Location = New Point(100, 500)
                .Index = CShort(x)
                .Visible = False
                .ContextMenuStrip = Me.mnuPopupTile
                .Width = 110

                Me.Controls.Add(_BRASADEX)
                ' All tiles share the same four mouse handlers.
                AddHandler .MouseDown, AddressOf cTile_MouseDown
                AddHandler .MouseMove, AddressOf cTile_MouseMove
                AddHandler .MouseLeave, AddressOf cTile_MouseLeave
                AddHandler .MouseUp, AddressOf cTile_MouseUp

                mDeclare.cTile(x) = _BRASADEX
            End With

        Next

    End Sub

    ''' <summary>
    ''' Runs only when FormClosing did not cancel, so PromptForSaving has already been answered.
    ''' </summary>
    Private Sub frmBuilder_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        CloseBuilder()
    End Sub

    ''' <summary>
    ''' Sets PanelBuilderClosed so that the next Timer_Tick disables the timer.
    ''' </summary>
    Private Sub CloseBuilder()
        mDeclare.PanelBuilderClosed = True
        PrintPreview = False
        cPrint = Nothing
        ' This write has to come before cmm is set to Nothing below, because it goes through cmm.
        cmm.INI_Write(mDeclare.iniFileName, "Current Selected Type", mDeclare.strPanelTypeName, mDeclare.strPathINI)

        cmm = Nothing
        cCopy = Nothing
        cCursors = Nothing

        ' PrintPreview was set to False above, so PrintPreviewClosed always ends up True here.
        cPBCNU.PrintPreviewClosed = Not PrintPreview
        Timer.Enabled = False
    End Sub

    Private Sub frmBuilder_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' PromptForSaving returns True when the user picks Cancel or a Yes save does not complete,
        ' which keeps the form open. No and a completed Yes let it close.
        If PromptForSaving() = True Then
            e.Cancel = True
        End If
    End Sub

    Private Sub frmPanelBuilder_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        ' Lets pending messages run, so the form finishes showing before the panel type picture is
        ' drawn.
        Application.DoEvents()
        PicturePanelType()

        cmm.INI_Write("Print", "MeVisible", "True", mDeclare.strPathINI)
        ' Resets PrintClosed to "False"; Timer_Tick reads this key to decide when to make the form
        ' visible again after print preview.
        cmm.INI_Write("Print", "PrintClosed", "False", mDeclare.strPathINI)
    End Sub

    ''' <summary>
    ''' Returns True to keep the form open. When typeChanged is False, the empty Else leaves the
    ''' default False, so the form closes without asking.
    ''' </summary>
    Private Function PromptForSaving() As Boolean
        If typeChanged = True Then
            If strPanelTypeName = "" Then
                ' "Untitled" is used only for the message text. The name is set back to "" so the
                ' check below chooses SaveAs for an unnamed type.
                strPanelTypeName = "Untitled"
            End If

            Dim result As MsgBoxResult = MsgBox("Do you want to save changes to """ + strPanelTypeName + """ ?", MsgBoxStyle.YesNoCancel + MsgBoxStyle.Exclamation, Nothing)
            If strPanelTypeName = "Untitled" Then
                strPanelTypeName = ""
            End If
            If result = MsgBoxResult.Cancel Then
                Return True
            Else
                If result = MsgBoxResult.No Then 'Close without saving
                    typeChanged = False
                    Return False
                Else
                    'call save code
                    If strPanelTypeName = "" Then
                        ' SaveAs returns False when the dialog is cancelled, so a cancelled Save
                        ' As keeps the form open.
                        Return Not SaveAs()
                    Else
                        Return Not SaveFiles()
                    End If
                End If
            End If
        Else

        End If
    End Function

    ''' <summary>
    ''' Only prompts while Outsidepanel(0) is visible. Otherwise, or when the dialog is cancelled,
    ''' the function falls through and returns its default False.
    ''' </summary>
    Private Function SaveAs() As Boolean
        Dim OldPanelTypeName As String
        If Outsidepanel(0).Visible = True Then
            Dim dlg As New SaveFileDialog()
            OldPanelTypeName = strPanelTypeName
            With dlg
                .Title = "Save As"
                .Filter = "pty files (*.pty)|*.pty|All files (*.*)|*.*"
                .DefaultExt = "pty"
                .InitialDirectory = strTheProjectPath
                .FileName = strPanelTypeName + ".pty"

                If .ShowDialog() = Windows.Forms.DialogResult.OK Then
                    ' InStrRev gives the 1-based position of the last backslash, and Substring
                    ' uses that number as a 0-based start, so the text begins just after the
                    ' backslash. For "C:\p\Door.pty" the position is 5 and the result is
                    ' "Door.pty".
                    Dim iPos As Integer = InStrRev(.FileName, "\")

                    strPanelTypeName = .FileName.Substring(iPos)
                    ' Removes the last four characters, the length of ".pty", so "Door.pty"
                    ' becomes "Door".
                    strPanelTypeName = strPanelTypeName.Substring(0, strPanelTypeName.Length - 4)
                    cboTypes.Text = strPanelTypeName

                    ' Sets cmm.ReplaceExistingFile only when the chosen name equals the name
                    ' before the dialog.
                    If strPanelTypeName = OldPanelTypeName Then
                        cmm.ReplaceExistingFile = True
                    End If
                    Return SaveFiles()
                End If
            End With
        End If
    End Function

    Private Sub Timer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer.Tick
        If mDeclare.PanelBuilderClosed = False Then
            ' The timer keeps itself enabled until CloseBuilder sets PanelBuilderClosed.
            Timer.Enabled = True
            If PMRegistered = False Then
                Me.Text = mDeclare.STITLE + " - Panel Builder   [ " + strTheProjectName + " ] - DEMO MODE"

            Else
                Me.Text = mDeclare.STITLE + " - Panel Builder [" + strTheProjectName + " - " + mDeclare.strPanelTypeName + ".pty]"
            End If

            If cPanel(0).Visible = True Then
                lblPanelTypeName.Text = mPanelInfo.ConvertPanelTypeToString(cOBMEVEXPanel.PanelTypes.None)
            End If

            ' During print preview the form polls the INI key PrintClosed and shows itself again
            ' once that key reads "True".
            If PrintPreview = True Then
                Dim strVisible As String = cmm.INI_Read("Print", "PrintClosed", strPathINI, "")
                If strVisible = "True" Then
                    Me.Visible = True

                Else

                End If
            End If
        Else
            Timer.Enabled = False
        End If
    End Sub

    Private Function FindTileColorLabel(ByVal TilesColor As Color, ByVal Index As Integer) As String
        ' Returns "" when the OLE value is zero, which is what black translates to.
        If ColorTranslator.ToOle(TilesColor) = 0 Then
            Return ""
        Else
            Select Case cTile(Index).tType
                Case BRASADEX.TileTypes.Fabric_Filler
                    Dim x As Short
                    Dim sFB As String = ""
                    ' Searches the 1-based color table that Load fills and returns the matching
                    ' "FBn" text. When no color matches, the loop ends and the function returns
                    ' its default Nothing.
                    For x = 1 To 10
                        If TilesColor.ToString = mDeclare.ColorColor(x).ToString Then
                            sFB = ColorText(x)
                            Return sFB
                        End If
                    Next
                Case BRASADEX.TileTypes.Marker
                    Return "MARKBD"
                Case BRASADEX.TileTypes.Perforated_Steel
                    Return "STEEL"
                Case BRASADEX.TileTypes.Slatwall
                    Return "SLAT"
                Case Else
                    Return ""
            End Select
        End If
    End Function

    Private Sub SetupLevel()
        ' Level 1 lies 15 pixels above the inside panel's bottom, offset by panelTop, and each
        ' later level is 18 pixels higher. For example, with Bottom 400 and panelTop 20, Level1 is
        ' 405, Level2 is 387 and Level22 is 405 - 21 × 18 = 27.
        mDeclare.Tile_Level1 = InsidePanel_0.Bottom + mDeclare.panelTop - 18 + 3
        mDeclare.Tile_Level2 = mDeclare.Tile_Level1 - 18
        mDeclare.Tile_Level3 = mDeclare.Tile_Level2 - 18
        mDeclare.Tile_Level4 = mDeclare.Tile_Level3 - 18
        mDeclare.Tile_Level5 = mDeclare.Tile_Level4 - 18
        mDeclare.Tile_Level6 = mDeclare.Tile_Level5 - 18
        mDeclare.Tile_Level7 = mDeclare.Tile_Level6 - 18
        mDeclare.Tile_Level8 = mDeclare.Tile_Level7 - 18
        mDeclare.Tile_Level9 = mDeclare.Tile_Level8 - 18
        mDeclare.Tile_Level10 = mDeclare.Tile_Level9 - 18
        mDeclare.Tile_Level11 = mDeclare.Tile_Level10 - 18
        mDeclare.Tile_Level12 = mDeclare.Tile_Level11 - 18
        mDeclare.Tile_Level13 = mDeclare.Tile_Level12 - 18
        mDeclare.Tile_Level14 = mDeclare.Tile_Level13 - 18
        mDeclare.Tile_Level15 = mDeclare.Tile_Level14 - 18
        mDeclare.Tile_Level16 = mDeclare.Tile_Level15 - 18
        mDeclare.Tile_Level17 = mDeclare.Tile_Level16 - 18
        mDeclare.Tile_Level18 = mDeclare.Tile_Level17 - 18
        mDeclare.Tile_Level19 = mDeclare.Tile_Level18 - 18
        mDeclare.Tile_Level20 = mDeclare.Tile_Level19 - 18
        mDeclare.Tile_Level21 = mDeclare.Tile_Level20 - 18
        mDeclare.Tile_Level22 = mDeclare.Tile_Level21 - 18
    End Sub

    Private Sub GetPanelSettings()
        ' Each setting is applied by its routine right after it is read.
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

        ' The two TAG options prefer the INI value and fall back to My.Settings only as the
        ' default for a missing key.
        sifOption_Color(cmm.ConvertStrToBool(cmm.INI_Read("Options", "TAG 5 Is Color", strPathINI, CStr(My.Settings.Tag5IsColor))))

        bool_TAG4 = cmm.ConvertStrToBool(cmm.INI_Read("Options", "TAG 4", strPathINI, CStr(My.Settings.Tag4)))
        mnuSIFTag4.Checked = bool_TAG4

        boolCatalogView = My.Settings.CatalogView
        btCatalogView.Checked = boolCatalogView

        ' Load later overwrites this color with cColor.tileColorFabric, because it calls this
        ' routine first.
        picStatusBarColor.BackColor = My.Settings.FabricColor
    End Sub

    Private Sub frmBuilder_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        ' Applies the AlwaysOnTop setting on every activation.
        TopMost = boolAlwaysOnTop
    End Sub

    Private Sub frmBuilder_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        mDeclare.PanelBuilderClosed = False

        lstTypeHeight = lstTypesList.Height

        ' Reads the panel type that CloseBuilder remembered last time, so it can be reopened
        ' below.
        CurrentSelectedType = cmm.INI_Read(iniFileName, "Current Selected Type", strPathINI, "")
        mDeclare.strPanelTypeName = CurrentSelectedType

        cboTypes.Text = CurrentSelectedType

        lstTypeHeight = lstTypesList.Height
        HeightStatusbar = Me.Height
        ' Keeps the form heights with and without the status bar, for showing and hiding the bar.
        HeightNoStatusbar = Me.Height - StatusBar.Height
        ' Adds up the Left offsets of the nested containers to place the design area in form
        ' coordinates. The inside and outside panel positions below add 2 more.
        panelLeft = pnlDesign.Left + pnlGroup.Left + pnlType.Left

        mDeclare.insidePanelLeft = InsidePanel_0.Left + panelLeft + 2
        mDeclare.outsidePanelLeft = OutsidePanel_0.Left + panelLeft + 2

        Stack_Ok = True
        ' SetControlArray has to run before any code that indexes the arrays or tiles, and
        ' SetupLevel reads InsidePanel_0.Bottom.
        SetControlArray()
        GetPanelSettings()
        SetupLevel()

        With lstTypesList
            .Items.Clear()
            .Refresh()
            Dim fl As String
            ' Dir with a pattern returns the first matching file name, and each Dir() call returns
            ' the next one, until it returns "" and the loop ends. Only bare file names are
            ' listed.
            fl = Dir(strTheProjectPath & "\*.pty", vbNormal)
            Do Until fl = ""
                .Items.Add(fl)
                fl = Dir()
                Application.DoEvents()
            Loop
        End With

        With mDeclare.cColor
            ' The color table starts at index 1, and FindTileColorLabel searches only entries 1 to
            ' 10.
            mDeclare.ColorColor(1) = .Color_1
            mDeclare.ColorColor(2) = .Color_2
            mDeclare.ColorColor(3) = .Color_3
            mDeclare.ColorColor(4) = .Color_4
            mDeclare.ColorColor(5) = .Color_5
            mDeclare.ColorColor(6) = .Color_6
            mDeclare.ColorColor(7) = .Color_7
            mDeclare.ColorColor(8) = .Color_8
            mDeclare.ColorColor(9) = .Color_9
            mDeclare.ColorColor(10) = .Color_10

            mDeclare.ColorText(1) = "FB1"
            mDeclare.ColorText(2) = "FB2"
            mDeclare.ColorText(3) = "FB3"
            mDeclare.ColorText(4) = "FB4"
            mDeclare.ColorText(5) = "FB5"
            mDeclare.ColorText(6) = "FB6"
            mDeclare.ColorText(7) = "FB7"
            mDeclare.ColorText(8) = "FB8"
            mDeclare.ColorText(9) = "FB9"
            mDeclare.ColorText(10) = "FB10"

        End With

        picStatusBarColor.BackColor = mDeclare.cColor.tileColorFabric

        cCursors.LoadCustomCursors()

        If mDeclare.PMRegistered = False Then
            DisableProjectPanel()
        Else
            EnableProjectPanel()
        End If

        TabG_5.Checked = True


        ' Loads the remembered type and then clears CurrentSelectedType so the name is used only
        ' once.
        If CurrentSelectedType <> "" Then
            Load_PTY(strTheProjectPath + "\" + CurrentSelectedType + ".pty")
            CurrentSelectedType = ""
        End If
        Timer.Enabled = True

        pnlDesign.Refresh()
    End Sub

    Private Sub SetPanelOptionLabel(ByVal I As Integer)
            lblFramePN(I).Text = cPanel(I).PartNumber
            pnlDesign.Refresh()
            mDeclare.Insidepanel(0).Refresh()
            mDeclare.Outsidepanel(0).Refresh()
    End Sub

    Private Sub AssignTilePartnumber(ByVal cnt As Integer)
            ' Tiles that are not placed keep their caption. A placed tile shows either its part
            ' number or its type text, depending on boolViewPartNumber.
            If mDeclare.cTile(cnt).Placed = True Then

                If boolViewPartNumber = True Then
                    mDeclare.cTile(cnt).Caption = mDeclare.cTile(cnt).PartNumber
                Else
                    mDeclare.cTile(cnt).Caption = mTileInfo.ConvertTileType_TT_STR(mDeclare.cTile(cnt).tType, BRASADEX.TileHeights.TH_0)
                End If
                mDeclare.cTile(cnt).Refresh()
            End If
    End Sub

End Class
