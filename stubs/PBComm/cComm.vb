' Stand-in for the PBComm library's cComm class (shared helpers), written from its callers in
' 002_CYDEVEL and 003_SYVILOR.
Public Class cComm
    ''' <summary>Set by ConfirmFileOverwrite: True when the user chose to replace the files.</summary>
    Public ReplaceExistingFile As Boolean

    ''' <summary>Reads Key from [Section] of an INI file; Def when the file, section or key is missing.</summary>
    Public Function INI_Read(ByVal Section As String, ByVal Key As String, ByVal IniFile As String, ByVal Def As String) As String
        If String.IsNullOrEmpty(IniFile) OrElse Not File.Exists(IniFile) Then Return Def
        Dim inSection As Boolean = False
        For Each line As String In File.ReadAllLines(IniFile)
            Dim t As String = line.Trim()
            If t.StartsWith("[") AndAlso t.EndsWith("]") Then
                inSection = String.Equals(t.Substring(1, t.Length - 2).Trim(), Section, StringComparison.OrdinalIgnoreCase)
            ElseIf inSection AndAlso t.Contains("=") Then
                Dim p As Integer = t.IndexOf("="c)
                If String.Equals(t.Substring(0, p).Trim(), Key, StringComparison.OrdinalIgnoreCase) Then Return t.Substring(p + 1).Trim()
            End If
        Next
        Return Def
    End Function

    ''' <summary>Writes Key=Value into [Section] of an INI file, creating the file, section or key as needed;
    ''' writes nothing, quietly, where the file's folder is missing.</summary>
    Public Sub INI_Write(ByVal Section As String, ByVal Key As String, ByVal Value As String, ByVal IniFile As String)
        If String.IsNullOrEmpty(IniFile) OrElse Not Directory.Exists(Path.GetDirectoryName(Path.GetFullPath(IniFile))) Then Return
        Dim lines As New List(Of String)
        If File.Exists(IniFile) Then lines.AddRange(File.ReadAllLines(IniFile))
        Dim sectionAt As Integer = -1, insertAt As Integer = -1
        For i As Integer = 0 To lines.Count - 1
            Dim t As String = lines(i).Trim()
            If t.StartsWith("[") AndAlso t.EndsWith("]") Then
                If sectionAt >= 0 Then Exit For
                If String.Equals(t.Substring(1, t.Length - 2).Trim(), Section, StringComparison.OrdinalIgnoreCase) Then sectionAt = i : insertAt = i + 1
            ElseIf sectionAt >= 0 AndAlso t <> "" Then
                insertAt = i + 1
                Dim p As Integer = t.IndexOf("="c)
                If p >= 0 AndAlso String.Equals(t.Substring(0, p).Trim(), Key, StringComparison.OrdinalIgnoreCase) Then
                    lines(i) = Key & "=" & Value
                    File.WriteAllLines(IniFile, lines)
                    Return
                End If
            End If
        Next
        If sectionAt < 0 Then
            lines.Add("[" & Section & "]")
            insertAt = lines.Count
        End If
        lines.Insert(insertAt, Key & "=" & Value)
        File.WriteAllLines(IniFile, lines)
    End Sub

    ''' <summary>The leading number of the text, as Val reads it, rounded to an Integer.</summary>
    Public Function ConvertStrToInt(ByVal Text As String) As Integer
        Return CInt(Val(Text))
    End Function

    ''' <summary>The leading number of the text, as Val reads it.</summary>
    Public Function ConvertStrToDbl(ByVal Text As String) As Double
        Return Val(Text)
    End Function

    ''' <summary>Deletes a panel type's files: the .pty in the project folder, its symbols and its .sif.</summary>
    Public Sub DeleteFiles(ByVal TypeName As String, ByVal ProjectDir As String, ByVal SymbolDir As String, ByVal SifDir As String)
        If String.IsNullOrEmpty(TypeName) Then Return
        DeleteIfThere(ProjectDir, TypeName & ".pty")
        If Not String.IsNullOrEmpty(SymbolDir) AndAlso Directory.Exists(SymbolDir) Then
            For Each f As String In Directory.GetFiles(SymbolDir, TypeName & ".*")
                File.Delete(f)
            Next
        End If
        DeleteIfThere(SifDir, TypeName & ".sif")
    End Sub

    Private Sub DeleteIfThere(ByVal Dir As String, ByVal Name As String)
        If String.IsNullOrEmpty(Dir) Then Return
        Dim f As String = Path.Combine(Dir, Name)
        If File.Exists(f) Then File.Delete(f)
    End Sub

    ''' <summary>
    ''' Asks before deleting the panel types selected in the list (items are file names ending in
    ''' Ext), deletes their files and removes them from the list. True when something was deleted.
    ''' </summary>
    Public Function DeletPanelTypeSelected(ByVal List As ListBox, ByVal ProjectDir As String, ByVal SymbolDir As String, ByVal SifDir As String, ByVal Ext As String) As Boolean
        If List.SelectedItems.Count = 0 Then Return False
        Dim names As New List(Of String)
        For Each item As Object In List.SelectedItems
            names.Add(item.ToString())
        Next
        If MsgBox("Delete the selected panel type(s)?" & vbCrLf & String.Join(vbCrLf, names.ToArray()), MsgBoxStyle.YesNo Or MsgBoxStyle.Question, "Delete") <> MsgBoxResult.Yes Then Return False
        For Each n As String In names
            Dim typeName As String = n
            If typeName.EndsWith(Ext, StringComparison.OrdinalIgnoreCase) Then typeName = typeName.Substring(0, typeName.Length - Ext.Length)
            DeleteFiles(typeName, ProjectDir, SymbolDir, SifDir)
            List.Items.Remove(n)
        Next
        Return True
    End Function

    ''' <summary>
    ''' Asks whether to replace an existing panel type. Yes sets ReplaceExistingFile, No clears it
    ''' (the caller then saves under another name); both return True. Cancel returns False.
    ''' </summary>
    Public Function ConfirmFileOverwrite(ByVal TypeName As String, ByVal Title As String) As Boolean
        Select Case MsgBox("Panel type """ & TypeName & """ already exists." & vbCrLf & "Replace it?" & vbCrLf & "(No saves it under another name.)", MsgBoxStyle.YesNoCancel Or MsgBoxStyle.Question, Title)
            Case MsgBoxResult.Yes
                ReplaceExistingFile = True
                Return True
            Case MsgBoxResult.No
                ReplaceExistingFile = False
                Return True
            Case Else
                Return False
        End Select
    End Function

    ''' <summary>Shows the About window (both callers pass AsAbout True): the picture with the version
    ''' and copyright under it, until it is clicked.</summary>
    Public Sub ShowSplash(ByVal AsAbout As Boolean, ByVal Picture As Image, ByVal Version As String, ByVal Copyright As String)
        Dim f As New Form With {.FormBorderStyle = FormBorderStyle.None, .StartPosition = FormStartPosition.CenterScreen, .ShowInTaskbar = False, .BackColor = Color.White}
        Dim pic As New PictureBox With {.Dock = DockStyle.Fill, .Image = Picture, .SizeMode = PictureBoxSizeMode.Zoom}
        Dim lbl As New Label With {.Dock = DockStyle.Bottom, .Height = 40, .TextAlign = ContentAlignment.MiddleCenter, .Text = Version & vbCrLf & Copyright}
        f.Controls.Add(pic)
        f.Controls.Add(lbl)
        If Picture IsNot Nothing Then f.ClientSize = New Size(Math.Max(300, Picture.Width), Picture.Height + lbl.Height) Else f.ClientSize = New Size(300, 120)
        AddHandler pic.Click, Sub() f.Close()
        AddHandler lbl.Click, Sub() f.Close()
        f.ShowDialog()
        f.Dispose()
    End Sub

    ''' <summary>Tells the user where the project's files are.</summary>
    Public Sub ShowProjectPath(ByVal ProjectPath As String)
        MsgBox("Project path:" & vbCrLf & ProjectPath, MsgBoxStyle.Information, "Project Path")
    End Sub

    ''' <summary>One line of an option tip: the code padded to a column, then the description.</summary>
    Public Function OptionsOnToolTip(ByVal OptionCount As Integer, ByVal Code As String, ByVal Description As String) As String
        Return (Code & "").PadRight(12) & Description & vbCr
    End Function

    ''' <summary>A copy of the bitmap scaled by the factor in Scale (Val text, e.g. "0.85").</summary>
    Public Function ResizedBitmap(ByVal Scale As String, ByVal Source As Bitmap) As Bitmap
        Dim f As Double = Val(Scale)
        Dim b As New Bitmap(Math.Max(1, CInt(Source.Width * f)), Math.Max(1, CInt(Source.Height * f)))
        Using g As Graphics = Graphics.FromImage(b)
            g.InterpolationMode = Drawing2D.InterpolationMode.HighQualityBicubic
            g.DrawImage(Source, 0, 0, b.Width, b.Height)
        End Using
        Return b
    End Function
End Class
