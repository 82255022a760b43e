Imports RENSANIX
Imports PBPrint

''' <summary>
''' Preview and print of saved panel types, through the builder's own DoPrintPreview and DoPrint.
''' The tests stop at the laid-out pages (a printer is a device).
''' </summary>
Public Class PrintTests
    ''' <summary>The tiles are labelled beside their faces: the outside face's left of the picture, the inside face's right of it.</summary>
    <Fact>
    Public Sub PreviewLaysOutTheSavedTypeAndShowsTheBuilderAgain()
        Builder.Run(Sub(f)
                        Base(f, "Ex_SSBaseFrame_4")
                        DragTile(f, "Ex_Markboard_1", Slot(4))
                        DragTile(f, "Ex_Steel1", Slot(5, inside:=True))
                        Dim tops = PlacedTiles().Select(Function(t) t.Top - 60).ToArray()
                        Dim p As cPreviewPage = PreviewSaved(f, "66", mDeclare.strPathINI).Pages(0)
                        Assert.Equal(mDeclare.cPanel(0).PartNumber, p.Options(0)(0))
                        Assert.Equal(2, p.Legend.Count)
                        Assert.Equal({("MARKBD", tops(0), False), ("STEEL", tops(1), True)}, p.Labels.Select(Function(l) (l.Text, l.Top, l.RightColumn)))
                    End Sub)
    End Sub

    ''' <summary>A frame without option groups (a catalog part that has none) leaves its tiles' options in the printout.</summary>
    <Fact>
    Public Sub AFrameWithoutOptionsKeepsItsTilesOptionsInThePreview()
        Builder.Run(Sub(f)
                        Base(f, "Ex_SSBaseFrame_4")
                        DragTile(f, "Ex_Markboard_1", Slot(4))
                        Dim tile As String = PlacedTiles().Single().PartNumber
                        mDeclare.cPanel(0).FrameON_Counter = 0
                        mDeclare.cPanel(0).GTable_Counter = 0
                        Dim p As cPreviewPage = PreviewSaved(f, "66", mDeclare.strPathINI).Pages(0)
                        Assert.Equal({(tile, "Out")}, p.Options.Select(Function(row) (row(0), row(1))))
                    End Sub)
    End Sub

    <Fact>
    Public Sub UnsavedTypeIsRefusedAndNothingPickedPrintsNothing()
        Builder.Run(Sub(f)
                        Base(f, "Ex_SSBaseFrame_1")
                        AnswerMessage("OK")
                        Invoke(f, "DoPrintPreview")
                        AnswerMessage("OK")
                        Invoke(f, "DoPrint")
                        Assert.Equal({"To preview, You must save this panel type.", "To print, You must save this panel type."}, Messages)

                        Answering(f, Sub() Invoke(f, "SaveFiles"))
                        LaterDialog("Print Panel Types", Sub(d) ClickButton(d, "btnCancel"))
                        Invoke(f, "DoPrint")
                        Assert.Equal(-1, mDeclare.SelectedListIndex)
                        Assert.Equal("False", PrintClosed(mDeclare.strPathINI))
                        Assert.True(f.Visible)
                    End Sub)
    End Sub
End Class
