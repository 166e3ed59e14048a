' Form logic for building a panel type: placing tiles on inside and outside frames, clearing the
' frame and its options, driving the context and main menus, and loading saved panel types from
' the project list. Nineteen tile slots (cTile 0 to 18) and up to four stacked frames (cPanel 0 to
' 3) are shared state that most methods scan, reset or copy between. ClearFrame chains the smaller
' clear routines and then resets each frame so the canvas returns to an empty state. Menu handlers
' mostly forward to shared routines, and the menu enable state is recomputed each time a menu
' opens. A timer keeps the window title and the panel labels in step with the current state.
Imports PBComm.cSifDataStructure
Imports DragButton
Imports SYVILOR.CanvasTile

Partial Public Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Derives the vertical pixel limits for tile placement from the bottom of the first outside
    ''' frame, stepping upward level by level.
    ''' </summary>
    Private Sub SetupPanelLevel()

        'Clear Tiles Placing on panel
        Call ClearTileLevel()

        'Max Tile Placement Level
        Tile_Level0 = Outsidepanel(0).Bottom + panelTop + 1
        ' Each level sits above the one before, so every step subtracts. For example, if
        ' Outsidepanel(0).Bottom plus panelTop is 500, level 0 is 501, level 1 is 463 and level 2
        ' is 441.
        Tile_Level1 = Tile_Level0 - 38
        Tile_Level2 = Tile_Level1 - 22
        ' Only a 42 frame uses the shorter 14 step here. With the example above, level 3 is 427
        ' for a 42 frame and 419 otherwise.
        Tile_Level3 = If(cPanel(0).pHeight = cCanvasPanel.PanelHeights.PH_42, Tile_Level2 - 14, Tile_Level2 - 22)
        ' Only a 53 frame uses the shorter 14 step here. A 53 frame is not a 42 frame, so level 3
        ' is 419 and level 4 is 405. Other heights get 397.
        Tile_Level4 = If(cPanel(0).pHeight = cCanvasPanel.PanelHeights.PH_53, Tile_Level3 - 14, Tile_Level3 - 22)
        ' From level 5 up the step is a fixed 22, giving 375, 353 and 331 for a frame that is
        ' neither 42 nor 53 in the running example.
        Tile_Level5 = Tile_Level4 - 22
        Tile_Level6 = Tile_Level5 - 22
        Tile_Level7 = Tile_Level6 - 22

    End Sub
    ''' <summary>
    ''' Resets all nineteen tile slots and hands each tile control back to the form, so none stays a
    ''' child of a frame panel.
    ''' </summary>
    Private Sub ClearAllTiles()

        ' The bound 18 matches the nineteen cTile slots scanned everywhere else in this form.
        For i As Short = 0 To 18 Step 1
            mTileInfo.ClearTile(i)
            ' Reparenting to the form detaches the tile from whichever inside or outside panel
            ' held it.
            cTile(i).Parent = Me
        Next

    End Sub
    ''' <summary>
    ''' Restores the default pictures on the extra frame picture boxes. Only the FT110 and FT118
    ''' types have images to restore. The other listed types, and any type not listed, leave
    ''' everything unchanged.
    ''' </summary>
    Private Sub ClearExFrameImage()

        ' This reads the type of frame 0, so the call must come before anything that changes that
        ' type.
        Select Case cPanel(0).Type
            Case cCanvasPanel.PanelTypes.FT_NA
            Case cCanvasPanel.PanelTypes.FT110
                Ex_BaseFrame_P_0.Image = My.Resources.BaseFrame35
                Ex_BaseFrame_P_1.Image = My.Resources.BaseFrame42
                Ex_BaseFrame_P_2.Image = My.Resources.BaseFrame46
                Ex_BaseFrame_P_3.Image = My.Resources.BaseFrame53
                Ex_BaseFrame_P_4.Image = My.Resources.BaseFrame57
                Ex_BaseFrame_P_5.Image = My.Resources.BaseFrame68
                Ex_BaseFrame_P_6.Image = My.Resources.BaseFrame79
            Case cCanvasPanel.PanelTypes.FT111
            Case cCanvasPanel.PanelTypes.FT187
            Case cCanvasPanel.PanelTypes.FT118
                ' FT118 restores the four sliding door pictures, the plain and F variants at 57
                ' and 68.
                Ex_Door57.Image = My.Resources.SlidingDoor57
                Ex_Door68.Image = My.Resources.SlidingDoor68
                Ex_DoorF57.Image = My.Resources.SlidingDoorF57
                Ex_DoorF68.Image = My.Resources.SlidingDoorF68
            Case cCanvasPanel.PanelTypes.FT113
            Case cCanvasPanel.PanelTypes.FT114

        End Select

    End Sub
    ''' <summary>
    ''' Resets the frame option data on all four frames and the top trim options on frame 0 only.
    ''' Each part can be skipped by passing False, and both run by default.
    ''' </summary>
    Private Sub ClearFrameOptions(Optional toptrim As Boolean = True, Optional frame As Boolean = True)

        If frame = True Then
            For i As Integer = 0 To 3 Step 1

                ' Clears the option strings, counters, levels and sif data together so that no
                ' frame keeps options from a previous type.
                With cPanel(i)
                    .sifData = Nothing
                    .FrameON_Counter = 0
                    .GTable_Counter = 0
                    .FrameON_Level = Nothing
                    .FrameOptions = ""
                    .FrameOptionDescriptions = ""
                    .Complete = False
                End With

                ' Marks the option icons for frame i as incomplete. The final False selects the
                ' frame options, not the top trim options.
                IncompleteOptions(i, True, False)
                ' The outside icon shows the Incomplete picture to match the Complete = False set
                ' just above.
                outsidePic(i).Image = My.Resources.Incomplete
            Next
        End If

        If toptrim Then

            ' Top trim options exist only on the base frame, so only cPanel(0) is reset.
            With cPanel(0)
                .TopTrimOptionComplete = False
                .TopTrimON_Counter = 0
                .TopTrim_Gtable_Counter = 0
                .TopTrimON_Level = Nothing
                .TopTrimOptions = ""
                .TopTrimOptiondescriptions = ""
                .TopTrimOptionComplete = False
            End With

            ' The True third argument selects the top trim icons, unlike the frame call in the
            ' loop above.
            IncompleteOptions(0, True, True)
            picTopTrimOption.Image = My.Resources.Incomplete
        End If

    End Sub
    ''' <summary>
    ''' Returns the canvas to an empty state. Tiles, frame and top trim options, add-ons and extra
    ''' frame images are cleared in that order, and then the flags, each frame and the type controls
    ''' are reset.
    ''' </summary>
    Private Sub ClearFrame()

        'the frame object is empty
        'Add On Icons must be clear

        ClearAllTiles()

        ' Both frame and top trim options are cleared here, because a new or empty frame has
        ' neither.
        ClearFrameOptions(True, True)

        RemoveAllAddOns()
        ' Runs while cPanel(0).Type still holds the type being cleared, so the images for that
        ' type are restored.
        ClearExFrameImage()

        lblTopcap.Visible = False

        ' Stacking is allowed for every type except FT118, and this decision uses the type as it
        ' stands before the reset loop below.
        If cPanel(0).Type <> cCanvasPanel.PanelTypes.FT118 Then
            Stack_Ok = True
        Else
            Stack_Ok = False
        End If

        FileOpened = Nothing
        ' With no type open there is nothing to save, and none to open at the next start.
        strPanelTypeName = ""
        ' Clearing typeChanged means that an empty canvas has no unsaved changes to report.
        typeChanged = False

        For i As Integer = 0 To 3 Step 1

            With cPanel(i)
                .Visible = False
                .pArchitecturalFoot = ""
                .StackOnCount = 0
                .TopScreenGlassType = cCanvasPanel.FrameTopScreenGlassTypes.N
                ' Setting the height to PH_0 makes the later SetPanelFrameHeights call size
                ' everything for an empty frame.
                .pHeight = cCanvasPanel.PanelHeights.PH_0
                .TypeDescription = ""
                Outsidepanel(i).BackgroundImage = My.Resources.PanelFrame
                ' The inside frame reuses the outside background image, so both show the same
                ' empty frame picture.
                Insidepanel(i).BackgroundImage = Outsidepanel(i).BackgroundImage
            End With

        Next
        ' The height labels and tile levels follow the empty frame.
        SetPanelFrameHeights()

        bmpPanelType = Nothing
        strsifTag3 = ""
        txtPanelTypeDescription.Text = ""
        cboTypes.Text = ""
        pnlType.Visible = False


        ' Brings the docking tab back to the panel types page so that the user can pick or open a
        ' type.
        C1DockingTab.SelectedTab = c1dtpPanelTypes
        pnlDesign.Refresh()

    End Sub
    ''' <summary>
    ''' Applies one tooltip to a control when tips are switched on, and also shows its text in the
    ''' status bar. When tips are off, it switches off tooltips on the three tool strips and
    ''' deactivates the shared ToolTip component.
    ''' </summary>
    Private Sub SetToolTips(sender As Object, text As String, Optional title As String = "", Optional ico As ToolTipIcon = ToolTipIcon.None)

        If boolViewTips = True Then
            MnuToolBar.ShowItemToolTips = True
            mnuMain.ShowItemToolTips = True
            PanelTypeToolBar.ShowItemToolTips = True
            ' The single ToolTip component is shared by all controls, so its title and icon are
            ' set again before each SetToolTip call.
            With ToolTip
                .Active = True
                .ToolTipTitle = title
                .ToolTipIcon = ico
                .SetToolTip(sender, text)
                ' The status bar gets the same text with the default icon, because no image is
                ' passed.
                Status_Text_Icon(text)
            End With
        Else
            MnuToolBar.ShowItemToolTips = False
            PanelTypeToolBar.ShowItemToolTips = False
            mnuMain.ShowItemToolTips = False
            ToolTip.Active = False
        End If

    End Sub
    ''' <summary>
    ''' Writes text into the first status bar item. A missing image falls back to the default button
    ''' picture, so an icon is always shown.
    ''' </summary>
    Private Sub Status_Text_Icon(txt As String, Optional imgName As Image = Nothing)

        With StatusBar.Items(0)
            .Text = txt

            If imgName Is Nothing Then
                .Image = My.Resources.Button_Default
            Else
                .Image = imgName
            End If

        End With

    End Sub
    ''' <summary>
    ''' Opens the panel type selected in the project list. It builds the file path from the project
    ''' path and the item text, skips files that are already open, loads the file, and then keeps
    ''' the same item selected.
    ''' </summary>
    Private Sub OpenPanelTypeSelected()

        Dim selectedindex As Integer
        Dim selectedType As String
        Dim fullpath As String

        selectedindex = lstTypesList.SelectedIndex
        ' SelectedIndex is -1 when nothing is selected, which this treats as a request with no
        ' target.
        If selectedindex < 0 Then
            MsgBox("Please select a panel type to open.")
            Exit Sub
        Else
            selectedType = lstTypesList.Items(selectedindex)
        End If

        ' List items hold file names relative to the project folder, so the full path is the
        ' folder, a backslash and the item text.
        fullpath = strTheProjectPath & "\" & selectedType

        'check if the file is opened 
        If IsFileOpened(selectedType) = True Then
            ' A file that is already open is not loaded again.
            Exit Sub
        End If

        'Load the panel type into the canvas
        If Load_PTY(fullpath) = True Then

            ' DoEvents processes pending window messages after the load and before the panel type
            ' picture is drawn.
            System.Windows.Forms.Application.DoEvents()
            picturepaneltype()

            'Bug with the list box selected index, need to reset back to this index
            lstTypesList.SelectionMode = Windows.Forms.SelectionMode.One
            lstTypesList.SelectedIndex = selectedindex
            lstTypesList.SelectionMode = Windows.Forms.SelectionMode.MultiExtended

        Else
            'no panel type loaded
            cboTypes.Text = ""
        End If

    End Sub
    ''' <summary>
    ''' Counts the selected items in the types list and records their text in SelectedTypes.
    ''' </summary>
    Private Function MultiselectedIndex() As Integer

        Dim index2Search As Integer
        Dim NoSelected As Integer

        index2Search = lstTypesList.Items.Count - 1
        ' SelectedTypes is resized to one slot per list item, and entries stay at their list
        ' positions. With five items where 1 and 3 are selected, the result is 2, only
        ' SelectedTypes(1) and (3) are filled, and the others stay Nothing.
        ReDim SelectedTypes(index2Search)

        For i As Integer = 0 To index2Search Step 1
            If lstTypesList.GetSelected(i) = True Then
                NoSelected = NoSelected + 1
                SelectedTypes(i) = lstTypesList.Items(i)
            End If
        Next

        Return NoSelected

    End Function
    ''' <summary>
    ''' Recomputes the enable and visibility state of the panel option menus. Both the popup menu
    ''' and the Options drop-down call it as they open, so the state follows the canvas at that
    ''' moment.
    ''' </summary>
    Private Sub UpdatePanelOptionMenu()

        Dim PlaceTiles As Boolean

        'disable Any of these options if there are no tiles placed
        For i As Integer = 0 To 18 Step 1
            If cTile(i).Placed = True Then
                PlaceTiles = True
                Exit For
            End If
        Next

        mnuCClearAll.Enabled = PlaceTiles
        mnuClearAll.Enabled = PlaceTiles
        mnuMatch.Enabled = PlaceTiles
        mnuCMatch.Enabled = PlaceTiles
        mnuMatchOutToIn.Enabled = PlaceTiles
        mnuCMatchOutToIn.Enabled = PlaceTiles

        ' Panel options only make sense once the base frame is showing.
        mnuPanelOptions.Enabled = cPanel(0).Visible

        ' The two screen items start hidden and are shown below only when a stacked frame of the
        ' matching type is selected.
        mnuUpmountScreen.Visible = False
        mnuFrameTopScreen.Visible = False

        ' StackOnCount doubles as the index of the top stacked frame. With two stacked frames, for
        ' example, the remove items follow cPanel(2).Visible.
        If cPanel(0).StackOnCount > 0 Then
            mnuCRemoveTop.Enabled = cPanel(cPanel(0).StackOnCount).Visible
            mnuCRemoveAll.Enabled = cPanel(cPanel(0).StackOnCount).Visible
            mnuRemoveAll.Enabled = cPanel(cPanel(0).StackOnCount).Visible
            mnuRemoveTop.Enabled = cPanel(cPanel(0).StackOnCount).Visible

            ' An FT113 selection offers the upmount screen and an FT114 selection offers the frame
            ' top screen. Any other type keeps both hidden.
            If cPanel(selectedPanelIndex).Type = cCanvasPanel.PanelTypes.FT113 Then
                mnuUpmountScreen.Visible = True
            ElseIf cPanel(selectedPanelIndex).Type = cCanvasPanel.PanelTypes.FT114 Then
                mnuFrameTopScreen.Visible = True
            Else
                mnuUpmountScreen.Visible = False
                mnuFrameTopScreen.Visible = False
            End If
        Else
            ' With nothing stacked there is nothing to remove, so all four remove items are
            ' disabled.
            mnuCRemoveTop.Enabled = False
            mnuCRemoveAll.Enabled = False
            mnuRemoveAll.Enabled = False
            mnuRemoveTop.Enabled = False
            mnuUpmountScreen.Visible = False
            mnuFrameTopScreen.Visible = False
        End If

    End Sub

    ''' <summary>
    ''' Shows the catalog view for the selected frame, or for its top cap when TopcapOption is set,
    ''' and then refreshes the property window for that view.
    ''' </summary>
    Private Sub mnuCatalogView_Panel_Click(sender As Object, e As EventArgs) Handles mnuCatalogView_Panel.Click

        If cPanel(0).Visible = True Then

            Call CatalogView_Panel(selectedPanelIndex, True, "36", True, TopcapOption)

            ' newProperty is raised only around the two property window calls and lowered straight
            ' after them.
            newProperty = True
            Call ShowPropertyWindow(Me.TopcapOption, False)
            Call PropertyWindowUpdtated(Me.TopcapOption, False)
            newProperty = False

        End If

        ' TopcapOption is reset even when no frame is showing, so the next catalog view defaults
        ' to the frame and not the top cap.
        Me.TopcapOption = False

    End Sub
    Private Sub mnuCatalogView_Tile_Click(sender As Object, e As EventArgs) Handles mnuCatalogView_Tile.Click

        Call GetTileCatalogView()

        newProperty = True
        Call ShowPropertyWindow(False, True)
        Call PropertyWindowUpdtated(False, True)
        newProperty = False

    End Sub
    ''' <summary>
    ''' Loads the catalog reader for the current tile, using a part number built from the tile index
    ''' and its height for the "36" value.
    ''' </summary>
    Private Sub GetTileCatalogView()

        Dim PN As String

        PN = FindPartNumber_Full(FindPartNumber_Tile(IntcurrentTile, ConvertTileHeight_TH_STR(cTile(IntcurrentTile).TileHeight), "36"), "36")

        ' The fifth reader argument is True only when the tile has options switched on, as counted
        ' by TileON_Counter.
        If cTile(IntcurrentTile).TileON_Counter > 0 Then

            Call mReadCatalog.GetCatalogReader(IntcurrentTile, PN, "36", False, True, False)

        Else

            Call mReadCatalog.GetCatalogReader(IntcurrentTile, PN, "36", False, False, False)

        End If

        ' A tile with no options switched on is marked incomplete after the catalog view.
        If cTile(IntcurrentTile).TileON_Counter <= 0 Then
            cTile(IntcurrentTile).Complete = False
        End If

    End Sub
    Private Sub mnuClose_Click(sender As Object, e As EventArgs) Handles mnuClose.Click
        Close()
    End Sub
    Private Sub mnuSIFTag4_Click(sender As Object, e As EventArgs) Handles mnuSIFTag4.Click

        ' Toggles the menu check mark and saves it as the Tag4 setting, so the choice persists
        ' across runs.
        mnuSIFTag4.Checked = Not mnuSIFTag4.Checked

        bool_Tag4 = mnuSIFTag4.Checked
        My.Settings.Tag4 = bool_Tag4
        My.Settings.Save()

    End Sub
    Private Sub mnuNew_Click(sender As Object, e As EventArgs) Handles mnuNew.Click
        Menu_Click("New")
    End Sub
    Private Sub mnuGraphic_Click(sender As Object, e As EventArgs) Handles mnuGraphic.Click
        Menu_Click("Graph")
    End Sub
    Private Sub mnuPN_Click(sender As Object, e As EventArgs) Handles mnuPN.Click
        Menu_Click("PN")
    End Sub
    Private Sub mnuPath_Click(sender As Object, e As EventArgs) Handles mnuPath.Click
        ' After the project path is shown, the form drops its always-on-top state.
        cmm.ShowProjectPath(strTheProjectPath)
        Me.TopMost = False
    End Sub
    Private Sub mnuOnTop_Click(sender As Object, e As EventArgs) Handles mnuOnTop.Click
        Call Menu_Click("OnTop")
    End Sub
    Private Sub mnuAbout_Click(sender As Object, e As EventArgs) Handles mnuAbout.Click
        Call Menu_Click("Help")
    End Sub
    Private Sub mnuStatusbar_Click(sender As Object, e As EventArgs) Handles mnuStatusbar.Click
        Menu_Click("StatusBar")
    End Sub
    Private Sub mnuShowTip_Click(sender As Object, e As EventArgs) Handles mnuShowTip.Click

        ' Flips the tip flag before ShowTips, so ShowTips applies the new state.
        boolViewTips = Not boolViewTips

        Call ShowTips()

    End Sub
    Private Sub mnuSIFTag5SideLevel_Click(sender As Object, e As EventArgs) Handles mnuSifSideLevel.Click
        ' Both sif tag 5 items share sifOption_Color. The flag picks the color variant (True) or
        ' the side level variant (False).
        Call sifOption_Color(False)
    End Sub
    Private Sub mnuSIFTag5Color_Click(sender As Object, e As EventArgs) Handles mnuSIFColor.Click
        Call sifOption_Color(True)
    End Sub
    Private Sub mnuRemoveTop_Click(sender As Object, e As EventArgs) Handles mnuRemoveTop.Click
        AddOn_Remove()
    End Sub
    Private Sub mnuCRemoveTop_Click(sender As Object, e As EventArgs) Handles mnuCRemoveTop.Click
        AddOn_Remove()
    End Sub
    Private Sub mnuCClearAll_Click(sender As Object, e As EventArgs) Handles mnuCClearAll.Click
        ' The context menu clear removes all tiles without calling CheckIfTilesPlaced, unlike the
        ' main menu item below.
        Call ClearAllTiles()
    End Sub
    Private Sub mnuRemoveAll_Click(sender As Object, e As EventArgs) Handles mnuRemoveAll.Click
        Call RemoveAllAddOns()
    End Sub
    Private Sub mnuCRemoveAll_Click(sender As Object, e As EventArgs) Handles mnuCRemoveAll.Click
        Call RemoveAllAddOns()
    End Sub
    Private Sub mnuClearAll_Click(sender As Object, e As EventArgs) Handles mnuClearAll.Click

        ' Tiles are cleared only when CheckIfTilesPlaced returns True.
        If CheckIfTilesPlaced() Then
            Call ClearAllTiles()
        End If

    End Sub
    Private Sub mnuProperties_Click(sender As Object, e As EventArgs) Handles mnuProperties.Click
        ' The main menu edits frame 0, while the context menu version edits the selected frame.
        UpdateFrameProperty(0, TopcapOption)
    End Sub
    Private Sub mnuCProperties_Click(sender As Object, e As EventArgs) Handles mnuCProperties.Click
        UpdateFrameProperty(selectedPanelIndex, TopcapOption)
    End Sub
    Private Sub mnuDeleteTile_Click(sender As Object, e As EventArgs) Handles mnuDeleteTile.Click
        ' After the tile is deleted, CheckForStrays runs so the layout can be checked again.
        ClearTile(IntcurrentTile)
        CheckForStrays()
    End Sub
    Private Sub mnuTileProperties_Click(sender As Object, e As EventArgs) Handles mnuTileProperties.Click
        UpdatePadProperty(IntcurrentTile)
    End Sub
    Private Sub mnuMatch_Click(sender As Object, e As EventArgs) Handles mnuMatch.Click
        MatchInside2Outside()
    End Sub
    Private Sub mnuPopupPanel_Opening(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles mnuPopupPanel.Opening
        UpdatePanelOptionMenu()
    End Sub
    Private Sub mnuOptions_DropDownOpening(sender As Object, e As EventArgs) Handles mnuOptions.DropDownOpening
        UpdatePanelOptionMenu()
    End Sub
    ''' <summary>
    ''' Replaces the outside tiles with copies of the inside tiles. It first clears each placed
    ''' outside tile that is not a window or open tile, then copies each placed inside tile that is
    ''' not a BK window or open tile into a free slot on the outside frame.
    ''' </summary>
    Private Sub mnuMatchOutToIn_Click(sender As Object, e As EventArgs) Handles mnuMatchOutToIn.Click, mnuCMatchOutToIn.Click

        For i As Integer = 0 To 18 Step 1
            ' PanelLocation 1 is the outside frame and 2 is the inside frame in both match
            ' routines.
            If cTile(i).PanelLocation = 1 Then
                If cTile(i).Placed = True Then
                    ' Window and open tiles on the outside frame are kept, and every other placed
                    ' outside tile is cleared.
                    If cTile(i).Type <> TileTypes.Upper_Window And cTile(i).Type <> TileTypes.Upper_Window_Custom And cTile(i).Type <> TileTypes.Lower_Open And cTile(i).Type <> TileTypes.Upper_Open Then
                        With cTile(i)
                            .Enabled = False
                        End With
                        Call ClearTile(i)
                    End If
                End If
            End If
        Next i

        Dim newTile As Integer, tmpIndex As Short

        ' Now we will Load up the outside tiles to look like the inside tiles
        For i As Integer = 0 To 18 Step 1
            ' The copies are given PanelLocation 1, so this test skips them even when a free slot
            ' lies later in the loop. That means no tile is copied twice.
            If cTile(i).Placed = True And cTile(i).PanelLocation = 2 Then
                If cTile(i).Type <> TileTypes.Upper_Open_BK And cTile(i).Type <> TileTypes.Lower_Open_BK And cTile(i).Type <> TileTypes.Upper_Window_BK And cTile(i).Type <> TileTypes.Upper_Window_Custom_BK Then
                    With cTile(i)
                        ' FindAvailableTileIndex returns 100 when no slot is free, and the copy
                        ' loop stops at that point.
                        tmpIndex = FindAvailableTileIndex()
                        If tmpIndex <> 100 Then
                            newTile = tmpIndex
                            With cTile(newTile)
                                .Index = tmpIndex
                                .Enabled = True
                                .Placed = True
                                .Placeable = 0
                                .Type = cTile(i).Type
                                .Height = cTile(i).Height
                                .TileHeight = cTile(i).TileHeight
                                .Caption = cTile(i).Caption
                                .ButtonColor = cTile(i).ButtonColor
                                .ACADColor = cTile(i).ACADColor
                                .StackOnLevel = cTile(i).StackOnLevel
                                .Level = cTile(i).Level
                                ' Only the location and the left edge change. Top, level, type,
                                ' color, options and part number all come from the inside tile.
                                .PanelLocation = 1
                                .Top = cTile(i).Top
                                .Left = outsidePanelLeft
                                ' The Placed values record the new position, matching the live
                                ' Left, Top and location set here.
                                .PlacedLeft = .Left
                                .PlacedLevel = cTile(i).Level
                                .PlacedLocation = .PanelLocation
                                .PlacedTop = cTile(i).Top
                                .Place_Type = cTile(i).Type
                                .PartNumber = cTile(i).PartNumber
                                .Caption = cTile(i).Caption
                                .Picture = cTile(i).Picture
                                .TileON_Counter = cTile(i).TileON_Counter
                                .sifData = cTile(i).sifData
                                .GTable_Counter = cTile(i).GTable_Counter
                                .TileON_Level = cTile(i).TileON_Level
                                .TileOptions = cTile(i).TileOptions
                                .TileOptionDescriptions = cTile(i).TileOptionDescriptions
                                .Complete = cTile(i).Complete
                                .ForeColor = cTile(i).ForeColor
                                .Position = cTile(i).Position
                                .PowerDataCutout = cTile(i).PowerDataCutout
                                ' The copy is brought to the front and shown so that it draws
                                ' above the frame panel.
                                .BringToFront()
                                .Visible = True
                            End With
                        Else
                            ' Running out of slots stops the copying, and the tiles copied so far
                            ' stay in place.
                            MsgBox("Ran out of tiles to place", MsgBoxStyle.Critical, "  No More Tiles Available")
                            Exit For
                        End If
                    End With
                End If
            End If
        Next i

    End Sub
    ''' <summary>
    ''' Inside tiles are replaced by copies of the outside tiles, skipping window and open tiles.
    ''' </summary>
    Private Sub MatchInside2Outside()

        Dim rtn As MsgBoxResult
        Dim newTile As Integer, tmpIndex As Short

        If rtn = MsgBoxResult.No Then Exit Sub

        For i As Integer = 0 To 18 Step 1
            ' Mirror of the routine above. Here inside tiles (location 2) are cleared unless they
            ' are BK window or open tiles.
            If cTile(i).PanelLocation = 2 Then
                If cTile(i).Placed = True Then
                    If cTile(i).Type <> TileTypes.Upper_Window_BK And cTile(i).Type <> TileTypes.Upper_Window_Custom_BK And cTile(i).Type <> TileTypes.Lower_Open_BK And cTile(i).Type <> TileTypes.Upper_Open_BK Then
                        With cTile(i)
                            .Enabled = False
                        End With

                        Call ClearTile(i)
                    End If

                End If
            End If
        Next i

        ' Now we will Load up the inside tiles to look like the outside tiles
        For i As Integer = 0 To 18 Step 1
            ' Copies are given PanelLocation 2, so the test for location 1 never picks them up
            ' again within this loop.
            If cTile(i).Placed = True And cTile(i).PanelLocation = 1 Then
                If cTile(i).Type <> TileTypes.Upper_Window And cTile(i).Type <> TileTypes.Upper_Window_Custom And cTile(i).Type <> TileTypes.Lower_Open And cTile(i).Type <> TileTypes.Upper_Open Then
                    With cTile(i)
                        ' A return of 100 means no free slot, which ends the copying with a
                        ' message.
                        tmpIndex = FindAvailableTileIndex()
                        If tmpIndex <> 100 Then
                            newTile = tmpIndex
                            With cTile(newTile)
                                .Index = tmpIndex
                                .Enabled = True
                                .Placed = True
                                .Placeable = 0
                                .Type = cTile(i).Type
                                .Height = cTile(i).Height
                                .TileHeight = cTile(i).TileHeight
                                .Caption = cTile(i).Caption
                                .ButtonColor = cTile(i).ButtonColor
                                .ACADColor = cTile(i).ACADColor
                                .StackOnLevel = cTile(i).StackOnLevel
                                .Level = cTile(i).Level
                                .PanelLocation = 2
                                .Top = cTile(i).Top
                                ' Each copy is aligned to the inside frame's left edge and keeps
                                ' its source tile's top and level.
                                .Left = insidePanelLeft
                                .PlacedLeft = .Left
                                .PlacedLevel = cTile(i).Level
                                .PlacedLocation = .PanelLocation
                                .PlacedTop = cTile(i).Top
                                .Place_Type = cTile(i).Type
                                .PartNumber = cTile(i).PartNumber
                                .Caption = cTile(i).Caption
                                .Picture = cTile(i).Picture
                                .TileON_Counter = cTile(i).TileON_Counter
                                .sifData = cTile(i).sifData
                                .GTable_Counter = cTile(i).GTable_Counter
                                .TileON_Level = cTile(i).TileON_Level
                                .TileOptions = cTile(i).TileOptions
                                .TileOptionDescriptions = cTile(i).TileOptionDescriptions
                                .Complete = cTile(i).Complete
                                .ForeColor = cTile(i).ForeColor
                                .Position = cTile(i).Position
                                .PowerDataCutout = cTile(i).PowerDataCutout
                                .BringToFront()
                                .Visible = True
                            End With
                        Else
                            MsgBox("Ran out of tiles to place", MsgBoxStyle.Critical, "  No More Tiles Available")
                            Exit For
                        End If
                    End With
                End If
            End If
        Next i

    End Sub
    Private Sub mnuCMatch_Click(sender As Object, e As EventArgs) Handles mnuCMatch.Click
        Call MatchInside2Outside()
    End Sub
    Private Sub mnuTileToDefault_Click(sender As Object, e As EventArgs) Handles mnuTileToDefault.Click

        ' Applies the status bar color to the current tile and looks up the ACAD color that
        ' matches it.
        With cTile(IntcurrentTile)
            .ButtonColor = picStatusBarColor.BackColor
            .ACADColor = cColor.FindACAD_Color(picStatusBarColor.BackColor)
        End With

        ' typeChanged marks the panel type as modified after the recolor.
        typeChanged = True

    End Sub
    Private Sub mnuDefaultToTile_Click(sender As Object, e As EventArgs) Handles mnuDefaultToTile.Click

        ' Assign the current Color to the tile
        picStatusBarColor.BackColor = cTile(IntcurrentTile).ButtonColor
        ' The picked tile color becomes the saved FabricColor setting, so it is kept for the next
        ' run.
        My.Settings.FabricColor = picStatusBarColor.BackColor
        My.Settings.Save()

    End Sub
    ''' <summary>
    ''' Opens the color picker with the ten-entry palette. On OK it recolors either the tiles or the
    ''' status bar default color, stores the edited palette back, and marks the type as changed.
    ''' </summary>
    Private Sub EditTileColor(LoadColor As Color, EditTile As Boolean)

        Dim col As Short
        Dim tmp1 As String, tmp2 As String

        tmp1 = ""
        tmp2 = ""
        ' TopMost is dropped while the picker is open, and it is restored from boolAlwaysOnTop at
        ' the end.
        Me.TopMost = False

        For col = 1 To 10 Step 1
            If tmp1 = "" Then
                ' The palette is passed as space-separated OLE color values. For example,
                ' ColorTranslator.ToOle(Color.Red) gives 255.
                tmp1 = ColorTranslator.ToOle(ColorColor(col))
            Else
                tmp1 = tmp1 & " " & ColorTranslator.ToOle(ColorColor(col))
            End If
        Next col

        For col = 1 To 10 Step 1
            If col = 1 Then
                ' Labels are upper-cased and space-separated in the same order as the colors.
                tmp2 = UCase(ColorText(col))
            Else
                tmp2 = tmp2 & " " & UCase(ColorText(col))
            End If
        Next col

        Call cColor.LoadColorPicker(LoadColor, tmp1, tmp2)

        If cColor.OkToChangeColor = True Then

            ' With EditTile, every placed tile that still has the previous color takes the new
            ' color, so tiles sharing a color change together.
            If EditTile Then
                For col = 0 To 18 Step 1
                    If cTile(col).Placed = True Then
                        If cTile(col).ButtonColor = cColor.PreviouseColor Then
                            cTile(col).ButtonColor = cColor.ColorToChangeTo
                            cTile(col).ACADColor = cColor.FindACAD_Color(cColor.ColorToChangeTo)
                        End If
                    End If
                Next col

                ' The current tile is set even if it was not placed or had a different color.
                cTile(IntcurrentTile).ButtonColor = cColor.ColorToChangeTo
                cTile(IntcurrentTile).ACADColor = cColor.FindACAD_Color(cColor.ColorToChangeTo)
            Else
                picStatusBarColor.BackColor = cColor.ColorToChangeTo
            End If

            ' The picker's palette entries 1 to 10 are copied back so that edits to the palette
            ' persist in the form.
            For col = 1 To 10 Step 1
                ColorColor(col) = cColor.ColorPal_Color(col)
                ColorText(col) = cColor.ColorPal_Label(col)
            Next col

            typeChanged = True

        End If

        ' Restores the window's always-on-top state to the user's preference.
        If boolAlwaysOnTop = True Then
            Me.TopMost = True
        Else
            Me.TopMost = False
        End If

    End Sub
    Private Sub mnuEditColor_Click(sender As Object, e As EventArgs) Handles mnuEditColor.Click

        ' Opens the picker on the current tile's color with tile editing, and then refreshes the
        ' tile property view.
        EditTileColor(cTile(IntcurrentTile).ButtonColor, True)

        newProperty = True
        Call ShowPropertyWindow(False, True)
        Call PropertyWindowUpdtated(False, True)
        newProperty = False

    End Sub
    Private Sub picStatusBarColor_Click(sender As Object, e As EventArgs) Handles picStatusBarColor.Click

        ' Edits only the default color, which is then saved as the FabricColor setting.
        EditTileColor(picStatusBarColor.BackColor, False)
        My.Settings.FabricColor = picStatusBarColor.BackColor
        My.Settings.Save()

    End Sub
    Private Sub mnuSave_Click(sender As Object, e As EventArgs) Handles mnuSave.Click
        SaveFiles()
    End Sub
    Private Sub mnuSaveAs_Click(sender As Object, e As EventArgs) Handles mnuSaveAs.Click
        SaveAs()
    End Sub
    Private Sub mnuOpen_Click(sender As Object, e As EventArgs) Handles mnuOpen.Click
        Call Menu_Click("Open")
    End Sub
    Private Sub lstTypesList_KeyDown(sender As Object, e As KeyEventArgs) Handles lstTypesList.KeyDown

        Select Case e.KeyCode
            Case Keys.Delete
                ' Delete removes the selected panel types. The project, 3D symbol and SIF folders
                ' and the .pty extension are passed along.
                Call cmm.DeletPanelTypeSelected(lstTypesList, strTheProjectPath, strThe3DSym_Dir, strTheSIFFiles_Dir, ".pty")
            Case Keys.Enter
                ' Enter opens a type only when SelectedListIndex is 0 or more.
                If SelectedListIndex >= 0 Then
                    Call OpenPanelTypeSelected()
                End If

        End Select

    End Sub
    Private Sub lstTypesList_DoubleClick(sender As Object, e As EventArgs) Handles lstTypesList.DoubleClick
        OpenPanelTypeSelected()
    End Sub
    Private Sub mnuPrintPreview_Click(sender As Object, e As EventArgs) Handles mnuPrintPreview.Click
        Call DoPrintPreview()
    End Sub
    Private Sub mnuPrint_Click(sender As Object, e As EventArgs) Handles mnuPrint.Click
        Call DoPrint()
    End Sub
    ''' <summary>
    ''' One handler serves all sixteen tab radio buttons. The sender's Tag holds the page index.
    ''' </summary>
    Private Sub TabG_CheckedChanged(sender As Object, e As EventArgs) Handles TabG_1.CheckedChanged,
                                                                                TabG_2.CheckedChanged,
                                                                                TabG_3.CheckedChanged,
                                                                                TabG_4.CheckedChanged,
                                                                                TabG_5.CheckedChanged,
                                                                                TabG_6.CheckedChanged,
                                                                                TabG_7.CheckedChanged,
                                                                                TabG_8.CheckedChanged,
                                                                                TabG_9.CheckedChanged,
                                                                                TabG_10.CheckedChanged,
                                                                                TabG_11.CheckedChanged,
                                                                                TabG_12.CheckedChanged,
                                                                                TabG_13.CheckedChanged,
                                                                                TabG_14.CheckedChanged,
                                                                                TabG_15.CheckedChanged,
                                                                                TabG_16.CheckedChanged

        ' While Wait is set, check changes are ignored.
        If Wait = False Then

            ' The Tag text is converted to the index used for both Pages and Tab_Page.
            Dim x As Integer = cmm.ConvertStrToInt(CType(sender, RadioButton).Tag.ToString())
            With Pages(x)
                If .Checked = True Then
                    ' The checked page button is drawn flat and the others use the standard style.
                    .FlatStyle = FlatStyle.Flat
                Else
                    .FlatStyle = FlatStyle.Standard
                End If
            End With
            ' Brings the matching tab page above the others.
            Tab_Page(x).BringToFront()

        End If

    End Sub
    Private Sub Timer_Tick(sender As Object, e As EventArgs) Handles Timer.Tick

        ' Once the builder is closed, the timer switches itself off and makes no further updates.
        If PanelBuilderClosed = True Then
            Timer.Enabled = False
            Exit Sub
        End If

        Dim txt As String = "ProjectPanel for Canvas - Panel Builder  ["

        ' Unregistered copies show DEMO MODE in the title instead of the panel type file name.
        If PMRegistered = False Then
            Me.Text = txt & strTheProjectName & " ] - DEMO MODE"
        Else
            Me.Text = txt & strTheProjectName & " - " & strPanelTypeName & ".pty]"
        End If

        For i As Integer = 0 To 3 Step 1
            ' Each label follows the visibility of its inside frame, so labels appear and
            ' disappear as frames are stacked or removed.
            pnlLabel(i).Visible = Insidepanel(i).Visible
        Next

        If PrintPreview = True Then
            Dim printClosed As String
            ' While in print preview, the form becomes visible again only after the PrintClosed
            ' value in the INI file reads exactly "True".
            printClosed = cmm.INI_Read("Print", "PrintClosed", strPathINI, "")
            If printClosed = "True" Then
                Me.Visible = True
            End If
        End If

    End Sub


End Class
