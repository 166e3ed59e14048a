' Stand-in for the PBComm library's colour classes (cColor, cColorACAD and the colour picker),
' written from their callers in 002_CYDEVEL and 003_SYVILOR.
''' <summary>The colours the tiles and frames are drawn in, and the fabric palette Color_1..Color_10.</summary>
Public Class cColor
    Public tileColorOpen As Color = Color.White
    Public tileColorFabric As Color = Color.FromArgb(153, 153, 204)
    Public tileColorSteel As Color = Color.FromArgb(192, 192, 192)
    Public tileColorGlazed As Color = Color.FromArgb(204, 236, 255)
    Public tileColorWood As Color = Color.FromArgb(204, 153, 102)
    Public tileColorWhiteboard As Color = Color.FromArgb(250, 250, 250)
    Public tileColorPerforated As Color = Color.FromArgb(160, 160, 160)
    Public tileColorGrasscloth As Color = Color.FromArgb(204, 204, 153)
    Public tileColorFundation As Color = Color.FromArgb(128, 128, 128)
    Public tileColorLaminate As Color = Color.FromArgb(230, 220, 200)
    Public colorSteel As Color = Color.FromArgb(169, 169, 169)
    Public colorWood As Color = Color.FromArgb(128, 64, 0)
    Public colorLaminate As Color = Color.FromArgb(222, 206, 180)
    Public Color_1 As Color = Color.FromArgb(153, 153, 204)
    Public Color_2 As Color = Color.FromArgb(102, 153, 153)
    Public Color_3 As Color = Color.FromArgb(204, 153, 153)
    Public Color_4 As Color = Color.FromArgb(153, 204, 153)
    Public Color_5 As Color = Color.FromArgb(204, 204, 153)
    Public Color_6 As Color = Color.FromArgb(153, 102, 153)
    Public Color_7 As Color = Color.FromArgb(102, 102, 153)
    Public Color_8 As Color = Color.FromArgb(204, 102, 51)
    Public Color_9 As Color = Color.FromArgb(51, 102, 153)
    Public Color_10 As Color = Color.FromArgb(153, 153, 102)
End Class

''' <summary>Adds the CAD colour numbers and the colour picker to cColor.</summary>
Public Class cColorACAD
    Inherits cColor

    ''' <summary>After LoadColorPicker: True when the user pressed OK.</summary>
    Public OkToChangeColor As Boolean
    ''' <summary>After LoadColorPicker: the colour it was opened with.</summary>
    Public PreviouseColor As Color
    ''' <summary>After LoadColorPicker: the colour chosen.</summary>
    Public ColorToChangeTo As Color
    ''' <summary>After LoadColorPicker: the palette (slots 1 to 10) as the user left it.</summary>
    Public ColorPal_Color(10) As Color
    Public ColorPal_Label(10) As String

    Private Shared aci() As Color

    ''' <summary>The number (1-255) of the CAD colour index entry nearest to the colour.</summary>
    Public Function FindACAD_Color(ByVal c As Color) As String
        If aci Is Nothing Then aci = BuildAci()
        Dim best As Integer = 7, bestD As Integer = Integer.MaxValue
        For i As Integer = 1 To 255
            Dim dr As Integer = CInt(c.R) - aci(i).R, dg As Integer = CInt(c.G) - aci(i).G, db As Integer = CInt(c.B) - aci(i).B
            Dim d As Integer = dr * dr + dg * dg + db * db
            If d < bestD Then bestD = d : best = i
        Next
        Return CStr(best)
    End Function

    ' CAD colour index: 1-9 fixed colours, 10-249 24 hues of 10 shades each (full and pastel at five
    ' brightness levels), 250-255 greys.
    Private Shared Function BuildAci() As Color()
        Dim t(255) As Color
        Dim fixedColors() As Color = {Color.Black, Color.Red, Color.Yellow, Color.Lime, Color.Cyan, Color.Blue, Color.Magenta, Color.White, Color.FromArgb(128, 128, 128), Color.FromArgb(192, 192, 192)}
        For i As Integer = 0 To 9
            t(i) = fixedColors(i)
        Next
        Dim levels() As Double = {1.0, 0.65, 0.5, 0.3, 0.15}
        For i As Integer = 10 To 249
            Dim hue As Double = ((i - 10) \ 10) * 15.0
            Dim shade As Integer = (i - 10) Mod 10
            Dim v As Double = levels(shade \ 2) * 255
            Dim sat As Double = If(shade Mod 2 = 0, 1.0, 0.5)
            t(i) = FromHsv(hue, sat, v)
        Next
        Dim greys() As Integer = {51, 91, 132, 173, 214, 255}
        For i As Integer = 0 To 5
            t(250 + i) = Color.FromArgb(greys(i), greys(i), greys(i))
        Next
        Return t
    End Function

    Private Shared Function FromHsv(ByVal h As Double, ByVal s As Double, ByVal v As Double) As Color
        Dim sector As Integer = CInt(Math.Floor(h / 60)) Mod 6
        Dim f As Double = h / 60 - Math.Floor(h / 60)
        Dim p As Integer = CInt(v * (1 - s)), q As Integer = CInt(v * (1 - f * s)), r As Integer = CInt(v * (1 - (1 - f) * s)), vi As Integer = CInt(v)
        Select Case sector
            Case 0 : Return Color.FromArgb(vi, r, p)
            Case 1 : Return Color.FromArgb(q, vi, p)
            Case 2 : Return Color.FromArgb(p, vi, r)
            Case 3 : Return Color.FromArgb(p, q, vi)
            Case 4 : Return Color.FromArgb(r, p, vi)
            Case Else : Return Color.FromArgb(vi, p, q)
        End Select
    End Function

    ''' <summary>
    ''' Shows the colour picker: the ten palette slots (OLE colour numbers and labels, each list
    ''' split by spaces) to choose from, each of which can be edited. The results are left in
    ''' OkToChangeColor, PreviouseColor, ColorToChangeTo and ColorPal_Color/ColorPal_Label.
    ''' </summary>
    Public Sub LoadColorPicker(ByVal Current As Color, ByVal OleColors As String, ByVal Labels As String)
        PreviouseColor = Current
        ColorToChangeTo = Current
        OkToChangeColor = False
        Dim oles() As String = (OleColors & "").Split(New Char() {" "c}, StringSplitOptions.RemoveEmptyEntries)
        Dim names() As String = (Labels & "").Split(" "c)
        For i As Integer = 1 To 10
            ColorPal_Color(i) = If(i <= oles.Length, ColorTranslator.FromOle(CInt(Val(oles(i - 1)))), Color.White)
            ColorPal_Label(i) = If(i <= names.Length, names(i - 1), "")
        Next
        Using dlg As New frmColorPicker(Me)
            If dlg.ShowDialog() = DialogResult.OK Then
                dlg.CopyBack(Me)
                OkToChangeColor = True
            End If
        End Using
    End Sub
