' Handles tile dragging on the panel canvas: placement tests on each move, a decision on release,
' and the palette clicks that start a new tile. Each palette MouseDown handler passes its
' PictureBox tag and a fixed tile type to newTile_MouseDown. While Dragging is set, TileMouseMove
' decides which inside or outside panel region the tile is over and runs CheckIf_OK_ToPlaceTile.
' That leaves Placeable, PanelLocation and Level on the tile, and TileMouseUp reads them on
' release to snap, delete or restore it. The IconGreen/IconRed flags and BackTileIndex are shared
' between these steps, and open and window tiles get a companion back tile through
' PlaceGlazeOpenBack.
Imports PBComm
Imports PBPrint
Imports C1.Win.C1Command
Imports DragButton.PBDragButton

Partial Public Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs a fixed chain of placement tests and stops at the first failure, which calls
    ''' PlaceResultFalse and returns False. Only when every test passes does it record Location on
    ''' the tile, update the status bar and turn the status icon green. TileMouseMove then sets
    ''' Placeable from the result, and TileMouseUp later relies on the PanelLocation stored here.
    ''' </summary>
    Private Function CheckIf_OK_ToPlaceTile(ByVal Index As Integer, ByVal Location As PanelLocations) As Boolean
        ' Recomputed before any test so the stack level and level reflect the tile's current Top,
        ' even when placement then fails.
        cTile(Index).StackOnLevel = CheckTileStackOnLevel(Index)
        cTile(Index).Level = CheckTileLevel(cTile(Index).Top)
        ' The test uses Or, so the tile is rejected whenever either outside panel 0 or inside
        ' panel 0 is hidden, whichever Location was asked for.
        If Outsidepanel(0).Visible = False Or Insidepanel(0).Visible = False Then
            PlaceResultFalse(Index)
            Return False
        ElseIf CheckTilePlacement(Index) = False Then
            PlaceResultFalse(Index)
            Return False
        ElseIf CheckIfTileOverTile(Index) = True Then
            PlaceResultFalse(Index)
            Return False
        ElseIf CheckFullHeightTile(Index) = False Then
            PlaceResultFalse(Index)
            Return False
        ElseIf CheckTo_the_Floor_FullHeightTile(Index) = False Then
            PlaceResultFalse(Index)
            Return False
        ElseIf CheckTo_the_Floor_LowerTile(Index) = False Then
            PlaceResultFalse(Index)
            Return False
        ElseIf CheckLowerTile(Index) = False Then
            PlaceResultFalse(Index)
            Return False
        ElseIf ChekUpperTile(Index) = False Then
            PlaceResultFalse(Index)
            Return False
        ElseIf CheckWindowOpenTile(Index) = False Then
            PlaceResultFalse(Index)
            Return False
        Else
            cTile(Index).PanelLocation = Location
            If cTile(Index).PanelLocation = PanelLocations.Inside Then
                ' The status text is compared first, so it is only written when it changes; this
                ' method runs on every mouse move of a drag.
                If StatusBar.Items(1).Text <> "Inside" Then StatusBar.Items(1).Text = "Inside"
            ElseIf cTile(Index).PanelLocation = PanelLocations.Outside Then
                If StatusBar.Items(1).Text <> "Outside" Then StatusBar.Items(1).Text = "Outside"
            End If
            With StatusBar
                ' The level computed at the start of the method is shown in status item 2.
                .Items(2).Text = cTile(Index).Level
            End With
            ' IconGreen and IconRed make the icon swap happen once per change of verdict rather
            ' than on every move. The two flags are kept opposite here and in CanNotPlace.
            If IconGreen = False Then Status_Text_Icon("", My.Resources.Button_Green) : IconGreen = True : IconRed = False
            Return True
        End If
    End Function
    ''' <summary>
    ''' Marks the tile as not placeable, clears its location and sets its level to 0, then blanks
    ''' both status items and shows the red icon once. On release, TileMouseUp treats NotPlaceable
    ''' as a drop to delete or to undo.
    ''' </summary>
    Private Sub CanNotPlace(ByVal Index As Integer)
        cTile(Index).Placeable = PlacementConstants.NotPlaceable
        cTile(Index).PanelLocation = PanelLocations.None
        ' Level 0 is written here even though CheckIf_OK_ToPlaceTile may already have computed a
        ' level before failing.
        cTile(Index).Level = 0
        With StatusBar
            .Items(2).Text = ""
            .Items(1).Text = ""
        End With
        If IconRed = False Then Status_Text_Icon("", My.Resources.Button_Red) : IconRed = True : IconGreen = False
    End Sub
    ''' <summary>
    ''' Does nothing unless Dragging is set. It first classifies the tile against up to four outside
    ''' and four inside panel regions, then moves the tile to the cursor-derived point p. The move
    ''' is clamped so the tile stays inside pnlGroup horizontally and between pnlGroup.Top and the
    ''' top of the status bar vertically.
    ''' </summary>
    Private Sub TileMouseMove(ByVal Index As Integer)
        If Dragging = True Then
            Dim tileRight As Integer
            Dim tileBottom As Integer
            Dim r As Integer
            Dim b As Integer
            Dim ir As Integer
            Dim ib As Integer
            Dim p As Point = Nothing
            ' An index of 100 is the same value PlaceGlazeOpenBack treats as "no free slot", and
            ' it is neither checked nor moved.
            If Index = 100 Then Exit Sub
            p = New Point
            p = Me.PointToClient(MousePosition)
            ' p is the candidate new top-left of the tile: the cursor in form client coordinates,
            ' shifted by the stored mouseX/mouseY plus 2 pixels.
            p.Offset(mouseX + 2, mouseY + 2)
            tileRight = cTile(Index).Left + cTile(Index).Width
            tileBottom = cTile(Index).Top + cTile(Index).Height
            ' Panel bounds are made form-relative by adding panelLeft and panelTop. r is taken
            ' from outside panel 0 and ir from inside panel 0. Both bottom limits b and ib come
            ' from OutsidePanel_raceway, so inside and outside share one lower edge.
            r = Outsidepanel(0).Left + Outsidepanel(0).Width + panelLeft
            b = OutsidePanel_raceway.Bottom + panelTop
            ir = Insidepanel(0).Left + Insidepanel(0).Width + panelLeft
            ib = OutsidePanel_raceway.Bottom + panelTop

            ' The region tests use the tile's bounds before this call moves it. Each verdict
            ' therefore reflects where the tile sat after the previous move event. Every edge has
            ' 3 pixels of slack: with panelLeft 10, Left 20 and Width 400, r is 430, and a tile at
            ' Left 28 with Width 100 passes, because 128 < 433 and 28 > 27. This first branch also
            ' accepts a bottom exactly equal to b + 3, while the later branches need it to be
            ' strictly less.
            If (tileRight < r + 3 And tileBottom <= b + 3 And cTile(Index).Left > Outsidepanel(0).Left - 3 + panelLeft And cTile(Index).Top > Outsidepanel(0).Top - 3 + panelTop) And Outsidepanel(0).Visible = True Then
                If CheckIf_OK_ToPlaceTile(Index, PanelLocations.Outside) Then
                    cTile(Index).Placeable = PlacementConstants.Placeable
                Else
                    CanNotPlace(Index)
                End If
            ElseIf tileRight < r + 3 And tileBottom < b + 3 And cTile(Index).Left > Outsidepanel(1).Left - 3 + panelLeft And cTile(Index).Top > Outsidepanel(1).Top - 3 + panelTop And Outsidepanel(1).Visible = True Then
                If CheckIf_OK_ToPlaceTile(Index, PanelLocations.Outside) Then
                    cTile(Index).Placeable = PlacementConstants.Placeable
                Else
                    CanNotPlace(Index)
                End If
            ElseIf tileRight < r + 3 And tileBottom < b + 3 And cTile(Index).Left > Outsidepanel(2).Left - 3 + panelLeft And cTile(Index).Top > Outsidepanel(2).Top - 3 + panelTop And Outsidepanel(2).Visible = True Then
                If CheckIf_OK_ToPlaceTile(Index, PanelLocations.Outside) Then
                    cTile(Index).Placeable = PlacementConstants.Placeable
                Else
                    CanNotPlace(Index)
                End If
            ElseIf tileRight < r + 3 And tileBottom < b + 3 And cTile(Index).Left > Outsidepanel(3).Left - 3 + panelLeft And cTile(Index).Top > Outsidepanel(3).Top - 3 + panelTop And Outsidepanel(3).Visible = True Then
                If CheckIf_OK_ToPlaceTile(Index, PanelLocations.Outside) Then
                    cTile(Index).Placeable = PlacementConstants.Placeable
                Else
                    CanNotPlace(Index)
                End If
            ElseIf tileRight < ir + 3 And tileBottom < ib + 3 And cTile(Index).Left > Insidepanel(0).Left - 3 + panelLeft And cTile(Index).Top > Insidepanel(0).Top - 3 + panelTop And Insidepanel(0).Visible = True Then
                If CheckIf_OK_ToPlaceTile(Index, PanelLocations.Inside) Then
                    cTile(Index).Placeable = PlacementConstants.Placeable
                Else
                    CanNotPlace(Index)
                End If
            ElseIf tileRight < ir + 3 And tileBottom < ib + 3 And cTile(Index).Left > Insidepanel(1).Left - 3 + panelLeft And cTile(Index).Top > Insidepanel(1).Top - 3 + panelTop And Insidepanel(1).Visible = True Then
                If CheckIf_OK_ToPlaceTile(Index, PanelLocations.Inside) Then
                    cTile(Index).Placeable = PlacementConstants.Placeable
                Else
                    CanNotPlace(Index)
                End If
            ElseIf tileRight < ir + 3 And tileBottom < ib + 3 And cTile(Index).Left > Insidepanel(2).Left - 3 + panelLeft And cTile(Index).Top > Insidepanel(2).Top - 3 + panelTop And Insidepanel(2).Visible = True Then
                If CheckIf_OK_ToPlaceTile(Index, PanelLocations.Inside) Then
                    cTile(Index).Placeable = PlacementConstants.Placeable
                Else
                    CanNotPlace(Index)
                End If
            ElseIf tileRight < ir + 3 And tileBottom < ib + 3 And cTile(Index).Left > Insidepanel(3).Left - 3 + panelLeft And cTile(Index).Top > Insidepanel(3).Top - 3 + panelTop And Insidepanel(3).Visible = True Then
                If CheckIf_OK_ToPlaceTile(Index, PanelLocations.Inside) Then
                    cTile(Index).Placeable = PlacementConstants.Placeable
                Else
                    CanNotPlace(Index)
                End If
            Else
                ' A tile that is over none of the visible regions is always marked not placeable.
                CanNotPlace(Index)

            End If
            ' Clamping checks both the candidate point p and the tile's current position, so a
            ' tile already past an edge is pinned back even if the cursor has returned. The left
            ' edge is handled first, including its top and bottom corners.
            If p.X < pnlGroup.Left Or cTile(Index).Left < pnlGroup.Left Then
                If p.Y < pnlGroup.Top Or cTile(Index).Top < pnlGroup.Top Then
                    cTile(Index).TileMove(pnlGroup.Left, pnlGroup.Top)
                ElseIf p.Y > StatusBar.Top - cTile(Index).Height Or cTile(Index).Top > StatusBar.Top - cTile(Index).Height Then
                    cTile(Index).TileMove(pnlGroup.Left, StatusBar.Top - cTile(Index).Height)
                Else
                    cTile(Index).TileMove(pnlGroup.Left, p.Y)
                End If
            ElseIf p.Y < pnlGroup.Top Or cTile(Index).Top < pnlGroup.Top Then
                If p.X < pnlGroup.Left Or cTile(Index).Left < pnlGroup.Left Then
                    cTile(Index).TileMove(pnlGroup.Left, pnlGroup.Top)
                ElseIf p.X > pnlGroup.Width + pnlGroup.Left - cTile(Index).Width Or cTile(Index).Left > pnlGroup.Width + pnlGroup.Left - cTile(Index).Width Then
                    cTile(Index).TileMove((pnlGroup.Width + pnlGroup.Left) - cTile(Index).Width, pnlGroup.Top)
                Else
                    cTile(Index).TileMove(p.X, pnlGroup.Top)
                End If
            ElseIf p.Y > StatusBar.Top - cTile(Index).Height Or cTile(Index).Top > StatusBar.Top - cTile(Index).Height Then
                If p.X > pnlGroup.Width + pnlGroup.Left - cTile(Index).Width Or cTile(Index).Left > pnlGroup.Width + pnlGroup.Left - cTile(Index).Width Then
                    cTile(Index).TileMove((pnlGroup.Width + pnlGroup.Left) - cTile(Index).Width, StatusBar.Top - cTile(Index).Height)
                Else
                    cTile(Index).TileMove(p.X, StatusBar.Top - cTile(Index).Height)
                End If
            Else
                ' No vertical limit is crossed here, so only the right edge can still clamp.
                If p.X > pnlGroup.Width + pnlGroup.Left - cTile(Index).Width Or cTile(Index).Left > pnlGroup.Width + pnlGroup.Left - cTile(Index).Width Then
                    cTile(Index).TileMove((pnlGroup.Width + pnlGroup.Left) - cTile(Index).Width, p.Y)
                Else
                    ' The tile is fully inside the limits, so it takes p directly rather than
                    ' going through TileMove.
                    cTile(Index).Location = p
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' Creates a disabled back tile for an open or window tile in the next free tile slot. It
    ''' copies the source tile's height, level, stack level, position, caption, completion and
    ''' button colour, and always puts it on the Inside location. The back tile's Type is only set
    ''' for the four source types listed below, which are the ones TileMouseUp calls this for. The
    ''' new tile is then snapped, given its image, and a stray check is run.
    ''' </summary>
    Private Sub PlaceGlazeOpenBack(ByVal Index As Integer)
        Dim x As Short
        Dim n As CanvasTile
        x = FindAvailableTileIndex()
        ' With every slot in use (100) the tile stays without its back.
        If x = 100 Then Exit Sub
        ' n refers to the same tile object as cTile(x), so every assignment through n changes the
        ' slot itself.
        n = cTile(x)
        ' The slot stays hidden while its properties are copied and is shown again before its type
        ' is chosen.
        cTile(x).Visible = False
        n.Complete = cTile(Index).Complete
        n.Index = x
        n.TileHeight = cTile(Index).TileHeight
        n.Level = cTile(Index).Level
        n.Placed = True
        n.Placeable = PlacementConstants.None
        ' The back tile is always on the inside, whichever side the source tile was placed on.
        n.PanelLocation = PanelLocations.Inside
        n.Caption = cTile(Index).Caption
        n.StackOnLevel = cTile(Index).StackOnLevel
        n.Position = cTile(Index).Position
        cTile(x).Visible = True
        If cTile(Index).Type = CanvasTile.TileTypes.Lower_Open Then
            n.Type = CanvasTile.TileTypes.Lower_Open_BK
            ' Disabled, so the back tile does not respond to mouse input and cannot be dragged on
            ' its own.
            cTile(x).Enabled = False
        ElseIf cTile(Index).Type = CanvasTile.TileTypes.Upper_Open Then
            n.Type = CanvasTile.TileTypes.Upper_Open_BK
            cTile(x).Enabled = False
        ElseIf cTile(Index).Type = CanvasTile.TileTypes.Upper_Window Then
            n.Type = CanvasTile.TileTypes.Upper_Window_BK
            cTile(x).Enabled = False
        ElseIf cTile(Index).Type = CanvasTile.TileTypes.Upper_Window_Custom Then
            n.Type = CanvasTile.TileTypes.Upper_Window_Custom_BK
            cTile(x).Enabled = False
        End If
        ' The back tile has an empty part number of its own.
        n.PartNumber = ""
        n.ButtonColor = cTile(Index).ButtonColor
        ' Snapping comes before AssignTileImage and CheckForStrays, so the image and stray check
        ' run against the tile's final location and type.
        SnapTileIntoPlace(x, n.PanelLocation)
        AssignTileImage(x)
        CheckForStrays()
        n = Nothing

    End Sub
    ''' <summary>
    ''' Ends a drag and acts on the Placeable state left by the last TileMouseMove. A NotPlaceable
    ''' tile is either deleted, or restored to its PlacedLevel and PlacedLocation. A Placeable tile
    ''' is snapped and, when TileEvent is False, given its part number, catalog options and, for
    ''' open and window types, a new back tile. If Placeable is neither value, only the common tail
    ''' at the end runs.
    ''' </summary>
    Private Sub TileMouseUp(ByVal Index As Short, ByVal TileEvent As Boolean)
        Dim rtn As MsgBoxResult
        If Dragging = True Then
            Dragging = False
            ' When TileEvent is True the tile has a recorded PlacedLevel and PlacedLocation, so
            ' the user is asked before it is removed. Otherwise it is cleared without asking.
            If cTile(Index).Placeable = PlacementConstants.NotPlaceable Then
                If TileEvent Then
                    rtn = MsgBox("Are you sure you want to delete this tile?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "  Confirm Delete")
                    If rtn = MsgBoxResult.No Then
                        ' Answering No puts back the level and location the tile had before the
                        ' drag and snaps it there.
                        cTile(Index).Level = cTile(Index).PlacedLevel
                        cTile(Index).PanelLocation = cTile(Index).PlacedLocation
                        SnapTileIntoPlace(Index, cTile(Index).PanelLocation)
                    Else
                        ClearTile(Index)
                    End If
                Else
                    ClearTile(Index)
                End If
                ' Runs after both the delete path and the restore path.
                CheckForStrays()
            ElseIf cTile(Index).Placeable = PlacementConstants.Placeable Then
                ' Snaps using the PanelLocation that CheckIf_OK_ToPlaceTile stored during the last
                ' successful move.
                SnapTileIntoPlace(Index, cTile(Index).PanelLocation)
                If TileEvent = False Then
                    FindTileOnTopOfFrame(Index)
                    PowerDataCutoutOptions(cTile(Index).Type, True)
                    ' The part number is looked up from the tile height as a string, with "xx" as
                    ' the third argument.
                    cTile(Index).PartNumber = FindPartNumber_Tile(Index, ConvertTileHeight_TH_STR(cTile(Index).TileHeight), "xx")
                    If boolCatalogView = True Then
                        ' RunCatalog is set while the catalog reader runs, and the palette
                        ' MouseDown handlers ignore clicks while it is True. TopMost is turned off
                        ' for the call and then set back to boolAlwaysOnTop.
                        RunCatalog = True
                        TopMost = False
                        GetCatalogReader(Index, cTile(Index).PartNumber, "36", False, False, False)
                        TopMost = boolAlwaysOnTop
                        RunCatalog = False
                        ' The tile is marked as having incomplete options only if the catalog left
                        ' TileOptions empty. Without the catalog view it is always marked.
                        If cTile(Index).TileOptions = "" Then IncompleteOptions(Index, False, False)
                    Else
                        IncompleteOptions(Index, False, False)
                    End If
                    ' Only these four types get a back tile. PlaceGlazeOpenBack has no type
                    ' mapping for any other type.
                    If (cTile(Index).Type = CanvasTile.TileTypes.Upper_Open Or cTile(Index).Type = CanvasTile.TileTypes.Lower_Open Or cTile(Index).Type = CanvasTile.TileTypes.Upper_Window Or cTile(Index).Type = CanvasTile.TileTypes.Upper_Window_Custom) Then
                        PlaceGlazeOpenBack(Index) 'So that the open tile has a back
                    End If
                Else
                    ' For the TileEvent path, an existing back tile follows its front tile: Top,
                    ' Level and StackOnLevel are copied and it is brought to the front. This only
                    ' happens when BackTileIndex holds a slot.
                    If cTile(Index).Type = CanvasTile.TileTypes.Upper_Open Or cTile(Index).Type = CanvasTile.TileTypes.Lower_Open Or cTile(Index).Type = CanvasTile.TileTypes.Upper_Window Or cTile(Index).Type = CanvasTile.TileTypes.Upper_Window_Custom Then
                        If BackTileIndex >= 0 Then
                            cTile(BackTileIndex).Top = cTile(Index).Top
                            cTile(BackTileIndex).Level = cTile(Index).Level
                            cTile(BackTileIndex).StackOnLevel = cTile(Index).StackOnLevel
                            cTile(BackTileIndex).BringToFront()
                        End If
                    End If
                End If
                ' BackTileIndex is reset to -1 after every placeable release, so the next drag
                ' starts without a stale back tile.
                typeChanged = True
                BackTileIndex = -1
            End If
            ' Runs for every release, whichever branch was taken above, including a tile that was
            ' just cleared.
            AssignTilePartnumber(Index)
            AssignTileImage(Index)
            ' Both flags are cleared so that the first verdict of the next drag sets the icon
            ' again.
            IconRed = False : IconGreen = False
            'Update 1.7.0 2017-04-06******************************
            Status_Text_Icon("", My.Resources.Button_Default)
            Me.Cursor = cCursors.customCursors(1)
            'Update 1.7.0 2017-04-06******************************

        End If
    End Sub

#Region "Tile Palette Mouse Events"

    ''' <summary>
    ''' Each palette handler starts a new tile only for a left-button press and only while
    ''' RunCatalog is False. It passes the clicked PictureBox's Tag, converted to an integer, along
    ''' with the tile type. The type depends only on which handler a control is wired to, not on the
    ''' control's name.
    ''' </summary>
    Private Sub Ex_Tackable_FH_37_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_Tackable_FH_63.MouseDown, Ex_Tackable_FH_52.MouseDown, Ex_Tackable_FH_41.MouseDown, Ex_Tackable_FH_37.MouseDown, Ex_Tackable_FH_48.MouseDown
        If e.Button = MouseButtons.Left And RunCatalog = False Then newTile_MouseDown(cmm.ConvertStrToInt(DirectCast(sender, PictureBox).Tag.ToString), e, CanvasTile.TileTypes.Full_Height_Tackable_Fabric)
    End Sub
    ''' <summary>
    ''' Both laminate full-height pictures create the same Full_Height_Laminate type; they differ
    ''' only by their Tag value.
    ''' </summary>
    Private Sub Ex_Laminate_FH_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_Laminate_FH_41.MouseDown, Ex_Laminate_FH_37.MouseDown
        If e.Button = MouseButtons.Left And RunCatalog = False Then newTile_MouseDown(cmm.ConvertStrToInt(DirectCast(sender, PictureBox).Tag.ToString), e, CanvasTile.TileTypes.Full_Height_Laminate)
    End Sub
    Private Sub Ex_TackableFabric_Flr_FH_42_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_TackableFabric_Flr_FH_46.MouseDown, Ex_TackableFabric_Flr_FH_68.MouseDown, Ex_TackableFabric_Flr_FH_57.MouseDown, Ex_TackableFabric_Flr_FH_53.MouseDown, Ex_TackableFabric_Flr_FH_42.MouseDown
        If e.Button = MouseButtons.Left And RunCatalog = False Then newTile_MouseDown(cmm.ConvertStrToInt(DirectCast(sender, PictureBox).Tag.ToString), e, CanvasTile.TileTypes.Floor_Full_Height_Tackable_Fabric)
    End Sub
    Private Sub Ex_TackableHr_Flr_FH_42_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_TackableHr_Flr_FH_42.MouseDown, Ex_TackableHr_Flr_FH_46.MouseDown
        If e.Button = MouseButtons.Left And RunCatalog = False Then newTile_MouseDown(cmm.ConvertStrToInt(DirectCast(sender, PictureBox).Tag.ToString), e, CanvasTile.TileTypes.Floor_Full_Height_Tackable_FabricR)
    End Sub
    Private Sub Ex_Laminate_Flr_FH_42_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_Laminate_Flr_FH_42.MouseDown, Ex_Laminate_Flr_FH_46.MouseDown
        If e.Button = MouseButtons.Left And RunCatalog = False Then newTile_MouseDown(cmm.ConvertStrToInt(DirectCast(sender, PictureBox).Tag.ToString), e, CanvasTile.TileTypes.Floor_Full_Height_Laminate)
    End Sub
    Private Sub Ex_Veneer_FH_37_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_Veneer_FH_41.MouseDown, Ex_Veneer_FH_37.MouseDown
        If e.Button = MouseButtons.Left And RunCatalog = False Then newTile_MouseDown(cmm.ConvertStrToInt(DirectCast(sender, PictureBox).Tag.ToString), e, CanvasTile.TileTypes.Full_Height_Veneer)
    End Sub
    Private Sub Ex_Veneer_Flr_FH_42_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_Veneer_Flr_FH_42.MouseDown, Ex_Veneer_Flr_FH_46.MouseDown
        If e.Button = MouseButtons.Left And RunCatalog = False Then newTile_MouseDown(cmm.ConvertStrToInt(DirectCast(sender, PictureBox).Tag.ToString), e, CanvasTile.TileTypes.Floor_Full_Height_Veneer)
    End Sub
    Private Sub Ex_TackableHr_FH_37_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_TackableHr_FH_41.MouseDown, Ex_TackableHr_FH_37.MouseDown
        If e.Button = MouseButtons.Left And RunCatalog = False Then newTile_MouseDown(cmm.ConvertStrToInt(DirectCast(sender, PictureBox).Tag.ToString), e, CanvasTile.TileTypes.Full_Height_Tackable_FabricR)
    End Sub
    Private Sub Ex_Veneer_Flr_FH_24_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_Veneer_Flr_FH_35.MouseDown, Ex_Veneer_Flr_FH_24.MouseDown
        ' This handler's controls are wired to the Floor_Lower_Veneer type.
        If e.Button = MouseButtons.Left And RunCatalog = False Then newTile_MouseDown(cmm.ConvertStrToInt(DirectCast(sender, PictureBox).Tag.ToString), e, CanvasTile.TileTypes.Floor_Lower_Veneer)
    End Sub
    Private Sub Ex_TackableHr_Flr_L_24_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_TackableHr_Flr_L_35.MouseDown, Ex_TackableHr_Flr_L_24.MouseDown
        If e.Button = MouseButtons.Left And RunCatalog = False Then newTile_MouseDown(cmm.ConvertStrToInt(DirectCast(sender, PictureBox).Tag.ToString), e, CanvasTile.TileTypes.Floor_Lower_Tackable_FabricR)
    End Sub
    Private Sub Ex_TackableFabric_Flr_L_24_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_TackableFabric_Flr_L_35.MouseDown, Ex_TackableFabric_Flr_L_24.MouseDown
        If e.Button = MouseButtons.Left And RunCatalog = False Then newTile_MouseDown(cmm.ConvertStrToInt(DirectCast(sender, PictureBox).Tag.ToString), e, CanvasTile.TileTypes.Floor_Lower_Tackable_Fabric)
    End Sub
    Private Sub Ex_Laminate_Flr_FH_24_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_Laminate_Flr_FH_24.MouseDown, Ex_Laminate_Flr_FH_35.MouseDown
        If e.Button = MouseButtons.Left And RunCatalog = False Then newTile_MouseDown(cmm.ConvertStrToInt(DirectCast(sender, PictureBox).Tag.ToString), e, CanvasTile.TileTypes.Floor_Lower_Laminate)
    End Sub

    Private Sub Ex_Laminate_L_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_Laminate_L_30.MouseDown, Ex_Laminate_L_19.MouseDown, Ex_Laminate_L_11.MouseDown
        If e.Button = MouseButtons.Left And RunCatalog = False Then newTile_MouseDown(cmm.ConvertStrToInt(DirectCast(sender, PictureBox).Tag.ToString), e, CanvasTile.TileTypes.Lower_Laminate)
    End Sub
    Private Sub Ex_Tackable_L_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_Tackable_L_30.MouseDown, Ex_Tackable_L_19.MouseDown, Ex_Tackable_L_11.MouseDown
        If e.Button = MouseButtons.Left And RunCatalog = False Then newTile_MouseDown(cmm.ConvertStrToInt(DirectCast(sender, PictureBox).Tag.ToString), e, CanvasTile.TileTypes.Lower_Tackable_Fabric)
    End Sub
    ''' <summary>
    ''' Lower_Open is one of the four types that get a back tile when placed through TileMouseUp.
    ''' </summary>
    Private Sub Ex_Open_L_19_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_Open_L_19.MouseDown
        If e.Button = MouseButtons.Left And RunCatalog = False Then newTile_MouseDown(cmm.ConvertStrToInt(DirectCast(sender, PictureBox).Tag.ToString), e, CanvasTile.TileTypes.Lower_Open)
    End Sub
    Private Sub Ex_Debossed_L_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_Debossed_L_30.MouseDown, Ex_Debossed_L_19.MouseDown, Ex_Debossed_L_11.MouseDown
        If e.Button = MouseButtons.Left And RunCatalog = False Then newTile_MouseDown(cmm.ConvertStrToInt(DirectCast(sender, PictureBox).Tag.ToString), e, CanvasTile.TileTypes.Lower_Debossed)
    End Sub
    Private Sub Ex_Painted_L_11_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_Painted_L_30.MouseDown, Ex_Painted_L_19.MouseDown, Ex_Painted_L_11.MouseDown
        If e.Button = MouseButtons.Left And RunCatalog = False Then newTile_MouseDown(cmm.ConvertStrToInt(DirectCast(sender, PictureBox).Tag.ToString), e, CanvasTile.TileTypes.Lower_Painted)
    End Sub
    Private Sub Ex_Veneer_L_11_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_Veneer_L_30.MouseDown, Ex_Veneer_L_19.MouseDown, Ex_Veneer_L_11.MouseDown
        If e.Button = MouseButtons.Left And RunCatalog = False Then newTile_MouseDown(cmm.ConvertStrToInt(DirectCast(sender, PictureBox).Tag.ToString), e, CanvasTile.TileTypes.Lower_Veneer)
    End Sub
    Private Sub Ex_TackableHr_L_11_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_TackableHr_L_30.MouseDown, Ex_TackableHr_L_19.MouseDown, Ex_TackableHr_L_11.MouseDown
        If e.Button = MouseButtons.Left And RunCatalog = False Then newTile_MouseDown(cmm.ConvertStrToInt(DirectCast(sender, PictureBox).Tag.ToString), e, CanvasTile.TileTypes.Lower_Tackable_FabricR)
    End Sub
    Private Sub Ex_Tackable_U_7_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_Tackable_U_33.MouseDown, Ex_Tackable_U_22.MouseDown, Ex_Tackable_U_18.MouseDown, Ex_Tackable_U_7.MouseDown, Ex_Tackable_U_11.MouseDown
        If e.Button = MouseButtons.Left And RunCatalog = False Then newTile_MouseDown(cmm.ConvertStrToInt(DirectCast(sender, PictureBox).Tag.ToString), e, CanvasTile.TileTypes.Upper_Tackable_Fabric)
    End Sub
    ''' <summary>
    ''' Upper_Open, Upper_Window and Upper_Window_Custom, set by this handler and the two below, are
    ''' the upper types that get a back tile.
    ''' </summary>
    Private Sub Ex_Open_U_22_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_Open_U_22.MouseDown, Ex_Open_U_33.MouseDown
        If e.Button = MouseButtons.Left And RunCatalog = False Then newTile_MouseDown(cmm.ConvertStrToInt(DirectCast(sender, PictureBox).Tag.ToString), e, CanvasTile.TileTypes.Upper_Open)
    End Sub
    Private Sub Ex_Window_U_22_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_Window_U_33.MouseDown, Ex_Window_U_22.MouseDown
        If e.Button = MouseButtons.Left And RunCatalog = False Then newTile_MouseDown(cmm.ConvertStrToInt(DirectCast(sender, PictureBox).Tag.ToString), e, CanvasTile.TileTypes.Upper_Window)
    End Sub
    Private Sub Ex_WindowCustom_U_22_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_WindowCustom_U_33.MouseDown, Ex_WindowCustom_U_22.MouseDown
        If e.Button = MouseButtons.Left And RunCatalog = False Then newTile_MouseDown(cmm.ConvertStrToInt(DirectCast(sender, PictureBox).Tag.ToString), e, CanvasTile.TileTypes.Upper_Window_Custom)
    End Sub
    ''' <summary>
    ''' All four markboard sizes share the Upper_Markboard type and are told apart by Tag alone.
    ''' </summary>
    Private Sub Ex_Markboard_U_18_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_Markboard_U_18.MouseDown, Ex_Markboard_U_22.MouseDown, Ex_Markboard_U_33.MouseDown, Ex_Markboard_U_11.MouseDown
        If e.Button = MouseButtons.Left And RunCatalog = False Then newTile_MouseDown(cmm.ConvertStrToInt(DirectCast(sender, PictureBox).Tag.ToString), e, CanvasTile.TileTypes.Upper_Markboard)
    End Sub
    Private Sub Ex_Debossed_U_22_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_Debossed_U_33.MouseDown, Ex_Debossed_U_22.MouseDown, Ex_Debossed_U_18.MouseDown, Ex_Debossed_U_11.MouseDown
        If e.Button = MouseButtons.Left And RunCatalog = False Then newTile_MouseDown(cmm.ConvertStrToInt(DirectCast(sender, PictureBox).Tag.ToString), e, CanvasTile.TileTypes.Upper_Debossed)
    End Sub
    Private Sub Ex_Painted_U_7_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_Painted_U_33.MouseDown, Ex_Painted_U_22.MouseDown, Ex_Painted_U_18.MouseDown, Ex_Painted_U_7.MouseDown, Ex_Painted_U_11.MouseDown
        If e.Button = MouseButtons.Left And RunCatalog = False Then newTile_MouseDown(cmm.ConvertStrToInt(DirectCast(sender, PictureBox).Tag.ToString), e, CanvasTile.TileTypes.Upper_Painted)
    End Sub
    Private Sub Ex_Veneer_U_22_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_Veneer_U_33.MouseDown, Ex_Veneer_U_22.MouseDown, Ex_Veneer_U_18.MouseDown, Ex_Veneer_U_7.MouseDown, Ex_Veneer_U_11.MouseDown
        If e.Button = MouseButtons.Left And RunCatalog = False Then newTile_MouseDown(cmm.ConvertStrToInt(DirectCast(sender, PictureBox).Tag.ToString), e, CanvasTile.TileTypes.Upper_Veneer)
    End Sub
    Private Sub Ex_TackableHr_U_22_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_TackableHr_U_33.MouseDown, Ex_TackableHr_U_22.MouseDown, Ex_TackableHr_U_18.MouseDown, Ex_TackableHr_U_7.MouseDown, Ex_TackableHr_U_11.MouseDown
        If e.Button = MouseButtons.Left And RunCatalog = False Then newTile_MouseDown(cmm.ConvertStrToInt(DirectCast(sender, PictureBox).Tag.ToString), e, CanvasTile.TileTypes.Upper_Tackable_FabricR)
    End Sub
    Private Sub Ex_Laminate_U_22_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_Laminate_U_33.MouseDown, Ex_Laminate_U_22.MouseDown, Ex_Laminate_U_18.MouseDown, Ex_Laminate_U_7.MouseDown, Ex_Laminate_U_11.MouseDown
        If e.Button = MouseButtons.Left And RunCatalog = False Then newTile_MouseDown(cmm.ConvertStrToInt(DirectCast(sender, PictureBox).Tag.ToString), e, CanvasTile.TileTypes.Upper_Laminate)
    End Sub


#End Region
#Region "Tile Palette Mouse Events"
    ''' <summary>
    ''' A single MouseLeave handler serves the whole palette. It also covers pictures that have no
    ''' MouseDown handler in this class, such as the power-data, rail, monitor-arm, off-module and
    ''' matched-set pictures.
    ''' </summary>
    Private Sub Ex_Debossed_L_11_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Ex_Open_L_19.MouseLeave, Ex_Open_U_22.MouseLeave, Ex_Open_U_33.MouseLeave, Ex_WindowCustom_U_33.MouseLeave, Ex_WindowCustom_U_22.MouseLeave, Ex_Window_U_33.MouseLeave, Ex_Window_U_22.MouseLeave, Ex_FabricPowerData_L_30.MouseLeave, Ex_FabricPowerData_L_19.MouseLeave, Ex_FabricPowerData_L_11.MouseLeave, Ex_PaintedPowerData_L_30.MouseLeave, Ex_PaintedPowerData_L_19.MouseLeave, Ex_PaintedPowerData_L_11.MouseLeave, Ex_FabricRPowerData_L_30.MouseLeave, Ex_FabricRPowerData_L_19.MouseLeave, Ex_FabricRPowerData_L_11.MouseLeave, Ex_FabricRPowerData_U_11.MouseLeave, Ex_FabricPowerData_U_11.MouseLeave, Ex_PaintedPowerData_Credenza_L_30.MouseLeave, Ex_FabricHrPowerData_Credenza_L_30.MouseLeave, Ex_FabricPowerData_Credenza_L_30.MouseLeave, Ex_FabOffModule_U_11.MouseLeave, Ex_PaintedOffModule_U_11.MouseLeave, Ex_FabROffModule_U_11.MouseLeave, Ex_Tackable_FH_63.MouseLeave, Ex_Tackable_FH_52.MouseLeave, Ex_Tackable_FH_41.MouseLeave, Ex_Tackable_FH_37.MouseLeave, Ex_Tackable_FH_48.MouseLeave, Ex_TackableFabric_Flr_L_35.MouseLeave, Ex_TackableFabric_Flr_L_24.MouseLeave, Ex_TackableFabric_Flr_FH_46.MouseLeave, Ex_TackableFabric_Flr_FH_68.MouseLeave, Ex_TackableFabric_Flr_FH_57.MouseLeave, Ex_TackableFabric_Flr_FH_53.MouseLeave, Ex_TackableFabric_Flr_FH_42.MouseLeave, Ex_Tackable_L_30.MouseLeave, Ex_Tackable_L_19.MouseLeave, Ex_Tackable_L_11.MouseLeave, Ex_Tackable_U_33.MouseLeave, Ex_Tackable_U_22.MouseLeave, Ex_Tackable_U_18.MouseLeave, Ex_Tackable_U_7.MouseLeave, Ex_Tackable_U_11.MouseLeave, Ex_Debossed_L_30.MouseLeave, Ex_Debossed_L_19.MouseLeave, Ex_Debossed_L_11.MouseLeave, Ex_Debossed_U_33.MouseLeave, Ex_Debossed_U_22.MouseLeave, Ex_Debossed_U_18.MouseLeave, Ex_Debossed_U_11.MouseLeave, Ex_Painted_L_30.MouseLeave, Ex_Painted_L_19.MouseLeave, Ex_Painted_L_11.MouseLeave, Ex_Painted_U_33.MouseLeave, Ex_Painted_U_22.MouseLeave, Ex_Painted_U_18.MouseLeave, Ex_Painted_U_7.MouseLeave, Ex_Painted_U_11.MouseLeave, Ex_Rail_7.MouseLeave, Ex_Rail_11.MouseLeave, Ex_MonitorArmKit_11.MouseLeave, Ex_MonitorArm_11.MouseLeave, Ex_Veneer_FH_41.MouseLeave, Ex_Veneer_FH_37.MouseLeave, Ex_Veneer_Flr_FH_42.MouseLeave, Ex_Veneer_Flr_FH_35.MouseLeave, Ex_Veneer_Flr_FH_24.MouseLeave, Ex_Veneer_Flr_FH_46.MouseLeave, Ex_Veneer_L_30.MouseLeave, Ex_Veneer_L_19.MouseLeave, Ex_Veneer_L_11.MouseLeave, Ex_Veneer_U_33.MouseLeave, Ex_Veneer_U_22.MouseLeave, Ex_Veneer_U_18.MouseLeave, Ex_Veneer_U_7.MouseLeave, Ex_Veneer_U_11.MouseLeave, Ex_Laminate_FH_41.MouseLeave, Ex_Laminate_FH_37.MouseLeave, Ex_Laminate_Flr_FH_24.MouseLeave, Ex_Laminate_Flr_FH_42.MouseLeave, Ex_Laminate_Flr_FH_35.MouseLeave, Ex_Laminate_Flr_FH_46.MouseLeave, Ex_Laminate_L_30.MouseLeave, Ex_Laminate_L_19.MouseLeave, Ex_Laminate_L_11.MouseLeave, Ex_Laminate_U_33.MouseLeave, Ex_Laminate_U_22.MouseLeave, Ex_Laminate_U_18.MouseLeave, Ex_Laminate_U_7.MouseLeave, Ex_Laminate_U_11.MouseLeave, Ex_VeneerMatchedSet_63.MouseLeave, Ex_VeneerMatchedSet_52.MouseLeave, Ex_VeneerMatchedSet_41.MouseLeave, Ex_Markboard_U_18.MouseLeave, Ex_TackableHr_FH_41.MouseLeave, Ex_TackableHr_FH_37.MouseLeave, Ex_TackableHr_Flr_FH_42.MouseLeave, Ex_TackableHr_Flr_L_35.MouseLeave, Ex_TackableHr_Flr_L_24.MouseLeave, Ex_TackableHr_Flr_FH_46.MouseLeave, Ex_TackableHr_L_30.MouseLeave, Ex_TackableHr_L_19.MouseLeave, Ex_TackableHr_L_11.MouseLeave, Ex_TackableHr_U_33.MouseLeave, Ex_TackableHr_U_22.MouseLeave, Ex_TackableHr_U_18.MouseLeave, Ex_TackableHr_U_7.MouseLeave, Ex_TackableHr_U_11.MouseLeave, Ex_Markboard_U_22.MouseLeave, Ex_Markboard_U_33.MouseLeave, Ex_Markboard_U_11.MouseLeave
        ' Restores the default cursor and calls Status_Text_Icon with empty text and no image.
        ' IconGreen and IconRed are left unchanged.
        Me.Cursor = Cursors.Default : Status_Text_Icon("", Nothing)
    End Sub
#End Region

End Class
