Partial Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPanelBuilder))
        Me.mnuPopupPanel = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.mnuCPanel = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuCatalogView_Panel = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator10 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuCRemoveTop = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuCRemoveAll = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuCClearAll = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuCMatch = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuCProperties = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuPopupTile = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.mnuTileColor = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuTileToDefault = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuDefaultToTile = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator12 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuEditColor = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuCatalogView_Tile = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuInsertTile = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuFullHeightTile = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuDeleteTile = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator11 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuTileProperties = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.pnlPartnumber0 = New System.Windows.Forms.Panel()
        Me.lblFrame0PN = New System.Windows.Forms.Label()
        Me.lblFrame0OPT = New System.Windows.Forms.PictureBox()
        Me.pnlPartnumber2 = New System.Windows.Forms.Panel()
        Me.lblFrame2OPT = New System.Windows.Forms.PictureBox()
        Me.lblFrame2PN = New System.Windows.Forms.Label()
        Me.pnlPartnumber1 = New System.Windows.Forms.Panel()
        Me.lblFrame1OPT = New System.Windows.Forms.PictureBox()
        Me.lblFrame1PN = New System.Windows.Forms.Label()
        Me.lblPanelTypeName = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.lblTopCap = New System.Windows.Forms.Label()
        Me.lblNumberOfStack = New System.Windows.Forms.Label()
        Me.TabG_12 = New System.Windows.Forms.RadioButton()
        Me.TabG_0 = New System.Windows.Forms.RadioButton()
        Me.TabG_6 = New System.Windows.Forms.RadioButton()
        Me.TabG_5 = New System.Windows.Forms.RadioButton()
        Me.TabG_9 = New System.Windows.Forms.RadioButton()
        Me.TabG_11 = New System.Windows.Forms.RadioButton()
        Me.TabG_7 = New System.Windows.Forms.RadioButton()
        Me.TabG_8 = New System.Windows.Forms.RadioButton()
        Me.TabG_3 = New System.Windows.Forms.RadioButton()
        Me.TabG_10 = New System.Windows.Forms.RadioButton()
        Me.TabG_4 = New System.Windows.Forms.RadioButton()
        Me.TabG_13 = New System.Windows.Forms.RadioButton()
        Me.tabG_14 = New System.Windows.Forms.RadioButton()
        Me.TabG_1 = New System.Windows.Forms.RadioButton()
        Me.TabG_2 = New System.Windows.Forms.RadioButton()
        Me.MarkOutside_9 = New System.Windows.Forms.Label()
        Me.MarkInside_9 = New System.Windows.Forms.Label()
        Me.Tab_Page4 = New System.Windows.Forms.TabControl()
        Me.TabPage17 = New System.Windows.Forms.TabPage()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TabPage18 = New System.Windows.Forms.TabPage()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.MnuToolBar = New System.Windows.Forms.ToolStrip()
        Me.btNew = New System.Windows.Forms.ToolStripButton()
        Me.btOpen = New System.Windows.Forms.ToolStripButton()
        Me.btSave = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator13 = New System.Windows.Forms.ToolStripSeparator()
        Me.btPrint = New System.Windows.Forms.ToolStripButton()
        Me.btPrintPreview = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator14 = New System.Windows.Forms.ToolStripSeparator()
        Me.btPN = New System.Windows.Forms.ToolStripButton()
        Me.btCatalogView = New System.Windows.Forms.ToolStripButton()
        Me.btGraphic = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator15 = New System.Windows.Forms.ToolStripSeparator()
        Me.btOnTop = New System.Windows.Forms.ToolStripButton()
        Me.btStatus = New System.Windows.Forms.ToolStripButton()
        Me.btToolTip = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator16 = New System.Windows.Forms.ToolStripSeparator()
        Me.btHelp = New System.Windows.Forms.ToolStripButton()
        Me.btExit = New System.Windows.Forms.ToolStripButton()
        Me.ProjectBrowser = New System.Windows.Forms.FolderBrowserDialog()
        Me.StatusBar = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel0 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel7 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel8 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.picStatusBarColor = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.mnuMain = New System.Windows.Forms.MenuStrip()
        Me.mnuFile = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuNew = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuOpen = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuSave = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuPrintPreview = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuPrint = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuClose = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuView = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuPN = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuGraphic = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuOnTop = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuStatusbar = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuShowTip = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator18 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuPath = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuOptions = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuSIFOptions = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuSIFTAG3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator17 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuSIFTag5SideLevel = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuSIFTag5Color = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuSIFTag4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuPanelOptions = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuRemoveTop = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuRemoveAll = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuClearAll = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuMatch = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuProperties = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuHelp = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuAbout = New System.Windows.Forms.ToolStripMenuItem()
        Me.Timer = New System.Windows.Forms.Timer(Me.components)
        Me.pnlGroup = New System.Windows.Forms.Panel()
        Me.Tab_Page11 = New System.Windows.Forms.TabControl()
        Me.TabPage20 = New System.Windows.Forms.TabPage()
        Me.Tab_Page14 = New System.Windows.Forms.TabControl()
        Me.TabPage12 = New System.Windows.Forms.TabPage()
        Me.Tab_Page13 = New System.Windows.Forms.TabControl()
        Me.TabPage22 = New System.Windows.Forms.TabPage()
        Me.pnlProperty = New System.Windows.Forms.FlowLayoutPanel()
        Me.Label112 = New System.Windows.Forms.Label()
        Me.cboTypes = New System.Windows.Forms.ComboBox()
        Me.Label113 = New System.Windows.Forms.Label()
        Me.txtPanelTypeDescription = New System.Windows.Forms.TextBox()
        Me.PanelTypeTooBar = New System.Windows.Forms.ToolStrip()
        Me.btnOpenPanelType = New System.Windows.Forms.ToolStripButton()
        Me.btnSavePanelType = New System.Windows.Forms.ToolStripButton()
        Me.btnPreviewPanelType = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.mnuDeleteType = New System.Windows.Forms.ToolStripButton()
        Me.mnuRefreshType = New System.Windows.Forms.ToolStripButton()
        Me.C1DockingTab = New C1.Win.C1Command.C1DockingTab()
        Me.c1dtpPanelTypes = New C1.Win.C1Command.C1DockingTabPage()
        Me.lstTypesList = New System.Windows.Forms.ListBox()
        Me.c1dtpProperties = New C1.Win.C1Command.C1DockingTabPage()
        Me.lblProperties = New System.Windows.Forms.Label()
        Me.PanelPropertyGrid = New System.Windows.Forms.PropertyGrid()
        Me.ToptrimPropertyGrid = New System.Windows.Forms.PropertyGrid()
        Me.PadPropertyGrid = New System.Windows.Forms.PropertyGrid()
        Me.FullHeightRawStacker = New System.Windows.Forms.TableLayoutPanel()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.Label79 = New System.Windows.Forms.Label()
        Me.Label80 = New System.Windows.Forms.Label()
        Me.Label82 = New System.Windows.Forms.Label()
        Me.Label83 = New System.Windows.Forms.Label()
        Me.Label84 = New System.Windows.Forms.Label()
        Me.PictureBox37 = New System.Windows.Forms.PictureBox()
        Me.Ex_AddFrame_5 = New System.Windows.Forms.PictureBox()
        Me.pnlDesign = New System.Windows.Forms.Panel()
        Me.pnlType = New System.Windows.Forms.Panel()
        Me.Insidepanel_raceway = New System.Windows.Forms.PictureBox()
        Me.pnlTopCap = New System.Windows.Forms.Panel()
        Me.picTopTrimOption = New System.Windows.Forms.PictureBox()
        Me.OutsidePanel_Raceway = New System.Windows.Forms.PictureBox()
        Me.pnlSideLabel = New System.Windows.Forms.Panel()
        Me.lblOutside = New System.Windows.Forms.Label()
        Me.lblInside = New System.Windows.Forms.Label()
        Me.OutsidePanel_0 = New System.Windows.Forms.Panel()
        Me.OutsideFiler0 = New System.Windows.Forms.Panel()
        Me.Label120 = New System.Windows.Forms.Label()
        Me.Label121 = New System.Windows.Forms.Label()
        Me.Label122 = New System.Windows.Forms.Label()
        Me.Label123 = New System.Windows.Forms.Label()
        Me.Label124 = New System.Windows.Forms.Label()
        Me.Label125 = New System.Windows.Forms.Label()
        Me.MarkOutside_0 = New System.Windows.Forms.Label()
        Me.MarkOutside_12 = New System.Windows.Forms.Label()
        Me.MarkOutside_11 = New System.Windows.Forms.Label()
        Me.MarkOutside_10 = New System.Windows.Forms.Label()
        Me.MarkOutside_8 = New System.Windows.Forms.Label()
        Me.MarkOutside_7 = New System.Windows.Forms.Label()
        Me.MarkOutside_6 = New System.Windows.Forms.Label()
        Me.MarkOutside_5 = New System.Windows.Forms.Label()
        Me.MarkOutside_4 = New System.Windows.Forms.Label()
        Me.MarkOutside_3 = New System.Windows.Forms.Label()
        Me.MarkOutside_2 = New System.Windows.Forms.Label()
        Me.MarkOutside_1 = New System.Windows.Forms.Label()
        Me.InsidePanel_0 = New System.Windows.Forms.Panel()
        Me.Insidefiler0 = New System.Windows.Forms.Panel()
        Me.Label119 = New System.Windows.Forms.Label()
        Me.Label118 = New System.Windows.Forms.Label()
        Me.Label117 = New System.Windows.Forms.Label()
        Me.Label116 = New System.Windows.Forms.Label()
        Me.Label115 = New System.Windows.Forms.Label()
        Me.Label114 = New System.Windows.Forms.Label()
        Me.MarkInside_0 = New System.Windows.Forms.Label()
        Me.MarkInside_12 = New System.Windows.Forms.Label()
        Me.MarkInside_11 = New System.Windows.Forms.Label()
        Me.MarkInside_10 = New System.Windows.Forms.Label()
        Me.MarkInside_8 = New System.Windows.Forms.Label()
        Me.MarkInside_7 = New System.Windows.Forms.Label()
        Me.MarkInside_6 = New System.Windows.Forms.Label()
        Me.MarkInside_4 = New System.Windows.Forms.Label()
        Me.MarkInside_5 = New System.Windows.Forms.Label()
        Me.MarkInside_3 = New System.Windows.Forms.Label()
        Me.MarkInside_1 = New System.Windows.Forms.Label()
        Me.MarkInside_2 = New System.Windows.Forms.Label()
        Me.OutsidePanel_1 = New System.Windows.Forms.Panel()
        Me.OutsideFiler1 = New System.Windows.Forms.Panel()
        Me.Label135 = New System.Windows.Forms.Label()
        Me.Label136 = New System.Windows.Forms.Label()
        Me.Label137 = New System.Windows.Forms.Label()
        Me.Label108 = New System.Windows.Forms.Label()
        Me.OutsideStackOn_0 = New System.Windows.Forms.Label()
        Me.OutsideStackOn_1 = New System.Windows.Forms.Label()
        Me.InsidePanel_1 = New System.Windows.Forms.Panel()
        Me.InsideFiler1 = New System.Windows.Forms.Panel()
        Me.Label132 = New System.Windows.Forms.Label()
        Me.Label133 = New System.Windows.Forms.Label()
        Me.Label134 = New System.Windows.Forms.Label()
        Me.Label109 = New System.Windows.Forms.Label()
        Me.InsideStackOn_0 = New System.Windows.Forms.Label()
        Me.InsideStackOn_1 = New System.Windows.Forms.Label()
        Me.InsidePanel_2 = New System.Windows.Forms.Panel()
        Me.InsideFiler2 = New System.Windows.Forms.Panel()
        Me.Label126 = New System.Windows.Forms.Label()
        Me.Label128 = New System.Windows.Forms.Label()
        Me.Label129 = New System.Windows.Forms.Label()
        Me.Label111 = New System.Windows.Forms.Label()
        Me.InsideStackOn_3 = New System.Windows.Forms.Label()
        Me.InsideStackOn_2 = New System.Windows.Forms.Label()
        Me.OutsidePanel_2 = New System.Windows.Forms.Panel()
        Me.OutsideFiler2 = New System.Windows.Forms.Panel()
        Me.Label127 = New System.Windows.Forms.Label()
        Me.Label130 = New System.Windows.Forms.Label()
        Me.Label131 = New System.Windows.Forms.Label()
        Me.Label110 = New System.Windows.Forms.Label()
        Me.OutsideStackOn_2 = New System.Windows.Forms.Label()
        Me.OutsideStackOn_3 = New System.Windows.Forms.Label()
        Me.picHeightBox = New System.Windows.Forms.Panel()
        Me.lblStackHeight = New System.Windows.Forms.Label()
        Me.lblBaseHeight = New System.Windows.Forms.Label()
        Me.LabelStackHeight = New System.Windows.Forms.Label()
        Me.LabelBaseHeight = New System.Windows.Forms.Label()
        Me.lblTotalHeight = New System.Windows.Forms.Label()
        Me.LabelTotalHeight = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Tab_Page3 = New System.Windows.Forms.TabControl()
        Me.TabPage15 = New System.Windows.Forms.TabPage()
        Me.Tab_Page7 = New System.Windows.Forms.TabControl()
        Me.TabPage9 = New System.Windows.Forms.TabPage()
        Me.Tab_Page9 = New System.Windows.Forms.TabControl()
        Me.TabPage7 = New System.Windows.Forms.TabPage()
        Me.Tab_Page8 = New System.Windows.Forms.TabControl()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.Tab_Page2 = New System.Windows.Forms.TabControl()
        Me.TabPage16 = New System.Windows.Forms.TabPage()
        Me.Tab_Page6 = New System.Windows.Forms.TabControl()
        Me.TabPage13 = New System.Windows.Forms.TabPage()
        Me.SystemStracker = New System.Windows.Forms.TableLayoutPanel()
        Me.Ex_Stacker1 = New System.Windows.Forms.PictureBox()
        Me.Ex_Stacker2 = New System.Windows.Forms.PictureBox()
        Me.Ex_Stacker3 = New System.Windows.Forms.PictureBox()
        Me.lblStackNumber_1 = New System.Windows.Forms.Label()
        Me.lblStackNumber_2 = New System.Windows.Forms.Label()
        Me.lblStackNumber_3 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.RawStacker = New System.Windows.Forms.TableLayoutPanel()
        Me.Ex_Stacker7 = New System.Windows.Forms.PictureBox()
        Me.Ex_Stacker8 = New System.Windows.Forms.PictureBox()
        Me.Ex_Stacker9 = New System.Windows.Forms.PictureBox()
        Me.lblStackNumber_7 = New System.Windows.Forms.Label()
        Me.lblStackNumber_8 = New System.Windows.Forms.Label()
        Me.lblStackNumber_9 = New System.Windows.Forms.Label()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.FillerStacker = New System.Windows.Forms.TableLayoutPanel()
        Me.Ex_Stacker4 = New System.Windows.Forms.PictureBox()
        Me.Ex_Stacker5 = New System.Windows.Forms.PictureBox()
        Me.Ex_Stacker6 = New System.Windows.Forms.PictureBox()
        Me.lblStackNumber_4 = New System.Windows.Forms.Label()
        Me.lblStackNumber_5 = New System.Windows.Forms.Label()
        Me.lblStackNumber_6 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.FullHeightFillerStacker = New System.Windows.Forms.TableLayoutPanel()
        Me.Ex_Stacker12 = New System.Windows.Forms.PictureBox()
        Me.Ex_Stacker13 = New System.Windows.Forms.PictureBox()
        Me.lblStackNumber_12 = New System.Windows.Forms.Label()
        Me.lblStackNumber_13 = New System.Windows.Forms.Label()
        Me.Label86 = New System.Windows.Forms.Label()
        Me.Label87 = New System.Windows.Forms.Label()
        Me.Label89 = New System.Windows.Forms.Label()
        Me.Label90 = New System.Windows.Forms.Label()
        Me.Label91 = New System.Windows.Forms.Label()
        Me.FullHeightSystemStacker = New System.Windows.Forms.TableLayoutPanel()
        Me.Ex_Stacker10 = New System.Windows.Forms.PictureBox()
        Me.Ex_Stacker11 = New System.Windows.Forms.PictureBox()
        Me.lblStackNumber_10 = New System.Windows.Forms.Label()
        Me.lblStackNumber_11 = New System.Windows.Forms.Label()
        Me.Label93 = New System.Windows.Forms.Label()
        Me.Label94 = New System.Windows.Forms.Label()
        Me.Label96 = New System.Windows.Forms.Label()
        Me.Label97 = New System.Windows.Forms.Label()
        Me.Label98 = New System.Windows.Forms.Label()
        Me.Tab_Page0 = New System.Windows.Forms.TabControl()
        Me.TabPage_systemDoor = New System.Windows.Forms.TabPage()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Ex_Door = New System.Windows.Forms.PictureBox()
        Me.TabPage_fullHeightDoor = New System.Windows.Forms.TabPage()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Ex_FullHeightDoor = New System.Windows.Forms.PictureBox()
        Me.TabPage_SlidingDoor = New System.Windows.Forms.TabPage()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Ex_SlidingDoorR = New System.Windows.Forms.PictureBox()
        Me.Ex_SlidingDoorL = New System.Windows.Forms.PictureBox()
        Me.Tab_Page5 = New System.Windows.Forms.TabControl()
        Me.TabPage_systemFrame = New System.Windows.Forms.TabPage()
        Me.Ex_SSBaseFrame_8 = New System.Windows.Forms.PictureBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Ex_SSBaseFrame_6 = New System.Windows.Forms.PictureBox()
        Me.Ex_SSBaseFrame_7 = New System.Windows.Forms.PictureBox()
        Me.Ex_SSBaseFrame_5 = New System.Windows.Forms.PictureBox()
        Me.Label144 = New System.Windows.Forms.Label()
        Me.Label146 = New System.Windows.Forms.Label()
        Me.Label147 = New System.Windows.Forms.Label()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.Ex_SSBaseFrame_3 = New System.Windows.Forms.PictureBox()
        Me.Ex_SSBaseFrame_4 = New System.Windows.Forms.PictureBox()
        Me.Ex_SSBaseFrame_0 = New System.Windows.Forms.PictureBox()
        Me.Ex_SSBaseFrame_1 = New System.Windows.Forms.PictureBox()
        Me.Ex_SSBaseFrame_2 = New System.Windows.Forms.PictureBox()
        Me._lblComm_20 = New System.Windows.Forms.Label()
        Me._lblComm_17 = New System.Windows.Forms.Label()
        Me._lblComm_18 = New System.Windows.Forms.Label()
        Me._lblComm_19 = New System.Windows.Forms.Label()
        Me._lblComm_3 = New System.Windows.Forms.Label()
        Me.TabPage_FillerFrame = New System.Windows.Forms.TabPage()
        Me.Ex_FBaseFrame8 = New System.Windows.Forms.PictureBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Ex_FBaseFrame6 = New System.Windows.Forms.PictureBox()
        Me.Ex_FBaseFrame7 = New System.Windows.Forms.PictureBox()
        Me.Ex_FBaseFrame5 = New System.Windows.Forms.PictureBox()
        Me.Ex_FBaseFrame3 = New System.Windows.Forms.PictureBox()
        Me.Ex_FBaseFrame4 = New System.Windows.Forms.PictureBox()
        Me.Ex_FBaseFrame0 = New System.Windows.Forms.PictureBox()
        Me.Ex_FBaseFrame1 = New System.Windows.Forms.PictureBox()
        Me.Ex_FBaseFrame2 = New System.Windows.Forms.PictureBox()
        Me.TabPage_RawFrame = New System.Windows.Forms.TabPage()
        Me.Ex_RawFrame8 = New System.Windows.Forms.PictureBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Ex_RawFrame6 = New System.Windows.Forms.PictureBox()
        Me.Ex_RawFrame7 = New System.Windows.Forms.PictureBox()
        Me.Ex_RawFrame5 = New System.Windows.Forms.PictureBox()
        Me.Ex_RawFrame3 = New System.Windows.Forms.PictureBox()
        Me.Ex_RawFrame4 = New System.Windows.Forms.PictureBox()
        Me.Ex_RawFrame0 = New System.Windows.Forms.PictureBox()
        Me.Ex_RawFrame1 = New System.Windows.Forms.PictureBox()
        Me.Ex_RawFrame2 = New System.Windows.Forms.PictureBox()
        Me.TabPage_FullheightFrame = New System.Windows.Forms.TabPage()
        Me.Ex_FHSFrame8 = New System.Windows.Forms.PictureBox()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label152 = New System.Windows.Forms.Label()
        Me.Label153 = New System.Windows.Forms.Label()
        Me.Label156 = New System.Windows.Forms.Label()
        Me.Ex_FHFFrame8 = New System.Windows.Forms.PictureBox()
        Me.Tab_Page10 = New System.Windows.Forms.TabControl()
        Me.TabPage14 = New System.Windows.Forms.TabPage()
        Me.Tab_Page1 = New System.Windows.Forms.TabControl()
        Me.TabPage8 = New System.Windows.Forms.TabPage()
        Me.Tab_Page12 = New System.Windows.Forms.TabControl()
        Me.TabPage19 = New System.Windows.Forms.TabPage()
        Me.Ex_Veneer36 = New BRASADEX()
        Me.Ex_Veneer30 = New BRASADEX()
        Me.Ex_Veneer24 = New BRASADEX()
        Me.Ex_Veneer18 = New BRASADEX()
        Me.Ex_Veneer12 = New BRASADEX()
        Me.Ex_Veneer6 = New BRASADEX()
        Me.Ex_Passage36 = New BRASADEX()
        Me.Ex_Passage30 = New BRASADEX()
        Me.Ex_Passage24 = New BRASADEX()
        Me.Ex_Passage18 = New BRASADEX()
        Me.Ex_Passage12 = New BRASADEX()
        Me.Marker36 = New BRASADEX()
        Me.Marker30 = New BRASADEX()
        Me.Marker24 = New BRASADEX()
        Me.Ex_FabricFiller36 = New BRASADEX()
        Me.Ex_FabricFiller30 = New BRASADEX()
        Me.Ex_FabricFiller24 = New BRASADEX()
        Me.Ex_FabricFiller18 = New BRASADEX()
        Me.Ex_FabricFiller12 = New BRASADEX()
        Me.Ex_FabricFiller6 = New BRASADEX()
        Me.ex_Acoustic36 = New BRASADEX()
        Me.ex_Acoustic30 = New BRASADEX()
        Me.ex_Acoustic24 = New BRASADEX()
        Me.ex_Acoustic18 = New BRASADEX()
        Me.ex_Acoustic12 = New BRASADEX()
        Me.ex_Acoustic6 = New BRASADEX()
        Me.Ex_PerforatedSteel36 = New BRASADEX()
        Me.Ex_PerforatedSteel30 = New BRASADEX()
        Me.Ex_PerforatedSteel24 = New BRASADEX()
        Me.ex_Metal6 = New BRASADEX()
        Me.Ex_PowerAccess_PPB = New BRASADEX()
        Me.Ex_PowerAccess_NPPB = New BRASADEX()
        Me.Ex_BlankPowerData = New BRASADEX()
        Me.Ex_PowerData_PPB = New BRASADEX()
        Me.Ex_PowerData_NPPB = New BRASADEX()
        Me.Ex_Window36 = New BRASADEX()
        Me.Ex_Window30 = New BRASADEX()
        Me.Ex_Window24 = New BRASADEX()
        Me.Ex_Window18 = New BRASADEX()
        Me.Ex_Window12 = New BRASADEX()
        Me.Ex_Tackable36 = New BRASADEX()
        Me.Ex_Tackable30 = New BRASADEX()
        Me.Ex_Tackable24 = New BRASADEX()
        Me.Ex_Tackable18 = New BRASADEX()
        Me.Ex_Tackable12 = New BRASADEX()
        Me.Ex_Tackable6 = New BRASADEX()
        Me.Ex_Special36 = New BRASADEX()
        Me.Ex_Special30 = New BRASADEX()
        Me.Ex_Special24 = New BRASADEX()
        Me.Ex_Special18 = New BRASADEX()
        Me.Ex_Special12 = New BRASADEX()
        Me.Ex_Special6 = New BRASADEX()
        Me.Ex_Laminate36 = New BRASADEX()
        Me.Ex_Laminate30 = New BRASADEX()
        Me.Ex_Laminate24 = New BRASADEX()
        Me.Ex_Laminate18 = New BRASADEX()
        Me.Ex_Laminate12 = New BRASADEX()
        Me.Ex_Laminate6 = New BRASADEX()
        Me.mnuPopupPanel.SuspendLayout()
        Me.mnuPopupTile.SuspendLayout()
        Me.pnlPartnumber0.SuspendLayout()
        CType(Me.lblFrame0OPT, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlPartnumber2.SuspendLayout()
        CType(Me.lblFrame2OPT, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlPartnumber1.SuspendLayout()
        CType(Me.lblFrame1OPT, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tab_Page4.SuspendLayout()
        Me.TabPage17.SuspendLayout()
        Me.TabPage18.SuspendLayout()
        Me.MnuToolBar.SuspendLayout()
        Me.StatusBar.SuspendLayout()
        Me.mnuMain.SuspendLayout()
        Me.pnlGroup.SuspendLayout()
        Me.Tab_Page11.SuspendLayout()
        Me.TabPage20.SuspendLayout()
        Me.Tab_Page14.SuspendLayout()
        Me.TabPage12.SuspendLayout()
        Me.Tab_Page13.SuspendLayout()
        Me.TabPage22.SuspendLayout()
        Me.pnlProperty.SuspendLayout()
        Me.PanelTypeTooBar.SuspendLayout()
        CType(Me.C1DockingTab, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.C1DockingTab.SuspendLayout()
        Me.c1dtpPanelTypes.SuspendLayout()
        Me.c1dtpProperties.SuspendLayout()
        Me.FullHeightRawStacker.SuspendLayout()
        CType(Me.PictureBox37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_AddFrame_5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlDesign.SuspendLayout()
        Me.pnlType.SuspendLayout()
        CType(Me.Insidepanel_raceway, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlTopCap.SuspendLayout()
        CType(Me.picTopTrimOption, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OutsidePanel_Raceway, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlSideLabel.SuspendLayout()
        Me.OutsidePanel_0.SuspendLayout()
        Me.OutsideFiler0.SuspendLayout()
        Me.InsidePanel_0.SuspendLayout()
        Me.Insidefiler0.SuspendLayout()
        Me.OutsidePanel_1.SuspendLayout()
        Me.OutsideFiler1.SuspendLayout()
        Me.InsidePanel_1.SuspendLayout()
        Me.InsideFiler1.SuspendLayout()
        Me.InsidePanel_2.SuspendLayout()
        Me.InsideFiler2.SuspendLayout()
        Me.OutsidePanel_2.SuspendLayout()
        Me.OutsideFiler2.SuspendLayout()
        Me.picHeightBox.SuspendLayout()
        Me.Tab_Page3.SuspendLayout()
        Me.TabPage15.SuspendLayout()
        Me.Tab_Page7.SuspendLayout()
        Me.TabPage9.SuspendLayout()
        Me.Tab_Page9.SuspendLayout()
        Me.TabPage7.SuspendLayout()
        Me.Tab_Page8.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.Tab_Page2.SuspendLayout()
        Me.TabPage16.SuspendLayout()
        Me.Tab_Page6.SuspendLayout()
        Me.TabPage13.SuspendLayout()
        Me.SystemStracker.SuspendLayout()
        CType(Me.Ex_Stacker1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Stacker2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Stacker3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RawStacker.SuspendLayout()
        CType(Me.Ex_Stacker7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Stacker8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Stacker9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FillerStacker.SuspendLayout()
        CType(Me.Ex_Stacker4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Stacker5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Stacker6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FullHeightFillerStacker.SuspendLayout()
        CType(Me.Ex_Stacker12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Stacker13, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FullHeightSystemStacker.SuspendLayout()
        CType(Me.Ex_Stacker10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Stacker11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tab_Page0.SuspendLayout()
        Me.TabPage_systemDoor.SuspendLayout()
        CType(Me.Ex_Door, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage_fullHeightDoor.SuspendLayout()
        CType(Me.Ex_FullHeightDoor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage_SlidingDoor.SuspendLayout()
        CType(Me.Ex_SlidingDoorR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_SlidingDoorL, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tab_Page5.SuspendLayout()
        Me.TabPage_systemFrame.SuspendLayout()
        CType(Me.Ex_SSBaseFrame_8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_SSBaseFrame_6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_SSBaseFrame_7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_SSBaseFrame_5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_SSBaseFrame_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_SSBaseFrame_4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_SSBaseFrame_0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_SSBaseFrame_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_SSBaseFrame_2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage_FillerFrame.SuspendLayout()
        CType(Me.Ex_FBaseFrame8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_FBaseFrame6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_FBaseFrame7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_FBaseFrame5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_FBaseFrame3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_FBaseFrame4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_FBaseFrame0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_FBaseFrame1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_FBaseFrame2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage_RawFrame.SuspendLayout()
        CType(Me.Ex_RawFrame8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_RawFrame6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_RawFrame7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_RawFrame5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_RawFrame3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_RawFrame4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_RawFrame0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_RawFrame1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_RawFrame2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage_FullheightFrame.SuspendLayout()
        CType(Me.Ex_FHSFrame8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_FHFFrame8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tab_Page10.SuspendLayout()
        Me.TabPage14.SuspendLayout()
        Me.Tab_Page1.SuspendLayout()
        Me.TabPage8.SuspendLayout()
        Me.Tab_Page12.SuspendLayout()
        Me.TabPage19.SuspendLayout()
        Me.SuspendLayout()
        '
        'mnuPopupPanel
        '
        Me.mnuPopupPanel.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuCPanel, Me.mnuCatalogView_Panel, Me.ToolStripSeparator10, Me.mnuCRemoveTop, Me.mnuCRemoveAll, Me.mnuCClearAll, Me.ToolStripSeparator8, Me.mnuCMatch, Me.ToolStripSeparator9, Me.mnuCProperties})
        Me.mnuPopupPanel.Name = "mnuPopupPanel"
        Me.mnuPopupPanel.Size = New System.Drawing.Size(201, 176)
        '
        'mnuCPanel
        '
        Me.mnuCPanel.Image = CType(resources.GetObject("mnuCPanel.Image"), System.Drawing.Image)
        Me.mnuCPanel.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuCPanel.Name = "mnuCPanel"
        Me.mnuCPanel.Size = New System.Drawing.Size(200, 22)
        Me.mnuCPanel.Text = "Panel Options"
        Me.mnuCPanel.Visible = False
        '
        'mnuCatalogView_Panel
        '
        Me.mnuCatalogView_Panel.Image = CType(resources.GetObject("mnuCatalogView_Panel.Image"), System.Drawing.Image)
        Me.mnuCatalogView_Panel.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuCatalogView_Panel.Name = "mnuCatalogView_Panel"
        Me.mnuCatalogView_Panel.Size = New System.Drawing.Size(200, 22)
        Me.mnuCatalogView_Panel.Text = "Catalog View"
        Me.mnuCatalogView_Panel.ToolTipText = "select options from catalog"
        '
        'ToolStripSeparator10
        '
        Me.ToolStripSeparator10.Name = "ToolStripSeparator10"
        Me.ToolStripSeparator10.Size = New System.Drawing.Size(197, 6)
        '
        'mnuCRemoveTop
        '
        Me.mnuCRemoveTop.Image = CType(resources.GetObject("mnuCRemoveTop.Image"), System.Drawing.Image)
        Me.mnuCRemoveTop.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuCRemoveTop.Name = "mnuCRemoveTop"
        Me.mnuCRemoveTop.Size = New System.Drawing.Size(200, 22)
        Me.mnuCRemoveTop.Text = "Remove Top Stacker"
        '
        'mnuCRemoveAll
        '
        Me.mnuCRemoveAll.Image = CType(resources.GetObject("mnuCRemoveAll.Image"), System.Drawing.Image)
        Me.mnuCRemoveAll.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuCRemoveAll.Name = "mnuCRemoveAll"
        Me.mnuCRemoveAll.Size = New System.Drawing.Size(200, 22)
        Me.mnuCRemoveAll.Text = "Remove All Stacker"
        '
        'mnuCClearAll
        '
        Me.mnuCClearAll.Image = CType(resources.GetObject("mnuCClearAll.Image"), System.Drawing.Image)
        Me.mnuCClearAll.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuCClearAll.Name = "mnuCClearAll"
        Me.mnuCClearAll.Size = New System.Drawing.Size(200, 22)
        Me.mnuCClearAll.Text = "Clear All Tiles"
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(197, 6)
        '
        'mnuCMatch
        '
        Me.mnuCMatch.Image = CType(resources.GetObject("mnuCMatch.Image"), System.Drawing.Image)
        Me.mnuCMatch.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuCMatch.Name = "mnuCMatch"
        Me.mnuCMatch.Size = New System.Drawing.Size(200, 22)
        Me.mnuCMatch.Text = "Match Inside to Outside"
        '
        'ToolStripSeparator9
        '
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        Me.ToolStripSeparator9.Size = New System.Drawing.Size(197, 6)
        '
        'mnuCProperties
        '
        Me.mnuCProperties.Image = CType(resources.GetObject("mnuCProperties.Image"), System.Drawing.Image)
        Me.mnuCProperties.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuCProperties.Name = "mnuCProperties"
        Me.mnuCProperties.Size = New System.Drawing.Size(200, 22)
        Me.mnuCProperties.Text = "Properties"
        '
        'mnuPopupTile
        '
        Me.mnuPopupTile.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuTileColor, Me.mnuCatalogView_Tile, Me.mnuInsertTile, Me.mnuFullHeightTile, Me.mnuDeleteTile, Me.ToolStripSeparator11, Me.mnuTileProperties})
        Me.mnuPopupTile.Name = "mnuPopupTile"
        Me.mnuPopupTile.Size = New System.Drawing.Size(157, 142)
        '
        'mnuTileColor
        '
        Me.mnuTileColor.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuTileToDefault, Me.mnuDefaultToTile, Me.ToolStripSeparator12, Me.mnuEditColor})
        Me.mnuTileColor.Image = CType(resources.GetObject("mnuTileColor.Image"), System.Drawing.Image)
        Me.mnuTileColor.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuTileColor.Name = "mnuTileColor"
        Me.mnuTileColor.Size = New System.Drawing.Size(156, 22)
        Me.mnuTileColor.Text = "Tile Color"
        '
        'mnuTileToDefault
        '
        Me.mnuTileToDefault.Image = CType(resources.GetObject("mnuTileToDefault.Image"), System.Drawing.Image)
        Me.mnuTileToDefault.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuTileToDefault.Name = "mnuTileToDefault"
        Me.mnuTileToDefault.Size = New System.Drawing.Size(199, 22)
        Me.mnuTileToDefault.Text = "Set Tile to Default Color"
        '
        'mnuDefaultToTile
        '
        Me.mnuDefaultToTile.Image = CType(resources.GetObject("mnuDefaultToTile.Image"), System.Drawing.Image)
        Me.mnuDefaultToTile.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuDefaultToTile.Name = "mnuDefaultToTile"
        Me.mnuDefaultToTile.Size = New System.Drawing.Size(199, 22)
        Me.mnuDefaultToTile.Text = "Set Default to Tile Color"
        '
        'ToolStripSeparator12
        '
        Me.ToolStripSeparator12.Name = "ToolStripSeparator12"
        Me.ToolStripSeparator12.Size = New System.Drawing.Size(196, 6)
        '
        'mnuEditColor
        '
        Me.mnuEditColor.Image = CType(resources.GetObject("mnuEditColor.Image"), System.Drawing.Image)
        Me.mnuEditColor.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuEditColor.Name = "mnuEditColor"
        Me.mnuEditColor.Size = New System.Drawing.Size(199, 22)
        Me.mnuEditColor.Text = "Edit Color"
        '
        'mnuCatalogView_Tile
        '
        Me.mnuCatalogView_Tile.Image = CType(resources.GetObject("mnuCatalogView_Tile.Image"), System.Drawing.Image)
        Me.mnuCatalogView_Tile.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuCatalogView_Tile.Name = "mnuCatalogView_Tile"
        Me.mnuCatalogView_Tile.Size = New System.Drawing.Size(156, 22)
        Me.mnuCatalogView_Tile.Text = "Catalog View"
        '
        'mnuInsertTile
        '
        Me.mnuInsertTile.Image = CType(resources.GetObject("mnuInsertTile.Image"), System.Drawing.Image)
        Me.mnuInsertTile.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuInsertTile.Name = "mnuInsertTile"
        Me.mnuInsertTile.Size = New System.Drawing.Size(156, 22)
        Me.mnuInsertTile.Text = "Insert Tile"
        Me.mnuInsertTile.Visible = False
        '
        'mnuFullHeightTile
        '
        Me.mnuFullHeightTile.Name = "mnuFullHeightTile"
        Me.mnuFullHeightTile.Size = New System.Drawing.Size(156, 22)
        Me.mnuFullHeightTile.Text = "Full-Height Tile"
        '
        'mnuDeleteTile
        '
        Me.mnuDeleteTile.Image = CType(resources.GetObject("mnuDeleteTile.Image"), System.Drawing.Image)
        Me.mnuDeleteTile.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuDeleteTile.Name = "mnuDeleteTile"
        Me.mnuDeleteTile.Size = New System.Drawing.Size(156, 22)
        Me.mnuDeleteTile.Text = "Delete Tile"
        '
        'ToolStripSeparator11
        '
        Me.ToolStripSeparator11.Name = "ToolStripSeparator11"
        Me.ToolStripSeparator11.Size = New System.Drawing.Size(153, 6)
        '
        'mnuTileProperties
        '
        Me.mnuTileProperties.Image = CType(resources.GetObject("mnuTileProperties.Image"), System.Drawing.Image)
        Me.mnuTileProperties.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuTileProperties.Name = "mnuTileProperties"
        Me.mnuTileProperties.Size = New System.Drawing.Size(156, 22)
        Me.mnuTileProperties.Text = "Properties"
        '
        'ToolTip
        '
        Me.ToolTip.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        '
        'pnlPartnumber0
        '
        Me.pnlPartnumber0.ContextMenuStrip = Me.mnuPopupPanel
        Me.pnlPartnumber0.Controls.Add(Me.lblFrame0PN)
        Me.pnlPartnumber0.Controls.Add(Me.lblFrame0OPT)
        Me.pnlPartnumber0.Location = New System.Drawing.Point(272, 326)
        Me.pnlPartnumber0.Name = "pnlPartnumber0"
        Me.pnlPartnumber0.Size = New System.Drawing.Size(90, 13)
        Me.pnlPartnumber0.TabIndex = 170
        Me.pnlPartnumber0.Tag = "0"
        Me.ToolTip.SetToolTip(Me.pnlPartnumber0, "Base Frame Part Number")
        Me.pnlPartnumber0.Visible = False
        '
        'lblFrame0PN
        '
        Me.lblFrame0PN.AutoSize = True
        Me.lblFrame0PN.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFrame0PN.ForeColor = System.Drawing.Color.Black
        Me.lblFrame0PN.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblFrame0PN.Location = New System.Drawing.Point(0, 0)
        Me.lblFrame0PN.Name = "lblFrame0PN"
        Me.lblFrame0PN.Size = New System.Drawing.Size(27, 12)
        Me.lblFrame0PN.TabIndex = 167
        Me.lblFrame0PN.Tag = "0"
        Me.lblFrame0PN.Text = "None"
        Me.ToolTip.SetToolTip(Me.lblFrame0PN, "Base Frame Part Number")
        '
        'lblFrame0OPT
        '
        Me.lblFrame0OPT.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblFrame0OPT.ContextMenuStrip = Me.mnuPopupPanel
        Me.lblFrame0OPT.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblFrame0OPT.Image = CType(resources.GetObject("lblFrame0OPT.Image"), System.Drawing.Image)
        Me.lblFrame0OPT.Location = New System.Drawing.Point(80, 0)
        Me.lblFrame0OPT.Name = "lblFrame0OPT"
        Me.lblFrame0OPT.Size = New System.Drawing.Size(10, 10)
        Me.lblFrame0OPT.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.lblFrame0OPT.TabIndex = 169
        Me.lblFrame0OPT.TabStop = False
        Me.lblFrame0OPT.Tag = "0"
        '
        'pnlPartnumber2
        '
        Me.pnlPartnumber2.ContextMenuStrip = Me.mnuPopupPanel
        Me.pnlPartnumber2.Controls.Add(Me.lblFrame2OPT)
        Me.pnlPartnumber2.Controls.Add(Me.lblFrame2PN)
        Me.pnlPartnumber2.Location = New System.Drawing.Point(272, 202)
        Me.pnlPartnumber2.Name = "pnlPartnumber2"
        Me.pnlPartnumber2.Size = New System.Drawing.Size(90, 13)
        Me.pnlPartnumber2.TabIndex = 172
        Me.pnlPartnumber2.Tag = "2"
        Me.ToolTip.SetToolTip(Me.pnlPartnumber2, "Stacking Frame Part Number")
        Me.pnlPartnumber2.Visible = False
        '
        'lblFrame2OPT
        '
        Me.lblFrame2OPT.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblFrame2OPT.ContextMenuStrip = Me.mnuPopupPanel
        Me.lblFrame2OPT.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblFrame2OPT.Image = CType(resources.GetObject("lblFrame2OPT.Image"), System.Drawing.Image)
        Me.lblFrame2OPT.Location = New System.Drawing.Point(80, 0)
        Me.lblFrame2OPT.Name = "lblFrame2OPT"
        Me.lblFrame2OPT.Size = New System.Drawing.Size(10, 10)
        Me.lblFrame2OPT.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.lblFrame2OPT.TabIndex = 163
        Me.lblFrame2OPT.TabStop = False
        Me.lblFrame2OPT.Tag = "2"
        '
        'lblFrame2PN
        '
        Me.lblFrame2PN.AutoSize = True
        Me.lblFrame2PN.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFrame2PN.ForeColor = System.Drawing.Color.Black
        Me.lblFrame2PN.Location = New System.Drawing.Point(0, 0)
        Me.lblFrame2PN.Name = "lblFrame2PN"
        Me.lblFrame2PN.Size = New System.Drawing.Size(72, 12)
        Me.lblFrame2PN.TabIndex = 161
        Me.lblFrame2PN.Tag = "2"
        Me.lblFrame2PN.Text = "Standard Frame"
        Me.ToolTip.SetToolTip(Me.lblFrame2PN, "Stacking Frame Part Number")
        '
        'pnlPartnumber1
        '
        Me.pnlPartnumber1.ContextMenuStrip = Me.mnuPopupPanel
        Me.pnlPartnumber1.Controls.Add(Me.lblFrame1OPT)
        Me.pnlPartnumber1.Controls.Add(Me.lblFrame1PN)
        Me.pnlPartnumber1.Location = New System.Drawing.Point(272, 241)
        Me.pnlPartnumber1.Name = "pnlPartnumber1"
        Me.pnlPartnumber1.Size = New System.Drawing.Size(90, 13)
        Me.pnlPartnumber1.TabIndex = 171
        Me.pnlPartnumber1.Tag = "1"
        Me.ToolTip.SetToolTip(Me.pnlPartnumber1, "Stacking Frame Part Number")
        Me.pnlPartnumber1.Visible = False
        '
        'lblFrame1OPT
        '
        Me.lblFrame1OPT.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblFrame1OPT.ContextMenuStrip = Me.mnuPopupPanel
        Me.lblFrame1OPT.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblFrame1OPT.Image = CType(resources.GetObject("lblFrame1OPT.Image"), System.Drawing.Image)
        Me.lblFrame1OPT.Location = New System.Drawing.Point(80, 0)
        Me.lblFrame1OPT.Name = "lblFrame1OPT"
        Me.lblFrame1OPT.Size = New System.Drawing.Size(10, 10)
        Me.lblFrame1OPT.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.lblFrame1OPT.TabIndex = 166
        Me.lblFrame1OPT.TabStop = False
        Me.lblFrame1OPT.Tag = "1"
        '
        'lblFrame1PN
        '
        Me.lblFrame1PN.AutoSize = True
        Me.lblFrame1PN.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFrame1PN.ForeColor = System.Drawing.Color.Black
        Me.lblFrame1PN.Location = New System.Drawing.Point(0, 0)
        Me.lblFrame1PN.Name = "lblFrame1PN"
        Me.lblFrame1PN.Size = New System.Drawing.Size(27, 12)
        Me.lblFrame1PN.TabIndex = 164
        Me.lblFrame1PN.Tag = "1"
        Me.lblFrame1PN.Text = "None"
        Me.ToolTip.SetToolTip(Me.lblFrame1PN, "Stacking Frame Part Number")
        '
        'lblPanelTypeName
        '
        Me.lblPanelTypeName.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPanelTypeName.ForeColor = System.Drawing.Color.Black
        Me.lblPanelTypeName.Location = New System.Drawing.Point(1, 40)
        Me.lblPanelTypeName.Name = "lblPanelTypeName"
        Me.lblPanelTypeName.Size = New System.Drawing.Size(360, 14)
        Me.lblPanelTypeName.TabIndex = 173
        Me.lblPanelTypeName.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.lblPanelTypeName, "Panel Type Name")
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.ForeColor = System.Drawing.Color.Black
        Me.Label52.Location = New System.Drawing.Point(2, 1)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(40, 12)
        Me.Label52.TabIndex = 162
        Me.Label52.Text = "Top Trim"
        Me.ToolTip.SetToolTip(Me.Label52, "Top Trim")
        '
        'lblTopCap
        '
        Me.lblTopCap.AutoSize = True
        Me.lblTopCap.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTopCap.ForeColor = System.Drawing.Color.Fuchsia
        Me.lblTopCap.Location = New System.Drawing.Point(68, 1)
        Me.lblTopCap.Name = "lblTopCap"
        Me.lblTopCap.Size = New System.Drawing.Size(27, 12)
        Me.lblTopCap.TabIndex = 161
        Me.lblTopCap.Text = "None"
        Me.ToolTip.SetToolTip(Me.lblTopCap, "Top Trim Part Number")
        '
        'lblNumberOfStack
        '
        Me.lblNumberOfStack.AutoSize = True
        Me.lblNumberOfStack.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNumberOfStack.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblNumberOfStack.Location = New System.Drawing.Point(337, 6)
        Me.lblNumberOfStack.Name = "lblNumberOfStack"
        Me.lblNumberOfStack.Size = New System.Drawing.Size(21, 14)
        Me.lblNumberOfStack.TabIndex = 30
        Me.lblNumberOfStack.Text = "(0)"
        Me.ToolTip.SetToolTip(Me.lblNumberOfStack, "Number of Add-On ")
        '
        'TabG_12
        '
        Me.TabG_12.Appearance = System.Windows.Forms.Appearance.Button
        Me.TabG_12.BackgroundImage = CType(resources.GetObject("TabG_12.BackgroundImage"), System.Drawing.Image)
        Me.TabG_12.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.TabG_12.FlatAppearance.BorderColor = System.Drawing.Color.Purple
        Me.TabG_12.FlatAppearance.BorderSize = 3
        Me.TabG_12.Location = New System.Drawing.Point(541, 30)
        Me.TabG_12.Name = "TabG_12"
        Me.TabG_12.Size = New System.Drawing.Size(55, 30)
        Me.TabG_12.TabIndex = 257
        Me.TabG_12.Tag = "12"
        Me.ToolTip.SetToolTip(Me.TabG_12, "Painted MDF Tiles")
        Me.TabG_12.UseVisualStyleBackColor = True
        '
        'TabG_0
        '
        Me.TabG_0.Appearance = System.Windows.Forms.Appearance.Button
        Me.TabG_0.BackColor = System.Drawing.SystemColors.Control
        Me.TabG_0.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.TabG_0.FlatAppearance.BorderColor = System.Drawing.Color.Purple
        Me.TabG_0.FlatAppearance.BorderSize = 3
        Me.TabG_0.Image = CType(resources.GetObject("TabG_0.Image"), System.Drawing.Image)
        Me.TabG_0.Location = New System.Drawing.Point(670, 266)
        Me.TabG_0.Name = "TabG_0"
        Me.TabG_0.Size = New System.Drawing.Size(35, 72)
        Me.TabG_0.TabIndex = 244
        Me.TabG_0.Tag = "0"
        Me.ToolTip.SetToolTip(Me.TabG_0, "System / Full-Height Doors")
        Me.TabG_0.UseVisualStyleBackColor = False
        '
        'TabG_6
        '
        Me.TabG_6.Appearance = System.Windows.Forms.Appearance.Button
        Me.TabG_6.BackColor = System.Drawing.SystemColors.Control
        Me.TabG_6.FlatAppearance.BorderColor = System.Drawing.Color.Purple
        Me.TabG_6.FlatAppearance.BorderSize = 3
        Me.TabG_6.Image = CType(resources.GetObject("TabG_6.Image"), System.Drawing.Image)
        Me.TabG_6.Location = New System.Drawing.Point(670, 169)
        Me.TabG_6.Name = "TabG_6"
        Me.TabG_6.Size = New System.Drawing.Size(35, 72)
        Me.TabG_6.TabIndex = 242
        Me.TabG_6.Tag = "6"
        Me.ToolTip.SetToolTip(Me.TabG_6, "Stacking Frames")
        Me.TabG_6.UseVisualStyleBackColor = False
        '
        'TabG_5
        '
        Me.TabG_5.Appearance = System.Windows.Forms.Appearance.Button
        Me.TabG_5.BackColor = System.Drawing.SystemColors.Control
        Me.TabG_5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.TabG_5.FlatAppearance.BorderColor = System.Drawing.Color.Purple
        Me.TabG_5.FlatAppearance.BorderSize = 3
        Me.TabG_5.Image = CType(resources.GetObject("TabG_5.Image"), System.Drawing.Image)
        Me.TabG_5.Location = New System.Drawing.Point(670, 72)
        Me.TabG_5.Name = "TabG_5"
        Me.TabG_5.Size = New System.Drawing.Size(35, 72)
        Me.TabG_5.TabIndex = 241
        Me.TabG_5.Tag = "5"
        Me.ToolTip.SetToolTip(Me.TabG_5, "Base Panel Frames")
        Me.TabG_5.UseVisualStyleBackColor = False
        '
        'TabG_9
        '
        Me.TabG_9.Appearance = System.Windows.Forms.Appearance.Button
        Me.TabG_9.BackgroundImage = CType(resources.GetObject("TabG_9.BackgroundImage"), System.Drawing.Image)
        Me.TabG_9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabG_9.FlatAppearance.BorderColor = System.Drawing.Color.Purple
        Me.TabG_9.FlatAppearance.BorderSize = 3
        Me.TabG_9.Location = New System.Drawing.Point(376, 0)
        Me.TabG_9.Name = "TabG_9"
        Me.TabG_9.Size = New System.Drawing.Size(55, 30)
        Me.TabG_9.TabIndex = 238
        Me.TabG_9.Tag = "9"
        Me.ToolTip.SetToolTip(Me.TabG_9, "Acoustic Tiles")
        Me.TabG_9.UseVisualStyleBackColor = True
        '
        'TabG_11
        '
        Me.TabG_11.Appearance = System.Windows.Forms.Appearance.Button
        Me.TabG_11.BackgroundImage = CType(resources.GetObject("TabG_11.BackgroundImage"), System.Drawing.Image)
        Me.TabG_11.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabG_11.FlatAppearance.BorderColor = System.Drawing.Color.Purple
        Me.TabG_11.FlatAppearance.BorderSize = 3
        Me.TabG_11.Location = New System.Drawing.Point(651, 30)
        Me.TabG_11.Name = "TabG_11"
        Me.TabG_11.Size = New System.Drawing.Size(55, 30)
        Me.TabG_11.TabIndex = 236
        Me.TabG_11.Tag = "11"
        Me.ToolTip.SetToolTip(Me.TabG_11, "Veneer Tiles")
        Me.TabG_11.UseVisualStyleBackColor = True
        '
        'TabG_7
        '
        Me.TabG_7.Appearance = System.Windows.Forms.Appearance.Button
        Me.TabG_7.BackgroundImage = CType(resources.GetObject("TabG_7.BackgroundImage"), System.Drawing.Image)
        Me.TabG_7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.TabG_7.FlatAppearance.BorderColor = System.Drawing.Color.Purple
        Me.TabG_7.FlatAppearance.BorderSize = 3
        Me.TabG_7.Location = New System.Drawing.Point(596, 30)
        Me.TabG_7.Name = "TabG_7"
        Me.TabG_7.Size = New System.Drawing.Size(55, 30)
        Me.TabG_7.TabIndex = 235
        Me.TabG_7.Tag = "7"
        Me.ToolTip.SetToolTip(Me.TabG_7, "Fabric Filler Tiles")
        Me.TabG_7.UseVisualStyleBackColor = True
        '
        'TabG_8
        '
        Me.TabG_8.Appearance = System.Windows.Forms.Appearance.Button
        Me.TabG_8.BackgroundImage = CType(resources.GetObject("TabG_8.BackgroundImage"), System.Drawing.Image)
        Me.TabG_8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.TabG_8.FlatAppearance.BorderColor = System.Drawing.Color.Purple
        Me.TabG_8.FlatAppearance.BorderSize = 3
        Me.TabG_8.Location = New System.Drawing.Point(541, 0)
        Me.TabG_8.Name = "TabG_8"
        Me.TabG_8.Size = New System.Drawing.Size(55, 30)
        Me.TabG_8.TabIndex = 231
        Me.TabG_8.Tag = "8"
        Me.ToolTip.SetToolTip(Me.TabG_8, "Perforated Steel Tiles")
        Me.TabG_8.UseVisualStyleBackColor = True
        '
        'TabG_3
        '
        Me.TabG_3.Appearance = System.Windows.Forms.Appearance.Button
        Me.TabG_3.BackgroundImage = CType(resources.GetObject("TabG_3.BackgroundImage"), System.Drawing.Image)
        Me.TabG_3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabG_3.FlatAppearance.BorderColor = System.Drawing.Color.Purple
        Me.TabG_3.FlatAppearance.BorderSize = 3
        Me.TabG_3.Location = New System.Drawing.Point(486, 0)
        Me.TabG_3.Name = "TabG_3"
        Me.TabG_3.Size = New System.Drawing.Size(55, 30)
        Me.TabG_3.TabIndex = 230
        Me.TabG_3.Tag = "3"
        Me.ToolTip.SetToolTip(Me.TabG_3, "Markerboard Tiles")
        Me.TabG_3.UseVisualStyleBackColor = True
        '
        'TabG_10
        '
        Me.TabG_10.Appearance = System.Windows.Forms.Appearance.Button
        Me.TabG_10.BackgroundImage = CType(resources.GetObject("TabG_10.BackgroundImage"), System.Drawing.Image)
        Me.TabG_10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabG_10.FlatAppearance.BorderColor = System.Drawing.Color.Purple
        Me.TabG_10.FlatAppearance.BorderSize = 3
        Me.TabG_10.Location = New System.Drawing.Point(596, 0)
        Me.TabG_10.Name = "TabG_10"
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
        InitializeComponentPart7()
    End Sub
End Class
