''' <summary>
''' The builders' common tools: the INI files (the settings INI and the saved .pty types), number
''' conversions, the panel type list of a project and the small dialogs the builders share.
''' </summary>
Public Class cComm

    ''' <summary>Set when an existing panel type may be replaced without asking.</summary>
    Public ReplaceExistingFile As Boolean

    ''' <summary>The settings INI of a builder: name.ini beside the program.</summary>
    Public Function iniPath(ByVal name As String) As String
        Return Path.Combine(AppDomain.CurrentDomain.BaseDirectory, name & ".ini")
    End Function

#Region "INI"
    ''' <summary>
    ''' The value of key in [section] of the INI file, or def when the file, section or key is
    ''' missing. Sections and keys are found without regard to case, the first match winning.
    ''' </summary>
    Public Function INI_Read(ByVal section As String, ByVal key As String, ByVal file As String, Optional ByVal def As String = "") As String
        If String.IsNullOrEmpty(file) OrElse Not IO.File.Exists(file) Then Return def
        Dim inSection As Boolean
        For Each line As String In IO.File.ReadAllLines(file)
            Dim t As String = line.Trim()
            If SectionOf(t) IsNot Nothing Then
                inSection = SameName(SectionOf(t), section)
            ElseIf inSection AndAlso SameName(KeyOf(t), key) Then
                Return t.Substring(t.IndexOf("="c) + 1).Trim()
            End If
        Next
        Return def
    End Function

    ''' <summary>
    ''' Sets key=value in [section] of the INI file, adding the key, the section or the file where
    ''' they are missing.
    ''' </summary>
    Public Sub INI_Write(ByVal section As String, ByVal key As String, ByVal value As String, ByVal file As String)
        Dim lines As New List(Of String)
        If IO.File.Exists(file) Then
            lines.AddRange(IO.File.ReadAllLines(file))
        ElseIf Path.GetDirectoryName(file) <> "" Then
            Directory.CreateDirectory(Path.GetDirectoryName(file))
        End If
        Dim sectionStart As Integer = -1, sectionEnd As Integer = lines.Count
        For i As Integer = 0 To lines.Count - 1
            Dim t As String = lines(i).Trim()
            If SectionOf(t) IsNot Nothing Then
                If sectionStart >= 0 Then sectionEnd = i : Exit For
                If SameName(SectionOf(t), section) Then sectionStart = i
            ElseIf sectionStart >= 0 AndAlso SameName(KeyOf(t), key) Then
                lines(i) = key & "=" & value
                IO.File.WriteAllLines(file, lines)
                Exit Sub
            End If
        Next
        If sectionStart < 0 Then
            lines.Add("[" & section & "]")
            sectionEnd = lines.Count
        End If
        ' A new key goes after the section's last non-blank line.
        While sectionEnd > sectionStart + 1 AndAlso lines(sectionEnd - 1).Trim() = ""
            sectionEnd -= 1
        End While
        lines.Insert(sectionEnd, key & "=" & value)
        IO.File.WriteAllLines(file, lines)
    End Sub

    ''' <summary>The name of a "[section]" line (trimmed), or Nothing for any other line.</summary>
    Private Shared Function SectionOf(ByVal t As String) As String
        If t.StartsWith("[") AndAlso t.EndsWith("]") Then Return t.Substring(1, t.Length - 2).Trim()
        Return Nothing
    End Function

    ''' <summary>The key of a "key=value" line, or Nothing for a line without one.</summary>
    Private Shared Function KeyOf(ByVal t As String) As String
        Dim eq As Integer = t.IndexOf("="c)
        Return If(eq > 0, t.Substring(0, eq).Trim(), Nothing)
    End Function

    Private Shared Function SameName(ByVal a As String, ByVal b As String) As Boolean
        Return a IsNot Nothing AndAlso String.Equals(a, b, StringComparison.OrdinalIgnoreCase)
    End Function
#End Region

#Region "Conversions"
    ''' <summary>The number at the start of s, as Val reads it; 0 where there is none.</summary>
    Public Function ConvertStrToDbl(ByVal s As String) As Double
        If s Is Nothing Then Return 0
        Return Val(s)
    End Function

    Public Function ConvertStrToInt(ByVal s As String) As Integer
        Return CInt(Fix(ConvertStrToDbl(s)))
    End Function

    Public Function ConvertStrToShort(ByVal s As String) As Short
        Return CShort(Fix(ConvertStrToDbl(s)))
    End Function

    ''' <summary>True for "True" (any case) and for a number other than 0.</summary>
    Public Function ConvertStrToBool(ByVal s As String) As Boolean
        If s Is Nothing Then Return False
        Dim b As Boolean
        If Boolean.TryParse(s.Trim(), b) Then Return b
        Return ConvertStrToDbl(s) <> 0
    End Function
#End Region

