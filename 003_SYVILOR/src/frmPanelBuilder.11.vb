' Handles mouse and menu events for the panel builder form's palette tiles and panel overview
' controls. One MouseMove handler and one MouseUp handler are shared by every palette PictureBox
' and pass work to TileMouseMove and TileMouseUp while Dragging is set. Per-type MouseDown
' handlers start a drag by passing the sender's Tag, converted to an integer, and a
' CanvasTile.TileTypes value to newTile_MouseDown. RunCatalog is a form-wide guard: the MouseMove
' and MouseDown handlers do nothing while it is True, and the screen menu handlers set it True
' only around CatalogView_Panel. Hover handlers record selectedPanelIndex, which the later menu
' handlers then read as the panel to edit.
Imports System.Math
Imports PBComm
Imports SYVILOR.mDeclare
Imports SYVILOR.mTileInfo
Imports SYVILOR.mPanelInfo

Partial Public Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shared MouseMove for all palette tiles. The sender is never read, so a drag always acts on
    ''' the tile held in mTileInfo.IntcurrentTile, not on the PictureBox under the mouse.
    ''' </summary>
    Private Sub Ex_TackableHr_U_22_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_Open_L_19.MouseMove, Ex_Open_U_22.MouseMove, Ex_Open_U_33.MouseMove, Ex_WindowCustom_U_33.MouseMove, Ex_WindowCustom_U_22.MouseMove, Ex_Window_U_33.MouseMove, Ex_Window_U_22.MouseMove, Ex_FabricPowerData_L_30.MouseMove, Ex_FabricPowerData_L_19.MouseMove, Ex_FabricPowerData_L_11.MouseMove, Ex_PaintedPowerData_L_30.MouseMove, Ex_PaintedPowerData_L_19.MouseMove, Ex_PaintedPowerData_L_11.MouseMove, Ex_FabricRPowerData_L_30.MouseMove, Ex_FabricRPowerData_L_19.MouseMove, Ex_FabricRPowerData_L_11.MouseMove, Ex_FabricRPowerData_U_11.MouseMove, Ex_FabricPowerData_U_11.MouseMove, Ex_PaintedPowerData_Credenza_L_30.MouseMove, Ex_FabricHrPowerData_Credenza_L_30.MouseMove, Ex_FabricPowerData_Credenza_L_30.MouseMove, Ex_FabOffModule_U_11.MouseMove, Ex_PaintedOffModule_U_11.MouseMove, Ex_FabROffModule_U_11.MouseMove, Ex_Tackable_FH_63.MouseMove, Ex_Tackable_FH_52.MouseMove, Ex_Tackable_FH_41.MouseMove, Ex_Tackable_FH_37.MouseMove, Ex_Tackable_FH_48.MouseMove, Ex_TackableFabric_Flr_L_35.MouseMove, Ex_TackableFabric_Flr_L_24.MouseMove, Ex_TackableFabric_Flr_FH_46.MouseMove, Ex_TackableFabric_Flr_FH_68.MouseMove, Ex_TackableFabric_Flr_FH_57.MouseMove, Ex_TackableFabric_Flr_FH_53.MouseMove, Ex_TackableFabric_Flr_FH_42.MouseMove, Ex_Tackable_L_30.MouseMove, Ex_Tackable_L_19.MouseMove, Ex_Tackable_L_11.MouseMove, Ex_Tackable_U_33.MouseMove, Ex_Tackable_U_22.MouseMove, Ex_Tackable_U_18.MouseMove, Ex_Tackable_U_7.MouseMove, Ex_Tackable_U_11.MouseMove, Ex_Debossed_L_30.MouseMove, Ex_Debossed_L_19.MouseMove, Ex_Debossed_L_11.MouseMove, Ex_Debossed_U_33.MouseMove, Ex_Debossed_U_22.MouseMove, Ex_Debossed_U_18.MouseMove, Ex_Debossed_U_11.MouseMove, Ex_Painted_L_30.MouseMove, Ex_Painted_L_19.MouseMove, Ex_Painted_L_11.MouseMove, Ex_Painted_U_33.MouseMove, Ex_Painted_U_22.MouseMove, Ex_Painted_U_18.MouseMove, Ex_Painted_U_7.MouseMove, Ex_Painted_U_11.MouseMove, Ex_Rail_7.MouseMove, Ex_Rail_11.MouseMove, Ex_MonitorArmKit_11.MouseMove, Ex_MonitorArm_11.MouseMove, Ex_Veneer_FH_41.MouseMove, Ex_Veneer_FH_37.MouseMove, Ex_Veneer_Flr_FH_42.MouseMove, Ex_Veneer_Flr_FH_35.MouseMove, Ex_Veneer_Flr_FH_24.MouseMove, Ex_Veneer_Flr_FH_46.MouseMove, Ex_Veneer_L_30.MouseMove, Ex_Veneer_L_19.MouseMove, Ex_Veneer_L_11.MouseMove, Ex_Veneer_U_33.MouseMove, Ex_Veneer_U_22.MouseMove, Ex_Veneer_U_18.MouseMove, Ex_Veneer_U_7.MouseMove, Ex_Veneer_U_11.MouseMove, Ex_Laminate_FH_41.MouseMove, Ex_Laminate_FH_37.MouseMove, Ex_Laminate_Flr_FH_24.MouseMove, Ex_Laminate_Flr_FH_42.MouseMove, Ex_Laminate_Flr_FH_35.MouseMove, Ex_Laminate_Flr_FH_46.MouseMove, Ex_Laminate_L_30.MouseMove, Ex_Laminate_L_19.MouseMove, Ex_Laminate_L_11.MouseMove, Ex_Laminate_U_33.MouseMove, Ex_Laminate_U_22.MouseMove, Ex_Laminate_U_18.MouseMove, Ex_Laminate_U_7.MouseMove, Ex_Laminate_U_11.MouseMove, Ex_VeneerMatchedSet_63.MouseMove, Ex_VeneerMatchedSet_52.MouseMove, Ex_VeneerMatchedSet_41.MouseMove, Ex_Markboard_U_18.MouseMove, Ex_TackableHr_FH_41.MouseMove, Ex_TackableHr_FH_37.MouseMove, Ex_TackableHr_Flr_FH_42.MouseMove, Ex_TackableHr_Flr_L_35.MouseMove, Ex_TackableHr_Flr_L_24.MouseMove, Ex_TackableHr_Flr_FH_46.MouseMove, Ex_TackableHr_L_30.MouseMove, Ex_TackableHr_L_19.MouseMove, Ex_TackableHr_L_11.MouseMove, Ex_TackableHr_U_33.MouseMove, Ex_TackableHr_U_22.MouseMove, Ex_TackableHr_U_18.MouseMove, Ex_TackableHr_U_7.MouseMove, Ex_TackableHr_U_11.MouseMove, Ex_Markboard_U_22.MouseMove, Ex_Markboard_U_33.MouseMove, Ex_Markboard_U_11.MouseMove
        ' RunCatalog is tested before Dragging, so while a catalog refresh runs no TileMouseMove
        ' call happens even if a drag is in progress, and the cursor is forced back to the
        ' default.
        If Not RunCatalog Then
            If Dragging Then
                ' Moves the tile being dragged; the index is whatever the last drag start stored
                ' in IntcurrentTile.
                TileMouseMove(mTileInfo.IntcurrentTile)
            Else
                ' When not dragging, hovering over a palette tile shows the custom cursor at index
                ' 1 of cCursors.customCursors, marking the tile as draggable.
                Me.Cursor = cCursors.customCursors(1)
            End If
        Else
            Me.Cursor = Cursors.Default
        End If
    End Sub

    ''' <summary>
    ''' Shared MouseUp for the same palette tiles. Unlike MouseMove it does not check RunCatalog, so
    ''' a drag that is in progress always reaches TileMouseUp and ends there.
    ''' </summary>
    Private Sub Ex_TackableHr_U_22_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_Open_L_19.MouseUp, Ex_Open_U_22.MouseUp, Ex_Open_U_33.MouseUp, Ex_WindowCustom_U_33.MouseUp, Ex_WindowCustom_U_22.MouseUp, Ex_Window_U_33.MouseUp, Ex_Window_U_22.MouseUp, Ex_FabricPowerData_L_30.MouseUp, Ex_FabricPowerData_L_19.MouseUp, Ex_FabricPowerData_L_11.MouseUp, Ex_PaintedPowerData_L_30.MouseUp, Ex_PaintedPowerData_L_19.MouseUp, Ex_PaintedPowerData_L_11.MouseUp, Ex_FabricRPowerData_L_30.MouseUp, Ex_FabricRPowerData_L_19.MouseUp, Ex_FabricRPowerData_L_11.MouseUp, Ex_FabricRPowerData_U_11.MouseUp, Ex_FabricPowerData_U_11.MouseUp, Ex_PaintedPowerData_Credenza_L_30.MouseUp, Ex_FabricHrPowerData_Credenza_L_30.MouseUp, Ex_FabricPowerData_Credenza_L_30.MouseUp, Ex_FabOffModule_U_11.MouseUp, Ex_PaintedOffModule_U_11.MouseUp, Ex_FabROffModule_U_11.MouseUp, Ex_Tackable_FH_63.MouseUp, Ex_Tackable_FH_52.MouseUp, Ex_Tackable_FH_41.MouseUp, Ex_Tackable_FH_37.MouseUp, Ex_Tackable_FH_48.MouseUp, Ex_TackableFabric_Flr_L_35.MouseUp, Ex_TackableFabric_Flr_L_24.MouseUp, Ex_TackableFabric_Flr_FH_46.MouseUp, Ex_TackableFabric_Flr_FH_68.MouseUp, Ex_TackableFabric_Flr_FH_57.MouseUp, Ex_TackableFabric_Flr_FH_53.MouseUp, Ex_TackableFabric_Flr_FH_42.MouseUp, Ex_Tackable_L_30.MouseUp, Ex_Tackable_L_19.MouseUp, Ex_Tackable_L_11.MouseUp, Ex_Tackable_U_33.MouseUp, Ex_Tackable_U_22.MouseUp, Ex_Tackable_U_18.MouseUp, Ex_Tackable_U_7.MouseUp, Ex_Tackable_U_11.MouseUp, Ex_Debossed_L_30.MouseUp, Ex_Debossed_L_19.MouseUp, Ex_Debossed_L_11.MouseUp, Ex_Debossed_U_33.MouseUp, Ex_Debossed_U_22.MouseUp, Ex_Debossed_U_18.MouseUp, Ex_Debossed_U_11.MouseUp, Ex_Painted_L_30.MouseUp, Ex_Painted_L_19.MouseUp, Ex_Painted_L_11.MouseUp, Ex_Painted_U_33.MouseUp, Ex_Painted_U_22.MouseUp, Ex_Painted_U_18.MouseUp, Ex_Painted_U_7.MouseUp, Ex_Painted_U_11.MouseUp, Ex_Rail_7.MouseUp, Ex_Rail_11.MouseUp, Ex_MonitorArmKit_11.MouseUp, Ex_MonitorArm_11.MouseUp, Ex_Veneer_FH_41.MouseUp, Ex_Veneer_FH_37.MouseUp, Ex_Veneer_Flr_FH_42.MouseUp, Ex_Veneer_Flr_FH_35.MouseUp, Ex_Veneer_Flr_FH_24.MouseUp, Ex_Veneer_Flr_FH_46.MouseUp, Ex_Veneer_L_30.MouseUp, Ex_Veneer_L_19.MouseUp, Ex_Veneer_L_11.MouseUp, Ex_Veneer_U_33.MouseUp, Ex_Veneer_U_22.MouseUp, Ex_Veneer_U_18.MouseUp, Ex_Veneer_U_7.MouseUp, Ex_Veneer_U_11.MouseUp, Ex_Laminate_FH_41.MouseUp, Ex_Laminate_FH_37.MouseUp, Ex_Laminate_Flr_FH_24.MouseUp, Ex_Laminate_Flr_FH_42.MouseUp, Ex_Laminate_Flr_FH_35.MouseUp, Ex_Laminate_Flr_FH_46.MouseUp, Ex_Laminate_L_30.MouseUp, Ex_Laminate_L_19.MouseUp, Ex_Laminate_L_11.MouseUp, Ex_Laminate_U_33.MouseUp, Ex_Laminate_U_22.MouseUp, Ex_Laminate_U_18.MouseUp, Ex_Laminate_U_7.MouseUp, Ex_Laminate_U_11.MouseUp, Ex_VeneerMatchedSet_63.MouseUp, Ex_VeneerMatchedSet_52.MouseUp, Ex_VeneerMatchedSet_41.MouseUp, Ex_Markboard_U_18.MouseUp, Ex_TackableHr_FH_41.MouseUp, Ex_TackableHr_FH_37.MouseUp, Ex_TackableHr_Flr_FH_42.MouseUp, Ex_TackableHr_Flr_L_35.MouseUp, Ex_TackableHr_Flr_L_24.MouseUp, Ex_TackableHr_Flr_FH_46.MouseUp, Ex_TackableHr_L_30.MouseUp, Ex_TackableHr_L_19.MouseUp, Ex_TackableHr_L_11.MouseUp, Ex_TackableHr_U_33.MouseUp, Ex_TackableHr_U_22.MouseUp, Ex_TackableHr_U_18.MouseUp, Ex_TackableHr_U_7.MouseUp, Ex_TackableHr_U_11.MouseUp, Ex_Markboard_U_22.MouseUp, Ex_Markboard_U_33.MouseUp, Ex_Markboard_U_11.MouseUp
        If Dragging Then
            ' Ends the drag for the current tile; the False argument is fixed for every palette
            ' tile handled here.
            TileMouseUp(mTileInfo.IntcurrentTile, False)
        End If
    End Sub

    ''' <summary>
    ''' Each MouseDown handler below follows the same pattern: only a left click outside catalog
    ''' mode starts a drag. The PictureBox Tag must be set, because Tag.ToString is called on it
    ''' directly, and its integer value tells apart tiles that share one TileTypes value.
    ''' </summary>
    Private Sub Ex_FabOffModule_U_11_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_FabOffModule_U_11.MouseDown
        If e.Button = MouseButtons.Left And Not RunCatalog Then
            newTile_MouseDown(cmm.ConvertStrToInt(CType(sender, PictureBox).Tag.ToString), e, CanvasTile.TileTypes.OffModule_Fabric)
        End If
    End Sub

    ''' <summary>
    ''' Painted off-module tile; it differs from the fabric handler above only in the TileTypes
    ''' value passed.
    ''' </summary>
    Private Sub Ex_PaintedOffModule_U_11_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_PaintedOffModule_U_11.MouseDown
        If e.Button = MouseButtons.Left And Not RunCatalog Then
            newTile_MouseDown(cmm.ConvertStrToInt(CType(sender, PictureBox).Tag.ToString), e, CanvasTile.TileTypes.OffModule_Painted)
        End If
    End Sub

    ''' <summary>
    ''' Despite its name, this handles only Ex_FabROffModule_U_11 and starts an OffModule_FabricR
    ''' drag.
    ''' </summary>
    Private Sub PictureBox29_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_FabROffModule_U_11.MouseDown
        If e.Button = MouseButtons.Left And Not RunCatalog Then
            newTile_MouseDown(cmm.ConvertStrToInt(CType(sender, PictureBox).Tag.ToString), e, CanvasTile.TileTypes.OffModule_FabricR)
        End If
    End Sub

    ''' <summary>
    ''' Both rail tiles map to the single Rail type, so only their Tags tell newTile_MouseDown which
    ''' rail was picked.
    ''' </summary>
    Private Sub Ex_Rail_7_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_Rail_7.MouseDown, Ex_Rail_11.MouseDown
        If e.Button = MouseButtons.Left And Not RunCatalog Then
            newTile_MouseDown(cmm.ConvertStrToInt(CType(sender, PictureBox).Tag.ToString), e, CanvasTile.TileTypes.Rail)
        End If
    End Sub

    ''' <summary>
    ''' Monitor arm kit tile; it is kept separate from the plain monitor arm below by its TileTypes
    ''' value.
    ''' </summary>
    Private Sub Ex_MonitorArmKit_11_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_MonitorArmKit_11.MouseDown
        If e.Button = MouseButtons.Left And Not RunCatalog Then
            newTile_MouseDown(cmm.ConvertStrToInt(CType(sender, PictureBox).Tag.ToString), e, CanvasTile.TileTypes.Monitor_Arm_Kit)
        End If
    End Sub

    ''' <summary>
    ''' Starts a Monitor_Arm drag from the single monitor arm palette tile.
    ''' </summary>
    Private Sub Ex_MonitorArm_11_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_MonitorArm_11.MouseDown
        If e.Button = MouseButtons.Left And Not RunCatalog Then
            newTile_MouseDown(cmm.ConvertStrToInt(CType(sender, PictureBox).Tag.ToString), e, CanvasTile.TileTypes.Monitor_Arm)
        End If
    End Sub

    ''' <summary>
    ''' The 63, 52 and 41 matched-set tiles share Veneer_Matched_Set and are told apart only by Tag.
    ''' </summary>
    Private Sub Ex_VeneerMatchedSet_41_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_VeneerMatchedSet_63.MouseDown, Ex_VeneerMatchedSet_52.MouseDown, Ex_VeneerMatchedSet_41.MouseDown
        If e.Button = MouseButtons.Left And Not RunCatalog Then
            newTile_MouseDown(cmm.ConvertStrToInt(CType(sender, PictureBox).Tag.ToString), e, CanvasTile.TileTypes.Veneer_Matched_Set)
        End If
    End Sub
    ''' <summary>
    ''' Has no Handles clause, so it runs only for controls attached to it with AddHandler.
    ''' </summary>
    Private Sub Ex_Acousitcal_FH_In_46_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        If e.Button = MouseButtons.Left And Not RunCatalog Then
            newTile_MouseDown(cmm.ConvertStrToInt(CType(sender, PictureBox).Tag.ToString), e, CanvasTile.TileTypes.Acoustical_FH_Insert)
        End If
    End Sub
    ''' <summary>
    ''' Also has no Handles clause; it starts an Acoustical_UZ_Insert drag when attached with
    ''' AddHandler.
    ''' </summary>
    Private Sub Ex_Acoustical_uz_In_57_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        If e.Button = MouseButtons.Left And Not RunCatalog Then
            newTile_MouseDown(cmm.ConvertStrToInt(CType(sender, PictureBox).Tag.ToString), e, CanvasTile.TileTypes.Acoustical_UZ_Insert)
        End If
    End Sub
    ''' <summary>
    ''' Credenza-height lower power tile with the FabricR finish.
    ''' </summary>
    Private Sub Ex_FabricHrPowerData_Credenza_L_30_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_FabricHrPowerData_Credenza_L_30.MouseDown
        If e.Button = MouseButtons.Left And Not RunCatalog Then
            newTile_MouseDown(cmm.ConvertStrToInt(CType(sender, PictureBox).Tag.ToString), e, CanvasTile.TileTypes.Lower_Power_Credenza_Height_FabricR)
        End If
    End Sub

    ''' <summary>
    ''' Credenza-height lower power tile with the fabric finish.
    ''' </summary>
    Private Sub Ex_FabricPowerData_Credenza_L_30_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_FabricPowerData_Credenza_L_30.MouseDown
        If e.Button = MouseButtons.Left And Not RunCatalog Then
            newTile_MouseDown(cmm.ConvertStrToInt(CType(sender, PictureBox).Tag.ToString), e, CanvasTile.TileTypes.Lower_Power_Credenza_Height_Fabric)
        End If
    End Sub

    ''' <summary>
    ''' Credenza-height lower power tile with the painted finish.
    ''' </summary>
    Private Sub Ex_PaintedPowerData_Credenza_L_30_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_PaintedPowerData_Credenza_L_30.MouseDown
        If e.Button = MouseButtons.Left And Not RunCatalog Then
            newTile_MouseDown(cmm.ConvertStrToInt(CType(sender, PictureBox).Tag.ToString), e, CanvasTile.TileTypes.Lower_Power_Credenza_Height_Painted)
        End If
    End Sub

    ''' <summary>
    ''' Upper power/data tile with the fabric finish.
    ''' </summary>
    Private Sub Ex_FabricPowerData_U_11_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_FabricPowerData_U_11.MouseDown
        If e.Button = MouseButtons.Left And Not RunCatalog Then
            newTile_MouseDown(cmm.ConvertStrToInt(CType(sender, PictureBox).Tag.ToString), e, CanvasTile.TileTypes.Upper_Power_Data_fabric)
        End If
    End Sub

    ''' <summary>
    ''' Despite its name, this handles only Ex_FabricRPowerData_U_11 and passes
    ''' Upper_Power_Data_fabricR.
    ''' </summary>
    Private Sub PictureBox1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_FabricRPowerData_U_11.MouseDown
        If e.Button = MouseButtons.Left And Not RunCatalog Then
            newTile_MouseDown(cmm.ConvertStrToInt(CType(sender, PictureBox).Tag.ToString), e, CanvasTile.TileTypes.Upper_Power_Data_fabricR)
        End If
    End Sub

    ''' <summary>
    ''' The 30, 19 and 11 lower fabric power tiles share one type, so their heights reach
    ''' newTile_MouseDown only through Tag.
    ''' </summary>
    Private Sub Ex_FabricPowerData_L_11_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_FabricPowerData_L_30.MouseDown, Ex_FabricPowerData_L_19.MouseDown, Ex_FabricPowerData_L_11.MouseDown
        If e.Button = MouseButtons.Left And Not RunCatalog Then
            newTile_MouseDown(cmm.ConvertStrToInt(CType(sender, PictureBox).Tag.ToString), e, CanvasTile.TileTypes.Lower_Power_Data_Fabric)
        End If
    End Sub

    ''' <summary>
    ''' The three painted lower power/data heights share Lower_Power_Data_Painted, told apart only
    ''' by Tag.
    ''' </summary>
    Private Sub Ex_PowerData_L_19_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_PaintedPowerData_L_30.MouseDown, Ex_PaintedPowerData_L_19.MouseDown, Ex_PaintedPowerData_L_11.MouseDown
        If e.Button = MouseButtons.Left And Not RunCatalog Then
            newTile_MouseDown(cmm.ConvertStrToInt(CType(sender, PictureBox).Tag.ToString), e, CanvasTile.TileTypes.Lower_Power_Data_Painted)
        End If
    End Sub

    ''' <summary>
    ''' The three FabricR lower power/data heights share Lower_Power_Data_FabricR, told apart only
    ''' by Tag.
    ''' </summary>
    Private Sub Ex_FabricRPowerData_L_19_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_FabricRPowerData_L_30.MouseDown, Ex_FabricRPowerData_L_19.MouseDown, Ex_FabricRPowerData_L_11.MouseDown
        If e.Button = MouseButtons.Left And Not RunCatalog Then
            newTile_MouseDown(cmm.ConvertStrToInt(CType(sender, PictureBox).Tag.ToString), e, CanvasTile.TileTypes.Lower_Power_Data_FabricR)
        End If
    End Sub

    ''' <summary>
    ''' Panel options from the context menu are offered only when panel 0 is not of type FT118; for
    ''' FT118 the click does nothing.
    ''' </summary>
    Private Sub mnuCPanel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuCPanel.Click
        If cPanel(0).Type <> cCanvasPanel.PanelTypes.FT118 Then
            ' TopcapOption works as a one-shot flag: it is cleared once it has been used. Example:
            ' with it True, the first click calls ShowPanelOption(True, True, False) and the next
            ' click calls ShowPanelOption(True, False, False).
            If TopcapOption = True Then
                ShowPanelOption(True, True, False)
                TopcapOption = False
            Else
                ShowPanelOption(True, False, False)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Applies a power/data cutout choice to the current tile. The order matters: the options step
    ''' runs first, then the part number is rebuilt with the tile height converted to its string
    ''' form and "xx", and only after that are the part number and image assigned, so both show the
    ''' updated part number.
    ''' </summary>
    Private Sub mnuPowerOption_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuPowerOption.Click
        PowerDataCutoutOptions(cTile(mTileInfo.IntcurrentTile).Type, False)
        cTile(mTileInfo.IntcurrentTile).PartNumber = mTileInfo.FindPartNumber_Tile(mTileInfo.IntcurrentTile, mTileInfo.ConvertTileHeight_TH_STR(cTile(mTileInfo.IntcurrentTile).TileHeight), "xx")
        AssignTilePartnumber(mTileInfo.IntcurrentTile)
        AssignTileImage(mTileInfo.IntcurrentTile)
    End Sub

    ''' <summary>
    ''' Unlike mnuCPanel, this always opens panel options with the top-cap argument False, whatever
    ''' the panel type or TopcapOption.
    ''' </summary>
    Private Sub mnuPanelOptions_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuPanelOptions.Click
        ShowPanelOption(True, False, False)
    End Sub

    ''' <summary>
    ''' Hovering any panel picture, label or inside/outside panel control selects the panel whose
    ''' index is in that control's Tag. selectedPanelIndex stays set after the hover and is the
    ''' panel that the frame and upmount screen menu handlers edit.
    ''' </summary>
    Private Sub outsidePic_0_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles OutsidePanel2.MouseHover, InsidePanel2.MouseHover, InsidePanel3.MouseHover, InsidePanel0.MouseHover, OutsidePanel1.MouseHover, OutsidePanel3.MouseHover, InsidePanel1.MouseHover, lblPanelOut0.MouseHover, outsidePic_0.MouseHover, outsidePic_3.MouseHover, lblPanelOut3.MouseHover, lblPanelOut2.MouseHover, outsidePic_2.MouseHover, lblPanelOut1.MouseHover, outsidePic_1.MouseHover, OutsidePanel0.MouseHover
        selectedPanelIndex = cmm.ConvertStrToInt(CType(sender, Control).Tag.ToString)
        ' The colour tooltip appears only when FrameON_Counter is above zero; at zero the hover
        ' only updates the status text.
        If cPanel(selectedPanelIndex).FrameON_Counter > 0 Then
            ShowPanelColorOption(selectedPanelIndex, sender, cPanel(selectedPanelIndex).PartNumber, False)
        End If
        ' The status text tells whether the panel's options are complete; both messages point the
        ' user to the right-click menu.
        If cPanel(selectedPanelIndex).Complete = True Then
            Status_Text_Icon("Right click for changing options.", Nothing)
        Else
            Status_Text_Icon("Option incomplete. Right click for Options.", Nothing)
        End If
    End Sub

    ''' <summary>
    ''' The top trim is always panel 0's, so the hover forces selectedPanelIndex to 0 whichever
    ''' panel was hovered before.
    ''' </summary>
    Private Sub picTopTrimOption_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblTopcap.MouseHover, picTopTrimOption.MouseHover
        selectedPanelIndex = 0
        If cPanel(0).TopTrimON_Counter > 0 Then
            ShowPanelColorOption(0, sender, cPanel(0).TopTrimPartNumber, True)
        Else
            ' With no top trim counted, the tooltip is cleared with empty title and text so that
            ' an earlier trim tooltip does not linger.
            SetToolTips(CType(sender, Control), "", "", ToolTipIcon.None)
        End If
    End Sub

    ''' <summary>
    ''' Opens the frame top screen dialog for the selected panel. ShowDialog blocks until the dialog
    ''' closes, and the form is disposed before the shared Cancel flag is read.
    ''' </summary>
    Private Sub mnuFrameTopScreen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuFrameTopScreen.Click
        Dim newForm As frmTopScreen = New frmTopScreen(selectedPanelIndex, False)
        newForm.ShowDialog()
        newForm.Dispose()
        ' Cancel is reset before leaving so that the next dialog does not see a stale cancel; a
        ' cancelled dialog leaves the part number and catalog view unchanged.
        If Cancel = True Then
            Cancel = False
            Exit Sub
        End If
        ' The part number is rebuilt as FT114, using the panel's own height string and "xx".
        cPanel(selectedPanelIndex).PartNumber = FindPartNumber_Panel(cCanvasPanel.PanelTypes.FT114, cPanel(selectedPanelIndex).pHeightSTR, "xx", selectedPanelIndex)
        AssignPanelPartnumber(selectedPanelIndex, False)
        ' RunCatalog is True only while CatalogView_Panel redraws, so palette MouseMove and
        ' MouseDown events are ignored during the refresh.
        RunCatalog = True
        CatalogView_Panel(selectedPanelIndex, boolCatalogView, "36", False, False)
        RunCatalog = False
    End Sub

    ''' <summary>
    ''' Same flow as the frame top screen handler, but for the upmount screen dialog.
    ''' </summary>
    Private Sub mnuUpmountScreen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuUpmountScreen.Click
        Dim newForm As frmUpmountScreen = New frmUpmountScreen(selectedPanelIndex, False)
        newForm.ShowDialog()
        newForm.Dispose()
        If Cancel = True Then
            Cancel = False
            Exit Sub
        End If
        ' Upmount screens are looked up as FT113 with the fixed height string "11", not the
        ' panel's own height.
        cPanel(selectedPanelIndex).PartNumber = FindPartNumber_Panel(cCanvasPanel.PanelTypes.FT113, "11", "xx", selectedPanelIndex)
        AssignPanelPartnumber(selectedPanelIndex, False)
        RunCatalog = True
        CatalogView_Panel(selectedPanelIndex, boolCatalogView, "36", False, False)
        RunCatalog = False
    End Sub

    ''' <summary>
    ''' Lets the user edit the SIF Tag 3 value in a prompt.
    ''' </summary>
    Private Sub mnuSIFTAG3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuSIFTAG3.Click
        ' TopMost is turned off while the prompt is open and set back to boolAlwaysOnTop
        ' afterwards, so an always-on-top form cannot hide the prompt.
        Me.TopMost = False
        Dim strsifTagI As String = strsifTag3
        Dim strsifTagF As String = InputBox("Enter the new SIF Tag 3 value below:", "SIF Tag 3 Value", strsifTagI, -1, -1)
        ' InputBox returns an empty string when cancelled, so both cancelling and clearing the
        ' field keep the old strsifTag3; only a non-empty entry updates it and calls
        ' UpdateFrameProperty for panel 0.
        If strsifTagF <> "" Then
            strsifTag3 = strsifTagF
            Call UpdateFrameProperty(0, False)
        End If
        Me.TopMost = boolAlwaysOnTop
    End Sub

    ''' <summary>
    ''' Whenever the form becomes visible again, the PrintPreview flag is cleared.
    ''' </summary>
    Private Sub frmPanelBuilder_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        If Me.Visible = True Then
            If PrintPreview = True Then
                PrintPreview = False
            End If
        End If
    End Sub

End Class
