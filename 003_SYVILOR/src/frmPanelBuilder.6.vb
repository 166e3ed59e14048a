' Writes the current panel design to a sectioned key=value text file through legacy VB file number
' 1. The function first decides whether an existing file may be replaced, either deleting the
' project's related files or handing off to SaveAs. It then writes header data, panel 0's top-trim
' options, each visible inside panel of four, each placed tile of nineteen slots, and ten palette
' colors. Keys carry index prefixes for panel, G-table and level, so a reader must restore the
' counters before the nested entries. The Finally block closes the file and restores the cursor on
' every exit path.
#Region " Imports "

Option Explicit On

Imports System.IO
Imports PBComm.cComm
Imports PBComm.cPanel
Imports PBComm.cCanvas
Imports PBComm.cSELParts
Imports PBPrint.printSif
Imports SYVILOR.mDeclare
Imports System.Drawing

#End Region

Partial Public Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

#Region " Variables "

#End Region

    ''' <summary>
    ''' Returns True after a full write or a successful SaveAs, and False on an empty path, a
    ''' declined overwrite or a failed SaveAs. It has no Catch, so write errors propagate to the
    ''' caller after the Finally block runs.
    ''' </summary>
    Private Function Save_PTY(ByVal ptyFilePath As String) As Boolean
        ' d indexes panels, tiles and colors, while e and f index option levels and G-tables. e is
        ' also embedded in several key names.
        Dim d As Short
        Dim e As Integer
        Dim f As Integer

        Try
            If ptyFilePath = "" Then
                MsgBox("No file path specified to save to.", MsgBoxStyle.Exclamation, "  No Save Path Specified")
                Me.Cursor = Cursors.Default
                Return False
            End If

            ' When replacement is already chosen, the related files are deleted without asking,
            ' even if the target file does not exist yet.
            If cmm.ReplaceExistingFile Then
                cmm.DeleteFiles(strPanelTypeName, mDeclare.strTheProjectPath, mDeclare.strThe3DSym_Dir, mDeclare.strTheSIFFiles_Dir)
            Else
                ' Dir returns an empty string when no matching file exists, so the confirmation
                ' runs only for an existing target.
                If Dir(ptyFilePath, FileAttribute.Normal) <> "" Then
                    If cmm.ConfirmFileOverwrite(strPanelTypeName, "ProjectPanel for Canvas") Then
                        ' ReplaceExistingFile is checked again after the prompt, so
                        ' ConfirmFileOverwrite may change it. If it stays False, the save goes
                        ' through SaveAs instead of overwriting.
                        If cmm.ReplaceExistingFile Then
                            cmm.DeleteFiles(strPanelTypeName, mDeclare.strTheProjectPath, mDeclare.strThe3DSym_Dir, mDeclare.strTheSIFFiles_Dir)
                        Else
                            If SaveAs() Then
                                Return True
                            End If
                            ' A cancelled or failed SaveAs returns False, and the Finally block
                            ' still resets the cursor.
                            Return False
                        End If
                    Else
                        ' Declining the overwrite writes nothing, and the type stays changed.
                        Me.Cursor = Cursors.Default
                        Return False
                    End If
                End If
            End If

            Me.Cursor = Cursors.WaitCursor
            Me.Refresh()

            ' Closing number 1 first prevents a clash with a handle left open by an earlier
            ' operation on the same file number.
            FileClose(1)
            ' Output mode creates the file or truncates an existing one, so every save rewrites
            ' the whole file.
            FileOpen(1, ptyFilePath, OpenMode.Output)

            PrintLine(1, "[PanelBuilder Info]")
            PrintLine(1, "Name=ProjectPanel for Canvas")
            PrintLine(1, "Version=" & mDeclare.strVersion)
            PrintLine(1, "Location=" & My.Application.Info.DirectoryPath)
            PrintLine(1, "INI Location=" & mDeclare.strPathINI)
            PrintLine(1, "Panel Type=" & strPanelTypeName)
            PrintLine(1, "Panel Type Description=" & mDeclare.cPanel(0).TypeDescription)
            PrintLine(1, "")

            PrintLine(1, "[Panels]")
            PrintLine(1, "Base Height=" & mDeclare.cPanel(0).pHeightSTR)
            PrintLine(1, "Total Height=" & mDeclare.cPanel(0).pHeightTotalSTR)
            ' TotalStackHeight is computed at save time, so this value is derived and is not read
            ' back from stored state.
            PrintLine(1, "Total Stack Height=" & mDeclare.cPanel(0).TotalStackHeight())
            PrintLine(1, "strsifTag3=" & mDeclare.strsifTag3)

            With mDeclare.cPanel(0)
                PrintLine(1, "Top Cap=" & CInt(.frameTopCap))
                PrintLine(1, "Top Cap Type=" & CInt(.FrameTopCapType))
                PrintLine(1, "Top Cap Cut out=" & CInt(.TopcapCutout))
                ' The top-trim block is written only when a top cap is set and it is not
                ' Continuous. The loader must apply the same test before it looks for these keys.
                If .frameTopCap <> 0 And Not .frameTopCap = cCanvasPanel.FrameTopCaps.Continuous Then
                    PrintLine(1, 0 & "_trON_Complete=" & .TopTrimOptionComplete.ToString())
                    ' At this point e has not been assigned yet, so this key is written with a
                    ' middle index of 0, giving "0_0_trON_Counter".
                    PrintLine(1, 0 & "_" & e & "_trON_Counter=" & .TopTrimON_Counter.ToString())
                    PrintLine(1, 0 & "_trGtable_Counter=" & .TopTrim_Gtable_Counter.ToString())
                    If .TopTrim_Gtable_Counter > 0 Then
                        For e = 1 To .TopTrim_Gtable_Counter
                            ' Writes one entry count per G-table. The nested loop below uses these
                            ' counts as upper bounds, so a reader needs them first.
                            PrintLine(1, 0 & "_" & e & "_trON_G_Counter=" & .TopTrimON_Level(e).ToString())
                        Next
                    End If
                    ' The middle index here is whatever e holds: 0 if the loop above did not run,
                    ' otherwise the counter plus one. For example, a counter of 2 leaves e at 3,
                    ' giving keys such as "0_3_trPD".
                    PrintLine(1, 0 & "_" & e & "_trPD=" & .TopTrimOption.PD)
                    PrintLine(1, 0 & "_" & e & "_trPL=" & .TopTrimOption.PL)
                    PrintLine(1, 0 & "_" & e & "_trWT=" & .TopTrimOption.WT)
                    PrintLine(1, 0 & "_" & e & "_trPZ=" & .TopTrimOption.PZ)
                    PrintLine(1, 0 & "_" & e & "_trIM=" & .TopTrimOption.IM)
                    PrintLine(1, 0 & "_" & e & "_trCG=" & .TopTrimOption.CG)
                    PrintLine(1, 0 & "_" & e & "_trVO=" & .TopTrimOption.VO)
                    If .TopTrim_Gtable_Counter > 0 Then
                        For f = 1 To .TopTrim_Gtable_Counter
                            For e = 1 To .TopTrimON_Level(f)
                                ' Nested keys take the form "0_f_e_trXX", for example "0_2_1_trON"
                                ' for G-table 2, entry 1.
                                PrintLine(1, 0 & "_" & f & "_" & e & "_trON=" & .TopTrimOption.ONs(f, e))
                                PrintLine(1, 0 & "_" & f & "_" & e & "_trOD=" & .TopTrimOption.ODs(f, e))
                                PrintLine(1, 0 & "_" & f & "_" & e & "_trOG=" & .TopTrimOption.OGs(f, e))
                                PrintLine(1, 0 & "_" & f & "_" & e & "_trOL=" & .TopTrimOption.OLs(f, e))
                            Next
                        Next
                    End If
                End If
            End With

            ' Only four panel slots, 0 to 3, are saved. Visibility comes from the Insidepanel
            ' controls, not from the cPanel data.
            For d = 0 To 3
                PrintLine(1, d & "_Visible=" & Insidepanel(d).Visible)
                ' Hidden panels contribute only their _Visible line, and all their other data is
                ' omitted.
                If Insidepanel(d).Visible Then
                    With mDeclare.cPanel(d)
                        PrintLine(1, d & "_pHeightSTR=" & .pHeightSTR)
                        PrintLine(1, d & "_pType=" & CInt(.Type))
                        PrintLine(1, d & "_pPartNumber=" & .PartNumber)
                        PrintLine(1, d & "_pBaseOption=" & CInt(.BaseTypeOption))
                        PrintLine(1, d & "_pTopScreenGlassType=" & CInt(.TopScreenGlassType))
                        PrintLine(1, d & "_pTopCapMaterial=" & CInt(.TopCapMaterial))
                        PrintLine(1, d & "_pArchitecturalFoot=" & .pArchitecturalFoot)
                        ' The door type is saved only for FT118 panels, so for other types a
                        ' loader will not find this key.
                        If .Type = cCanvasPanel.PanelTypes.FT118 Then PrintLine(1, d & "_pDoorType=" & CInt(.pDoorType))
                        PrintLine(1, d & "_pComplete=" & .Complete)
                        PrintLine(1, d & "_pONCounter=" & .FrameON_Counter)
                        PrintLine(1, d & "_pGtableCounter=" & .GTable_Counter)
                        If .GTable_Counter > 0 Then
                            For e = 1 To .GTable_Counter
                                PrintLine(1, d & "_" & e & "_pONGtableCounter=" & .FrameON_Level(e).ToString())
                            Next
                        End If
                        PrintLine(1, d & "_pPD=" & .sifData.PD)
                        PrintLine(1, d & "_pPL=" & .sifData.PL)
                        PrintLine(1, d & "_pWT=" & .sifData.WT)
                        PrintLine(1, d & "_pPZ=" & .sifData.PZ)
                        PrintLine(1, d & "_pIM=" & .sifData.IM)
                        PrintLine(1, d & "_pCG=" & .sifData.CG)
                        PrintLine(1, d & "_pVO=" & .sifData.VO)
                        If mDeclare.cPanel(d).GTable_Counter > 0 Then
                            For f = 1 To mDeclare.cPanel(d).GTable_Counter
                                For e = 1 To mDeclare.cPanel(d).FrameON_Level(f)
                                    ' For panel 0, any option whose group is "Panel Type" has its
                                    ' name overwritten in memory with the current type name before
                                    ' it is written. The save therefore also changes the live
                                    ' data.
                                    If d = 0 Then
                                        If .sifData.OGs(f, e) = "Panel Type" Then
                                            .sifData.ONs(f, e) = strPanelTypeName
                                        End If
                                    End If
                                    PrintLine(1, d & "_" & f & "_" & e & "_pON=" & .sifData.ONs(f, e))
                                    PrintLine(1, d & "_" & f & "_" & e & "_pOD=" & .sifData.ODs(f, e))
                                    PrintLine(1, d & "_" & f & "_" & e & "_pOG=" & .sifData.OGs(f, e))
                                    PrintLine(1, d & "_" & f & "_" & e & "_pOL=" & .sifData.OLs(f, e))
                                Next
                            Next
                        End If
                    End With
                End If
            Next

            PrintLine(1, "")
            PrintLine(1, "[Tiles]")

            ' Tile slots 0 to 18 are scanned, and only placed tiles are written, so the tile keys
            ' have gaps where slots are unused.
            For d = 0 To 18
                If mDeclare.cTile(d).Placed Then
                    With mDeclare.cTile(d)
                        PrintLine(1, "Tile_" & d & "_tPlaced=" & mDeclare.cTile(d).Placed)
                        PrintLine(1, "Tile_" & d & "_tIndex=" & CInt(mDeclare.cTile(d).Index))
                        ' The tile is cast to Control to read its Enabled state, so each tile is
                        ' also a Windows Forms control.
                        PrintLine(1, "Tile_" & d & "_tEnabled=" & CType(mDeclare.cTile(d), Control).Enabled)
                        PrintLine(1, "Tile_" & d & "_tStackOnLevel=" & CInt(.StackOnLevel))
                        ' ToOle turns the Color into an integer OLE color value, which
                        ' ColorTranslator.FromOle can turn back into a Color.
                        PrintLine(1, "Tile_" & d & "_tColor=" & ColorTranslator.ToOle(.ButtonColor))
                        PrintLine(1, "Tile_" & d & "_tColor_ACAD=" & .ACADColor)
                        PrintLine(1, "Tile_" & d & "_tHeightSTR=" & .HeightSTR)
                        PrintLine(1, "Tile_" & d & "_tLevel=" & CInt(.Level))
                        PrintLine(1, "Tile_" & d & "_tLocationSTR=" & CInt(.PanelLocation))
                        PrintLine(1, "Tile_" & d & "_tType=" & CInt(.Type))
                        PrintLine(1, "Tile_" & d & "_tPD=" & .sifData.PD)
                        PrintLine(1, "Tile_" & d & "_tPl=" & .sifData.PL)
                        PrintLine(1, "Tile_" & d & "_tWT=" & .sifData.WT)
                        PrintLine(1, "Tile_" & d & "_tPZ=" & .sifData.PZ)
                        PrintLine(1, "Tile_" & d & "_tIM=" & .sifData.IM)
                        PrintLine(1, "Tile_" & d & "_tCG=" & .sifData.CG)
                        PrintLine(1, "Tile_" & d & "_tVO=" & .sifData.VO)
                        PrintLine(1, "Tile_" & d & "_tONCounter=" & .TileON_Counter)
                        PrintLine(1, "Tile_" & d & "_tGtableCounter=" & .GTable_Counter)
                        PrintLine(1, "Tile_" & d & "_tPosition=" & CInt(.Position))
                        PrintLine(1, "Tile_" & d & "_tSurfaceMaterial=" & CInt(.SurfaceMaterial))
                        PrintLine(1, "Tile_" & d & "_tTileTypeCode=" & CInt(.TileTypeCode))
                        PrintLine(1, "Tile_" & d & "_tPowerDataCutout=" & CInt(.PowerDataCutout))
                        If .GTable_Counter > 0 Then
                            For e = 1 To .GTable_Counter
                                PrintLine(1, "Tile_" & d & "_" & e & "_tONGtableCounter=" & .TileON_Level(e))
                            Next
                        End If
                        If .GTable_Counter > 0 Then
                            For f = 1 To .GTable_Counter
                                For e = 1 To .TileON_Level(f)
                                    ' Options with an empty name are skipped, so a tile's written
                                    ' rows can be fewer than its level counts suggest.
                                    If .sifData.ONs(f, e) <> "" Then
                                        PrintLine(1, "Tile_" & d & "_" & f & "_" & e & "_tON=" & .sifData.ONs(f, e))
                                        PrintLine(1, "Tile_" & d & "_" & f & "_" & e & "_tOD=" & .sifData.ODs(f, e))
                                        PrintLine(1, "Tile_" & d & "_" & f & "_" & e & "_tOG=" & .sifData.OGs(f, e))
                                        PrintLine(1, "Tile_" & d & "_" & f & "_" & e & "_tOL=" & .sifData.OLs(f, e))
                                    End If
                                Next
                            Next
                        End If
                        ' The Complete flag is written last for each tile, after all its option
                        ' rows.
                        PrintLine(1, "Tile_" & d & "_tComplete=" & .Complete)
                    End With
                End If
            Next

            PrintLine(1, "")
            PrintLine(1, "[Color]")

            ' The palette is indexed from 1 to 10, so index 0 of ColorColor and ColorText is never
            ' saved.
            For d = 1 To 10
                PrintLine(1, "Color_" & d & "_Color=" & ColorTranslator.ToOle(mDeclare.ColorColor(d)))
                PrintLine(1, "Color_" & d & "_Text=" & mDeclare.ColorText(d))
            Next

            Status_Text_Icon("File saved.", Nothing)
            Return True
        Finally
            ' This runs on every return and on exceptions too, including the early returns before
            ' the file was opened.
            FileClose(1)
            lstTypesList.Refresh()
            Me.Cursor = Cursors.Default
        End Try
    End Function

End Class
