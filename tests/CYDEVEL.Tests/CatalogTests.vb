Imports System.Reflection

''' <summary>
''' Catalog View and Properties of frames and tiles, through the builder as cPBHEI starts it with
''' the catalog view on, answered from the stand-in's Catalog.txt.
''' </summary>
Public Class CatalogTests
    Private Const Flags As BindingFlags = BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public

    Private Shared Function StartBuilder() As Form
        Dim dir As String = Path.Combine(Path.GetTempPath(), "Catalog" & Guid.NewGuid().ToString("N").Substring(0, 6))
        Directory.CreateDirectory(dir)
        Dim frm As Form = CYDEVEL.cPBHEI.Start({dir})
        frm.Show()
        Application.DoEvents()
        frm.GetType().GetField("boolCatalogView", Flags).SetValue(frm, True)
        Return frm
    End Function

    Private Shared Function Ctl(frm As Form, name As String) As Control
        Return frm.Controls.Find(name, True).Single()
    End Function

    Private Shared Sub Click(frm As Form, menu As String)
        CType(frm.GetType().GetProperty(menu, Flags).GetValue(frm), ToolStripMenuItem).PerformClick()
        Application.DoEvents()
    End Sub

    Private Shared Function Globals(frm As Form, module_ As String, name As String) As Object
        Return frm.GetType().Assembly.GetType("CYDEVEL." & module_).GetField(name).GetValue(Nothing)
    End Function

    Private Shared Function Grid(frm As Form, name As String) As Object
        Dim g As PropertyGrid = CType(Ctl(frm, name), PropertyGrid)
        Assert.True(g.Visible)
        Return g.SelectedObject
    End Function

    ''' <summary>
    ''' A placed frame is read from the catalog: Catalog View shows its description and price; a
    ''' group left to answer keeps it incomplete though a later group has its one option.
    ''' Properties shows the frame itself. A frame not in the catalog is reported.
    ''' </summary>
    <Fact>
    Public Sub CatalogViewShowsTheFramesCatalogDataAndReportsAnUnknownOne()
        Dim frm As Form = StartBuilder()
        Try
            GetType(Control).GetMethod("OnMouseDown", Flags).Invoke(Ctl(frm, "Frame46"), {New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0)})
            Click(frm, "mnuCatalogView_Panel")
            Dim part As Object = Grid(frm, "PanelPropertyGrid")
            Assert.Equal("Frame, 46""h, no power", part.Description)
            Assert.Equal("385.00", part.ListPrice)
            Assert.Equal("?? GL ", part.Options)
            Assert.False(part.Complete)
            Click(frm, "mnuProperties")
            Assert.Equal("E1109.46xxN", Grid(frm, "PanelPropertyGrid").PartNumber)

            Click(frm, "mnuNew")
            GetType(Control).GetMethod("OnMouseDown", Flags).Invoke(Ctl(frm, "Frame30"), {New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0)})
            Click(frm, "mnuCatalogView_Panel")
            Assert.Equal("E1109.30xxN is not in the catalog", CType(Ctl(frm, "StatusBar"), StatusStrip).Items(0).Text)
        Finally
            frm.Close()
        End Try
    End Sub

    ''' <summary>
    ''' An option chosen for a tile is handed back to the catalog: it completes the tile, its SIF data
    ''' holds the option, and Properties shows it.
    ''' </summary>
    <Fact>
    Public Sub AChosenOptionCompletesTheTileAndIsKept()
        Dim frm As Form = StartBuilder()
        Try
            Dim tile As Object = CType(Globals(frm, "mDeclare", "cTile"), Object())(0)
            tile.Type = CYDEVEL.TelleRio.TileTypes.Face
            tile.tHeight = CYDEVEL.TelleRio.TileHeights.TH_16
            tile.SurfaceMaterial = CYDEVEL.TelleRio.TileSurfaceMaterial.Fabric
            tile.PartNumber = "E1420.16xxFabric"
            frm.GetType().Assembly.GetType("CYDEVEL.mTile").GetField("IntcurrentTile").SetValue(Nothing, 0S)
            Click(frm, "mnuCatalogView_Tile")
            Assert.Equal("Face tile, fabric, 16""h", Grid(frm, "ElementPropertyGrid").Description)
            Assert.False(tile.Complete)

            tile.TileOptions = "C "
            Click(frm, "mnuCatalogView_Tile")
            Assert.True(tile.Complete)
            Assert.Equal("Grade C fabric", tile.sifData.ODs(1, 1))
            Click(frm, "mnuTileProperties")
            Assert.Equal("C ", Grid(frm, "ElementPropertyGrid").Options)
        Finally
            frm.Close()
        End Try
    End Sub
End Class
