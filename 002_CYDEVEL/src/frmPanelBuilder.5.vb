' Saves the current panel project as a line-based text file with INI-style sections: [PanelBuilder
' Info], [Panels], [Tiles] and [Color]. Save_PTY first settles whether an existing file may be
' replaced, using the _comm object's ReplaceExistingFile flag, ConfirmFileOverwrite and
' DeleteFiles, or hands the save to SaveAs. It then writes everything through file number 1. The
' data comes from form-level state: the cPanel array, Insidepanel visibility, the 28 cTile slots
' and the ColorColor/ColorText tables. Option data is flattened into keys built from a panel or
' tile index, a G-table index and an option index.
Imports PBComm

Partial Public Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

#Region " Variables "

#End Region

#Region " Panel Functions "

    ''' <summary>
    ''' Returns True after a full write, or whatever SaveAs returns when saving is handed to it.
    ''' Returns False for an empty path or a declined overwrite. There is no Catch, so exceptions
    ''' reach the caller, but only after the Finally block has run.
    ''' </summary>
    Private Function Save_PTY(ByVal ptyFilePath As String) As Boolean
        'Save the project as a *.pty file

        Dim mirebex As Integer
        ' pan is reused as the panel index (0 to 2), the tile slot (0 to 27) and the color slot (1
        ' to 10).
        Dim pan As Short

        Try

            ' The Finally block also resets the cursor, so this reset only makes the early exit
            ' explicit.
            If ptyFilePath = "" Then
                MsgBox("No file path specified to save to.", MsgBoxStyle.Exclamation, "  No Save Path Specified")
                Me.Cursor = Cursors.Default
                Return False
            End If

            ' When the flag is already set, the project's related files are deleted without
            ' asking, whether or not ptyFilePath exists yet.
            If _comm.ReplaceExistingFile = True Then
                _comm.DeleteFiles(strPanelTypeName, strTheProjectPath, strThe3DSym_Dir, strTheSIFFiles_Dir)
            Else
                ' Dir returns an empty string when no normal file matches, so the overwrite prompt
                ' only appears for a file that already exists.
                If Dir(ptyFilePath, FileAttribute.Normal) <> "" Then
                    If _comm.ConfirmFileOverwrite(strPanelTypeName, "ProjectPanel for Ethospace") Then
                        ' ReplaceExistingFile is read again after the confirmation. If it is still
                        ' False, this path writes nothing and returns the result of SaveAs.
                        If _comm.ReplaceExistingFile = True Then
                            _comm.DeleteFiles(strPanelTypeName, strTheProjectPath, strThe3DSym_Dir, strTheSIFFiles_Dir)
                        Else
                            If SaveAs() = True Then
                                Return True
                            Else
                                Return False
                            End If
                        End If
                    Else
                        ' When the user declines the overwrite, nothing is written and typeChanged
                        ' stays set.
                        Me.Cursor = Cursors.Default
                        Return False
                    End If
                End If
            End If

            ' The wait cursor and Refresh take effect before the synchronous writes below, which
            ' can take a while for large projects.
            Me.Cursor = Cursors.WaitCursor
            Me.Refresh()

            ' Closing handle 1 first keeps FileOpen from failing if a previous operation left that
            ' number open. OpenMode.Output creates the file or truncates an existing one.
            FileClose(1)
            FileOpen(1, ptyFilePath, OpenMode.Output)

            PrintLine(1, "[PanelBuilder Info]")
            PrintLine(1, "Name=ProjectPanel for Ethospace")
            PrintLine(1, "Version=" & strVersion)
            PrintLine(1, "Location=" & My.Application.Info.DirectoryPath)
            PrintLine(1, "INI Location=" & strPathINI)
            PrintLine(1, "Panel Type=" & strPanelTypeName)
            ' Project-wide values, here and in the [Panels] header, are always taken from panel 0.
            PrintLine(1, "Panel Type Description=" & cPanel(0).TypeDescription)
            PrintLine(1, "")

            PrintLine(1, "[Panels]")
            PrintLine(1, "Base Height=" & cPanel(0).pHeightSTR)
            PrintLine(1, "Total Height=" & cPanel(0).pHeightTotalSTR)
            PrintLine(1, "Total Stack Height=" & cPanel(0).TotalStackHeight)
            PrintLine(1, "strsifTag3=" & strsifTag3)
            ' g is the outer G-table index in every two-level loop below, and mirebex is the inner
            ' option index.
            Dim g As Integer
            With cPanel(0)
                PrintLine(1, "Top Cap=" & .TopCap)
                PrintLine(1, "Top Cap Type=" & CStr(.FrameTopCapMaterial))

                ' Top-trim keys are only written when the top cap is not "N", so a reader must
                ' treat them as optional.
                If .TopCap <> "N" Then
                    PrintLine(1, 0 & "_trON_Complete=" & .TopTrimOptionComplete)
                    ' mirebex has not been assigned yet, so this key is always written as
                    ' "0_0_trON_Counter".
                    PrintLine(1, 0 & "_" & mirebex & "_trON_Counter=" & .TopTrimON_Counter)
                    PrintLine(1, 0 & "_trGtable_Counter=" & .TopTrim_Gtable_Counter)
                    If .TopTrim_Gtable_Counter > 0 Then
                        ' TopTrimON_Level is indexed from 1, and entry k holds the number of
                        ' options in G table k.
                        For mirebex = 1 To .TopTrim_Gtable_Counter
                            PrintLine(1, 0 & "_" & mirebex & "_trON_G_Counter=" & .TopTrimON_Level(mirebex))
                        Next
                    End If

                    ' mirebex keeps whatever the loop above left. It is 0 when there are no G tables,
                    ' otherwise the counter plus one: with 2 tables the key is "0_3_trPD".
                    ' Anything that reads the file must build the same keys.
                    PrintLine(1, 0 & "_" & mirebex & "_trPD=" & .TopTrimOption.PD)
                    PrintLine(1, 0 & "_" & mirebex & "_trPL=" & .TopTrimOption.PL)
                    PrintLine(1, 0 & "_" & mirebex & "_trWT=" & .TopTrimOption.WT)
                    PrintLine(1, 0 & "_" & mirebex & "_trPZ=" & .TopTrimOption.PZ)
                    PrintLine(1, 0 & "_" & mirebex & "_trIM=" & .TopTrimOption.IM)
                    PrintLine(1, 0 & "_" & mirebex & "_trCG=" & .TopTrimOption.CG)
                    PrintLine(1, 0 & "_" & mirebex & "_trVO=" & .TopTrimOption.VO)

                    ' Each trim option gets four keys, 0_g_m_trON/OD/OG/OL. For example, with two
                    ' G tables whose levels are 3 and 1, the keys are 0_1_1, 0_1_2, 0_1_3 and
                    ' 0_2_1.
                    If .TopTrim_Gtable_Counter > 0 Then
                        For g = 1 To .TopTrim_Gtable_Counter
                            For mirebex = 1 To .TopTrimON_Level(g)
                                PrintLine(1, 0 & "_" & g & "_" & mirebex & "_trON=" & .TopTrimOption.ONs(g, mirebex))
                                PrintLine(1, 0 & "_" & g & "_" & mirebex & "_trOD=" & .TopTrimOption.ODs(g, mirebex))
                                PrintLine(1, 0 & "_" & g & "_" & mirebex & "_trOG=" & .TopTrimOption.OGs(g, mirebex))
                                PrintLine(1, 0 & "_" & g & "_" & mirebex & "_trOL=" & .TopTrimOption.OLs(g, mirebex))
                            Next
                        Next
                    End If
                End If
            End With
            ' The Visible line is written for all three panel slots, but the detail lines only for
            ' visible ones. A reader should check 0_Visible, 1_Visible and 2_Visible first.
            For pan = 0 To 2
                PrintLine(1, pan & "_Visible=" & Insidepanel(pan).Visible)
                If Insidepanel(pan).Visible = True Then
                    With cPanel(pan)
                        PrintLine(1, pan & "_pHeightSTR=" & .pHeightSTR)
                        PrintLine(1, pan & "_pType=" & .Type)
                        ' The door keys depend on panel 0's Type, not on the current panel's own
                        ' Type. Panels 1 and 2 therefore get door or sliding-door keys only when
                        ' panel 0 is E1119 or E1118.
                        If cPanel(0).Type = cMIREBEXPanel.PanelTypes.E1119 Then
                            PrintLine(1, pan & "_pDoorSwing=" & .DoorSwing)
                            PrintLine(1, pan & "_pDoorLock=" & .DoorLock.ToString())
                            PrintLine(1, pan & "_pDoorLevel=" & .DoorBevel.ToString())
                        ElseIf cPanel(0).Type = cMIREBEXPanel.PanelTypes.E1118 Then
                            PrintLine(1, pan & "_pSlidingDoorMaterial=" & .SlidingDoorMaterial)
                        End If
                        PrintLine(1, pan & "_pdrawRod=" & .DrawRod)
                        PrintLine(1, pan & "_pMonorail=" & .Monorail)
                        PrintLine(1, pan & "_pBareFramePowerOption=" & .BareFramePowerOption)
                        PrintLine(1, pan & "_pE1311PowerSection=" & .E1311PowerSection)
                        PrintLine(1, pan & "_pE1354PowerSection=" & .E1354PowerSection)
                        PrintLine(1, pan & "_pBareFrameSideCover=" & .SideCover)
                        PrintLine(1, pan & "_pSidecoverReceptacle=" & .SidecoverReceptacle)
                        PrintLine(1, pan & "_pisBareFrame=" & .isBareFrame)
                        PrintLine(1, pan & "_pframePowerOption=" & .FramePowerOption)
                        PrintLine(1, pan & "_pComplete=" & .Complete)

                        PrintLine(1, pan & "_pONCounter=" & .FrameON_Counter)
                        PrintLine(1, pan & "_pGtableCounter=" & .GTable_Counter)
                        ' The per-table level counts come before the option entries, so a reader
                        ' knows how many options to read for each G table.
                        If .GTable_Counter > 0 Then
                            For mirebex = 1 To .GTable_Counter
                                PrintLine(1, pan & "_" & mirebex & "_pONGtableCounter=" & .FrameON_Level(mirebex))
                            Next
                        End If

                        PrintLine(1, pan & "_pPD=" & .sifData.PD)
                        PrintLine(1, pan & "_pPL=" & .sifData.PL)
                        PrintLine(1, pan & "_pWT=" & .sifData.WT)
                        PrintLine(1, pan & "_pPZ=" & .sifData.PZ)
                        PrintLine(1, pan & "_pIM=" & .sifData.IM)
                        PrintLine(1, pan & "_pCG=" & .sifData.CG)
                        PrintLine(1, pan & "_pVO=" & .sifData.VO)

                        If cPanel(pan).GTable_Counter > 0 Then
                            For g = 1 To cPanel(pan).GTable_Counter
                                For mirebex = 1 To cPanel(pan).FrameON_Level(g)
                                    ' For panel 0, the save also changes the in-memory data. Any
                                    ' option whose group is "Panel Type" has its ON value replaced
                                    ' with strPanelTypeName before it is written.
                                    If pan = 0 Then
                                        If .sifData.OGs(g, mirebex) = "Panel Type" Then
                                            .sifData.ONs(g, mirebex) = strPanelTypeName
                                        End If
                                    End If
                                    PrintLine(1, pan & "_" & g & "_" & mirebex & "_pON=" & .sifData.ONs(g, mirebex))
                                    PrintLine(1, pan & "_" & g & "_" & mirebex & "_pOD=" & .sifData.ODs(g, mirebex))
                                    PrintLine(1, pan & "_" & g & "_" & mirebex & "_pOG=" & .sifData.OGs(g, mirebex))
                                    PrintLine(1, pan & "_" & g & "_" & mirebex & "_pOL=" & .sifData.OLs(g, mirebex))
                                Next
                            Next
                        End If
                    End With
                End If
            Next pan

            PrintLine(1, "")
            PrintLine(1, "[Tiles]")
            ' Only placed tiles are written, and the key uses the slot number, not a running
            ' count. With tiles placed in slots 0 and 5, the keys are Tile_0_ and Tile_5_, and
            ' nothing is written for slots 1 to 4.
            For pan = 0 To 27
                If cTile(pan).Placed Then
                    With cTile(pan)
                        PrintLine(1, "Tile_" & pan & "_tPlaced=" & cTile(pan).Placed)


                        PrintLine(1, "Tile_" & pan & "_tIndex=" & cTile(pan).Index)
                        PrintLine(1, "Tile_" & pan & "_tEnabled=" & cTile(pan).Enabled)
                        PrintLine(1, "Tile_" & pan & "_tStackOnLevel=" & .StackOnLevel)
                        ' ColorTranslator.ToOle turns the Color into an OLE color integer. Loading
                        ' it back needs ColorTranslator.FromOle to get the same color.
                        PrintLine(1, "Tile_" & pan & "_tColor=" & ColorTranslator.ToOle(.ButtonColor))           'Note: Long type variable
                        PrintLine(1, "Tile_" & pan & "_tColor_ACAD=" & .ACADColor)
                        PrintLine(1, "Tile_" & pan & "_tHeightSTR=" & .HeightSTR)
                        PrintLine(1, "Tile_" & pan & "_tLevel=" & .Level)
                        PrintLine(1, "Tile_" & pan & "_tLocationSTR=" & .PanelLocation)
                        PrintLine(1, "Tile_" & pan & "_tSurfaceMaterial=" & .SurfaceMaterial)
                        PrintLine(1, "Tile_" & pan & "_tType=" & .Type)
                        PrintLine(1, "Tile_" & pan & "_tPosition=" & .Position)
                        PrintLine(1, "Tile_" & pan & "_tInsert=" & .Insert)
                        PrintLine(1, "Tile_" & pan & "_tMarktray=" & .Marktray)

                        PrintLine(1, "Tile_" & pan & "_tPD=" & .sifData.PD)
                        PrintLine(1, "Tile_" & pan & "_tPl=" & .sifData.PL)
                        PrintLine(1, "Tile_" & pan & "_tWT=" & .sifData.WT)
                        PrintLine(1, "Tile_" & pan & "_tPZ=" & .sifData.PZ)
                        PrintLine(1, "Tile_" & pan & "_tIM=" & .sifData.IM)
                        PrintLine(1, "Tile_" & pan & "_tCG=" & .sifData.CG)
                        PrintLine(1, "Tile_" & pan & "_tVO=" & .sifData.VO)

                        PrintLine(1, "Tile_" & pan & "_tONCounter=" & .TileON_Counter)
                        PrintLine(1, "Tile_" & pan & "_tGtableCounter=" & .GTable_Counter)
                        PrintLine(1, "Tile_" & pan & "_tSurfaceMaterial=" & .SurfaceMaterial)

                        ' The level counts for all G tables are written in one pass before any
                        ' option entry. This matches the ordering used for panels.
                        If .GTable_Counter > 0 Then
                            For mirebex = 1 To .GTable_Counter
                                PrintLine(1, "Tile_" & pan & "_" & mirebex & "_tONGtableCounter=" & .TileON_Level(mirebex))
                            Next
                        End If

                        If .GTable_Counter > 0 Then
                            For g = 1 To .GTable_Counter
                                For mirebex = 1 To .TileON_Level(g)
                                    ' Tile option entries with an empty ON value are skipped, so
                                    ' tile keys can have gaps in g/mirebex. Panel entries are always
                                    ' written in full.
                                    If .sifData.ONs(g, mirebex) <> "" Then
                                        PrintLine(1, "Tile_" & pan & "_" & g & "_" & mirebex & "_tON=" & .sifData.ONs(g, mirebex))
                                        PrintLine(1, "Tile_" & pan & "_" & g & "_" & mirebex & "_tOD=" & .sifData.ODs(g, mirebex))
                                        PrintLine(1, "Tile_" & pan & "_" & g & "_" & mirebex & "_tOG=" & .sifData.OGs(g, mirebex))
                                        PrintLine(1, "Tile_" & pan & "_" & g & "_" & mirebex & "_tOL=" & .sifData.OLs(g, mirebex))
                                    End If
                                Next
                            Next
                        End If


                        ' The completion flag is the last key for each tile.
                        PrintLine(1, "Tile_" & pan & "_tComplete=" & .Complete)

                    End With
                End If
            Next
            PrintLine(1, "")
            PrintLine(1, "[Color]")
            ' Color slots 1 to 10 are written whether or not they are in use. Slot 0 is never
            ' saved.
            For pan = 1 To 10
                PrintLine(1, "Color_" & pan & "_Color=" & ColorTranslator.ToOle(ColorColor(pan)))           'Note: Long type variable
                PrintLine(1, "Color_" & pan & "_Text=" & ColorText(pan))

            Next

            ' The status message is only set when every section has been written. The Finally
            ' block still runs after this Return.
            Status_Text_Icon("File saved.", Nothing)
            Return True

        Finally
            ' Runs on every exit, including the early returns and exceptions, so handle 1 is
            ' always released, the types list is repainted and the cursor goes back to default.
            FileClose(1)
            Me.lstTypesList.Refresh()
            Me.Cursor = Cursors.Default
        End Try
    End Function

#End Region


End Class
