Imports System.Reflection

''' <summary>Print preview through the builder as cPBHEI starts it, registered (the test sets the flag the start never sets).</summary>
Public Class PrintTests
    Private Const Any As BindingFlags = BindingFlags.Instance Or BindingFlags.Static Or BindingFlags.Public Or BindingFlags.NonPublic

    Private Shared Function Declared(ByVal name As String) As FieldInfo
        Return GetType(CYDEVEL.cPBHEI).Assembly.GetType("CYDEVEL.mDeclare").GetField(name, Any)
    End Function

    ''' <summary>
    ''' Two types selected in the list and previewed from the type toolbar: the preview gets both
    ''' pictures, names and descriptions while the builder hides; closing the preview brings it back.
    ''' </summary>
    <Fact>
    Public Sub PreviewOfTwoTypesAndClosingBringsTheBuilderBack()
        Dim dir As String = Path.Combine(Path.GetTempPath(), "Print" & Guid.NewGuid().ToString("N").Substring(0, 6))
        Directory.CreateDirectory(dir)
        For Each t As String In {"46A", "54B"}
            File.WriteAllText(Path.Combine(dir, t & ".pty"), "[PanelBuilder Info]" & vbCrLf & "Panel Type Description=Desk " & t & vbCrLf)
        Next
        Declared("PMRegistered").SetValue(Nothing, True)
        Dim frm As Form = CYDEVEL.cPBHEI.Start({dir})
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
            bar.GetType().GetMethod("OnItemClicked", Any).Invoke(bar, {New ToolStripItemClickedEventArgs(item)})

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

    ''' <summary>Unregistered, as the start leaves it, every way to print or preview is off.</summary>
    <Fact>
    Public Sub PrintStaysOffUnregistered()
        Dim dir As String = Path.Combine(Path.GetTempPath(), "Print" & Guid.NewGuid().ToString("N").Substring(0, 6))
        Directory.CreateDirectory(dir)
        Dim frm As Form = CYDEVEL.cPBHEI.Start({dir})
        Try
            frm.Show()
            For Each name As String In {"mnuPrint", "mnuPrintPreview", "btPrint", "btPrintPreview", "btnPreviewPanelType"}
                Assert.False(CType(frm.GetType().GetProperty(name, Any).GetValue(frm), ToolStripItem).Enabled, name)
            Next
        Finally
            frm.Close()
            Directory.Delete(dir, True)
        End Try
    End Sub
End Class
