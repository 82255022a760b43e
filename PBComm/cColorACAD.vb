''' <summary>
''' The builders' colours: the tile and frame colours, the ten fabric palette colours, the AutoCAD
''' colour number of a colour, and the palette colour picker.
''' </summary>
Public Class cColorACAD
    ''' <summary>
    ''' The tile and frame colours; tileColorFabric has the same RGB as Color_1.
    ''' </summary>
    Public tileColorFabric As Color = Color.FromArgb(104, 152, 208)
    Public tileColorWood As Color = Color.FromArgb(196, 150, 92)
    Public tileColorWhiteboard As Color = Color.White
    Public tileColorPerforated As Color = Color.FromArgb(160, 160, 164)
    Public tileColorOpen As Color = Color.FromArgb(236, 236, 236)
    Public tileColorGlazed As Color = Color.FromArgb(190, 225, 240)
    Public tileColorSteel As Color = Color.FromArgb(128, 128, 128)
    Public panelColorLaminate As Color = Color.FromArgb(222, 206, 176)
    Public colorSteel As Color = Color.FromArgb(192, 192, 192)

    ''' <summary>
    ''' The ten default palette colours; LoadColorPicker fills its slots from its oleColors
    ''' argument, not from these fields.
    ''' </summary>
    Public Color_1 As Color = Color.FromArgb(104, 152, 208)
    Public Color_2 As Color = Color.FromArgb(200, 60, 60)
    Public Color_3 As Color = Color.FromArgb(70, 150, 80)
    Public Color_4 As Color = Color.FromArgb(230, 200, 70)
    Public Color_5 As Color = Color.FromArgb(140, 90, 170)
    Public Color_6 As Color = Color.FromArgb(230, 130, 50)
    Public Color_7 As Color = Color.FromArgb(90, 190, 190)
    Public Color_8 As Color = Color.FromArgb(150, 110, 80)
    Public Color_9 As Color = Color.FromArgb(110, 110, 110)
    Public Color_10 As Color = Color.FromArgb(30, 50, 110)

    ''' <summary>Set by LoadColorPicker: True when the user chose a colour with OK.</summary>
    Public OkToChangeColor As Boolean
    ''' <summary>
    ''' Written only when the picker closes with OK, so after Cancel it keeps its earlier value.
    ''' </summary>
    Public ColorToChangeTo As Color
    ''' <summary>The palette (1 to 10) as the picker left it.</summary>
    Public ColorPal_Color(10) As Color
    Public ColorPal_Label(10) As String

    ' The AutoCAD standard colours 1 to 9 and its greys 250 to 255.
    Private Shared ReadOnly AciNumbers As Integer() = {1, 2, 3, 4, 5, 6, 7, 8, 9, 250, 251, 252, 253, 254, 255}
    ''' <summary>
    ''' Parallel to AciNumbers: AciColors(i) is the RGB of colour number AciNumbers(i), 15 entries
    ''' each.
    ''' </summary>
    Private Shared ReadOnly AciColors As Color() = {Color.FromArgb(255, 0, 0), Color.FromArgb(255, 255, 0), Color.FromArgb(0, 255, 0),
        Color.FromArgb(0, 255, 255), Color.FromArgb(0, 0, 255), Color.FromArgb(255, 0, 255), Color.FromArgb(255, 255, 255),
        Color.FromArgb(128, 128, 128), Color.FromArgb(192, 192, 192), Color.FromArgb(51, 51, 51), Color.FromArgb(80, 80, 80),
        Color.FromArgb(105, 105, 105), Color.FromArgb(130, 130, 130), Color.FromArgb(190, 190, 190), Color.FromArgb(255, 255, 255)}

    ''' <summary>The number of the AutoCAD colour nearest to c.</summary>
    Public Function FindACAD_Color(ByVal c As Color) As String
        ' best starts at 0, but the first entry always beats Integer.MaxValue, so 0 is never
        ' returned.
        Dim best As Integer, bestDistance As Integer = Integer.MaxValue
        For i As Integer = 0 To AciColors.Length - 1
            ' Squared RGB distance, at most 3 × 255² = 195075. For tileColorFabric (104,152,208),
            ' grey 253 (130,130,130) gives 676 + 484 + 6084 = 7244, which beats 8 (128,128,128) at
            ' 7552, so the result is "253".
            Dim d As Integer = (CInt(c.R) - AciColors(i).R) ^ 2 + (CInt(c.G) - AciColors(i).G) ^ 2 + (CInt(c.B) - AciColors(i).B) ^ 2
            ' Strict < keeps the earlier entry on a tie, so white matches 7 before 255 and returns
            ' "7".
            If d < bestDistance Then bestDistance = d : best = AciNumbers(i)
        Next
        Return CStr(best)
    End Function

    ''' <summary>
    ''' Shows the palette: oleColors and labels hold the ten colours (OLE numbers) and their labels,
    ''' space-separated. The user picks a colour, and may change a slot's colour or label; OK sets
    ''' OkToChangeColor, ColorToChangeTo and the palette, Cancel only clears OkToChangeColor.
    ''' </summary>
    Public Sub LoadColorPicker(ByVal current As Color, ByVal oleColors As String, ByVal labels As String)
        ' Cleared first, so Cancel or closing the window leaves it False.
        OkToChangeColor = False
        ' Each single space splits. Two spaces in a row give an empty part, which moves the later
        ' colours one slot along and reads as 0.
        Dim oles As String() = oleColors.Split(" "c), names As String() = labels.Split(" "c)
        Dim colors(10) As Color, texts(10) As String
        For i As Integer = 1 To 10
            ' Val reads the leading number, and OLE colours hold red in the low byte, so "255"
            ' gives red and "" gives black. Slots past the given parts are white with an empty
            ' label.
            colors(i) = If(i <= oles.Length, ColorTranslator.FromOle(CInt(Val(oles(i - 1)))), Color.White)
            texts(i) = If(i <= names.Length, names(i - 1), "")
        Next
        ' OK without clicking any swatch returns the current colour unchanged.
        Dim chosen As Color = current

        Dim f As New Form With {.Text = "Color", .FormBorderStyle = FormBorderStyle.FixedDialog, .StartPosition = FormStartPosition.CenterScreen,
                                .MaximizeBox = False, .MinimizeBox = False, .ShowInTaskbar = False, .ClientSize = New Size(330, 190)}
        Dim swatches(10) As Button
        Dim preview As New Panel With {.Location = New Point(10, 120), .Size = New Size(40, 24), .BackColor = chosen, .BorderStyle = BorderStyle.FixedSingle, .Name = "pnlChosen"}
        Dim label As New TextBox With {.Location = New Point(60, 122), .Width = 90, .Name = "txtLabel"}
        ' 0 means no slot is selected; Edit and label typing do nothing until a swatch is clicked.
        Dim selected As Integer = 0
        For i As Integer = 1 To 10
            ' slot is declared inside the loop, so each click handler keeps its own slot number.
            Dim slot As Integer = i
            ' The swatches sit in two rows of five, 62 px apart across and 52 px down; slot 7 is
            ' at (72, 62).
            swatches(i) = New Button With {.Name = "Color_" & i, .Text = texts(i), .BackColor = colors(i), .FlatStyle = FlatStyle.Flat,
                                           .Size = New Size(58, 46), .Location = New Point(10 + ((i - 1) Mod 5) * 62, 10 + ((i - 1) \ 5) * 52),
                                           .TextAlign = ContentAlignment.BottomCenter}
            AddHandler swatches(i).Click, Sub()
                                              ' selected must change before label.Text is set.
                                              ' That assignment raises TextChanged, which writes
                                              ' into texts(selected), so the new slot gets its own
                                              ' text back rather than overwriting the old slot.
                                              selected = slot
                                              chosen = colors(slot)
                                              preview.BackColor = chosen
                                              label.Text = texts(slot)
                                          End Sub
            f.Controls.Add(swatches(i))
        Next
        AddHandler label.TextChanged, Sub()
                                          ' On a single-line If, both statements after Then run
                                          ' only when a slot is selected.
                                          If selected > 0 Then texts(selected) = label.Text : swatches(selected).Text = label.Text
                                      End Sub
        Dim edit As New Button With {.Text = "Edit Color...", .Location = New Point(160, 120), .Width = 90, .Name = "btEdit"}
        AddHandler edit.Click, Sub()
                                   If selected = 0 Then Exit Sub
                                   ' The dialog opens on the slot's colour. OK recolours the slot
                                   ' and makes it the chosen colour; Cancel changes nothing.
                                   Using dlg As New ColorDialog With {.Color = colors(selected), .FullOpen = True}
                                       If dlg.ShowDialog(f) = DialogResult.OK Then
                                           colors(selected) = dlg.Color
                                           swatches(selected).BackColor = dlg.Color
                                           chosen = dlg.Color
                                           preview.BackColor = chosen
                                       End If
                                   End Using
                               End Sub
        ' A button with a DialogResult closes the modal form with that result, so OK and Cancel
        ' need no handlers.
        Dim ok As New Button With {.Text = "OK", .DialogResult = DialogResult.OK, .Location = New Point(160, 155), .Name = "btOK"}
        Dim cancel As New Button With {.Text = "Cancel", .DialogResult = DialogResult.Cancel, .Location = New Point(245, 155), .Name = "btCancel"}
        f.Controls.AddRange(New Control() {preview, label, edit, ok, cancel})
        ' Enter acts as OK and Esc as Cancel.
        f.AcceptButton = ok
        f.CancelButton = cancel
        If f.ShowDialog() = DialogResult.OK Then
            OkToChangeColor = True
            ColorToChangeTo = chosen
            ' Colour and label edits reach the palette only here, so a cancelled session discards
            ' them.
            For i As Integer = 1 To 10
                ColorPal_Color(i) = colors(i)
                ColorPal_Label(i) = texts(i)
            Next
        End If
        ' A form shown with ShowDialog is not disposed when it closes, so it is disposed here.
        f.Dispose()
    End Sub
End Class
