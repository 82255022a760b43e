Partial Class frmBuilder
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmBuilder))
        Me.PanelTypeTooBar = New System.Windows.Forms.ToolStrip()
        Me.btnOpenPanelType = New System.Windows.Forms.ToolStripButton()
        Me.btnSavePanelType = New System.Windows.Forms.ToolStripButton()
        Me.btnPreviewPanelType = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.mnuDeleteType = New System.Windows.Forms.ToolStripButton()
        Me.mnuRefreshType = New System.Windows.Forms.ToolStripButton()
        Me.pnlProperty = New System.Windows.Forms.FlowLayoutPanel()
        Me.Label79 = New System.Windows.Forms.Label()
        Me.cboTypes = New System.Windows.Forms.ComboBox()
        Me.Label96 = New System.Windows.Forms.Label()
        Me.txtPanelTypeDescription = New System.Windows.Forms.TextBox()
        Me.C1DockingTab = New C1.Win.C1Command.C1DockingTab()
        Me.c1dtpPanelTypes = New C1.Win.C1Command.C1DockingTabPage()
        Me.lstTypesList = New System.Windows.Forms.ListBox()
        Me.c1dtpProperties = New C1.Win.C1Command.C1DockingTabPage()
        Me.lblProperties = New System.Windows.Forms.Label()
        Me.ElementPropertyGrid = New System.Windows.Forms.PropertyGrid()
        Me.PanelPropertyGrid = New System.Windows.Forms.PropertyGrid()
        Me.ToptrimPropertyGrid = New System.Windows.Forms.PropertyGrid()
        Me.pnlGroup = New System.Windows.Forms.Panel()
        Me.RadioButton3 = New System.Windows.Forms.RadioButton()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.TabG_7 = New System.Windows.Forms.RadioButton()
        Me.pnlDesign = New System.Windows.Forms.Panel()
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
        Me.pnlType = New System.Windows.Forms.Panel()
        Me.pnlTopCap = New System.Windows.Forms.Panel()
        Me.picTopTrimOption = New System.Windows.Forms.PictureBox()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.lblTopCap = New System.Windows.Forms.Label()
        Me.InsidePanel_1 = New System.Windows.Forms.Panel()
        Me.InsideStackOn_0 = New System.Windows.Forms.Label()
        Me.InsideStackOn_1 = New System.Windows.Forms.Label()
        Me.OutsidePanel_1 = New System.Windows.Forms.Panel()
        Me.OutsideStackOn_0 = New System.Windows.Forms.Label()
        Me.OutsideStackOn_1 = New System.Windows.Forms.Label()
        Me.InsidePanel_0 = New System.Windows.Forms.Panel()
        Me.BeltwayInsideCutouts = New System.Windows.Forms.Panel()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.MarkInside_0 = New System.Windows.Forms.Label()
        Me.MarkInside_3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.MarkInside_1 = New System.Windows.Forms.Label()
        Me.MarkInside_2 = New System.Windows.Forms.Label()
        Me.pnlSideLabel = New System.Windows.Forms.Panel()
        Me.lblOutside = New System.Windows.Forms.Label()
        Me.lblInside = New System.Windows.Forms.Label()
        Me.OutsidePanelTwo = New System.Windows.Forms.Panel()
        Me.OutsideStackOnTwo = New System.Windows.Forms.Label()
        Me.OutsideStackOnThree = New System.Windows.Forms.Label()
        Me.OutsidePanel_raceway = New System.Windows.Forms.Panel()
        Me.BaseOutsideCutouts = New System.Windows.Forms.Panel()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.InsidePanel_2 = New System.Windows.Forms.Panel()
        Me.InsideStackOn_3 = New System.Windows.Forms.Label()
        Me.InsideStackOn_2 = New System.Windows.Forms.Label()
        Me.InsidePanel_raceway = New System.Windows.Forms.Panel()
        Me.BaseInsideCutouts = New System.Windows.Forms.Panel()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.InsidePanelRaceway = New System.Windows.Forms.Panel()
        Me.BeltwayOutsideCutouts = New System.Windows.Forms.Panel()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.MarkOutside_0 = New System.Windows.Forms.Label()
        Me.MarkOutside_3 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.MarkOutside_2 = New System.Windows.Forms.Label()
        Me.MarkOutside_1 = New System.Windows.Forms.Label()
        Me.picHeightBox = New System.Windows.Forms.Panel()
        Me.lblNumberOfStack = New System.Windows.Forms.Label()
        Me.lblStackHeight = New System.Windows.Forms.Label()
        Me.lblBaseHeight = New System.Windows.Forms.Label()
        Me.LabelStackHeight = New System.Windows.Forms.Label()
        Me.LabelBaseHeight = New System.Windows.Forms.Label()
        Me.lblTotalHeight = New System.Windows.Forms.Label()
        Me.LabelTotalHeight = New System.Windows.Forms.Label()
        Me.TabG_2 = New System.Windows.Forms.RadioButton()
        Me.TabG_1 = New System.Windows.Forms.RadioButton()
        Me.TabG_6 = New System.Windows.Forms.RadioButton()
        Me.TabG_5 = New System.Windows.Forms.RadioButton()
        Me.TabG_4 = New System.Windows.Forms.RadioButton()
        Me.TabG_0 = New System.Windows.Forms.RadioButton()
        Me.TabG_8 = New System.Windows.Forms.RadioButton()
        Me.TabG_3 = New System.Windows.Forms.RadioButton()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Tab_Page5 = New System.Windows.Forms.TabControl()
        Me.StandardBase = New System.Windows.Forms.TabPage()
        Me.Label143 = New System.Windows.Forms.Label()
        Me.Ex_SPBaseFrame_3 = New System.Windows.Forms.PictureBox()
        Me.Ex_SPBaseFrame_4 = New System.Windows.Forms.PictureBox()
        Me.Ex_SPBaseFrame_1 = New System.Windows.Forms.PictureBox()
        Me.Ex_SPBaseFrame_2 = New System.Windows.Forms.PictureBox()
        Me.Label144 = New System.Windows.Forms.Label()
        Me.Label145 = New System.Windows.Forms.Label()
        Me.Label146 = New System.Windows.Forms.Label()
        Me.Label147 = New System.Windows.Forms.Label()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.Ex_SSBaseFrame_3 = New System.Windows.Forms.PictureBox()
        Me.Ex_SSBaseFrame_4 = New System.Windows.Forms.PictureBox()
        Me.Ex_SSBaseFrame_0 = New System.Windows.Forms.PictureBox()
        Me.Ex_SSBaseFrame_1 = New System.Windows.Forms.PictureBox()
        Me.Ex_SSBaseFrame_2 = New System.Windows.Forms.PictureBox()
        Me.PanelOptions1 = New System.Windows.Forms.PictureBox()
        Me._lblComm_20 = New System.Windows.Forms.Label()
        Me._lblComm_17 = New System.Windows.Forms.Label()
        Me._lblComm_18 = New System.Windows.Forms.Label()
        Me._lblComm_19 = New System.Windows.Forms.Label()
        Me._lblComm_3 = New System.Windows.Forms.Label()
        Me.PoweredBase = New System.Windows.Forms.TabPage()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.Ex_PPBaseFrame_3 = New System.Windows.Forms.PictureBox()
        Me.Ex_PPBaseFrame_4 = New System.Windows.Forms.PictureBox()
        Me.Ex_PPBaseFrame_1 = New System.Windows.Forms.PictureBox()
        Me.Ex_PPBaseFrame_2 = New System.Windows.Forms.PictureBox()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.Ex_PSBaseFrame_3 = New System.Windows.Forms.PictureBox()
        Me.Ex_PSBaseFrame_4 = New System.Windows.Forms.PictureBox()
        Me.Ex_PSBaseFrame_0 = New System.Windows.Forms.PictureBox()
        Me.Ex_PSBaseFrame_1 = New System.Windows.Forms.PictureBox()
        Me.Ex_PSBaseFrame_2 = New System.Windows.Forms.PictureBox()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.Label148 = New System.Windows.Forms.Label()
        Me.Label149 = New System.Windows.Forms.Label()
        Me.Label150 = New System.Windows.Forms.Label()
        Me.Label151 = New System.Windows.Forms.Label()
        Me.HardwireBase = New System.Windows.Forms.TabPage()
        Me.Label152 = New System.Windows.Forms.Label()
        Me.Ex_HBaseFrame_3 = New System.Windows.Forms.PictureBox()
        Me.Ex_HBaseFrame_4 = New System.Windows.Forms.PictureBox()
        Me.Ex_HBaseFrame_0 = New System.Windows.Forms.PictureBox()
        Me.Ex_HBaseFrame_1 = New System.Windows.Forms.PictureBox()
        Me.Ex_HBaseFrame_2 = New System.Windows.Forms.PictureBox()
        Me.Label153 = New System.Windows.Forms.Label()
        Me.Label154 = New System.Windows.Forms.Label()
        Me.Label155 = New System.Windows.Forms.Label()
        Me.Label156 = New System.Windows.Forms.Label()
        Me.Label157 = New System.Windows.Forms.Label()
        Me.Tab_Page6 = New System.Windows.Forms.TabControl()
        Me.TabPage13 = New System.Windows.Forms.TabPage()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.lblStackNumber_6 = New System.Windows.Forms.Label()
        Me.Ex_AddFrame_6 = New System.Windows.Forms.PictureBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.lblStackNumber_7 = New System.Windows.Forms.Label()
        Me.Ex_AddFrame_7 = New System.Windows.Forms.PictureBox()
        Me.lblStackNumber_3 = New System.Windows.Forms.Label()
        Me.Ex_AddFrame_3 = New System.Windows.Forms.PictureBox()
        Me.lblStackNumber_0 = New System.Windows.Forms.Label()
        Me.Ex_AddFrame_0 = New System.Windows.Forms.PictureBox()
        Me.Label165 = New System.Windows.Forms.Label()
        Me.Label164 = New System.Windows.Forms.Label()
        Me.Label163 = New System.Windows.Forms.Label()
        Me.Label162 = New System.Windows.Forms.Label()
        Me.Label161 = New System.Windows.Forms.Label()
        Me.lblStackNumber_5 = New System.Windows.Forms.Label()
        Me.Ex_AddFrame_5 = New System.Windows.Forms.PictureBox()
        Me.Label159 = New System.Windows.Forms.Label()
        Me.Label158 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.lblStackNumber_2 = New System.Windows.Forms.Label()
        Me.lblStackNumber_1 = New System.Windows.Forms.Label()
        Me.lblStackNumber_4 = New System.Windows.Forms.Label()
        Me.Ex_AddFrame_2 = New System.Windows.Forms.PictureBox()
        Me.Ex_AddFrame_1 = New System.Windows.Forms.PictureBox()
        Me.Ex_AddFrame_4 = New System.Windows.Forms.PictureBox()
        Me.Tab_Page0 = New System.Windows.Forms.TabControl()
        Me.TabPage19 = New System.Windows.Forms.TabPage()
        Me.Tab_Page2 = New System.Windows.Forms.TabControl()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.Tab_Page4 = New System.Windows.Forms.TabControl()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.Tab_Page8 = New System.Windows.Forms.TabControl()
        Me.TabPage24 = New System.Windows.Forms.TabPage()
        Me.Tab_Page7 = New System.Windows.Forms.TabControl()
        Me.TabPage9 = New System.Windows.Forms.TabPage()
        Me.Tab_Page1 = New System.Windows.Forms.TabControl()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.Tab_Page3 = New System.Windows.Forms.TabControl()
        Me.TabPage7 = New System.Windows.Forms.TabPage()
        Me.mnuPopupTile = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.mnuTileColor = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuTileToDefault = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuDefaultToTile = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator12 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuEditColor = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuCatalogView_Tile = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuInsertTile = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuDeleteTile = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator11 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuTileProperties = New System.Windows.Forms.ToolStripMenuItem()
        Me.btNew = New System.Windows.Forms.ToolStripButton()
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.MnuToolBar = New System.Windows.Forms.ToolStrip()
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
        Me.mnuAbout = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuHelp = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuProperties = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuMatch = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuClearAll = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuRemoveAll = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuRemoveTop = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuPanelOptions = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuSIFTag5Color = New System.Windows.Forms.ToolStripMenuItem()
        Me.StatusBar = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel0 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel7 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel8 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.picStatusBarColor = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.mnuClose = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuSIFTag5SideLevel = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuSIFTag4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator17 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuSIFTAG3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuSIFOptions = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuOptions = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuMain = New System.Windows.Forms.MenuStrip()
        Me.mnuFile = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuNew = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuOpen = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuSave = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuPrintPreview = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuPrint = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuView = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuPN = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuGraphic = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuOnTop = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuStatusbar = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuShowTip = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator18 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuPath = New System.Windows.Forms.ToolStripMenuItem()
        Me.Timer = New System.Windows.Forms.Timer(Me.components)
        Me.Ex_Wood_4 = New RENSANIX.CAPPAD()
        Me.Ex_Wood_1 = New RENSANIX.CAPPAD()
        Me.Ex_Wood_0 = New RENSANIX.CAPPAD()
        Me.Ex_Wood_2 = New RENSANIX.CAPPAD()
        Me.Ex_Wood_3 = New RENSANIX.CAPPAD()
        Me.Ex_Slat_0 = New RENSANIX.CAPPAD()
        Me.Ex_Power0 = New RENSANIX.CAPPAD()
        Me.Ex_Steel4 = New RENSANIX.CAPPAD()
        Me.Ex_Steel2 = New RENSANIX.CAPPAD()
        Me.Ex_Steel3 = New RENSANIX.CAPPAD()
        Me.Ex_Steel1 = New RENSANIX.CAPPAD()
        Me.Ex_Steel0 = New RENSANIX.CAPPAD()
        Me.Ex_WoodSet_5 = New RENSANIX.CAPPAD()
        Me.Ex_WoodSet_7 = New RENSANIX.CAPPAD()
        Me.Ex_WoodSet_6 = New RENSANIX.CAPPAD()
        Me.Ex_WoodSet_8 = New RENSANIX.CAPPAD()
        Me.Ex_Fabric_8 = New RENSANIX.CAPPAD()
        Me.Ex_Fabric_7 = New RENSANIX.CAPPAD()
        Me.Ex_Fabric_6 = New RENSANIX.CAPPAD()
        Me.Ex_Fabric_5 = New RENSANIX.CAPPAD()
        Me.Ex_Fabric_4 = New RENSANIX.CAPPAD()
        Me.Ex_Fabric_3 = New RENSANIX.CAPPAD()
        Me.Ex_Fabric_2 = New RENSANIX.CAPPAD()
        Me.Ex_Fabric_1 = New RENSANIX.CAPPAD()
        Me.Ex_Fabric_0 = New RENSANIX.CAPPAD()
        Me.Ex_Markboard_2 = New RENSANIX.CAPPAD()
        Me.Ex_Markboard_1 = New RENSANIX.CAPPAD()
        Me.Ex_Markboard_0 = New RENSANIX.CAPPAD()
        Me.Ex_Markboard_4 = New RENSANIX.CAPPAD()
        Me.Ex_Markboard_3 = New RENSANIX.CAPPAD()
        Me.PanelTypeTooBar.SuspendLayout
        Me.pnlProperty.SuspendLayout
        CType(Me.C1DockingTab,System.ComponentModel.ISupportInitialize).BeginInit
        Me.C1DockingTab.SuspendLayout
        Me.c1dtpPanelTypes.SuspendLayout
        Me.c1dtpProperties.SuspendLayout
        Me.pnlGroup.SuspendLayout
        Me.pnlDesign.SuspendLayout
        Me.mnuPopupPanel.SuspendLayout
        Me.pnlPartnumber0.SuspendLayout
        CType(Me.lblFrame0OPT,System.ComponentModel.ISupportInitialize).BeginInit
        Me.pnlPartnumber2.SuspendLayout
        CType(Me.lblFrame2OPT,System.ComponentModel.ISupportInitialize).BeginInit
        Me.pnlPartnumber1.SuspendLayout
        CType(Me.lblFrame1OPT,System.ComponentModel.ISupportInitialize).BeginInit
        Me.pnlType.SuspendLayout
        Me.pnlTopCap.SuspendLayout
        CType(Me.picTopTrimOption,System.ComponentModel.ISupportInitialize).BeginInit
        Me.InsidePanel_1.SuspendLayout
        Me.OutsidePanel_1.SuspendLayout
        Me.InsidePanel_0.SuspendLayout
        Me.BeltwayInsideCutouts.SuspendLayout
        Me.pnlSideLabel.SuspendLayout
        Me.OutsidePanelTwo.SuspendLayout
        Me.OutsidePanel_raceway.SuspendLayout
        Me.BaseOutsideCutouts.SuspendLayout
        Me.InsidePanel_2.SuspendLayout
        Me.InsidePanel_raceway.SuspendLayout
        Me.BaseInsideCutouts.SuspendLayout
        Me.InsidePanelRaceway.SuspendLayout
        Me.BeltwayOutsideCutouts.SuspendLayout
        Me.picHeightBox.SuspendLayout
        Me.Tab_Page5.SuspendLayout
        Me.StandardBase.SuspendLayout
        CType(Me.Ex_SPBaseFrame_3,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Ex_SPBaseFrame_4,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Ex_SPBaseFrame_1,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Ex_SPBaseFrame_2,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Ex_SSBaseFrame_3,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Ex_SSBaseFrame_4,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Ex_SSBaseFrame_0,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Ex_SSBaseFrame_1,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Ex_SSBaseFrame_2,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.PanelOptions1,System.ComponentModel.ISupportInitialize).BeginInit
        Me.PoweredBase.SuspendLayout
        CType(Me.Ex_PPBaseFrame_3,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Ex_PPBaseFrame_4,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Ex_PPBaseFrame_1,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Ex_PPBaseFrame_2,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Ex_PSBaseFrame_3,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Ex_PSBaseFrame_4,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Ex_PSBaseFrame_0,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Ex_PSBaseFrame_1,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Ex_PSBaseFrame_2,System.ComponentModel.ISupportInitialize).BeginInit
        Me.HardwireBase.SuspendLayout
        CType(Me.Ex_HBaseFrame_3,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Ex_HBaseFrame_4,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Ex_HBaseFrame_0,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Ex_HBaseFrame_1,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Ex_HBaseFrame_2,System.ComponentModel.ISupportInitialize).BeginInit
        Me.Tab_Page6.SuspendLayout
        Me.TabPage13.SuspendLayout
        CType(Me.Ex_AddFrame_6,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Ex_AddFrame_7,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Ex_AddFrame_3,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Ex_AddFrame_0,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Ex_AddFrame_5,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Ex_AddFrame_2,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Ex_AddFrame_1,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Ex_AddFrame_4,System.ComponentModel.ISupportInitialize).BeginInit
        Me.Tab_Page0.SuspendLayout
        Me.TabPage19.SuspendLayout
        Me.Tab_Page2.SuspendLayout
        Me.TabPage5.SuspendLayout
        Me.Tab_Page4.SuspendLayout
        Me.TabPage2.SuspendLayout
        Me.Tab_Page8.SuspendLayout
        Me.TabPage24.SuspendLayout
        Me.Tab_Page7.SuspendLayout
        Me.TabPage9.SuspendLayout
        Me.Tab_Page1.SuspendLayout
        Me.TabPage3.SuspendLayout
        Me.Tab_Page3.SuspendLayout
        Me.TabPage7.SuspendLayout
        Me.mnuPopupTile.SuspendLayout
        Me.MnuToolBar.SuspendLayout
        Me.StatusBar.SuspendLayout
        Me.mnuMain.SuspendLayout
        Me.SuspendLayout
        '
        'PanelTypeTooBar
        '
        Me.PanelTypeTooBar.AutoSize = false
        Me.PanelTypeTooBar.BackColor = System.Drawing.Color.FromArgb(CType(CType(230,Byte),Integer), CType(CType(240,Byte),Integer), CType(CType(255,Byte),Integer))
        Me.PanelTypeTooBar.Dock = System.Windows.Forms.DockStyle.None
        Me.PanelTypeTooBar.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.PanelTypeTooBar.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnOpenPanelType, Me.btnSavePanelType, Me.btnPreviewPanelType, Me.ToolStripButton1, Me.mnuDeleteType, Me.mnuRefreshType})
        Me.PanelTypeTooBar.Location = New System.Drawing.Point(0, 84)
        Me.PanelTypeTooBar.Name = "PanelTypeTooBar"
        Me.PanelTypeTooBar.Size = New System.Drawing.Size(162, 22)
        Me.PanelTypeTooBar.TabIndex = 66
        '
        'btnOpenPanelType
        '
        Me.btnOpenPanelType.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnOpenPanelType.Image = CType(resources.GetObject("btnOpenPanelType.Image"),System.Drawing.Image)
        Me.btnOpenPanelType.ImageTransparentColor = System.Drawing.Color.White
        Me.btnOpenPanelType.Name = "btnOpenPanelType"
        Me.btnOpenPanelType.Size = New System.Drawing.Size(23, 19)
        Me.btnOpenPanelType.Tag = "Open"
        Me.btnOpenPanelType.ToolTipText = "Open selected panel type"
        '
        'btnSavePanelType
        '
        Me.btnSavePanelType.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnSavePanelType.Image = CType(resources.GetObject("btnSavePanelType.Image"),System.Drawing.Image)
        Me.btnSavePanelType.ImageTransparentColor = System.Drawing.Color.White
        Me.btnSavePanelType.Name = "btnSavePanelType"
        Me.btnSavePanelType.Size = New System.Drawing.Size(23, 19)
        Me.btnSavePanelType.Tag = "Save"
        Me.btnSavePanelType.ToolTipText = "Save panel type"
        '
        'btnPreviewPanelType
        '
        Me.btnPreviewPanelType.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnPreviewPanelType.Image = CType(resources.GetObject("btnPreviewPanelType.Image"),System.Drawing.Image)
        Me.btnPreviewPanelType.ImageTransparentColor = System.Drawing.Color.White
        Me.btnPreviewPanelType.Name = "btnPreviewPanelType"
        Me.btnPreviewPanelType.Size = New System.Drawing.Size(23, 19)
        Me.btnPreviewPanelType.Tag = "Preview"
        Me.btnPreviewPanelType.ToolTipText = "Preview Panel Type(s)"
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton1.Image = CType(resources.GetObject("ToolStripButton1.Image"),System.Drawing.Image)
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.White
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(23, 19)
        Me.ToolStripButton1.Tag = "Select"
        Me.ToolStripButton1.ToolTipText = "Select all panel types"
        '
        'mnuDeleteType
        '
        Me.mnuDeleteType.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.mnuDeleteType.Image = CType(resources.GetObject("mnuDeleteType.Image"),System.Drawing.Image)
        Me.mnuDeleteType.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuDeleteType.Name = "mnuDeleteType"
        Me.mnuDeleteType.Size = New System.Drawing.Size(23, 19)
        Me.mnuDeleteType.Tag = "Delete"
        Me.mnuDeleteType.ToolTipText = "Delete selected panel type(s)"
        '
        'mnuRefreshType
        '
        Me.mnuRefreshType.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.mnuRefreshType.Image = CType(resources.GetObject("mnuRefreshType.Image"),System.Drawing.Image)
        Me.mnuRefreshType.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuRefreshType.Name = "mnuRefreshType"
        Me.mnuRefreshType.Size = New System.Drawing.Size(23, 19)
        Me.mnuRefreshType.Tag = "Refresh"
        '
        'pnlProperty
        '
        Me.pnlProperty.BackColor = System.Drawing.Color.Transparent
        Me.pnlProperty.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlProperty.Controls.Add(Me.Label79)
        Me.pnlProperty.Controls.Add(Me.cboTypes)
        Me.pnlProperty.Controls.Add(Me.Label96)
        Me.pnlProperty.Controls.Add(Me.txtPanelTypeDescription)
        Me.pnlProperty.Controls.Add(Me.PanelTypeTooBar)
        Me.pnlProperty.Controls.Add(Me.C1DockingTab)
        Me.pnlProperty.Location = New System.Drawing.Point(709, 3)
        Me.pnlProperty.Name = "pnlProperty"
        Me.pnlProperty.Size = New System.Drawing.Size(164, 447)
        Me.pnlProperty.TabIndex = 223
        '
        'Label79
        '
        Me.Label79.BackColor = System.Drawing.Color.Transparent
        Me.Label79.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label79.Location = New System.Drawing.Point(3, 0)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(158, 15)
        Me.Label79.TabIndex = 3
        Me.Label79.Text = "Panel Type Name:"
        '
        'cboTypes
        '
        Me.cboTypes.FormattingEnabled = true
        Me.cboTypes.Location = New System.Drawing.Point(3, 18)
        Me.cboTypes.MaxLength = 20
        Me.cboTypes.Name = "cboTypes"
        Me.cboTypes.Size = New System.Drawing.Size(158, 21)
        Me.cboTypes.TabIndex = 1
        Me.cboTypes.TabStop = false
        '
        'Label96
        '
        Me.Label96.BackColor = System.Drawing.Color.Transparent
        Me.Label96.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label96.ForeColor = System.Drawing.Color.Black
        Me.Label96.Location = New System.Drawing.Point(3, 42)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(158, 16)
        Me.Label96.TabIndex = 7
        Me.Label96.Text = "Panel Type Description:"
        '
        'txtPanelTypeDescription
        '
        Me.txtPanelTypeDescription.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left)  _
            Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.txtPanelTypeDescription.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPanelTypeDescription.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.txtPanelTypeDescription.Location = New System.Drawing.Point(3, 61)
        Me.txtPanelTypeDescription.Name = "txtPanelTypeDescription"
        Me.txtPanelTypeDescription.Size = New System.Drawing.Size(158, 20)
        Me.txtPanelTypeDescription.TabIndex = 65
        '
        'C1DockingTab
        '
        Me.C1DockingTab.Alignment = System.Windows.Forms.TabAlignment.Bottom
        Me.C1DockingTab.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.C1DockingTab.Controls.Add(Me.c1dtpPanelTypes)
        Me.C1DockingTab.Controls.Add(Me.c1dtpProperties)
        Me.C1DockingTab.Indent = 2
        Me.C1DockingTab.Location = New System.Drawing.Point(3, 109)
        Me.C1DockingTab.Name = "C1DockingTab"
        Me.C1DockingTab.Padding = New System.Drawing.Point(3, 0)
        Me.C1DockingTab.SelectedTabBold = true
        Me.C1DockingTab.Size = New System.Drawing.Size(158, 333)
        Me.C1DockingTab.TabIndex = 0
        Me.C1DockingTab.TabSizeMode = CType(1, C1.Win.C1Command.TabSizeModeEnum)
        Me.C1DockingTab.TabsSpacing = 5
        Me.C1DockingTab.TabStyle = CType(6, C1.Win.C1Command.TabStyleEnum)
        Me.C1DockingTab.VisualStyle = CType(5, C1.Win.C1Command.VisualStyle)
        Me.C1DockingTab.VisualStyleBase = CType(5, C1.Win.C1Command.VisualStyle)
        '
        'c1dtpPanelTypes
        '
        Me.c1dtpPanelTypes.BackColor = System.Drawing.Color.FromArgb(CType(CType(234,Byte),Integer), CType(CType(241,Byte),Integer), CType(CType(250,Byte),Integer))
        Me.c1dtpPanelTypes.Controls.Add(Me.lstTypesList)
        Me.c1dtpPanelTypes.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.c1dtpPanelTypes.Location = New System.Drawing.Point(0, 0)
        Me.c1dtpPanelTypes.Name = "c1dtpPanelTypes"
        Me.c1dtpPanelTypes.Size = New System.Drawing.Size(158, 315)
        Me.c1dtpPanelTypes.TabBackColor = System.Drawing.Color.Silver
        Me.c1dtpPanelTypes.TabBackColorSelected = System.Drawing.Color.Lime
        Me.c1dtpPanelTypes.TabForeColor = System.Drawing.Color.Black
        Me.c1dtpPanelTypes.TabForeColorSelected = System.Drawing.SystemColors.ControlText
        Me.c1dtpPanelTypes.TabIndex = 0
        Me.c1dtpPanelTypes.Text = "Panel Types"
        '
        'lstTypesList
        '
        Me.lstTypesList.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lstTypesList.FormattingEnabled = true
        Me.lstTypesList.Location = New System.Drawing.Point(1, 1)
        Me.lstTypesList.Name = "lstTypesList"
        Me.lstTypesList.SelectionMode = System.Windows.Forms.SelectionMode.MultiExtended
        Me.lstTypesList.Size = New System.Drawing.Size(158, 314)
        Me.lstTypesList.TabIndex = 2
        Me.lstTypesList.TabStop = false
        '
        'c1dtpProperties
        '
        Me.c1dtpProperties.BackColor = System.Drawing.Color.FromArgb(CType(CType(234,Byte),Integer), CType(CType(241,Byte),Integer), CType(CType(250,Byte),Integer))
        Me.c1dtpProperties.Controls.Add(Me.lblProperties)
        Me.c1dtpProperties.Controls.Add(Me.ElementPropertyGrid)
        Me.c1dtpProperties.Controls.Add(Me.PanelPropertyGrid)
        Me.c1dtpProperties.Controls.Add(Me.ToptrimPropertyGrid)
        Me.c1dtpProperties.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.c1dtpProperties.Location = New System.Drawing.Point(0, 0)
        Me.c1dtpProperties.Name = "c1dtpProperties"
        Me.c1dtpProperties.Size = New System.Drawing.Size(158, 315)
        Me.c1dtpProperties.TabBackColor = System.Drawing.Color.Silver
        Me.c1dtpProperties.TabBackColorSelected = System.Drawing.Color.Lime
        Me.c1dtpProperties.TabForeColor = System.Drawing.Color.Black
        Me.c1dtpProperties.TabIndex = 1
        Me.c1dtpProperties.Text = "Properties"
        '
        'lblProperties
        '
        Me.lblProperties.BackColor = System.Drawing.Color.Silver
        Me.lblProperties.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lblProperties.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.lblProperties.Location = New System.Drawing.Point(0, 0)
        Me.lblProperties.Name = "lblProperties"
        Me.lblProperties.Size = New System.Drawing.Size(158, 16)
        Me.lblProperties.TabIndex = 4
        Me.lblProperties.Text = "Panel Properties:"
        Me.lblProperties.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'ElementPropertyGrid
        '
        Me.ElementPropertyGrid.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom)  _
            Or System.Windows.Forms.AnchorStyles.Left),System.Windows.Forms.AnchorStyles)
        Me.ElementPropertyGrid.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ElementPropertyGrid.CommandsDisabledLinkColor = System.Drawing.Color.FromArgb(CType(CType(128,Byte),Integer), CType(CType(128,Byte),Integer), CType(CType(255,Byte),Integer))
        Me.ElementPropertyGrid.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.ElementPropertyGrid.LineColor = System.Drawing.SystemColors.ButtonFace
        Me.ElementPropertyGrid.Location = New System.Drawing.Point(0, 16)
        Me.ElementPropertyGrid.Name = "ElementPropertyGrid"
        Me.ElementPropertyGrid.Size = New System.Drawing.Size(158, 300)
        Me.ElementPropertyGrid.TabIndex = 215
        Me.ElementPropertyGrid.ToolbarVisible = false
        Me.ElementPropertyGrid.ViewForeColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(1,Byte),Integer))
        '
        'PanelPropertyGrid
        '
        Me.PanelPropertyGrid.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom)  _
            Or System.Windows.Forms.AnchorStyles.Left),System.Windows.Forms.AnchorStyles)
        Me.PanelPropertyGrid.BackColor = System.Drawing.Color.LightSteelBlue
        Me.PanelPropertyGrid.CommandsDisabledLinkColor = System.Drawing.Color.FromArgb(CType(CType(128,Byte),Integer), CType(CType(128,Byte),Integer), CType(CType(255,Byte),Integer))
        Me.PanelPropertyGrid.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.PanelPropertyGrid.LineColor = System.Drawing.SystemColors.ButtonFace
        Me.PanelPropertyGrid.Location = New System.Drawing.Point(0, 16)
        Me.PanelPropertyGrid.Name = "PanelPropertyGrid"
        Me.PanelPropertyGrid.Size = New System.Drawing.Size(158, 300)
        Me.PanelPropertyGrid.TabIndex = 1
        Me.PanelPropertyGrid.ToolbarVisible = false
        Me.PanelPropertyGrid.ViewForeColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(1,Byte),Integer))
        '
        'ToptrimPropertyGrid
        '
        Me.ToptrimPropertyGrid.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom)  _
            Or System.Windows.Forms.AnchorStyles.Left),System.Windows.Forms.AnchorStyles)
        Me.ToptrimPropertyGrid.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ToptrimPropertyGrid.CommandsDisabledLinkColor = System.Drawing.Color.FromArgb(CType(CType(128,Byte),Integer), CType(CType(128,Byte),Integer), CType(CType(255,Byte),Integer))
        Me.ToptrimPropertyGrid.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.ToptrimPropertyGrid.LineColor = System.Drawing.SystemColors.ButtonFace
        Me.ToptrimPropertyGrid.Location = New System.Drawing.Point(0, 16)
        Me.ToptrimPropertyGrid.Name = "ToptrimPropertyGrid"
        Me.ToptrimPropertyGrid.Size = New System.Drawing.Size(158, 300)
        Me.ToptrimPropertyGrid.TabIndex = 223
        Me.ToptrimPropertyGrid.ToolbarVisible = false
        Me.ToptrimPropertyGrid.ViewForeColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(1,Byte),Integer))
        '
        'pnlGroup
        '
        Me.pnlGroup.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left)  _
            Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.pnlGroup.Controls.Add(Me.RadioButton3)
        Me.pnlGroup.Controls.Add(Me.RadioButton2)
        Me.pnlGroup.Controls.Add(Me.RadioButton1)
        Me.pnlGroup.Controls.Add(Me.TabG_7)
        Me.pnlGroup.Controls.Add(Me.pnlProperty)
        Me.pnlGroup.Controls.Add(Me.pnlDesign)
        Me.pnlGroup.Controls.Add(Me.TabG_2)
        Me.pnlGroup.Controls.Add(Me.TabG_1)
        Me.pnlGroup.Controls.Add(Me.TabG_6)
        Me.pnlGroup.Controls.Add(Me.TabG_5)
        Me.pnlGroup.Controls.Add(Me.TabG_4)
        Me.pnlGroup.Controls.Add(Me.TabG_0)
        Me.pnlGroup.Controls.Add(Me.TabG_8)
        Me.pnlGroup.Controls.Add(Me.TabG_3)
        Me.pnlGroup.Controls.Add(Me.Label1)
        Me.pnlGroup.Controls.Add(Me.Tab_Page5)
        Me.pnlGroup.Controls.Add(Me.Tab_Page6)
        Me.pnlGroup.Controls.Add(Me.Tab_Page0)
        Me.pnlGroup.Controls.Add(Me.Tab_Page2)
        Me.pnlGroup.Controls.Add(Me.Tab_Page4)
        Me.pnlGroup.Controls.Add(Me.Tab_Page8)
        Me.pnlGroup.Controls.Add(Me.Tab_Page7)
        Me.pnlGroup.Controls.Add(Me.Tab_Page1)
        Me.pnlGroup.Controls.Add(Me.Tab_Page3)
        Me.pnlGroup.Location = New System.Drawing.Point(0, 50)
        Me.pnlGroup.Name = "pnlGroup"
        Me.pnlGroup.Size = New System.Drawing.Size(879, 455)
        Me.pnlGroup.TabIndex = 99
        '
        'RadioButton3
        '
        Me.RadioButton3.Appearance = System.Windows.Forms.Appearance.Button
        Me.RadioButton3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.RadioButton3.Enabled = false
        Me.RadioButton3.FlatAppearance.BorderColor = System.Drawing.Color.Purple
        Me.RadioButton3.FlatAppearance.BorderSize = 3
        Me.RadioButton3.Location = New System.Drawing.Point(508, 30)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(65, 30)
        Me.RadioButton3.TabIndex = 228
        Me.RadioButton3.Tag = "9"
        Me.ToolTip.SetToolTip(Me.RadioButton3, "Laminate Set Tiles")
        Me.RadioButton3.UseVisualStyleBackColor = true
        '
        'RadioButton2
        '
        Me.RadioButton2.Appearance = System.Windows.Forms.Appearance.Button
        Me.RadioButton2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.RadioButton2.Enabled = false
        Me.RadioButton2.FlatAppearance.BorderColor = System.Drawing.Color.Purple
        Me.RadioButton2.FlatAppearance.BorderSize = 3
        Me.RadioButton2.Location = New System.Drawing.Point(574, 30)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(65, 30)
        Me.RadioButton2.TabIndex = 227
        Me.RadioButton2.Tag = "9"
        Me.ToolTip.SetToolTip(Me.RadioButton2, "Laminate Set Tiles")
        Me.RadioButton2.UseVisualStyleBackColor = true
        '
        'RadioButton1
        '
        Me.RadioButton1.Appearance = System.Windows.Forms.Appearance.Button
        Me.RadioButton1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.RadioButton1.Enabled = false
        Me.RadioButton1.FlatAppearance.BorderColor = System.Drawing.Color.Purple
        Me.RadioButton1.FlatAppearance.BorderSize = 3
        Me.RadioButton1.Location = New System.Drawing.Point(640, 30)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(65, 30)
        Me.RadioButton1.TabIndex = 226
        Me.RadioButton1.Tag = "9"
        Me.ToolTip.SetToolTip(Me.RadioButton1, "Laminate Set Tiles")
        Me.RadioButton1.UseVisualStyleBackColor = true
        '
        'TabG_7
        '
        Me.TabG_7.Appearance = System.Windows.Forms.Appearance.Button
        Me.TabG_7.BackgroundImage = CType(resources.GetObject("TabG_7.BackgroundImage"),System.Drawing.Image)
        Me.TabG_7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabG_7.FlatAppearance.BorderColor = System.Drawing.Color.Purple
        Me.TabG_7.FlatAppearance.BorderSize = 3
        Me.TabG_7.Location = New System.Drawing.Point(442, 30)
        Me.TabG_7.Name = "TabG_7"
        Me.TabG_7.Size = New System.Drawing.Size(65, 30)
        Me.TabG_7.TabIndex = 225
        Me.TabG_7.Tag = "7"
        Me.ToolTip.SetToolTip(Me.TabG_7, "Laminate Set Tiles")
        Me.TabG_7.UseVisualStyleBackColor = true
        '
        'pnlDesign
        '
        Me.pnlDesign.BackColor = System.Drawing.Color.White
        Me.pnlDesign.ContextMenuStrip = Me.mnuPopupPanel
        Me.pnlDesign.Controls.Add(Me.pnlPartnumber0)
        Me.pnlDesign.Controls.Add(Me.pnlPartnumber2)
        Me.pnlDesign.Controls.Add(Me.pnlPartnumber1)
        Me.pnlDesign.Controls.Add(Me.lblPanelTypeName)
        Me.pnlDesign.Controls.Add(Me.pnlType)
        Me.pnlDesign.Controls.Add(Me.picHeightBox)
        Me.pnlDesign.Location = New System.Drawing.Point(7, 7)
        Me.pnlDesign.Name = "pnlDesign"
        Me.pnlDesign.Size = New System.Drawing.Size(363, 436)
        Me.pnlDesign.TabIndex = 52
        '
        'mnuPopupPanel
        '
        Me.mnuPopupPanel.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuCPanel, Me.mnuCatalogView_Panel, Me.ToolStripSeparator10, Me.mnuCRemoveTop, Me.mnuCRemoveAll, Me.mnuCClearAll, Me.ToolStripSeparator8, Me.mnuCMatch, Me.ToolStripSeparator9, Me.mnuCProperties})
        Me.mnuPopupPanel.Name = "mnuPopupPanel"
        Me.mnuPopupPanel.Size = New System.Drawing.Size(201, 176)
        '
        'mnuCPanel
        '
        Me.mnuCPanel.Image = CType(resources.GetObject("mnuCPanel.Image"),System.Drawing.Image)
        Me.mnuCPanel.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuCPanel.Name = "mnuCPanel"
        Me.mnuCPanel.Size = New System.Drawing.Size(200, 22)
        Me.mnuCPanel.Text = "Panel Options"
        Me.mnuCPanel.Visible = false
        '
        'mnuCatalogView_Panel
        '
        Me.mnuCatalogView_Panel.Image = CType(resources.GetObject("mnuCatalogView_Panel.Image"),System.Drawing.Image)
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
        Me.mnuCRemoveTop.Image = CType(resources.GetObject("mnuCRemoveTop.Image"),System.Drawing.Image)
        Me.mnuCRemoveTop.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuCRemoveTop.Name = "mnuCRemoveTop"
        Me.mnuCRemoveTop.Size = New System.Drawing.Size(200, 22)
        Me.mnuCRemoveTop.Text = "Remove Top Stacker"
        '
        'mnuCRemoveAll
        '
        Me.mnuCRemoveAll.Image = CType(resources.GetObject("mnuCRemoveAll.Image"),System.Drawing.Image)
        Me.mnuCRemoveAll.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuCRemoveAll.Name = "mnuCRemoveAll"
        Me.mnuCRemoveAll.Size = New System.Drawing.Size(200, 22)
        Me.mnuCRemoveAll.Text = "Remove All Stacker"
        '
        'mnuCClearAll
        '
        Me.mnuCClearAll.Image = CType(resources.GetObject("mnuCClearAll.Image"),System.Drawing.Image)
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
        Me.mnuCMatch.Image = CType(resources.GetObject("mnuCMatch.Image"),System.Drawing.Image)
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
        Me.mnuCProperties.Image = CType(resources.GetObject("mnuCProperties.Image"),System.Drawing.Image)
        Me.mnuCProperties.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuCProperties.Name = "mnuCProperties"
        Me.mnuCProperties.Size = New System.Drawing.Size(200, 22)
        Me.mnuCProperties.Text = "Properties"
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
        Me.pnlPartnumber0.Visible = false
        '
        'lblFrame0PN
        '
        Me.lblFrame0PN.AutoSize = true
        Me.lblFrame0PN.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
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
        Me.lblFrame0OPT.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.lblFrame0OPT.ContextMenuStrip = Me.mnuPopupPanel
        Me.lblFrame0OPT.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblFrame0OPT.Image = CType(resources.GetObject("lblFrame0OPT.Image"),System.Drawing.Image)
        Me.lblFrame0OPT.Location = New System.Drawing.Point(80, 0)
        Me.lblFrame0OPT.Name = "lblFrame0OPT"
        Me.lblFrame0OPT.Size = New System.Drawing.Size(10, 10)
        Me.lblFrame0OPT.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.lblFrame0OPT.TabIndex = 169
        Me.lblFrame0OPT.TabStop = false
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
        Me.pnlPartnumber2.Visible = false
        '
        'lblFrame2OPT
        '
        Me.lblFrame2OPT.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.lblFrame2OPT.ContextMenuStrip = Me.mnuPopupPanel
        Me.lblFrame2OPT.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblFrame2OPT.Image = CType(resources.GetObject("lblFrame2OPT.Image"),System.Drawing.Image)
        Me.lblFrame2OPT.Location = New System.Drawing.Point(80, 0)
        Me.lblFrame2OPT.Name = "lblFrame2OPT"
        Me.lblFrame2OPT.Size = New System.Drawing.Size(10, 10)
        Me.lblFrame2OPT.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.lblFrame2OPT.TabIndex = 163
        Me.lblFrame2OPT.TabStop = false
        Me.lblFrame2OPT.Tag = "2"
        '
        'lblFrame2PN
        '
        Me.lblFrame2PN.AutoSize = true
        Me.lblFrame2PN.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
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
        Me.pnlPartnumber1.Visible = false
        '
        'lblFrame1OPT
        '
        Me.lblFrame1OPT.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.lblFrame1OPT.ContextMenuStrip = Me.mnuPopupPanel
        Me.lblFrame1OPT.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblFrame1OPT.Image = CType(resources.GetObject("lblFrame1OPT.Image"),System.Drawing.Image)
        Me.lblFrame1OPT.Location = New System.Drawing.Point(80, 0)
        Me.lblFrame1OPT.Name = "lblFrame1OPT"
        Me.lblFrame1OPT.Size = New System.Drawing.Size(10, 10)
        Me.lblFrame1OPT.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.lblFrame1OPT.TabIndex = 166
        Me.lblFrame1OPT.TabStop = false
        Me.lblFrame1OPT.Tag = "1"
        '
        'lblFrame1PN
        '
        Me.lblFrame1PN.AutoSize = true
        Me.lblFrame1PN.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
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
        Me.lblPanelTypeName.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lblPanelTypeName.ForeColor = System.Drawing.Color.Black
        Me.lblPanelTypeName.Location = New System.Drawing.Point(1, 40)
        Me.lblPanelTypeName.Name = "lblPanelTypeName"
        Me.lblPanelTypeName.Size = New System.Drawing.Size(360, 14)
        Me.lblPanelTypeName.TabIndex = 173
        Me.lblPanelTypeName.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.lblPanelTypeName, "Panel Type Name")
        '
        'pnlType
        '
        Me.pnlType.BackColor = System.Drawing.Color.White
        Me.pnlType.ContextMenuStrip = Me.mnuPopupPanel
        Me.pnlType.Controls.Add(Me.pnlTopCap)
        Me.pnlType.Controls.Add(Me.InsidePanel_1)
        Me.pnlType.Controls.Add(Me.OutsidePanel_1)
        Me.pnlType.Controls.Add(Me.InsidePanel_0)
        Me.pnlType.Controls.Add(Me.pnlSideLabel)
        Me.pnlType.Controls.Add(Me.OutsidePanelTwo)
        Me.pnlType.Controls.Add(Me.OutsidePanel_raceway)
        Me.pnlType.Controls.Add(Me.InsidePanel_2)
        Me.pnlType.Controls.Add(Me.InsidePanel_raceway)
        Me.pnlType.Controls.Add(Me.InsidePanelRaceway)
        Me.pnlType.Location = New System.Drawing.Point(29, 95)
        Me.pnlType.Name = "pnlType"
        Me.pnlType.Size = New System.Drawing.Size(243, 325)
        Me.pnlType.TabIndex = 88
        '
        'pnlTopCap
        '
        Me.pnlTopCap.ContextMenuStrip = Me.mnuPopupPanel
        Me.pnlTopCap.Controls.Add(Me.picTopTrimOption)
        Me.pnlTopCap.Controls.Add(Me.Label52)
        Me.pnlTopCap.Controls.Add(Me.lblTopCap)
        Me.pnlTopCap.Location = New System.Drawing.Point(59, 0)
        Me.pnlTopCap.Name = "pnlTopCap"
        Me.pnlTopCap.Size = New System.Drawing.Size(184, 15)
        Me.pnlTopCap.TabIndex = 166
        Me.pnlTopCap.Visible = false
        '
        'picTopTrimOption
        '
        Me.picTopTrimOption.ContextMenuStrip = Me.mnuPopupPanel
        Me.picTopTrimOption.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picTopTrimOption.Image = CType(resources.GetObject("picTopTrimOption.Image"),System.Drawing.Image)
        Me.picTopTrimOption.Location = New System.Drawing.Point(171, 1)
        Me.picTopTrimOption.Name = "picTopTrimOption"
        Me.picTopTrimOption.Size = New System.Drawing.Size(10, 10)
        Me.picTopTrimOption.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picTopTrimOption.TabIndex = 163
        Me.picTopTrimOption.TabStop = false
        '
        'Label52
        '
        Me.Label52.AutoSize = true
        Me.Label52.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label52.ForeColor = System.Drawing.Color.Black
        Me.InitializeComponentPart2
        Me.InitializeComponentPart3
        Me.InitializeComponentPart4
        Me.InitializeComponentPart5
    End Sub

End Class
