Imports RENSANIX

''' <summary>Starts RENSANIX as its host does, on a new project, and reaches into the open form.</summary>
Public Module Builder
    Public Sub Run(body As Action(Of frmBuilder), Optional project As String = Nothing, Optional freshIni As Boolean = True)
        WriteHostKeys("RENSANIX", If(project, NewProject()), "CAP", freshIni)
        ' The settings a user keeps between starts begin at their defaults, unless kept on purpose.
        If freshIni Then DefaultSettings(RENSANIX.My.MySettings.Default)
        ' As in a new process: no print count of an earlier test (a cancelled print leaves -1, and Open refuses it).
        mDeclare.SelectedListIndex = 0
        RunBuilder(Of frmBuilder)(Sub() Call New cPBCAP().LaunchPanelBuilder(False, False, "1.0"), body)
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
    ''' Presses (or lets go of) a key on a control of the form as the keyboard does: the form sees it
    ''' only when it previews its controls' keys.
    ''' </summary>
    Public Sub Key(c As Control, k As Keys, down As Boolean)
        Invoke(c, "ProcessKeyMessage", Message.Create(c.Handle, If(down, &H100, &H101), New IntPtr(k), IntPtr.Zero))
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
