Partial Class frmPanelBuilder

    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPanelBuilder))
        Me.Markout3.Size = New System.Drawing.Size(110, 1)
        Me.Markout3.TabIndex = 186
        '
        'Markout5
        '
        Me.Markout5.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Markout5.BackColor = System.Drawing.Color.Black
        Me.Markout5.Location = New System.Drawing.Point(97, 0)
        Me.Markout5.Name = "Markout5"
        Me.Markout5.Size = New System.Drawing.Size(10, 1)
        Me.Markout5.TabIndex = 183
        '
        'Markout7
        '
        Me.Markout7.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Markout7.BackColor = System.Drawing.Color.Black
        Me.Markout7.Location = New System.Drawing.Point(97, 44)
        Me.Markout7.Name = "Markout7"
        Me.Markout7.Size = New System.Drawing.Size(10, 1)
        Me.Markout7.TabIndex = 184
        '
        'Markout8
        '
        Me.Markout8.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Markout8.BackColor = System.Drawing.Color.Black
        Me.Markout8.Location = New System.Drawing.Point(97, 66)
        Me.Markout8.Name = "Markout8"
        Me.Markout8.Size = New System.Drawing.Size(10, 1)
        Me.Markout8.TabIndex = 185
        '
        'Markout2
        '
        Me.Markout2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Markout2.BackColor = System.Drawing.Color.Black
        Me.Markout2.Location = New System.Drawing.Point(0, 44)
        Me.Markout2.Name = "Markout2"
        Me.Markout2.Size = New System.Drawing.Size(10, 1)
        Me.Markout2.TabIndex = 181
        '
        'Markout0
        '
        Me.Markout0.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Markout0.BackColor = System.Drawing.Color.Black
        Me.Markout0.Location = New System.Drawing.Point(0, 0)
        Me.Markout0.Name = "Markout0"
        Me.Markout0.Size = New System.Drawing.Size(10, 1)
        Me.Markout0.TabIndex = 170
        '
        'Markout1
        '
        Me.Markout1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Markout1.BackColor = System.Drawing.Color.Black
        Me.Markout1.Location = New System.Drawing.Point(0, 22)
        Me.Markout1.Name = "Markout1"
        Me.Markout1.Size = New System.Drawing.Size(10, 1)
        Me.Markout1.TabIndex = 172
        '
        'OutsidePanel_raceway
        '
        Me.OutsidePanel_raceway.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.OutsidePanel_raceway.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.OutsidePanel_raceway.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.OutsidePanel_raceway.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OutsidePanel_raceway.Controls.Add(Me.lblFootText)
        Me.OutsidePanel_raceway.Controls.Add(Me.lblChicagoPower1)
        Me.OutsidePanel_raceway.Controls.Add(Me.lblGG2)
        Me.OutsidePanel_raceway.Controls.Add(Me.lblGG1)
        Me.OutsidePanel_raceway.Cursor = System.Windows.Forms.Cursors.Default
        Me.OutsidePanel_raceway.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OutsidePanel_raceway.ForeColor = System.Drawing.SystemColors.WindowText
        Me.OutsidePanel_raceway.Location = New System.Drawing.Point(0, 188)
        Me.OutsidePanel_raceway.Name = "OutsidePanel_raceway"
        Me.OutsidePanel_raceway.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OutsidePanel_raceway.Size = New System.Drawing.Size(110, 10)
        Me.OutsidePanel_raceway.TabIndex = 149
        '
        'lblFootText
        '
        Me.lblFootText.AutoSize = True
        Me.lblFootText.BackColor = System.Drawing.Color.Transparent
        Me.lblFootText.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFootText.ForeColor = System.Drawing.Color.Fuchsia
        Me.lblFootText.Location = New System.Drawing.Point(5, -3)
        Me.lblFootText.Name = "lblFootText"
        Me.lblFootText.Size = New System.Drawing.Size(140, 14)
        Me.lblFootText.TabIndex = 178
        Me.lblFootText.Tag = "0"
        Me.lblFootText.Text = "Architechtural Foot"
        Me.lblFootText.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblFootText.Visible = False
        '
        'lblChicagoPower1
        '
        Me.lblChicagoPower1.BackColor = System.Drawing.Color.White
        Me.lblChicagoPower1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblChicagoPower1.Location = New System.Drawing.Point(85, 0)
        Me.lblChicagoPower1.Name = "lblChicagoPower1"
        Me.lblChicagoPower1.Size = New System.Drawing.Size(5, 7)
        Me.lblChicagoPower1.TabIndex = 4
        '
        'lblGG2
        '
        Me.lblGG2.BackColor = System.Drawing.Color.White
        Me.lblGG2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblGG2.Location = New System.Drawing.Point(55, 0)
        Me.lblGG2.Name = "lblGG2"
        Me.lblGG2.Size = New System.Drawing.Size(5, 7)
        Me.lblGG2.TabIndex = 3
        '
        'lblGG1
        '
        Me.lblGG1.BackColor = System.Drawing.Color.White
        Me.lblGG1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblGG1.Location = New System.Drawing.Point(22, 0)
        Me.lblGG1.Name = "lblGG1"
        Me.lblGG1.Size = New System.Drawing.Size(5, 7)
        Me.lblGG1.TabIndex = 2
        '
        'InsidePanel_raceway
        '
        Me.InsidePanel_raceway.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.InsidePanel_raceway.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.InsidePanel_raceway.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.InsidePanel_raceway.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.InsidePanel_raceway.Controls.Add(Me.lblFootPN)
        Me.InsidePanel_raceway.Controls.Add(Me.lblChicagoPower2)
        Me.InsidePanel_raceway.Controls.Add(Me.lblGG4)
        Me.InsidePanel_raceway.Controls.Add(Me.lblGG3)
        Me.InsidePanel_raceway.Cursor = System.Windows.Forms.Cursors.Default
        Me.InsidePanel_raceway.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InsidePanel_raceway.ForeColor = System.Drawing.SystemColors.WindowText
        Me.InsidePanel_raceway.Location = New System.Drawing.Point(116, 188)
        Me.InsidePanel_raceway.Name = "InsidePanel_raceway"
        Me.InsidePanel_raceway.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.InsidePanel_raceway.Size = New System.Drawing.Size(110, 10)
        Me.InsidePanel_raceway.TabIndex = 148
        '
        'lblFootPN
        '
        Me.lblFootPN.AutoSize = True
        Me.lblFootPN.BackColor = System.Drawing.Color.Transparent
        Me.lblFootPN.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFootPN.ForeColor = System.Drawing.Color.Fuchsia
        Me.lblFootPN.Location = New System.Drawing.Point(30, -3)
        Me.lblFootPN.Name = "lblFootPN"
        Me.lblFootPN.Size = New System.Drawing.Size(63, 14)
        Me.lblFootPN.TabIndex = 177
        Me.lblFootPN.Tag = "0"
        Me.lblFootPN.Text = "FT117.1A"
        Me.lblFootPN.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblFootPN.Visible = False
        '
        'lblChicagoPower2
        '
        Me.lblChicagoPower2.BackColor = System.Drawing.Color.White
        Me.lblChicagoPower2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblChicagoPower2.Location = New System.Drawing.Point(85, 0)
        Me.lblChicagoPower2.Name = "lblChicagoPower2"
        Me.lblChicagoPower2.Size = New System.Drawing.Size(5, 7)
        Me.lblChicagoPower2.TabIndex = 2
        '
        'lblGG4
        '
        Me.lblGG4.BackColor = System.Drawing.Color.White
        Me.lblGG4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblGG4.Location = New System.Drawing.Point(55, 0)
        Me.lblGG4.Name = "lblGG4"
        Me.lblGG4.Size = New System.Drawing.Size(5, 7)
        Me.lblGG4.TabIndex = 1
        '
        'lblGG3
        '
        Me.lblGG3.BackColor = System.Drawing.Color.White
        Me.lblGG3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblGG3.Location = New System.Drawing.Point(22, 0)
        Me.lblGG3.Name = "lblGG3"
        Me.lblGG3.Size = New System.Drawing.Size(5, 7)
        Me.lblGG3.TabIndex = 0
        '
        'pnlTopCap
        '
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
        Me.OutsidePanel2.Location = New System.Drawing.Point(0, 18)
        Me.OutsidePanel2.Name = "OutsidePanel2"
        Me.OutsidePanel2.Size = New System.Drawing.Size(110, 44)
        Me.OutsidePanel2.TabIndex = 152
        Me.OutsidePanel2.Tag = "2"
        Me.OutsidePanel2.Visible = False
        '
        'Markout13
        '
        Me.Markout13.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Markout13.BackColor = System.Drawing.Color.Black
        Me.Markout13.Location = New System.Drawing.Point(97, 22)
        Me.Markout13.Name = "Markout13"
        Me.Markout13.Size = New System.Drawing.Size(10, 1)
        Me.Markout13.TabIndex = 183
        '
        'Markout12
        '
        Me.Markout12.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Markout12.BackColor = System.Drawing.Color.Black
        Me.Markout12.Location = New System.Drawing.Point(1, 22)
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
        Me.InsidePanel2.Location = New System.Drawing.Point(116, 18)
        Me.InsidePanel2.Name = "InsidePanel2"
        Me.InsidePanel2.Size = New System.Drawing.Size(110, 44)
        Me.InsidePanel2.TabIndex = 194
        Me.InsidePanel2.Tag = "2"
        Me.InsidePanel2.Visible = False
        '
        'MarkIn13
        '
        Me.MarkIn13.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MarkIn13.BackColor = System.Drawing.Color.Black
        Me.MarkIn13.Location = New System.Drawing.Point(97, 22)
        Me.MarkIn13.Name = "MarkIn13"
        Me.MarkIn13.Size = New System.Drawing.Size(10, 1)
        Me.MarkIn13.TabIndex = 183
        '
        'MarkIn12
        '
        Me.MarkIn12.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MarkIn12.BackColor = System.Drawing.Color.Black
        Me.MarkIn12.Location = New System.Drawing.Point(1, 22)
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
        Me.InsidePanel3.Location = New System.Drawing.Point(116, 18)
        Me.InsidePanel3.Name = "InsidePanel3"
        Me.InsidePanel3.Size = New System.Drawing.Size(110, 44)
        Me.InsidePanel3.TabIndex = 195
        Me.InsidePanel3.Tag = "3"
        Me.InsidePanel3.Visible = False
        '
        'MarkIn15
        '
        Me.MarkIn15.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MarkIn15.BackColor = System.Drawing.Color.Black
        Me.MarkIn15.Location = New System.Drawing.Point(97, 22)
        Me.MarkIn15.Name = "MarkIn15"
        Me.MarkIn15.Size = New System.Drawing.Size(10, 1)
        Me.MarkIn15.TabIndex = 183
        '
        'MarkIn14
        '
        Me.MarkIn14.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MarkIn14.BackColor = System.Drawing.Color.Black
        Me.MarkIn14.Location = New System.Drawing.Point(0, 22)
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
        Me.OutsidePanel1.Location = New System.Drawing.Point(0, 18)
        Me.OutsidePanel1.Name = "OutsidePanel1"
        Me.OutsidePanel1.Size = New System.Drawing.Size(110, 44)
        Me.OutsidePanel1.TabIndex = 151
        Me.OutsidePanel1.Tag = "1"
        Me.OutsidePanel1.Visible = False
        '
        'Markout11
        '
        Me.Markout11.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Markout11.BackColor = System.Drawing.Color.Black
        Me.Markout11.Location = New System.Drawing.Point(97, 22)
        Me.Markout11.Name = "Markout11"
        Me.Markout11.Size = New System.Drawing.Size(10, 1)
        Me.Markout11.TabIndex = 183
        '
        'Markout10
        '
        Me.Markout10.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Markout10.BackColor = System.Drawing.Color.Black
        Me.Markout10.Location = New System.Drawing.Point(0, 22)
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
        Me.OutsidePanel3.Location = New System.Drawing.Point(0, 18)
        Me.OutsidePanel3.Name = "OutsidePanel3"
        Me.OutsidePanel3.Size = New System.Drawing.Size(110, 44)
        Me.OutsidePanel3.TabIndex = 153
        Me.OutsidePanel3.Tag = "3"
        Me.OutsidePanel3.Visible = False
        '
        'Markout15
        '
        Me.Markout15.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Markout15.BackColor = System.Drawing.Color.Black
        Me.Markout15.Location = New System.Drawing.Point(97, 22)
        Me.Markout15.Name = "Markout15"
        Me.Markout15.Size = New System.Drawing.Size(10, 1)
        Me.Markout15.TabIndex = 183
        '
        'Markout14
        '
        Me.Markout14.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Markout14.BackColor = System.Drawing.Color.Black
        Me.Markout14.Location = New System.Drawing.Point(0, 22)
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
        '
        'Label34
        '
        Me.Label34.BackColor = System.Drawing.Color.Black
        Me.Label34.Location = New System.Drawing.Point(0, 135)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(115, 1)
        Me.Label34.TabIndex = 174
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
        Me.InsidePanel1.Location = New System.Drawing.Point(116, 18)
        Me.InsidePanel1.Name = "InsidePanel1"
        Me.InsidePanel1.Size = New System.Drawing.Size(110, 44)
        Me.InsidePanel1.TabIndex = 193
        Me.InsidePanel1.Tag = "1"
        Me.InsidePanel1.Visible = False
        '
        'MarkIn11
        '
        Me.MarkIn11.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MarkIn11.BackColor = System.Drawing.Color.Black
        Me.MarkIn11.Location = New System.Drawing.Point(97, 22)
        Me.MarkIn11.Name = "MarkIn11"
        Me.MarkIn11.Size = New System.Drawing.Size(10, 1)
        Me.MarkIn11.TabIndex = 183
        '
        'MarkIn10
        '
        Me.MarkIn10.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MarkIn10.BackColor = System.Drawing.Color.Black
        Me.MarkIn10.Location = New System.Drawing.Point(0, 22)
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
        'pnlLabel0
        '
        Me.pnlLabel0.BackColor = System.Drawing.Color.Transparent
        Me.pnlLabel0.ContextMenuStrip = Me.mnuPopupPanel
        Me.pnlLabel0.Controls.Add(Me.lblPanelOut0)
        Me.pnlLabel0.Controls.Add(Me.outsidePic_0)
        Me.pnlLabel0.Location = New System.Drawing.Point(226, 110)
        Me.pnlLabel0.Name = "pnlLabel0"
        Me.pnlLabel0.Size = New System.Drawing.Size(100, 14)
        Me.pnlLabel0.TabIndex = 188
        Me.pnlLabel0.Tag = "0"
        Me.pnlLabel0.Visible = False
        '
        'lblPanelOut0
        '
        Me.lblPanelOut0.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lblPanelOut0.AutoSize = True
        Me.lblPanelOut0.BackColor = System.Drawing.Color.Transparent
        Me.lblPanelOut0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPanelOut0.ForeColor = System.Drawing.Color.Black
        Me.lblPanelOut0.Location = New System.Drawing.Point(5, 0)
        Me.lblPanelOut0.Name = "lblPanelOut0"
        Me.lblPanelOut0.Size = New System.Drawing.Size(68, 14)
        Me.lblPanelOut0.TabIndex = 176
        Me.lblPanelOut0.Tag = "0"
        Me.lblPanelOut0.Text = "Panel Fr 68H"
        Me.lblPanelOut0.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'outsidePic_0
        '
        Me.outsidePic_0.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.outsidePic_0.BackColor = System.Drawing.Color.Transparent
        Me.outsidePic_0.Cursor = System.Windows.Forms.Cursors.Hand
        Me.outsidePic_0.Image = CType(resources.GetObject("outsidePic_0.Image"), System.Drawing.Image)
        Me.outsidePic_0.Location = New System.Drawing.Point(88, 0)
        Me.outsidePic_0.Name = "outsidePic_0"
        Me.outsidePic_0.Size = New System.Drawing.Size(11, 11)
        Me.outsidePic_0.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.outsidePic_0.TabIndex = 180
        Me.outsidePic_0.TabStop = False
        Me.outsidePic_0.Tag = "0"
        '
        'lblInside
        '
        Me.lblInside.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblInside.AutoSize = True
        Me.lblInside.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInside.ForeColor = System.Drawing.Color.Black
        Me.lblInside.Location = New System.Drawing.Point(160, 198)
        Me.lblInside.Name = "lblInside"
        Me.lblInside.Size = New System.Drawing.Size(35, 14)
        Me.lblInside.TabIndex = 8
        Me.lblInside.Text = "Inside"
        Me.lblInside.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'lblOutside
        '
        Me.lblOutside.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblOutside.AutoSize = True
        Me.lblOutside.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOutside.ForeColor = System.Drawing.Color.Black
        Me.lblOutside.Location = New System.Drawing.Point(28, 198)
        Me.lblOutside.Name = "lblOutside"
        Me.lblOutside.Size = New System.Drawing.Size(44, 14)
        Me.lblOutside.TabIndex = 7
        Me.lblOutside.Text = "Outside"
        Me.lblOutside.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'pnlLabel3
        '
        Me.pnlLabel3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.pnlLabel3.BackColor = System.Drawing.Color.Transparent
        Me.pnlLabel3.ContextMenuStrip = Me.mnuPopupPanel
        Me.pnlLabel3.Controls.Add(Me.outsidePic_3)
        Me.pnlLabel3.Controls.Add(Me.lblPanelOut3)
        Me.pnlLabel3.Location = New System.Drawing.Point(226, 57)
        Me.pnlLabel3.Name = "pnlLabel3"
        Me.pnlLabel3.Size = New System.Drawing.Size(100, 14)
        Me.pnlLabel3.TabIndex = 191
        Me.pnlLabel3.Tag = "3"
        '
        'outsidePic_3
        '
        Me.outsidePic_3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.outsidePic_3.BackColor = System.Drawing.Color.Transparent
        Me.outsidePic_3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.outsidePic_3.Image = CType(resources.GetObject("outsidePic_3.Image"), System.Drawing.Image)
        Me.outsidePic_3.Location = New System.Drawing.Point(88, 0)
        Me.outsidePic_3.Name = "outsidePic_3"
        Me.outsidePic_3.Size = New System.Drawing.Size(11, 11)
        Me.outsidePic_3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.outsidePic_3.TabIndex = 180
        Me.outsidePic_3.TabStop = False
        Me.outsidePic_3.Tag = "3"
        '
        'lblPanelOut3
        '
        Me.lblPanelOut3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lblPanelOut3.AutoSize = True
        Me.lblPanelOut3.BackColor = System.Drawing.Color.Transparent
        Me.lblPanelOut3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPanelOut3.ForeColor = System.Drawing.Color.Black
        Me.lblPanelOut3.Location = New System.Drawing.Point(5, 0)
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
        Me.pnlLabel2.Controls.Add(Me.outsidePic_2)
        Me.pnlLabel2.Location = New System.Drawing.Point(226, 57)
        Me.pnlLabel2.Name = "pnlLabel2"
        Me.pnlLabel2.Size = New System.Drawing.Size(100, 14)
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
        Me.lblPanelOut2.Location = New System.Drawing.Point(5, 0)
        Me.lblPanelOut2.Name = "lblPanelOut2"
        Me.lblPanelOut2.Size = New System.Drawing.Size(48, 14)
        Me.lblPanelOut2.TabIndex = 176
        Me.lblPanelOut2.Tag = "2"
        Me.lblPanelOut2.Text = "Stacking"
        Me.lblPanelOut2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'outsidePic_2
        '
        Me.outsidePic_2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.outsidePic_2.BackColor = System.Drawing.Color.Transparent
        Me.outsidePic_2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.outsidePic_2.Image = CType(resources.GetObject("outsidePic_2.Image"), System.Drawing.Image)
        Me.outsidePic_2.Location = New System.Drawing.Point(88, 0)
        Me.outsidePic_2.Name = "outsidePic_2"
        Me.outsidePic_2.Size = New System.Drawing.Size(11, 11)
        Me.outsidePic_2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.outsidePic_2.TabIndex = 180
        Me.outsidePic_2.TabStop = False
        Me.outsidePic_2.Tag = "2"
        '
        'pnlLabel1
        '
        Me.pnlLabel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.pnlLabel1.BackColor = System.Drawing.Color.Transparent
        Me.pnlLabel1.ContextMenuStrip = Me.mnuPopupPanel
        Me.pnlLabel1.Controls.Add(Me.lblPanelOut1)
        Me.pnlLabel1.Controls.Add(Me.outsidePic_1)
        Me.pnlLabel1.Location = New System.Drawing.Point(226, 57)
        Me.pnlLabel1.Name = "pnlLabel1"
        Me.pnlLabel1.Size = New System.Drawing.Size(100, 14)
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
        Me.lblPanelOut1.Location = New System.Drawing.Point(5, 0)
        Me.lblPanelOut1.Name = "lblPanelOut1"
        Me.lblPanelOut1.Size = New System.Drawing.Size(48, 14)
        Me.lblPanelOut1.TabIndex = 176
        Me.lblPanelOut1.Tag = "1"
        Me.lblPanelOut1.Text = "Stacking"
        Me.lblPanelOut1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'outsidePic_1
        '
        Me.outsidePic_1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.outsidePic_1.BackColor = System.Drawing.Color.Transparent
        Me.outsidePic_1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.outsidePic_1.Image = CType(resources.GetObject("outsidePic_1.Image"), System.Drawing.Image)
        Me.outsidePic_1.Location = New System.Drawing.Point(88, 0)
        Me.outsidePic_1.Name = "outsidePic_1"
        Me.outsidePic_1.Size = New System.Drawing.Size(11, 11)
        Me.outsidePic_1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.outsidePic_1.TabIndex = 180
        Me.outsidePic_1.TabStop = False
        Me.outsidePic_1.Tag = "1"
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
        Me.picHeightBox.Size = New System.Drawing.Size(356, 28)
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
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.Label1.Location = New System.Drawing.Point(1, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(367, 366)
        Me.Label1.TabIndex = 0
        '
        'TabG_12
        '
        Me.TabG_12.Appearance = System.Windows.Forms.Appearance.Button
        Me.TabG_12.BackgroundImage = CType(resources.GetObject("TabG_12.BackgroundImage"), System.Drawing.Image)
        Me.TabG_12.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabG_12.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TabG_12.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TabG_12.FlatAppearance.BorderColor = System.Drawing.Color.Fuchsia
        Me.TabG_12.FlatAppearance.BorderSize = 2
        Me.TabG_12.Location = New System.Drawing.Point(470, 0)
        Me.TabG_12.Name = "TabG_12"
        Me.TabG_12.Size = New System.Drawing.Size(50, 28)
        Me.TabG_12.TabIndex = 46
        Me.TabG_12.Tag = "12"
        Me.ToolTip.SetToolTip(Me.TabG_12, "Power Tile")
        Me.TabG_12.UseVisualStyleBackColor = True
        '
        'TabG_4
        '
        Me.TabG_4.Appearance = System.Windows.Forms.Appearance.Button
        Me.TabG_4.BackgroundImage = CType(resources.GetObject("TabG_4.BackgroundImage"), System.Drawing.Image)
        Me.TabG_4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabG_4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TabG_4.FlatAppearance.BorderColor = System.Drawing.Color.Fuchsia
        Me.TabG_4.FlatAppearance.BorderSize = 2
        Me.TabG_4.Location = New System.Drawing.Point(570, 28)
        Me.TabG_4.Name = "TabG_4"
        Me.TabG_4.Size = New System.Drawing.Size(50, 28)
        Me.TabG_4.TabIndex = 11
        Me.TabG_4.Tag = "4"
        Me.ToolTip.SetToolTip(Me.TabG_4, "Veneer Tile")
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
        Me.TabG_10.Location = New System.Drawing.Point(370, 28)
        Me.TabG_10.Name = "TabG_10"
        Me.TabG_10.Size = New System.Drawing.Size(50, 28)
        Me.TabG_10.TabIndex = 58
        Me.TabG_10.Tag = "10"
        Me.ToolTip.SetToolTip(Me.TabG_10, "Debossed Tile")
        Me.TabG_10.UseVisualStyleBackColor = True
        '
        'TabG_7
        '
        Me.TabG_7.Appearance = System.Windows.Forms.Appearance.Button
        Me.TabG_7.BackgroundImage = CType(resources.GetObject("TabG_7.BackgroundImage"), System.Drawing.Image)
        Me.TabG_7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabG_7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TabG_7.FlatAppearance.BorderColor = System.Drawing.Color.Purple
        Me.TabG_7.FlatAppearance.BorderSize = 2
        Me.TabG_7.Location = New System.Drawing.Point(520, 1)
        Me.TabG_7.Name = "TabG_7"
        Me.TabG_7.Size = New System.Drawing.Size(50, 28)
        Me.TabG_7.TabIndex = 57
        Me.TabG_7.Tag = "7"
        Me.ToolTip.SetToolTip(Me.TabG_7, "Mark Board Tile")
        Me.TabG_7.UseVisualStyleBackColor = True
        '
        'TabG_14
        '
        Me.TabG_14.Appearance = System.Windows.Forms.Appearance.Button
        Me.TabG_14.BackgroundImage = CType(resources.GetObject("TabG_14.BackgroundImage"), System.Drawing.Image)
        Me.TabG_14.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabG_14.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TabG_14.FlatAppearance.BorderColor = System.Drawing.Color.Fuchsia
        Me.TabG_14.FlatAppearance.BorderSize = 2
        Me.TabG_14.Location = New System.Drawing.Point(620, 28)
        Me.TabG_14.Name = "TabG_14"
        Me.TabG_14.Size = New System.Drawing.Size(50, 28)
        Me.TabG_14.TabIndex = 103
        Me.TabG_14.Tag = "14"
        Me.ToolTip.SetToolTip(Me.TabG_14, "Veneer Set Tile")
        Me.TabG_14.UseVisualStyleBackColor = True
        '
        'Tab_Page3
        '
        Me.Tab_Page3.Controls.Add(Me.TabPage29)
        Me.Tab_Page3.Controls.Add(Me.TabPage41)
        Me.Tab_Page3.Location = New System.Drawing.Point(370, 58)
        Me.Tab_Page3.Name = "Tab_Page3"
        Me.Tab_Page3.Padding = New System.Drawing.Point(20, 3)
        Me.Tab_Page3.SelectedIndex = 0
        Me.Tab_Page3.Size = New System.Drawing.Size(267, 310)
        Me.Tab_Page3.TabIndex = 99
        Me.Tab_Page3.TabStop = False
        Me.Tab_Page3.Tag = "3"
        '
        'TabPage29
        '
        Me.TabPage29.BackColor = System.Drawing.Color.White
        Me.TabPage29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage29.Controls.Add(Me.Ex_Painted_L_30)
        Me.TabPage29.Controls.Add(Me.Ex_Painted_L_19)
        Me.TabPage29.Controls.Add(Me.Ex_Painted_L_11)
        Me.TabPage29.Controls.Add(Me.Label48)
        Me.TabPage29.Controls.Add(Me.Label51)
        Me.TabPage29.Controls.Add(Me.Label52)
        Me.TabPage29.Controls.Add(Me.Label114)
        Me.TabPage29.Location = New System.Drawing.Point(4, 22)
        Me.TabPage29.Name = "TabPage29"
        Me.TabPage29.Size = New System.Drawing.Size(259, 284)
        Me.TabPage29.TabIndex = 1
        Me.TabPage29.Text = "Lower Painted Tille"
        '
        'Ex_Painted_L_30
        '
        Me.Ex_Painted_L_30.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Ex_Painted_L_30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Painted_L_30.Image = CType(resources.GetObject("Ex_Painted_L_30.Image"), System.Drawing.Image)
        Me.Ex_Painted_L_30.Location = New System.Drawing.Point(12, 183)
        Me.Ex_Painted_L_30.Name = "Ex_Painted_L_30"
        Me.Ex_Painted_L_30.Size = New System.Drawing.Size(105, 60)
        Me.Ex_Painted_L_30.TabIndex = 51
        Me.Ex_Painted_L_30.TabStop = False
        Me.Ex_Painted_L_30.Tag = "30"
        '
        'Ex_Painted_L_19
        '
        Me.Ex_Painted_L_19.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Ex_Painted_L_19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Painted_L_19.Image = CType(resources.GetObject("Ex_Painted_L_19.Image"), System.Drawing.Image)
        Me.Ex_Painted_L_19.Location = New System.Drawing.Point(12, 101)
        Me.Ex_Painted_L_19.Name = "Ex_Painted_L_19"
        Me.Ex_Painted_L_19.Size = New System.Drawing.Size(105, 38)
        Me.Ex_Painted_L_19.TabIndex = 50
        Me.Ex_Painted_L_19.TabStop = False
        Me.Ex_Painted_L_19.Tag = "19"
        '
        'Ex_Painted_L_11
        '
        Me.Ex_Painted_L_11.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Ex_Painted_L_11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Painted_L_11.Image = CType(resources.GetObject("Ex_Painted_L_11.Image"), System.Drawing.Image)
        Me.Ex_Painted_L_11.Location = New System.Drawing.Point(12, 35)
        Me.Ex_Painted_L_11.Name = "Ex_Painted_L_11"
        Me.Ex_Painted_L_11.Size = New System.Drawing.Size(105, 22)
        Me.Ex_Painted_L_11.TabIndex = 49
        Me.Ex_Painted_L_11.TabStop = False
        Me.Ex_Painted_L_11.Tag = "11"
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.ForeColor = System.Drawing.Color.Black
        Me.Label48.Location = New System.Drawing.Point(36, 143)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(56, 14)
        Me.Label48.TabIndex = 47
        Me.Label48.Text = "19' Lower"
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.ForeColor = System.Drawing.Color.Black
        Me.Label51.Location = New System.Drawing.Point(35, 245)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(58, 14)
        Me.Label51.TabIndex = 48
        Me.Label51.Text = "30'' Lower"
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.ForeColor = System.Drawing.Color.Black
        Me.Label52.Location = New System.Drawing.Point(36, 61)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(57, 14)
        Me.Label52.TabIndex = 46
        Me.Label52.Text = "11'' Lower"
        '
        'Label114
        '
        Me.Label114.AutoSize = True
        Me.Label114.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label114.ForeColor = System.Drawing.Color.Black
        Me.Label114.Location = New System.Drawing.Point(80, 5)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(96, 14)
        Me.Label114.TabIndex = 26
        Me.Label114.Text = "Lower Painted Tile"
        '
        'TabPage41
        '
        Me.TabPage41.BackColor = System.Drawing.Color.White
        Me.TabPage41.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage41.Controls.Add(Me.Ex_Painted_U_33)
        Me.TabPage41.Controls.Add(Me.Ex_Painted_U_22)
        Me.TabPage41.Controls.Add(Me.Ex_Painted_U_18)
        Me.TabPage41.Controls.Add(Me.Label64)
        Me.TabPage41.Controls.Add(Me.Ex_Painted_U_7)
        Me.TabPage41.Controls.Add(Me.Label65)
        Me.TabPage41.Controls.Add(Me.Ex_Painted_U_11)
        Me.TabPage41.Controls.Add(Me.Label66)
        Me.TabPage41.Controls.Add(Me.Label73)
        Me.TabPage41.Controls.Add(Me.Label74)
        Me.TabPage41.Controls.Add(Me.Label115)
        Me.TabPage41.Location = New System.Drawing.Point(4, 22)
        Me.TabPage41.Name = "TabPage41"
        Me.TabPage41.Size = New System.Drawing.Size(259, 284)
        Me.TabPage41.TabIndex = 2
        Me.TabPage41.Text = "Upper Painted Tile"
        '
        'Ex_Painted_U_33
        '
        Me.Ex_Painted_U_33.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Ex_Painted_U_33.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Painted_U_33.Image = CType(resources.GetObject("Ex_Painted_U_33.Image"), System.Drawing.Image)
        Me.Ex_Painted_U_33.Location = New System.Drawing.Point(131, 177)
        Me.Ex_Painted_U_33.Name = "Ex_Painted_U_33"
        Me.Ex_Painted_U_33.Size = New System.Drawing.Size(105, 66)
        Me.Ex_Painted_U_33.TabIndex = 70
        Me.Ex_Painted_U_33.TabStop = False
        Me.Ex_Painted_U_33.Tag = "33"
        '
        'Ex_Painted_U_22
        '
        Me.Ex_Painted_U_22.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Ex_Painted_U_22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Painted_U_22.Image = CType(resources.GetObject("Ex_Painted_U_22.Image"), System.Drawing.Image)
        Me.Ex_Painted_U_22.Location = New System.Drawing.Point(131, 35)
        Me.Ex_Painted_U_22.Name = "Ex_Painted_U_22"
        Me.Ex_Painted_U_22.Size = New System.Drawing.Size(105, 44)
        Me.Ex_Painted_U_22.TabIndex = 69
        Me.Ex_Painted_U_22.TabStop = False
        Me.Ex_Painted_U_22.Tag = "22"
        '
        'Ex_Painted_U_18
        '
        Me.Ex_Painted_U_18.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Ex_Painted_U_18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Painted_U_18.Image = CType(resources.GetObject("Ex_Painted_U_18.Image"), System.Drawing.Image)
        Me.Ex_Painted_U_18.Location = New System.Drawing.Point(12, 207)
        Me.Ex_Painted_U_18.Name = "Ex_Painted_U_18"
        Me.Ex_Painted_U_18.Size = New System.Drawing.Size(105, 36)
        Me.Ex_Painted_U_18.TabIndex = 68
        Me.Ex_Painted_U_18.TabStop = False
        Me.Ex_Painted_U_18.Tag = "18"
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label64.ForeColor = System.Drawing.Color.Black
        Me.Label64.Location = New System.Drawing.Point(38, 142)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(52, 14)
        Me.Label64.TabIndex = 62
        Me.Label64.Text = "11' Upper"
        '
        'Ex_Painted_U_7
        '
        Me.Ex_Painted_U_7.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Ex_Painted_U_7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Painted_U_7.Image = CType(resources.GetObject("Ex_Painted_U_7.Image"), System.Drawing.Image)
        Me.Ex_Painted_U_7.Location = New System.Drawing.Point(12, 35)
        Me.Ex_Painted_U_7.Name = "Ex_Painted_U_7"
        Me.Ex_Painted_U_7.Size = New System.Drawing.Size(105, 14)
        Me.Ex_Painted_U_7.TabIndex = 67
        Me.Ex_Painted_U_7.TabStop = False
        Me.Ex_Painted_U_7.Tag = "7"
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label65.ForeColor = System.Drawing.Color.Black
        Me.Label65.Location = New System.Drawing.Point(40, 52)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(49, 14)
        Me.Label65.TabIndex = 61
        Me.Label65.Text = "7'' Upper"
        '
        'Ex_Painted_U_11
        '
        Me.Ex_Painted_U_11.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Ex_Painted_U_11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Painted_U_11.Image = CType(resources.GetObject("Ex_Painted_U_11.Image"), System.Drawing.Image)
        Me.Ex_Painted_U_11.Location = New System.Drawing.Point(12, 117)
        Me.Ex_Painted_U_11.Name = "Ex_Painted_U_11"
        Me.Ex_Painted_U_11.Size = New System.Drawing.Size(105, 22)
        Me.Ex_Painted_U_11.TabIndex = 66
        Me.Ex_Painted_U_11.TabStop = False
        Me.Ex_Painted_U_11.Tag = "11"
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label66.ForeColor = System.Drawing.Color.Black
        Me.Label66.Location = New System.Drawing.Point(37, 245)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(55, 14)
        Me.Label66.TabIndex = 63
        Me.Label66.Text = "18'' Upper"
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label73.ForeColor = System.Drawing.Color.Black
        Me.Label73.Location = New System.Drawing.Point(156, 81)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(55, 14)
        Me.Label73.TabIndex = 64
        Me.Label73.Text = "22'' Upper"
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label74.ForeColor = System.Drawing.Color.Black
        Me.Label74.Location = New System.Drawing.Point(157, 245)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(53, 14)
        Me.Label74.TabIndex = 65
        Me.Label74.Text = "33' Upper"
        '
        'Label115
        '
        Me.Label115.AutoSize = True
        Me.Label115.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label115.ForeColor = System.Drawing.Color.Black
        Me.Label115.Location = New System.Drawing.Point(82, 5)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(93, 14)
        Me.Label115.TabIndex = 26
        Me.Label115.Text = "Upper Painted Tile"
        '
        'Tab_Page10
        '
        Me.Tab_Page10.Controls.Add(Me.TabPage35)
        Me.Tab_Page10.Controls.Add(Me.TabPage36)
        Me.Tab_Page10.Location = New System.Drawing.Point(370, 58)
        Me.Tab_Page10.Name = "Tab_Page10"
        Me.Tab_Page10.Padding = New System.Drawing.Point(15, 3)
        Me.Tab_Page10.SelectedIndex = 0
        Me.Tab_Page10.Size = New System.Drawing.Size(267, 310)
        Me.Tab_Page10.TabIndex = 94
        Me.Tab_Page10.Tag = "10"
        '
        'TabPage35
        '
        Me.TabPage35.BackColor = System.Drawing.Color.White
        Me.TabPage35.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage35.Controls.Add(Me.Ex_Debossed_L_30)
        Me.TabPage35.Controls.Add(Me.Ex_Debossed_L_19)
        Me.TabPage35.Controls.Add(Me.Ex_Debossed_L_11)
        Me.TabPage35.Controls.Add(Me.Label58)
        Me.TabPage35.Controls.Add(Me.Label61)
        Me.TabPage35.Controls.Add(Me.Label98)
        Me.TabPage35.Controls.Add(Me.Label57)
        Me.TabPage35.Location = New System.Drawing.Point(4, 22)
        Me.TabPage35.Name = "TabPage35"
        Me.TabPage35.Size = New System.Drawing.Size(259, 284)
        Me.TabPage35.TabIndex = 4
        Me.TabPage35.Text = "Lower Debossed Tile"
        '
        'Ex_Debossed_L_30
        '
        Me.Ex_Debossed_L_30.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Ex_Debossed_L_30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Debossed_L_30.Image = CType(resources.GetObject("Ex_Debossed_L_30.Image"), System.Drawing.Image)
        Me.Ex_Debossed_L_30.Location = New System.Drawing.Point(12, 183)
        Me.Ex_Debossed_L_30.Name = "Ex_Debossed_L_30"
        Me.Ex_Debossed_L_30.Size = New System.Drawing.Size(105, 60)
    End Sub

End Class
