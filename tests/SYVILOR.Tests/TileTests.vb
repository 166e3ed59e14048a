Imports SYVILOR

''' <summary>
''' Tiles through the form as the program starts it: a 46" base frame is placed from its palette
''' picture, then tiles are dragged from the palette (the pointer set where the tile is to go),
''' moved, and changed through the tile menu.
''' </summary>
Public Class TileTests
    Implements IDisposable

    Private ReadOnly dir As String = Path.Combine(Path.GetTempPath(), "Tiles" & Guid.NewGuid().ToString("N").Substring(0, 6))
    Private ReadOnly frm As Form

    Public Sub New()
        Directory.CreateDirectory(dir)
        frm = SYVILOR.mMain.Start({dir, Path.Combine(dir, "SYVILOR.ini")})
        frm.Show()
        Application.DoEvents()
        Dim pn As ToolStripMenuItem = Member("mnuPN")
        If Not pn.Checked Then pn.PerformClick()
        Dim catalog As ToolStripButton = Member("btCatalogView")
        If catalog.Checked Then Raise(Member("MnuToolBar"), "OnItemClicked", New ToolStripItemClickedEventArgs(catalog))
        Press("Ex_BaseFrame_P_2", Answer("btnOK", "optA"))
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Declared("typeChanged").SetValue(Nothing, False)
        frm.Close()
        Directory.Delete(dir, True)
    End Sub

    Private Shared Function Declared(name As String) As FieldInfo
        Return GetType(cCanvasPanel).Assembly.GetType("SYVILOR.mDeclare").GetField(name)
    End Function

    Private Shared Function Tiles() As CanvasTile()
        Return CType(Declared("cTile").GetValue(Nothing), CanvasTile())
    End Function

    Private Shared Function Placed() As CanvasTile()
        Return Tiles().Where(Function(t) t.Placed).OrderBy(Function(t) t.Top).ToArray()
    End Function

    Private Shared Function LevelTop(level As Integer) As Integer
        Return CInt(Declared("Tile_Level" & level).GetValue(Nothing))
    End Function

    Private Function Member(name As String) As Object
        Dim p As PropertyInfo = frm.GetType().GetProperty(name, BindingFlags.NonPublic Or BindingFlags.Instance)
        If p IsNot Nothing Then Return p.GetValue(frm)
        Return frm.GetType().GetField(name, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(frm)
    End Function

    Private Shared Sub Raise(target As Object, method As String, e As EventArgs)
        target.GetType().GetMethod(method, BindingFlags.NonPublic Or BindingFlags.Instance, Nothing, {e.GetType()}, Nothing).Invoke(target, {e})
    End Sub

    Private Shared Function Mouse(Optional button As MouseButtons = MouseButtons.Left) As MouseEventArgs
        Return New MouseEventArgs(button, 1, 10, 10, 0)
    End Function

    ''' <summary>Runs act; answer gets the first dialog it opens.</summary>
    Private Sub WithDialog(act As Action, answer As Action(Of Form))
        Dim handler As EventHandler = Nothing
        handler = Sub(s, e)
                      Dim dlg As Form = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(f) f IsNot frm AndAlso f.Visible)
                      If dlg Is Nothing Then Return
                      RemoveHandler Application.Idle, handler
                      answer(dlg)
                  End Sub
        If answer IsNot Nothing Then AddHandler Application.Idle, handler
        Try
            act()
        Finally
            RemoveHandler Application.Idle, handler
        End Try
    End Sub

    Private Shared Function Answer(button As String, ParamArray options() As String) As Action(Of Form)
        Return Sub(dlg)
                   For Each o In options
                       CType(dlg.Controls.Find(o, True).Single(), RadioButton).Checked = True
                   Next
                   CType(dlg.Controls.Find(button, True).Single(), Button).PerformClick()
               End Sub
    End Function

    Private Sub Press(name As String, Optional answer As Action(Of Form) = Nothing)
        WithDialog(Sub() Raise(frm.Controls.Find(name, True).Single(), "OnMouseDown", Mouse()), answer)
    End Sub

    ''' <summary>
    ''' Presses the left button on source (a palette picture or a placed tile) and moves the
    ''' pointer so that the tile's corner comes to (x, y) in the form.
    ''' </summary>
    Private Sub Drag(source As Control, x As Integer, y As Integer)
        Raise(source, "OnMouseDown", Mouse())
        Cursor.Position = frm.PointToScreen(New Drawing.Point(x + 8, y + 8))
        Application.DoEvents()
        ' The first move brings the tile under the pointer; the fit is checked where it was.
        For i As Integer = 1 To 3
            Raise(source, "OnMouseMove", Mouse())
        Next
    End Sub

    Private Sub Drop(source As Control, Optional answer As Action(Of Form) = Nothing)
        WithDialog(Sub() Raise(source, "OnMouseUp", Mouse()), answer)
    End Sub

    ''' <summary>Drags a tile from the palette picture and drops it with its corner at (x, y).</summary>
    Private Sub DragDrop(palette As String, x As Integer, y As Integer, Optional answer As Action(Of Form) = Nothing)
        Dim pic As Control = frm.Controls.Find(palette, True).Single()
        Drag(pic, x, y)
        Drop(pic, answer)
    End Sub

    Private Sub Click(menu As String, Optional answer As Action(Of Form) = Nothing)
        WithDialog(Sub() CType(Member(menu), ToolStripMenuItem).PerformClick(), answer)
    End Sub

    ''' <summary>Right-clicks a placed tile: it becomes the tile the popup acts on.</summary>
    Private Sub Popup(t As CanvasTile)
        Raise(t, "OnMouseDown", Mouse(MouseButtons.Right))
    End Sub

    Private Function Status() As String
        Return CType(Member("StatusBar"), StatusStrip).Items(0).Text
    End Function

    Private Shared Function Side(location As DragButton.PBDragButton.PanelLocations) As CanvasTile()
        Return Placed().Where(Function(t) t.PanelLocation = location).ToArray()
    End Function

    Private Function OutsideLeft() As Integer
        Return CInt(Declared("outsidePanelLeft").GetValue(Nothing))
    End Function

    Private Function InsideLeft() As Integer
        Return CInt(Declared("insidePanelLeft").GetValue(Nothing))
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

    ''' <summary>
    ''' A power/data tile asks for its cutout when dropped and again from Cutout Location; the
    ''' choice ends its part number.
    ''' </summary>
    <Fact>
    Public Sub PowerDataTileTakesTheCutoutChosenInItsDialog()
        DragDrop("Ex_FabricPowerData_L_19", OutsideLeft(), LevelTop(1), Answer("btnOK", "OptD"))
        Dim t As CanvasTile = Placed().Single()
        Assert.Equal("FT172.19xxD", t.Caption)
        Popup(t)
        Assert.True(CType(Member("mnuPowerOption"), ToolStripMenuItem).Available)
        Click("mnuPowerOption", Answer("btnOK", "OptE"))
        Assert.Equal({"FT172.19xxE", "FT172.19xxE"}, {t.PartNumber, t.Caption})

        ' A credenza tile offers only the receptacle layouts F to M.
        Dim offered As String = ""
        DragDrop("Ex_PaintedPowerData_Credenza_L_30", InsideLeft(), LevelTop(2), Sub(dlg As Form)
                                                                                     offered = String.Concat(dlg.Controls.Find("GroupBox1", True).Single().Controls.OfType(Of RadioButton).Where(Function(o) o.Enabled).Select(Function(o) o.Name.Substring(3)).OrderBy(Function(o) o))
                                                                                     Answer("btnOK", "optH")(dlg)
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
        Dim pic As Control = frm.Controls.Find("Ex_Tackable_L_30", True).Single()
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
        DragDrop("Ex_FabricPowerData_L_19", OutsideLeft(), LevelTop(1), Answer("btnOK", "OptD"))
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
    ''' The fabric colour picked on the status bar goes to new fabric tiles; Edit Color recolours
    ''' every tile of the tile's colour; the default and a tile's colour swap both ways.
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
            Dim colours = CType(Declared("ColorColor").GetValue(Nothing), Drawing.Color())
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
