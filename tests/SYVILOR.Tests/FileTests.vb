
''' <summary>
''' Panel type files through the form as the program starts it, registered (the tests set the flag
''' the start never sets): save, open, the symbol file, delete.
''' </summary>
Public Class FileTests
    Implements IDisposable

    Private ReadOnly dir As String = Path.Combine(Path.GetTempPath(), "Types" & Guid.NewGuid().ToString("N").Substring(0, 6))
    Private ReadOnly frm As Form

    Public Sub New()
        Directory.CreateDirectory(dir)
        SetGlobal("PMRegistered", True)
        frm = SYVILOR.mMain.Start({dir, Path.Combine(dir, "SYVILOR.ini")})
        frm.Show()
        Application.DoEvents()
        If CType(Find(Of ToolStrip)("MnuToolBar").Items("btCatalogView"), ToolStripButton).Checked Then TypeToolBar("Catalog", "MnuToolBar")
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        SetGlobal("typeChanged", False)
        frm.Close()
        SetGlobal("PMRegistered", False)
        Directory.Delete(dir, True)
    End Sub

    Private Shared Sub SetGlobal(name As String, value As Object)
        GetType(SYVILOR.mMain).Assembly.GetType("SYVILOR.mDeclare").GetField(name).SetValue(Nothing, value)
    End Sub

    Private Shared Function Declared(name As String) As Object
        Return GetType(SYVILOR.mMain).Assembly.GetType("SYVILOR.mDeclare").GetField(name).GetValue(Nothing)
    End Function

    Private Function Find(Of T As Control)(name As String) As T
        Return CType(frm.Controls.Find(name, True).Single(), T)
    End Function

    Private Sub TypeToolBar(tag As String, Optional barName As String = "PanelTypeToolBar")
        Dim bar As ToolStrip = Find(Of ToolStrip)(barName)
        Dim item As ToolStripItem = bar.Items.Cast(Of ToolStripItem).First(Function(i) CStr(i.Tag) = tag)
        If item.Enabled Then Raise(bar, "OnItemClicked", New ToolStripItemClickedEventArgs(item))
    End Sub

    Private Shared Sub Raise(c As Object, method As String, args As EventArgs)
        c.GetType().GetMethod(method, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, {args})
    End Sub

    Private Function StatusText() As String
        Return Find(Of StatusStrip)("StatusBar").Items(0).Text
    End Function

    ''' <summary>
    ''' Runs act while answering each dialog it opens by clicking the button with the given text.
    ''' </summary>
    Private Shared Sub Answering(button As String, act As Action)
        Dim t As New Timer With {.Interval = 200}
        AddHandler t.Tick, Sub()
                               For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                                   Dim b As Button = FindButton(f, button)
                                   If f.Modal AndAlso b IsNot Nothing Then b.PerformClick()
                               Next
                           End Sub
        t.Start()
        Try
            act()
        Finally
            t.Stop()
        End Try
    End Sub

    Private Shared Function FindButton(c As Control, text As String) As Button
        For Each child As Control In c.Controls
            If TypeOf child Is Button AndAlso child.Text.Replace("&", "") = text Then Return CType(child, Button)
            Dim b As Button = FindButton(child, text)
            If b IsNot Nothing Then Return b
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' Saves from the type toolbar; a message the save shows is answered, so that it fails the
    ''' test rather than hangs it.
    ''' </summary>
    Private Sub SaveAs(name As String)
        Find(Of ComboBox)("cboTypes").Text = name
        Answering("OK", Sub() TypeToolBar("Save"))
    End Sub

    Private Sub Open(name As String)
        Dim list As ListBox = Find(Of ListBox)("lstTypesList")
        list.ClearSelected()
        list.SetSelected(list.Items.IndexOf(name), True)
        Raise(list, "OnDoubleClick", EventArgs.Empty)
    End Sub

    ''' <summary>
    ''' Presses the left button on a palette picture; a dialog it opens gets the named radio
    ''' buttons checked ("list=n" selects item n of a list), then button pressed.
    ''' </summary>
    Private Sub Press(name As String, Optional button As String = "", Optional options() As String = Nothing)
        Dim handler As EventHandler = Sub(s, e)
                                          Dim dlg As Form = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(f) f IsNot frm AndAlso f.Visible)
                                          If dlg Is Nothing Then Return
                                          For Each o In If(options, {})
                                              Dim c As Control = dlg.Controls.Find(o.Split("="c)(0), True).Single()
                                              If TypeOf c Is ListBox Then CType(c, ListBox).SelectedIndex = CInt(o.Split("="c)(1)) Else CType(c, RadioButton).Checked = True
                                          Next
                                          CType(dlg.Controls.Find(button, True).Single(), Button).PerformClick()
                                      End Sub
        If button <> "" Then AddHandler Application.Idle, handler
        Raise(Find(Of Control)(name), "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, 1, 1, 0))
        RemoveHandler Application.Idle, handler
    End Sub

    ''' <summary>
    ''' Drags a palette tile so that its corner ends at the left of the outside or inside panel on
    ''' tile level n, and drops it there.
    ''' </summary>
    Private Sub Drag(palette As String, inside As Boolean, level As Integer)
        Dim source As Control = Find(Of Control)(palette)
        Dim x As Integer = CInt(Declared(If(inside, "insidePanelLeft", "outsidePanelLeft")))
        Raise(source, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, 10, 10, 0))
        Cursor.Position = frm.PointToScreen(New Drawing.Point(x + 8, CInt(Declared("Tile_Level" & level)) + 7))
        Application.DoEvents()
        For i As Integer = 1 To 3
            Raise(source, "OnMouseMove", New MouseEventArgs(MouseButtons.Left, 1, 10, 10, 0))
        Next
        Raise(source, "OnMouseUp", New MouseEventArgs(MouseButtons.Left, 1, 10, 10, 0))
    End Sub

    Private Sub PlaceType()
        Press("Ex_BaseFrame_P_2", "btnOK", {"optJ", "optTopCap", "lstTopCapType=0"})
        Press("Ex_StackingFrame_1")
        Drag("Ex_Tackable_L_19", False, 1)
        Drag("Ex_Painted_U_11", False, 3)
        Drag("Ex_Tackable_L_19", True, 1)
    End Sub

    Private Function FrameBounds() As String
        Return String.Join(" ", Enumerable.Range(0, 4).Select(Function(i) Find(Of Panel)("OutsidePanel" & i)).Select(Function(p) p.Visible & p.Bounds.ToString & p.Parent.Bounds.ToString))
    End Function

    Private Shared Function PlacedTiles() As String()
        Return CType(Declared("cTile"), SYVILOR.CanvasTile()).Where(Function(t) t.Placed).Select(Function(t) t.PartNumber & "@" & t.Left & "," & t.Top & " " & t.Caption).OrderBy(Function(t) t).ToArray()
    End Function

    Private Function Pty(name As String) As String
        Return File.ReadAllText(Path.Combine(dir, name & ".pty"))
    End Function

    ''' <summary>
    ''' A frame with its top cap and an add-on (and tiles), saved, writes a symbol for each of them to
    ''' the .msb; opened again after New, and saved again under another name, it writes the same file.
    ''' </summary>
    <Fact>
    Public Sub SavedTypeOpensAgainTheSame()
        PlaceType()
        Find(Of TextBox)("txtPanelTypeDescription").Text = "Reception"
        SaveAs("42A")
        Dim msb As String = File.ReadAllText(Path.Combine(dir, "42A.msb"))
        Assert.Contains("NumSym=11", msb)
        For Each part In {"FT110.4624J", "FT111.1124", "FT112.24AP", "FT170.1924T", "FT181.1124P", "FT110.4648J-3", "FT111.1148-3", "FT112.48AP-3", "FT170.1948T-3", "FT181.1148P-3"}
            Assert.Contains("SN=" & part & vbCrLf, msb)
        Next
        For Each part In {"FT110.46xxJ", "FT111.11xx", "FT112.xxAP", "FT170.19xxT", "FT181.11xxP"}
            Assert.Contains("AV=" & part & vbCrLf, msb)
        Next
        Dim frames As String = FrameBounds()
        Dim tiles As String() = PlacedTiles()
        Assert.Equal(3, tiles.Length)
        TypeToolBar("New", "MnuToolBar")
        Assert.False(Find(Of Panel)("pnlType").Visible)
        Assert.Equal("", Find(Of TextBox)("txtPanelTypeDescription").Text)
        Assert.Equal({"0", "0", "False"}, {Find(Of Label)("lblTotalHeight").Text, Find(Of Label)("lblBaseHeight").Text, CStr(Declared("typeChanged"))})

        Open("42A.pty")
        Assert.Equal("42A", Find(Of ComboBox)("cboTypes").Text)
        Assert.Equal("Reception", Find(Of TextBox)("txtPanelTypeDescription").Text)
        Assert.Equal(frames, FrameBounds())
        Assert.Equal(tiles, PlacedTiles())
        SaveAs("42B")
        Assert.Equal(Pty("42A"), Pty("42B").Replace("Panel Type=42B", "Panel Type=42A"))
    End Sub

    ''' <summary>
    ''' Save refuses a name with a space, asks before replacing another type (Cancel keeps it, Yes
    ''' replaces it), and saves nothing unregistered.
    ''' </summary>
    <Fact>
    Public Sub SaveChecksTheNameAsksBeforeReplacingAndNeedsTheLicence()
        Press("Ex_BaseFrame_P_1", "btnOK", {"optA"})
        SaveAs("42 A")
        Assert.Empty(Directory.GetFiles(dir, "*.pty"))
        SaveAs("42A")
        TypeToolBar("New", "MnuToolBar")
        Press("Ex_BaseFrame_P_5", "btnOK", {"optA"})
        Find(Of ComboBox)("cboTypes").Text = "42A"
        Answering("Cancel", Sub() TypeToolBar("Save"))
        Assert.Contains("0_pHeightSTR=42", Pty("42A"))
        Answering("Yes", Sub() TypeToolBar("Save"))
        Assert.Contains("0_pHeightSTR=68", Pty("42A"))

        SetGlobal("PMRegistered", False)
        SaveAs("68A")
        Assert.False(File.Exists(Path.Combine(dir, "68A.pty")))
    End Sub

    <Fact>
    Public Sub DeleteRemovesTheTypeFiles()
        SaveAs("42A")
        Dim list As ListBox = Find(Of ListBox)("lstTypesList")
        Assert.Equal({"42A.pty"}, list.Items.Cast(Of String))
        Assert.True(File.Exists(Path.Combine(dir, "42A.msb")))

        list.SetSelected(0, True)
        Answering("Yes", Sub() TypeToolBar("Delete"))
        Assert.Empty(list.Items)
        Assert.Empty(Directory.GetFiles(dir, "42A.*"))
    End Sub

    <Fact>
    Public Sub AMissingFileIsRefused()
        File.WriteAllText(Path.Combine(dir, "68B.pty"), "")
        TypeToolBar("Refresh")
        Dim list As ListBox = Find(Of ListBox)("lstTypesList")
        Assert.Equal({"68B.pty"}, list.Items.Cast(Of String))
        File.Delete(Path.Combine(dir, "68B.pty"))
        list.SetSelected(0, True)
        Raise(list, "OnDoubleClick", EventArgs.Empty)
        Assert.Equal("68B.pty not found.", StatusText())
        Assert.False(Find(Of Panel)("pnlType").Visible)
    End Sub
End Class
