' Stand-in for the PBComm library's small helper classes (cCursor, cCaptureScreen, cValidation),
' written from their callers in 002_CYDEVEL and 003_SYVILOR.
''' <summary>The cursors the panel builders switch between while tiles are dragged.</summary>
Public Class cCursor
    ''' <summary>0 = dragging, 1 = over a tile that can be picked up, 6 = cannot drop here.</summary>
    Public customCursors(6) As Cursor

    Public Sub LoadCustomCursors()
        For i As Integer = 0 To 6
            customCursors(i) = Cursors.Default
        Next
        customCursors(0) = Cursors.SizeAll
        customCursors(1) = Cursors.Hand
        customCursors(6) = Cursors.No
    End Sub
End Class

''' <summary>Captures a picture of a window.</summary>
Public Class cCaptureScreen
    ''' <summary>
    ''' What the screen shows of the control: it and all its children drawn into a bitmap of its
    ''' size, then the visible controls lying over it (such as tiles placed on the form over a panel).
    ''' </summary>
    Public Function GetFormImage(ByVal Source As Control) As Bitmap
        Dim b As New Bitmap(Math.Max(1, Source.Width), Math.Max(1, Source.Height))
        Using g As Graphics = Graphics.FromImage(b)
            DrawControl(g, Source, Point.Empty)
            Dim area As New Rectangle(Source.PointToScreen(Point.Empty), Source.Size)
            Dim c As Control = Source
            Do While c.Parent IsNot Nothing
                For i As Integer = c.Parent.Controls.GetChildIndex(c) - 1 To 0 Step -1
                    Dim o As Control = c.Parent.Controls(i)
                    Dim at As Point = c.Parent.PointToScreen(o.Location)
                    If o.Visible AndAlso area.IntersectsWith(New Rectangle(at, o.Size)) Then DrawControl(g, o, New Point(at.X - area.X, at.Y - area.Y))
                Next
                c = c.Parent
            Loop
        End Using
        Return b
    End Function

    ' Mono's DrawToBitmap leaves out the children and the border, so the border is drawn as the
    ' screen draws it, and each child over its parent, back to front.
    Private Shared Sub DrawControl(ByVal g As Graphics, ByVal c As Control, ByVal at As Point)
        If c.Width <= 0 OrElse c.Height <= 0 Then Return
        Using own As New Bitmap(c.Width, c.Height)
            c.DrawToBitmap(own, New Rectangle(0, 0, c.Width, c.Height))
            g.DrawImageUnscaled(own, at)
        End Using
        Dim style As Reflection.PropertyInfo = c.GetType().GetProperty("BorderStyle", GetType(BorderStyle))
        If style IsNot Nothing Then
            Select Case CType(style.GetValue(c, Nothing), BorderStyle)
                Case BorderStyle.FixedSingle : ControlPaint.DrawBorder(g, New Rectangle(at, c.Size), SystemColors.WindowFrame, ButtonBorderStyle.Solid)
                Case BorderStyle.Fixed3D : ControlPaint.DrawBorder3D(g, New Rectangle(at, c.Size), Border3DStyle.Sunken)
            End Select
        End If
        Dim border As New Point((c.Width - c.ClientSize.Width) \ 2, (c.Height - c.ClientSize.Height) \ 2)
        For i As Integer = c.Controls.Count - 1 To 0 Step -1
            Dim child As Control = c.Controls(i)
            If child.Visible Then DrawControl(g, child, New Point(at.X + border.X + child.Left, at.Y + border.Y + child.Top))
        Next
    End Sub
End Class

''' <summary>Checks for typed characters that a panel type name (a file name) may not hold.</summary>
Public Class cValidation
    ''' <summary>True when the key is a space or a character that cannot stand in a file name; control keys such as Backspace pass.</summary>
    Public Shared Function InvalidKeyChar(ByVal e As KeyPressEventArgs) As Boolean
        If Char.IsControl(e.KeyChar) Then Return False
        Return Array.IndexOf(Path.GetInvalidFileNameChars(), e.KeyChar) >= 0 OrElse "\/:*?""<>| ".IndexOf(e.KeyChar) >= 0
    End Function
End Class
