''' <summary>
''' The tile button that the builders drag onto a panel frame: a coloured box with a caption,
''' an optional picture, a one-pixel border of lines and a small option mark (picOption) at its
''' top right. It keeps where it may be and where it was placed, and the catalog options chosen for it.
''' </summary>
Public Class PBDragButton
    Inherits UserControl

    Public Const ERROR_CODE As Integer = 100

    Public Enum PanelLocations
        None = 0
        plNone = 0
        Outside = 1
        OutsidePanel = 1
        Inside = 2
        InsidePanel = 2
        Left = 3
        Right = 4
        Center = 5
        FloorPanel = 6
        Inside_Panel = 7
        NotSpecified = 8
        Undefined = 9
        ' The builders' other names of the two faces.
        PP_SIDE = Outside
        PP_TOP_TRIM = Inside
        PT_In = Inside
        LargeTile = Inside
        smallTile = Outside
        laminate_inside = Inside
        laminate_outside = Outside
        pnl0_BPBinR2L = Inside
        pnl0_BPBinL2R = Outside
    End Enum

    Public Enum PlacementConstants
        None = 0
        [False] = 1
        [True] = 2
        AllTile = 3
    End Enum

    Public WithEvents picOption As PictureBox
    Protected Friend lnLeft As Panel
    Protected Friend lnTop As Panel
    Protected Friend lnRight As Panel
    Protected Friend lnBottom As Panel

    ''' <summary>The catalog data of the tile's part and its chosen options.</summary>
    Public sifData As PBComm.cSifDataStructure.SIFDataStructure

    Public Property ACADColor As String = "999"
    Public Property Index As Short
    Public Property Level As Short
    Public Property PlacedLevel As Short
    Public Property StackOnLevel As Short
    Public Property PanelLocation As PanelLocations
    Public Property PlacedLocation As PanelLocations
    Public Property Placeable As PlacementConstants
    Public Property Placed As Boolean
    Public Property PlacedLeft As Integer
    Public Property PlacedTop As Integer
    Public Property TileBottom As Integer
    Public Property PartNumber As String
    Public Property TileON_Counter As Integer
    Public Property GTable_Counter As Integer
    Public Property TileON_Level As Integer()
    Public Property TileOptions As String
    Public Property TileOptionDescriptions As String

    Private _caption As String
    Private _picture As Image

    Public Sub New()
        picOption = New PictureBox With {.Size = New Size(13, 13), .BackColor = Color.Transparent, .SizeMode = PictureBoxSizeMode.StretchImage}
        lnLeft = NewLine()
        lnTop = NewLine()
        lnRight = NewLine()
        lnBottom = NewLine()
        Controls.AddRange(New Control() {picOption, lnLeft, lnTop, lnRight, lnBottom})
        SetStyle(ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw, True)
    End Sub

    Private Shared Function NewLine() As Panel
        Return New Panel With {.BackColor = Color.Black, .Size = New Size(1, 1)}
    End Function

    ''' <summary>The tile's colour; it is the button's back colour.</summary>
    Public Property ButtonColor As Color
        Get
            Return BackColor
        End Get
        Set(value As Color)
            BackColor = value
        End Set
    End Property

    Public Property Caption As String
        Get
            Return _caption
        End Get
        Set(value As String)
            _caption = value
            Invalidate()
        End Set
    End Property

    Public Property Picture As Image
        Get
            Return _picture
        End Get
        Set(value As Image)
            _picture = value
            Invalidate()
        End Set
    End Property

    ''' <summary>Moves the button to x, y of its parent while it is dragged.</summary>
    Public Sub TileMove(x As Integer, y As Integer)
        Location = New Point(x, y)
        Update()
    End Sub

    Protected Overrides Sub OnLayout(e As LayoutEventArgs)
        MyBase.OnLayout(e)
        ' The lines follow the button's edges whatever size it is given.
        lnLeft.SetBounds(0, 0, 1, Height)
        lnTop.SetBounds(0, 0, Width, 1)
        lnRight.SetBounds(Width - 1, 0, 1, Height)
        lnBottom.SetBounds(0, Height - 1, Width, 1)
        picOption.Location = New Point(Width - picOption.Width - 7, 2)
    End Sub

    Protected Overrides Sub OnPaint(e As PaintEventArgs)
        MyBase.OnPaint(e)
        If _picture IsNot Nothing Then e.Graphics.DrawImage(_picture, 1, 1)
        If Not String.IsNullOrEmpty(_caption) Then
            TextRenderer.DrawText(e.Graphics, _caption, Font, New Point(3, 2), ForeColor)
        End If
    End Sub
End Class
