Imports IXLEZO

''' <summary>
''' With Catalog View on, placing a frame or a tile opens the catalog picker of its part (OBMEVEX),
''' whose answer is stored on the frame or tile.
''' </summary>
Public Class CatalogTests
    ''' <summary>
    ''' Each Pick is set up before the click or drag that opens that part's picker. The number array
    ''' holds one choice per option group, so {2, 2} stores the frame options "FPG GLA ".
    ''' </summary>
    <Fact>
    Public Sub PlacingAFrameAndATileStoresTheChosenOptions()
        Dim project As String = NewProject()
        Builder.Run(Sub(f)
                        CatalogViewOn(f)
                        Pick("OBMEVEX", "FRxx14", True, {2, 2})
                        Click(f, "Ex_SSBaseFrame_8")
                        Pick("OBMEVEX", "ATxx02", True, {2})
                        ' Slot(3) is two 18-pixel steps above Tile_Level1 on the outside face,
                        ' which is where a level 3 tile's top sits.
                        DragTile(f, "ex_Acoustic12", Slot(3))

                        Dim frame = mDeclare.cPanel(0)
                        Assert.Equal("FPG GLA ", frame.FrameOptions)
                        Assert.True(frame.Complete)
                        Dim frameTip As String = Tip(f, Field(Of Control)(f, "lblFrame0OPT"))
                        Assert.Contains("FPG            " & vbTab & "Paint, warm grey", frameTip)
                        Assert.Contains("GLA            " & vbTab & "Adjustable levelers", frameTip)
                        Dim tile = PlacedTiles().Single()
                        Assert.Equal("FB2 ", tile.TileOptions)
                        Assert.True(tile.Complete)
                        Assert.Contains("FB2            " & vbTab & "Grade 2 fabric", Tip(tile, tile.picOption))

                        ' The saved .sif prices each part with its options from the same catalog.
                        ToolbarClick(f, "btSave")
                        ' The .sif lines are joined with "|" so that one Contains call can check
                        ' several lines in a row, such as a part's PN, PD and PL lines in order.
                        Dim sif As String = String.Join("|", File.ReadAllLines(Path.Combine(project, "SIF", "36" & Field(Of ComboBox)(f, "cboTypes").Text & ".sif")))
                        Assert.Contains("|PN=FR3614|PD=System frame, 85 in high|PL=320.00|", sif)
                        Assert.Contains("|ON=GLA|OD=Adjustable levelers|OG=Glides|OL=12|", sif)
                        Assert.Contains("|PN=AT3602|PD=Acoustic tile, 12 in high|PL=65.00|", sif)
                        ' The TL line must be the last line of the file.
                        Assert.EndsWith("|TL=415", sif)
                    End Sub, project)
    End Sub

    <Fact>
    Public Sub AGroupLeftUnchosenLeavesTheFrameIncomplete()
        ' A 0 in the choice array leaves that group unchosen. That stores "?" in its place and
        ' keeps the frame incomplete.
        Builder.Run(Sub(f)
                        CatalogViewOn(f)
                        Pick("OBMEVEX", "FRxx14", True, {0, 1})
                        Click(f, "Ex_SSBaseFrame_8")
                        Assert.Equal("? GLS ", mDeclare.cPanel(0).FrameOptions)
                        Assert.False(mDeclare.cPanel(0).Complete)
                    End Sub)
    End Sub

    <Fact>
    Public Sub CancelClearsANewTileAndTheMenusReopenTheStoredOptions()
        Dim shown As New List(Of String)
        Builder.Run(Sub(f)
                        CatalogViewOn(f)
                        Pick("OBMEVEX", "FRxx14", True, {3, 1})
                        Click(f, "Ex_SSBaseFrame_8")
                        Pick("OBMEVEX", "ATxx02", True, {3})
                        DragTile(f, "ex_Acoustic12", Slot(3))
                        ' A Pick with False cancels the picker, so the tile dragged to Slot(6) is
                        ' cleared and only the first tile stays placed.
                        Pick("OBMEVEX", "ATxx02", False)
                        DragTile(f, "ex_Acoustic12", Slot(6))
                        Assert.Single(PlacedTiles())

                        ' shown collects the lines the reopened picker displays, which are the
                        ' options stored by {3, 1}. Choosing {3, 2} then replaces GLS with GLA.
                        Pick("OBMEVEX", "FRxx14", True, {3, 2}, shown)
                        Field(Of ToolStripMenuItem)(f, "mnuCatalogView_Panel").PerformClick()
                        Assert.Equal({"FPB   Paint, black", "GLS   Standard glides"}, shown)
                        Assert.Equal("FPB GLA ", mDeclare.cPanel(0).FrameOptions)
                        Assert.True(mDeclare.cPanel(0).Complete)

                        Dim tile = PlacedTiles().Single()
                        ' The right-button press at (5, 5) on the tile comes before the tile menu
                        ' item is clicked.
                        Raise(tile, "OnMouseDown", Mouse(5, 5, MouseButtons.Right))
                        shown.Clear()
                        Pick("OBMEVEX", "ATxx02", True, {0}, shown)
                        Field(Of ToolStripMenuItem)(f, "mnuCatalogView_Tile").PerformClick()
                        ' shown holds the tile's stored FB3 option. The choice {0} then leaves its
                        ' only group unchosen.
                        Assert.Equal({"FB3   Grade 3 fabric"}, shown)
                        Assert.Equal("? ", tile.TileOptions)
                        Assert.False(tile.Complete)
                    End Sub)
    End Sub

    <Fact>
    Public Sub CancelOnAStackerLeavesTheBaseFrameAlone()
        Builder.Run(Sub(f)
                        CatalogViewOn(f)
                        Pick("OBMEVEX", "FRxx10", True, {1, 1})
                        Click(f, "Ex_SSBaseFrame_4")
                        ' Even with the stacker's picker cancelled, the stacker is still counted
                        ' on the frame, and the base frame keeps its options and its Complete
                        ' flag.
                        Pick("OBMEVEX", "STFxx02", False)
                        Click(f, "Ex_Stacker1")
                        Assert.Equal(1, mDeclare.cPanel(0).StackOnCount)
                        Assert.Equal("FPW GLS ", mDeclare.cPanel(0).FrameOptions)
                        Assert.True(mDeclare.cPanel(0).Complete)
                    End Sub)
    End Sub

    <Fact>
    Public Sub APartNumberTheCatalogLacksIsSaidAndEndsAsCancel()
        Dim opened As Boolean = False
        Builder.Run(Sub(f)
                        LaterDialog("Catalog OBMEVEX: ZZ3699", Sub(p)
                                                                  opened = True
                                                                  ClickButton(p, "btCancel")
                                                              End Sub)
                        AnswerMessage("OK")
                        ' The "xx" in the part number is replaced by the width, so "ZZxx99" with
                        ' "36" becomes ZZ3699, as the message shows.
                        mReadCatalog.CatalogReader(0, "ZZxx99", "36", True)
                        Assert.Equal("Part number ZZ3699 is not in the catalog OBMEVEX.", Messages.Last())
                        ' The picker dialog never opens, yet Cancel is set as it is after a
                        ' cancelled pick.
                        Assert.False(opened)
                        Assert.True(mDeclare.Cancel)
                        ' Cancel is a field of mDeclare, so it is reset here rather than left True
                        ' for later steps.
                        mDeclare.Cancel = False
                    End Sub)
    End Sub
End Class
