Partial Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPanelBuilder))
        Me.TabG_4.FlatAppearance.CheckedBackColor = System.Drawing.Color.Fuchsia
        Me.TabG_4.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TabG_4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Green
        Me.TabG_4.Location = New System.Drawing.Point(590, 28)
        Me.TabG_4.Name = "TabG_4"
        Me.TabG_4.Size = New System.Drawing.Size(55, 28)
        Me.TabG_4.TabIndex = 11
        Me.TabG_4.Tag = "4"
        Me.ToolTip.SetToolTip(Me.TabG_4, "Storage Tile")
        Me.TabG_4.UseVisualStyleBackColor = True
        '
        'TabG_10
        '
        Me.TabG_10.Appearance = System.Windows.Forms.Appearance.Button
        Me.TabG_10.BackgroundImage = CType(resources.GetObject("TabG_10.BackgroundImage"), System.Drawing.Image)
        Me.TabG_10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabG_10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TabG_10.FlatAppearance.BorderColor = System.Drawing.Color.Purple
        Me.TabG_10.FlatAppearance.BorderSize = 2
        Me.TabG_10.FlatAppearance.CheckedBackColor = System.Drawing.Color.Fuchsia
        Me.TabG_10.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TabG_10.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Green
        Me.TabG_10.Location = New System.Drawing.Point(370, 28)
        Me.TabG_10.Name = "TabG_10"
        Me.TabG_10.Size = New System.Drawing.Size(55, 28)
        Me.TabG_10.TabIndex = 58
        Me.TabG_10.Tag = "10"
        Me.ToolTip.SetToolTip(Me.TabG_10, "Perforated Tile")
        Me.TabG_10.UseVisualStyleBackColor = True
        '
        'TabG_11
        '
        Me.TabG_11.Appearance = System.Windows.Forms.Appearance.Button
        Me.TabG_11.BackgroundImage = CType(resources.GetObject("TabG_11.BackgroundImage"), System.Drawing.Image)
        Me.TabG_11.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabG_11.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TabG_11.FlatAppearance.BorderColor = System.Drawing.Color.Purple
        Me.TabG_11.FlatAppearance.BorderSize = 2
        Me.TabG_11.FlatAppearance.CheckedBackColor = System.Drawing.Color.Fuchsia
        Me.TabG_11.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TabG_11.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Green
        Me.TabG_11.Location = New System.Drawing.Point(535, 28)
        Me.TabG_11.Name = "TabG_11"
        Me.TabG_11.Size = New System.Drawing.Size(55, 28)
        Me.TabG_11.TabIndex = 45
        Me.TabG_11.Tag = "11"
        Me.ToolTip.SetToolTip(Me.TabG_11, "Window/Open Tile")
        Me.TabG_11.UseVisualStyleBackColor = True
        '
        'TabG_7
        '
        Me.TabG_7.Appearance = System.Windows.Forms.Appearance.Button
        Me.TabG_7.BackgroundImage = CType(resources.GetObject("TabG_7.BackgroundImage"), System.Drawing.Image)
        Me.TabG_7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabG_7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TabG_7.FlatAppearance.BorderColor = System.Drawing.Color.Purple
        Me.TabG_7.FlatAppearance.BorderSize = 2
        Me.TabG_7.FlatAppearance.CheckedBackColor = System.Drawing.Color.Fuchsia
        Me.TabG_7.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TabG_7.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Green
        Me.TabG_7.Location = New System.Drawing.Point(535, 1)
        Me.TabG_7.Name = "TabG_7"
        Me.TabG_7.Size = New System.Drawing.Size(55, 28)
        Me.TabG_7.TabIndex = 57
        Me.TabG_7.Tag = "7"
        Me.ToolTip.SetToolTip(Me.TabG_7, "Marker Tile")
        Me.TabG_7.UseVisualStyleBackColor = True
        '
        'mnuCMatch
        '
        Me.mnuCMatch.Image = CType(resources.GetObject("mnuCMatch.Image"), System.Drawing.Image)
        Me.mnuCMatch.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuCMatch.Name = "mnuCMatch"
        Me.mnuCMatch.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.M), System.Windows.Forms.Keys)
        Me.mnuCMatch.Size = New System.Drawing.Size(245, 22)
        Me.mnuCMatch.Text = "Match Inside to Outside"
        '
        'mnuCMatchOutToIn
        '
        Me.mnuCMatchOutToIn.Name = "mnuCMatchOutToIn"
        Me.mnuCMatchOutToIn.Size = New System.Drawing.Size(245, 22)
        Me.mnuCMatchOutToIn.Text = "Match Outside To Inside"
        '
        'TabG_14
        '
        Me.TabG_14.Appearance = System.Windows.Forms.Appearance.Button
        Me.TabG_14.BackgroundImage = CType(resources.GetObject("TabG_14.BackgroundImage"), System.Drawing.Image)
        Me.TabG_14.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabG_14.Cursor = System.Windows.Forms.Cursors.No
        Me.TabG_14.Enabled = False
        Me.TabG_14.FlatAppearance.BorderColor = System.Drawing.Color.Purple
        Me.TabG_14.FlatAppearance.BorderSize = 2
        Me.TabG_14.FlatAppearance.CheckedBackColor = System.Drawing.Color.Fuchsia
        Me.TabG_14.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TabG_14.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Green
        Me.TabG_14.Location = New System.Drawing.Point(645, 28)
        Me.TabG_14.Name = "TabG_14"
        Me.TabG_14.Size = New System.Drawing.Size(55, 28)
        Me.TabG_14.TabIndex = 103
        Me.TabG_14.Tag = "14"
        Me.ToolTip.SetToolTip(Me.TabG_14, "Special Tile")
        Me.TabG_14.UseVisualStyleBackColor = True
        '
        'ToolStripSeparator9
        '
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        Me.ToolStripSeparator9.Size = New System.Drawing.Size(242, 6)
        '
        'lblBareFramePower
        '
        Me.lblBareFramePower.AutoSize = True
        Me.lblBareFramePower.BackColor = System.Drawing.Color.Transparent
        Me.lblBareFramePower.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBareFramePower.ForeColor = System.Drawing.Color.Magenta
        Me.lblBareFramePower.Location = New System.Drawing.Point(3, 45)
        Me.lblBareFramePower.Name = "lblBareFramePower"
        Me.lblBareFramePower.Size = New System.Drawing.Size(40, 14)
        Me.lblBareFramePower.TabIndex = 176
        Me.lblBareFramePower.Tag = "1"
        Me.lblBareFramePower.Text = "E1354."
        Me.lblBareFramePower.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip.SetToolTip(Me.lblBareFramePower, "Bare Frame Power")
        '
        'lblSideCover
        '
        Me.lblSideCover.AutoSize = True
        Me.lblSideCover.BackColor = System.Drawing.Color.Transparent
        Me.lblSideCover.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSideCover.ForeColor = System.Drawing.Color.Magenta
        Me.lblSideCover.Location = New System.Drawing.Point(3, 31)
        Me.lblSideCover.Name = "lblSideCover"
        Me.lblSideCover.Size = New System.Drawing.Size(40, 14)
        Me.lblSideCover.TabIndex = 177
        Me.lblSideCover.Tag = "1"
        Me.lblSideCover.Text = "E1263."
        Me.lblSideCover.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip.SetToolTip(Me.lblSideCover, "Side Cover")
        '
        'lblDrawRoad
        '
        Me.lblDrawRoad.AutoSize = True
        Me.lblDrawRoad.BackColor = System.Drawing.Color.Transparent
        Me.lblDrawRoad.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDrawRoad.ForeColor = System.Drawing.Color.Magenta
        Me.lblDrawRoad.Location = New System.Drawing.Point(3, 0)
        Me.lblDrawRoad.Name = "lblDrawRoad"
        Me.lblDrawRoad.Size = New System.Drawing.Size(39, 14)
        Me.lblDrawRoad.TabIndex = 178
        Me.lblDrawRoad.Tag = "1"
        Me.lblDrawRoad.Text = "E1120."
        Me.lblDrawRoad.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip.SetToolTip(Me.lblDrawRoad, "Draw Rod")
        '
        'lblMnorail
        '
        Me.lblMnorail.AutoSize = True
        Me.lblMnorail.BackColor = System.Drawing.Color.Transparent
        Me.lblMnorail.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMnorail.ForeColor = System.Drawing.Color.Magenta
        Me.lblMnorail.Location = New System.Drawing.Point(3, 16)
        Me.lblMnorail.Name = "lblMnorail"
        Me.lblMnorail.Size = New System.Drawing.Size(40, 14)
        Me.lblMnorail.TabIndex = 179
        Me.lblMnorail.Tag = "1"
        Me.lblMnorail.Text = "E1267."
        Me.lblMnorail.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip.SetToolTip(Me.lblMnorail, "Monorail")
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.White
        Me.Label12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label12.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Maroon
        Me.Label12.Location = New System.Drawing.Point(34, 5)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(9, 5)
        Me.Label12.TabIndex = 178
        Me.Label12.Tag = "1"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip.SetToolTip(Me.Label12, "Draw Rod")
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.White
        Me.Label17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label17.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.Maroon
        Me.Label17.Location = New System.Drawing.Point(34, 5)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(9, 5)
        Me.Label17.TabIndex = 178
        Me.Label17.Tag = "1"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip.SetToolTip(Me.Label17, "Draw Rod")
        '
        'mnuCProperties
        '
        Me.mnuCProperties.Image = CType(resources.GetObject("mnuCProperties.Image"), System.Drawing.Image)
        Me.mnuCProperties.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuCProperties.Name = "mnuCProperties"
        Me.mnuCProperties.Size = New System.Drawing.Size(245, 22)
        Me.mnuCProperties.Text = "Properties"
        '
        'pnlType
        '
        Me.pnlType.BackColor = System.Drawing.Color.White
        Me.pnlType.Controls.Add(Me.pnlFrameOptions)
        Me.pnlType.Controls.Add(Me.InsideTopcap)
        Me.pnlType.Controls.Add(Me.OutSideTopcap)
        Me.pnlType.Controls.Add(Me.OutsidePanel_raceway)
        Me.pnlType.Controls.Add(Me.InsidePanel_raceway)
        Me.pnlType.Controls.Add(Me.pnlTopCap)
        Me.pnlType.Controls.Add(Me.pnlLabel0)
        Me.pnlType.Controls.Add(Me.pnlLabel3)
        Me.pnlType.Controls.Add(Me.pnlLabel2)
        Me.pnlType.Controls.Add(Me.pnlLabel1)
        Me.pnlType.Controls.Add(Me.lblInside)
        Me.pnlType.Controls.Add(Me.lblOutside)
        Me.pnlType.Controls.Add(Me.InsidePanel0)
        Me.pnlType.Controls.Add(Me.OutsidePanel0)
        Me.pnlType.Controls.Add(Me.OutsidePanel3)
        Me.pnlType.Controls.Add(Me.OutsidePanel2)
        Me.pnlType.Controls.Add(Me.OutsidePanel1)
        Me.pnlType.Controls.Add(Me.InsidePanel2)
        Me.pnlType.Controls.Add(Me.InsidePanel1)
        Me.pnlType.Controls.Add(Me.InsidePanel3)
        Me.pnlType.Location = New System.Drawing.Point(35, 152)
        Me.pnlType.Name = "pnlType"
        Me.pnlType.Size = New System.Drawing.Size(327, 206)
        Me.pnlType.TabIndex = 183
        Me.pnlType.Visible = False
        '
        'pnlFrameOptions
        '
        Me.pnlFrameOptions.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.pnlFrameOptions.BackColor = System.Drawing.Color.White
        Me.pnlFrameOptions.ContextMenuStrip = Me.mnuPopupPanel
        Me.pnlFrameOptions.Controls.Add(Me.lblDrawRoad)
        Me.pnlFrameOptions.Controls.Add(Me.lblSideCover)
        Me.pnlFrameOptions.Controls.Add(Me.lblBareFramePower)
        Me.pnlFrameOptions.Controls.Add(Me.lblMnorail)
        Me.pnlFrameOptions.Location = New System.Drawing.Point(226, 144)
        Me.pnlFrameOptions.Name = "pnlFrameOptions"
        Me.pnlFrameOptions.Size = New System.Drawing.Size(81, 60)
        Me.pnlFrameOptions.TabIndex = 198
        Me.pnlFrameOptions.Tag = "1"
        Me.pnlFrameOptions.Visible = False
        '
        'mnuPopupPanel
        '
        Me.mnuPopupPanel.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuCPanel, Me.mnuCatalogView_Panel, Me.ToolStripSeparator10, Me.mnuCRemoveTop, Me.mnuCRemoveAll, Me.mnuCClearAll, Me.ToolStripSeparator8, Me.mnuCMatch, Me.mnuCMatchOutToIn, Me.ToolStripSeparator9, Me.mnuCProperties})
        Me.mnuPopupPanel.Name = "mnuPopupPanel"
        Me.mnuPopupPanel.Size = New System.Drawing.Size(246, 198)
        '
        'mnuCPanel
        '
        Me.mnuCPanel.Image = CType(resources.GetObject("mnuCPanel.Image"), System.Drawing.Image)
        Me.mnuCPanel.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuCPanel.Name = "mnuCPanel"
        Me.mnuCPanel.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.T), System.Windows.Forms.Keys)
        Me.mnuCPanel.Size = New System.Drawing.Size(245, 22)
        Me.mnuCPanel.Text = "Panel Options"
        '
        'mnuCatalogView_Panel
        '
        Me.mnuCatalogView_Panel.Image = CType(resources.GetObject("mnuCatalogView_Panel.Image"), System.Drawing.Image)
        Me.mnuCatalogView_Panel.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuCatalogView_Panel.Name = "mnuCatalogView_Panel"
        Me.mnuCatalogView_Panel.Size = New System.Drawing.Size(245, 22)
        Me.mnuCatalogView_Panel.Text = "Catalog View"
        '
        'ToolStripSeparator10
        '
        Me.ToolStripSeparator10.Name = "ToolStripSeparator10"
        Me.ToolStripSeparator10.Size = New System.Drawing.Size(242, 6)
        '
        'mnuCRemoveTop
        '
        Me.mnuCRemoveTop.Image = CType(resources.GetObject("mnuCRemoveTop.Image"), System.Drawing.Image)
        Me.mnuCRemoveTop.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuCRemoveTop.Name = "mnuCRemoveTop"
        Me.mnuCRemoveTop.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.R), System.Windows.Forms.Keys)
        Me.mnuCRemoveTop.Size = New System.Drawing.Size(245, 22)
        Me.mnuCRemoveTop.Text = "Remove Top Add-On"
        '
        'mnuCRemoveAll
        '
        Me.mnuCRemoveAll.Image = CType(resources.GetObject("mnuCRemoveAll.Image"), System.Drawing.Image)
        Me.mnuCRemoveAll.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuCRemoveAll.Name = "mnuCRemoveAll"
        Me.mnuCRemoveAll.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.A), System.Windows.Forms.Keys)
        Me.mnuCRemoveAll.Size = New System.Drawing.Size(245, 22)
        Me.mnuCRemoveAll.Text = "Remove All Add-On"
        '
        'InsideTopcap
        '
        Me.InsideTopcap.BackgroundImage = CType(resources.GetObject("InsideTopcap.BackgroundImage"), System.Drawing.Image)
        Me.InsideTopcap.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.InsideTopcap.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.InsideTopcap.Location = New System.Drawing.Point(116, 13)
        Me.InsideTopcap.Name = "InsideTopcap"
        Me.InsideTopcap.Size = New System.Drawing.Size(110, 5)
        Me.InsideTopcap.TabIndex = 197
        '
        'OutSideTopcap
        '
        Me.OutSideTopcap.BackgroundImage = CType(resources.GetObject("OutSideTopcap.BackgroundImage"), System.Drawing.Image)
        Me.OutSideTopcap.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.OutSideTopcap.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OutSideTopcap.Location = New System.Drawing.Point(0, 13)
        Me.OutSideTopcap.Name = "OutSideTopcap"
        Me.OutSideTopcap.Size = New System.Drawing.Size(110, 5)
        Me.OutSideTopcap.TabIndex = 196
        '
        'OutsidePanel_raceway
        '
        Me.OutsidePanel_raceway.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.OutsidePanel_raceway.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.OutsidePanel_raceway.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.OutsidePanel_raceway.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OutsidePanel_raceway.Controls.Add(Me.pnlPowerJG_out)
        Me.OutsidePanel_raceway.Controls.Add(Me.pnpPowerR_Out)
        Me.OutsidePanel_raceway.Cursor = System.Windows.Forms.Cursors.Default
        Me.OutsidePanel_raceway.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OutsidePanel_raceway.ForeColor = System.Drawing.SystemColors.WindowText
        Me.OutsidePanel_raceway.Location = New System.Drawing.Point(0, 178)
        Me.OutsidePanel_raceway.Name = "OutsidePanel_raceway"
        Me.OutsidePanel_raceway.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OutsidePanel_raceway.Size = New System.Drawing.Size(110, 12)
        Me.OutsidePanel_raceway.TabIndex = 149
        '
        'pnlPowerJG_out
        '
        Me.pnlPowerJG_out.BackColor = System.Drawing.Color.Transparent
        Me.pnlPowerJG_out.ContextMenuStrip = Me.mnuPopupPanel
        Me.pnlPowerJG_out.Controls.Add(Me.Label22)
        Me.pnlPowerJG_out.Controls.Add(Me.Label23)
        Me.pnlPowerJG_out.Controls.Add(Me.Label12)
        Me.pnlPowerJG_out.Location = New System.Drawing.Point(0, 0)
        Me.pnlPowerJG_out.Name = "pnlPowerJG_out"
        Me.pnlPowerJG_out.Size = New System.Drawing.Size(110, 12)
        Me.pnlPowerJG_out.TabIndex = 199
        Me.pnlPowerJG_out.Tag = "1"
        Me.pnlPowerJG_out.Visible = False
        '
        'Label22
        '
        Me.Label22.BackColor = System.Drawing.Color.White
        Me.Label22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label22.Location = New System.Drawing.Point(58, 2)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(9, 5)
        Me.Label22.TabIndex = 181
        Me.Label22.Visible = False
        '
        'Label23
        '
        Me.Label23.BackColor = System.Drawing.Color.White
        Me.Label23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label23.Location = New System.Drawing.Point(46, 2)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(9, 5)
        Me.Label23.TabIndex = 180
        Me.Label23.Visible = False
        '
        'pnpPowerR_Out
        '
        Me.pnpPowerR_Out.BackColor = System.Drawing.Color.Transparent
        Me.pnpPowerR_Out.ContextMenuStrip = Me.mnuPopupPanel
        Me.pnpPowerR_Out.Controls.Add(Me.Label32)
        Me.pnpPowerR_Out.Controls.Add(Me.Label38)
        Me.pnpPowerR_Out.Location = New System.Drawing.Point(0, 0)
        Me.pnpPowerR_Out.Name = "pnpPowerR_Out"
        Me.pnpPowerR_Out.Size = New System.Drawing.Size(110, 12)
        Me.pnpPowerR_Out.TabIndex = 201
        Me.pnpPowerR_Out.Tag = "1"
        Me.pnpPowerR_Out.Visible = False
        '
        'Label32
        '
        Me.Label32.BackColor = System.Drawing.Color.White
        Me.Label32.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label32.Location = New System.Drawing.Point(64, 4)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(9, 5)
        Me.Label32.TabIndex = 181
        Me.Label32.Visible = False
        '
        'Label38
        '
        Me.Label38.BackColor = System.Drawing.Color.White
        Me.Label38.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label38.Location = New System.Drawing.Point(40, 4)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(9, 5)
        Me.Label38.TabIndex = 180
        Me.Label38.Visible = False
        '
        'InsidePanel_raceway
        '
        Me.InsidePanel_raceway.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.InsidePanel_raceway.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.InsidePanel_raceway.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.InsidePanel_raceway.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.InsidePanel_raceway.Controls.Add(Me.pnlPowerH_In)
        Me.InsidePanel_raceway.Controls.Add(Me.pnlPowerR_in)
        Me.InsidePanel_raceway.Controls.Add(Me.pnlPowerJG_in)
        Me.InsidePanel_raceway.Cursor = System.Windows.Forms.Cursors.Default
        Me.InsidePanel_raceway.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InsidePanel_raceway.ForeColor = System.Drawing.SystemColors.WindowText
        Me.InsidePanel_raceway.Location = New System.Drawing.Point(116, 178)
        Me.InsidePanel_raceway.Name = "InsidePanel_raceway"
        Me.InsidePanel_raceway.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.InsidePanel_raceway.Size = New System.Drawing.Size(110, 12)
        Me.InsidePanel_raceway.TabIndex = 148
        '
        'pnlPowerH_In
        '
        Me.pnlPowerH_In.BackColor = System.Drawing.Color.Transparent
        Me.pnlPowerH_In.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlPowerH_In.ContextMenuStrip = Me.mnuPopupPanel
        Me.pnlPowerH_In.Controls.Add(Me.Label31)
        Me.pnlPowerH_In.Controls.Add(Me.Label43)
        Me.pnlPowerH_In.Location = New System.Drawing.Point(46, 0)
        Me.pnlPowerH_In.Name = "pnlPowerH_In"
        Me.pnlPowerH_In.Size = New System.Drawing.Size(25, 9)
        Me.pnlPowerH_In.TabIndex = 203
        Me.pnlPowerH_In.Tag = "1"
        Me.pnlPowerH_In.Visible = False
        '
        'Label31
        '
        Me.Label31.BackColor = System.Drawing.Color.White
        Me.Label31.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label31.Location = New System.Drawing.Point(13, 1)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(9, 5)
        Me.Label31.TabIndex = 181
        Me.Label31.Visible = False
        '
        'Label43
        '
        Me.Label43.BackColor = System.Drawing.Color.White
        Me.Label43.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label43.Location = New System.Drawing.Point(1, 1)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(9, 5)
        Me.Label43.TabIndex = 180
        Me.Label43.Visible = False
        '
        'pnlPowerR_in
        '
        Me.pnlPowerR_in.BackColor = System.Drawing.Color.Transparent
        Me.pnlPowerR_in.ContextMenuStrip = Me.mnuPopupPanel
        Me.pnlPowerR_in.Controls.Add(Me.Label25)
        Me.pnlPowerR_in.Controls.Add(Me.Label30)
        Me.pnlPowerR_in.Location = New System.Drawing.Point(0, 0)
        Me.pnlPowerR_in.Name = "pnlPowerR_in"
        Me.pnlPowerR_in.Size = New System.Drawing.Size(110, 12)
        Me.pnlPowerR_in.TabIndex = 202
        Me.pnlPowerR_in.Tag = "1"
        Me.pnlPowerR_in.Visible = False
        '
        'Label25
        '
        Me.Label25.BackColor = System.Drawing.Color.White
        Me.Label25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label25.Location = New System.Drawing.Point(64, 4)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(9, 5)
        Me.Label25.TabIndex = 181
        Me.Label25.Visible = False
        '
        'Label30
        '
        Me.Label30.BackColor = System.Drawing.Color.White
        Me.Label30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label30.Location = New System.Drawing.Point(40, 4)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(9, 5)
        Me.Label30.TabIndex = 180
        Me.Label30.Visible = False
        '
        'pnlPowerJG_in
        '
        Me.pnlPowerJG_in.BackColor = System.Drawing.Color.Transparent
        Me.pnlPowerJG_in.ContextMenuStrip = Me.mnuPopupPanel
        Me.pnlPowerJG_in.Controls.Add(Me.Label14)
        Me.pnlPowerJG_in.Controls.Add(Me.Label16)
        Me.pnlPowerJG_in.Controls.Add(Me.Label17)
        Me.pnlPowerJG_in.Location = New System.Drawing.Point(0, 0)
        Me.pnlPowerJG_in.Name = "pnlPowerJG_in"
        Me.pnlPowerJG_in.Size = New System.Drawing.Size(110, 12)
        Me.pnlPowerJG_in.TabIndex = 200
        Me.pnlPowerJG_in.Tag = "1"
        Me.pnlPowerJG_in.Visible = False
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.White
        Me.Label14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label14.Location = New System.Drawing.Point(58, 2)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(9, 5)
        Me.Label14.TabIndex = 181
        Me.Label14.Visible = False
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.White
        Me.Label16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label16.Location = New System.Drawing.Point(46, 2)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(9, 5)
        Me.Label16.TabIndex = 180
        Me.Label16.Visible = False
        '
        'pnlTopCap
        '
        Me.pnlTopCap.BackColor = System.Drawing.Color.White
        Me.pnlTopCap.Controls.Add(Me.lblTopcap)
        Me.pnlTopCap.Controls.Add(Me.lblTopCapCap)
        Me.pnlTopCap.Controls.Add(Me.picTopTrimOption)
        Me.pnlTopCap.Location = New System.Drawing.Point(0, 0)
        Me.pnlTopCap.Name = "pnlTopCap"
        Me.pnlTopCap.Size = New System.Drawing.Size(224, 13)
        Me.pnlTopCap.TabIndex = 184
        '
        'lblTopcap
        '
        Me.lblTopcap.BackColor = System.Drawing.Color.White
        Me.lblTopcap.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTopcap.ForeColor = System.Drawing.Color.Fuchsia
        Me.lblTopcap.Location = New System.Drawing.Point(100, 0)
        Me.lblTopcap.Name = "lblTopcap"
        Me.lblTopcap.Size = New System.Drawing.Size(105, 13)
        Me.lblTopcap.TabIndex = 196
        Me.lblTopcap.Text = "FT11A"
        Me.lblTopcap.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblTopCapCap
        '
        Me.lblTopCapCap.BackColor = System.Drawing.Color.White
        Me.lblTopCapCap.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTopCapCap.ForeColor = System.Drawing.Color.Fuchsia
        Me.lblTopCapCap.Location = New System.Drawing.Point(0, 0)
        Me.lblTopCapCap.Name = "lblTopCapCap"
        Me.lblTopCapCap.Size = New System.Drawing.Size(78, 13)
        Me.lblTopCapCap.TabIndex = 198
        Me.lblTopCapCap.Text = "Top Cap"
        '
        'picTopTrimOption
        '
        Me.picTopTrimOption.BackColor = System.Drawing.Color.Transparent
        Me.picTopTrimOption.Location = New System.Drawing.Point(210, 0)
        Me.picTopTrimOption.Name = "picTopTrimOption"
        Me.picTopTrimOption.Size = New System.Drawing.Size(11, 11)
        Me.picTopTrimOption.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picTopTrimOption.TabIndex = 197
        Me.picTopTrimOption.TabStop = False
        Me.picTopTrimOption.Tag = "0"
        '
        'pnlLabel0
        '
        Me.pnlLabel0.BackColor = System.Drawing.Color.White
        Me.pnlLabel0.ContextMenuStrip = Me.mnuPopupPanel
        Me.pnlLabel0.Controls.Add(Me.lblPanelOut0)
        Me.pnlLabel0.Controls.Add(Me.OutsidePictureZero)
        Me.pnlLabel0.Location = New System.Drawing.Point(226, 110)
        Me.pnlLabel0.Name = "pnlLabel0"
        Me.pnlLabel0.Size = New System.Drawing.Size(97, 14)
        Me.pnlLabel0.TabIndex = 188
        Me.pnlLabel0.Tag = "0"
        Me.pnlLabel0.Visible = False
        '
        'lblPanelOut0
        '
        Me.lblPanelOut0.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lblPanelOut0.AutoSize = True
        Me.lblPanelOut0.BackColor = System.Drawing.Color.White
        Me.lblPanelOut0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPanelOut0.ForeColor = System.Drawing.Color.Black
        Me.lblPanelOut0.Location = New System.Drawing.Point(3, 0)
        Me.lblPanelOut0.Name = "lblPanelOut0"
        Me.lblPanelOut0.Size = New System.Drawing.Size(68, 14)
        Me.lblPanelOut0.TabIndex = 176
        Me.lblPanelOut0.Tag = "0"
        Me.lblPanelOut0.Text = "Panel Fr 68H"
        Me.lblPanelOut0.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'OutsidePictureZero
        '
        Me.OutsidePictureZero.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OutsidePictureZero.BackColor = System.Drawing.Color.Transparent
        Me.OutsidePictureZero.Cursor = System.Windows.Forms.Cursors.Hand
        Me.OutsidePictureZero.Image = CType(resources.GetObject("outsidePic_0.Image"), System.Drawing.Image)
        Me.OutsidePictureZero.Location = New System.Drawing.Point(83, 0)
        Me.OutsidePictureZero.Name = "outsidePic_0"
        Me.OutsidePictureZero.Size = New System.Drawing.Size(11, 11)
        Me.OutsidePictureZero.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.OutsidePictureZero.TabIndex = 180
        Me.OutsidePictureZero.TabStop = False
        Me.OutsidePictureZero.Tag = "0"
        '
        'pnlLabel3
        '
        Me.pnlLabel3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.pnlLabel3.BackColor = System.Drawing.Color.White
        Me.pnlLabel3.ContextMenuStrip = Me.mnuPopupPanel
        Me.pnlLabel3.Controls.Add(Me.OutsidePictureThree)
        Me.pnlLabel3.Controls.Add(Me.lblPanelOut3)
        Me.pnlLabel3.Location = New System.Drawing.Point(226, 47)
        Me.pnlLabel3.Name = "pnlLabel3"
        Me.pnlLabel3.Size = New System.Drawing.Size(97, 14)
        Me.pnlLabel3.TabIndex = 191
        Me.pnlLabel3.Tag = "3"
        Me.pnlLabel3.Visible = False
        '
        'OutsidePictureThree
        '
        Me.OutsidePictureThree.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OutsidePictureThree.BackColor = System.Drawing.Color.Transparent
        Me.OutsidePictureThree.Cursor = System.Windows.Forms.Cursors.Hand
        Me.OutsidePictureThree.Image = CType(resources.GetObject("outsidePic_3.Image"), System.Drawing.Image)
        Me.OutsidePictureThree.Location = New System.Drawing.Point(83, 0)
        Me.OutsidePictureThree.Name = "outsidePic_3"
        Me.OutsidePictureThree.Size = New System.Drawing.Size(11, 11)
        Me.OutsidePictureThree.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.OutsidePictureThree.TabIndex = 180
        Me.OutsidePictureThree.TabStop = False
        Me.OutsidePictureThree.Tag = "3"
        '
        'lblPanelOut3
        '
        Me.lblPanelOut3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lblPanelOut3.AutoSize = True
        Me.lblPanelOut3.BackColor = System.Drawing.Color.White
        Me.lblPanelOut3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPanelOut3.ForeColor = System.Drawing.Color.Black
        Me.lblPanelOut3.Location = New System.Drawing.Point(3, 0)
        Me.lblPanelOut3.Name = "lblPanelOut3"
        Me.lblPanelOut3.Size = New System.Drawing.Size(48, 14)
        Me.lblPanelOut3.TabIndex = 176
        Me.lblPanelOut3.Tag = "3"
        Me.lblPanelOut3.Text = "Stacking"
        Me.lblPanelOut3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnlLabel2
        '
        Me.pnlLabel2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.pnlLabel2.BackColor = System.Drawing.Color.Transparent
        Me.pnlLabel2.ContextMenuStrip = Me.mnuPopupPanel
        Me.pnlLabel2.Controls.Add(Me.lblPanelOut2)
        Me.pnlLabel2.Controls.Add(Me.OutsidePictureTwo)
        Me.pnlLabel2.Location = New System.Drawing.Point(226, 47)
        Me.pnlLabel2.Name = "pnlLabel2"
        Me.pnlLabel2.Size = New System.Drawing.Size(97, 14)
        Me.pnlLabel2.TabIndex = 190
        Me.pnlLabel2.Tag = "2"
        '
        'lblPanelOut2
        '
        Me.lblPanelOut2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lblPanelOut2.AutoSize = True
        Me.lblPanelOut2.BackColor = System.Drawing.Color.Transparent
        Me.lblPanelOut2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPanelOut2.ForeColor = System.Drawing.Color.Black
        Me.lblPanelOut2.Location = New System.Drawing.Point(3, 0)
        Me.lblPanelOut2.Name = "lblPanelOut2"
        Me.lblPanelOut2.Size = New System.Drawing.Size(48, 14)
        Me.lblPanelOut2.TabIndex = 176
        Me.lblPanelOut2.Tag = "2"
        Me.lblPanelOut2.Text = "Stacking"
        Me.lblPanelOut2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'OutsidePictureTwo
        '
        Me.OutsidePictureTwo.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OutsidePictureTwo.BackColor = System.Drawing.Color.Transparent
        Me.OutsidePictureTwo.Cursor = System.Windows.Forms.Cursors.Hand
        Me.OutsidePictureTwo.Image = CType(resources.GetObject("outsidePic_2.Image"), System.Drawing.Image)
        Me.OutsidePictureTwo.Location = New System.Drawing.Point(83, 0)
        Me.OutsidePictureTwo.Name = "outsidePic_2"
        Me.OutsidePictureTwo.Size = New System.Drawing.Size(11, 11)
        Me.OutsidePictureTwo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.OutsidePictureTwo.TabIndex = 180
        Me.OutsidePictureTwo.TabStop = False
        Me.OutsidePictureTwo.Tag = "2"
        '
        'pnlLabel1
        '
        Me.pnlLabel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.pnlLabel1.BackColor = System.Drawing.Color.Transparent
        Me.pnlLabel1.ContextMenuStrip = Me.mnuPopupPanel
        Me.pnlLabel1.Controls.Add(Me.lblPanelOut1)
        Me.pnlLabel1.Controls.Add(Me.OutsidePictureOne)
        Me.pnlLabel1.Location = New System.Drawing.Point(226, 47)
        Me.pnlLabel1.Name = "pnlLabel1"
        Me.pnlLabel1.Size = New System.Drawing.Size(97, 14)
        Me.pnlLabel1.TabIndex = 189
        Me.pnlLabel1.Tag = "1"
        '
        'lblPanelOut1
        '
        Me.lblPanelOut1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lblPanelOut1.AutoSize = True
        Me.lblPanelOut1.BackColor = System.Drawing.Color.Transparent
        Me.lblPanelOut1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPanelOut1.ForeColor = System.Drawing.Color.Black
        Me.lblPanelOut1.Location = New System.Drawing.Point(3, 0)
        Me.lblPanelOut1.Name = "lblPanelOut1"
        Me.lblPanelOut1.Size = New System.Drawing.Size(48, 14)
        Me.lblPanelOut1.TabIndex = 176
        Me.lblPanelOut1.Tag = "1"
        Me.lblPanelOut1.Text = "Stacking"
        Me.lblPanelOut1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'OutsidePictureOne
        '
        Me.OutsidePictureOne.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OutsidePictureOne.BackColor = System.Drawing.Color.Transparent
        Me.OutsidePictureOne.Cursor = System.Windows.Forms.Cursors.Hand
        Me.OutsidePictureOne.Image = CType(resources.GetObject("outsidePic_1.Image"), System.Drawing.Image)
        Me.OutsidePictureOne.Location = New System.Drawing.Point(83, 0)
        Me.OutsidePictureOne.Name = "outsidePic_1"
        Me.OutsidePictureOne.Size = New System.Drawing.Size(11, 11)
        Me.OutsidePictureOne.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.OutsidePictureOne.TabIndex = 180
        Me.OutsidePictureOne.TabStop = False
        Me.OutsidePictureOne.Tag = "1"
        '
        'lblInside
        '
        Me.lblInside.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblInside.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInside.ForeColor = System.Drawing.Color.Black
        Me.lblInside.Location = New System.Drawing.Point(160, 190)
        Me.lblInside.Name = "lblInside"
        Me.lblInside.Size = New System.Drawing.Size(35, 14)
        Me.lblInside.TabIndex = 8
        Me.lblInside.Text = "Inside"
        Me.lblInside.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'lblOutside
        '
        Me.lblOutside.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblOutside.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOutside.ForeColor = System.Drawing.Color.Black
        Me.lblOutside.Location = New System.Drawing.Point(28, 190)
        Me.lblOutside.Name = "lblOutside"
        Me.lblOutside.Size = New System.Drawing.Size(44, 14)
        Me.lblOutside.TabIndex = 7
        Me.lblOutside.Text = "Outside"
        Me.lblOutside.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'InsidePanel0
        '
        Me.InsidePanel0.BackColor = System.Drawing.Color.White
        Me.InsidePanel0.BackgroundImage = CType(resources.GetObject("InsidePanel0.BackgroundImage"), System.Drawing.Image)
        Me.InsidePanel0.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.InsidePanel0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.InsidePanel0.ContextMenuStrip = Me.mnuPopupPanel
        Me.InsidePanel0.Controls.Add(Me.Markin5_)
        Me.InsidePanel0.Controls.Add(Me.markin6_)
        Me.InsidePanel0.Controls.Add(Me.markin4_)
        Me.InsidePanel0.Controls.Add(Me.markin3_)
        Me.InsidePanel0.Controls.Add(Me.markin8_)
        Me.InsidePanel0.Controls.Add(Me.markin1_)
        Me.InsidePanel0.Controls.Add(Me.markin2_)
        Me.InsidePanel0.Controls.Add(Me.markin0_)
        Me.InsidePanel0.Controls.Add(Me.markin5)
        Me.InsidePanel0.Controls.Add(Me.MarkIn4)
        Me.InsidePanel0.Controls.Add(Me.MarkIn8)
        Me.InsidePanel0.Controls.Add(Me.MarkIn3)
        Me.InsidePanel0.Controls.Add(Me.MarkIn7)
        Me.InsidePanel0.Controls.Add(Me.MarkIn6)
        Me.InsidePanel0.Controls.Add(Me.MarkIn7_)
        Me.InsidePanel0.Controls.Add(Me.MarkIn2)
        Me.InsidePanel0.Controls.Add(Me.MarkIn0)
        Me.InsidePanel0.Controls.Add(Me.MarkIn1)
        Me.InsidePanel0.Location = New System.Drawing.Point(116, 18)
        Me.InsidePanel0.Name = "InsidePanel0"
        Me.InsidePanel0.Size = New System.Drawing.Size(110, 160)
        Me.InsidePanel0.TabIndex = 192
        Me.InsidePanel0.Tag = "0"
        Me.InsidePanel0.Visible = False
        '
        'Markin5_
        '
        Me.Markin5_.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Markin5_.BackColor = System.Drawing.Color.Black
        Me.Markin5_.Location = New System.Drawing.Point(97, 96)
        Me.Markin5_.Name = "Markin5_"
        Me.Markin5_.Size = New System.Drawing.Size(10, 1)
        Me.Markin5_.TabIndex = 204
        '
        'markin6_
        '
        Me.markin6_.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.markin6_.BackColor = System.Drawing.Color.Black
        Me.markin6_.ForeColor = System.Drawing.Color.Magenta
        Me.markin6_.Location = New System.Drawing.Point(97, 112)
        Me.markin6_.Name = "markin6_"
        Me.markin6_.Size = New System.Drawing.Size(10, 1)
        Me.markin6_.TabIndex = 203
        '
        'markin4_
        '
        Me.markin4_.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.markin4_.BackColor = System.Drawing.Color.Black
        Me.markin4_.ForeColor = System.Drawing.Color.Magenta
        Me.markin4_.Location = New System.Drawing.Point(97, 80)
        Me.markin4_.Name = "markin4_"
        Me.markin4_.Size = New System.Drawing.Size(10, 1)
        Me.markin4_.TabIndex = 202
        '
        'markin3_
        '
        Me.markin3_.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.markin3_.BackColor = System.Drawing.Color.Black
        Me.markin3_.ForeColor = System.Drawing.Color.Magenta
        Me.markin3_.Location = New System.Drawing.Point(97, 64)
        Me.markin3_.Name = "markin3_"
        Me.markin3_.Size = New System.Drawing.Size(10, 1)
        Me.markin3_.TabIndex = 201
        '
        'markin8_
        '
        Me.markin8_.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.markin8_.BackColor = System.Drawing.Color.Black
        Me.markin8_.ForeColor = System.Drawing.Color.Magenta
        Me.markin8_.Location = New System.Drawing.Point(97, 144)
        Me.markin8_.Name = "markin8_"
        Me.markin8_.Size = New System.Drawing.Size(10, 1)
        Me.markin8_.TabIndex = 200
        '
        'markin1_
        '
        Me.markin1_.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.markin1_.BackColor = System.Drawing.Color.Black
        Me.markin1_.Location = New System.Drawing.Point(97, 48)
        Me.markin1_.Name = "markin1_"
        Me.markin1_.Size = New System.Drawing.Size(10, 1)
        Me.markin1_.TabIndex = 193
        '
        'markin2_
        '
        Me.markin2_.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.markin2_.BackColor = System.Drawing.Color.Black
        Me.markin2_.Location = New System.Drawing.Point(97, 32)
        Me.markin2_.Name = "markin2_"
        Me.markin2_.Size = New System.Drawing.Size(10, 1)
        Me.markin2_.TabIndex = 192
        '
        'markin0_
        '
        Me.markin0_.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.markin0_.BackColor = System.Drawing.Color.Black
        Me.markin0_.Location = New System.Drawing.Point(97, 16)
        Me.markin0_.Name = "markin0_"
        Me.markin0_.Size = New System.Drawing.Size(10, 1)
        Me.markin0_.TabIndex = 191
        '
        'markin5
        '
        Me.markin5.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.markin5.BackColor = System.Drawing.Color.Black
        Me.markin5.Location = New System.Drawing.Point(0, 96)
        Me.markin5.Name = "markin5"
        Me.markin5.Size = New System.Drawing.Size(10, 1)
        Me.markin5.TabIndex = 190
        '
        'MarkIn4
        '
        Me.MarkIn4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MarkIn4.BackColor = System.Drawing.Color.Black
        Me.MarkIn4.Location = New System.Drawing.Point(0, 80)
        Me.MarkIn4.Name = "MarkIn4"
        Me.MarkIn4.Size = New System.Drawing.Size(10, 1)
        Me.MarkIn4.TabIndex = 188
        '
        'MarkIn8
        '
        Me.MarkIn8.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MarkIn8.BackColor = System.Drawing.Color.Black
        Me.MarkIn8.Location = New System.Drawing.Point(0, 128)
        Me.MarkIn8.Name = "MarkIn8"
        Me.MarkIn8.Size = New System.Drawing.Size(10, 1)
        Me.MarkIn8.TabIndex = 187
        '
        'MarkIn3
        '
        Me.MarkIn3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MarkIn3.BackColor = System.Drawing.Color.Black
        Me.MarkIn3.Location = New System.Drawing.Point(0, 64)
        Me.MarkIn3.Name = "MarkIn3"
        Me.MarkIn3.Size = New System.Drawing.Size(10, 1)
        Me.MarkIn3.TabIndex = 186
        '
        'MarkIn7
        '
        Me.MarkIn7.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MarkIn7.BackColor = System.Drawing.Color.Black
        Me.MarkIn7.Location = New System.Drawing.Point(0, 144)
        Me.MarkIn7.Name = "MarkIn7"
        Me.MarkIn7.Size = New System.Drawing.Size(10, 1)
        Me.MarkIn7.TabIndex = 183
        '
        'MarkIn6
        '
        Me.MarkIn6.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MarkIn6.BackColor = System.Drawing.Color.Black
        Me.MarkIn6.Location = New System.Drawing.Point(0, 112)
        Me.MarkIn6.Name = "MarkIn6"
        Me.MarkIn6.Size = New System.Drawing.Size(10, 1)
        Me.MarkIn6.TabIndex = 184
        '
        'MarkIn7_
        '
        Me.MarkIn7_.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MarkIn7_.BackColor = System.Drawing.Color.Black
        Me.MarkIn7_.Location = New System.Drawing.Point(97, 128)
        Me.MarkIn7_.Name = "MarkIn7_"
        Me.MarkIn7_.Size = New System.Drawing.Size(10, 1)
        Me.MarkIn7_.TabIndex = 185
        '
        'MarkIn2
        '
        Me.MarkIn2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MarkIn2.BackColor = System.Drawing.Color.Black
        Me.MarkIn2.Location = New System.Drawing.Point(0, 48)
        Me.MarkIn2.Name = "MarkIn2"
        Me.MarkIn2.Size = New System.Drawing.Size(10, 1)
        Me.MarkIn2.TabIndex = 181
        '
        'MarkIn0
        '
        Me.MarkIn0.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MarkIn0.BackColor = System.Drawing.Color.Black
        Me.MarkIn0.Location = New System.Drawing.Point(0, 16)
        Me.MarkIn0.Name = "MarkIn0"
        Me.MarkIn0.Size = New System.Drawing.Size(10, 1)
        Me.MarkIn0.TabIndex = 170
        '
        'MarkIn1
        '
        Me.MarkIn1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MarkIn1.BackColor = System.Drawing.Color.Black
        Me.MarkIn1.Location = New System.Drawing.Point(0, 32)
        Me.MarkIn1.Name = "MarkIn1"
        Me.MarkIn1.Size = New System.Drawing.Size(10, 1)
        Me.MarkIn1.TabIndex = 172
        '
        'OutsidePanel0
        '
        Me.OutsidePanel0.BackColor = System.Drawing.Color.White
        Me.OutsidePanel0.BackgroundImage = CType(resources.GetObject("OutsidePanel0.BackgroundImage"), System.Drawing.Image)
        Me.OutsidePanel0.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.OutsidePanel0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OutsidePanel0.ContextMenuStrip = Me.mnuPopupPanel
        Me.OutsidePanel0.Controls.Add(Me.markout8_)
        Me.OutsidePanel0.Controls.Add(Me.markout7_)
        Me.OutsidePanel0.Controls.Add(Me.markout6_)
        Me.OutsidePanel0.Controls.Add(Me.markout5_)
        Me.OutsidePanel0.Controls.Add(Me.markout8)
        Me.OutsidePanel0.Controls.Add(Me.markout7)
        Me.OutsidePanel0.Controls.Add(Me.markout6)
        Me.OutsidePanel0.Controls.Add(Me.markout5)
        Me.OutsidePanel0.Controls.Add(Me.MarkOut4_)
        Me.OutsidePanel0.Controls.Add(Me.Markout4)
        Me.OutsidePanel0.Controls.Add(Me.Markout1_)
        Me.OutsidePanel0.Controls.Add(Me.Markout3)
        Me.OutsidePanel0.Controls.Add(Me.Markout0_)
        Me.OutsidePanel0.Controls.Add(Me.Markout2_)
        Me.OutsidePanel0.Controls.Add(Me.Markout3_)
        Me.OutsidePanel0.Controls.Add(Me.Markout2)
        Me.OutsidePanel0.Controls.Add(Me.Markout0)
        Me.OutsidePanel0.Controls.Add(Me.Markout1)
        Me.OutsidePanel0.Location = New System.Drawing.Point(0, 18)
        Me.OutsidePanel0.Name = "OutsidePanel0"
        Me.OutsidePanel0.Size = New System.Drawing.Size(110, 160)
        Me.OutsidePanel0.TabIndex = 5
        Me.OutsidePanel0.Tag = "0"
        Me.OutsidePanel0.Visible = False
        '
        'markout8_
        '
        Me.markout8_.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.markout8_.BackColor = System.Drawing.Color.Black
        Me.markout8_.ForeColor = System.Drawing.Color.Magenta
        Me.markout8_.Location = New System.Drawing.Point(97, 144)
        Me.markout8_.Name = "markout8_"
        Me.markout8_.Size = New System.Drawing.Size(10, 1)
        Me.markout8_.TabIndex = 197
        '
        'markout7_
        '
        Me.markout7_.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.markout7_.BackColor = System.Drawing.Color.Black
        Me.markout7_.ForeColor = System.Drawing.Color.Magenta
        Me.markout7_.Location = New System.Drawing.Point(97, 128)
        Me.markout7_.Name = "markout7_"
        Me.markout7_.Size = New System.Drawing.Size(10, 1)
        Me.markout7_.TabIndex = 196
        '
        'markout6_
        '
        Me.markout6_.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.markout6_.BackColor = System.Drawing.Color.Black
        Me.markout6_.ForeColor = System.Drawing.Color.Magenta
        Me.markout6_.Location = New System.Drawing.Point(97, 112)
        Me.markout6_.Name = "markout6_"
        Me.markout6_.Size = New System.Drawing.Size(10, 1)
        Me.markout6_.TabIndex = 195
        '
        'markout5_
        '
        Me.markout5_.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.markout5_.BackColor = System.Drawing.Color.Black
        Me.markout5_.ForeColor = System.Drawing.Color.Magenta
        Me.markout5_.Location = New System.Drawing.Point(97, 96)
        Me.markout5_.Name = "markout5_"
        Me.markout5_.Size = New System.Drawing.Size(10, 1)
        Me.markout5_.TabIndex = 194
        '
        'markout8
        '
        Me.markout8.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.markout8.BackColor = System.Drawing.Color.Black
        Me.markout8.Location = New System.Drawing.Point(0, 144)
        Me.markout8.Name = "markout8"
        Me.markout8.Size = New System.Drawing.Size(10, 1)
        Me.markout8.TabIndex = 193
        '
        'markout7
        '
        Me.markout7.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.markout7.BackColor = System.Drawing.Color.Black
        Me.markout7.Location = New System.Drawing.Point(0, 128)
        Me.markout7.Name = "markout7"
        Me.markout7.Size = New System.Drawing.Size(10, 1)
        Me.markout7.TabIndex = 192
        '
        'markout6
        '
        Me.markout6.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.markout6.BackColor = System.Drawing.Color.Black
        Me.markout6.Location = New System.Drawing.Point(0, 112)
        Me.markout6.Name = "markout6"
        Me.markout6.Size = New System.Drawing.Size(10, 1)
        Me.markout6.TabIndex = 191
        '
        'markout5
        '
        Me.markout5.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.markout5.BackColor = System.Drawing.Color.Black
        Me.markout5.Location = New System.Drawing.Point(0, 96)
        Me.markout5.Name = "markout5"
        Me.markout5.Size = New System.Drawing.Size(10, 1)
        Me.markout5.TabIndex = 190
        '
        'MarkOut4_
        '
        Me.MarkOut4_.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MarkOut4_.BackColor = System.Drawing.Color.Black
        Me.MarkOut4_.ForeColor = System.Drawing.Color.Magenta
        Me.MarkOut4_.Location = New System.Drawing.Point(97, 80)
        Me.MarkOut4_.Name = "MarkOut4_"
        Me.MarkOut4_.Size = New System.Drawing.Size(10, 1)
        Me.MarkOut4_.TabIndex = 189
        '
        'Markout4
        '
        Me.Markout4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Markout4.BackColor = System.Drawing.Color.Black
        Me.Markout4.Location = New System.Drawing.Point(0, 80)
        Me.Markout4.Name = "Markout4"
        Me.Markout4.Size = New System.Drawing.Size(10, 1)
        Me.Markout4.TabIndex = 188
        '
        'Markout1_
        '
        Me.Markout1_.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Markout1_.BackColor = System.Drawing.Color.Black
        Me.Markout1_.ForeColor = System.Drawing.Color.Magenta
        Me.Markout1_.Location = New System.Drawing.Point(98, 32)
        Me.Markout1_.Name = "Markout1_"
        Me.Markout1_.Size = New System.Drawing.Size(10, 1)
        Me.Markout1_.TabIndex = 187
        '
        'Markout3
        '
        Me.Markout3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Markout3.BackColor = System.Drawing.Color.Black
        Me.Markout3.Location = New System.Drawing.Point(0, 64)
        Me.Markout3.Name = "Markout3"
        Me.Markout3.Size = New System.Drawing.Size(10, 1)
        Me.Markout3.TabIndex = 186
        '
        'Markout0_
        '
        Me.Markout0_.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Markout0_.BackColor = System.Drawing.Color.Black
        Me.Markout0_.ForeColor = System.Drawing.Color.Magenta
        Me.Markout0_.Location = New System.Drawing.Point(97, 16)
        Me.Markout0_.Name = "Markout0_"
        Me.Markout0_.Size = New System.Drawing.Size(10, 1)
        Me.Markout0_.TabIndex = 183
        '
        'Markout2_
        '
        Me.Markout2_.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Markout2_.BackColor = System.Drawing.Color.Black
        Me.Markout2_.ForeColor = System.Drawing.Color.Magenta
        Me.Markout2_.Location = New System.Drawing.Point(97, 48)
        Me.Markout2_.Name = "Markout2_"
        Me.Markout2_.Size = New System.Drawing.Size(10, 1)
        Me.Markout2_.TabIndex = 184
        '
        'Markout3_
        '
        Me.Markout3_.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Markout3_.BackColor = System.Drawing.Color.Black
        Me.Markout3_.ForeColor = System.Drawing.Color.Magenta
        Me.Markout3_.Location = New System.Drawing.Point(97, 64)
        Me.Markout3_.Name = "Markout3_"
        Me.Markout3_.Size = New System.Drawing.Size(10, 1)
        Me.Markout3_.TabIndex = 185
        '
        'Markout2
        '
        Me.Markout2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Markout2.BackColor = System.Drawing.Color.Black
        Me.Markout2.Location = New System.Drawing.Point(0, 48)
        Me.Markout2.Name = "Markout2"
        Me.Markout2.Size = New System.Drawing.Size(10, 1)
        Me.Markout2.TabIndex = 181
        '
        'Markout0
        '
        Me.Markout0.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Markout0.BackColor = System.Drawing.Color.Black
        Me.Markout0.Location = New System.Drawing.Point(0, 16)
        Me.Markout0.Name = "Markout0"
        Me.Markout0.Size = New System.Drawing.Size(10, 1)
        Me.Markout0.TabIndex = 170
        '
        'Markout1
        '
        Me.Markout1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Markout1.BackColor = System.Drawing.Color.Black
        Me.Markout1.Location = New System.Drawing.Point(0, 32)
        Me.Markout1.Name = "Markout1"
        Me.Markout1.Size = New System.Drawing.Size(10, 1)
        Me.Markout1.TabIndex = 172
        '
        'OutsidePanel3
        '
        Me.OutsidePanel3.BackColor = System.Drawing.Color.White
        Me.OutsidePanel3.BackgroundImage = CType(resources.GetObject("OutsidePanel3.BackgroundImage"), System.Drawing.Image)
        Me.OutsidePanel3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.OutsidePanel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OutsidePanel3.ContextMenuStrip = Me.mnuPopupPanel
        Me.OutsidePanel3.Controls.Add(Me.Markout15)
        Me.OutsidePanel3.Controls.Add(Me.Markout14)
        Me.OutsidePanel3.Controls.Add(Me.Label33)
        Me.OutsidePanel3.Controls.Add(Me.Label34)
        Me.OutsidePanel3.Location = New System.Drawing.Point(0, 16)
        Me.OutsidePanel3.Name = "OutsidePanel3"
        Me.OutsidePanel3.Size = New System.Drawing.Size(110, 32)
        Me.OutsidePanel3.TabIndex = 153
        Me.OutsidePanel3.Tag = "3"
        Me.OutsidePanel3.Visible = False
        '
        'Markout15
        '
        Me.Markout15.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Markout15.BackColor = System.Drawing.Color.Black
        Me.Markout15.Location = New System.Drawing.Point(97, 16)
        Me.Markout15.Name = "Markout15"
        Me.Markout15.Size = New System.Drawing.Size(10, 1)
        Me.Markout15.TabIndex = 183
        '
        'Markout14
        '
        Me.Markout14.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Markout14.BackColor = System.Drawing.Color.Black
        Me.Markout14.Location = New System.Drawing.Point(0, 16)
        Me.Markout14.Name = "Markout14"
        Me.Markout14.Size = New System.Drawing.Size(10, 1)
        Me.Markout14.TabIndex = 182
        '
        'Label33
        '
        Me.Label33.BackColor = System.Drawing.Color.Black
        Me.Label33.Location = New System.Drawing.Point(0, 153)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(115, 1)
        Me.Label33.TabIndex = 175
    End Sub

End Class
