''' <summary>Print preview through the builder as cPBHEI starts it, registered (the test sets the flag the start never sets).</summary>
Public Class PrintTests
    Inherits BuilderTest

    ''' <summary>
    ''' Two types selected in the list and previewed from the type toolbar: the preview gets both
    ''' pictures, names and descriptions while the builder hides; closing the preview brings it back.
    ''' </summary>
    <Fact>
    Public Sub PreviewOfTwoTypesAndClosingBringsTheBuilderBack()
        For Each t As String In {"46A", "54B"}
            File.WriteAllText(Path.Combine(dir, t & ".pty"), "[PanelBuilder Info]" & vbCrLf & "Panel Type Description=Desk " & t & vbCrLf)
        Next
        StartOn(True)
        Dim list As ListBox = CType(Ctl("lstTypesList"), ListBox)
        Dim names = list.Items.Cast(Of String).Select(Function(s) s.Replace(".pty", "")).ToArray()
        list.SetSelected(0, True)
        list.SetSelected(1, True)
        Dim bar As ToolStrip = CType(Ctl("PanelTypeToolBar"), ToolStrip)
        Dim item As ToolStripItem = bar.Items.Cast(Of ToolStripItem).First(Function(i) CStr(i.Tag) = "Preview")
        Assert.True(item.Enabled)
        Run(bar, "OnItemClicked", New ToolStripItemClickedEventArgs(item))

        Assert.False(frm.Visible)
        Assert.Equal(names, CType(Field(Nothing, "PreviewPanelType"), String()))
        Assert.Equal(names.Select(Function(s) "Desk " & s), CType(Field(Nothing, "PreviewPanelTypeDescription"), String()))
        Assert.All(CType(Field(Nothing, "PanelTypeBitmap"), Drawing.Bitmap()), Sub(b) Assert.NotNull(b))
        Application.OpenForms.Cast(Of Form).Single(Function(f) f.Text = "Print Preview").Close()
        Dim until As Date = Now.AddSeconds(5)
        Do While Not frm.Visible AndAlso Now < until
            Application.DoEvents()
        Loop
        Assert.True(frm.Visible)
    End Sub

    ''' <summary>Unregistered, as the start leaves it, every way to print or preview is off.</summary>
    <Fact>
    Public Sub PrintStaysOffUnregistered()
        StartOn(False)
        For Each name As String In {"mnuPrint", "mnuPrintPreview", "btPrint", "btPrintPreview", "btnPreviewPanelType"}
            Assert.False(CType(Part(name), ToolStripItem).Enabled, name)
        Next
    End Sub
End Class
