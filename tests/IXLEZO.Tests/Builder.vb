Imports IXLEZO

''' <summary>Starts IXLEZO as its host does, on a new project, and reaches into the open form.</summary>
Public Module Builder
    Public Sub Run(body As Action(Of frmPanelBuilder), Optional project As String = Nothing, Optional freshIni As Boolean = True)
        WriteHostKeys("IXLEZO", If(project, NewProject()), "OBMEVEX", freshIni)
        ' The settings a user keeps between starts begin at their defaults, unless kept on purpose.
        If freshIni Then DefaultSettings(IXLEZO.My.MySettings.Default)
        RunBuilder(Of frmPanelBuilder)(Sub() Call New cPBCNU().LaunchPanelBuilder(False, False, "1.0"), body)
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
