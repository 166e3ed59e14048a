''' <summary>The panel type files and the two toolbars, driven through the form as the program starts it.</summary>
Public Class FileTests
    Inherits BuilderTest

    Private Function List() As ListBox
        Return CType(Part("lstTypesList"), ListBox)
    End Function

    ''' <summary>Drags a tile from the palette onto a side (outsidePanelLeft/insidePanelLeft) at a level.</summary>
    Private Sub Drop(ByVal palette As String, ByVal side As String, ByVal level As Integer)
        Dim pal As Control = Ctl(palette)
        Dim at As Point = pal.PointToClient(frm.PointToScreen(New Point(CInt(Field(Nothing, side)), CInt(Field(Nothing, "Tile_Level" & level)))))
        Run(pal, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 0))
        Run(pal, "OnMouseMove", New MouseEventArgs(MouseButtons.Left, 0, at.X, at.Y, 0))
        Run(pal, "OnMouseUp", New MouseEventArgs(MouseButtons.Left, 1, at.X, at.Y, 0))
    End Sub

    ''' <summary>What the panel holds: each frame, and each placed tile with level, side, part number, colour and first option.</summary>
    Private Shared Function Snapshot() As String()
        Dim frames = CType(Field(Nothing, "cPanel"), CYDEVEL.cMIREBEXPanel())
        Dim tiles = CType(Field(Nothing, "cTile"), CYDEVEL.TelleRio())
        Return frames.Where(Function(f) f IsNot Nothing AndAlso f.Visible).Select(Function(f) $"{f.Type} {f.pHeight} {f.PartNumber} {f.TopCapPartnumber} {f.TopTrimOption.PD}").Concat(
               tiles.Where(Function(t) t IsNot Nothing AndAlso t.Placed).Select(Function(t) $"{t.Index} {t.Level} {t.StackOnLevel} {t.PanelLocation} {t.PartNumber} {t.ButtonColor.ToArgb()} {t.sifData.ONs(1, 1)}")).ToArray()
    End Function

    ''' <summary>A type with a frame, an add-on and tiles is saved, cleared by New and opened from the list as it was.</summary>
    <Fact>
    Public Sub ASavedTypeOpensAsItWasSaved()
        StartOn(True)
        Field(frm, "boolCatalogView") = False
        Press(Ctl("Frame46"))
        ' The add-on through the calls of the stacking frame's click, short of its catalog view.
        Dim frames = CType(Field(Nothing, "cPanel"), CYDEVEL.cMIREBEXPanel())
        frames(0).Stacking_Add(CYDEVEL.cMIREBEXPanel.PanelHeights.PH_16, CYDEVEL.cMIREBEXPanel.PanelTypes.E1112)
        frames(1).Index = 1
        Run(frm, "Addon_Added", 1)
        ' A top cap with the options a catalog without any gives it (Save_PTY keys their data oddly).
        frames(0).TopCap = "E1260"
        frames(0).FrameTopCapMaterial = CYDEVEL.cMIREBEXPanel.FrameTopCapMaterials.A
        GetType(CYDEVEL.cPBHEI).Assembly.GetType("CYDEVEL.mTile").GetMethod("IncompleteOptions").Invoke(Nothing, {0, True, True})
        Run(frm, "AssignPanelPartnumber", 0, True)
        CType(Part("picStatusBarColor"), ToolStripItem).BackColor = Color.FromArgb(10, 20, 30)
        Drop("tile_FaceF16", "outsidePanelLeft", 2)
        Drop("tile_FaceP8", "outsidePanelLeft", 3)
        Drop("Tile_Rail8", "insidePanelLeft", 6)
        Dim saved As String() = Snapshot()
        Assert.Equal(5, saved.Length)
        Assert.Contains(saved, Function(t) t.Contains(Color.FromArgb(10, 20, 30).ToArgb().ToString()))

        CType(Part("cboTypes"), ComboBox).Text = "62A"
        Press("btSave")
        Press("btNew")
        Assert.Empty(Snapshot())
        Assert.Equal("", Ctl("lblTotalHeight").Text)
        List().SelectedItem = "62A.pty"
        Run(List(), "OnDoubleClick", EventArgs.Empty)
        Assert.Equal(saved, Snapshot())
        Assert.Equal("62A", CType(Part("cboTypes"), ComboBox).Text)
    End Sub

    ''' <summary>
    ''' A frame placed with the catalog view on asks for its open finish; the finish chosen in the
    ''' catalog's window completes the frame, and the type saved and opened again keeps it.
    ''' </summary>
    <Fact>
    Public Sub TheFinishChosenInTheCatalogWindowCompletesTheFrameAndIsKept()
        StartOn(True)
        Field(frm, "boolCatalogView") = True
        WhenShown(Function(f) f.Name = "CatalogReader", Sub(f)
                                                            CType(f.Controls("Frame finish"), ListBox).SelectedIndex = 1
                                                            f.DialogResult = DialogResult.OK
                                                        End Sub)
        Press(Ctl("Frame62"))
        Dim finish = Function()
                         Dim f As CYDEVEL.cMIREBEXPanel = CType(Field(Nothing, "cPanel"), CYDEVEL.cMIREBEXPanel())(0)
                         Return f.FrameOptions & f.Complete
                     End Function
        Assert.Equal("P2 GL True", finish())
        CType(Part("cboTypes"), ComboBox).Text = "62B"
        Press("btSave")
        Press("btNew")
        List().SelectedItem = "62B.pty"
        Run(List(), "OnDoubleClick", EventArgs.Empty)
        Assert.Equal("P2 GL True", finish())
    End Sub

    ''' <summary>
    ''' A type whose file is gone opens nothing: neither the one the INI names at the start (saved
    ''' at close even when never saved) nor one listed and then deleted. The start is unregistered,
    ''' so Save is off.
    ''' </summary>
    <Fact>
    Public Sub AMissingFileIsRefused()
        File.WriteAllText(Path.Combine(dir, "CYDEVEL.ini"), "[CYDEVEL]" & vbLf & "Current Selected Type=Gone" & vbLf)
        StartOn(False, "46A.pty")
        Assert.False(CType(Part("btSave"), ToolStripItem).Enabled)
        File.Delete(Path.Combine(dir, "46A.pty"))
        CType(Part("cboTypes"), ComboBox).Text = "46A"
        List().SelectedIndex = 0
        Run(List(), "OnDoubleClick", EventArgs.Empty)
        Assert.Equal("", CType(Part("cboTypes"), ComboBox).Text)
    End Sub

    ''' <summary>Cancelling the replace of another saved type writes nothing and leaves the type changed.</summary>
    <Fact>
    Public Sub CancellingTheReplaceKeepsTheTypeChanged()
        StartOn(True, "46A.pty")
        Field(frm, "boolCatalogView") = False
        Press(Ctl("Frame46"))
        Drop("tile_FaceF16", "outsidePanelLeft", 2)
        CType(Part("cboTypes"), ComboBox).Text = "46A"
        WhenShown(Function(f) f.Modal, Sub(f) f.DialogResult = DialogResult.Cancel)
        Press("btSave")
        Assert.Equal("", File.ReadAllText(Path.Combine(dir, "46A.pty")))
        Assert.True(CBool(Field(Nothing, "typeChanged")))
    End Sub

    <Fact>
    Public Sub DeleteRemovesTheSelectedTypesFiles()
        StartOn(True, "46A.pty", "54B.pty")
        File.WriteAllText(Path.Combine(dir, "46A.sif"), "")
        List().SetSelected(List().Items.IndexOf("46A.pty"), True)
        WhenShown(Function(f) f.Modal, Sub(f) f.DialogResult = DialogResult.Yes)
        Press("mnuDeleteType")
        Assert.Equal({"54B.pty"}, Directory.GetFiles(dir).Select(Function(f) Path.GetFileName(f)).Where(Function(f) f <> "CYDEVEL.ini"))
        Assert.Equal({"54B.pty"}, List().Items.Cast(Of String))
    End Sub

    ''' <summary>Each toolbar button does what its menu item does; the view switches are put back.</summary>
    <Fact>
    Public Sub ToolbarButtonsReachTheirJobs()
        StartOn(True, "46A.pty")
        For Each pair As String() In {({"btPN", "mnuPN"}), ({"btGraphic", "mnuGraphic"}), ({"btOnTop", "mnuOnTop"}),
                                      ({"btStatus", "mnuStatusbar"}), ({"btToolTip", "mnuShowTip"}), ({"btCatalogView", "btCatalogView"})}
            Dim menu As ToolStripMenuItem = TryCast(Part(pair(1)), ToolStripMenuItem)
            Dim shown As Func(Of Boolean) = Function() If(menu Is Nothing, CType(Part(pair(1)), ToolStripButton).Checked, menu.Checked)
            Dim before As Boolean = shown()
            Press(pair(0))
            Assert.NotEqual(before, shown())
            Press(pair(0))
            Assert.Equal(before, shown())
        Next
        ' Save writes the named type, Refresh lists what is in the folder, Select selects it all.
        CType(Part("cboTypes"), ComboBox).Text = "30C"
        Press("btSave")
        Assert.True(File.Exists(Path.Combine(dir, "30C.pty")))
        File.WriteAllText(Path.Combine(dir, "62D.pty"), "")
        Press("mnuRefreshType")
        Assert.Equal({"30C.pty", "46A.pty", "62D.pty"}, List().Items.Cast(Of String).OrderBy(Function(s) s))
        Press("ToolStripButton1")
        Assert.Equal(3, List().SelectedItems.Count)
        ' New clears the type; Exit closes the builder.
        Press("btNew")
        Assert.Equal("", CType(Part("cboTypes"), ComboBox).Text)
        Press("btExit")
        Assert.False(frm.Visible)
    End Sub
End Class
