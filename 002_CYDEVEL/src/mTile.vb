''' <summary>
''' Helpers for a fixed set of 28 tile controls held in cTile (slots 0 to 27), plus a panel branch
''' that works on cPanel. Height and type enums are turned into the short strings used for labels
''' and part numbers, and height strings are turned back into enums. A slot's Placed flag is the
''' shared state: ClearTile resets it to False, FindAvailableTileIndex hands back the first slot
''' where it is False, and CheckIfTilesPlaced and CheckForStrays only look at slots where it is
''' True. IncompleteOptions fills a tile or panel with one placeholder option row, and
''' CheckForStrays clears placed broken-back tiles that have no Open tile on their row.
''' </summary>
Module mTile
    Public IntcurrentTile As Short


    ''' <summary>
    ''' Parses the height text produced by ConvertTileHeight_TH_STR. Eight is written "08" but zero
    ''' is written "0", so "8" without the zero, or any other unlisted text, falls to Case Else and
    ''' becomes TH_0.
    ''' </summary>
    Public Function ConvertTileHeight_STR_TH(ByVal TileHeight As String) As TelleRio.TileHeights
        Select Case TileHeight
            Case "0" : Return TelleRio.TileHeights.TH_0
            Case "08" : Return TelleRio.TileHeights.TH_8
            Case "12" : Return TelleRio.TileHeights.TH_12
            Case "16" : Return TelleRio.TileHeights.TH_16
            Case "20" : Return TelleRio.TileHeights.TH_20
            Case "24" : Return TelleRio.TileHeights.TH_24
            Case "32" : Return TelleRio.TileHeights.TH_32
            Case "40" : Return TelleRio.TileHeights.TH_40
            Case "48" : Return TelleRio.TileHeights.TH_48
            Case "56" : Return TelleRio.TileHeights.TH_56
            Case "64" : Return TelleRio.TileHeights.TH_64
            Case "22" : Return TelleRio.TileHeights.TH_22
            Case "30" : Return TelleRio.TileHeights.TH_30
            Case "38" : Return TelleRio.TileHeights.TH_38
            Case "46" : Return TelleRio.TileHeights.TH_46
            Case "54" : Return TelleRio.TileHeights.TH_54
            Case "62" : Return TelleRio.TileHeights.TH_62
            Case "70" : Return TelleRio.TileHeights.TH_70
            Case Else : Return TelleRio.TileHeights.TH_0
        End Select
    End Function
    ''' <summary>
    ''' Inverse of ConvertTileHeight_STR_TH; for every listed height the two functions round-trip.
    ''' TH_8 gives "08", so all non-zero heights come out as two characters. Any unlisted value
    ''' gives "0".
    ''' </summary>
    Public Function ConvertTileHeight_TH_STR(ByVal TileHeight As TelleRio.TileHeights) As String
        Select Case TileHeight
            Case TelleRio.TileHeights.TH_0 : Return "0"
            Case TelleRio.TileHeights.TH_8 : Return "08"
            Case TelleRio.TileHeights.TH_12 : Return "12"
            Case TelleRio.TileHeights.TH_16 : Return "16"
            Case TelleRio.TileHeights.TH_20 : Return "20"
            Case TelleRio.TileHeights.TH_24 : Return "24"
            Case TelleRio.TileHeights.TH_32 : Return "32"
            Case TelleRio.TileHeights.TH_40 : Return "40"
            Case TelleRio.TileHeights.TH_48 : Return "48"
            Case TelleRio.TileHeights.TH_56 : Return "56"
            Case TelleRio.TileHeights.TH_64 : Return "64"
            Case TelleRio.TileHeights.TH_22 : Return "22"
            Case TelleRio.TileHeights.TH_30 : Return "30"
            Case TelleRio.TileHeights.TH_38 : Return "38"
            Case TelleRio.TileHeights.TH_46 : Return "46"
            Case TelleRio.TileHeights.TH_54 : Return "54"
            Case TelleRio.TileHeights.TH_62 : Return "62"
            Case TelleRio.TileHeights.TH_70 : Return "70"
            Case Else : Return "0"
        End Select
    End Function
    ''' <summary>
    ''' Builds a display label for a tile type, and some types share a label (both Acoustical kinds
    ''' give "Acoustical"). For None the label is the height text followed by two single quotes and
    ''' " H". For example, TH_24 gives "24'' H", and with the default height it is "0'' H".
    ''' </summary>
    Public Function ConvertTileType_TT_STR(ByVal Tile_Type As TelleRio.TileTypes, Optional ByVal Tile_H As TelleRio.TileHeights = TelleRio.TileHeights.TH_0) As String
        Select Case Tile_Type
            Case TelleRio.TileTypes.None : Return ConvertTileHeight_TH_STR(Tile_H) & "'' H"
            ' Both broken-back types and any unlisted type give an empty label.
            Case TelleRio.TileTypes.Open_Bk : Return ""
            Case TelleRio.TileTypes.OpenSqr_Bk : Return ""
            Case TelleRio.TileTypes.Face : Return "Face"
            Case TelleRio.TileTypes.Tackable : Return "Tackable"
            Case TelleRio.TileTypes.Acoustical_60_21 : Return "Acoustical"
            Case TelleRio.TileTypes.Acoustical_65_20 : Return "Acoustical"
            Case TelleRio.TileTypes.Architectural_Fabric : Return "Architectural"
            Case TelleRio.TileTypes.Architectural_Veneer : Return "Architectural"
            Case TelleRio.TileTypes.Architectral_Veneer_Matched : Return "Architectural"
            Case TelleRio.TileTypes.Bltln_Face : Return "Bltln Face"
            Case TelleRio.TileTypes.Cable_Access : Return "Cable Access"
            Case TelleRio.TileTypes.Cable_Channel : Return "Cable Channel"
            Case TelleRio.TileTypes.Cable_Mgmt : Return "Cable Mgmt"
            Case TelleRio.TileTypes.Open : Return "Open"
            Case TelleRio.TileTypes.Open_Squared : Return "Open Squared"
            Case TelleRio.TileTypes.Perforated_Dots : Return "Perforated"
            Case TelleRio.TileTypes.Perforated_Squares : Return "Perforated"
            Case TelleRio.TileTypes.Window : Return "Window"
            Case TelleRio.TileTypes.Rail : Return "Rail"
            Case TelleRio.TileTypes.Monitor_Arm : Return "Monitor Arm"
            Case TelleRio.TileTypes.Monitor_Arm_Rail : Return "Monitor Arm Kit"
            Case TelleRio.TileTypes.Marker : Return "Marker"
            Case TelleRio.TileTypes.Marker_w_wo_tray : Return "Marker"
            Case TelleRio.TileTypes.Vert_Storage : Return "Vert Storage"
            Case TelleRio.TileTypes.Off_Module_Upper : Return "Off-Module"
            Case TelleRio.TileTypes.Off_Module_Lower : Return "Off-Module"
            Case Else : Return ""
        End Select
    End Function
    ''' <summary>
    ''' Enum.IsDefined rejects numbers that match no TileTypes member. The user is then shown a
    ''' message box and None is returned instead of an unnamed enum value.
    ''' </summary>
    Public Function ConvertTileType_Num_TT(ByVal TypeNumber As Integer) As TelleRio.TileTypes
        If Not [Enum].IsDefined(GetType(TelleRio.TileTypes), TypeNumber) Then
            MsgBox(CStr(TypeNumber) & " is not defined.")
            Return TelleRio.TileTypes.None
        End If
        Return CType(TypeNumber, TelleRio.TileTypes)
    End Function
    ''' <summary>
    ''' Gives a one-letter class for Face tiles only, chosen by height. Heights in the 22, 30, 38
    ''' ... 70 series give "F", and 12, 16, 20 and the 24 ... 64 series give "P". TH_0, TH_8 and
    ''' every non-Face tile fall through to the empty string.
    ''' </summary>
    Public Function faceTileType(ByVal I As Integer) As String
        If cTile(I).Type = TelleRio.TileTypes.Face Then
            Select Case cTile(I).tHeight
                Case TelleRio.TileHeights.TH_70, TelleRio.TileHeights.TH_62, TelleRio.TileHeights.TH_54, TelleRio.TileHeights.TH_46, TelleRio.TileHeights.TH_38, TelleRio.TileHeights.TH_30, TelleRio.TileHeights.TH_22 : Return "F"
                Case TelleRio.TileHeights.TH_64, TelleRio.TileHeights.TH_56, TelleRio.TileHeights.TH_48, TelleRio.TileHeights.TH_40, TelleRio.TileHeights.TH_32, TelleRio.TileHeights.TH_24, TelleRio.TileHeights.TH_20, TelleRio.TileHeights.TH_16, TelleRio.TileHeights.TH_12 : Return "P"
            End Select
        End If
        Return ""
    End Function
    ''' <summary>
    ''' Returns the first slot from 0 up whose tile is not placed. If all 28 are placed, it returns
    ''' 100, a value past the last slot, so callers must check for it before indexing cTile.
    ''' </summary>
    Public Function FindAvailableTileIndex() As Short
        On Error Resume Next
        Dim I As Short
        For I = 0 To 27
            If cTile(I).Placed = False Then Return I
        Next I
        Return 100
    End Function
    ''' <summary>
    ''' Builds a tile part number as "E", the type's number, a dot, and then a per-type body. CStr
    ''' of the enum gives its numeric value, while the ToString calls on SurfaceMaterial, Position,
    ''' Insert and Marktray give member names. For example, a type whose value were 5 with height
    ''' "46" and width "30" gives "E5.4630", and a suffix is added for types that need one.
    ''' </summary>
    Public Function FindPartNumber_Tile(ByVal Index As Integer, ByVal TheHeight As String, ByVal TheWidth As String) As String
        Dim PartNo As String
        Dim Start As String
        Start = "E" & CStr(cTile(Index).Type) & "."

        With cTile(Index)
            Select Case .Type
                Case TelleRio.TileTypes.Face
                    PartNo = Start & TheHeight & TheWidth & .SurfaceMaterial.ToString
                Case TelleRio.TileTypes.Architectural_Fabric
                    PartNo = Start & TheHeight & TheWidth & .SurfaceMaterial.ToString
                Case TelleRio.TileTypes.Architectural_Veneer
                    PartNo = Start & TheHeight & TheWidth
                Case TelleRio.TileTypes.Architectral_Veneer_Matched
                    ' Matched veneer drops the height and encodes it as a letter after the width:
                    ' 46 is A, 54 is B, 62 is C and 70 is D. Any other height leaves PartNo
                    ' unassigned, so the function returns Nothing rather than an empty string.
                    Select Case TheHeight
                        Case "46" : PartNo = Start & TheWidth & "A"
                        Case "54" : PartNo = Start & TheWidth & "B"
                        Case "62" : PartNo = Start & TheWidth & "C"
                        Case "70" : PartNo = Start & TheWidth & "D"
                    End Select
                Case TelleRio.TileTypes.Off_Module_Upper
                    PartNo = Start & TheHeight & TheWidth & .SurfaceMaterial.ToString
                Case TelleRio.TileTypes.Off_Module_Lower
                    PartNo = Start & TheHeight & TheWidth
                Case TelleRio.TileTypes.Acoustical_65_20, TelleRio.TileTypes.Acoustical_60_21
                    PartNo = Start & TheHeight & TheWidth
                Case TelleRio.TileTypes.Tackable
                    PartNo = Start & TheHeight & TheWidth
                Case TelleRio.TileTypes.Bltln_Face, TelleRio.TileTypes.Cable_Channel, TelleRio.TileTypes.Cable_Access
                    PartNo = Start & TheHeight & TheWidth & .SurfaceMaterial.ToString
                Case TelleRio.TileTypes.Cable_Mgmt
                    PartNo = Start & TheHeight & TheWidth
                Case TelleRio.TileTypes.Open, TelleRio.TileTypes.Open_Squared, TelleRio.TileTypes.Window
                    PartNo = Start & TheHeight & TheWidth & .Position.ToString
                Case TelleRio.TileTypes.Perforated_Squares
                    ' Square perforations always end in a fixed "P", whereas dot perforations take
                    ' the name of the chosen insert.
                    PartNo = Start & TheHeight & TheWidth & "P"
                Case TelleRio.TileTypes.Perforated_Dots
                    PartNo = Start & TheHeight & TheWidth & .Insert.ToString
                Case TelleRio.TileTypes.Rail
                    PartNo = Start & TheHeight & TheWidth
                Case TelleRio.TileTypes.Monitor_Arm, TelleRio.TileTypes.Monitor_Arm_Rail
                    PartNo = Start & TheHeight & TheWidth & .Position.ToString
                Case TelleRio.TileTypes.Marker
                    PartNo = Start & TheHeight & TheWidth
                Case TelleRio.TileTypes.Marker_w_wo_tray
                    PartNo = Start & TheHeight & TheWidth & .Marktray.ToString
                Case TelleRio.TileTypes.Vert_Storage
                    PartNo = Start & TheHeight & TheWidth
                ' Types with no part number, such as None and the broken-back types, return an
                ' empty string.
                Case Else
                    PartNo = ""
            End Select
        End With
        Return PartNo
    End Function
    ''' <summary>
    ''' Only Inside maps to "In"; Outside, Not_Assigned and any other value all give "Out".
    ''' </summary>
    Public Function ConvertTileLocation_Str(ByVal tl As DragButton.PBDragButton.PanelLocations) As String
        If tl = DragButton.PBDragButton.PanelLocations.Inside Then Return "In" Else Return "Out"
    End Function
    ''' <summary>
    ''' Returns a slot to its unused state so that FindAvailableTileIndex can hand it out again. The
    ''' control is hidden and both its current and placed coordinates are parked at 32000, well away
    ''' from the visible area. Levels are set to -1 and the option counters, option strings and
    ''' option levels are emptied. The height resets to TH_8 rather than TH_0.
    ''' </summary>
    Public Sub ClearTile(ByVal Index As Integer)
        With cTile(Index)
            .Visible = False
            .BringToFront()
            .StackOnLevel = 0
            .Enabled = True
            .Type = TelleRio.TileTypes.None
            .tHeight = TelleRio.TileHeights.TH_8
            .Left = 32000
            .Top = 32000
            .Level = -1
            .PanelLocation = DragButton.PBDragButton.PanelLocations.Not_Assigned
            .PartNumber = ""
            .Picture = Nothing
            .PlacedLeft = 32000
            .PlacedTop = 32000
            .PlacedLevel = -1
            .PlacedLocation = DragButton.PBDragButton.PanelLocations.Not_Assigned
            .Place_Type = TelleRio.TileTypes.None
            .Placeable = DragButton.PBDragButton.PlacementConstants.None
            .GTable_Counter = 0
            .TileON_Counter = 0
            .TileON_Level = Nothing
            .TileOptionDescriptions = ""
            .TileOptions = ""
            .Complete = False
            .Placed = False
            .Position = TelleRio.TilePositions.NA
            .SurfaceMaterial = TelleRio.TileSurfaceMaterial.None4
            .Insert = TelleRio.PerforInsert.None2
            .SurfaceMaterial = TelleRio.TileSurfaceMaterial.None4
        End With
    End Sub
    ''' <summary>
    ''' Writes a single placeholder option row for a panel (ISFrame True) or a tile, indexing into
    ''' cPanel or cTile respectively. The arrays are re-created with upper bound 1 and only element
    ''' 1 (or 1,1) is filled, matching the counters set to 1. Index 0 stays empty.
    ''' </summary>
    Public Sub IncompleteOptions(ByVal Index As Integer, Optional ByVal ISFrame As Boolean = False, Optional ByVal Topcap As Boolean = False)
        If ISFrame Then
            With cPanel(Index)
                ' The top-cap branch fills only the top-trim data and leaves the panel's Complete
                ' flag untouched. Its description joins the TopCap value with the material name,
                ' for example "Top cap - " followed by both and then 36"w.
                If Topcap Then
                    .TopTrimON_Counter = 1
                    .TopTrim_Gtable_Counter = 1
                    .TopTrimOption.PD = "Top cap - " & .TopCap & .FrameTopCapMaterial.ToString & " 36""w"
                    ReDim .TopTrimON_Level(1), .TopTrimOption.ONs(1, 1), .TopTrimOption.ODs(1, 1), .TopTrimOption.OGs(1, 1), .TopTrimOption.OLs(1, 1)
                    .TopTrimON_Level(1) = 1
                    .TopTrimOption.ONs(1, 1) = "??"
                    .TopTrimOption.ODs(1, 1) = "INCOMPLETE OPTIONS"
                    .TopTrimOption.OGs(1, 1) = ""
                    .TopTrimOption.OLs(1, 1) = ""
                Else
                    .FrameON_Counter = 1
                    .GTable_Counter = 1
                    ReDim .FrameON_Level(1), .sifData.ONs(1, 1), .sifData.ODs(1, 1), .sifData.OGs(1, 1), .sifData.OLs(1, 1)
                    .FrameON_Level(1) = 1
                    ' A bare E1109 frame or any E1112 panel has nothing to choose, so it is marked
                    ' complete with a "No options available" row. All other frames get the "??"
                    ' marker and stay incomplete.
                    If (.Type = cMIREBEXPanel.PanelTypes.E1109 And .isBareFrame) Or .Type = cMIREBEXPanel.PanelTypes.E1112 Then
                        .sifData.ONs(1, 1) = ""
                        .sifData.ODs(1, 1) = "No options available"
                        .Complete = True
                    Else
                        .sifData.ONs(1, 1) = "??"
                        .sifData.ODs(1, 1) = "INCOMPLETE OPTIONS"
                        .Complete = False
                    End If
                    .sifData.OGs(1, 1) = ""
                    .sifData.OLs(1, 1) = ""
                End If
            End With
        Else
            With cTile(Index)
                .TileON_Counter = 1
                .GTable_Counter = 1
                ReDim .TileON_Level(1), .sifData.ONs(1, 1), .sifData.ODs(1, 1), .sifData.OGs(1, 1), .sifData.OLs(1, 1)
                .TileON_Level(1) = 1
                ' Marker, marker-with-tray and monitor-arm-kit tiles have no options and are
                ' marked complete. Every other tile type is flagged incomplete with "??" until
                ' real options replace this row.
                If .Type = TelleRio.TileTypes.Marker Or .Type = TelleRio.TileTypes.Marker_w_wo_tray Or .Type = TelleRio.TileTypes.Monitor_Arm_Rail Then
                    .sifData.ONs(1, 1) = ""
                    .sifData.ODs(1, 1) = "No Options available."
                    .Complete = True
                Else
                    .sifData.ONs(1, 1) = "??"
                    .sifData.ODs(1, 1) = "INCOMPLETE OPTIONS"
                    .Complete = False
                End If
                .sifData.OGs(1, 1) = ""
                .sifData.OLs(1, 1) = ""
            End With
        End If
    End Sub
    ''' <summary>
    ''' Stops at the first placed slot among 0 to 27, so the result is True if any tile is placed.
    ''' </summary>
    Public Function CheckIfTilesPlaced() As Boolean
        Dim Ind As Short
        For Ind = 0 To 27
            If cTile(Ind).Placed Then Return True
        Next Ind
        Return False
    End Function


    ''' <summary>
    ''' Each placed broken-back tile (Open_Bk or OpenSqr_Bk) is kept only if another placed Open or
    ''' Open_Squared tile sits on the same row; otherwise it is cleared with ClearTile.
    ''' </summary>
    Public Sub CheckForStrays()
        'No more Broken backs
        For Ind = 0 To 27
            If (cTile(Ind).Type = TelleRio.TileTypes.OpenSqr_Bk) Or (cTile(Ind).Type = TelleRio.TileTypes.Open_Bk) Then
                If cTile(Ind).Placed Then
                    ' A Dim inside a loop body keeps its value from one pass to the next, so
                    ' openOnRow is set back to False below once it has been used.
                    Dim openOnRow As Boolean
                    For ind2 = 0 To 27
                        If ind2 <> Ind Then
                            If cTile(ind2).Placed Then
                                ' "Same row" means the two Top values differ by less than 2 in
                                ' either direction. For example, with Ind at Top 100, tiles at 99,
                                ' 100 or 101 match, while one at 102 does not.
                                If (cTile(ind2).Top > (cTile(Ind).Top - 2)) And (cTile(ind2).Top < (cTile(Ind).Top + 2)) Then
                                    Select Case cTile(ind2).Type
                                        Case TelleRio.TileTypes.Open, TelleRio.TileTypes.Open_Squared
                                            openOnRow = True
                                            ' This Exit For leaves only the inner ind2 loop, so
                                            ' the check for this tile stops at the first Open tile
                                            ' found and the outer loop moves on to the next slot.
                                            Exit For
                                        Case Else
                                    End Select
                                End If
                            End If
                        End If
                    Next ind2
                    ' With no Open tile on the row, the broken-back tile is removed and its slot
                    ' becomes free again.
                    If openOnRow = False Then
                        ClearTile(Ind)
                    Else
                        openOnRow = False
                    End If
                End If
            End If
        Next Ind
    End Sub
End Module
