' Runs the external catalog reader for a frame, a top trim or a tile, and loads the option file it
' produces into the shared cPanel or cTile entries. CatalogReader creates two temp files and
' optionally seeds the second with the item's current option codes. It then calls
' PBComm.cCatalogReader.GetCatalogReader with both files and hands the first to
' ReadCatalogTempFile. That routine sizes its arrays with OptionCount and GTableCount, parses key=
' lines into group-by-option grids, deletes the temp files, and copies the grids into the target
' entry, rebuilding its option strings and Complete flag.
Imports Microsoft.VisualBasic

Module mReadCatalog
    ''' <summary>
    ''' Set True just before the external catalog call and reset in CatalogReader's Finally, so it
    ''' is True only while a catalog run and its parsing are in progress.
    ''' </summary>
    Public RunCatalog As Boolean
    ''' <summary>
    ''' sP and sW are passed to FindPartNumber_Full to form the part number. isFrame together with
    ''' isTopTrim selects the top trim of cPanel(0), isFrame alone selects the frame at
    ''' cPanel(Index), and neither selects the tile at cTile(Index). Any exception is shown in a
    ''' message box.
    ''' </summary>
    Public Sub CatalogReader(ByVal Index As Integer, ByVal sP As String, ByVal sW As String, Optional ByVal isFrame As Boolean = False, Optional ByVal isTopTrim As Boolean = False, Optional ByVal EditOption As Boolean = False)
        Dim sTempfilenameX As String
        Dim sTempfilenameY As String
        Dim sTempFileStreamX As System.IO.FileStream
        Dim sTempFileStreamY As System.IO.FileStream
        Try
            ' GetTempFileName already creates an empty file. Reopening it with FileMode.Create and
            ' closing it leaves both files existing and empty before the catalog reader uses them.
            sTempfilenameX = System.IO.Path.GetTempFileName
            sTempFileStreamX = New System.IO.FileStream(sTempfilenameX, IO.FileMode.Create)
            sTempfilenameY = System.IO.Path.GetTempFileName
            sTempFileStreamY = New System.IO.FileStream(sTempfilenameY, IO.FileMode.Create)

            Dim PartNumber As String = FindPartNumber_Full(sP, sW)
            Dim TheOptions As String = ""

            sTempFileStreamX.Close()
            sTempFileStreamY.Close()

            If EditOption = True Then
                If isFrame = True Then
                    If isTopTrim = True Then
                        ' Top trim options are always taken from cPanel(0), whatever Index is.
                        If cPanel(0).TopTrimON_Counter > 0 And cPanel(0).TopTrimOptions <> "" Then
                            TheOptions = cPanel(0).TopTrimOptions
                        End If
                    Else
                        If cPanel(Index).FrameON_Counter > 0 And cPanel(Index).FrameOptions <> "" Then
                            TheOptions = cPanel(Index).FrameOptions
                        End If
                    End If
                Else
                    If cTile(Index).TileON_Counter > 0 And cTile(Index).TileOptions <> "" Then
                        TheOptions = cTile(Index).TileOptions
                    End If
                End If

                ' Spaces are turned into character 160, a non-breaking space, before the codes are
                ' written as the seed. Any error while writing is swallowed, and the catalog then
                ' runs with an empty Y file.
                If TheOptions.Trim <> "" Then
                    TheOptions = TheOptions.Replace(" ", System.Convert.ToChar(160))
                    Try
                        PBComm.cCatalogReader.WriteOptionToTempFile(TheOptions, sTempfilenameY)
                    Catch
                    End Try
                End If
            End If

            RunCatalog = True
            ' CatalogCode and runInsideProjectSpec are module-level values passed straight
            ' through. ReadCatalogTempFile then parses whatever this call leaves in the X file.
            PBComm.cCatalogReader.GetCatalogReader(CatalogCode, PartNumber, sTempfilenameX, sTempfilenameY, runInsideProjectSpec)
            ReadCatalogTempFile(Index, sTempfilenameX, sTempfilenameY, isFrame, isTopTrim, EditOption)
        Catch ex As Exception
            MsgBox(ex.ToString, MsgBoxStyle.Information, STITLE)
        Finally
            RunCatalog = False
        End Try
    End Sub

    ''' <summary>
    ''' Counts lines whose first three characters, trimmed and upper-cased, are PO=; each such line
    ''' opens one option. Substring(0, 3) is taken on every line, so a line shorter than three
    ''' characters throws.
    ''' </summary>
    Public Function OptionCount(ByVal sTempfilenameX As String) As Integer
        Dim oReaderX As New System.IO.StreamReader(sTempfilenameX)
        Dim s_lineread As String
        Dim iOptCounterx As Integer

        While oReaderX.Peek <> -1
            s_lineread = oReaderX.ReadLine()
            s_lineread = Trim(UCase(s_lineread.Substring(0, 3)))
            Select Case s_lineread
                Case "PO=" : iOptCounterx += 1
            End Select
        End While
        oReaderX.Close()
        Return iOptCounterx
    End Function

    ''' <summary>
    ''' Counts group headers G0= through G9=. Each line is compared against all ten forms, but at
    ''' most one can match; for example, lines G1=, PO= and G2= give 2.
    ''' </summary>
    Public Function GTableCount(ByVal sTempfilenameX As String) As Integer
        Dim oReaderX As New System.IO.StreamReader(sTempfilenameX)
        Dim s_lineread As String
        Dim iGTableCounterx As Integer
        'Expanded POs and GTables from 4 to 9
        While oReaderX.Peek <> -1
            s_lineread = oReaderX.ReadLine()
            s_lineread = Trim(UCase(s_lineread.Substring(0, 3)))
            For i As Integer = 0 To 9
                Select Case s_lineread
                    Case "G" & CStr(i) & "=" : iGTableCounterx += 1
                End Select
            Next
        End While
        oReaderX.Close()
        Return iGTableCounterx
    End Function

    ''' <summary>
    ''' Parses the X file into grids indexed by group and option, then copies them into the frame,
    ''' top trim or tile selected by isFrame and isTopTrim. The string grids are bounded by the
    ''' total option count, so any single group fits.
    ''' </summary>
    Public Sub ReadCatalogTempFile(ByVal Index As Integer, ByVal sTempfilenameX As String, ByVal sTempFileNameY As String, ByVal isFrame As Boolean, Optional ByVal isTopTrim As Boolean = False, Optional ByVal editOption As Boolean = False)
        'Expanded POs and GTables from 4 to 9
        Dim OptCounter As Integer = OptionCount(sTempfilenameX)
        Dim GTableCounter As Integer = GTableCount(sTempfilenameX)
        'If there are options but no GTable, force GTable to be 1
        If OptCounter > 0 Then If GTableCounter <= 0 Then GTableCounter = 1

        Dim oReaderX As New System.IO.StreamReader(sTempfilenameX)
        ' Outside edit mode, an empty X file means the catalog returned nothing: a tile entry is
        ' cleared, Cancel is set and the method returns. In edit mode it returns only when there
        ' are no PO= lines, leaving the entry unchanged.
        If editOption = False Then
            If oReaderX.Peek = -1 Then
                If isFrame = False Then ClearTile(Index)
                Cancel = True
                Exit Sub
            End If
        Else
            If OptCounter = 0 Then Exit Sub
        End If

        Dim s_lineread As String
        Dim s_Temp As String
        Dim sPN As String = Nothing
        Dim sPD As String = Nothing
        Dim sPL As String = Nothing
        Dim sWT As String = Nothing
        Dim sPZ As String = Nothing
        Dim sIM As String = Nothing
        Dim sCG As String = Nothing
        Dim sVO As String = Nothing

        ' Groups and options are numbered from 1 below. Row 0 and column 0 receive only values
        ' that arrive before the first header or PO= line.
        Dim strONs(GTableCounter, OptCounter) As String
        Dim strODs(GTableCounter, OptCounter) As String
        Dim strOGs(GTableCounter, OptCounter) As String
        Dim strOLs(GTableCounter, OptCounter) As String
        Dim intONLevel(GTableCounter) As Integer
        Dim iGTableCntr As Integer
        Dim iOptCounter As Integer
        Dim OptCntr As Integer

        Try
            While oReaderX.Peek <> -1
                s_lineread = oReaderX.ReadLine()
                ' Each line splits into a three-character key and its trimmed value. For example,
                ' "ON= .PF" gives the key ON= and the value .PF.
                s_Temp = Trim(s_lineread.Substring(3))
                s_lineread = Trim(UCase(s_lineread.Substring(0, 3)))
                Select Case s_lineread
                    Case "PN=" : sPN = s_Temp
                    Case "PD=" : sPD = s_Temp
                    Case "PL=" : sPL = s_Temp
                    Case "WT=" : sWT = s_Temp
                    Case "PZ=" : sPZ = s_Temp
                    Case "IM=" : sIM = s_Temp
                    Case "CG=" : sCG = s_Temp
                    Case "VO=" : sVO = s_Temp
                    ' A header matches only when its digit equals the number of groups seen so
                    ' far, so headers must run G0=, G1= and so on. For example, G0= followed by
                    ' two PO= lines fills group 1 with options 1 and 2, and the next G1= opens
                    ' group 2 and resets the option count.
                    Case "G" & OptCntr & "=" : OptCntr += 1 : iGTableCntr = OptCntr : iOptCounter = 0
                    Case "PO="
                        iOptCounter += 1
                        ' A PO= before any header opens group 1 implicitly, which matches
                        ' GTableCounter being forced to 1 above.
                        If iGTableCntr = 0 Then OptCntr += 1 : iGTableCntr = OptCntr
                        ' After parsing, intONLevel holds the option count of each group.
                        intONLevel(iGTableCntr) = iOptCounter
                    ' OG, ON, OD and OL values are stored at the current group and option, so each
                    ' must follow its PO= line.
                    Case "OG=" : strOGs(iGTableCntr, iOptCounter) = s_Temp
                    Case "ON=" : strONs(iGTableCntr, iOptCounter) = s_Temp.Trim
                    Case "OD=" : strODs(iGTableCntr, iOptCounter) = s_Temp
                    Case "OL=" : strOLs(iGTableCntr, iOptCounter) = s_Temp
                End Select
            End While
        Catch ex As Exception
            ' A parse error is reported, but the partly filled grids are still copied into the
            ' entry below.
            MsgBox(ex.Message, MsgBoxStyle.Information, "Reading Catalog")
        Finally
            oReaderX.Close()
            ' The temp files are removed whether or not parsing succeeded.
            IO.File.Delete(sTempfilenameX)
            IO.File.Delete(sTempFileNameY)
        End Try

        If isFrame = True Then
            If isTopTrim = True Then
                With cPanel(0)
                    .TopTrimOption.PD = sPD
                    .TopTrimOption.PL = sPL
                    .TopTrimOption.WT = sWT
                    .TopTrimOption.PZ = sPZ
                    .TopTrimOption.IM = sIM
                    .TopTrimOption.CG = sCG
                    .TopTrimOption.VO = sVO
                    ' The counters store the file-wide totals, and the arrays are resized to
                    ' match, which discards any earlier options.
                    .TopTrimON_Counter = OptCounter
                    .TopTrim_Gtable_Counter = GTableCounter
                    ReDim .TopTrimON_Level(GTableCounter)
                    ReDim .TopTrimOption.ONs(GTableCounter, OptCounter)
                    ReDim .TopTrimOption.ODs(GTableCounter, OptCounter)
                    ReDim .TopTrimOption.OGs(GTableCounter, OptCounter)
                    ReDim .TopTrimOption.OLs(GTableCounter, OptCounter)

                    .TopTrimOptions = ""
                    .TopTrimOptiondescriptions = ""

                    .TopTrimOptionComplete = True
                    ' Options are copied from index 0 up to each group's count. Only non-empty
                    ' codes are added to TopTrimOptions and its descriptions, each followed by a
                    ' space, and a ?? or ? code clears TopTrimOptionComplete.
                    For G = 1 To .TopTrim_Gtable_Counter
                        .TopTrimON_Level(G) = intONLevel(G)
                        For O = 0 To .TopTrimON_Level(G)
                            .TopTrimOption.ONs(G, O) = strONs(G, O)
                            If .TopTrimOption.ONs(G, O) = "??" Or .TopTrimOption.ONs(G, O) = "?" Then
                                .TopTrimOptionComplete = False
                            End If
                            .TopTrimOption.ODs(G, O) = strODs(G, O)
                            .TopTrimOption.OGs(G, O) = strOGs(G, O)
                            .TopTrimOption.OLs(G, O) = strOLs(G, O)
                            If strONs(G, O) <> "" Then
                                .TopTrimOptions += strONs(G, O) & " "
                                .TopTrimOptiondescriptions += strODs(G, O) & " "
                            End If
                        Next
                    Next
                End With

            Else
                With cPanel(Index)
                    .sifData.PD = sPD
                    .sifData.PL = sPL
                    .sifData.WT = sWT
                    .sifData.PZ = sPZ
                    .sifData.IM = sIM
                    .sifData.CG = sCG
                    .sifData.VO = sVO
                    .FrameON_Counter = OptCounter
                    .GTable_Counter = GTableCounter

                    .FrameOptions = ""
                    .FrameOptionDescriptions = ""
                    ' Stacker frames discard the parsed options and receive the complete, empty
                    ' placeholder from IncompleteOptions_Panel. That call also resets both
                    ' counters to 1.
                    If cPanel(Index).Type = cCAPPanel.PanelTypes.Stacker Then
                        IncompleteOptions_Panel(True, Index)
                    Else
                        ReDim .FrameON_Level(GTableCounter)
                        ReDim .sifData.ONs(GTableCounter, OptCounter)
                        ReDim .sifData.ODs(GTableCounter, OptCounter)
                        ReDim .sifData.OGs(GTableCounter, OptCounter)
                        ReDim .sifData.OLs(GTableCounter, OptCounter)

                        .Complete = True
                        ' Every option code, even an empty one, is added with a trailing space, so
                        ' codes X and Y give "X Y ". CatalogReader sends this string back as the
                        ' seed in edit mode, and a ?? or ? code marks the frame incomplete.
                        For G = 1 To .GTable_Counter
                            .FrameON_Level(G) = intONLevel(G)
                            For O = 1 To .FrameON_Level(G)
                                .sifData.ONs(G, O) = strONs(G, O)
                                If .sifData.ONs(G, O) = "??" Or .sifData.ONs(G, O) = "?" Then
                                    .Complete = False
                                End If
                                .sifData.ODs(G, O) = strODs(G, O)
                                .FrameOptions += strONs(G, O) & " "
                                .FrameOptionDescriptions += strODs(G, O) & " "
                                .sifData.OGs(G, O) = strOGs(G, O)
                                .sifData.OLs(G, O) = strOLs(G, O)
                            Next
                        Next
                    End If
                End With
            End If

        Else
            With cTile(Index)
                .sifData.PD = sPD
                .sifData.PL = sPL
                .sifData.WT = sWT
                .sifData.PZ = sPZ
                .sifData.IM = sIM
                .sifData.CG = sCG
                .sifData.VO = sVO
                .TileON_Counter = OptCounter
                .GTable_Counter = GTableCounter

                .TileOptions = ""
                .TileOptionDescriptions = ""

                ' Markerboard tiles take the IncompleteOptions result instead of the parsed
                ' options.
                If .Type = CAPPAD.TileTypes.Markerboard Then
                    IncompleteOptions(Index)
                Else
                    ReDim .TileON_Level(GTableCounter)
                    ReDim .sifData.ONs(GTableCounter, OptCounter)
                    ReDim .sifData.ODs(GTableCounter, OptCounter)
                    ReDim .sifData.OGs(GTableCounter, OptCounter)
                    ReDim .sifData.OLs(GTableCounter, OptCounter)

                    .Complete = True
                    For G = 1 To .GTable_Counter
                        .TileON_Level(G) = intONLevel(G)
                        For O = 1 To intONLevel(G)
                            .sifData.OGs(G, O) = strOGs(G, O)
                            .sifData.ONs(G, O) = strONs(G, O)
                            If .sifData.ONs(G, O) = "??" Or .sifData.ONs(G, O) = "?" Then
                                .Complete = False
                            End If
                            ' The code .PF sets Tag to PF and .FF sets it to Fabric. A later match
                            ' in the same loop overwrites an earlier one, and other codes leave
                            ' Tag unchanged.
                            If .sifData.ONs(G, O) = ".PF" Then
                                .Tag = "PF"
                            ElseIf .sifData.ONs(G, O) = ".FF" Then
                                .Tag = "Fabric"
                            End If
                            .sifData.ODs(G, O) = strODs(G, O)
                            .sifData.OLs(G, O) = strOLs(G, O)
                            .TileOptions += strONs(G, O) & " "
                            .TileOptionDescriptions += strODs(G, O) & " "
                        Next
                    Next
                End If
            End With
        End If
    End Sub

End Module
