' Defines two pieces of the panel builder. The first is a panel info type with panel type and
' height enums plus stack-on handling. The second is a tile control whose type setter drives its
' color, tag, caption and SIF description. Stack-ons live in the shared cPanel array: cPanel(0)
' holds the count, and slots 1 and 2 hold the stacked panels, which the height totals then sum.
' The tile control shows a complete or incomplete icon once placed and builds an options tooltip
' from its SIF data when hovered.
Imports PBComm.mDeclare
Imports System.ComponentModel

Public Class cOBMEVEXPanel
	Inherits PBComm.cPanelInfo
	Public panelPriceLine As PBComm.cPriceLineInfoStructure.PriceLine

	''' <summary>
	''' Member values are not in declaration order and are stored as numbers, so a new type needs an
	''' unused number; 13 is the highest used.
	''' </summary>
	Public Enum PanelTypes
		None = 0
		System_Frame = 1
		System_Stacker_Frame = 8
		System_Door = 2
		System_Sliding_Door = 9
		Filler_Frame = 3
		Filler_Stacker_Frame = 7
		FullHeight_Frame = 4
		FullHeight_Stacker_Frame = 10
		FullHeight_Filler_Frame = 5
        FullHeight_Filler_Stacker_Frame = 11
        FullHeight_Door = 12
        Raw_Frame = 6
		Raw_stacker_Frame = 13
	End Enum

	Private _type As PanelTypes
    Public SlidingDoorRH As Boolean
    Public SlidingDoorJAMB As String

	''' <summary>
	''' PH_66 and PH_67 share the value 198, so they compare equal and a stored 198 cannot show
	''' which name was meant.
	''' </summary>
	Public Enum PanelHeights
		PH_0 = 0
		PH_6 = 0 + 18
		PH_12 = 0 + 36
		PH_18 = 0 + 54
		PH_24 = 0 + 72
		PH_37 = 0 + 108
		PH_43 = 0 + 126
		PH_49 = 0 + 144
		PH_55 = 0 + 162
        PH_61 = 0 + 180
        PH_66 = 0 + 198
		PH_67 = 0 + 198
		PH_73 = 0 + 216
		PH_79 = 0 + 234
		PH_85 = 0 + 252
		PH_91 = 0 + 270
		PH_97 = 0 + 288
	End Enum

    ''' <summary>Type of PanelTypes</summary>
	Public Property Type() As PanelTypes
		Get
			Return _type
		End Get
		Set(ByVal value As PanelTypes)
			_type = value
		End Set
	End Property

	Private Panel_Height As PanelHeights
    ''' <summary>
    ''' Each value equals the number in its name, e.g. PW_42 is 42.
    ''' </summary>
    Public Enum PanelWidths
        PW_0 = 0
        PW_12 = 0 + 12
        PW_18 = 0 + 18
        PW_24 = 0 + 24
        PW_30 = 0 + 30
        PW_36 = 0 + 36
        PW_42 = 0 + 42
        PW_48 = 0 + 48
        PW_60 = 0 + 60
    End Enum

	''' <summary>Height of panel Selected from PanelHeights drop down</summary>
	''' <value>value must be one of the PanelHeights</value>
	''' <returns>Panel_Height must be one of the PanelHeights</returns>
	Public Property pHeight() As PanelHeights
		Get
			Return Panel_Height
		End Get
		Set(ByVal value As PanelHeights)
			Panel_Height = value
		End Set
	End Property

	''' <summary>Height of panel in: in string format</summary>
	''' <returns>converts PanelHeights to String using its value</returns>
	''' <remarks>Dont Try to SET this value</remarks>
	Public ReadOnly Property pHeightSTR() As String
		Get
			Return mPanelInfo.ConvertPanelHeight_PH_STR(Panel_Height)
		End Get
	End Property

	Private Panel_TotalHeight As PanelHeights
	''' <summary>Heights of panel plus any Stackons After pHeight is set</summary>
	''' <value>set before Add_StackOns is launched</value>
	''' <returns>Value combined by add_stackOns</returns>
	<Browsable(False)> Public Property pHeightTotal() As PanelHeights
		Get
			Return Panel_TotalHeight
		End Get
		Set(ByVal value As PanelHeights)
			Panel_TotalHeight = value
		End Set
	End Property

	''' <summary>Heights of panel plus any Stackons After pHeight is set</summary>
	''' <value>set before Add_StackOns is launched</value>
	''' <returns>Sets by converting pHeightTotal to string via PanelHeights.value</returns>
	<Browsable(False)> Public ReadOnly Property pHeightTotalSTR() As String
		Get
			Return mPanelInfo.ConvertPanelHeight_PH_STR(Panel_TotalHeight)
		End Get
	End Property

	''' <summary>
	''' Adds stackon to a panel such as a door or peg member
	''' </summary>
    Public Sub StackOn_Add(ByVal StackOnHeight As PanelHeights, ByVal PanelType As PanelTypes)
        ' The counter lives on cPanel(0), not on this instance, and is capped at two. Starting
        ' from 0, the first call fills cPanel(1), the second fills cPanel(2), and any further call
        ' returns without change.
        If cPanel(0).StackOnCount = 2 Then Exit Sub

		Dim nuHeight As PanelHeights
		nuHeight = StackOnHeight
		cPanel(0).StackOnCount += 1

		Dim x As Integer = cPanel(0).StackOnCount

        cPanel(x).Type = PanelType
        cPanel(x).Visible = True
        cPanel(x).pHeight = nuHeight

        ' The part number is looked up from the type, the stack-on height as text and the width
        ' text "xx".
        cPanel(x).PartNumber = mPanelInfo.FindPartNumber_Panel(PanelType, mPanelInfo.ConvertPanelHeight_PH_STR(nuHeight), "xx")

        ' Sets the shared typeChanged flag after every added stack-on.
        typeChanged = True
    End Sub

	''' <summary>
	''' finds total heights of combined stackOns after pHeight is set
	''' </summary>
    Public Function Find_TotalHeight_StackOns() As PanelHeights
        Dim fnlHeight As Short
        ' Always adds slots 1 and 2 whatever the stack-on count. For example, height texts "12"
        ' and "24" give 36, which is passed back as "36" for conversion to a PanelHeights value.
        ' Each text must be numeric or CShort throws.
        fnlHeight = CShort(cPanel(1).pHeightSTR) + CShort(cPanel(2).pHeightSTR)
        Return mPanelInfo.ConvertPanelHeight_STR_PH(CStr(fnlHeight))
    End Function

	''' <summary>
	''' finds total heights of combined stackOns after pHeight is set
	''' </summary>
    Public Function Find_TotalHeight_StackOnsSTR() As String
        Dim fnlHeight As Short
        ' Loops over this instance's StackOnCount, while StackOn_Add raises the count on
        ' cPanel(0); with a count of 0 the loop is skipped and "0" is returned.
        For x As Integer = 1 To Me.StackOnCount
            fnlHeight = fnlHeight + CShort(cPanel(x).pHeightSTR)
        Next
        Return CStr(fnlHeight)
    End Function

End Class

#Region "OBMEVEX Pad"
''' <summary>
''' Tile control for one pad; setting tType chooses its color, tag, caption and width, and setting
''' Complete picks the status icon.
''' </summary>
Public Class BRASADEX

	Public PriceLine As PBComm.cPriceLineInfoStructure.PriceLine

	Private Panel_LoadBar As Boolean
	Public Property tLoadBar() As Boolean
		Get
			Return Panel_LoadBar
		End Get
		Set(ByVal value As Boolean)
			Panel_LoadBar = value
		End Set
	End Property

	Private Tile_Type As TileTypes
	Private Tile_Height As TileHeights
	Private Tile_PlaceType As TileTypes

#Region "Enums"
	Public Enum TileTypes
		None_PT = 0
		Veneer = 1
		Acoustic = 2
		Tackable = 3
		Fabric_Filler = 4
		Perforated_Steel = 5
		Passage = 6
		Passage_Back = 7
		Window = 8
		Window_Back = 9
		Marker = 10
		Slatwall = 11
		PowerAccess_NPPB = 12
		PowerAccess_PPB = 13
		PowerData_NPPB = 14
		PowerData_PPB = 15
		BlankPowerData = 16
		FullHeight_Fabric = 17
		FullHeight_Veneer = 18
		Painted_MDF = 19
		Laminate_SPL = 20
		Smart = 21
	End Enum

	''' <summary>
	''' Each value is three times the number in its name, e.g. TH_14 is 42; tHeight also uses the
	''' value as the control height.
	''' </summary>
	Public Enum TileHeights
		TH_0 = 0
		TH_6 = 0 + 18
		TH_10 = 0 + 30
		TH_12 = 0 + 36
		TH_14 = 0 + 42
		TH_18 = 0 + 54
		TH_24 = 0 + 72
		TH_30 = 0 + 90
        TH_36 = 0 + 108
	End Enum
#End Region

#Region "TileHeight"
	''' <summary>Height of Tile Selected from Tile Heighhts drop down</summary>
	''' <value>value must be one of the TileHeights</value>
	''' <returns>Tile_Height must be one of the TileHeights</returns>
	Public Property tHeight() As TileHeights
		Get
			Return Tile_Height
		End Get
		Set(ByVal value As TileHeights)
			Tile_Height = value
            ' The enum value becomes the control's height in pixels, so TH_12 makes the control 36
            ' tall; Refresh then redraws it.
            Me.Height = Value
            Me.Refresh()
		End Set
	End Property

	''' <summary>Height of Tile in in string format</summary>
	''' <returns>converts TileHeights to String using its value</returns>
	''' <remarks>Dont Try to SET this value</remarks>
	Public ReadOnly Property tHeightSTR() As String
        Get
            Return mTileInfo.ConvertTileHeight_TH_STR(Tile_Height)
        End Get
    End Property
#End Region

#Region "Type"
    Public ReadOnly Property TypeSTR() As String
        Get
            ' The text depends on both type and current height, so setting tHeight after tType
            ' leaves Caption out of date until tType is set again.
            Return mTileInfo.ConvertTileType_TT_STR(Tile_Type, Me.tHeight)
        End Get
    End Property

	''' <summary>
	''' property deals with how a tile is replaced
	''' </summary>
	''' <value>Placetype and Type have to match before replacing. FullHeight tile cant be replaced with a half height tile</value>
	Public Property Place_Type() As TileTypes
		Get
			Return Tile_PlaceType
		End Get
		Set(ByVal value As TileTypes)
			Tile_PlaceType = value
		End Set
	End Property

	''' <summary>Type of pad</summary>
	''' <value>Value must be one of the TileTypes</value>
	''' <returns>Tile_Type must be one of the TileTypes. sets TypeSTR and tileColor</returns>
	Public Property tType() As TileTypes
		Get
			Return Tile_Type
		End Get
		Set(ByVal value As TileTypes)
            ' Every TileTypes member has a case. The Tag is rewritten only when the tile is
            ' placed: it becomes "Fabric" for acoustic, full height fabric, tackable, smart and
            ' fabric filler tiles, and an empty string for the rest.
            Select Case value
                Case TileTypes.None_PT
                    Me.ButtonColor = mDeclare.cColor.tileColorFabric
                    If Me.Placed = True Then Me.Tag = ""
                Case TileTypes.Veneer, TileTypes.FullHeight_Veneer
                    Me.ButtonColor = mDeclare.cColor.tileColorWood
                    If Me.Placed = True Then Me.Tag = ""
                Case TileTypes.Laminate_SPL
                    Me.ButtonColor = mDeclare.cColor.panelColorLaminate
                    If Me.Placed = True Then Me.Tag = ""
                Case TileTypes.Acoustic, TileTypes.FullHeight_Fabric
                    Me.ButtonColor = mDeclare.cColor.tileColorFabric
                    If Me.Placed = True Then Me.Tag = "Fabric"
                Case TileTypes.Tackable
                    Me.ButtonColor = mDeclare.cColor.tileColorFabric
                    If Me.Placed = True Then Me.Tag = "Fabric"
                Case TileTypes.Smart
                    Me.ButtonColor = mDeclare.cColor.tileColorFabric
                    If Me.Placed = True Then Me.Tag = "Fabric"
                Case TileTypes.Fabric_Filler
                    Me.ButtonColor = mDeclare.cColor.tileColorFabric
                    If Me.Placed = True Then Me.Tag = "Fabric"
                Case TileTypes.Marker
                    Me.ButtonColor = mDeclare.cColor.tileColorWhiteboard
                    If Me.Placed = True Then Me.Tag = ""
                Case TileTypes.Perforated_Steel
                    Me.ButtonColor = mDeclare.cColor.tileColorPerforated
                    If Me.Placed = True Then Me.Tag = ""
                Case TileTypes.Passage
                    Me.ButtonColor = mDeclare.cColor.tileColorOpen
                    If Me.Placed = True Then Me.Tag = ""
                Case TileTypes.Passage_Back
                    Me.ButtonColor = mDeclare.cColor.tileColorOpen
                    If Me.Placed = True Then Me.Tag = ""
                    Me.Complete = False
                Case TileTypes.Window
                    Me.ButtonColor = mDeclare.cColor.tileColorGlazed
                    If Me.Placed = True Then Me.Tag = ""
                Case TileTypes.Window_Back
                    Me.ButtonColor = mDeclare.cColor.tileColorGlazed
                    If Me.Placed = True Then Me.Tag = ""
                    Me.Complete = False
                Case TileTypes.Slatwall
                    Me.ButtonColor = mDeclare.cColor.tileColorSteel
                    If Me.Placed = True Then Me.Tag = ""
                Case TileTypes.PowerAccess_NPPB
                    Me.ButtonColor = mDeclare.cColor.tileColorSteel
                    If Me.Placed = True Then Me.Tag = ""
                Case TileTypes.PowerAccess_PPB
                    Me.ButtonColor = mDeclare.cColor.tileColorSteel
                    If Me.Placed = True Then Me.Tag = ""
                Case TileTypes.PowerData_NPPB
                    Me.ButtonColor = mDeclare.cColor.tileColorSteel
                    If Me.Placed = True Then Me.Tag = ""
                Case TileTypes.PowerData_PPB
                    Me.ButtonColor = mDeclare.cColor.tileColorSteel
                    If Me.Placed = True Then Me.Tag = ""
                Case TileTypes.BlankPowerData
                    Me.ButtonColor = mDeclare.cColor.tileColorSteel
                    If Me.Placed = True Then Me.Tag = ""
                Case TileTypes.Painted_MDF
                    Me.ButtonColor = mDeclare.cColor.colorSteel
                    If Me.Placed = True Then Me.Tag = ""
            End Select
            ' Tile_Type is stored after the color is chosen and before Caption is set, because
            ' TypeSTR reads it.
            Tile_Type = value
            ' ACADColor is derived from the ButtonColor chosen in the Select, so this must follow
            ' it.
            Me.ACADColor = mDeclare.cColor.FindACAD_Color(Me.ButtonColor)

            Caption = TypeSTR

            ' Width is reset to 115 on each type change, matching the Load handler.
            Width = 115

            Dim ua As String
            ua = " Tile"
            ' The SIF description is the caption plus " Tile", e.g. a caption of "Acoustic" gives
            ' "Acoustic Tile".
            sifData.PD = Caption & ua
            Me.Refresh()
        End Set
    End Property
