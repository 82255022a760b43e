' Runs the external catalog reader for a panel or tile part and loads the options it returns onto
' cPanel or cTile. CatalogReader creates two temporary files and optionally writes the item's
' current option codes into the second. It then calls PBComm.cCatalogReader.GetCatalogReader and
' hands both paths to ReadCatalogTempFile. That method counts options and group headers, parses
' the key=value lines of the first file into 1-based group-by-option arrays, deletes both files,
' and copies the result onto the item at Index.
Option Strict On
Option Explicit On
Imports System.IO

Module mReadCatalog
    ''' <summary>
    ''' Set just before the catalog call and cleared in CatalogReader's Finally block, whether or
    ''' not the run succeeded.
    ''' </summary>
    Public RunCatalog As Boolean
    ''' <summary>
    ''' sTempFileNameX receives the catalog output and sTempFileNameY carries options in. Both
    ''' streams are closed at once, so the files exist but stay empty until written. In edit mode
    ''' the existing option string comes from the top trim of cPanel(0), the frame of cPanel(Index)
    ''' or the tile cTile(Index). It is used only when that item has a positive option counter and a
    ''' non-empty string.
    ''' </summary>
    Public Sub CatalogReader(ByVal Index As Integer, ByVal sP As String, ByVal sW As String, Optional ByVal isFrame As Boolean = False, Optional ByVal isTopTrim As Boolean = False, Optional ByVal EditOption As Boolean = False)
        Dim sTempFileNameX As String
        Dim sTempFileNameY As String
        Dim str1 As String
        Dim str2 As String
        Dim sfs, sfsOPTIONS As FileStream

        Try
            sTempFileNameX = Path.GetTempFileName
            sfs = New FileStream(sTempFileNameX, FileMode.Create)
            sTempFileNameY = Path.GetTempFileName
            sfsOPTIONS = New FileStream(sTempFileNameY, FileMode.Create)
            str1 = IXLEZO.mPanelBuilder.FindPartNumber_Full(sP, sW)
            str2 = ""
            sfs.Close()
            sfsOPTIONS.Close()
            If EditOption Then
                If isFrame Then
                    If isTopTrim Then
                        If cPanel(0).TopTrimON_Counter > 0 And (cPanel(0).TopTrimOptions <> "") Then str2 = cPanel(0).TopTrimOptions
                    Else
                        If cPanel(Index).FrameON_Counter > 0 And (cPanel(Index).FrameOptions <> "") Then str2 = cPanel(Index).FrameOptions
                    End If
                Else
                    If cTile(Index).TileON_Counter > 0 And (cTile(Index).TileOptions <> "") Then str2 = cTile(Index).TileOptions
                End If
                If str2.Trim() <> "" Then
                    ' Each ordinary space becomes a non-breaking space (U+00A0) before the options
                    ' are written. A failure to write is swallowed, so the catalog still runs with
                    ' an empty options file.
                    str2 = str2.Replace(" ", Convert.ToChar(&HA0))
                    Try
                        PBComm.cCatalogReader.WriteOptionToTempFile(str2, sTempFileNameY)
                    Catch
                    End Try
                End If
            End If
            ' Run Catalog
            RunCatalog = True
            PBComm.cCatalogReader.GetCatalogReader(CatalogCode, str1, sTempFileNameX, sTempFileNameY, runInsideProjectSpec)
            Application.DoEvents()
            ReadCatalogTempFile(Index, sTempFileNameX, sTempFileNameY, isFrame, isTopTrim, EditOption)
        Catch ex As Exception
            ' Shows the full exception text for any failure in creating the files, running the
            ' catalog or reading its output.
            MsgBox(ex.ToString(), MsgBoxStyle.Information, STITLE)
        Finally
            RunCatalog = False
        End Try

    End Sub
    ''' <summary>
    ''' Counts lines whose first three characters, uppercased and trimmed, are "PO=". The function
    ''' name serves as the accumulator, starting at 0. A line shorter than three characters makes
    ''' Substring throw, and the exception reaches the caller.
    ''' </summary>
    Public Function OptionCount(sTempfilenameX As String) As Integer
        Dim oSR As StreamReader
        Dim sRead As String
        oSR = New StreamReader(sTempfilenameX)
        While oSR.Peek <> -1
            '1) Get right of first cell
            sRead = oSR.ReadLine
            '2) Get Cell Type
            sRead = Trim(UCase(sRead.Substring(0, 3)))
            Select Case sRead
                Case "PO="
                    OptionCount = OptionCount + 1
            End Select
        End While
        oSR.Close()
        Return OptionCount
    End Function
    ''' <summary>
    ''' Counts group header lines "G0=" through "G9=", and each line can match at most one value of
    ''' n. A header numbered 10 or higher is not counted, since only three characters are compared.
    ''' </summary>
    Function GTableCount(sTempfilenameX As String) As Integer
        Dim oSR As StreamReader
        Dim sRead As String
        oSR = New StreamReader(sTempfilenameX)
        While oSR.Peek <> -1
            '1) Get right of first cell
            sRead = oSR.ReadLine
            '2) Get Cell Type
            sRead = Trim(UCase(sRead.Substring(0, 3)))
            For n = 0 To 9
                Select Case sRead
                    Case "G" & n & "="
                        GTableCount = GTableCount + 1
                End Select
            Next
        End While
        oSR.Close()
        Return GTableCount
    End Function

    Public Sub ReadCatalogTempFile(ByVal Index As Integer, ByVal sTempfilenameX As String, ByVal sTempFileNameY As String, ByVal isFrame As Boolean, Optional ByVal isTopTrim As Boolean = False, Optional ByVal editOption As Boolean = False)
        Dim OptCount As Integer
        Dim GTCount As Integer

        Dim oSR As StreamReader
        Dim st1 As String
        Dim st2 As String

        ' Read Catalog
        OptCount = IXLEZO.mReadCatalog.OptionCount(sTempfilenameX)
        GTCount = GTableCount(sTempfilenameX)
        ' Options with no group header still need one group, so GTCount is raised to 1. The parser
        ' then places those options in an implicit group 1.
        If OptCount > 0 Then
            If GTCount <= 0 Then GTCount = 1
        End If
        oSR = New StreamReader(sTempfilenameX)

        ' Outside edit mode, an empty output file clears the tile unless it is a full-height
        ' fabric or veneer tile, leaves frames as they are, sets Cancel and returns. In edit mode,
        ' only a result with no options returns early, leaving the item's current options
        ' untouched.
        If Not editOption Then
            If oSR.Peek = -1 Then
                If Not isFrame Then
                    If cTile(Index).tType = BRASADEX.TileTypes.FullHeight_Fabric Or cTile(Index).tType = BRASADEX.TileTypes.FullHeight_Veneer Then
                    Else
                        ClearTile(Index)
                    End If
                End If
                Cancel = True
                Exit Sub
            End If
        Else
            If OptCount = 0 Then Exit Sub
        End If
        Dim sG(,) As String
        Dim sO(,) As String
        Dim sD(,) As String
        Dim sOG(,) As String
        Dim sOL(,) As String
        Dim sPN As String = Nothing
        Dim sPD As String = Nothing
        Dim sPL As String = Nothing
        Dim sWT As String = Nothing
        Dim sPZ As String = Nothing
        Dim sIM As String = Nothing
        Dim sCG As String = Nothing
        Dim sVO As String = Nothing
        ' Arrays are indexed (group, option) from 1, and row and column 0 stay unused. OptCount
        ' bounds the option index because no group holds more options than the file's total.
        ReDim sG(GTCount, OptCount)
        ReDim sD(GTCount, OptCount)
        ReDim sOG(GTCount, OptCount)
        ReDim sO(GTCount, OptCount)
        ReDim sOL(GTCount, OptCount)
        Dim nSubO As Integer
        Dim nSubG As Integer
        Dim n As Integer
        Dim nG As Integer
        Dim ONCounter() As Integer
        ReDim Preserve ONCounter(GTCount)
        Try
            While oSR.Peek <> -1
                '1) Get right of first cell
                st1 = oSR.ReadLine
                ' st2 is the value after the three-character key and st1 is the key itself. A line
                ' shorter than three characters throws and is caught below.
                st2 = Trim(st1.Substring(3))
                '2) Get Cell Type
                st1 = Trim(UCase(st1.Substring(0, 3)))
                Select Case st1
                    Case "PN="
                        sPN = st2
                    Case "PD="
                        sPD = st2
                    Case "PL="
                        sPL = st2
                    Case "WT="
                        sWT = st2
                    Case "PZ="
                        sPZ = st2
                    Case "IM="
                        sIM = st2
                    Case "CG="
                        sCG = st2
                    Case "VO="
                        sVO = st2
                    ' Matches only the next expected header, starting from G0=, because nG is the
                    ' count of groups seen so far. Example: G0=, PO=, PO=, G1=, PO= gives
                    ' ONCounter(1) = 2 and ONCounter(2) = 1. A header out of sequence is ignored,
                    ' and its options join the previous group.
                    Case "G" & nG & "="
                        nG = nG + 1
                        nSubG = nG
                        nSubO = 0
                    ' A PO= line before any header opens group 1. Each PO= advances the option
                    ' slot that the following OG=, ON=, OD= and OL= lines fill, so those lines
                    ' must come after their PO= line.
                    Case "PO="
                        nSubO = nSubO + 1
                        If nSubG = 0 Then
                            nG = nG + 1
                            nSubG = nG
                        End If
                        ONCounter(nSubG) = nSubO
                    Case "OG="
                        sOG(nSubG, nSubO) = st2
                    Case "ON="
                        ' sG receives the ON= codes and sO receives the OD= descriptions.
                        sG(nSubG, nSubO) = st2.Trim()
                    Case "OD="
                        sO(nSubG, nSubO) = st2
                    Case "OL="
                        sOL(nSubG, nSubO) = st2
                End Select
            End While
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, "Reading Catalog")
        Finally
            ' The reader is closed and both temporary files are deleted even when parsing fails.
            ' Values gathered before the failure are still loaded below.
            oSR.Close()
            File.Delete(sTempfilenameX)
            File.Delete(sTempFileNameY)
        End Try
        '4) Load values into arrays
        If isFrame Then
            ' For top trim, nothing parsed is stored.
            If isTopTrim Then
            Else
                With cPanel(Index)
                    .sifData.PD = sPD
                    .sifData.PL = sPL
                    .sifData.WT = sWT
                    .sifData.PZ = sPZ
                    .sifData.IM = sIM
                    .sifData.CG = sCG
                    .sifData.VO = sVO
                    .FrameON_Counter = OptCount
                    .GTable_Counter = GTCount
                    .FrameOptions = ""
                    .FrameOptionDescriptions = ""
                    ' Stacker frames discard the parsed options. IncompleteOptions_Panel resets
                    ' them to one blank, complete entry, overriding the counters just set.
                    If .Type = cOBMEVEXPanel.PanelTypes.System_Stacker_Frame Or .Type = cOBMEVEXPanel.PanelTypes.FullHeight_Stacker_Frame Then
                        mPanelInfo.IncompleteOptions_Panel(True, Index)
                    Else
                        ReDim .FrameON_Level(GTCount)
                        ReDim .sifData.ONs(GTCount, OptCount)
                        ReDim .sifData.ODs(GTCount, OptCount)
                        ReDim .sifData.OGs(GTCount, OptCount)
                        ReDim .sifData.OLs(GTCount, OptCount)
                        ' Complete starts true and is cleared by any option code of "?" or "??".
                        ' FrameOptions and FrameOptionDescriptions join each value followed by a
                        ' space, so the joined string ends in a space.
                        .Complete = True
                        For nG = 1 To .GTable_Counter
                            .FrameON_Level(nG) = ONCounter(nG)
                            For n = 1 To .FrameON_Level(nG)
                                .sifData.ONs(nG, n) = sG(nG, n)
                                If (.sifData.ONs(nG, n) = "??" Or .sifData.ONs(nG, n) = "?") Then
                                    .Complete = False
                                End If
                                .sifData.ODs(nG, n) = sO(nG, n)
                                .FrameOptions = .FrameOptions & sG(nG, n) & " "
                                .FrameOptionDescriptions = .FrameOptionDescriptions & sO(nG, n) & " "
                                .sifData.OGs(nG, n) = sOG(nG, n)
                                .sifData.OLs(nG, n) = sOL(nG, n)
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
                .TileON_Counter = OptCount
                .GTable_Counter = GTCount
                .TileOptions = ""
                .TileOptionDescriptions = ""
                ' Marker tiles are passed to mTileInfo.IncompleteOptions instead of receiving the
                ' parsed options.
                If .tType = BRASADEX.TileTypes.Marker Then
                    mTileInfo.IncompleteOptions(Index)
                Else
                    ReDim .TileON_Level(GTCount)
                    ReDim .sifData.ONs(GTCount, OptCount)
                    ReDim .sifData.ODs(GTCount, OptCount)
                    ReDim .sifData.OGs(GTCount, OptCount)
                    ReDim .sifData.OLs(GTCount, OptCount)
                    ' Same loading as for frames, with TileON_Level holding each group's option
                    ' count.
                    .Complete = True
                    For nG = 1 To .GTable_Counter
                        .TileON_Level(nG) = ONCounter(nG)
                        For n = 1 To ONCounter(nG)
                            .sifData.OGs(nG, n) = sOG(nG, n)
                            .sifData.ONs(nG, n) = sG(nG, n)
                            If (.sifData.ONs(nG, n) = "??" Or .sifData.ONs(nG, n) = "?") Then
                                .Complete = False
                            End If
                            .sifData.ODs(nG, n) = sO(nG, n)
                            .sifData.OLs(nG, n) = sOL(nG, n)
                            .TileOptions = .TileOptions & sG(nG, n) & " "
                            .TileOptionDescriptions = .TileOptionDescriptions & sO(nG, n) & " "
                        Next
                    Next
                End If
            End With
        End If
    End Sub
End Module
