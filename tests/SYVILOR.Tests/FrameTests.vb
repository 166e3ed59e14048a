Imports SYVILOR

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' The frame palette through the form as the program starts it: a press on a palette picture,
''' the dialog it opens answered, then the frames and labels read back.
''' </summary>
Public Class FrameTests
    Implements IDisposable

    Private ReadOnly dir As String = Path.Combine(Path.GetTempPath(), "Frames" & Guid.NewGuid().ToString("N").Substring(0, 6))
    Private ReadOnly frm As Form

    Public Sub New()
        Directory.CreateDirectory(dir)
        frm = SYVILOR.mMain.Start({dir, Path.Combine(dir, "SYVILOR.ini")})
        frm.Show()
        Application.DoEvents()
        Dim pn As ToolStripMenuItem = Member("mnuPN")
        If Not pn.Checked Then pn.PerformClick()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Declared("typeChanged").SetValue(Nothing, False)
        frm.Close()
        Directory.Delete(dir, True)
    End Sub

    Private Shared Function Declared(name As String) As FieldInfo
        Return GetType(cCanvasPanel).Assembly.GetType("SYVILOR.mDeclare").GetField(name)
    End Function

    Private Shared Function Panels() As cCanvasPanel()
        Return CType(Declared("cPanel").GetValue(Nothing), cCanvasPanel())
    End Function

    Private Function Member(name As String) As Object
        Return frm.GetType().GetProperty(name, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(frm)
    End Function

    ''' <summary>
    ''' Presses the left button on a palette picture; answer gets the dialog the press opens.
    ''' </summary>
    Private Sub Press(name As String, Optional answer As Action(Of Form) = Nothing)
        Dim pic As Control = frm.Controls.Find(name, True).Single()
        Answering(answer, Sub() GetType(Control).GetMethod("OnMouseDown", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(pic, {New MouseEventArgs(MouseButtons.Left, 1, 1, 1, 0)}))
    End Sub

    Private Sub Answering(answer As Action(Of Form), act As Action)
        Dim handler As EventHandler = Sub(s, e)
                                          Dim dlg As Form = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(f) f IsNot frm AndAlso f.Visible)
                                          If dlg IsNot Nothing AndAlso answer IsNot Nothing Then answer(dlg)
                                      End Sub
        AddHandler Application.Idle, handler
        act()
        RemoveHandler Application.Idle, handler
    End Sub

    ''' <summary>
    ''' Checks the named radio buttons of the dialog ("list=n" selects item n of a list), then
    ''' presses the named button; "" closes the dialog by its title bar.
    ''' </summary>
    Private Shared Function Choose(button As String, ParamArray options() As String) As Action(Of Form)
        Return Sub(dlg)
                   For Each o In options
                       Dim c As Control = dlg.Controls.Find(o.Split("="c)(0), True).Single()
                       If TypeOf c Is ListBox Then CType(c, ListBox).SelectedIndex = CInt(o.Split("="c)(1)) Else CType(c, RadioButton).Checked = True
                   Next
                   If button = "" Then dlg.Close() Else CType(dlg.Controls.Find(button, True).Single(), Button).PerformClick()
               End Sub
    End Function

    Private Function Text(name As String) As String
        Return frm.Controls.Find(name, True).Single().Text
    End Function

    <Fact>
    Public Sub BaseFrameTakesThePartNumberOfItsOptionsAndCancelTakesItOff()
        Press("Ex_BaseFrame_P_0", Choose("btnOK", "optJ", "optTopCap", "lstTopCapType=0"))
        Assert.Equal("FT110.35xxJ", Panels()(0).PartNumber)
        Assert.Equal("FT110.35xxJ", Text("lblPanelOut0"))
        Assert.Equal("FT112.xxAP", Text("lblTopcap"))
        Assert.Equal(60, frm.Controls.Find("OutsidePanel0", True).Single().Height)
        Answering(Choose("btnOK", "optN"), AddressOf CType(Member("mnuPanelOptions"), ToolStripMenuItem).PerformClick)
        Assert.Equal("FT110.35xxN", Text("lblPanelOut0"))

        Press("Ex_BaseFrame_P_5", Choose("btnCancel"))
        Assert.False(Panels()(0).Visible)
        Assert.False(frm.Controls.Find("pnlType", True).Single().Visible)
    End Sub

    <Fact>
    Public Sub PrivacyDoorTakesItsDoorTypeAndNoAddOn()
        Press("Ex_DoorF68", Choose("btnOK", "OptA"))
        Assert.Equal("FT118.68xxA", Panels()(0).PartNumber)
        Press("Ex_StackingFrame_1")
        Assert.Equal(0, Panels()(0).StackOnCount)
        Assert.Equal("A privacy door takes no add-on.", CType(Member("StatusBar"), StatusStrip).Items(0).Text)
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
        Assert.Equal("FT114.11xxAC3", Text("lblPanelOut2"))
        Assert.Equal("1", Text("lblTopScreenNumber1"))
        Assert.Equal("57", AddOnStartHeight(2))

        Press("Ex_StackingFrame_1")
        Assert.Equal(2, p(0).StackOnCount)
        CType(Member("mnuRemoveTop"), ToolStripMenuItem).PerformClick()
        Assert.Equal(1, p(0).StackOnCount)
        Assert.False(frm.Controls.Find("OutsidePanel2", True).Single().Visible)

        Press("Ex_UPScreen1", Choose(""))
        Assert.Equal(1, p(0).StackOnCount)
        Press("Ex_UPScreen1", Choose("btnOK", "OptW"))
        Assert.Equal("FT113.1xxGW", p(2).PartNumber)

        CType(Member("mnuRemoveAll"), ToolStripMenuItem).PerformClick()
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
        Assert.Equal("101", Text("lblTotalHeight"))
    End Sub

    Private Function AddOnStartHeight(level As Integer) As String
        Return CStr(frm.GetType().GetMethod("AddOnIPZ", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(frm, {level = 1, level = 2, level = 3}))
    End Function
End Class
