''' <summary>
''' The builders' cursors by number: 0 the grabbing hand, 1 the open hand, 6 not allowed. The
''' cursor art is not in the project: system cursors stand in for it.
''' </summary>
Public Class cCursor
    Public customCursors(6) As Cursor

    Public Sub LoadCustomCursors()
        customCursors(0) = Cursors.SizeAll
        customCursors(1) = Cursors.Hand
        customCursors(2) = Cursors.Default
        customCursors(3) = Cursors.Default
        customCursors(4) = Cursors.Default
        customCursors(5) = Cursors.Default
        customCursors(6) = Cursors.No
    End Sub
End Class

''' <summary>Pictures of controls as they are drawn on screen.</summary>
Public Class cCaptureScreen
    Public Function GetFormImage(ByVal c As Control) As Bitmap
        ' Taken from the screen: Mono's DrawToBitmap leaves out the child controls (frames, tiles).
        Dim bmp As New Bitmap(Math.Max(1, c.Width), Math.Max(1, c.Height))
        Using g As Graphics = Graphics.FromImage(bmp)
            g.CopyFromScreen(c.PointToScreen(Point.Empty), Point.Empty, bmp.Size)
        End Using
        Return bmp
    End Function
End Class
