Imports PBPrint

''' <summary>Answers what a builder's print or preview opens.</summary>
Friend Module Printing
    ''' <summary>
    ''' Runs act while a timer says OK to its message boxes, takes the document of the print preview
    ''' it opens, and whether the builder (if any) had hidden then, and closes it.
    ''' </summary>
    Friend Function Answering(builder As Form, act As Action) As (Document As cPanelTypeDocument, BuilderHidden As Boolean)
        Dim result As (Document As cPanelTypeDocument, BuilderHidden As Boolean) = (Nothing, False)
        Using t As New Timer With {.Interval = 100}
            AddHandler t.Tick, Sub()
                                   ' A window counts once it shows (with its buttons), as Ui.WhenOpen has it.
                                   Dim box As Form = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(b) b.Visible AndAlso IsMessageBox(b))
                                   Dim preview As frmPanelTypePreview = Application.OpenForms.OfType(Of frmPanelTypePreview)().FirstOrDefault()
                                   If box IsNot Nothing Then
                                       ClickButton(box, "OK")
                                   ElseIf preview IsNot Nothing AndAlso preview.Visible AndAlso result.Document Is Nothing Then
                                       result = (preview.Document, builder IsNot Nothing AndAlso Not builder.Visible)
                                       preview.Close()
                                   End If
                               End Sub
            t.Start()
            act()
        End Using
        Return result
    End Function

    ''' <summary>
    ''' Saves the builder's type through its SaveFiles and previews it through its DoPrintPreview;
    ''' checks that the builder hid while the preview was open and is back, that PrintClosed was
    ''' written, and that the one page is of that type with the design panel's picture.
    ''' </summary>
    Friend Function PreviewSaved(builder As Form, typeName As String, ini As String) As cPanelTypeDocument
        Answering(builder, Sub() Invoke(builder, "SaveFiles"))
        Dim shown = Answering(builder, Sub() Invoke(builder, "DoPrintPreview"))
        Assert.True(shown.BuilderHidden)
        Assert.True(builder.Visible)
        Assert.Equal("True", PrintClosed(ini))
        Dim p As cPreviewPage = Assert.Single(shown.Document.Pages)
        Assert.Equal(typeName, p.TypeName)
        Assert.Equal(Field(Of Panel)(builder, "pnlDesign").Size, p.Picture.Size)
        Return shown.Document
    End Function

    ''' <summary>The [Print] PrintClosed key of the builder's INI.</summary>
    Friend Function PrintClosed(ini As String) As String
        Return New PBComm.cComm().INI_Read("Print", "PrintClosed", ini)
    End Function
End Module
