
''' <summary>Print preview through the builder as the program starts it, registered (the test sets the flag the start never sets).</summary>
Public Class PrintTests
    Private Shared Function Declared(name As String) As FieldInfo
        Return GetType(SYVILOR.mMain).Assembly.GetType("SYVILOR.mDeclare").GetField(name)
    End Function

    ''' <summary>
    ''' Two types selected in the list and previewed from the type toolbar: the preview gets both
    ''' pictures, names and descriptions while the builder hides; closing the preview brings it back.
    ''' </summary>
    <Fact>
    Public Sub PreviewOfTwoTypesAndClosingBringsTheBuilderBack()
        Dim dir As String = Path.Combine(Path.GetTempPath(), "Print" & Guid.NewGuid().ToString("N").Substring(0, 6))
        Directory.CreateDirectory(dir)
        For Each t As String In {"42A", "68B"}
            File.WriteAllText(Path.Combine(dir, t & ".pty"), "[PanelBuilder Info]" & vbCrLf & "Panel Type Description=Desk " & t & vbCrLf)
        Next
        Declared("PMRegistered").SetValue(Nothing, True)
        Dim frm As Form = SYVILOR.mMain.Start({dir, Path.Combine(dir, "SYVILOR.ini")})
        Try
            frm.Show()
            Application.DoEvents()
            Dim list As ListBox = CType(frm.Controls.Find("lstTypesList", True).Single(), ListBox)
            Dim names = list.Items.Cast(Of String).Select(Function(s) s.Replace(".pty", "")).ToArray()
            list.SetSelected(0, True)
            list.SetSelected(1, True)
            Dim bar As ToolStrip = CType(frm.Controls.Find("PanelTypeToolBar", True).Single(), ToolStrip)
            Dim item As ToolStripItem = bar.Items.Cast(Of ToolStripItem).First(Function(i) CStr(i.Tag) = "Preview")
            Assert.True(item.Enabled)
            bar.GetType().GetMethod("OnItemClicked", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(bar, {New ToolStripItemClickedEventArgs(item)})

            Assert.False(frm.Visible)
            Assert.Equal(names, CType(Declared("PreviewPanelType").GetValue(Nothing), String()))
            Assert.Equal(names.Select(Function(s) "Desk " & s), CType(Declared("PreviewPanelTypeDescription").GetValue(Nothing), String()))
            Assert.All(CType(Declared("PanelTypeBitmap").GetValue(Nothing), Drawing.Bitmap()), Sub(b) Assert.NotNull(b))
            Application.OpenForms.Cast(Of Form).Single(Function(f) f.Text = "Print Preview").Close()
            Dim until As Date = Now.AddSeconds(5)
            Do While Not frm.Visible AndAlso Now < until
                Application.DoEvents()
            Loop
            Assert.True(frm.Visible)
        Finally
            Declared("PMRegistered").SetValue(Nothing, False)
            frm.Close()
            Directory.Delete(dir, True)
        End Try
    End Sub
End Class
