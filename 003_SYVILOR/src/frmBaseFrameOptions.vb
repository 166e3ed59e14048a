''' <summary>
''' Dialog that edits the base frame and top cap settings of the first panel in cPanel. Load copies
''' the panel's base type and top cap into the option buttons. Checking a top cap button fills the
''' type and material lists through FillTopCapTypeList, which reads the panel's stored type, cutout
''' side and material to preselect entries. The OK button writes the checked options and list
''' indexes back to cPanel(0), while Cancel leaves the panel untouched. Both buttons set OK before
''' closing, and the closing handler sets Cancel from it.
''' </summary>
Public Class frmBaseFrameOptions

    ''' <summary>
    ''' True only after btnOK has written the choices back. Cancel and a freshly opened form leave
    ''' it False, and the closing handler sets Cancel to its inverse.
    ''' </summary>
    Private OK As Boolean
    ''' <summary>
    ''' Shown in lblMsg when the continuous top cap list is filled.
    ''' </summary>
    Private txtContinuousTopTrim As String = "Top Trim will need to be manually placed in the drawing. The auto connector will use the above preferences to determine correct covers."
    Private txtNoTopTrim As String = "Auto Connector will not work with No Top Trim, if you plan on adding top trims manually, then choose Continuous Top Trim and choose your top trim type and material for the auto connector to work properly."

    Private Sub frmBaseFrameOptions_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Cancel = Not OK
    End Sub

    Private Sub frmBaseFrameOptions_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        With cPanel(0)
            ' Case Else leaves every base type button unchecked, so OK then keeps the panel's
            ' existing BaseTypeOption because no ElseIf branch matches.
            Select Case cPanel(0).BaseTypeOption
                Case cCanvasPanel.BaseTypeOptions.A : optA.Checked = True
                Case cCanvasPanel.BaseTypeOptions.N : optN.Checked = True
                Case cCanvasPanel.BaseTypeOptions.J : optJ.Checked = True
                Case cCanvasPanel.BaseTypeOptions.R : optR.Checked = True
                Case cCanvasPanel.BaseTypeOptions.X : optX.Checked = True
                Case cCanvasPanel.BaseTypeOptions.F : optF.Checked = True
                Case Else
            End Select

            ' Checking a top cap button raises its CheckedChanged handler, which fills both lists.
            ' Any value other than FT112 or FT11A, including N, opens with the continuous button
            ' checked.
            If cPanel(0).frameTopCap = cCanvasPanel.FrameTopCaps.FT112 Then
                optTopCap.Checked = True
            ElseIf cPanel(0).frameTopCap = cCanvasPanel.FrameTopCaps.FT11A Then
                optTopCapA.Checked = True
            Else
                optTopCapC.Checked = True
            End If
        End With

    End Sub

    ''' <summary>
    ''' Preselects the material from the panel: W maps to index 1 and anything else to 0. Callers
    ''' must add both Painted and Veneer first, since index 1 on a one-item list throws
    ''' ArgumentOutOfRangeException.
    ''' </summary>
    Private Sub SetMaterialOption()
        With cPanel(0)
            Select Case .TopCapMaterial
                Case cCanvasPanel.FrameTopCapMaterials.W
                    lstTopCapMaterial.SelectedIndex = 1 ' Veneer
                Case Else
                    lstTopCapMaterial.SelectedIndex = 0 'Painted
            End Select
        End With
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.OK = False
        Me.Close()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        With cPanel(0)
            If optA.Checked = True Then
                .BaseTypeOption = cCanvasPanel.BaseTypeOptions.A
            ElseIf optN.Checked = True Then
                .BaseTypeOption = cCanvasPanel.BaseTypeOptions.N
            ElseIf optJ.Checked = True Then
                .BaseTypeOption = cCanvasPanel.BaseTypeOptions.J
            ElseIf optR.Checked = True Then
                .BaseTypeOption = cCanvasPanel.BaseTypeOptions.R
            ElseIf optX.Checked = True Then
                .BaseTypeOption = cCanvasPanel.BaseTypeOptions.X
            ElseIf optF.Checked = True Then
                .BaseTypeOption = cCanvasPanel.BaseTypeOptions.F
            End If

            ' Index -1 (nothing selected) matches no case and keeps the stored material. For FT11A
            ' the list holds only Painted, so the material becomes P.
            Select Case lstTopCapMaterial.SelectedIndex
                Case 0 : .TopCapMaterial = cCanvasPanel.FrameTopCapMaterials.P
                Case 1 : .TopCapMaterial = cCanvasPanel.FrameTopCapMaterials.W
            End Select

            ' Frame top cap option
            If optTopCap.Checked = True Then
                .frameTopCap = cCanvasPanel.FrameTopCaps.FT112
                Select Case lstTopCapType.SelectedIndex
                    Case 0 ' Standard
                        .FrameTopCapType = cCanvasPanel.FrameTopCapTypes.S
                    Case 1 ' Cable routing cutout on left end
                        .FrameTopCapType = cCanvasPanel.FrameTopCapTypes.C : .TopcapCutout = cCanvasPanel.TopcapCutoutSide.L
                    Case 2 ' Cable routing cutout on right end
                        .FrameTopCapType = cCanvasPanel.FrameTopCapTypes.C : .TopcapCutout = cCanvasPanel.TopcapCutoutSide.R
                End Select

            ElseIf optTopCapA.Checked = True Then
                .frameTopCap = cCanvasPanel.FrameTopCaps.FT11A
                .FrameTopCapType = cCanvasPanel.FrameTopCapTypes.A
            ElseIf optTopCapC.Checked = True Then
                .frameTopCap = cCanvasPanel.FrameTopCaps.Continuous
                ' The continuous path leaves TopcapCutout as it was; only the FT112 path sets it.
                Select Case lstTopCapType.SelectedIndex
                    Case 0
                        .FrameTopCapType = cCanvasPanel.FrameTopCapTypes.S
                    Case 1
                        .FrameTopCapType = cCanvasPanel.FrameTopCapTypes.A
                End Select
            Else
                ' Reached only when no top cap button is checked. It also overrides the material
                ' set above, so the material step must stay before this branch.
                .frameTopCap = cCanvasPanel.FrameTopCaps.N
                .FrameTopCapType = cCanvasPanel.FrameTopCapTypes.N
                .TopCapMaterial = cCanvasPanel.FrameTopCapMaterials.N
            End If
        End With

        Me.OK = True
        Me.Close()
    End Sub

    ''' <summary>
    ''' sName picks the list contents by button name; a name matching none of the three still clears
    ''' both lists and leaves them empty. Setting lstTopCapType.SelectedIndex raises
    ''' SelectedIndexChanged, which for the continuous button rebuilds the material list again with
    ''' the same result.
    ''' </summary>
    Private Sub FillTopCapTypeList(ByVal sName As String)
        lstTopCapMaterial.Items.Clear()
        lstTopCapType.Items.Clear()
        c1Sizer2.Enabled = True

        If sName = "optTopCapC" Then
            lstTopCapType.Items.AddRange(New Object() {"Standard", "Architectural"})
            ' Example: a panel stored with type A shows Architectural with Painted only, while a
            ' stored S or C shows Standard with the saved material.
            If cPanel(0).FrameTopCapType = cCanvasPanel.FrameTopCapTypes.A Then
                lstTopCapMaterial.Items.Add("Painted")
                lstTopCapMaterial.SelectedIndex = 0
                lstTopCapType.SelectedIndex = 1
            Else
                lstTopCapMaterial.Items.AddRange(New Object() {"Painted", "Veneer"})
                SetMaterialOption()
                lstTopCapType.SelectedIndex = 0
            End If
            lblMsg.Text = txtContinuousTopTrim
        ElseIf sName = "optTopCapA" Then
            lstTopCapMaterial.Items.Add("Painted")
            lstTopCapMaterial.SelectedIndex = 0
            lstTopCapType.Items.Add("For single frame, no cutout")
            lstTopCapType.SelectedIndex = 0
            lblMsg.Text = ""
        ElseIf sName = "optTopCap" Then
            lstTopCapMaterial.Items.AddRange(New Object() {"Painted", "Veneer"})
            lstTopCapType.Items.AddRange(New Object() {"Standard", "Cable routing cutout on left end", "Cable routing cutout on right end"})
            SetMaterialOption()
            ' Types S and A both map to Standard. C picks the cutout side, with any side other
            ' than L shown as right. Any other type leaves no type selected, so OK keeps the
            ' stored FrameTopCapType.
            If cPanel(0).FrameTopCapType = cCanvasPanel.FrameTopCapTypes.S Or cPanel(0).FrameTopCapType = cCanvasPanel.FrameTopCapTypes.A Then
                lstTopCapType.SelectedIndex = 0
            ElseIf cPanel(0).FrameTopCapType = cCanvasPanel.FrameTopCapTypes.C Then
                If cPanel(0).TopcapCutout = cCanvasPanel.TopcapCutoutSide.L Then
                    lstTopCapType.SelectedIndex = 1
                Else
                    lstTopCapType.SelectedIndex = 2
                End If
            End If
            lblMsg.Text = ""
        End If
    End Sub

    Private Sub optTopCap_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles optTopCap.CheckedChanged
        ' CheckedChanged also fires when a button is unchecked; the guard refills the lists only
        ' for the newly checked one.
        If optTopCap.Checked Then
            FillTopCapTypeList("optTopCap")
        End If
    End Sub

    Private Sub optTopCapC_CheckedChanged(sender As Object, e As EventArgs) Handles optTopCapC.CheckedChanged
        If optTopCapC.Checked Then
            FillTopCapTypeList("optTopCapC")
        End If
    End Sub

    Private Sub optTopCapA_CheckedChanged(sender As Object, e As EventArgs) Handles optTopCapA.CheckedChanged
        If optTopCapA.Checked Then
            FillTopCapTypeList("optTopCapA")
        End If
    End Sub

    Private Sub lstTopCapType_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstTopCapType.SelectedIndexChanged
        ' This also fires while FillTopCapTypeList sets the type index. In the continuous list,
        ' index 1 (Architectural) limits the material to Painted.
        If optTopCapC.Checked Then
            lstTopCapMaterial.Items.Clear()
            If lstTopCapType.SelectedIndex = 1 Then
                lstTopCapMaterial.Items.Add("Painted")
                lstTopCapMaterial.SelectedIndex = 0
            Else
                lstTopCapMaterial.Items.AddRange(New Object() {"Painted", "Veneer"})
                SetMaterialOption()
            End If
        End If
    End Sub

End Class
