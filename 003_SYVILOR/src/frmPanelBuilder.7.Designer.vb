Partial Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPanelBuilder))
        Me.Tab_Page13.SelectedIndex = 0
        Me.Tab_Page13.Size = New System.Drawing.Size(267, 310)
        Me.Tab_Page13.TabIndex = 101
        Me.Tab_Page13.Tag = "13"
        '
        'TabPage34
        '
        Me.TabPage34.BackColor = System.Drawing.Color.White
        Me.TabPage34.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage34.Controls.Add(Me.Ex_FabOffModule_U_11)
        Me.TabPage34.Controls.Add(Me.Label176)
        Me.TabPage34.Controls.Add(Me.Label175)
        Me.TabPage34.Location = New System.Drawing.Point(4, 22)
        Me.TabPage34.Name = "TabPage34"
        Me.TabPage34.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage34.Size = New System.Drawing.Size(259, 284)
        Me.TabPage34.TabIndex = 0
        Me.TabPage34.Text = "Fabric"
        '
        'Ex_FabOffModule_U_11
        '
        Me.Ex_FabOffModule_U_11.BackColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(209, Byte), Integer))
        Me.Ex_FabOffModule_U_11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_FabOffModule_U_11.Image = My.Resources.Resources.Acoustic68
        Me.Ex_FabOffModule_U_11.Location = New System.Drawing.Point(12, 35)
        Me.Ex_FabOffModule_U_11.Name = "Ex_FabOffModule_U_11"
        Me.Ex_FabOffModule_U_11.Size = New System.Drawing.Size(105, 22)
        Me.Ex_FabOffModule_U_11.TabIndex = 38
        Me.Ex_FabOffModule_U_11.TabStop = False
        Me.Ex_FabOffModule_U_11.Tag = "11"
        '
        'Label176
        '
        Me.Label176.AutoSize = True
        Me.Label176.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label176.ForeColor = System.Drawing.Color.Black
        Me.Label176.Location = New System.Drawing.Point(56, 5)
        Me.Label176.Name = "Label176"
        Me.Label176.Size = New System.Drawing.Size(145, 14)
        Me.Label176.TabIndex = 24
        Me.Label176.Text = "Fabric Off-Module Upper Tile"
        '
        'Label175
        '
        Me.Label175.AutoSize = True
        Me.Label175.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label175.ForeColor = System.Drawing.Color.Black
        Me.Label175.Location = New System.Drawing.Point(37, 60)
        Me.Label175.Name = "Label175"
        Me.Label175.Size = New System.Drawing.Size(54, 14)
        Me.Label175.TabIndex = 23
        Me.Label175.Text = "11'' Upper"
        '
        'TabPage38
        '
        Me.TabPage38.BackColor = System.Drawing.Color.White
        Me.TabPage38.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage38.Controls.Add(Me.Ex_PaintedOffModule_U_11)
        Me.TabPage38.Controls.Add(Me.Label77)
        Me.TabPage38.Controls.Add(Me.Label183)
        Me.TabPage38.Location = New System.Drawing.Point(4, 22)
        Me.TabPage38.Name = "TabPage38"
        Me.TabPage38.Size = New System.Drawing.Size(259, 284)
        Me.TabPage38.TabIndex = 1
        Me.TabPage38.Text = "Painted"
        '
        'Ex_PaintedOffModule_U_11
        '
        Me.Ex_PaintedOffModule_U_11.BackColor = System.Drawing.Color.LightCyan
        Me.Ex_PaintedOffModule_U_11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_PaintedOffModule_U_11.Image = My.Resources.Resources.Painted19
        Me.Ex_PaintedOffModule_U_11.Location = New System.Drawing.Point(12, 35)
        Me.Ex_PaintedOffModule_U_11.Name = "Ex_PaintedOffModule_U_11"
        Me.Ex_PaintedOffModule_U_11.Size = New System.Drawing.Size(105, 22)
        Me.Ex_PaintedOffModule_U_11.TabIndex = 40
        Me.Ex_PaintedOffModule_U_11.TabStop = False
        Me.Ex_PaintedOffModule_U_11.Tag = "11"
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label77.ForeColor = System.Drawing.Color.Black
        Me.Label77.Location = New System.Drawing.Point(37, 60)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(54, 14)
        Me.Label77.TabIndex = 39
        Me.Label77.Text = "11'' Upper"
        '
        'Label183
        '
        Me.Label183.AutoSize = True
        Me.Label183.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label183.ForeColor = System.Drawing.Color.Black
        Me.Label183.Location = New System.Drawing.Point(53, 5)
        Me.Label183.Name = "Label183"
        Me.Label183.Size = New System.Drawing.Size(150, 14)
        Me.Label183.TabIndex = 26
        Me.Label183.Text = "Painted Off-Module Upper Tile"
        '
        'TabPage39
        '
        Me.TabPage39.BackColor = System.Drawing.Color.White
        Me.TabPage39.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage39.Controls.Add(Me.Label87)
        Me.TabPage39.Controls.Add(Me.Ex_FabROffModule_U_11)
        Me.TabPage39.Controls.Add(Me.Label185)
        Me.TabPage39.Location = New System.Drawing.Point(4, 22)
        Me.TabPage39.Name = "TabPage39"
        Me.TabPage39.Size = New System.Drawing.Size(259, 284)
        Me.TabPage39.TabIndex = 2
        Me.TabPage39.Text = "Fabric, Horizontal"
        '
        'Label87
        '
        Me.Label87.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label87.AutoSize = True
        Me.Label87.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label87.ForeColor = System.Drawing.Color.Black
        Me.Label87.Location = New System.Drawing.Point(37, 60)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(54, 14)
        Me.Label87.TabIndex = 47
        Me.Label87.Text = "11'' Upper"
        '
        'Ex_FabROffModule_U_11
        '
        Me.Ex_FabROffModule_U_11.BackColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(209, Byte), Integer))
        Me.Ex_FabROffModule_U_11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_FabROffModule_U_11.Image = My.Resources.Resources.Fabric46
        Me.Ex_FabROffModule_U_11.Location = New System.Drawing.Point(12, 35)
        Me.Ex_FabROffModule_U_11.Name = "Ex_FabROffModule_U_11"
        Me.Ex_FabROffModule_U_11.Size = New System.Drawing.Size(105, 22)
        Me.Ex_FabROffModule_U_11.TabIndex = 48
        Me.Ex_FabROffModule_U_11.TabStop = False
        Me.Ex_FabROffModule_U_11.Tag = "11"
        '
        'Label185
        '
        Me.Label185.AutoSize = True
        Me.Label185.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label185.ForeColor = System.Drawing.Color.Black
        Me.Label185.Location = New System.Drawing.Point(29, 5)
        Me.Label185.Name = "Label185"
        Me.Label185.Size = New System.Drawing.Size(199, 14)
        Me.Label185.TabIndex = 26
        Me.Label185.Text = "Fabric, Horizontal Off-Module Upper Tile"
        '
        'Tab_Page14
        '
        Me.Tab_Page14.Controls.Add(Me.TabPage30)
        Me.Tab_Page14.Location = New System.Drawing.Point(370, 58)
        Me.Tab_Page14.Name = "Tab_Page14"
        Me.Tab_Page14.Padding = New System.Drawing.Point(70, 3)
        Me.Tab_Page14.SelectedIndex = 0
        Me.Tab_Page14.Size = New System.Drawing.Size(267, 310)
        Me.Tab_Page14.TabIndex = 102
        Me.Tab_Page14.TabStop = False
        Me.Tab_Page14.Tag = "14"
        '
        'TabPage30
        '
        Me.TabPage30.AutoScrollMargin = New System.Drawing.Size(15, 0)
        Me.TabPage30.BackColor = System.Drawing.Color.White
        Me.TabPage30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage30.Controls.Add(Me.Ex_VeneerMatchedSet_63)
        Me.TabPage30.Controls.Add(Me.Ex_VeneerMatchedSet_52)
        Me.TabPage30.Controls.Add(Me.Ex_VeneerMatchedSet_41)
        Me.TabPage30.Controls.Add(Me.Label166)
        Me.TabPage30.Controls.Add(Me.PictureBox1)
        Me.TabPage30.Controls.Add(Me.Label163)
        Me.TabPage30.Controls.Add(Me.Label164)
        Me.TabPage30.Controls.Add(Me.Label165)
        Me.TabPage30.Location = New System.Drawing.Point(4, 22)
        Me.TabPage30.Name = "TabPage30"
        Me.TabPage30.Size = New System.Drawing.Size(259, 284)
        Me.TabPage30.TabIndex = 1
        Me.TabPage30.Text = "Veneer Matched Set Tille"
        '
        'Ex_VeneerMatchedSet_63
        '
        Me.Ex_VeneerMatchedSet_63.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Ex_VeneerMatchedSet_63.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_VeneerMatchedSet_63.Image = CType(resources.GetObject("Ex_VeneerMatchedSet_63.Image"), System.Drawing.Image)
        Me.Ex_VeneerMatchedSet_63.Location = New System.Drawing.Point(131, 35)
        Me.Ex_VeneerMatchedSet_63.Name = "Ex_VeneerMatchedSet_63"
        Me.Ex_VeneerMatchedSet_63.Size = New System.Drawing.Size(107, 128)
        Me.Ex_VeneerMatchedSet_63.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_VeneerMatchedSet_63.TabIndex = 53
        Me.Ex_VeneerMatchedSet_63.TabStop = False
        Me.Ex_VeneerMatchedSet_63.Tag = "63"
        '
        'Ex_VeneerMatchedSet_52
        '
        Me.Ex_VeneerMatchedSet_52.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Ex_VeneerMatchedSet_52.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_VeneerMatchedSet_52.Image = CType(resources.GetObject("Ex_VeneerMatchedSet_52.Image"), System.Drawing.Image)
        Me.Ex_VeneerMatchedSet_52.Location = New System.Drawing.Point(12, 155)
        Me.Ex_VeneerMatchedSet_52.Name = "Ex_VeneerMatchedSet_52"
        Me.Ex_VeneerMatchedSet_52.Size = New System.Drawing.Size(107, 106)
        Me.Ex_VeneerMatchedSet_52.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_VeneerMatchedSet_52.TabIndex = 52
        Me.Ex_VeneerMatchedSet_52.TabStop = False
        Me.Ex_VeneerMatchedSet_52.Tag = "52"
        '
        'Ex_VeneerMatchedSet_41
        '
        Me.Ex_VeneerMatchedSet_41.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Ex_VeneerMatchedSet_41.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_VeneerMatchedSet_41.Image = CType(resources.GetObject("Ex_VeneerMatchedSet_41.Image"), System.Drawing.Image)
        Me.Ex_VeneerMatchedSet_41.Location = New System.Drawing.Point(12, 35)
        Me.Ex_VeneerMatchedSet_41.Name = "Ex_VeneerMatchedSet_41"
        Me.Ex_VeneerMatchedSet_41.Size = New System.Drawing.Size(107, 84)
        Me.Ex_VeneerMatchedSet_41.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_VeneerMatchedSet_41.TabIndex = 51
        Me.Ex_VeneerMatchedSet_41.TabStop = False
        Me.Ex_VeneerMatchedSet_41.Tag = "41"
        '
        'Label166
        '
        Me.Label166.AutoSize = True
        Me.Label166.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label166.ForeColor = System.Drawing.Color.Black
        Me.Label166.Location = New System.Drawing.Point(65, 5)
        Me.Label166.Name = "Label166"
        Me.Label166.Size = New System.Drawing.Size(127, 14)
        Me.Label166.TabIndex = 25
        Me.Label166.Text = "Veneer Tile, Matched Set"
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(300, -226)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(105, 14)
        Me.PictureBox1.TabIndex = 57
        Me.PictureBox1.TabStop = False
        Me.PictureBox1.Tag = "7"
        '
        'Label163
        '
        Me.Label163.AutoSize = True
        Me.Label163.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label163.ForeColor = System.Drawing.Color.Black
        Me.Label163.Location = New System.Drawing.Point(139, 165)
        Me.Label163.Name = "Label163"
        Me.Label163.Size = New System.Drawing.Size(89, 14)
        Me.Label163.TabIndex = 24
        Me.Label163.Text = "63''  Matched Set"
        '
        'Label164
        '
        Me.Label164.AutoSize = True
        Me.Label164.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label164.ForeColor = System.Drawing.Color.Black
        Me.Label164.Location = New System.Drawing.Point(21, 120)
        Me.Label164.Name = "Label164"
        Me.Label164.Size = New System.Drawing.Size(86, 14)
        Me.Label164.TabIndex = 22
        Me.Label164.Text = "41'' Matched Set"
        '
        'Label165
        '
        Me.Label165.AutoSize = True
        Me.Label165.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label165.ForeColor = System.Drawing.Color.Black
        Me.Label165.Location = New System.Drawing.Point(20, 260)
        Me.Label165.Name = "Label165"
        Me.Label165.Size = New System.Drawing.Size(89, 14)
        Me.Label165.TabIndex = 23
        Me.Label165.Text = "52''  Matched Set"
        '
        'Tab_Page2
        '
        Me.Tab_Page2.Controls.Add(Me.TabPage15)
        Me.Tab_Page2.Controls.Add(Me.TabPage16)
        Me.Tab_Page2.Controls.Add(Me.TabPage37)
        Me.Tab_Page2.Location = New System.Drawing.Point(370, 58)
        Me.Tab_Page2.Name = "Tab_Page2"
        Me.Tab_Page2.Padding = New System.Drawing.Point(7, 3)
        Me.Tab_Page2.SelectedIndex = 0
        Me.Tab_Page2.Size = New System.Drawing.Size(267, 310)
        Me.Tab_Page2.TabIndex = 97
        Me.Tab_Page2.Tag = "2"
        '
        'TabPage15
        '
        Me.TabPage15.BackColor = System.Drawing.Color.White
        Me.TabPage15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage15.Controls.Add(Me.Label75)
        Me.TabPage15.Controls.Add(Me.Ex_Rail_7)
        Me.TabPage15.Controls.Add(Me.Label76)
        Me.TabPage15.Controls.Add(Me.Ex_Rail_11)
        Me.TabPage15.Controls.Add(Me.Label182)
        Me.TabPage15.Location = New System.Drawing.Point(4, 22)
        Me.TabPage15.Name = "TabPage15"
        Me.TabPage15.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage15.Size = New System.Drawing.Size(259, 284)
        Me.TabPage15.TabIndex = 0
        Me.TabPage15.Text = "Rail Tile"
        '
        'Label75
        '
        Me.Label75.AutoSize = True
        Me.Label75.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label75.ForeColor = System.Drawing.Color.Black
        Me.Label75.Location = New System.Drawing.Point(43, 130)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(42, 14)
        Me.Label75.TabIndex = 59
        Me.Label75.Text = "11'' Rail"
        '
        'Ex_Rail_7
        '
        Me.Ex_Rail_7.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Ex_Rail_7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Rail_7.Image = CType(resources.GetObject("Ex_Rail_7.Image"), System.Drawing.Image)
        Me.Ex_Rail_7.Location = New System.Drawing.Point(12, 35)
        Me.Ex_Rail_7.Name = "Ex_Rail_7"
        Me.Ex_Rail_7.Size = New System.Drawing.Size(105, 14)
        Me.Ex_Rail_7.TabIndex = 61
        Me.Ex_Rail_7.TabStop = False
        Me.Ex_Rail_7.Tag = "7"
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label76.ForeColor = System.Drawing.Color.Black
        Me.Label76.Location = New System.Drawing.Point(46, 52)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(37, 14)
        Me.Label76.TabIndex = 58
        Me.Label76.Text = "7'' Rail"
        '
        'Ex_Rail_11
        '
        Me.Ex_Rail_11.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Ex_Rail_11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Rail_11.Image = CType(resources.GetObject("Ex_Rail_11.Image"), System.Drawing.Image)
        Me.Ex_Rail_11.Location = New System.Drawing.Point(12, 105)
        Me.Ex_Rail_11.Name = "Ex_Rail_11"
        Me.Ex_Rail_11.Size = New System.Drawing.Size(105, 22)
        Me.Ex_Rail_11.TabIndex = 60
        Me.Ex_Rail_11.TabStop = False
        Me.Ex_Rail_11.Tag = "11"
        '
        'Label182
        '
        Me.Label182.AutoSize = True
        Me.Label182.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label182.ForeColor = System.Drawing.Color.Black
        Me.Label182.Location = New System.Drawing.Point(107, 5)
        Me.Label182.Name = "Label182"
        Me.Label182.Size = New System.Drawing.Size(43, 14)
        Me.Label182.TabIndex = 34
        Me.Label182.Text = "Rail Tile"
        '
        'TabPage16
        '
        Me.TabPage16.BackColor = System.Drawing.Color.White
        Me.TabPage16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage16.Controls.Add(Me.Ex_MonitorArmKit_11)
        Me.TabPage16.Controls.Add(Me.Label178)
        Me.TabPage16.Controls.Add(Me.Label177)
        Me.TabPage16.Location = New System.Drawing.Point(4, 22)
        Me.TabPage16.Name = "TabPage16"
        Me.TabPage16.Size = New System.Drawing.Size(259, 284)
        Me.TabPage16.TabIndex = 3
        Me.TabPage16.Text = "Monitor Arm Retrofit Kit"
        '
        'Ex_MonitorArmKit_11
        '
        Me.Ex_MonitorArmKit_11.BackColor = System.Drawing.Color.Silver
        Me.Ex_MonitorArmKit_11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_MonitorArmKit_11.Image = CType(resources.GetObject("Ex_MonitorArmKit_11.Image"), System.Drawing.Image)
        Me.Ex_MonitorArmKit_11.Location = New System.Drawing.Point(12, 35)
        Me.Ex_MonitorArmKit_11.Name = "Ex_MonitorArmKit_11"
        Me.Ex_MonitorArmKit_11.Size = New System.Drawing.Size(105, 22)
        Me.Ex_MonitorArmKit_11.TabIndex = 35
        Me.Ex_MonitorArmKit_11.TabStop = False
        Me.Ex_MonitorArmKit_11.Tag = "11"
        '
        'Label178
        '
        Me.Label178.AutoSize = True
        Me.Label178.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label178.ForeColor = System.Drawing.Color.Black
        Me.Label178.Location = New System.Drawing.Point(35, 61)
        Me.Label178.Name = "Label178"
        Me.Label178.Size = New System.Drawing.Size(59, 14)
        Me.Label178.TabIndex = 34
        Me.Label178.Text = "11'' Arm Kit"
        '
        'Label177
        '
        Me.Label177.AutoSize = True
        Me.Label177.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label177.ForeColor = System.Drawing.Color.Black
        Me.Label177.Location = New System.Drawing.Point(33, 5)
        Me.Label177.Name = "Label177"
        Me.Label177.Size = New System.Drawing.Size(191, 14)
        Me.Label177.TabIndex = 33
        Me.Label177.Text = "Monitor Arm Retrofit Kit, Upper Rail Tile"
        '
        'TabPage37
        '
        Me.TabPage37.BackColor = System.Drawing.Color.White
        Me.TabPage37.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage37.Controls.Add(Me.Ex_MonitorArm_11)
        Me.TabPage37.Controls.Add(Me.Label187)
        Me.TabPage37.Controls.Add(Me.Label179)
        Me.TabPage37.Location = New System.Drawing.Point(4, 22)
        Me.TabPage37.Name = "TabPage37"
        Me.TabPage37.Size = New System.Drawing.Size(259, 284)
        Me.TabPage37.TabIndex = 4
        Me.TabPage37.Text = "Monitor Arm Tile"
        '
        'Ex_MonitorArm_11
        '
        Me.Ex_MonitorArm_11.BackColor = System.Drawing.Color.DarkGray
        Me.Ex_MonitorArm_11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_MonitorArm_11.Image = CType(resources.GetObject("Ex_MonitorArm_11.Image"), System.Drawing.Image)
        Me.Ex_MonitorArm_11.Location = New System.Drawing.Point(12, 35)
        Me.Ex_MonitorArm_11.Name = "Ex_MonitorArm_11"
        Me.Ex_MonitorArm_11.Size = New System.Drawing.Size(105, 22)
        Me.Ex_MonitorArm_11.TabIndex = 35
        Me.Ex_MonitorArm_11.TabStop = False
        Me.Ex_MonitorArm_11.Tag = "11"
        '
        'Label187
        '
        Me.Label187.AutoSize = True
        Me.Label187.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label187.ForeColor = System.Drawing.Color.Black
        Me.Label187.Location = New System.Drawing.Point(71, 5)
        Me.Label187.Name = "Label187"
        Me.Label187.Size = New System.Drawing.Size(115, 14)
        Me.Label187.TabIndex = 34
        Me.Label187.Text = "Upper Monitor Arm Tile"
        '
        'Label179
        '
        Me.Label179.AutoSize = True
        Me.Label179.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label179.ForeColor = System.Drawing.Color.Black
        Me.Label179.Location = New System.Drawing.Point(42, 61)
        Me.Label179.Name = "Label179"
        Me.Label179.Size = New System.Drawing.Size(44, 14)
        Me.Label179.TabIndex = 29
        Me.Label179.Text = "11'' Arm"
        '
        'Tab_Page4
        '
        Me.Tab_Page4.Controls.Add(Me.TabPage22)
        Me.Tab_Page4.Controls.Add(Me.TabPage23)
        Me.Tab_Page4.Controls.Add(Me.TabPage24)
        Me.Tab_Page4.Controls.Add(Me.TabPage25)
        Me.Tab_Page4.Location = New System.Drawing.Point(370, 58)
        Me.Tab_Page4.Name = "Tab_Page4"
        Me.Tab_Page4.Padding = New System.Drawing.Point(11, 3)
        Me.Tab_Page4.SelectedIndex = 0
        Me.Tab_Page4.Size = New System.Drawing.Size(267, 310)
        Me.Tab_Page4.TabIndex = 96
        Me.Tab_Page4.Tag = "4"
        '
        'TabPage22
        '
        Me.TabPage22.BackColor = System.Drawing.Color.White
        Me.TabPage22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage22.Controls.Add(Me.Ex_Veneer_FH_41)
        Me.TabPage22.Controls.Add(Me.Ex_Veneer_FH_37)
        Me.TabPage22.Controls.Add(Me.Label84)
        Me.TabPage22.Controls.Add(Me.Label117)
        Me.TabPage22.Controls.Add(Me.Label83)
        Me.TabPage22.Location = New System.Drawing.Point(4, 22)
        Me.TabPage22.Name = "TabPage22"
        Me.TabPage22.Size = New System.Drawing.Size(259, 284)
        Me.TabPage22.TabIndex = 1
        Me.TabPage22.Text = "Full Height"
        '
        'Ex_Veneer_FH_41
        '
        Me.Ex_Veneer_FH_41.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Ex_Veneer_FH_41.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Veneer_FH_41.Image = CType(resources.GetObject("Ex_Veneer_FH_41.Image"), System.Drawing.Image)
        Me.Ex_Veneer_FH_41.Location = New System.Drawing.Point(131, 35)
        Me.Ex_Veneer_FH_41.Name = "Ex_Veneer_FH_41"
        Me.Ex_Veneer_FH_41.Size = New System.Drawing.Size(105, 82)
        Me.Ex_Veneer_FH_41.TabIndex = 31
        Me.Ex_Veneer_FH_41.TabStop = False
        Me.Ex_Veneer_FH_41.Tag = "41"
        '
        'Ex_Veneer_FH_37
        '
        Me.Ex_Veneer_FH_37.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Ex_Veneer_FH_37.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Veneer_FH_37.Image = CType(resources.GetObject("Ex_Veneer_FH_37.Image"), System.Drawing.Image)
        Me.Ex_Veneer_FH_37.Location = New System.Drawing.Point(12, 35)
        Me.Ex_Veneer_FH_37.Name = "Ex_Veneer_FH_37"
        Me.Ex_Veneer_FH_37.Size = New System.Drawing.Size(105, 74)
        Me.Ex_Veneer_FH_37.TabIndex = 30
        Me.Ex_Veneer_FH_37.TabStop = False
        Me.Ex_Veneer_FH_37.Tag = "37"
        '
        'Label84
        '
        Me.Label84.AutoSize = True
        Me.Label84.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label84.ForeColor = System.Drawing.Color.Black
        Me.Label84.Location = New System.Drawing.Point(145, 120)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(76, 14)
        Me.Label84.TabIndex = 29
        Me.Label84.Text = "41'' Full-Height"
        '
        'Label117
        '
        Me.Label117.AutoSize = True
        Me.Label117.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label117.ForeColor = System.Drawing.Color.Black
        Me.Label117.Location = New System.Drawing.Point(26, 114)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(76, 14)
        Me.Label117.TabIndex = 28
        Me.Label117.Text = "37'' Full-Height"
        '
        'Label83
        '
        Me.Label83.AutoSize = True
        Me.Label83.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label83.ForeColor = System.Drawing.Color.Black
        Me.Label83.Location = New System.Drawing.Point(68, 5)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(120, 14)
        Me.Label83.TabIndex = 21
        Me.Label83.Text = "Veneer Full-Height Tiles"
        '
        'TabPage23
        '
        Me.TabPage23.BackColor = System.Drawing.Color.White
        Me.TabPage23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage23.Controls.Add(Me.Ex_Veneer_Flr_FH_42)
        Me.TabPage23.Controls.Add(Me.Label105)
        Me.TabPage23.Controls.Add(Me.Label106)
        Me.TabPage23.Controls.Add(Me.Ex_Veneer_Flr_FH_35)
        Me.TabPage23.Controls.Add(Me.Ex_Veneer_Flr_FH_24)
        Me.TabPage23.Controls.Add(Me.Label107)
        Me.TabPage23.Controls.Add(Me.Label136)
        Me.TabPage23.Controls.Add(Me.Ex_Veneer_Flr_FH_46)
        Me.TabPage23.Controls.Add(Me.Label118)
        Me.TabPage23.Location = New System.Drawing.Point(4, 22)
        Me.TabPage23.Name = "TabPage23"
        Me.TabPage23.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage23.Size = New System.Drawing.Size(259, 284)
        Me.TabPage23.TabIndex = 0
        Me.TabPage23.Text = "To-The-Floor"
        '
        'Ex_Veneer_Flr_FH_42
        '
        Me.Ex_Veneer_Flr_FH_42.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Ex_Veneer_Flr_FH_42.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Veneer_Flr_FH_42.Image = CType(resources.GetObject("Ex_Veneer_Flr_FH_42.Image"), System.Drawing.Image)
        Me.Ex_Veneer_Flr_FH_42.Location = New System.Drawing.Point(12, 35)
        Me.Ex_Veneer_Flr_FH_42.Name = "Ex_Veneer_Flr_FH_42"
        Me.Ex_Veneer_Flr_FH_42.Size = New System.Drawing.Size(105, 84)
        Me.Ex_Veneer_Flr_FH_42.TabIndex = 41
        Me.Ex_Veneer_Flr_FH_42.TabStop = False
        Me.Ex_Veneer_Flr_FH_42.Tag = "42"
        '
        'Label105
        '
        Me.Label105.AutoSize = True
        Me.Label105.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label105.ForeColor = System.Drawing.Color.Black
        Me.Label105.Location = New System.Drawing.Point(145, 129)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(76, 14)
        Me.Label105.TabIndex = 40
        Me.Label105.Text = "46'' Full-Height"
        '
        'Label106
        '
        Me.Label106.AutoSize = True
        Me.Label106.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label106.ForeColor = System.Drawing.Color.Black
        Me.Label106.Location = New System.Drawing.Point(26, 122)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(76, 14)
        Me.Label106.TabIndex = 39
        Me.Label106.Text = "42'' Full-Height"
        '
        'Ex_Veneer_Flr_FH_35
        '
        Me.Ex_Veneer_Flr_FH_35.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Ex_Veneer_Flr_FH_35.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Veneer_Flr_FH_35.Image = CType(resources.GetObject("Ex_Veneer_Flr_FH_35.Image"), System.Drawing.Image)
        Me.Ex_Veneer_Flr_FH_35.Location = New System.Drawing.Point(131, 173)
        Me.Ex_Veneer_Flr_FH_35.Name = "Ex_Veneer_Flr_FH_35"
        Me.Ex_Veneer_Flr_FH_35.Size = New System.Drawing.Size(105, 70)
        Me.Ex_Veneer_Flr_FH_35.TabIndex = 38
        Me.Ex_Veneer_Flr_FH_35.TabStop = False
        Me.Ex_Veneer_Flr_FH_35.Tag = "35"
        '
        'Ex_Veneer_Flr_FH_24
        '
        Me.Ex_Veneer_Flr_FH_24.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Ex_Veneer_Flr_FH_24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Veneer_Flr_FH_24.Image = CType(resources.GetObject("Ex_Veneer_Flr_FH_24.Image"), System.Drawing.Image)
        Me.Ex_Veneer_Flr_FH_24.Location = New System.Drawing.Point(12, 195)
        Me.Ex_Veneer_Flr_FH_24.Name = "Ex_Veneer_Flr_FH_24"
        Me.Ex_Veneer_Flr_FH_24.Size = New System.Drawing.Size(105, 48)
        Me.Ex_Veneer_Flr_FH_24.TabIndex = 37
        Me.Ex_Veneer_Flr_FH_24.TabStop = False
        Me.Ex_Veneer_Flr_FH_24.Tag = "24"
        '
        'Label107
        '
        Me.Label107.AutoSize = True
        Me.Label107.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label107.ForeColor = System.Drawing.Color.Black
        Me.Label107.Location = New System.Drawing.Point(145, 245)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(77, 14)
        Me.Label107.TabIndex = 36
        Me.Label107.Text = "35'' Lower Tile"
        '
        'Label136
        '
        Me.Label136.AutoSize = True
        Me.Label136.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label136.ForeColor = System.Drawing.Color.Black
        Me.Label136.Location = New System.Drawing.Point(26, 245)
        Me.Label136.Name = "Label136"
        Me.Label136.Size = New System.Drawing.Size(77, 14)
        Me.Label136.TabIndex = 35
        Me.Label136.Text = "24'' Lower Tile"
        '
        'Ex_Veneer_Flr_FH_46
        '
        Me.Ex_Veneer_Flr_FH_46.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Ex_Veneer_Flr_FH_46.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Veneer_Flr_FH_46.Image = CType(resources.GetObject("Ex_Veneer_Flr_FH_46.Image"), System.Drawing.Image)
        Me.Ex_Veneer_Flr_FH_46.Location = New System.Drawing.Point(131, 35)
        Me.Ex_Veneer_Flr_FH_46.Name = "Ex_Veneer_Flr_FH_46"
        Me.Ex_Veneer_Flr_FH_46.Size = New System.Drawing.Size(105, 92)
        Me.Ex_Veneer_Flr_FH_46.TabIndex = 42
        Me.Ex_Veneer_Flr_FH_46.TabStop = False
        Me.Ex_Veneer_Flr_FH_46.Tag = "46"
        '
        'Label118
        '
        Me.Label118.AutoSize = True
        Me.Label118.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label118.ForeColor = System.Drawing.Color.Black
        Me.Label118.Location = New System.Drawing.Point(43, 5)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(177, 14)
        Me.Label118.TabIndex = 20
        Me.Label118.Text = "Veneer to-the-floor Full-Height Tiles"
        '
        'TabPage24
        '
        Me.TabPage24.BackColor = System.Drawing.Color.White
        Me.TabPage24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage24.Controls.Add(Me.Ex_Veneer_L_30)
        Me.TabPage24.Controls.Add(Me.Ex_Veneer_L_19)
        Me.TabPage24.Controls.Add(Me.Ex_Veneer_L_11)
        Me.TabPage24.Controls.Add(Me.Label140)
        Me.TabPage24.Controls.Add(Me.Label141)
        Me.TabPage24.Controls.Add(Me.Label143)
        Me.TabPage24.Controls.Add(Me.Label142)
        Me.TabPage24.Location = New System.Drawing.Point(4, 22)
        Me.TabPage24.Name = "TabPage24"
        Me.TabPage24.Size = New System.Drawing.Size(259, 284)
        Me.TabPage24.TabIndex = 2
        Me.TabPage24.Text = "Lower"
        '
        'Ex_Veneer_L_30
        '
        Me.Ex_Veneer_L_30.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Ex_Veneer_L_30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Veneer_L_30.Image = CType(resources.GetObject("Ex_Veneer_L_30.Image"), System.Drawing.Image)
        Me.Ex_Veneer_L_30.Location = New System.Drawing.Point(12, 183)
        Me.Ex_Veneer_L_30.Name = "Ex_Veneer_L_30"
        Me.Ex_Veneer_L_30.Size = New System.Drawing.Size(105, 60)
        Me.Ex_Veneer_L_30.TabIndex = 45
        Me.Ex_Veneer_L_30.TabStop = False
        Me.Ex_Veneer_L_30.Tag = "30"
        '
        'Ex_Veneer_L_19
        '
        Me.Ex_Veneer_L_19.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Ex_Veneer_L_19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Veneer_L_19.Image = CType(resources.GetObject("Ex_Veneer_L_19.Image"), System.Drawing.Image)
        Me.Ex_Veneer_L_19.Location = New System.Drawing.Point(12, 101)
        Me.Ex_Veneer_L_19.Name = "Ex_Veneer_L_19"
        Me.Ex_Veneer_L_19.Size = New System.Drawing.Size(105, 38)
        Me.Ex_Veneer_L_19.TabIndex = 44
        Me.Ex_Veneer_L_19.TabStop = False
        Me.Ex_Veneer_L_19.Tag = "19"
        '
        'Ex_Veneer_L_11
        '
        Me.Ex_Veneer_L_11.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Ex_Veneer_L_11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Veneer_L_11.Image = CType(resources.GetObject("Ex_Veneer_L_11.Image"), System.Drawing.Image)
        Me.Ex_Veneer_L_11.Location = New System.Drawing.Point(12, 35)
        Me.Ex_Veneer_L_11.Name = "Ex_Veneer_L_11"
        Me.Ex_Veneer_L_11.Size = New System.Drawing.Size(105, 22)
        Me.Ex_Veneer_L_11.TabIndex = 43
        Me.Ex_Veneer_L_11.TabStop = False
        Me.Ex_Veneer_L_11.Tag = "11"
        '
        'Label140
        '
        Me.Label140.AutoSize = True
        Me.Label140.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label140.ForeColor = System.Drawing.Color.Black
        Me.Label140.Location = New System.Drawing.Point(36, 143)
        Me.Label140.Name = "Label140"
        Me.Label140.Size = New System.Drawing.Size(56, 14)
        Me.Label140.TabIndex = 41
        Me.Label140.Text = "19' Lower"
        '
        'Label141
        '
        Me.Label141.AutoSize = True
        Me.Label141.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label141.ForeColor = System.Drawing.Color.Black
        Me.Label141.Location = New System.Drawing.Point(35, 245)
        Me.Label141.Name = "Label141"
        Me.Label141.Size = New System.Drawing.Size(58, 14)
        Me.Label141.TabIndex = 42
        Me.Label141.Text = "30'' Lower"
        '
        'Label143
        '
        Me.Label143.AutoSize = True
        Me.Label143.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label143.ForeColor = System.Drawing.Color.Black
        Me.Label143.Location = New System.Drawing.Point(36, 61)
        Me.Label143.Name = "Label143"
        Me.Label143.Size = New System.Drawing.Size(57, 14)
        Me.Label143.TabIndex = 40
        Me.Label143.Text = "11'' Lower"
        '
        'Label142
        '
        Me.Label142.AutoSize = True
        Me.Label142.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label142.ForeColor = System.Drawing.Color.Black
        Me.Label142.Location = New System.Drawing.Point(77, 5)
        Me.Label142.Name = "Label142"
        Me.Label142.Size = New System.Drawing.Size(102, 14)
        Me.Label142.TabIndex = 21
        Me.Label142.Text = "Lower Veneer Tiles"
        '
        'TabPage25
        '
        Me.TabPage25.BackColor = System.Drawing.Color.White
        Me.TabPage25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage25.Controls.Add(Me.Ex_Veneer_U_33)
        Me.TabPage25.Controls.Add(Me.Ex_Veneer_U_22)
        Me.TabPage25.Controls.Add(Me.Ex_Veneer_U_18)
        Me.TabPage25.Controls.Add(Me.Label144)
        Me.TabPage25.Controls.Add(Me.Ex_Veneer_U_7)
        Me.TabPage25.Controls.Add(Me.Label145)
        Me.TabPage25.Controls.Add(Me.Ex_Veneer_U_11)
        Me.TabPage25.Controls.Add(Me.Label147)
        Me.TabPage25.Controls.Add(Me.Label148)
        Me.TabPage25.Controls.Add(Me.Label149)
        Me.TabPage25.Controls.Add(Me.Label146)
        Me.TabPage25.Location = New System.Drawing.Point(4, 22)
        Me.TabPage25.Name = "TabPage25"
        Me.TabPage25.Size = New System.Drawing.Size(259, 284)
        Me.TabPage25.TabIndex = 3
        Me.TabPage25.Text = "Upper"
        '
        'Ex_Veneer_U_33
        '
        Me.Ex_Veneer_U_33.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Ex_Veneer_U_33.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Veneer_U_33.Image = CType(resources.GetObject("Ex_Veneer_U_33.Image"), System.Drawing.Image)
        Me.Ex_Veneer_U_33.Location = New System.Drawing.Point(131, 177)
        Me.Ex_Veneer_U_33.Name = "Ex_Veneer_U_33"
        Me.Ex_Veneer_U_33.Size = New System.Drawing.Size(105, 66)
        Me.Ex_Veneer_U_33.TabIndex = 60
        Me.Ex_Veneer_U_33.TabStop = False
        Me.Ex_Veneer_U_33.Tag = "33"
        '
        'Ex_Veneer_U_22
        '
        Me.Ex_Veneer_U_22.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Ex_Veneer_U_22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Veneer_U_22.Image = CType(resources.GetObject("Ex_Veneer_U_22.Image"), System.Drawing.Image)
        Me.Ex_Veneer_U_22.Location = New System.Drawing.Point(131, 35)
        Me.Ex_Veneer_U_22.Name = "Ex_Veneer_U_22"
        Me.Ex_Veneer_U_22.Size = New System.Drawing.Size(105, 44)
        Me.Ex_Veneer_U_22.TabIndex = 59
        Me.Ex_Veneer_U_22.TabStop = False
        Me.Ex_Veneer_U_22.Tag = "22"
        '
        'Ex_Veneer_U_18
        '
        Me.Ex_Veneer_U_18.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Ex_Veneer_U_18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Veneer_U_18.Image = CType(resources.GetObject("Ex_Veneer_U_18.Image"), System.Drawing.Image)
        Me.Ex_Veneer_U_18.Location = New System.Drawing.Point(12, 207)
        Me.Ex_Veneer_U_18.Name = "Ex_Veneer_U_18"
        Me.Ex_Veneer_U_18.Size = New System.Drawing.Size(105, 36)
        Me.Ex_Veneer_U_18.TabIndex = 58
        Me.Ex_Veneer_U_18.TabStop = False
        Me.Ex_Veneer_U_18.Tag = "18"
        '
        'Label144
        '
        Me.Label144.AutoSize = True
        Me.Label144.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label144.ForeColor = System.Drawing.Color.Black
        Me.Label144.Location = New System.Drawing.Point(38, 142)
        Me.Label144.Name = "Label144"
        Me.Label144.Size = New System.Drawing.Size(52, 14)
        Me.Label144.TabIndex = 52
        Me.Label144.Text = "11' Upper"
        '
        'Ex_Veneer_U_7
        '
        Me.Ex_Veneer_U_7.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Ex_Veneer_U_7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Veneer_U_7.Image = CType(resources.GetObject("Ex_Veneer_U_7.Image"), System.Drawing.Image)
        Me.Ex_Veneer_U_7.Location = New System.Drawing.Point(12, 35)
        Me.Ex_Veneer_U_7.Name = "Ex_Veneer_U_7"
        Me.Ex_Veneer_U_7.Size = New System.Drawing.Size(105, 14)
        Me.Ex_Veneer_U_7.TabIndex = 57
        Me.Ex_Veneer_U_7.TabStop = False
        Me.Ex_Veneer_U_7.Tag = "7"
        '
        'Label145
        '
        Me.Label145.AutoSize = True
        Me.Label145.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label145.ForeColor = System.Drawing.Color.Black
        Me.Label145.Location = New System.Drawing.Point(40, 52)
        Me.Label145.Name = "Label145"
        Me.Label145.Size = New System.Drawing.Size(49, 14)
        Me.Label145.TabIndex = 51
        Me.Label145.Text = "7'' Upper"
        '
        'Ex_Veneer_U_11
        '
        Me.Ex_Veneer_U_11.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Ex_Veneer_U_11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Veneer_U_11.Image = CType(resources.GetObject("Ex_Veneer_U_11.Image"), System.Drawing.Image)
        Me.Ex_Veneer_U_11.Location = New System.Drawing.Point(12, 117)
        Me.Ex_Veneer_U_11.Name = "Ex_Veneer_U_11"
        Me.Ex_Veneer_U_11.Size = New System.Drawing.Size(105, 22)
        Me.Ex_Veneer_U_11.TabIndex = 56
        Me.Ex_Veneer_U_11.TabStop = False
        Me.Ex_Veneer_U_11.Tag = "11"
        '
        'Label147
        '
        Me.Label147.AutoSize = True
        Me.Label147.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label147.ForeColor = System.Drawing.Color.Black
        Me.Label147.Location = New System.Drawing.Point(37, 245)
        Me.Label147.Name = "Label147"
        Me.Label147.Size = New System.Drawing.Size(55, 14)
        Me.Label147.TabIndex = 53
        Me.Label147.Text = "18'' Upper"
        '
        'Label148
        '
        Me.Label148.AutoSize = True
        Me.Label148.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label148.ForeColor = System.Drawing.Color.Black
        Me.Label148.Location = New System.Drawing.Point(156, 81)
        Me.Label148.Name = "Label148"
        Me.Label148.Size = New System.Drawing.Size(55, 14)
        Me.Label148.TabIndex = 54
        Me.Label148.Text = "22'' Upper"
        '
        'Label149
        '
        Me.Label149.AutoSize = True
        Me.Label149.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label149.ForeColor = System.Drawing.Color.Black
        Me.Label149.Location = New System.Drawing.Point(157, 245)
        Me.Label149.Name = "Label149"
        Me.Label149.Size = New System.Drawing.Size(53, 14)
        Me.Label149.TabIndex = 55
        Me.Label149.Text = "33' Upper"
        '
        'Label146
        '
        Me.Label146.AutoSize = True
        Me.Label146.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label146.ForeColor = System.Drawing.Color.Black
        Me.Label146.Location = New System.Drawing.Point(79, 5)
        Me.Label146.Name = "Label146"
        Me.Label146.Size = New System.Drawing.Size(99, 14)
        Me.Label146.TabIndex = 24
        Me.Label146.Text = "Upper Veneer Tiles"
        '
        'Tab_Page8
        '
        Me.Tab_Page8.Controls.Add(Me.TabPage18)
        Me.Tab_Page8.Controls.Add(Me.TabPage19)
        Me.Tab_Page8.Controls.Add(Me.TabPage20)
        Me.Tab_Page8.Controls.Add(Me.TabPage21)
        Me.Tab_Page8.Location = New System.Drawing.Point(370, 58)
        Me.Tab_Page8.Name = "Tab_Page8"
        Me.Tab_Page8.Padding = New System.Drawing.Point(11, 3)
        Me.Tab_Page8.SelectedIndex = 0
        Me.Tab_Page8.Size = New System.Drawing.Size(267, 310)
        Me.Tab_Page8.TabIndex = 95
        Me.Tab_Page8.Tag = "8"
        '
        'TabPage18
        '
        Me.TabPage18.BackColor = System.Drawing.Color.White
        Me.TabPage18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage18.Controls.Add(Me.Ex_Laminate_FH_41)
        Me.TabPage18.Controls.Add(Me.Label160)
        Me.TabPage18.Controls.Add(Me.Label161)
        Me.TabPage18.Controls.Add(Me.Ex_Laminate_FH_37)
        Me.TabPage18.Controls.Add(Me.Label116)
        Me.TabPage18.Location = New System.Drawing.Point(4, 22)
        Me.TabPage18.Name = "TabPage18"
        Me.TabPage18.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage18.Size = New System.Drawing.Size(259, 284)
        Me.TabPage18.TabIndex = 0
        Me.TabPage18.Text = "Full Height"
        '
        'Ex_Laminate_FH_41
        '
        Me.Ex_Laminate_FH_41.BackColor = System.Drawing.Color.Teal
        Me.Ex_Laminate_FH_41.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Laminate_FH_41.Image = CType(resources.GetObject("Ex_Laminate_FH_41.Image"), System.Drawing.Image)
        Me.Ex_Laminate_FH_41.Location = New System.Drawing.Point(12, 161)
        Me.Ex_Laminate_FH_41.Name = "Ex_Laminate_FH_41"
        Me.Ex_Laminate_FH_41.Size = New System.Drawing.Size(105, 82)
        Me.Ex_Laminate_FH_41.TabIndex = 32
        Me.Ex_Laminate_FH_41.TabStop = False
        Me.Ex_Laminate_FH_41.Tag = "41"
        '
        'Label160
        '
        Me.Label160.AutoSize = True
        Me.Label160.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label160.ForeColor = System.Drawing.Color.Black
        Me.Label160.Location = New System.Drawing.Point(26, 245)
        Me.Label160.Name = "Label160"
        Me.Label160.Size = New System.Drawing.Size(76, 14)
        Me.Label160.TabIndex = 30
        Me.Label160.Text = "41'' Full-Height"
        '
        'Label161
        '
        Me.Label161.AutoSize = True
        Me.Label161.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label161.ForeColor = System.Drawing.Color.Black
        Me.Label161.Location = New System.Drawing.Point(26, 114)
        Me.Label161.Name = "Label161"
        Me.Label161.Size = New System.Drawing.Size(76, 14)
        Me.Label161.TabIndex = 29
        Me.Label161.Text = "37'' Full-Height"
        '
        'Ex_Laminate_FH_37
        '
        Me.Ex_Laminate_FH_37.BackColor = System.Drawing.Color.Teal
        Me.Ex_Laminate_FH_37.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Laminate_FH_37.Image = CType(resources.GetObject("Ex_Laminate_FH_37.Image"), System.Drawing.Image)
        Me.Ex_Laminate_FH_37.Location = New System.Drawing.Point(12, 35)
        Me.Ex_Laminate_FH_37.Name = "Ex_Laminate_FH_37"
        Me.Ex_Laminate_FH_37.Size = New System.Drawing.Size(105, 74)
        Me.Ex_Laminate_FH_37.TabIndex = 31
        Me.Ex_Laminate_FH_37.TabStop = False
        Me.Ex_Laminate_FH_37.Tag = "37"
        '
        'Label116
        '
        Me.Label116.AutoSize = True
        Me.Label116.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label116.ForeColor = System.Drawing.Color.Black
        Me.Label116.Location = New System.Drawing.Point(64, 5)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(128, 14)
        Me.Label116.TabIndex = 20
        Me.Label116.Text = "Laminate Full-Height Tiles"
        '
        'TabPage19
        '
        Me.TabPage19.BackColor = System.Drawing.Color.White
        Me.TabPage19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage19.Controls.Add(Me.Ex_Laminate_Flr_FH_24)
        Me.TabPage19.Controls.Add(Me.Ex_Laminate_Flr_FH_42)
        Me.TabPage19.Controls.Add(Me.Label119)
        Me.TabPage19.Controls.Add(Me.Label120)
        Me.TabPage19.Controls.Add(Me.Ex_Laminate_Flr_FH_35)
        Me.TabPage19.Controls.Add(Me.Label124)
        Me.TabPage19.Controls.Add(Me.Label125)
        Me.TabPage19.Controls.Add(Me.Ex_Laminate_Flr_FH_46)
        Me.TabPage19.Controls.Add(Me.Label121)
        Me.TabPage19.Location = New System.Drawing.Point(4, 22)
        Me.TabPage19.Name = "TabPage19"
        Me.TabPage19.Size = New System.Drawing.Size(259, 284)
        Me.TabPage19.TabIndex = 1
        Me.TabPage19.Text = "To-The-Floor"
        '
        'Ex_Laminate_Flr_FH_24
        '
        Me.Ex_Laminate_Flr_FH_24.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Ex_Laminate_Flr_FH_24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Laminate_Flr_FH_24.Image = CType(resources.GetObject("Ex_Laminate_Flr_FH_24.Image"), System.Drawing.Image)
        Me.Ex_Laminate_Flr_FH_24.Location = New System.Drawing.Point(12, 195)
        Me.Ex_Laminate_Flr_FH_24.Name = "Ex_Laminate_Flr_FH_24"
        Me.Ex_Laminate_Flr_FH_24.Size = New System.Drawing.Size(105, 48)
        Me.Ex_Laminate_Flr_FH_24.TabIndex = 42
        Me.Ex_Laminate_Flr_FH_24.TabStop = False
        Me.Ex_Laminate_Flr_FH_24.Tag = "24"
        '
        'Ex_Laminate_Flr_FH_42
        '
        Me.Ex_Laminate_Flr_FH_42.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Ex_Laminate_Flr_FH_42.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Laminate_Flr_FH_42.Image = CType(resources.GetObject("Ex_Laminate_Flr_FH_42.Image"), System.Drawing.Image)
        Me.Ex_Laminate_Flr_FH_42.Location = New System.Drawing.Point(12, 35)
        Me.Ex_Laminate_Flr_FH_42.Name = "Ex_Laminate_Flr_FH_42"
        Me.Ex_Laminate_Flr_FH_42.Size = New System.Drawing.Size(105, 84)
        Me.Ex_Laminate_Flr_FH_42.TabIndex = 40
        Me.Ex_Laminate_Flr_FH_42.TabStop = False
        Me.Ex_Laminate_Flr_FH_42.Tag = "42"
        '
        'Label119
        '
        Me.Label119.AutoSize = True
        Me.Label119.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label119.ForeColor = System.Drawing.Color.Black
        Me.Label119.Location = New System.Drawing.Point(145, 131)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(76, 14)
        Me.Label119.TabIndex = 39
        Me.Label119.Text = "46'' Full-Height"
        '
        'Label120
        '
        Me.Label120.AutoSize = True
        Me.Label120.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label120.ForeColor = System.Drawing.Color.Black
        Me.Label120.Location = New System.Drawing.Point(26, 122)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(76, 14)
        Me.Label120.TabIndex = 38
        Me.Label120.Text = "42'' Full-Height"
        '
        'Ex_Laminate_Flr_FH_35
        '
        Me.Ex_Laminate_Flr_FH_35.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Ex_Laminate_Flr_FH_35.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Laminate_Flr_FH_35.Image = CType(resources.GetObject("Ex_Laminate_Flr_FH_35.Image"), System.Drawing.Image)
        Me.Ex_Laminate_Flr_FH_35.Location = New System.Drawing.Point(131, 173)
        Me.Ex_Laminate_Flr_FH_35.Name = "Ex_Laminate_Flr_FH_35"
        Me.Ex_Laminate_Flr_FH_35.Size = New System.Drawing.Size(105, 70)
        Me.Ex_Laminate_Flr_FH_35.TabIndex = 37
        Me.Ex_Laminate_Flr_FH_35.TabStop = False
        Me.Ex_Laminate_Flr_FH_35.Tag = "35"
        '
        'Label124
        '
        Me.Label124.AutoSize = True
        Me.Label124.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label124.ForeColor = System.Drawing.Color.Black
        Me.Label124.Location = New System.Drawing.Point(145, 245)
        Me.Label124.Name = "Label124"
        Me.Label124.Size = New System.Drawing.Size(77, 14)
        Me.Label124.TabIndex = 36
        Me.Label124.Text = "35'' Lower Tile"
        '
        'Label125
        '
        Me.Label125.AutoSize = True
        Me.Label125.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label125.ForeColor = System.Drawing.Color.Black
        Me.Label125.Location = New System.Drawing.Point(26, 245)
        Me.Label125.Name = "Label125"
        Me.Label125.Size = New System.Drawing.Size(77, 14)
        Me.Label125.TabIndex = 35
        Me.Label125.Text = "24'' Lower Tile"
        '
        'Ex_Laminate_Flr_FH_46
        '
        Me.Ex_Laminate_Flr_FH_46.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Ex_Laminate_Flr_FH_46.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Laminate_Flr_FH_46.Image = CType(resources.GetObject("Ex_Laminate_Flr_FH_46.Image"), System.Drawing.Image)
        Me.Ex_Laminate_Flr_FH_46.Location = New System.Drawing.Point(131, 35)
        Me.Ex_Laminate_Flr_FH_46.Name = "Ex_Laminate_Flr_FH_46"
        Me.Ex_Laminate_Flr_FH_46.Size = New System.Drawing.Size(105, 92)
        Me.Ex_Laminate_Flr_FH_46.TabIndex = 41
        Me.Ex_Laminate_Flr_FH_46.TabStop = False
        Me.Ex_Laminate_Flr_FH_46.Tag = "46"
        '
        'Label121
        '
        Me.Label121.AutoSize = True
        Me.Label121.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label121.ForeColor = System.Drawing.Color.Black
        Me.Label121.Location = New System.Drawing.Point(61, 5)
        Me.Label121.Name = "Label121"
        Me.Label121.Size = New System.Drawing.Size(135, 14)
        Me.Label121.TabIndex = 20
        Me.Label121.Text = "Laminate, to-the-floor Tiles"
        '
        'TabPage20
        '
        Me.TabPage20.BackColor = System.Drawing.Color.White
        Me.TabPage20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage20.Controls.Add(Me.Ex_Laminate_L_30)
        Me.TabPage20.Controls.Add(Me.Ex_Laminate_L_19)
        Me.TabPage20.Controls.Add(Me.Ex_Laminate_L_11)
        Me.TabPage20.Controls.Add(Me.Label126)
        Me.TabPage20.Controls.Add(Me.Label128)
        Me.TabPage20.Controls.Add(Me.Label129)
        Me.TabPage20.Controls.Add(Me.Label127)
        Me.TabPage20.Location = New System.Drawing.Point(4, 22)
        Me.TabPage20.Name = "TabPage20"
        Me.TabPage20.Size = New System.Drawing.Size(259, 284)
        Me.TabPage20.TabIndex = 2
        Me.TabPage20.Text = "Lower"
        '
        'Ex_Laminate_L_30
        '
        Me.Ex_Laminate_L_30.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Ex_Laminate_L_30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Laminate_L_30.Image = CType(resources.GetObject("Ex_Laminate_L_30.Image"), System.Drawing.Image)
        Me.Ex_Laminate_L_30.Location = New System.Drawing.Point(12, 183)
        Me.Ex_Laminate_L_30.Name = "Ex_Laminate_L_30"
        Me.Ex_Laminate_L_30.Size = New System.Drawing.Size(105, 60)
        Me.Ex_Laminate_L_30.TabIndex = 45
        Me.Ex_Laminate_L_30.TabStop = False
        Me.Ex_Laminate_L_30.Tag = "30"
        '
        'Ex_Laminate_L_19
        '
        Me.Ex_Laminate_L_19.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Ex_Laminate_L_19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Laminate_L_19.Image = CType(resources.GetObject("Ex_Laminate_L_19.Image"), System.Drawing.Image)
        Me.Ex_Laminate_L_19.Location = New System.Drawing.Point(12, 101)
        Me.Ex_Laminate_L_19.Name = "Ex_Laminate_L_19"
        Me.Ex_Laminate_L_19.Size = New System.Drawing.Size(105, 38)
        Me.Ex_Laminate_L_19.TabIndex = 44
        Me.Ex_Laminate_L_19.TabStop = False
        Me.Ex_Laminate_L_19.Tag = "19"
        '
        'Ex_Laminate_L_11
        '
        Me.Ex_Laminate_L_11.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Ex_Laminate_L_11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Laminate_L_11.Image = CType(resources.GetObject("Ex_Laminate_L_11.Image"), System.Drawing.Image)
        Me.Ex_Laminate_L_11.Location = New System.Drawing.Point(12, 35)
        Me.Ex_Laminate_L_11.Name = "Ex_Laminate_L_11"
        Me.Ex_Laminate_L_11.Size = New System.Drawing.Size(105, 22)
        Me.Ex_Laminate_L_11.TabIndex = 43
        Me.Ex_Laminate_L_11.TabStop = False
        Me.Ex_Laminate_L_11.Tag = "11"
        '
        'Label126
        '
        Me.Label126.AutoSize = True
        Me.Label126.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label126.ForeColor = System.Drawing.Color.Black
        Me.Label126.Location = New System.Drawing.Point(36, 143)
        Me.Label126.Name = "Label126"
        Me.Label126.Size = New System.Drawing.Size(56, 14)
        Me.Label126.TabIndex = 41
        Me.Label126.Text = "19' Lower"
        '
        'Label128
        '
        Me.Label128.AutoSize = True
        Me.Label128.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label128.ForeColor = System.Drawing.Color.Black
        Me.Label128.Location = New System.Drawing.Point(35, 245)
        Me.Label128.Name = "Label128"
        Me.Label128.Size = New System.Drawing.Size(58, 14)
        Me.Label128.TabIndex = 42
        Me.Label128.Text = "30'' Lower"
        '
        'Label129
        '
        Me.Label129.AutoSize = True
        Me.Label129.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label129.ForeColor = System.Drawing.Color.Black
        Me.Label129.Location = New System.Drawing.Point(36, 61)
        Me.Label129.Name = "Label129"
        Me.Label129.Size = New System.Drawing.Size(57, 14)
        Me.Label129.TabIndex = 40
        Me.Label129.Text = "11'' Lower"
        '
        'Label127
        '
        Me.Label127.AutoSize = True
        Me.Label127.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label127.ForeColor = System.Drawing.Color.Black
        Me.Label127.Location = New System.Drawing.Point(73, 5)
        Me.Label127.Name = "Label127"
        Me.Label127.Size = New System.Drawing.Size(110, 14)
        Me.Label127.TabIndex = 20
        Me.Label127.Text = "Lower Laminate Tiles"
        '
        'TabPage21
        '
        Me.TabPage21.BackColor = System.Drawing.Color.White
        Me.TabPage21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage21.Controls.Add(Me.Ex_Laminate_U_33)
        Me.TabPage21.Controls.Add(Me.Ex_Laminate_U_22)
        Me.TabPage21.Controls.Add(Me.Ex_Laminate_U_18)
        Me.TabPage21.Controls.Add(Me.Label130)
        Me.TabPage21.Controls.Add(Me.Ex_Laminate_U_7)
        Me.TabPage21.Controls.Add(Me.Label132)
        Me.TabPage21.Controls.Add(Me.Ex_Laminate_U_11)
        Me.TabPage21.Controls.Add(Me.Label133)
        Me.TabPage21.Controls.Add(Me.Label134)
        Me.TabPage21.Controls.Add(Me.Label135)
        Me.TabPage21.Controls.Add(Me.Label131)
        Me.TabPage21.Location = New System.Drawing.Point(4, 22)
        Me.TabPage21.Name = "TabPage21"
        Me.TabPage21.Size = New System.Drawing.Size(259, 284)
    End Sub

End Class
