Imports RENSANIX

''' <summary>
''' With Catalog View on, a base frame opens the catalog picker (CAP) of its top cap and then of
''' its frame, and a tile that of the tile; the answers are stored on them.
''' </summary>
Public Class CatalogTests
    ''' <summary>
    ''' Each Pick answers the next CAP picker for the part pattern given: True accepts it with the
    ''' choice per option group, and a list passed last collects what it displayed.
    ''' </summary>
    <Fact>
    Public Sub ABaseFrameAndATileStoreTheOptionsChosenForTopCapFrameAndTile()
        Dim project As String = NewProject()
        Builder.Run(Sub(f)
                        CatalogViewOn(f)
                        Pick("CAP", "CTCxx", True, {1})
                        Pick("CAP", "C8FRxx42.S.CC", True, {2, 2})
                        Base(f, "Ex_SSBaseFrame_1", "CC_twoCover")
                        Pick("CAP", "CTTxx8", True, {2})
                        DragTile(f, "Ex_Fabric_0", Slot(2))

                        Dim frame = mDeclare.cPanel(0)
                        ' Choice 1 of the top cap's group gives ".TA "; choices {2, 2} of the
                        ' frame's two groups give ".PG .FF ".
                        Assert.Equal(".TA ", frame.TopTrimOptions)
                        Assert.True(frame.TopTrimOptionComplete)
                        ' Tooltip lines pad the option code and then put a tab before its
                        ' description.
                        Assert.Contains(".TA            " & vbTab & "Anodized aluminum", Tip(f, Field(Of Control)(f, "picTopTrimOption")))
                        Assert.Equal(".PG .FF ", frame.FrameOptions)
                        Assert.True(frame.Complete)
                        Assert.Contains(".FF            " & vbTab & "Fabric face", Tip(f, Field(Of Control)(f, "lblFrame0OPT")))
                        Dim tile = PlacedTiles().Single(Function(t) t.Type = CAPPAD.TileTypes.Fabric_Tackable)
                        Assert.Equal(".F2 ", tile.TileOptions)
                        Assert.True(tile.Complete)

                        ' The saved .sif prices the frame, the top cap and the tile with their options.
                        ToolbarClick(f, "btSave")
                        ' Lines are joined with "|" so each expected field run can be matched
                        ' across lines; the xx in the patterns is filled in, C8FRxx42.S.CC
                        ' becoming C8FR2442.S.CC and CTCxx becoming CTC24.
                        Dim sif As String = String.Join("|", File.ReadAllLines(Path.Combine(project, "SIF", "2442.sif")))
                        Assert.Contains("|PN=C8FR2442.S.CC|PD=Standard frame, standard beltway, 42 in high, two covers with cutouts|PL=306.00|", sif)
                        Assert.Contains("|ON=.FF|OD=Fabric face|OG=Power Tile Face|OL=15|", sif)
                        Assert.Contains("|PN=CTC24|PD=Top cap, full frame|PL=38.00|", sif)
                        Assert.Contains("|ON=.F2|OD=Grade 2 fabric|OG=Fabric|OL=18|", sif)

                        ' From a stacker's face to the top cap's icon: its menu opens the top cap's picker with the stored options.
                        Pick("CAP", "CSFRxx8", True)
                        Click(f, "Ex_AddFrame_3")
                        Dim shown As New List(Of String)
                        Pick("CAP", "CTCxx", True, {1}, shown)
                        Raise(mDeclare.Outsidepanel(1), "OnMouseMove", Mouse(5, 5, MouseButtons.None))
                        Raise(Field(Of Control)(f, "picTopTrimOption"), "OnMouseMove", Mouse(5, 5, MouseButtons.None))
                        Raise(Field(Of ContextMenuStrip)(f, "mnuPopupPanel"), "OnOpening", New ComponentModel.CancelEventArgs())
                        Field(Of ToolStripMenuItem)(f, "mnuCatalogView_Panel").PerformClick()
                        Assert.Equal({".TA   Anodized aluminum"}, shown)
                    End Sub, project)
    End Sub

    ''' <summary>
    ''' Choice 0 leaves "? " for a group and marks it incomplete; a cancelled tile picker places no
    ''' tile and leaves the frame unchanged.
    ''' </summary>
    <Fact>
    Public Sub UnchosenGroupsLeaveTheirMarksIncompleteAndACancelledTileLeavesTheFrame()
        Dim shown As New List(Of String)
        Builder.Run(Sub(f)
                        CatalogViewOn(f)
                        Pick("CAP", "CTCxx", True, {0})
                        Pick("CAP", "C8FRxx42.S.CC", True, {0, 1})
                        Base(f, "Ex_SSBaseFrame_1", "CC_twoCover")
                        Assert.Equal("? ", mDeclare.cPanel(0).TopTrimOptions)
                        Assert.False(mDeclare.cPanel(0).TopTrimOptionComplete)
                        Assert.Equal("? .PF ", mDeclare.cPanel(0).FrameOptions)
                        Assert.False(mDeclare.cPanel(0).Complete)

                        Pick("CAP", "CTTxx8", False)
                        DragTile(f, "Ex_Fabric_0", Slot(2))
                        Assert.DoesNotContain(PlacedTiles(), Function(t) t.Type = CAPPAD.TileTypes.Fabric_Tackable)

                        ' The frame's option icon opens the picker again with the stored options.
                        Pick("CAP", "C8FRxx42.S.CC", True, {2, 2}, shown)
                        Raise(Field(Of Control)(f, "lblFrame0OPT"), "OnMouseDown", Mouse(5, 5))
                        ' The reopened picker shows the stored options, "(none)" for the unchosen
                        ' group and .PF for the other; answering {2, 2} then replaces them and
                        ' makes the frame complete.
                        Assert.Equal({"(none)", ".PF   Perforated steel face"}, shown)
                        Assert.Equal(".PG .FF ", mDeclare.cPanel(0).FrameOptions)
                        Assert.True(mDeclare.cPanel(0).Complete)
                    End Sub)
    End Sub
End Class
