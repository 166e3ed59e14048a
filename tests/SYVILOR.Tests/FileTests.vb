Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Panel type files through the form as the program starts it, registered (the tests set the flag
''' the start never sets): save, open, the symbol file, delete.
''' </summary>
Public Class FileTests
    Implements IDisposable

    Private ReadOnly dir As String = Path.Combine(Path.GetTempPath(), "Types" & Guid.NewGuid().ToString("N").Substring(0, 6))
    Private ReadOnly frm As Form

    Public Sub New()
        Directory.CreateDirectory(dir)
        SetGlobal("PMRegistered", True)
        frm = SYVILOR.mMain.Start({dir, Path.Combine(dir, "SYVILOR.ini")})
        frm.Show()
        Application.DoEvents()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        frm.Close()
        SetGlobal("PMRegistered", False)
        Directory.Delete(dir, True)
    End Sub

    Private Shared Sub SetGlobal(name As String, value As Object)
        GetType(SYVILOR.mMain).Assembly.GetType("SYVILOR.mDeclare").GetField(name).SetValue(Nothing, value)
    End Sub

    Private Function Find(Of T As Control)(name As String) As T
        Return CType(frm.Controls.Find(name, True).Single(), T)
    End Function

    Private Sub TypeToolBar(tag As String)
        Dim bar As ToolStrip = Find(Of ToolStrip)("PanelTypeToolBar")
        Dim item As ToolStripItem = bar.Items.Cast(Of ToolStripItem).First(Function(i) CStr(i.Tag) = tag)
        If item.Enabled Then Raise(bar, "OnItemClicked", New ToolStripItemClickedEventArgs(item))
    End Sub

    Private Shared Sub Raise(c As Object, method As String, args As EventArgs)
        c.GetType().GetMethod(method, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, {args})
    End Sub

    Private Function StatusText() As String
        Return Find(Of StatusStrip)("StatusBar").Items(0).Text
    End Function

    ''' <summary>
    ''' Runs act while answering each dialog it opens by clicking the button with the given text.
    ''' </summary>
    Private Shared Sub Answering(button As String, act As Action)
        Dim t As New Timer With {.Interval = 200}
        AddHandler t.Tick, Sub()
                               For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                                   Dim b As Button = FindButton(f, button)
                                   If f.Modal AndAlso b IsNot Nothing Then b.PerformClick()
                               Next
                           End Sub
        t.Start()
        Try
            act()
        Finally
            t.Stop()
        End Try
    End Sub

    Private Shared Function FindButton(c As Control, text As String) As Button
        For Each child As Control In c.Controls
            If TypeOf child Is Button AndAlso child.Text.Replace("&", "") = text Then Return CType(child, Button)
            Dim b As Button = FindButton(child, text)
            If b IsNot Nothing Then Return b
        Next
        Return Nothing
    End Function

    Private Sub SaveAs(name As String)
        Find(Of ComboBox)("cboTypes").Text = name
        TypeToolBar("Save")
    End Sub

    <Fact>
    Public Sub DeleteRemovesTheTypeFiles()
        SaveAs("42A")
        Dim list As ListBox = Find(Of ListBox)("lstTypesList")
        Assert.Equal({"42A.pty"}, list.Items.Cast(Of String))
        Assert.True(File.Exists(Path.Combine(dir, "42A.msb")))

        list.SetSelected(0, True)
        Answering("Yes", Sub() TypeToolBar("Delete"))
        Assert.Empty(list.Items)
        Assert.Empty(Directory.GetFiles(dir, "42A.*"))
    End Sub

    <Fact>
    Public Sub AMissingFileIsRefused()
        File.WriteAllText(Path.Combine(dir, "68B.pty"), "")
        TypeToolBar("Refresh")
        Dim list As ListBox = Find(Of ListBox)("lstTypesList")
        Assert.Equal({"68B.pty"}, list.Items.Cast(Of String))
        File.Delete(Path.Combine(dir, "68B.pty"))
        list.SetSelected(0, True)
        Raise(list, "OnDoubleClick", EventArgs.Empty)
        Assert.Equal("68B.pty not found.", StatusText())
        Assert.False(Find(Of Panel)("pnlType").Visible)
    End Sub
End Class
