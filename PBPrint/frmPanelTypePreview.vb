''' <summary>
''' The print preview window: the pages of a document in a PrintPreviewControl, a page at a time,
''' with Print (to the system's default printer), previous and next page, and Close.
''' </summary>
Friend Class frmPanelTypePreview
    Inherits Form

    Friend ReadOnly Document As cPanelTypeDocument
    Friend WithEvents ppcPages As New PrintPreviewControl With {.Name = "ppcPages", .Dock = DockStyle.Fill, .Zoom = 0.8}
    Private WithEvents tsTools As New ToolStrip With {.Name = "tsTools", .GripStyle = ToolStripGripStyle.Hidden}
    Private ReadOnly btnPrint As New ToolStripButton("Print") With {.Name = "btnPrint"}
    Private ReadOnly btnPrevious As New ToolStripButton("<") With {.Name = "btnPrevious", .ToolTipText = "Previous page"}
    Private ReadOnly btnNext As New ToolStripButton(">") With {.Name = "btnNext", .ToolTipText = "Next page"}
    Private ReadOnly lblPage As New ToolStripLabel With {.Name = "lblPage"}
    Private ReadOnly btnClose As New ToolStripButton("Close") With {.Name = "btnClose"}

    Friend Sub New(ByVal doc As cPanelTypeDocument)
        Document = doc
        Text = "Print Preview - " & String.Join(", ", doc.Pages.Select(Function(p) p.TypeName))
        StartPosition = FormStartPosition.CenterScreen
        Size = New Size(820, 980)
        tsTools.Items.AddRange({btnPrint, New ToolStripSeparator, btnPrevious, lblPage, btnNext, New ToolStripSeparator, btnClose})
        ppcPages.Document = doc
        Controls.Add(ppcPages)
        Controls.Add(tsTools)
        ShowPage(0)
    End Sub

    Private Sub ShowPage(ByVal n As Integer)
        ppcPages.StartPage = Math.Max(0, Math.Min(n, Document.Pages.Count - 1))
        lblPage.Text = "Page " & (ppcPages.StartPage + 1) & " of " & Document.Pages.Count
        btnPrevious.Enabled = ppcPages.StartPage > 0
        btnNext.Enabled = ppcPages.StartPage < Document.Pages.Count - 1
    End Sub

    Private Sub tsTools_ItemClicked(ByVal sender As Object, ByVal e As ToolStripItemClickedEventArgs) Handles tsTools.ItemClicked
        If e.ClickedItem Is btnClose Then
            Close()
        ElseIf e.ClickedItem Is btnPrevious Then
            ShowPage(ppcPages.StartPage - 1)
        ElseIf e.ClickedItem Is btnNext Then
            ShowPage(ppcPages.StartPage + 1)
        ElseIf e.ClickedItem Is btnPrint Then
            ' The preview leaves its own controller on the document: print through the printer's.
            Dim preview As PrintController = Document.PrintController
            Document.PrintController = New StandardPrintController
            Try
                Document.Print()
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Print")
            Finally
                Document.PrintController = preview
            End Try
        End If
    End Sub
End Class
