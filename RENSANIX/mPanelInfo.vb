' Converts between panel enum values and their text forms, and builds part numbers and display
' labels for panels held in the shared cPanel array. The height converters map each PanelHeights
' member to its numeric string and back. The part-number and beltway helpers read beltway and
' cover from cPanel(0), while the label and incomplete-options routines take an index into cPanel.
' IncompleteOptions_Panel writes a single placeholder option row into a panel's option arrays, so
' later code sees one group holding one option.
Imports DragButton

Module mPanelInfo
    ''' <summary>
    ''' Any enum value not listed falls to Case Else and yields Nothing rather than "0".
    ''' </summary>
    Public Function ConvertPanelHeight_PH_STR(ByVal PanelHeight As cCAPPanel.PanelHeights) As String
        Select Case PanelHeight
            Case cCAPPanel.PanelHeights.PH_0 : Return "0"
            Case cCAPPanel.PanelHeights.PH_8 : Return "8"
            Case cCAPPanel.PanelHeights.PH_16 : Return "16"
            Case cCAPPanel.PanelHeights.PH_24 : Return "24"
            Case cCAPPanel.PanelHeights.PH_34 : Return "34"
            Case cCAPPanel.PanelHeights.PH_42 : Return "42"
            Case cCAPPanel.PanelHeights.PH_50 : Return "50"
            Case cCAPPanel.PanelHeights.PH_58 : Return "58"
            Case cCAPPanel.PanelHeights.PH_66 : Return "66"
            Case cCAPPanel.PanelHeights.PH_74 : Return "74"
            Case cCAPPanel.PanelHeights.PH_82 : Return "82"
            Case cCAPPanel.PanelHeights.PH_90 : Return "90"
            Case cCAPPanel.PanelHeights.PH_98 : Return "98"
            Case Else : Return Nothing
        End Select
    End Function

    ''' <summary>
    ''' Reverses the function above for exact matches only, so " 16" or an unlisted height such as
    ''' "20" falls back to PH_0. That fallback cannot be told apart from a genuine "0".
    ''' </summary>
    Public Function ConvertPanelHeight_STR_PH(ByVal PanelHeight As String) As cCAPPanel.PanelHeights
        Select Case PanelHeight
            Case "0" : Return cCAPPanel.PanelHeights.PH_0
            Case "8" : Return cCAPPanel.PanelHeights.PH_8
            Case "16" : Return cCAPPanel.PanelHeights.PH_16
            Case "24" : Return cCAPPanel.PanelHeights.PH_24
            Case "34" : Return cCAPPanel.PanelHeights.PH_34
            Case "42" : Return cCAPPanel.PanelHeights.PH_42
            Case "50" : Return cCAPPanel.PanelHeights.PH_50
            Case "58" : Return cCAPPanel.PanelHeights.PH_58
            Case "66" : Return cCAPPanel.PanelHeights.PH_66
            Case "74" : Return cCAPPanel.PanelHeights.PH_74
            Case "82" : Return cCAPPanel.PanelHeights.PH_82
            Case "90" : Return cCAPPanel.PanelHeights.PH_90
            Case "98" : Return cCAPPanel.PanelHeights.PH_98
            Case Else : Return cCAPPanel.PanelHeights.PH_0
        End Select
    End Function

    ''' <summary>
    ''' Takes the numeric enum value, not text. Enum.IsDefined checks it against the declared
    ''' PanelTypes members, and an undefined number shows a message box and returns None instead of
    ''' being cast.
    ''' </summary>
    Public Function ConvertPanelType_STR_PT(ByVal PanelType As Integer) As cCAPPanel.PanelTypes
        If System.Enum.IsDefined(GetType(cCAPPanel.PanelTypes), PanelType) = False Then
            MsgBox(CStr(PanelType) & " is not defined.")
            Return cCAPPanel.PanelTypes.None
        End If
        Return CType(PanelType, cCAPPanel.PanelTypes)
    End Function

    ''' <summary>
    ''' Builds a part number from a type-specific prefix, then width followed by height, then
    ''' suffixes. For example, width "36", height "42", a Standard frame and a Powered beltway give
    ''' "C8FR3642.P2" plus "." and the cover's string form. Beltway and cover are read from
    ''' cPanel(0) whatever panel is meant, so that entry must be filled first.
    ''' </summary>
    Public Function FindPartNumber_Panel(ByVal TheFrameType As cCAPPanel.PanelTypes, ByVal TheHeight As String, ByVal TheWidth As String) As String
        Dim WidthHeight As String = TheWidth + TheHeight
        Dim beltway As String = ""
        Dim Cover As String = ""
        With cPanel(0)
            Cover = "." & .Cover.ToString
            Select Case TheFrameType
                Case cCAPPanel.PanelTypes.Standard
                    ' Standard frames get .P2 on a powered beltway and .S otherwise. Powered
                    ' frames below use the opposite test and get .P1 only on a standard beltway,
                    ' .PP otherwise.
                    If .Beltway = cCAPPanel.BeltwayType.Powered Then
                        beltway = ".P2"
                    Else
                        beltway = ".S"
                    End If
                    Return "C8FR" & WidthHeight & beltway & Cover
                Case cCAPPanel.PanelTypes.Powered
                    If .Beltway = cCAPPanel.BeltwayType.Standard Then
                        beltway = ".P1"
                    Else
                        beltway = ".PP"
                    End If
                    Return "C8FR" & WidthHeight & beltway & Cover
                Case cCAPPanel.PanelTypes.Hardwire
                    beltway = ".H"
                    Return "C8FR" & WidthHeight & beltway & Cover
                ' Stacker, screen and glass-stacker numbers carry neither a beltway nor a cover
                ' suffix.
                Case cCAPPanel.PanelTypes.Stacker : Return "CSFR" & WidthHeight
                Case cCAPPanel.PanelTypes.Screen : Return "CFRTS" & WidthHeight
                Case cCAPPanel.PanelTypes.ScreenChanel : Return "CFGS" & WidthHeight
                Case cCAPPanel.PanelTypes.Glass_Stacker : Return "CGSFR" & WidthHeight
                ' None and any other unlisted type give an empty string.
                Case Else
                    Return ""
            End Select
        End With
    End Function

    ''' <summary>
    ''' Only FullFrameTopCap selects the first template; every other TopTrim value gets the second,
    ''' and the xx is returned as written.
    ''' </summary>
    Public Function TopCap_partnumber(ByVal _topcap As cCAPPanel.TopTrim) As String
        If _topcap = cCAPPanel.TopTrim.FullFrameTopCap Then
            Return "CTCxx"
        End If
        Return "CFGTCxx"
    End Function

    ''' <summary>
    ''' Matching ignores case through UCase and also accepts the digit codes "2" for inside and "1"
    ''' for outside. Anything else becomes Center.
    ''' </summary>
    Public Function ConvertLocation_STR_PL(ByVal PanelLocation As String) As PBDragButton.PanelLocations
        Select Case UCase(PanelLocation)
            Case "INSIDE", "2" : Return PBDragButton.PanelLocations.Inside
            Case "OUTSIDE", "1" : Return PBDragButton.PanelLocations.Outside
            Case Else : Return PBDragButton.PanelLocations.Center
        End Select
    End Function

    ''' <summary>
    ''' Screen and ScreenChanel share one label. None or any other type leaves the With block and
    ''' returns Nothing.
    ''' </summary>
    Public Function ConvertPanelTypeToStirng(Index As Integer) As String
        With cPanel(Index)
            If .Type = cCAPPanel.PanelTypes.Standard Then
                Return "Standard Frame"
            ElseIf .Type = cCAPPanel.PanelTypes.Powered Then
                Return "Powered Frame"
            ElseIf .Type = cCAPPanel.PanelTypes.Hardwire Then
                Return "Hardwire Frame"
            ElseIf .Type = cCAPPanel.PanelTypes.Glass_Stacker Then
                Return "Glass Stacker"
            ElseIf .Type = cCAPPanel.PanelTypes.Screen Or .Type = cCAPPanel.PanelTypes.ScreenChanel Then
                Return "Top Screen"
            ElseIf .Type = cCAPPanel.PanelTypes.Stacker Then
                Return "Stacker Frame"
            End If
        End With
        Return Nothing
    End Function

    ''' <summary>
    ''' Looks only at cPanel(0), and every beltway value other than Powered is reported as standard.
    ''' </summary>
    Public Function BeltwayPower() As String
        If cPanel(0).Beltway = cCAPPanel.BeltwayType.Powered Then
            Return "Powered Beltway"
        Else
            Return "Standard Beltway"
        End If
    End Function

    ''' <summary>
    ''' Replaces one panel's options with a placeholder row at (1,1) and sets its counters to 1.
    ''' isFrame False targets the top trim and True targets the frame. Arrays are resized to bound
    ''' 1, so row and column 0 exist but stay empty, and loops starting at 1 see exactly one option.
    ''' </summary>
    Public Sub IncompleteOptions_Panel(ByVal isFrame As Boolean, ByVal Index As Integer)
        With cPanel(Index)
            If isFrame = False Then
                .TopTrimON_Counter = 1
                .TopTrim_Gtable_Counter = 1
                .TopTrimOption.PD = "Top Cap"
                ReDim .TopTrimON_Level(1)
                ReDim .TopTrimOption.ONs(1, 1)
                ReDim .TopTrimOption.ODs(1, 1)
                ReDim .TopTrimOption.OGs(1, 1)
                ReDim .TopTrimOption.OLs(1, 1)
                .TopTrimON_Level(1) = 1
                .TopTrimOption.ONs(1, 1) = "??"
                .TopTrimOption.ODs(1, 1) = "INCOMPLETE OPTIONS"
                .TopTrimOption.OGs(1, 1) = ""
                .TopTrimOption.OLs(1, 1) = ""
            Else
                .FrameON_Counter = 1
                .GTable_Counter = 1
                ReDim .FrameON_Level(1)
                ReDim .sifData.ONs(1, 1)
                ReDim .sifData.ODs(1, 1)
                ReDim .sifData.OGs(1, 1)
                ReDim .sifData.OLs(1, 1)
                ' Stacker frames get an empty placeholder and are marked Complete. Other frame
                ' types get the ?? code, which ReadCatalogTempFile also treats as incomplete.
                If .Type = cCAPPanel.PanelTypes.Stacker Then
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

End Module
