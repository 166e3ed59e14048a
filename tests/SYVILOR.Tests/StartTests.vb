Public Class StartTests
    ''' <summary>
    ''' The program's own start on a project folder with two .pty files: the window lists both and
    ''' its title shows the project name in DEMO MODE; closing writes the INI.
    ''' </summary>
    <Fact>
    Public Sub StartListsTheProjectTypes()
        Dim dir As String = Path.Combine(Path.GetTempPath(), "Atrium" & Guid.NewGuid().ToString("N").Substring(0, 6))
        Directory.CreateDirectory(dir)
        File.WriteAllText(Path.Combine(dir, "42A.pty"), "")
        File.WriteAllText(Path.Combine(dir, "68B.pty"), "")
        Try
            Dim frm As Form = SYVILOR.mMain.Start({dir, Path.Combine(dir, "SYVILOR.ini")})
            frm.Show()
            Dim until As Date = Now.AddSeconds(10)
            Do While Not frm.Text.Contains(Path.GetFileName(dir)) AndAlso Now < until
                Application.DoEvents()
            Loop
            Dim list As ListBox = CType(frm.Controls.Find("lstTypesList", True).Single(), ListBox)
            Assert.Equal({"42A.pty", "68B.pty"}, list.Items.Cast(Of String).OrderBy(Function(s) s))
            Assert.Contains(Path.GetFileName(dir) & " ] - DEMO MODE", frm.Text)
            frm.Close()
            Assert.Contains("[SYVILOR]", File.ReadAllText(Path.Combine(dir, "SYVILOR.ini")))
        Finally
            Directory.Delete(dir, True)
        End Try
    End Sub
End Class
