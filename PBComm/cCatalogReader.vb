''' <summary>
''' The catalog option picker of a part. A catalog is a text file, code.txt beside the program
''' (OBMEVEX.txt, CAP.txt), of lines split by "|": O|group|code|description|OL for an option and
''' P|part number|PD|PL|WT|PZ|IM|CG|VO|groups for a part, where xx in a part number stands for
''' any width and groups names the part's option groups, comma-separated. Lines starting with ";"
''' are comments.
''' </summary>
Public Class cCatalogReader
    ''' <summary>Writes the chosen options (codes split by Chr(160)) to file Y for the picker.</summary>
    Public Shared Sub WriteOptionToTempFile(ByVal options As String, ByVal file As String)
        IO.File.WriteAllText(file, options)
    End Sub

    ''' <summary>
    ''' Shows the options of partNumber from the catalog of catalogCode, one choice per option
    ''' group, with the options of file Y chosen beforehand. On OK writes file X: PN PD PL WT PZ IM
    ''' CG VO, then per group its header G0= to G9= and its option as PO= OG= ON= OD= OL=, ON=? for
    ''' a group left unchosen. On Cancel, or for a part the catalog lacks, file X stays empty.
    ''' </summary>
    Public Shared Sub GetCatalogReader(ByVal catalogCode As String, ByVal partNumber As String, ByVal fileX As String, ByVal fileY As String, ByVal insideProjectSpec As Boolean)
        Dim part As String() = FindPart(catalogCode, partNumber)
        If part Is Nothing Then
            MsgBox("Part number " & partNumber & " is not in the catalog " & catalogCode & ".", MsgBoxStyle.Exclamation, "Catalog")
            Exit Sub
        End If
        Dim chosen As String() = {}
        If IO.File.Exists(fileY) Then chosen = IO.File.ReadAllText(fileY).Split({ChrW(160), " "c}, StringSplitOptions.RemoveEmptyEntries)
        Dim groupNames As String() = Groups(part)
        Dim picker As New Form With {.Name = "frmCatalogPicker", .Text = "Catalog " & catalogCode & ": " & partNumber,
            .FormBorderStyle = FormBorderStyle.FixedDialog, .MaximizeBox = False, .MinimizeBox = False, .ShowInTaskbar = False,
            .StartPosition = FormStartPosition.CenterScreen, .ClientSize = New Size(440, 84 + 30 * groupNames.Length)}
        picker.Controls.Add(New Label With {.Name = "lblPart", .Location = New Point(12, 12), .AutoSize = True,
            .Text = part(2) & "   List " & part(3) & If(groupNames.Length = 0, "   (no options)", "")})
        Dim boxes(groupNames.Length - 1) As ComboBox
        For g As Integer = 0 To groupNames.Length - 1
            picker.Controls.Add(New Label With {.Name = "lblGroup" & g, .Text = groupNames(g), .Location = New Point(12, 45 + 30 * g), .AutoSize = True})
            boxes(g) = New ComboBox With {.Name = "cboGroup" & g, .DropDownStyle = ComboBoxStyle.DropDownList, .Location = New Point(140, 42 + 30 * g), .Width = 288}
            boxes(g).Items.Add("(none)")
            boxes(g).SelectedIndex = 0
            For Each o As String() In Options(catalogCode, groupNames(g))
                boxes(g).Items.Add(o(2) & "   " & o(3))
                If chosen.Contains(o(2)) Then boxes(g).SelectedIndex = boxes(g).Items.Count - 1
            Next
            picker.Controls.Add(boxes(g))
        Next
        Dim btOK As New Button With {.Name = "btOK", .Text = "OK", .DialogResult = DialogResult.OK, .Location = New Point(272, picker.ClientSize.Height - 34)}
        Dim btCancel As New Button With {.Name = "btCancel", .Text = "Cancel", .DialogResult = DialogResult.Cancel, .Location = New Point(353, picker.ClientSize.Height - 34)}
        picker.Controls.AddRange({btOK, btCancel})
        picker.AcceptButton = btOK
        picker.CancelButton = btCancel
        If picker.ShowDialog() = DialogResult.OK Then
            Dim lines As New List(Of String) From {"PN=" & partNumber}
            For f As Integer = 2 To 8
                lines.Add({"PD", "PL", "WT", "PZ", "IM", "CG", "VO"}(f - 2) & "=" & part(f))
            Next
            For g As Integer = 0 To groupNames.Length - 1
                lines.Add("G" & g & "=" & groupNames(g))
                lines.Add("PO=" & (g + 1))
                lines.Add("OG=" & groupNames(g))
                If boxes(g).SelectedIndex > 0 Then
                    Dim o As String() = Options(catalogCode, groupNames(g))(boxes(g).SelectedIndex - 1)
                    lines.AddRange({"ON=" & o(2), "OD=" & o(3), "OL=" & o(4)})
                Else
                    lines.AddRange({"ON=?", "OD=" & groupNames(g) & " not chosen", "OL="})
                End If
            Next
            IO.File.WriteAllLines(fileX, lines)
        End If
        picker.Dispose()
    End Sub

    ''' <summary>The lines of the catalog of catalogCode, split at "|"; none if it is missing.</summary>
    Private Shared Function ReadCatalog(ByVal catalogCode As String) As String()()
        Dim file As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, catalogCode & ".txt")
        If catalogCode = "" OrElse Not IO.File.Exists(file) Then Return {}
        Return IO.File.ReadAllLines(file).Where(Function(l) l.Contains("|") AndAlso Not l.StartsWith(";")).Select(Function(l) l.Split("|"c)).ToArray()
    End Function

    ''' <summary>The catalog line of a part (P|PN|PD|PL|WT|PZ|IM|CG|VO|groups), or Nothing.</summary>
    Friend Shared Function FindPart(ByVal catalogCode As String, ByVal partNumber As String) As String()
        Return ReadCatalog(catalogCode).FirstOrDefault(Function(f) f(0) = "P" AndAlso f.Length >= 10 AndAlso
            If(partNumber, "") Like f(1).Replace("xx", "??"))
    End Function

    ''' <summary>The names of a part's option groups, in order.</summary>
    Friend Shared Function Groups(ByVal part As String()) As String()
        Return part(9).Split({","c}, StringSplitOptions.RemoveEmptyEntries).Select(Function(g) g.Trim()).ToArray()
    End Function

    ''' <summary>The options of a group (O|group|code|description|OL), in catalog order.</summary>
    Friend Shared Function Options(ByVal catalogCode As String, ByVal group As String) As String()()
        Return ReadCatalog(catalogCode).Where(Function(f) f(0) = "O" AndAlso f.Length >= 5 AndAlso f(1) = group).ToArray()
    End Function
