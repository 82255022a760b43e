Public Class StartTests
    <Fact>
    Public Sub HostStartsBuilderInDemoMode()
        Dim project As String = NewProject()
        WriteHostKeys("RENSANIX", project, "CAP")
        Dim title As String = Nothing
        RENSANIX.mDeclare.bmpPanelType = Nothing
        Answer(Function()
                   ' Shown has ended once the panel type's picture is taken; the timer sets the title.
                   Dim f = OpenForm(Of RENSANIX.frmBuilder)()
                   If f Is Nothing OrElse RENSANIX.mDeclare.bmpPanelType Is Nothing OrElse Not f.Text.Contains("DEMO MODE") Then Return False
                   title = f.Text
                   f.Close()
                   Return True
               End Function)
        Call New RENSANIX.cPBCAP().LaunchPanelBuilder(False, False, "1.0")
        Assert.Contains("[ " & Path.GetFileName(project) & " ]", title)
        Assert.EndsWith("DEMO MODE", title)
    End Sub
End Class
