''' <summary>
''' Helpers over the shared tile array cTile, slots 0 to 18, and the panel array cPanel. They find
''' free tile slots, remove backing tiles that have no opening tile beside them, and build
''' part-number and type strings from a tile's fields. They also convert tile heights, types and
''' locations to and from strings, reset tiles, and fill placeholder option rows. ClearTile puts a
''' tile back in the unplaced state: CheckForStrays uses it to drop backings, and the reset lets
''' FindAvailableTileIndex hand that slot out again. FindPartNumber_Tile takes height and width as
''' ready-made strings, such as the two-character values that ConvertTileHeight_TH_STR returns.
''' </summary>
Module mTileInfo
    Public IntcurrentTile As Short
    ''' <summary>
    ''' Scans the 19 slots in index order and returns the first one whose Placed flag is False, so
    ''' freed slots are reused lowest index first.
    ''' </summary>
    Public Function FindAvailableTileIndex() As Short

        ' Errors raised while reading a slot do not leave this function; execution continues with
        ' the next statement.
        On Error Resume Next

        Dim i As Short
        ' The bounds 0 to 18 must match the size of cTile; each other loop in this module uses the
        ' same range.
        For i = 0 To 18

            If cTile(i).Placed = False Then Return i

        Next

        ' 100 means no free slot: it is outside 0 to 18, so callers must check for it before
        ' indexing cTile with the result.
        Return 100

    End Function
    ''' <summary>
    ''' Removes each placed full-height backing tile (the four _BK types) that has no placed opening
    ''' or window tile at nearly the same Top. It does this by calling ClearTile on it, so a backing
    ''' with no opening beside it does not stay on the canvas. Any of the four opening types
    ''' satisfies any of the four backing types; the two types are not matched to each other.
    ''' </summary>
    Sub CheckForStrays()

        Dim ilooper As Integer
        Dim iLooper2 As Integer
        ' Declared once for the whole outer loop, so it must be reset after each backing that
        ' found an opening; otherwise the next backing would inherit True and never be cleared.
        Dim HasOpening As Boolean

        For ilooper = 0 To 18

            'make sure only full height pieces and get checked
            If (cTile(ilooper).Type = CanvasTile.TileTypes.Upper_Window_BK) _
                Or (cTile(ilooper).Type = CanvasTile.TileTypes.Upper_Window_Custom_BK) _
                Or (cTile(ilooper).Type = CanvasTile.TileTypes.Lower_Open_BK) _
                Or (cTile(ilooper).Type = CanvasTile.TileTypes.Upper_Open_BK) Then

                If cTile(ilooper).Placed = True Then

                    ' The Top test is strict on both sides, so the tolerance is one unit. For a
                    ' backing at Top 100, a tile at 99, 100 or 101 counts, but one at 98 or 102
                    ' does not.
                    For iLooper2 = 0 To 18

                        'make sure not to check against itself
                        If iLooper2 <> ilooper And cTile(iLooper2).Placed Then

                            'Find Uppers and check for openings
                            If cTile(iLooper2).Top > cTile(ilooper).Top - 2 And cTile(iLooper2).Top < cTile(ilooper).Top + 2 Then

                                'check for OPENING
                                If cTile(iLooper2).Type = CanvasTile.TileTypes.Upper_Open _
                                    Or cTile(iLooper2).Type = CanvasTile.TileTypes.Lower_Open _
                                    Or cTile(iLooper2).Type = CanvasTile.TileTypes.Upper_Window _
                                    Or cTile(iLooper2).Type = CanvasTile.TileTypes.Upper_Window_Custom Then
                                    ' Exit For leaves only the inner iLooper2 loop, and the outer
                                    ' loop then goes on to the next backing.
                                    HasOpening = True
                                    Exit For
                                End If

                            End If

                        End If

                    Next iLooper2

                    ' Reaching this with False means no other placed tile in any slot passed both
                    ' the Top and the type test.
                    If HasOpening = False Then

                        ' ClearTile sets Placed to False and Type to NA, so the cleared backing is
                        ' no longer found by later searches or by the outer type check.
                        ClearTile(ilooper)

                    Else

                        ' The reset is needed here because the flag is only assigned True inside
                        ' the loop.
                        HasOpening = False

                    End If

                End If

            End If

        Next ilooper

    End Sub
    ''' <summary>
    ''' The result is True as soon as one slot is placed. If none is, the function's return variable
    ''' is never assigned and keeps its default of False.
    ''' </summary>
    Function CheckIfTilesPlaced() As Boolean
        'checks to see if anything is added to the canvas
        Dim iCount As Short
        For iCount = 0 To 18
            If mDeclare.cTile(iCount).Placed = True Then
                CheckIfTilesPlaced = True
                Exit For
            End If
        Next
    End Function

    ''' <summary>
    ''' Maps a height enum value to its two-character text; TH_7 is zero-padded to "07", so every
    ''' listed height yields exactly two characters.
    ''' </summary>
    Function ConvertTileHeight_TH_STR(TileHeight As CanvasTile.TileHeights) As String

        Select Case TileHeight

            Case CanvasTile.TileHeights.TH_7
                ' The zero padding matters to FindPartNumber_Tile: for matched veneer sets it
                ' keeps only the first character of the height, so "07" contributes "0" and "48"
                ' contributes "4".
                Return "07"
            Case CanvasTile.TileHeights.TH_37
                Return "37"

            Case CanvasTile.TileHeights.TH_41
                Return "41"
            Case CanvasTile.TileHeights.TH_48
                Return "48"
            Case CanvasTile.TileHeights.TH_52
                Return "52"
            Case CanvasTile.TileHeights.TH_63
                Return "63"
            Case CanvasTile.TileHeights.TH_42
                Return "42"
            Case CanvasTile.TileHeights.TH_46
                Return "46"
            Case CanvasTile.TileHeights.TH_53
                Return "53"

            Case CanvasTile.TileHeights.TH_57
                Return "57"
            Case CanvasTile.TileHeights.TH_68
                Return "68"

            Case CanvasTile.TileHeights.TH_11
                Return "11"
            Case CanvasTile.TileHeights.TH_19
                Return "19"
            Case CanvasTile.TileHeights.TH_30
                Return "30"

            Case CanvasTile.TileHeights.TH_18
                Return "18"
            Case CanvasTile.TileHeights.TH_22
                Return "22"
            Case CanvasTile.TileHeights.TH_33
                Return "33"

            Case CanvasTile.TileHeights.TH_24
                Return "24"
            Case CanvasTile.TileHeights.TH_35
                Return "35"

        End Select

        ' Heights not listed above give "0", which is one character long, and
        ' ConvertTileHeight_STR_TH turns it into TH_7 rather than the original value.
        Return "0"

    End Function
    ''' <summary>
    ''' Inverse of ConvertTileHeight_TH_STR: each of the 19 strings that method returns maps back to
    ''' the same enum value. Matching is on the exact text, so padded or spaced input such as " 42"
    ''' does not match.
    ''' </summary>
    Function ConvertTileHeight_STR_TH(TileHeight As String) As CanvasTile.TileHeights

        Select Case TileHeight

            ' Both the padded and unpadded forms of 7 are accepted, so "7" and "07" give the same
            ' result.
            Case "7", "07"
                Return CanvasTile.TileHeights.TH_7
            Case "11"
                Return CanvasTile.TileHeights.TH_11
            Case "18"
                Return CanvasTile.TileHeights.TH_18
            Case "19"
                Return CanvasTile.TileHeights.TH_19
            Case "22"
                Return CanvasTile.TileHeights.TH_22
            Case "24"
                Return CanvasTile.TileHeights.TH_24
            Case "30"
                Return CanvasTile.TileHeights.TH_30
            Case "33"
                Return CanvasTile.TileHeights.TH_33
            Case "35"
                Return CanvasTile.TileHeights.TH_35
            Case "37"
                Return CanvasTile.TileHeights.TH_37
            Case "42"
                Return CanvasTile.TileHeights.TH_42
            Case "41"
                Return CanvasTile.TileHeights.TH_41
            Case "46"
                Return CanvasTile.TileHeights.TH_46
            Case "48"
                Return CanvasTile.TileHeights.TH_48
            Case "52"
                Return CanvasTile.TileHeights.TH_52
            Case "53"
                Return CanvasTile.TileHeights.TH_53
            Case "57"
                Return CanvasTile.TileHeights.TH_57
            Case "63"
                Return CanvasTile.TileHeights.TH_63
            Case "68"
                Return CanvasTile.TileHeights.TH_68

        End Select

        ' Any unrecognised string, including "" and "0", silently becomes TH_7, so a bad height
        ' cannot be told apart from a real 7 after conversion.
        Return CanvasTile.TileHeights.TH_7

    End Function
    ''' <summary>
    ''' Builds a tile's part number by starting from its TileTypeCode name and a dot, then appending
    ''' pieces chosen by the tile's Type. TheHeight and TheWidth are used as given, so the caller
    ''' decides their format. For example, code name Code, height "42", width "36" and surface
    ''' material Mat give "Code.4236Mat". Types with no case, such as NA and the _BK backings, yield
    ''' "".
    ''' </summary>
    Function FindPartNumber_Tile(Index As Integer, TheHeight As String, TheWidth As String) As String

        ' Enum ToString returns the member name for a defined value, so the prefix is the code's
        ' name (or its number if the value is undefined) followed by a dot.
        Dim TP As String = cTile(Index).TileTypeCode.ToString + "."

        With cTile(Index)

            Select Case .Type

                Case CanvasTile.TileTypes.Veneer_Matched_Set
                    ' Only the first character of the height is used here, so TheHeight must not
                    ' be empty, or Substring throws. With "42" and width "36" this gives Code.436
                    ' followed by whatever MatchedSetTileConfiguration returns.
                    Return TP & TheHeight.Substring(0, 1) & TheWidth & cTile(Index).MatchedSetTileConfiguration()
                Case CanvasTile.TileTypes.Upper_Markboard
                    ' Every surface-type case below uses the same layout: height, then width, then
                    ' the SurfaceMaterial member name.
                    Return TP + TheHeight + TheWidth + cTile(Index).SurfaceMaterial.ToString()
                Case CanvasTile.TileTypes.Upper_Laminate                       'laminate UPPER
                    Return TP + TheHeight + TheWidth + cTile(Index).SurfaceMaterial.ToString()
                Case CanvasTile.TileTypes.Upper_Veneer                       'veneer UPPER
                    Return TP + TheHeight + TheWidth + cTile(Index).SurfaceMaterial.ToString()
                Case CanvasTile.TileTypes.Upper_Debossed                        'debossed upper
                    Return TP + TheHeight + TheWidth + cTile(Index).SurfaceMaterial.ToString()
                Case CanvasTile.TileTypes.Upper_Painted                         'upper painted
                    Return TP + TheHeight + TheWidth + cTile(Index).SurfaceMaterial.ToString()
                Case CanvasTile.TileTypes.Upper_Tackable_Fabric                 'fabric upper tile new style part number
                    Return TP + TheHeight + TheWidth + cTile(Index).SurfaceMaterial.ToString()
                Case CanvasTile.TileTypes.Upper_Tackable_FabricR                 'fabric upper tile new style part number
                    Return TP + TheHeight + TheWidth + cTile(Index).SurfaceMaterial.ToString()

                Case CanvasTile.TileTypes.Lower_Veneer                       'veneer LOWER
                    Return TP + TheHeight + TheWidth + cTile(Index).SurfaceMaterial.ToString()
                Case CanvasTile.TileTypes.Lower_Tackable_Fabric  'fabric lower tile new style part number
                    Return TP + TheHeight + TheWidth + cTile(Index).SurfaceMaterial.ToString()
                Case CanvasTile.TileTypes.Lower_Painted                           'painted
                    Return TP + TheHeight + TheWidth + cTile(Index).SurfaceMaterial.ToString()
                Case CanvasTile.TileTypes.Lower_Debossed                        'debossed lower
                    Return TP + TheHeight + TheWidth + cTile(Index).SurfaceMaterial.ToString()
                Case CanvasTile.TileTypes.Lower_Tackable_FabricR  'fabric lower tile new style part number
                    Return TP + TheHeight + TheWidth + cTile(Index).SurfaceMaterial.ToString()
                Case CanvasTile.TileTypes.Lower_Laminate     'laminate lower tile
                    Return TP + TheHeight + TheWidth + cTile(Index).SurfaceMaterial.ToString()
                    '_______________________________________________________________________'

                Case CanvasTile.TileTypes.Acoustical_FH_Insert            'acoustical
                    ' Acoustical inserts use a letter (F or U) in place of the material, placed
                    ' before the height, and add nothing after the width.
                    Return TP + "F" + TheHeight + TheWidth
                Case CanvasTile.TileTypes.Acoustical_UZ_Insert            'acoustical
                    Return TP + "U" + TheHeight + TheWidth

                Case CanvasTile.TileTypes.Lower_Power_Data_Painted   'power data
                    ' The power/data and credenza cases end with the PowerDataCutout member name
                    ' instead of a material.
                    Return TP + TheHeight + TheWidth + cTile(Index).PowerDataCutout.ToString()
                Case CanvasTile.TileTypes.Lower_Power_Data_Fabric   'power data
                    Return TP + TheHeight + TheWidth + cTile(Index).PowerDataCutout.ToString()
                Case CanvasTile.TileTypes.Lower_Power_Data_FabricR   'power data
                    Return TP + TheHeight + TheWidth + cTile(Index).PowerDataCutout.ToString()

                Case CanvasTile.TileTypes.Lower_Power_Credenza_Height_Fabric
                    Return TP + TheHeight + TheWidth + cTile(Index).PowerDataCutout.ToString()
                Case CanvasTile.TileTypes.Lower_Power_Credenza_Height_FabricR
                    Return TP + TheHeight + TheWidth + cTile(Index).PowerDataCutout.ToString()
                Case CanvasTile.TileTypes.Lower_Power_Credenza_Height_Painted
                    Return TP + TheHeight + TheWidth + cTile(Index).PowerDataCutout.ToString()

                Case CanvasTile.TileTypes.Upper_Power_Data_fabric            'power data  upper
                    ' Upper power/data tiles leave out the height: width, then T or R, then the
                    ' cutout name, so a width of "36" gives Code.36T plus the cutout.
                    Return TP + TheWidth + "T" + cTile(Index).PowerDataCutout.ToString()
                Case CanvasTile.TileTypes.Upper_Power_Data_fabricR           'power data  upper
                    Return TP + TheWidth + "R" + cTile(Index).PowerDataCutout.ToString()

                Case CanvasTile.TileTypes.Rail                          'rail tile
                    ' Rail and monitor-arm tiles end with the Position member name; the kit
                    ' variant below ends at the width.
                    Return TP + TheHeight + TheWidth + cTile(Index).Position.ToString()
                Case CanvasTile.TileTypes.Monitor_Arm                        'monitor arm tile
                    Return TP + TheHeight + TheWidth + cTile(Index).Position.ToString()
                Case CanvasTile.TileTypes.Monitor_Arm_Kit                        'monitor arm tile
                    Return TP + TheHeight + TheWidth

                Case CanvasTile.TileTypes.OffModule_Fabric, CanvasTile.TileTypes.OffModule_Painted, CanvasTile.TileTypes.OffModule_FabricR
                    ' Off-module tiles leave out the height and end with the material name.
                    Return TP + TheWidth + cTile(Index).SurfaceMaterial.ToString()

                Case CanvasTile.TileTypes.Lower_Open                    'lower open tile
                    ' Lower open tiles use only the width, while upper open and window tiles also
                    ' include the height.
                    Return TP + TheWidth
                Case CanvasTile.TileTypes.Upper_Open                    'upper open tile
                    Return TP + TheHeight + TheWidth

                Case CanvasTile.TileTypes.Upper_Window                     'upper window tile
                    Return TP + TheHeight + TheWidth
                Case CanvasTile.TileTypes.Upper_Window_Custom               'upper window tile
                    Return TP + TheHeight + TheWidth
                    '_______________________________________________________________________'

                    '_______________________________________________________________________'
                Case CanvasTile.TileTypes.Full_Height_Tackable_Fabric
                    Return TP + TheHeight + TheWidth + cTile(Index).SurfaceMaterial.ToString()
                Case CanvasTile.TileTypes.Full_Height_Tackable_FabricR
                    Return TP + TheHeight + TheWidth + cTile(Index).SurfaceMaterial.ToString()
                Case CanvasTile.TileTypes.Full_Height_Laminate
                    Return TP + TheHeight + TheWidth + cTile(Index).SurfaceMaterial.ToString()
                Case CanvasTile.TileTypes.Full_Height_Veneer
                    Return TP + TheHeight + TheWidth + cTile(Index).SurfaceMaterial.ToString()

                Case CanvasTile.TileTypes.Floor_Full_Height_Tackable_Fabric     'floor FH fabric tile
                    Return TP + TheHeight + TheWidth + cTile(Index).SurfaceMaterial.ToString()
                Case CanvasTile.TileTypes.Floor_Full_Height_Tackable_FabricR     'floor FH fabric tile
                    Return TP + TheHeight + TheWidth + cTile(Index).SurfaceMaterial.ToString()
                Case CanvasTile.TileTypes.Floor_Full_Height_Laminate     'floor FH laminate tile
                    Return TP + TheHeight + TheWidth + cTile(Index).SurfaceMaterial.ToString()
                Case CanvasTile.TileTypes.Floor_Full_Height_Veneer     'floor FH veneer tile
                    Return TP + TheHeight + TheWidth + cTile(Index).SurfaceMaterial.ToString()

                Case CanvasTile.TileTypes.Floor_Lower_Tackable_Fabric  'floor lower fabric tile
                    Return TP + TheHeight + TheWidth + cTile(Index).SurfaceMaterial.ToString()
                Case CanvasTile.TileTypes.Floor_Lower_Tackable_FabricR  'floor lower fabric tile
                    Return TP + TheHeight + TheWidth + cTile(Index).SurfaceMaterial.ToString()
                Case CanvasTile.TileTypes.Floor_Lower_Laminate  'floor lower laminate tile
                    Return TP + TheHeight + TheWidth + cTile(Index).SurfaceMaterial.ToString()
                Case CanvasTile.TileTypes.Floor_Lower_Veneer  'floor lower veneer tile
                    Return TP + TheHeight + TheWidth + cTile(Index).SurfaceMaterial.ToString()
                    '_______________________________________________________________________'
                Case Else
                    ' The empty string is the result for every type without a case, so callers
                    ' cannot tell an unknown type from a tile that has no number.
                    Return ""
            End Select
        End With

    End Function
    ''' <summary>
    ''' Only Inside gives "In". Every other location, NoLocation included, gives "Out".
    ''' </summary>
    Function ConvertTileLocation_Str(tl As DragButton.PBDragButton.PanelLocations) As String

        If tl = DragButton.PBDragButton.PanelLocations.Inside Then

            Return "In"

        End If

        Return "Out"

    End Function
    ''' <summary>
    ''' Maps a tile type to its family name, merging upper, lower, full-height and floor variants.
    ''' For example, Lower_Veneer and Floor_Full_Height_Veneer both give "Veneer". The spellings
    ''' differ ("Painted-PD" uses a hyphen, while the other suffixes use underscores), so any code
    ''' comparing against these strings must use them exactly as written.
    ''' </summary>
    Function ConvertTileType_TT_STR(ttype As CanvasTile.TileTypes) As String

        ' Types matched by no case (NA and the four _BK backings among them) leave TC unassigned,
        ' so the function returns Nothing rather than "".
        Dim TC As String

        Select Case ttype

            Case CanvasTile.TileTypes.Veneer_Matched_Set, CanvasTile.TileTypes.Full_Height_Veneer,
            CanvasTile.TileTypes.Floor_Full_Height_Veneer, CanvasTile.TileTypes.Floor_Lower_Veneer,
            CanvasTile.TileTypes.Lower_Veneer, CanvasTile.TileTypes.Upper_Veneer
                TC = "Veneer"

            Case CanvasTile.TileTypes.Upper_Markboard
                TC = "Markboard"
            Case CanvasTile.TileTypes.Lower_Debossed, CanvasTile.TileTypes.Upper_Debossed
                TC = "Debossed"
            Case CanvasTile.TileTypes.Acoustical_FH_Insert, CanvasTile.TileTypes.Acoustical_UZ_Insert
                TC = "Acoustical"

            Case CanvasTile.TileTypes.Lower_Power_Data_Fabric, CanvasTile.TileTypes.Lower_Power_Credenza_Height_Fabric,
            CanvasTile.TileTypes.Upper_Power_Data_fabric
                TC = "Fabric_PD"

            Case CanvasTile.TileTypes.Full_Height_Tackable_FabricR, CanvasTile.TileTypes.Floor_Full_Height_Tackable_FabricR,
            CanvasTile.TileTypes.Floor_Lower_Tackable_FabricR,
            CanvasTile.TileTypes.Lower_Tackable_FabricR, CanvasTile.TileTypes.Upper_Tackable_FabricR
                TC = "FabricR"

            Case CanvasTile.TileTypes.Lower_Power_Data_FabricR, CanvasTile.TileTypes.Lower_Power_Credenza_Height_FabricR,
            CanvasTile.TileTypes.Upper_Power_Data_fabricR
                TC = "FabricR_PD"

            Case CanvasTile.TileTypes.OffModule_Fabric
                TC = "Fabric_OffMD"
            Case CanvasTile.TileTypes.OffModule_FabricR
                TC = "FabricR_OffMD"


            Case CanvasTile.TileTypes.Full_Height_Tackable_Fabric, CanvasTile.TileTypes.Floor_Full_Height_Tackable_Fabric,
            CanvasTile.TileTypes.Floor_Lower_Tackable_Fabric,
            CanvasTile.TileTypes.Lower_Tackable_Fabric, CanvasTile.TileTypes.Upper_Tackable_Fabric
                TC = "Fabric"

            Case CanvasTile.TileTypes.Lower_Painted, CanvasTile.TileTypes.Upper_Painted         'painted
                TC = "Painted"

            Case CanvasTile.TileTypes.Lower_Power_Data_Painted, CanvasTile.TileTypes.Lower_Power_Credenza_Height_Painted
                TC = "Painted-PD"

            Case CanvasTile.TileTypes.OffModule_Painted                          'painted
                TC = "Painted_OffMD"

            Case CanvasTile.TileTypes.Rail                          'rail tile
                TC = "Rail"
            Case CanvasTile.TileTypes.Monitor_Arm
                TC = "Monitor_Arm"
            Case CanvasTile.TileTypes.Monitor_Arm_Kit
                TC = "Monitor_Arm_Kit"
            Case CanvasTile.TileTypes.Lower_Open, CanvasTile.TileTypes.Upper_Open
                TC = "Open"

            Case CanvasTile.TileTypes.Upper_Window, CanvasTile.TileTypes.Upper_Window_Custom
                TC = "Window"
            Case CanvasTile.TileTypes.Full_Height_Laminate, CanvasTile.TileTypes.Floor_Full_Height_Laminate,
            CanvasTile.TileTypes.Floor_Lower_Laminate,
            CanvasTile.TileTypes.Lower_Laminate, CanvasTile.TileTypes.Upper_Laminate
                TC = "Laminate"

        End Select

        ' A String that is Nothing works with & concatenation but throws on member calls such as
        ' Length, so callers should test the result before using it that way.
        Return TC

    End Function
    ''' <summary>
    ''' Puts a tile slot back into its unplaced state so FindAvailableTileIndex can reuse it. It
    ''' hides the control and parks both its current and its placed coordinates at 32000, and sets
    ''' levels to -1 and locations to NoLocation. It also empties the part number, picture and
    ''' option strings and sets every enum field to NA.
    ''' </summary>
    Sub ClearTile(Index As Integer)

        With cTile(Index)

            ' The control is hidden before BringToFront, so raising it in the z-order has no
            ' visible effect.
            .Visible = False
            .BringToFront()
            .StackOnLevel = 0
            .Enabled = True
            ' Type NA is outside the types that CheckForStrays and FindPartNumber_Tile act on, so
            ' a cleared slot is skipped by the first and gets "" from the second.
            .Type = CanvasTile.TileTypes.NA
            .TileHeight = CanvasTile.TileHeights.TH_11
            ' 32000 keeps the hidden control far outside the canvas area, and PlacedLeft and
            ' PlacedTop get the same value so both positions agree.
            .Left = 32000
            .Top = 32000
            .Level = -1
            .PanelLocation = DragButton.PBDragButton.PanelLocations.NoLocation
            .PartNumber = ""
            .Picture = Nothing
            .PlacedLeft = 32000
            .PlacedTop = 32000
            .PlacedLevel = -1
            .PlacedLocation = DragButton.PBDragButton.PanelLocations.NoLocation
            .Place_Type = CanvasTile.TileTypes.NA
            .Placeable = DragButton.PBDragButton.PlacementConstants.NA
            .GTable_Counter = 0
            .TileON_Counter = 0
            ' The option level array is dropped here; IncompleteOptions builds it again with
            ' ReDim, and the counters above go back to zero to match.
            .TileON_Level = Nothing
            .TileOptionDescriptions = ""
            .TileOptions = ""
            .Complete = False
            ' Placed False is the flag that FindAvailableTileIndex and CheckIfTilesPlaced test, so
            ' this line is what makes the slot free again.
            .Placed = False
            .Position = CanvasTile.TilePosition.NA
            .PowerDataCutout = CanvasTile.PowerDataCutouts.NA
            .TileTypeCode = CanvasTile.TileTypeCodes.NA
            .SurfaceMaterial = CanvasTile.TileSurfaceMaterial.NA

        End With

    End Sub
    ''' <summary>
    ''' Replaces an item's option data with a single placeholder row. With ISFrame it targets
    ''' cPanel(Index), either its top cap or its frame options; otherwise it targets cTile(Index).
    ''' Each ReDim has upper bound 1 without Preserve, so earlier option data is discarded and only
    ''' row (1,1) is filled, with the counters set to 1 to match.
    ''' </summary>
    Sub IncompleteOptions(Index As Integer, Optional ISFrame As Boolean = False, Optional Topcap As Boolean = False)

        If ISFrame = True Then
            With cPanel(Index)

                If Topcap = True Then

                    .TopTrimON_Counter = 1
                    .TopTrim_Gtable_Counter = 1
                    ' The doubled quote inside the literal is one inch mark, so the text ends with
                    ' the frameTopCap name followed by 36"w.
                    .TopTrimOption.PD = "Top cap - " & .frameTopCap.ToString & " 36""w"
                    ' The top cap branch leaves Complete unchanged, unlike the frame and tile
                    ' branches below.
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
                    .FrameON_Level(1) = 1

                    ' The choice reads cPanel(0)'s base type, not cPanel(Index), so every frame's
                    ' result follows panel 0. With base type X, F or A the frame gets "No Option
                    ' Available" and counts as complete; any other base type marks it incomplete
                    ' with "??".
                    If mDeclare.cPanel(0).BaseTypeOption = cCanvasPanel.BaseTypeOptions.X Or mDeclare.cPanel(0).BaseTypeOption = cCanvasPanel.BaseTypeOptions.F Or mDeclare.cPanel(0).BaseTypeOption = cCanvasPanel.BaseTypeOptions.A Then
                        .sifData.ONs(1, 1) = ""
                        .sifData.ODs(1, 1) = "No Option Available"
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
                ReDim .TileON_Level(1)
                ReDim .sifData.ONs(1, 1)
                ReDim .sifData.ODs(1, 1)
                ReDim .sifData.OGs(1, 1)
                ReDim .sifData.OLs(1, 1)
                .TileON_Level(1) = 1

                ' Acoustical inserts are treated as having no options and are marked complete.
                ' Every other tile type gets the "??" placeholder and stays incomplete until real
                ' options replace it.
                If .Type = CanvasTile.TileTypes.Acoustical_FH_Insert Or .Type = CanvasTile.TileTypes.Acoustical_UZ_Insert Then
                    .sifData.ONs(1, 1) = ""
                    .sifData.ODs(1, 1) = "No OPTIONS Available"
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
    ''' Turns a stored number back into a tile type, using Enum.IsDefined to reject values with no
    ''' matching member. IsDefined throws if the number's type differs from the enum's underlying
    ''' type, so this relies on TileTypes being Integer-based.
    ''' </summary>
    Function ConvertTileType_Num_TT(TypeNumber As Integer) As CanvasTile.TileTypes

        'Find out if the number is defined in TileTypes
        If Not [Enum].IsDefined(GetType(CanvasTile.TileTypes), TypeNumber) Then
            ' An undefined number shows a message box and returns NA, so loading stops for user
            ' input and the tile then gets the NA treatment, such as an empty part number.
            MsgBox(TypeNumber & " is not defined.")
            Return CanvasTile.TileTypes.NA
        End If

        'returns the number as the matching TileType
        Return CType(TypeNumber, CanvasTile.TileTypes)

    End Function
End Module
