' Declares the designer-managed members of a Windows Forms window: menu items, toolbar buttons, a
' status strip, a tooltip, a folder browser, property grids, tab controls, panels, labels and
' groups of BRASADEX controls, followed by private fields for mouse, drag, display, color,
' printing, pricing and file state. Every control field is Friend WithEvents, so code anywhere in
' the same assembly can reach it, and any Sub with a Handles clause on it is wired whenever the
' field is assigned. The private fields carry no logic of their own and start at their type
' defaults: False, 0 or Nothing.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets handlers attach through Handles clauses; reassigning this field moves those
    ''' handlers from the old item to the new one, so a replacement item must go through the field
    ''' to stay wired.
    ''' </summary>
    Friend WithEvents mnuCPanel As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuCatalogView_Panel As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' A ToolStripSeparator only draws a dividing line and raises no command, so the numbered
    ''' separators here carry no behaviour of their own.
    ''' </summary>
    Friend WithEvents ToolStripSeparator10 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuCRemoveTop As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuCRemoveAll As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuCClearAll As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator8 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuCMatch As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator9 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuCProperties As System.Windows.Forms.ToolStripMenuItem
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
    ''' <summary>
    ''' A ToolTip component shows text for each control registered with SetToolTip, and its Active
    ''' property switches all of those tips on or off at once.
    ''' </summary>
    Friend WithEvents ToolTip As System.Windows.Forms.ToolTip
    ''' <summary>
    ''' ToolStripButton raises Click when activated; CheckOnClick is False by default, so a button
    ''' meant to toggle must flip its own Checked state unless that property is set.
    ''' </summary>
    Friend WithEvents btNew As System.Windows.Forms.ToolStripButton
    Friend WithEvents btOpen As System.Windows.Forms.ToolStripButton
    Friend WithEvents btSave As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator13 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents btPrint As System.Windows.Forms.ToolStripButton
    Friend WithEvents btPrintPreview As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator14 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents btPN As System.Windows.Forms.ToolStripButton
    Friend WithEvents btCatalogView As System.Windows.Forms.ToolStripButton
    Friend WithEvents btGraphic As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator15 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents btOnTop As System.Windows.Forms.ToolStripButton
    Friend WithEvents btStatus As System.Windows.Forms.ToolStripButton
    Friend WithEvents btToolTip As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator16 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents btExit As System.Windows.Forms.ToolStripButton
    ''' <summary>
    ''' FolderBrowserDialog returns DialogResult.OK from ShowDialog when a folder is chosen, and
    ''' only then should SelectedPath be read as the user's choice.
    ''' </summary>
    Friend WithEvents ProjectBrowser As System.Windows.Forms.FolderBrowserDialog
    ''' <summary>
    ''' A StatusStrip lays out its items in the order of its Items collection, not by the numbers in
    ''' the label names below; picStatusBarColor is a ToolStripStatusLabel, not a picture box.
    ''' </summary>
    Friend WithEvents StatusBar As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripStatusLabel0 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel7 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel8 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents picStatusBarColor As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents mnuNew As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuOpen As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuSave As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuPrintPreview As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuPrint As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuClose As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuView As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' Only the suffixes declared here exist: MarkOutside has 4 and 5, and MarkInside has 0 and 4
    ''' through 12, so code that builds these names from a counter meets gaps at 0 to 3 and at 1 to
    ''' 3 respectively.
    ''' </summary>
    Friend WithEvents MarkOutside_5 As System.Windows.Forms.Label
    Friend WithEvents MarkOutside_4 As System.Windows.Forms.Label
    Friend WithEvents MarkInside_0 As System.Windows.Forms.Label
    Friend WithEvents MarkInside_12 As System.Windows.Forms.Label
    Friend WithEvents MarkInside_11 As System.Windows.Forms.Label
    Friend WithEvents MarkInside_10 As System.Windows.Forms.Label
    Friend WithEvents MarkInside_9 As System.Windows.Forms.Label
    Friend WithEvents MarkInside_8 As System.Windows.Forms.Label
    Friend WithEvents MarkInside_7 As System.Windows.Forms.Label
    Friend WithEvents MarkInside_6 As System.Windows.Forms.Label
    Friend WithEvents MarkInside_4 As System.Windows.Forms.Label
    Friend WithEvents MarkInside_5 As System.Windows.Forms.Label
    Friend WithEvents Label108 As System.Windows.Forms.Label
    Friend WithEvents Label109 As System.Windows.Forms.Label
    ''' <summary>
    ''' The BRASADEX fields come in groups keyed by a suffix from 6 to 36 in steps of 6: Ex_Veneer,
    ''' Ex_FabricFiller, Ex_Special and Ex_Laminate have all six, Ex_Passage has five (12 to 36) and
    ''' Marker has three (24 to 36).
    ''' </summary>
    Friend WithEvents Ex_Veneer36 As BRASADEX
    Friend WithEvents Ex_Veneer30 As BRASADEX
    Friend WithEvents Ex_Veneer24 As BRASADEX
    Friend WithEvents Ex_Veneer18 As BRASADEX
    Friend WithEvents Ex_Veneer12 As BRASADEX
    Friend WithEvents Ex_Veneer6 As BRASADEX
    Friend WithEvents Marker36 As BRASADEX
    Friend WithEvents Marker30 As BRASADEX
    Friend WithEvents Marker24 As BRASADEX
    Friend WithEvents Ex_FabricFiller36 As BRASADEX
    Friend WithEvents Ex_FabricFiller30 As BRASADEX
    Friend WithEvents Ex_FabricFiller24 As BRASADEX
    Friend WithEvents Ex_FabricFiller18 As BRASADEX
    Friend WithEvents Ex_FabricFiller12 As BRASADEX
    Friend WithEvents Ex_FabricFiller6 As BRASADEX
    ''' <summary>
    ''' A PropertyGrid shows the public properties of whatever object is in its SelectedObject and
    ''' writes edits straight back through that object's setters, so each of these three grids
    ''' changes the live object it is given.
    ''' </summary>
    Friend WithEvents PadPropertyGrid As System.Windows.Forms.PropertyGrid
    Friend WithEvents PanelPropertyGrid As System.Windows.Forms.PropertyGrid
    Friend WithEvents ToptrimPropertyGrid As System.Windows.Forms.PropertyGrid
    ''' <summary>
    ''' Despite its name this field is a TabControl; the TabPage fields such as TabPage19 are the
    ''' page type.
    ''' </summary>
    Friend WithEvents Tab_Page12 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage19 As System.Windows.Forms.TabPage
    ''' <summary>
    ''' A Panel is a container, so moving, hiding or disposing it does the same to every control
    ''' placed inside it.
    ''' </summary>
    Friend WithEvents OutsideFiler0 As System.Windows.Forms.Panel
    Friend WithEvents Label120 As System.Windows.Forms.Label
    Friend WithEvents Label121 As System.Windows.Forms.Label
    Friend WithEvents Label122 As System.Windows.Forms.Label
    Friend WithEvents Label123 As System.Windows.Forms.Label
    Friend WithEvents Label124 As System.Windows.Forms.Label
    Friend WithEvents Label125 As System.Windows.Forms.Label
    Friend WithEvents Insidefiler0 As System.Windows.Forms.Panel
    Friend WithEvents Label119 As System.Windows.Forms.Label
    Friend WithEvents Label118 As System.Windows.Forms.Label
    Friend WithEvents Label117 As System.Windows.Forms.Label
    Friend WithEvents Label116 As System.Windows.Forms.Label
    Friend WithEvents Label115 As System.Windows.Forms.Label
    Friend WithEvents Label114 As System.Windows.Forms.Label
    Friend WithEvents OutsideFiler1 As System.Windows.Forms.Panel
    Friend WithEvents Label135 As System.Windows.Forms.Label
    Friend WithEvents Label136 As System.Windows.Forms.Label
    Friend WithEvents Label137 As System.Windows.Forms.Label
    Friend WithEvents InsideFiler1 As System.Windows.Forms.Panel
    Friend WithEvents Label132 As System.Windows.Forms.Label
    Friend WithEvents Label133 As System.Windows.Forms.Label
    Friend WithEvents Label134 As System.Windows.Forms.Label
    Friend WithEvents InsideFiler2 As System.Windows.Forms.Panel
    Friend WithEvents Label126 As System.Windows.Forms.Label
    Friend WithEvents Label128 As System.Windows.Forms.Label
    Friend WithEvents Label129 As System.Windows.Forms.Label
    Friend WithEvents OutsideFiler2 As System.Windows.Forms.Panel
    Friend WithEvents Label127 As System.Windows.Forms.Label
    Friend WithEvents Label130 As System.Windows.Forms.Label
    Friend WithEvents Label131 As System.Windows.Forms.Label
    Friend WithEvents Ex_Special36 As BRASADEX
    Friend WithEvents Ex_Special30 As BRASADEX
    Friend WithEvents Ex_Special24 As BRASADEX
    Friend WithEvents Ex_Special18 As BRASADEX
    Friend WithEvents Ex_Special12 As BRASADEX
    Friend WithEvents Ex_Special6 As BRASADEX
    ''' <summary>
    ''' Tab_Page14 and Tab_Page13 below are also TabControl instances, and their suffix numbers do
    ''' not match the TabPage fields declared beside them.
    ''' </summary>
    Friend WithEvents Tab_Page14 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage12 As System.Windows.Forms.TabPage
    ''' <summary>
    ''' RadioButtons with AutoCheck left on uncheck their siblings in the same parent container, so
    ''' if these two share a parent only one of them can be checked at a time.
    ''' </summary>
    Friend WithEvents tabG_14 As System.Windows.Forms.RadioButton
    Friend WithEvents TabG_13 As System.Windows.Forms.RadioButton
    Friend WithEvents Tab_Page13 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage22 As System.Windows.Forms.TabPage
    Friend WithEvents Ex_Passage36 As BRASADEX
    Friend WithEvents Ex_Passage30 As BRASADEX
    Friend WithEvents Ex_Passage24 As BRASADEX
    Friend WithEvents Ex_Passage18 As BRASADEX
    Friend WithEvents Ex_Passage12 As BRASADEX
    Friend WithEvents mnuFullHeightTile As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Ex_Laminate36 As BRASADEX
    Friend WithEvents Ex_Laminate30 As BRASADEX
    Friend WithEvents Ex_Laminate24 As BRASADEX
    Friend WithEvents Ex_Laminate18 As BRASADEX
    Friend WithEvents Ex_Laminate12 As BRASADEX
    Friend WithEvents Ex_Laminate6 As BRASADEX

