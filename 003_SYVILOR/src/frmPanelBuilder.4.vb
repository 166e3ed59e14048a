' Writes the panel design to a sectioned text file through VB file number 1: one [Global] header,
' then [Sym_n] symbol sections, each followed by its [Attr_n_m] attribute sections. Save_MSB opens
' the file and writes a 2D and a 3D symbol for each usable frame width. It then hands the
' still-open file to WriteSymbol_ELE and WriteAttribute_ELE for one last ELE symbol, numbered
' after the width symbols. Both routines read shared form state: cPanel(0) as the base frame with
' cPanel(1..StackOnCount) stacked on it, cTile with its inside/outside slot arrays, and the
' component counter NumberOfComp. WriteSymbol_ELE only works while file 1 is open, so it relies on
' being called from inside Save_MSB.
Partial Public Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

#End Region

    ''' <summary>
    ''' Returns True only when the whole file, including the ELE symbol, was written; an empty path
    ''' or any exception gives False. Errors are shown in a message box rather than rethrown, so
    ''' callers see only the Boolean.
    ''' </summary>
    Private Function Save_MSB(ByVal FilePath As String) As Boolean
        Dim W As Integer
        Dim framewidth As Integer

        Try
            ' A Nothing path also fails this test, since VB string comparison treats Nothing as an
            ' empty string.
            If FilePath = "" Then
                MsgBox("No file path specified to save to.", vbExclamation, "  No Save Path Specified")
                Return False 'didn't work out
            End If

            ' Any earlier file is deleted and file number 1 is released in case an earlier call
            ' left it open, so FileOpen in Output mode starts on an empty file.
            If System.IO.File.Exists(FilePath) = True Then System.IO.File.Delete(FilePath)
            FileClose(1)

            FileOpen(1, FilePath, OpenMode.Output)

            Dim LCValue, IPValue, APValue, ATValue, TPvalue As String
            Dim IFValue As Double
            Dim VIValue, TJValue As Short

            Dim depth As Double

            Dim I, J, CountCom As Integer
            Dim c, AttrNum As Short
            Dim Component2D, Component3D As Short
            Dim strSymbolType As String

            Dim Widths As Integer

            'Count the number of symbol (2D and 3D) that are available to draw
            Widths = 0
            ' Each of the six candidate widths 18, 24, 30, 36, 42 and 48 that passes WidthOK
            ' counts once; 54 and 60 are never counted here.
            For W = 18 To 48 Step 6 'Largest Width is 48. Put 60 in later since symbol not available.
                If WidthOK(W) Then
                    Widths = Widths + 1
                End If
            Next W
            ' Doubled because each usable width gets one 2D and one 3D symbol; with only 24 and 36
            ' usable, Widths becomes 4.
            Widths = 2 * Widths

            Dim maxsymbol As Integer
            Dim IP As Integer

            maxsymbol = Widths

            'Find the smallest width that is available
            For W = 18 To 48 Step 6
                ' framewidth starts at the smallest usable width and the symbol loop steps it
                ' upward. If no width is usable, framewidth stays 0 and maxsymbol is 0, so no
                ' width symbols are written.
                If WidthOK(W) Then
                    framewidth = W
                    Exit For
                End If
            Next W

            ' Fixed depth used for every PD line, for the W2 corner and for attribute text
            ' placement.
            depth = 3.08
            ' One is added so NumSym also counts the ELE symbol written last as number maxsymbol +
            ' 1; with widths 24 and 36, NumSym is 5.
            Widths = Widths + 1
            PrintLine(1, "[Global]")
            PrintLine(1, "NumSym=" & CStr(Widths))
            PrintLine(1, "IF=" & CatalogCode)
            PrintLine(1, "TY=" & Trim(cboTypes.Text))
            PrintLine(1, "MF=")
            PrintLine(1, "SS= ")
            PrintLine(1, "SL=-HMSMT.SYL")

            ' Odd symbol numbers are 2D and even ones 3D, and framewidth only advances after a 3D
            ' symbol, so each width gets a 2D/3D pair in ascending order. With widths 24 and 36:
            ' Sym_1 2D 24, Sym_2 3D 24, Sym_3 2D 36, Sym_4 3D 36.
            For CountCom = 1 To maxsymbol
                IP = CountCom

                ' The odd list ends at 11, which covers every odd number up to the largest
                ' possible maxsymbol of 12 (six widths times two).
                If CountCom = 1 Or CountCom = 3 Or CountCom = 5 Or CountCom = 7 Or CountCom = 9 Or CountCom = 11 Then
                    strSymbolType = "2D"
                    ' Component2D is written as NumAttr and also bounds the attribute loop below:
                    ' 11 attribute sections for a 2D symbol, none for 3D.
                    Component2D = 11
                Else
                    strSymbolType = "3D"
                    Component2D = 0
                End If

                Component3D = Component2D3D()

                ' The section and its attributes are skipped when framewidth fails WidthOK, for
                ' example after the stepping loop below has reached 60 without finding a usable
                ' width.
                If WidthOK(framewidth) Then
                    PrintLine(1, "")
                    PrintLine(1, "[Sym_" & CStr(IP) & "]")
                    PrintLine(1, "NumComp=" & CStr(Component3D))
                    PrintLine(1, "NumAttr=" & CStr(Component2D))
                    PrintLine(1, "ST=" & strSymbolType.Substring(0))
                    PrintLine(1, "PW=" & CStr(framewidth))
                    PrintLine(1, "PD=" & CStr(depth))
                    PrintLine(1, "W1=-6,-6")
                    ' W1 is fixed at -6,-6 and W2 is the width plus 6 by the depth plus 15, so
                    ' width 24 gives W2=30,18.08.
                    PrintLine(1, "W2=" & CStr(framewidth + 6) & "," & CStr(depth + 15))
                    ' BL is the width followed by the trimmed type text, e.g. "24T" for 2D, with
                    ' "-3" appended for the 3D symbol ("24T-3").
                    If strSymbolType = "2D" Then
                        PrintLine(1, "BL=" & framewidth.ToString & Trim(cboTypes.Text))
                    Else
                        PrintLine(1, "BL=" & framewidth.ToString & Trim(cboTypes.Text) & "-3")
                    End If
                    PrintLine(1, "IP=0,0,0")

                    If strSymbolType = "2D" Then
                        I = 1
                        Dim IPValue1 As String = "0,0,0"

                        If cPanel(0).Type = cCanvasPanel.PanelTypes.FT110 Then
                            WriteSymbol_2D(I, IP, framewidth, "Base Panel Frame", symbolName2D3D(framewidth, cPanel(0).PartNumber),
                                "Panel_201-001", IPValue1, "0")
                        Else
                            'FT111,FT112,FT113,FT114,FT187,FT190,FT181,FT185
                        End If

                        ' Stacked frames are cPanel(1) to cPanel(StackOnCount), written bottom up
                        ' after the base frame. Glass types FT113, FT114 and FT187 are named by
                        ' symbolNameGlassStack2D from type and width; all other types are named
                        ' from their part number.
                        If cPanel(0).StackOnCount > 0 Then  'there is a stack
                            Dim tempPanels As Integer = cPanel(0).StackOnCount
                            For a = 1 To tempPanels
                                I = I + 1
                                Select Case cPanel(a).Type
                                    Case cCanvasPanel.PanelTypes.FT113, cCanvasPanel.PanelTypes.FT114, cCanvasPanel.PanelTypes.FT187
                                        WriteSymbol_2D(I, IP, framewidth, "Stacking Panel Frame",
                                                     symbolNameGlassStack2D(cPanel(a).Type, CStr(framewidth)), "Panel_201-001", IPValue1, "0")
                                    Case Else
                                        WriteSymbol_2D(I, IP, framewidth, "Stacking Panel Frame",
                                                     symbolName2D3D(framewidth, cPanel(a).PartNumber), "Panel_201-001", IPValue1, "0")
                                End Select
                            Next a
                        End If

                        ' A top cap is written unless the cap is NONE or Continuous. With a stack
                        ' it is also left out when the top stacked frame is FT113 or FT114, so an
                        ' FT187 on top still gets a cap; the 3D branch uses the same rule.
                        If cPanel(0).frameTopCap <> cCanvasPanel.FrameTopCaps.NONE And cPanel(0).frameTopCap <> cCanvasPanel.FrameTopCaps.Continuous Then
                            If cPanel(0).StackOnCount > 0 Then  'there is a stack
                                'and if the on top of it is not type 5
                                If cPanel(cPanel(0).StackOnCount).Type <> cCanvasPanel.PanelTypes.FT113 And cPanel(cPanel(0).StackOnCount).Type <> cCanvasPanel.PanelTypes.FT114 Then
                                    I = I + 1
                                    WriteSymbol_2D(I, IP, framewidth, "Frame Top Cap", symbolName2D3D(framewidth, cPanel(0).TopTrimPartNumber), "Frame Top Cap", IPValue1, "0")
                                End If
                            Else    'no stack
                                I = I + 1
                                WriteSymbol_2D(I, IP, framewidth, "Frame Top Cap", symbolName2D3D(framewidth, cPanel(0).TopTrimPartNumber), "Frame Top Cap", IPValue1, "0")
                            End If
                        End If

                        ' All 2D tiles share one insertion point, centred on the frame width at y
                        ' 1.54; width 24 gives "12,1.54,0".
                        Dim IPValue3 = CStr((framewidth) / 2)
                        IPValue1 = IPValue3 & ",1.54,0" 'changed from that shown on sheets; now is at 0 insert point.
                        ' This loops over slots 1 to 9. Inside tiles of the NA, open and window
                        ' BK types are skipped. Outside tiles are written whatever their type,
                        ' turned 180.
                        For a = 1 To 9  'max 9 tiles
                            ' boolFoundInside and boolFoundOutside flag whether slot a holds a
                            ' tile, and intTileInside and intTileOutside give that tile's cTile
                            ' index. Within a slot, the inside tile is written before the outside
                            ' one.
                            If boolFoundInside(a) = True Then
                                With cTile(intTileInside(a))
                                    If .Type <> CanvasTile.TileTypes.NA And .Type <> CanvasTile.TileTypes.Lower_Open_BK And .Type <> CanvasTile.TileTypes.Upper_Open_BK And .Type <> CanvasTile.TileTypes.Upper_Window_BK And .Type <> CanvasTile.TileTypes.Upper_Window_Custom_BK Then
                                        I = I + 1
                                        WriteSymbol_2D(I, IP, framewidth, "Tile", symbolName2D3D(framewidth, .PartNumber), "Inside_Tile", IPValue1, "0")
                                    End If
                                End With
                            End If
                            If boolFoundOutside(a) = True Then
                                I = I + 1
                                WriteSymbol_2D(I, IP, framewidth, "Tile", symbolName2D3D(framewidth, cTile(intTileOutside(a)).PartNumber), "Outside_Tile", IPValue1, "180")
                            End If
                        Next a

                    Else    '3D********************************************************************************8

                        J = 1
                        If cPanel(0).Type = cCanvasPanel.PanelTypes.FT110 Then
                            WriteSymbol_3D(J, IP, framewidth, "Base Panel Frame", 0, "0,0,0",
                             symbolName2D3D(framewidth, cPanel(0).PartNumber, "3"), "Panel_201-001")
                        End If

                        ' Stacked 3D frames are only written for stacks of one to three; any other
                        ' StackOnCount writes none. Each frame's z offset comes from AddOnIPZ with
                        ' the flag for its position set (first, second or third).
                        Select Case cPanel(0).StackOnCount
                            Case 1
                                J = J + 1
                                ' The FT187 test looks at the stacked frame being written.
                                ' Glass names use the top frame's height and the stack count.
                                If cPanel(1).Type = cCanvasPanel.PanelTypes.FT113 Or cPanel(1).Type = cCanvasPanel.PanelTypes.FT114 Or cPanel(1).Type = cCanvasPanel.PanelTypes.FT187 Then
                                    WriteSymbol_3D(J, IP, framewidth, "stacking", 0, "0,0," & AddOnIPZ(True, False, False) _
                                        , symbolNameGlassStack3D(cPanel(cPanel(0).StackOnCount).pHeightSTR, CStr(framewidth), cPanel(0).StackOnCount) _
                                                , "Panel_201-001")
                                Else
                                    WriteSymbol_3D(J, IP, framewidth, "stacking", 0, "0,0," & AddOnIPZ(True, False, False) _
                                        , symbolName2D3D(framewidth, cPanel(1).PartNumber, "3") _
                                                , "Panel_201-001")
                                End If
                            Case 2
                                ' The glass test is made per frame, but the glass name always
                                ' comes from the top frame, so every glass frame in one stack gets
                                ' the same symbol name.
                                For a = 1 To 2
                                    J = J + 1
                                    If a = 1 Then
                                        If cPanel(a).Type = cCanvasPanel.PanelTypes.FT113 Or cPanel(a).Type = cCanvasPanel.PanelTypes.FT114 Or cPanel(a).Type = cCanvasPanel.PanelTypes.FT187 Then
                                            WriteSymbol_3D(J, IP, framewidth, "stacking", 0, "0,0," & AddOnIPZ(True, False, False) _
                                       , symbolNameGlassStack3D(cPanel(cPanel(0).StackOnCount).pHeightSTR, CStr(framewidth), cPanel(0).StackOnCount) _
                                        , "Panel_201-001")
                                        Else
                                            WriteSymbol_3D(J, IP, framewidth, "stacking", 0, "0,0," & AddOnIPZ(True, False, False) _
                                       , symbolName2D3D(framewidth, cPanel(a).PartNumber, "3") _
                                                , "Panel_201-001")
                                        End If
                                    Else
                                        If cPanel(a).Type = cCanvasPanel.PanelTypes.FT113 Or cPanel(a).Type = cCanvasPanel.PanelTypes.FT114 Or cPanel(a).Type = cCanvasPanel.PanelTypes.FT187 Then
                                            WriteSymbol_3D(J, IP, framewidth, "stacking", 0, "0,0," & AddOnIPZ(False, True, False) _
                                    , symbolNameGlassStack3D(cPanel(cPanel(0).StackOnCount).pHeightSTR, CStr(framewidth), cPanel(0).StackOnCount) _
                                                , "Panel_201-001")
                                        Else
                                            WriteSymbol_3D(J, IP, framewidth, "stacking", 0, "0,0," & AddOnIPZ(False, True, False) _
                                    , symbolName2D3D(framewidth, cPanel(a).PartNumber, "3") _
                                                , "Panel_201-001")
                                        End If
                                    End If
                                Next a
                            Case 3
                                For a = 1 To 3
                                    J = J + 1
                                    If a = 1 Then
                                        If cPanel(a).Type = cCanvasPanel.PanelTypes.FT113 Or cPanel(a).Type = cCanvasPanel.PanelTypes.FT114 Or cPanel(a).Type = cCanvasPanel.PanelTypes.FT187 Then
                                            WriteSymbol_3D(J, IP, framewidth, "stacking", 0, "0,0," & AddOnIPZ(True, False, False) _
                                       , symbolNameGlassStack3D(cPanel(cPanel(0).StackOnCount).pHeightSTR, CStr(framewidth), cPanel(0).StackOnCount) _
                                        , "Panel_201-001")
                                        Else
                                            WriteSymbol_3D(J, IP, framewidth, "stacking", 0, "0,0," & AddOnIPZ(True, False, False) _
                                       , symbolName2D3D(framewidth, cPanel(1).PartNumber, "3") _
                                                , "Panel_201-001")
                                        End If
                                    ElseIf a = 2 Then
                                        If cPanel(a).Type = cCanvasPanel.PanelTypes.FT113 Or cPanel(a).Type = cCanvasPanel.PanelTypes.FT114 Or cPanel(a).Type = cCanvasPanel.PanelTypes.FT187 Then
                                            WriteSymbol_3D(J, IP, framewidth, "stacking", 0, "0,0," & AddOnIPZ(False, True, False) _
                                    , symbolNameGlassStack3D(cPanel(cPanel(0).StackOnCount).pHeightSTR, CStr(framewidth), cPanel(0).StackOnCount) _
                                                , "Panel_201-001")
                                        Else
                                            WriteSymbol_3D(J, IP, framewidth, "stacking", 0, "0,0," & AddOnIPZ(False, True, False) _
                                    , symbolName2D3D(framewidth, cPanel(2).PartNumber, "3") _
                                                , "Panel_201-001")
                                        End If
                                    Else
                                        If cPanel(a).Type = cCanvasPanel.PanelTypes.FT113 Or cPanel(a).Type = cCanvasPanel.PanelTypes.FT114 Or cPanel(a).Type = cCanvasPanel.PanelTypes.FT187 Then
                                            WriteSymbol_3D(J, IP, framewidth, "stacking", 0, "0,0," & AddOnIPZ(False, False, True) _
                                       , symbolNameGlassStack3D(cPanel(cPanel(0).StackOnCount).pHeightSTR, CStr(framewidth), cPanel(0).StackOnCount) _
                                                , "Panel_201-001")
                                        Else
                                            WriteSymbol_3D(J, IP, framewidth, "stacking", 0, "0,0," & AddOnIPZ(False, False, True) _
                                       , symbolName2D3D(framewidth, cPanel(3).PartNumber, "3") _
                                                , "Panel_201-001")
                                        End If
                                    End If
                                Next a
                        End Select
                        ' Y value for every 3D tile insertion point, matching the 1.54 used for 2D
                        ' tiles; the z value is computed per tile by InsertionPoint_3D_Z.
                        Dim IPValue2 As String = "1.54"

                        For a = 1 To 9
                            If boolFoundInside(a) = True Then
                                With cTile(intTileInside(a))
                                    If (.Type <> CanvasTile.TileTypes.NA And .Type <> CanvasTile.TileTypes.Lower_Open_BK And .Type <> CanvasTile.TileTypes.Upper_Open_BK And .Type <> CanvasTile.TileTypes.Upper_Window_BK And .Type <> CanvasTile.TileTypes.Upper_Window_Custom_BK) Then
                                        J = J + 1
                                        Dim sym3D As String
                                        ' The 3D part name comes from ChangeVeneerSetPartnumber
                                        ' for the tile's cTile index, not from .PartNumber as in
                                        ' 2D. The layer is the tile colour label and .ACADColor
                                        ' joined by "-".
                                        sym3D = ChangeVeneerSetPartnumber(intTileInside(a))

                                        ' The component name embeds J, so an inside tile written
                                        ' as the third 3D component is "In_Tile_3"; outside tiles
                                        ' are written the same way but rotated 180.
                                        WriteSymbol_3D(J, IP, framewidth, "In_Tile_" & CStr(J), 0, InsertionPoint_3D(framewidth, IPValue2,
                                        InsertionPoint_3D_Z(intTileInside(a))), symbolName2D3D(framewidth, sym3D, "3"), FindTileColorLabel(.ButtonColor, intTileInside(a)) & "-" & .ACADColor)
                                    End If
                                End With
                            End If
                            If boolFoundOutside(a) = True Then
                                J = J + 1
                                Dim sym3D As String
                                sym3D = ChangeVeneerSetPartnumber(intTileOutside(a))

                                With cTile(intTileOutside(a))
                                    WriteSymbol_3D(J, IP, framewidth, "Out_Tile_" & CStr(J), 180, InsertionPoint_3D(framewidth, IPValue2,
                                    InsertionPoint_3D_Z(intTileOutside(a))), symbolName2D3D(framewidth, sym3D, "3"), FindTileColorLabel(.ButtonColor, intTileOutside(a)) & "-" & .ACADColor)
                                End With
                            End If
                        Next a

                        If cPanel(0).frameTopCap <> cCanvasPanel.FrameTopCaps.NONE And cPanel(0).frameTopCap <> cCanvasPanel.FrameTopCaps.Continuous Then
                            If cPanel(0).StackOnCount > 0 Then  'there is a stack
                                'and if the on top of it is not type 5
                                If cPanel(cPanel(0).StackOnCount).Type <> cCanvasPanel.PanelTypes.FT113 And cPanel(cPanel(0).StackOnCount).Type <> cCanvasPanel.PanelTypes.FT114 Then
                                    J = J + 1
                                    ' The 3D top cap is placed through InsertionPoint_3D with
                                    ' width 0, y "0" and z one below the total height, so a total
                                    ' of "96" gives z 95. CInt throws on a non-numeric height,
                                    ' which ends the save through the Catch below.
                                    WriteSymbol_3D(J, IP, framewidth, "Top Cap", 0, InsertionPoint_3D(0, "0", CStr(CInt(cPanel(0).pHeightTotalSTR) - 1)),
                                        symbolName2D3D(framewidth, cPanel(0).TopTrimPartNumber, "3"), "TopCap-254")
                                End If
                            Else
                                J = J + 1
                                WriteSymbol_3D(J, IP, framewidth, "Top Cap", 0, InsertionPoint_3D(0, "0", CStr(CInt(cPanel(0).pHeightTotalSTR) - 1)),
                                        symbolName2D3D(framewidth, cPanel(0).TopTrimPartNumber, "3"), "TopCap-254")
                            End If
                        End If

                        'an experiment................................................. slowly converging on actual change needed
                        Do While framewidth < 60
                            ' Steps to the next usable width once this width's 3D symbol is done.
                            ' 54 is jumped straight to 60, and the loop ends at 60 whether or not
                            ' 60 is usable; from 24, with 30 unusable and 36 usable, it stops at
                            ' 36.
                            framewidth = framewidth + 6
                            If framewidth = 54 Then framewidth = 60
                            If WidthOK(framewidth) Then Exit Do
                        Loop

                    End If

                    'Attributes. If no pass then don't print attributes
                    If strSymbolType = "2D" Then
                        ' One section per attribute, headed Attr_<symbol number>_<attribute
                        ' number>.
                        For AttrNum = 1 To Component2D
                            c = AttrNum  'Component number
                            PrintLine(1, "")
                            'Attr_x_y = Symbol number_Attribute number
                            PrintLine(1, "[Attr_" & CStr(IP) & "_" & CStr(AttrNum) & "]")

                            ' Attribute 3 is the only visible one and uses large text (height 6);
                            ' all others are hidden with small text.
                            Select Case AttrNum
                                Case 3
                                    PrintLine(1, "LC=Pnltext_221-007")
                                    PrintLine(1, "TH=6")
                                    PrintLine(1, "TW=0.5")
                                    PrintLine(1, "VI=1")
                                Case Else
                                    PrintLine(1, "LC=Specattr-003")
                                    PrintLine(1, "TH=0.7171")
                                    PrintLine(1, "TW=0.625")
                                    PrintLine(1, "VI=0")
                            End Select

                            ' TJ, IF and VI are reset to 0 for every attribute before
                            ' TextPlacementLocation, and whatever they hold afterwards is joined
                            ' as TP=TJ,IF,VI.
                            TJValue = 0
                            IFValue = 0
                            VIValue = 0
                            TextPlacementLocation(c, framewidth, depth, TJValue, IFValue, VIValue)

                            TPvalue = Trim(CStr(TJValue)) & "," & Trim(CStr(IFValue)) & "," & Trim(CStr(VIValue))

                            PrintLine(1, "TP=" & TPvalue)
                            LCValue = ""
                            IPValue = ""
                            ATValue = ""
                            APValue = ""

                            ' The output keys do not match the variable names: AP is written from
                            ' IPValue, AV from APValue and AJ from LCValue. Any change to
                            ' FindAttribute's argument order has to keep this mapping.
                            FindAttribute(c, ATValue, IPValue, APValue, LCValue, framewidth)

                            PrintLine(1, "AT=" & ATValue)
                            PrintLine(1, "AP=" & IPValue)
                            PrintLine(1, "AV=" & APValue)
                            PrintLine(1, "AJ=" & LCValue)
                        Next AttrNum
                    Else
                        'NO attributes in 3D.
                    End If

                End If
            Next CountCom

            framewidth = 36
            Component2D = 17
            strSymbolType = "2D"
            ' The ELE symbol takes the number after the last width symbol, which is why NumSym was
            ' written as Widths + 1; it is inserted at the origin with no rotation.
            WriteSymbol_ELE(maxsymbol + 1, depth, "0,0,0", "0")
            WriteAttribute_ELE(maxsymbol + 1)

        Catch ex As Exception
            ' File 1 is closed and the cursor reset, so a later save can reopen the same file
            ' number. The old file was deleted at the start, so after a failure only the lines
            ' already printed remain on disk.
            MsgBox(ex.Message & vbCr & ex.ToString, vbInformation, "Save msb file")
            FileClose(1)

            Me.Cursor = System.Windows.Forms.Cursors.Default
            Return False
        End Try

        FileClose(1)
        Return True '(no error)

    End Function

    ''' <summary>
    ''' Writes the single ELE symbol header, then its components through WriteSymbol, numbering them
    ''' with the shared NumberOfComp. It prints to file 1, so it needs the file opened by Save_MSB;
    ''' an exception here ends up in Save_MSB's Catch.
    ''' </summary>
    Private Sub WriteSymbol_ELE(ByVal theSymbol As Integer, ByVal Depth As Double, ByVal IP0 As String, ByVal RT0 As String)
        'used for Cabinet and Pedestal (ELE)

        'Component##
        Dim PartNumber As String = "Panel_001"
        Dim Bl As String = "BASE"
        Dim PD As Double = 0.25
        Dim pHeightTotalNUM As Integer

        Dim Components As Integer = Component2D3D() + 1

        PrintLine(1, "")
        PrintLine(1, "[Sym_" & CStr(theSymbol) & "]")
        PrintLine(1, "NumComp=" & Components)
        PrintLine(1, "NumAttr=" & Components)
        PrintLine(1, "ST=" & "ELE")
        ' PW is written empty, and the window is a fixed square from -100,-100 to 100,100,
        ' independent of any frame width.
        PrintLine(1, "PW=")
        PrintLine(1, "PD=" & CStr(Depth))
        PrintLine(1, "W1=-100,-100")
        PrintLine(1, "W2=100,100")
        PrintLine(1, "BL=" & strPanelTypeName & "_ELE")

        PrintLine(1, "IP=" & IP0)
        ' CInt throws on a non-numeric total height; the value is used only for the top trim
        ' position at the end.
        pHeightTotalNUM = CInt(cPanel(0).pHeightTotalSTR)

        ' NumberOfComp is reset to 1 for the BASE component named HB, and every later component
        ' increments it before writing.
        NumberOfComp = 1
        WriteSymbol(NumberOfComp, theSymbol, Bl, "HB", PartNumber, IP0, RT0)

        '2.53 base panel frame...............................
        Bl = "Frame"
        NumberOfComp = NumberOfComp + 1

        Dim SymNAme As String

        Dim I As Integer
        Dim XZloop, j As Short
        Dim PartZ As Double

        'I think does not matter if it is actually the first empty panel  -- Leave it as 1
        If cPanel(0).Type <> cCanvasPanel.PanelTypes.NONE Then
            ' The frame name is SymbolName_ELE of the base height with "FB", followed by
            ' BaseTypeOption's ToString text. When cPanel(0).Type is NONE, neither this frame nor
            ' any stacked frame is written.
            WriteSymbol(NumberOfComp, theSymbol, Bl, SymbolName_ELE(cPanel(0).pHeightSTR, "FB") & cPanel(0).BaseTypeOption.ToString,
                    PartNumber, IP0, RT0)

            If cPanel(0).StackOnCount > 0 Then
                Bl = "Stack"

                For I = 1 To cPanel(0).StackOnCount
                    ' A leading zero is dropped from the height before naming, so "08" becomes
                    ' "8"; only the second character is kept, so such a height is taken as two
                    ' characters long.
                    SymNAme = SymbolName_ELE(CStr(IIf(cPanel(I).pHeightSTR.Substring(0, 1) = "0", cPanel(I).pHeightSTR.Substring(1, 1), cPanel(I).pHeightSTR)), "FS")

                    If I = 1 Then
                        NumberOfComp = NumberOfComp + 1
                        ' Stacked frames go at y = CInt(AddOnIPZ(...)) minus PD; y is vertical
                        ' here, unlike the z used in the 3D symbols. An offset of "48" gives
                        ' "0,47.75,0", and only stack positions 1 to 3 are written.
                        WriteSymbol(NumberOfComp, theSymbol, Bl, SymNAme, PartNumber, "0," & (CInt(AddOnIPZ(True, False, False)) - PD).ToString & ",0", RT0)
                    ElseIf I = 2 Then
                        NumberOfComp = NumberOfComp + 1
                        WriteSymbol(NumberOfComp, theSymbol, Bl, SymNAme, PartNumber, "0," & (CInt(AddOnIPZ(False, True, False)) - PD).ToString & ",0", RT0)
                    ElseIf I = 3 Then
                        NumberOfComp = NumberOfComp + 1
                        WriteSymbol(NumberOfComp, theSymbol, Bl, SymNAme, PartNumber, "0," & (CInt(AddOnIPZ(False, False, True)) - PD).ToString & ",0", RT0)
                    End If
                Next I
            End If
        End If

        '2.50 inside and outside tile .......................

        For XZloop = 0 To 18
            ' All tiles 0 to 18 are scanned, outside ones in this loop and inside ones in the
            ' next, so every outside tile is numbered before any inside tile.
            If cTile(XZloop).Placed Then
                If cTile(XZloop).PanelLocation = DragButton.PBDragButton.PanelLocations.Outside Then
                    NumberOfComp = NumberOfComp + 1
                    Bl = "Element_Outside"

                    ' Single-character heights are padded to two characters before naming, so "8"
                    ' becomes "08"; this is the opposite of the stacked-frame naming above.
                    SymNAme = SymbolName_ELE(CStr(IIf(cTile(XZloop).HeightSTR.Length = 1, Replace(cTile(XZloop).HeightSTR, cTile(XZloop).HeightSTR, "0" & cTile(XZloop).HeightSTR, 1), cTile(XZloop).HeightSTR)), "E")

                    ' Outside elements sit at x 0 and inside elements at x 38, both at the
                    ' vertical position returned by Element_Z_InsertPoint_ELE.
                    PartZ = Element_Z_InsertPoint_ELE(XZloop)
                    WriteSymbol(NumberOfComp, theSymbol, Bl, SymNAme, PartNumber, "0," & PartZ.ToString & ",0", RT0)
                End If
            End If
        Next XZloop

        For j = 0 To 18
            With cTile(j)
                If .Placed Then
                    If cTile(j).PanelLocation = DragButton.PBDragButton.PanelLocations.Inside Then
                        NumberOfComp = NumberOfComp + 1
                        Bl = "Element_Inside"

                        SymNAme = SymbolName_ELE(CStr(IIf(cTile(j).HeightSTR.Length = 1, Replace(cTile(j).HeightSTR, cTile(j).HeightSTR, "0" & cTile(j).HeightSTR, 1), cTile(j).HeightSTR)), "E")
                        PartZ = Element_Z_InsertPoint_ELE(j)
                        WriteSymbol(NumberOfComp, theSymbol, Bl, SymNAme, PartNumber, "38," & PartZ.ToString & ",0", RT0)
                    End If
                End If
            End With
        Next j

        ' Uses the same cap rule as Save_MSB, but without its check on the top stacked frame's
        ' type.
        If cPanel(0).frameTopCap <> cCanvasPanel.FrameTopCaps.NONE And cPanel(0).frameTopCap <> cCanvasPanel.FrameTopCaps.Continuous Then
            Bl = "Toptrim"
            NumberOfComp = NumberOfComp + 1
            ' The top trim sits at the total height minus PD; a total of 96 gives "0,95.75,0".
            WriteSymbol(NumberOfComp, theSymbol, Bl, "TT", PartNumber, "0," & (pHeightTotalNUM - PD).ToString & ",0", RT0)
        End If
    End Sub
End Class
