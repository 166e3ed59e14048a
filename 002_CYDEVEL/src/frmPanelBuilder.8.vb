' Routes left-button presses on the panel builder's palette tiles to newTile_MouseDown, and each
' handler fixes the tile type, surface material, perforation insert and marker tray for the
' controls in its Handles clause. The sender's Tag string and the original mouse arguments pass
' through unchanged, so handlers differ only in those four option values. Every handler ignores
' other buttons and does nothing while RunCatalog is True. Controls that share a Handles clause
' get identical options, so a 24 or 32 size variant produces the same type as its 16 sibling.
Partial Public Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Wired to Tile_Rail_Arm16 alone; a press starts a Monitor_Arm tile with no material, no
    ''' insert and no tray.
    ''' </summary>
    Private Sub Tile_Rail_TopArm16_MouseDown(sender As Object, e As MouseEventArgs) Handles Tile_Rail_Arm16.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left And Not RunCatalog Then
            ' The cast and Tag.ToString set two rules for every control wired to these handlers.
            ' It must be an TelleRio, or an InvalidCastException is raised, and its Tag must be
            ' set, or a NullReferenceException is raised.
            newTile_MouseDown(CType(sender, TelleRio).Tag.ToString, e, TelleRio.TileTypes.Monitor_Arm, TelleRio.TileSurfaceMaterial.None4, TelleRio.PerforInsert.None2, TelleRio.TileMarkerTray.None3)
        End If
    End Sub
    Private Sub Tile_Mark__tray16_MouseDown(sender As Object, e As MouseEventArgs) Handles Tile_Mark16.MouseDown, Tile_Mark32.MouseDown
        ' And does not short-circuit, so RunCatalog is read on every mouse press, even for
        ' non-left buttons; the result is the same as AndAlso because neither operand has side
        ' effects here.
        If e.Button = Windows.Forms.MouseButtons.Left And Not RunCatalog Then
            ' Both sizes start a plain Marker tile, while the no-tray and tray variants further
            ' down use Marker_w_wo_tray, so the Handles clause a control sits in decides which
            ' marker type it produces.
            newTile_MouseDown(CType(sender, TelleRio).Tag.ToString, e, TelleRio.TileTypes.Marker, TelleRio.TileSurfaceMaterial.None4, TelleRio.PerforInsert.None2, TelleRio.TileMarkerTray.None3)
        End If
    End Sub
    Private Sub Tile_Mark8_MouseDown(sender As Object, e As MouseEventArgs) Handles Tile_Mark_no_tray8.MouseDown, Tile_Mark_no_tray16.MouseDown, Tile_Mark_no_tray32.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left And Not RunCatalog Then
            ' The three no-tray marker sizes pass Marker_w_wo_tray with TileMarkerTray.None3; the
            ' last handler in the file passes the same type and differs only by sending Tray.
            newTile_MouseDown(CType(sender, TelleRio).Tag.ToString, e, TelleRio.TileTypes.Marker_w_wo_tray,
                             TelleRio.TileSurfaceMaterial.None4, TelleRio.PerforInsert.None2, TelleRio.TileMarkerTray.None3)
        End If
    End Sub
    Private Sub tile_Acoustic_65_16_MouseDown(sender As Object, e As MouseEventArgs) Handles tile_Acoustic_65_16.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left And Not RunCatalog Then
            ' A press on the 65 acoustic tile produces Acoustical_65_20.
            newTile_MouseDown(CType(sender, TelleRio).Tag.ToString, e, TelleRio.TileTypes.Acoustical_65_20, TelleRio.TileSurfaceMaterial.None4, TelleRio.PerforInsert.None2, TelleRio.TileMarkerTray.None3)
        End If
    End Sub
    Private Sub tile_Acoustic_80_16_MouseDown(sender As Object, e As MouseEventArgs) Handles tile_Acoustic_80_16.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left And Not RunCatalog Then
            ' The type passed here is Acoustical_60_21, and this value, not the control's name, is
            ' what newTile_MouseDown receives.
            newTile_MouseDown(CType(sender, TelleRio).Tag.ToString, e, TelleRio.TileTypes.Acoustical_60_21, TelleRio.TileSurfaceMaterial.None4, TelleRio.PerforInsert.None2, TelleRio.TileMarkerTray.None3)
        End If
    End Sub
    Private Sub tile_VertStorage16_MouseDown(sender As Object, e As MouseEventArgs) Handles tile_VertStorage16.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left And Not RunCatalog Then
            ' Vert_Storage with every option left at its None value.
            newTile_MouseDown(CType(sender, TelleRio).Tag.ToString, e, TelleRio.TileTypes.Vert_Storage, TelleRio.TileSurfaceMaterial.None4, TelleRio.PerforInsert.None2, TelleRio.TileMarkerTray.None3)
        End If
    End Sub

    Private Sub tile_offModuleF16_MouseDown(sender As Object, e As MouseEventArgs) Handles tile_offModuleF16.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left And Not RunCatalog Then
            ' The Fabric and Steel upper off-module tiles share Off_Module_Upper, so the surface
            ' material argument is the only thing that tells them apart downstream.
            newTile_MouseDown(CType(sender, TelleRio).Tag.ToString, e, TelleRio.TileTypes.Off_Module_Upper, TelleRio.TileSurfaceMaterial.Fabric,
                              TelleRio.PerforInsert.None2, TelleRio.TileMarkerTray.None3)
        End If
    End Sub
    Private Sub tile_offModuleP16_MouseDown(sender As Object, e As MouseEventArgs) Handles tile_offModuleP16.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left And Not RunCatalog Then
            ' Same type as the Fabric handler above, with Steel as the surface material.
            newTile_MouseDown(CType(sender, TelleRio).Tag.ToString, e, TelleRio.TileTypes.Off_Module_Upper, TelleRio.TileSurfaceMaterial.Steel,
                              TelleRio.PerforInsert.None2, TelleRio.TileMarkerTray.None3)
        End If
    End Sub
    Private Sub tile_offModuleL16_MouseDown(sender As Object, e As MouseEventArgs) Handles tile_offModuleL8.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left And Not RunCatalog Then
            ' Wired to tile_offModuleL8 only; the lower off-module tile passes None4, so it
            ' carries no surface material choice, unlike the upper ones.
            newTile_MouseDown(CType(sender, TelleRio).Tag.ToString, e, TelleRio.TileTypes.Off_Module_Lower, TelleRio.TileSurfaceMaterial.None4,
                              TelleRio.PerforInsert.None2, TelleRio.TileMarkerTray.None3)
        End If
    End Sub
    Private Sub tile_CladdingF16_MouseDown(sender As Object, e As MouseEventArgs) Handles tile_CladdingF16.MouseDown, tile_CladdingF24.MouseDown, tile_CladdingF30.MouseDown, tile_CladdingF32.MouseDown, tile_CladdingF38.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left And Not RunCatalog Then
            ' All five cladding sizes, 16 through 38, produce Architectural_Fabric with Fabric
            ' material; adding a size means adding its control to this Handles clause.
            newTile_MouseDown(CType(sender, TelleRio).Tag.ToString, e, TelleRio.TileTypes.Architectural_Fabric, TelleRio.TileSurfaceMaterial.Fabric,
                              TelleRio.PerforInsert.None2, TelleRio.TileMarkerTray.None3)
        End If
    End Sub
    Private Sub tile_CladdingV16_MouseDown(sender As Object, e As MouseEventArgs) Handles tile_CladdingV16.MouseDown, tile_CladdingV24.MouseDown, tile_CladdingV30.MouseDown, tile_CladdingV32.MouseDown, tile_CladdingV38.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left And Not RunCatalog Then
            ' The five veneer sizes pass None4, so no surface material is carried with the veneer
            ' type.
            newTile_MouseDown(CType(sender, TelleRio).Tag.ToString, e, TelleRio.TileTypes.Architectural_Veneer, TelleRio.TileSurfaceMaterial.None4,
                              TelleRio.PerforInsert.None2, TelleRio.TileMarkerTray.None3)
        End If
    End Sub
    Private Sub tile_CladdingVMS24_MouseDown(sender As Object, e As MouseEventArgs) Handles tile_CladdingVMS24.MouseDown, tile_CladdingVMS30.MouseDown, tile_CladdingVMS32.MouseDown, tile_CladdingVMS38.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left And Not RunCatalog Then
            ' The matched veneer group starts at 24, so a 16 matched variant would need its own
            ' entry in this Handles clause.
            newTile_MouseDown(CType(sender, TelleRio).Tag.ToString, e, TelleRio.TileTypes.Architectral_Veneer_Matched, TelleRio.TileSurfaceMaterial.None4,
                              TelleRio.PerforInsert.None2, TelleRio.TileMarkerTray.None3)
        End If
    End Sub
    Private Sub tile_WindowMid16_MouseDown(sender As Object, e As MouseEventArgs) Handles tile_WindowMid16.MouseDown, tile_WindowMid24.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left And Not RunCatalog Then
            ' Both window sizes share the Window type; their difference reaches newTile_MouseDown
            ' only through each control's Tag.
            newTile_MouseDown(CType(sender, TelleRio).Tag.ToString, e, TelleRio.TileTypes.Window, TelleRio.TileSurfaceMaterial.None4,
                              TelleRio.PerforInsert.None2, TelleRio.TileMarkerTray.None3)
        End If
    End Sub
    Private Sub tile_OpenMid16_MouseDown(sender As Object, e As MouseEventArgs) Handles tile_OpenMid16.MouseDown, tile_OpenMid32.MouseDown, tile_OpenMid48.MouseDown, tile_OpenMid64.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left And Not RunCatalog Then
            ' The four open sizes, 16 through 64, share Open, so the Tag string is the only thing
            ' that separates them.
            newTile_MouseDown(CType(sender, TelleRio).Tag.ToString, e, TelleRio.TileTypes.Open, TelleRio.TileSurfaceMaterial.None4, TelleRio.PerforInsert.None2, TelleRio.TileMarkerTray.None3)
        End If
    End Sub
    Private Sub tile_OpenSqrMid16_MouseDown(sender As Object, e As MouseEventArgs) Handles tile_OpenSqrMid16.MouseDown, tile_OpenSqrMid32.MouseDown, tile_OpenSqrMid48.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left And Not RunCatalog Then
            ' The three squared open sizes share Open_Squared; no 64 control is wired to this
            ' handler.
            newTile_MouseDown(CType(sender, TelleRio).Tag.ToString, e, TelleRio.TileTypes.Open_Squared, TelleRio.TileSurfaceMaterial.None4, TelleRio.PerforInsert.None2, TelleRio.TileMarkerTray.None3)
        End If
    End Sub

    Private Sub Tile_Mark_tray32_MouseDown(sender As Object, e As MouseEventArgs) Handles Tile_Mark_tray16.MouseDown, Tile_Mark_tray32.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left And Not RunCatalog Then
            ' This is the only handler in the file that passes TileMarkerTray.Tray, so it alone
            ' marks a new marker tile as having a tray.
            newTile_MouseDown(CType(sender, TelleRio).Tag.ToString, e, TelleRio.TileTypes.Marker_w_wo_tray, TelleRio.TileSurfaceMaterial.None4, TelleRio.PerforInsert.None2, TelleRio.TileMarkerTray.Tray)
        End If
    End Sub

End Class
