Imports System.Drawing
Imports System.Reflection
Imports CYDEVEL
Imports DragButton.PBDragButton

''' <summary>
''' Tiles dragged from the palette onto a 46" frame placed by its palette picture, with the
''' catalog view off and part numbers on; the drag is raised on the controls as a mouse would.
''' </summary>
Public Class TileTests
    Implements IDisposable

    Private Const Any As BindingFlags = BindingFlags.Public Or BindingFlags.NonPublic Or BindingFlags.Instance Or BindingFlags.Static
    Private ReadOnly dir As String = Path.Combine(Path.GetTempPath(), "Tiles" & Guid.NewGuid().ToString("N").Substring(0, 6))
    Private ReadOnly frm As frmPanelBuilder
    Private ReadOnly decl As Type = GetType(frmPanelBuilder).Assembly.GetType("CYDEVEL.mDeclare")

    Public Sub New()
        Directory.CreateDirectory(dir)
        frm = cPBHEI.Start({dir})
        frm.Show()
        Application.DoEvents()
        Field(frm, "boolCatalogView") = False
        Field(frm, "boolViewPartNumber") = True
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Field(Nothing, "typeChanged") = False
        frm.Close()
        Directory.Delete(dir, True)
    End Sub

    Private Property Field(ByVal owner As Object, ByVal name As String) As Object
        Get
            Return If(owner Is Nothing, decl, owner.GetType()).GetField(name, Any).GetValue(owner)
        End Get
        Set(ByVal value As Object)
            Dim t As Type = If(owner Is Nothing, decl, owner.GetType())
            t.GetField(name, Any).SetValue(owner, value)
        End Set
    End Property

    Private Function Tiles() As TelleRio()
        Return CType(Field(Nothing, "cTile"), TelleRio()).Take(28).ToArray()
    End Function

    Private Function Placed() As TelleRio()
        Return Tiles().Where(Function(t) t.Placed).ToArray()
    End Function

    Private Function Ctl(ByVal name As String) As Control
        Return frm.Controls.Find(name, True).Single()
    End Function

    Private Sub Raise(ByVal c As Control, ByVal ev As String, ByVal at As Point, Optional ByVal button As MouseButtons = MouseButtons.Left)
        c.GetType().GetMethod("On" & ev, Any).Invoke(c, {New MouseEventArgs(button, 1, at.X, at.Y, 0)})
    End Sub

    ''' <summary>Presses c at (5, 5), moves so that the grabbed tile's corner is at the form point to, releases.</summary>
    Private Sub Drag(ByVal c As Control, ByVal toPoint As Point)
        Dim origin As Point = frm.PointToClient(c.PointToScreen(Point.Empty))
        Dim at As New Point(toPoint.X - origin.X + 5, toPoint.Y - origin.Y + 5)
        Raise(c, "MouseDown", New Point(5, 5))
        Raise(c, "MouseMove", at)
        Raise(c, "MouseUp", at)
    End Sub

    Private Function Level(ByVal n As Integer) As Integer
        Return CInt(Field(Nothing, "Tile_Level" & n))
    End Function

    ''' <summary>Form point of the outside (or inside) panel's tile corner, dropped a few pixels below level n's top.</summary>
    Private Function AtLevel(ByVal n As Integer, Optional ByVal inside As Boolean = False) As Point
        Return New Point(CInt(Field(Nothing, If(inside, "insidePanelLeft", "outsidePanelLeft"))), Level(n) + 4)
    End Function

    Private Sub PlaceFrame46()
        Raise(Ctl("Frame46"), "MouseDown", New Point(2, 2))
        Application.DoEvents()
    End Sub

    <Fact>
    Public Sub TilesDroppedOnTheFrameTakeTheirLevelPositionPartNumberAndColour()
        PlaceFrame46()
        Dim status As ToolStripItem = frm.Controls.OfType(Of StatusStrip)().Single().Items("picStatusBarColor")
        status.BackColor = Color.FromArgb(10, 120, 30)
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
End Class
