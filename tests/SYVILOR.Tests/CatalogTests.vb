
''' <summary>
''' Catalog View and Properties of frames and tiles, through the builder as mMain starts it,
''' answered from the stand-in's Catalog.txt.
''' </summary>
Public Class CatalogTests
    Private Const Flags As BindingFlags = BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public

    Private Shared Function StartBuilder() As Form
        Dim dir As String = Path.Combine(Path.GetTempPath(), "Catalog" & Guid.NewGuid().ToString("N").Substring(0, 6))
        Directory.CreateDirectory(dir)
        Dim frm As Form = SYVILOR.mMain.Start({dir, Path.Combine(dir, "SYVILOR.ini")})
        frm.Show()
        Application.DoEvents()
        Return frm
    End Function

    Private Shared Function Ctl(frm As Form, name As String) As Control
        Return frm.Controls.Find(name, True).Single()
    End Function

    Private Shared Sub Click(frm As Form, menu As String)
        CType(frm.GetType().GetProperty(menu, Flags).GetValue(frm), ToolStripMenuItem).PerformClick()
        Application.DoEvents()
    End Sub

    Private Shared Function Item(frm As Form, name As String, index As Integer) As Object
        Return CType(frm.GetType().Assembly.GetType("SYVILOR.mDeclare").GetField(name).GetValue(Nothing), Object())(index)
    End Function

    Private Shared Function Grid(frm As Form, name As String) As Object
        Dim g As PropertyGrid = CType(Ctl(frm, name), PropertyGrid)
        Assert.True(g.Visible)
        Return g.SelectedObject
    End Function

    ''' <summary>Runs act and answers the dialog it opens with the radio button choice and OK.</summary>
    Private Shared Sub Answer(frm As Form, choice As String, act As Action)
        Dim handler As EventHandler = Sub(s, e)
                                          Dim dlg As Form = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(f) f IsNot frm AndAlso f.Visible)
                                          If dlg Is Nothing Then Exit Sub
                                          CType(Ctl(dlg, choice), RadioButton).Checked = True
                                          CType(Ctl(dlg, "btnOK"), Button).PerformClick()
                                      End Sub
        AddHandler Application.Idle, handler
        act()
        RemoveHandler Application.Idle, handler
    End Sub

    ''' <summary>
    ''' Catalog View on a placed base frame shows its description and price from the catalog,
    ''' Properties the frame and its options; a part number not in the catalog is reported.
    ''' </summary>
    <Fact>
    Public Sub CatalogViewShowsTheFramesCatalogDataAndReportsAnUnknownOne()
        Dim frm As Form = StartBuilder()
        Try
            frm.GetType().GetField("boolCatalogView", Flags).SetValue(frm, True)
            Answer(frm, "optN", Sub() GetType(Control).GetMethod("OnMouseDown", Flags).Invoke(Ctl(frm, "Ex_BaseFrame_P_0"), {New MouseEventArgs(MouseButtons.Left, 1, 1, 1, 0)}))
            Click(frm, "mnuCatalogView_Panel")
            Dim part As Object = Grid(frm, "PanelPropertyGrid")
            Assert.Equal("Base frame, 35""h, no base power", part.Description)
            Assert.Equal("395.00", part.ListPrice)
            Click(frm, "mnuProperties")
            Assert.Equal("FT110.35xxN", Grid(frm, "PanelPropertyGrid").PartNumber)
            Assert.Equal("?? ", Grid(frm, "PanelPropertyGrid").FrameOptions)

            Item(frm, "cPanel", 0).PartNumber = "FT110.35xxQ"
            Click(frm, "mnuCatalogView_Panel")
            Assert.Equal("FT110.35xxQ is not in the catalog", CType(Ctl(frm, "StatusBar"), StatusStrip).Items(0).Text)
        Finally
            frm.GetType().Assembly.GetType("SYVILOR.mDeclare").GetField("typeChanged").SetValue(Nothing, False)
            frm.Close()
        End Try
    End Sub

    ''' <summary>
    ''' A tile with a group left to answer stays incomplete though a later group has its one option;
    ''' the option chosen for it completes the tile, stays in its SIF data and shows in Properties.
    ''' </summary>
    <Fact>
    Public Sub AChosenOptionCompletesTheTileAndIsKept()
        Dim frm As Form = StartBuilder()
        Try
            Dim tile As Object = Item(frm, "cTile", 0)
            tile.Type = SYVILOR.CanvasTile.TileTypes.Upper_Tackable_Fabric
            tile.TileTypeCode = SYVILOR.CanvasTile.TileTypeCodes.FT181
            tile.TileHeight = SYVILOR.CanvasTile.TileHeights.TH_37
            tile.SurfaceMaterial = SYVILOR.CanvasTile.TileSurfaceMaterial.T
            tile.PartNumber = "FT181.37xxT"
            frm.GetType().Assembly.GetType("SYVILOR.mTileInfo").GetField("IntcurrentTile").SetValue(Nothing, 0S)
            Click(frm, "mnuCatalogView_Tile")
            Assert.Equal("?? T1 ", Grid(frm, "ElementPropertyGrid").Options)
            Assert.False(tile.Complete)

            tile.TileOptions = "B T1 "
            Click(frm, "mnuCatalogView_Tile")
            Assert.True(tile.Complete)
            Assert.Equal("Grade B fabric", tile.sifData.ODs(1, 1))
            Click(frm, "mnuTileProperties")
            Assert.Equal("B T1 ", Grid(frm, "ElementPropertyGrid").Options)
        Finally
            frm.Close()
        End Try
    End Sub
End Class
