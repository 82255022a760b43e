Imports IXLEZO

''' <summary>Starts IXLEZO as its host does, on a new project, and reaches into the open form.</summary>
Public Module Builder
    Public Sub Run(body As Action(Of frmPanelBuilder), Optional project As String = Nothing, Optional freshIni As Boolean = True)
        WriteHostKeys("IXLEZO", If(project, NewProject()), "OBMEVEX", freshIni)
        ' The settings a user keeps between starts begin at their defaults, unless kept on purpose.
        If freshIni Then DefaultSettings(IXLEZO.My.MySettings.Default)
        RunBuilder(Of frmPanelBuilder)(Sub() Call New cPBCNU().LaunchPanelBuilder(False, False, "1.0"), body)
    End Sub

    ''' <summary>Clicks a palette picture or face (a MouseDown, as the form handles clicks).</summary>
    Public Sub Click(f As frmPanelBuilder, control As String)
        Dim c As Control = Field(Of Control)(f, control)
        Raise(c, "OnMouseMove", Mouse(5, 5, MouseButtons.None))
        Raise(c, "OnMouseDown", Mouse(5, 5))
        Raise(c, "OnMouseUp", Mouse(5, 5))
    End Sub

    ''' <summary>
    ''' Drags a palette tile so that its top left corner lands just above the form point target (a
    ''' tile snaps down into its slot): left button down on the tile, the pointer moved there, and
    ''' let go.
    ''' </summary>
    Public Sub DragTile(f As frmPanelBuilder, palette As String, target As Point)
        Dim tile As Control = Field(Of Control)(f, palette)
        Raise(tile, "OnMouseDown", Mouse(10, 5))
        ' The form moves the tile to the pointer less the grab point, plus 2.
        MovePointer(f.PointToScreen(New Point(target.X + 8, target.Y + 1)))
        ' The tile follows the pointer and is checked where it stands at each move.
        For moves As Integer = 1 To 3
            Raise(tile, "OnMouseMove", Mouse(10, 5))
        Next
        Raise(tile, "OnMouseUp", Mouse(10, 5))
    End Sub

    ''' <summary>Clicks a button of a toolbar (the main one unless named), which the form handles in ItemClicked.</summary>
    Public Sub ToolbarClick(f As frmPanelBuilder, button As String, Optional toolbar As String = "MnuToolBar")
        Raise(Field(Of ToolStrip)(f, toolbar), "OnItemClicked", New ToolStripItemClickedEventArgs(Field(Of ToolStripItem)(f, button)))
    End Sub

    ''' <summary>The form point of a tile's top left at a level of the outside (or inside) face.</summary>
    Public Function Slot(level As Integer, Optional inside As Boolean = False) As Point
        Dim top As Integer = mDeclare.Tile_Level1 - (level - 1) * 18
        Return New Point(If(inside, mDeclare.insidePanelLeft, mDeclare.outsidePanelLeft), top)
    End Function

    Public Function PlacedTiles() As List(Of BRASADEX)
        Return mDeclare.cTile.Where(Function(t) t IsNot Nothing AndAlso t.Placed).ToList()
    End Function
End Module
