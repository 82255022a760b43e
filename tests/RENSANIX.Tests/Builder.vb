Imports RENSANIX

''' <summary>Starts RENSANIX as its host does, on a new project, and reaches into the open form.</summary>
Public Module Builder
    Public Sub Run(body As Action(Of frmBuilder), Optional project As String = Nothing, Optional freshIni As Boolean = True)
        WriteHostKeys("RENSANIX", If(project, NewProject()), "CAP", freshIni)
        RunBuilder(Of frmBuilder)(Sub() Call New cPBCAP().LaunchPanelBuilder(False, False, "1.0"), body)
    End Sub

    ''' <summary>Clicks a palette picture or face (a MouseDown, as the form handles clicks).</summary>
    Public Sub Click(f As frmBuilder, control As String)
        Dim c As Control = Field(Of Control)(f, control)
        Raise(c, "OnMouseMove", Mouse(5, 5, MouseButtons.None))
        Raise(c, "OnMouseDown", Mouse(5, 5))
        Raise(c, "OnMouseUp", Mouse(5, 5))
    End Sub

    ''' <summary>
    ''' Clicks a base frame of the palette and answers the options window it opens with OK, choosing
    ''' the cover named (a radio button of frmPanelOptions) if one is.
    ''' </summary>
    Public Sub Base(f As frmBuilder, palette As String, Optional cover As String = Nothing)
        Later(Of frmPanelOptions)(Sub(o)
                                      If cover IsNot Nothing Then Field(Of RadioButton)(o, cover).Checked = True
                                      ClickButton(o, "bntOK")
                                  End Sub)
        Click(f, palette)
    End Sub

    ''' <summary>
    ''' Drags a palette tile so that its top left corner lands just above the form point target (a
    ''' tile snaps down into its slot): left button down on the tile, the pointer moved there, and
    ''' let go.
    ''' </summary>
    Public Sub DragTile(f As frmBuilder, palette As String, target As Point)
        Dim tile As Control = Field(Of Control)(f, palette)
        Raise(tile, "OnMouseDown", Mouse(10, 5))
        ' The form moves the tile to the pointer less the grab point, plus 2.
        MovePointer(f.PointToScreen(New Point(target.X + 8, target.Y + 1)))
        ' The tile is checked where it stood before each move, so it takes more than one.
        For moves As Integer = 1 To 3
            Raise(tile, "OnMouseMove", Mouse(10, 5))
        Next
        Raise(tile, "OnMouseUp", Mouse(10, 5))
    End Sub

    ''' <summary>
    ''' Presses (or lets go of) a key on a control of the form as the keyboard does: the form sees it
    ''' only when it previews its controls' keys.
    ''' </summary>
    Public Sub Key(c As Control, k As Keys, down As Boolean)
        Invoke(c, "ProcessKeyMessage", Message.Create(c.Handle, If(down, &H100, &H101), New IntPtr(k), IntPtr.Zero))
    End Sub

    ''' <summary>Clicks a button of a toolbar (the main one unless named), which the form handles in ItemClicked.</summary>
    Public Sub ToolbarClick(f As frmBuilder, button As String, Optional toolbar As String = "MnuToolBar")
        Raise(Field(Of ToolStrip)(f, toolbar), "OnItemClicked", New ToolStripItemClickedEventArgs(Field(Of ToolStripItem)(f, button)))
    End Sub

    ''' <summary>
    ''' The form point of a tile's top left at a level of the outside (or inside) face: level 1 is
    ''' the 28'' place at the bottom, each level above it 8'' (24 pixels) higher.
    ''' </summary>
    Public Function Slot(level As Integer, Optional inside As Boolean = False) As Point
        Dim top As Integer = mDeclare.Tile_Level1 - (level - 1) * 24
        Return New Point(If(inside, mDeclare.insidepanelleft, mDeclare.outsidepanelleft), top)
    End Function

    Public Function PlacedTiles() As List(Of CAPPAD)
        Return mDeclare.cTile.Where(Function(t) t IsNot Nothing AndAlso t.Placed).ToList()
    End Function

    Public Function StatusText(f As frmBuilder) As String
        Return Field(Of StatusStrip)(f, "StatusBar").Items(0).Text
    End Function
End Module
