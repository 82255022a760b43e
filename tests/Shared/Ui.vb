Imports System.Reflection
Imports System.Runtime.ExceptionServices

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives the builders' windows from a test: the builder runs in its own modal loop, and the test's
''' body runs inside it from a Windows Forms timer; dialogs and message boxes it opens are answered
''' the same way. Events are raised on the form's controls as the user's clicks raise them.
''' </summary>
Public Module Ui
    ''' <summary>The text of each message box answered by AnswerMessage, in order.</summary>
    Public ReadOnly Messages As New List(Of String)
    Private ReadOnly Pending As New List(Of Timer)

    ''' <summary>
    ''' Calls launch, which opens a builder window of type T modally, runs body on that window once
    ''' it is shown, and closes it (saying No to a prompt for saving). A failure in body is thrown
    ''' when launch returns.
    ''' </summary>
    Public Sub RunBuilder(Of T As Form)(launch As Action, body As Action(Of T))
        Dim failure As Exception = Nothing
        Dim ticks As Integer = 0, busy As Boolean = False, done As Boolean = False
        Messages.Clear()
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick, Sub()
                                   If busy OrElse done Then Exit Sub
                                   Dim f As T = Application.OpenForms.OfType(Of T)().FirstOrDefault()
                                   If f Is Nothing OrElse Not f.Visible Then Exit Sub
                                   ' A start that is still in its Load or Shown handler pumps this
                                   ' timer from Application.DoEvents; the body waits for it to end.
                                   If New Diagnostics.StackTrace().GetFrames().Any(Function(x) x.GetMethod().Name = "DoEvents") Then Exit Sub
                                   ticks += 1
                                   If ticks < 3 Then Exit Sub ' lets the Shown handlers end
                                   busy = True
                                   Try
                                       body(f)
                                   Catch ex As Exception
                                       failure = ex
                                   End Try
                                   done = True
                                   timer.Stop()
                                   AnswerMessage("No")
                                   f.Close()
                               End Sub
        timer.Start()
        ' A message box that no step answers within 5 seconds is taken as a failure and closed, so
        ' that a test never waits forever.
        Dim unanswered As New List(Of String)
        Dim seen As New Dictionary(Of Form, Integer)
        Dim watchdog As New Timer With {.Interval = 500}
        AddHandler watchdog.Tick, Sub()
                                      For Each box As Form In Application.OpenForms.Cast(Of Form)().Where(Function(x) x.Visible AndAlso IsMessageBox(x)).ToList()
                                          seen(box) = If(seen.ContainsKey(box), seen(box), 0) + 1
                                          If seen(box) < 10 Then Continue For
                                          unanswered.Add(MessageText(box))
                                          box.Controls.OfType(Of Button)().Last().PerformClick()
                                      Next
                                  End Sub
        watchdog.Start()
        Try
            launch()
        Finally
            watchdog.Dispose()
            timer.Dispose()
            For Each p As Timer In Pending.ToList()
                p.Dispose()
            Next
            Pending.Clear()
        End Try
        If failure IsNot Nothing Then ExceptionDispatchInfo.Capture(failure).Throw()
        If unanswered.Count > 0 Then Throw New Xunit.Sdk.XunitException("Unanswered message: " & String.Join(" | ", unanswered))
    End Sub

    ''' <summary>When a visible form of type T opens (a dialog), calls act on it once.</summary>
    Public Sub Later(Of T As Form)(act As Action(Of T))
        WhenOpen(Function(x) TypeOf x Is T, Sub(f) act(CType(f, T)))
    End Sub

    ''' <summary>When a visible window titled title opens (a dialog built in code), calls act on it once.</summary>
    Public Sub LaterDialog(title As String, act As Action(Of Form))
        WhenOpen(Function(x) x.Text = title, act)
    End Sub

    Private Sub WhenOpen(match As Func(Of Form, Boolean), act As Action(Of Form))
        Dim timer As New Timer With {.Interval = 100}
        Pending.Add(timer)
        AddHandler timer.Tick, Sub()
                                   Dim f As Form = Application.OpenForms.Cast(Of Form)().LastOrDefault(Function(x) x.Visible AndAlso match(x))
                                   If f Is Nothing Then Exit Sub
                                   timer.Stop()
                                   Pending.Remove(timer)
                                   act(f)
                               End Sub
        timer.Start()
    End Sub

    ''' <summary>Clicks the button of a dialog whose name or text is given.</summary>
    Public Sub ClickButton(dialog As Form, nameOrText As String)
        Dim all As New List(Of Control)
        Dim walk As Action(Of Control) = Sub(c)
                                              all.Add(c)
                                              For Each child As Control In c.Controls
                                                  walk(child)
                                              Next
                                          End Sub
        walk(dialog)
        all.OfType(Of Button)().First(Function(b) b.Name = nameOrText OrElse b.Text.Replace("&", "") = nameOrText).PerformClick()
    End Sub

    ''' <summary>
    ''' Sets a property through a property grid as a user's edit does, raising the grid's
    ''' PropertyValueChanged.
    ''' </summary>
    Public Sub EditInGrid(grid As PropertyGrid, name As String, value As Object)
        Dim root As GridItem = grid.SelectedGridItem
        While root.Parent IsNot Nothing
            root = root.Parent
        End While
        Dim items As New List(Of GridItem)
        Dim walk As Action(Of GridItem) = Sub(g)
                                               items.Add(g)
                                               For Each child As GridItem In g.GridItems
                                                   walk(child)
                                               Next
                                           End Sub
        walk(root)
        Dim item As GridItem = items.First(Function(g) g.PropertyDescriptor IsNot Nothing AndAlso g.PropertyDescriptor.Name = name)
        Dim old As Object = item.Value
        item.PropertyDescriptor.SetValue(grid.SelectedObject, value)
        Raise(grid, "OnPropertyValueChanged", New PropertyValueChangedEventArgs(item, old))
    End Sub

    ''' <summary>Whether a window is a message box (Mono's MessageBoxForm).</summary>
    Public Function IsMessageBox(f As Form) As Boolean
        Return f.GetType().Name = "MessageBoxForm"
    End Function

    ''' <summary>The text a message box shows.</summary>
    Private Function MessageText(box As Form) As String
        Return CStr(box.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(box))
    End Function

    ''' <summary>When a message box opens, keeps its text in Messages and clicks its button named answer.</summary>
    Public Sub AnswerMessage(answer As String)
        WhenOpen(AddressOf IsMessageBox,
                 Sub(box)
                     Messages.Add(MessageText(box))
                     ClickButton(box, answer)
                 End Sub)
    End Sub

    ''' <summary>Clicks a palette picture or face (a MouseDown, as the form handles clicks).</summary>
    Public Sub Click(f As Form, control As String)
        Dim c As Control = Field(Of Control)(f, control)
        Raise(c, "OnMouseMove", Mouse(5, 5, MouseButtons.None))
        Raise(c, "OnMouseDown", Mouse(5, 5))
        Raise(c, "OnMouseUp", Mouse(5, 5))
    End Sub

    ''' <summary>
    ''' Drags a palette tile so that its top left corner lands just above the form point target (a
    ''' tile snaps down into its slot): left button down on the tile, the pointer moved there, and
    ''' let go.
    ''' </summary>
    Public Sub DragTile(f As Form, palette As String, target As Point)
        DragTile(f, Field(Of Control)(f, palette), target)
    End Sub

    ''' <summary>Drags a tile (of the palette, or one placed) to the form point of its top left.</summary>
    Public Sub DragTile(f As Form, tile As Control, target As Point)
        Raise(tile, "OnMouseDown", Mouse(10, 5))
        ' The form moves the tile to the pointer less the grab point, plus 2.
        MovePointer(f.PointToScreen(New Point(target.X + 8, target.Y + 1)))
        ' The tile is checked where it stood before each move, so it takes more than one.
        For moves As Integer = 1 To 3
            Raise(tile, "OnMouseMove", Mouse(10, 5))
        Next
        Raise(tile, "OnMouseUp", Mouse(10, 5))
    End Sub

    ''' <summary>Clicks a button of a toolbar (the main one unless named), which the form handles in ItemClicked.</summary>
    Public Sub ToolbarClick(f As Form, button As String, Optional toolbar As String = "MnuToolBar")
        Raise(Field(Of ToolStrip)(f, toolbar), "OnItemClicked", New ToolStripItemClickedEventArgs(Field(Of ToolStripItem)(f, button)))
    End Sub

    ''' <summary>Raises an event on a control as Windows Forms does (OnMouseDown, OnClick, ...).</summary>
    Public Sub Raise(target As Object, onEvent As String, e As EventArgs)
        Invoke(target, onEvent, e)
    End Sub

    ''' <summary>Moves the pointer to a screen point and waits until the form knows it is there.</summary>
    Public Sub MovePointer(screen As Point)
        Cursor.Position = screen
        Dim until As Date = Now.AddSeconds(2)
        While Control.MousePosition <> screen AndAlso Now < until
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        End While
    End Sub

    Public Function Mouse(x As Integer, y As Integer, Optional button As MouseButtons = MouseButtons.Left) As MouseEventArgs
        Return New MouseEventArgs(button, 1, x, y, 0)
    End Function

    ''' <summary>Calls a private method (a handler) of the target by name.</summary>
    Public Function Invoke(target As Object, name As String, ParamArray args As Object()) As Object
        Dim m As MethodInfo = Nothing
        Dim t As Type = target.GetType()
        While m Is Nothing AndAlso t IsNot Nothing
            m = t.GetMethods(BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.DeclaredOnly).FirstOrDefault(Function(x) x.Name = name AndAlso x.GetParameters().Length = args.Length)
            t = t.BaseType
        End While
        Try
            Return m.Invoke(target, args)
        Catch ex As TargetInvocationException
            ExceptionDispatchInfo.Capture(ex.InnerException).Throw()
            Return Nothing
        End Try
    End Function

    ''' <summary>A private field of the form, such as a control or a flag.</summary>
    Public Function Field(Of T)(target As Object, name As String) As T
        Dim f As FieldInfo = target.GetType().GetField(name, BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.IgnoreCase)
        If f IsNot Nothing Then Return CType(f.GetValue(target), T)
        Return CType(target.GetType().GetProperty(name, BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.IgnoreCase).GetValue(target), T)
    End Function

    ''' <summary>Sets every user setting back to its default value and saves them.</summary>
    Public Sub DefaultSettings(settings As Configuration.ApplicationSettingsBase)
        For Each p As Configuration.SettingsProperty In settings.Properties
            settings(p.Name) = ComponentModel.TypeDescriptor.GetConverter(p.PropertyType).ConvertFromInvariantString(CStr(p.DefaultValue))
        Next
        settings.Save()
    End Sub

    ''' <summary>A fresh project folder with its SIF and 3DSym folders.</summary>
    Public Function NewProject() As String
        Dim p As String = Path.Combine(Path.GetTempPath(), "pbtest-" & Guid.NewGuid().ToString("N").Substring(0, 8))
        Directory.CreateDirectory(Path.Combine(p, "SIF"))
        Directory.CreateDirectory(Path.Combine(p, "3DSym"))
        Return p
    End Function

    ''' <summary>
    ''' Writes the host's keys for a builder into its INI, as the example host does; into a new INI
    ''' unless the builder's own keys are to be kept.
    ''' </summary>
    Public Sub WriteHostKeys(builder As String, project As String, catalog As String, Optional freshIni As Boolean = True)
        Dim c As New PBComm.cComm
        Dim ini As String = c.iniPath(builder)
        If freshIni AndAlso File.Exists(ini) Then File.Delete(ini)
        c.INI_Write(builder, "Project Path", project, ini)
        c.INI_Write(builder, "Project Name", Path.GetFileName(project), ini)
        c.INI_Write(builder, "SIF Path", Path.Combine(project, "SIF"), ini)
        c.INI_Write(builder, "3DSym Path", Path.Combine(project, "3DSym"), ini)
        c.INI_Write(builder, "Catalog Code", catalog, ini)
    End Sub
End Module