#Region "Panel type files"
    ''' <summary>
    ''' Asks what to do with the existing panel type name: Yes replaces it (ReplaceExistingFile is
    ''' set), No saves under another name, Cancel saves nothing. Returns False on Cancel.
    ''' </summary>
    Public Function ConfirmFileOverwrite(ByVal name As String, ByVal title As String) As Boolean
        Select Case MsgBox("The panel type """ & name & """ already exists." & vbCr & vbCr &
                           "Yes: replace it." & vbCr & "No: save it under another name." & vbCr & "Cancel: do not save.",
                           MsgBoxStyle.YesNoCancel Or MsgBoxStyle.Exclamation, title)
            Case MsgBoxResult.Yes
                ReplaceExistingFile = True
                Return True
            Case MsgBoxResult.No
                ReplaceExistingFile = False
                Return True
            Case Else
                Return False
        End Select
    End Function

    ''' <summary>Selects name &amp; ext in the type list, and nothing else.</summary>
    Public Sub HightlightPanelTypeList(ByVal list As ListBox, ByVal ext As String, ByVal name As String)
        list.ClearSelected()
        Dim i As Integer = list.FindStringExact(name & ext)
        If i >= 0 Then list.SetSelected(i, True)
    End Sub

    ''' <summary>
    ''' After asking, deletes the types selected in the list: the type file in the project folder,
    ''' its .msb in the 3D symbol folder, and its .sif files (one per width, the width before the
    ''' name) and .Jpeg picture in the SIF folder; the list loses them. Returns True when deleted.
    ''' </summary>
    Public Function DeletPanelTypeSelected(ByVal list As ListBox, ByVal projectPath As String, ByVal symPath As String, ByVal sifPath As String, ByVal ext As String) As Boolean
        If list.SelectedItems.Count = 0 Then
            MsgBox("Please select the panel types to delete.", MsgBoxStyle.Information, "Delete")
            Return False
        End If
        Dim types As New List(Of String)
        For Each item As Object In list.SelectedItems
            types.Add(CStr(item))
        Next
        If MsgBox("Delete the " & types.Count & " selected panel type(s) and their files?" & vbCr & String.Join(vbCr, types),
                  MsgBoxStyle.YesNo Or MsgBoxStyle.Question, "Delete") <> MsgBoxResult.Yes Then Return False
        For Each item As String In types
            Dim name As String = item.Substring(0, item.Length - If(item.EndsWith(ext, StringComparison.OrdinalIgnoreCase), ext.Length, 0))
            DeleteIfThere(Path.Combine(projectPath, name & ext))
            If Not String.IsNullOrEmpty(symPath) Then DeleteIfThere(Path.Combine(symPath, name & ".msb"))
            If Not String.IsNullOrEmpty(sifPath) AndAlso Directory.Exists(sifPath) Then
                DeleteIfThere(Path.Combine(sifPath, name & ".Jpeg"))
                Dim sif As New System.Text.RegularExpressions.Regex("^\d+" & System.Text.RegularExpressions.Regex.Escape(name) & "\.sif$", System.Text.RegularExpressions.RegexOptions.IgnoreCase)
                For Each f As String In Directory.GetFiles(sifPath, "*.sif")
                    If sif.IsMatch(Path.GetFileName(f)) Then IO.File.Delete(f)
                Next
            End If
            list.Items.Remove(item)
        Next
        Return True
    End Function

    Private Shared Sub DeleteIfThere(ByVal file As String)
        If IO.File.Exists(file) Then IO.File.Delete(file)
    End Sub
#End Region

    ''' <summary>
    ''' One line of an options tooltip: the option code padded to 15 characters, a tab, the
    ''' description and a carriage return; "" when there are no options.
    ''' </summary>
    Public Function OptionsOnToolTip(ByVal ONCounter As Integer, ByVal sON As String, ByVal sOD As String) As String
        If ONCounter <= 0 Then Return ""
        Return sON & Space(Math.Abs(15 - Len(sON))) & vbTab & sOD & vbCr
    End Function

    ''' <summary>The bitmap scaled by factor (a number as text, "0.85").</summary>
    Public Function ResizedBitmap(ByVal factor As String, ByVal bmp As Bitmap) As Bitmap
        Dim f As Double = ConvertStrToDbl(factor)
        Dim w As Integer = Math.Max(1, CInt(bmp.Width * f)), h As Integer = Math.Max(1, CInt(bmp.Height * f))
        Dim result As New Bitmap(w, h)
        Using g As Graphics = Graphics.FromImage(result)
            g.InterpolationMode = Drawing2D.InterpolationMode.HighQualityBicubic
            g.DrawImage(bmp, 0, 0, w, h)
        End Using
        Return result
    End Function

    ''' <summary>
    ''' Shows the splash picture with the version and copyright lines as About: it waits for OK.
    ''' </summary>
    Public Sub ShowSplash(ByVal about As Boolean, ByVal picture As Bitmap, ByVal version As String, ByVal copyright As String)
        Dim f As New Form With {.Text = "About", .FormBorderStyle = FormBorderStyle.FixedDialog, .StartPosition = FormStartPosition.CenterScreen,
                                .MaximizeBox = False, .MinimizeBox = False, .ShowInTaskbar = False, .AutoSize = True, .AutoSizeMode = AutoSizeMode.GrowAndShrink}
        Dim layout As New FlowLayoutPanel With {.FlowDirection = FlowDirection.TopDown, .AutoSize = True, .Padding = New Padding(8)}
        If picture IsNot Nothing Then layout.Controls.Add(New PictureBox With {.Image = picture, .SizeMode = PictureBoxSizeMode.AutoSize})
        layout.Controls.Add(New Label With {.Text = version, .AutoSize = True, .Name = "lblVersion"})
        layout.Controls.Add(New Label With {.Text = copyright, .AutoSize = True, .Name = "lblCopyright"})
        f.Controls.Add(layout)
        Dim ok As New Button With {.Text = "OK", .DialogResult = DialogResult.OK}
        layout.Controls.Add(ok)
        f.AcceptButton = ok
        f.ShowDialog()
        f.Dispose()
    End Sub

    Public Sub ShowProjectPath(ByVal projectPath As String)
        MsgBox(If(String.IsNullOrEmpty(projectPath), "No project path is set.", projectPath), MsgBoxStyle.Information, "Project Path")
    End Sub

End Class
