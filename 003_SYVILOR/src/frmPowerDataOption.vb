' This dialog lets the user pick a power/data cutout for the tile cTile(intcurrentTile), reading
' and writing that array element directly. On load it gives the tile a default cutout if it has
' none (NA). It then enables only the option buttons allowed for the tile's type and height, and
' checks the button that matches the stored cutout. OK copies the checked option back onto the
' tile. Every way of closing the form then sets Cancel to the opposite of OK. Constructing it with
' _isNew True disables the Cancel button.
Imports SYVILOR.CanvasTile

Public Class frmPowerDataOption
    ''' <summary>
    ''' Starts False and is set True only by btnOK, so closing with the Cancel button or the
    ''' window's close box counts as a cancel.
    ''' </summary>
    Private OK As Boolean
    ''' <summary>
    ''' Set by the constructor before Load runs, and read only in Load to decide whether btnCancel
    ''' is usable.
    ''' </summary>
    Private NewPowerDataTile As Boolean

    ''' <summary>
    ''' _isNew is stored rather than applied here, because the buttons are enabled or disabled
    ''' later, in Load.
    ''' </summary>
    Public Sub New(_isNew As Boolean)
        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call.
        NewPowerDataTile = _isNew
    End Sub

    ''' <summary>
    ''' OK is set first because Close raises FormClosed, which turns OK into Cancel.
    ''' </summary>
    Private Sub btnOK_Click(sender As Object, e As EventArgs) Handles btnOK.Click
        OK = True

        ' The first checked button in this order wins. If no button is checked, for example for a
        ' tile type that Load does not handle, the tile's cutout is left as it was, which may be
        ' NA.
        With cTile(intcurrentTile)
            If OptA.Checked = True Then
                .PowerDataCutout = PowerDataCutouts.A
            ElseIf OptB.Checked = True Then
                .PowerDataCutout = PowerDataCutouts.B
            ElseIf OptC.Checked = True Then
                .PowerDataCutout = PowerDataCutouts.C
            ElseIf OptD.Checked = True Then
                .PowerDataCutout = PowerDataCutouts.D
            ElseIf OptE.Checked = True Then
                .PowerDataCutout = PowerDataCutouts.E
            ElseIf optR.Checked = True Then
                .PowerDataCutout = PowerDataCutouts.R
            ElseIf optF.Checked = True Then
                .PowerDataCutout = PowerDataCutouts.F
            ElseIf optG.Checked = True Then
                .PowerDataCutout = PowerDataCutouts.G
            ElseIf optH.Checked = True Then
                .PowerDataCutout = PowerDataCutouts.H
            ElseIf optJ.Checked = True Then
                .PowerDataCutout = PowerDataCutouts.J
            ElseIf optL.Checked = True Then
                .PowerDataCutout = PowerDataCutouts.L
            ElseIf optM.Checked = True Then
                .PowerDataCutout = PowerDataCutouts.M
            End If
        End With

        ' Closing here runs frmPowerDataOption_FormClosed, which sets Cancel to False because OK
        ' is now True.
        Close()
    End Sub

    ''' <summary>
    ''' The tile is not restored here, so any default cutout written in Load stays on the tile after
    ''' a cancel.
    ''' </summary>
    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        OK = False

        Close()
    End Sub

    ''' <summary>
    ''' This runs for every close path (OK, Cancel, or the window's close box), so Cancel is True
    ''' unless btnOK was clicked.
    ''' </summary>
    Private Sub frmPowerDataOption_FormClosed(sender As Object, e As FormClosedEventArgs) Handles MyBase.FormClosed
        Cancel = Not OK
    End Sub

    Private Sub frmPowerDataOption_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' For a new tile the Cancel button is unusable, but closing the window still reaches
        ' FormClosed with OK False and so still sets Cancel True.
        If NewPowerDataTile = True Then
            btnCancel.Enabled = False
        Else
            btnCancel.Enabled = True
        End If

        With cTile(intcurrentTile)
            ' Defaults are only seeded when the cutout is NA, so an earlier choice is kept. The
            ' default is written onto the tile itself before the user confirms anything. For
            ' example, a Lower_Power_Data_Painted tile at TH_19 gets C, and at TH_11 or TH_30 it
            ' gets A. A lower power/data tile at any other height stays NA.
            If .PowerDataCutout = PowerDataCutouts.NA Then
                If .Type = TileTypes.Lower_Power_Data_Fabric Or .Type = TileTypes.Lower_Power_Data_FabricR Or .Type = TileTypes.Lower_Power_Data_Painted Then
                    Select Case .TileHeight
                        Case TileHeights.TH_30, TileHeights.TH_11
                            .PowerDataCutout = PowerDataCutouts.A
                        Case TileHeights.TH_19
                            .PowerDataCutout = PowerDataCutouts.C
                    End Select
                ' Both upper types default to C, which is the one button enabled for every upper
                ' tile below.
                ElseIf .Type = TileTypes.Upper_Power_Data_fabricR Or .Type = TileTypes.Upper_Power_Data_fabric Then
                    .PowerDataCutout = PowerDataCutouts.C
                ' Credenza-height tiles default to F, the first of the six buttons enabled for
                ' them below.
                ElseIf .Type = TileTypes.Lower_Power_Credenza_Height_Fabric Or .Type = TileTypes.Lower_Power_Credenza_Height_FabricR Or .Type = TileTypes.Lower_Power_Credenza_Height_Painted Then
                    .PowerDataCutout = PowerDataCutouts.F
                End If
            End If

            ' Each default seeded above falls inside the set enabled here. Lower tiles: TH_11 to
            ' A, TH_19 to C, TH_30 to A. Upper tiles to C, credenza tiles to F. So a new tile
            ' always opens with an enabled button checked.
            If .Type = TileTypes.Lower_Power_Data_Fabric Or .Type = TileTypes.Lower_Power_Data_FabricR Then
                Select Case .TileHeight
                    Case TileHeights.TH_11
                        OptA.Enabled = True
                        OptB.Enabled = True
                        OptC.Enabled = False
                        OptD.Enabled = False
                        OptE.Enabled = False
                        optR.Enabled = False
                        optF.Enabled = False
                        optG.Enabled = False
                        optH.Enabled = False
                        optJ.Enabled = False
                        optL.Enabled = False
                        optM.Enabled = False
                    Case TileHeights.TH_19
                        OptA.Enabled = False
                        OptB.Enabled = False
                        OptC.Enabled = True
                        OptD.Enabled = True
                        OptE.Enabled = True
                        optR.Enabled = False
                        optF.Enabled = False
                        optG.Enabled = False
                        optH.Enabled = False
                        optJ.Enabled = False
                        optL.Enabled = False
                        optM.Enabled = False
                    ' Fabric tiles at TH_30 allow only A, C and D. The painted branch at TH_30
                    ' also allows B and E.
                    Case TileHeights.TH_30
                        OptA.Enabled = True
                        OptB.Enabled = False
                        OptC.Enabled = True
                        OptD.Enabled = True
                        OptE.Enabled = False
                        optR.Enabled = False
                        optF.Enabled = False
                        optG.Enabled = False
                        optH.Enabled = False
                        optJ.Enabled = False
                        optL.Enabled = False
                        optM.Enabled = False
                End Select
            ' Painted lower tiles match fabric ones at TH_11 and TH_19 and differ only at TH_30.
            ElseIf .Type = TileTypes.Lower_Power_Data_Painted Then
                Select Case .TileHeight
                    Case TileHeights.TH_11
                        OptA.Enabled = True
                        OptB.Enabled = True
                        OptC.Enabled = False
                        OptD.Enabled = False
                        OptE.Enabled = False
                        optR.Enabled = False
                        optF.Enabled = False
                        optG.Enabled = False
                        optH.Enabled = False
                        optJ.Enabled = False
                        optL.Enabled = False
                        optM.Enabled = False
                    Case TileHeights.TH_19
                        OptA.Enabled = False
                        OptB.Enabled = False
                        OptC.Enabled = True
                        OptD.Enabled = True
                        OptE.Enabled = True
                        optR.Enabled = False
                        optF.Enabled = False
                        optG.Enabled = False
                        optH.Enabled = False
                        optJ.Enabled = False
                        optL.Enabled = False
                        optM.Enabled = False
                    Case TileHeights.TH_30
                        OptA.Enabled = True
                        OptB.Enabled = True
                        OptC.Enabled = True
                        OptD.Enabled = True
                        OptE.Enabled = True
                        optR.Enabled = False
                        optF.Enabled = False
                        optG.Enabled = False
                        optH.Enabled = False
                        optJ.Enabled = False
                        optL.Enabled = False
                        optM.Enabled = False
                End Select
            ' Upper fabricR tiles allow C alone. The plain upper fabric tile below also allows R.
            ElseIf .Type = TileTypes.Upper_Power_Data_fabricR Then
                OptA.Enabled = False
                OptB.Enabled = False
                OptC.Enabled = True
                OptD.Enabled = False
                OptE.Enabled = False
                optR.Enabled = False
                optF.Enabled = False
                optG.Enabled = False
                optH.Enabled = False
                optJ.Enabled = False
                optL.Enabled = False
                optM.Enabled = False
            ElseIf .Type = TileTypes.Upper_Power_Data_fabric Then
                OptA.Enabled = False
                OptB.Enabled = False
                OptC.Enabled = True
                OptD.Enabled = False
                OptE.Enabled = False
                optR.Enabled = True
                optF.Enabled = False
                optG.Enabled = False
                optH.Enabled = False
                optJ.Enabled = False
                optL.Enabled = False
                optM.Enabled = False
            ' Credenza tiles use a separate group, F, G, H, J, L and M, with A to E and R all
            ' disabled.
            ElseIf .Type = TileTypes.Lower_Power_Credenza_Height_Fabric Or .Type = TileTypes.Lower_Power_Credenza_Height_FabricR Or .Type = TileTypes.Lower_Power_Credenza_Height_Painted Then
                OptA.Enabled = False
                OptB.Enabled = False
                OptC.Enabled = False
                OptD.Enabled = False
                OptE.Enabled = False
                optR.Enabled = False
                optF.Enabled = True
                optG.Enabled = True
                optH.Enabled = True
                optJ.Enabled = True
                optL.Enabled = True
                optM.Enabled = True
            End If

            ' The stored cutout is checked whether or not its button was enabled above. A cutout
            ' still NA, or one not listed here, leaves every button unchecked.
            If .PowerDataCutout = PowerDataCutouts.A Then
                OptA.Checked = True
            ElseIf .PowerDataCutout = PowerDataCutouts.B Then
                OptB.Checked = True
            ElseIf .PowerDataCutout = PowerDataCutouts.C Then
                OptC.Checked = True
            ElseIf .PowerDataCutout = PowerDataCutouts.D Then
                OptD.Checked = True
            ElseIf .PowerDataCutout = PowerDataCutouts.E Then
                OptE.Checked = True
            ElseIf .PowerDataCutout = PowerDataCutouts.R Then
                optR.Checked = True
            ElseIf .PowerDataCutout = PowerDataCutouts.F Then
                optF.Checked = True
            ElseIf .PowerDataCutout = PowerDataCutouts.G Then
                optG.Checked = True
            ElseIf .PowerDataCutout = PowerDataCutouts.H Then
                optH.Checked = True
            ElseIf .PowerDataCutout = PowerDataCutouts.J Then
                optJ.Checked = True
            ElseIf .PowerDataCutout = PowerDataCutouts.L Then
                optL.Checked = True
            ElseIf .PowerDataCutout = PowerDataCutouts.M Then
                optM.Checked = True
            End If
        End With
    End Sub
End Class
