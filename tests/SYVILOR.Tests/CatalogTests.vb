''' <summary>
''' Catalog View and Properties of frames and tiles, through the builder as mMain starts it,
''' answered from the stand-in's Catalog.txt.
''' </summary>
Public Class CatalogTests
    Inherits BuilderTest

    Public Sub New()
        Start()
    End Sub

    Private Function Grid(name As String) As Object
        Dim g As PropertyGrid = Ctl(name)
        Assert.True(g.Visible)
        Return g.SelectedObject
    End Function

    ''' <summary>
    ''' Catalog View on a placed base frame shows its description and price from the catalog,
    ''' Properties the frame and its options (its leveler left unanswered in the catalog's window);
    ''' a part number not in the catalog is reported.
    ''' </summary>
    <Fact>
    Public Sub CatalogViewShowsTheFramesCatalogDataAndReportsAnUnknownOne()
        frm.GetType().GetField("boolCatalogView", Flags).SetValue(frm, True)
        Press("Ex_BaseFrame_P_0", Sub(dlg) If dlg.Name = "CatalogReader" Then Choose("btnCancel")(dlg) Else Choose("btnOK", "optN")(dlg))
        Click("mnuCatalogView_Panel", Choose("btnCancel"))
        Dim part As Object = Grid("PanelPropertyGrid")
        Assert.Equal("Base frame, 35""h, no base power", part.Description)
        Assert.Equal("395.00", part.ListPrice)
        Click("mnuProperties")
        Assert.Equal("FT110.35xxN", Grid("PanelPropertyGrid").PartNumber)
        Assert.Equal("?? ", Grid("PanelPropertyGrid").FrameOptions)

        Declared("cPanel")(0).PartNumber = "FT110.35xxQ"
        Click("mnuCatalogView_Panel")
        Assert.Equal("FT110.35xxQ is not in the catalog", Status())
    End Sub

    ''' <summary>
    ''' A tile with a group left to answer (Cancel in the catalog's window) stays incomplete though a
    ''' later group has its one option; the option chosen for it completes the tile, stays in its SIF
    ''' data and shows in Properties.
    ''' </summary>
    <Fact>
    Public Sub AChosenOptionCompletesTheTileAndIsKept()
        Dim tile As Object = Declared("cTile")(0)
        tile.Type = SYVILOR.CanvasTile.TileTypes.Upper_Tackable_Fabric
        tile.TileTypeCode = SYVILOR.CanvasTile.TileTypeCodes.FT181
        tile.TileHeight = SYVILOR.CanvasTile.TileHeights.TH_37
        tile.SurfaceMaterial = SYVILOR.CanvasTile.TileSurfaceMaterial.T
        tile.PartNumber = "FT181.37xxT"
        frm.GetType().Assembly.GetType("SYVILOR.mTileInfo").GetField("IntcurrentTile").SetValue(Nothing, 0S)
        Click("mnuCatalogView_Tile", Choose("btnCancel"))
        Assert.Equal("?? T1 ", Grid("ElementPropertyGrid").Options)
        Assert.False(tile.Complete)

        tile.TileOptions = "B T1 "
        Click("mnuCatalogView_Tile")
        Assert.True(tile.Complete)
        Assert.Equal("Grade B fabric", tile.sifData.ODs(1, 1))
        Click("mnuTileProperties")
        Assert.Equal("B T1 ", Grid("ElementPropertyGrid").Options)
    End Sub
End Class
