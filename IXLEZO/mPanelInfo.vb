' Translates between panel enum values and the text codes stored or shown elsewhere, and builds
' panel part numbers. Height enums map to two-digit strings, and FindPartNumber_Panel combines a
' type prefix with the width and a catalog height code from PanelHeightCode. The sliding-door case
' also writes a jamb code onto cPanel(0). IncompleteOptions_Panel resets a frame's option arrays
' to a single placeholder entry. Both work on the shared cPanel array.
Option Explicit On
Option Strict On
Imports DragButton.PBDragButton
Module mPanelInfo

	''' <summary>
	''' Jamb part codes. FindPartNumber_Panel copies one of these onto cPanel(0).SlidingDoorJAMB
	''' according to the door's hand.
	''' </summary>
	Public RightSlidingDoorJamb As String = "CONSDRHDJ"
	Public LeftRightSlidingDoorJamb As String = "CONSDLHDJ"
	Public TotalHeight As cOBMEVEXPanel.PanelHeights
	Public TotalHeightSTR As String
	Dim Panel_TotalHeight As cOBMEVEXPanel.PanelHeights
	''' <summary>
	''' Unlisted values fall through to "0". PH_66 yields "67", not "66", and PH_6 yields the
	''' zero-padded "06".
	''' </summary>
	Function ConvertPanelHeight_PH_STR(ByVal PanelHeight As cOBMEVEXPanel.PanelHeights) As String

		Select Case PanelHeight
			Case cOBMEVEXPanel.PanelHeights.PH_0
				Return "0"
			Case cOBMEVEXPanel.PanelHeights.PH_6
				Return "06"
			Case cOBMEVEXPanel.PanelHeights.PH_12
				Return "12"
			Case cOBMEVEXPanel.PanelHeights.PH_18
				Return "18"
			Case cOBMEVEXPanel.PanelHeights.PH_24
				Return "24"
			Case cOBMEVEXPanel.PanelHeights.PH_37
				Return "37"
			Case cOBMEVEXPanel.PanelHeights.PH_49
				Return "49"
			Case cOBMEVEXPanel.PanelHeights.PH_66
				Return "67"
			Case cOBMEVEXPanel.PanelHeights.PH_85
				Return "85"
			Case cOBMEVEXPanel.PanelHeights.PH_43
				Return "43"
			Case cOBMEVEXPanel.PanelHeights.PH_55
				Return "55"
			Case cOBMEVEXPanel.PanelHeights.PH_61
				Return "61"
			Case cOBMEVEXPanel.PanelHeights.PH_73
				Return "73"
			Case cOBMEVEXPanel.PanelHeights.PH_79
				Return "79"
			Case cOBMEVEXPanel.PanelHeights.PH_91
				Return "91"
			Case cOBMEVEXPanel.PanelHeights.PH_97
				Return "97"

		End Select
		Return "0"

	End Function
	''' <summary>
	''' Inverse of ConvertPanelHeight_PH_STR, with exact matching, so "6" without its leading zero
	''' is not recognised and gives PH_0. Both "66" and "67" map to PH_66, so a round trip turns
	''' "66" into "67".
	''' </summary>
	Function ConvertPanelHeight_STR_PH(ByVal PanelHeight As String) As cOBMEVEXPanel.PanelHeights

		Select Case PanelHeight
			Case "0"
				Return cOBMEVEXPanel.PanelHeights.PH_0
			Case "06"
				Return cOBMEVEXPanel.PanelHeights.PH_6
			Case "12"
				Return cOBMEVEXPanel.PanelHeights.PH_12
			Case "18"
				Return cOBMEVEXPanel.PanelHeights.PH_18
			Case "24"
				Return cOBMEVEXPanel.PanelHeights.PH_24
			Case "37"
				Return cOBMEVEXPanel.PanelHeights.PH_37
			Case "49"
				Return cOBMEVEXPanel.PanelHeights.PH_49
			Case "67"
				Return cOBMEVEXPanel.PanelHeights.PH_66
			Case "85"
				Return cOBMEVEXPanel.PanelHeights.PH_85
			Case "43"
				Return cOBMEVEXPanel.PanelHeights.PH_43
			Case "55"
				Return cOBMEVEXPanel.PanelHeights.PH_55
			Case "61"
				Return cOBMEVEXPanel.PanelHeights.PH_61
			Case "66"
				Return cOBMEVEXPanel.PanelHeights.PH_66
			Case "73"
				Return cOBMEVEXPanel.PanelHeights.PH_73
			Case "79"
				Return cOBMEVEXPanel.PanelHeights.PH_79
			Case "91"
				Return cOBMEVEXPanel.PanelHeights.PH_91
			Case "97"
				Return cOBMEVEXPanel.PanelHeights.PH_97
		End Select
		Return cOBMEVEXPanel.PanelHeights.PH_0
	End Function
	''' <summary>
	''' Display label for a panel type. Several types share a label, such as both filler frame kinds
	''' giving "Filler Frame". Any type not listed, such as System_Stacker_Frame or FullHeight_Door,
	''' gives an empty string.
	''' </summary>
	Function ConvertPanelTypeToString(ByVal pt As cOBMEVEXPanel.PanelTypes) As String
		Select Case pt
			Case cOBMEVEXPanel.PanelTypes.System_Door : Return "Door"
			Case cOBMEVEXPanel.PanelTypes.Filler_Frame, cOBMEVEXPanel.PanelTypes.FullHeight_Filler_Frame : Return "Filler Frame"
			Case cOBMEVEXPanel.PanelTypes.Raw_Frame : Return "Raw Frame"
			Case cOBMEVEXPanel.PanelTypes.System_Frame : Return "System Frame"
			Case cOBMEVEXPanel.PanelTypes.FullHeight_Frame : Return "FullHeight Frame"
			Case cOBMEVEXPanel.PanelTypes.System_Sliding_Door : Return "Sliding Door"
			Case cOBMEVEXPanel.PanelTypes.Filler_Stacker_Frame, cOBMEVEXPanel.PanelTypes.Raw_stacker_Frame : Return "Stacker Frame"
			Case Else : Return ""
		End Select
	End Function
	''' <summary>
	''' Matching ignores case. The numeric codes are accepted as well as the words: "2" and "1",
	''' and the codes of Left and Right, the sides of full-height tiles.
	''' </summary>
	Function ConvertLocation_STR_PL(ByVal PanelLocation As String) As DragButton.PBDragButton.PanelLocations

		Select Case UCase(PanelLocation)
			Case "INSIDE", "2"
				Return DragButton.PBDragButton.PanelLocations.Inside
			Case "OUTSIDE", "1"
				Return DragButton.PBDragButton.PanelLocations.Outside
			Case "LEFT", CStr(DragButton.PBDragButton.PanelLocations.Left)
				Return DragButton.PBDragButton.PanelLocations.Left
			Case "RIGHT", CStr(DragButton.PBDragButton.PanelLocations.Right)
				Return DragButton.PBDragButton.PanelLocations.Right
			Case Else
				Return DragButton.PBDragButton.PanelLocations.None
		End Select

	End Function
	''' <summary>
	''' Only Inside and Outside have text. Left, Right and None all give "None", so a side read by
	''' ConvertLocation_STR_PL is not kept when written back.
	''' </summary>
	Function ConvertLocation_PL_STR(ByVal PanelLocation As DragButton.PBDragButton.PanelLocations) As String

		Select Case PanelLocation
			Case PanelLocations.Inside : Return "Inside"
			Case PanelLocations.Outside : Return "Outside"
			Case Else : Return "None"
		End Select
	End Function
	''' <summary>
	''' Maps a height string as produced by ConvertPanelHeight_PH_STR to a two-digit catalog code.
	''' Heights not listed ("0", "06", "91", "97" and anything else) leave PHC as Nothing, which
	''' concatenates as an empty string in FindPartNumber_Panel.
	''' </summary>
	Private Function PanelHeightCode(ByVal TheHeight As String) As String
		Dim PHC As String

		Select Case TheHeight
			Case "12"
				PHC = "02"
			Case "18"
				PHC = "03"
			Case "24"
				PHC = "04"
			Case "37"
				PHC = "06"
			Case "43"
				PHC = "07"
			Case "49"
				PHC = "08"
			Case "55"
				PHC = "09"
			Case "61"
				PHC = "10"
			Case "67"
				PHC = "11"
			Case "73"
				PHC = "12"
			Case "79"
				PHC = "13"
			Case "85"
				PHC = "14"
		End Select
		Return PHC
	End Function
	''' <summary>
	''' Builds a part number from a type prefix, the width and, for most types, PanelHeightCode of
	''' the height. Example: System_Frame with height "37" and width "36" gives "FR" &amp; "36"
	''' &amp; "06" = "FR3606". The full-height stacker types use the raw height with a leading "0"
	''' instead. Doors use only the width, and filler types use only the height.
	''' </summary>
	Function FindPartNumber_Panel(ByVal TheFrameType As cOBMEVEXPanel.PanelTypes, ByVal TheHeight As String, ByVal TheWidth As String) As String

		Dim sManual As String = ""
		Dim WidHgt As String = TheWidth & TheHeight
		Dim sG As String = ""
		Dim sH As String = ""
		Select Case TheFrameType
			Case cOBMEVEXPanel.PanelTypes.System_Frame
				Return "FR" & TheWidth & PanelHeightCode(TheHeight)
			Case cOBMEVEXPanel.PanelTypes.System_Stacker_Frame
				Return "STF" & TheWidth & PanelHeightCode(TheHeight)
			Case cOBMEVEXPanel.PanelTypes.FullHeight_Frame
				Return "FHFR" & TheWidth & PanelHeightCode(TheHeight)
			Case cOBMEVEXPanel.PanelTypes.FullHeight_Stacker_Frame
				Return "FHSTF" & TheWidth & "0" & TheHeight
			Case cOBMEVEXPanel.PanelTypes.FullHeight_Door
				Return "FHSDC" & TheWidth
			Case cOBMEVEXPanel.PanelTypes.System_Door
				Return "SDC" & TheWidth
			Case cOBMEVEXPanel.PanelTypes.FullHeight_Filler_Frame
				Return "FHFP" & PanelHeightCode(TheHeight)
			Case cOBMEVEXPanel.PanelTypes.FullHeight_Filler_Stacker_Frame
				Return "FHSFP0" & TheHeight
			Case cOBMEVEXPanel.PanelTypes.Filler_Frame
				Return "FP" & PanelHeightCode(TheHeight)
			Case cOBMEVEXPanel.PanelTypes.Filler_Stacker_Frame
				Return "SFP" & PanelHeightCode(TheHeight)
			Case cOBMEVEXPanel.PanelTypes.Raw_Frame
				Return "RFR" & TheWidth & PanelHeightCode(TheHeight)
			Case cOBMEVEXPanel.PanelTypes.Raw_stacker_Frame
				Return "RSTF" & TheWidth & PanelHeightCode(TheHeight)
			Case cOBMEVEXPanel.PanelTypes.System_Sliding_Door
				' Always reads and updates cPanel(0), whichever panel is being numbered, and sets
				' its jamb code as a side effect before returning the door code.
				If cPanel(0).SlidingDoorRH = True Then
					cPanel(0).SlidingDoorJAMB = RightSlidingDoorJamb
					Return "CONSDRH"
				Else
					cPanel(0).SlidingDoorJAMB = LeftRightSlidingDoorJamb
					Return "CONSDLH"
				End If
			' Unlisted types get the width followed by the height, e.g. width "24" and height "37"
			' give "2437".
			Case Else
				Return sManual & WidHgt
		End Select

	End Function

	''' <summary>
	''' Does nothing unless isFrame is set. Otherwise resets the panel at Index to one option group
	''' holding one option, using index 1 of arrays sized 0..1. Stacker frames get a blank option
	''' and count as complete. Every other type gets the "??" placeholder, which ReadCatalogTempFile
	''' also treats as marking a panel incomplete.
	''' </summary>
	Public Sub IncompleteOptions_Panel(ByVal isFrame As Boolean, ByVal Index As Integer)
		With cPanel(Index)
			If Not isFrame Then
				Exit Sub
			Else

				.FrameON_Counter = 1
				.GTable_Counter = 1

				ReDim .FrameON_Level(1)
				ReDim .sifData.ONs(1, 1)
				ReDim .sifData.ODs(1, 1)
				ReDim .sifData.OGs(1, 1)
				ReDim .sifData.OLs(1, 1)

				If .Type = cOBMEVEXPanel.PanelTypes.System_Stacker_Frame Or .Type = cOBMEVEXPanel.PanelTypes.FullHeight_Stacker_Frame Then
					.sifData.ONs(1, 1) = ""
					.sifData.ODs(1, 1) = ""
					.Complete = True
				Else
					.sifData.ONs(1, 1) = "??"
					.sifData.ODs(1, 1) = "INCOMPLETE OPTIONS"
					.Complete = False
				End If

				.FrameON_Level(1) = 1
				.sifData.OGs(1, 1) = ""
				.sifData.OLs(1, 1) = ""
			End If
		End With
	End Sub
	''' <summary>
	''' Despite the name, this takes the numeric enum value. Values outside PanelTypes show a
	''' message box and return None rather than casting to an undefined member.
	''' </summary>
	Function ConvertPanelType_STR_PT(PanelType As Integer) As cOBMEVEXPanel.PanelTypes
		If [Enum].IsDefined(GetType(cOBMEVEXPanel.PanelTypes), PanelType) = False Then
			MsgBox(PanelType & " is not defined.")
			Return cOBMEVEXPanel.PanelTypes.None
		End If

		Return CType(PanelType, cOBMEVEXPanel.PanelTypes)
	End Function
End Module
