Imports IXLEZO
Imports PBPrint

''' <summary>
''' Preview and print of saved panel types, through the builder's own DoPrintPreview and DoPrint.
''' The tests stop at the laid-out pages: without a printer the preview control only says so in a
''' message box.
''' </summary>
Public Class PrintTests
    Private builderHidden As Boolean

    <Fact>
    Public Sub PreviewLaysOutTheSavedTypeAndShowsTheBuilderAgain()
        Builder.Run(Sub(f)
                        Click(f, "Ex_SSBaseFrame_4")
                        Answering(f, Sub() Invoke(f, "SaveFiles"))
                        Dim doc As cPanelTypeDocument = Answering(f, Sub() Invoke(f, "DoPrintPreview"))
                        Assert.True(builderHidden)
                        Assert.True(f.Visible)
                        Assert.Equal("True", New PBComm.cComm().INI_Read("Print", "PrintClosed", mDeclare.strPathINI))

                        Dim p As cPreviewPage = Assert.Single(doc.Pages)
                        Assert.Equal("61", p.TypeName)
                        Assert.Equal(Field(Of Panel)(f, "pnlDesign").Size, p.Picture.Size)
                        Assert.Equal({mDeclare.cPanel(0).PartNumber, " ", "??", "INCOMPLETE OPTIONS", ""}, Assert.Single(p.Options))
                        Assert.Equal(2, p.Legend.Count)
                        Assert.StartsWith(mDeclare.ColorText(1) & "=Color1", p.Legend(0))
                        ' The picture, with the frame, is drawn in its box (760 by 530 under the title).
                        Dim page As New Bitmap(850, 1100), drawn As Integer = 0
                        Using g As Graphics = Graphics.FromImage(page)
                            g.Clear(Color.White)
                            doc.DrawPage(g, New Rectangle(0, 0, 850, 1100), p)
                        End Using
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
                        Later(Of frmPanelTypePreview)(Sub(preview)
                                                          opened = True
                                                          preview.Close()
                                                      End Sub)
                        AnswerMessage("OK")
                        Invoke(f, "DoPrintPreview")
                        AnswerMessage("OK")
                        Invoke(f, "DoPrint")
                        Assert.Equal({"To preview, You must save this panel type.", "To print, You must save this panel type."}, Messages)
                        Assert.False(opened)
                        Assert.True(f.Visible)
                    End Sub)
    End Sub

    <Fact>
    Public Sub PrintPreviewsOnlyThePickedTypes()
        Builder.Run(Sub(f)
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
                        Assert.Equal(-1, mDeclare.SelectedListIndex)
                        Assert.Equal("False", New PBComm.cComm().INI_Read("Print", "PrintClosed", mDeclare.strPathINI))

                        LaterDialog("Print Panel Types", Sub(d)
                                                             Types(d).SetItemChecked(1, True)
                                                             ClickButton(d, "btnPrint")
                                                         End Sub)
                        Dim doc As cPanelTypeDocument = Answering(f, Sub() Invoke(f, "DoPrint"))
                        Assert.Equal({"61"}, doc.Pages.Select(Function(p) p.TypeName))
                        Assert.True(f.Visible)
                    End Sub)
    End Sub

    Private Shared Function Types(pick As Form) As CheckedListBox
        Return CType(pick.Controls("lstTypes"), CheckedListBox)
    End Function

    ''' <summary>
    ''' Runs act while a timer says OK to its message boxes (Save_SIF's error while the catalog's
    ''' price lines are missing; the preview control's when there is no printer), and takes the
    ''' document of the print preview it opens, noting whether the builder hid, and closes it.
    ''' </summary>
    Private Function Answering(f As frmPanelBuilder, act As Action) As cPanelTypeDocument
        Dim doc As cPanelTypeDocument = Nothing
        Using t As New Timer With {.Interval = 100}
            AddHandler t.Tick, Sub()
                                   Dim box As Form = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(b) b.GetType().Name = "MessageBoxForm")
                                   Dim preview As frmPanelTypePreview = OpenForm(Of frmPanelTypePreview)()
                                   If box IsNot Nothing Then
                                       ClickButton(box, "OK")
                                   ElseIf preview IsNot Nothing AndAlso doc Is Nothing Then
                                       doc = preview.Document
                                       builderHidden = Not f.Visible
                                       preview.Close()
                                   End If
                               End Sub
            t.Start()
            act()
        End Using
        Return doc
    End Function
End Class
