Imports RENSANIX
Imports RENSANIX.cCAPPanel
Imports DragButton.PBDragButton

Public Class FrameTests
    <Fact>
    Public Sub EachKindOfBaseFrameIsDrawnThroughItsOptionsAndCancelKeepsTheOldFrame()
        ' Each tuple holds a palette button and the type, beltway and height it must give. The
        ' final digit n gives a height of 34 + 8n inches, so _3 is 34 + 24 = 58.
        Dim kinds = {("Ex_SSBaseFrame_0", PanelTypes.Standard, BeltwayType.Standard, PanelHeights.PH_34),
                     ("Ex_SPBaseFrame_2", PanelTypes.Standard, BeltwayType.Powered, PanelHeights.PH_50),
                     ("Ex_PSBaseFrame_3", PanelTypes.Powered, BeltwayType.Standard, PanelHeights.PH_58),
                     ("Ex_PPBaseFrame_4", PanelTypes.Powered, BeltwayType.Powered, PanelHeights.PH_66),
                     ("Ex_HBaseFrame_1", PanelTypes.Hardwire, BeltwayType.Standard, PanelHeights.PH_42)}
        Builder.Run(Sub(f)
                        For Each k In kinds
                            Base(f, k.Item1)
                            Dim p As cCAPPanel = mDeclare.cPanel(0)
                            Assert.Equal((k.Item2, k.Item3, k.Item4), (p.Type, p.Beltway, p.pHeight))
                            Assert.True(p.Visible And mDeclare.Outsidepanel(0).Visible And mDeclare.Insidepanel(0).Visible, k.Item1)
                            Assert.Equal(p.PartNumber, Field(Of Label)(f, "lblFrame0PN").Text)
                            Assert.Equal(p.pHeightSTR, Field(Of Label)(f, "lblBaseHeight").Text)
                        Next

                        ' The cover chosen in the options goes into the part number.
                        Base(f, "Ex_SSBaseFrame_1", "CC_twoCover")
                        Assert.Equal("C8FRxx42.S.CC", Field(Of Label)(f, "lblFrame0PN").Text)
                        ' A 42'' base frame is drawn 3 pixels to the inch above its 6'' beltway.
                        Assert.Equal(36 * 3, mDeclare.Outsidepanel(0).Height)

                        ' The cancel is queued before the click that opens the options. The 42''
                        ' standard frame with its CC part number must survive, and mDeclare.Cancel
                        ' must not stay set.
                        Later(Of frmPanelOptions)(Sub(o) ClickButton(o, "bntCancel"))
                        Click(f, "Ex_HBaseFrame_3")
                        Assert.Equal((PanelTypes.Standard, PanelHeights.PH_42), (mDeclare.cPanel(0).Type, mDeclare.cPanel(0).pHeight))
                        Assert.Equal("C8FRxx42.S.CC", mDeclare.cPanel(0).PartNumber)
                        Assert.False(mDeclare.Cancel)
                        ' A powered beltway frame cancelled leaves the standard beltway.
                        Later(Of frmPanelOptions)(Sub(o) ClickButton(o, "bntCancel"))
                        Click(f, "Ex_PPBaseFrame_2")
                        Assert.Equal(BeltwayType.Standard, mDeclare.cPanel(0).Beltway)
                    End Sub)
    End Sub

    <Fact>
    Public Sub APoweredBeltwayWithTwoCutOutCoversGetsAPowerTileOnEachFaceThatSavesAndReopens()
        Builder.Run(Sub(f)
                        Base(f, "Ex_SPBaseFrame_4", "CC_twoCover")
                        ' The inside tile is listed before the outside one, and the same order
                        ' must come back after the type is saved and reopened.
                        Dim onFaces = Function() PlacedTiles().Select(Function(t) (t.Type, t.PanelLocation, t.Level, t.Location)).ToArray()
                        Dim expected = {(CAPPAD.TileTypes.Power_Data, PanelLocations.Inside, 2S, Slot(2, inside:=True)),
                                        (CAPPAD.TileTypes.Power_Data, PanelLocations.Outside, 2S, Slot(2))}
                        Assert.Equal(expected, onFaces())
                        ToolbarClick(f, "btSave")
                        ToolbarClick(f, "btNew")
                        ' Index 0 selects the type just saved; btnOpenPanelType is on
                        ' PanelTypeTooBar, not on the main toolbar.
                        Field(Of ListBox)(f, "lstTypesList").SelectedIndex = 0
                        ToolbarClick(f, "btnOpenPanelType", "PanelTypeTooBar")
                        Assert.Equal(expected, onFaces())
                    End Sub)
    End Sub
End Class
