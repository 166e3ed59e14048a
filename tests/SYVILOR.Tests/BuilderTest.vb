Imports SYVILOR

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' The builder as mMain starts it on a temporary project folder, with the helpers the tests share
''' to press its controls, answer its dialogs and read its members; disposing closes it.
''' </summary>
Public MustInherit Class BuilderTest
    Implements IDisposable

    Protected Const Flags As BindingFlags = BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public
    Protected ReadOnly dir As String = Path.Combine(Path.GetTempPath(), "Builder" & Guid.NewGuid().ToString("N").Substring(0, 6))
    Protected frm As Form

    Protected Sub New()
        Directory.CreateDirectory(dir)
    End Sub

    ''' <summary>Starts and shows the form; registered sets the flag the start never sets.</summary>
    Protected Sub Start(Optional registered As Boolean = False)
        Declared("PMRegistered") = registered
        frm = SYVILOR.mMain.Start({dir, Path.Combine(dir, "SYVILOR.ini")})
        frm.Show()
        Application.DoEvents()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Declared("typeChanged") = False
        If frm IsNot Nothing AndAlso Not frm.IsDisposed Then frm.Close()
        Declared("PMRegistered") = False
        Directory.Delete(dir, True)
    End Sub

    Protected Sub PartNumbersOn()
        If Not Member("mnuPN").Checked Then Member("mnuPN").PerformClick()
    End Sub

    Protected Sub CatalogOff()
        If Member("btCatalogView").Checked Then ToolBar("Catalog", "MnuToolBar")
    End Sub

    Protected Shared Property Declared(name As String) As Object
        Get
            Return GetType(cCanvasPanel).Assembly.GetType("SYVILOR.mDeclare").GetField(name).GetValue(Nothing)
        End Get
        Set(value As Object)
            GetType(cCanvasPanel).Assembly.GetType("SYVILOR.mDeclare").GetField(name).SetValue(Nothing, value)
        End Set
    End Property

    ''' <summary>A private property (a control) or field of the form.</summary>
    Protected Function Member(name As String) As Object
        Dim p As PropertyInfo = frm.GetType().GetProperty(name, Flags)
        If p IsNot Nothing Then Return p.GetValue(frm)
        Return frm.GetType().GetField(name, Flags).GetValue(frm)
    End Function

    Protected Function Ctl(name As String) As Control
        Return frm.Controls.Find(name, True).Single()
    End Function

    Protected Function Status() As String
        Return CType(Member("StatusBar"), StatusStrip).Items(0).Text
    End Function

    Protected Shared Sub Raise(target As Object, method As String, e As EventArgs)
        target.GetType().GetMethod(method, Flags, Nothing, {e.GetType()}, Nothing).Invoke(target, {e})
    End Sub

    Protected Shared Function Mouse(Optional button As MouseButtons = MouseButtons.Left) As MouseEventArgs
        Return New MouseEventArgs(button, 1, 10, 10, 0)
    End Function

    ''' <summary>Runs act; answer gets each dialog it opens, once.</summary>
    Protected Sub WithDialog(act As Action, answer As Action(Of Form))
        Dim answered As Form = Nothing
        Dim handler As EventHandler = Sub(s, e)
                                          Dim dlg As Form = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(f) f IsNot frm AndAlso f.Visible)
                                          If dlg Is Nothing OrElse dlg Is answered Then Return
                                          answered = dlg
                                          answer(dlg)
                                      End Sub
        If answer IsNot Nothing Then AddHandler Application.Idle, handler
        Try
            act()
        Finally
            RemoveHandler Application.Idle, handler
        End Try
    End Sub

    ''' <summary>
    ''' Checks the named radio buttons of the dialog ("list=n" selects item n of a list), then
    ''' presses the named button; "" closes the dialog by its title bar.
    ''' </summary>
    Protected Shared Function Choose(button As String, ParamArray options() As String) As Action(Of Form)
        Return Sub(dlg)
                   For Each o In options
                       Dim c As Control = dlg.Controls.Find(o.Split("="c)(0), True).Single()
                       If TypeOf c Is ListBox Then CType(c, ListBox).SelectedIndex = CInt(o.Split("="c)(1)) Else CType(c, RadioButton).Checked = True
                   Next
                   If button = "" Then dlg.Close() Else CType(dlg.Controls.Find(button, True).Single(), Button).PerformClick()
               End Sub
    End Function

    ''' <summary>Presses the left button on a palette picture; answer gets the dialog the press opens.</summary>
    Protected Sub Press(name As String, Optional answer As Action(Of Form) = Nothing)
        WithDialog(Sub() Raise(Ctl(name), "OnMouseDown", Mouse()), answer)
    End Sub

    Protected Sub Click(menu As String, Optional answer As Action(Of Form) = Nothing)
        WithDialog(Sub() CType(Member(menu), ToolStripMenuItem).PerformClick(), answer)
        Application.DoEvents()
    End Sub

    ''' <summary>Clicks the toolbar item with the given tag, if it is enabled.</summary>
    Protected Function ToolBar(tag As String, Optional barName As String = "PanelTypeToolBar") As ToolStripItem
        Dim bar As ToolStrip = Ctl(barName)
        Dim item As ToolStripItem = bar.Items.Cast(Of ToolStripItem).First(Function(i) CStr(i.Tag) = tag)
        If item.Enabled Then Raise(bar, "OnItemClicked", New ToolStripItemClickedEventArgs(item))
        Return item
    End Function

    ''' <summary>
    ''' Presses the left button on source (a palette picture or a placed tile) and moves the
    ''' pointer so that the tile's corner comes to (x, y) in the form.
    ''' </summary>
    Protected Sub Drag(source As Control, x As Integer, y As Integer)
        Raise(source, "OnMouseDown", Mouse())
        Cursor.Position = frm.PointToScreen(New Drawing.Point(x + 8, y + 8))
        Application.DoEvents()
        ' The first move brings the tile under the pointer; the fit is checked where it was.
        For i As Integer = 1 To 3
            Raise(source, "OnMouseMove", Mouse())
        Next
    End Sub

    Protected Sub Drop(source As Control, Optional answer As Action(Of Form) = Nothing)
        WithDialog(Sub() Raise(source, "OnMouseUp", Mouse()), answer)
    End Sub

    ''' <summary>Drags a tile from the palette picture and drops it with its corner at (x, y).</summary>
    Protected Sub DragDrop(palette As String, x As Integer, y As Integer, Optional answer As Action(Of Form) = Nothing)
        Drag(Ctl(palette), x, y)
        Drop(Ctl(palette), answer)
    End Sub

    Protected Shared Function LevelTop(level As Integer) As Integer
        Return CInt(Declared("Tile_Level" & level))
    End Function

    Protected Shared Function OutsideLeft() As Integer
        Return CInt(Declared("outsidePanelLeft"))
    End Function

    Protected Shared Function InsideLeft() As Integer
        Return CInt(Declared("insidePanelLeft"))
    End Function
End Class
