
''' <summary>
''' Panel type files through the form as the program starts it, registered (the tests set the flag
''' the start never sets): save, open, the symbol file, delete.
''' </summary>
Public Class FileTests
    Inherits BuilderTest

    Public Sub New()
        Start(True)
        CatalogOff()
    End Sub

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
        Ctl("cboTypes").Text = name
        Answering("OK", Sub() ToolBar("Save"))
    End Sub

    Private Sub Open(name As String)
        Dim list As ListBox = Ctl("lstTypesList")
        list.ClearSelected()
        list.SetSelected(list.Items.IndexOf(name), True)
        Raise(list, "OnDoubleClick", EventArgs.Empty)
    End Sub

    ''' <summary>Drops a palette tile at the left of the outside or inside panel on tile level n.</summary>
    Private Sub PlaceTile(palette As String, inside As Boolean, level As Integer)
        DragDrop(palette, If(inside, InsideLeft(), OutsideLeft()), LevelTop(level) - 1)
    End Sub

    Private Sub PlaceType()
        Press("Ex_BaseFrame_P_2", Choose("btnOK", "optJ", "optTopCap", "lstTopCapType=0"))
        Press("Ex_StackingFrame_1")
        Press("Ex_StackingWindow1")
        PlaceTile("Ex_Tackable_L_19", False, 1)
        PlaceTile("Ex_Painted_U_11", False, 3)
        PlaceTile("Ex_Tackable_L_19", True, 1)
    End Sub

    Private Function FrameBounds() As String
        Return String.Join(" ", Enumerable.Range(0, 4).Select(Function(i) Ctl("OutsidePanel" & i)).Select(Function(p) p.Visible & p.Bounds.ToString & p.Parent.Bounds.ToString))
    End Function

    Private Shared Function PlacedTiles() As String()
        Return CType(Declared("cTile"), SYVILOR.CanvasTile()).Where(Function(t) t.Placed).Select(Function(t) t.PartNumber & "@" & t.Left & "," & t.Top & " " & t.Caption).OrderBy(Function(t) t).ToArray()
    End Function

    Private Function Pty(name As String) As String
        Return File.ReadAllText(Path.Combine(dir, name & ".pty"))
    End Function

    ''' <summary>
    ''' A frame with its top cap and add-ons (and tiles), saved, writes a symbol for each of them to
    ''' the .msb; opened again after New, and saved again under another name, it writes the same file.
    ''' </summary>
    <Fact>
    Public Sub SavedTypeOpensAgainTheSame()
        PlaceType()
        Ctl("txtPanelTypeDescription").Text = "Reception"
        SaveAs("42A")
        Dim msb As String = File.ReadAllText(Path.Combine(dir, "42A.msb"))
        Assert.Contains("NumSym=11", msb)
        For Each part In {"FT110.4624J", "FT111.1124", "FT187.24G", "FT112.24AP", "FT170.1924T", "FT181.1124P", "FT110.4648J-3", "FT111.1148-3", "GS.1148.2-3", "FT112.48AP-3", "FT170.1948T-3", "FT181.1148P-3"}
            Assert.Contains("SN=" & part & vbCrLf, msb)
        Next
        For Each part In {"FT110.46xxJ", "FT111.11xx", "FT112.xxAP", "FT170.19xxT", "FT181.11xxP"}
            Assert.Contains("AV=" & part & vbCrLf, msb)
        Next
        Dim frames As String = FrameBounds()
        Dim tiles As String() = PlacedTiles()
        Assert.Equal(3, tiles.Length)
        ToolBar("New", "MnuToolBar")
        Assert.False(Ctl("pnlType").Visible)
        Assert.Equal("", Ctl("txtPanelTypeDescription").Text)
        Assert.Equal({"0", "0", "False"}, {Ctl("lblTotalHeight").Text, Ctl("lblBaseHeight").Text, CStr(Declared("typeChanged"))})

        Open("42A.pty")
        Assert.Equal("42A", Ctl("cboTypes").Text)
        Assert.Equal("Reception", Ctl("txtPanelTypeDescription").Text)
        Assert.Equal(frames, FrameBounds())
        Assert.Equal(tiles, PlacedTiles())
        SaveAs("42B")
        Assert.Equal(Pty("42A"), Pty("42B").Replace("Panel Type=42B", "Panel Type=42A"))
    End Sub

    ''' <summary>
    ''' A fabric tile dropped with the catalog view on asks for its grade; the grade chosen in the
    ''' catalog's window completes the tile, and the type saved and opened again keeps it.
    ''' </summary>
    <Fact>
    Public Sub TheGradeChosenInTheCatalogWindowCompletesTheTileAndIsKept()
        Press("Ex_BaseFrame_P_2", Choose("btnOK", "optA"))
        frm.GetType().GetField("boolCatalogView", Flags).SetValue(frm, True)
        DragDrop("Ex_Tackable_L_19", OutsideLeft(), LevelTop(1), Choose("btnOK", "Fabric grade=1"))
        Dim grade = Function() CType(Declared("cTile"), SYVILOR.CanvasTile()).Where(Function(t) t.Placed).Select(Function(t) t.TileOptions & t.Complete).Single()
        Assert.Equal("B True", grade())
        SaveAs("46B")
        ToolBar("New", "MnuToolBar")
        Open("46B.pty")
        Assert.Equal("B True", grade())
    End Sub

    ''' <summary>
    ''' Save refuses a name with a space, asks before replacing another type (Cancel keeps it, Yes
    ''' replaces it), and saves nothing unregistered.
    ''' </summary>
    <Fact>
    Public Sub SaveChecksTheNameAsksBeforeReplacingAndNeedsTheLicence()
        Press("Ex_BaseFrame_P_1", Choose("btnOK", "optA"))
        SaveAs("42 A")
        Assert.Empty(Directory.GetFiles(dir, "*.pty"))
        SaveAs("42A")
        ToolBar("New", "MnuToolBar")
        Press("Ex_BaseFrame_P_5", Choose("btnOK", "optA"))
        Ctl("cboTypes").Text = "42A"
        Answering("Cancel", Sub() ToolBar("Save"))
        Assert.Contains("0_pHeightSTR=42", Pty("42A"))
        Answering("Yes", Sub() ToolBar("Save"))
        Assert.Contains("0_pHeightSTR=68", Pty("42A"))

        Declared("PMRegistered") = False
        SaveAs("68A")
        Assert.False(File.Exists(Path.Combine(dir, "68A.pty")))
    End Sub

    <Fact>
    Public Sub DeleteRemovesTheTypeFiles()
        SaveAs("42A")
        Dim list As ListBox = Ctl("lstTypesList")
        Assert.Equal({"42A.pty"}, list.Items.Cast(Of String))
        Assert.True(File.Exists(Path.Combine(dir, "42A.msb")))

        list.SetSelected(0, True)
        Answering("Yes", Sub() ToolBar("Delete"))
        Assert.Empty(list.Items)
        Assert.Empty(Directory.GetFiles(dir, "42A.*"))
    End Sub

    <Fact>
    Public Sub AMissingFileIsRefused()
        File.WriteAllText(Path.Combine(dir, "68B.pty"), "")
        ToolBar("Refresh")
        Dim list As ListBox = Ctl("lstTypesList")
        Assert.Equal({"68B.pty"}, list.Items.Cast(Of String))
        File.Delete(Path.Combine(dir, "68B.pty"))
        list.SetSelected(0, True)
        Raise(list, "OnDoubleClick", EventArgs.Empty)
        Assert.Equal("68B.pty not found.", Status())
        Assert.False(Ctl("pnlType").Visible)
    End Sub
End Class
