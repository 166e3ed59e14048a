' Part of a form that builds a panel from a base frame (cPanel(0)), at most two stacked add-on
' frames and up to 28 tiles, all held in shared mDeclare arrays. SetupPanelOptionStructure
' flattens the option codes, descriptions and OLs of visible frames and placed tiles into one
' PanelOptionPreview entry. The stacking-frame handlers check whether an add-on may be placed, add
' it through cPanel(0).Stacking_Add and open the catalog, then roll back with AddOn_Remove if
' mDeclare.Cancel comes back set. AddOn_Remove and ClearFrame undo that state, recomputing heights
' and part numbers, and SetupPanelLevel fills the Tile_Level pixel boundaries that CheckTileLevel
' uses to map a tile's top edge to a level.
Imports PBComm.cPanelBuilder
Imports PBComm.mCatalog
Imports PBComm.cSifDataStructure
Imports PBComm.mDeclare
Imports PBPrint
Imports C1.Win.C1Command
Imports PBComm.mPanelInfo
Imports PBComm.cValidation
Imports System.Resources
Imports PBComm.Enums

Partial Public Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills PanelOptionPreview(m) with one item per visible frame that has option groups and one
    ''' per placed tile that has groups. Frames come first in index order 0 to 2, then tiles 0 to
    ''' 27. Each item holds a part number, side and level, plus three newline-joined strings (OC,
    ''' OD, UL) with one option per line.
    ''' </summary>
    Public Sub SetupPanelOptionStructure(ByVal m As Integer)
        Dim itemIndex As Integer
        Dim groupIndex, optionIndex As Integer

        For panelIndex As Integer = 0 To 2
            If Outsidepanel(panelIndex).Visible Then
                If mDeclare.cPanel(panelIndex).GTable_Counter > 0 Then
                    ' Frame 0 writes to slot 0 and later frames advance the slot first, so if
                    ' frame 0 is skipped, slot 0 stays empty and frame 1 lands in slot 1.
                    If panelIndex > 0 Then itemIndex = itemIndex + 1
                    ' ReDim Preserve grows the outer array and each inner array just enough to
                    ' reach the current slot, keeping earlier previews and items intact.
                    ReDim Preserve mDeclare.PanelOptionPreview(m)
                    ReDim Preserve mDeclare.PanelOptionPreview(m).PN(itemIndex)
                    ReDim Preserve mDeclare.PanelOptionPreview(m).OC(itemIndex)
                    ReDim Preserve mDeclare.PanelOptionPreview(m).OD(itemIndex)
                    ReDim Preserve mDeclare.PanelOptionPreview(m).UL(itemIndex)
                    ReDim Preserve mDeclare.PanelOptionPreview(m).Side(itemIndex)
                    ReDim Preserve mDeclare.PanelOptionPreview(m).IndexLevel(itemIndex)
                    With mDeclare.PanelOptionPreview(m)
                        .PN(itemIndex) = mDeclare.cPanel(panelIndex).PartNumber
                        .Side(itemIndex) = " "
                        ' Frames have a blank side, and their level is panelIndex + 8, so frames
                        ' 0, 1 and 2 get 8, 9 and 10.
                        .IndexLevel(itemIndex) = panelIndex + 8
                        ' Groups and options are 1-based, and FrameON_Level(groupIndex) gives how
                        ' many options that group holds.
                        For groupIndex = 1 To mDeclare.cPanel(panelIndex).GTable_Counter
                            For optionIndex = 1 To mDeclare.cPanel(panelIndex).FrameON_Level(groupIndex)
                                ' Unlike the tile loop, frames skip an option whose code is empty
                                ' and then add nothing to OD or UL either.
                                If mDeclare.cPanel(panelIndex).sifData.ONs(groupIndex, optionIndex) <> "" Then
                                    ' The first value is stored bare and each later one gets a
                                    ' leading newline, so codes A then B give "A" & NewLine & "B".
                                    If .OC(itemIndex) = "" Then
                                        .OC(itemIndex) = mDeclare.cPanel(panelIndex).sifData.ONs(groupIndex, optionIndex)
                                    Else
                                        .OC(itemIndex) &= Environment.NewLine & mDeclare.cPanel(panelIndex).sifData.ONs(groupIndex, optionIndex)
                                    End If
                                    ' The test is on the accumulated string, not on the loop
                                    ' position, so if the first description is empty the next one
                                    ' is stored without a leading newline.
                                    If .OD(itemIndex) = "" Then
                                        .OD(itemIndex) = mDeclare.cPanel(panelIndex).sifData.ODs(groupIndex, optionIndex)
                                    Else
                                        .OD(itemIndex) &= Environment.NewLine & mDeclare.cPanel(panelIndex).sifData.ODs(groupIndex, optionIndex)
                                    End If
                                    If .UL(itemIndex) = "" Then
                                        .UL(itemIndex) = mDeclare.cPanel(panelIndex).sifData.OLs(groupIndex, optionIndex)
                                    Else
                                        .UL(itemIndex) &= Environment.NewLine & mDeclare.cPanel(panelIndex).sifData.OLs(groupIndex, optionIndex)
                                    End If
                                End If
                            Next
                        Next
                    End With
                End If
            End If
        Next

        ' Tile pass: each placed tile with option groups gets its own slot after the frame slots.
        For tileIndex As Integer = 0 To 27
            With mDeclare.cTile(tileIndex)
                If .Placed Then
                    If .GTable_Counter > 0 Then
                        ' Tiles advance the slot before writing, so the first tile goes one past
                        ' the last frame slot; with only frame 0 filled, tiles start at slot 1.
                        itemIndex = itemIndex + 1
                        ReDim Preserve mDeclare.PanelOptionPreview(m)
                        ReDim Preserve mDeclare.PanelOptionPreview(m).PN(itemIndex)
                        ReDim Preserve mDeclare.PanelOptionPreview(m).OC(itemIndex)
                        ReDim Preserve mDeclare.PanelOptionPreview(m).OD(itemIndex)
                        ReDim Preserve mDeclare.PanelOptionPreview(m).UL(itemIndex)
                        ReDim Preserve mDeclare.PanelOptionPreview(m).Side(itemIndex)
                        ReDim Preserve mDeclare.PanelOptionPreview(m).IndexLevel(itemIndex)
                        mDeclare.PanelOptionPreview(m).PN(itemIndex) = .PartNumber
                        ' Side is the tile's PanelLocation converted to text by
                        ' mTile.ConvertTileLocation_Str, and the level is the tile's own Level.
                        mDeclare.PanelOptionPreview(m).Side(itemIndex) = mTile.ConvertTileLocation_Str(.PanelLocation)
                        mDeclare.PanelOptionPreview(m).IndexLevel(itemIndex) = .Level
                        For groupIndex = 1 To .GTable_Counter
                            ' There is no empty-code check here, so every option up to
                            ' TileON_Level(groupIndex) adds a line, empty codes included.
                            For optionIndex = 1 To .TileON_Level(groupIndex)
                                If mDeclare.PanelOptionPreview(m).OC(itemIndex) = "" Then
                                    mDeclare.PanelOptionPreview(m).OC(itemIndex) = .sifData.ONs(groupIndex, optionIndex)
                                Else
                                    mDeclare.PanelOptionPreview(m).OC(itemIndex) &= Environment.NewLine & .sifData.ONs(groupIndex, optionIndex)
                                End If
                                If mDeclare.PanelOptionPreview(m).OD(itemIndex) = "" Then
                                    mDeclare.PanelOptionPreview(m).OD(itemIndex) = .sifData.ODs(groupIndex, optionIndex)
                                Else
                                    mDeclare.PanelOptionPreview(m).OD(itemIndex) &= Environment.NewLine & .sifData.ODs(groupIndex, optionIndex)
                                End If
                                If mDeclare.PanelOptionPreview(m).UL(itemIndex) = "" Then
                                    mDeclare.PanelOptionPreview(m).UL(itemIndex) = .sifData.OLs(groupIndex, optionIndex)
                                Else
                                    mDeclare.PanelOptionPreview(m).UL(itemIndex) &= Environment.NewLine & .sifData.OLs(groupIndex, optionIndex)
                                End If
                            Next
                        Next
                    End If
                End If
            End With
        Next
        ' ItemCount holds the highest slot index rather than a count: frame 0 plus two tiles fill
        ' slots 0 to 2 and give ItemCount 2.
        mDeclare.PanelOptionPreview(m).ItemCount = itemIndex
    End Sub

    Private Sub txtPanelTypeDescription_MouseMove(ByVal sender As Object, ByVal e As MouseEventArgs) Handles txtPanelTypeDescription.MouseMove
        ' Shows the full description text as a tooltip while the pointer moves over the box.
        SetToolTips(sender, txtPanelTypeDescription.Text, "", ToolTipIcon.None)
    End Sub

    Private Sub txtPanelTypeDescription_Leave(ByVal sender As Object, ByVal e As EventArgs) Handles txtPanelTypeDescription.Leave
        ' Clears the tooltip by passing empty text.
        SetToolTips(sender, "", "", ToolTipIcon.None)
    End Sub

    Private Sub cboTypes_MouseMove(ByVal sender As Object, ByVal e As MouseEventArgs) Handles cboTypes.MouseMove
        ' The hint appears only while the name is under 20 characters; at 20 or more, KeyDown
        ' shows the length message instead.
        If cboTypes.Text.Length < 20 Then Status_Text_Icon("Click the combo box to change panel type name.", Nothing)
    End Sub

    Private Sub cboTypes_DropDown(ByVal sender As Object, ByVal e As EventArgs) Handles cboTypes.DropDown
        ' The list is rebuilt on every drop-down as the total height followed by a letter from A
        ' to Z (character codes 65 to 90), so height 46 gives 46A through 46Z. If the total height
        ' does not parse to a positive number, the list stays empty.
        cboTypes.Items.Clear()
        If _comm.ConvertStrToDbl(lblTotalHeight.Text) > 0 Then
            For letterCode As Integer = 65 To 90
                cboTypes.Items.Add(lblTotalHeight.Text & Chr(letterCode))
            Next
        End If
    End Sub

    Private Sub cboTypes_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles cboTypes.KeyPress
        ' Setting Handled to True discards the key whenever cValidation.InvalidKeyChar rejects it.
        e.Handled = PBComm.cValidation.InvalidKeyChar(e)
    End Sub

    Private Sub cboTypes_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles cboTypes.KeyDown
        ' Only warns, on every key press once the text reaches 20 characters; it does not block
        ' input itself.
        If Not (cboTypes.Text.Length < 20) Then Status_Text_Icon("Panel Type name must have no space and no longer than 20 characters", Nothing)
    End Sub

    Private Sub cboTypes_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cboTypes.TextChanged
        ' Mirrors the combo text into strPanelTypeName, which other code reads as the type name.
        If strPanelTypeName <> cboTypes.Text Then strPanelTypeName = cboTypes.Text
    End Sub

    Private Sub txtPanelTypeDescription_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles txtPanelTypeDescription.TextChanged
        ' The description is stored on the base frame cPanel(0), and the property grid is redrawn
        ' so it shows the new value at once.
        mDeclare.cPanel(0).TypeDescription = txtPanelTypeDescription.Text
        PanelPropertyGrid.Refresh()
        PanelPropertyGrid.Update()
    End Sub

    Private Sub pnlType_MouseHover(ByVal sender As Object, ByVal e As EventArgs) Handles pnlType.MouseHover
        ' Hovering over the type panel selects the base frame, index 0.
        selectedPanelIndex = 0
    End Sub

    ''' <summary>
    ''' Shared with the description box: Enter in either control saves, but only when a type name
    ''' has been entered.
    ''' </summary>
    Private Sub cboTypes_KeyUp(ByVal sender As Object, ByVal e As KeyEventArgs) Handles cboTypes.KeyUp, txtPanelTypeDescription.KeyUp
        If e.KeyCode = Keys.Return Then
            If cboTypes.Text <> "" Then SaveFiles()
        End If
    End Sub

    ''' <summary>
    ''' Adds one add-on frame on click. CheckOkPlaceAddOn first recomputes Stack_Ok, then
    ''' Stacking_Add appends a frame with the fixed height PH_16 and type E1112. The new frame's
    ''' index is the updated StackOnCount, so the first add-on is cPanel(1) and the second
    ''' cPanel(2).
    ''' </summary>
    Private Sub Ex_StackingFrame_MouseDown(ByVal sender As Object, ByVal e As MouseEventArgs) Handles StackingFrame.MouseDown
        Try
            CheckOkPlaceAddOn(sender)
            If Stack_Ok Then
                mDeclare.cPanel(0).Stacking_Add(cMIREBEXPanel.PanelHeights.PH_16, cMIREBEXPanel.PanelTypes.E1112)
                Dim addonIndex As Integer = mDeclare.cPanel(0).StackOnCount
                mDeclare.cPanel(addonIndex).Index = addonIndex
                ' The part number is looked up from the new frame's type and its height converted
                ' to text, with "xx" passed as given.
                mDeclare.cPanel(addonIndex).PartNumber = mPanelInfo.FindPartNumber_Panel(mDeclare.cPanel(addonIndex).Type, mPanelInfo.ConvertPanelHeight_PH_STR(mDeclare.cPanel(addonIndex).pHeight), "xx", addonIndex)
                ' Heights, image, part number and counter labels are updated before the catalog
                ' opens.
                Addon_Added(addonIndex)
                cboTypes.Text = lblTotalHeight.Text
                ' RunCatalog is true only for the length of the catalog call; while it is set,
                ' CheckOkPlaceAddOn shows the default cursor.
                mDeclare.RunCatalog = True
                CatalogView_Panel(addonIndex, boolCatalogView, "36", False, False)
                mDeclare.RunCatalog = False
                ' A cancel in the catalog removes the add-on just added, since AddOn_Remove takes
                ' off the top-most frame. Cancel is reset so the next action is not affected.
                If mDeclare.Cancel Then
                    AddOn_Remove()
                    mDeclare.Cancel = False
                End If
            End If
        Catch ex As Exception
            ' Any failure in the sequence is shown with its full exception text instead of being
            ' propagated.
            MsgBox(ex.ToString(), MsgBoxStyle.Information, "error")
        End Try
    End Sub

    Private Sub StackingFrame_MouseLeave(ByVal sender As Object, ByVal e As EventArgs) Handles StackingFrame.MouseLeave
        Status_Text_Icon("", Nothing)
    End Sub

    Private Sub StackingFrame_MouseMove(ByVal sender As Object, ByVal e As MouseEventArgs) Handles StackingFrame.MouseMove
        ' Re-evaluating on every move keeps the cursor and status message in step with the current
        ' panel state.
        CheckOkPlaceAddOn(sender)
    End Sub

    ''' <summary>
    ''' Returns whether an add-on may be placed and leaves in StackOn_Text the message for the
    ''' status bar. Wait blocks everything. After that, the base type or an invisible base can
    ''' refuse, then the height limit (pHeightTotal must be below 232), then the count limit
    ''' (StackOnCount below 2). For example, with two add-ons already placed it returns False with
    ''' the maximum-count message.
    ''' </summary>
    Private Function CheckOkToPlaceAddOn() As Boolean
        If Not mDeclare.Wait Then
            StackOn_Text = ""
            ' These three base types refuse with StackOn_Text left empty.
            If mDeclare.cPanel(0).Type = cMIREBEXPanel.PanelTypes.E1119 Or mDeclare.cPanel(0).Type = cMIREBEXPanel.PanelTypes.E1118 Or mDeclare.cPanel(0).Type = cMIREBEXPanel.PanelTypes.E1116 Then
                Return False
            ElseIf mDeclare.cPanel(0).Type = cMIREBEXPanel.PanelTypes.E_NA Or Not mDeclare.cPanel(0).Visible Then
                Return False
            Else
                StackOn_Text = "Click to place Add-On to the panel."
                ' Height is checked before count, so a frame that hits both limits reports only
                ' the height message.
                If Not (mDeclare.cPanel(0).pHeightTotal < 232) Then
                    StackOn_Text = "The total frame height cannot exceed 118"
                    Return False
                ElseIf Not (mDeclare.cPanel(0).StackOnCount < 2) Then
                    StackOn_Text = "A maximum of 2 stacking frames can attach to a frame"
                    Return False
                Else
                    Return True
                End If
            End If
        Else
            Return False
        End If
    End Function

    Private Sub Addon_Added(ByVal AddonPanelIndex As Integer)
        ' Heights are set first, then the image, the part number and finally the counter labels.
        SetPanelFrameHeights(AddonPanelIndex, mDeclare.cPanel(AddonPanelIndex).pHeight)
        SetExFrameImage(AddonPanelIndex)
        AssignPanelPartnumber(AddonPanelIndex, False)
        SetAddonNumber(False)
    End Sub

    Private Sub SetAddonNumber(Optional ByVal removeAddon As Boolean = False)
        SetAddOnNumberInfo(removeAddon)
    End Sub

    ''' <summary>
    ''' Steps both counter labels by one in the given direction. On removal it shows StackOnCount -
    ''' 1 because AddOn_Remove calls this before decrementing the count, so removing from two
    ''' add-ons shows "(1)".
    ''' </summary>
    Private Sub SetAddOnNumberInfo(Optional ByVal removeAddon As Boolean = False)
        If removeAddon Then
            lblStackingFrameNumber1.Text = CStr(_comm.ConvertStrToInt(lblStackingFrameNumber1.Text) - 1)
            lblNumberOfAddOn.Text = "(" & (mDeclare.cPanel(0).StackOnCount - 1).ToString() & ")"
        Else
            lblStackingFrameNumber1.Text = CStr(_comm.ConvertStrToInt(lblStackingFrameNumber1.Text) + 1)
            lblNumberOfAddOn.Text = "(" & mDeclare.cPanel(0).StackOnCount.ToString() & ")"
        End If
    End Sub

    Private Sub RemoveAllAddOns()
        ' The loop bound is read once at the start. Each AddOn_Remove call removes the top frame
        ' and decrements StackOnCount, so every add-on is removed.
        For addonIndex As Integer = 1 To mDeclare.cPanel(0).StackOnCount
            AddOn_Remove()
        Next
    End Sub

    ''' <summary>
    ''' Removes the top-most add-on, whose index equals StackOnCount, and does nothing when there
    ''' are none. It clears that frame's tiles, hides and resets its controls and data, decrements
    ''' the count, then recomputes heights, part numbers and tile levels.
    ''' </summary>
    Public Sub AddOn_Remove()
        Dim stackCount As Integer = mDeclare.cPanel(0).StackOnCount
        If stackCount = 0 Then Exit Sub
        Dim addOnHeight As Integer

        For tileIndex As Integer = 0 To 27
            If mDeclare.cTile(tileIndex).Placed Then
                ' Only placed tiles whose StackOnLevel equals the frame being removed are cleared;
                ' tiles on other levels stay.
                If mDeclare.cTile(tileIndex).StackOnLevel = stackCount Then mTile.ClearTile(tileIndex)
            End If
        Next

        SetAddOnNumberInfo(True)
        StackingFrame.Image = My.Resources.StackingFramea
        ' pnlType shrinks by the removed frame's height and its top moves down by the same amount,
        ' so its bottom edge stays where it was.
        pnlType.Height = pnlType.Height - Insidepanel(stackCount).Height
        pnlType.Top = pnlType.Top + Insidepanel(stackCount).Height
        Outsidepanel(stackCount).Visible = False
        Insidepanel(stackCount).Visible = False
        mDeclare.cPanel(stackCount).pHeight = cMIREBEXPanel.PanelHeights.PH_0
        mDeclare.cPanel(stackCount).PartNumber = ""
        mDeclare.cPanel(stackCount).Visible = False
        pnlLabel(stackCount).Visible = mDeclare.cPanel(stackCount).Visible
        mDeclare.cPanel(stackCount).Type = cMIREBEXPanel.PanelTypes.E_NA
        Outsidepanel(stackCount).BackgroundImage = My.Resources.PanelFrame
        Insidepanel(stackCount).BackgroundImage = Outsidepanel(stackCount).BackgroundImage
        ' stackCount is above zero here because of the early exit, so the count drops by one.
        If stackCount > 0 Then mDeclare.cPanel(0).StackOnCount = stackCount - 1

        ' Sums pHeightSTR of frames 1 to stackCount into lblAddOnHeight, keeping the running total
        ' in addOnHeight. This is skipped while the label is empty and gives "0" when no add-ons
        ' remain; TotalStackHeight replaces the value below in any case.
        For levelIndex As Integer = 1 To stackCount
            If lblAddOnHeight.Text <> "" Then
                If mDeclare.cPanel(0).StackOnCount > 0 Then
                    lblAddOnHeight.Text = CStr(addOnHeight + _comm.ConvertStrToInt(mDeclare.cPanel(levelIndex).pHeightSTR))
                    addOnHeight = _comm.ConvertStrToInt(lblAddOnHeight.Text)
                Else
                    lblAddOnHeight.Text = "0"
                End If
            End If
        Next

        ' Reassigns part numbers for the base and for each remaining add-on, 0 to the new
        ' StackOnCount.
        For panelIndex As Integer = 0 To mDeclare.cPanel(0).StackOnCount
            AssignPanelPartnumber(panelIndex, False)
        Next

        lblAddOnHeight.Text = mDeclare.cPanel(0).TotalStackHeight()
        lblTotalHeight.Text = CStr(_comm.ConvertStrToInt(lblAddOnHeight.Text) + _comm.ConvertStrToInt(lblBaseHeight.Text))
        ' pHeightTotal is stored as twice the displayed total; for example, a base of 46 plus an
        ' add-on of 16 gives 62, stored as 124.
        mDeclare.cPanel(0).pHeightTotal = CType(2 * _comm.ConvertStrToInt(lblTotalHeight.Text), cMIREBEXPanel.PanelHeights)
        cboTypes.Text = lblTotalHeight.Text
        ' panelTop is pnlType's offset within the form, built from the nested panel tops.
        ' SetupPanelLevel needs it refreshed after pnlType moves.
        panelTop = pnlDesign.Top + pnlGroup.Top + pnlType.Top
        SetupPanelLevel()
        pnlDesign.Refresh()
    End Sub

    ''' <summary>
    ''' Sets Stack_Ok along with matching feedback: a red icon and custom cursor 6 when placement is
    ''' blocked, and a green icon with the hand cursor when it is allowed. While the catalog runs,
    ''' the cursor is the default in both cases. sender is cast to Control, so only controls may
    ''' raise this.
    ''' </summary>
    Private Sub CheckOkPlaceAddOn(ByVal sender As Object)
        Stack_Ok = CheckOkToPlaceAddOn()
        If Not Stack_Ok Then
            If mDeclare.RunCatalog Then
                DirectCast(sender, Control).Cursor = Cursors.Default
            Else
                DirectCast(sender, Control).Cursor = cCursors.customCursors(6)
            End If
            Status_Text_Icon(StackOn_Text, My.Resources.Button_Red)
        Else
            If mDeclare.RunCatalog Then
                DirectCast(sender, Control).Cursor = Cursors.Default
            Else
                DirectCast(sender, Control).Cursor = Cursors.Hand
            End If
            Status_Text_Icon(StackOn_Text, My.Resources.Button_Green)
        End If
    End Sub

    ''' <summary>
    ''' With CatalogView off, it only marks the frame's options incomplete. Otherwise it reads the
    ''' catalog either for the base frame's top cap (skipped when TopCap is "N") or for
    ''' cPanel(index)'s part number, then shows the Complete or Incomplete image.
    ''' UpdateFrameProperty runs at the end on every path.
    ''' </summary>
    Private Sub CatalogView_Panel(ByVal index As Integer, Optional ByVal CatalogView As Boolean = True, Optional ByVal pW As String = "36", Optional ByVal edition As Boolean = False, Optional ByVal TopCap As Boolean = False)
        If CatalogView Then
            If TopCap Then
                If mDeclare.cPanel(0).TopCap <> "N" Then
                    mReadCatalog.GetCatalogReader(index, mDeclare.cPanel(0).TopCapPartnumber, pW, True, edition, TopCap)
                    ' If the catalog left no top-trim options chosen, the top trim is flagged
                    ' incomplete.
                    If mDeclare.cPanel(0).TopTrimON_Counter = 0 Then mTile.IncompleteOptions(index, True, True)
                End If
                ' EditTopcap is reset even when no top cap was read.
                mDeclare.EditTopcap = False
                If mDeclare.cPanel(index).TopTrimOptionComplete Then
                    picTopTrimOption.Image = My.Resources.Complete
                Else
                    picTopTrimOption.Image = My.Resources.Incomplete
                End If
            Else
                mReadCatalog.GetCatalogReader(index, mDeclare.cPanel(index).PartNumber, pW, True, edition, TopCap)
                If mDeclare.cPanel(index).FrameON_Counter = 0 Then mTile.IncompleteOptions(index, True, False)
                If mDeclare.cPanel(index).Complete Then
                    outsidePic(index).Image = My.Resources.Complete
                Else
                    outsidePic(index).Image = My.Resources.Incomplete
                End If
            End If
        Else
            mTile.IncompleteOptions(index, True, False)
        End If
        UpdateFrameProperty(index, TopCap)
    End Sub

    Private Sub ClearTileLevel()
        ' Zeroes all 15 boundaries; SetupPanelLevel sets them again, and for E1116 only levels 0
        ' to 2, so the rest stay 0.
        mDeclare.Tile_Level14 = 0
        mDeclare.Tile_Level13 = 0
        mDeclare.Tile_Level12 = 0
        mDeclare.Tile_Level11 = 0
        mDeclare.Tile_Level10 = 0
        mDeclare.Tile_Level9 = 0
        mDeclare.Tile_Level8 = 0
        mDeclare.Tile_Level7 = 0
        mDeclare.Tile_Level6 = 0
        mDeclare.Tile_Level5 = 0
        mDeclare.Tile_Level4 = 0
        mDeclare.Tile_Level3 = 0
        mDeclare.Tile_Level2 = 0
        mDeclare.Tile_Level1 = 0
        mDeclare.Tile_Level0 = 0
    End Sub

    ''' <summary>
    ''' Maps a tile's top edge in pixels to a level from 1 to 14. Level n covers Tile_Level(n) - 3
    ''' up to but not including Tile_Level(n-1), and bands are tested from level 1 upward with the
    ''' first match winning. With Level0 = 400, Level1 = 384 and Level2 = 368, a top of 382 falls in
    ''' both the level 1 and level 2 bands and returns 1, while 380 returns 2. It returns 0 when
    ''' nothing matches, for example at or below Tile_Level0. When higher boundaries are zero, level
    ''' 3's band reaches from -3 up to Tile_Level2.
    ''' </summary>
    Public Function CheckTileLevel(ByVal tileTop As Integer) As Short
        If tileTop >= mDeclare.Tile_Level1 - 3 And tileTop < mDeclare.Tile_Level0 Then
            Return 1
        ElseIf tileTop >= mDeclare.Tile_Level2 - 3 And tileTop < mDeclare.Tile_Level1 Then
            Return 2
        ElseIf tileTop >= mDeclare.Tile_Level3 - 3 And tileTop < mDeclare.Tile_Level2 Then
            Return 3
        ElseIf tileTop >= mDeclare.Tile_Level4 - 3 And tileTop < mDeclare.Tile_Level3 Then
            Return 4
        ElseIf tileTop >= mDeclare.Tile_Level5 - 3 And tileTop < mDeclare.Tile_Level4 Then
            Return 5
        ElseIf tileTop >= mDeclare.Tile_Level6 - 3 And tileTop < mDeclare.Tile_Level5 Then
            Return 6
        ElseIf tileTop >= mDeclare.Tile_Level7 - 3 And tileTop < mDeclare.Tile_Level6 Then
            Return 7
        ElseIf tileTop >= mDeclare.Tile_Level8 - 3 And tileTop < mDeclare.Tile_Level7 Then
            Return 8
        ElseIf tileTop >= mDeclare.Tile_Level9 - 3 And tileTop < mDeclare.Tile_Level8 Then
            Return 9
        ElseIf tileTop >= mDeclare.Tile_Level10 - 3 And tileTop < mDeclare.Tile_Level9 Then
            Return 10
        ElseIf tileTop >= mDeclare.Tile_Level11 - 3 And tileTop < mDeclare.Tile_Level10 Then
            Return 11
        ElseIf tileTop >= mDeclare.Tile_Level12 - 3 And tileTop < mDeclare.Tile_Level11 Then
            Return 12
        ElseIf tileTop >= mDeclare.Tile_Level13 - 3 And tileTop < mDeclare.Tile_Level12 Then
            Return 13
        ElseIf tileTop >= mDeclare.Tile_Level14 - 3 And tileTop < mDeclare.Tile_Level13 Then
            Return 14
        Else
            Return 0
        End If
    End Function

    ''' <summary>
    ''' Builds boundaries upward from the base frame's bottom in form coordinates, 16 pixels per
    ''' level. A bottom of 500 gives 484, 468 and so on down to 276 for level 14. E1116 gets only
    ''' levels 1 and 2, with level 2 24 pixels above level 1.
    ''' </summary>
    Private Sub SetupPanelLevel()
        ClearTileLevel()
        ' Depends on panelTop already matching pnlType's current position.
        mDeclare.Tile_Level0 = Outsidepanel(0).Bottom + panelTop
        If mDeclare.cPanel(0).Type = cMIREBEXPanel.PanelTypes.E1116 Then
            mDeclare.Tile_Level1 = mDeclare.Tile_Level0 - 16
            mDeclare.Tile_Level2 = mDeclare.Tile_Level1 - 24
        Else
            mDeclare.Tile_Level1 = mDeclare.Tile_Level0 - 16
            mDeclare.Tile_Level2 = mDeclare.Tile_Level1 - 16
            mDeclare.Tile_Level3 = mDeclare.Tile_Level2 - 16
            mDeclare.Tile_Level4 = mDeclare.Tile_Level3 - 16
            mDeclare.Tile_Level5 = mDeclare.Tile_Level4 - 16
            mDeclare.Tile_Level6 = mDeclare.Tile_Level5 - 16
            mDeclare.Tile_Level7 = mDeclare.Tile_Level6 - 16
            mDeclare.Tile_Level8 = mDeclare.Tile_Level7 - 16
            mDeclare.Tile_Level9 = mDeclare.Tile_Level8 - 16
            mDeclare.Tile_Level10 = mDeclare.Tile_Level9 - 16
            mDeclare.Tile_Level11 = mDeclare.Tile_Level10 - 16
            mDeclare.Tile_Level12 = mDeclare.Tile_Level11 - 16
            mDeclare.Tile_Level13 = mDeclare.Tile_Level12 - 16
            mDeclare.Tile_Level14 = mDeclare.Tile_Level13 - 16
        End If
    End Sub

    Private Sub ClearAllTiles()
        ' Clears all 28 tiles and sets the form as each tile's Parent again.
        For tileIndex As Short = 0 To 27
            mTile.ClearTile(tileIndex)
            mDeclare.cTile(tileIndex).Parent = Me
        Next
    End Sub

    Private Sub ClearExFrameImage()
        ' Resets every frame picture in the palette to its default resource image.
        BareFrame30.Image = My.Resources.bareFrame30
        BareFrame38.Image = My.Resources.bareFrame38
        BareFrame46.Image = My.Resources.bareFrame46
        BareFrame54.Image = My.Resources.bareFrame54
        BareFrame62.Image = My.Resources.bareFrame62
        BareFrame70.Image = My.Resources.bareFrame70
        BareFrame86.Image = My.Resources.bareFrame86
        Frame30.Image = My.Resources.Frame30
        Frame38.Image = My.Resources.Frame38
        Frame46.Image = My.Resources.Frame46
        Frame54.Image = My.Resources.Frame54
        Frame62.Image = My.Resources.Frame62
        Frame70.Image = My.Resources.Frame70
        Frame86.Image = My.Resources.Frame86
        frameGrooved30.Image = My.Resources.GroovedFrame30
        frameGrooved38.Image = My.Resources.GroovedFrame38
        frameGrooved46.Image = My.Resources.GroovedFrame46
        frameGrooved54.Image = My.Resources.GroovedFrame54
        frameGrooved62.Image = My.Resources.GroovedFrame62
        frameGrooved70.Image = My.Resources.GroovedFrame70
        frameGrooved86.Image = My.Resources.GroovedFrame86
        frameTrans38.Image = My.Resources.FrameTrans38
        StackingFrame.Image = My.Resources.StackingFrame
        Sliding_DoorF62.Image = My.Resources.SlidingDoorF62
        Sliding_DoorF70.Image = My.Resources.SlidingDoorF70
        Sliding_Door62.Image = My.Resources.SlidingDoor62
        Sliding_Door70.Image = My.Resources.SlidingDoor70
        DoorFrame.Image = My.Resources.Door
    End Sub

    ''' <summary>
    ''' Only acts when frame is True. It clears option data for all three frames and for the base
    ''' frame's top trim, and marks each of them incomplete both in mTile and on the form.
    ''' </summary>
    Private Sub ClearFrameOptions(Optional ByVal toptrim As Boolean = True, Optional ByVal frame As Boolean = True)
        If frame Then
            For panelIndex As Integer = 0 To 2
                With mDeclare.cPanel(panelIndex)
                    ' sifData and FrameON_Level become Nothing, and GTable_Counter set to 0 keeps
                    ' loops such as those in SetupPanelOptionStructure from indexing them.
                    .sifData = Nothing
                    .FrameON_Counter = 0
                    .GTable_Counter = 0
                    .FrameON_Level = Nothing
                    .FrameOptions = ""
                    .FrameOptionDescriptions = ""
                    .Complete = False
                End With
                mTile.IncompleteOptions(panelIndex, True, False)
                outsidePic(panelIndex).Image = My.Resources.Incomplete
            Next
            With mDeclare.cPanel(0)
                .TopTrimOptionComplete = False
                .TopTrimON_Counter = 0
                .TopTrim_Gtable_Counter = 0
                .TopTrimON_Level = Nothing
                .TopTrimOptions = ""
                .TopTrimOptiondescriptions = ""
                .TopTrimOptionComplete = False
            End With
            mTile.IncompleteOptions(0, True, True)
            picTopTrimOption.Image = My.Resources.Incomplete
        End If
    End Sub

    ''' <summary>
    ''' Resets the form to an empty panel. RemoveAllAddOns must run while StackOnCount still holds
    ''' the real count, before the loop below zeroes it. Labels, the type name and the tab selection
    ''' are reset last.
    ''' </summary>
    Private Sub ClearFrame()
        ClearAllTiles()
        ClearFrameOptions(True, True)
        RemoveAllAddOns()
        ClearExFrameImage()
        pnlTopCap.Visible = False
        ' Stack_Ok is taken from the base type as it stands before reset; only E1118 and E1119
        ' make it False here.
        If Not (mDeclare.cPanel(0).Type = cMIREBEXPanel.PanelTypes.E1118) And Not (mDeclare.cPanel(0).Type = cMIREBEXPanel.PanelTypes.E1119) Then
            Stack_Ok = True
        Else
            Stack_Ok = False
        End If
        FileOpened = Nothing
        For panelIndex As Integer = 0 To 2
            With mDeclare.cPanel(panelIndex)
                .Visible = False
                .StackOnCount = 0
                Outsidepanel(panelIndex).BackgroundImage = My.Resources.PanelFrame
                Insidepanel(panelIndex).BackgroundImage = Outsidepanel(panelIndex).BackgroundImage
            End With
        Next
        ' "N" is the value that makes CatalogView_Panel skip the top-cap catalog read.
        mDeclare.cPanel(0).TopCap = "N"
        mDeclare.bmpPanelType = Nothing
        mDeclare.strsifTag3 = ""
        txtPanelTypeDescription.Text = ""
        cboTypes.Text = ""
        pnlType.Visible = False
        pnlDesign.Refresh()
        lblFrameType.Text = ""
        lblTotalHeight.Text = ""
        lblBaseHeight.Text = ""
        lblAddOnHeight.Text = ""
        pnlFrameOptions.Visible = False
        ' The cleared panel is a new, unchanged type: closing does not ask to save it.
        typeChanged = False
        ' Returns the docking control to the panel types tab.
        C1DockingTab.SelectedTab = c1dtpPanelTypes
        clearPowerOptionLable()
    End Sub

End Class
