''' <summary>
''' The pages of a panel type print: page n draws Pages(n), in hundredths of an inch. The title
''' and description at the top, the picture in its box with the labels left and right of it,
''' then the legend beside the surface image, the notes and the options table.
''' </summary>
Friend Class cPanelTypeDocument
    Inherits PrintDocument

    Friend ReadOnly Pages As New List(Of cPreviewPage)
    Friend PageWidth As Integer
    Friend PageHeight As Integer
    Friend Surface As Bitmap
    Private nextPage As Integer

    Private Shared ReadOnly TitleFont As New Font(FontFamily.GenericSansSerif, 14, FontStyle.Bold)
    Private Shared ReadOnly TextFont As New Font(FontFamily.GenericSansSerif, 9)
    Private Shared ReadOnly SmallFont As New Font(FontFamily.GenericSansSerif, 7.5F)
    Private Shared ReadOnly HeadFont As New Font(FontFamily.GenericSansSerif, 7.5F, FontStyle.Bold)
    Private Const LabelColumn As Integer = 110

    Protected Overrides Sub OnBeginPrint(ByVal e As PrintEventArgs)
        MyBase.OnBeginPrint(e)
        nextPage = 0
    End Sub

    Protected Overrides Sub OnPrintPage(ByVal e As PrintPageEventArgs)
        MyBase.OnPrintPage(e)
        DrawPage(e.Graphics, e.PageBounds, Pages(nextPage))
        nextPage += 1
        e.HasMorePages = nextPage < Pages.Count
    End Sub

    Friend Sub DrawPage(ByVal g As Graphics, ByVal bounds As Rectangle, ByVal page As cPreviewPage)
        Dim left As Integer = bounds.Left + Math.Max(20, (bounds.Width - PageWidth) \ 2)
        Dim y As Integer = bounds.Top + 40
        DrawText(g, page.TypeName, TitleFont, left, y)
        y += 28
        If page.Description <> "" Then DrawText(g, page.Description, TextFont, left, y)
        y += 22

        ' The picture fills the box between the label columns, its shape kept.
        Dim box As New Rectangle(left, y, PageWidth, PageHeight)
        g.DrawRectangle(Pens.Black, box)
        Dim scale As Double = 1
        Dim pic As Rectangle = box
        If page.Picture IsNot Nothing Then
            scale = Math.Min((PageWidth - 2 * LabelColumn) / page.Picture.Width, (PageHeight - 10) / page.Picture.Height)
            pic.Size = New Size(CInt(page.Picture.Width * scale), CInt(page.Picture.Height * scale))
            pic.Location = New Point(box.Left + (box.Width - pic.Width) \ 2, box.Top + (box.Height - pic.Height) \ 2)
            g.DrawImage(page.Picture, pic)
        End If
        For Each l As cPageLabel In page.Labels
            Dim ly As Integer = Math.Min(pic.Top + CInt(l.Top * scale), box.Bottom - 14)
            If l.RightColumn Then
                DrawText(g, l.Text, TextFont, pic.Right + 6, ly)
            Else
                DrawText(g, l.Text, TextFont, box.Left, ly, pic.Left - box.Left - 6)
            End If
        Next
        y = box.Bottom + 10

        If Surface IsNot Nothing Then g.DrawImage(Surface, left, y, 40, 40)
        Dim ly2 As Integer = y
        For Each line As String In page.Legend
            DrawText(g, line, SmallFont, left + 48, ly2)
            ly2 += 14
        Next
        y = Math.Max(y + If(Surface Is Nothing, 0, 46), ly2 + 6)
        For Each line As String In page.Notes
            DrawText(g, line, TextFont, left, y)
            y += 16
        Next
        If page.Options.Count = 0 Then Exit Sub

        ' Options: part number, side, then one line an option (code, description, list price).
        y += 6
        Dim cols As Integer() = {left, left + 130, left + 200, left + 330, left + 680}
        Dim heads As String() = {"Part Number", "Side", "Option", "Description", "List"}
        For c As Integer = 0 To 4
            DrawText(g, heads(c), HeadFont, cols(c), y)
        Next
        y += 14
        g.DrawLine(Pens.Black, left, y, left + PageWidth, y)
        y += 2
        For Each row As String() In page.Options
            Dim lines As Integer = 1
            For c As Integer = 0 To 4
                Dim cell As String() = row(c).Split(ControlChars.Lf)
                lines = Math.Max(lines, cell.Length)
                For k As Integer = 0 To cell.Length - 1
                    If y + 12 * k + 12 <= bounds.Bottom - 30 Then DrawText(g, cell(k), SmallFont, cols(c), y + 12 * k)
                Next
            Next
            y += 12 * lines + 4
        Next
    End Sub

    ''' <summary>
    ''' Draws text as a path, from (x, y), or right-aligned to x + width: Mono's printer graphics
    ''' place and size DrawString's text in points, not in the page's hundredths of an inch.
    ''' </summary>
    Private Shared Sub DrawText(ByVal g As Graphics, ByVal text As String, ByVal font As Font, ByVal x As Single, ByVal y As Single, Optional ByVal width As Single = 0)
        Using path As New Drawing2D.GraphicsPath, format As New StringFormat With {.Alignment = If(width > 0, StringAlignment.Far, StringAlignment.Near)}
            path.AddString(text, font.FontFamily, font.Style, font.SizeInPoints * 100 / 72, New RectangleF(x, y, If(width > 0, width, 2000), 100), format)
            g.SmoothingMode = Drawing2D.SmoothingMode.AntiAlias
            g.FillPath(Brushes.Black, path)
        End Using
    End Sub
End Class

''' <summary>A label beside the picture: its text, its top in pixels of the picture, its column.</summary>
Friend Structure cPageLabel
    Friend Text As String
    Friend Top As Integer
    Friend RightColumn As Boolean
