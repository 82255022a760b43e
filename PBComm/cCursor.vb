''' <summary>
''' The builders' cursors by number: 0 the grabbing hand, 1 the open hand, 6 not allowed. The
''' cursor art is not in the project: system cursors stand in for it.
''' </summary>
Public Class cCursor
    Public customCursors(6) As Cursor

    Public Sub LoadCustomCursors()
        customCursors(0) = Cursors.SizeAll
        customCursors(1) = Cursors.Hand
        customCursors(6) = Cursors.No
    End Sub
End Class

''' <summary>Pictures of controls as they are drawn on screen.</summary>
Public Class cCaptureScreen
    Public Function GetFormImage(ByVal c As Control) As Bitmap
        Dim bmp As New Bitmap(Math.Max(1, c.Width), Math.Max(1, c.Height))
        Using g As Graphics = Graphics.FromImage(bmp), p As New Painter
            p.PaintTree(g, c)
            ' Controls of the form that lie in front of the control's own branch, such as the tiles
            ' dragged onto a panel, are painted over it where they overlap it.
            Dim form As Form = c.FindForm()
            If form IsNot Nothing AndAlso form IsNot c Then
                Dim branch As Control = c
                While branch.Parent IsNot form
                    branch = branch.Parent
                End While
                Dim origin As Point = form.PointToClient(c.PointToScreen(Point.Empty))
                For i As Integer = form.Controls.IndexOf(branch) - 1 To 0 Step -1
                    Dim front As Control = form.Controls(i)
                    If Not front.Visible Then Continue For
                    Dim state As Drawing2D.GraphicsState = g.Save()
                    g.TranslateTransform(front.Left - origin.X, front.Top - origin.Y)
                    g.IntersectClip(New Rectangle(Point.Empty, front.Size))
                    p.PaintTree(g, front)
                    g.Restore(state)
                Next
            End If
        End Using
        Return bmp
    End Function

    ''' <summary>
    ''' Paints a control and, in their places, its visible children (Mono's DrawToBitmap leaves out
    ''' the children: the frames and tiles of a panel picture).
    ''' </summary>
    Private Class Painter
        Inherits Control

        Friend Sub PaintTree(ByVal g As Graphics, ByVal c As Control)
            Dim e As New PaintEventArgs(g, New Rectangle(Point.Empty, c.Size))
            InvokePaintBackground(c, e)
            InvokePaint(c, e)
            ' The first child is on top: it is painted last.
            For i As Integer = c.Controls.Count - 1 To 0 Step -1
                Dim child As Control = c.Controls(i)
                If Not child.Visible Then Continue For
                Dim state As Drawing2D.GraphicsState = g.Save()
                g.TranslateTransform(child.Left, child.Top)
                g.IntersectClip(New Rectangle(Point.Empty, child.Size))
                PaintTree(g, child)
                g.Restore(state)
            Next
        End Sub
    End Class
End Class
