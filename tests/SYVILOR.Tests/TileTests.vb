Imports System.Reflection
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
    ''' Drags with the left button from source (a palette picture or a placed tile) so that the
    ''' tile's corner ends at (x, y) in the form, and drops it there.
    ''' </summary>
    Private Sub Drag(source As Control, x As Integer, y As Integer, Optional answer As Action(Of Form) = Nothing)
        Raise(source, "OnMouseDown", Mouse())
        Cursor.Position = frm.PointToScreen(New Drawing.Point(x + 8, y + 8))
        Application.DoEvents()
        ' The first move brings the tile under the pointer; the fit is checked where it was.
        For i As Integer = 1 To 3
            Raise(source, "OnMouseMove", Mouse())
        Next
        WithDialog(Sub() Raise(source, "OnMouseUp", Mouse()), answer)
    End Sub

    Private Sub Drag(palette As String, x As Integer, y As Integer, Optional answer As Action(Of Form) = Nothing)
        Drag(frm.Controls.Find(palette, True).Single(), x, y, answer)
    End Sub

    Private Function OutsideLeft() As Integer
        Return CInt(Declared("outsidePanelLeft").GetValue(Nothing))
    End Function

    Private Function InsideLeft() As Integer
        Return CInt(Declared("insidePanelLeft").GetValue(Nothing))
    End Function

    <Fact>
    Public Sub TileDroppedOnALevelTakesLevelPositionAndPartNumber()
        Drag("Ex_Tackable_L_19", OutsideLeft() + 2, LevelTop(1) + 2)
        Drag("Ex_Painted_U_11", OutsideLeft(), LevelTop(3) - 1)
        Dim t = Placed()
        Assert.Equal(2, t.Length)
        Assert.Equal({3S, 1S}, t.Select(Function(x) x.Level))
        Assert.Equal({"FT181.11xxP", "FT170.19xxT"}, t.Select(Function(x) x.Caption))
        Assert.Equal({LevelTop(3), LevelTop(1)}, t.Select(Function(x) x.Top))
        Assert.All(t, Sub(x) Assert.Equal(OutsideLeft(), x.Left))
        Assert.All(t, Sub(x) Assert.Equal(DragButton.PBDragButton.PanelLocations.Outside, x.PanelLocation))
    End Sub
End Class
