Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives the builders' windows from a test: a modal window is answered by steps run from a
''' Windows Forms timer, and a form's private handlers are reached as its events would reach them.
''' </summary>
Public Module Ui
    ''' <summary>
    ''' Starts a timer that calls each step in turn, every 100 ms, until the step returns True;
    ''' the steps run inside whatever modal loop is open. Call before the modal call.
    ''' </summary>
    Public Sub Answer(ParamArray steps As Func(Of Boolean)())
        Dim i As Integer = 0
        Dim started As Date = Now
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick, Sub()
                                   If i >= steps.Length Then timer.Stop() : Exit Sub
                                   If (Now - started).TotalSeconds > 60 Then
                                       timer.Stop()
                                       For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                                           f.Close()
                                       Next
                                       Exit Sub
                                   End If
                                   If steps(i)() Then i += 1
                               End Sub
        timer.Start()
    End Sub

    ''' <summary>The open form of type T, or Nothing.</summary>
    Public Function OpenForm(Of T As Form)() As T
        Return Application.OpenForms.OfType(Of T)().FirstOrDefault()
    End Function

    ''' <summary>Calls a form's private handler (or any private method) by name.</summary>
    Public Function Invoke(target As Object, name As String, ParamArray args As Object()) As Object
        Dim m As MethodInfo = target.GetType().GetMethod(name, BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Static)
        Try
            Return m.Invoke(target, args)
        Catch ex As TargetInvocationException
            Throw ex.InnerException
        End Try
    End Function

    ''' <summary>A private field of the form, such as a control.</summary>
    Public Function Field(Of T)(target As Object, name As String) As T
        Dim f As FieldInfo = target.GetType().GetField(name, BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.IgnoreCase)
        If f IsNot Nothing Then Return CType(f.GetValue(target), T)
        Return CType(target.GetType().GetProperty(name, BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.IgnoreCase).GetValue(target), T)
    End Function

    ''' <summary>A fresh project folder with its SIF and 3DSym folders.</summary>
    Public Function NewProject() As String
        Dim p As String = Path.Combine(Path.GetTempPath(), "pbtest-" & Guid.NewGuid().ToString("N").Substring(0, 8))
        Directory.CreateDirectory(Path.Combine(p, "SIF"))
        Directory.CreateDirectory(Path.Combine(p, "3DSym"))
        Return p
    End Function

    ''' <summary>Writes the host's keys for a builder, as the example host does.</summary>
    Public Sub WriteHostKeys(builder As String, project As String, catalog As String)
        Dim c As New PBComm.cComm
        Dim ini As String = c.iniPath(builder)
        If File.Exists(ini) Then File.Delete(ini)
        c.INI_Write(builder, "Project Path", project, ini)
        c.INI_Write(builder, "Project Name", Path.GetFileName(project), ini)
        c.INI_Write(builder, "SIF Path", Path.Combine(project, "SIF"), ini)
        c.INI_Write(builder, "3DSym Path", Path.Combine(project, "3DSym"), ini)
        c.INI_Write(builder, "Catalog Code", catalog, ini)
    End Sub
End Module
