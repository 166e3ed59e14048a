''' <summary>
''' Converts between cCanvasPanel enum values and the text codes used in part numbers and labels,
''' and builds panel and top-trim part numbers. Heights become two-digit strings, widths plain digit
''' strings, and the reverse height lookup accepts those same strings. The part-number builders read
''' settings from the shared cPanel array: frame-wide options from cPanel(0) and screen options from
''' cPanel(i). The array must therefore be filled before they are called.
''' </summary>
Module mPanelInfo

    Public TotalHeight As cCanvasPanel.PanelHeights
    Public TotalHeightSTR As String
    Public Const PN_Prefix As String = "HRV"


    Public Function ConvertPanelWidth_PW_STR(ByVal pnlWidth As cCanvasPanel.PanelWidths) As String
        ' Any width not listed, including ones added to the enum later, yields "0".
        ConvertPanelWidth_PW_STR = "0"
        Select Case pnlWidth
            Case cCanvasPanel.PanelWidths.PW_0
                ConvertPanelWidth_PW_STR = "0"
            Case cCanvasPanel.PanelWidths.PW_24
                ConvertPanelWidth_PW_STR = "24"
            Case cCanvasPanel.PanelWidths.PW_30
                ConvertPanelWidth_PW_STR = "30"
            Case cCanvasPanel.PanelWidths.PW_36
                ConvertPanelWidth_PW_STR = "36"
            Case cCanvasPanel.PanelWidths.PW_42
                ConvertPanelWidth_PW_STR = "42"
            Case cCanvasPanel.PanelWidths.PW_48
                ConvertPanelWidth_PW_STR = "48"
        End Select
    End Function
    ''' <summary>
    ''' There is no default here, so a height not listed returns Nothing rather than "0".
    ''' </summary>
    Public Function ConvertPanelHeight_PH_STR(ByVal PanelHeight As cCanvasPanel.PanelHeights) As String
        Select Case PanelHeight
            Case cCanvasPanel.PanelHeights.PH_0
                ConvertPanelHeight_PH_STR = "0"
            Case cCanvasPanel.PanelHeights.PH_7
                ' Zero-padded so the text matches the "07" case in ConvertPanelHeight_STR_PH and
                ' keeps height codes two characters wide.
                ConvertPanelHeight_PH_STR = "07"
            Case cCanvasPanel.PanelHeights.PH_11
                ConvertPanelHeight_PH_STR = "11"
            Case cCanvasPanel.PanelHeights.PH_15
                ConvertPanelHeight_PH_STR = "15"
            Case cCanvasPanel.PanelHeights.PH_22
                ConvertPanelHeight_PH_STR = "22"
            Case cCanvasPanel.PanelHeights.PH_35
                ConvertPanelHeight_PH_STR = "35"
            Case cCanvasPanel.PanelHeights.PH_42
                ConvertPanelHeight_PH_STR = "42"
            Case cCanvasPanel.PanelHeights.PH_46
                ConvertPanelHeight_PH_STR = "46"
            Case cCanvasPanel.PanelHeights.PH_53
                ConvertPanelHeight_PH_STR = "53"
            Case cCanvasPanel.PanelHeights.PH_64
                ConvertPanelHeight_PH_STR = "64"
            Case cCanvasPanel.PanelHeights.PH_57
                ConvertPanelHeight_PH_STR = "57"
            Case cCanvasPanel.PanelHeights.PH_68
                ConvertPanelHeight_PH_STR = "68"
            Case cCanvasPanel.PanelHeights.PH_79
                ConvertPanelHeight_PH_STR = "79"
            Case cCanvasPanel.PanelHeights.PH_90
                ConvertPanelHeight_PH_STR = "90"
            Case cCanvasPanel.PanelHeights.ph_49
                ConvertPanelHeight_PH_STR = "49"
            Case cCanvasPanel.PanelHeights.ph_50
                ConvertPanelHeight_PH_STR = "50"
            Case cCanvasPanel.PanelHeights.ph_60
                ConvertPanelHeight_PH_STR = "60"
            Case cCanvasPanel.PanelHeights.PH_61
                ConvertPanelHeight_PH_STR = "61"
            Case cCanvasPanel.PanelHeights.ph_72
                ConvertPanelHeight_PH_STR = "72"
            Case cCanvasPanel.PanelHeights.PH_75
                ConvertPanelHeight_PH_STR = "75"
            Case cCanvasPanel.PanelHeights.PH_83
                ConvertPanelHeight_PH_STR = "83"
            Case cCanvasPanel.PanelHeights.ph_86
                ConvertPanelHeight_PH_STR = "86"
        End Select
    End Function

    ''' <summary>
    ''' Matches exact text only, so an unpadded "7" is not recognised and falls through to PH_0.
    ''' </summary>
    Public Function ConvertPanelHeight_STR_PH(ByVal PanelHeight As String) As cCanvasPanel.PanelHeights
        Select Case PanelHeight
            Case "0"
                Return cCanvasPanel.PanelHeights.PH_0
            Case "07"
                Return cCanvasPanel.PanelHeights.PH_7
            Case "11"
                Return cCanvasPanel.PanelHeights.PH_11
            Case "15"
                Return cCanvasPanel.PanelHeights.PH_15
            Case "22"
                Return cCanvasPanel.PanelHeights.PH_22
            Case "35"
                Return cCanvasPanel.PanelHeights.PH_35
            Case "42"
                Return cCanvasPanel.PanelHeights.PH_42
            Case "46"
                Return cCanvasPanel.PanelHeights.PH_46
            Case "53"
                Return cCanvasPanel.PanelHeights.PH_53
            Case "57"
                Return cCanvasPanel.PanelHeights.PH_57
            Case "64"
                Return cCanvasPanel.PanelHeights.PH_64
            Case "68"
                Return cCanvasPanel.PanelHeights.PH_68
            Case "79"
                Return cCanvasPanel.PanelHeights.PH_79
            Case "90"
                Return cCanvasPanel.PanelHeights.PH_90
            'Additional heights
            Case "49"
                Return cCanvasPanel.PanelHeights.ph_49
            Case "50"
                Return cCanvasPanel.PanelHeights.ph_50
            Case "60"
                Return cCanvasPanel.PanelHeights.ph_60
            Case "61"
                Return cCanvasPanel.PanelHeights.PH_61
            Case "72"
                Return cCanvasPanel.PanelHeights.ph_72
            Case "75"
                Return cCanvasPanel.PanelHeights.PH_75
            Case "83"
                Return cCanvasPanel.PanelHeights.PH_83
            Case "86"
                Return cCanvasPanel.PanelHeights.ph_86


        End Select
        ' Reached for any unmatched text, including an empty string.
        Return cCanvasPanel.PanelHeights.PH_0
    End Function

    ''' <summary>
    ''' Takes the numeric value, not text. A number outside the enum shows a message and maps to
    ''' FT_NA instead of producing an undefined enum value.
    ''' </summary>
    Public Function ConvertPanelType_STR_PT(PanelType As Integer) As cCanvasPanel.PanelTypes
        If Not [Enum].IsDefined(GetType(cCanvasPanel.PanelTypes), PanelType) Then
            MsgBox(CStr(PanelType) & " is not defined.")
            Return cCanvasPanel.PanelTypes.FT_NA
        End If
        Return CType(PanelType, cCanvasPanel.PanelTypes)
    End Function
    ''' <summary>
    ''' FT_NA and any type not listed both give an empty display name.
    ''' </summary>
    Public Function ConvertPanelTypes_PT_STR(ByVal pt As cCanvasPanel.PanelTypes) As String
        Select Case pt
            Case cCanvasPanel.PanelTypes.FT_NA
                Return ""
            Case cCanvasPanel.PanelTypes.FT110
                Return "Base Frame"
            Case cCanvasPanel.PanelTypes.FT111
                Return "Stacking Frame"
            Case cCanvasPanel.PanelTypes.FT187
                Return "Stacking Window"
            Case cCanvasPanel.PanelTypes.FT118
                Return "Privacy Door"
            Case cCanvasPanel.PanelTypes.FT113
                Return "Mount Screen"
            Case cCanvasPanel.PanelTypes.FT114
                Return "Top Screen"
        End Select
        Return ""
    End Function
    ''' <summary>
    ''' The result is the enum member name, a dot, the height and width, then a type-specific
    ''' suffix. For example FT111 with "42" and "36" gives "FT111.4236". FT113 ignores the height
    ''' and uses "1", the width, "G" and the material, so width "24" with material A gives
    ''' "FT113.124GA".
    ''' </summary>
    Public Function FindPartNumber_Panel(ByVal TheFrameType As cCanvasPanel.PanelTypes, ByVal TheHeight As String, ByVal TheWidth As String, ByVal i As Integer) As String
        Dim TheHeightandwidth As String
        Dim PartNumberPrefix As String
        TheHeightandwidth = TheHeight & TheWidth
        PartNumberPrefix = TheFrameType.ToString & "."
        Select Case TheFrameType
            Case cCanvasPanel.PanelTypes.FT_NA
                Return ""
            Case cCanvasPanel.PanelTypes.FT110 ' FrameBaseDoor
                ' Base option and door type come from cPanel(0), not cPanel(i), so they apply to
                ' every panel of those types.
                Return PartNumberPrefix & TheHeightandwidth & cPanel(0).BaseTypeOption.ToString
            Case cCanvasPanel.PanelTypes.FT111 ' FrameStackingDoor
                Return PartNumberPrefix & TheHeightandwidth
            Case cCanvasPanel.PanelTypes.FT187 ' FrameStackingDoor with partial glass
                Return PartNumberPrefix & TheHeightandwidth
            Case cCanvasPanel.PanelTypes.FT118 ' Privacy Door
                Return PartNumberPrefix & TheHeightandwidth & cPanel(0).pDoorType.ToString()

            Case cCanvasPanel.PanelTypes.FT113 ' Screen property
                Return PartNumberPrefix & "1" & TheWidth & "G" & cPanel(i).TopCapMaterial.ToString

            Case cCanvasPanel.PanelTypes.FT114 'Top Screen
                ' Top screens append the material and glass-type member names of the panel at
                ' index i.
                Return PartNumberPrefix & TheHeightandwidth & cPanel(i).TopCapMaterial.ToString() & cPanel(i).TopScreenGlassType.ToString()
            Case Else
                Return ""
        End Select
    End Function
    Public Function FindPartNumber_TopTrim(ByVal theWidth As String) As String
        ' A trim part number is built only when neither frameTopCap nor FrameTopCapType is N;
        ' otherwise the result is "".
        If cPanel(0).frameTopCap <> cCanvasPanel.FrameTopCaps.N And cPanel(0).FrameTopCapType <> cCanvasPanel.FrameTopCapTypes.N Then
            Dim s As String
            s = "A"

            ' Cap type S is written as "A" in the part number; any other type uses its own member
            ' name. Width "36" with type S and material W gives the cap name followed by ".36AW".
            If cPanel(0).FrameTopCapType = cCanvasPanel.FrameTopCapTypes.S Then
                s = "A"
            Else
                s = cPanel(0).FrameTopCapType.ToString
            End If
            'xx.12PPH For base frame
            Return cPanel(0).frameTopCap.ToString & "." & theWidth & s & cPanel(0).TopCapMaterial.ToString
        Else
            Return ""
        End If
    End Function

    ''' <summary>
    ''' UCase makes the match case-insensitive, and numeric codes "1" and "2" are accepted beside
    ''' the words. Anything else, including an empty string, gives NoLocation.
    ''' </summary>
    Public Function ConvertLocation_STR_PL(ByVal PanelLocation As String) As DragButton.PBDragButton.PanelLocations
        Select Case UCase(PanelLocation)
            Case "INSIDE", "2"
                Return DragButton.PBDragButton.PanelLocations.Inside
            Case "OUTSIDE", "1"
                Return DragButton.PBDragButton.PanelLocations.Outside
            Case Else
                Return DragButton.PBDragButton.PanelLocations.NoLocation
        End Select

    End Function
End Module
