' Provides panel-builder helpers: a print preview built from the shared arrays in mDeclare, a
' fabric color legend string, a status-strip update, and a width substitution into part numbers.
' ShowPrintPreview needs the label, bitmap and description arrays filled before it is called.
Imports System.Data.OleDb
Imports System.Drawing.Image
Imports System.Drawing.Drawing2D
Imports System.Drawing.Imaging
Imports PBComm.cPanelBuilder
Module mPanelBuilder
    Public PanelOptionPreview() As PanelOptionPreviewType
    Public Sub ShowPrintPreview(ByVal pnlIndex As Integer)
        Dim i As Integer
        Dim SurfaceImage As Bitmap = My.Resources.Surface
        Try
            Dim tmp1 As String = ""
            Dim tmp2 As String = ""

            ' Joins the labels of panels 1 to pnlIndex with ";", so labels "A" and "B" with
            ' pnlIndex 2 give "A;B". Index 0 is skipped, and a pnlIndex below 1 leaves both
            ' strings empty.
            For i = 1 To pnlIndex
                If i = 1 Then
                    tmp1 = TileColorTextLabel(i)
                    tmp2 = TileColorTextLabelTop(i)
                Else
                    tmp1 = tmp1 & ";" & (TileColorTextLabel(i))
                    tmp2 = tmp2 & ";" & TileColorTextLabelTop(i)
                End If
            Next

            Dim Preview As New PBPrint.cPanelTypePreview()


            ' A False result only beeps, and the preview object is then released.
            If Not Preview.LoadPrintPreview(PanelTypeBitmap, tmp2, tmp1, PreviewPanelType, strFabricLegend, 760, SurfaceImage, Text_Notes, 9, pnlIndex, PreviewPanelTypeDescription, PanelOptionPreview, My.Resources.RENSANIX, strPathINI, runInsideProjectSpec, 530) Then
                Beep()
            End If
            Preview = Nothing
        Catch ex As Exception
            ' Any exception, including an index past the end of a label array, is shown in full in
            ' a critical message box.
            MsgBox(ex.ToString, MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, "Print Preview - Error")
        End Try
    End Sub

    Public Function FabricColorLegend() As String
        Dim i As Integer
        Dim ReturnColor As String = ""
        ' Entry 1 has no separator and entry 6 follows a comma. Every other entry follows four
        ' spaces, giving "a=Color1    b=Color2 … e=Color5,f=Color6    g=Color7 …". After the first
        ' pass the result is never empty, because "=Color1" is always appended.
        For i = 1 To 10
            If ReturnColor = "" Then
                ReturnColor = (ColorText(i)) & "=Color" & CStr(i)
            ElseIf i <= 5 Then
                ReturnColor = ReturnColor & "    " & (ColorText(i)) & "=Color" & CStr(i)
            ElseIf i = 6 Then
                ReturnColor = ReturnColor & "," & (ColorText(i)) & "=Color" & CStr(i)
            Else
                ReturnColor = ReturnColor & "    " & (ColorText(i)) & "=Color" & CStr(i)
            End If
        Next
        FabricColorLegend = ReturnColor
    End Function

    ''' <summary>
    ''' Writes to the strip's first item only, so a strip with no items throws. With no image given,
    ''' the default button image is used.
    ''' </summary>
    Public Sub Status_Text_Icon(ByVal StatBar As System.Windows.Forms.StatusStrip, ByVal txt As String, Optional ByVal imgName As System.Drawing.Image = Nothing)
        Dim sTrip As System.Windows.Forms.ToolStripItem
        sTrip = StatBar.Items(0)
        sTrip.Text = txt
        If imgName Is Nothing Then
            sTrip.Image = My.Resources.Button_Default
        Else
            sTrip.Image = imgName
        End If
        sTrip = Nothing
    End Sub

    Public Function FindPartNumber_Full(ByVal PartNumberToChange As String, ByVal TheWidth As String) As String
        Dim returnPartValue As String
        Dim TheStart As Integer
        ' The match ignores case, and only the first "XX" is used.
        TheStart = InStr(UCase(PartNumberToChange), "XX")
        If TheStart > 0 Then
            ' The Mid statement never changes the string's length and replaces no more characters
            ' than TheWidth has. For example, "AB-XX-1" with "12" gives "AB-12-1", but with "3" it
            ' gives "AB-3X-1". A string without "XX" is returned unchanged.
            Mid(PartNumberToChange, TheStart, 2) = TheWidth
            returnPartValue = PartNumberToChange
        Else
            returnPartValue = PartNumberToChange
        End If
        Return returnPartValue
    End Function

End Module
