Imports System.ComponentModel

''' <summary>
''' A panel frame. Stack-ons live in the shared cPanel array: slot 0 keeps the stack-on count, and
''' slots 1 and 2 hold the stack-ons.
''' </summary>
Public Class cCAPPanel
    Inherits PBComm.cPanelInfo
    Public panelPriceLine As PBComm.cPriceLineInfoStructure.PriceLine
    Public ToptrimPriceLine As PBComm.cPriceLineInfoStructure.PriceLine

    ''' <summary>Saved in the .pty file by number.</summary>
    Public Enum PanelTypes
        None = 0
        Standard = 1
        Powered = 2
        Hardwire = 3
        Stacker = 4
        Screen = 5
        ScreenChanel = 6
        Glass_Stacker = 7
    End Enum

    ''' <summary>
    ''' A value is the frame's drawn height in pixels, 3 to the inch: a stack-on is drawn at its
    ''' full height (PH_8 is 24), a base frame and a total without the 6'' beltway below them
    ''' (PH_34 is 84, the 28'' tile it holds). Use ConvertPanelHeight_PH_STR for the inches.
    ''' </summary>
    Public Enum PanelHeights
        PH_0 = 0
        PH_8 = 8 * 3
        PH_16 = 16 * 3
        PH_24 = 24 * 3
        PH_34 = (34 - 6) * 3
        PH_42 = (42 - 6) * 3
        PH_50 = (50 - 6) * 3
        PH_58 = (58 - 6) * 3
        PH_66 = (66 - 6) * 3
        PH_74 = (74 - 6) * 3
        PH_82 = (82 - 6) * 3
        PH_90 = (90 - 6) * 3
        PH_98 = (98 - 6) * 3
    End Enum

    Public Enum TopTrim
        FullFrameTopCap = 0
        FramelessTopCap = 1
    End Enum

    Public Enum BeltwayType
        Standard = 0
        Powered = 1
    End Enum

    ''' <summary>The names go into the frame's part number: two blank covers, one cut-out and one blank, two cut-outs.</summary>
    Public Enum CoverType
        BB = 0
        CB = 1
        CC = 2
    End Enum

    Public Property Type() As PanelTypes
    Public Property Beltway() As BeltwayType
    Public Property Cover() As CoverType
    Public Property TopCap() As TopTrim
    Public Property TopTrimOptionComplete() As Boolean

    ''' <summary>Height of panel Selected from PanelHeights</summary>
    Public Property pHeight() As PanelHeights

    ''' <summary>Height of panel in inches, as text</summary>
    Public ReadOnly Property pHeightSTR() As String
        Get
            Return mPanelInfo.ConvertPanelHeight_PH_STR(pHeight)
        End Get
    End Property

    ''' <summary>Heights of panel plus any Stackons</summary>
    <Browsable(False)> Public Property pHeightTotal() As PanelHeights

    ''' <summary>The top cap's part number, with xx for the width.</summary>
    Public ReadOnly Property TopCapPartnumber() As String
        Get
            Return mPanelInfo.TopCap_partnumber(TopCap)
        End Get
    End Property

    ''' <summary>The top trim is the top cap: the same part number, priced under this name.</summary>
    Public ReadOnly Property TopTrimPartNumber() As String
        Get
            Return TopCapPartnumber
        End Get
    End Property

    ''' <summary>
    ''' Adds stackon to the panel
    ''' </summary>
    Public Sub StackOn_Add(ByVal StackOnHeight As PanelHeights, ByVal PanelType As PanelTypes)
        ' Allows at most two stack-ons; the count is always kept on cPanel(0).
        If cPanel(0).StackOnCount = 2 Then Exit Sub

        ' The count is raised before it is used as the index, so the first stack-on goes to slot 1
        ' and the second to slot 2.
        cPanel(0).StackOnCount += 1

        Dim x As Integer = cPanel(0).StackOnCount

        cPanel(x).Type = PanelType
        cPanel(x).Visible = True
        cPanel(x).pHeight = StackOnHeight

        cPanel(x).PartNumber = mPanelInfo.FindPartNumber_Panel(PanelType, mPanelInfo.ConvertPanelHeight_PH_STR(StackOnHeight), "xx")

        typeChanged = True
    End Sub

    ''' <summary>
    ''' The heights of the stack-ons added together, in inches; call it on cPanel(0), which keeps
    ''' the count. With no stack-ons it returns "0".
    ''' </summary>
    Public Function Find_TotalHeight_StackOnsSTR() As String
        Dim fnlHeight As Short
        For x As Integer = 1 To Me.StackOnCount
            fnlHeight = fnlHeight + CShort(cPanel(x).pHeightSTR)
        Next
        Return CStr(fnlHeight)
    End Function

End Class

#Region "CAP Pad"
''' <summary>
''' One tile shown as a drag button. Its type sets its color and caption; its height sets its
''' height on screen.
''' </summary>
Public Class CAPPAD

    Public PriceLine As PBComm.cPriceLineInfoStructure.PriceLine

    ''' <summary>Set on the power/data tiles that a powered beltway places by itself.</summary>
    Public Property isDefaultBeltPower() As Boolean

    ''' <summary>
    ''' Tile_PlaceType is kept apart from Tile_Type and is read and written only through Place_Type.
    ''' </summary>
    Private Tile_Type As TileTypes
    Private Tile_Height As TileHeights
    Private Tile_PlaceType As TileTypes

#Region "Enums"
    ''' <summary>Saved in the .pty file by number.</summary>
    Public Enum TileTypes
        None_PT = 0
        Fabric_Tackable = 1
        Slatwall = 2
        Markerboard = 3
        Laminate = 4
        LaminateSet = 5
        Steel = 6
        Power_Data = 7
    End Enum

    ''' <summary>
    ''' A value is the tile's height in pixels, 3 to the inch: TH_8 is 24.
    ''' </summary>
    Public Enum TileHeights
        TH_0 = 0
        TH_8 = 8 * 3
        TH_16 = 16 * 3
        TH_24 = 24 * 3
        TH_28 = 28 * 3
        TH_32 = 32 * 3
        TH_36 = 36 * 3
        TH_44 = 44 * 3
        TH_52 = 52 * 3
        TH_60 = 60 * 3
        TH_62 = 62 * 3
    End Enum
#End Region

#Region "TileHeight"
    ''' <summary>Height of Tile Selected from TileHeights</summary>
    Public Property TileHeight() As TileHeights
        Get
            Return Tile_Height
        End Get
        Set(ByVal value As TileHeights)
            Tile_Height = value
            ' The enum value becomes the control height in pixels.
            Me.Height = value
            Me.Refresh()
        End Set
    End Property

    ''' <summary>Height of Tile in inches, as text</summary>
    Public ReadOnly Property HeightSTR() As String
        Get
            Return mTileInfo.ConvertTileHeight_TH_STR(Tile_Height)
        End Get
    End Property
#End Region

#Region "Type"
    ''' <summary>
    ''' property deals with how a tile is replaced
    ''' </summary>
    Public Property Place_Type() As TileTypes
        Get
            Return Tile_PlaceType
        End Get
        Set(ByVal value As TileTypes)
            Tile_PlaceType = value
        End Set
    End Property

    ''' <summary>Type of pad: sets its color and caption.</summary>
    Public Property Type() As TileTypes
        Get
            Return Tile_Type
        End Get
        Set(ByVal value As TileTypes)
            Select Case value
                Case TileTypes.None_PT, TileTypes.Fabric_Tackable
                    Me.ButtonColor = mDeclare.cColor.tileColorFabric
                Case TileTypes.Markerboard
                    Me.ButtonColor = mDeclare.cColor.tileColorWhiteboard
                Case TileTypes.Laminate, TileTypes.LaminateSet
                    Me.ButtonColor = mDeclare.cColor.panelColorLaminate
                Case TileTypes.Steel
                    Me.ButtonColor = mDeclare.cColor.colorSteel
                Case TileTypes.Slatwall, TileTypes.Power_Data
                    Me.ButtonColor = mDeclare.cColor.tileColorSteel
            End Select
            Tile_Type = value
            Me.ACADColor = mDeclare.cColor.FindACAD_Color(Me.ButtonColor)
            Caption = mTileInfo.ConvertTileType_TT_STR(Tile_Type, Tile_Height)
            Me.Refresh()
        End Set
    End Property
#End Region

    Private _complete As Boolean
    ''' <summary>The options mark shows only on a placed tile.</summary>
    Public Property Complete() As Boolean
        Get
            Return _complete
        End Get
        Set(ByVal value As Boolean)
            _complete = value
            If Placed = True Then
                If value = False Then
                    picOption.Image = My.Resources.Incomplete
                Else
                    picOption.Image = My.Resources.Complete
                End If
            Else
                picOption.Image = Nothing
            End If
        End Set
    End Property

End Class
#End Region
