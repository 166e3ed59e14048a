Imports SYVILOR

''' <summary>
''' The frame palette through the form as the program starts it: a press on a palette picture,
''' the dialog it opens answered, then the frames and labels read back.
''' </summary>
Public Class FrameTests
    Inherits BuilderTest

    Public Sub New()
        Start()
        PartNumbersOn()
    End Sub

    Private Shared Function Panels() As cCanvasPanel()
        Return Declared("cPanel")
    End Function

    <Fact>
    Public Sub BaseFrameTakesThePartNumberOfItsOptionsAndCancelTakesItOff()
        Press("Ex_BaseFrame_P_0", Choose("btnOK", "optJ", "optTopCap", "lstTopCapType=0"))
        Assert.Equal("FT110.35xxJ", Panels()(0).PartNumber)
        Assert.Equal("FT110.35xxJ", Ctl("lblPanelOut0").Text)
        Assert.Equal("FT112.xxAP", Ctl("lblTopcap").Text)
        Assert.Equal(60, Ctl("OutsidePanel0").Height)
        Click("mnuPanelOptions", Choose("btnOK", "optN"))
        Assert.Equal("FT110.35xxN", Ctl("lblPanelOut0").Text)
        Dim materials As String() = Nothing
        Click("mnuPanelOptions", Sub(dlg)
                                     CType(dlg.Controls.Find("optTopCapC", True).Single(), RadioButton).Checked = True
                                     materials = CType(dlg.Controls.Find("lstTopCapMaterial", True).Single(), ListBox).Items.Cast(Of String).ToArray()
                                     dlg.Close()
                                 End Sub)
        Assert.Equal({"Painted", "Veneer"}, materials)

        Press("Ex_BaseFrame_P_5", Choose("btnCancel"))
        Assert.False(Panels()(0).Visible)
        Assert.False(Ctl("pnlType").Visible)
    End Sub

    <Fact>
    Public Sub PrivacyDoorTakesItsDoorTypeAndNoAddOn()
        Press("Ex_DoorF68", Choose("btnOK", "OptA"))
        Assert.Equal("FT118.68xxA", Panels()(0).PartNumber)
        Press("Ex_StackingFrame_1")
        Assert.Equal(0, Panels()(0).StackOnCount)
        Assert.Equal("A privacy door takes no add-on.", Status())
    End Sub

    ''' <summary>
    ''' Each kind of add-on with the part number of its choices; a window or screen tops the stack;
    ''' closing a screen's dialog or Remove top takes the add-on off.
    ''' </summary>
    <Fact>
    Public Sub AddOnsStackWithTheirPartNumbersAndComeOffAgain()
        Press("Ex_BaseFrame_P_0", Choose("btnOK", "optA"))
        Press("Ex_StackingFrame_2")
        Press("Ex_TopScreen1", Choose("btnOk", "optA", "optC3"))
        Dim p = Panels()
        Assert.Equal({"FT111.22xx", "FT114.11xxAC3"}, {p(1).PartNumber, p(2).PartNumber})
        Assert.Equal("FT114.11xxAC3", Ctl("lblPanelOut2").Text)
        Assert.Equal("1", Ctl("lblTopScreenNumber1").Text)
        Assert.Equal("57", AddOnStartHeight(2))

        Press("Ex_StackingFrame_1")
        Assert.Equal(2, p(0).StackOnCount)
        Click("mnuRemoveTop")
        Assert.Equal(1, p(0).StackOnCount)
        Assert.False(Ctl("OutsidePanel2").Visible)

        Press("Ex_UPScreen1", Choose(""))
        Assert.Equal(1, p(0).StackOnCount)
        Press("Ex_UPScreen1", Choose("btnOK", "OptW"))
        Assert.Equal("FT113.1xxGW", p(2).PartNumber)

        Click("mnuRemoveAll")
        Assert.Equal(0, p(0).StackOnCount)
        Press("Ex_StackingWindow2")
        Assert.Equal("FT187.22xx", p(1).PartNumber)
    End Sub

    ''' <summary>At most three add-ons, and the frame with its add-ons stays within 110".</summary>
    <Fact>
    Public Sub StackingStopsAtThreeAddOnsAndTheMaxHeight()
        Press("Ex_BaseFrame_P_0", Choose("btnOK", "optA"))
        For i As Integer = 1 To 4
            Press("Ex_StackingFrame_1")
        Next
        Assert.Equal(3, Panels()(0).StackOnCount)

        Press("Ex_BaseFrame_P_6", Choose("btnOK", "optA"))
        Assert.Equal(0, Panels()(0).StackOnCount)
        Press("Ex_StackingFrame_2")
        Press("Ex_StackingFrame_1")
        Assert.Equal(1, Panels()(0).StackOnCount)
        Assert.Equal("101", Ctl("lblTotalHeight").Text)
    End Sub

    Private Function AddOnStartHeight(level As Integer) As String
        Return CStr(frm.GetType().GetMethod("AddOnIPZ", Flags).Invoke(frm, {level = 1, level = 2, level = 3}))
    End Function
End Class
