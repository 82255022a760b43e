''' <summary>Answers a builder's catalog picker (PBComm.cCatalogReader) and reads its option icons.</summary>
Public Module Catalog
    ''' <summary>
    ''' Turns Catalog View on in a builder, as its toolbar button does, but leaves the settings that
    ''' every test run shares alone (a test stopped half way would leave it on for the others).
    ''' </summary>
    Public Sub CatalogViewOn(f As Form)
        f.GetType().GetField("boolCatalogView", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).SetValue(f, True)
    End Sub

    ''' <summary>
    ''' When the picker opens on part of catalog code (xx for its width), picks an option in each
    ''' group (its index, 0 for none) and presses OK, or Cancel; the choices as they were shown go to
    ''' shown. A picker of another part is left a second to the Pick that waits for it, then cancelled.
    ''' </summary>
    Public Sub Pick(code As String, part As String, ok As Boolean, Optional choices As Integer() = Nothing, Optional shown As List(Of String) = Nothing)
        Dim timer As New Timer With {.Interval = 100}
        Dim waited As Integer = 0
        AddHandler timer.Tick, Sub()
                                   Dim p As Form = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(x) x.Visible AndAlso x.Name = "frmCatalogPicker")
                                   If p Is Nothing Then Exit Sub
                                   Dim right As Boolean = p.Text Like "Catalog " & code & ": " & part.Replace("xx", "##")
                                   If Not right Then
                                       waited += 1
                                       If waited < 10 Then Exit Sub
                                   End If
                                   timer.Dispose()
                                   ok = ok AndAlso right
                                   For g As Integer = 0 To If(choices, {}).Length - 1
                                       If shown IsNot Nothing Then shown.Add(p.Controls("cboGroup" & g).Text)
                                       CType(p.Controls("cboGroup" & g), ComboBox).SelectedIndex = choices(g)
                                   Next
                                   ClickButton(p, If(ok, "btOK", "btCancel"))
                               End Sub
        timer.Start()
    End Sub

    ''' <summary>The tooltip that hovering over an option icon shows (the owner's ToolTip).</summary>
    Public Function Tip(owner As Control, icon As Control) As String
        Raise(icon, "OnMouseHover", EventArgs.Empty)
        Return Field(Of ToolTip)(owner, "ToolTip").GetToolTip(icon)
    End Function
End Module
