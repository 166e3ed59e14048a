Public Class StartTests
    Inherits BuilderTest

    ''' <summary>
    ''' The program's own start on a project folder with two .pty files: the window lists both and
    ''' its title shows the project name in DEMO MODE; closing writes the INI.
    ''' </summary>
    <Fact>
    Public Sub StartListsTheProjectTypes()
        File.WriteAllText(Path.Combine(dir, "42A.pty"), "")
        File.WriteAllText(Path.Combine(dir, "68B.pty"), "")
        Start()
        Dim until As Date = Now.AddSeconds(10)
        Do While Not frm.Text.Contains(Path.GetFileName(dir)) AndAlso Now < until
            Application.DoEvents()
        Loop
        Dim list As ListBox = Ctl("lstTypesList")
        Assert.Equal({"42A.pty", "68B.pty"}, list.Items.Cast(Of String).OrderBy(Function(s) s))
        Assert.Contains(Path.GetFileName(dir) & " ] - DEMO MODE", frm.Text)
        frm.Close()
        Assert.Contains("[SYVILOR]", File.ReadAllText(Path.Combine(dir, "SYVILOR.ini")))
    End Sub
End Class
