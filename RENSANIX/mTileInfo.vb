' Holds shared tile state and helper routines that work on the global cTile array from mDeclare.
' The helpers find a free tile slot, check whether any tile is placed, convert tile heights, types
' and panel locations between enums and display strings, build part numbers, map a vertical
' position to a level, and reset or stub a tile's option data. ClearTile sets Placed to False,
' which is the flag FindAvailableTileIndex looks for, so a cleared slot can be handed out again.
' IncompleteOptions rebuilds the option arrays that ClearTile set to Nothing, using a single
' placeholder entry at index 1.
Imports DragButton.PBDragButton

Module mTileInfo

    Public boolDeletingErrorTile As Boolean
    Public IntcurrentTile As Short
    Public CursorLeft As Int32
    Public CursorTop As Int32


    '   FUNCTION:      FindAvailableTileIndex()
    '   PURPOSE;       Finds the first avaiable cartTile and returns the index
    '   PARAMETERS:    None()
    '   RETURNS:       integer
    '   DATE CREATED:  05-01-09()
    Function FindAvailableTileIndex() As Short
        ' Any runtime error inside the scan continues with the next statement instead of being
        ' raised to the caller.
        On Error Resume Next

        Dim i As Short

        ' Slots are scanned in ascending order, so the lowest free index wins; with slots 0 and 1
        ' placed and 2 free, the result is 2.
        For i = 0 To mDeclare.MAXTILES - 1
            If mDeclare.cTile(i).Placed = False Then
                FindAvailableTileIndex = i
                Exit Function
            End If
        Next i

        ' Reached only when every slot from 0 to MAXTILES - 1 is placed; callers must test for
        ' ERROR_CODE before using the result as a cTile index.
        FindAvailableTileIndex = ERROR_CODE
    End Function

    ''' <summary>
    ''' Maps each listed height to its number as text, for example TH_28 to "28"; a value not listed
    ''' is never assigned, so the function returns Nothing.
    ''' </summary>
    Public Function ConvertTileHeight_TH_STR(ByVal TileHeight As CAPPAD.TileHeights) As String

        Select Case TileHeight
            Case CAPPAD.TileHeights.TH_8
                ConvertTileHeight_TH_STR = "8"
            Case CAPPAD.TileHeights.TH_16
                ConvertTileHeight_TH_STR = "16"
            Case CAPPAD.TileHeights.TH_24
                ConvertTileHeight_TH_STR = "24"
            Case CAPPAD.TileHeights.TH_28
                ConvertTileHeight_TH_STR = "28"
            Case CAPPAD.TileHeights.TH_32
                ConvertTileHeight_TH_STR = "32"
            Case CAPPAD.TileHeights.TH_36
                ConvertTileHeight_TH_STR = "36"
            Case CAPPAD.TileHeights.TH_44
                ConvertTileHeight_TH_STR = "44"
            Case CAPPAD.TileHeights.TH_52
                ConvertTileHeight_TH_STR = "52"
            Case CAPPAD.TileHeights.TH_60
                ConvertTileHeight_TH_STR = "60"
            Case CAPPAD.TileHeights.TH_62
                ConvertTileHeight_TH_STR = "62"
        End Select


    End Function

    Public Function ConvertTileHeight_STR_TH(ByVal TileHeight As String) As CAPPAD.TileHeights
        ' Matching is exact string comparison, so inputs such as " 8" or "8.0" match no case and
        ' the result is the enum's default value 0.
        Select Case TileHeight
            Case "8"
                ConvertTileHeight_STR_TH = CAPPAD.TileHeights.TH_8
            Case "16"
                ConvertTileHeight_STR_TH = CAPPAD.TileHeights.TH_16
            Case "24"
                ConvertTileHeight_STR_TH = CAPPAD.TileHeights.TH_24
            Case "28"
                ConvertTileHeight_STR_TH = CAPPAD.TileHeights.TH_28
            Case "32"
                ConvertTileHeight_STR_TH = CAPPAD.TileHeights.TH_32
            Case "36"
                ConvertTileHeight_STR_TH = CAPPAD.TileHeights.TH_36
            Case "44"
                ConvertTileHeight_STR_TH = CAPPAD.TileHeights.TH_44
            Case "52"
                ConvertTileHeight_STR_TH = CAPPAD.TileHeights.TH_52
            Case "60"
                ConvertTileHeight_STR_TH = CAPPAD.TileHeights.TH_60
            Case "62"
                ConvertTileHeight_STR_TH = CAPPAD.TileHeights.TH_62
        End Select

    End Function

    Public Function ConvertTileType_Num_TT(ByVal TypeNumber As Integer) As CAPPAD.TileTypes
        ' IsDefined checks the number against the declared TileTypes members; for an undefined
        ' value such as 99 the user sees "99 is not defined." and the tile falls back to None_PT
        ' rather than carrying an unnamed enum value.
        If System.Enum.IsDefined(GetType(CAPPAD.TileTypes), TypeNumber) = False Then

            MsgBox(TypeNumber & " is not defined.")
            Return CAPPAD.TileTypes.None_PT
        Else
            ConvertTileType_Num_TT = CType(TypeNumber, CAPPAD.TileTypes)
        End If
    End Function

    Public Function ConvertTileLocation_Str(ByVal tl As DragButton.PBDragButton.PanelLocations) As String


        ' Only Inside gives "In"; every other location, including 0 as set by ClearTile, gives
        ' "Out".
        Select Case tl
            Case PanelLocations.Inside
                ConvertTileLocation_Str = "In"
            Case Else
                ConvertTileLocation_Str = "Out"
        End Select


    End Function 'ConvertTileLocation_Str

    '   FUNCTION:      ConvertTileType_TT_STR()
    '   PURPOSE;       Takes the tile type and converts it into the string for the label caption
    '   PARAMETERS:    (tileType, Optional TH)
    '   RETURNS:       string
    '   DATE CREATED:  05-01-09()
    Public Function ConvertTileType_TT_STR(ByVal ttype As CAPPAD.TileTypes, Optional ByVal Tile_H As CAPPAD.TileHeights = 0) As String

        ' LaminateSet shares the "Laminate" caption with Laminate, although FindPartNumber_Tile
        ' gives them different prefixes (CLTS and CLT).
        Select Case ttype
            Case CAPPAD.TileTypes.Fabric_Tackable
                ConvertTileType_TT_STR = "Fabric"
            Case CAPPAD.TileTypes.Slatwall
                ConvertTileType_TT_STR = "Slatwall"
            Case CAPPAD.TileTypes.Markerboard
                ConvertTileType_TT_STR = "Markerboard"
            Case CAPPAD.TileTypes.Laminate
                ConvertTileType_TT_STR = "Laminate"
            Case CAPPAD.TileTypes.LaminateSet
                ConvertTileType_TT_STR = "Laminate"
            Case CAPPAD.TileTypes.Steel
                ConvertTileType_TT_STR = "Steel"
            Case CAPPAD.TileTypes.Power_Data
                ConvertTileType_TT_STR = "Power Data"
            Case CAPPAD.TileTypes.None_PT
                ' A tile with no type is captioned by its height instead, so TH_24 gives "24'' H",
                ' with two single quotes as the inch mark; an unlisted height returns Nothing,
                ' leaving just "'' H".
                ConvertTileType_TT_STR = ConvertTileHeight_TH_STR(Tile_H) & "'' H"
            Case Else
                ConvertTileType_TT_STR = ""
        End Select

    End Function    'ConvertTileType_TT_STR

    '   FUNCTION:      FindPartNumber_Tile()
    '   PURPOSE;       Finds the partnumber for the cart tile based upon the type, height and width
    '   PARAMETERS:    (Index, TheHeight, TheWidth)
    '   RETURNS:       string
    '   DATE CREATED:  09-30-08()
    Public Function FindPartNumber_Tile(ByVal Index As Integer, ByVal TheHeight As String, ByVal TheWidth As String) As String

        ' Default belt power tiles get an empty part number whatever their type.
        If cTile(Index).isDefaultBeltPower Then Return ""

        ' The part number is the type prefix followed by width and then height, exactly as the
        ' caller formatted them; for example, Steel with width "24" and height "16" gives
        ' "SST2416".
        Select Case cTile(Index).Type
            ' do not build a part number because No type was specified
            Case CAPPAD.TileTypes.None_PT
                FindPartNumber_Tile = ""


                ' Markerboard
            Case CAPPAD.TileTypes.Markerboard
                FindPartNumber_Tile = "CMT" & TheWidth & TheHeight


                ' Steel
            Case CAPPAD.TileTypes.Steel
                FindPartNumber_Tile = "SST" & TheWidth & TheHeight


                ' Fabric Tackable
            Case CAPPAD.TileTypes.Fabric_Tackable
                FindPartNumber_Tile = "CTT" & TheWidth & TheHeight


                ' Power Data
            Case CAPPAD.TileTypes.Power_Data
                FindPartNumber_Tile = "CPDT" & TheWidth & TheHeight

                ' Slatwall
            Case CAPPAD.TileTypes.Slatwall
                FindPartNumber_Tile = "CSWT" & TheWidth & TheHeight

                'Laminate
            Case CAPPAD.TileTypes.Laminate
                FindPartNumber_Tile = "CLT" & TheWidth & TheHeight

                'Laminate Sets
            Case CAPPAD.TileTypes.LaminateSet
                FindPartNumber_Tile = "CLTS" & TheWidth & TheHeight

            Case Else
                FindPartNumber_Tile = ""
        End Select

    End Function    'FindPartNumber_Tile

    Public Function CheckTileLevel(ByVal tileTop As Integer) As Short

        ' Each boundary is the midpoint between two adjacent Tile_Level values, and /2 yields a
        ' Double, so a midpoint can fall between pixels. The chain gives nearest-level rounding
        ' when Tile_Level1 through Tile_Level10 decrease; for example, with level 1 at 100 and
        ' level 2 at 80, a tileTop of 92 is at or above 90 and so gives level 1. A value exactly
        ' on a midpoint takes the earlier branch.
        If tileTop >= (Tile_Level1 + Tile_Level2) / 2 Then
            CheckTileLevel = 1
        ElseIf tileTop <= (Tile_Level1 + Tile_Level2) / 2 And tileTop >= (Tile_Level2 + Tile_Level3) / 2 Then
            CheckTileLevel = 2
        ElseIf tileTop <= (Tile_Level2 + Tile_Level3) / 2 And tileTop >= (Tile_Level3 + Tile_Level4) / 2 Then
            CheckTileLevel = 3
        ElseIf tileTop <= (Tile_Level3 + Tile_Level4) / 2 And tileTop >= (Tile_Level4 + Tile_Level5) / 2 Then
            CheckTileLevel = 4
        ElseIf tileTop <= (Tile_Level4 + Tile_Level5) / 2 And tileTop >= (Tile_Level5 + Tile_Level6) / 2 Then
            CheckTileLevel = 5
        ElseIf tileTop <= (Tile_Level5 + Tile_Level6) / 2 And tileTop >= (Tile_Level6 + Tile_Level7) / 2 Then
            CheckTileLevel = 6
        ElseIf tileTop <= (Tile_Level6 + Tile_Level7) / 2 And tileTop >= (Tile_Level7 + Tile_Level8) / 2 Then
            CheckTileLevel = 7
        ElseIf tileTop <= (Tile_Level7 + Tile_Level8) / 2 And tileTop >= (Tile_Level8 + Tile_Level9) / 2 Then
            CheckTileLevel = 8
        ElseIf tileTop <= (Tile_Level8 + Tile_Level9) / 2 And tileTop >= (Tile_Level9 + Tile_Level10) / 2 Then
            CheckTileLevel = 9
        ElseIf tileTop <= (Tile_Level9 + Tile_Level10) Then
            CheckTileLevel = 10
        Else
            ' A value that passes none of the tests above returns 0.
            CheckTileLevel = 0
        End If

    End Function

    '   FUNCTION:      CheckIfTilesPlaced()
    '   PURPOSE;       This functions determines if any tile is placed
    '   PARAMETERS:    None()
    '   RETURNS:       boolean
    '   DATE CREATED:  05-01-09()
    Public Function CheckIfTilesPlaced() As Boolean

        Dim index As Short
        ' Scans slots 0 through 19 and returns at the first placed one; it returns False only when
        ' none of those twenty slots is placed.
        For index = 0 To 19
            If cTile(index).Placed = True Then
                Return True
            End If
        Next

        Return False

    End Function


    '   FUNCTION:      ClearTile()
    '   PURPOSE;       Clear data of the tile
    '   PARAMETERS:    (index)
    '   RETURNS:       none
    '   DATE CREATED:  05-01-09()

    Public Sub ClearTile(ByVal Index As Integer)

        ' Puts one slot back into its empty state; after this, Placed is False, so
        ' FindAvailableTileIndex can reuse the slot.
        With mDeclare.cTile(Index)

            .Visible = False
            .BringToFront()
            .StackOnLevel = 0
            .Enabled = True
            .Type = CAPPAD.TileTypes.None_PT
            .TileHeight = CAPPAD.TileHeights.TH_8
            .Level = -1 'Height H of the tiles the others are measured from
            .PanelLocation = 0
            .PartNumber = ""
            .Picture = Nothing
            .PlacedLevel = -1 'Level it was placed on
            .PlacedLocation = 0   'The panel location it was placed in
            .Place_Type = CAPPAD.TileTypes.None_PT  'This is the ltle that it was placed on
            .Placeable = 0 'Determines if the item can be placed on a specific level
            .Placed = False 'It has been placed
            .TileON_Counter = 0
            ' TileON_Level and sifData are left as Nothing here; IncompleteOptions later
            ' re-dimensions TileON_Level and sifData's option arrays before anything is written
            ' into them.
            .TileON_Level = Nothing
            .TileOptionDescriptions = ""
            .TileOptions = ""
            .GTable_Counter = 0

            ' Holds the available options from the tile.txt data files
            ' * Not on original visual basic tile class
            .sifData = Nothing ' initializes the options for each tile
            .Complete = False
            .isDefaultBeltPower = False
            .Tag = ""

        End With

    End Sub


    ''' <summary>
    ''' Gives the tile a single placeholder option at index 1; each array is sized 0 to 1, and index
    ''' 0 is not written. Markerboard gets empty option text and is marked Complete, while every
    ''' other type gets "??" and "INCOMPLETE OPTIONS" and stays not Complete.
    ''' </summary>
    Public Sub IncompleteOptions(ByVal Index As Integer)
        cTile(Index).TileON_Counter = 1
        cTile(Index).GTable_Counter = 1
        ' ReDim without Preserve discards any option data the tile held before.
        ReDim cTile(Index).TileON_Level(1)

        ReDim cTile(Index).sifData.ONs(1, 1)
        ReDim cTile(Index).sifData.ODs(1, 1)
        ReDim cTile(Index).sifData.OGs(1, 1)
        ReDim cTile(Index).sifData.OLs(1, 1)


        If cTile(Index).Type = CAPPAD.TileTypes.Markerboard Then
            cTile(Index).sifData.ONs(1, 1) = ""
            cTile(Index).sifData.ODs(1, 1) = ""
            cTile(Index).Complete = True
        Else
            cTile(Index).sifData.ONs(1, 1) = "??"
            cTile(Index).sifData.ODs(1, 1) = "INCOMPLETE OPTIONS"
            cTile(Index).Complete = False
        End If

        ' The single option entry is recorded as being on level 1, which matches TileON_Counter
        ' being 1.
        cTile(Index).TileON_Level(1) = 1

        cTile(Index).TileOptionDescriptions = ""
        cTile(Index).TileOptions = ""
        cTile(Index).sifData.OGs(1, 1) = ""
        cTile(Index).sifData.OLs(1, 1) = ""
        ' The description is built from the tile's caption; for example, a caption of "Steel"
        ' gives "Steel Tile".
        cTile(Index).sifData.PD = cTile(Index).Caption & " Tile"
    End Sub

End Module
