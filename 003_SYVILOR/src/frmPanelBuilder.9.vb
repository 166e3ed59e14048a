' Checks where tiles dragged onto a panel-frame drawing may be placed, and prepares a tile when a
' drag starts. TileMouseDown sets up a slot in the shared cTile array, starts dragging, and for
' open or window tiles records the tile on the other face. The Check functions each judge one
' family of tile types. They compare a tile's Top and Bottom with the shared Tile_Level0 to
' Tile_Level7 marks, usually with a 3-pixel tolerance, and with the type and height of cPanel(0)
' and, for stacking, cPanel(1). Most of them return True for types outside their own family, so
' each one rejects only tiles it governs. FindTile_OppositeSide_Idx and CheckIfTileOverTile scan
' slots 0 to 18 against placed tiles, and 100 means no slot; failures show a reason through
' Status_Text_Icon.
Imports DragButton

Partial Public Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Starts a drag of the tile in slot Index. TP and TH are applied only when TileEvent is False;
    ''' when it is True, the slot's existing type and height are kept.
    ''' </summary>
    Private Sub TileMouseDown(ByVal Index As Short, ByVal TP As CanvasTile.TileTypes, ByVal TH As CanvasTile.TileHeights, _
                                  ByVal e As System.Windows.Forms.MouseEventArgs, ByVal TileEvent As Boolean)

        'mouseDown
        Dim dblp As CanvasTile

        ' Index 100 is the same value FindTile_OppositeSide_Idx returns for "no tile", so it is
        ' refused here and Dragging stays False.
        If Index = 100 Then
            MsgBox("Run out of index.", MsgBoxStyle.Information, "ProjectPanel for Canvas")
            Dragging = False

        Else

            Dragging = True
            ' The pointer position inside the tile is stored negated, giving the tile-relative
            ' grab offset as mouseX and mouseY.
            mouseX = -e.X
            mouseY = -e.Y

            dblp = cTile(Index)

            ' When TileEvent is False the slot is configured from the parameters and made visible.
            ' An existing tile keeps its settings, and only open and window types look up a
            ' partner tile.
            If TileEvent = False Then
                dblp.Type = TP
                dblp.Index = Index
                dblp.TileHeight = TH
                dblp.Visible = True
            Else
                ' Only these four single-face open or window types get a BackTileIndex. It is the
                ' first placed tile that overlaps vertically, or 100 when none does.
                If dblp.Type = CanvasTile.TileTypes.Lower_Open Or dblp.Type = CanvasTile.TileTypes.Upper_Open Or dblp.Type = CanvasTile.TileTypes.Upper_Window Or dblp.Type = CanvasTile.TileTypes.Upper_Window_Custom Then
                    BackTileIndex = FindTile_OppositeSide_Idx(Index)
                End If
            End If


            ' Raising the tile keeps it drawn above the other tiles while it is dragged.
            dblp.BringToFront()

            If TileEvent = False Then
                ' Fabric-tagged tiles take the colour currently shown in picStatusBarColor.
                ' ACADColor is then derived from that colour through cColor.FindACAD_Color, so the
                ' two always change together here.
                If dblp.Tag.ToString = "Fabric" Then
                    cTile(Index).ButtonColor = picStatusBarColor.BackColor
                    cTile(Index).ACADColor = cColor.FindACAD_Color(cTile(Index).ButtonColor)
                End If


            End If

            ' Clears only the local reference; the tile remains in cTile.
            dblp = Nothing

        End If
    End Sub

    ''' <summary>
    ''' Returns the first placed slot, scanning 0 to 18, whose vertical span overlaps tile Index, or
    ''' 100 if none does. Only Top and Height are compared, so a tile anywhere across the width can
    ''' match.
    ''' </summary>
    Public Function FindTile_OppositeSide_Idx(ByVal Index As Short) As Integer
        'This function will return the opposite facing tile from a double face tile ie lower open to upper open.

        Dim i As Integer
        Dim _fTop As Integer
        Dim _fBot As Integer

        Dim _sTop As Integer
        Dim _sBot As Integer

        For i = 0 To 18
            If Not (i = Index) Then
                ' Unplaced slots are ignored, so a tile that is only being dragged never counts as
                ' the opposite side.
                If cTile(i).Placed Then
                    _fTop = cTile(Index).Top
                    _fBot = cTile(Index).Top + cTile(Index).Height
                    _sTop = cTile(i).Top
                    _sBot = cTile(i).Top + cTile(i).Height
                    ' Each test allows a 3-pixel margin. For example, a moving tile at Top 100,
                    ' Height 50 (bottom 150) and a placed tile at 120 to 160 fail the first two
                    ' tests. They pass the third, since 150 >= 123 and 150 <= 160.
                    If _fTop <= _sBot - 3 And _fBot >= _sBot Then
                        'The Bottom of the Top tile is within moving tile
                        Return i
                    ElseIf _fTop >= _sTop And _fBot <= _sBot Then
                        'Moving tile is within the boundry of Top tile
                        Return i
                    ElseIf _fBot >= _sTop + 3 And _fBot <= _sBot Then
                        'Top of the moving tile is in the Top Tile
                        Return i
                    End If
                End If
            End If
        Next
        ' 100 is the "not found" value that TileMouseDown and CheckGlassTilePlacement test for.
        Return 100
    End Function

    ''' <summary>
    ''' Marks tile Index as not placed at level 0 and blanks the two status panes used for placement
    ''' messages. StatusBar must have at least three items.
    ''' </summary>
    Private Sub PlaceResultFalse(ByVal Index As Integer)

        cTile(Index).PanelLocation = PBDragButton.PanelLocations.plNotPlaced
        cTile(Index).Level = 0

        'Clear text
        StatusBar.Items(1).Text = ""
        StatusBar.Items(2).Text = ""

    End Sub

    ''' <summary>
    ''' Maps a tile's Top to a level from 1 to 7, or 0 when it is outside every band. The bands only
    ''' match when Tile_Level0 &gt; Tile_Level1 &gt; ... &gt; Tile_Level7, so the levels rise up the
    ''' screen.
    ''' </summary>
    Public Function CheckTileLevel(ByVal tileTop As Integer) As Short
        ' Level 1's band reaches 3 pixels below Tile_Level1, and the overlap with level 2's band
        ' [Tile_Level2-3, Tile_Level1) is settled by order. With Level0=300, Level1=250 and
        ' Level2=200, Top 248 gives 1, Top 245 gives 2, and Top 298 gives 0.
        If tileTop >= Tile_Level1 - 3 And tileTop < Tile_Level0 - 3 Then
            Return 1
        ElseIf tileTop >= Tile_Level2 - 3 And tileTop < Tile_Level1 Then
            Return 2
        ElseIf tileTop >= Tile_Level3 - 3 And tileTop < Tile_Level2 Then
            Return 3
        ElseIf tileTop >= Tile_Level4 - 3 And tileTop < Tile_Level3 Then
            Return 4
        ElseIf tileTop >= Tile_Level5 - 3 And tileTop < Tile_Level4 Then
            Return 5
        ElseIf tileTop >= Tile_Level6 - 3 And tileTop < Tile_Level5 Then
            Return 6
        ElseIf tileTop >= Tile_Level7 - 3 And tileTop < Tile_Level6 Then
            Return 7
        Else
            ' Reached for any Top at or below Tile_Level0-3, or above Tile_Level7-3.
            Return 0
        End If
    End Function
    ''' <summary>
    ''' Validates floor-standing full-height tiles. They need a cPanel(0) of type FT110 with
    ''' BaseTypeOption X, a tile height paired with the panel height, and a Top between the frame
    ''' top and a level mark. Every other tile type returns True.
    ''' </summary>
    Private Function CheckTo_the_Floor_FullHeightTile(ByVal i As Integer) As Boolean
        'Does not have a base type. Is Full height 
        Dim dblp As CanvasTile
        Dim tileY As Integer
        ' The message is set before the type test, so it appears for every tile passed in.
        Status_Text_Icon("Tile is designed to be used on frame with no base covers", Nothing)
        ' tileY is the top of Outsidepanel(0) offset by pnlType.Top. A valid tile's Top must lie
        ' strictly below it.
        tileY = Outsidepanel(0).Top + pnlType.Top
        dblp = cTile(i)
        If dblp.Type = CanvasTile.TileTypes.Floor_Full_Height_Laminate Or dblp.Type = CanvasTile.TileTypes.Floor_Full_Height_Tackable_Fabric _
            Or dblp.Type = CanvasTile.TileTypes.Floor_Full_Height_Tackable_FabricR Or dblp.Type = CanvasTile.TileTypes.Floor_Full_Height_Veneer Then
            ' Any floor full-height tile on a frame that is not FT110 with base option X is
            ' rejected.
            If cPanel(0).Type = cCanvasPanel.PanelTypes.FT110 And cPanel(0).BaseTypeOption = cCanvasPanel.BaseTypeOptions.X Then
                ' Tile and panel heights must match exactly (42, 46, 53, 57, 68). The upper limit
                ' on Top moves from Tile_Level3 to Tile_Level4 to Tile_Level5 as the height grows.
                Select Case dblp.TileHeight
                    Case CanvasTile.TileHeights.TH_42

                        If cPanel(0).pHeight = cCanvasPanel.PanelHeights.PH_42 Then
                            If dblp.Top < Tile_Level3 And dblp.Top > tileY Then
                                Return True
                            Else
                                Return False
                            End If
                        Else
                            Return False
                        End If

                    Case CanvasTile.TileHeights.TH_46
                        If cPanel(0).pHeight = cCanvasPanel.PanelHeights.PH_46 Then
                            If dblp.Top < Tile_Level3 And dblp.Top > tileY Then
                                Return True
                            Else
                                Return False
                            End If
                        Else
                            Return False
                        End If
                    Case CanvasTile.TileHeights.TH_53
                        If cPanel(0).pHeight = cCanvasPanel.PanelHeights.PH_53 Then
                            If dblp.Top < Tile_Level4 And dblp.Top > tileY Then
                                Return True
                            Else
                                Return False
                            End If
                        Else
                            Return False
                        End If
                    Case CanvasTile.TileHeights.TH_57
                        If cPanel(0).pHeight = cCanvasPanel.PanelHeights.PH_57 Then
                            If dblp.Top < Tile_Level4 And dblp.Top > tileY Then
                                Return True
                            Else
                                Return False
                            End If
                        Else
                            Return False
                        End If
                    Case CanvasTile.TileHeights.TH_68
                        If cPanel(0).pHeight = cCanvasPanel.PanelHeights.PH_68 Then
                            If dblp.Top < Tile_Level5 And dblp.Top > tileY Then
                                Return True
                            Else
                                Return False
                            End If
                        Else
                            Return False
                        End If
                    Case Else
                        Return False
                End Select
            Else
                Return False
            End If
        Else
            ' Tile types outside the floor full-height family are not judged here.
            Return True
        End If

    End Function
    ''' <summary>
    ''' Validates full-height tiles. Each tile height has one panel height: 37 with 42, 41 with 46,
    ''' 48 with 53, 52 with 57, and 63 with 68. Other tile heights fail, and tile types outside the
    ''' family pass.
    ''' </summary>
    Private Function CheckFullHeightTile(ByVal I As Integer) As Boolean
        ' pt13x17
        Dim dblp As CanvasTile
        Dim tileY As Integer

        ' tileY is the top of Outsidepanel(0) offset by pnlType.Top; here the tile's Top must be
        ' above it.
        tileY = Outsidepanel(0).Top + pnlType.Top
        dblp = cTile(I)
        If dblp.Type = CanvasTile.TileTypes.Full_Height_Veneer Or dblp.Type = CanvasTile.TileTypes.Full_Height_Tackable_Fabric _
            Or dblp.Type = CanvasTile.TileTypes.Full_Height_Laminate Or dblp.Type = CanvasTile.TileTypes.Full_Height_Tackable_FabricR Then
            Select Case cTile(I).TileHeight
                Case CanvasTile.TileHeights.TH_37

                    If cPanel(0).pHeight = cCanvasPanel.PanelHeights.PH_42 Then
                        ' And binds tighter than Or, so this reads (Top < Tile_Level2 And Top <
                        ' tileY) Or Level = 3. A tile already at level 3 passes whatever its Top
                        ' is.
                        If dblp.Top < Tile_Level2 And dblp.Top < tileY Or dblp.Level = 3 Then
                            Return True
                        Else
                            Return False
                        End If
                    Else
                        Return False
                    End If

                Case CanvasTile.TileHeights.TH_41
                    If cPanel(0).pHeight = cCanvasPanel.PanelHeights.PH_46 Then
                        If dblp.Top < Tile_Level2 And dblp.Top < tileY Or dblp.Level = 3 Then
                            Return True
                        Else
                            Return False
                        End If
                    Else
                        Return False
                    End If
                Case CanvasTile.TileHeights.TH_48
                    If cPanel(0).pHeight = cCanvasPanel.PanelHeights.PH_53 Then
                        ' For the taller panels the level mark and the accepted Level rise
                        ' together: Tile_Level3 with level 4 here, and Tile_Level4 with level 5
                        ' for 63.
                        If dblp.Top < Tile_Level3 And dblp.Top < tileY Or dblp.Level = 4 Then
                            Return True
                        Else
                            Return False
                        End If
                    Else
                        Return False
                    End If
                Case CanvasTile.TileHeights.TH_52
                    If cPanel(0).pHeight = cCanvasPanel.PanelHeights.PH_57 Then
                        If dblp.Top < Tile_Level3 And dblp.Top < tileY Or dblp.Level = 4 Then
                            Return True
                        Else
                            Return False
                        End If
                    Else
                        Return False
                    End If
                Case CanvasTile.TileHeights.TH_63
                    If cPanel(0).pHeight = cCanvasPanel.PanelHeights.PH_68 Then
                        If dblp.Top < Tile_Level4 And dblp.Top < tileY Or dblp.Level = 5 Then
                            Return True
                        Else
                            Return False
                        End If
                    Else
                        Return False
                    End If
                Case Else
                    Return False
            End Select
        Else
            ' Tile types outside the full-height family are accepted unchanged.
            Return True
        End If
        'tile ret to ground
        '11 Veneer Tackable
        '15 tackable Tackable
        '19 veneer
        '23 tackable
        '43 veneer
        '47 Laminate
        '51 Tackable Fabric
        '55 Tackable fabricr
        '74 Veneer
        '78 Tackable fabric
        '71 laminate
        '89 tackable fabricR
    End Function

    ''' <summary>
    ''' Validates floor-standing lower tiles. It needs an FT110 frame with base option X and a Top
    ''' inside the bottom band for the tile's height; other tile types return True.
    ''' </summary>
    Private Function CheckTo_the_Floor_LowerTile(ByVal i As Integer) As Boolean
        'Does not have a base type. Is a short frame 
        Dim dblp As CanvasTile
        Dim tileY As Integer
        '19 model 22/24
        '27 model 33/35
        'Open and Window will be handled in there own method

        Status_Text_Icon("Tile is designed to be used in the lowest position on frame with no base covers.", Nothing)
        tileY = Outsidepanel(0).Top + pnlType.Top

        dblp = cTile(i)

        ' Only the four floor-lower types are judged; the message above is shown whatever the
        ' type.
        If dblp.Type = CanvasTile.TileTypes.Floor_Lower_Laminate Or dblp.Type = CanvasTile.TileTypes.Floor_Lower_Tackable_Fabric _
    Or dblp.Type = CanvasTile.TileTypes.Floor_Lower_Tackable_FabricR Or dblp.Type = CanvasTile.TileTypes.Floor_Lower_Veneer Then
            If cPanel(0).Type = cCanvasPanel.PanelTypes.FT110 And cPanel(0).BaseTypeOption = cCanvasPanel.BaseTypeOptions.X Then
                Select Case dblp.TileHeight
                    Case CanvasTile.TileHeights.TH_24
                        ' A 24 tile's Top must be strictly between Tile_Level1-3 and Tile_Level0,
                        ' so it stays within the lowest level band.
                        If dblp.Top < Tile_Level0 And dblp.Top > Tile_Level1 - 3 Then
                            Return True
                        Else
                            Return False
                        End If

                    Case CanvasTile.TileHeights.TH_35
                        ' A 35 tile may start higher, anywhere strictly between Tile_Level2-3 and
                        ' Tile_Level0.
                        If dblp.Top < Tile_Level0 And dblp.Top > Tile_Level2 - 3 Then
                            Return True
                        Else
                            Return False
                        End If
                    Case Else
                        Return False
                End Select
            Else
                Return False
            End If
        Else
            ' Any other tile type passes this check.
            Return True
        End If

    End Function

    ''' <summary>
    ''' Validates ordinary lower tiles by height band, and veneer matched sets by panel height. All
    ''' other types return True.
    ''' </summary>
    Private Function CheckLowerTile(ByVal i As Integer) As Boolean

        Dim dblp As CanvasTile
        Dim tileY As Integer

        tileY = Outsidepanel(0).Top + pnlType.Top

        dblp = cTile(i)


        If dblp.Type = CanvasTile.TileTypes.Lower_Laminate Or dblp.Type = CanvasTile.TileTypes.Lower_Tackable_Fabric Or _
        dblp.Type = CanvasTile.TileTypes.Lower_Tackable_FabricR Or dblp.Type = CanvasTile.TileTypes.Lower_Veneer _
        Or dblp.Type = CanvasTile.TileTypes.Lower_Painted Or dblp.Type = CanvasTile.TileTypes.Lower_Debossed _
        Or dblp.Type = CanvasTile.TileTypes.Lower_Power_Credenza_Height_Fabric Or dblp.Type = CanvasTile.TileTypes.Lower_Power_Credenza_Height_FabricR _
        Or dblp.Type = CanvasTile.TileTypes.Lower_Power_Credenza_Height_Painted Or dblp.Type = CanvasTile.TileTypes.Lower_Power_Data_Fabric _
        Or dblp.Type = CanvasTile.TileTypes.Lower_Power_Data_FabricR Or dblp.Type = CanvasTile.TileTypes.Lower_Power_Data_Painted Then

            Status_Text_Icon("The Lower tile is used in the bottom portion of a base frame. The.", Nothing)

            Select Case dblp.TileHeight
                Case CanvasTile.TileHeights.TH_19
                    ' Bands are open at the top edge and closed at the bottom edge. A 19 tile sits
                    ' in (Tile_Level1-3, Tile_Level0], an 11 tile in (Tile_Level2-3,
                    ' Tile_Level1-3], and a 30 tile covers both, (Tile_Level2-3, Tile_Level0].
                    If dblp.Top <= Tile_Level0 And dblp.Top > Tile_Level1 - 3 Then
                        Return True
                    Else
                        Return False
                    End If

                Case CanvasTile.TileHeights.TH_11
                    If dblp.Top <= Tile_Level1 - 3 And dblp.Top > Tile_Level2 - 3 Then
                        Return True
                    Else
                        Return False
                    End If

                Case CanvasTile.TileHeights.TH_30
                    If dblp.Top <= Tile_Level0 And dblp.Top > Tile_Level2 - 3 Then
                        Return True
                    Else
                        Return False
                    End If


                ' Lower tiles of any other height are rejected.
                Case Else
                    Return False
            End Select
        ElseIf dblp.Type = CanvasTile.TileTypes.Veneer_Matched_Set Then
            ' A veneer matched set needs the tile height for the panel (41 with 46, 52 with 57, 63
            ' with 68). Its Top must be between the frame top tileY and 3 pixels above the level
            ' mark for that height.
            Select Case cPanel(0).pHeight

                Case cCanvasPanel.PanelHeights.PH_46
                    If dblp.TileHeight = CanvasTile.TileHeights.TH_41 Then
                        If dblp.Top >= tileY And dblp.Top <= Tile_Level2 - 3 Then
                            Return True

                        Else
                            Return False
                        End If
                    Else
                        Return False
                    End If


                Case cCanvasPanel.PanelHeights.PH_57
                    If dblp.TileHeight = CanvasTile.TileHeights.TH_52 Then
                        If dblp.Top >= tileY And dblp.Top <= Tile_Level3 - 3 Then
                            Return True

                        Else
                            Return False
                        End If
                    Else
                        Return False
                    End If


                Case cCanvasPanel.PanelHeights.PH_68
                    If dblp.TileHeight = CanvasTile.TileHeights.TH_63 Then
                        If dblp.Top >= tileY And dblp.Top <= Tile_Level4 - 3 Then
                            Return True

                        Else
                            Return False
                        End If
                    Else
                        Return False
                    End If

                Case Else
                    Return False
            End Select
        Else
            ' Types handled by neither branch pass.
            Return True
        End If


    End Function


    ''' <summary>
    ''' Rejects the tile when cPanel(0) is hidden or is an FT118. When a stack-on panel of type
    ''' FT187, FT113 or FT114 is present, the tile's Top may not be 3 or more pixels above the
    ''' outside panel below it.
    ''' </summary>
    Private Function CheckTilePlacement(ByVal Index As Integer) As Boolean
        'Will check heights
        'if Modesty panel then return checkModestyPlacement
        'if Modesty on frame stackon count > 1
        'if highter then adjust needed amount else adjust needed amont
        If cPanel(0).Visible = True Then
            If cPanel(0).Type = cCanvasPanel.PanelTypes.FT118 Then
                'this is the modest panel
                'need new placement cal for that one
                Return False
            End If
            ' StackOnCount picks the top stacked panel cPanel(cnt). Its outline is
            ' Outsidepanel(cnt - 1), one slot lower in that array.
            Dim cnt As Integer = cPanel(0).StackOnCount

            If cnt > 0 Then

                If cPanel(cnt).Type = cCanvasPanel.PanelTypes.FT187 Or cPanel(cnt).Type = cCanvasPanel.PanelTypes.FT113 _
                Or cPanel(cnt).Type = cCanvasPanel.PanelTypes.FT114 Then
                    ' With topOfPanel 120, Top 117 gives 117 <= 117 and is rejected, while Top 118
                    ' is accepted.
                    Dim topOfPanel As Integer = Outsidepanel(cnt - 1).Top + panelTop

                    If cTile(Index).Top <= topOfPanel - 3 Then
                        Return False
                    Else
                        Return True
                    End If
                Else
                    ' Other stacked panel types add no position limit.
                    Return True
                End If
            Else
                'The stack on count is zero.
                Return True
            End If
        Else
            'landing outside frame permitor
            Return False
        End If
    End Function

    ''' <summary>
    ''' Returns True if tile Index overlaps any other placed tile in slots 0 to 18. Vertical overlap
    ''' allows 3 pixels of tolerance, but horizontal edges count even when they only touch.
    ''' </summary>
    Private Function CheckIfTileOverTile(ByVal Index As Integer) As Boolean

        Dim i As Integer = 0
        Dim oFL As Integer
        Dim oFT As Integer
        Dim oFR As Integer
        Dim oFB As Integer

        Dim mFL As Integer
        Dim mFR As Integer
        Dim mFT As Integer
        Dim mFB As Integer

        Do Until i > 18
            If Not (i = Index) Then

                ' Unplaced slots, including tiles still on the palette, never block placement.
                If cTile(i).Placed = True Then
                    oFL = cTile(i).Left
                    oFR = cTile(i).Left + cTile(i).Width
                    oFT = cTile(i).Top
                    oFB = cTile(i).Top + cTile(i).Height

                    mFL = cTile(Index).Left
                    mFR = cTile(Index).Left + cTile(Index).Width
                    mFT = cTile(Index).Top
                    mFB = cTile(Index).Top + cTile(Index).Height

                    ' Example: placed tile at Top 100, Height 50 (bottom 150). A moving tile at
                    ' Top 148 with bottom 198 fails all three vertical tests, but at Top 147 the
                    ' first test holds and the horizontal tests then decide.
                    If mFT >= oFT And mFT <= oFB - 3 Then
                        'Top of moving tile is between the top of placed tile and 3 pixels above the bottom
                        'Moving tile is too far on top of placed tile 
                        If mFL >= oFL And mFL <= oFR Then
                            'left of moving tile is an intersection 
                            'Moving placed tile are olverlapping
                            Return True
                        ElseIf mFR <= oFR And mFR >= oFL Then
                            'Right of moving tile is an intersection
                            'Moving placed tile are overlapping
                            Return True
                        ElseIf mFL <= oFL And mFR >= oFR Then
                            'moving tile spans the placed tile
                            Return True
                        End If
                        'end of overlapping section for 1st intersection
                    ElseIf mFB >= oFT + 3 And mFB <= oFB Then

                        ' Same three horizontal tests as above, applied when the moving tile's
                        ' bottom edge lies inside the placed tile.
                        If mFL >= oFL And mFL <= oFR Then
                            'left of moving tile is an intersection 
                            'Moving placed tile are olverlapping
                            Return True
                        ElseIf mFR <= oFR And mFR >= oFL Then
                            'Right of moving tile is an intersection
                            'Moving placed tile are overlapping
                            Return True
                        ElseIf mFL <= oFL And mFR >= oFR Then
                            'moving tile spans the placed tile
                            Return True
                        End If
                    ElseIf mFT <= oFT And mFB >= oFB Then
                        'moving tile is over the placed Tile
                        If mFL >= oFL And mFL <= oFR Then
                            'left of moving tile is an intersection 
                            'Moving placed tile are olverlapping
                            Return True
                        ElseIf mFR <= oFR And mFR >= oFL Then
                            'Right of moving tile is an intersection
                            'Moving placed tile are overlapping
                            Return True
                        ElseIf mFL <= oFL And mFR >= oFR Then
                            'moving tile spans the placed tile
                            Return True
                        End If
                    End If
                End If
            End If

            i = i + 1
        Loop


        ' No placed tile overlapped, so the position is free.
        Return False

    End Function

    ''' <summary>
    ''' Validates open and window tiles against the frame's right edge and against any tile on the
    ''' opposite face. Other tile types return True.
    ''' </summary>
    Private Function CheckGlassTilePlacement(ByVal index As Integer) As Boolean
        'Gets the other side tile index  then check is right now
        'Checks the visible status of cpanel(0) for windows, doors and returns true then
        'Checks to see if panel is opaque.
        'Does the OtherSide Tile Index Exist?
        'Is this a tile who cares if not needed
        'Which side is it on?
        'Does it fit in intended location? (if not CP can be wrong location of tile missing from other side)
        Dim i As Integer
        Dim oTi As Integer
        Dim ti As Integer

        ' The opposite-side lookup runs for every type and matches on vertical overlap only, as
        ' described for FindTile_OppositeSide_Idx.
        i = FindTile_OppositeSide_Idx(CShort(index))
        Select Case cTile(index).Type
            Case CanvasTile.TileTypes.Lower_Open, CanvasTile.TileTypes.Upper_Open, CanvasTile.TileTypes.Upper_Window, CanvasTile.TileTypes.Upper_Window_Custom
                'upper or lower

                oTi = Outsidepanel(0).Top + Outsidepanel(0).Height + panelTop
                ti = oTi - CInt(cPanel(0).pHeight)
                'this is tp side if not then bot

                If cTile(index).Left + cTile(index).Width > Outsidepanel(0).Left + Outsidepanel(0).Width + panelLeft + 3 Then
                    ' Reached when the tile's right edge is more than 3 pixels past the right of
                    ' Outsidepanel(0) plus panelLeft.
                    Status_Text_Icon("Tile cannot be placed on inside frame.", My.Resources.Button_Red)
                    Return False
                End If

                ' An overlapping tile is allowed only if it is one of the four _BK counterparts.
                ' Any other overlapping tile rejects the glazed tile.
                If Not (i = 100) Then
                    Select Case cTile(i).Type
                        Case CanvasTile.TileTypes.Lower_Open_BK, CanvasTile.TileTypes.Upper_Open_BK, CanvasTile.TileTypes.Upper_Window_BK, CanvasTile.TileTypes.Upper_Window_Custom_BK
                            Return True
                        Case Else
                            Status_Text_Icon("Glazed tile cannot placed on the side of another tile.", My.Resources.Button_Red)
                            Return False
                    End Select
                End If

                ' With no tile on the other face, the status text is cleared and placement is
                ' accepted.
                Status_Text_Icon("", Nothing)
                Return True
            Case Else
                Return True
        End Select
    End Function

    ' /////////////////////////////////////////// Start of New structure for placing the canvasTiles
    Private Function CheckWindowOpenTile(ByVal i As Integer) As Boolean
        Dim CheckPanelsPlacement As Integer
        Dim uPanel2Top As Integer
        Dim uPanel2Bot As Integer

        ' The glass check runs first; if it fails, no position checks are made.
        If CheckGlassTilePlacement(i) = True Then


            ' CheckPanelsPlacement is the top cap's top offset by panelTop. The uPanel2 values
            ' bound Outsidepanel(1), the stacked frame's outline.
            CheckPanelsPlacement = OutSideTopcap.Top + panelTop
            uPanel2Top = Outsidepanel(1).Top + panelTop
            uPanel2Bot = Outsidepanel(1).Bottom + panelTop
            Dim dblp As CanvasTile
            dblp = cTile(i)
            'Check if the tile is placed in the right place
            If dblp.Type = CanvasTile.TileTypes.Upper_Open Or dblp.Type = CanvasTile.TileTypes.Upper_Window Or _
                    dblp.Type = CanvasTile.TileTypes.Upper_Window_Custom Then
                ' Upper open and window tiles are judged by cPanel(0)'s height. Paths that reach
                ' End Function without a Return give the Boolean default, False.
                If cPanel(0).pHeight = cCanvasPanel.PanelHeights.PH_57 Then
                    If dblp.TileHeight = CanvasTile.TileHeights.TH_22 Then
                        ' With a visible stacking frame, that frame must be 22 high and the tile
                        ' must start above Tile_Level5-3. Without one, the tile must lie between
                        ' the top cap and 3 pixels below Tile_Level2.
                        If cPanel(1).Visible = True Then
                            'need to have this for the stacked frames up is top of tile 1 down is top of tile 2
                            If cPanel(1).pHeight = cCanvasPanel.PanelHeights.PH_22 Then
                                If dblp.Top < Tile_Level5 - 3 Then
                                    Return True
                                Else
                                    'Not Passed so Show Text
                                    Status_Text_Icon("The Upper open/window tile is used at the top of a base frame or used in a stacking frame.", Nothing)
                                    Return False
                                End If
                            Else
                                Return False
                            End If
                        Else
                            'Base frame not stacked

                            If dblp.Bottom <= Tile_Level2 + 3 And dblp.Top >= CheckPanelsPlacement Then
                                Return True
                            Else
                                Status_Text_Icon("The Upper open/window tile is used at the top of a base frame or used in a stacking frame.", Nothing)
                                Return False
                            End If

                        End If
                    Else
                        Return False
                    End If

                ElseIf cPanel(0).pHeight = cCanvasPanel.PanelHeights.PH_68 Then
                    ' On a 68 frame, a 22 tile follows the 57 rules one level higher: Tile_Level6
                    ' when stacked, Tile_Level3 when not.
                    If dblp.TileHeight = CanvasTile.TileHeights.TH_22 Then
                        If cPanel(1).Visible Then
                            If cPanel(1).pHeight = cCanvasPanel.PanelHeights.PH_22 Then
                                If dblp.Top < Tile_Level6 - 3 Then
                                    Return True
                                Else
                                    Status_Text_Icon("The Upper open/window tile is used at the top of a base frame or used in a stacking frame.", Nothing)
                                    Return False
                                End If
                            Else
                                Return False
                            End If
                        Else

                            If dblp.Bottom <= Tile_Level3 + 3 And dblp.Top >= CheckPanelsPlacement Then
                                Return True
                            Else
                                Status_Text_Icon("The Upper open/window tile is used at the top of a base frame or used in a stacking frame.", Nothing)
                                Return False
                            End If
                        End If
                    Else
                        ' Other tile heights on a 68 frame are allowed only without a stacking
                        ' frame, with Top at or above Tile_Level4-3.
                        If cPanel(1).Visible = False Then
                            If dblp.Top <= Tile_Level4 - 3 Then

                                Return True
                            Else
                                Status_Text_Icon("The Upper open/window tile is used at the top of a base frame or used in a stacking frame.", Nothing)

                                Return False
                            End If
                        Else
                            Return False
                        End If
                    End If
                ElseIf cPanel(0).pHeight = cCanvasPanel.PanelHeights.PH_79 Then
                    ' A 79 frame accepts upper tiles only when nothing is stacked. The tile's
                    ' bottom must be within 3 pixels below Tile_Level4 for height 22 or
                    ' Tile_Level3 otherwise, and its top below the top cap.
                    If cPanel(1).Visible = False Then
                        If dblp.TileHeight = CanvasTile.TileHeights.TH_22 Then
                            If dblp.Bottom <= Tile_Level4 + 3 And dblp.Top >= CheckPanelsPlacement Then
                                Return True
                            Else
                                Status_Text_Icon("The Upper open/window tile is used at the top of a base frame or used in a stacking frame.", Nothing)
                                Return False
                            End If
                        Else
                            If dblp.Bottom <= Tile_Level3 + 3 And dblp.Top >= CheckPanelsPlacement Then
                                Return True
                            Else
                                Status_Text_Icon("The Upper open/window tile is used at the top of a base frame or used in a stacking frame.", Nothing)
                                Return False
                            End If

                        End If
                    Else
                        Return False
                    End If
                Else
                    'Window placement for the others options is here
                    If cPanel(1).Visible = True Then
                        ' For other frame heights the tile must fit inside Outsidepanel(1) of a
                        ' 22-high stacking frame, with 3 pixels of slack at the bottom.
                        If cPanel(1).pHeight = cCanvasPanel.PanelHeights.PH_22 Then

                            If dblp.Bottom <= uPanel2Bot + 3 And dblp.Top >= uPanel2Top Then
                                Return True
                            End If
                        Else
                            Return False
                        End If


                    End If
                End If

            ElseIf dblp.Type = CanvasTile.TileTypes.Lower_Open Then
                ' A lower open tile must start in the lowest band, (Tile_Level1-3, Tile_Level0].
                If dblp.Top <= Tile_Level0 And dblp.Top > Tile_Level1 - 3 Then
                    Return True
                Else
                    Status_Text_Icon("The Lower open tile is used in the bottom portion of a base frame. The.", Nothing)
                    Return False
                End If
            Else
                ' Other glazed types that passed the glass check are accepted here.
                Return True
            End If
            dblp = Nothing
        Else
            Return False
        End If
    End Function

    ''' <summary>
    ''' Validates upper, off-module, rail, monitor arm and upper power/data tiles by tile height and
    ''' cPanel(0) height. Tile types outside this list return True.
    ''' </summary>
    Private Function ChekUpperTile(ByVal i As Integer) As Boolean
        Dim dblp As CanvasTile
        dblp = cTile(i)
        If dblp.Type = CanvasTile.TileTypes.Upper_Debossed Or dblp.Type = CanvasTile.TileTypes.Upper_Laminate _
            Or dblp.Type = CanvasTile.TileTypes.Upper_Open Or dblp.Type = CanvasTile.TileTypes.Upper_Painted _
            Or dblp.Type = CanvasTile.TileTypes.Upper_Tackable_Fabric Or dblp.Type = CanvasTile.TileTypes.Upper_Tackable_FabricR _
            Or dblp.Type = CanvasTile.TileTypes.Upper_Veneer Or dblp.Type = CanvasTile.TileTypes.Upper_Window _
            Or dblp.Type = CanvasTile.TileTypes.Upper_Window_Custom Or dblp.Type = CanvasTile.TileTypes.Upper_Markboard _
            Or dblp.Type = CanvasTile.TileTypes.OffModule_Fabric Or dblp.Type = CanvasTile.TileTypes.OffModule_FabricR _
            Or dblp.Type = CanvasTile.TileTypes.OffModule_Painted Or dblp.Type = CanvasTile.TileTypes.Rail _
            Or dblp.Type = CanvasTile.TileTypes.Monitor_Arm Or dblp.Type = CanvasTile.TileTypes.Monitor_Arm_Kit _
            Or dblp.Type = CanvasTile.TileTypes.Upper_Power_Data_fabric Or dblp.Type = CanvasTile.TileTypes.Upper_Power_Data_fabricR Then

            Status_Text_Icon("The Upper tile is used at the top portion of a base frame or used in a stacking frame.", Nothing)

            Select Case dblp.TileHeight

                ' 22 and 33 tiles have only a bottom limit, 3 pixels below the level mark:
                ' Tile_Level3 on 42 frames, Tile_Level4 on 53 frames, and Tile_Level2 on any other
                ' height.
                Case CanvasTile.TileHeights.TH_22, CanvasTile.TileHeights.TH_33
                    If cPanel(0).pHeight = cCanvasPanel.PanelHeights.PH_42 Then

                        If dblp.Bottom <= Tile_Level3 + 3 Then

                            Return True
                        Else


                            Return False
                        End If
                    ElseIf cPanel(0).pHeight = cCanvasPanel.PanelHeights.PH_53 Then
                        If dblp.Bottom <= Tile_Level4 + 3 Then

                            Return True
                        Else

                            Return False
                        End If
                    Else
                        If dblp.Bottom <= Tile_Level2 + 3 Then

                            Return True
                        Else

                            Return False
                        End If

                    End If

                Case CanvasTile.TileHeights.TH_11
                    If cPanel(0).pHeight = cCanvasPanel.PanelHeights.PH_42 Then
                        If dblp.Top < Tile_Level3 And dblp.Bottom <= Tile_Level3 + 3 Then
                            Return True
                        Else

                            Return False
                        End If
                    ElseIf cPanel(0).pHeight = cCanvasPanel.PanelHeights.PH_53 Then
                        ' On a 53 frame an 11 tile passes either inside the band from
                        ' Tile_Level3-3 down to Tile_Level2+3, or anywhere above Tile_Level4-3.
                        If dblp.Top >= Tile_Level3 - 3 And dblp.Bottom <= Tile_Level2 + 3 Then

                            Return True

                        ElseIf dblp.Top < Tile_Level4 - 3 Then
                            Return True
                        Else

                            Return False
                        End If
                    Else

                        If dblp.Top < Tile_Level2 - 3 Then
                            Return True
                        Else

                            Return False
                        End If

                    End If

                ' 7 tiles are accepted only on 42 and 53 frames, with their top above the level
                ' mark and bottom at most 3 pixels below it.
                Case CanvasTile.TileHeights.TH_7
                    If cPanel(0).pHeight = cCanvasPanel.PanelHeights.PH_42 Then
                        If dblp.Top < Tile_Level2 And dblp.Bottom <= Tile_Level2 + 3 Then
                            Return True
                        Else

                            Return False
                        End If
                    ElseIf cPanel(0).pHeight = cCanvasPanel.PanelHeights.PH_53 Then
                        If dblp.Top < Tile_Level3 And dblp.Bottom <= Tile_Level3 + 3 Then
                            Return True
                        Else

                            Return False
                        End If
                    Else

                        Return False
                    End If

                Case CanvasTile.TileHeights.TH_18

                    ' 18 tiles are accepted only on 53 frames.
                    If cPanel(0).pHeight = cCanvasPanel.PanelHeights.PH_53 Then
                        If dblp.Top <= Tile_Level3 + 3 And dblp.Bottom <= Tile_Level2 + 3 Then

                            Return True
                        Else

                            Return False
                        End If
                    Else

                        Return False
                    End If


                ' Upper tiles of any other height are rejected.
                Case Else
                    ' the portion was added for the offctr_inserts
                    Return False
            End Select
        Else
            ' Tile types outside the upper list pass.
            Return True
        End If


    End Function

    ''' <summary>
    ''' Validates acoustical inserts. A full-height insert needs a tile height equal to the panel
    ''' height (46, 57 or 68) and a Top between the outside panel top and 3 pixels below the
    ''' matching level mark.
    ''' </summary>
    Private Function CheckAcousticalInsert(ByVal i As Integer) As Boolean
        Dim dblp As CanvasTile
        dblp = cTile(i)
        Dim byP As Integer
        If dblp.Type = CanvasTile.TileTypes.Acoustical_FH_Insert Then
            ' byP is the top of Outsidepanel(0) offset by panelTop, the highest Top accepted.
            byP = Outsidepanel(0).Top + panelTop
            Select Case cPanel(0).pHeight
                Case cCanvasPanel.PanelHeights.PH_46
                    ' The height is read through mDeclare.cTile(i), while the position is read
                    ' from dblp.
                    If mDeclare.cTile(i).TileHeight = CanvasTile.TileHeights.TH_46 Then
                        If dblp.Top >= byP And dblp.Top <= Tile_Level3 + 3 Then
                            Return True

                        Else
                            Return False
                        End If
                    Else
                        Return False
                    End If


                Case cCanvasPanel.PanelHeights.PH_57
                    If mDeclare.cTile(i).TileHeight = CanvasTile.TileHeights.TH_57 Then
                        If dblp.Top >= byP And dblp.Top <= Tile_Level4 + 3 Then
                            Return True
                        Else
                            Return False
                        End If
                    Else
                        Return False
                    End If


                Case cCanvasPanel.PanelHeights.PH_68
                    If mDeclare.cTile(i).TileHeight = CanvasTile.TileHeights.TH_68 Then
                        If dblp.Top >= byP And dblp.Top <= Tile_Level5 + 3 Then
                            Return True

                        Else
                            Return False
                        End If
                    Else
                        Return False
                    End If

                Case Else
                    Return False
            End Select
        ElseIf dblp.Type = CanvasTile.TileTypes.Acoustical_UZ_Insert Then
            'can be placed on any full height panel or stacked panel
            Return True

        Else
            ' UZ inserts and all other types are accepted without a position check.
            Return True
        End If
    End Function

End Class
