' Helper routines for the panel builder: a padded option line for tooltips, the print preview
' call, the fabric color legend, status bar text and icon, and width substitution in part numbers.
' They read global tables from mDeclare such as ColorText and the tile label arrays, so those must
' be filled first.
Imports System.Drawing.Printing
Imports System.Runtime.InteropServices
Imports PBComm.cCADWrapper
Imports System.Math
Imports PBComm

Module mPanelBuilder
    Public PanelOptionPreview() As PBComm.cPanelBuilder.PanelOptionPreviewType

    Public Function OptionsOnToolTip(ByVal ONCounter As Integer, ByVal sON As String, ByVal sOD As String) As String

        Dim str As String
        Dim intSpaceNo As Integer
        Dim intLengthOfSpace As Integer

        ' Pads the option name toward 15 characters, then adds a tab, the description and a
        ' carriage return; "AB" gets 13 spaces. Abs means a name of 18 characters still gets 3
        ' spaces. A counter of 0 or less gives "".
        If ONCounter > 0 Then
            intLengthOfSpace = 15

            On Error Resume Next

            intSpaceNo = Len(sON)
            intSpaceNo = Abs(intLengthOfSpace - intSpaceNo)

            str = sON & (Space(intSpaceNo) & vbTab & sOD) & vbCr
            OptionsOnToolTip = str
        Else
            OptionsOnToolTip = ""

        End If

    End Function
    ''' <summary>
    ''' Joins entries 1 to pnlIndex of both label arrays with ";", giving A;B;C for three entries.
    ''' Entry 0 is skipped, and a pnlIndex of 0 gives two empty strings.
    ''' </summary>
    Public Sub ShowPrintPreview(ByVal pnlIndex As Integer)

        Dim j As Integer
        ' The Surface resource is copied into a new bitmap that the preview draws on.
        Dim bmp As New Bitmap(My.Resources.Surface)
        Try
            Dim bmpSelectedTileAbv, bmpSelectedTileBlw As String
            bmpSelectedTileAbv = ""
            bmpSelectedTileBlw = ""

            For j = 1 To pnlIndex
                If j = 1 Then
                    bmpSelectedTileAbv = TileColorTextLabel(j)
                    bmpSelectedTileBlw = TileColorTextLabelTop(j)
                Else
                    bmpSelectedTileAbv &= ";" & TileColorTextLabel(j)
                    bmpSelectedTileBlw &= ";" & TileColorTextLabelTop(j)
                End If
            Next

            Dim o As New PBPrint.cPanelTypePreview
            ' A False result only beeps; an exception shows its full text in a message box.
            If Not o.LoadPrintPreview(PanelTypeBitmap, bmpSelectedTileBlw, bmpSelectedTileAbv, PreviewPanelType, strFabricLegend, 760, bmp, Text_Notes, IntMaxONTypes, pnlIndex, PreviewPanelTypeDescription, PanelOptionPreview, My.Resources.IXLEZO, strPathINI, runInsideProjectSpec, 530, False) Then
                Beep()
            End If
            o = Nothing

        Catch ex As Exception
            MsgBox(ex.ToString, MsgBoxStyle.Critical, "Print Preview - Error")
        End Try

    End Sub
    Public Function FabricColorLegend() As String

        ' Loop through all the colors and end up with a string that looks like this
        ' This is to fill the legend on the fabric type screens

        Dim z As Integer
        FabricColorLegend = ""
        ' Entries are joined with four spaces, except that entry 6 follows a comma: A=Color1
        ' B=Color2 … E=Color5,F=Color6    G=Color7.
        For z = 1 To 10
            If FabricColorLegend = "" Then
                FabricColorLegend = ColorText(z) & "=Color" & z
            Else
                If z <= 5 Then
                    FabricColorLegend = FabricColorLegend & "    " & ColorText(z) & "=Color" & z
                Else
                    If z = 6 Then
                        FabricColorLegend = FabricColorLegend & "," & ColorText(z) & "=Color" & z
                    Else
                        FabricColorLegend = FabricColorLegend & "    " & ColorText(z) & "=Color" & z
                    End If
                End If
            End If
        Next

    End Function
    Public Sub Status_Text_Icon(ByVal StatBar As StatusStrip, ByVal txt As String, Optional ByVal imgName As Image = Nothing)
        ' Always writes into the first strip item, and falls back to the Button_Default image when
        ' none is given.
        With StatBar.Items(0)
            .Text = txt
            If imgName Is Nothing Then
                .Image = CType(My.Resources.Button_Default, System.Drawing.Image)
            Else
                .Image = imgName
            End If
        End With
    End Sub
    Public Function FindPartNumber_Full(ByVal PartNumberToChange As String, ByVal TheWidth As String) As String

        Dim strFinal As String
        Dim kk As Integer
        ' UCase lets lowercase "xx" match too. Mid then overwrites at most two characters at that
        ' spot: "AB-XX-C" with "36" gives "AB-36-C", and with "6" gives "AB-6X-C". Without XX the
        ' input is returned unchanged.
        kk = InStr(UCase(PartNumberToChange), "XX", CompareMethod.Binary)

        If kk > 0 Then
            strFinal = PartNumberToChange
            Mid(strFinal, kk, 2) = TheWidth
            FindPartNumber_Full = strFinal
        Else
            FindPartNumber_Full = PartNumberToChange

        End If

    End Function

End Module