End Structure

''' <summary>What one page shows for one panel type.</summary>
Friend Class cPreviewPage
    Friend TypeName As String
    Friend Description As String
    Friend Picture As Bitmap
    Friend ReadOnly Labels As New List(Of cPageLabel)
    Friend ReadOnly Legend As New List(Of String)
    Friend ReadOnly Notes As New List(Of String)
    ''' <summary>A row an item: part number, side, option codes, descriptions, lists (one line an option).</summary>
    Friend ReadOnly Options As New List(Of String())

    ''' <summary>texts and tops are "left|right", each part a comma list; a label without a top goes below the one before.</summary>
    Friend Sub AddLabels(ByVal texts As String, ByVal tops As String)
        Dim textGroups As String() = texts.Split("|"c), topGroups As String() = tops.Split("|"c)
        For group As Integer = 0 To Math.Min(1, UBound(textGroups))
            Dim t As String() = textGroups(group).Split(","c)
            Dim p As String() = If(group <= UBound(topGroups), topGroups(group), "").Split(","c)
            Dim top As Integer = 0
            For k As Integer = 0 To UBound(t)
                top = If(k <= UBound(p) AndAlso IsNumeric(p(k)), CInt(p(k)), top + 16)
                If t(k).Trim <> "" Then Labels.Add(New cPageLabel With {.Text = t(k).Trim, .Top = top, .RightColumn = group = 1})
            Next
        Next
    End Sub

    Friend Sub AddLines(ByVal list As List(Of String), ByVal text As String, ByVal separator As Char)
        For Each line As String In If(text, "").Split(separator)
            If line.Trim <> "" Then list.Add(line.Trim)
        Next
    End Sub

    ''' <summary>Rows 0 to ItemCount that name a part or an option, each cut to maxLines option lines.</summary>
    Friend Sub AddOptions(ByVal o As PBComm.cPanelBuilder.PanelOptionPreviewType, ByVal maxLines As Integer)
        If o.PN Is Nothing Then Exit Sub
        For j As Integer = 0 To Math.Min(o.ItemCount, UBound(o.PN))
            Dim row As String() = {o.PN(j), Cell(o.Side, j), Cell(o.OC, j), Cell(o.OD, j), Cell(o.UL, j)}
            If Trim(row(0)) = "" AndAlso Trim(row(2)) = "" Then Continue For
            For c As Integer = 0 To 4
                Dim lines As String() = If(row(c), "").Replace(vbCrLf, vbLf).Split(ControlChars.Lf)
                row(c) = String.Join(vbLf, lines.Take(Math.Max(1, maxLines)))
            Next
            Options.Add(row)
        Next
    End Sub

    Private Shared Function Cell(ByVal column As String(), ByVal j As Integer) As String
        If column Is Nothing OrElse j > UBound(column) Then Return ""
        Return column(j)
    End Function
End Class
