
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Frames, their options and add-ons, through the builder as cPBHEI starts it, with the catalog
''' view off and part numbers shown.
''' </summary>
Public Class FrameTests
    Private Const Flags As BindingFlags = BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public

    Private Shared Function StartBuilder() As Form
        Dim dir As String = Path.Combine(Path.GetTempPath(), "Frames" & Guid.NewGuid().ToString("N").Substring(0, 6))
        Directory.CreateDirectory(dir)
        Dim frm As Form = CYDEVEL.cPBHEI.Start({dir})
        frm.Show()
        Application.DoEvents()
        frm.GetType().GetField("boolCatalogView", Flags).SetValue(frm, False)
        frm.GetType().GetField("boolViewPartNumber", Flags).SetValue(frm, True)
        Return frm
    End Function

    Private Shared Function Ctl(frm As Form, name As String) As Control
        Return frm.Controls.Find(name, True).Single()
    End Function

    Private Shared Sub Press(c As Control, Optional button As MouseButtons = MouseButtons.Left)
        GetType(Control).GetMethod("OnMouseDown", Flags).Invoke(c, {New MouseEventArgs(button, 1, 5, 5, 0)})
        Application.DoEvents()
    End Sub

    ''' <summary>mDeclare.cPanel(i), the frame as the program holds it.</summary>
    Private Shared Function Frame(frm As Form, i As Integer) As Object
        Return CType(frm.GetType().Assembly.GetType("CYDEVEL.mDeclare").GetField("cPanel").GetValue(Nothing), Object())(i)
    End Function

    ''' <summary>Clicks the menu item, and in the option window that opens, the named buttons and then OK.</summary>
    Private Shared Sub ChooseOptions(frm As Form, menu As String, ParamArray buttons() As String)
        Dim t As New Timer With {.Interval = 200}
        AddHandler t.Tick, Sub()
                               Dim dlg As Form = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(f) f.Name = "frmPanelOptions")
                               If dlg Is Nothing Then Exit Sub
                               t.Stop()
                               For Each b As String In buttons
                                   CType(Ctl(dlg, b), RadioButton).Checked = True
                               Next
                               CType(Ctl(dlg, "btnOK"), Button).PerformClick()
                           End Sub
        t.Start()
        CType(frm.GetType().GetProperty(menu, Flags).GetValue(frm), ToolStripMenuItem).PerformClick()
        t.Dispose()
    End Sub

    <Fact>
    Public Sub PlacingAFrameSetsItsHeightAndPartNumber()
        Dim frm As Form = StartBuilder()
        Try
            Press(Ctl(frm, "Frame46"))
            Assert.Equal(92, Ctl(frm, "OutsidePanel0").Height)
            Assert.Equal("46", Ctl(frm, "lblBaseHeight").Text)
            Assert.Equal("E1109.46xxN", Frame(frm, 0).PartNumber)
            Assert.Equal("E1109.46xxN", Ctl(frm, "lblPanelOut0").Text)
            Assert.Equal("46", Ctl(frm, "cboTypes").Text)
        Finally
            frm.Close()
        End Try
    End Sub

    <Fact>
    Public Sub AnOptionChosenChangesThePartNumber()
        Dim frm As Form = StartBuilder()
        Try
            Press(Ctl(frm, "frameGrooved54"))
            ChooseOptions(frm, "mnuPanelOptions", "optPowerJ")
            Assert.Equal("E1103.54xxJ", Ctl(frm, "lblPanelOut0").Text)
        Finally
            frm.Close()
        End Try
    End Sub

    ''' <summary>
    ''' A bare frame ends in X and takes a top cap and monorail from its options; a monorail
    ''' reopens checked. Doors build their part numbers from width, swing, lock and bevel.
    ''' </summary>
    <Fact>
    Public Sub PartNumbersFollowTheFrameKindAndItsOptions()
        Dim frm As Form = StartBuilder()
        Try
            Press(Ctl(frm, "BareFrame70"))
            Assert.Equal("E1109.70xxX", Frame(frm, 0).PartNumber)
            ChooseOptions(frm, "mnuPanelOptions", "optFrameTopcapE1260", "optTopCap_Veneer")
            Assert.Equal("E1260.xxW", Ctl(frm, "lblTopcap").Text)
            Assert.True(Ctl(frm, "pnlTopCap").Visible)
            ChooseOptions(frm, "mnuPanelOptions", "optMonorail")
            ChooseOptions(frm, "mnuPanelOptions")
            Assert.True(Frame(frm, 0).Monorail)
            Assert.False(Ctl(frm, "pnlTopCap").Visible)

            CType(frm.GetType().GetProperty("mnuNew", Flags).GetValue(frm), ToolStripMenuItem).PerformClick()
            Press(Ctl(frm, "DoorFrame"))
            Assert.Equal("E1119.xxLNN", Frame(frm, 0).PartNumber)
            Assert.Equal(172, Ctl(frm, "OutsidePanel0").Height)
            ChooseOptions(frm, "mnuPanelOptions", "optDoorLeverLock_O", "optDoorSwing_R")
            ChooseOptions(frm, "mnuPanelOptions")
            Assert.Equal("E1119.xxRON", Frame(frm, 0).PartNumber)

            CType(frm.GetType().GetProperty("mnuNew", Flags).GetValue(frm), ToolStripMenuItem).PerformClick()
            Press(Ctl(frm, "Sliding_DoorF62"))
            Assert.Equal("E1118.62xxF", Frame(frm, 0).PartNumber)
        Finally
            frm.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Add-ons stack on top and raise the total; 86" with two add-ons reaches 118" and a third is
    ''' refused; Remove takes the top one off and Remove All the rest.
    ''' </summary>
    <Fact>
    Public Sub AddOnsAreAddedAndRemoved()
        Dim frm As Form = StartBuilder()
        Try
            Press(Ctl(frm, "Frame86"))
            Dim typeTop As Integer = Ctl(frm, "pnlType").Top
            Press(Ctl(frm, "StackingFrame"))
            Assert.Equal("E1112.xx", Ctl(frm, "lblPanelOut1").Text)
            Assert.Equal("102", Ctl(frm, "lblTotalHeight").Text)
            Assert.Equal(typeTop - 32, Ctl(frm, "pnlType").Top)
            Assert.Equal(Ctl(frm, "OutsidePanel0").Top - 32, Ctl(frm, "OutsidePanel1").Top)
            ' Hovering the add-on points the panel menus at it.
            GetType(Control).GetMethod("OnMouseHover", Flags).Invoke(Ctl(frm, "InsidePanel1"), {EventArgs.Empty})
            CType(frm.GetType().GetProperty("mnuCProperties", Flags).GetValue(frm), ToolStripMenuItem).PerformClick()
            Assert.Same(Frame(frm, 1), CType(Ctl(frm, "PanelPropertyGrid"), PropertyGrid).SelectedObject)
            Press(Ctl(frm, "StackingFrame"))
            Press(Ctl(frm, "StackingFrame"))
            Assert.Equal(2, Frame(frm, 0).StackOnCount)
            Assert.Equal("118", Ctl(frm, "lblTotalHeight").Text)
            Assert.Contains("cannot exceed", CType(Ctl(frm, "StatusBar"), StatusStrip).Items(0).Text)

            CType(frm.GetType().GetProperty("mnuRemoveTop", Flags).GetValue(frm), ToolStripMenuItem).PerformClick()
            Assert.Equal("102", Ctl(frm, "lblTotalHeight").Text)
            Assert.Equal("102", Frame(frm, 0).pHeightTotalSTR)
            Assert.False(Ctl(frm, "OutsidePanel2").Visible)
            CType(frm.GetType().GetProperty("mnuRemoveAll", Flags).GetValue(frm), ToolStripMenuItem).PerformClick()
            Assert.Equal(0, Frame(frm, 0).StackOnCount)
            Assert.Equal(typeTop, Ctl(frm, "pnlType").Top)
        Finally
            frm.Close()
        End Try
    End Sub

    ''' <summary>A second frame is refused while one is placed, and a right click places none.</summary>
    <Fact>
    Public Sub AFrameCannotBePlacedOnAPlacedFrame()
        Dim frm As Form = StartBuilder()
        Try
            Press(Ctl(frm, "Frame30"), MouseButtons.Right)
            Assert.False(Frame(frm, 0).Visible)
            Press(Ctl(frm, "Frame30"))
            Press(Ctl(frm, "frameTrans38"))
            Assert.Equal("E1109.30xxN", Frame(frm, 0).PartNumber)
            Assert.Equal(60, Ctl(frm, "OutsidePanel0").Height)
            Assert.Contains("already placed", CType(Ctl(frm, "StatusBar"), StatusStrip).Items(0).Text)
        Finally
            frm.Close()
        End Try
    End Sub
End Class