#End Region

    Private _complete As Boolean
    Public Property Complete() As Boolean
        Get
            Return _complete
        End Get
        Set(ByVal value As Boolean)
            _complete = value
            ' An icon shows only for a placed tile that is not a window back or passage back;
            ' those and unplaced tiles get no image.
            If Placed = True Then
                If Not tType = TileTypes.Window_Back And Not tType = TileTypes.Passage_Back Then
                    If Value = False Then
                        picOption.Image = My.Resources.Incomplete
                    Else
                        picOption.Image = My.Resources.Complete
                    End If
                Else
                    picOption.Image = Nothing
                End If
            Else
                picOption.Image = Nothing
            End If
        End Set
    End Property

    Private Sub BRASADEX_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Width = 115
    End Sub

    Private Sub picOption_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles picOption.MouseHover

        ' The options table is built only while TileON_Counter is above zero; otherwise the
        ' tooltip is cleared.
        If TileON_Counter > 0 Then
            ToolTip.ToolTipTitle = Me.PartNumber
            Dim ONsTable As String
            ONsTable = Nothing
            Dim title As String
            ' Header row from OptionsOnToolTip, followed by a dashed rule line.
            title = mPanelBuilder.OptionsOnToolTip(1, "Option", "Description")
            title = title & "-----------------------------------------------------"

            ' The table opens with the SIF description and a blank line.
            ONsTable = sifData.PD & vbCr & vbCr

            ONsTable = ONsTable & title & vbCr
            Dim k As Integer
            Dim i As Integer

            ' Group and level counts come from cTile(Me.Index), while option numbers and
            ' descriptions come from this control's sifData, so both must describe the same tile.
            ' Each row is formatted with TileON_Counter as its first argument.
            For k = 1 To cTile(Me.Index).GTable_Counter
                For i = 1 To cTile(Me.Index).TileON_Level(k)
                    ONsTable = ONsTable & mPanelBuilder.OptionsOnToolTip(TileON_Counter, sifData.ONs(k, i), sifData.ODs(k, i))
                Next i
            Next k

            ' sender is picOption, the only control this handler is attached to.
            ToolTip.SetToolTip(sender, ONsTable)
        Else
            ToolTip.SetToolTip(sender, "")
        End If
    End Sub

End Class
#End Region
