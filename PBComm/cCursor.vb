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
        Dim bmp As New Bitmap(Math.Max(1, c.Width), Math.Max(1, c.Height))
        c.DrawToBitmap(bmp, New Rectangle(0, 0, bmp.Width, bmp.Height))
        Return bmp
    End Function
End Class
