''' <summary>
''' Frames, their options and add-ons, through the builder as cPBHEI starts it, with the catalog
''' view off and part numbers shown.
''' </summary>
Public Class FrameTests
    Inherits BuilderTest

    Public Sub New()
        StartOn(False)
        Field(frm, "boolCatalogView") = False
        Field(frm, "boolViewPartNumber") = True
    End Sub

    ''' <summary>mDeclare.cPanel(i), the frame as the program holds it.</summary>
    Private Shared Function Frame(i As Integer) As Object
        Return CType(Field(Nothing, "cPanel"), Object())(i)
    End Function

    ''' <summary>Clicks the menu item, and in the option window that opens, the named buttons and then OK.</summary>
    Private Sub ChooseOptions(menu As String, ParamArray buttons() As String)
        Dim t As Timer = WhenShown(Function(f) f.Name = "frmPanelOptions",
                                   Sub(dlg)
                                       For Each b As String In buttons
                                           CType(dlg.Controls.Find(b, True).Single(), RadioButton).Checked = True
                                       Next
                                       CType(dlg.Controls.Find("btnOK", True).Single(), Button).PerformClick()
                                   End Sub)
        CType(Part(menu), ToolStripMenuItem).PerformClick()
        t.Dispose()
    End Sub

    <Fact>
    Public Sub PlacingAFrameSetsItsHeightAndPartNumber()
        Press(Ctl("Frame46"))
        Assert.Equal(92, Ctl("OutsidePanel0").Height)
        Assert.Equal("46", Ctl("lblBaseHeight").Text)
        Assert.Equal("E1109.46xxN", Frame(0).PartNumber)
        Assert.Equal("E1109.46xxN", Ctl("lblPanelOut0").Text)
        Assert.Equal("46", Ctl("cboTypes").Text)
    End Sub

    <Fact>
    Public Sub AnOptionChosenChangesThePartNumber()
        Press(Ctl("frameGrooved54"))
        ChooseOptions("mnuPanelOptions", "optPowerJ")
        Assert.Equal("E1103.54xxJ", Ctl("lblPanelOut0").Text)
    End Sub

    ''' <summary>
    ''' A bare frame ends in X and takes a top cap and monorail from its options; a monorail
    ''' reopens checked. Doors build their part numbers from width, swing, lock and bevel.
    ''' </summary>
    <Fact>
    Public Sub PartNumbersFollowTheFrameKindAndItsOptions()
        Press(Ctl("BareFrame70"))
        Assert.Equal("E1109.70xxX", Frame(0).PartNumber)
        ChooseOptions("mnuPanelOptions", "optFrameTopcapE1260", "optTopCap_Veneer")
        Assert.Equal("E1260.xxW", Ctl("lblTopcap").Text)
        Assert.True(Ctl("pnlTopCap").Visible)
        ChooseOptions("mnuPanelOptions", "optMonorail")
        ChooseOptions("mnuPanelOptions")
        Assert.True(Frame(0).Monorail)
        Assert.False(Ctl("pnlTopCap").Visible)

        Click("mnuNew")
        Press(Ctl("DoorFrame"))
        Assert.Equal("E1119.xxLNN", Frame(0).PartNumber)
        Assert.Equal(172, Ctl("OutsidePanel0").Height)
        ChooseOptions("mnuPanelOptions", "optDoorLeverLock_O", "optDoorSwing_R")
        ChooseOptions("mnuPanelOptions")
        Assert.Equal("E1119.xxRON", Frame(0).PartNumber)

        Click("mnuNew")
        Press(Ctl("Sliding_DoorF62"))
        Assert.Equal("E1118.62xxF", Frame(0).PartNumber)
    End Sub

    ''' <summary>
    ''' Add-ons stack on top and raise the total; 86" with two add-ons reaches 118" and a third is
    ''' refused; Remove takes the top one off and Remove All the rest.
    ''' </summary>
    <Fact>
    Public Sub AddOnsAreAddedAndRemoved()
        Press(Ctl("Frame86"))
        Dim typeTop As Integer = Ctl("pnlType").Top
        Press(Ctl("StackingFrame"))
        Assert.Equal("E1112.xx", Ctl("lblPanelOut1").Text)
        Assert.Equal("102", Ctl("lblTotalHeight").Text)
        Assert.Equal(typeTop - 32, Ctl("pnlType").Top)
        Assert.Equal(Ctl("OutsidePanel0").Top - 32, Ctl("OutsidePanel1").Top)
        ' Hovering the add-on points the panel menus at it.
        Run(Ctl("InsidePanel1"), "OnMouseHover", EventArgs.Empty)
        Click("mnuCProperties")
        Assert.Same(Frame(1), CType(Ctl("PanelPropertyGrid"), PropertyGrid).SelectedObject)
        Press(Ctl("StackingFrame"))
        Press(Ctl("StackingFrame"))
        Assert.Equal(2, Frame(0).StackOnCount)
        Assert.Equal("118", Ctl("lblTotalHeight").Text)
        Assert.Contains("cannot exceed", StatusText())

        Click("mnuRemoveTop")
        Assert.Equal("102", Ctl("lblTotalHeight").Text)
        Assert.Equal("102", Frame(0).pHeightTotalSTR)
        Assert.False(Ctl("OutsidePanel2").Visible)
        Click("mnuRemoveAll")
        Assert.Equal(0, Frame(0).StackOnCount)
        Assert.Equal(typeTop, Ctl("pnlType").Top)
    End Sub

    ''' <summary>The frame option labels stand inside the type, below the frames, also with an add-on.</summary>
    <Fact>
    Public Sub FrameOptionLabelsStayInTheBottomBand()
        Press(Ctl("BareFrame38"))
        Press(Ctl("StackingFrame"))
        ChooseOptions("mnuPanelOptions", "optDrawRod", "optFlatSideCover")
        Dim options As Control = Ctl("pnlFrameOptions")
        Assert.Equal("E1120.38", Ctl("lblDrawRoad").Text)
        Assert.InRange(options.Bottom, Ctl("OutsidePanel0").Bottom, Ctl("pnlType").Height)
        Assert.True(options.Top >= Ctl("pnlLabel0").Bottom)
    End Sub

    ''' <summary>A second frame is refused while one is placed, and a right click places none.</summary>
    <Fact>
    Public Sub AFrameCannotBePlacedOnAPlacedFrame()
        Press(Ctl("Frame30"), MouseButtons.Right)
        Assert.False(Frame(0).Visible)
        Press(Ctl("Frame30"))
        Press(Ctl("frameTrans38"))
        Assert.Equal("E1109.30xxN", Frame(0).PartNumber)
        Assert.Equal(60, Ctl("OutsidePanel0").Height)
        Assert.Contains("already placed", StatusText())
    End Sub
End Class
