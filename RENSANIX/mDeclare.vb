' Holds application-wide state as public module fields that the forms and helper modules read and
' write directly. These fields cover project paths and names, the panel and tile arrays, color
' tables, preview data and flags set by dialogs for their callers.
Imports PBComm
Imports System.Drawing
Imports System.Windows
Module mDeclare
    Public cColor As New cColorACAD
    Public strPathINI, strTheProjectName, strThe3DSym_Dir, strTheSIFFiles_Dir, strTheProjectPath As String
    Public CatalogCode As String = "CAP"
    Public MC As String = "TRC"
    Public Tile_Level1, Tile_Level2, Tile_Level3, Tile_Level4, Tile_Level5, Tile_Level6, Tile_Level7, Tile_Level8, Tile_Level9, Tile_Level10 As Integer
    Public PreviewPanelTypeDescription() As String
    Public strPanelTypeName As String
    Public bmpPanelType As Bitmap
    Public SelectedTypes() As String
    Public STITLE As String = "ProjectPanel for Belrovo Capture"
    Public iniFileName As String = "RENSANIX"
    Public Panel_type As String
    ''' <summary>
    ''' ShowPrintPreview reads both label arrays from index 1 up to the panel index it is given.
    ''' </summary>
    Public PreviewPanelType(), TileColorTextLabel(), TileColorTextLabelTop() As String
    Public PanelTypeBitmap() As Bitmap
    Public strFabricLegend(,) As String
    Public SelectedListIndex As Integer
    Public bPrint As Boolean
    Public TotalPanelType As Integer
    Public Text_Notes(,) As String
    ''' <summary>
    ''' Declares three elements, indices 0 to 2, each Nothing until assigned. The options dialog
    ''' uses only index 0.
    ''' </summary>
    Public cPanel(2) As cCAPPanel
    ''' <summary>
    ''' Both arrays have 11 slots, and FabricColorLegend reads only indices 1 to 10.
    ''' </summary>
    Public ColorColor(10) As Color
    Public ColorText(10) As String
    ''' <summary>
    ''' Twenty slots, indices 0 to 19, matching MAXTILES.
    ''' </summary>
    Public cTile(19) As CAPPAD
    ''' <summary>
    ''' The number of tile slots, 0 to 19.
    ''' </summary>
    Public Const MAXTILES As Integer = 20
    Public Captured As Boolean
    Public Outsidepanel(2), Insidepanel(2) As Windows.Forms.Panel
    Public boolViewPartNumber As Boolean
    Public boolViewImgOnTile As Boolean
    Public ShowOptionWindow As Boolean = True
    Public strVersion As String
    Public pbCADVersion As String
    Public typeChanged As Boolean
    ''' <summary>
    ''' The options dialog sets this on close: it is False after OK and True otherwise.
    ''' </summary>
    Public Cancel As Boolean
    Public panelTop, insidepanelleft, outsidepanelleft As Integer
    Public PMRegistered As Boolean
    Public PanelBuilderClosed As Boolean
    Public runInsideProjectSpec As Boolean = False
End Module
