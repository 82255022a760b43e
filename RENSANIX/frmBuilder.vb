Imports System.Runtime.InteropServices
Imports System.IO.Directory
Imports RENSANIX.Common
Imports C1.Win.C1Command

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmBuilder
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Typed as the IContainer interface and not assigned in these declarations, so it holds
    ''' Nothing until code creates a container; any IContainer implementation can be stored in it.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Each control field is declared Friend WithEvents. Friend lets any code in the same assembly
    ''' reach the control directly. WithEvents means that reassigning the field detaches
    ''' Handles-clause handlers from the old control and attaches them to the new one.
    ''' </summary>
    Friend WithEvents InsideStackOn_3 As System.Windows.Forms.Label
    Friend WithEvents InsideStackOn_2 As System.Windows.Forms.Label
    ''' <summary>
    ''' VB ignores case but not underscores, so InsidePanel_raceway here and InsidePanelRaceway
    ''' below are two separate Panel fields and can refer to different controls.
    ''' </summary>
    Friend WithEvents InsidePanel_raceway As System.Windows.Forms.Panel
    Friend WithEvents InsideStackOn_0 As System.Windows.Forms.Label
    Friend WithEvents InsideStackOn_1 As System.Windows.Forms.Label
    Friend WithEvents InsidePanel_0 As System.Windows.Forms.Panel
    Friend WithEvents MarkInside_1 As System.Windows.Forms.Label
    Friend WithEvents MarkInside_2 As System.Windows.Forms.Label
    Friend WithEvents OutsideStackOn_0 As System.Windows.Forms.Label
    Friend WithEvents OutsideStackOn_1 As System.Windows.Forms.Label
    Friend WithEvents InsidePanelRaceway As System.Windows.Forms.Panel
    Friend WithEvents MarkOutside_2 As System.Windows.Forms.Label
    Friend WithEvents MarkOutside_1 As System.Windows.Forms.Label
    Friend WithEvents lblNumberOfStack As System.Windows.Forms.Label
    ''' <summary>
    ''' Each pnlPartnumber panel has a lblFrame PN Label and an OPT PictureBox that carry the same
    ''' digit. That digit is the only link between the three in these declarations, so code that
    ''' pairs them by number must keep the digits in step.
    ''' </summary>
    Friend WithEvents pnlPartnumber0 As System.Windows.Forms.Panel
    Friend WithEvents lblFrame0PN As System.Windows.Forms.Label
    ''' <summary>
    ''' Despite the lbl prefix, the OPT fields are PictureBox controls, so they display an Image,
    ''' and setting their Text draws no text.
    ''' </summary>
    Friend WithEvents lblFrame0OPT As System.Windows.Forms.PictureBox
    Friend WithEvents pnlPartnumber2 As System.Windows.Forms.Panel
    Friend WithEvents lblFrame2OPT As System.Windows.Forms.PictureBox
    Friend WithEvents lblFrame2PN As System.Windows.Forms.Label
    Friend WithEvents pnlPartnumber1 As System.Windows.Forms.Panel
    Friend WithEvents lblFrame1OPT As System.Windows.Forms.PictureBox
    Friend WithEvents lblFrame1PN As System.Windows.Forms.Label
    ''' <summary>
    ''' RadioButtons with AutoCheck on only uncheck siblings within the same parent container.
    ''' Moving one into another panel takes it out of that group's mutual exclusion.
    ''' </summary>
    Friend WithEvents TabG_2 As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' The order of these declarations does not set tab order or on-screen order; those come from
    ''' TabIndex and Location, which these lines do not give.
    ''' </summary>
    Friend WithEvents TabG_1 As System.Windows.Forms.RadioButton
    Friend WithEvents TabG_6 As System.Windows.Forms.RadioButton
    Friend WithEvents TabG_5 As System.Windows.Forms.RadioButton
    Friend WithEvents TabG_4 As System.Windows.Forms.RadioButton
    Friend WithEvents TabG_0 As System.Windows.Forms.RadioButton
    Friend WithEvents TabG_8 As System.Windows.Forms.RadioButton
    Friend WithEvents TabG_3 As System.Windows.Forms.RadioButton
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TabPage24 As System.Windows.Forms.TabPage
    ''' <summary>
    ''' The naming is crossed here: fields called Tab_PageN are TabControl objects, while TabPageN
    ''' fields are the pages. A Tab_Page field therefore exposes TabPages and SelectedIndex rather
    ''' than page content.
    ''' </summary>
    Friend WithEvents Tab_Page1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents Tab_Page2 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents Tab_Page3 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage7 As System.Windows.Forms.TabPage
    Friend WithEvents Tab_Page7 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage9 As System.Windows.Forms.TabPage
    Friend WithEvents Tab_Page6 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage13 As System.Windows.Forms.TabPage
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lblStackNumber_2 As System.Windows.Forms.Label
    Friend WithEvents lblStackNumber_1 As System.Windows.Forms.Label
    Friend WithEvents lblStackNumber_4 As System.Windows.Forms.Label
    Friend WithEvents Ex_AddFrame_2 As System.Windows.Forms.PictureBox
    Friend WithEvents Ex_AddFrame_1 As System.Windows.Forms.PictureBox
    Friend WithEvents Ex_AddFrame_4 As System.Windows.Forms.PictureBox
    Friend WithEvents Tab_Page5 As System.Windows.Forms.TabControl
    Friend WithEvents StandardBase As System.Windows.Forms.TabPage
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents Ex_SSBaseFrame_3 As System.Windows.Forms.PictureBox
    Friend WithEvents Ex_SSBaseFrame_4 As System.Windows.Forms.PictureBox
    Friend WithEvents Ex_SSBaseFrame_0 As System.Windows.Forms.PictureBox
    Friend WithEvents Ex_SSBaseFrame_1 As System.Windows.Forms.PictureBox
    Friend WithEvents Ex_SSBaseFrame_2 As System.Windows.Forms.PictureBox
    Friend WithEvents PanelOptions1 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' A leading underscore is allowed in a VB identifier as long as a letter or digit follows it,
    ''' so _lblComm_3 is an ordinary field name.
    ''' </summary>
    Friend WithEvents _lblComm_20 As System.Windows.Forms.Label
    Friend WithEvents _lblComm_17 As System.Windows.Forms.Label
    Friend WithEvents _lblComm_18 As System.Windows.Forms.Label
    Friend WithEvents _lblComm_19 As System.Windows.Forms.Label
    Friend WithEvents _lblComm_3 As System.Windows.Forms.Label
    Friend WithEvents PoweredBase As System.Windows.Forms.TabPage
    ''' <summary>
    ''' Menu items and toolbar buttons are ToolStripItems, not Controls. They live in a ToolStrip's
    ''' Items collection and are not found by searching the form's Controls collection.
    ''' </summary>
    Friend WithEvents mnuTileColor As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuTileToDefault As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuDefaultToTile As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator12 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuEditColor As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuCatalogView_Tile As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuInsertTile As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuDeleteTile As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator11 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuTileProperties As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Tab_Page0 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage19 As System.Windows.Forms.TabPage
    Friend WithEvents btNew As System.Windows.Forms.ToolStripButton
    ''' <summary>
    ''' btNew only appears once it is in MnuToolBar's Items, and its Click fires through the
    ''' ToolStrip rather than through a window of its own.
    ''' </summary>
    Friend WithEvents MnuToolBar As System.Windows.Forms.ToolStrip
    ''' <summary>
    ''' A Windows Forms Timer raises Tick on the UI thread, so its handler can touch these controls
    ''' directly. A long-running handler also blocks painting and input while it runs.
    ''' </summary>
    Friend WithEvents Timer As System.Windows.Forms.Timer
    Friend WithEvents Label143 As System.Windows.Forms.Label
    Friend WithEvents Ex_SPBaseFrame_3 As System.Windows.Forms.PictureBox
    Friend WithEvents Ex_SPBaseFrame_4 As System.Windows.Forms.PictureBox
    Friend WithEvents Ex_SPBaseFrame_1 As System.Windows.Forms.PictureBox
    Friend WithEvents Ex_SPBaseFrame_2 As System.Windows.Forms.PictureBox
    Friend WithEvents Label144 As System.Windows.Forms.Label
    Friend WithEvents Label145 As System.Windows.Forms.Label
    Friend WithEvents Label146 As System.Windows.Forms.Label
    Friend WithEvents Label147 As System.Windows.Forms.Label
    ''' <summary>
    ''' HardwireBase joins StandardBase and PoweredBase as TabPage fields. Which TabControl holds
    ''' each page is decided where the pages are added, not by these declarations.
    ''' </summary>
    Friend WithEvents HardwireBase As System.Windows.Forms.TabPage
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents Ex_PPBaseFrame_3 As System.Windows.Forms.PictureBox
    Friend WithEvents Ex_PPBaseFrame_4 As System.Windows.Forms.PictureBox
    Friend WithEvents Ex_PPBaseFrame_1 As System.Windows.Forms.PictureBox
    Friend WithEvents Ex_PPBaseFrame_2 As System.Windows.Forms.PictureBox
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents Label69 As System.Windows.Forms.Label
    Friend WithEvents Label70 As System.Windows.Forms.Label
    Friend WithEvents Label71 As System.Windows.Forms.Label
    Friend WithEvents Label72 As System.Windows.Forms.Label
    Friend WithEvents Ex_PSBaseFrame_3 As System.Windows.Forms.PictureBox
    Friend WithEvents Ex_PSBaseFrame_4 As System.Windows.Forms.PictureBox
    Friend WithEvents Ex_PSBaseFrame_0 As System.Windows.Forms.PictureBox
    Friend WithEvents Ex_PSBaseFrame_1 As System.Windows.Forms.PictureBox
    Friend WithEvents Ex_PSBaseFrame_2 As System.Windows.Forms.PictureBox
    Friend WithEvents Label73 As System.Windows.Forms.Label
    Friend WithEvents Label148 As System.Windows.Forms.Label
    Friend WithEvents Label149 As System.Windows.Forms.Label
    Friend WithEvents Label150 As System.Windows.Forms.Label
    Friend WithEvents Label151 As System.Windows.Forms.Label
    Friend WithEvents Label152 As System.Windows.Forms.Label
    Friend WithEvents Ex_HBaseFrame_3 As System.Windows.Forms.PictureBox
    Friend WithEvents Ex_HBaseFrame_4 As System.Windows.Forms.PictureBox
    Friend WithEvents Ex_HBaseFrame_0 As System.Windows.Forms.PictureBox
    Friend WithEvents Ex_HBaseFrame_1 As System.Windows.Forms.PictureBox
    Friend WithEvents Ex_HBaseFrame_2 As System.Windows.Forms.PictureBox
    Friend WithEvents Label153 As System.Windows.Forms.Label
    Friend WithEvents Label154 As System.Windows.Forms.Label
    Friend WithEvents Label155 As System.Windows.Forms.Label
    Friend WithEvents Label156 As System.Windows.Forms.Label
    Friend WithEvents Label157 As System.Windows.Forms.Label
    Friend WithEvents Label158 As System.Windows.Forms.Label
    ''' <summary>
    ''' These are plain Panels: each clips its child controls to its own bounds, and it scrolls only
    ''' if AutoScroll is set on it.
    ''' </summary>
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents BeltwayOutsideCutouts As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel

    ''' <summary>
    ''' A Private Const is fixed at compile time and visible only inside this class, so changing it
    ''' changes every use within the class at once.
    ''' </summary>
    Private Const TILEDRIFTALLOWANCE As Integer = 3

