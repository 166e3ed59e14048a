Imports CYDEVEL
Imports DragButton.PBDragButton

''' <summary>
''' Tiles dragged from the palette onto a 46" frame placed by its palette picture, with the
''' catalog view off and part numbers on; the drag is raised on the controls as a mouse would.
''' </summary>
Public Class TileTests
    Inherits BuilderTest

    ''' <summary>
    ''' Each test starts the builder on an empty folder, unregistered. The catalog view is off, so
    ''' placing a frame opens no catalog window, and part numbers are shown.
    ''' </summary>
    Public Sub New()
        StartOn(False)
        Field(frm, "boolCatalogView") = False
        Field(frm, "boolViewPartNumber") = True
    End Sub

    ''' <summary>
    ''' Only the first 28 entries of mDeclare's cTile are looked at; Placed keeps their array order,
    ''' and the tests index into that order.
    ''' </summary>
    Private Function Tiles() As TelleRio()
        Return CType(Field(Nothing, "cTile"), TelleRio()).Take(28).ToArray()
    End Function

    Private Function Placed() As TelleRio()
        Return Tiles().Where(Function(t) t.Placed).ToArray()
    End Function

    ''' <summary>
    ''' Calls the control's protected On&lt;ev&gt; handler by reflection with a left button, one
    ''' click and the given client point, as a real mouse event would arrive.
    ''' </summary>
    Private Shared Sub Raise(ByVal c As Control, ByVal ev As String, ByVal at As Point)
        Run(c, "On" & ev, New MouseEventArgs(MouseButtons.Left, 1, at.X, at.Y, 0))
    End Sub

    ''' <summary>Presses c at (5, 5), moves so that the grabbed tile's corner is at the form point to, releases.</summary>
    Private Sub Drag(ByVal c As Control, ByVal toPoint As Point)
        ' The grab is at (5, 5), so the move target is toPoint less the control's form origin plus
        ' that offset. For example, a control at form (100, 200) dragged to (300, 250) moves to
        ' client (205, 55), which carries its corner to (300, 250).
        Dim origin As Point = frm.PointToClient(c.PointToScreen(Point.Empty))
        Dim at As New Point(toPoint.X - origin.X + 5, toPoint.Y - origin.Y + 5)
        Raise(c, "MouseDown", New Point(5, 5))
        Raise(c, "MouseMove", at)
        Raise(c, "MouseUp", at)
    End Sub

    Private Function Level(ByVal n As Integer) As Integer
        ' Tile_Level<n> is the top of level n in form coordinates, which the tests compare with a
        ' placed tile's Top.
        Return CInt(Field(Nothing, "Tile_Level" & n))
    End Function

    ''' <summary>Form point of the outside (or inside) panel's tile corner, dropped a few pixels below level n's top.</summary>
    Private Function AtLevel(ByVal n As Integer, Optional ByVal inside As Boolean = False) As Point
        Return New Point(CInt(Field(Nothing, If(inside, "insidePanelLeft", "outsidePanelLeft"))), Level(n) + 4)
    End Function

    <Fact>
    Public Sub TilesDroppedOnTheFrameTakeTheirLevelPositionPartNumberAndColour()
        Press(Ctl("Frame46"))
        ' The colour is set before the drags because a tile takes the status bar colour at the
        ' moment it is dropped.
        Part("picStatusBarColor").BackColor = Color.FromArgb(10, 120, 30)
        Drag(Ctl("tile_FaceF16"), AtLevel(2))
        Drag(Ctl("tile_FaceP8"), AtLevel(3))
        Drag(Ctl("Tile_Rail8"), AtLevel(4))
        Dim t = Placed()
        Assert.Equal({"E1420.16xxFabric", "E1420.08xxSteel", "E1425.08xx"}, t.Select(Function(x) x.Caption))
        Assert.Equal({2S, 3S, 4S}, t.Select(Function(x) x.Level))
        Assert.Equal({Level(2), Level(3), Level(4)}, t.Select(Function(x) x.Top))
        Assert.True(t.All(Function(x) x.PanelLocation = PanelLocations.Outside And x.Left = AtLevel(1).X))
        Assert.Equal(Color.FromArgb(10, 120, 30), t(0).ButtonColor)
    End Sub

    <Fact>
    Public Sub TilesThatDoNotFitAreRefusedWithTheirReason()
        ' With no frame placed, any drop is refused and only the status text changes.
        Drag(Ctl("tile_FaceF16"), AtLevel(2))
        Assert.Equal("Place a frame first.", StatusText())
        Press(Ctl("Frame46"))
        Drag(Ctl("tile_FaceF48"), AtLevel(5))
        Assert.Equal("The tile is too tall for the space left at this level.", StatusText())
        ' Once the 8" tile sits at level 1, the 16" tile no longer fits at level 2, so the room at
        ' a level depends on tiles below it.
        Drag(Ctl("tile_FaceP8"), AtLevel(1))
        Drag(Ctl("tile_FaceF16"), AtLevel(2))
        Assert.Equal("The tile is too tall for the space left at this level.", StatusText())
        Drag(Ctl("tile_Face_Floor_F22"), AtLevel(3, True))
        Assert.Equal("This tile reaches the floor: drop it at the bottom of the panel.", StatusText())
        ' The floor tile is refused at level 3 but taken at level 4, where its bottom lands 12
        ' pixels below Level(0).
        Drag(Ctl("tile_Face_Floor_F38"), AtLevel(4, True))
        Dim t = Placed()
        Assert.Equal({"E1420.08xxSteel", "E1420.38xxFabric"}, t.Select(Function(x) x.PartNumber))
        Assert.Equal(Level(0) + 12, t(1).Bottom)
    End Sub

    <Fact>
    Public Sub OpenTilesTakeTheirBackAlongAndDeleteRemovesTheOtherSide()
        Press(Ctl("Frame46"))
        Drag(Ctl("tile_OpenMid16"), AtLevel(2))
        Dim openTile = Placed().Single(Function(x) x.Type = TelleRio.TileTypes.Open)
        ' Dragging the placed open tile moves it. Its back goes to the inside at the same level
        ' and top, and deleting the front removes both.
        Drag(openTile, AtLevel(4))
        Dim back = Placed().Single(Function(x) x.Type = TelleRio.TileTypes.Open_Bk)
        Assert.Equal({4S, 4S}, {openTile.Level, back.Level})
        Assert.Equal({Level(4), Level(4)}, {openTile.Top, back.Top})
        Assert.Equal(PanelLocations.Inside, back.PanelLocation)
        Click("mnuDeleteTile", openTile)
        Assert.Empty(Placed())
        Drag(Ctl("tile_WindowMid16"), AtLevel(2))
        Drag(Ctl("tile_WindowMid16"), AtLevel(2, True))
        Drag(Ctl("tile_FaceP8"), AtLevel(3))
        ' Deleting one of the two window tiles removes its partner on the other side too, leaving
        ' only the face tile.
        Click("mnuDeleteTile", Placed().First(Function(x) x.Type = TelleRio.TileTypes.Window))
        Assert.Equal({"E1420.08xxSteel"}, Placed().Select(Function(x) x.PartNumber))
    End Sub

    <Fact>
    Public Sub MatchCopiesTheTilesWithTheirPartsAndClearEmptiesThePanel()
        Press(Ctl("Frame46"))
        Drag(Ctl("tile_FaceP8"), AtLevel(1, True))
        Drag(Ctl("Tile_Mark_tray16"), AtLevel(3, True))
        Click("mnuMatchOutToIn")
        ' mnuPN is clicked twice so the part number view ends as it began before the captions are
        ' read.
        Click("mnuPN")
        Click("mnuPN")
        Dim outside = Placed().Where(Function(x) x.PanelLocation = PanelLocations.Outside)
        Assert.Equal({"E1420.08xxSteel", "E1438.16xxTray"}, outside.Select(Function(x) x.Caption).OrderBy(Function(x) x))
        Click("mnuMatch")
        Assert.Equal(4, Placed().Length)
        Click("mnuClearAll")
        Assert.Empty(Placed())
    End Sub

    <Fact>
    Public Sub PopupItemsChangeTheTilesPartNumberPictureAndColour()
        Press(Ctl("Frame46"))
        Drag(Ctl("Tile_perforated_Dot16"), AtLevel(2))
        Drag(Ctl("tile_WindowMid16"), AtLevel(4))
        Dim dots = Placed()(0), window = Placed()(1)
        ' Passing the tile right-clicks it first, so the popup item acts on that tile.
        Click("mnuInsertTile", dots)
        Click("mnuPowerOption", window)
        Assert.Equal({"E1442.16xxPresent", "E1415.16xxBottom"}, {dots.Caption, window.Caption})
        Field(frm, "boolViewImgOnTile") = False
        Click("mnuGraphic")
        Assert.NotNull(window.Picture)
        Drag(Ctl("tile_FaceF8"), AtLevel(5))
        Part("picStatusBarColor").BackColor = Color.Gold
        ' Reset to default gives the tile the status bar colour current at the click, not the one
        ' it was dropped with.
        Click("mnuTileToDefault", Placed()(2))
        Assert.Equal(Color.Gold, Placed()(2).ButtonColor)
    End Sub
End Class
