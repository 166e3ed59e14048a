Public Class StartTests
    ''' <summary>
    ''' The program's own start on a project folder with two .pty files: the window lists both,
    ''' shows the project name in its title, and closing writes the INI.
    ''' </summary>
    <Fact>
    Public Sub StartListsTheProjectTypesAndClosingWritesTheIni()
        Dim dir As String = Path.Combine(Path.GetTempPath(), "Lobby" & Guid.NewGuid().ToString("N").Substring(0, 6))
        Directory.CreateDirectory(dir)
        File.WriteAllText(Path.Combine(dir, "46A.pty"), "")
        File.WriteAllText(Path.Combine(dir, "54B.pty"), "")
        Try
            Dim frm As Form = CYDEVEL.cPBHEI.Start({dir})
            frm.Show()
            Dim until As Date = Now.AddSeconds(10)
            Do While Not frm.Text.Contains(Path.GetFileName(dir)) AndAlso Now < until
                Application.DoEvents()
            Loop
            Dim list As ListBox = CType(frm.Controls.Find("lstTypesList", True).Single(), ListBox)
            Assert.Equal({"46A.pty", "54B.pty"}, list.Items.Cast(Of String).OrderBy(Function(s) s))
            Assert.Contains(Path.GetFileName(dir) & " ] - DEMO MODE", frm.Text)
            frm.Close()
            Assert.Contains("[CYDEVEL]", File.ReadAllText(Path.Combine(dir, "CYDEVEL.ini")))
        Finally
            Directory.Delete(dir, True)
        End Try
    End Sub
End Class
