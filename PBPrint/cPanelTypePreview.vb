''' <summary>
''' The print preview and print of saved panel types: lays out one page per type from what the
''' builder hands over, shows the pages in Windows Forms' print preview, whose Print button prints
''' them on the system's printer, and lets the user pick the saved types of a project to print.
''' </summary>
Public Class cPanelTypePreview
    ''' <summary>The last index of SelectedTypesToPrint: one slot per saved type of the project.</summary>
    Public TotalPanelTypeToPrint As Integer
    ''' <summary>The file names (name.pty) chosen by DoPrint, at the index of the type; the others are Nothing.</summary>
    Public SelectedTypesToPrint As String()

    ''' <summary>
    ''' Shows the print preview of typeCount panel types and returns when it closes; then, or when
    ''' there is nothing to show, it writes [Print] PrintClosed=True to the INI, which the builder's
    ''' timer reads to show itself again. Per type i (0-based): its picture, its .pty path, its
    ''' description, its fabric legend (two entries, each a comma list of lines), its notes (three
    ''' lines) and its option table; entry i of the ";" lists labelTops and labelTexts is a pair of
    ''' "|" groups (left and right column), each a comma list of label tops (pixels of the picture)
    ''' and label texts. A page puts the picture in a box of pageWidth by pageHeight hundredths of
    ''' an inch, and at most maxOptionTypes option lines an item. Returns False when no page is
    ''' laid out. insideProjectSpec (the builder runs inside the host) changes nothing here.
    ''' </summary>
    Public Function LoadPrintPreview(ByVal panelTypeBitmaps As Bitmap(), ByVal labelTops As String, ByVal labelTexts As String, ByVal panelTypes As String(),
                                     ByVal fabricLegend As String(,), ByVal pageWidth As Integer, ByVal surface As Bitmap, ByVal notes As String(,),
                                     ByVal maxOptionTypes As Integer, ByVal typeCount As Integer, ByVal descriptions As String(),
                                     ByVal options As PBComm.cPanelBuilder.PanelOptionPreviewType(), ByVal icon As Icon, ByVal ini As String,
                                     ByVal insideProjectSpec As Boolean, ByVal pageHeight As Integer, Optional ByVal landscape As Boolean = False) As Boolean
        Try
            Dim doc As New cPanelTypeDocument With {.PageWidth = pageWidth, .PageHeight = pageHeight, .Surface = surface}
            doc.DefaultPageSettings.Landscape = landscape
            Dim tops As String() = If(labelTops, "").Split(";"c), texts As String() = If(labelTexts, "").Split(";"c)
            For i As Integer = 0 To typeCount - 1
                ' A slot whose type was not loaded stays empty and gets no page.
                If i > UBound(panelTypes) OrElse panelTypes(i) Is Nothing Then Continue For
                Dim page As New cPreviewPage With {.Picture = panelTypeBitmaps(i), .Description = descriptions(i)}
                page.TypeName = panelTypes(i).Substring(panelTypes(i).LastIndexOfAny({"\"c, "/"c}) + 1)
                If page.TypeName.EndsWith(".pty", StringComparison.OrdinalIgnoreCase) Then page.TypeName = page.TypeName.Substring(0, page.TypeName.Length - 4)
                If i <= UBound(texts) Then page.AddLabels(texts(i), If(i <= UBound(tops), tops(i), ""))
                For k As Integer = 0 To UBound(fabricLegend, 2)
                    If k = 0 OrElse fabricLegend(i, k) <> fabricLegend(i, 0) Then page.AddLines(page.Legend, fabricLegend(i, k), ","c)
                Next
                For k As Integer = 0 To UBound(notes, 2)
                    page.AddLines(page.Notes, notes(i, k), ControlChars.Lf)
                Next
                If options IsNot Nothing AndAlso i <= UBound(options) Then page.AddOptions(options(i), maxOptionTypes)
                doc.Pages.Add(page)
            Next
            If doc.Pages.Count = 0 Then Return False

            Using preview As New frmPanelTypePreview(doc) With {.Icon = icon}
                preview.ShowDialog()
            End Using
            Return True
        Finally
            Call New PBComm.cComm().INI_Write("Print", "PrintClosed", "True", ini)
        End Try
    End Function

    ''' <summary>
    ''' Lets the user pick saved types (the .pty files of projectPath) to print, then fills
    ''' SelectedTypesToPrint and TotalPanelTypeToPrint. Returns how many were picked, or -1 when
    ''' the user cancels or picks none.
    ''' </summary>
    Public Function DoPrint(ByVal projectPath As String, ByVal icon As Icon) As Integer
        Dim types As New CheckedListBox With {.Name = "lstTypes", .CheckOnClick = True, .IntegralHeight = False, .Location = New Point(12, 32), .Size = New Size(280, 240)}
        If Directory.Exists(projectPath) Then
            types.Items.AddRange(Directory.GetFiles(projectPath, "*.pty").Select(Function(f) Path.GetFileName(f)).OrderBy(Function(f) f, StringComparer.OrdinalIgnoreCase).ToArray())
        End If
        Dim ok As New Button With {.Name = "btnPrint", .Text = "Print...", .DialogResult = DialogResult.OK, .Location = New Point(136, 282)}
        Dim cancel As New Button With {.Name = "btnCancel", .Text = "Cancel", .DialogResult = DialogResult.Cancel, .Location = New Point(217, 282)}
        Using f As New Form With {.Text = "Print Panel Types", .Icon = icon, .FormBorderStyle = FormBorderStyle.FixedDialog, .StartPosition = FormStartPosition.CenterScreen,
                                  .MaximizeBox = False, .MinimizeBox = False, .ClientSize = New Size(304, 317), .AcceptButton = ok, .CancelButton = cancel}
            f.Controls.AddRange({New Label With {.Text = "Choose the panel types to print:", .AutoSize = True, .Location = New Point(12, 10)}, types, ok, cancel})
            TotalPanelTypeToPrint = types.Items.Count - 1
            SelectedTypesToPrint = New String(TotalPanelTypeToPrint) {}
            If f.ShowDialog() <> DialogResult.OK OrElse types.CheckedIndices.Count = 0 Then Return -1
            For Each i As Integer In types.CheckedIndices
                SelectedTypesToPrint(i) = CStr(types.Items(i))
            Next
            Return types.CheckedIndices.Count
        End Using
    End Function
End Class
