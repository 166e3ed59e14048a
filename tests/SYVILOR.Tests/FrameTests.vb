Imports System.Reflection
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
        Dim handler As EventHandler = Nothing
        handler = Sub(s, e)
                      Dim dlg As Form = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(f) f IsNot frm AndAlso f.Visible)
                      If dlg Is Nothing Then Return
                      RemoveHandler Application.Idle, handler
                      answer(dlg)
                  End Sub
        If answer IsNot Nothing Then AddHandler Application.Idle, handler
        Dim pic As Control = frm.Controls.Find(name, True).Single()
        GetType(Control).GetMethod("OnMouseDown", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(pic, {New MouseEventArgs(MouseButtons.Left, 1, 1, 1, 0)})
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
        Assert.Equal(70, frm.Controls.Find("OutsidePanel0", True).Single().Height)

        Press("Ex_BaseFrame_P_5", Choose("btnCancel"))
        Assert.False(Panels()(0).Visible)
        Assert.False(frm.Controls.Find("pnlType", True).Single().Visible)
    End Sub
End Class
