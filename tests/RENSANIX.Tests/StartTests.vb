''' <summary>
''' Checks that a builder started on a new project names that project in its title and ends the
''' title with DEMO MODE.
''' </summary>
Public Class StartTests
    <Fact>
    Public Sub HostStartsBuilderInDemoMode()
        Dim project As String = NewProject()
        Dim title As String = Nothing
        Builder.Run(Sub(f) title = f.Text, project)
        Assert.Contains("[ " & Path.GetFileName(project) & " ]", title)
        Assert.EndsWith("DEMO MODE", title)
    End Sub
End Class
