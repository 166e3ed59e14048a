Partial Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPanelBuilder))
        Me.frameGrooved38.Name = "frameGrooved38"
        Me.frameGrooved38.Size = New System.Drawing.Size(32, 41)
        Me.frameGrooved38.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.frameGrooved38.TabIndex = 75
        Me.frameGrooved38.TabStop = False
        Me.frameGrooved38.Tag = "38"
        Me.Label224.AutoSize = True
        Me.Label224.BackColor = System.Drawing.Color.Transparent
        Me.Label224.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label224.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label224.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label224.Location = New System.Drawing.Point(156, 236)
        Me.Label224.Name = "Label224"
        Me.Label224.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label224.Size = New System.Drawing.Size(30, 14)
        Me.Label224.TabIndex = 74
        Me.Label224.Text = "70""H"
        Me.Label224.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label225.AutoSize = True
        Me.Label225.BackColor = System.Drawing.Color.Transparent
        Me.Label225.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label225.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label225.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label225.Location = New System.Drawing.Point(54, 236)
        Me.Label225.Name = "Label225"
        Me.Label225.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label225.Size = New System.Drawing.Size(30, 14)
        Me.Label225.TabIndex = 73
        Me.Label225.Text = "54""H"
        Me.Label225.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label226.AutoSize = True
        Me.Label226.BackColor = System.Drawing.Color.Transparent
        Me.Label226.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label226.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label226.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label226.Location = New System.Drawing.Point(156, 101)
        Me.Label226.Name = "Label226"
        Me.Label226.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label226.Size = New System.Drawing.Size(30, 14)
        Me.Label226.TabIndex = 72
        Me.Label226.Text = "38""H"
        Me.Label226.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label227.AutoSize = True
        Me.Label227.BackColor = System.Drawing.Color.Transparent
        Me.Label227.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label227.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label227.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label227.Location = New System.Drawing.Point(105, 101)
        Me.Label227.Name = "Label227"
        Me.Label227.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label227.Size = New System.Drawing.Size(30, 14)
        Me.Label227.TabIndex = 71
        Me.Label227.Text = "30""H"
        Me.Label227.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.frameGrooved62.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.frameGrooved62.Cursor = System.Windows.Forms.Cursors.Hand
        Me.frameGrooved62.Image = CType(resources.GetObject("frameGrooved62.Image"), System.Drawing.Image)
        Me.frameGrooved62.Location = New System.Drawing.Point(104, 168)
        Me.frameGrooved62.Name = "frameGrooved62"
        Me.frameGrooved62.Size = New System.Drawing.Size(32, 65)
        Me.frameGrooved62.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.frameGrooved62.TabIndex = 85
        Me.frameGrooved62.TabStop = False
        Me.frameGrooved62.Tag = "62"
        Me.Tab_Page10.Controls.Add(Me.TabPage35)
        Me.Tab_Page10.Controls.Add(Me.TabPage36)
        Me.Tab_Page10.Location = New System.Drawing.Point(370, 58)
        Me.Tab_Page10.Name = "Tab_Page10"
        Me.Tab_Page10.Padding = New System.Drawing.Point(20, 3)
        Me.Tab_Page10.SelectedIndex = 0
        Me.Tab_Page10.Size = New System.Drawing.Size(300, 327)
        Me.Tab_Page10.TabIndex = 94
        Me.Tab_Page10.Tag = "10"
        Me.TabPage35.BackColor = System.Drawing.Color.White
        Me.TabPage35.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage35.Controls.Add(Me.Tile_perforated_squares16)
        Me.TabPage35.Controls.Add(Me.Tile_perforated_squares8)
        Me.TabPage35.Controls.Add(Me.Label57)
        Me.TabPage35.Location = New System.Drawing.Point(4, 22)
        Me.TabPage35.Name = "TabPage35"
        Me.TabPage35.Size = New System.Drawing.Size(292, 301)
        Me.TabPage35.TabIndex = 4
        Me.TabPage35.Text = "Perforated Tile, Squares"
        Me.Label57.AutoSize = True
        Me.Label57.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label57.ForeColor = System.Drawing.Color.Black
        Me.Label57.Location = New System.Drawing.Point(64, 8)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(163, 14)
        Me.Label57.TabIndex = 25
        Me.Label57.Text = "Perforated Tile, Squares, E1441."
        Me.TabPage36.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage36.Controls.Add(Me.TabControl7)
        Me.TabPage36.Location = New System.Drawing.Point(4, 22)
        Me.TabPage36.Name = "TabPage36"
        Me.TabPage36.Size = New System.Drawing.Size(292, 301)
        Me.TabPage36.TabIndex = 5
        Me.TabPage36.Text = "Perforrated Tile, Dots"
        Me.TabPage36.UseVisualStyleBackColor = True
        Me.TabControl7.Appearance = System.Windows.Forms.TabAppearance.FlatButtons
        Me.TabControl7.Controls.Add(Me.TabPage46)
        Me.TabControl7.Controls.Add(Me.TabPage47)
        Me.TabControl7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl7.Location = New System.Drawing.Point(0, 0)
        Me.TabControl7.Name = "TabControl7"
        Me.TabControl7.Padding = New System.Drawing.Point(13, 2)
        Me.TabControl7.SelectedIndex = 0
        Me.TabControl7.Size = New System.Drawing.Size(290, 299)
        Me.TabControl7.TabIndex = 93
        Me.TabControl7.Tag = "12"
        Me.TabPage46.BackColor = System.Drawing.Color.White
        Me.TabPage46.Controls.Add(Me.Label63)
        Me.TabPage46.Controls.Add(Me.Tile_perforated_Dot16)
        Me.TabPage46.Controls.Add(Me.Label58)
        Me.TabPage46.Controls.Add(Me.Tile_perforated_Dot8)
        Me.TabPage46.Location = New System.Drawing.Point(4, 23)
        Me.TabPage46.Name = "TabPage46"
        Me.TabPage46.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage46.Size = New System.Drawing.Size(282, 272)
        Me.TabPage46.TabIndex = 0
        Me.TabPage46.Text = "No Insert"
        Me.Label63.AutoSize = True
        Me.Label63.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label63.ForeColor = System.Drawing.Color.Black
        Me.Label63.Location = New System.Drawing.Point(47, 5)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(0, 14)
        Me.Label63.TabIndex = 27
        Me.Label58.AutoSize = True
        Me.Label58.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label58.ForeColor = System.Drawing.Color.Black
        Me.Label58.Location = New System.Drawing.Point(45, 8)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(193, 14)
        Me.Label58.TabIndex = 28
        Me.Label58.Text = "Perforated Tile, Dots, No Insert, E1442."
        Me.TabPage47.BackColor = System.Drawing.Color.White
        Me.TabPage47.Controls.Add(Me.Tile_perforated_Dot_insert16)
        Me.TabPage47.Controls.Add(Me.Label61)
        Me.TabPage47.Controls.Add(Me.Tile_perforated_Dot_insert8)
        Me.TabPage47.Location = New System.Drawing.Point(4, 23)
        Me.TabPage47.Name = "TabPage47"
        Me.TabPage47.Size = New System.Drawing.Size(282, 272)
        Me.TabPage47.TabIndex = 2
        Me.TabPage47.Text = "Translucnet Insert"
        Me.Label61.AutoSize = True
        Me.Label61.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label61.ForeColor = System.Drawing.Color.Black
        Me.Label61.Location = New System.Drawing.Point(23, 8)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(237, 14)
        Me.Label61.TabIndex = 31
        Me.Label61.Text = "Perforated Tile, Dots, Translucent Insert, E1442."
        Me.TabPage22.BackColor = System.Drawing.Color.White
        Me.TabPage22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage22.Controls.Add(Me.tile_VertStorage16)
        Me.TabPage22.Controls.Add(Me.Label72)
        Me.TabPage22.Location = New System.Drawing.Point(4, 22)
        Me.TabPage22.Name = "TabPage22"
        Me.TabPage22.Size = New System.Drawing.Size(292, 301)
        Me.TabPage22.TabIndex = 1
        Me.TabPage22.Text = "Vertical Storage Tile"
        Me.Label72.AutoSize = True
        Me.Label72.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label72.ForeColor = System.Drawing.Color.Black
        Me.Label72.Location = New System.Drawing.Point(74, 8)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(142, 14)
        Me.Label72.TabIndex = 25
        Me.Label72.Text = "Vertical Storage Tile, E1450."
        Me.Tab_Page4.Controls.Add(Me.TabPage22)
        Me.Tab_Page4.Location = New System.Drawing.Point(370, 58)
        Me.Tab_Page4.Name = "Tab_Page4"
        Me.Tab_Page4.Padding = New System.Drawing.Point(98, 3)
        Me.Tab_Page4.SelectedIndex = 0
        Me.Tab_Page4.Size = New System.Drawing.Size(300, 327)
        Me.Tab_Page4.TabIndex = 96
        Me.Tab_Page4.Tag = "4"
        Me.Label88.AutoSize = True
        Me.Label88.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label88.ForeColor = System.Drawing.Color.Black
        Me.Label88.Location = New System.Drawing.Point(44, 2)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(0, 14)
        Me.Label88.TabIndex = 27
        Me.Label121.AutoSize = True
        Me.Label121.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label121.ForeColor = System.Drawing.Color.Black
        Me.Label121.Location = New System.Drawing.Point(39, 8)
        Me.Label121.Name = "Label121"
        Me.Label121.Size = New System.Drawing.Size(199, 14)
        Me.Label121.TabIndex = 20
        Me.Label121.Text = "Acoustic Tile (.80 NRC, 21 STC), E1424."
        Me.TabPage61.BackColor = System.Drawing.Color.White
        Me.TabPage61.Controls.Add(Me.Label88)
        Me.TabPage61.Controls.Add(Me.Label121)
        Me.TabPage61.Controls.Add(Me.tile_Acoustic_80_16)
        Me.TabPage61.Location = New System.Drawing.Point(4, 25)
        Me.TabPage61.Name = "TabPage61"
        Me.TabPage61.Size = New System.Drawing.Size(276, 264)
        Me.TabPage61.TabIndex = 0
        Me.TabPage61.Text = ".80 NRC, 21 STC"
        Me.TabPage61.UseVisualStyleBackColor = True
        Me.Label116.AutoSize = True
        Me.Label116.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label116.ForeColor = System.Drawing.Color.Black
        Me.Label116.Location = New System.Drawing.Point(39, 8)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(199, 14)
        Me.Label116.TabIndex = 20
        Me.Label116.Text = "Acoustic Tile (.65 NRC, 20 STC), E1423."
        Me.TabPage62.BackColor = System.Drawing.Color.White
        Me.TabPage62.Controls.Add(Me.tile_Acoustic_65_16)
        Me.TabPage62.Controls.Add(Me.Label116)
        Me.TabPage62.Location = New System.Drawing.Point(4, 25)
        Me.TabPage62.Margin = New System.Windows.Forms.Padding(0)
        Me.TabPage62.Name = "TabPage62"
        Me.TabPage62.Size = New System.Drawing.Size(276, 264)
        Me.TabPage62.TabIndex = 3
        Me.TabPage62.Text = ".65 NRC, 20 STC"
        Me.TabControl13.Appearance = System.Windows.Forms.TabAppearance.FlatButtons
        Me.TabControl13.Controls.Add(Me.TabPage62)
        Me.TabControl13.Controls.Add(Me.TabPage61)
        Me.TabControl13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl13.Location = New System.Drawing.Point(3, 3)
        Me.TabControl13.Name = "TabControl13"
        Me.TabControl13.Padding = New System.Drawing.Point(23, 3)
        Me.TabControl13.SelectedIndex = 0
        Me.TabControl13.Size = New System.Drawing.Size(284, 293)
        Me.TabControl13.TabIndex = 94
        Me.TabControl13.Tag = "12"
        Me.TabPage18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage18.Controls.Add(Me.TabControl13)
        Me.TabPage18.Location = New System.Drawing.Point(4, 22)
        Me.TabPage18.Name = "TabPage18"
        Me.TabPage18.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage18.Size = New System.Drawing.Size(292, 301)
        Me.TabPage18.TabIndex = 0
        Me.TabPage18.Text = "Acoustical Tile"
        Me.TabPage18.UseVisualStyleBackColor = True
        Me.Tab_Page8.Controls.Add(Me.TabPage18)
        Me.Tab_Page8.Location = New System.Drawing.Point(370, 58)
        Me.Tab_Page8.Name = "Tab_Page8"
        Me.Tab_Page8.Padding = New System.Drawing.Point(112, 3)
        Me.Tab_Page8.SelectedIndex = 0
        Me.Tab_Page8.Size = New System.Drawing.Size(300, 327)
        Me.Tab_Page8.TabIndex = 95
        Me.Tab_Page8.Tag = "8"
        Me.Label42.AutoSize = True
        Me.Label42.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.ForeColor = System.Drawing.Color.Black
        Me.Label42.Location = New System.Drawing.Point(93, 8)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(105, 14)
        Me.Label42.TabIndex = 49
        Me.Label42.Text = "Window Tile, E1415."
        Me.TabPage26.BackColor = System.Drawing.Color.White
        Me.TabPage26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage26.Controls.Add(Me.tile_WindowMid16)
        Me.TabPage26.Controls.Add(Me.Label42)
        Me.TabPage26.Controls.Add(Me.tile_WindowMid24)
        Me.TabPage26.Location = New System.Drawing.Point(4, 22)
        Me.TabPage26.Name = "TabPage26"
        Me.TabPage26.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage26.Size = New System.Drawing.Size(292, 301)
        Me.TabPage26.TabIndex = 0
        Me.TabPage26.Text = "Window Tile"
        Me.Tab_Page11.Controls.Add(Me.TabPage26)
        Me.Tab_Page11.Controls.Add(Me.TabPage1)
        Me.Tab_Page11.Controls.Add(Me.TabPage27)
        Me.Tab_Page11.Location = New System.Drawing.Point(370, 58)
        Me.Tab_Page11.Name = "Tab_Page11"
        Me.Tab_Page11.Padding = New System.Drawing.Point(16, 3)
        Me.Tab_Page11.SelectedIndex = 0
        Me.Tab_Page11.Size = New System.Drawing.Size(300, 327)
        Me.Tab_Page11.TabIndex = 98
        Me.Tab_Page11.Tag = "11"
        Me.TabPage1.BackColor = System.Drawing.Color.White
        Me.TabPage1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage1.Controls.Add(Me.tile_OpenMid64)
        Me.TabPage1.Controls.Add(Me.tile_OpenMid32)
        Me.TabPage1.Controls.Add(Me.Label52)
        Me.TabPage1.Controls.Add(Me.tile_OpenMid48)
        Me.TabPage1.Controls.Add(Me.tile_OpenMid16)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(292, 301)
        Me.TabPage1.TabIndex = 1
        Me.TabPage1.Text = "Open Tile"
        Me.Label52.AutoSize = True
        Me.Label52.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.ForeColor = System.Drawing.Color.Black
        Me.Label52.Location = New System.Drawing.Point(100, 8)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(91, 14)
        Me.Label52.TabIndex = 49
        Me.Label52.Text = "Open Tile, E1440."
        Me.TabPage27.BackColor = System.Drawing.Color.White
        Me.TabPage27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage27.Controls.Add(Me.tile_OpenSqrMid48)
        Me.TabPage27.Controls.Add(Me.tile_OpenSqrMid32)
        Me.TabPage27.Controls.Add(Me.Label59)
        Me.TabPage27.Controls.Add(Me.tile_OpenSqrMid16)
        Me.TabPage27.Location = New System.Drawing.Point(4, 22)
        Me.TabPage27.Name = "TabPage27"
        Me.TabPage27.Size = New System.Drawing.Size(292, 301)
        Me.TabPage27.TabIndex = 2
        Me.TabPage27.Text = "Open Tile, Squared"
        Me.Label59.AutoSize = True
        Me.Label59.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label59.ForeColor = System.Drawing.Color.Black
        Me.Label59.Location = New System.Drawing.Point(65, 8)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(161, 14)
        Me.Label59.TabIndex = 49
        Me.Label59.Text = "Open Tile, Squared Stile, E1444."
        Me.Tab_Page13.Controls.Add(Me.TabPage34)
        Me.Tab_Page13.Controls.Add(Me.TabPage38)
        Me.Tab_Page13.Location = New System.Drawing.Point(370, 58)
        Me.Tab_Page13.Name = "Tab_Page13"
        Me.Tab_Page13.Padding = New System.Drawing.Point(20, 3)
        Me.Tab_Page13.SelectedIndex = 0
        Me.Tab_Page13.Size = New System.Drawing.Size(300, 327)
        Me.Tab_Page13.TabIndex = 101
        Me.Tab_Page13.Tag = "13"
        Me.TabPage34.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage34.Controls.Add(Me.TabControl10)
        Me.TabPage34.Location = New System.Drawing.Point(4, 22)
        Me.TabPage34.Name = "TabPage34"
        Me.TabPage34.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage34.Size = New System.Drawing.Size(292, 301)
        Me.TabPage34.TabIndex = 0
        Me.TabPage34.Text = "Off- Module Upper Tile"
        Me.TabPage34.UseVisualStyleBackColor = True
        Me.TabControl10.Appearance = System.Windows.Forms.TabAppearance.FlatButtons
        Me.TabControl10.Controls.Add(Me.TabPage3)
        Me.TabControl10.Controls.Add(Me.TabPage25)
        Me.TabControl10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl10.Location = New System.Drawing.Point(3, 3)
        Me.TabControl10.Name = "TabControl10"
        Me.TabControl10.Padding = New System.Drawing.Point(28, 3)
        Me.TabControl10.SelectedIndex = 0
        Me.TabControl10.Size = New System.Drawing.Size(284, 293)
        Me.TabControl10.TabIndex = 94
        Me.TabControl10.Tag = "12"
        Me.TabPage3.BackColor = System.Drawing.Color.White
        Me.TabPage3.Controls.Add(Me.Label74)
        Me.TabPage3.Controls.Add(Me.tile_offModuleF16)
        Me.TabPage3.Controls.Add(Me.Label176)
        Me.TabPage3.Location = New System.Drawing.Point(4, 25)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(276, 264)
        Me.TabPage3.TabIndex = 0
        Me.TabPage3.Text = "Fabric"
        Me.Label74.AutoSize = True
        Me.Label74.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label74.ForeColor = System.Drawing.Color.Black
        Me.Label74.Location = New System.Drawing.Point(47, 5)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(0, 14)
        Me.Label74.TabIndex = 27
        Me.Label176.AutoSize = True
        Me.Label176.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label176.ForeColor = System.Drawing.Color.Black
        Me.Label176.Location = New System.Drawing.Point(45, 8)
        Me.Label176.Name = "Label176"
        Me.Label176.Size = New System.Drawing.Size(187, 14)
        Me.Label176.TabIndex = 24
        Me.Label176.Text = "Off-Module Upper Tile, Fabric, E1480."
        Me.TabPage25.BackColor = System.Drawing.Color.White
        Me.TabPage25.Controls.Add(Me.Label51)
        Me.TabPage25.Controls.Add(Me.tile_offModuleP16)
        Me.TabPage25.Location = New System.Drawing.Point(4, 25)
        Me.TabPage25.Name = "TabPage25"
        Me.TabPage25.Size = New System.Drawing.Size(276, 264)
        Me.TabPage25.TabIndex = 3
        Me.TabPage25.Text = "Painted"
        Me.Label51.AutoSize = True
        Me.Label51.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.ForeColor = System.Drawing.Color.Black
        Me.Label51.Location = New System.Drawing.Point(29, 8)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(183, 14)
        Me.Label51.TabIndex = 34
        Me.Label51.Text = "Off-Module Upper Tile, Paint,  E1480."
        Me.ToolTip.SetToolTip(Me.Label51, ".")
        Me.TabPage38.BackColor = System.Drawing.Color.White
        Me.TabPage38.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage38.Controls.Add(Me.tile_offModuleL8)
        Me.TabPage38.Controls.Add(Me.Label183)
        Me.TabPage38.Location = New System.Drawing.Point(4, 22)
        Me.TabPage38.Name = "TabPage38"
        Me.TabPage38.Size = New System.Drawing.Size(292, 301)
        Me.TabPage38.TabIndex = 1
        Me.TabPage38.Text = "Off-Module Lower Tile"
        Me.Label183.AutoSize = True
        Me.Label183.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label183.ForeColor = System.Drawing.Color.Black
        Me.Label183.Location = New System.Drawing.Point(68, 8)
        Me.Label183.Name = "Label183"
        Me.Label183.Size = New System.Drawing.Size(154, 14)
        Me.Label183.TabIndex = 26
        Me.Label183.Text = "Off-Module Lower Tile, E1481."
        Me.Label89.AutoSize = True
        Me.Label89.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label89.ForeColor = System.Drawing.Color.Black
        Me.Label89.Location = New System.Drawing.Point(12, 8)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(258, 14)
        Me.Label89.TabIndex = 76
        Me.Label89.Text = "Cladding Architectural,  Veneer Matched Set, E1447."
        Me.TabPage64.AutoScroll = True
        Me.TabPage64.BackColor = System.Drawing.Color.White
        Me.TabPage64.Controls.Add(Me.tile_CladdingVMS30)
        Me.TabPage64.Controls.Add(Me.tile_CladdingVMS38)
        Me.TabPage64.Controls.Add(Me.Label89)
        Me.TabPage64.Controls.Add(Me.tile_CladdingVMS32)
        Me.TabPage64.Controls.Add(Me.tile_CladdingVMS24)
        Me.TabPage64.Location = New System.Drawing.Point(4, 25)
        Me.TabPage64.Name = "TabPage64"
        Me.TabPage64.Size = New System.Drawing.Size(282, 270)
        Me.TabPage64.TabIndex = 2
        Me.TabPage64.Text = "Veneer Matched Set"
        Me.Label87.AutoSize = True
        Me.Label87.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label87.ForeColor = System.Drawing.Color.Black
        Me.Label87.Location = New System.Drawing.Point(44, 8)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(194, 14)
        Me.Label87.TabIndex = 27
        Me.Label87.Text = "Cladding Architectural,  Veneer, E1446."
        Me.TabPage63.BackColor = System.Drawing.Color.White
        Me.TabPage63.Controls.Add(Me.tile_CladdingV30)
        Me.TabPage63.Controls.Add(Me.tile_CladdingV38)
        Me.TabPage63.Controls.Add(Me.tile_CladdingV24)
        Me.TabPage63.Controls.Add(Me.tile_CladdingV32)
        Me.TabPage63.Controls.Add(Me.tile_CladdingV16)
        Me.TabPage63.Controls.Add(Me.Label87)
        Me.TabPage63.Location = New System.Drawing.Point(4, 25)
        Me.TabPage63.Name = "TabPage63"
        Me.TabPage63.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage63.Size = New System.Drawing.Size(282, 270)
        Me.TabPage63.TabIndex = 1
        Me.TabPage63.Text = "Veneer"
        Me.Label114.AutoSize = True
        Me.Label114.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label114.ForeColor = System.Drawing.Color.Black
        Me.Label114.Location = New System.Drawing.Point(33, 8)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(187, 14)
        Me.Label114.TabIndex = 26
        Me.Label114.Text = "Cladding Architectural, Fabric, E1445."
        Me.TabPage19.AutoScroll = True
        Me.TabPage19.AutoScrollMargin = New System.Drawing.Size(10, 0)
        Me.TabPage19.BackColor = System.Drawing.Color.White
        Me.TabPage19.Controls.Add(Me.tile_CladdingF32)
        Me.TabPage19.Controls.Add(Me.Label114)
        Me.TabPage19.Controls.Add(Me.tile_CladdingF38)
        Me.TabPage19.Controls.Add(Me.tile_CladdingF24)
        Me.TabPage19.Controls.Add(Me.tile_CladdingF30)
        Me.TabPage19.Controls.Add(Me.tile_CladdingF16)
        Me.TabPage19.Location = New System.Drawing.Point(4, 25)
        Me.TabPage19.Name = "TabPage19"
        Me.TabPage19.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage19.Size = New System.Drawing.Size(282, 270)
        Me.TabPage19.TabIndex = 0
        Me.TabPage19.Text = "Fabric"
        Me.Tab_Page3.Controls.Add(Me.TabPage29)
        Me.Tab_Page3.Location = New System.Drawing.Point(370, 58)
        Me.Tab_Page3.Name = "Tab_Page3"
        Me.Tab_Page3.Padding = New System.Drawing.Point(45, 3)
        Me.Tab_Page3.SelectedIndex = 0
        Me.Tab_Page3.Size = New System.Drawing.Size(300, 327)
        Me.Tab_Page3.TabIndex = 99
        Me.Tab_Page3.TabStop = False
        Me.Tab_Page3.Tag = "3"
        Me.TabPage29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage29.Controls.Add(Me.TabControl14)
        Me.TabPage29.Location = New System.Drawing.Point(4, 22)
        Me.TabPage29.Name = "TabPage29"
        Me.TabPage29.Size = New System.Drawing.Size(292, 301)
        Me.TabPage29.TabIndex = 1
        Me.TabPage29.Text = "Cladding Architectural Tile, Fabric, Veneer"
        Me.TabPage29.UseVisualStyleBackColor = True
        Me.TabControl14.Appearance = System.Windows.Forms.TabAppearance.FlatButtons
        Me.TabControl14.Controls.Add(Me.TabPage19)
        Me.TabControl14.Controls.Add(Me.TabPage63)
        Me.TabControl14.Controls.Add(Me.TabPage64)
        Me.TabControl14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl14.Location = New System.Drawing.Point(0, 0)
        Me.TabControl14.Name = "TabControl14"
        Me.TabControl14.SelectedIndex = 0
        Me.TabControl14.Size = New System.Drawing.Size(290, 299)
        Me.TabControl14.TabIndex = 31
        Me.Label65.AutoSize = True
        Me.Label65.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label65.ForeColor = System.Drawing.Color.Black
        Me.Label65.Location = New System.Drawing.Point(84, 8)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(122, 14)
        Me.Label65.TabIndex = 33
        Me.Label65.Text = "Monitor Arm Tile, E1452."
        Me.TabPage37.BackColor = System.Drawing.Color.White
        Me.TabPage37.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage37.Controls.Add(Me.Label65)
        Me.TabPage37.Controls.Add(Me.Tile_Rail_Arm16)
        Me.TabPage37.Location = New System.Drawing.Point(4, 22)
        Me.TabPage37.Name = "TabPage37"
        Me.TabPage37.Size = New System.Drawing.Size(292, 301)
        Me.TabPage37.TabIndex = 4
        Me.TabPage37.Text = "Monitor Arm Tile"
        Me.Label177.AutoSize = True
        Me.Label177.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label177.ForeColor = System.Drawing.Color.Black
        Me.Label177.Location = New System.Drawing.Point(46, 8)
        Me.Label177.Name = "Label177"
        Me.Label177.Size = New System.Drawing.Size(198, 14)
        Me.Label177.TabIndex = 33
        Me.Label177.Text = "Monitor Arm Retrofit Kit, Rail Tile, E1453."
        Me.TabPage16.BackColor = System.Drawing.Color.White
        Me.TabPage16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage16.Controls.Add(Me.Label177)
        Me.TabPage16.Controls.Add(Me.Tile_Rail_ArmKit16)
        Me.TabPage16.Location = New System.Drawing.Point(4, 22)
        Me.TabPage16.Name = "TabPage16"
        Me.TabPage16.Size = New System.Drawing.Size(292, 301)
        Me.TabPage16.TabIndex = 3
        Me.TabPage16.Text = "Monitor Arm Retrofit Kit, Rail Tile"
        Me.Label64.AutoSize = True
        Me.Label64.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label64.ForeColor = System.Drawing.Color.Black
        Me.Label64.Location = New System.Drawing.Point(104, 8)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(82, 14)
        Me.Label64.TabIndex = 25
        Me.Label64.Text = "Rail Tile, E1425."
        Me.TabPage15.BackColor = System.Drawing.Color.White
        Me.TabPage15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage15.Controls.Add(Me.Tile_Rail16)
        Me.TabPage15.Controls.Add(Me.Tile_Rail8)
        Me.TabPage15.Controls.Add(Me.Label64)
        Me.TabPage15.Location = New System.Drawing.Point(4, 22)
        Me.TabPage15.Name = "TabPage15"
        Me.TabPage15.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage15.Size = New System.Drawing.Size(292, 301)
        Me.TabPage15.TabIndex = 0
        Me.TabPage15.Text = "Rail Tile"
        Me.Tab_Page2.Controls.Add(Me.TabPage15)
        Me.Tab_Page2.Controls.Add(Me.TabPage16)
        Me.Tab_Page2.Controls.Add(Me.TabPage37)
        Me.Tab_Page2.Location = New System.Drawing.Point(370, 58)
        Me.Tab_Page2.Name = "Tab_Page2"
        Me.Tab_Page2.Padding = New System.Drawing.Point(5, 3)
        Me.Tab_Page2.SelectedIndex = 0
        Me.Tab_Page2.Size = New System.Drawing.Size(300, 327)
        Me.Tab_Page2.TabIndex = 97
        Me.Tab_Page2.Tag = "2"
        Me.Tab_Page7.Controls.Add(Me.TabPage33)
        Me.Tab_Page7.Controls.Add(Me.TabPage52)
        Me.Tab_Page7.Location = New System.Drawing.Point(370, 58)
        Me.Tab_Page7.Name = "Tab_Page7"
        Me.Tab_Page7.Padding = New System.Drawing.Point(23, 3)
        Me.Tab_Page7.SelectedIndex = 0
        Me.Tab_Page7.Size = New System.Drawing.Size(300, 327)
        Me.Tab_Page7.TabIndex = 100
        Me.Tab_Page7.TabStop = False
        Me.Tab_Page7.Tag = "7"
        Me.TabPage33.AutoScroll = True
        Me.TabPage33.BackColor = System.Drawing.Color.White
        Me.TabPage33.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage33.Controls.Add(Me.Tile_Mark32)
        Me.TabPage33.Controls.Add(Me.Tile_Mark16)
        Me.TabPage33.Controls.Add(Me.Label70)
        Me.TabPage33.Controls.Add(Me.Label103)
        Me.TabPage33.Location = New System.Drawing.Point(4, 22)
        Me.TabPage33.Name = "TabPage33"
        Me.TabPage33.Size = New System.Drawing.Size(292, 301)
        Me.TabPage33.TabIndex = 2
        Me.TabPage33.Text = "Marker Tile"
        Me.Label70.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label70.AutoSize = True
        Me.Label70.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label70.ForeColor = System.Drawing.Color.Black
        Me.Label70.Location = New System.Drawing.Point(269, -1696)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(83, 14)
        Me.Label70.TabIndex = 39
        Me.Label70.Text = "68'' Upper Zoon"
        Me.Label103.AutoSize = True
        Me.Label103.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label103.ForeColor = System.Drawing.Color.Black
        Me.Label103.Location = New System.Drawing.Point(96, 8)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(98, 14)
        Me.Label103.TabIndex = 22
        Me.Label103.Text = "Marker Tile, E1426."
        Me.TabPage52.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage52.Controls.Add(Me.TabControl4)
        Me.TabPage52.Location = New System.Drawing.Point(4, 22)
        Me.TabPage52.Name = "TabPage52"
        Me.TabPage52.Size = New System.Drawing.Size(292, 301)
        Me.TabPage52.TabIndex = 3
        Me.TabPage52.Text = "Marker Tile, with or with out tray"
        Me.TabPage52.UseVisualStyleBackColor = True
        Me.TabControl4.Appearance = System.Windows.Forms.TabAppearance.FlatButtons
        Me.TabControl4.Controls.Add(Me.TabPage13)
        Me.TabControl4.Controls.Add(Me.TabPage17)
        Me.TabControl4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl4.Location = New System.Drawing.Point(0, 0)
        Me.TabControl4.Name = "TabControl4"
        Me.TabControl4.Padding = New System.Drawing.Point(23, 2)
        Me.TabControl4.SelectedIndex = 0
        Me.TabControl4.Size = New System.Drawing.Size(290, 299)
        Me.TabControl4.TabIndex = 95
        Me.TabControl4.Tag = "12"
        Me.TabPage13.BackColor = System.Drawing.Color.White
        Me.TabPage13.Controls.Add(Me.Tile_Mark_no_tray32)
        Me.TabPage13.Controls.Add(Me.Tile_Mark_no_tray16)
        Me.TabPage13.Controls.Add(Me.Label71)
        Me.TabPage13.Controls.Add(Me.Tile_Mark_no_tray8)
        Me.TabPage13.Location = New System.Drawing.Point(4, 23)
        Me.TabPage13.Margin = New System.Windows.Forms.Padding(0)
        Me.TabPage13.Name = "TabPage13"
        Me.TabPage13.Size = New System.Drawing.Size(282, 272)
        Me.TabPage13.TabIndex = 3
        Me.TabPage13.Text = "Without Tray"
        Me.Label71.AutoSize = True
        Me.Label71.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label71.ForeColor = System.Drawing.Color.Black
        Me.Label71.Location = New System.Drawing.Point(61, 8)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(161, 14)
        Me.Label71.TabIndex = 60
        Me.Label71.Text = "Marker Tile, without tray, E1438."
        Me.TabPage17.BackColor = System.Drawing.Color.White
        Me.TabPage17.Controls.Add(Me.Tile_Mark_tray32)
        Me.TabPage17.Controls.Add(Me.Tile_Mark_tray16)
        Me.TabPage17.Controls.Add(Me.Label10)
        Me.TabPage17.Controls.Add(Me.Label11)
        Me.TabPage17.Location = New System.Drawing.Point(4, 23)
        Me.TabPage17.Name = "TabPage17"
        Me.TabPage17.Size = New System.Drawing.Size(282, 272)
        Me.TabPage17.TabIndex = 0
        Me.TabPage17.Text = "With Tray"
        Me.TabPage17.UseVisualStyleBackColor = True
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.Location = New System.Drawing.Point(63, 8)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(146, 14)
        Me.Label10.TabIndex = 64
        Me.Label10.Text = "Marker Tile, with tray, E1438."
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Black
        Me.Label11.Location = New System.Drawing.Point(44, 2)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(0, 14)
        Me.Label11.TabIndex = 27
        Me.TabPage30.AutoScroll = True
        Me.TabPage30.AutoScrollMargin = New System.Drawing.Size(15, 0)
        Me.TabPage30.BackColor = System.Drawing.Color.White
        Me.TabPage30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage30.Location = New System.Drawing.Point(4, 22)
        Me.TabPage30.Name = "TabPage30"
        Me.TabPage30.Size = New System.Drawing.Size(292, 301)
        Me.TabPage30.TabIndex = 1
        Me.TabPage30.Text = "Special Tile"
        Me.Tab_Page14.Controls.Add(Me.TabPage30)
        Me.Tab_Page14.Location = New System.Drawing.Point(370, 58)
        Me.Tab_Page14.Name = "Tab_Page14"
        Me.Tab_Page14.Padding = New System.Drawing.Point(118, 3)
        Me.Tab_Page14.SelectedIndex = 0
        Me.Tab_Page14.Size = New System.Drawing.Size(300, 327)
        Me.Tab_Page14.TabIndex = 102
        Me.Tab_Page14.TabStop = False
        Me.Tab_Page14.Tag = "14"
        Me.tbTrans.BackColor = System.Drawing.Color.White
        Me.tbTrans.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbTrans.Controls.Add(Me.frameTrans38)
        Me.tbTrans.Controls.Add(Me.Label6)
        Me.tbTrans.Controls.Add(Me.Label228)
        Me.tbTrans.Location = New System.Drawing.Point(4, 22)
        Me.tbTrans.Name = "tbTrans"
        Me.tbTrans.Size = New System.Drawing.Size(292, 301)
        Me.tbTrans.TabIndex = 3
        Me.tbTrans.Text = "Frame, Transaction"
        Me.frameTrans38.Cursor = System.Windows.Forms.Cursors.Hand
        Me.frameTrans38.Image = CType(resources.GetObject("frameTrans38.Image"), System.Drawing.Image)
        Me.frameTrans38.Location = New System.Drawing.Point(130, 120)
        Me.frameTrans38.Name = "frameTrans38"
        Me.frameTrans38.Size = New System.Drawing.Size(30, 39)
        Me.frameTrans38.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.frameTrans38.TabIndex = 92
        Me.frameTrans38.TabStop = False
        Me.frameTrans38.Tag = "38"
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(242, 6)
        Me.mnuTileToDefault.Image = CType(resources.GetObject("mnuTileToDefault.Image"), System.Drawing.Image)
        Me.mnuTileToDefault.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuTileToDefault.Name = "mnuTileToDefault"
        Me.mnuTileToDefault.Size = New System.Drawing.Size(199, 22)
        Me.mnuTileToDefault.Text = "Set Tile to Default Color"
        Me.mnuTileColor.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuTileToDefault, Me.mnuDefaultToTile, Me.ToolStripSeparator12, Me.mnuEditColor})
        Me.mnuTileColor.Image = CType(resources.GetObject("mnuTileColor.Image"), System.Drawing.Image)
        Me.mnuTileColor.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuTileColor.Name = "mnuTileColor"
        Me.mnuTileColor.Size = New System.Drawing.Size(160, 22)
        Me.mnuTileColor.Text = "Edit Color"
        Me.mnuDefaultToTile.Image = CType(resources.GetObject("mnuDefaultToTile.Image"), System.Drawing.Image)
        Me.mnuDefaultToTile.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuDefaultToTile.Name = "mnuDefaultToTile"
        Me.mnuDefaultToTile.Size = New System.Drawing.Size(199, 22)
        Me.mnuDefaultToTile.Text = "Set Default to Tile Color"
        Me.ToolStripSeparator12.Name = "ToolStripSeparator12"
        Me.ToolStripSeparator12.Size = New System.Drawing.Size(196, 6)
        Me.mnuEditColor.Image = CType(resources.GetObject("mnuEditColor.Image"), System.Drawing.Image)
        Me.mnuEditColor.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuEditColor.Name = "mnuEditColor"
        Me.mnuEditColor.Size = New System.Drawing.Size(199, 22)
        Me.mnuEditColor.Text = "Edit Color"
        Me.mnuPopupTile.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuTileColor, Me.mnuCatalogView_Tile, Me.mnuPowerOption, Me.mnuDeleteTile, Me.mnuInsertTile, Me.ToolStripSeparator11, Me.mnuTileProperties})
        Me.mnuPopupTile.Name = "mnuPopupTile"
        Me.mnuPopupTile.Size = New System.Drawing.Size(161, 142)
        Me.mnuCatalogView_Tile.Image = CType(resources.GetObject("mnuCatalogView_Tile.Image"), System.Drawing.Image)
        Me.mnuCatalogView_Tile.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuCatalogView_Tile.Name = "mnuCatalogView_Tile"
        Me.mnuCatalogView_Tile.Size = New System.Drawing.Size(160, 22)
        Me.mnuCatalogView_Tile.Text = "Catalog View"
        Me.mnuPowerOption.Name = "mnuPowerOption"
        Me.mnuPowerOption.Size = New System.Drawing.Size(160, 22)
        Me.mnuPowerOption.Text = "Cutout Location"
        Me.mnuDeleteTile.Image = CType(resources.GetObject("mnuDeleteTile.Image"), System.Drawing.Image)
        Me.mnuDeleteTile.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuDeleteTile.Name = "mnuDeleteTile"
        Me.mnuDeleteTile.Size = New System.Drawing.Size(160, 22)
        Me.mnuDeleteTile.Text = "Delete Tile"
        Me.mnuInsertTile.Image = CType(resources.GetObject("mnuInsertTile.Image"), System.Drawing.Image)
        Me.mnuInsertTile.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuInsertTile.Name = "mnuInsertTile"
        Me.mnuInsertTile.Size = New System.Drawing.Size(160, 22)
        Me.mnuInsertTile.Text = "Insert Tile"
        Me.mnuInsertTile.Visible = False
        Me.ToolStripSeparator11.Name = "ToolStripSeparator11"
        Me.ToolStripSeparator11.Size = New System.Drawing.Size(157, 6)
        Me.mnuTileProperties.Image = CType(resources.GetObject("mnuTileProperties.Image"), System.Drawing.Image)
        Me.mnuTileProperties.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuTileProperties.Name = "mnuTileProperties"
        Me.mnuTileProperties.Size = New System.Drawing.Size(160, 22)
        Me.mnuTileProperties.Text = "Properties"
        Me.GroupRadio16.Appearance = System.Windows.Forms.Appearance.Button
        Me.GroupRadio16.BackColor = System.Drawing.SystemColors.Control
        Me.GroupRadio16.BackgroundImage = CType(resources.GetObject("TabG_16.BackgroundImage"), System.Drawing.Image)
        Me.GroupRadio16.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.GroupRadio16.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GroupRadio16.FlatAppearance.BorderColor = System.Drawing.Color.Purple
        Me.GroupRadio16.FlatAppearance.BorderSize = 2
        Me.GroupRadio16.FlatAppearance.CheckedBackColor = System.Drawing.Color.Fuchsia
        Me.GroupRadio16.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GroupRadio16.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Green
        Me.GroupRadio16.Location = New System.Drawing.Point(670, 298)
        Me.GroupRadio16.Name = "TabG_16"
        Me.GroupRadio16.Size = New System.Drawing.Size(30, 60)
        Me.GroupRadio16.TabIndex = 106
        Me.GroupRadio16.Tag = "16"
        Me.ToolTip.SetToolTip(Me.GroupRadio16, "Privacy Door")
        Me.GroupRadio16.UseVisualStyleBackColor = False
        Me.GroupRadio15.Appearance = System.Windows.Forms.Appearance.Button
        Me.GroupRadio15.BackColor = System.Drawing.SystemColors.Control
        Me.GroupRadio15.BackgroundImage = CType(resources.GetObject("TabG_15.BackgroundImage"), System.Drawing.Image)
        Me.GroupRadio15.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.GroupRadio15.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GroupRadio15.FlatAppearance.BorderColor = System.Drawing.Color.Purple
        Me.GroupRadio15.FlatAppearance.BorderSize = 2
        Me.GroupRadio15.FlatAppearance.CheckedBackColor = System.Drawing.Color.Fuchsia
        Me.GroupRadio15.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GroupRadio15.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Green
        Me.GroupRadio15.Location = New System.Drawing.Point(670, 152)
        Me.GroupRadio15.Name = "TabG_15"
        Me.GroupRadio15.Size = New System.Drawing.Size(30, 60)
        Me.GroupRadio15.TabIndex = 104
        Me.GroupRadio15.Tag = "15"
        Me.ToolTip.SetToolTip(Me.GroupRadio15, "Stacking Frame")
        Me.GroupRadio15.UseVisualStyleBackColor = False
        Me.GroupRadio13.Appearance = System.Windows.Forms.Appearance.Button
        Me.GroupRadio13.BackColor = System.Drawing.SystemColors.Control
        Me.GroupRadio13.BackgroundImage = CType(resources.GetObject("TabG_13.BackgroundImage"), System.Drawing.Image)
        Me.GroupRadio13.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.GroupRadio13.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GroupRadio13.FlatAppearance.BorderColor = System.Drawing.Color.Purple
        Me.GroupRadio13.FlatAppearance.BorderSize = 2
        Me.GroupRadio13.FlatAppearance.CheckedBackColor = System.Drawing.Color.Fuchsia
        Me.GroupRadio13.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GroupRadio13.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Green
        Me.GroupRadio13.Location = New System.Drawing.Point(645, 0)
        Me.GroupRadio13.Name = "TabG_13"
        Me.GroupRadio13.Size = New System.Drawing.Size(55, 28)
        Me.GroupRadio13.TabIndex = 61
        Me.GroupRadio13.Tag = "13"
        Me.ToolTip.SetToolTip(Me.GroupRadio13, "Off-Module Tile")
        Me.GroupRadio13.UseVisualStyleBackColor = False
        Me.GroupRadio2.Appearance = System.Windows.Forms.Appearance.Button
        Me.GroupRadio2.BackgroundImage = CType(resources.GetObject("TabG_2.BackgroundImage"), System.Drawing.Image)
        Me.GroupRadio2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.GroupRadio2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GroupRadio2.FlatAppearance.BorderColor = System.Drawing.Color.Purple
        Me.GroupRadio2.FlatAppearance.BorderSize = 2
        Me.GroupRadio2.FlatAppearance.CheckedBackColor = System.Drawing.Color.Fuchsia
        Me.GroupRadio2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GroupRadio2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Green
        Me.GroupRadio2.Location = New System.Drawing.Point(590, 0)
        Me.GroupRadio2.Name = "TabG_2"
        Me.GroupRadio2.Size = New System.Drawing.Size(55, 28)
        Me.GroupRadio2.TabIndex = 44
        Me.GroupRadio2.Tag = "2"
        Me.ToolTip.SetToolTip(Me.GroupRadio2, "Rail Tile")
        Me.GroupRadio2.UseVisualStyleBackColor = True
        Me.GroupRadio1.Appearance = System.Windows.Forms.Appearance.Button
        Me.GroupRadio1.BackgroundImage = CType(resources.GetObject("TabG_1.BackgroundImage"), System.Drawing.Image)
        Me.GroupRadio1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.GroupRadio1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GroupRadio1.FlatAppearance.BorderColor = System.Drawing.Color.Purple
        Me.GroupRadio1.FlatAppearance.BorderSize = 2
        Me.GroupRadio1.FlatAppearance.CheckedBackColor = System.Drawing.Color.Fuchsia
        Me.GroupRadio1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GroupRadio1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Green
        Me.GroupRadio1.Location = New System.Drawing.Point(370, 0)
        Me.GroupRadio1.Name = "TabG_1"
        Me.GroupRadio1.Size = New System.Drawing.Size(55, 28)
        Me.GroupRadio1.TabIndex = 3
        Me.GroupRadio1.Tag = "1"
        Me.ToolTip.SetToolTip(Me.GroupRadio1, "Face Tile")
        Me.GroupRadio1.UseVisualStyleBackColor = True
        Me.GroupRadio9.Appearance = System.Windows.Forms.Appearance.Button
        Me.GroupRadio9.BackgroundImage = CType(resources.GetObject("TabG_9.BackgroundImage"), System.Drawing.Image)
        Me.GroupRadio9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.GroupRadio9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GroupRadio9.FlatAppearance.BorderColor = System.Drawing.Color.Purple
        Me.GroupRadio9.FlatAppearance.BorderSize = 2
        Me.GroupRadio9.FlatAppearance.CheckedBackColor = System.Drawing.Color.Fuchsia
        Me.GroupRadio9.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GroupRadio9.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Green
        Me.GroupRadio9.Location = New System.Drawing.Point(425, 0)
        Me.GroupRadio9.Name = "TabG_9"
        Me.GroupRadio9.Size = New System.Drawing.Size(55, 28)
        Me.GroupRadio9.TabIndex = 42
        Me.GroupRadio9.Tag = "9"
        Me.ToolTip.SetToolTip(Me.GroupRadio9, "Tackable Tile")
        Me.GroupRadio9.UseVisualStyleBackColor = True
        Me.GroupRadio6.Appearance = System.Windows.Forms.Appearance.Button
        Me.GroupRadio6.BackColor = System.Drawing.SystemColors.Control
        Me.GroupRadio6.BackgroundImage = CType(resources.GetObject("TabG_6.BackgroundImage"), System.Drawing.Image)
        Me.GroupRadio6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.GroupRadio6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GroupRadio6.FlatAppearance.BorderColor = System.Drawing.Color.Purple
        Me.GroupRadio6.FlatAppearance.BorderSize = 2
        Me.GroupRadio6.FlatAppearance.CheckedBackColor = System.Drawing.Color.Fuchsia
        Me.GroupRadio6.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GroupRadio6.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Green
        Me.GroupRadio6.Location = New System.Drawing.Point(670, 225)
        Me.GroupRadio6.Name = "TabG_6"
        Me.GroupRadio6.Size = New System.Drawing.Size(30, 60)
        Me.GroupRadio6.TabIndex = 31
        Me.GroupRadio6.Tag = "6"
        Me.ToolTip.SetToolTip(Me.GroupRadio6, "Stacking Window/Screen")
        Me.GroupRadio6.UseVisualStyleBackColor = False
        Me.TabG_5.Appearance = System.Windows.Forms.Appearance.Button
        Me.TabG_5.BackColor = System.Drawing.SystemColors.Control
        Me.TabG_5.BackgroundImage = CType(resources.GetObject("TabG_5.BackgroundImage"), System.Drawing.Image)
        Me.TabG_5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabG_5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TabG_5.FlatAppearance.BorderColor = System.Drawing.Color.Purple
        Me.TabG_5.FlatAppearance.BorderSize = 2
        Me.TabG_5.FlatAppearance.CheckedBackColor = System.Drawing.Color.Fuchsia
        Me.TabG_5.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TabG_5.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Green
        Me.TabG_5.Location = New System.Drawing.Point(670, 79)
        Me.TabG_5.Name = "TabG_5"
        Me.TabG_5.Size = New System.Drawing.Size(30, 60)
        Me.TabG_5.TabIndex = 14
        Me.TabG_5.Tag = "5"
        Me.ToolTip.SetToolTip(Me.TabG_5, "Base Frame")
        Me.TabG_5.UseVisualStyleBackColor = False
        Me.mnuCClearAll.Image = CType(resources.GetObject("mnuCClearAll.Image"), System.Drawing.Image)
        Me.mnuCClearAll.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuCClearAll.Name = "mnuCClearAll"
        Me.mnuCClearAll.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.L), System.Windows.Forms.Keys)
        Me.mnuCClearAll.Size = New System.Drawing.Size(245, 22)
        Me.mnuCClearAll.Text = "Clear All Tiles"
        Me.TabG_8.Appearance = System.Windows.Forms.Appearance.Button
        Me.TabG_8.BackgroundImage = CType(resources.GetObject("TabG_8.BackgroundImage"), System.Drawing.Image)
        Me.TabG_8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabG_8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TabG_8.FlatAppearance.BorderColor = System.Drawing.Color.Purple
        Me.TabG_8.FlatAppearance.BorderSize = 2
        Me.TabG_8.FlatAppearance.CheckedBackColor = System.Drawing.Color.Fuchsia
        Me.TabG_8.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TabG_8.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Green
        Me.TabG_8.Location = New System.Drawing.Point(480, 28)
        Me.TabG_8.Name = "TabG_8"
        Me.TabG_8.Size = New System.Drawing.Size(55, 28)
        Me.TabG_8.TabIndex = 5
        Me.TabG_8.Tag = "8"
        Me.ToolTip.SetToolTip(Me.TabG_8, "Acoustic Tile")
        Me.TabG_8.UseVisualStyleBackColor = True
        Me.TabG_3.Appearance = System.Windows.Forms.Appearance.Button
        Me.TabG_3.BackgroundImage = CType(resources.GetObject("TabG_3.BackgroundImage"), System.Drawing.Image)
        Me.TabG_3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabG_3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TabG_3.FlatAppearance.BorderColor = System.Drawing.Color.Purple
        Me.TabG_3.FlatAppearance.BorderSize = 2
        Me.TabG_3.FlatAppearance.CheckedBackColor = System.Drawing.Color.Fuchsia
        Me.TabG_3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TabG_3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Green
        Me.TabG_3.Location = New System.Drawing.Point(425, 28)
        Me.TabG_3.Name = "TabG_3"
        Me.TabG_3.Size = New System.Drawing.Size(55, 28)
        Me.TabG_3.TabIndex = 4
        Me.TabG_3.Tag = "3"
        Me.ToolTip.SetToolTip(Me.TabG_3, "Architectural Tile")
        Me.TabG_3.UseVisualStyleBackColor = True
        Me.TabG_12.Appearance = System.Windows.Forms.Appearance.Button
        Me.TabG_12.BackgroundImage = CType(resources.GetObject("TabG_12.BackgroundImage"), System.Drawing.Image)
        Me.TabG_12.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabG_12.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TabG_12.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TabG_12.FlatAppearance.BorderColor = System.Drawing.Color.Purple
        Me.TabG_12.FlatAppearance.BorderSize = 2
        Me.TabG_12.FlatAppearance.CheckedBackColor = System.Drawing.Color.Fuchsia
        Me.TabG_12.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TabG_12.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Green
        Me.TabG_12.Location = New System.Drawing.Point(480, 0)
        Me.TabG_12.Name = "TabG_12"
        Me.TabG_12.Size = New System.Drawing.Size(55, 28)
        Me.TabG_12.TabIndex = 46
        Me.TabG_12.Tag = "12"
        Me.ToolTip.SetToolTip(Me.TabG_12, "Cable Tile")
        Me.TabG_12.UseVisualStyleBackColor = True
        Me.TabG_4.Appearance = System.Windows.Forms.Appearance.Button
        Me.TabG_4.BackgroundImage = CType(resources.GetObject("TabG_4.BackgroundImage"), System.Drawing.Image)
        Me.TabG_4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabG_4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TabG_4.FlatAppearance.BorderColor = System.Drawing.Color.Purple
        Me.TabG_4.FlatAppearance.BorderSize = 2
    End Sub

End Class
