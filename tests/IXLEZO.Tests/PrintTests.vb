Imports System.Reflection
Imports IXLEZO
Imports PBPrint

''' <summary>
''' Preview and print of saved panel types, started through the builder's own DoPrintPreview and
''' DoPrint. The tests stop at the laid-out pages: without a printer the preview control only says
''' so in a message box, which the steps close.
''' </summary>
Public Class PrintTests
    <Fact>
    Public Sub PreviewLaysOutTheSavedTypeAndShowsTheBuilderAgain()
        Dim doc As cPanelTypeDocument = Nothing, partNumber As String = Nothing, hidden As Boolean, closedKey As String = Nothing, design As Size
        Dim page As New Bitmap(850, 1100)
        Launch(SaveFrame("Ex_SSBaseFrame_4").Concat({
            Function() Later("DoPrintPreview"),
            Function()
                CloseBoxes()
                Dim preview = OpenForm(Of frmPanelTypePreview)()
                If preview Is Nothing Then Return False
                doc = preview.Document
                hidden = Not Builder().Visible
                partNumber = mDeclare.cPanel(0).PartNumber
                design = Field(Of Panel)(Builder(), "pnlDesign").Size
                Using g As Graphics = Graphics.FromImage(page)
                    g.Clear(Color.White)
                    doc.DrawPage(g, New Rectangle(0, 0, 850, 1100), doc.Pages(0))
                End Using
                preview.Close()
                Return True
            End Function,
            Function()
                If Not Builder().Visible Then Return False
                closedKey = New PBComm.cComm().INI_Read("Print", "PrintClosed", mDeclare.strPathINI)
                Return CloseBuilder()
            End Function}).ToArray())

        Assert.True(hidden)
        Assert.Equal("True", closedKey)
        Dim p As cPreviewPage = Assert.Single(doc.Pages)
        Assert.Equal("61", p.TypeName)
        Assert.Equal(design, p.Picture.Size)
        Assert.Equal({partNumber, " ", "??", "INCOMPLETE OPTIONS", ""}, Assert.Single(p.Options))
        Assert.Equal(2, p.Legend.Count)
        Assert.StartsWith(mDeclare.ColorText(1) & "=Color1", p.Legend(0))
        ' The picture is drawn in its box (760 by 530 under the title, centred on the page).
        Dim drawn As Integer = 0
        For x As Integer = 55 To 795
            For y As Integer = 100 To 610
                If page.GetPixel(x, y).GetBrightness() < 0.95 Then drawn += 1
            Next
        Next
        Assert.True(drawn > 1000, drawn & " points drawn in the picture box")
    End Sub

    <Fact>
    Public Sub UnsavedTypeIsRefusedByPreviewAndPrint()
        Dim previewSays As String = Nothing, printSays As String = Nothing, opened As Boolean
        Launch(Function() PickFrame("Ex_SSBaseFrame_4") AndAlso Later("DoPrintPreview"),
               Function()
                   previewSays = TakeBox()
                   Return previewSays IsNot Nothing AndAlso Later("DoPrint")
               End Function,
               Function()
                   printSays = TakeBox()
                   If printSays Is Nothing Then Return False
                   opened = OpenForm(Of frmPanelTypePreview)() IsNot Nothing OrElse Not Builder().Visible
                   ' As No to the save prompt: close without saving.
                   mDeclare.typeChanged = False
                   Return CloseBuilder()
               End Function)

        Assert.Equal("To preview, You must save this panel type.", previewSays)
        Assert.Equal("To print, You must save this panel type.", printSays)
        Assert.False(opened)
    End Sub

    <Fact>
    Public Sub PrintPreviewsOnlyThePickedTypes()
        Dim nothingPicked As Integer, closedKey As String = Nothing, listed As String() = Nothing, printed As String() = Nothing
        Launch(SaveFrame("Ex_SSBaseFrame_0").Concat(SaveFrame("Ex_SSBaseFrame_4")).Concat({
            Function() Later("DoPrint"),
            Function() Pick(),
            Function()
                If PickForm() IsNot Nothing Then Return False
                nothingPicked = mDeclare.SelectedListIndex
                closedKey = New PBComm.cComm().INI_Read("Print", "PrintClosed", mDeclare.strPathINI)
                Return Later("DoPrint")
            End Function,
            Function()
                If PickForm() IsNot Nothing Then listed = CType(PickForm().Controls("lstTypes"), CheckedListBox).Items.Cast(Of String).ToArray()
                Return Pick("61.pty")
            End Function,
            Function()
                CloseBoxes()
                Dim preview = OpenForm(Of frmPanelTypePreview)()
                If preview Is Nothing Then Return False
                printed = preview.Document.Pages.Select(Function(p) p.TypeName).ToArray()
                preview.Close()
                Return True
            End Function,
            Function() Builder().Visible AndAlso CloseBuilder()}).ToArray())

        Assert.Equal(-1, nothingPicked)
        Assert.Equal("False", closedKey)
        Assert.Equal({"37.pty", "61.pty"}, listed)
        Assert.Equal({"61"}, printed)
    End Sub

    Private Shared Function Builder() As frmPanelBuilder
        Return OpenForm(Of frmPanelBuilder)()
    End Function

    ''' <summary>Starts the builder on a new project; the steps answer it and close it.</summary>
    Private Shared Sub Launch(ParamArray steps As Func(Of Boolean)())
        WriteHostKeys("IXLEZO", NewProject(), "OBMEVEX")
        mDeclare.bmpPanelType = Nothing
        Answer(steps)
        Call New cPBCNU().LaunchPanelBuilder(False, False, "1.0")
    End Sub

    ''' <summary>
    ''' Runs a private method of the builder from its message loop after this step, so that the
    ''' windows it opens are answered by the next steps.
    ''' </summary>
    Private Shared Function Later(name As String) As Boolean
        Dim f As frmPanelBuilder = Builder()
        f.BeginInvoke(New MethodInvoker(Sub() Invoke(f, name)))
        Return True
    End Function

    Private Shared Function CloseBuilder() As Boolean
        Builder().BeginInvoke(New MethodInvoker(AddressOf Builder().Close))
        Return True
    End Function

    ''' <summary>Once the builder has shown, clicks a base frame picture of the System Frame tab.</summary>
    Private Shared Function PickFrame(frame As String) As Boolean
        Dim f As frmPanelBuilder = Builder()
        If f Is Nothing OrElse mDeclare.bmpPanelType Is Nothing OrElse Not f.Visible Then Return False
        Invoke(f, "Ex_SSBaseFrame_MouseDown", Field(Of PictureBox)(f, frame), New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0))
        Return True
    End Function

    ''' <summary>
    ''' Steps: pick a base frame and save it through SaveFiles (its name is its height), closing the
    ''' message boxes that saving shows (Save_SIF's, while the catalog's price lines are missing).
    ''' </summary>
    Private Shared Function SaveFrame(frame As String) As Func(Of Boolean)()
        Return {Function() PickFrame(frame) AndAlso Later("SaveFiles"),
                Function()
                    CloseBoxes()
                    Return Not Field(Of Boolean)(Builder(), "newType") AndAlso Boxes().Count = 0
                End Function}
    End Function

    ''' <summary>The open message boxes: Mono's message box is a form.</summary>
    Private Shared Function Boxes() As List(Of Form)
        Return Application.OpenForms.Cast(Of Form).Where(Function(f) f.GetType().Name = "MessageBoxForm").ToList()
    End Function

    Private Shared Sub CloseBoxes()
        Boxes().ForEach(Sub(b) b.Close())
    End Sub

    ''' <summary>Closes the open message box and gives its text, or Nothing when none is open.</summary>
    Private Shared Function TakeBox() As String
        Dim box As Form = Boxes().FirstOrDefault()
        If box Is Nothing Then Return Nothing
        Dim text As String = CStr(box.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(box))
        box.Close()
        Return text
    End Function

    Private Shared Function PickForm() As Form
        Return Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(f) f.Text = "Print Panel Types")
    End Function

    ''' <summary>In DoPrint's window, checks the given types and presses its Print button.</summary>
    Private Shared Function Pick(ParamArray types As String()) As Boolean
        Dim f As Form = PickForm()
        If f Is Nothing Then Return False
        Dim list = CType(f.Controls("lstTypes"), CheckedListBox)
        For Each t As String In types
            list.SetItemChecked(list.Items.IndexOf(t), True)
        Next
        CType(f.Controls("btnPrint"), Button).PerformClick()
        Return True
    End Function
End Class
