' Builds part-number and legend text and drives the print preview from the shared state in
' mDeclare. ShowPrintPreview joins the per-panel tile label arrays and hands them, with the other
' preview arrays, to PBPrint.cPanelTypePreview. A false result beeps, and any exception is shown
' in a message box.
Imports PBComm.cPanelBuilder
Module mPanelBuilder
    Public Function FindPartNumber_Full(ByVal PartNumberToChange As String, ByVal TheWidth As String) As String
        Dim i As Short
        'This function was changed to recognize two X in part number, 3/15/2002
        i = InStr(LCase(PartNumberToChange), "xx")   'lModuleWidth\
        If i > 0 Then
            Dim strBuffer As String = PartNumberToChange
            Mid(strBuffer, i, 2) = TheWidth
            Return strBuffer
        Else
            Return PartNumberToChange
        End If
    End Function
    Public Function FabricColorLegend() As String
        Dim i As Integer
        Dim temp As String = ""
        '---V515 2013/03/06
        For i = 1 To 10 Step 1
            ' Only the first entry starts without a separator, because every entry adds "=Color"
            ' and temp is never empty again. Entry 6 is joined with a comma and the rest with four
            ' spaces, e.g. "A=Color1    B=Color2 ... E=Color5,F=Color6    G=Color7".
            If temp = "" Then
                temp = ColorText(i) & "=Color" & i
            Else
                If i > 5 Then
                    If i = 6 Then
                        temp = temp & "," & ColorText(i) & "=Color" & i
                    Else
                        temp = temp & "    " & ColorText(i) & "=Color" & i
                    End If
                Else
                    temp = temp & "    " & ColorText(i) & "=Color" & i
                End If
            End If
        Next i
        Return temp

    End Function
    Public Sub ShowPrintPreview(ByVal pnlIndex As Integer)
        Dim i As Integer
        '   Class variable used for Preview display
        Dim bmpFabric As Bitmap = My.Resources.Surface
        '--V400 09/216/2015
        Try
            Dim ColorTextTileLabel_HTML As String = ""
            Dim ColorTextTileLabel_HTML_Top As String = ""
            ' pnlIndex is the number of entries used, counting from 0; with 0 both strings stay
            ' empty. Arrays shorter than pnlIndex throw, and the Catch below reports the error.
            For i = 0 To pnlIndex - 1 Step 1
                If i = 0 Then
                    ColorTextTileLabel_HTML = TileColorTextLabel(i)
                    ColorTextTileLabel_HTML_Top = TileColorTextLabelTop(i)
                Else
                    ColorTextTileLabel_HTML = ColorTextTileLabel_HTML & ";" & TileColorTextLabel(i)
                    ColorTextTileLabel_HTML_Top = ColorTextTileLabel_HTML_Top & ";" & TileColorTextLabelTop(i)
                End If
            Next i
            '---v.2.1.0.2 03/06/2013
            Dim PTPreview As New PBPrint.cPanelTypePreview '--v.2.0.5.8
            '   Fill the preview toolbox with panel images and descriptions
            '---V2.0.0027   02/07/2013
            If (PTPreview.LoadPrintPreview(PanelTypeBitmap, ColorTextTileLabel_HTML_Top, ColorTextTileLabel_HTML, PreviewPanelType, strFabricLegend, _
                            735, bmpFabric, Text_Notes, 9, pnlIndex, PreviewPanelTypeDescription, PanelOptionPreview, My.Resources.PPHE, strPathINI, runInsideProjectSpec, 530, False) = False) Then

                Beep()
                PTPreview = Nothing
            End If

        Catch ex As Exception

            '---display any errors and exit function
            MsgBox(ex.ToString, MsgBoxStyle.Critical, "Print Preview - Error")

        End Try
    End Sub
End Module
