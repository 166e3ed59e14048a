
''' <summary>Print preview through the builder as the program starts it, registered (the test sets the flag the start never sets).</summary>
Public Class PrintTests
    Inherits BuilderTest

    ''' <summary>
    ''' Two types selected in the list and previewed from the type toolbar: the preview gets both
    ''' pictures, names and descriptions while the builder hides; closing the preview brings it back.
    ''' </summary>
    <Fact>
    Public Sub PreviewOfTwoTypesAndClosingBringsTheBuilderBack()
        For Each t As String In {"42A", "68B"}
            File.WriteAllText(Path.Combine(dir, t & ".pty"), "[PanelBuilder Info]" & vbCrLf & "Panel Type Description=Desk " & t & vbCrLf)
        Next
        Start(True)
        Dim list As ListBox = Ctl("lstTypesList")
        Dim names = list.Items.Cast(Of String).Select(Function(s) s.Replace(".pty", "")).ToArray()
        list.SetSelected(0, True)
        list.SetSelected(1, True)
        Assert.True(ToolBar("Preview").Enabled)

        Assert.False(frm.Visible)
        Assert.Equal(names, CType(Declared("PreviewPanelType"), String()))
        Assert.Equal(names.Select(Function(s) "Desk " & s), CType(Declared("PreviewPanelTypeDescription"), String()))
        Assert.All(CType(Declared("PanelTypeBitmap"), Drawing.Bitmap()), Sub(b) Assert.NotNull(b))
        Application.OpenForms.Cast(Of Form).Single(Function(f) f.Text = "Print Preview").Close()
        Dim until As Date = Now.AddSeconds(5)
        Do While Not frm.Visible AndAlso Now < until
            Application.DoEvents()
        Loop
        Assert.True(frm.Visible)
    End Sub
End Class
