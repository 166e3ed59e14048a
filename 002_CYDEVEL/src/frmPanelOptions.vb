''' <summary>
''' An options dialog that edits the first entry of cPanel in place. On load it copies that panel's
''' draw rod, monorail, top cap, side cover, power and door settings into radio buttons. It then
''' picks which groups are visible and enabled, and the form size, from the panel's Type and
''' isBareFrame. While the user edits, the CheckedChanged handlers keep dependent groups in step,
''' reloading stored values from cPanel(0) when a group is switched back on. OK and Cancel only set
''' Ok and close; FormClosed then sets cancel and, only when Ok is True, writes the selections back
''' using the same type split as Load.
''' </summary>
Public Class frmPanelOptions
    ''' <summary>
    ''' Ok starts False, so closing with btnCancel or the window's close box both leave it False and
    ''' nothing is saved.
    ''' </summary>
    Dim Ok As Boolean
    Private Sub frmPanelOptions_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed

        ' cancel is set before anything else so it reflects the outcome even when nothing is
        ' written back.
        cancel = Not Ok

        If Ok Then

            ' Only bare-frame e1109 panels save top cap, side cover and bare-frame power; And
            ' evaluates both sides, so isBareFrame is read for every type.
            If cpanel(0).Type = cMIREBEXPanel.PanelTypes.e1109 And cpanel(0).isBareFrame Then

                'Bare Frame Panels
                cPanel(0).Monorail = optMonorail.Checked
                cPanel(0).DrawRod = optDrawRod.Checked
                ' Monorail and the top cap buttons share one group, so with monorail checked
                ' optFrameTopcapE1260 is unchecked and the panel is saved with TopCap "N".
                If optFrameTopcapE1260.Checked Then

                    'retrieve option and set it to the panel
                    cPanel(0).TopCap = cMIREBEXPanel.TopCaps.e1260.ToString

                    If optTopCap_P_Arch.Checked Then
                        cPanel(0).FrameTopCapMaterial = cMIREBEXPanel.FrameTopCapMaterials.A
                    ElseIf optTopCap_Standard.Checked Then
                        cPanel(0).FrameTopCapMaterial = cMIREBEXPanel.FrameTopCapMaterials.S
                    ElseIf optTopCap_V_Arch.Checked Then
                        cPanel(0).FrameTopCapMaterial = cMIREBEXPanel.FrameTopCapMaterials.B
                    ElseIf optTopCap_Veneer.Checked Then
                        cPanel(0).FrameTopCapMaterial = cMIREBEXPanel.FrameTopCapMaterials.W
                    Else
                        ' With no listed material button checked, S is saved as the fallback.
                        cPanel(0).FrameTopCapMaterial = cMIREBEXPanel.FrameTopCapMaterials.S
                    End If
                Else
                    'retrieve option and set it to the panel
                    cPanel(0).TopCap = "N"
                    cPanel(0).FrameTopCapMaterial = cMIREBEXPanel.FrameTopCapMaterials.N

                End If
                ' If none of the three side cover buttons is checked, SideCover keeps its previous
                ' value.
                If optFlatSideCover.Checked Then

                    cPanel(0).SideCover = cMIREBEXPanel.SideCovers.e1263

                ElseIf optGroovedSideCover.Checked Then

                    'grooved opt
                    cPanel(0).SideCover = cMIREBEXPanel.SideCovers.e1264
                ElseIf optNoSideCover.Checked Then
                    cPanel(0).SideCover = cMIREBEXPanel.SideCovers.None
                End If

                ' Receptacles are only written when there is a side cover; with None the panel's
                ' SidecoverReceptacle is left as it was.
                If cPanel(0).SideCover <> cMIREBEXPanel.SideCovers.None Then

                    ' J is tested before R, and anything else, including SideCoverNoReceptacles_N
                    ' or no selection, saves N.
                    If SideCover2Receptacles_J.Checked Then

                        'return j option and assign it to the panel
                        'receptacle option
                        cPanel(0).SidecoverReceptacle = cMIREBEXPanel.SideCoverReceptacles.J

                    ElseIf SideCover1Receptacles_R.Checked Then

                        'return r opt
                        cPanel(0).SidecoverReceptacle = cMIREBEXPanel.SideCoverReceptacles.R
                    Else

                        'return none option
                        cPanel(0).SidecoverReceptacle = cMIREBEXPanel.SideCoverReceptacles.N
                    End If
                End If

                ' If no power button is checked BareFramePowerOption keeps its value; sections are
                ' written only for the chosen e1354 or e1311 option, so the other option's section
                ' stays as stored.
                If optPowerE1354.Checked = True Then 'power opt E1354

                    ' When no E1354 section button is checked the stored E1354PowerSection is left
                    ' unchanged.
                    cPanel(0).BareFramePowerOption = cMIREBEXPanel.BareFramePowerOptions.e1354

                    'Return the selected bare frame power e1354 section
                    If E1354E.Checked = True Then 'section option

                        cPanel(0).E1354PowerSection = cMIREBEXPanel.BareFramePowerE1354Sections.E


                    ElseIf E1354E1.Checked = True Then

                        cPanel(0).E1354PowerSection = cMIREBEXPanel.BareFramePowerE1354Sections.E1

                    ElseIf E1354E2.Checked = True Then

                        cPanel(0).E1354PowerSection = cMIREBEXPanel.BareFramePowerE1354Sections.E2
                    End If

                ElseIf optPowerE1343.Checked = True Then

                    cPanel(0).BareFramePowerOption = cMIREBEXPanel.BareFramePowerOptions.e1343

                ElseIf optPowerE1311.Checked Then


                    ' Likewise, with no E1311 section checked the stored E1311PowerSection is
                    ' kept.
                    cPanel(0).BareFramePowerOption = cMIREBEXPanel.BareFramePowerOptions.e1311

                    'Return the selected bare frame power e1311 section

                    If E1311A.Checked Then

                        cPanel(0).E1311PowerSection = cMIREBEXPanel.BareFramePowerE1311Sections.A

                    ElseIf E1311B.Checked Then

                        cPanel(0).E1311PowerSection = cMIREBEXPanel.BareFramePowerE1311Sections.B

                    ElseIf E1311BI.Checked Then
                        cPanel(0).E1311PowerSection = cMIREBEXPanel.BareFramePowerE1311Sections.BI

                    ElseIf E1311C.Checked Then

                        cPanel(0).E1311PowerSection = cMIREBEXPanel.BareFramePowerE1311Sections.C

                    ElseIf E1311CI.Checked Then

                        cPanel(0).E1311PowerSection = cMIREBEXPanel.BareFramePowerE1311Sections.CI
                    ElseIf E1311CS.Checked Then

                        cPanel(0).E1311PowerSection = cMIREBEXPanel.BareFramePowerE1311Sections.CS

                    ElseIf E1311D.Checked Then

                        cPanel(0).E1311PowerSection = cMIREBEXPanel.BareFramePowerE1311Sections.D

                    ElseIf E1311DN.Checked Then

                        cPanel(0).E1311PowerSection = cMIREBEXPanel.BareFramePowerE1311Sections.DN
                    End If

                ElseIf optPowerE1357.Checked Then

                    cPanel(0).BareFramePowerOption = cMIREBEXPanel.BareFramePowerOptions.e1357

                ElseIf optPowerE1358.Checked Then

                    cPanel(0).BareFramePowerOption = cMIREBEXPanel.BareFramePowerOptions.e1358

                ElseIf optbareframePowerNone.Checked Then

                    cPanel(0).BareFramePowerOption = cMIREBEXPanel.BareFramePowerOptions.N
                End If

                ' Bare frames do not use the frame power group, so it is saved as N whatever the
                ' optPower buttons show.
                cPanel(0).FramePowerOption = cMIREBEXPanel.FramePowerOptions.N

            ElseIf cPanel(0).Type = cMIREBEXPanel.PanelTypes.e1119 Then
                ' Door panels save only bevel, lock and swing; draw rod, top cap, side cover and
                ' power fields keep their values.
                pnlDoorFrame.Visible = True

                'door levers
                'door bevel
                If optDoorLeverBevel_R.Checked Then

                    'return the OPT of door LEVER BEVEL AND ASSIGN IT to the panel
                    cPanel(0).DoorBevel = cMIREBEXPanel.DoorLeverBevel.r

                ElseIf optDoorLeverBevel_S.Checked Then

                    cPanel(0).DoorBevel = cMIREBEXPanel.DoorLeverBevel.s
                Else

                    ' No bevel button checked saves N, which Load shows by unchecking
                    ' optDoorLeverBevel_R.
                    cPanel(0).DoorBevel = cMIREBEXPanel.DoorLeverBevel.N
                End If
                'door lock
                If optDoorLeverLock_N.Checked Then

                    cPanel(0).DoorLock = cMIREBEXPanel.DoorLeverLock.N

                ElseIf optDoorLeverLock_O.Checked Then

                    cPanel(0).DoorLock = cMIREBEXPanel.DoorLeverLock.O
                Else

                    ' W is saved for anything but N or O.
                    cPanel(0).DoorLock = cMIREBEXPanel.DoorLeverLock.W
                End If

                ' Only an explicit left swing stores False; Load checks one of the two swing
                ' buttons for every door panel.
                If optDoorSwing_L.Checked Then

                    cPanel(0).DoorSwingRight = False
                Else

                    cPanel(0).DoorSwingRight = True
                End If

            Else

                'DRAW ROD AND MONORAIL
                cPanel(0).DrawRod = optDrawRod.Checked 'check if to draw rod on the upper side of the frame.
                ' For e1116 fraDrawRod is disabled, so optDrawRod still holds the value Load gave
                ' it and DrawRod is saved unchanged.
                cPanel(0).Monorail = False

                ' Non-bare panels are saved with no monorail, top cap, side cover or bare-frame
                ' power; SidecoverReceptacle and the power sections are not touched.
                cPanel(0).TopCap = "N"
                cPanel(0).FrameTopCapMaterial = cMIREBEXPanel.FrameTopCapMaterials.N
                'sidecover receps
                cPanel(0).SideCover = cMIREBEXPanel.SideCovers.None
                cPanel(0).BareFramePowerOption = cMIREBEXPanel.BareFramePowerOptions.N

                ' If no frame power button is checked FramePowerOption keeps its value. Example:
                ' an e1103 panel stored with H is shown as N by Load, so pressing OK saves N.
                If optPowerJ.Checked Then

                    'FRAME POWER opt J 
                    cPanel(0).FramePowerOption = cMIREBEXPanel.FramePowerOptions.J

                ElseIf optPowerH.Checked Then

                    'FRAME POWER OPT H
                    cPanel(0).FramePowerOption = cMIREBEXPanel.FramePowerOptions.H

                ElseIf OptpowerG.Checked Then


                    'OPT G FRAME POWER
                    cPanel(0).FramePowerOption = cMIREBEXPanel.FramePowerOptions.G


                ElseIf optPowerN.Checked Then


                    'OPT N FRAME POWER
                    cPanel(0).FramePowerOption = cMIREBEXPanel.FramePowerOptions.N

                ElseIf optPowerR.Checked Then

                    cPanel(0).FramePowerOption = cMIREBEXPanel.FramePowerOptions.R

                End If

            End If
        End If

    End Sub

    ''' <summary>
    ''' Shows the stored material on its button. N has no button of its own and maps to P_Arch, so
    ''' turning a top cap back on starts from P_Arch; values outside the five tested leave the
    ''' buttons as they are.
    ''' </summary>
    Private Sub frameTopCapMaterialOption()
        If cPanel(0).FrameTopCapMaterial = cMIREBEXPanel.FrameTopCapMaterials.A Then
            optTopCap_P_Arch.Checked = True
        ElseIf cPanel(0).FrameTopCapMaterial = cMIREBEXPanel.FrameTopCapMaterials.B Then
            optTopCap_V_Arch.Checked = True
        ElseIf cPanel(0).FrameTopCapMaterial = cMIREBEXPanel.FrameTopCapMaterials.S Then
            optTopCap_Standard.Checked = True
        ElseIf cPanel(0).FrameTopCapMaterial = cMIREBEXPanel.FrameTopCapMaterials.W Then
            optTopCap_Veneer.Checked = True
        ElseIf cPanel(0).FrameTopCapMaterial = cMIREBEXPanel.FrameTopCapMaterials.N Then
            optTopCap_P_Arch.Checked = True
        End If
    End Sub

    ''' <summary>
    ''' Reads cPanel(0), not the form, so a receptacle the user picked is replaced by the stored one
    ''' whenever this runs; a value other than J, R or N changes nothing.
    ''' </summary>
    Private Sub SideCoverRecepsOption()
        Select Case cPanel(0).SidecoverReceptacle
            Case cMIREBEXPanel.SideCoverReceptacles.J
                SideCover2Receptacles_J.Checked = True

            Case cMIREBEXPanel.SideCoverReceptacles.R
                SideCover1Receptacles_R.Checked = True

            Case cMIREBEXPanel.SideCoverReceptacles.N
                SideCoverNoReceptacles_N.Checked = True
        End Select
    End Sub
    ''' <summary>
    ''' Settings are loaded first, then the layout is chosen by type. Setting Checked runs a
    ''' button's CheckedChanged handler when its state changes, so dependent groups are enabled or
    ''' disabled as values load.
    ''' </summary>
    Private Sub frmPanelOptions_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        'get the panel option
        If cPanel(0).DrawRod Then
            optDrawRod.Checked = True
        Else
            optNoDrawRod.Checked = True
        End If

        ' If this changes optMonorail, its handler enables or disables fraTopCapMaterial before
        ' the top cap is restored below.
        If cPanel(0).Monorail Then
            optMonorail.Checked = True
        Else
            optMonorail.Checked = False
        End If

        ' Any value other than e1263 or e1264, None included, shows no side cover, and
        ' optNoSideCover_CheckedChanged then disables the receptacle and bare-frame power groups.
        Select Case cPanel(0).SideCover
            Case cMIREBEXPanel.SideCovers.e1263
                optFlatSideCover.Checked = True
            Case cMIREBEXPanel.SideCovers.e1264
                optGroovedSideCover.Checked = True
            Case Else
                optNoSideCover.Checked = True

        End Select
        ' Called for every panel, so the receptacle buttons show the stored value even when their
        ' group is disabled.
        SideCoverRecepsOption()


        ' optMonorail shares GroupBox1 with the top cap buttons; a monorail frame has no top cap,
        ' so neither is checked and optMonorail, set above, stays checked.
        If cPanel(0).TopCap <> "N" Then
            ' Any TopCap other than "N" counts as e1260; the material is shown only in this case.
            optFrameTopcapE1260.Checked = True
            frameTopCapMaterialOption()
        ElseIf Not cPanel(0).Monorail Then
            optFrameTopcapNone.Checked = True
        End If


        'Bare frame power option
        If cPanel(0).BareFramePowerOption = cMIREBEXPanel.BareFramePowerOptions.N Then
            ' At most one power button is checked here; a value not tested below leaves all of
            ' them as they are. The section groups are made visible here directly as well as by
            ' their handlers.
            optbareframePowerNone.Checked = True

        ElseIf cPanel(0).BareFramePowerOption = cMIREBEXPanel.BareFramePowerOptions.e1311 Then

            optPowerE1311.Checked = True
            E1311_PwrSection.Visible = True

            Select Case cPanel(0).E1311PowerSection
                Case cMIREBEXPanel.BareFramePowerE1311Sections.A
                    E1311A.Checked = True

                Case cMIREBEXPanel.BareFramePowerE1311Sections.B
                    E1311B.Checked = True

                Case cMIREBEXPanel.BareFramePowerE1311Sections.BI
                    E1311BI.Checked = True

                Case cMIREBEXPanel.BareFramePowerE1311Sections.C
                    E1311C.Checked = True

                Case cMIREBEXPanel.BareFramePowerE1311Sections.CI
                    E1311CI.Checked = True
                Case cMIREBEXPanel.BareFramePowerE1311Sections.CS
                    E1311CS.Checked = True

                Case cMIREBEXPanel.BareFramePowerE1311Sections.D
                    E1311D.Checked = True

                Case cMIREBEXPanel.BareFramePowerE1311Sections.DN
                    E1311DN.Checked = True

                ' A stored section of N shows A, so pressing OK without changes saves A for that
                ' e1311 panel.
                Case cMIREBEXPanel.BareFramePowerE1311Sections.N
                    E1311A.Checked = True


            End Select

        ElseIf cPanel(0).BareFramePowerOption = cMIREBEXPanel.BareFramePowerOptions.e1343 Then

            optPowerE1343.Checked = True

        ElseIf cPanel(0).BareFramePowerOption = cMIREBEXPanel.BareFramePowerOptions.e1354 Then

            optPowerE1354.Checked = True

            E1354_PwrSection.Visible = True

            Select Case cPanel(0).E1354PowerSection
                Case cMIREBEXPanel.BareFramePowerE1354Sections.E
                    E1354E.Checked = True


                Case cMIREBEXPanel.BareFramePowerE1354Sections.E1
                    E1354E1.Checked = True


                Case cMIREBEXPanel.BareFramePowerE1354Sections.E2
                    E1354E2.Checked = True

                ' Likewise N shows E, which OK then saves as E.
                Case cMIREBEXPanel.BareFramePowerE1354Sections.N
                    E1354E.Checked = True

            End Select

        ElseIf cPanel(0).BareFramePowerOption = cMIREBEXPanel.BareFramePowerOptions.e1357 Then

            optPowerE1357.Checked = True


        ElseIf cPanel(0).BareFramePowerOption = cMIREBEXPanel.BareFramePowerOptions.e1358 Then
            optPowerE1358.Checked = True
        End If


        ' Frame power is loaded for every type, even when its group is hidden below.
        If cPanel(0).FramePowerOption = cMIREBEXPanel.FramePowerOptions.G Then
            OptpowerG.Checked = True

        ElseIf cPanel(0).FramePowerOption = cMIREBEXPanel.FramePowerOptions.H Then
            ' optPowerH is disabled for e1103 below, so a stored H is shown as N and would be
            ' saved as N.
            If cPanel(0).Type = cMIREBEXPanel.PanelTypes.e1103 Then
                'Work stations has no H OPtions
                optPowerN.Checked = True
            Else
                optPowerH.Checked = True
            End If


        ElseIf cPanel(0).FramePowerOption = cMIREBEXPanel.FramePowerOptions.J Then
            optPowerJ.Checked = True

        ElseIf cPanel(0).FramePowerOption = cMIREBEXPanel.FramePowerOptions.R Then
            'assembly panels do not have JR power option
            If cPanel(0).Type = cMIREBEXPanel.PanelTypes.e1116 Then
                ' optPowerR is disabled for e1116 below, so a stored R is shown as N in the same
                ' way.
                optPowerN.Checked = True
            Else

                optPowerR.Checked = True
            End If

        ElseIf cPanel(0).FramePowerOption = cMIREBEXPanel.FramePowerOptions.N Then
            optPowerN.Checked = True
        End If

        ' Each tested type sets visibility, enabled state and size; any other type keeps the
        ' designer layout.
        If cPanel(0).Type = cMIREBEXPanel.PanelTypes.e1109 Then

            If cPanel(0).isBareFrame Then
                ' The bare frame layout is the largest, to fit pnlBareFrameOptions; frame power is
                ' hidden because FormClosed forces it to N for bare frames.
                Me.Size = New Size(580, 525)

                'bare frame panel options
                pnlBareFrameOptions.Visible = True

                fraFramePowerOptions.Visible = False


            Else
                pnlBareFrameOptions.Visible = False
                'arrange option
                'show frame power option
                fraFramePowerOptions.Visible = True

                ' Both are enabled for non-bare e1109; only e1103 and e1116 disable one of them.
                optPowerH.Enabled = True
                optPowerR.Enabled = True
                Me.Size = New Size(525, 315)

            End If
            fraDrawRod.Enabled = True
            pnlDoorFrame.Visible = False

        ElseIf cPanel(0).Type = cMIREBEXPanel.PanelTypes.e1103 Then
            pnlBareFrameOptions.Visible = False
            fraFramePowerOptions.Visible = True
            pnlDoorFrame.Visible = False

            optPowerH.Enabled = False
            optPowerR.Enabled = True
            Me.Size = New Size(525, 315)
            fraDrawRod.Enabled = True

        ElseIf cPanel(0).Type = cMIREBEXPanel.PanelTypes.e1116 Then

            pnlBareFrameOptions.Visible = False
            fraFramePowerOptions.Visible = True
            pnlDoorFrame.Visible = False

            optPowerH.Enabled = True
            optPowerR.Enabled = False

            Me.Size = New Size(525, 315)
            ' The draw rod choice cannot be changed for e1116, but its loaded value is still saved
            ' on OK.
            fraDrawRod.Enabled = False

        ElseIf cPanel(0).Type = cMIREBEXPanel.PanelTypes.e1119 Then

            pnlDoorFrame.Visible = True
            pnlBareFrameOptions.Visible = False
            fraFramePowerOptions.Visible = False
            fraDrawRod.Visible = False
            ' The door layout hides every other group, and fraDrawRod is hidden rather than
            ' disabled.
            Me.Size = New Size(290, 265)


            'door swing
            If cPanel(0).DoorSwingRight Then
                optDoorSwing_R.Checked = True
            Else
                optDoorSwing_L.Checked = True
            End If
            'door lock
            If cPanel(0).DoorLock = cMIREBEXPanel.DoorLeverLock.N Then
                ' A lock value other than N, O or W leaves the lock buttons unchanged.
                optDoorLeverLock_N.Checked = True
            ElseIf cPanel(0).DoorLock = CYDEVEL.cMIREBEXPanel.DoorLeverLock.O Then
                optDoorLeverLock_O.Checked = True
            ElseIf cPanel(0).DoorLock = CYDEVEL.cMIREBEXPanel.DoorLeverLock.W Then
                optDoorLeverLock_W.Checked = True
            End If

            'DOOR BEVEL
            If cPanel(0).DoorBevel = CYDEVEL.cMIREBEXPanel.DoorLeverBevel.N Then
                ' N only clears the R button; with S not checked either, OK saves N.
                optDoorLeverBevel_R.Checked = False
            ElseIf cPanel(0).DoorBevel = CYDEVEL.cMIREBEXPanel.DoorLeverBevel.R Then
                optDoorLeverBevel_R.Checked = True
            ElseIf cPanel(0).DoorBevel = CYDEVEL.cMIREBEXPanel.DoorLeverBevel.S Then
                optDoorLeverBevel_S.Checked = True

            End If

        End If

    End Sub

    ''' <summary>
    ''' Without a side cover both dependent groups are disabled. Turning a side cover back on
    ''' reloads the receptacle from cPanel(0), so an earlier choice made on this form is not kept.
    ''' </summary>
    Private Sub optNoSideCover_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optNoSideCover.CheckedChanged
        fraPowerBareFrame.Enabled = Not optNoSideCover.Checked
        fraSideCoverReceps.Enabled = Not optNoSideCover.Checked

        If optNoSideCover.Checked Then
            SideCoverNoReceptacles_N.Checked = False
        Else

            SideCoverRecepsOption()

        End If

    End Sub

    ''' <summary>
    ''' OK only flags success; Close raises FormClosed, which does the saving.
    ''' </summary>
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Ok = True
        Me.Close()
    End Sub

    ''' <summary>
    ''' Same close path with Ok False, so FormClosed sets cancel to True and writes nothing.
    ''' </summary>
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Ok = False
        Me.Close()
    End Sub

    ''' <summary>
    ''' Without a top cap the material group is disabled and optTopcap_N takes the selection in that
    ''' group. Turning the top cap back on reloads the material from cPanel(0), where N maps to
    ''' P_Arch.
    ''' </summary>
    Private Sub optFrameTopcapNone_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optFrameTopcapNone.CheckedChanged
        fraTopCapMaterial.Enabled = Not optFrameTopcapNone.Checked
        If optFrameTopcapNone.Checked Then
            optTopcap_N.Checked = True
        Else
            frameTopCapMaterialOption()
        End If
    End Sub

    ''' <summary>
    ''' Section group shows only while e1354 is chosen; hiding it does not clear its buttons, and
    ''' FormClosed reads them only for that option.
    ''' </summary>
    Private Sub optPowerE1354_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optPowerE1354.CheckedChanged
        E1354_PwrSection.Visible = optPowerE1354.Checked
    End Sub

    ''' <summary>
    ''' Same for the e1311 section group.
    ''' </summary>
    Private Sub optPowerE1311_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optPowerE1311.CheckedChanged
        E1311_PwrSection.Visible = optPowerE1311.Checked
    End Sub

    ''' <summary>
    ''' Checking monorail unchecks both top cap buttons in the shared group and disables the
    ''' material group; since optFrameTopcapNone is then unchecked, the stored material is reloaded
    ''' into the buttons.
    ''' </summary>
    Private Sub optMonorail_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optMonorail.CheckedChanged
        fraTopCapMaterial.Enabled = Not optMonorail.Checked
        If optFrameTopcapNone.Checked Then
            optTopcap_N.Checked = True
        Else
            frameTopCapMaterialOption()
        End If
    End Sub

End Class
