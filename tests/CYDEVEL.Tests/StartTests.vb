Public Class StartTests
    Inherits BuilderTest

    ''' <summary>
    ''' The program's own start on a project folder with two .pty files: the window lists both,
    ''' shows the project name in its title, and closing writes the INI.
    ''' </summary>
    <Fact>
    Public Sub StartListsTheProjectTypesAndClosingWritesTheIni()
        StartOn(False, "46A.pty", "54B.pty")
        Dim until As Date = Now.AddSeconds(10)
        Do While Not frm.Text.Contains(Path.GetFileName(dir)) AndAlso Now < until
            Application.DoEvents()
        Loop
        Dim list As ListBox = CType(Ctl("lstTypesList"), ListBox)
        Assert.Equal({"46A.pty", "54B.pty"}, list.Items.Cast(Of String).OrderBy(Function(s) s))
        Assert.Contains(Path.GetFileName(dir) & " ] - DEMO MODE", frm.Text)
        frm.Close()
        Assert.Contains("[CYDEVEL]", File.ReadAllText(Path.Combine(dir, "CYDEVEL.ini")))
    End Sub
End Class
