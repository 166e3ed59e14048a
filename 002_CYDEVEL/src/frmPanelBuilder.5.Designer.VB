Partial Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPanelBuilder))
        Me.Label34.BackColor = System.Drawing.Color.Black
        Me.Label34.Location = New System.Drawing.Point(0, 135)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(115, 1)
        Me.Label34.TabIndex = 174
        '
        'OutsidePanel2
        '
        Me.OutsidePanel2.BackColor = System.Drawing.Color.White
        Me.OutsidePanel2.BackgroundImage = CType(resources.GetObject("OutsidePanel2.BackgroundImage"), System.Drawing.Image)
        Me.OutsidePanel2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.OutsidePanel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OutsidePanel2.ContextMenuStrip = Me.mnuPopupPanel
        Me.OutsidePanel2.Controls.Add(Me.Markout13)
        Me.OutsidePanel2.Controls.Add(Me.Markout12)
        Me.OutsidePanel2.Controls.Add(Me.Label28)
        Me.OutsidePanel2.Controls.Add(Me.Label29)
        Me.OutsidePanel2.Location = New System.Drawing.Point(0, 16)
        Me.OutsidePanel2.Name = "OutsidePanel2"
        Me.OutsidePanel2.Size = New System.Drawing.Size(110, 32)
        Me.OutsidePanel2.TabIndex = 152
        Me.OutsidePanel2.Tag = "2"
        Me.OutsidePanel2.Visible = False
        '
        'Markout13
        '
        Me.Markout13.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Markout13.BackColor = System.Drawing.Color.Black
        Me.Markout13.Location = New System.Drawing.Point(97, 16)
        Me.Markout13.Name = "Markout13"
        Me.Markout13.Size = New System.Drawing.Size(10, 1)
        Me.Markout13.TabIndex = 183
        '
        'Markout12
        '
        Me.Markout12.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Markout12.BackColor = System.Drawing.Color.Black
        Me.Markout12.Location = New System.Drawing.Point(0, 16)
        Me.Markout12.Name = "Markout12"
        Me.Markout12.Size = New System.Drawing.Size(10, 1)
        Me.Markout12.TabIndex = 182
        '
        'Label28
        '
        Me.Label28.BackColor = System.Drawing.Color.Black
        Me.Label28.Location = New System.Drawing.Point(0, 153)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(115, 1)
        Me.Label28.TabIndex = 175
        '
        'Label29
        '
        Me.Label29.BackColor = System.Drawing.Color.Black
        Me.Label29.Location = New System.Drawing.Point(0, 135)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(115, 1)
        Me.Label29.TabIndex = 174
        '
        'OutsidePanel1
        '
        Me.OutsidePanel1.BackColor = System.Drawing.Color.White
        Me.OutsidePanel1.BackgroundImage = CType(resources.GetObject("OutsidePanel1.BackgroundImage"), System.Drawing.Image)
        Me.OutsidePanel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.OutsidePanel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OutsidePanel1.ContextMenuStrip = Me.mnuPopupPanel
        Me.OutsidePanel1.Controls.Add(Me.Markout11)
        Me.OutsidePanel1.Controls.Add(Me.Markout10)
        Me.OutsidePanel1.Controls.Add(Me.Label26)
        Me.OutsidePanel1.Controls.Add(Me.Label27)
        Me.OutsidePanel1.Location = New System.Drawing.Point(0, 16)
        Me.OutsidePanel1.Name = "OutsidePanel1"
        Me.OutsidePanel1.Size = New System.Drawing.Size(110, 32)
        Me.OutsidePanel1.TabIndex = 151
        Me.OutsidePanel1.Tag = "1"
        Me.OutsidePanel1.Visible = False
        '
        'Markout11
        '
        Me.Markout11.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Markout11.BackColor = System.Drawing.Color.Black
        Me.Markout11.Location = New System.Drawing.Point(97, 16)
        Me.Markout11.Name = "Markout11"
        Me.Markout11.Size = New System.Drawing.Size(10, 1)
        Me.Markout11.TabIndex = 183
        '
        'Markout10
        '
        Me.Markout10.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Markout10.BackColor = System.Drawing.Color.Black
        Me.Markout10.Location = New System.Drawing.Point(0, 16)
        Me.Markout10.Name = "Markout10"
        Me.Markout10.Size = New System.Drawing.Size(10, 1)
        Me.Markout10.TabIndex = 182
        '
        'Label26
        '
        Me.Label26.BackColor = System.Drawing.Color.Black
        Me.Label26.Location = New System.Drawing.Point(0, 153)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(115, 1)
        Me.Label26.TabIndex = 175
        '
        'Label27
        '
        Me.Label27.BackColor = System.Drawing.Color.Black
        Me.Label27.Location = New System.Drawing.Point(0, 135)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(115, 1)
        Me.Label27.TabIndex = 174
        '
        'InsidePanel2
        '
        Me.InsidePanel2.BackColor = System.Drawing.Color.White
        Me.InsidePanel2.BackgroundImage = CType(resources.GetObject("InsidePanel2.BackgroundImage"), System.Drawing.Image)
        Me.InsidePanel2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.InsidePanel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.InsidePanel2.ContextMenuStrip = Me.mnuPopupPanel
        Me.InsidePanel2.Controls.Add(Me.MarkIn13)
        Me.InsidePanel2.Controls.Add(Me.MarkIn12)
        Me.InsidePanel2.Controls.Add(Me.Label49)
        Me.InsidePanel2.Controls.Add(Me.Label50)
        Me.InsidePanel2.Location = New System.Drawing.Point(116, 16)
        Me.InsidePanel2.Name = "InsidePanel2"
        Me.InsidePanel2.Size = New System.Drawing.Size(110, 32)
        Me.InsidePanel2.TabIndex = 194
        Me.InsidePanel2.Tag = "2"
        Me.InsidePanel2.Visible = False
        '
        'MarkIn13
        '
        Me.MarkIn13.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MarkIn13.BackColor = System.Drawing.Color.Black
        Me.MarkIn13.Location = New System.Drawing.Point(97, 16)
        Me.MarkIn13.Name = "MarkIn13"
        Me.MarkIn13.Size = New System.Drawing.Size(10, 1)
        Me.MarkIn13.TabIndex = 183
        '
        'MarkIn12
        '
        Me.MarkIn12.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MarkIn12.BackColor = System.Drawing.Color.Black
        Me.MarkIn12.Location = New System.Drawing.Point(1, 16)
        Me.MarkIn12.Name = "MarkIn12"
        Me.MarkIn12.Size = New System.Drawing.Size(10, 1)
        Me.MarkIn12.TabIndex = 182
        '
        'Label49
        '
        Me.Label49.BackColor = System.Drawing.Color.Black
        Me.Label49.Location = New System.Drawing.Point(0, 153)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(115, 1)
        Me.Label49.TabIndex = 175
        '
        'Label50
        '
        Me.Label50.BackColor = System.Drawing.Color.Black
        Me.Label50.Location = New System.Drawing.Point(0, 135)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(115, 1)
        Me.Label50.TabIndex = 174
        '
        'InsidePanel1
        '
        Me.InsidePanel1.BackColor = System.Drawing.Color.White
        Me.InsidePanel1.BackgroundImage = CType(resources.GetObject("InsidePanel1.BackgroundImage"), System.Drawing.Image)
        Me.InsidePanel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.InsidePanel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.InsidePanel1.ContextMenuStrip = Me.mnuPopupPanel
        Me.InsidePanel1.Controls.Add(Me.MarkIn11)
        Me.InsidePanel1.Controls.Add(Me.MarkIn10)
        Me.InsidePanel1.Controls.Add(Me.Label45)
        Me.InsidePanel1.Controls.Add(Me.Label46)
        Me.InsidePanel1.Location = New System.Drawing.Point(116, 16)
        Me.InsidePanel1.Name = "InsidePanel1"
        Me.InsidePanel1.Size = New System.Drawing.Size(110, 32)
        Me.InsidePanel1.TabIndex = 193
        Me.InsidePanel1.Tag = "1"
        Me.InsidePanel1.Visible = False
        '
        'MarkIn11
        '
        Me.MarkIn11.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MarkIn11.BackColor = System.Drawing.Color.Black
        Me.MarkIn11.Location = New System.Drawing.Point(97, 16)
        Me.MarkIn11.Name = "MarkIn11"
        Me.MarkIn11.Size = New System.Drawing.Size(10, 1)
        Me.MarkIn11.TabIndex = 183
        '
        'MarkIn10
        '
        Me.MarkIn10.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MarkIn10.BackColor = System.Drawing.Color.Black
        Me.MarkIn10.Location = New System.Drawing.Point(0, 16)
        Me.MarkIn10.Name = "MarkIn10"
        Me.MarkIn10.Size = New System.Drawing.Size(10, 1)
        Me.MarkIn10.TabIndex = 182
        '
        'Label45
        '
        Me.Label45.BackColor = System.Drawing.Color.Black
        Me.Label45.Location = New System.Drawing.Point(0, 153)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(115, 1)
        Me.Label45.TabIndex = 175
        '
        'Label46
        '
        Me.Label46.BackColor = System.Drawing.Color.Black
        Me.Label46.Location = New System.Drawing.Point(0, 135)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(115, 1)
        Me.Label46.TabIndex = 174
        '
        'InsidePanel3
        '
        Me.InsidePanel3.BackColor = System.Drawing.Color.White
        Me.InsidePanel3.BackgroundImage = CType(resources.GetObject("InsidePanel3.BackgroundImage"), System.Drawing.Image)
        Me.InsidePanel3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.InsidePanel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.InsidePanel3.ContextMenuStrip = Me.mnuPopupPanel
        Me.InsidePanel3.Controls.Add(Me.MarkIn15)
        Me.InsidePanel3.Controls.Add(Me.MarkIn14)
        Me.InsidePanel3.Controls.Add(Me.Label53)
        Me.InsidePanel3.Controls.Add(Me.Label54)
        Me.InsidePanel3.Location = New System.Drawing.Point(116, 16)
        Me.InsidePanel3.Name = "InsidePanel3"
        Me.InsidePanel3.Size = New System.Drawing.Size(110, 32)
        Me.InsidePanel3.TabIndex = 195
        Me.InsidePanel3.Tag = "3"
        Me.InsidePanel3.Visible = False
        '
        'MarkIn15
        '
        Me.MarkIn15.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MarkIn15.BackColor = System.Drawing.Color.Black
        Me.MarkIn15.Location = New System.Drawing.Point(97, 16)
        Me.MarkIn15.Name = "MarkIn15"
        Me.MarkIn15.Size = New System.Drawing.Size(10, 1)
        Me.MarkIn15.TabIndex = 183
        '
        'MarkIn14
        '
        Me.MarkIn14.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MarkIn14.BackColor = System.Drawing.Color.Black
        Me.MarkIn14.Location = New System.Drawing.Point(0, 16)
        Me.MarkIn14.Name = "MarkIn14"
        Me.MarkIn14.Size = New System.Drawing.Size(10, 1)
        Me.MarkIn14.TabIndex = 182
        '
        'Label53
        '
        Me.Label53.BackColor = System.Drawing.Color.Black
        Me.Label53.Location = New System.Drawing.Point(0, 153)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(115, 1)
        Me.Label53.TabIndex = 175
        '
        'Label54
        '
        Me.Label54.BackColor = System.Drawing.Color.Black
        Me.Label54.Location = New System.Drawing.Point(0, 135)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(115, 1)
        Me.Label54.TabIndex = 174
        '
        'pnlDesign
        '
        Me.pnlDesign.BackColor = System.Drawing.Color.White
        Me.pnlDesign.Controls.Add(Me.lblFrameType)
        Me.pnlDesign.Controls.Add(Me.pnlType)
        Me.pnlDesign.Controls.Add(Me.picHeightBox)
        Me.pnlDesign.Location = New System.Drawing.Point(3, 3)
        Me.pnlDesign.Name = "pnlDesign"
        Me.pnlDesign.Size = New System.Drawing.Size(362, 377)
        Me.pnlDesign.TabIndex = 2
        '
        'lblFrameType
        '
        Me.lblFrameType.BackColor = System.Drawing.Color.Transparent
        Me.lblFrameType.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFrameType.ForeColor = System.Drawing.Color.Black
        Me.lblFrameType.Location = New System.Drawing.Point(3, 39)
        Me.lblFrameType.Name = "lblFrameType"
        Me.lblFrameType.Size = New System.Drawing.Size(353, 14)
        Me.lblFrameType.TabIndex = 200
        Me.lblFrameType.Tag = "0"
        Me.lblFrameType.Text = "Frame"
        Me.lblFrameType.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'picHeightBox
        '
        Me.picHeightBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(236, Byte), Integer))
        Me.picHeightBox.Controls.Add(Me.lblTotalHeight)
        Me.picHeightBox.Controls.Add(Me.lblBaseHeight)
        Me.picHeightBox.Controls.Add(Me.LabelBaseHeight)
        Me.picHeightBox.Controls.Add(Me.lblNumberOfAddOn)
        Me.picHeightBox.Controls.Add(Me.lblAddOnHeight)
        Me.picHeightBox.Controls.Add(Me.LabelTotalHeight)
        Me.picHeightBox.Controls.Add(Me.LabelStackHeight)
        Me.picHeightBox.Cursor = System.Windows.Forms.Cursors.Default
        Me.picHeightBox.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.picHeightBox.ForeColor = System.Drawing.SystemColors.WindowText
        Me.picHeightBox.Location = New System.Drawing.Point(1, 0)
        Me.picHeightBox.Name = "picHeightBox"
        Me.picHeightBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.picHeightBox.Size = New System.Drawing.Size(360, 28)
        Me.picHeightBox.TabIndex = 158
        '
        'lblTotalHeight
        '
        Me.lblTotalHeight.AutoSize = True
        Me.lblTotalHeight.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(236, Byte), Integer))
        Me.lblTotalHeight.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTotalHeight.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotalHeight.ForeColor = System.Drawing.Color.Fuchsia
        Me.lblTotalHeight.Location = New System.Drawing.Point(65, 8)
        Me.lblTotalHeight.Name = "lblTotalHeight"
        Me.lblTotalHeight.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTotalHeight.Size = New System.Drawing.Size(25, 14)
        Me.lblTotalHeight.TabIndex = 27
        Me.lblTotalHeight.Text = "000"
        '
        'lblBaseHeight
        '
        Me.lblBaseHeight.AutoSize = True
        Me.lblBaseHeight.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(236, Byte), Integer))
        Me.lblBaseHeight.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblBaseHeight.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBaseHeight.ForeColor = System.Drawing.Color.Fuchsia
        Me.lblBaseHeight.Location = New System.Drawing.Point(175, 7)
        Me.lblBaseHeight.Name = "lblBaseHeight"
        Me.lblBaseHeight.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblBaseHeight.Size = New System.Drawing.Size(19, 14)
        Me.lblBaseHeight.TabIndex = 24
        Me.lblBaseHeight.Text = "00"
        '
        'LabelBaseHeight
        '
        Me.LabelBaseHeight.AutoSize = True
        Me.LabelBaseHeight.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(236, Byte), Integer))
        Me.LabelBaseHeight.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelBaseHeight.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelBaseHeight.ForeColor = System.Drawing.Color.Black
        Me.LabelBaseHeight.Location = New System.Drawing.Point(109, 7)
        Me.LabelBaseHeight.Name = "LabelBaseHeight"
        Me.LabelBaseHeight.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelBaseHeight.Size = New System.Drawing.Size(68, 14)
        Me.LabelBaseHeight.TabIndex = 25
        Me.LabelBaseHeight.Text = "Base Height:"
        '
        'lblNumberOfAddOn
        '
        Me.lblNumberOfAddOn.AutoSize = True
        Me.lblNumberOfAddOn.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNumberOfAddOn.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblNumberOfAddOn.Location = New System.Drawing.Point(332, 8)
        Me.lblNumberOfAddOn.Name = "lblNumberOfAddOn"
        Me.lblNumberOfAddOn.Size = New System.Drawing.Size(21, 14)
        Me.lblNumberOfAddOn.TabIndex = 30
        Me.lblNumberOfAddOn.Text = "(0)"
        '
        'lblAddOnHeight
        '
        Me.lblAddOnHeight.AutoSize = True
        Me.lblAddOnHeight.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(236, Byte), Integer))
        Me.lblAddOnHeight.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblAddOnHeight.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAddOnHeight.ForeColor = System.Drawing.Color.Fuchsia
        Me.lblAddOnHeight.Location = New System.Drawing.Point(300, 8)
        Me.lblAddOnHeight.Name = "lblAddOnHeight"
        Me.lblAddOnHeight.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblAddOnHeight.Size = New System.Drawing.Size(19, 14)
        Me.lblAddOnHeight.TabIndex = 26
        Me.lblAddOnHeight.Text = "00"
        '
        'LabelTotalHeight
        '
        Me.LabelTotalHeight.AutoSize = True
        Me.LabelTotalHeight.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(236, Byte), Integer))
        Me.LabelTotalHeight.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelTotalHeight.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTotalHeight.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelTotalHeight.Location = New System.Drawing.Point(0, 8)
        Me.LabelTotalHeight.Name = "LabelTotalHeight"
        Me.LabelTotalHeight.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelTotalHeight.Size = New System.Drawing.Size(65, 14)
        Me.LabelTotalHeight.TabIndex = 29
        Me.LabelTotalHeight.Text = "Total Height:"
        '
        'LabelStackHeight
        '
        Me.LabelStackHeight.AutoSize = True
        Me.LabelStackHeight.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(236, Byte), Integer))
        Me.LabelStackHeight.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelStackHeight.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelStackHeight.ForeColor = System.Drawing.Color.Black
        Me.LabelStackHeight.Location = New System.Drawing.Point(220, 8)
        Me.LabelStackHeight.Name = "LabelStackHeight"
        Me.LabelStackHeight.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelStackHeight.Size = New System.Drawing.Size(81, 14)
        Me.LabelStackHeight.TabIndex = 28
        Me.LabelStackHeight.Text = "Add-On Height:"
        '
        'ToptrimPropertyGrid
        '
        Me.ToptrimPropertyGrid.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ToptrimPropertyGrid.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ToptrimPropertyGrid.CommandsDisabledLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ToptrimPropertyGrid.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToptrimPropertyGrid.LineColor = System.Drawing.SystemColors.ButtonFace
        Me.ToptrimPropertyGrid.Location = New System.Drawing.Point(0, 16)
        Me.ToptrimPropertyGrid.Name = "ToptrimPropertyGrid"
        Me.ToptrimPropertyGrid.Size = New System.Drawing.Size(157, 238)
        Me.ToptrimPropertyGrid.TabIndex = 216
        Me.ToptrimPropertyGrid.ToolbarVisible = False
        Me.ToptrimPropertyGrid.ViewForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(1, Byte), Integer))
        '
        'lblProperties
        '
        Me.lblProperties.BackColor = System.Drawing.Color.DimGray
        Me.lblProperties.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProperties.ForeColor = System.Drawing.Color.White
        Me.lblProperties.Location = New System.Drawing.Point(0, 0)
        Me.lblProperties.Name = "lblProperties"
        Me.lblProperties.Size = New System.Drawing.Size(157, 16)
        Me.lblProperties.TabIndex = 4
        Me.lblProperties.Text = "Panel Properties:"
        Me.lblProperties.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'ElementPropertyGrid
        '
        Me.ElementPropertyGrid.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ElementPropertyGrid.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ElementPropertyGrid.CommandsDisabledLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ElementPropertyGrid.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ElementPropertyGrid.LineColor = System.Drawing.SystemColors.ButtonFace
        Me.ElementPropertyGrid.Location = New System.Drawing.Point(0, 16)
        Me.ElementPropertyGrid.Name = "ElementPropertyGrid"
        Me.ElementPropertyGrid.Size = New System.Drawing.Size(157, 238)
        Me.ElementPropertyGrid.TabIndex = 215
        Me.ElementPropertyGrid.ToolbarVisible = False
        Me.ElementPropertyGrid.ViewForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(1, Byte), Integer))
        '
        'PanelPropertyGrid
        '
        Me.PanelPropertyGrid.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.PanelPropertyGrid.BackColor = System.Drawing.Color.LightSteelBlue
        Me.PanelPropertyGrid.CommandsDisabledLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.PanelPropertyGrid.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PanelPropertyGrid.LineColor = System.Drawing.SystemColors.ButtonFace
        Me.PanelPropertyGrid.Location = New System.Drawing.Point(0, 16)
        Me.PanelPropertyGrid.Name = "PanelPropertyGrid"
        Me.PanelPropertyGrid.Size = New System.Drawing.Size(157, 238)
        Me.PanelPropertyGrid.TabIndex = 1
        Me.PanelPropertyGrid.ToolbarVisible = False
        Me.PanelPropertyGrid.ViewForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(1, Byte), Integer))
        '
        'c1dtpProperties
        '
        Me.c1dtpProperties.BackColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.c1dtpProperties.Controls.Add(Me.ToptrimPropertyGrid)
        Me.c1dtpProperties.Controls.Add(Me.lblProperties)
        Me.c1dtpProperties.Controls.Add(Me.ElementPropertyGrid)
        Me.c1dtpProperties.Controls.Add(Me.PanelPropertyGrid)
        Me.c1dtpProperties.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c1dtpProperties.Location = New System.Drawing.Point(0, 0)
        Me.c1dtpProperties.Name = "c1dtpProperties"
        Me.c1dtpProperties.Size = New System.Drawing.Size(157, 254)
        Me.c1dtpProperties.TabBackColor = System.Drawing.Color.Silver
        Me.c1dtpProperties.TabBackColorSelected = System.Drawing.Color.Lime
        Me.c1dtpProperties.TabForeColor = System.Drawing.Color.Black
        Me.c1dtpProperties.TabIndex = 1
        Me.c1dtpProperties.Text = "Properties"
        '
        'lstTypesList
        '
        Me.lstTypesList.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lstTypesList.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lstTypesList.FormattingEnabled = True
        Me.lstTypesList.Location = New System.Drawing.Point(0, 0)
        Me.lstTypesList.Name = "lstTypesList"
        Me.lstTypesList.SelectionMode = System.Windows.Forms.SelectionMode.MultiExtended
        Me.lstTypesList.Size = New System.Drawing.Size(157, 236)
        Me.lstTypesList.TabIndex = 2
        Me.lstTypesList.TabStop = False
        '
        'c1dtpPanelTypes
        '
        Me.c1dtpPanelTypes.BackColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.c1dtpPanelTypes.Controls.Add(Me.lstTypesList)
        Me.c1dtpPanelTypes.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c1dtpPanelTypes.Location = New System.Drawing.Point(0, 0)
        Me.c1dtpPanelTypes.Name = "c1dtpPanelTypes"
        Me.c1dtpPanelTypes.Size = New System.Drawing.Size(157, 254)
        Me.c1dtpPanelTypes.TabBackColor = System.Drawing.Color.Silver
        Me.c1dtpPanelTypes.TabBackColorSelected = System.Drawing.Color.Lime
        Me.c1dtpPanelTypes.TabForeColor = System.Drawing.Color.Black
        Me.c1dtpPanelTypes.TabForeColorSelected = System.Drawing.SystemColors.ControlText
        Me.c1dtpPanelTypes.TabIndex = 0
        Me.c1dtpPanelTypes.Text = "Panel Types"
        '
        'C1DockingTab
        '
        Me.C1DockingTab.Alignment = System.Windows.Forms.TabAlignment.Bottom
        Me.C1DockingTab.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.C1DockingTab.Controls.Add(Me.c1dtpPanelTypes)
        Me.C1DockingTab.Controls.Add(Me.c1dtpProperties)
        Me.C1DockingTab.Indent = 2
        Me.C1DockingTab.Location = New System.Drawing.Point(3, 109)
        Me.C1DockingTab.Name = "C1DockingTab"
        Me.C1DockingTab.Padding = New System.Drawing.Point(3, 0)
        Me.C1DockingTab.SelectedTabBold = True
        Me.C1DockingTab.Size = New System.Drawing.Size(157, 272)
        Me.C1DockingTab.TabIndex = 90
        Me.C1DockingTab.TabSizeMode = CType(1, C1.Win.C1Command.TabSizeModeEnum)
        Me.C1DockingTab.TabsSpacing = 5
        Me.C1DockingTab.TabStyle = CType(6, C1.Win.C1Command.TabStyleEnum)
        Me.C1DockingTab.VisualStyle = C1.Win.C1Command.VisualStyle.Custom
        Me.C1DockingTab.VisualStyleBase = CType(5, C1.Win.C1Command.VisualStyle)
        '
        'mnuRefreshType
        '
        Me.mnuRefreshType.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.mnuRefreshType.Image = CType(resources.GetObject("mnuRefreshType.Image"), System.Drawing.Image)
        Me.mnuRefreshType.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.mnuRefreshType.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuRefreshType.Name = "mnuRefreshType"
        Me.mnuRefreshType.Size = New System.Drawing.Size(23, 19)
        Me.mnuRefreshType.Tag = "Refresh"
        '
        'btnSavePanelType
        '
        Me.btnSavePanelType.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnSavePanelType.Image = CType(resources.GetObject("btnSavePanelType.Image"), System.Drawing.Image)
        Me.btnSavePanelType.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btnSavePanelType.ImageTransparentColor = System.Drawing.Color.White
        Me.btnSavePanelType.Name = "btnSavePanelType"
        Me.btnSavePanelType.Size = New System.Drawing.Size(23, 19)
        Me.btnSavePanelType.Tag = "Save"
        Me.btnSavePanelType.ToolTipText = "Save panel type"
        '
        'mnuDeleteType
        '
        Me.mnuDeleteType.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.mnuDeleteType.Image = CType(resources.GetObject("mnuDeleteType.Image"), System.Drawing.Image)
        Me.mnuDeleteType.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.mnuDeleteType.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuDeleteType.Name = "mnuDeleteType"
        Me.mnuDeleteType.Size = New System.Drawing.Size(23, 19)
        Me.mnuDeleteType.Tag = "Delete"
        Me.mnuDeleteType.ToolTipText = "Delete selected panel type(s)"
        '
        'btnPreviewPanelType
        '
        Me.btnPreviewPanelType.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnPreviewPanelType.Image = CType(resources.GetObject("btnPreviewPanelType.Image"), System.Drawing.Image)
        Me.btnPreviewPanelType.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btnPreviewPanelType.ImageTransparentColor = System.Drawing.Color.White
        Me.btnPreviewPanelType.Name = "btnPreviewPanelType"
        Me.btnPreviewPanelType.Size = New System.Drawing.Size(23, 19)
        Me.btnPreviewPanelType.Tag = "Preview"
        Me.btnPreviewPanelType.ToolTipText = "Preview Panel Type(s)"
        '
        'btnOpenPanelType
        '
        Me.btnOpenPanelType.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnOpenPanelType.Image = CType(resources.GetObject("btnOpenPanelType.Image"), System.Drawing.Image)
        Me.btnOpenPanelType.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btnOpenPanelType.ImageTransparentColor = System.Drawing.Color.White
        Me.btnOpenPanelType.Name = "btnOpenPanelType"
        Me.btnOpenPanelType.Size = New System.Drawing.Size(23, 19)
        Me.btnOpenPanelType.Tag = "Open"
        Me.btnOpenPanelType.ToolTipText = "Open selected panel type"
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.Label20.Location = New System.Drawing.Point(3, 0)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(157, 15)
        Me.Label20.TabIndex = 2
        Me.Label20.Text = "Panel Type Name"
        '
        'cboTypes
        '
        Me.cboTypes.FormattingEnabled = True
        Me.cboTypes.Location = New System.Drawing.Point(3, 18)
        Me.cboTypes.MaxLength = 20
        Me.cboTypes.Name = "cboTypes"
        Me.cboTypes.Size = New System.Drawing.Size(157, 21)
        Me.cboTypes.TabIndex = 1
        Me.cboTypes.TabStop = False
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.Label21.Location = New System.Drawing.Point(3, 42)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(157, 16)
        Me.Label21.TabIndex = 7
        Me.Label21.Text = "Panel Type Description"
        '
        'txtPanelTypeDescription
        '
        Me.txtPanelTypeDescription.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPanelTypeDescription.Location = New System.Drawing.Point(3, 61)
        Me.txtPanelTypeDescription.Name = "txtPanelTypeDescription"
        Me.txtPanelTypeDescription.Size = New System.Drawing.Size(157, 20)
        Me.txtPanelTypeDescription.TabIndex = 4
        '
        'PanelTypeToolBar
        '
        Me.PanelTypeToolBar.AutoSize = False
        Me.PanelTypeToolBar.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.PanelTypeToolBar.Dock = System.Windows.Forms.DockStyle.None
        Me.PanelTypeToolBar.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.PanelTypeToolBar.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnOpenPanelType, Me.btnSavePanelType, Me.btnPreviewPanelType, Me.ToolStripButton1, Me.mnuDeleteType, Me.mnuRefreshType})
        Me.PanelTypeToolBar.Location = New System.Drawing.Point(0, 84)
        Me.PanelTypeToolBar.Name = "PanelTypeToolBar"
        Me.PanelTypeToolBar.Size = New System.Drawing.Size(162, 22)
        Me.PanelTypeToolBar.TabIndex = 221
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton1.Image = CType(resources.GetObject("ToolStripButton1.Image"), System.Drawing.Image)
        Me.ToolStripButton1.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.White
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(23, 19)
        Me.ToolStripButton1.Tag = "Select"
        Me.ToolStripButton1.ToolTipText = "Select all panel types"
        '
        'FlowLayoutPanel1
        '
        Me.FlowLayoutPanel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FlowLayoutPanel1.Controls.Add(Me.Label20)
        Me.FlowLayoutPanel1.Controls.Add(Me.cboTypes)
        Me.FlowLayoutPanel1.Controls.Add(Me.Label21)
        Me.FlowLayoutPanel1.Controls.Add(Me.txtPanelTypeDescription)
        Me.FlowLayoutPanel1.Controls.Add(Me.PanelTypeToolBar)
        Me.FlowLayoutPanel1.Controls.Add(Me.C1DockingTab)
        Me.FlowLayoutPanel1.Location = New System.Drawing.Point(702, 0)
        Me.FlowLayoutPanel1.Name = "FlowLayoutPanel1"
        Me.FlowLayoutPanel1.Size = New System.Drawing.Size(164, 383)
        Me.FlowLayoutPanel1.TabIndex = 88
        '
        'pnlGroup
        '
        Me.pnlGroup.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlGroup.Controls.Add(Me.tab_Page16)
        Me.pnlGroup.Controls.Add(Me.markIn9_)
        Me.pnlGroup.Controls.Add(Me.markOut9_)
        Me.pnlGroup.Controls.Add(Me.GroupRadio16)
        Me.pnlGroup.Controls.Add(Me.GroupRadio15)
        Me.pnlGroup.Controls.Add(Me.FlowLayoutPanel1)
        Me.pnlGroup.Controls.Add(Me.GroupRadio13)
        Me.pnlGroup.Controls.Add(Me.GroupRadio2)
        Me.pnlGroup.Controls.Add(Me.GroupRadio1)
        Me.pnlGroup.Controls.Add(Me.GroupRadio9)
        Me.pnlGroup.Controls.Add(Me.GroupRadio6)
        Me.pnlGroup.Controls.Add(Me.TabG_5)
        Me.pnlGroup.Controls.Add(Me.TabG_3)
        Me.pnlGroup.Controls.Add(Me.pnlDesign)
        Me.pnlGroup.Controls.Add(Me.Label1)
        Me.pnlGroup.Controls.Add(Me.TabG_12)
        Me.pnlGroup.Controls.Add(Me.TabG_4)
        Me.pnlGroup.Controls.Add(Me.TabG_10)
        Me.pnlGroup.Controls.Add(Me.TabG_11)
        Me.pnlGroup.Controls.Add(Me.TabG_7)
        Me.pnlGroup.Controls.Add(Me.TabG_14)
        Me.pnlGroup.Controls.Add(Me.TabG_8)
        Me.pnlGroup.Controls.Add(Me.Tab_Page5)
        Me.pnlGroup.Controls.Add(Me.Tab_Page4)
        Me.pnlGroup.Controls.Add(Me.Tab_Page9)
        Me.pnlGroup.Controls.Add(Me.Tab_Page10)
        Me.pnlGroup.Controls.Add(Me.Tab_Page7)
        Me.pnlGroup.Controls.Add(Me.Tab_Page8)
        Me.pnlGroup.Controls.Add(Me.Tab_Page13)
        Me.pnlGroup.Controls.Add(Me.Tab_Page11)
        Me.pnlGroup.Controls.Add(Me.Tab_Page14)
        Me.pnlGroup.Controls.Add(Me.Tab_Page15)
        Me.pnlGroup.Controls.Add(Me.Tab_Page1)
        Me.pnlGroup.Controls.Add(Me.Tab_Page3)
        Me.pnlGroup.Controls.Add(Me.Tab_Page12)
        Me.pnlGroup.Controls.Add(Me.Tab_Page6)
        Me.pnlGroup.Controls.Add(Me.Tab_Page2)
        Me.pnlGroup.Location = New System.Drawing.Point(0, 53)
        Me.pnlGroup.Name = "pnlGroup"
        Me.pnlGroup.Size = New System.Drawing.Size(870, 385)
        Me.pnlGroup.TabIndex = 233
        '
        'markIn9_
        '
        Me.markIn9_.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.markIn9_.BackColor = System.Drawing.Color.Magenta
        Me.markIn9_.ForeColor = System.Drawing.Color.Magenta
        Me.markIn9_.Location = New System.Drawing.Point(84, 506)
        Me.markIn9_.Name = "markIn9_"
        Me.markIn9_.Size = New System.Drawing.Size(2, 3)
        Me.markIn9_.TabIndex = 199
        Me.markIn9_.Visible = False
        '
        'markOut9_
        '
        Me.markOut9_.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.markOut9_.BackColor = System.Drawing.Color.Magenta
        Me.markOut9_.ForeColor = System.Drawing.Color.Magenta
        Me.markOut9_.Location = New System.Drawing.Point(39, 506)
        Me.markOut9_.Name = "markOut9_"
        Me.markOut9_.Size = New System.Drawing.Size(2, 3)
        Me.markOut9_.TabIndex = 198
        Me.markOut9_.Visible = False
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.Label1.Location = New System.Drawing.Point(1, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(367, 384)
        Me.Label1.TabIndex = 0
        '
        'Tab_Page5
        '
        Me.Tab_Page5.Controls.Add(Me.tbBareFrame)
        Me.Tab_Page5.Controls.Add(Me.tbFrame)
        Me.Tab_Page5.Controls.Add(Me.tbGrooved)
        Me.Tab_Page5.Controls.Add(Me.tbTrans)
        Me.Tab_Page5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tab_Page5.Location = New System.Drawing.Point(370, 58)
        Me.Tab_Page5.Name = "Tab_Page5"
        Me.Tab_Page5.SelectedIndex = 0
        Me.Tab_Page5.Size = New System.Drawing.Size(300, 327)
        Me.Tab_Page5.TabIndex = 92
        Me.Tab_Page5.Tag = "5"
        '
        'tbBareFrame
        '
        Me.tbBareFrame.BackColor = System.Drawing.Color.White
        Me.tbBareFrame.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbBareFrame.Controls.Add(Me.Label170)
        Me.tbBareFrame.Controls.Add(Me.BareFrame38)
        Me.tbBareFrame.Controls.Add(Me.BareFrame46)
        Me.tbBareFrame.Controls.Add(Me.BareFrame30)
        Me.tbBareFrame.Controls.Add(Me.Label13)
        Me.tbBareFrame.Controls.Add(Me.BareFrame70)
        Me.tbBareFrame.Controls.Add(Me.BareFrame62)
        Me.tbBareFrame.Controls.Add(Me.BareFrame54)
        Me.tbBareFrame.Controls.Add(Me.BareFrame86)
        Me.tbBareFrame.Controls.Add(Me._lblComm_21)
        Me.tbBareFrame.Controls.Add(Me._lblComm_3)
        Me.tbBareFrame.Controls.Add(Me.Label2)
        Me.tbBareFrame.Controls.Add(Me.Label8)
        Me.tbBareFrame.Controls.Add(Me._lblComm_20)
        Me.tbBareFrame.Controls.Add(Me._lblComm_17)
        Me.tbBareFrame.Location = New System.Drawing.Point(4, 22)
        Me.tbBareFrame.Name = "tbBareFrame"
        Me.tbBareFrame.Size = New System.Drawing.Size(292, 301)
        Me.tbBareFrame.TabIndex = 4
        Me.tbBareFrame.Text = "Bare Frame"
        '
        'mnuPanelOptions
        '
        Me.mnuPanelOptions.Image = CType(resources.GetObject("mnuPanelOptions.Image"), System.Drawing.Image)
        Me.mnuPanelOptions.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuPanelOptions.Name = "mnuPanelOptions"
        Me.mnuPanelOptions.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.T), System.Windows.Forms.Keys)
        Me.mnuPanelOptions.Size = New System.Drawing.Size(264, 22)
        Me.mnuPanelOptions.Text = "&Panel Options"
        '
        'mnuSIFTag5SideLevel
        '
        Me.mnuSIFTag5SideLevel.Name = "mnuSIFTag5SideLevel"
        Me.mnuSIFTag5SideLevel.Size = New System.Drawing.Size(235, 22)
        Me.mnuSIFTag5SideLevel.Text = "SIF Tag5 = Type + Side + Level"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(232, 6)
        '
        'mnuSIFTag4
        '
        Me.mnuSIFTag4.Checked = True
        Me.mnuSIFTag4.CheckState = System.Windows.Forms.CheckState.Checked
        Me.mnuSIFTag4.Name = "mnuSIFTag4"
        Me.mnuSIFTag4.Size = New System.Drawing.Size(235, 22)
        Me.mnuSIFTag4.Text = "T4= Panel Type Name"
        '
        'ToolStripSeparator17
        '
        Me.ToolStripSeparator17.Name = "ToolStripSeparator17"
        Me.ToolStripSeparator17.Size = New System.Drawing.Size(232, 6)
        '
        'mnuSIFTAG3
        '
        Me.mnuSIFTAG3.Name = "mnuSIFTAG3"
        Me.mnuSIFTAG3.ShortcutKeys = System.Windows.Forms.Keys.F2
        Me.mnuSIFTAG3.Size = New System.Drawing.Size(235, 22)
        Me.mnuSIFTAG3.Text = "SIF Tag3"
        '
        'mnuSIFOptions
        '
        Me.mnuSIFOptions.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuSIFTAG3, Me.ToolStripSeparator17, Me.mnuSIFTag4, Me.ToolStripSeparator3, Me.mnuSIFTag5SideLevel, Me.mnuSIFTag5Color})
        Me.mnuSIFOptions.Image = CType(resources.GetObject("mnuSIFOptions.Image"), System.Drawing.Image)
        Me.mnuSIFOptions.Name = "mnuSIFOptions"
        Me.mnuSIFOptions.Size = New System.Drawing.Size(264, 22)
        Me.mnuSIFOptions.Text = "&SIF Options"
        '
        'mnuSIFTag5Color
        '
        Me.mnuSIFTag5Color.Checked = True
        Me.mnuSIFTag5Color.CheckState = System.Windows.Forms.CheckState.Checked
        Me.mnuSIFTag5Color.Name = "mnuSIFTag5Color"
        Me.mnuSIFTag5Color.Size = New System.Drawing.Size(235, 22)
        Me.mnuSIFTag5Color.Text = "SIF Tag5 = Color"
        '
        'mnuOptions
        '
        Me.mnuOptions.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuSIFOptions, Me.mnuPanelOptions, Me.ToolStripSeparator4, Me.mnuRemoveTop, Me.mnuRemoveAll, Me.mnuClearAll, Me.ToolStripSeparator5, Me.mnuMatch, Me.mnuMatchOutToIn, Me.mnuProperties})
        Me.mnuOptions.Name = "mnuOptions"
        Me.mnuOptions.Size = New System.Drawing.Size(61, 20)
        Me.mnuOptions.Text = "Options"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(261, 6)
        '
        'mnuRemoveTop
        '
        Me.mnuRemoveTop.Image = CType(resources.GetObject("mnuRemoveTop.Image"), System.Drawing.Image)
        Me.mnuRemoveTop.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuRemoveTop.Name = "mnuRemoveTop"
        Me.mnuRemoveTop.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.R), System.Windows.Forms.Keys)
        Me.mnuRemoveTop.Size = New System.Drawing.Size(264, 22)
        Me.mnuRemoveTop.Text = "Remove Top Add-On Frame"
        '
        'mnuRemoveAll
        '
        Me.mnuRemoveAll.Image = CType(resources.GetObject("mnuRemoveAll.Image"), System.Drawing.Image)
        Me.mnuRemoveAll.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuRemoveAll.Name = "mnuRemoveAll"
        Me.mnuRemoveAll.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.A), System.Windows.Forms.Keys)
        Me.mnuRemoveAll.Size = New System.Drawing.Size(264, 22)
        Me.mnuRemoveAll.Text = "Remove All Add-On Frame"
        '
        'mnuClearAll
        '
        Me.mnuClearAll.Image = CType(resources.GetObject("mnuClearAll.Image"), System.Drawing.Image)
        Me.mnuClearAll.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuClearAll.Name = "mnuClearAll"
        Me.mnuClearAll.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.L), System.Windows.Forms.Keys)
        Me.mnuClearAll.Size = New System.Drawing.Size(264, 22)
        Me.mnuClearAll.Text = "Clear All Tiles"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(261, 6)
        '
        'mnuMatch
        '
        Me.mnuMatch.Image = CType(resources.GetObject("mnuMatch.Image"), System.Drawing.Image)
        Me.mnuMatch.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuMatch.Name = "mnuMatch"
        Me.mnuMatch.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.M), System.Windows.Forms.Keys)
        Me.mnuMatch.Size = New System.Drawing.Size(264, 22)
        Me.mnuMatch.Text = "Match Inside to Outside"
        '
        'mnuMatchOutToIn
        '
        Me.mnuMatchOutToIn.Name = "mnuMatchOutToIn"
        Me.mnuMatchOutToIn.Size = New System.Drawing.Size(264, 22)
        Me.mnuMatchOutToIn.Text = "Match Outside to Inside"
        '
        'mnuProperties
        '
        Me.mnuProperties.Image = CType(resources.GetObject("mnuProperties.Image"), System.Drawing.Image)
        Me.mnuProperties.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuProperties.Name = "mnuProperties"
        Me.mnuProperties.Size = New System.Drawing.Size(264, 22)
        Me.mnuProperties.Text = "Properties"
        '
        'mnuShowTip
        '
        Me.mnuShowTip.Image = CType(resources.GetObject("mnuShowTip.Image"), System.Drawing.Image)
        Me.mnuShowTip.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuShowTip.Name = "mnuShowTip"
        Me.mnuShowTip.ShortcutKeys = System.Windows.Forms.Keys.F8
        Me.mnuShowTip.Size = New System.Drawing.Size(177, 22)
        Me.mnuShowTip.Tag = "Tip"
        Me.mnuShowTip.Text = "Tool Tip"
        '
        'mnuPath
        '
        Me.mnuPath.Image = CType(resources.GetObject("mnuPath.Image"), System.Drawing.Image)
        Me.mnuPath.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuPath.Name = "mnuPath"
        Me.mnuPath.ShortcutKeys = System.Windows.Forms.Keys.F7
        Me.mnuPath.Size = New System.Drawing.Size(177, 22)
        Me.mnuPath.Text = "Project Path"
        '
        'mnuOnTop
        '
        Me.mnuOnTop.Image = CType(resources.GetObject("mnuOnTop.Image"), System.Drawing.Image)
        Me.mnuOnTop.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuOnTop.Name = "mnuOnTop"
        Me.mnuOnTop.ShortcutKeys = System.Windows.Forms.Keys.F6
        Me.mnuOnTop.Size = New System.Drawing.Size(177, 22)
        Me.mnuOnTop.Text = "Always on Top"
        '
        'mnuStatusbar
        '
        Me.mnuStatusbar.Checked = True
        Me.mnuStatusbar.CheckState = System.Windows.Forms.CheckState.Checked
        Me.mnuStatusbar.Image = CType(resources.GetObject("mnuStatusbar.Image"), System.Drawing.Image)
        Me.mnuStatusbar.Name = "mnuStatusbar"
        Me.mnuStatusbar.ShortcutKeys = System.Windows.Forms.Keys.F5
        Me.mnuStatusbar.Size = New System.Drawing.Size(177, 22)
        Me.mnuStatusbar.Text = "Show Status Bar"
        '
        'mnuGraphic
        '
        Me.mnuGraphic.Image = CType(resources.GetObject("mnuGraphic.Image"), System.Drawing.Image)
        Me.mnuGraphic.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuGraphic.Name = "mnuGraphic"
        Me.mnuGraphic.Size = New System.Drawing.Size(177, 22)
        Me.mnuGraphic.Tag = "Graph"
        Me.mnuGraphic.Text = "Graphic"
        '
        'ToolStripSeparator18
        '
        Me.ToolStripSeparator18.Name = "ToolStripSeparator18"
        Me.ToolStripSeparator18.Size = New System.Drawing.Size(174, 6)
        '
        'mnuPN
        '
        Me.mnuPN.Image = CType(resources.GetObject("mnuPN.Image"), System.Drawing.Image)
        Me.mnuPN.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuPN.Name = "mnuPN"
        Me.mnuPN.Size = New System.Drawing.Size(177, 22)
        Me.mnuPN.Text = "Part Num&ber"
        '
        'mnuView
        '
        Me.mnuView.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuPN, Me.ToolStripSeparator18, Me.mnuGraphic, Me.mnuStatusbar, Me.mnuOnTop, Me.mnuPath, Me.mnuShowTip})
        Me.mnuView.Name = "mnuView"
        Me.mnuView.ShortcutKeys = System.Windows.Forms.Keys.F6
        Me.mnuView.Size = New System.Drawing.Size(44, 20)
        Me.mnuView.Text = "&View"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(176, 6)
        '
        'mnuPrint
        '
        Me.mnuPrint.Image = CType(resources.GetObject("mnuPrint.Image"), System.Drawing.Image)
        Me.mnuPrint.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuPrint.Name = "mnuPrint"
        Me.mnuPrint.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.P), System.Windows.Forms.Keys)
        Me.mnuPrint.Size = New System.Drawing.Size(179, 22)
        Me.mnuPrint.Text = "&Print"
        '
        'mnuPrintPreview
        '
        Me.mnuPrintPreview.Image = CType(resources.GetObject("mnuPrintPreview.Image"), System.Drawing.Image)
        Me.mnuPrintPreview.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuPrintPreview.Name = "mnuPrintPreview"
        Me.mnuPrintPreview.Size = New System.Drawing.Size(179, 22)
        Me.mnuPrintPreview.Text = "Pre&view Panel Type "
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(176, 6)
        '
        'mnuSaveAs
        '
        Me.mnuSaveAs.Image = CType(resources.GetObject("mnuSaveAs.Image"), System.Drawing.Image)
        Me.mnuSaveAs.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuSaveAs.Name = "mnuSaveAs"
        Me.mnuSaveAs.Size = New System.Drawing.Size(179, 22)
        Me.mnuSaveAs.Tag = "SaveAs"
        Me.mnuSaveAs.Text = "&Save As"
        '
        'mnuSave
        '
        Me.mnuSave.Image = CType(resources.GetObject("mnuSave.Image"), System.Drawing.Image)
        Me.mnuSave.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuSave.Name = "mnuSave"
        Me.mnuSave.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
        Me.mnuSave.Size = New System.Drawing.Size(179, 22)
        Me.mnuSave.Text = "&Save"
        '
        'mnuOpen
        '
        Me.mnuOpen.Image = CType(resources.GetObject("mnuOpen.Image"), System.Drawing.Image)
        Me.mnuOpen.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuOpen.Name = "mnuOpen"
        Me.mnuOpen.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.O), System.Windows.Forms.Keys)
        Me.mnuOpen.Size = New System.Drawing.Size(179, 22)
        Me.mnuOpen.Text = "&Open"
        '
        'mnuNew
        '
        Me.mnuNew.Image = CType(resources.GetObject("mnuNew.Image"), System.Drawing.Image)
        Me.mnuNew.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuNew.Name = "mnuNew"
        Me.mnuNew.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.N), System.Windows.Forms.Keys)
        Me.mnuNew.Size = New System.Drawing.Size(179, 22)
        Me.mnuNew.Tag = "New"
        Me.mnuNew.Text = "&New"
        '
        'mnuFile
        '
        Me.mnuFile.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuNew, Me.mnuOpen, Me.mnuSave, Me.mnuSaveAs, Me.ToolStripSeparator1, Me.mnuPrintPreview, Me.mnuPrint, Me.ToolStripSeparator2, Me.mnuClose})
        Me.mnuFile.Name = "mnuFile"
        Me.mnuFile.Size = New System.Drawing.Size(37, 20)
        Me.mnuFile.Text = "&File"
        '
        'mnuClose
        '
        Me.mnuClose.Image = CType(resources.GetObject("mnuClose.Image"), System.Drawing.Image)
        Me.mnuClose.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuClose.Name = "mnuClose"
        Me.mnuClose.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.X), System.Windows.Forms.Keys)
        Me.mnuClose.Size = New System.Drawing.Size(179, 22)
        Me.mnuClose.Tag = "Close"
        Me.mnuClose.Text = "&Close"
        '
        'mnuMain
        '
        Me.mnuMain.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuFile, Me.mnuView, Me.mnuOptions, Me.mnuHelp})
        Me.mnuMain.Location = New System.Drawing.Point(0, 0)
        Me.mnuMain.Name = "mnuMain"
        Me.mnuMain.ShowItemToolTips = True
        Me.mnuMain.Size = New System.Drawing.Size(870, 24)
        Me.mnuMain.TabIndex = 230
        '
        'mnuHelp
        '
        Me.mnuHelp.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuAbout})
        Me.mnuHelp.Name = "mnuHelp"
        Me.mnuHelp.Size = New System.Drawing.Size(44, 20)
        Me.mnuHelp.Text = "&Help"
        '
        'mnuAbout
        '
        Me.mnuAbout.Image = CType(resources.GetObject("mnuAbout.Image"), System.Drawing.Image)
        Me.mnuAbout.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuAbout.Name = "mnuAbout"
        Me.mnuAbout.Size = New System.Drawing.Size(176, 22)
        Me.mnuAbout.Text = "&About PanelBuilder"
        '
        'picStatusBarColor
        '
        Me.picStatusBarColor.AutoSize = False
        Me.picStatusBarColor.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.picStatusBarColor.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.All
        Me.picStatusBarColor.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.picStatusBarColor.Name = "picStatusBarColor"
        Me.picStatusBarColor.Size = New System.Drawing.Size(20, 19)
        Me.picStatusBarColor.ToolTipText = "Default Fabric Color"
        '
        'ToolStripStatusLabel8
        '
        Me.ToolStripStatusLabel8.AutoSize = False
        Me.ToolStripStatusLabel8.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.All
        Me.ToolStripStatusLabel8.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripStatusLabel8.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolStripStatusLabel8.Name = "ToolStripStatusLabel8"
        Me.ToolStripStatusLabel8.Size = New System.Drawing.Size(100, 19)
        '
        'ToolStripStatusLabel7
        '
        Me.ToolStripStatusLabel7.AutoSize = False
        Me.ToolStripStatusLabel7.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.All
        Me.ToolStripStatusLabel7.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripStatusLabel7.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolStripStatusLabel7.Name = "ToolStripStatusLabel7"
        Me.ToolStripStatusLabel7.Size = New System.Drawing.Size(100, 19)
        Me.ToolStripStatusLabel7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ToolStripStatusLabel0
        '
        Me.ToolStripStatusLabel0.AutoSize = False
        Me.ToolStripStatusLabel0.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.All
        Me.ToolStripStatusLabel0.Image = CType(resources.GetObject("ToolStripStatusLabel0.Image"), System.Drawing.Image)
        Me.ToolStripStatusLabel0.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolStripStatusLabel0.Name = "ToolStripStatusLabel0"
        Me.ToolStripStatusLabel0.Size = New System.Drawing.Size(645, 19)
        Me.ToolStripStatusLabel0.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'StatusBar
        '
        Me.StatusBar.AllowMerge = False
        Me.StatusBar.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel0, Me.ToolStripStatusLabel7, Me.ToolStripStatusLabel8, Me.picStatusBarColor})
        Me.StatusBar.Location = New System.Drawing.Point(0, 437)
        Me.StatusBar.Name = "StatusBar"
        Me.StatusBar.Size = New System.Drawing.Size(870, 24)
        Me.StatusBar.SizingGrip = False
        Me.StatusBar.Stretch = False
        Me.StatusBar.TabIndex = 232
        '
        'btExit
        '
        Me.btExit.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btExit.Image = CType(resources.GetObject("btExit.Image"), System.Drawing.Image)
        Me.btExit.ImageTransparentColor = System.Drawing.Color.White
        Me.btExit.Name = "btExit"
        Me.btExit.Size = New System.Drawing.Size(23, 22)
        Me.btExit.Tag = "Exit"
        Me.btExit.ToolTipText = "Exit"
        '
        'btHelp
        '
        Me.btHelp.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btHelp.Image = CType(resources.GetObject("btHelp.Image"), System.Drawing.Image)
        Me.btHelp.ImageTransparentColor = System.Drawing.Color.White
        Me.btHelp.Name = "btHelp"
        Me.btHelp.Size = New System.Drawing.Size(23, 22)
        Me.btHelp.Tag = "Help"
        Me.btHelp.ToolTipText = "About"
        '
        'ToolStripSeparator16
        '
        Me.ToolStripSeparator16.Name = "ToolStripSeparator16"
        Me.ToolStripSeparator16.Size = New System.Drawing.Size(6, 25)
        '
        'btToolTip
        '
        Me.btToolTip.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btToolTip.Image = CType(resources.GetObject("btToolTip.Image"), System.Drawing.Image)
        Me.btToolTip.ImageTransparentColor = System.Drawing.Color.White
        Me.btToolTip.Name = "btToolTip"
        Me.btToolTip.Size = New System.Drawing.Size(23, 22)
        Me.btToolTip.Tag = "Tip"
        Me.btToolTip.ToolTipText = "Tool Tips"
        '
        'btStatus
        '
        Me.btStatus.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btStatus.Image = CType(resources.GetObject("btStatus.Image"), System.Drawing.Image)
        Me.btStatus.ImageTransparentColor = System.Drawing.Color.White
        Me.btStatus.Name = "btStatus"
        Me.btStatus.Size = New System.Drawing.Size(23, 22)
        Me.btStatus.Tag = "Status"
        Me.btStatus.ToolTipText = "Show Status Bar"
        '
        'btOnTop
        '
        Me.btOnTop.Checked = True
        Me.btOnTop.CheckState = System.Windows.Forms.CheckState.Checked
        Me.btOnTop.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btOnTop.Image = CType(resources.GetObject("btOnTop.Image"), System.Drawing.Image)
        Me.btOnTop.ImageTransparentColor = System.Drawing.Color.White
        Me.btOnTop.Name = "btOnTop"
        Me.btOnTop.Size = New System.Drawing.Size(23, 22)
        Me.btOnTop.Tag = "OnTop"
        Me.btOnTop.ToolTipText = "Always on Top"
        '
        'ToolStripSeparator15
        '
        Me.ToolStripSeparator15.Name = "ToolStripSeparator15"
        Me.ToolStripSeparator15.Size = New System.Drawing.Size(6, 25)
        '
        'btCatalogView
        '
        Me.btCatalogView.Checked = True
        Me.btCatalogView.CheckState = System.Windows.Forms.CheckState.Checked
        Me.btCatalogView.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btCatalogView.Image = CType(resources.GetObject("btCatalogView.Image"), System.Drawing.Image)
        Me.btCatalogView.ImageTransparentColor = System.Drawing.Color.White
        Me.btCatalogView.Name = "btCatalogView"
        Me.btCatalogView.Size = New System.Drawing.Size(23, 22)
        Me.btCatalogView.Tag = "Catalog"
        Me.btCatalogView.ToolTipText = "Catalog View"
        '
        'btGraphic
        '
        Me.btGraphic.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btGraphic.Image = CType(resources.GetObject("btGraphic.Image"), System.Drawing.Image)
        Me.btGraphic.ImageTransparentColor = System.Drawing.Color.White
        Me.btGraphic.Name = "btGraphic"
        Me.btGraphic.Size = New System.Drawing.Size(23, 22)
        Me.btGraphic.Tag = "Graph"
        Me.btGraphic.ToolTipText = "Show Tile Graphic"
        '
        'btPN
        '
        Me.btPN.Checked = True
        Me.btPN.CheckState = System.Windows.Forms.CheckState.Checked
        Me.btPN.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btPN.Image = CType(resources.GetObject("btPN.Image"), System.Drawing.Image)
        Me.btPN.ImageTransparentColor = System.Drawing.Color.White
        Me.btPN.Name = "btPN"
        Me.btPN.Size = New System.Drawing.Size(23, 22)
        Me.btPN.Tag = "PN"
        Me.btPN.ToolTipText = "Show Part Number"
        '
        'ToolStripSeparator14
        '
        Me.ToolStripSeparator14.Name = "ToolStripSeparator14"
        Me.ToolStripSeparator14.Size = New System.Drawing.Size(6, 25)
        '
        'btPrintPreview
        '
        Me.btPrintPreview.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btPrintPreview.Image = CType(resources.GetObject("btPrintPreview.Image"), System.Drawing.Image)
        Me.btPrintPreview.ImageTransparentColor = System.Drawing.Color.White
        Me.btPrintPreview.Name = "btPrintPreview"
        Me.btPrintPreview.Size = New System.Drawing.Size(23, 22)
    End Sub

End Class
