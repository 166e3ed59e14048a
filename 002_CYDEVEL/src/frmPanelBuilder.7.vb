' Implements the panel builder form's menus, toolbar tips, status bar, type list and tile
' matching. Menu and list events either run their work inline or go through Menu_Click, which
' dispatches on a string key. The form shares state through fields: the 28-slot cTile array, the
' cPanel stack, intcurrentTile, the default color held in picStatusBarColor, and flags such as
' boolViewTips, newProperty and typeChanged. UpdatePanelOptionMenu runs whenever the options
' drop-down or the panel pop-up opens, so menu enablement reflects the tiles and stack at that
' moment.
Option Strict Off
Option Explicit On

Imports PBComm.cComm
Imports PBPrint

Imports DragButton.PBDragButton
Imports System.ComponentModel
Imports System.Drawing.Printing

Partial Public Class frmPanelBuilder

    Inherits System.Windows.Forms.Form

    Protected WithEvents MnuToolBar As System.Windows.Forms.ToolStrip


    ''' <summary>
    ''' When boolViewTips is off, tooltips are switched off on all three tool strips and the shared
    ''' ToolTip, and the text is ignored. When it is on, the text is attached to the sender and also
    ''' shown in the status bar. The sender must be a Control, or DirectCast throws.
    ''' </summary>
    Private Sub SetToolTips(ByVal sender As Object, ByVal text As String, Optional ByVal title As String = "",
                            Optional ByVal ico As ToolTipIcon = ToolTipIcon.None)
        If boolViewTips Then
            MnuToolBar.ShowItemToolTips = True
            mnuMain.ShowItemToolTips = True
            PanelTypeToolBar.ShowItemToolTips = True
            With ToolTip
                .Active = True
                .ToolTipTitle = title
                .ToolTipIcon = ico
                .SetToolTip(DirectCast(sender, Control), text)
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
    ''' Writes into the first status bar item. When no image is passed, the default button image is
    ''' shown, so a call with text alone also clears any image set by an earlier call.
    ''' </summary>
    Private Sub Status_Text_Icon(ByVal txt As String, Optional ByVal imgName As Image = Nothing)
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
    ''' Opens the .pty file named by the list's current selection, taken from the project folder. It
    ''' returns without loading if that file is already open. If the load fails, the types combo
    ''' text is cleared.
    ''' </summary>
    Private Sub OpenPanelTypeSelected()
        Dim listIndex As Integer
        Dim fname As String
        Dim FullName As String
        listIndex = lstTypesList.SelectedIndex
        If listIndex >= 0 Then
            fname = CStr(lstTypesList.Items(listIndex))
            FullName = strTheProjectPath & "\" & fname
            If IsFileOpened(fname) Then Exit Sub
            If Load_PTY(FullName) Then
                ' Pending window messages are processed before the panel picture is redrawn.
                System.Windows.Forms.Application.DoEvents()
                picturepaneltype()
                ' Switching to single selection while the index is set narrows the selection to
                ' the opened entry. Multi-selection is then restored for later picks.
                lstTypesList.SelectionMode = Windows.Forms.SelectionMode.One
                lstTypesList.SelectedIndex = listIndex
                lstTypesList.SelectionMode = Windows.Forms.SelectionMode.MultiExtended
            Else
                cboTypes.Text = ""
            End If
        Else
            MsgBox("Please select a panel type to open.")
        End If
    End Sub
    ''' <summary>
    ''' Returns how many list entries are selected. SelectedTypes is reallocated to the list's size,
    ''' and each selected name is stored at its own list index, so unselected slots stay Nothing.
    ''' Example: with 5 items and items 1 and 3 selected, it returns 2 and fills SelectedTypes(1)
    ''' and SelectedTypes(3). An empty list gives a zero-length array and 0.
    ''' </summary>
    Private Function MultiselectedIndex() As Integer
        Dim i As Integer
        Dim Counter As Integer
        Dim maxListBox As Integer
        maxListBox = lstTypesList.Items.Count - 1
        ReDim SelectedTypes(maxListBox)
        For i = 0 To maxListBox
            If lstTypesList.GetSelected(i) Then
                Counter = Counter + 1
                SelectedTypes(i) = CStr(lstTypesList.Items(i))
            End If
        Next i
        MultiselectedIndex = Counter
    End Function
    ''' <summary>
    ''' Sets the enabled state of the clear, match, panel-option and remove-add-on items, both the
    ''' main menu items and the context (mnuC*) items, from the current tiles and panel stack.
    ''' </summary>
    Private Sub UpdatePanelOptionMenu()
        Dim tileIndex As Integer
        Dim PanelPartsPlaced As Boolean
        ' Scans the 28 tile slots and stops at the first placed tile. If no tile is placed, every
        ' clear and match item is disabled.
        For tileIndex = 0 To 27
            If cTile(tileIndex).Placed Then
                PanelPartsPlaced = True
                Exit For
            End If
        Next tileIndex
        Me.mnuCClearAll.Enabled = PanelPartsPlaced
        Me.mnuClearAll.Enabled = PanelPartsPlaced
        Me.mnuMatch.Enabled = PanelPartsPlaced
        Me.mnuCMatch.Enabled = PanelPartsPlaced
        Me.mnuMatchOutToIn.Enabled = PanelPartsPlaced
        Me.mnuCMatchOutToIn.Enabled = PanelPartsPlaced
        ' An E1118 panel allows no panel options.
        If cPanel(0).Type = cMIREBEXPanel.PanelTypes.E1118 Then
            mnuPanelOptions.Enabled = False
            Me.mnuCPanel.Enabled = False
        Else
            mnuPanelOptions.Enabled = True
            Me.mnuCPanel.Enabled = True
        End If
        ' StackOnCount indexes the top stacked add-on in cPanel. For example, with a count of 2,
        ' the remove items follow cPanel(2).Visible. With no add-ons, the remove items are
        ' disabled.
        If cPanel(0).StackOnCount > 0 Then
            Me.mnuCRemoveTop.Enabled = cPanel(cPanel(0).StackOnCount).Visible
            Me.mnuCRemoveAll.Enabled = cPanel(cPanel(0).StackOnCount).Visible
            Me.mnuRemoveAll.Enabled = cPanel(cPanel(0).StackOnCount).Visible
            Me.mnuRemoveTop.Enabled = cPanel(cPanel(0).StackOnCount).Visible
        Else
            Me.mnuCRemoveTop.Enabled = False
            Me.mnuCRemoveAll.Enabled = False
            Me.mnuRemoveAll.Enabled = False
            Me.mnuRemoveTop.Enabled = False
        End If
    End Sub
    Private Sub mnuCatalogView_Panel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuCatalogView_Panel.Click
        ' The catalog view runs only when the base panel is visible. TopcapOption is reset
        ' afterwards in either case, so a top-cap request never carries over to the next click.
        If cPanel(0).Visible Then
            CatalogView_Panel(selectedPanelIndex, True, "36", True, TopcapOption)
            ' newProperty is True only while the two property-window calls run, and is reset right
            ' after them.
            newProperty = True
            ShowPropertyWindow(TopcapOption, False)
            PropertyWindowUpdtated(TopcapOption, False)
            newProperty = False
        End If
        TopcapOption = False
    End Sub
    Private Sub mnuCatalogView_Tile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuCatalogView_Tile.Click
        GetTileCatalogView()
        newProperty = True
        ShowPropertyWindow(False, True)
        PropertyWindowUpdtated(False, True)
        newProperty = False
    End Sub
    ''' <summary>
    ''' Builds the full part number for the current tile from its converted height, using the "30"
    ''' catalog code, then reads the catalog for it. The fifth argument is True only when the tile
    ''' has items on it (TileON_Counter &gt; 0).
    ''' </summary>
    Private Sub GetTileCatalogView()
        Dim strPNOnTile As String
        strPNOnTile = FindPartNumber_Full(FindPartNumber_Tile(intcurrentTile, ConvertTileHeight_TH_STR(cTile(intcurrentTile).tHeight), "30"), "30")
        If cTile(intcurrentTile).TileON_Counter > 0 Then
            GetCatalogReader(intcurrentTile, strPNOnTile, "30", False, True, False)
        Else
            GetCatalogReader(intcurrentTile, strPNOnTile, "30", False, False, False)
        End If
        ' A tile with nothing on it is marked incomplete after the catalog read.
        If cTile(intcurrentTile).TileON_Counter <= 0 Then cTile(intcurrentTile).Complete = False
    End Sub
    Private Sub mnuClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuClose.Click
        Me.Close()
    End Sub
    Private Sub mnuSIFTag4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
                                Handles mnuSIFTag4.Click
        ' Flips the check mark and saves the new state to user settings at once, so it survives a
        ' restart.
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
        ' Always-on-top is turned off after the project path is shown.
        _comm.ShowProjectPath(strTheProjectPath)
        TopMost = False
    End Sub
    Private Sub mnuOnTop_Click(sender As Object, e As EventArgs) Handles mnuOnTop.Click
        Menu_Click("OnTop")
    End Sub
    Private Sub mnuAbout_Click(sender As Object, e As EventArgs) Handles mnuAbout.Click
        Menu_Click("Help")
    End Sub
    Private Sub mnuStatusbar_Click(sender As Object, e As EventArgs) Handles mnuStatusbar.Click
        Menu_Click("StatusBar")
    End Sub
    Private Sub mnuShowTip_Click(sender As Object, e As EventArgs) Handles mnuShowTip.Click
        ' ShowTips applies the toggled flag.
        boolViewTips = Not boolViewTips
        ShowTips()
    End Sub
    ''' <summary>
    ''' The side-level option passes False and the color option passes True to the same routine.
    ''' </summary>
    Private Sub mnuSIFTag5SideLevel_Click(sender As Object, e As EventArgs) Handles mnuSIFTag5SideLevel.Click
        SIFOption_Color(False)
    End Sub
    Private Sub mnuSIFTag5Color_Click(sender As Object, e As EventArgs) Handles mnuSIFTag5Color.Click
        SIFOption_Color(True)
    End Sub
    Private Sub mnuRemoveTop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuRemoveTop.Click
        AddOn_Remove()
    End Sub
    Private Sub mnuCRemoveTop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuCRemoveTop.Click
        AddOn_Remove()
    End Sub
    Private Sub mnuCClearAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuCClearAll.Click
        ClearAllTiles()
    End Sub
    Private Sub mnuRemoveAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuRemoveAll.Click
        RemoveAllAddOns()
    End Sub
    Private Sub mnuCRemoveAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuCRemoveAll.Click
        RemoveAllAddOns()
    End Sub
    ''' <summary>
    ''' Unlike the context-menu version above, this item clears only after CheckIfTilesPlaced
    ''' returns True.
    ''' </summary>
    Private Sub mnuClearAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuClearAll.Click
        If CheckIfTilesPlaced() Then ClearAllTiles()
    End Sub
    Private Sub mnuProperties_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuProperties.Click
        ' The main menu edits panel 0, while the context menu edits the panel in
        ' selectedPanelIndex.
        UpdateFrameProperty(0, TopcapOption)
    End Sub
    Private Sub mnuCProperties_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuCProperties.Click
        UpdateFrameProperty(selectedPanelIndex, TopcapOption)
    End Sub
    Private Sub mnuDeleteTile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuDeleteTile.Click
        ' 100 is the "no tile" value. A window tile on the opposite side is removed together with
        ' the current tile; any other back tile is kept. BackTileIndex is returned to 100 once
        ' that tile is cleared.
        BackTileIndex = FindTile_OppositeSide_Idx(intcurrentTile)
        If BackTileIndex <> 100 Then  'delete the window tile on the other side of the panel
            If cTile(BackTileIndex).Type = TelleRio.TileTypes.Window Then
                ClearTile(BackTileIndex)
                BackTileIndex = 100
            End If
        End If
        ' The current tile is cleared after its back window, and the stray check runs last, once
        ' both are gone.
        ClearTile(intcurrentTile)
        CheckforStrays()
    End Sub
    Private Sub mnuTileProperties_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuTileProperties.Click
        UpdatePadProperty(intcurrentTile)
    End Sub
    Private Sub mnuMatch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuMatch.Click
        MatchInside2Outside()
    End Sub
    Private Sub mnuPopupPanel_Opening(sender As System.Object, e As CancelEventArgs) Handles mnuPopupPanel.Opening
        UpdatePanelOptionMenu()
    End Sub
    Private Sub mnuOptions_DropDownOpening(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuOptions.DropDownOpening
        UpdatePanelOptionMenu()
    End Sub
    ''' <summary>
    ''' Makes the outside face copy the inside face. This handler serves both the main and the
    ''' context menu items.
    ''' </summary>
    Private Sub mnuMatchOutToIn_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuMatchOutToIn.Click, mnuCMatchOutToIn.Click
        Dim idx, idx2 As Integer
        ' First pass: every placed outside tile except the two open types is disabled and cleared.
        For idx = 0 To 27
            If cTile(idx).PanelLocation = PanelLocations.OutsidePanel Then
                If cTile(idx).Placed Then
                    If cTile(idx).Type <> TelleRio.TileTypes.Open _
                        And cTile(idx).Type <> TelleRio.TileTypes.Open_Squared Then
                        cTile(idx).Enabled = False
                        ClearTile(idx)
                    End If
                End If
            End If
        Next idx
        ' Second pass: each placed inside tile, other than the two open-back types, is copied into
        ' a free slot as an outside tile at the same Top and at outsidePanelLeft. The copies are
        ' outside tiles, so this same loop never copies them again.
        For idx = 0 To 27
            If cTile(idx).Placed And cTile(idx).PanelLocation = PanelLocations.InsidePanel Then
                If cTile(idx).Type <> TelleRio.TileTypes.Open_Bk _
                        And cTile(idx).Type <> TelleRio.TileTypes.OpenSqr_Bk Then
                    idx2 = FindAvailableTileIndex()
                    ' 100 means no free slot is left. The loop stops, and tiles copied before that
                    ' point stay placed.
                    If idx2 = 100 Then
                        MsgBox("Ran out of tiles to place", MsgBoxStyle.Critical, "  No More Tiles Available")
                        Exit For
                    End If
                    With cTile(idx2)
                        .Index = idx2
                        .Enabled = True
                        .Placed = True
                        .Placeable = PlacementConstants.CanPlace
                        .Type = cTile(idx).Type
                        .Tag = cTile(idx).Tag
                        .Height = cTile(idx).Height
                        .tHeight = cTile(idx).tHeight
                        .Caption = cTile(idx).Caption
                        .ButtonColor = cTile(idx).ButtonColor
                        .ACADColor = cTile(idx).ACADColor
                        .StackOnLevel = cTile(idx).StackOnLevel
                        .Level = cTile(idx).Level
                        .PanelLocation = PanelLocations.OutsidePanel
                        .Top = cTile(idx).Top
                        .Left = outsidePanelLeft
                        ' The Placed* fields are set to the new position and side, so the copy
                        ' records them as its own placement.
                        .PlacedLeft = .Left
                        .PlacedLevel = cTile(idx).Level
                        .PlacedLocation = .PanelLocation
                        .PlacedTop = cTile(idx).Top
                        ' do the match tiles code
                        .Place_Type = cTile(idx).Type
                        .PartNumber = cTile(idx).PartNumber
                        .Caption = cTile(idx).Caption
                        .Picture = cTile(idx).Picture
                        .TileON_Counter = cTile(idx).TileON_Counter
                        .sifData = cTile(idx).sifData
                        .GTable_Counter = cTile(idx).GTable_Counter
                        .TileON_Level = cTile(idx).TileON_Level
                        .TileOptions = cTile(idx).TileOptions
                        .TileOptionDescriptions = cTile(idx).TileOptionDescriptions
                        .Complete = cTile(idx).Complete
                        .ForeColor = cTile(idx).ForeColor
                        .Position = cTile(idx).Position
                        .SurfaceMaterial = cTile(idx).SurfaceMaterial
                        .Insert = cTile(idx).Insert
                        .Marktray = cTile(idx).Marktray
                        .BringToFront()
                        .Visible = True
                    End With
                End If
            End If
        Next idx
    End Sub
    ''' <summary>
    ''' Mirror of mnuMatchOutToIn: it clears inside tiles and rebuilds them from the outside face at
    ''' insidePanelLeft. It skips the outside open types and also the matched architectural veneer,
    ''' so no inside copy is made for those.
    ''' </summary>
    Private Sub MatchInside2Outside()
        Dim idx, idx2 As Integer
        For idx = 0 To 27
            ' Open-back inside tiles are kept; every other placed inside tile is cleared before
            ' the copies are made.
            If cTile(idx).PanelLocation = PanelLocations.InsidePanel Then
                If cTile(idx).Placed Then
                    If cTile(idx).Type <> TelleRio.TileTypes.Open_Bk _
                         And cTile(idx).Type <> TelleRio.TileTypes.OpenSqr_Bk Then
                        ClearTile(idx)
                    End If
                End If
            End If
        Next idx
        For idx = 0 To 27
            If cTile(idx).Placed And cTile(idx).PanelLocation = PanelLocations.OutsidePanel Then
                If cTile(idx).Type <> TelleRio.TileTypes.Open_Squared _
                    And cTile(idx).Type <> TelleRio.TileTypes.Open _
                    And cTile(idx).Type <> TelleRio.TileTypes.Architectral_Veneer_Matched Then
                    idx2 = FindAvailableTileIndex()
                    ' When FindAvailableTileIndex returns 100, no slot is free, so copying stops.
                    ' Tiles already copied are kept.
                    If idx2 = 100 Then
                        MsgBox("Ran out of tiles to place", MsgBoxStyle.Critical, "  No More Tiles Available")
                        Exit For
                    End If
                    With cTile(idx2)
                        .Index = idx2
                        .Enabled = True
                        .Placed = True
                        .Placeable = PlacementConstants.CanPlace
                        .Type = cTile(idx).Type
                        .Tag = cTile(idx).Tag
                        .Height = cTile(idx).Height
                        .tHeight = cTile(idx).tHeight
                        .Caption = cTile(idx).Caption
                        .ButtonColor = cTile(idx).ButtonColor
                        .ACADColor = cTile(idx).ACADColor
                        .StackOnLevel = cTile(idx).StackOnLevel
                        .Level = cTile(idx).Level
                        .PanelLocation = PanelLocations.InsidePanel
                        .Top = cTile(idx).Top
                        .Left = insidePanelLeft
                        .PlacedLeft = .Left
                        .PlacedLevel = cTile(idx).Level
                        .PlacedLocation = .PanelLocation
                        .PlacedTop = cTile(idx).Top
                        ' do the match tiles code
                        .Place_Type = cTile(idx).Type
                        .PartNumber = cTile(idx).PartNumber
                        .Caption = cTile(idx).Caption
                        .Picture = cTile(idx).Picture
                        .TileON_Counter = cTile(idx).TileON_Counter
                        .sifData = cTile(idx).sifData
                        .GTable_Counter = cTile(idx).GTable_Counter
                        .TileON_Level = cTile(idx).TileON_Level
                        .TileOptions = cTile(idx).TileOptions
                        .TileOptionDescriptions = cTile(idx).TileOptionDescriptions
                        .Complete = cTile(idx).Complete
                        .ForeColor = cTile(idx).ForeColor
                        ' new
                        .Position = cTile(idx).Position
                        .SurfaceMaterial = cTile(idx).SurfaceMaterial
                        .Insert = cTile(idx).Insert
                        .Marktray = cTile(idx).Marktray
                        .BringToFront()
                        .Visible = True
                    End With
                End If
            End If
        Next idx
    End Sub
    Private Sub mnuCMatch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuCMatch.Click
        MatchInside2Outside()
    End Sub
    ''' <summary>
    ''' Copies the default color shown in the status bar onto the current tile, along with the
    ''' matching ACAD color. typeChanged marks the panel type as edited.
    ''' </summary>
    Private Sub mnuTileToDefault_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuTileToDefault.Click
        cTile(intcurrentTile).ButtonColor = picStatusBarColor.BackColor
        cTile(intcurrentTile).ACADColor = cColor.FindACAD_Color(picStatusBarColor.BackColor)
        typeChanged = True
    End Sub
    Private Sub mnuDefaultToTile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuDefaultToTile.Click
        ' The reverse: the current tile's color becomes the default and is saved to settings.
        picStatusBarColor.BackColor = cTile(intcurrentTile).ButtonColor
        My.Settings.FabricColor = picStatusBarColor.BackColor
        My.Settings.Save()
    End Sub
    ''' <summary>
    ''' Opens the color picker with a 10-entry custom palette. If the change is confirmed, it either
    ''' recolors tiles (EditTile True) or sets the default color. In both cases the palette returned
    ''' by the picker replaces ColorColor and ColorText.
    ''' </summary>
    Private Sub EditTileColor(ByVal LoadColor As System.Drawing.Color, ByVal EditTile As Boolean)
        Dim idx As Short
        Dim TempColorTilePal_OleStr As String
        Dim TempColorTilePal_Label As String
        TempColorTilePal_OleStr = ""
        TempColorTilePal_Label = ""
        ' TopMost is cleared while the picker is open, then restored from boolAlwaysOnTop at the
        ' end.
        Me.TopMost = False
        ' Palette entries 1 to 10 become OLE color integers joined by single spaces. For example,
        ' red then blue gives "255 16711680", because OLE colors store the blue, green and red
        ' bytes in that order.
        For idx = 1 To 10
            If TempColorTilePal_OleStr = "" Then
                TempColorTilePal_OleStr = CStr(System.Drawing.ColorTranslator.ToOle(ColorColor(idx)))
            Else
                TempColorTilePal_OleStr = TempColorTilePal_OleStr & " " & CStr(System.Drawing.ColorTranslator.ToOle(ColorColor(idx)))
            End If
        Next idx
        ' The labels are upper-cased and joined the same way, in the same order, so each label
        ' lines up with its color.
        For idx = 1 To 10
            If idx = 1 Then
                TempColorTilePal_Label = UCase(ColorText(idx))
            Else
                TempColorTilePal_Label = TempColorTilePal_Label & " " & UCase(ColorText(idx))
            End If
        Next idx
        cColor.LoadColorPicker(LoadColor, TempColorTilePal_OleStr, TempColorTilePal_Label)
        If cColor.OkToChangeColor Then
            If EditTile Then
                ' match the color change on all tiles
                For idx = 0 To 27
                    If cTile(idx).Placed Then
                        If cTile(idx).ButtonColor = cColor.PreviouseColor Then
                            cTile(idx).ButtonColor = cColor.ColorToChangeTo
                            cTile(idx).ACADColor = cColor.FindACAD_Color(cColor.ColorToChangeTo)
                        End If
                    End If
                Next idx
                ' now change the tile that was clicked on
                cTile(intcurrentTile).ButtonColor = cColor.ColorToChangeTo
                cTile(intcurrentTile).ACADColor = cColor.FindACAD_Color(cColor.ColorToChangeTo)
            Else
                picStatusBarColor.BackColor = cColor.ColorToChangeTo
            End If
            ' updates the color selection custom palette
            For idx = 1 To 10
                ColorColor(idx) = cColor.ColorPal_Color(idx)
                ColorText(idx) = cColor.ColorPal_Label(idx)
            Next idx
            typeChanged = True
        End If
        If boolAlwaysOnTop Then
            Me.TopMost = True
        Else
            Me.TopMost = False
        End If
    End Sub
    ' Options Menu
    Private Sub mnuEditColor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuEditColor.Click
        ' Edits the current tile's color, then refreshes the tile property window with the same
        ' newProperty bracket used for the catalog views.
        EditTileColor(cTile(intcurrentTile).ButtonColor, True)
        newProperty = True
        ShowPropertyWindow(False, True)
        PropertyWindowUpdtated(False, True)
        newProperty = False
    End Sub
    Private Sub picStatusBarColor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picStatusBarColor.Click
        ' change the default tile color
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
        Menu_Click("Open")
    End Sub
    ''' <summary>
    ''' Delete removes the selected panel types, with their related 3D symbol and SIF files, through
    ''' the shared comm helper. Return opens the selection only when SelectedListIndex is not
    ''' negative. That field is separate from the list's own SelectedIndex, which
    ''' OpenPanelTypeSelected checks again.
    ''' </summary>
    Private Sub lstTypesList_KeyDown(sender As Object, e As KeyEventArgs) Handles lstTypesList.KeyDown
        Select Case e.KeyCode
            Case Keys.Delete
                _comm.DeletPanelTypeSelected(lstTypesList, strTheProjectPath, strThe3DSym_Dir, strTheSIFFiles_Dir, ".pty")
            Case Keys.Return
                If SelectedListIndex >= 0 Then
                    OpenPanelTypeSelected()
                End If
        End Select
    End Sub
    Private Sub lstTypesList_DoubleClick(sender As Object, e As EventArgs) Handles lstTypesList.DoubleClick
        OpenPanelTypeSelected()
    End Sub
    Private Sub mnuPrintPreview_Click(sender As Object, e As EventArgs) Handles mnuPrintPreview.Click
        DoPrintPreview()
    End Sub
    Private Sub mnuPrint_Click(sender As Object, e As EventArgs) Handles mnuPrint.Click
        DoPrint()
    End Sub
    ''' <summary>
    ''' One handler serves all 16 group tab radio buttons. Each button's Tag holds the index into
    ''' Pages and Tab_Page. The handler runs for the button being checked and for the one being
    ''' unchecked.
    ''' </summary>
    Private Sub TabG_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles GroupRadio16.CheckedChanged, GroupRadio15.CheckedChanged, TabG_14.CheckedChanged, GroupRadio13.CheckedChanged _
                , TabG_12.CheckedChanged, TabG_11.CheckedChanged, TabG_10.CheckedChanged, GroupRadio9.CheckedChanged _
                , TabG_8.CheckedChanged, TabG_7.CheckedChanged, GroupRadio6.CheckedChanged, TabG_5.CheckedChanged _
                , TabG_4.CheckedChanged, TabG_3.CheckedChanged, GroupRadio2.CheckedChanged, GroupRadio1.CheckedChanged
        ' Wait suppresses this handler while the buttons are being changed in code.
        If Wait Then Exit Sub
        Dim idx As Integer
        Dim RB As Windows.Forms.RadioButton
        idx = _comm.ConvertStrToInt(DirectCast(sender, RadioButton).Tag.ToString())
        RB = Pages(idx)
        If RB.Checked Then
            ' The checked button is drawn flat and the others standard, so the active tab stands
            ' out.
            RB.FlatStyle = Windows.Forms.FlatStyle.Flat
        Else
            RB.FlatStyle = Windows.Forms.FlatStyle.Standard
        End If
        RB = Nothing
        Tab_Page(idx).BringToFront()
    End Sub
    Private Sub Timer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer.Tick
        Dim idx As Integer
        Dim s As String
        ' Once the builder is closed, the timer turns itself off and does nothing more.
        If PanelBuilderClosed Then
            Timer.Enabled = False
            Exit Sub
        End If
        s = "ProjectPanel for Ethospace - Panel Builder  ["
        ' The title shows the project name, plus "DEMO MODE" when unregistered, or the edited
        ' panel type's .pty name when registered.
        If Not PMRegistered Then
            Me.Text = s & strTheProjectName & " ] - DEMO MODE"
        Else
            ' add the project name and edited panel type
            Me.Text = s & strTheProjectName & " - " & strPanelTypeName & ".pty]"
        End If
        ' Labels 0 to 2 follow the visibility of the matching inside panels on each tick.
        For idx = 0 To 2
            pnlLabel(idx).Visible = Insidepanel(idx).Visible
        Next idx
        ' During print preview, the form is shown again once the INI file's Print section reports
        ' PrintClosed as "True".
        If PrintPreview Then
            If _comm.INI_Read("Print", "PrintClosed", strPathINI, "") = "True" Then Me.Visible = True
        End If
    End Sub
    ''' <summary>
    ''' Runs the menu action named by the key string. Keys that match no case do nothing.
    ''' </summary>
    Private Sub Menu_Click(ByVal mnuName As String)
        Select Case mnuName
            Case "Open"
                Dim ptyDialog As New OpenFileDialog
                With ptyDialog
                    Dim FileWithoutPath As String
                    .DefaultExt = "pty"
                    .Title = "Open PTY File"
                    .FileName = ""
                    .Filter = "pty files (*.pty)|*.pty|All files (*.*)|*.*"
                    ' Start the dialog in the PTY directory.
                    .InitialDirectory = strTheProjectPath
                    If .ShowDialog = Windows.Forms.DialogResult.OK Then
                        Dim myStream As System.IO.Stream
                        ' make sure filename is a pty file.
                        Dim pos2 As Integer = InStrRev(.FileName, ".pty", -1, CompareMethod.Text)
                        If pos2 <= 0 Then
                            Exit Sub ' selected file is not a .pty file
                        End If
                        If IsFileOpened(.FileName) Then Exit Sub
                        ' The stream is opened only to confirm the file can be read. Loading goes
                        ' through Load_PTY by file name, and the stream is closed afterwards.
                        myStream = .OpenFile()
                        If (Not (myStream Is Nothing)) Then
                            If Load_PTY(.FileName) Then
                                Dim pos1 As Integer
                                pos1 = InStrRev(.FileName, "\")
                                If pos1 > 0 Then
                                    ' Takes the name between the last backslash and the
                                    ' 4-character extension. For "C:\p\ABC.pty", InStrRev gives 5;
                                    ' the 0-based index 5 is "A", and 12 - 5 - 4 = 3 characters
                                    ' give "ABC".
                                    FileWithoutPath = New String(.FileName.ToCharArray(pos1, .FileName.Length - pos1 - 4))
                                    cboTypes.Text = FileWithoutPath
                                End If
                                picturepaneltype()
                            Else
                                ' A failed load resets the remembered list index to 0.
                                SelectedListIndex = 0
                            End If
                            myStream.Close()
                        End If
                    End If
                End With
            Case "PN"
                ' The toggles here (part numbers, tile images, always-on-top, status bar) each
                ' flip a flag and then call the routine that applies it.
                boolViewPartNumber = Not boolViewPartNumber
                ViewPN()
            Case "Graph"
                boolViewImgOnTile = Not boolViewImgOnTile
                ViewImg()
            Case "New"
                ClearFrame()
            Case "OnTop"
                boolAlwaysOnTop = Not boolAlwaysOnTop
                AllWaysOnTop()
            Case "StatusBar"
                boolViewStatusBar = Not boolViewStatusBar
                ViewStatusbar()
            Case "Help"
                _comm.ShowSplash(True, New cPBHEI().PanelBuilderBitmap, "Version: " & pbCADVersion, My.Application.Info.Copyright)
        End Select
    End Sub
End Class
