Imports RENSANIX

Public Class ColourViewTests
    ''' <summary>
    ''' Returns the named field as a ToolStripItem, so menu items and the status-bar swatch (a
    ''' ToolStripStatusLabel) can both be clicked through PerformClick and read through BackColor.
    ''' </summary>
    Private Shared Function Menu(f As frmBuilder, name As String) As ToolStripItem
        Return Field(Of ToolStripItem)(f, name)
    End Function

    <Fact>
    Public Sub ThePickerColoursATileAndTheSwatchAndCancelKeepsTheColour()
        Builder.Run(Sub(f)
                        Base(f, "Ex_SSBaseFrame_4")
                        DragTile(f, "Ex_Fabric_0", Slot(2))
                        Dim tile = PlacedTiles().Single()
                        ' The tile gets a right-button press before the menu click, and the
                        ' assertions below expect mnuEditColor to recolour this tile.
                        Raise(tile, "OnMouseDown", Mouse(5, 5, MouseButtons.Right))

                        Dim labels As String = Nothing
                        ' The dialog's answer is queued before the menu click that opens it,
                        ' because that click does not return until the dialog closes; labels is
                        ' read only after the click.
                        LaterDialog("Color", Sub(d)
                                                 ' Enumerable.Range(1, 10) yields 1 to 10, so this
                                                 ' joins the captions of Color_1 through Color_10
                                                 ' with single spaces, giving the "FB1 ... FB10"
                                                 ' string checked below.
                                                 labels = String.Join(" ", Enumerable.Range(1, 10).Select(Function(i) d.Controls("Color_" & i).Text))
                                                 ClickButton(d, "Color_3")
                                                 ClickButton(d, "btOK")
                                             End Sub)
                        Menu(f, "mnuEditColor").PerformClick()
                        Assert.Equal("FB1 FB2 FB3 FB4 FB5 FB6 FB7 FB8 FB9 FB10", labels)
                        Assert.Equal(mDeclare.cColor.Color_3, tile.ButtonColor)
                        ' The AutoCAD colour is not picked on its own; it is expected to be
                        ' derived from the chosen button colour through FindACAD_Color.
                        Assert.Equal(mDeclare.cColor.FindACAD_Color(mDeclare.cColor.Color_3), tile.ACADColor)

                        ' Choosing Color_5 and then pressing Cancel must leave the tile at the
                        ' Color_3 it got from the OK above.
                        LaterDialog("Color", Sub(d)
                                                 ClickButton(d, "Color_5")
                                                 ClickButton(d, "btCancel")
                                             End Sub)
                        Menu(f, "mnuEditColor").PerformClick()
                        Assert.Equal(mDeclare.cColor.Color_3, tile.ButtonColor)

                        LaterDialog("Color", Sub(d)
                                                 ClickButton(d, "Color_2")
                                                 ' The typed label replaces the default name of
                                                 ' colour 2, which is why the legend below reads
                                                 ' "RED=Color2" instead of "FB2=Color2".
                                                 d.Controls("txtLabel").Text = "RED"
                                                 ClickButton(d, "btOK")
                                             End Sub)
                        ' The same picker opened from the status-bar swatch sets the swatch's own
                        ' BackColor rather than a tile's.
                        Menu(f, "picStatusBarColor").PerformClick()
                        Assert.Equal(mDeclare.cColor.Color_2, Menu(f, "picStatusBarColor").BackColor)
                        Assert.Contains("FB1=Color1    RED=Color2", mPanelBuilder.FabricColorLegend())
                    End Sub)
    End Sub

    <Fact>
    Public Sub ThePropertyGridsShowAndEditTheFrameAndTheTile()
        Builder.Run(Sub(f)
                        Base(f, "Ex_SSBaseFrame_4")
                        DragTile(f, "Ex_Fabric_0", Slot(2))
                        Dim panelGrid = Field(Of PropertyGrid)(f, "PanelPropertyGrid")
                        ' mnuProperties puts a cPanelFrameProperty for the base frame cPanel(0)
                        ' into the panel grid, and an edit made there is expected in the form's
                        ' strTag3 field.
                        Menu(f, "mnuProperties").PerformClick()
                        Dim frame = Assert.IsType(Of cPanelFrameProperty)(panelGrid.SelectedObject)
                        Assert.Equal(mDeclare.cPanel(0).PartNumber, frame.PartNumber)
                        EditInGrid(panelGrid, "Tag3", "AREA-9")
                        Assert.Equal("AREA-9", Field(Of String)(f, "strTag3"))

                        Dim tile = PlacedTiles().Single()
                        ' As with the colour item, the tile gets a right-button press first;
                        ' mnuTileProperties then shows that tile's cPadProperty in the element
                        ' grid.
                        Raise(tile, "OnMouseDown", Mouse(5, 5, MouseButtons.Right))
                        Menu(f, "mnuTileProperties").PerformClick()
                        Dim padGrid = Field(Of PropertyGrid)(f, "ElementPropertyGrid")
                        Dim pad = Assert.IsType(Of cPadProperty)(padGrid.SelectedObject)
                        Assert.Equal(tile.PartNumber, pad.PartNumber)
                        EditInGrid(padGrid, "Color", Color.Orange)
                        Assert.Equal(Color.Orange, tile.ButtonColor)
                    End Sub)
    End Sub

    <Fact>
    Public Sub TheSifTagItemsSetTheTagsAndTag4And5AreKeptForTheNextStart()
        ' Both runs use the same project, so the second start reads what the first one left in its
        ' settings.
        Dim project As String = NewProject()
        Dim tag4 As Boolean
        Builder.Run(Sub(f)
                        LaterDialog("SIF Tag 3 Value", Sub(d)
                                                           d.Controls.OfType(Of TextBox)().First().Text = "ZONE-1"
                                                           ClickButton(d, "OK")
                                                       End Sub)
                        Menu(f, "mnuSIFTAG3").PerformClick()
                        Assert.Equal("ZONE-1", Field(Of String)(f, "strTag3"))
                        ' This holds the expected state after the click that follows, which is the
                        ' opposite of the item's check state now.
                        tag4 = Not Field(Of ToolStripMenuItem)(f, "mnuSIFTag4").Checked
                        Menu(f, "mnuSIFTag4").PerformClick()
                        Menu(f, "mnuSIFTag5SideLevel").PerformClick()
                        Assert.False(Field(Of Boolean)(f, "bool_TAG5_IsColor"))
                    End Sub, project)
        Builder.Run(Sub(g)
                        Assert.Equal(tag4, Field(Of ToolStripMenuItem)(g, "mnuSIFTag4").Checked)
                        Assert.True(Field(Of ToolStripMenuItem)(g, "mnuSIFTag5SideLevel").Checked)
                        Menu(g, "mnuSIFTag5Color").PerformClick()
                        Assert.True(Field(Of Boolean)(g, "bool_TAG5_IsColor"))
                    End Sub, project, freshIni:=False)
    End Sub

    <Fact>
    Public Sub TheViewItemsToggleTheirViewsAndAreKeptInTheSettingsForTheNextStart()
        Dim items = {"mnuPN", "mnuGraphic", "mnuStatusbar", "mnuShowTip", "mnuOnTop"}
        Dim was As New Dictionary(Of String, Boolean)
        Builder.Run(Sub(f)
                        Base(f, "Ex_SSBaseFrame_4")
                        DragTile(f, "Ex_Fabric_0", Slot(2))
                        Dim tile = PlacedTiles().Single()
                        For Each name In items
                            ' The state before each toggle is kept by name; the checks below and
                            ' the second run are all worked out from it.
                            was(name) = Field(Of ToolStripMenuItem)(f, name).Checked
                            Menu(f, name).PerformClick()
                            Assert.NotEqual(was(name), Field(Of ToolStripMenuItem)(f, name).Checked)
                        Next
                        ' The caption follows the toggled state. If part numbers were shown before
                        ' the click, the tile now reads "Fabric"; otherwise it now shows its part
                        ' number.
                        Assert.Equal(If(was("mnuPN"), "Fabric", tile.PartNumber), tile.Caption)
                        ' A graphic that was on before the toggle is now gone, so Picture is
                        ' Nothing exactly when was("mnuGraphic") is True.
                        Assert.Equal(was("mnuGraphic"), tile.Picture Is Nothing)
                        Assert.Equal(Not was("mnuStatusbar"), Field(Of StatusStrip)(f, "StatusBar").Visible)
                        Assert.Equal(Not was("mnuShowTip"), Field(Of ToolTip)(f, "ToolTip").Active)
                        Assert.Equal(Not was("mnuOnTop"), f.TopMost)
                        ' The next start reopens the last type; this one was never saved.
                        ToolbarClick(f, "btNew")
                    End Sub)
        ' Each item starts opposite to its state at the start of the first run, and clicking it
        ' again turns it back to that state.
        Builder.Run(Sub(f)
                        For Each name In items
                            Assert.NotEqual(was(name), Field(Of ToolStripMenuItem)(f, name).Checked)
                            Menu(f, name).PerformClick()
                        Next
                    End Sub, freshIni:=False)
    End Sub

    <Fact>
    Public Sub ProjectPathAndAboutShowWhatTheyShowAndHelpStaysOffInDemoMode()
        Dim project As String = NewProject()
        Builder.Run(Sub(f)
                        ' Help stays disabled in demo mode. The message answer is queued before
                        ' mnuPath, whose message is expected to be exactly the project path.
                        Assert.False(Menu(f, "mnuHelp").Enabled)
                        AnswerMessage("OK")
                        Menu(f, "mnuPath").PerformClick()
                        Assert.Equal(project, Messages.Single())
                        Dim version As String = Nothing
                        LaterDialog("About", Sub(d)
                                                 ' lblVersion is not directly on the About form but
                                                 ' inside its first child control.
                                                 version = d.Controls(0).Controls("lblVersion").Text
                                                 ClickButton(d, "OK")
                                             End Sub)
                        ToolbarClick(f, "btHelp")
                        Assert.Equal("Version: " & mDeclare.pbCADVersion, version)
                    End Sub, project)
    End Sub
End Class