#Region "Class Variables"
    ''' <summary>
    ''' These Integer coordinate fields start at 0. If a Double is converted with CInt before being
    ''' stored here, VB rounds halves to even, so 2.5 becomes 2 and 3.5 becomes 4.
    ''' </summary>
    Private mouseX As Integer
    Private mouseY As Integer
    Private DragX As Integer
    Private DragY As Integer
    ''' <summary>
    ''' Like every Boolean field in this region, m_Drag starts False when the form is constructed,
    ''' so dragging is off until code sets it.
    ''' </summary>
    Private m_Drag As Boolean
    Private newType As Boolean
    Private BuiltPanel As Boolean
    ''' <summary>
    ''' Both heights start at 0, so any size computed from them before they are assigned uses a zero
    ''' height.
    ''' </summary>
    Private HeightNoStatusbar As Integer
    Private HeightStatusbar As Integer
    ''' <summary>
    ''' Stack_Ok, IconGreen and IconRed are three independent Booleans. Nothing in these
    ''' declarations keeps IconGreen and IconRed from both being True or both being False.
    ''' </summary>
    Private Stack_Ok As Boolean
    Private IconGreen As Boolean
    Private IconRed As Boolean


    Private EditColor_PreTile As Boolean
    ''' <summary>
    ''' Integer fields here, intColorSpecify included, start at 0. That makes 0 both the starting
    ''' value and whatever meaning code gives to 0.
    ''' </summary>
    Private intColorSpecify As Integer
    '----declare brush object via class object
    Private brush1 As System.Drawing.SolidBrush
    ''' <summary>
    ''' SolidBrush implements IDisposable and wraps a GDI+ brush. Code that replaces one of these
    ''' four fields with a new brush therefore owns disposing of the brush it held before.
    ''' </summary>
    Private brush2 As System.Drawing.SolidBrush
    Private brush3 As System.Drawing.SolidBrush
    Private brush4 As System.Drawing.SolidBrush
    ''' <summary>
    ''' These flags only record a choice. Assigning one changes no form property, such as TopMost or
    ''' a status bar's Visible, by itself.
    ''' </summary>
    Private boolViewStatusBar As Boolean
    Private boolAlwaysOnTop As Boolean
    Private boolViewTips As Boolean
    Private bool_TAG5_IsColor As Boolean
    Private bool_TAG4 As Boolean
    Private boolReplaceExistFile As Boolean
    ''' <summary>
    ''' This has the same Int16 range as the tile arrays. Arithmetic with an Integer operand widens
    ''' to Integer, so an overflow only shows up when the result is stored back here.
    ''' </summary>
    Private Insert_Level As Int16
    ''' <summary>
    ''' VB identifiers ignore case, so CtrL_Down and ctrl_down name this same field, while
    ''' Ctrl_Insert on the next line is a separate field.
    ''' </summary>
    Private CtrL_Down As Boolean
    ''' <summary>
    ''' Ctrl_Insert differs from CtrL_Down by more than case, so it is a separate flag; both start
    ''' False.
    ''' </summary>
    Private Ctrl_Insert As Boolean
    Private boolCTRL_OKPlace As Boolean
    ''' <summary>
    ''' This also starts at 0, which cannot be told apart from a real capture at index 0.
    ''' </summary>
    Private Captured_Index As Integer
    ''' <summary>
    ''' PanelSpacing and panelLeft both start at 0. Until they are set, any position computed as
    ''' panelLeft plus an index times PanelSpacing is 0; for example, index 3 gives 0 + 3 * 0 = 0.
    ''' </summary>
    Private PanelSpacing As Integer
    Private panelLeft As Integer
    Private boolCatalogView As Boolean
    ''' <summary>
    ''' This starts at 0, not -1, so before anything sets it, it reads as the first item rather than
    ''' as no selection.
    ''' </summary>
    Private selectedPanelIndex As Integer
    Private OptionEditing As Boolean
    Private topCapOptionEditing As Boolean
    ''' <summary>
    ''' Tips starts as Nothing rather than an empty string, as do strTag3 and CurrentSelectedType.
    ''' VB's = operator treats Nothing and "" as equal, but calling a String method such as Length
    ''' on Nothing throws NullReferenceException.
    ''' </summary>
    Private Tips As String
    Private PrintPreview As Boolean
    Private strTag3 As String
    ''' <summary>
    ''' lstTypeHeight starts at 0, so a height derived from it before it is assigned comes out as 0.
    ''' </summary>
    Private lstTypeHeight As Integer
    Private newProperty As Boolean
    ''' <summary>
    ''' As a Double, this running total accumulates binary rounding error; for example, 0.1 + 0.2
    ''' gives 0.30000000000000004. Round it before displaying it or comparing it for equality.
    ''' </summary>
    Private ListPriceTotal As Double
    Private CurrentSelectedType As String
    ''' <summary>
    ''' FileOpened starts False on each new form instance and is not shared between instances, so
    ''' each form tracks its own open state.
    ''' </summary>
    Private FileOpened As Boolean
#End Region

End Class
