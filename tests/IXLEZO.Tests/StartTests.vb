Public Class StartTests
    <Fact>
    Public Sub HostStartsBuilderInDemoMode()
        Dim project As String = NewProject()
        WriteHostKeys("IXLEZO", project, "OBMEVEX")
        Dim title As String = Nothing
        IXLEZO.mDeclare.bmpPanelType = Nothing
        Answer(Function()
                   ' Shown has ended once the panel type's picture is taken.
                   Dim f = OpenForm(Of IXLEZO.frmPanelBuilder)()
                   If f Is Nothing OrElse IXLEZO.mDeclare.bmpPanelType Is Nothing Then Return False
                   title = f.Text
                   f.Close()
                   Return True
               End Function)
        Call New IXLEZO.cPBCNU().LaunchPanelBuilder(False, False, "1.0")
        Assert.Contains("[ " & Path.GetFileName(project) & " ]", title)
        Assert.EndsWith("DEMO MODE", title)
    End Sub
End Class
