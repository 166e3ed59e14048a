
''' <summary>
''' Catalog View and Properties of frames and tiles, through the builder as cPBHEI starts it with
''' the catalog view on, answered from the stand-in's Catalog.txt.
''' </summary>
Public Class CatalogTests
    Inherits BuilderTest

    Public Sub New()
        StartOn(False)
        Field(frm, "boolCatalogView") = True
    End Sub

    Private Function Grid(name As String) As Object
        Dim g As PropertyGrid = CType(Ctl(name), PropertyGrid)
        Assert.True(g.Visible)
        Return g.SelectedObject
    End Function

    ''' <summary>Presses Cancel in the catalog's option window once it opens.</summary>
    Private Shared Sub CancelOptions()
        WhenShown(Function(f) f.Name = "CatalogReader", Sub(f) f.DialogResult = DialogResult.Cancel)
    End Sub

    ''' <summary>
    ''' A placed frame is read from the catalog: Catalog View shows its description and price; a
    ''' group left to answer (Cancel in the catalog's window) keeps it incomplete though a later group
    ''' has its one option.
    ''' Properties shows the frame itself. A part number not in the catalog is reported.
    ''' </summary>
    <Fact>
    Public Sub CatalogViewShowsTheFramesCatalogDataAndReportsAnUnknownOne()
        CancelOptions()
        Press(Ctl("Frame46"))
        CancelOptions()
        Click("mnuCatalogView_Panel")
        Dim part As Object = Grid("PanelPropertyGrid")
        Assert.Equal("Frame, 46""h, no power", part.Description)
        Assert.Equal("385.00", part.ListPrice)
        Assert.Equal("?? GL ", part.Options)
        Assert.False(part.Complete)
        Click("mnuProperties")
        Assert.Equal("E1109.46xxN", Grid("PanelPropertyGrid").PartNumber)

        Click("mnuNew")
        CancelOptions()
        Press(Ctl("Frame30"))
        CType(Field(Nothing, "cPanel"), Object())(0).PartNumber = "E1109.30xxQ"
        Click("mnuCatalogView_Panel")
        Assert.Equal("E1109.30xxQ is not in the catalog", StatusText())
    End Sub

    ''' <summary>
    ''' An option chosen for a tile is handed back to the catalog: it completes the tile, its SIF data
    ''' holds the option, and Properties shows it.
    ''' </summary>
    <Fact>
    Public Sub AChosenOptionCompletesTheTileAndIsKept()
        Dim tile As Object = CType(Field(Nothing, "cTile"), Object())(0)
        tile.Type = CYDEVEL.TelleRio.TileTypes.Face
        tile.tHeight = CYDEVEL.TelleRio.TileHeights.TH_16
        tile.SurfaceMaterial = CYDEVEL.TelleRio.TileSurfaceMaterial.Fabric
        tile.PartNumber = "E1420.16xxFabric"
        frm.GetType().Assembly.GetType("CYDEVEL.mTile").GetField("IntcurrentTile").SetValue(Nothing, 0S)
        CancelOptions()
        Click("mnuCatalogView_Tile")
        Assert.Equal("Face tile, fabric, 16""h", Grid("ElementPropertyGrid").Description)
        Assert.False(tile.Complete)

        tile.TileOptions = "C "
        Click("mnuCatalogView_Tile")
        Assert.True(tile.Complete)
        Assert.Equal("Grade C fabric", tile.sifData.ODs(1, 1))
        Click("mnuTileProperties")
        Assert.Equal("C ", Grid("ElementPropertyGrid").Options)
    End Sub
End Class
