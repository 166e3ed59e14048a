' Stand-in for the PBPrint library's cPanelTypePreview (print and print preview of panel types),
' written from its callers in 002_CYDEVEL and 003_SYVILOR (ShowPrintPreview in mPanelBuilder.vb,
' DoPrint in frmPanelBuilder.Print.vb).

''' <summary>Prints the panel types, one or more pages each, and shows them in a preview window.</summary>
Public Class cPanelTypePreview
    Private bitmaps() As Bitmap
    Private labelsTop() As String
    Private labels() As String
    Private types() As String
    Private legend(,) As String
    Private maxWidth As Integer
    Private maxHeight As Integer
    Private fabric As Bitmap
    Private notes(,) As String
    Private fontSize As Single
    Private typeCount As Integer
    Private descriptions() As String
    Private optionLines() As PBComm.cPanelBuilder.PanelOptionPreviewType
    ' Where printing goes on: the panel type, and its next option line (0 = the page with the picture).
    Private nextType As Integer
    Private nextRow As Integer

    ''' <summary>The print document of the pages last loaded.</summary>
    Private ReadOnly Document As New PrintDocument

    ''' <summary>
    ''' Lays out one page per panel type (0 to TypeCount - 1, more when its option lines run over):
    ''' the type's name and description, its picture (at most ImageWidth x ImageHeight), its tile
    ''' colour labels (entry i of the ";"-separated lists), the fabric legend and notes (row i of
    ''' the 2-D arrays) and its option lines. Then it prints them at once when PrintNow is set, or
    ''' else shows the preview window, which can print them and writes [Print] PrintClosed=True to
    ''' IniFile when it closes. Returns False when there is nothing to print.
    ''' </summary>
    Public Function LoadPrintPreview(ByVal PanelBitmaps() As Bitmap, ByVal ColorLabelsTop As String, ByVal ColorLabels As String,
                                     ByVal PanelTypes() As String, ByVal FabricLegend(,) As String, ByVal ImageWidth As Integer,
                                     ByVal FabricBitmap As Bitmap, ByVal TextNotes(,) As String, ByVal TextFontSize As Single,
                                     ByVal TypeCount As Integer, ByVal PanelDescriptions() As String,
                                     ByVal OptionPreview() As PBComm.cPanelBuilder.PanelOptionPreviewType, ByVal WindowIcon As Icon,
                                     ByVal IniFile As String, ByVal InsideProjectSpec As Boolean,
                                     Optional ByVal ImageHeight As Integer = 530, Optional ByVal PrintNow As Boolean = False) As Boolean
        If TypeCount <= 0 OrElse PanelTypes Is Nothing Then Return False
        bitmaps = PanelBitmaps : labelsTop = (ColorLabelsTop & "").Split(";"c) : labels = (ColorLabels & "").Split(";"c)
        types = PanelTypes : legend = FabricLegend : maxWidth = ImageWidth : maxHeight = ImageHeight
        fabric = FabricBitmap : notes = TextNotes : fontSize = If(TextFontSize > 0, TextFontSize, 9)
        Me.typeCount = TypeCount : descriptions = PanelDescriptions : optionLines = OptionPreview
        Document.DocumentName = "Panel Types"
        ' Mono's printer and page settings keep the printer that was the default when they were made:
        ' each call takes the current default.
        Document.PrinterSettings = New PrinterSettings
        Document.DefaultPageSettings = New PageSettings(Document.PrinterSettings)
        ' The preview's landscape Letter page, given as its size: Mono sends Landscape on to the queue,
        ' which turns the pages after the first.
        Document.DefaultPageSettings.PaperSize = New PaperSize("Letter, landscape", 1100, 850)
        Document.DefaultPageSettings.Margins = New Margins(50, 50, 50, 50)
        RemoveHandler Document.BeginPrint, AddressOf Document_BeginPrint
        RemoveHandler Document.PrintPage, AddressOf Document_PrintPage
        AddHandler Document.BeginPrint, AddressOf Document_BeginPrint
        AddHandler Document.PrintPage, AddressOf Document_PrintPage
        If PrintNow Then
            Document.Print()
            Return True
        End If
        Dim f As New Form With {.Text = "Print Preview", .Size = New Size(1000, 750), .StartPosition = FormStartPosition.CenterScreen}
        If WindowIcon IsNot Nothing Then f.Icon = WindowIcon
        ' The pages are drawn into bitmaps by the PrintPage handler that prints them, so that the
        ' preview works without a printer.
        Dim pages As List(Of Bitmap) = RenderPages()
        Dim pageNo As Integer = 0
        Dim pageView As New PictureBox With {.Name = "Preview", .Dock = DockStyle.Fill, .SizeMode = PictureBoxSizeMode.Zoom, .BackColor = Color.Gray, .Image = pages(0)}
        Dim bar As New ToolStrip With {.Name = "Tools"}
        Dim btnPrint As New ToolStripButton("Print...") With {.Name = "btnPrint"}
        Dim btnPrev As New ToolStripButton("< Page") With {.Name = "btnPrev"}
        Dim btnNext As New ToolStripButton("Page >") With {.Name = "btnNext"}
        Dim btnClose As New ToolStripButton("Close") With {.Name = "btnClose"}
        bar.Items.AddRange(New ToolStripItem() {btnPrint, btnPrev, btnNext, btnClose})
        AddHandler btnPrint.Click, Sub()
                                       If Not Document.PrinterSettings.IsValid Then
                                           MsgBox("No printer is installed.", MsgBoxStyle.Exclamation, "Print")
                                           Return
                                       End If
                                       Using dlg As New PrintDialog With {.Document = Document, .UseEXDialog = True}
                                           If dlg.ShowDialog(f) = DialogResult.OK Then Document.Print()
                                       End Using
                                   End Sub
        Dim turn As Action(Of Integer) = Sub(delta As Integer)
                                              pageNo = Math.Max(0, Math.Min(pages.Count - 1, pageNo + delta))
                                              pageView.Image = pages(pageNo)
                                          End Sub
        AddHandler btnPrev.Click, Sub() turn(-1)
        AddHandler btnNext.Click, Sub() turn(1)
        AddHandler btnClose.Click, Sub() f.Close()
        AddHandler f.FormClosed, Sub()
                                     Dim comm As New PBComm.cComm
                                     comm.INI_Write("Print", "PrintClosed", "True", IniFile)
                                     pageView.Image = Nothing
                                     pages.ForEach(Sub(p) p.Dispose())
                                 End Sub
        f.Controls.Add(pageView)
        f.Controls.Add(bar)
        f.Show()
        Return True
    End Function

    ''' <summary>The pages drawn into bitmaps of a landscape Letter page (1 pixel = 1/100 inch).</summary>
    Private Function RenderPages() As List(Of Bitmap)
        Dim pages As New List(Of Bitmap)
        Dim pageBounds As New Rectangle(0, 0, 1100, 850)
        Dim marginBounds As New Rectangle(50, 50, 1000, 750)
        Document_BeginPrint(Document, New PrintEventArgs())
        Dim more As Boolean = True
        Do While more
            Dim bmp As New Bitmap(pageBounds.Width, pageBounds.Height)
            Using g As Graphics = Graphics.FromImage(bmp)
                g.Clear(Color.White)
                Dim e As New PrintPageEventArgs(g, marginBounds, pageBounds, Nothing)
                Document_PrintPage(Document, e)
                more = e.HasMorePages
            End Using
            pages.Add(bmp)
        Loop
        Return pages
    End Function

    Private Sub Document_BeginPrint(ByVal sender As Object, ByVal e As PrintEventArgs)
        nextType = 0
        nextRow = 0
    End Sub

    Private Shared Function Item(ByVal a() As String, ByVal i As Integer) As String
        If a Is Nothing OrElse i < 0 OrElse i > a.GetUpperBound(0) Then Return ""
        Return a(i) & ""
    End Function

    ''' <summary>The non-empty entries of row i of a 2-D array.</summary>
    Private Shared Function Row(ByVal a(,) As String, ByVal i As Integer) As List(Of String)
        Dim r As New List(Of String)
        If a Is Nothing OrElse i < 0 OrElse i > a.GetUpperBound(0) Then Return r
        For k As Integer = 0 To a.GetUpperBound(1)
            If Not String.IsNullOrEmpty(a(i, k)) Then r.Add(a(i, k))
        Next
        Return r
    End Function

    Private Sub Document_PrintPage(ByVal sender As Object, ByVal e As PrintPageEventArgs)
        Dim g As Graphics = e.Graphics
        Dim m As Rectangle = e.MarginBounds
        Dim y As Single = m.Top
        Dim i As Integer = nextType
        ' On Mono's printer Graphics text is placed in points whatever the page unit, and sized as on the
        ' preview's bitmaps (96 dpi). So a printer (the bitmaps come without PageSettings) draws in points
        ' scaled to 1/100 inch, and lines are spaced by the fonts' screen heights: it prints the preview's page.
        If e.PageSettings IsNot Nothing Then g.PageUnit = GraphicsUnit.Point : g.ResetTransform() : g.ScaleTransform(0.72F, 0.72F)
        Using titleFont As New Font("Arial", fontSize + 5, FontStyle.Bold), textFont As New Font("Arial", fontSize), boldFont As New Font("Arial", fontSize, FontStyle.Bold)
            Dim lineH As Single = textFont.GetHeight()
            g.DrawString(Item(types, i) & If(nextRow > 0, " (continued)", ""), titleFont, Brushes.Black, m.Left, y)
            y += titleFont.GetHeight() + 4
            If nextRow = 0 Then
                Dim desc As String = Item(descriptions, i)
                If desc <> "" Then g.DrawString(desc, textFont, Brushes.Black, m.Left, y) : y += lineH + 4
                Dim bmp As Bitmap = If(bitmaps IsNot Nothing AndAlso i <= bitmaps.GetUpperBound(0), bitmaps(i), Nothing)
                If bmp IsNot Nothing Then
                    Dim scale As Double = Math.Min(1.0, Math.Min(Math.Min(maxWidth, m.Width) / CDbl(bmp.Width), Math.Min(maxHeight, m.Height \ 2) / CDbl(bmp.Height)))
                    Dim w As Integer = CInt(bmp.Width * scale), h As Integer = CInt(bmp.Height * scale)
                    g.DrawImage(bmp, m.Left, y, w, h)
                    y += h + 6
                End If
                If Item(labelsTop, i) <> "" Then g.DrawString("Top: " & Item(labelsTop, i), textFont, Brushes.Black, m.Left, y) : y += lineH
                If Item(labels, i) <> "" Then g.DrawString("Colors: " & Item(labels, i), textFont, Brushes.Black, m.Left, y) : y += lineH
                Dim legendLines As List(Of String) = Row(legend, i)
                If legendLines.Count > 0 Then
                    Dim x As Single = m.Left, y0 As Single = y
                    If fabric IsNot Nothing Then g.DrawImage(fabric, m.Left, y, lineH * 2, lineH * 2) : x += lineH * 2 + 6
                    For Each l As String In legendLines
                        g.DrawString(l, textFont, Brushes.Black, x, y) : y += lineH
                    Next
                    If fabric IsNot Nothing Then y = Math.Max(y, y0 + lineH * 2)
                End If
                For Each l As String In Row(notes, i)
                    g.DrawString(l, textFont, Brushes.Black, m.Left, y) : y += lineH
                Next
                y += 6
            End If
            ' Option lines: part number, side, option codes, descriptions and list prices.
            Dim done As Boolean = True
            If optionLines IsNot Nothing AndAlso i <= optionLines.GetUpperBound(0) AndAlso optionLines(i).PN IsNot Nothing Then
                Dim o As PBComm.cPanelBuilder.PanelOptionPreviewType = optionLines(i)
                Dim cols() As Single = {m.Left, m.Left + m.Width * 0.2F, m.Left + m.Width * 0.28F, m.Left + m.Width * 0.4F, m.Left + m.Width * 0.85F}
                Dim heads() As String = {"Part Number", "Side", "Option", "Description", "List"}
                If y + lineH * 2 < m.Bottom Then
                    For c As Integer = 0 To 4
                        g.DrawString(heads(c), boldFont, Brushes.Black, cols(c), y)
                    Next
                    y += lineH
                    g.DrawLine(Pens.Black, m.Left, y, m.Right, y)
                    y += 2
                End If
                Dim last As Integer = Math.Min(o.ItemCount, o.PN.GetUpperBound(0))
                Dim k As Integer = nextRow
                Do While k <= last
                    Dim cells() As String = {Item(o.PN, k), Item(o.Side, k), Item(o.OC, k), Item(o.OD, k), Item(o.UL, k)}
                    Dim lines As Integer = 1
                    For Each s As String In cells
                        lines = Math.Max(lines, s.Split(New String() {vbCrLf, vbLf}, StringSplitOptions.None).Length)
                    Next
                    If y + lines * lineH > m.Bottom AndAlso k > nextRow Then Exit Do
                    For c As Integer = 0 To 4
                        g.DrawString(cells(c).Replace(vbCrLf, vbLf), textFont, Brushes.Black, cols(c), y)
                    Next
                    y += lines * lineH + 2
                    k += 1
                Loop
                If k <= last Then
                    nextRow = k
                    done = False
                End If
            End If
            If done Then
                nextType += 1
                nextRow = 0
            End If
        End Using
        e.HasMorePages = nextType < typeCount
    End Sub
End Class