End Class

''' <summary>The price line of a part with its options, from the part's catalog.</summary>
Public Class cPriceLine
    Private Shared optionCodes As String() = {}
    Private Shared priceLine As cPriceLineInfoStructure.PriceLine

    ''' <summary>Keeps the first count codes of an option string ("A B "), for PriceLineInfo.</summary>
    Public Shared Sub OptionsPassIntoPriceLineInfo(ByVal options As String, ByVal count As Integer)
        optionCodes = If(options, "").Split({" "c, ChrW(160)}, StringSplitOptions.RemoveEmptyEntries).Take(Math.Max(count, 0)).ToArray()
    End Sub

    ''' <summary>
    ''' Prices partNumber from the catalog of catalogCode with the options passed in: its
    ''' description and list price, and per option its code, description, group and OL. A code the
    ''' part's groups lack (such as "?") keeps only its code; a part the catalog lacks gets an
    ''' empty description and price.
    ''' </summary>
    Public Shared Sub PriceLineInfo(ByVal partNumber As String, ByVal catalogCode As String, ByVal options As String, ByVal insideProjectSpec As Boolean)
        Dim part As String() = cCatalogReader.FindPart(catalogCode, partNumber)
        priceLine = New cPriceLineInfoStructure.PriceLine With {.PD = "", .PL = "", .ON_Count = optionCodes.Length}
        If part IsNot Nothing Then priceLine.PD = part(2) : priceLine.PL = part(3)
        ReDim priceLine.ONs(optionCodes.Length - 1), priceLine.ODs(optionCodes.Length - 1), priceLine.OGs(optionCodes.Length - 1), priceLine.OLs(optionCodes.Length - 1)
        For i As Integer = 0 To optionCodes.Length - 1
            priceLine.ONs(i) = optionCodes(i)
            priceLine.ODs(i) = "" : priceLine.OGs(i) = "" : priceLine.OLs(i) = ""
            If part Is Nothing Then Continue For
            For Each g As String In cCatalogReader.Groups(part)
                Dim o As String() = cCatalogReader.Options(catalogCode, g).FirstOrDefault(Function(f) f(2) = optionCodes(i))
                If o IsNot Nothing Then priceLine.ODs(i) = o(3) : priceLine.OGs(i) = g : priceLine.OLs(i) = o(4) : Exit For
            Next
        Next
    End Sub

    ''' <summary>The price line PriceLineInfo made last.</summary>
    Public Shared Function getPL() As cPriceLineInfoStructure.PriceLine
        Return priceLine
    End Function
End Class