#Region "Panel builder variables" '3 panels are being used in each frame. The Controls are in arrays based on the Panel.
    'Frames are the main Panel, the Inside panel and the Outside panel. Frame(x) is an array of the top level of all controls in a frame.
    'The top level includes all panels.
    Private Ex_Stacker() As PictureBox

    Private mouseX As Integer         'Used for mouse position.
    Private mouseY As Integer         'Used for mouse position.
    Private DragX As Integer          'Used during the dragging of an object.
    Private DragY As Integer          'Used during the dragging of an object.

    ''' <summary>
    ''' Like every Boolean field in this class, m_Drag reads False until something sets it.
    ''' </summary>
    Private m_Drag As Boolean

    Private newType As Boolean               'Flag for File, New (New panel type if true).
    Private BuiltPanel As Boolean          'Flag to handle PN display.

    ''' <summary>
    ''' Both heights start at 0, so reading either before it is assigned yields a height of zero.
    ''' </summary>
    Private HeightNoStatusbar As Integer         'panel height
    Private HeightStatusbar As Integer
    Private IconGreen As Boolean
    Private IconRed As Boolean
    Private EditColor_PreTile As Boolean       'Flag to know that textcolor is being edited 
    Private intColorSpecify As Integer        'In Coloredit this shows if insidetext or outsidetext is used.
    ''' <summary>
    ''' Each brush is Nothing until assigned; a SolidBrush holds a GDI+ resource released by
    ''' Dispose, so code that replaces one is responsible for releasing the old one.
    ''' </summary>
    Private brush1 As SolidBrush
    Private brush2 As SolidBrush
    Private brush3 As SolidBrush
    Private brush4 As SolidBrush
    Private boolViewStatusBar As Boolean
    Private boolAlwaysOnTop As Boolean
    Private boolViewTips As Boolean
    Private bool_TAG5_IsColor As Boolean
    Private bool_TAG4 As Boolean
    Private boolReplaceExistFile As Boolean

    ''' <summary>
    ''' A Short holds -32768 to 32767; VB checks integer overflow by default, so pushing this count
    ''' past 32767 raises OverflowException rather than wrapping.
    ''' </summary>
    Private Insert_Level As Short                     'Variable to information about how many pads user choose to insert
    Private CtrL_Down As Boolean                      'Flag if user pressing control 
    Private Ctrl_Insert As Boolean                    'Flag if user inserting one control
    Private boolCTRL_OKPlace As Boolean               'Flag to indicate "Ctrl" key is under move function
    ''' <summary>
    ''' Integer fields default to 0, which is also a valid first index, so the default alone cannot
    ''' signal that nothing is captured; the same holds for selectedPanelIndex.
    ''' </summary>
    Private Captured_Index As Integer                 ' Captured Pad's index for multi-pads moving
    Private VZAR As Integer                           'This variable is used in the match function. Determines which side of top piece menuItem
    Private panelLeft As Integer                      'For move panel between index of PadStackonInside.Location.X and OutsidePanel.Width
    Private boolCatalogView As Boolean
    Private selectedPanelIndex As Integer
    Private OptionEditing As Boolean 'indicate another combobox editing 
    Private topCapOptionEditing As Boolean 'indicate top cap combobox editing
    ''' <summary>
    ''' Tips starts as Nothing; &amp; concatenation treats Nothing as empty text, but a member call
    ''' such as Tips.Length throws NullReferenceException until the field is assigned.
    ''' </summary>
    Private Tips As String 'Tips display info
    'Printing
    Private PrintPreview As Boolean 'if true, PrintPanel_BeginPrint will not reset the print variable scale.
    Private strTag3 As String 'Color name.
    Private lstTypeHeight As Integer
    Private newProperty As Boolean
    ''' <summary>
    ''' Double is binary floating point, so summed prices drift: 0.1 + 0.2 gives
    ''' 0.30000000000000004, and a running total needs rounding before display or exact comparison.
    ''' </summary>
    Private ListPriceTotal As Double
    Private CurrentSelectedType As String
    Private FileOpened As Boolean
#End Region
End Class
