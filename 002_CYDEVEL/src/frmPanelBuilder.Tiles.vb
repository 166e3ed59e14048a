Imports DragButton.PBDragButton

''' <summary>
''' The tiles: the palette's pictures start a new tile, a drag over the outside or inside panel
''' shows whether it fits at that level, and a drop snaps it onto the level. Placed tiles are moved
''' the same way and carry the tile popup.
''' </summary>
Partial Public Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

    ''' <summary>Why the dragged tile can't be placed where it is; shown in the status bar.</summary>
    Dim TileFit_Text As String = ""

#Region "Palette"
    ' Each handler passes the picture's Tag (its height in inches), the type and the surface, insert
    ' and tray that its name says, as the handlers in frmPanelBuilder.8.vb do.
    Private Sub tile_FaceF_MouseDown(sender As Object, e As MouseEventArgs) Handles tile_FaceF8.MouseDown, tile_FaceF16.MouseDown, tile_FaceF24.MouseDown, tile_FaceF32.MouseDown,
            tile_FaceF40.MouseDown, tile_FaceF48.MouseDown, tile_FaceF56.MouseDown, tile_FaceF64.MouseDown,
            tile_Face_Floor_F22.MouseDown, tile_Face_Floor_F30.MouseDown, tile_Face_Floor_F38.MouseDown, tile_Face_Floor_F46.MouseDown,
            tile_Face_Floor_F54.MouseDown, tile_Face_Floor_F62.MouseDown, tile_Face_Floor_F70.MouseDown
        PaletteDown(sender, e, TelleRio.TileTypes.Face, TelleRio.TileSurfaceMaterial.Fabric)
    End Sub
    Private Sub tile_FaceP_MouseDown(sender As Object, e As MouseEventArgs) Handles tile_FaceP8.MouseDown, tile_FaceP12.MouseDown, tile_FaceP16.MouseDown, tile_FaceP20.MouseDown,
            tile_FaceP24.MouseDown, tile_FaceP32.MouseDown, tile_FaceP40.MouseDown, tile_FaceP48.MouseDown, tile_FaceP56.MouseDown, tile_FaceP64.MouseDown,
            tile_Face_Floor_p22.MouseDown, tile_Face_Floor_p30.MouseDown, tile_Face_Floor_p38.MouseDown, tile_Face_Floor_p46.MouseDown,
            tile_Face_Floor_p54.MouseDown, tile_Face_Floor_p62.MouseDown, tile_Face_Floor_p70.MouseDown
        PaletteDown(sender, e, TelleRio.TileTypes.Face, TelleRio.TileSurfaceMaterial.Steel)
    End Sub
    ''' <summary>Grooved face: the Reveal (Foundation) surface.</summary>
    Private Sub tile_FaceG8_MouseDown(sender As Object, e As MouseEventArgs) Handles tile_FaceG8.MouseDown
        PaletteDown(sender, e, TelleRio.TileTypes.Face, TelleRio.TileSurfaceMaterial.Foundation)
    End Sub
    ''' <summary>Durawrap face: the Dot/Grasscloth surface.</summary>
    Private Sub tile_FaceD_MouseDown(sender As Object, e As MouseEventArgs) Handles tile_faceD8.MouseDown, tile_FaceD16.MouseDown, tile_FaceD20.MouseDown
        PaletteDown(sender, e, TelleRio.TileTypes.Face, TelleRio.TileSurfaceMaterial.Grasscloth)
    End Sub
    ''' <summary>Veneer faces, horizontal and vertical grain: the Wood finish surface.</summary>
    Private Sub tile_FaceV_MouseDown(sender As Object, e As MouseEventArgs) Handles tile_FaceVH8.MouseDown, tile_FaceVH16.MouseDown, tile_FaceVV8.MouseDown, tile_FaceVv16.MouseDown
        PaletteDown(sender, e, TelleRio.TileTypes.Face, TelleRio.TileSurfaceMaterial.WoodFinish)
    End Sub
    Private Sub tile_Face_Belt_F8_MouseDown(sender As Object, e As MouseEventArgs) Handles tile_Face_Belt_F8.MouseDown
        PaletteDown(sender, e, TelleRio.TileTypes.Bltln_Face, TelleRio.TileSurfaceMaterial.Fabric)
    End Sub
    Private Sub tile_Face_Belt_P_MouseDown(sender As Object, e As MouseEventArgs) Handles tile_Face_Belt_P8.MouseDown, tile_Face_Belt_P16.MouseDown
        PaletteDown(sender, e, TelleRio.TileTypes.Bltln_Face, TelleRio.TileSurfaceMaterial.Steel)
    End Sub
    Private Sub tile_CableF8_MouseDown(sender As Object, e As MouseEventArgs) Handles tile_CableF8.MouseDown
        PaletteDown(sender, e, TelleRio.TileTypes.Cable_Access, TelleRio.TileSurfaceMaterial.Fabric)
    End Sub
    Private Sub tile_CableG8_MouseDown(sender As Object, e As MouseEventArgs) Handles tile_CableG8.MouseDown
        PaletteDown(sender, e, TelleRio.TileTypes.Cable_Access, TelleRio.TileSurfaceMaterial.Foundation)
    End Sub
    Private Sub tile_CableP8_MouseDown(sender As Object, e As MouseEventArgs) Handles tile_CableP8.MouseDown
        PaletteDown(sender, e, TelleRio.TileTypes.Cable_Access, TelleRio.TileSurfaceMaterial.Steel)
    End Sub
    Private Sub tile_CableCF8_MouseDown(sender As Object, e As MouseEventArgs) Handles tile_CableCF8.MouseDown
        PaletteDown(sender, e, TelleRio.TileTypes.Cable_Channel, TelleRio.TileSurfaceMaterial.Fabric)
    End Sub
    Private Sub tile_CableCG8_MouseDown(sender As Object, e As MouseEventArgs) Handles tile_CableCG8.MouseDown
        PaletteDown(sender, e, TelleRio.TileTypes.Cable_Channel, TelleRio.TileSurfaceMaterial.Foundation)
    End Sub
    Private Sub tile_CableCP8_MouseDown(sender As Object, e As MouseEventArgs) Handles tile_CableCP8.MouseDown
        PaletteDown(sender, e, TelleRio.TileTypes.Cable_Channel, TelleRio.TileSurfaceMaterial.Steel)
    End Sub
    Private Sub tile_CableCM8_MouseDown(sender As Object, e As MouseEventArgs) Handles tile_CableCM8.MouseDown
        PaletteDown(sender, e, TelleRio.TileTypes.Cable_Mgmt, TelleRio.TileSurfaceMaterial.None4)
    End Sub
    Private Sub Tile_perforated_squares_MouseDown(sender As Object, e As MouseEventArgs) Handles Tile_perforated_squares8.MouseDown, Tile_perforated_squares16.MouseDown
        PaletteDown(sender, e, TelleRio.TileTypes.Perforated_Squares, TelleRio.TileSurfaceMaterial.None4)
    End Sub
    Private Sub Tile_perforated_Dot_MouseDown(sender As Object, e As MouseEventArgs) Handles Tile_perforated_Dot8.MouseDown, Tile_perforated_Dot16.MouseDown
        PaletteDown(sender, e, TelleRio.TileTypes.Perforated_Dots, TelleRio.TileSurfaceMaterial.None4)
    End Sub
    Private Sub Tile_perforated_Dot_insert_MouseDown(sender As Object, e As MouseEventArgs) Handles Tile_perforated_Dot_insert8.MouseDown, Tile_perforated_Dot_insert16.MouseDown
        PaletteDown(sender, e, TelleRio.TileTypes.Perforated_Dots, TelleRio.TileSurfaceMaterial.None4, TelleRio.PerforInsert.Present)
    End Sub
    Private Sub Tile_Rail_MouseDown(sender As Object, e As MouseEventArgs) Handles Tile_Rail8.MouseDown, Tile_Rail16.MouseDown
        PaletteDown(sender, e, TelleRio.TileTypes.Rail, TelleRio.TileSurfaceMaterial.None4)
    End Sub
    Private Sub Tile_Rail_ArmKit16_MouseDown(sender As Object, e As MouseEventArgs) Handles Tile_Rail_ArmKit16.MouseDown
        PaletteDown(sender, e, TelleRio.TileTypes.Monitor_Arm_Rail, TelleRio.TileSurfaceMaterial.None4)
    End Sub
    Private Sub tile_Tackable16_MouseDown(sender As Object, e As MouseEventArgs) Handles tile_Tackable16.MouseDown
        PaletteDown(sender, e, TelleRio.TileTypes.Tackable, TelleRio.TileSurfaceMaterial.None4)
    End Sub
    Private Sub PaletteDown(ByVal sender As Object, ByVal e As MouseEventArgs, ByVal tileType As TelleRio.TileTypes, ByVal surface As TelleRio.TileSurfaceMaterial,
                            Optional ByVal insert As TelleRio.PerforInsert = TelleRio.PerforInsert.None2)
        If e.Button = Windows.Forms.MouseButtons.Left And Not RunCatalog Then
            newTile_MouseDown(CType(sender, TelleRio).Tag.ToString, e, tileType, surface, insert, TelleRio.TileMarkerTray.None3)
        End If
    End Sub

    ''' <summary>
    ''' The pressed picture keeps the mouse until the button is released, so the drag of the new
    ''' tile (IntcurrentTile) is fed from the picture where it started.
    ''' </summary>
    Private Sub PaletteTile_MouseMove(sender As Object, e As MouseEventArgs) _
        Handles Tile_Mark16.MouseMove, Tile_Mark32.MouseMove, Tile_Mark_no_tray16.MouseMove, Tile_Mark_no_tray32.MouseMove, Tile_Mark_no_tray8.MouseMove, Tile_Mark_tray16.MouseMove,
            Tile_Mark_tray32.MouseMove, Tile_Rail16.MouseMove, Tile_Rail8.MouseMove, Tile_Rail_Arm16.MouseMove, Tile_Rail_ArmKit16.MouseMove, Tile_perforated_Dot16.MouseMove,
            Tile_perforated_Dot8.MouseMove, Tile_perforated_Dot_insert16.MouseMove, Tile_perforated_Dot_insert8.MouseMove, Tile_perforated_squares16.MouseMove, Tile_perforated_squares8.MouseMove, tile_Acoustic_65_16.MouseMove,
            tile_Acoustic_80_16.MouseMove, tile_CableCF8.MouseMove, tile_CableCG8.MouseMove, tile_CableCM8.MouseMove, tile_CableCP8.MouseMove, tile_CableF8.MouseMove,
            tile_CableG8.MouseMove, tile_CableP8.MouseMove, tile_CladdingF16.MouseMove, tile_CladdingF24.MouseMove, tile_CladdingF30.MouseMove, tile_CladdingF32.MouseMove,
            tile_CladdingF38.MouseMove, tile_CladdingV16.MouseMove, tile_CladdingV24.MouseMove, tile_CladdingV30.MouseMove, tile_CladdingV32.MouseMove, tile_CladdingV38.MouseMove,
            tile_CladdingVMS24.MouseMove, tile_CladdingVMS30.MouseMove, tile_CladdingVMS32.MouseMove, tile_CladdingVMS38.MouseMove, tile_FaceD20.MouseMove, tile_FaceF16.MouseMove,
            tile_FaceF24.MouseMove, tile_FaceF32.MouseMove, tile_FaceF40.MouseMove, tile_FaceF48.MouseMove, tile_FaceF56.MouseMove, tile_FaceF64.MouseMove,
            tile_FaceF8.MouseMove, tile_FaceG8.MouseMove, tile_FaceP12.MouseMove, tile_FaceP16.MouseMove, tile_FaceP20.MouseMove, tile_FaceP24.MouseMove,
            tile_FaceP32.MouseMove, tile_FaceP40.MouseMove, tile_FaceP48.MouseMove, tile_FaceP56.MouseMove, tile_FaceP64.MouseMove, tile_FaceP8.MouseMove,
            tile_FaceVH16.MouseMove, tile_FaceVH8.MouseMove, tile_FaceVV8.MouseMove, tile_FaceVv16.MouseMove, tile_Face_Belt_F8.MouseMove, tile_Face_Belt_P16.MouseMove,
            tile_Face_Belt_P8.MouseMove, tile_Face_Floor_F22.MouseMove, tile_Face_Floor_F30.MouseMove, tile_Face_Floor_F38.MouseMove, tile_Face_Floor_F46.MouseMove, tile_Face_Floor_F54.MouseMove,
            tile_Face_Floor_F62.MouseMove, tile_Face_Floor_F70.MouseMove, tile_Face_Floor_p22.MouseMove, tile_Face_Floor_p30.MouseMove, tile_Face_Floor_p38.MouseMove, tile_Face_Floor_p46.MouseMove,
            tile_Face_Floor_p54.MouseMove, tile_Face_Floor_p62.MouseMove, tile_Face_Floor_p70.MouseMove, tile_OpenMid16.MouseMove, tile_OpenMid32.MouseMove, tile_OpenMid48.MouseMove,
            tile_OpenMid64.MouseMove, tile_OpenSqrMid16.MouseMove, tile_OpenSqrMid32.MouseMove, tile_OpenSqrMid48.MouseMove, tile_Tackable16.MouseMove, tile_VertStorage16.MouseMove,
            tile_WindowMid16.MouseMove, tile_WindowMid24.MouseMove, tile_faceD8.MouseMove, tile_offModuleF16.MouseMove, tile_offModuleL8.MouseMove, tile_offModuleP16.MouseMove,
            tile_FaceD16.MouseMove
        If Not RunCatalog Then
            If Dragging Then
                TileMouseMove(IntcurrentTile, PointToClient(CType(sender, Control).PointToScreen(e.Location)))
            Else
                Me.Cursor = cCursors.customCursors(1)
            End If
        Else
            Me.Cursor = Cursors.Default
        End If
    End Sub
    Private Sub PaletteTile_MouseUp(sender As Object, e As MouseEventArgs) _
        Handles Tile_Mark16.MouseUp, Tile_Mark32.MouseUp, Tile_Mark_no_tray16.MouseUp, Tile_Mark_no_tray32.MouseUp, Tile_Mark_no_tray8.MouseUp, Tile_Mark_tray16.MouseUp,
            Tile_Mark_tray32.MouseUp, Tile_Rail16.MouseUp, Tile_Rail8.MouseUp, Tile_Rail_Arm16.MouseUp, Tile_Rail_ArmKit16.MouseUp, Tile_perforated_Dot16.MouseUp,
            Tile_perforated_Dot8.MouseUp, Tile_perforated_Dot_insert16.MouseUp, Tile_perforated_Dot_insert8.MouseUp, Tile_perforated_squares16.MouseUp, Tile_perforated_squares8.MouseUp, tile_Acoustic_65_16.MouseUp,
            tile_Acoustic_80_16.MouseUp, tile_CableCF8.MouseUp, tile_CableCG8.MouseUp, tile_CableCM8.MouseUp, tile_CableCP8.MouseUp, tile_CableF8.MouseUp,
            tile_CableG8.MouseUp, tile_CableP8.MouseUp, tile_CladdingF16.MouseUp, tile_CladdingF24.MouseUp, tile_CladdingF30.MouseUp, tile_CladdingF32.MouseUp,
            tile_CladdingF38.MouseUp, tile_CladdingV16.MouseUp, tile_CladdingV24.MouseUp, tile_CladdingV30.MouseUp, tile_CladdingV32.MouseUp, tile_CladdingV38.MouseUp,
            tile_CladdingVMS24.MouseUp, tile_CladdingVMS30.MouseUp, tile_CladdingVMS32.MouseUp, tile_CladdingVMS38.MouseUp, tile_FaceD20.MouseUp, tile_FaceF16.MouseUp,
            tile_FaceF24.MouseUp, tile_FaceF32.MouseUp, tile_FaceF40.MouseUp, tile_FaceF48.MouseUp, tile_FaceF56.MouseUp, tile_FaceF64.MouseUp,
            tile_FaceF8.MouseUp, tile_FaceG8.MouseUp, tile_FaceP12.MouseUp, tile_FaceP16.MouseUp, tile_FaceP20.MouseUp, tile_FaceP24.MouseUp,
            tile_FaceP32.MouseUp, tile_FaceP40.MouseUp, tile_FaceP48.MouseUp, tile_FaceP56.MouseUp, tile_FaceP64.MouseUp, tile_FaceP8.MouseUp,
            tile_FaceVH16.MouseUp, tile_FaceVH8.MouseUp, tile_FaceVV8.MouseUp, tile_FaceVv16.MouseUp, tile_Face_Belt_F8.MouseUp, tile_Face_Belt_P16.MouseUp,
            tile_Face_Belt_P8.MouseUp, tile_Face_Floor_F22.MouseUp, tile_Face_Floor_F30.MouseUp, tile_Face_Floor_F38.MouseUp, tile_Face_Floor_F46.MouseUp, tile_Face_Floor_F54.MouseUp,
            tile_Face_Floor_F62.MouseUp, tile_Face_Floor_F70.MouseUp, tile_Face_Floor_p22.MouseUp, tile_Face_Floor_p30.MouseUp, tile_Face_Floor_p38.MouseUp, tile_Face_Floor_p46.MouseUp,
            tile_Face_Floor_p54.MouseUp, tile_Face_Floor_p62.MouseUp, tile_Face_Floor_p70.MouseUp, tile_OpenMid16.MouseUp, tile_OpenMid32.MouseUp, tile_OpenMid48.MouseUp,
            tile_OpenMid64.MouseUp, tile_OpenSqrMid16.MouseUp, tile_OpenSqrMid32.MouseUp, tile_OpenSqrMid48.MouseUp, tile_Tackable16.MouseUp, tile_VertStorage16.MouseUp,
            tile_WindowMid16.MouseUp, tile_WindowMid24.MouseUp, tile_faceD8.MouseUp, tile_offModuleF16.MouseUp, tile_offModuleL8.MouseUp, tile_offModuleP16.MouseUp,
            tile_FaceD16.MouseUp
        If Dragging Then TileMouseUp(IntcurrentTile, False)
    End Sub
    Private Sub PaletteTile_MouseLeave(sender As Object, e As EventArgs) _
        Handles Tile_Mark16.MouseLeave, Tile_Mark32.MouseLeave, Tile_Mark_no_tray16.MouseLeave, Tile_Mark_no_tray32.MouseLeave, Tile_Mark_no_tray8.MouseLeave, Tile_Mark_tray16.MouseLeave,
            Tile_Mark_tray32.MouseLeave, Tile_Rail16.MouseLeave, Tile_Rail8.MouseLeave, Tile_Rail_Arm16.MouseLeave, Tile_Rail_ArmKit16.MouseLeave, Tile_perforated_Dot16.MouseLeave,
            Tile_perforated_Dot8.MouseLeave, Tile_perforated_Dot_insert16.MouseLeave, Tile_perforated_Dot_insert8.MouseLeave, Tile_perforated_squares16.MouseLeave, Tile_perforated_squares8.MouseLeave, tile_Acoustic_65_16.MouseLeave,
            tile_Acoustic_80_16.MouseLeave, tile_CableCF8.MouseLeave, tile_CableCG8.MouseLeave, tile_CableCM8.MouseLeave, tile_CableCP8.MouseLeave, tile_CableF8.MouseLeave,
            tile_CableG8.MouseLeave, tile_CableP8.MouseLeave, tile_CladdingF16.MouseLeave, tile_CladdingF24.MouseLeave, tile_CladdingF30.MouseLeave, tile_CladdingF32.MouseLeave,
            tile_CladdingF38.MouseLeave, tile_CladdingV16.MouseLeave, tile_CladdingV24.MouseLeave, tile_CladdingV30.MouseLeave, tile_CladdingV32.MouseLeave, tile_CladdingV38.MouseLeave,
            tile_CladdingVMS24.MouseLeave, tile_CladdingVMS30.MouseLeave, tile_CladdingVMS32.MouseLeave, tile_CladdingVMS38.MouseLeave, tile_FaceD20.MouseLeave, tile_FaceF16.MouseLeave,
            tile_FaceF24.MouseLeave, tile_FaceF32.MouseLeave, tile_FaceF40.MouseLeave, tile_FaceF48.MouseLeave, tile_FaceF56.MouseLeave, tile_FaceF64.MouseLeave,
            tile_FaceF8.MouseLeave, tile_FaceG8.MouseLeave, tile_FaceP12.MouseLeave, tile_FaceP16.MouseLeave, tile_FaceP20.MouseLeave, tile_FaceP24.MouseLeave,
            tile_FaceP32.MouseLeave, tile_FaceP40.MouseLeave, tile_FaceP48.MouseLeave, tile_FaceP56.MouseLeave, tile_FaceP64.MouseLeave, tile_FaceP8.MouseLeave,
            tile_FaceVH16.MouseLeave, tile_FaceVH8.MouseLeave, tile_FaceVV8.MouseLeave, tile_FaceVv16.MouseLeave, tile_Face_Belt_F8.MouseLeave, tile_Face_Belt_P16.MouseLeave,
            tile_Face_Belt_P8.MouseLeave, tile_Face_Floor_F22.MouseLeave, tile_Face_Floor_F30.MouseLeave, tile_Face_Floor_F38.MouseLeave, tile_Face_Floor_F46.MouseLeave, tile_Face_Floor_F54.MouseLeave,
            tile_Face_Floor_F62.MouseLeave, tile_Face_Floor_F70.MouseLeave, tile_Face_Floor_p22.MouseLeave, tile_Face_Floor_p30.MouseLeave, tile_Face_Floor_p38.MouseLeave, tile_Face_Floor_p46.MouseLeave,
            tile_Face_Floor_p54.MouseLeave, tile_Face_Floor_p62.MouseLeave, tile_Face_Floor_p70.MouseLeave, tile_OpenMid16.MouseLeave, tile_OpenMid32.MouseLeave, tile_OpenMid48.MouseLeave,
            tile_OpenMid64.MouseLeave, tile_OpenSqrMid16.MouseLeave, tile_OpenSqrMid32.MouseLeave, tile_OpenSqrMid48.MouseLeave, tile_Tackable16.MouseLeave, tile_VertStorage16.MouseLeave,
            tile_WindowMid16.MouseLeave, tile_WindowMid24.MouseLeave, tile_faceD8.MouseLeave, tile_offModuleF16.MouseLeave, tile_offModuleL8.MouseLeave, tile_offModuleP16.MouseLeave,
            tile_FaceD16.MouseLeave
        ' A drag keeps its fit message in the status bar.
        If Not Dragging Then Me.Cursor = Cursors.Default : Status_Text_Icon("", Nothing)
    End Sub

    ''' <summary>
    ''' Takes a free tile slot for a new tile of the palette: its height comes from tileTag (inches),
    ''' then material, insert and tray, then the type, which colours it by that material. A fabric
    ''' tile takes the default fabric colour of the status bar. The drag starts here.
    ''' </summary>
    Private Sub newTile_MouseDown(ByVal tileTag As String, ByVal e As MouseEventArgs, ByVal tileType As TelleRio.TileTypes,
                                  ByVal surface As TelleRio.TileSurfaceMaterial, ByVal insert As TelleRio.PerforInsert,
                                  ByVal tray As TelleRio.TileMarkerTray)
        IntcurrentTile = FindAvailableTileIndex()
        If IntcurrentTile = 100 Then
            MsgBox("Ran out of tiles to place", MsgBoxStyle.Critical, "  No More Tiles Available")
            Exit Sub
        End If
        Me.Cursor = cCursors.customCursors(0)
        With cTile(IntcurrentTile)
            .Index = IntcurrentTile
            .tHeight = ConvertTileHeight_STR_TH(CInt(Val(tileTag)).ToString("00"))
            .SurfaceMaterial = surface
            .Insert = insert
            .Marktray = tray
            ' The palette's open and window tiles are the middle ones, the arm is a top arm.
            Select Case tileType
                Case TelleRio.TileTypes.Open, TelleRio.TileTypes.Open_Squared, TelleRio.TileTypes.Window
                    .Position = TelleRio.TilePositions.Middle
                Case TelleRio.TileTypes.Monitor_Arm, TelleRio.TileTypes.Monitor_Arm_Rail
                    .Position = TelleRio.TilePositions.Top
            End Select
            .Type = tileType
            If CStr(.Tag) = mDeclare.Fabric Then
                .ButtonColor = picStatusBarColor.BackColor
                .ACADColor = cColor.FindACAD_Color(.ButtonColor)
            End If
            .Visible = True
            .BringToFront()
        End With
        BackTileIndex = 100
        TileMouseDown(e)
    End Sub

    ''' <summary>Starts a drag; the grab point is kept relative to the tile's corner.</summary>
    Private Sub TileMouseDown(ByVal e As MouseEventArgs)
        Dragging = True
        mouseX = -e.X
        mouseY = -e.Y
    End Sub
#End Region

#Region "Dragging and placing"
    ''' <summary>
    ''' Moves the dragged tile so that the grab point is at p (form coordinates), kept inside pnlGroup
    ''' and above the status bar, then checks whether it fits on the panel under it.
    ''' </summary>
    Private Sub TileMouseMove(ByVal Index As Integer, ByVal p As Point)
        If Not Dragging Or Index = 100 Then Exit Sub
        Dim t As TelleRio = cTile(Index)
        p.Offset(mouseX, mouseY)
        t.TileMove(Math.Max(pnlGroup.Left, Math.Min(p.X, pnlGroup.Right - t.Width)), Math.Max(pnlGroup.Top, Math.Min(p.Y, StatusBar.Top - t.Height)))
        ' The tile's middle tells which panel it is over.
        Dim mid As Integer = t.Left + t.Width \ 2
        Dim location As PanelLocations = PanelLocations.None
        If mid >= Outsidepanel(0).Left + panelLeft And mid < Outsidepanel(0).Right + panelLeft Then
            location = PanelLocations.Outside
        ElseIf mid >= Insidepanel(0).Left + panelLeft And mid < Insidepanel(0).Right + panelLeft Then
            location = PanelLocations.Inside
        End If
        TileFit_Text = "Drop the tile on the outside or inside panel."
        If location <> PanelLocations.None AndAlso CheckIf_OK_ToPlaceTile(Index, location) Then
            t.Placeable = PlacementConstants.CanPlace
        Else
            CanNotPlace(Index)
        End If
    End Sub

    ''' <summary>The top of level n (1 to 14), as SetupPanelLevel set it; level 0 is the panel's bottom.</summary>
    Private Function LevelTop(ByVal level As Integer) As Integer
        Return CInt(Choose(level + 1, Tile_Level0, Tile_Level1, Tile_Level2, Tile_Level3, Tile_Level4, Tile_Level5, Tile_Level6, Tile_Level7,
                           Tile_Level8, Tile_Level9, Tile_Level10, Tile_Level11, Tile_Level12, Tile_Level13, Tile_Level14))
    End Function

    ''' <summary>Tiles of the 22 to 70 series reach the floor: they also cover the 6" base below level 0.</summary>
    Private Function IsFloorTile(ByVal Index As Integer) As Boolean
        Select Case cTile(Index).tHeight
            Case TelleRio.TileHeights.TH_22, TelleRio.TileHeights.TH_30, TelleRio.TileHeights.TH_38, TelleRio.TileHeights.TH_46,
                 TelleRio.TileHeights.TH_54, TelleRio.TileHeights.TH_62, TelleRio.TileHeights.TH_70
                Return True
        End Select
        Return False
    End Function

    ''' <summary>Open tiles go through the panel: the other side gets their broken back.</summary>
    Private Function IsOpenTile(ByVal Index As Integer) As Boolean
        Return cTile(Index).Type = TelleRio.TileTypes.Open Or cTile(Index).Type = TelleRio.TileTypes.Open_Squared
    End Function

    ''' <summary>
    ''' Sets the tile's level from its top and checks that, snapped onto that level, it stands on the
    ''' frame: below the top of the highest frame, down to level 0 (floor tiles down to the bottom of
    ''' the raceway), and clear of the placed tiles on that side (both sides for an open tile).
    ''' TileFit_Text tells why not.
    ''' </summary>
    Private Function CheckIf_OK_ToPlaceTile(ByVal Index As Integer, ByVal Location As PanelLocations) As Boolean
        Dim t As TelleRio = cTile(Index)
        t.Level = CheckTileLevel(t.Top)
        If Not Outsidepanel(0).Visible Or t.Level = 0 Then
            TileFit_Text = If(Outsidepanel(0).Visible, "Drop the tile on a level of the panel.", "Place a frame first.")
            Return False
        End If
        Dim top As Integer = LevelTop(t.Level)
        Dim bottom As Integer = top + t.Height
        Dim stackCount As Integer = cPanel(0).StackOnCount
        TileFit_Text = "The tile is too tall for the space left at this level."
        If top < Outsidepanel(stackCount).Top + panelTop - TILEDRIFTALLOWANCE Then Return False
        If IsFloorTile(Index) Then
            ' The 6" base below level 0: a 22" tile is a 16" one and the base.
            If bottom <> Tile_Level0 + (TelleRio.TileHeights.TH_22 - TelleRio.TileHeights.TH_16) Then
                TileFit_Text = "This tile reaches the floor: drop it at the bottom of the panel."
                Return False
            End If
        ElseIf bottom > Tile_Level0 Then
            Return False
        End If
        For i As Integer = 0 To 27
            If i <> Index And i <> BackTileIndex AndAlso cTile(i).Placed AndAlso (cTile(i).PanelLocation = Location Or IsOpenTile(Index)) Then
                If top < cTile(i).Top + cTile(i).Height - TILEDRIFTALLOWANCE And bottom > cTile(i).Top + TILEDRIFTALLOWANCE Then Return False
            End If
        Next
        ' The tile belongs to the highest frame its top is on (0 is the base frame).
        t.StackOnLevel = 0
        For i As Integer = stackCount To 1 Step -1
            If top < Outsidepanel(i).Bottom + panelTop Then t.StackOnLevel = CShort(i) : Exit For
        Next
        t.PanelLocation = Location
        StatusBar.Items(1).Text = If(Location = PanelLocations.Inside, "Inside", "Outside")
        StatusBar.Items(2).Text = "Level " & t.Level
        If Not IconGreen Then Status_Text_Icon("Release to place the tile.", My.Resources.Button_Green) : IconGreen = True : IconRed = False
        Return True
    End Function

    Private Sub CanNotPlace(ByVal Index As Integer)
        cTile(Index).Placeable = PlacementConstants.NotPlaceable
        cTile(Index).PanelLocation = PanelLocations.None
        cTile(Index).Level = 0
        StatusBar.Items(1).Text = ""
        StatusBar.Items(2).Text = ""
        If StatusBar.Items(0).Text <> TileFit_Text Or Not IconRed Then Status_Text_Icon(TileFit_Text, My.Resources.Button_Red) : IconRed = True : IconGreen = False
    End Sub

    ''' <summary>Puts the tile on its level at the left edge of its side and records it as placed there.</summary>
    Private Sub SnapTileIntoPlace(ByVal Index As Integer, ByVal Location As PanelLocations)
        With cTile(Index)
            .Left = If(Location = PanelLocations.Inside, insidePanelLeft, outsidePanelLeft)
            .Top = LevelTop(.Level)
            .PanelLocation = Location
            .Placed = True
            .Placeable = PlacementConstants.CanPlace
            .PlacedLeft = .Left
            .PlacedTop = .Top
            .PlacedLevel = .Level
            .PlacedLocation = Location
            .BringToFront()
        End With
    End Sub

    ''' <summary>
    ''' Ends a drag. A tile that fits is snapped onto its level; a new one then gets its part number
    ''' and options (the catalog when Catalog View is on) and an open tile its back. A new tile that
    ''' doesn't fit is dropped, its message stays in the status bar; a placed one dragged off the
    ''' panel is deleted once the user confirms, else it goes back.
    ''' </summary>
    Private Sub TileMouseUp(ByVal Index As Integer, ByVal TileEvent As Boolean)
        If Not Dragging Then Exit Sub
        Dragging = False
        Dim t As TelleRio = cTile(Index)
        If t.Placeable = PlacementConstants.CanPlace Then
            ' A placed tile only clicked stays where it was and changes nothing.
            If Not TileEvent OrElse t.Left <> t.PlacedLeft OrElse t.Top <> t.PlacedTop Then typeChanged = True
            SnapTileIntoPlace(Index, t.PanelLocation)
            If Not TileEvent Then
                t.Place_Type = t.Type
                AssignTilePartnumber(Index)
                If boolCatalogView Then
                    RunCatalog = True
                    TopMost = False
                    GetTileCatalogView()
                    TopMost = boolAlwaysOnTop
                    RunCatalog = False
                Else
                    IncompleteOptions(Index)
                End If
                If IsOpenTile(Index) Then PlaceOpenBack(Index)
            ElseIf BackTileIndex <> 100 Then
                ' The back of an open tile follows it.
                With cTile(BackTileIndex)
                    .Level = t.Level
                    .StackOnLevel = t.StackOnLevel
                    SnapTileIntoPlace(BackTileIndex, .PanelLocation)
                End With
            End If
            Status_Text_Icon("", My.Resources.Button_Default)
        ElseIf Not TileEvent Then
            ClearTile(Index)
        ElseIf MsgBox("Are you sure you want to delete this tile?", MsgBoxStyle.Question Or MsgBoxStyle.YesNo, "  Confirm Delete") = MsgBoxResult.Yes Then
            ClearTile(Index)
            CheckForStrays()
            typeChanged = True
        Else
            t.Level = t.PlacedLevel
            SnapTileIntoPlace(Index, t.PlacedLocation)
        End If
        BackTileIndex = 100
        AssignTilePartnumber(Index)
        AssignTileImage(Index)
        IconRed = False : IconGreen = False
        Me.Cursor = cCursors.customCursors(1)
    End Sub

    ''' <summary>The broken back of an open tile, on the other side at the same level; it takes no clicks.</summary>
    Private Sub PlaceOpenBack(ByVal Index As Integer)
        Dim x As Short = FindAvailableTileIndex()
        If x = 100 Then Exit Sub
        With cTile(x)
            .Index = x
            .tHeight = cTile(Index).tHeight
            .Type = If(cTile(Index).Type = TelleRio.TileTypes.Open, TelleRio.TileTypes.Open_Bk, TelleRio.TileTypes.OpenSqr_Bk)
            .Place_Type = .Type
            .Level = cTile(Index).Level
            .StackOnLevel = cTile(Index).StackOnLevel
            .Enabled = False
            SnapTileIntoPlace(x, If(cTile(Index).PanelLocation = PanelLocations.Inside, PanelLocations.Outside, PanelLocations.Inside))
            .Visible = True
        End With
        AssignTilePartnumber(x)
        AssignTileImage(x)
    End Sub

    ''' <summary>
    ''' The placed tile on the other side of the panel whose height overlaps this one's by more than
    ''' the drift allowance; 100 when there is none.
    ''' </summary>
    Private Function FindTile_OppositeSide_Idx(ByVal Index As Short) As Integer
        Dim top As Integer = cTile(Index).Top
        Dim bottom As Integer = top + cTile(Index).Height
        For i As Integer = 0 To 27
            If i <> Index AndAlso cTile(i).Placed AndAlso cTile(i).PanelLocation <> cTile(Index).PanelLocation Then
                If top < cTile(i).Top + cTile(i).Height - TILEDRIFTALLOWANCE And bottom > cTile(i).Top + TILEDRIFTALLOWANCE Then Return i
            End If
        Next
        Return 100
    End Function