End Class

''' <summary>The picker window of cColorACAD.LoadColorPicker.</summary>
Friend Class frmColorPicker
    Inherits Form

    Private ReadOnly swatches(10) As Button
    Private ReadOnly labels(10) As TextBox
    Private ReadOnly chosen As Panel
    Friend SelectedColor As Color

    Friend Sub New(ByVal c As cColorACAD)
        Text = "Select Color"
        FormBorderStyle = FormBorderStyle.FixedDialog
        MaximizeBox = False
        MinimizeBox = False
        StartPosition = FormStartPosition.CenterParent
        ClientSize = New Size(300, 330)
        SelectedColor = c.ColorToChangeTo
        For i As Integer = 1 To 10
            Dim b As New Button With {.Name = "Swatch" & i, .BackColor = c.ColorPal_Color(i), .Location = New Point(10, 10 + (i - 1) * 26), .Size = New Size(60, 22)}
            Dim t As New TextBox With {.Name = "Label" & i, .Text = c.ColorPal_Label(i), .Location = New Point(80, 10 + (i - 1) * 26), .Size = New Size(100, 22)}
            AddHandler b.Click, AddressOf Swatch_Click
            swatches(i) = b
            labels(i) = t
            Controls.Add(b)
            Controls.Add(t)
        Next
        chosen = New Panel With {.BackColor = SelectedColor, .Location = New Point(190, 10), .Size = New Size(100, 60), .BorderStyle = BorderStyle.FixedSingle}
        Dim edit As New Button With {.Text = "Edit...", .Location = New Point(190, 80), .Size = New Size(100, 24)}
        AddHandler edit.Click, Sub() EditSlot(SelectedSlot())
        Dim ok As New Button With {.Name = "OK", .Text = "OK", .DialogResult = DialogResult.OK, .Location = New Point(130, 295), .Size = New Size(75, 24)}
        Dim cancel As New Button With {.Name = "Cancel", .Text = "Cancel", .DialogResult = DialogResult.Cancel, .Location = New Point(215, 295), .Size = New Size(75, 24)}
        Controls.AddRange(New Control() {chosen, edit, ok, cancel})
        AcceptButton = ok
        CancelButton = cancel
    End Sub

    Private Function SelectedSlot() As Integer
        For i As Integer = 1 To 10
            If swatches(i).BackColor = SelectedColor Then Return i
        Next
        Return 1
    End Function

    Private Sub Swatch_Click(ByVal sender As Object, ByVal e As EventArgs)
        SelectedColor = DirectCast(sender, Button).BackColor
        chosen.BackColor = SelectedColor
    End Sub

    ''' <summary>Lets the user change the colour of one palette slot; it becomes the chosen colour.</summary>
    Private Sub EditSlot(ByVal i As Integer)
        Using cd As New ColorDialog With {.Color = swatches(i).BackColor, .FullOpen = True}
            If cd.ShowDialog(Me) = DialogResult.OK Then
                swatches(i).BackColor = cd.Color
                SelectedColor = cd.Color
                chosen.BackColor = cd.Color
            End If
        End Using
    End Sub

    Friend Sub CopyBack(ByVal c As cColorACAD)
        c.ColorToChangeTo = SelectedColor
        For i As Integer = 1 To 10
            c.ColorPal_Color(i) = swatches(i).BackColor
            c.ColorPal_Label(i) = labels(i).Text
        Next
    End Sub
End Class
