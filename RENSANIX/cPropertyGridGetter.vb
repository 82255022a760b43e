Imports System.ComponentModel

''' <summary>
''' Grid view of one tile. Name, part number and height are copied when it is built, so build a new
''' one after the tile changes. Color and Options read and write cTile(Index) directly.
''' </summary>
Public Class cPadProperty
    ''' <summary>
    ''' Index selects the cTile slot behind this view, and Color and Options go through it on every
    ''' access, so that slot must still hold the same tile for as long as the grid shows this
    ''' object.
    ''' </summary>
    Private Index As Integer
    Private _height As String
    Private _Partnumber As String
    Private _name As String

    Public Sub New(ByVal i As Integer)
        Index = i
        ' Height and name are turned into display strings only here. The name's conversion uses
        ' both the tile type and its height, so a height change alters the name as well.
        _height = mTileInfo.ConvertTileHeight_TH_STR(mDeclare.cTile(i).TileHeight)
        _Partnumber = mDeclare.cTile(i).PartNumber
        _name = mTileInfo.ConvertTileType_TT_STR(mDeclare.cTile(i).Type, mDeclare.cTile(i).TileHeight)
    End Sub

    ''' <summary>
    ''' ReadOnly(True) makes the grid show the value without letting it be edited. DefaultValue("")
    ''' gives the grid a value to compare against when it decides whether to show the value in bold.
    ''' </summary>
    <CategoryAttribute("Pad"), Browsable(True), [ReadOnly](True), DefaultValue("")> Public ReadOnly Property Name() As String
        Get
            Return _name
        End Get
    End Property

    <CategoryAttribute("Pad"), Browsable(True), [ReadOnly](True), DisplayName("Part Number"), DefaultValue("")> Public ReadOnly Property PartNumber() As String
        Get
            Return _Partnumber
        End Get
    End Property

    <CategoryAttribute("Pad"), Browsable(True), [ReadOnly](True), DefaultValue("")> Public ReadOnly Property Hight() As String
        Get
            Return _height
        End Get
    End Property

    ''' <summary>
    ''' Width always returns "xx", which equals its DefaultValue, so the grid shows it in regular
    ''' weight.
    ''' </summary>
    <CategoryAttribute("Pad"), Browsable(True), [ReadOnly](True), DefaultValue("xx")> Public ReadOnly Property Width() As String
        Get
            Return "xx"
        End Get
    End Property

    <CategoryAttribute("Pad"), Browsable(True), DefaultValue("Select Color")> Public Property Color() As Color
        Get
            Return mDeclare.cTile(Index).ButtonColor
        End Get
        Set(ByVal value As Color)
            ' The new color is written straight into the shared cTile entry, so an edit takes
            ' effect on the tile with no separate save step.
            mDeclare.cTile(Index).ButtonColor = value
        End Set
    End Property

    <CategoryAttribute("Pad"), Browsable(True), DefaultValue("Select Options")> Public Property Options() As String
        Get
            Return mDeclare.cTile(Index).TileOptions
        End Get
        Set(ByVal value As String)
            mDeclare.cTile(Index).TileOptions = value
        End Set
    End Property

End Class

''' <summary>
''' Grid view of one panel frame with the panel type's SIF Tag 3. Every frame value is read from
''' cPanel(x) each time the grid asks.
''' </summary>
Public Class cPanelFrameProperty
    Inherits PBComm.cPanelType

    ''' <summary>
    ''' x indexes mDeclare.cPanel and is the only state this class keeps beyond what its base holds.
    ''' </summary>
    Private x As Integer

    Public Sub New(ByVal sTag3 As String, ByVal index As Integer)
        MyBase.New(sTag3)
        x = index
    End Sub

    <CategoryAttribute("Panel Frame"), Browsable(True), [ReadOnly](True), DisplayName("Part Number"), DefaultValue("")> Public ReadOnly Property PartNumber() As String
        Get
            Return mDeclare.cPanel(x).PartNumber
        End Get
    End Property

    <CategoryAttribute("Panel Frame"), Browsable(True), [ReadOnly](True), DefaultValue("")> Public ReadOnly Property Hight() As String
        Get
            Return mDeclare.cPanel(x).pHeightSTR
        End Get
    End Property

    <CategoryAttribute("Panel Frame"), Browsable(True), [ReadOnly](True), DefaultValue("xx")> Public ReadOnly Property Width() As String
        Get
            Return "xx"
        End Get
    End Property

    <CategoryAttribute("Panel Frame"), Browsable(True), DefaultValue("Select Product Options")> Public Property Options() As String
        Get
            Return mDeclare.cPanel(x).FrameOptions
        End Get
        Set(ByVal value As String)
            ' ClearFrameOptions sets FrameOptions to "" on all three levels, so a grid still open
            ' after a frame is cleared shows the empty value when it next reads it.
            mDeclare.cPanel(x).FrameOptions = value
        End Set
    End Property

End Class
