' Helpers for tile placement: they convert panel widths, tile heights and tile types between enum
' values and text codes, build part numbers from a tile's type and size, and find or reset entries
' in the shared cTile array. The search routines scan slots 0 to nMaxTiles - 1 and return 100 when
' nothing matches, so callers must test for 100 before using the result as an index.
' CheckTileLevel maps a vertical position to a level number using the Tile_Level1 to Tile_Level22
' values. IncompleteOptions fills in placeholder option data for a tile that has no options
' chosen.
Option Strict Off
Option Explicit On
Module mTileInfo

    Public boolDeletingErrorTile As Boolean           'used to see if we are deleting an error tile

    ''' <summary>
    ''' Pairs a full-height choice with FH_Canceled at 0, which is also the starting value of
    ''' FH_Type below.
    ''' </summary>
    Enum FullHeightType
        FH_Canceled = 0
        FH_Fbrc_Fbrc = 1
        FH_Veneer_Veneer = 2
        FH_Fbrc_Veneer = 3
        FH_Veneer_Fbrc = 4
    End Enum

    Public FH_Type As FullHeightType = FullHeightType.FH_Canceled
    Public FH_Height As BRASADEX.TileHeights
    Public IntcurrentTile As Integer
    ''' <summary>
    ''' Vertical tolerance, in the same units as tile Top and Height, that
    ''' FindTile_OppositeSide_Index uses to ignore overlaps of under 3 units at a tile's edge.
    ''' </summary>
    Public Const TILEDRIFTALLOWANCE As Integer = 3
    Public CursorLeft As Long
    Public CursorTop As Long
    Public boolEditingTileColor As Boolean
    ''' <summary>
    ''' Any value other than PT_In, including unexpected ones, is reported as "Out".
    ''' </summary>
    Public Function ConvertTileLocation_Str(tl As DragButton.PBDragButton.PanelLocations) As String

        If tl = DragButton.PBDragButton.PanelLocations.PT_In Then
            ConvertTileLocation_Str = "In"
        Else
            ConvertTileLocation_Str = "Out"
        End If

    End Function

    ''' <summary>
    ''' Gives the width in inches as text, such as PW_24 giving "24"; PW_0 and any value without a
    ''' case give "0", which matches the PW_0 result of ConvertPanelWidth_INT_PW.
    ''' </summary>
    Public Function ConvertPanelWidth_PW_STR(PWidth As cOBMEVEXPanel.PanelWidths) As String
        Select Case PWidth
            Case cOBMEVEXPanel.PanelWidths.PW_12
                ConvertPanelWidth_PW_STR = "12"
            Case cOBMEVEXPanel.PanelWidths.PW_18
                ConvertPanelWidth_PW_STR = "18"
            Case cOBMEVEXPanel.PanelWidths.PW_24
                ConvertPanelWidth_PW_STR = "24"
            Case cOBMEVEXPanel.PanelWidths.PW_30
                ConvertPanelWidth_PW_STR = "30"
            Case cOBMEVEXPanel.PanelWidths.PW_36
                ConvertPanelWidth_PW_STR = "36"
            Case cOBMEVEXPanel.PanelWidths.PW_42
                ConvertPanelWidth_PW_STR = "42"
            Case cOBMEVEXPanel.PanelWidths.PW_48
                ConvertPanelWidth_PW_STR = "48"
            Case cOBMEVEXPanel.PanelWidths.PW_60
                ConvertPanelWidth_PW_STR = "60"
            Case Else
                ConvertPanelWidth_PW_STR = "0"
        End Select
    End Function

    ''' <summary>
    ''' Widths with no case here yield PW_0.
    ''' </summary>
    Public Function ConvertPanelWidth_INT_PW(PanelWidth As Integer) As cOBMEVEXPanel.PanelWidths
        Select Case PanelWidth
            Case 12
                ConvertPanelWidth_INT_PW = cOBMEVEXPanel.PanelWidths.PW_12
            Case 18
                ConvertPanelWidth_INT_PW = cOBMEVEXPanel.PanelWidths.PW_18
            Case 24
                ConvertPanelWidth_INT_PW = cOBMEVEXPanel.PanelWidths.PW_24
            Case 30
                ConvertPanelWidth_INT_PW = cOBMEVEXPanel.PanelWidths.PW_30
            Case 36
                ConvertPanelWidth_INT_PW = cOBMEVEXPanel.PanelWidths.PW_36
            Case 42
                ConvertPanelWidth_INT_PW = cOBMEVEXPanel.PanelWidths.PW_42
            Case 48
                ConvertPanelWidth_INT_PW = cOBMEVEXPanel.PanelWidths.PW_48
            Case 60
                ConvertPanelWidth_INT_PW = cOBMEVEXPanel.PanelWidths.PW_60
            Case Else
                ConvertPanelWidth_INT_PW = cOBMEVEXPanel.PanelWidths.PW_0
        End Select
    End Function

    ''' <summary>
    ''' Heights are zero-padded to two digits ("06" for TH_6), so the result can be passed straight
    ''' back to ConvertTileHeight_STR_TH; TH_0 and any unlisted height give "0".
    ''' </summary>
    Public Function ConvertTileHeight_TH_STR(TileHeight As BRASADEX.TileHeights) As String
        Select Case TileHeight
            Case BRASADEX.TileHeights.TH_6
                ConvertTileHeight_TH_STR = "06"
            Case BRASADEX.TileHeights.TH_10
                ConvertTileHeight_TH_STR = "10"
            Case BRASADEX.TileHeights.TH_12
                ConvertTileHeight_TH_STR = "12"
            Case BRASADEX.TileHeights.TH_14
                ConvertTileHeight_TH_STR = "14"
            Case BRASADEX.TileHeights.TH_18
                ConvertTileHeight_TH_STR = "18"
            Case BRASADEX.TileHeights.TH_24
                ConvertTileHeight_TH_STR = "24"
            Case BRASADEX.TileHeights.TH_30
                ConvertTileHeight_TH_STR = "30"
            Case BRASADEX.TileHeights.TH_36
                ConvertTileHeight_TH_STR = "36"
            Case Else
                ConvertTileHeight_TH_STR = "0"
        End Select

    End Function

    ''' <summary>
    ''' Reverses ConvertTileHeight_TH_STR. The match is exact text, so "6" or " 06" fall to TH_0
    ''' just as "0" does.
    ''' </summary>
    Public Function ConvertTileHeight_STR_TH(TileHeight As String) As BRASADEX.TileHeights
        Select Case TileHeight
            Case "06"
                ConvertTileHeight_STR_TH = BRASADEX.TileHeights.TH_6
            Case "10"
                ConvertTileHeight_STR_TH = BRASADEX.TileHeights.TH_10
            Case "12"
                ConvertTileHeight_STR_TH = BRASADEX.TileHeights.TH_12
            Case "14"
                ConvertTileHeight_STR_TH = BRASADEX.TileHeights.TH_14
            Case "18"
                ConvertTileHeight_STR_TH = BRASADEX.TileHeights.TH_18
            Case "24"
                ConvertTileHeight_STR_TH = BRASADEX.TileHeights.TH_24
            Case "30"
                ConvertTileHeight_STR_TH = BRASADEX.TileHeights.TH_30
            Case "36"
                ConvertTileHeight_STR_TH = BRASADEX.TileHeights.TH_36
            Case Else
                ConvertTileHeight_STR_TH = BRASADEX.TileHeights.TH_0
        End Select
    End Function

    Public Function ConvertTileType_Num_TT(TypeNumber As Integer) As BRASADEX.TileTypes
        ' Numbers that are not members of TileTypes show a message box to the user and fall back
        ' to None_PT, so a bad number never reaches the caller as an undefined enum value.
        If Not [Enum].IsDefined(GetType(BRASADEX.TileTypes), TypeNumber) Then
            MsgBox(TypeNumber & " is not defined.")
            ConvertTileType_Num_TT = BRASADEX.TileTypes.None_PT
        Else
            ' Returning the Integer directly as a TileTypes value relies on the implicit
            ' conversion that Option Strict Off allows.
            ConvertTileType_Num_TT = [TypeNumber]
        End If
    End Function

    ''' <summary>
    ''' Tile_H is read only for None_PT, where the label is built from the height. For example,
    ''' TH_12 gives "12'' H", and the default TH_0 gives "0'' H".
    ''' </summary>
    Public Function ConvertTileType_TT_STR(TypeNumber As BRASADEX.TileTypes, Optional ByVal Tile_H As BRASADEX.TileHeights = BRASADEX.TileHeights.TH_0) As String

        Select Case TypeNumber
            Case BRASADEX.TileTypes.None_PT
                ConvertTileType_TT_STR = ConvertTileHeight_TH_STR(Tile_H) & "'' H"
            Case BRASADEX.TileTypes.Veneer, BRASADEX.TileTypes.FullHeight_Veneer
                ConvertTileType_TT_STR = "Veneer"
            Case BRASADEX.TileTypes.Laminate_SPL
                ConvertTileType_TT_STR = "Laminate SPL"
            Case BRASADEX.TileTypes.Acoustic
                ConvertTileType_TT_STR = "Acoustic"
            Case BRASADEX.TileTypes.Tackable
                ConvertTileType_TT_STR = "Tackable"
            Case BRASADEX.TileTypes.FullHeight_Fabric
                ConvertTileType_TT_STR = "Fabric"
            Case BRASADEX.TileTypes.Perforated_Steel
                ConvertTileType_TT_STR = "Perforated_Stell"
            Case BRASADEX.TileTypes.Passage
                ConvertTileType_TT_STR = "Passage"
            ' Passage_Back and Window_Back get an empty label, the same as any type without a
            ' case.
            Case BRASADEX.TileTypes.Passage_Back
                ConvertTileType_TT_STR = ""
            Case BRASADEX.TileTypes.Window
                ConvertTileType_TT_STR = "Window"
            Case BRASADEX.TileTypes.Window_Back
                ConvertTileType_TT_STR = ""
            Case BRASADEX.TileTypes.Marker
                ConvertTileType_TT_STR = "Marker"
            Case BRASADEX.TileTypes.Slatwall
                ConvertTileType_TT_STR = "Slatwall"
            Case BRASADEX.TileTypes.PowerAccess_PPB
                ConvertTileType_TT_STR = "PowerAccess"
            Case BRASADEX.TileTypes.PowerData_PPB
                ConvertTileType_TT_STR = "PowerData"
            Case BRASADEX.TileTypes.PowerAccess_NPPB
                ConvertTileType_TT_STR = "PowerAccess"
            Case BRASADEX.TileTypes.PowerData_NPPB
                ConvertTileType_TT_STR = "PowerData"
            Case BRASADEX.TileTypes.BlankPowerData
                ConvertTileType_TT_STR = "BlankPowerData"
            Case BRASADEX.TileTypes.Painted_MDF
                ConvertTileType_TT_STR = "Painted MDF"
            Case BRASADEX.TileTypes.Smart
                ConvertTileType_TT_STR = "Smart"
            Case BRASADEX.TileTypes.Fabric_Filler
                ConvertTileType_TT_STR = "Fabric_Filler"
            Case Else
                ConvertTileType_TT_STR = ""
        End Select

    End Function

    ''' <summary>
    ''' Returns the first placed tile, other than Index itself, whose vertical span overlaps the
    ''' Index tile by one of three tests. It compares only Top and Height and does not look at
    ''' PanelLocation.
    ''' </summary>
    Public Function FindTile_OppositeSide_Index(Index As Integer) As Integer
        Dim i As Integer
        For i = 0 To nMaxTiles - 1
            If i <> Index Then
                If cTile(i).Placed Then
                    Dim tIndexTop As Integer
                    Dim tIndexBottom As Integer
                    Dim CheckTileTop As Integer
                    Dim CheckTileBottom As Integer
                    tIndexTop = cTile(Index).Top
                    tIndexBottom = cTile(Index).Top + cTile(Index).Height
                    CheckTileTop = cTile(i).Top
                    CheckTileBottom = cTile(i).Top + cTile(i).Height

                    ' The Index tile covers the check tile's bottom edge with at least
                    ' TILEDRIFTALLOWANCE of overlap. For example, with a check tile at 80..100, an
                    ' Index tile at 95..120 matches (95 <= 97), but one at 98..120 does not.
                    If tIndexTop <= CheckTileBottom - TILEDRIFTALLOWANCE And tIndexBottom >= CheckTileBottom Then
                        FindTile_OppositeSide_Index = i
                        Exit Function
                    End If
                    If tIndexTop >= CheckTileTop And tIndexBottom <= CheckTileBottom Then
                        'When the index tile is inside the check tile
                        FindTile_OppositeSide_Index = i
                        Exit Function
                    End If
                    ' The Index tile's bottom lies within the check tile, at least
                    ' TILEDRIFTALLOWANCE below its top. For example, an Index tile at 50..90
                    ' against a check tile at 80..100 matches because 90 >= 83 and 90 <= 100.
                    If tIndexBottom >= (CheckTileTop + TILEDRIFTALLOWANCE) And tIndexBottom <= CheckTileBottom Then
                        FindTile_OppositeSide_Index = i
                        Exit Function
                    End If
                End If
            End If
        Next i
        ' 100 means no overlapping placed tile was found.
        FindTile_OppositeSide_Index = 100
    End Function

    ''' <summary>
    ''' Resets one slot to an empty, unplaced state. Type and Place_Type go to None_PT, Level and
    ''' PlacedLevel go to -1, and option data is cleared. tHeight is set to TH_6 rather than TH_0.
    ''' </summary>
    Public Sub ClearTile(Index As Integer)
        Dim newTile As BRASADEX = cTile(Index)
        newTile.Visible = False
        newTile.StackOnLevel = 0
        newTile.Enabled = True
        newTile.tType = BRASADEX.TileTypes.None_PT
        newTile.tHeight = BRASADEX.TileHeights.TH_6
        newTile.Level = -1
        newTile.PanelLocation = 0
        newTile.PartNumber = ""
        newTile.Picture = Nothing
        newTile.PlacedLevel = -1
        newTile.PlacedLocation = 0
        newTile.Place_Type = BRASADEX.TileTypes.None_PT
        newTile.Placeable = 0
        newTile.Placed = False
        newTile.TileON_Counter = 0
        newTile.TileON_Level = Nothing
        newTile.TileOptionDescriptions = ""
        newTile.TileOptions = ""
        newTile.GTable_Counter = 0
        newTile.sifData = Nothing
        newTile.Complete = False
        ' Clearing the local variable affects only this variable, not the cTile slot it was read
        ' from.
        newTile = Nothing
    End Sub

    Public Sub ClearAllTiles()
        Dim i As Integer
        ' This loop runs up to nMaxTiles inclusive, whereas the search functions stop at nMaxTiles
        ' - 1.
        For i = 0 To nMaxTiles
            ClearTile(i)
        Next
    End Sub

    ''' <summary>
    ''' Stops at the first slot whose Placed flag is set. It returns False only when slots 0 through
    ''' nMaxTiles are all unplaced.
    ''' </summary>
    Public Function CheckIfTilesPlaced() As Boolean
        Dim i As Integer
        For i = 0 To nMaxTiles
            If cTile(i).Placed Then
                CheckIfTilesPlaced = True
                Exit Function
            End If

        Next
        CheckIfTilesPlaced = False
    End Function

    ''' <summary>
    ''' Builds a part number from a prefix chosen by the tile's type, followed by TheWidth and a
    ''' height code. For example, a Veneer tile with width "24" and height "12" gives "VT2402", and
    ''' a FullHeight_Fabric tile with width "24" and height "84" gives "FHTFT24084". None_PT and
    ''' unlisted types give "".
    ''' </summary>
    Public Function FindPartNumber_Tile(Index As Integer, TheHeight As String, TheWidth As String) As String
        Dim NewHeight As String
        NewHeight = "0"

        ' Full-height types take TheHeight as given. Every other type has its height text
        ' translated into a two-digit code below.
        If cTile(Index).tType = BRASADEX.TileTypes.FullHeight_Fabric Or cTile(Index).tType = BRASADEX.TileTypes.FullHeight_Veneer Then
            ' do nothing, it is in the right format.
            NewHeight = TheHeight

        Else
            ' A height with no case here leaves NewHeight at "0". For example, Veneer with width
            ' "24" and height "20" gives "VT240".
            Select Case TheHeight
                Case "06"
                    NewHeight = "01"
                Case "10"
                    NewHeight = "10"
                Case "12"
                    NewHeight = "02"
                Case "14"
                    NewHeight = "14"
                Case "18"
                    NewHeight = "03"
                Case "24"
                    NewHeight = "04"
                Case "30"
                    NewHeight = "05"
                Case "36"
                    NewHeight = "06"
                Case "42"
                    NewHeight = "07"
                Case "48"
                    NewHeight = "08"
                Case "54"
                    NewHeight = "09"
                Case "60"
                    NewHeight = "10"
                Case "66"
                    NewHeight = "11"
                Case "72"
                    NewHeight = "12"
                Case "78"
                    NewHeight = "13"
                Case "84"
                    NewHeight = "14"
            End Select
        End If

        FindPartNumber_Tile = ""
        Select Case cTile(Index).tType
            Case BRASADEX.TileTypes.None_PT
                'No Tile
            Case BRASADEX.TileTypes.Veneer
                FindPartNumber_Tile = "VT" & TheWidth & NewHeight
            Case BRASADEX.TileTypes.Acoustic
                FindPartNumber_Tile = "AT" & TheWidth & NewHeight
            Case BRASADEX.TileTypes.Tackable
                FindPartNumber_Tile = "TT" & TheWidth & NewHeight
            Case BRASADEX.TileTypes.Fabric_Filler
                FindPartNumber_Tile = "FFT" & TheWidth & NewHeight
            Case BRASADEX.TileTypes.Perforated_Steel
                FindPartNumber_Tile = "PST" & TheWidth & NewHeight
            Case BRASADEX.TileTypes.Passage
                FindPartNumber_Tile = "PT" & TheWidth & NewHeight
            Case BRASADEX.TileTypes.Window
                FindPartNumber_Tile = "WT" & TheWidth & NewHeight
            Case BRASADEX.TileTypes.Marker
                FindPartNumber_Tile = "MT" & TheWidth & NewHeight
            Case BRASADEX.TileTypes.Slatwall
                ' Slatwall part numbers use the width only, so the height code is ignored.
                FindPartNumber_Tile = "PMSW" & TheWidth
            Case BRASADEX.TileTypes.PowerAccess_NPPB
                FindPartNumber_Tile = "PAT" & TheWidth & NewHeight
            Case BRASADEX.TileTypes.PowerAccess_PPB
                FindPartNumber_Tile = "PAT" & TheWidth & NewHeight & "B"
            Case BRASADEX.TileTypes.PowerData_NPPB
                FindPartNumber_Tile = "PDT" & TheWidth & NewHeight
            Case BRASADEX.TileTypes.PowerData_PPB
                FindPartNumber_Tile = "PDT" & TheWidth & NewHeight & "B"
            Case BRASADEX.TileTypes.BlankPowerData
                FindPartNumber_Tile = "BT" & TheWidth & NewHeight
            Case BRASADEX.TileTypes.Painted_MDF
                FindPartNumber_Tile = "MDFT" & TheWidth & NewHeight & "-PFF"
            Case BRASADEX.TileTypes.Laminate_SPL
                FindPartNumber_Tile = "LT" & TheWidth & NewHeight & "SPCL"
            Case BRASADEX.TileTypes.FullHeight_Fabric
                ' Full-height numbers put a literal "0" between the width and the untranslated
                ' height.
                FindPartNumber_Tile = "FHTFT" & TheWidth & "0" & NewHeight
            Case BRASADEX.TileTypes.FullHeight_Veneer
                FindPartNumber_Tile = "FHTVT" & TheWidth & "0" & NewHeight
            Case Else
                FindPartNumber_Tile = ""

        End Select

    End Function
    ''' <summary>
    ''' Each boundary is the midpoint of two consecutive Tile_Level values. Level 1 is chosen when
    ''' tileTop is at or above the midpoint of levels 1 and 2, and each later branch tests the band
    ''' below the previous midpoint. The chain therefore expects the level values to decrease from
    ''' Tile_Level1 to Tile_Level22. For example, if Tile_Level1 = 300 and Tile_Level2 = 250, a top
    ''' of 280 gives 1, while 270 moves on to the level 2 test.
    ''' </summary>
    Public Function CheckTileLevel(ByVal tileTop As Integer) As Short
        Dim tTop As Integer
        tTop = tileTop

        If tTop >= (Tile_Level1 + Tile_Level2) / 2 Then
            CheckTileLevel = 1
        ElseIf CDbl(tTop) <= (Tile_Level1 + Tile_Level2) / 2 And tTop >= CDbl((Tile_Level2 + Tile_Level3) / 2) Then
            CheckTileLevel = 2
        ElseIf CDbl(tTop) <= (Tile_Level2 + Tile_Level3) / 2 And tTop >= CDbl((Tile_Level3 + Tile_Level4) / 2) Then
            CheckTileLevel = 3
        ElseIf CDbl(tTop) <= (Tile_Level3 + Tile_Level4) / 2 And tTop >= CDbl((Tile_Level4 + Tile_Level5) / 2) Then
            CheckTileLevel = 4
        ElseIf CDbl(tTop) <= (Tile_Level4 + Tile_Level5) / 2 And tTop >= CDbl((Tile_Level5 + Tile_Level6) / 2) Then
            CheckTileLevel = 5
        ElseIf CDbl(tTop) <= (Tile_Level5 + Tile_Level6) / 2 And tTop >= CDbl((Tile_Level6 + Tile_Level7) / 2) Then
            CheckTileLevel = 6
        ElseIf CDbl(tTop) <= (Tile_Level6 + Tile_Level7) / 2 And tTop >= CDbl((Tile_Level7 + Tile_Level8) / 2) Then
            CheckTileLevel = 7
        ElseIf CDbl(tTop) <= (Tile_Level7 + Tile_Level8) / 2 And tTop >= CDbl((Tile_Level8 + Tile_Level9) / 2) Then
            CheckTileLevel = 8
        ElseIf CDbl(tTop) <= (Tile_Level8 + Tile_Level9) / 2 And tTop >= CDbl((Tile_Level9 + Tile_Level10) / 2) Then
            CheckTileLevel = 9
        ElseIf CDbl(tTop) <= (Tile_Level9 + Tile_Level10) / 2 And tTop >= CDbl((Tile_Level10 + Tile_Level11) / 2) Then
            CheckTileLevel = 10
        ElseIf CDbl(tTop) <= (Tile_Level10 + Tile_Level11) / 2 And tTop >= CDbl((Tile_Level11 + Tile_Level12) / 2) Then
            CheckTileLevel = 11
        ElseIf CDbl(tTop) <= (Tile_Level11 + Tile_Level12) / 2 And tTop >= CDbl((Tile_Level12 + Tile_Level13) / 2) Then
            CheckTileLevel = 12
        ElseIf CDbl(tTop) <= (Tile_Level12 + Tile_Level13) / 2 And tTop >= CDbl((Tile_Level13 + Tile_Level14) / 2) Then
            CheckTileLevel = 13
        ElseIf CDbl(tTop) <= (Tile_Level13 + Tile_Level14) / 2 And tTop >= CDbl((Tile_Level14 + Tile_Level15) / 2) Then
            CheckTileLevel = 14
        ElseIf CDbl(tTop) <= (Tile_Level14 + Tile_Level15) / 2 And tTop >= CDbl((Tile_Level15 + Tile_Level16) / 2) Then
            CheckTileLevel = 15
        ElseIf CDbl(tTop) <= (Tile_Level15 + Tile_Level16) / 2 And tTop >= CDbl((Tile_Level16 + Tile_Level17) / 2) Then
            CheckTileLevel = 16
        ElseIf CDbl(tTop) <= (Tile_Level16 + Tile_Level17) / 2 And tTop >= CDbl((Tile_Level17 + Tile_Level18) / 2) Then
            CheckTileLevel = 17
        ElseIf CDbl(tTop) <= (Tile_Level17 + Tile_Level18) / 2 And tTop >= CDbl((Tile_Level18 + Tile_Level19) / 2) Then
            CheckTileLevel = 18
        ElseIf CDbl(tTop) <= (Tile_Level18 + Tile_Level19) / 2 And tTop >= CDbl((Tile_Level19 + Tile_Level20) / 2) Then
            CheckTileLevel = 19
        ElseIf CDbl(tTop) <= (Tile_Level19 + Tile_Level20) / 2 And tTop >= CDbl((Tile_Level20 + Tile_Level21) / 2) Then
            CheckTileLevel = 20
        ElseIf CDbl(tTop) <= (Tile_Level20 + Tile_Level21) / 2 And tTop >= CDbl((Tile_Level21 + Tile_Level22) / 2) Then
            CheckTileLevel = 21
        ElseIf CDbl(tTop) <= (Tile_Level21 + Tile_Level22) / 2 Then
            CheckTileLevel = 22
        Else
            ' Reached only when no branch matches, which can happen when the level values are not
            ' in decreasing order.
            CheckTileLevel = 0
        End If

    End Function
    ''' <summary>
    ''' Returns the first slot in 0..nMaxTiles - 1 whose Placed flag is False, or 100 when every
    ''' slot is placed.
    ''' </summary>
    Public Function FindAvailableTileIndex() As Short
        Dim i As Short
        On Error Resume Next
        For i = 0 To nMaxTiles - 1
            If cTile(i).Placed = False Then
                FindAvailableTileIndex = i

                Exit Function
            End If
        Next i
        FindAvailableTileIndex = 100
    End Function
    ''' <summary>
    ''' Gives a tile a single placeholder option entry at index 1. ReDim without Preserve discards
    ''' any option data already held in these arrays.
    ''' </summary>
    Public Sub IncompleteOptions(Index As Integer)

        cTile(Index).TileON_Counter = 1
        cTile(Index).GTable_Counter = 1
        ReDim cTile(Index).TileON_Level(1)
        ReDim cTile(Index).sifData.ONs(1, 1)
        ReDim cTile(Index).sifData.ODs(1, 1)
        ReDim cTile(Index).sifData.OGs(1, 1)
        ReDim cTile(Index).sifData.OLs(1, 1)

        ' Marker tiles get empty option text and count as complete. Every other type gets the "??"
        ' / "INCOMPLETE OPTIONS" entry and stays incomplete.
        If cTile(Index).tType = BRASADEX.TileTypes.Marker Then
            cTile(Index).sifData.ONs(1, 1) = ""
            cTile(Index).sifData.ODs(1, 1) = ""
            cTile(Index).Complete = True
        Else
            cTile(Index).sifData.ONs(1, 1) = "??"
            cTile(Index).sifData.ODs(1, 1) = "INCOMPLETE OPTIONS"
            cTile(Index).Complete = False

        End If
        cTile(Index).TileON_Level(1) = 1
        cTile(Index).sifData.OGs(1, 1) = ""
        cTile(Index).sifData.OLs(1, 1) = ""
        ' The description is the tile's Caption followed by " Tile".
        cTile(Index).sifData.PD = cTile(Index).Caption & " Tile"

    End Sub
End Module
