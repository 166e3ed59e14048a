''' <summary>
''' Builds text for part numbers, the fabric color legend and the print preview. Part numbers get a
''' width written over an "xx" placeholder, and the legend joins ColorText entries 1 to 10.
''' ShowPrintPreview joins the tile labels with semicolons and hands them to the PBPrint preview
''' together with shared globals from mDeclare, unless ProjectSpec is doing the printing.
''' </summary>
Module mPanelBuilder
    Public Function FindPartNumber_Full(ByVal PartNumberToChange As String, ByVal TheWidth As String) As String
        ' This does global replacement of the string xx in partnumbertochange by string thewidth
        ' It then returns the new part number 
        Dim partNumber As String
        Dim placeholderAt As Short
        ' LCase makes the match case-insensitive, and InStr is 1-based, returning 0 when there is
        ' no placeholder; for "AB.xx" it returns 4.
        placeholderAt = InStr(LCase(PartNumberToChange), "xx")
        If placeholderAt > 0 Then
            partNumber = PartNumberToChange
            ' The Mid statement replaces at most 2 characters and no more than TheWidth has:
            ' "AB.xx" with "36" gives "AB.36", but with "4" it gives "AB.4x".
            Mid(partNumber, placeholderAt, 2) = TheWidth
            FindPartNumber_Full = partNumber
            Exit Function
        Else
            FindPartNumber_Full = PartNumberToChange
        End If
    End Function
    Public Function FabricColorLegend() As String
        Dim a As Integer, s As String
        s = ""
        ' ColorText(0) is skipped. Entries are separated by four spaces except the 6th, which gets
        ' a comma: "c1=Color1    c2=Color2 … c5=Color5,c6=Color6    c7=Color7…".
        For a = 1 To 10
            If s = "" Then
                s = ColorText(a) & "=Color" & a
            Else
                If a <= 5 Then
                    s = s & "    " & ColorText(a) & "=Color" & a
                ElseIf a = 6 Then
                    s = s & "," & ColorText(a) & "=Color" & a
                Else
                    s = s & "    " & ColorText(a) & "=Color" & a
                End If
            End If
        Next a
        Return s
    End Function

    Public Sub ShowPrintPreview(typeCount As Integer)
        Dim i As Integer
        Dim bmp As System.Drawing.Bitmap = My.Resources.Surface
        Dim s As String
        Dim st As String
        Try
            s = ""
            st = ""
            'printing landscape
            For i = 0 To typeCount - 1
                If i = 0 Then
                    s = TileColorTextLabel(i)
                    st = TileColorTextLabelTop(i)
                Else
                    s = s & ";" & TileColorTextLabel(i)
                    st = st & ";" & TileColorTextLabelTop(i)
                End If
            Next
            If runInsideProjectSpec Then
                ' Printing is handled by ProjectSpec
            Else
                'Print Preview for floor plan
                Dim pp As New PBPrint.cPanelTypePreview
                ' A False result from the preview only beeps, while an exception anywhere in the
                ' method is shown in a critical message box.
                If Not pp.LoadPrintPreview(PanelTypeBitmap, st, _
                s, PreviewPanelType, strFabricLegend, 775, bmp, _
                Text_Notes, 9, typeCount, PreviewPanelTypeDescription, PanelOptionPreview, My.Resources.PPHFT, strPathINI, runInsideProjectSpec, , False) Then
                    Beep()
                End If
                pp = Nothing
            End If
        Catch ex As Exception
            MsgBox(ex.ToString, MsgBoxStyle.Critical, "Print Preview - Error")
        End Try
    End Sub
End Module
