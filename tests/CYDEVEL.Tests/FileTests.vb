''' <summary>The panel type files and the two toolbars, driven through the form as the program starts it.</summary>
Public Class FileTests
    Private Const Any As BindingFlags = BindingFlags.Instance Or BindingFlags.Static Or BindingFlags.Public Or BindingFlags.NonPublic
    Private ReadOnly dir As String = Path.Combine(Path.GetTempPath(), "Pty" & Guid.NewGuid().ToString("N").Substring(0, 6))

    Private Shared Function Declared(ByVal name As String) As FieldInfo
        Return GetType(CYDEVEL.cPBHEI).Assembly.GetType("CYDEVEL.mDeclare").GetField(name, Any)
    End Function

    ''' <summary>A control, toolbar or menu item of the form by its field name.</summary>
    Private Shared Function Part(ByVal frm As Form, ByVal name As String) As Object
        Return frm.GetType().GetProperty(name, Any).GetValue(frm)
    End Function

    Private Shared Sub Run(ByVal target As Object, ByVal method As String, ParamArray args() As Object)
        target.GetType().GetMethod(method, Any).Invoke(target, args)
    End Sub

    ''' <summary>Starts the builder on a project folder holding the given (empty) types, registered when asked.</summary>
    Private Function StartOn(ByVal registered As Boolean, ParamArray types() As String) As Form
        Directory.CreateDirectory(dir)
        For Each t As String In types
            File.WriteAllText(Path.Combine(dir, t), "")
        Next
        Declared("PMRegistered").SetValue(Nothing, registered)
        Dim frm As Form = CYDEVEL.cPBHEI.Start({dir})
        frm.Show()
        Application.DoEvents()
        Return frm
    End Function

    Private Sub Finish(ByVal frm As Form)
        Declared("typeChanged").SetValue(Nothing, False)
        Declared("PMRegistered").SetValue(Nothing, False)
        frm.Close()
        Directory.Delete(dir, True)
    End Sub

    ''' <summary>Answers the next message box with the given button as soon as it shows.</summary>
    Private Shared Sub Answer(ByVal result As DialogResult)
        Dim t As New Timer With {.Interval = 200}
        AddHandler t.Tick, Sub()
                               For Each f As Form In Application.OpenForms
                                   If f.Modal Then
                                       t.Stop()
                                       f.DialogResult = result
                                       Exit For
                                   End If
                               Next
                           End Sub
        t.Start()
    End Sub

    ''' <summary>Clicks a toolbar button as a user does: its toolbar raises ItemClicked.</summary>
    Private Shared Sub Press(ByVal frm As Form, ByVal name As String)
        Dim item As ToolStripItem = CType(Part(frm, name), ToolStripItem)
        Run(item.Owner, "OnItemClicked", New ToolStripItemClickedEventArgs(item))
    End Sub

    Private Shared Function List(ByVal frm As Form) As ListBox
        Return CType(Part(frm, "lstTypesList"), ListBox)
    End Function

    ''' <summary>Drags a tile from the palette onto a side (outsidePanelLeft/insidePanelLeft) at a level.</summary>
    Private Shared Sub Drop(ByVal frm As Form, ByVal palette As String, ByVal side As String, ByVal level As Integer)
        Dim pal As Control = frm.Controls.Find(palette, True).Single()
        Dim at As Point = pal.PointToClient(frm.PointToScreen(New Point(CInt(Declared(side).GetValue(Nothing)), CInt(Declared("Tile_Level" & level).GetValue(Nothing)))))
        Run(pal, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 0))
        Run(pal, "OnMouseMove", New MouseEventArgs(MouseButtons.Left, 0, at.X, at.Y, 0))
        Run(pal, "OnMouseUp", New MouseEventArgs(MouseButtons.Left, 1, at.X, at.Y, 0))
    End Sub

    ''' <summary>What the panel holds: each frame, and each placed tile with level, side, part number, colour and first option.</summary>
    Private Shared Function Snapshot() As String()
        Dim frames = CType(Declared("cPanel").GetValue(Nothing), CYDEVEL.cMIREBEXPanel())
        Dim tiles = CType(Declared("cTile").GetValue(Nothing), CYDEVEL.TelleRio())
        Return frames.Where(Function(f) f IsNot Nothing AndAlso f.Visible).Select(Function(f) $"{f.Type} {f.pHeight} {f.PartNumber} {f.TopCapPartnumber} {f.TopTrimOption.PD}").Concat(
               tiles.Where(Function(t) t IsNot Nothing AndAlso t.Placed).Select(Function(t) $"{t.Index} {t.Level} {t.StackOnLevel} {t.PanelLocation} {t.PartNumber} {t.ButtonColor.ToArgb()} {t.sifData.ONs(1, 1)}")).ToArray()
    End Function

    ''' <summary>A type with a frame, an add-on and tiles is saved, cleared by New and opened from the list as it was.</summary>
    <Fact>
    Public Sub ASavedTypeOpensAsItWasSaved()
        Dim frm As Form = StartOn(True)
        Try
            frm.GetType().GetField("boolCatalogView", Any).SetValue(frm, False)
            Run(frm.Controls.Find("Frame46", True).Single(), "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0))
            ' The add-on through the calls of the stacking frame's click, short of its catalog view.
            Dim frames = CType(Declared("cPanel").GetValue(Nothing), CYDEVEL.cMIREBEXPanel())
            frames(0).Stacking_Add(CYDEVEL.cMIREBEXPanel.PanelHeights.PH_16, CYDEVEL.cMIREBEXPanel.PanelTypes.E1112)
            frames(1).Index = 1
            Run(frm, "Addon_Added", 1)
            ' A top cap with the options a catalog without any gives it (Save_PTY keys their data oddly).
            frames(0).TopCap = "E1260"
            frames(0).FrameTopCapMaterial = CYDEVEL.cMIREBEXPanel.FrameTopCapMaterials.A
            GetType(CYDEVEL.cPBHEI).Assembly.GetType("CYDEVEL.mTile").GetMethod("IncompleteOptions").Invoke(Nothing, {0, True, True})
            Run(frm, "AssignPanelPartnumber", 0, True)
            CType(Part(frm, "picStatusBarColor"), ToolStripItem).BackColor = Color.FromArgb(10, 20, 30)
            Drop(frm, "tile_FaceF16", "outsidePanelLeft", 2)
            Drop(frm, "tile_FaceP8", "outsidePanelLeft", 3)
            Drop(frm, "Tile_Rail8", "insidePanelLeft", 6)
            Dim saved As String() = Snapshot()
            Assert.Equal(5, saved.Length)
            Assert.Contains(saved, Function(t) t.Contains(Color.FromArgb(10, 20, 30).ToArgb().ToString()))

            CType(Part(frm, "cboTypes"), ComboBox).Text = "62A"
            Press(frm, "btSave")
            Press(frm, "btNew")
            Assert.Empty(Snapshot())
            Assert.Equal("", frm.Controls.Find("lblTotalHeight", True).Single().Text)
            List(frm).SelectedItem = "62A.pty"
            Run(List(frm), "OnDoubleClick", EventArgs.Empty)
            Assert.Equal(saved, Snapshot())
            Assert.Equal("62A", CType(Part(frm, "cboTypes"), ComboBox).Text)
        Finally
            Finish(frm)
        End Try
    End Sub

    ''' <summary>
    ''' A type whose file is gone opens nothing: neither the one the INI names at the start (saved
    ''' at close even when never saved) nor one listed and then deleted. The start is unregistered,
    ''' so Save is off.
    ''' </summary>
    <Fact>
    Public Sub AMissingFileIsRefused()
        Directory.CreateDirectory(dir)
        File.WriteAllText(Path.Combine(dir, "CYDEVEL.ini"), "[CYDEVEL]" & vbLf & "Current Selected Type=Gone" & vbLf)
        Dim frm As Form = StartOn(False, "46A.pty")
        Try
            Assert.False(CType(Part(frm, "btSave"), ToolStripItem).Enabled)
            File.Delete(Path.Combine(dir, "46A.pty"))
            CType(Part(frm, "cboTypes"), ComboBox).Text = "46A"
            List(frm).SelectedIndex = 0
            Run(List(frm), "OnDoubleClick", EventArgs.Empty)
            Assert.Equal("", CType(Part(frm, "cboTypes"), ComboBox).Text)
        Finally
            Finish(frm)
        End Try
    End Sub

    <Fact>
    Public Sub DeleteRemovesTheSelectedTypesFiles()
        Dim frm As Form = StartOn(True, "46A.pty", "54B.pty")
        Try
            File.WriteAllText(Path.Combine(dir, "46A.sif"), "")
            List(frm).SetSelected(List(frm).Items.IndexOf("46A.pty"), True)
            Answer(DialogResult.Yes)
            Press(frm, "mnuDeleteType")
            Assert.Equal({"54B.pty"}, Directory.GetFiles(dir).Select(Function(f) Path.GetFileName(f)).Where(Function(f) f <> "CYDEVEL.ini"))
            Assert.Equal({"54B.pty"}, List(frm).Items.Cast(Of String))
        Finally
            Finish(frm)
        End Try
    End Sub

    ''' <summary>Each toolbar button does what its menu item does; the view switches are put back.</summary>
    <Fact>
    Public Sub ToolbarButtonsReachTheirJobs()
        Dim frm As Form = StartOn(True, "46A.pty")
        Try
            For Each pair As String() In {({"btPN", "mnuPN"}), ({"btGraphic", "mnuGraphic"}), ({"btOnTop", "mnuOnTop"}),
                                          ({"btStatus", "mnuStatusbar"}), ({"btToolTip", "mnuShowTip"}), ({"btCatalogView", "btCatalogView"})}
                Dim menu As ToolStripMenuItem = TryCast(Part(frm, pair(1)), ToolStripMenuItem)
                Dim shown As Func(Of Boolean) = Function() If(menu Is Nothing, CType(Part(frm, pair(1)), ToolStripButton).Checked, menu.Checked)
                Dim before As Boolean = shown()
                Press(frm, pair(0))
                Assert.NotEqual(before, shown())
                Press(frm, pair(0))
                Assert.Equal(before, shown())
            Next
            ' Save writes the named type, Refresh lists what is in the folder, Select selects it all.
            CType(Part(frm, "cboTypes"), ComboBox).Text = "30C"
            Press(frm, "btSave")
            Assert.True(File.Exists(Path.Combine(dir, "30C.pty")))
            File.WriteAllText(Path.Combine(dir, "62D.pty"), "")
            Press(frm, "mnuRefreshType")
            Assert.Equal({"30C.pty", "46A.pty", "62D.pty"}, List(frm).Items.Cast(Of String).OrderBy(Function(s) s))
            Press(frm, "ToolStripButton1")
            Assert.Equal(3, List(frm).SelectedItems.Count)
            ' New clears the type; Exit closes the builder.
            Press(frm, "btNew")
            Assert.Equal("", CType(Part(frm, "cboTypes"), ComboBox).Text)
            Press(frm, "btExit")
            Assert.False(frm.Visible)
        Finally
            Finish(frm)
        End Try
    End Sub
End Class