#End Region

#Region "Placed tiles"
    ''' <summary>
    ''' The left button starts moving a placed tile (an open tile takes its back along); the right
    ''' one sets up the tile popup for it. Broken backs have no popup.
    ''' </summary>
    Private Sub cTile_MouseDown(ByVal sender As Object, ByVal e As MouseEventArgs)
        If RunCatalog Then Exit Sub
        Dim idx As Short = CType(sender, TelleRio).Index
        IntcurrentTile = idx
        With cTile(idx)
            .ContextMenuStrip = If(.Type = TelleRio.TileTypes.Open_Bk Or .Type = TelleRio.TileTypes.OpenSqr_Bk, Nothing, mnuPopupTile)
            If e.Button = Windows.Forms.MouseButtons.Left Then
                Me.Cursor = cCursors.customCursors(0)
                BackTileIndex = If(IsOpenTile(idx), FindTile_OppositeSide_Idx(idx), 100)
                .BringToFront()
                TileMouseDown(e)
            Else
                Dragging = False
                mnuTileColor.Visible = (CStr(.Tag) = mDeclare.Fabric)
                Select Case .Type
                    Case TelleRio.TileTypes.Open, TelleRio.TileTypes.Open_Squared, TelleRio.TileTypes.Window, TelleRio.TileTypes.Monitor_Arm, TelleRio.TileTypes.Monitor_Arm_Rail
                        mnuPowerOption.Visible = True
                    Case Else
                        mnuPowerOption.Visible = False
                End Select
                mnuInsertTile.Visible = (.Type = TelleRio.TileTypes.Perforated_Dots)
                mnuInsertTile.Checked = (.Insert = TelleRio.PerforInsert.Present)
            End If
        End With
    End Sub
    Private Sub cTile_MouseMove(ByVal sender As Object, ByVal e As MouseEventArgs)
        If Dragging And e.Button = Windows.Forms.MouseButtons.Left Then
            TileMouseMove(CType(sender, TelleRio).Index, PointToClient(CType(sender, Control).PointToScreen(e.Location)))
        ElseIf Not Dragging Then
            Me.Cursor = cCursors.customCursors(1)
            Status_Text_Icon("Right click for Options", Nothing)
        End If
    End Sub
    Private Sub cTile_MouseUp(ByVal sender As Object, ByVal e As MouseEventArgs)
        If Dragging Then TileMouseUp(CType(sender, TelleRio).Index, True)
    End Sub
    Private Sub cTile_MouseLeave(ByVal sender As Object, ByVal e As EventArgs)
        If Not Dragging Then Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>Cutout Location: moves the cutout (or arm) of the tile to the next of top, middle and bottom.</summary>
    Private Sub mnuPowerOption_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuPowerOption.Click
        With cTile(IntcurrentTile)
            .Position = If(.Position = TelleRio.TilePositions.Top, TelleRio.TilePositions.Middle,
                           If(.Position = TelleRio.TilePositions.Middle, TelleRio.TilePositions.Bottom, TelleRio.TilePositions.Top))
            Status_Text_Icon("Cutout location: " & .Position.ToString, Nothing)
        End With
        AssignTilePartnumber(IntcurrentTile)
        typeChanged = True
    End Sub
    ''' <summary>Insert Tile: puts the insert into a perforated dot tile, or takes it out.</summary>
    Private Sub mnuInsertTile_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuInsertTile.Click
        With cTile(IntcurrentTile)
            .Insert = If(.Insert = TelleRio.PerforInsert.Present, TelleRio.PerforInsert.None2, TelleRio.PerforInsert.Present)
        End With
        AssignTilePartnumber(IntcurrentTile)
        AssignTileImage(IntcurrentTile)
        typeChanged = True
    End Sub

    ''' <summary>
    ''' Builds a placed tile's part number from its type, height and the rest (mTile) and shows it as
    ''' the caption when part numbers are on, else its type name.
    ''' </summary>
    Private Sub AssignTilePartnumber(ByVal index As Integer)
        With cTile(index)
            If Not .Placed Then Exit Sub
            .PartNumber = FindPartNumber_Tile(index, .HeightSTR, sWidth)
            .Caption = If(boolViewPartNumber, .PartNumber, .TypeSTR)
        End With
    End Sub

    ''' <summary>With Graphic on, a placed tile shows the picture of its kind; else none.</summary>
    Private Sub AssignTileImage(ByVal index As Integer)
        Dim t As TelleRio = cTile(index)
        Dim img As Image = Nothing
        If t.Placed And boolViewImgOnTile Then
            Select Case t.Type
                Case TelleRio.TileTypes.Acoustical_60_21, TelleRio.TileTypes.Acoustical_65_20
                    img = My.Resources.Acoustic
                Case TelleRio.TileTypes.Open, TelleRio.TileTypes.Open_Squared
                    img = CType(My.Resources.ResourceManager.GetObject("Open" & t.HeightSTR), Image)
                Case TelleRio.TileTypes.Window
                    img = CType(My.Resources.ResourceManager.GetObject("windwo" & t.HeightSTR), Image)
                Case TelleRio.TileTypes.Perforated_Dots
                    img = If(t.Insert = TelleRio.PerforInsert.Present, My.Resources.Perforated_insert, My.Resources.perforated_dot)
                Case TelleRio.TileTypes.Perforated_Squares
                    img = My.Resources.perforatedSqr
                Case TelleRio.TileTypes.Rail, TelleRio.TileTypes.Monitor_Arm, TelleRio.TileTypes.Monitor_Arm_Rail
                    img = My.Resources.Rail
                Case TelleRio.TileTypes.Marker
                    img = My.Resources.Maker
                Case TelleRio.TileTypes.Marker_w_wo_tray
                    img = If(t.Marktray = TelleRio.TileMarkerTray.Tray, My.Resources.marker_try, My.Resources.marker_tryno)
                Case TelleRio.TileTypes.Vert_Storage
                    img = My.Resources.Storage
                Case TelleRio.TileTypes.Architectural_Veneer
                    img = My.Resources.woodH
                Case TelleRio.TileTypes.Architectral_Veneer_Matched
                    img = My.Resources.Veneer46
                Case TelleRio.TileTypes.Face, TelleRio.TileTypes.Cable_Access, TelleRio.TileTypes.Cable_Channel
                    If t.SurfaceMaterial = TelleRio.TileSurfaceMaterial.Foundation Then
                        img = If(t.Type = TelleRio.TileTypes.Face, My.Resources.GroovedTile, My.Resources.GroovedTile1)
                    ElseIf t.SurfaceMaterial = TelleRio.TileSurfaceMaterial.WoodFinish Or t.SurfaceMaterial = TelleRio.TileSurfaceMaterial.Wood Then
                        img = My.Resources.woodH
                    End If
            End Select
        End If
        t.Picture = img
    End Sub
#End Region

End Class
