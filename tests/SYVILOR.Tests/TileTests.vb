Imports SYVILOR

''' <summary>
''' Tiles through the form as the program starts it: a 46" base frame is placed from its palette
''' picture, then tiles are dragged from the palette (the pointer set where the tile is to go),
''' moved, and changed through the tile menu.
''' </summary>
Public Class TileTests
    Inherits BuilderTest

    Public Sub New()
        Start()
        PartNumbersOn()
        CatalogOff()
        Press("Ex_BaseFrame_P_2", Choose("btnOK", "optA"))
    End Sub

    Private Shared Function Tiles() As CanvasTile()
        Return Declared("cTile")
    End Function

    Private Shared Function Placed() As CanvasTile()
        Return Tiles().Where(Function(t) t.Placed).OrderBy(Function(t) t.Top).ToArray()
    End Function

    ''' <summary>Right-clicks a placed tile: it becomes the tile the popup acts on.</summary>
    Private Sub Popup(t As CanvasTile)
        Raise(t, "OnMouseDown", Mouse(MouseButtons.Right))
    End Sub

    Private Shared Function Side(location As DragButton.PBDragButton.PanelLocations) As CanvasTile()
        Return Placed().Where(Function(t) t.PanelLocation = location).ToArray()
    End Function

    ''' <summary>
    ''' Tiles dropped near a level of the outside panel snap onto it with their part numbers; a rail
    ''' at the top of the frame is a top rail; an open tile gets its back on the inside panel.
    ''' </summary>
    <Fact>
    Public Sub TileDroppedOnALevelTakesLevelPositionAndPartNumber()
        DragDrop("Ex_Tackable_L_19", OutsideLeft() + 2, LevelTop(1) + 2)
        DragDrop("Ex_Tackable_L_11", OutsideLeft(), LevelTop(2) - 2)
        DragDrop("Ex_Rail_11", OutsideLeft(), LevelTop(3) + 1)
        Dim t = Placed()
        Assert.Equal({3S, 2S, 1S}, t.Select(Function(x) x.Level))
        Assert.Equal({"FT175.11xxT", "FT170.11xxT", "FT170.19xxT"}, t.Select(Function(x) x.Caption))
        Assert.Equal({LevelTop(3), LevelTop(2), LevelTop(1)}, t.Select(Function(x) x.Top))
        Assert.All(t, Sub(x) Assert.Equal(OutsideLeft(), x.Left))
        Assert.All(t, Sub(x) Assert.Equal(DragButton.PBDragButton.PanelLocations.Outside, x.PanelLocation))

        Click("mnuClearAll")
        DragDrop("Ex_Open_L_19", OutsideLeft(), LevelTop(1))
        Dim back As CanvasTile = Side(DragButton.PBDragButton.PanelLocations.Inside).Single()
        Assert.Equal({CanvasTile.TileTypes.Lower_Open_BK, CanvasTile.TileTypes.Lower_Open}, {back.Type, Side(DragButton.PBDragButton.PanelLocations.Outside).Single().Type})
        Assert.Equal({InsideLeft(), LevelTop(1)}, {back.Left, back.Top})
        Assert.False(back.Enabled)
    End Sub

    ''' <summary>A tile placed with the catalog view off shows its catalog data from its Catalog View.</summary>
    <Fact>
    Public Sub CatalogViewOfATilePlacedWithTheViewOffShowsItsData()
        DragDrop("Ex_Debossed_L_11", OutsideLeft(), LevelTop(2))
        Popup(Placed().Single())
        Click("mnuCatalogView_Tile")
        Assert.Equal("Lower tile, debossed, 11""h", CType(Ctl("ElementPropertyGrid"), PropertyGrid).SelectedObject.Description)
    End Sub

    ''' <summary>
    ''' A power/data tile asks for its cutout when dropped and again from Cutout Location; the
    ''' choice ends its part number.
    ''' </summary>
    <Fact>
    Public Sub PowerDataTileTakesTheCutoutChosenInItsDialog()
        DragDrop("Ex_FabricPowerData_L_19", OutsideLeft(), LevelTop(1), Choose("btnOK", "OptD"))
        Dim t As CanvasTile = Placed().Single()
        Assert.Equal("FT172.19xxD", t.Caption)
        Popup(t)
        Assert.True(CType(Member("mnuPowerOption"), ToolStripMenuItem).Available)
        Click("mnuPowerOption", Choose("btnOK", "OptE"))
        Assert.Equal({"FT172.19xxE", "FT172.19xxE"}, {t.PartNumber, t.Caption})

        ' A credenza tile offers only the receptacle layouts F to M.
        Dim offered As String = ""
        DragDrop("Ex_PaintedPowerData_Credenza_L_30", InsideLeft(), LevelTop(2), Sub(dlg As Form)
                                                                                     offered = String.Concat(dlg.Controls.Find("GroupBox1", True).Single().Controls.OfType(Of RadioButton).Where(Function(o) o.Enabled).Select(Function(o) o.Name.Substring(3)).OrderBy(Function(o) o))
                                                                                     Choose("btnOK", "optH")(dlg)
                                                                                 End Sub)
        Assert.Equal("FGHJLM", offered)
        Assert.Equal("FT371.30xxH", Side(DragButton.PBDragButton.PanelLocations.Inside).Single().PartNumber)
    End Sub

    ''' <summary>
    ''' Where a tile doesn't fit, the status bar says why while it is dragged, and the drop places
    ''' nothing: a lower tile too tall for the space below, a tile over a placed one.
    ''' </summary>
    <Fact>
    Public Sub TileThatDoesNotFitIsRefused()
        Dim pic As Control = Ctl("Ex_Tackable_L_30")
        Drag(pic, OutsideLeft(), LevelTop(3))
        Assert.Equal("The Lower tile is used in the bottom portion of a base frame. The.", Status())
        Drop(pic)
        Assert.Empty(Placed())

        DragDrop("Ex_Tackable_L_19", OutsideLeft(), LevelTop(1))
        DragDrop("Ex_Tackable_L_30", OutsideLeft(), LevelTop(2))
        Assert.Equal(CanvasTile.TileHeights.TH_19, Placed().Single().TileHeight)
    End Sub

    ''' <summary>
    ''' A placed tile dragged to the other panel snaps there; Delete in its popup takes it off, and
    ''' deleting an open tile takes its back with it.
    ''' </summary>
    <Fact>
    Public Sub PlacedTileMovesAndDeleteTakesItOff()
        DragDrop("Ex_Painted_L_11", OutsideLeft(), LevelTop(2))
        DragDrop("Ex_Open_L_19", OutsideLeft(), LevelTop(1))
        Dim t As CanvasTile = Placed().First()
        Drag(t, InsideLeft() + 4, LevelTop(2) + 2)
        Drop(t)
        Assert.Equal({InsideLeft(), LevelTop(2)}, {t.Left, t.Top})
        Assert.Equal(DragButton.PBDragButton.PanelLocations.Inside, t.PlacedLocation)

        Popup(t)
        Click("mnuDeleteTile")
        Assert.False(t.Placed Or t.Visible)
        Assert.Equal(2, Placed().Length)
        Popup(Side(DragButton.PBDragButton.PanelLocations.Outside).Single())
        Click("mnuDeleteTile")
        Assert.Empty(Placed())
    End Sub

    ''' <summary>
    ''' Match Inside to Outside gives the inside panel copies of the outside tiles, Match Outside to
    ''' Inside the other way, with the cutout and position their part numbers end in; Clear All
    ''' Tiles takes them all off.
    ''' </summary>
    <Fact>
    Public Sub MatchCopiesOneSideToTheOtherAndClearTakesAllOff()
        Dim same = Function(x As CanvasTile) x.PartNumber & x.Level & x.Top & x.PowerDataCutout.ToString & x.Position.ToString
        DragDrop("Ex_FabricPowerData_L_19", OutsideLeft(), LevelTop(1), Choose("btnOK", "OptD"))
        DragDrop("Ex_Painted_U_11", OutsideLeft(), LevelTop(3))
        DragDrop("Ex_Laminate_L_30", InsideLeft(), LevelTop(2))
        Click("mnuMatch")
        Dim outside = Side(DragButton.PBDragButton.PanelLocations.Outside)
        Dim inside = Side(DragButton.PBDragButton.PanelLocations.Inside)
        Assert.Equal(outside.Select(same), inside.Select(same))
        Assert.All(inside, Sub(x) Assert.Equal(InsideLeft(), x.Left))

        Click("mnuClearAll")
        DragDrop("Ex_Rail_11", InsideLeft(), LevelTop(3))
        DragDrop("Ex_Tackable_L_19", OutsideLeft(), LevelTop(1))
        Click("mnuMatchOutToIn")
        Assert.Equal(Side(DragButton.PBDragButton.PanelLocations.Inside).Select(same), Side(DragButton.PBDragButton.PanelLocations.Outside).Select(same))
        Assert.Equal("FT175.11xxT", Placed()(0).PartNumber)
        Assert.Equal(OutsideLeft(), Side(DragButton.PBDragButton.PanelLocations.Outside).Single().Left)
        Click("mnuClearAll")
        Assert.Empty(Placed())
    End Sub

    ''' <summary>
    ''' The fabric colour picked on the status bar goes to new fabric tiles, not to a painted one;
    ''' Edit Color recolours every tile of the tile's colour; the default and a tile's colour swap
    ''' both ways.
    ''' </summary>
    <Fact>
    Public Sub FabricColoursGoToTheTiles()
        Dim swatch = Function(n As Integer) Sub(dlg As Form)
                                                CType(dlg.Controls.Find("Swatch" & n, True).Single(), Button).PerformClick()
                                                CType(dlg.Controls.Find("OK", True).Single(), Button).PerformClick()
                                            End Sub
        Dim fabric As ToolStripStatusLabel = Member("picStatusBarColor")
        ' The default fabric colour is a user setting: it is put back afterwards.
        Dim settings As Object = GetType(CanvasTile).Assembly.GetType("SYVILOR.My.MySettings").GetProperty("Default").GetValue(Nothing)
        Dim before As Drawing.Color = settings.FabricColor
        Try
            WithDialog(Sub() fabric.PerformClick(), swatch(3))
            Dim colours = CType(Declared("ColorColor"), Drawing.Color())
            Assert.Equal(colours(3), fabric.BackColor)
            DragDrop("Ex_Tackable_L_19", OutsideLeft(), LevelTop(1))
            DragDrop("Ex_Tackable_U_11", OutsideLeft(), LevelTop(3))
            Dim t = Placed()
            Assert.All(t, Sub(x) Assert.Equal(colours(3), x.ButtonColor))

            Popup(t(0))
            Click("mnuEditColor", swatch(5))
            Assert.All(t, Sub(x) Assert.Equal(colours(5), x.ButtonColor))
            Click("mnuTileToDefault")
            Assert.Equal(colours(3), t(0).ButtonColor)
            Popup(t(1))
            Click("mnuDefaultToTile")
            Assert.Equal(colours(5), fabric.BackColor)
            DragDrop("Ex_Painted_U_11", InsideLeft(), LevelTop(3))
            Assert.NotEqual(fabric.BackColor, Side(DragButton.PBDragButton.PanelLocations.Inside).Single().ButtonColor)
        Finally
            settings.FabricColor = before
            settings.Save()
        End Try
    End Sub

    ''' <summary>
    ''' A tile dropped on a stacked add-on stands on it (StackOnLevel) and comes off with it.
    ''' </summary>
    <Fact>
    Public Sub TileOnAnAddOnComesOffWithIt()
        Press("Ex_StackingFrame_2")
        DragDrop("Ex_Painted_U_22", OutsideLeft(), LevelTop(5))
        DragDrop("Ex_Tackable_L_19", OutsideLeft(), LevelTop(1))
        Dim t = Placed()
        Assert.Equal({1S, 0S}, t.Select(Function(x) x.StackOnLevel))
        Click("mnuRemoveTop")
        Assert.Equal(t(1), Placed().Single())
    End Sub

    ''' <summary>The part numbers mTileInfo builds for the kinds that leave out or add parts.</summary>
    <Fact>
    Public Sub PartNumbersFollowTheKindOfTile()
        Dim t As CanvasTile = Tiles()(0)
        Dim pn = Function(type As CanvasTile.TileTypes, h As CanvasTile.TileHeights) As String
                     t.Type = type
                     t.TileHeight = h
                     Dim info As Type = GetType(CanvasTile).Assembly.GetType("SYVILOR.mTileInfo")
                     Return CStr(info.GetMethod("FindPartNumber_Tile").Invoke(Nothing, {0, t.HeightSTR, "xx"}))
                 End Function
        Assert.Equal("FT176.4xxAW", pn(CanvasTile.TileTypes.Veneer_Matched_Set, CanvasTile.TileHeights.TH_41))
        Assert.Equal("FT174.xx", pn(CanvasTile.TileTypes.Lower_Open, CanvasTile.TileHeights.TH_19))
        Assert.Equal("FT185.22xx", pn(CanvasTile.TileTypes.Upper_Open, CanvasTile.TileHeights.TH_22))
        Assert.Equal("FT188.xxR", pn(CanvasTile.TileTypes.OffModule_FabricR, CanvasTile.TileHeights.TH_11))
        Assert.Equal("FT179.07xx", pn(CanvasTile.TileTypes.Monitor_Arm_Kit, CanvasTile.TileHeights.TH_7))
        t.PowerDataCutout = CanvasTile.PowerDataCutouts.R
        Assert.Equal("FT184.xxTR", pn(CanvasTile.TileTypes.Upper_Power_Data_fabric, CanvasTile.TileHeights.TH_11))
        Assert.Equal("", pn(CanvasTile.TileTypes.Upper_Open_BK, CanvasTile.TileHeights.TH_22))
    End Sub
End Class
