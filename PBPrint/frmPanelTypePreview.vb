''' <summary>
''' The print preview window: the pages of a document in a PrintPreviewControl, a page at a time,
''' with Print (to the system's default printer), previous and next page, and Close. Without a
''' printer Windows Forms lays out no preview: the page is then drawn in a picture box instead.
''' </summary>
Friend Class frmPanelTypePreview
    Inherits Form

    Friend ReadOnly Document As cPanelTypeDocument
    Friend WithEvents ppcPages As New PrintPreviewControl With {.Name = "ppcPages", .Dock = DockStyle.Fill, .Zoom = 0.8}
    Private ReadOnly picPage As New PictureBox With {.Name = "picPage", .Dock = DockStyle.Fill, .SizeMode = PictureBoxSizeMode.Zoom, .BackColor = Color.Gray}
    Private page As Integer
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
        If doc.PrinterSettings.IsValid Then
            ppcPages.Document = doc
            Controls.Add(ppcPages)
        Else
            Controls.Add(picPage)
        End If
        Controls.Add(tsTools)
        ShowPage(0)
    End Sub

    Private Sub ShowPage(ByVal n As Integer)
        page = Math.Max(0, Math.Min(n, Document.Pages.Count - 1))
        If ppcPages.Document IsNot Nothing Then
            ppcPages.StartPage = page
        Else
            ' A Letter page, at a pixel for each hundredth of an inch.
            Dim bmp As New Bitmap(850, 1100)
            Using g As Graphics = Graphics.FromImage(bmp)
                g.Clear(Color.White)
                Document.DrawPage(g, New Rectangle(0, 0, bmp.Width, bmp.Height), Document.Pages(page))
            End Using
            picPage.Image = bmp
        End If
        lblPage.Text = "Page " & (page + 1) & " of " & Document.Pages.Count
        btnPrevious.Enabled = page > 0
        btnNext.Enabled = page < Document.Pages.Count - 1
    End Sub

    Private Sub tsTools_ItemClicked(ByVal sender As Object, ByVal e As ToolStripItemClickedEventArgs) Handles tsTools.ItemClicked
        If e.ClickedItem Is btnClose Then
            Close()
        ElseIf e.ClickedItem Is btnPrevious Then
            ShowPage(page - 1)
        ElseIf e.ClickedItem Is btnNext Then
            ShowPage(page + 1)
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
