Imports IXLEZO
Imports PBPrint

''' <summary>
''' Preview and print of saved panel types, through the builder's own DoPrintPreview and DoPrint.
''' The tests stop at the laid-out pages (a printer is a device).
''' </summary>
Public Class PrintTests
    <Fact>
    Public Sub PreviewLaysOutTheSavedTypeAndShowsTheBuilderAgain()
        Builder.Run(Sub(f)
                        Click(f, "Ex_SSBaseFrame_4")
                        ' The Ex_SSBaseFrame_4 type is saved as "61", as the print list in another
                        ' test shows ("61.pty").
                        Dim doc As cPanelTypeDocument = PreviewSaved(f, "61", mDeclare.strPathINI)
                        Dim p As cPreviewPage = doc.Pages(0)
                        ' The frame has no options chosen, so its single row marks them "??" and
                        ' "INCOMPLETE OPTIONS".
                        Assert.Equal({mDeclare.cPanel(0).PartNumber, " ", "??", "INCOMPLETE OPTIONS", ""}, Assert.Single(p.Options))
                        Assert.Equal(2, p.Legend.Count)
                        Assert.StartsWith(mDeclare.ColorText(1) & "=Color1", p.Legend(0))
                        ' The picture, with the frame, is drawn in its box (760 by 530 under the title).
                        Dim page As New Bitmap(850, 1100), drawn As Integer = 0
                        Using g As Graphics = Graphics.FromImage(page)
                            g.Clear(Color.White)
                            doc.DrawPage(g, New Rectangle(0, 0, 850, 1100), p)
                        End Using
                        ' The scan covers 741 by 511 pixels inside the picture box; any pixel
                        ' below 0.95 brightness counts as drawn, and more than 1000 must be.
                        For x As Integer = 55 To 795
                            For y As Integer = 100 To 610
                                If page.GetPixel(x, y).GetBrightness() < 0.95 Then drawn += 1
                            Next
                        Next
                        Assert.True(drawn > 1000, drawn & " points drawn in the picture box")
                    End Sub)
    End Sub

    <Fact>
    Public Sub UnsavedTypeIsRefusedByPreviewAndPrint()
        Builder.Run(Sub(f)
                        Click(f, "Ex_SSBaseFrame_4")
                        Dim opened As Boolean = False
                        ' The handler only records whether a preview window opened; it must not,
                        ' because the type is unsaved.
                        Later(Of frmPanelTypePreview)(Sub(preview)
                                                          opened = True
                                                          preview.Close()
                                                      End Sub)
                        AnswerMessage("OK")
                        Invoke(f, "DoPrintPreview")
                        AnswerMessage("OK")
                        Invoke(f, "DoPrint")
                        ' Each refusal gives its own message, in call order, and the builder stays
                        ' visible.
                        Assert.Equal({"To preview, You must save this panel type.", "To print, You must save this panel type."}, Messages)
                        Assert.False(opened)
                        Assert.True(f.Visible)
                    End Sub)
    End Sub

    <Fact>
    Public Sub PrintPreviewsOnlyThePickedTypes()
        Builder.Run(Sub(f)
                        ' Saving Ex_SSBaseFrame_0 and then Ex_SSBaseFrame_4 gives the list 37.pty
                        ' and 61.pty.
                        For Each frame As String In {"Ex_SSBaseFrame_0", "Ex_SSBaseFrame_4"}
                            Click(f, frame)
                            Answering(f, Sub() Invoke(f, "SaveFiles"))
                        Next
                        Dim listed As String() = Nothing
                        LaterDialog("Print Panel Types", Sub(d)
                                                             listed = Types(d).Items.Cast(Of String).ToArray()
                                                             ClickButton(d, "btnPrint")
                                                         End Sub)
                        Invoke(f, "DoPrint")
                        Assert.Equal({"37.pty", "61.pty"}, listed)
                        ' Print with nothing checked leaves SelectedListIndex at -1 and the ini's
                        ' print-closed value at "False".
                        Assert.Equal(-1, mDeclare.SelectedListIndex)
                        Assert.Equal("False", PrintClosed(mDeclare.strPathINI))

                        LaterDialog("Print Panel Types", Sub(d)
                                                             ' Item 1 is 61.pty, so the preview holds only type
                                                             ' 61.
                                                             Types(d).SetItemChecked(1, True)
                                                             ClickButton(d, "btnPrint")
                                                         End Sub)
                        Dim shown = Answering(f, Sub() Invoke(f, "DoPrint"))
                        Assert.Equal({"61"}, shown.Document.Pages.Select(Function(p) p.TypeName))
                        Assert.True(f.Visible)
                    End Sub)
    End Sub

    ''' <summary>
    ''' A saved type's tiles are labelled beside their faces: the outside face's left of the
    ''' picture, the inside face's right of it, each at its tile's top; the parts list names the sides.
    ''' </summary>
    <Fact>
    Public Sub PreviewPutsEachTilesLabelBesideItsFace()
        Builder.Run(Sub(f)
                        Click(f, "Ex_SSBaseFrame_8")
                        DragTile(f, "Marker24", Slot(8))
                        DragTile(f, "Ex_PerforatedSteel24", Slot(5, inside:=True))
                        ' Each label is expected 60 above its tile's Top; the tops follow
                        ' placement order, the outside marker first and the inside steel second.
                        Dim tops = PlacedTiles().Select(Function(t) t.Top - 60).ToArray()
                        Dim p As cPreviewPage = PreviewSaved(f, "85", mDeclare.strPathINI).Pages(0)
                        Assert.Equal({("MARKBD", tops(0), False), ("STEEL", tops(1), True)},
                                     p.Labels.Select(Function(l) (l.Text, l.Top, l.RightColumn)))
                        ' Options row 0 is the frame; the tile rows below it name their side in
                        ' column 1.
                        Assert.Equal({"Out", "In"}, p.Options.Skip(1).Select(Function(row) row(1)))
                    End Sub)
    End Sub

    ''' <summary>A frame without option groups (a catalog part that has none) leaves its tiles' options in the printout.</summary>
    <Fact>
    Public Sub AFrameWithoutOptionsKeepsItsTilesOptionsInThePreview()
        Builder.Run(Sub(f)
                        Click(f, "Ex_SSBaseFrame_8")
                        DragTile(f, "Marker24", Slot(8))
                        Dim tile As String = PlacedTiles().Single().PartNumber
                        ' With both counters zero the frame has no option groups, so only the
                        ' tile's row, with its part number and "Out", is left.
                        mDeclare.cPanel(0).FrameON_Counter = 0
                        mDeclare.cPanel(0).GTable_Counter = 0
                        Dim p As cPreviewPage = PreviewSaved(f, "85", mDeclare.strPathINI).Pages(0)
                        Assert.Equal({(tile, "Out")}, p.Options.Select(Function(row) (row(0), row(1))))
                    End Sub)
    End Sub

    ''' <summary>
    ''' The picker's lstTypes list, read for its items and used to check one of them.
    ''' </summary>
    Private Shared Function Types(pick As Form) As CheckedListBox
        Return CType(pick.Controls("lstTypes"), CheckedListBox)
    End Function
End Class
