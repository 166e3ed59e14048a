''' <summary>
''' Print, Print Preview and the preview of the types selected in the list: mDeclare's print
''' arrays are filled, one slot per panel type, and handed to PBPrint's cPanelTypePreview.
''' </summary>
Partial Public Class frmPanelBuilder

    ''' <summary>The preview of the type on the form.</summary>
    Private Sub DoPrintPreview()
        NewPrintVariables(1)
        PrintPreview = True
        SetPrintType(0)
        ShowPreviewHidden(1)
    End Sub

    ''' <summary>Prints the type on the form at once, with no preview.</summary>
    Private Sub DoPrint()
        NewPrintVariables(1)
        SetPrintType(0)
        Try
            cPrint.LoadPrintPreview(PanelTypeBitmap, TileColorTextLabelTop(0), TileColorTextLabel(0), PreviewPanelType, strFabricLegend, 775, My.Resources.Surface,
                                    Text_Notes, 9, 1, PreviewPanelTypeDescription, PanelOptionPreview, My.Resources.PPHFT, strPathINI, runInsideProjectSpec, , True)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Print")
        End Try
    End Sub

    ''' <summary>
    ''' The preview of the types selected in the list (types holds their file names at their list
    ''' positions, 0 to lastIndex). Each is loaded from its .pty file and taken into the print
    ''' arrays; then the type that was open is loaded again (unsaved changes are asked for first).
    ''' </summary>
    Private Sub SetPrintVariables(ByVal lastIndex As Integer, ByVal types() As String)
        Dim files As New List(Of String)
        For i As Integer = 0 To lastIndex
            If types(i) <> "" Then files.Add(types(i))
        Next
        If files.Count = 0 OrElse PromptForSaving() Then Exit Sub
        Dim current As String = strTheProjectPath & "\" & cboTypes.Text & ".pty"
        NewPrintVariables(files.Count)
        PrintPreview = True
        For n As Integer = 0 To files.Count - 1
            If Load_PTY(strTheProjectPath & "\" & files(n)) Then SetPrintType(n)
        Next
        If Not Load_PTY(current) Then ClearFrame()
        ShowPreviewHidden(files.Count)
    End Sub

    ''' <summary>Empty print arrays for count panel types.</summary>
    Private Sub NewPrintVariables(ByVal count As Integer)
        TotalPanelType = count
        ReDim PanelTypeBitmap(count - 1), PreviewPanelType(count - 1), PreviewPanelTypeDescription(count - 1), PanelOptionPreview(count - 1)
        ReDim TileColorTextLabel(count - 1), TileColorTextLabelTop(count - 1), strFabricLegend(count - 1, 1), Text_Notes(count - 1, 2)
    End Sub

    ''' <summary>
    ''' Slot n of the print arrays from the type on the form: its picture (taken without the
    ''' max-height line while PrintPreview is set), name and description, the colour labels of its
    ''' tiles (all of them, and that of the topmost tile), the fabric colour legend in two rows,
    ''' notes (frames, top trim, height) and the option lines.
    ''' </summary>
    Private Sub SetPrintType(ByVal n As Integer)
        picturepaneltype()
        PanelTypeBitmap(n) = bmpPanelType
        PreviewPanelType(n) = cboTypes.Text
        PreviewPanelTypeDescription(n) = txtPanelTypeDescription.Text
        Dim labels As New List(Of String), topTile As CanvasTile = Nothing
        For Each t As CanvasTile In cTile
            If Not t.Placed Then Continue For
            If Not labels.Contains(FindTileColorLabel(t.ButtonColor, t.Index)) Then labels.Add(FindTileColorLabel(t.ButtonColor, t.Index))
            If topTile Is Nothing OrElse t.Top < topTile.Top Then topTile = t
        Next
        TileColorTextLabel(n) = String.Join(" ", labels)
        TileColorTextLabelTop(n) = If(topTile Is Nothing, "", FindTileColorLabel(topTile.ButtonColor, topTile.Index))
        Dim legend() As String = Split(FabricColorLegend(), ",", 2)
        strFabricLegend(n, 0) = legend(0)
        strFabricLegend(n, 1) = legend(legend.Length - 1)
        Array.Clear(Text_Note, 0, 3)
        If cPanel(0).Visible Then
            Text_Note(0) = "Frames: " & String.Join(" ", From p In cPanel Where p.Visible Select p.PartNumber)
            If cPanel(0).TopTrimPartNumber <> "" Then Text_Note(1) = "Top trim: " & cPanel(0).TopTrimPartNumber
            Text_Note(2) = "Total height: " & cPanel(0).pHeightTotalSTR & "''"
        End If
        For k As Integer = 0 To 2
            Text_Notes(n, k) = Text_Note(k)
        Next
        With PanelOptionPreview(n)
            Dim rows As New List(Of String())
            For Each p As cCanvasPanel In cPanel
                If p.Visible AndAlso p.GTable_Counter > 0 Then rows.Add(OptionRow(p.PartNumber, " ", p.sifData, p.GTable_Counter, p.FrameON_Level))
            Next
            For Each t As CanvasTile In cTile
                If t.Placed AndAlso t.GTable_Counter > 0 Then rows.Add(OptionRow(t.PartNumber, ConvertTileLocation_Str(t.PanelLocation), t.sifData, t.GTable_Counter, t.TileON_Level))
            Next
            If rows.Count = 0 Then Exit Sub
            .PN = rows.Select(Function(r) r(0)).ToArray() : .Side = rows.Select(Function(r) r(1)).ToArray()
            .OC = rows.Select(Function(r) r(2)).ToArray() : .OD = rows.Select(Function(r) r(3)).ToArray() : .UL = rows.Select(Function(r) r(4)).ToArray()
            .ItemCount = rows.Count - 1
        End With
    End Sub

    ''' <summary>
    ''' One option line: part number, side, and the chosen options' codes, descriptions and list
    ''' prices of tables 1 to count, one option to a line.
    ''' </summary>
    Private Shared Function OptionRow(ByVal pn As String, ByVal side As String, ByVal sif As PBComm.cSifDataStructure.SifData, ByVal count As Integer, ByVal levels() As Integer) As String()
        Dim oc As New List(Of String), od As New List(Of String), ol As New List(Of String)
        For g As Integer = 1 To count
            For o As Integer = 1 To levels(g)
                If sif.ONs(g, o) = "" Then Continue For
                oc.Add(sif.ONs(g, o)) : od.Add(sif.ODs(g, o)) : ol.Add(sif.OLs(g, o))
            Next
        Next
        Return {pn, side, String.Join(Environment.NewLine, oc), String.Join(Environment.NewLine, od), String.Join(Environment.NewLine, ol)}
    End Function

    ''' <summary>
    ''' Opens the preview of the print arrays and hides the builder; the Timer shows it again once
    ''' the preview writes [Print] PrintClosed=True as it closes.
    ''' </summary>
    Private Sub ShowPreviewHidden(ByVal count As Integer)
        cmm.INI_Write("Print", "PrintClosed", "False", strPathINI)
        Me.Visible = False
        ShowPrintPreview(count)
    End Sub

End Class
