' Stand-in for the PBComm library's catalog reader (cCatalogReader), written from its callers
' (mReadCatalog.vb of 002_CYDEVEL and 003_SYVILOR). It answers from Catalog.txt, which ships beside PBComm.dll.
''' <summary>Looks a part up in the catalog data and writes the reply file the panel builders read.</summary>
Public Class cCatalogReader
    ''' <summary>The catalog data file: Catalog.txt beside this assembly (or the program).</summary>
    Private Shared Function CatalogFile() As String
        Dim f As String = Path.Combine(Path.GetDirectoryName(GetType(cCatalogReader).Assembly.Location), "Catalog.txt")
        If File.Exists(f) Then Return f
        Return Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Catalog.txt")
    End Function

    ''' <summary>Writes the chosen option codes (separated by spaces or non-breaking spaces) to the options file.</summary>
    Public Shared Sub WriteOptionToTempFile(ByVal Options As String, ByVal OptionFile As String)
        File.WriteAllText(OptionFile, Options)
    End Sub

    ''' <summary>
    ''' Writes the reply for PartNumber to ReplyFile: the part lines (PN PD PL WT PZ IM CG VO) and,
    ''' for each option group of the part in catalog order, a header G0=, G1=... and the option
    ''' (PO OG ON OD OL) that the codes in OptionFile choose for it. A group with one option takes
    ''' that option; the groups left to answer are asked in one window (AskOptions), and a group
    ''' still not answered gets the code "??". An unknown part leaves the reply empty.
    ''' </summary>
    Public Shared Sub GetCatalogReader(ByVal Catalog As String, ByVal PartNumber As String, ByVal ReplyFile As String, ByVal OptionFile As String, ByVal InsideProjectSpec As Boolean)
        Dim part() As String = Nothing
        Dim groups As New List(Of String)
        Dim options As New List(Of String())
        For Each line As String In File.ReadAllLines(CatalogFile())
            If line.Trim() = "" OrElse line.StartsWith("#") Then Continue For
            Dim f() As String = line.Split("|"c)
            If f.Length < 3 OrElse Not (f(1) = "*" OrElse String.Equals(f(1), Catalog, StringComparison.OrdinalIgnoreCase)) OrElse Not PartMatches(f(2), PartNumber) Then Continue For
            If f(0) = "P" AndAlso f.Length >= 10 AndAlso part Is Nothing Then
                part = f
            ElseIf f(0) = "O" AndAlso f.Length >= 7 Then
                options.Add(f)
                If Not groups.Contains(f(3)) Then groups.Add(f(3))
            End If
        Next
        If part Is Nothing Then
            File.WriteAllText(ReplyFile, "")
            Return
        End If
        Dim chosen As New List(Of String)
        If Not String.IsNullOrEmpty(OptionFile) AndAlso File.Exists(OptionFile) Then
            chosen.AddRange(File.ReadAllText(OptionFile).Split(New Char() {" "c, ChrW(160), ControlChars.Cr, ControlChars.Lf}, StringSplitOptions.RemoveEmptyEntries))
        End If
        Dim reply As New List(Of String) From {
            "PN=" & PartNumber, "PD=" & part(3), "PL=" & part(4), "WT=" & part(5),
            "PZ=" & part(6), "IM=" & part(7), "CG=" & part(8), "VO=" & part(9)}
        Dim inGroups As New List(Of List(Of String()))
        Dim picks As New List(Of String())
        For Each group As String In groups
            Dim inGroup As List(Of String()) = options.FindAll(Function(o) o(3) = group)
            Dim pick As String() = inGroup.Find(Function(o) chosen.Contains(o(4)))
            If pick Is Nothing AndAlso inGroup.Count = 1 Then pick = inGroup(0)
            inGroups.Add(inGroup)
            picks.Add(pick)
        Next
        If picks.Contains(Nothing) Then AskOptions(PartNumber, part(3), inGroups, picks)
        For g As Integer = 0 To groups.Count - 1
            Dim group As String = groups(g)
            Dim pick As String() = picks(g)
            If pick Is Nothing Then pick = New String() {"O", "", "", group, "??", "INCOMPLETE OPTIONS", ""}
            reply.Add("G" & g & "=" & group)
            reply.Add("PO=1")
            reply.Add("OG=" & pick(3))
            reply.Add("ON=" & pick(4))
            reply.Add("OD=" & pick(5))
            reply.Add("OL=" & pick(6))
        Next
        File.WriteAllLines(ReplyFile, reply)
    End Sub

    ''' <summary>
    ''' Shows a small modal window with the part number and description and, for each group whose
    ''' pick is Nothing, a list of its options (code and description). OK takes the option selected
    ''' in each list into picks; Cancel, or a list left unselected, leaves the pick Nothing.
    ''' </summary>
    Private Shared Sub AskOptions(ByVal PartNumber As String, ByVal Description As String, ByVal inGroups As List(Of List(Of String())), ByVal picks As List(Of String()))
        Using dlg As New Form With {.Name = "CatalogReader", .Text = "Catalog options", .FormBorderStyle = FormBorderStyle.FixedDialog,
                                    .MaximizeBox = False, .MinimizeBox = False, .ShowInTaskbar = False, .StartPosition = FormStartPosition.CenterScreen}
            dlg.Controls.Add(New Label With {.Text = PartNumber & "   " & Description, .Location = New Point(10, 10), .Size = New Size(320, 30)})
            Dim y As Integer = 44
            Dim lists As New Dictionary(Of Integer, ListBox)
            For g As Integer = 0 To picks.Count - 1
                If picks(g) IsNot Nothing Then Continue For
                dlg.Controls.Add(New Label With {.Text = inGroups(g)(0)(3), .Location = New Point(10, y), .Size = New Size(320, 18)})
                Dim list As New ListBox With {.Name = inGroups(g)(0)(3), .Location = New Point(10, y + 18), .Size = New Size(320, 16 * inGroups(g).Count + 6)}
                For Each o As String() In inGroups(g)
                    list.Items.Add(o(4) & "   " & o(5))
                Next
                dlg.Controls.Add(list)
                lists(g) = list
                y += list.Height + 28
            Next
            Dim ok As New Button With {.Name = "btnOK", .Text = "OK", .DialogResult = DialogResult.OK, .Location = New Point(170, y), .Size = New Size(75, 25)}
            Dim cancel As New Button With {.Name = "btnCancel", .Text = "Cancel", .DialogResult = DialogResult.Cancel, .Location = New Point(255, y), .Size = New Size(75, 25)}
            dlg.Controls.AddRange(New Control() {ok, cancel})
            dlg.AcceptButton = ok
            dlg.CancelButton = cancel
            dlg.ClientSize = New Size(340, y + 35)
            If dlg.ShowDialog() <> DialogResult.OK Then Return
            For Each g As Integer In lists.Keys
                If lists(g).SelectedIndex >= 0 Then picks(g) = inGroups(g)(lists(g).SelectedIndex)
            Next
        End Using
    End Sub

    ''' <summary>True when the part numbers are equal, ignoring case; "xx" in the catalog matches any two characters (the width).</summary>
    Private Shared Function PartMatches(ByVal Pattern As String, ByVal PartNumber As String) As Boolean
        If PartNumber Is Nothing OrElse Pattern.Length <> PartNumber.Length Then Return False
        Dim p As String = Pattern.ToUpperInvariant(), n As String = PartNumber.ToUpperInvariant()
        For i As Integer = 0 To p.Length - 1
            If p(i) = "X"c AndAlso i + 1 < p.Length AndAlso p(i + 1) = "X"c Then
                i += 1
            ElseIf p(i) <> n(i) Then
                Return False
            End If
        Next
        Return True
    End Function
End Class
