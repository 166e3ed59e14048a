Partial Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPanelBuilder))
        Me.Ex_Debossed_L_30.TabIndex = 45
        Me.Ex_Debossed_L_30.TabStop = False
        Me.Ex_Debossed_L_30.Tag = "30"
        Me.Ex_Debossed_L_19.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Ex_Debossed_L_19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Debossed_L_19.Image = CType(resources.GetObject("Ex_Debossed_L_19.Image"), System.Drawing.Image)
        Me.Ex_Debossed_L_19.Location = New System.Drawing.Point(12, 101)
        Me.Ex_Debossed_L_19.Name = "Ex_Debossed_L_19"
        Me.Ex_Debossed_L_19.Size = New System.Drawing.Size(105, 38)
        Me.Ex_Debossed_L_19.TabIndex = 44
        Me.Ex_Debossed_L_19.TabStop = False
        Me.Ex_Debossed_L_19.Tag = "19"
        Me.Ex_Debossed_L_11.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Ex_Debossed_L_11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Debossed_L_11.Image = CType(resources.GetObject("Ex_Debossed_L_11.Image"), System.Drawing.Image)
        Me.Ex_Debossed_L_11.Location = New System.Drawing.Point(12, 35)
        Me.Ex_Debossed_L_11.Name = "Ex_Debossed_L_11"
        Me.Ex_Debossed_L_11.Size = New System.Drawing.Size(105, 22)
        Me.Ex_Debossed_L_11.TabIndex = 43
        Me.Ex_Debossed_L_11.TabStop = False
        Me.Ex_Debossed_L_11.Tag = "11"
        Me.Label58.AutoSize = True
        Me.Label58.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label58.ForeColor = System.Drawing.Color.Black
        Me.Label58.Location = New System.Drawing.Point(36, 143)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(56, 14)
        Me.Label58.TabIndex = 41
        Me.Label58.Text = "19' Lower"
        Me.Label61.AutoSize = True
        Me.Label61.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label61.ForeColor = System.Drawing.Color.Black
        Me.Label61.Location = New System.Drawing.Point(35, 245)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(58, 14)
        Me.Label61.TabIndex = 42
        Me.Label61.Text = "30'' Lower"
        Me.Label98.AutoSize = True
        Me.Label98.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label98.ForeColor = System.Drawing.Color.Black
        Me.Label98.Location = New System.Drawing.Point(36, 60)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(57, 14)
        Me.Label98.TabIndex = 40
        Me.Label98.Text = "11'' Lower"
        Me.Label57.AutoSize = True
        Me.Label57.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label57.ForeColor = System.Drawing.Color.Black
        Me.Label57.Location = New System.Drawing.Point(70, 5)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(116, 14)
        Me.Label57.TabIndex = 26
        Me.Label57.Text = "Lower Debossed Tiled"
        '
        'TabPage36
        '
        Me.TabPage36.BackColor = System.Drawing.Color.White
        Me.TabPage36.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage36.Controls.Add(Me.Ex_Debossed_U_22)
        Me.TabPage36.Controls.Add(Me.Ex_Debossed_U_18)
        Me.TabPage36.Controls.Add(Me.Label100)
        Me.TabPage36.Controls.Add(Me.Label102)
        Me.TabPage36.Controls.Add(Me.Label104)
        Me.TabPage36.Controls.Add(Me.Label155)
        Me.TabPage36.Controls.Add(Me.Label99)
        Me.TabPage36.Controls.Add(Me.Ex_Debossed_U_33)
        Me.TabPage36.Controls.Add(Me.Ex_Debossed_U_11)
        Me.TabPage36.Location = New System.Drawing.Point(4, 22)
        Me.TabPage36.Name = "TabPage36"
        Me.TabPage36.Size = New System.Drawing.Size(259, 284)
        Me.TabPage36.TabIndex = 5
        Me.TabPage36.Text = "Upper Depossed Tile"
        '
        'Ex_Debossed_U_22
        '
        Me.Ex_Debossed_U_22.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Ex_Debossed_U_22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Debossed_U_22.Image = CType(resources.GetObject("Ex_Debossed_U_22.Image"), System.Drawing.Image)
        Me.Ex_Debossed_U_22.Location = New System.Drawing.Point(12, 183)
        Me.Ex_Debossed_U_22.Name = "Ex_Debossed_U_22"
        Me.Ex_Debossed_U_22.Size = New System.Drawing.Size(105, 44)
        Me.Ex_Debossed_U_22.TabIndex = 59
        Me.Ex_Debossed_U_22.TabStop = False
        Me.Ex_Debossed_U_22.Tag = "22"
        '
        'Ex_Debossed_U_18
        '
        Me.Ex_Debossed_U_18.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Ex_Debossed_U_18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Debossed_U_18.Image = CType(resources.GetObject("Ex_Debossed_U_18.Image"), System.Drawing.Image)
        Me.Ex_Debossed_U_18.Location = New System.Drawing.Point(12, 101)
        Me.Ex_Debossed_U_18.Name = "Ex_Debossed_U_18"
        Me.Ex_Debossed_U_18.Size = New System.Drawing.Size(105, 36)
        Me.Ex_Debossed_U_18.TabIndex = 58
        Me.Ex_Debossed_U_18.TabStop = False
        Me.Ex_Debossed_U_18.Tag = "18"
        '
        'Label100
        '
        Me.Label100.AutoSize = True
        Me.Label100.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label100.ForeColor = System.Drawing.Color.Black
        Me.Label100.Location = New System.Drawing.Point(38, 60)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(52, 14)
        Me.Label100.TabIndex = 52
        Me.Label100.Text = "11' Upper"
        '
        'Label102
        '
        Me.Label102.AutoSize = True
        Me.Label102.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label102.ForeColor = System.Drawing.Color.Black
        Me.Label102.Location = New System.Drawing.Point(37, 140)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(55, 14)
        Me.Label102.TabIndex = 53
        Me.Label102.Text = "18'' Upper"
        '
        'Label104
        '
        Me.Label104.AutoSize = True
        Me.Label104.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label104.ForeColor = System.Drawing.Color.Black
        Me.Label104.Location = New System.Drawing.Point(37, 230)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(55, 14)
        Me.Label104.TabIndex = 54
        Me.Label104.Text = "22'' Upper"
        '
        'Label155
        '
        Me.Label155.AutoSize = True
        Me.Label155.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label155.ForeColor = System.Drawing.Color.Black
        Me.Label155.Location = New System.Drawing.Point(157, 104)
        Me.Label155.Name = "Label155"
        Me.Label155.Size = New System.Drawing.Size(53, 14)
        Me.Label155.TabIndex = 55
        Me.Label155.Text = "33' Upper"
        '
        'Label99
        '
        Me.Label99.AutoSize = True
        Me.Label99.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label99.ForeColor = System.Drawing.Color.Black
        Me.Label99.Location = New System.Drawing.Point(72, 5)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(113, 14)
        Me.Label99.TabIndex = 32
        Me.Label99.Text = "Upper Debossed Tiles"
        '
        'Ex_Debossed_U_33
        '
        Me.Ex_Debossed_U_33.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Ex_Debossed_U_33.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Debossed_U_33.Image = CType(resources.GetObject("Ex_Debossed_U_33.Image"), System.Drawing.Image)
        Me.Ex_Debossed_U_33.Location = New System.Drawing.Point(131, 35)
        Me.Ex_Debossed_U_33.Name = "Ex_Debossed_U_33"
        Me.Ex_Debossed_U_33.Size = New System.Drawing.Size(105, 66)
        Me.Ex_Debossed_U_33.TabIndex = 60
        Me.Ex_Debossed_U_33.TabStop = False
        Me.Ex_Debossed_U_33.Tag = "33"
        '
        'Ex_Debossed_U_11
        '
        Me.Ex_Debossed_U_11.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Ex_Debossed_U_11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Debossed_U_11.Image = CType(resources.GetObject("Ex_Debossed_U_11.Image"), System.Drawing.Image)
        Me.Ex_Debossed_U_11.Location = New System.Drawing.Point(12, 35)
        Me.Ex_Debossed_U_11.Name = "Ex_Debossed_U_11"
        Me.Ex_Debossed_U_11.Size = New System.Drawing.Size(105, 22)
        Me.Ex_Debossed_U_11.TabIndex = 56
        Me.Ex_Debossed_U_11.TabStop = False
        Me.Ex_Debossed_U_11.Tag = "11"
        '
        'Tab_Page9
        '
        Me.Tab_Page9.Controls.Add(Me.TackableFab)
        Me.Tab_Page9.Controls.Add(Me.TabPage3)
        Me.Tab_Page9.Controls.Add(Me.TabPage10)
        Me.Tab_Page9.Controls.Add(Me.TabPage11)
        Me.Tab_Page9.Location = New System.Drawing.Point(370, 58)
        Me.Tab_Page9.Name = "Tab_Page9"
        Me.Tab_Page9.Padding = New System.Drawing.Point(11, 3)
        Me.Tab_Page9.SelectedIndex = 0
        Me.Tab_Page9.Size = New System.Drawing.Size(267, 310)
        Me.Tab_Page9.TabIndex = 89
        Me.Tab_Page9.Tag = "9"
        '
        'TackableFab
        '
        Me.TackableFab.AutoScroll = True
        Me.TackableFab.AutoScrollMargin = New System.Drawing.Size(14, 0)
        Me.TackableFab.BackColor = System.Drawing.Color.White
        Me.TackableFab.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TackableFab.Controls.Add(Me.Ex_Tackable_FH_63)
        Me.TackableFab.Controls.Add(Me.Label35)
        Me.TackableFab.Controls.Add(Me.Ex_Tackable_FH_52)
        Me.TackableFab.Controls.Add(Me.Ex_Tackable_FH_41)
        Me.TackableFab.Controls.Add(Me.Label80)
        Me.TackableFab.Controls.Add(Me.Label55)
        Me.TackableFab.Controls.Add(Me.Label56)
        Me.TackableFab.Controls.Add(Me.Label24)
        Me.TackableFab.Controls.Add(Me.Label18)
        Me.TackableFab.Controls.Add(Me.Ex_Tackable_FH_37)
        Me.TackableFab.Controls.Add(Me.Ex_Tackable_FH_48)
        Me.TackableFab.Location = New System.Drawing.Point(4, 22)
        Me.TackableFab.Name = "TackableFab"
        Me.TackableFab.Padding = New System.Windows.Forms.Padding(3)
        Me.TackableFab.Size = New System.Drawing.Size(259, 284)
        Me.TackableFab.TabIndex = 0
        Me.TackableFab.Text = "Full Height"
        '
        'Ex_Tackable_FH_63
        '
        Me.Ex_Tackable_FH_63.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Tackable_FH_63.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Tackable_FH_63.Image = CType(resources.GetObject("Ex_Tackable_FH_63.Image"), System.Drawing.Image)
        Me.Ex_Tackable_FH_63.Location = New System.Drawing.Point(369, 35)
        Me.Ex_Tackable_FH_63.Name = "Ex_Tackable_FH_63"
        Me.Ex_Tackable_FH_63.Size = New System.Drawing.Size(105, 126)
        Me.Ex_Tackable_FH_63.TabIndex = 32
        Me.Ex_Tackable_FH_63.TabStop = False
        Me.Ex_Tackable_FH_63.Tag = "63"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.ForeColor = System.Drawing.Color.Black
        Me.Label35.Location = New System.Drawing.Point(383, 166)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(76, 14)
        Me.Label35.TabIndex = 31
        Me.Label35.Text = "63'' Full-Height"
        '
        'Ex_Tackable_FH_52
        '
        Me.Ex_Tackable_FH_52.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Tackable_FH_52.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Tackable_FH_52.Image = CType(resources.GetObject("Ex_Tackable_FH_52.Image"), System.Drawing.Image)
        Me.Ex_Tackable_FH_52.Location = New System.Drawing.Point(250, 35)
        Me.Ex_Tackable_FH_52.Name = "Ex_Tackable_FH_52"
        Me.Ex_Tackable_FH_52.Size = New System.Drawing.Size(105, 104)
        Me.Ex_Tackable_FH_52.TabIndex = 30
        Me.Ex_Tackable_FH_52.TabStop = False
        Me.Ex_Tackable_FH_52.Tag = "52"
        '
        'Ex_Tackable_FH_41
        '
        Me.Ex_Tackable_FH_41.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Tackable_FH_41.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Tackable_FH_41.Image = CType(resources.GetObject("Ex_Tackable_FH_41.Image"), System.Drawing.Image)
        Me.Ex_Tackable_FH_41.Location = New System.Drawing.Point(12, 161)
        Me.Ex_Tackable_FH_41.Name = "Ex_Tackable_FH_41"
        Me.Ex_Tackable_FH_41.Size = New System.Drawing.Size(105, 82)
        Me.Ex_Tackable_FH_41.TabIndex = 28
        Me.Ex_Tackable_FH_41.TabStop = False
        Me.Ex_Tackable_FH_41.Tag = "41"
        '
        'Label80
        '
        Me.Label80.AutoSize = True
        Me.Label80.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label80.ForeColor = System.Drawing.Color.Black
        Me.Label80.Location = New System.Drawing.Point(50, 5)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(157, 14)
        Me.Label80.TabIndex = 20
        Me.Label80.Text = "Tackable Fabric, Full-Height Tile"
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.ForeColor = System.Drawing.Color.Black
        Me.Label55.Location = New System.Drawing.Point(145, 135)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(76, 14)
        Me.Label55.TabIndex = 11
        Me.Label55.Text = "48'' Full-Height"
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.ForeColor = System.Drawing.Color.Black
        Me.Label56.Location = New System.Drawing.Point(264, 142)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(76, 14)
        Me.Label56.TabIndex = 10
        Me.Label56.Text = "52'' Full-Height"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.Black
        Me.Label24.Location = New System.Drawing.Point(26, 245)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(76, 14)
        Me.Label24.TabIndex = 9
        Me.Label24.Text = "41'' Full-Height"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.Black
        Me.Label18.Location = New System.Drawing.Point(26, 114)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(76, 14)
        Me.Label18.TabIndex = 8
        Me.Label18.Text = "37'' Full-Height"
        '
        'Ex_Tackable_FH_37
        '
        Me.Ex_Tackable_FH_37.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Tackable_FH_37.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Tackable_FH_37.Image = CType(resources.GetObject("Ex_Tackable_FH_37.Image"), System.Drawing.Image)
        Me.Ex_Tackable_FH_37.Location = New System.Drawing.Point(12, 35)
        Me.Ex_Tackable_FH_37.Name = "Ex_Tackable_FH_37"
        Me.Ex_Tackable_FH_37.Size = New System.Drawing.Size(105, 74)
        Me.Ex_Tackable_FH_37.TabIndex = 27
        Me.Ex_Tackable_FH_37.TabStop = False
        Me.Ex_Tackable_FH_37.Tag = "37"
        '
        'Ex_Tackable_FH_48
        '
        Me.Ex_Tackable_FH_48.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Tackable_FH_48.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Tackable_FH_48.Image = CType(resources.GetObject("Ex_Tackable_FH_48.Image"), System.Drawing.Image)
        Me.Ex_Tackable_FH_48.Location = New System.Drawing.Point(131, 35)
        Me.Ex_Tackable_FH_48.Name = "Ex_Tackable_FH_48"
        Me.Ex_Tackable_FH_48.Size = New System.Drawing.Size(105, 96)
        Me.Ex_Tackable_FH_48.TabIndex = 29
        Me.Ex_Tackable_FH_48.TabStop = False
        Me.Ex_Tackable_FH_48.Tag = "48"
        '
        'TabPage3
        '
        Me.TabPage3.AutoScroll = True
        Me.TabPage3.AutoScrollMargin = New System.Drawing.Size(14, 0)
        Me.TabPage3.BackColor = System.Drawing.Color.White
        Me.TabPage3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage3.Controls.Add(Me.Ex_TackableFabric_Flr_L_35)
        Me.TabPage3.Controls.Add(Me.Ex_TackableFabric_Flr_L_24)
        Me.TabPage3.Controls.Add(Me.Label189)
        Me.TabPage3.Controls.Add(Me.Label190)
        Me.TabPage3.Controls.Add(Me.Label188)
        Me.TabPage3.Controls.Add(Me.Label186)
        Me.TabPage3.Controls.Add(Me.Label184)
        Me.TabPage3.Controls.Add(Me.Label180)
        Me.TabPage3.Controls.Add(Me.Label181)
        Me.TabPage3.Controls.Add(Me.Ex_TackableFabric_Flr_FH_46)
        Me.TabPage3.Controls.Add(Me.Label173)
        Me.TabPage3.Controls.Add(Me.Ex_TackableFabric_Flr_FH_68)
        Me.TabPage3.Controls.Add(Me.Ex_TackableFabric_Flr_FH_57)
        Me.TabPage3.Controls.Add(Me.Ex_TackableFabric_Flr_FH_53)
        Me.TabPage3.Controls.Add(Me.Label79)
        Me.TabPage3.Controls.Add(Me.Label62)
        Me.TabPage3.Controls.Add(Me.Label63)
        Me.TabPage3.Controls.Add(Me.Label67)
        Me.TabPage3.Controls.Add(Me.Label68)
        Me.TabPage3.Controls.Add(Me.Label69)
        Me.TabPage3.Controls.Add(Me.Ex_TackableFabric_Flr_FH_42)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(259, 284)
        Me.TabPage3.TabIndex = 1
        Me.TabPage3.Text = "To-The-Floor"
        '
        'Ex_TackableFabric_Flr_L_35
        '
        Me.Ex_TackableFabric_Flr_L_35.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_TackableFabric_Flr_L_35.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_TackableFabric_Flr_L_35.Image = CType(resources.GetObject("Ex_TackableFabric_Flr_L_35.Image"), System.Drawing.Image)
        Me.Ex_TackableFabric_Flr_L_35.Location = New System.Drawing.Point(131, 173)
        Me.Ex_TackableFabric_Flr_L_35.Name = "Ex_TackableFabric_Flr_L_35"
        Me.Ex_TackableFabric_Flr_L_35.Size = New System.Drawing.Size(105, 70)
        Me.Ex_TackableFabric_Flr_L_35.TabIndex = 49
        Me.Ex_TackableFabric_Flr_L_35.TabStop = False
        Me.Ex_TackableFabric_Flr_L_35.Tag = "35"
        '
        'Ex_TackableFabric_Flr_L_24
        '
        Me.Ex_TackableFabric_Flr_L_24.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_TackableFabric_Flr_L_24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_TackableFabric_Flr_L_24.Image = CType(resources.GetObject("Ex_TackableFabric_Flr_L_24.Image"), System.Drawing.Image)
        Me.Ex_TackableFabric_Flr_L_24.Location = New System.Drawing.Point(12, 195)
        Me.Ex_TackableFabric_Flr_L_24.Name = "Ex_TackableFabric_Flr_L_24"
        Me.Ex_TackableFabric_Flr_L_24.Size = New System.Drawing.Size(105, 48)
        Me.Ex_TackableFabric_Flr_L_24.TabIndex = 48
        Me.Ex_TackableFabric_Flr_L_24.TabStop = False
        Me.Ex_TackableFabric_Flr_L_24.Tag = "24"
        '
        'Label189
        '
        Me.Label189.AutoSize = True
        Me.Label189.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label189.ForeColor = System.Drawing.Color.Black
        Me.Label189.Location = New System.Drawing.Point(145, 245)
        Me.Label189.Name = "Label189"
        Me.Label189.Size = New System.Drawing.Size(77, 14)
        Me.Label189.TabIndex = 47
        Me.Label189.Text = "35'' Lower Tile"
        '
        'Label190
        '
        Me.Label190.AutoSize = True
        Me.Label190.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label190.ForeColor = System.Drawing.Color.Black
        Me.Label190.Location = New System.Drawing.Point(26, 245)
        Me.Label190.Name = "Label190"
        Me.Label190.Size = New System.Drawing.Size(77, 14)
        Me.Label190.TabIndex = 46
        Me.Label190.Text = "24'' Lower Tile"
        '
        'Label188
        '
        Me.Label188.AutoSize = True
        Me.Label188.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label188.ForeColor = System.Drawing.Color.Black
        Me.Label188.Location = New System.Drawing.Point(502, 175)
        Me.Label188.Name = "Label188"
        Me.Label188.Size = New System.Drawing.Size(76, 14)
        Me.Label188.TabIndex = 45
        Me.Label188.Text = "68'' Full-Height"
        '
        'Label186
        '
        Me.Label186.AutoSize = True
        Me.Label186.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label186.ForeColor = System.Drawing.Color.Black
        Me.Label186.Location = New System.Drawing.Point(383, 153)
        Me.Label186.Name = "Label186"
        Me.Label186.Size = New System.Drawing.Size(76, 14)
        Me.Label186.TabIndex = 44
        Me.Label186.Text = "57'' Full-Height"
        '
        'Label184
        '
        Me.Label184.AutoSize = True
        Me.Label184.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label184.ForeColor = System.Drawing.Color.Black
        Me.Label184.Location = New System.Drawing.Point(262, 145)
        Me.Label184.Name = "Label184"
        Me.Label184.Size = New System.Drawing.Size(76, 14)
        Me.Label184.TabIndex = 43
        Me.Label184.Text = "53'' Full-Height"
        '
        'Label180
        '
        Me.Label180.AutoSize = True
        Me.Label180.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label180.ForeColor = System.Drawing.Color.Black
        Me.Label180.Location = New System.Drawing.Point(145, 131)
        Me.Label180.Name = "Label180"
        Me.Label180.Size = New System.Drawing.Size(76, 14)
        Me.Label180.TabIndex = 40
        Me.Label180.Text = "46'' Full-Height"
        '
        'Label181
        '
        Me.Label181.AutoSize = True
        Me.Label181.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label181.ForeColor = System.Drawing.Color.Black
        Me.Label181.Location = New System.Drawing.Point(26, 122)
        Me.Label181.Name = "Label181"
        Me.Label181.Size = New System.Drawing.Size(76, 14)
        Me.Label181.TabIndex = 39
        Me.Label181.Text = "42'' Full-Height"
        '
        'Ex_TackableFabric_Flr_FH_46
        '
        Me.Ex_TackableFabric_Flr_FH_46.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_TackableFabric_Flr_FH_46.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_TackableFabric_Flr_FH_46.Image = CType(resources.GetObject("Ex_TackableFabric_Flr_FH_46.Image"), System.Drawing.Image)
        Me.Ex_TackableFabric_Flr_FH_46.Location = New System.Drawing.Point(131, 35)
        Me.Ex_TackableFabric_Flr_FH_46.Name = "Ex_TackableFabric_Flr_FH_46"
        Me.Ex_TackableFabric_Flr_FH_46.Size = New System.Drawing.Size(105, 92)
        Me.Ex_TackableFabric_Flr_FH_46.TabIndex = 42
        Me.Ex_TackableFabric_Flr_FH_46.TabStop = False
        Me.Ex_TackableFabric_Flr_FH_46.Tag = "46"
        '
        'Label173
        '
        Me.Label173.AutoSize = True
        Me.Label173.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label173.ForeColor = System.Drawing.Color.Black
        Me.Label173.Location = New System.Drawing.Point(45, 5)
        Me.Label173.Name = "Label173"
        Me.Label173.Size = New System.Drawing.Size(167, 14)
        Me.Label173.TabIndex = 38
        Me.Label173.Text = "Tackable Fabric, to-the-floor Tiles"
        '
        'Ex_TackableFabric_Flr_FH_68
        '
        Me.Ex_TackableFabric_Flr_FH_68.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_TackableFabric_Flr_FH_68.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_TackableFabric_Flr_FH_68.Image = CType(resources.GetObject("Ex_TackableFabric_Flr_FH_68.Image"), System.Drawing.Image)
        Me.Ex_TackableFabric_Flr_FH_68.Location = New System.Drawing.Point(488, 35)
        Me.Ex_TackableFabric_Flr_FH_68.Name = "Ex_TackableFabric_Flr_FH_68"
        Me.Ex_TackableFabric_Flr_FH_68.Size = New System.Drawing.Size(105, 136)
        Me.Ex_TackableFabric_Flr_FH_68.TabIndex = 37
        Me.Ex_TackableFabric_Flr_FH_68.TabStop = False
        Me.Ex_TackableFabric_Flr_FH_68.Tag = "68"
        '
        'Ex_TackableFabric_Flr_FH_57
        '
        Me.Ex_TackableFabric_Flr_FH_57.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_TackableFabric_Flr_FH_57.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_TackableFabric_Flr_FH_57.Image = CType(resources.GetObject("Ex_TackableFabric_Flr_FH_57.Image"), System.Drawing.Image)
        Me.Ex_TackableFabric_Flr_FH_57.Location = New System.Drawing.Point(369, 35)
        Me.Ex_TackableFabric_Flr_FH_57.Name = "Ex_TackableFabric_Flr_FH_57"
        Me.Ex_TackableFabric_Flr_FH_57.Size = New System.Drawing.Size(105, 114)
        Me.Ex_TackableFabric_Flr_FH_57.TabIndex = 36
        Me.Ex_TackableFabric_Flr_FH_57.TabStop = False
        Me.Ex_TackableFabric_Flr_FH_57.Tag = "57"
        '
        'Ex_TackableFabric_Flr_FH_53
        '
        Me.Ex_TackableFabric_Flr_FH_53.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_TackableFabric_Flr_FH_53.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_TackableFabric_Flr_FH_53.Image = CType(resources.GetObject("Ex_TackableFabric_Flr_FH_53.Image"), System.Drawing.Image)
        Me.Ex_TackableFabric_Flr_FH_53.Location = New System.Drawing.Point(250, 35)
        Me.Ex_TackableFabric_Flr_FH_53.Name = "Ex_TackableFabric_Flr_FH_53"
        Me.Ex_TackableFabric_Flr_FH_53.Size = New System.Drawing.Size(105, 106)
        Me.Ex_TackableFabric_Flr_FH_53.TabIndex = 35
        Me.Ex_TackableFabric_Flr_FH_53.TabStop = False
        Me.Ex_TackableFabric_Flr_FH_53.Tag = "53"
        '
        'Label79
        '
        Me.Label79.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label79.AutoSize = True
        Me.Label79.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label79.ForeColor = System.Drawing.Color.Black
        Me.Label79.Location = New System.Drawing.Point(34, -2887)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(211, 14)
        Me.Label79.TabIndex = 20
        Me.Label79.Text = "Tackable Fabric to-the-floor Full-Height Tile"
        '
        'Label62
        '
        Me.Label62.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label62.AutoSize = True
        Me.Label62.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label62.ForeColor = System.Drawing.Color.Black
        Me.Label62.Location = New System.Drawing.Point(266, -2694)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(33, 14)
        Me.Label62.TabIndex = 17
        Me.Label62.Text = "68'' H"
        '
        'Label63
        '
        Me.Label63.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label63.AutoSize = True
        Me.Label63.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label63.ForeColor = System.Drawing.Color.Black
        Me.Label63.Location = New System.Drawing.Point(139, -2638)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(33, 14)
        Me.Label63.TabIndex = 16
        Me.Label63.Text = "57'' H"
        '
        'Label67
        '
        Me.Label67.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label67.AutoSize = True
        Me.Label67.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label67.ForeColor = System.Drawing.Color.Black
        Me.Label67.Location = New System.Drawing.Point(162, -2774)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(33, 14)
        Me.Label67.TabIndex = 15
        Me.Label67.Text = "53'' H"
        '
        'Label68
        '
        Me.Label68.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label68.AutoSize = True
        Me.Label68.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label68.ForeColor = System.Drawing.Color.Black
        Me.Label68.Location = New System.Drawing.Point(22, -2638)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(31, 14)
        Me.Label68.TabIndex = 14
        Me.Label68.Text = "46' H"
        '
        'Label69
        '
        Me.Label69.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label69.AutoSize = True
        Me.Label69.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label69.ForeColor = System.Drawing.Color.Black
        Me.Label69.Location = New System.Drawing.Point(26, -2775)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(33, 14)
        Me.Label69.TabIndex = 13
        Me.Label69.Text = "42'' H"
        '
        'Ex_TackableFabric_Flr_FH_42
        '
        Me.Ex_TackableFabric_Flr_FH_42.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_TackableFabric_Flr_FH_42.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_TackableFabric_Flr_FH_42.Image = CType(resources.GetObject("Ex_TackableFabric_Flr_FH_42.Image"), System.Drawing.Image)
        Me.Ex_TackableFabric_Flr_FH_42.Location = New System.Drawing.Point(12, 35)
        Me.Ex_TackableFabric_Flr_FH_42.Name = "Ex_TackableFabric_Flr_FH_42"
        Me.Ex_TackableFabric_Flr_FH_42.Size = New System.Drawing.Size(105, 84)
        Me.Ex_TackableFabric_Flr_FH_42.TabIndex = 41
        Me.Ex_TackableFabric_Flr_FH_42.TabStop = False
        Me.Ex_TackableFabric_Flr_FH_42.Tag = "42"
        '
        'TabPage10
        '
        Me.TabPage10.AutoScroll = True
        Me.TabPage10.BackColor = System.Drawing.Color.White
        Me.TabPage10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage10.Controls.Add(Me.Ex_Tackable_L_30)
        Me.TabPage10.Controls.Add(Me.Ex_Tackable_L_19)
        Me.TabPage10.Controls.Add(Me.Ex_Tackable_L_11)
        Me.TabPage10.Controls.Add(Me.Label36)
        Me.TabPage10.Controls.Add(Me.Label37)
        Me.TabPage10.Controls.Add(Me.Label39)
        Me.TabPage10.Controls.Add(Me.Label81)
        Me.TabPage10.Location = New System.Drawing.Point(4, 22)
        Me.TabPage10.Name = "TabPage10"
        Me.TabPage10.Size = New System.Drawing.Size(259, 284)
        Me.TabPage10.TabIndex = 2
        Me.TabPage10.Text = "Lower"
        '
        'Ex_Tackable_L_30
        '
        Me.Ex_Tackable_L_30.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Tackable_L_30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Tackable_L_30.Image = CType(resources.GetObject("Ex_Tackable_L_30.Image"), System.Drawing.Image)
        Me.Ex_Tackable_L_30.Location = New System.Drawing.Point(12, 183)
        Me.Ex_Tackable_L_30.Name = "Ex_Tackable_L_30"
        Me.Ex_Tackable_L_30.Size = New System.Drawing.Size(105, 60)
        Me.Ex_Tackable_L_30.TabIndex = 45
        Me.Ex_Tackable_L_30.TabStop = False
        Me.Ex_Tackable_L_30.Tag = "30"
        '
        'Ex_Tackable_L_19
        '
        Me.Ex_Tackable_L_19.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Tackable_L_19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Tackable_L_19.Image = CType(resources.GetObject("Ex_Tackable_L_19.Image"), System.Drawing.Image)
        Me.Ex_Tackable_L_19.Location = New System.Drawing.Point(12, 101)
        Me.Ex_Tackable_L_19.Name = "Ex_Tackable_L_19"
        Me.Ex_Tackable_L_19.Size = New System.Drawing.Size(105, 38)
        Me.Ex_Tackable_L_19.TabIndex = 44
        Me.Ex_Tackable_L_19.TabStop = False
        Me.Ex_Tackable_L_19.Tag = "19"
        '
        'Ex_Tackable_L_11
        '
        Me.Ex_Tackable_L_11.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Tackable_L_11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Tackable_L_11.Image = CType(resources.GetObject("Ex_Tackable_L_11.Image"), System.Drawing.Image)
        Me.Ex_Tackable_L_11.Location = New System.Drawing.Point(12, 35)
        Me.Ex_Tackable_L_11.Name = "Ex_Tackable_L_11"
        Me.Ex_Tackable_L_11.Size = New System.Drawing.Size(105, 22)
        Me.Ex_Tackable_L_11.TabIndex = 43
        Me.Ex_Tackable_L_11.TabStop = False
        Me.Ex_Tackable_L_11.Tag = "11"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.ForeColor = System.Drawing.Color.Black
        Me.Label36.Location = New System.Drawing.Point(36, 143)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(56, 14)
        Me.Label36.TabIndex = 41
        Me.Label36.Text = "19' Lower"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.ForeColor = System.Drawing.Color.Black
        Me.Label37.Location = New System.Drawing.Point(35, 245)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(58, 14)
        Me.Label37.TabIndex = 42
        Me.Label37.Text = "30'' Lower"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.ForeColor = System.Drawing.Color.Black
        Me.Label39.Location = New System.Drawing.Point(36, 61)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(57, 14)
        Me.Label39.TabIndex = 40
        Me.Label39.Text = "11'' Lower"
        '
        'Label81
        '
        Me.Label81.AutoSize = True
        Me.Label81.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label81.ForeColor = System.Drawing.Color.Black
        Me.Label81.Location = New System.Drawing.Point(46, 5)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(136, 14)
        Me.Label81.TabIndex = 20
        Me.Label81.Text = "Lower Tackable Fabric Tile"
        '
        'TabPage11
        '
        Me.TabPage11.BackColor = System.Drawing.Color.White
        Me.TabPage11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage11.Controls.Add(Me.Ex_Tackable_U_33)
        Me.TabPage11.Controls.Add(Me.Ex_Tackable_U_22)
        Me.TabPage11.Controls.Add(Me.Ex_Tackable_U_18)
        Me.TabPage11.Controls.Add(Me.Label40)
        Me.TabPage11.Controls.Add(Me.Ex_Tackable_U_7)
        Me.TabPage11.Controls.Add(Me.Label41)
        Me.TabPage11.Controls.Add(Me.Ex_Tackable_U_11)
        Me.TabPage11.Controls.Add(Me.Label42)
        Me.TabPage11.Controls.Add(Me.Label43)
        Me.TabPage11.Controls.Add(Me.Label47)
        Me.TabPage11.Controls.Add(Me.Label78)
        Me.TabPage11.Location = New System.Drawing.Point(4, 22)
        Me.TabPage11.Name = "TabPage11"
        Me.TabPage11.Size = New System.Drawing.Size(259, 284)
        Me.TabPage11.TabIndex = 3
        Me.TabPage11.Text = "Upper"
        '
        'Ex_Tackable_U_33
        '
        Me.Ex_Tackable_U_33.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Tackable_U_33.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Tackable_U_33.Image = CType(resources.GetObject("Ex_Tackable_U_33.Image"), System.Drawing.Image)
        Me.Ex_Tackable_U_33.Location = New System.Drawing.Point(131, 177)
        Me.Ex_Tackable_U_33.Name = "Ex_Tackable_U_33"
        Me.Ex_Tackable_U_33.Size = New System.Drawing.Size(105, 66)
        Me.Ex_Tackable_U_33.TabIndex = 60
        Me.Ex_Tackable_U_33.TabStop = False
        Me.Ex_Tackable_U_33.Tag = "33"
        '
        'Ex_Tackable_U_22
        '
        Me.Ex_Tackable_U_22.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Tackable_U_22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Tackable_U_22.Image = CType(resources.GetObject("Ex_Tackable_U_22.Image"), System.Drawing.Image)
        Me.Ex_Tackable_U_22.Location = New System.Drawing.Point(131, 35)
        Me.Ex_Tackable_U_22.Name = "Ex_Tackable_U_22"
        Me.Ex_Tackable_U_22.Size = New System.Drawing.Size(105, 44)
        Me.Ex_Tackable_U_22.TabIndex = 59
        Me.Ex_Tackable_U_22.TabStop = False
        Me.Ex_Tackable_U_22.Tag = "22"
        '
        'Ex_Tackable_U_18
        '
        Me.Ex_Tackable_U_18.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Tackable_U_18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Tackable_U_18.Image = CType(resources.GetObject("Ex_Tackable_U_18.Image"), System.Drawing.Image)
        Me.Ex_Tackable_U_18.Location = New System.Drawing.Point(12, 207)
        Me.Ex_Tackable_U_18.Name = "Ex_Tackable_U_18"
        Me.Ex_Tackable_U_18.Size = New System.Drawing.Size(105, 36)
        Me.Ex_Tackable_U_18.TabIndex = 58
        Me.Ex_Tackable_U_18.TabStop = False
        Me.Ex_Tackable_U_18.Tag = "18"
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.ForeColor = System.Drawing.Color.Black
        Me.Label40.Location = New System.Drawing.Point(38, 142)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(52, 14)
        Me.Label40.TabIndex = 52
        Me.Label40.Text = "11' Upper"
        '
        'Ex_Tackable_U_7
        '
        Me.Ex_Tackable_U_7.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Tackable_U_7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Tackable_U_7.Image = CType(resources.GetObject("Ex_Tackable_U_7.Image"), System.Drawing.Image)
        Me.Ex_Tackable_U_7.Location = New System.Drawing.Point(12, 35)
        Me.Ex_Tackable_U_7.Name = "Ex_Tackable_U_7"
        Me.Ex_Tackable_U_7.Size = New System.Drawing.Size(105, 14)
        Me.Ex_Tackable_U_7.TabIndex = 57
        Me.Ex_Tackable_U_7.TabStop = False
        Me.Ex_Tackable_U_7.Tag = "7"
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.ForeColor = System.Drawing.Color.Black
        Me.Label41.Location = New System.Drawing.Point(40, 52)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(49, 14)
        Me.Label41.TabIndex = 51
        Me.Label41.Text = "7'' Upper"
        '
        'Ex_Tackable_U_11
        '
        Me.Ex_Tackable_U_11.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Tackable_U_11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Tackable_U_11.Image = CType(resources.GetObject("Ex_Tackable_U_11.Image"), System.Drawing.Image)
        Me.Ex_Tackable_U_11.Location = New System.Drawing.Point(12, 117)
        Me.Ex_Tackable_U_11.Name = "Ex_Tackable_U_11"
        Me.Ex_Tackable_U_11.Size = New System.Drawing.Size(105, 22)
        Me.Ex_Tackable_U_11.TabIndex = 56
        Me.Ex_Tackable_U_11.TabStop = False
        Me.Ex_Tackable_U_11.Tag = "11"
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.ForeColor = System.Drawing.Color.Black
        Me.Label42.Location = New System.Drawing.Point(37, 245)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(55, 14)
        Me.Label42.TabIndex = 53
        Me.Label42.Text = "18'' Upper"
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.ForeColor = System.Drawing.Color.Black
        Me.Label43.Location = New System.Drawing.Point(156, 81)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(55, 14)
        Me.Label43.TabIndex = 54
        Me.Label43.Text = "22'' Upper"
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.ForeColor = System.Drawing.Color.Black
        Me.Label47.Location = New System.Drawing.Point(157, 245)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(53, 14)
        Me.Label47.TabIndex = 55
        Me.Label47.Text = "33' Upper"
        '
        'Label78
        '
        Me.Label78.AutoSize = True
        Me.Label78.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label78.ForeColor = System.Drawing.Color.Black
        Me.Label78.Location = New System.Drawing.Point(66, 5)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(133, 14)
        Me.Label78.TabIndex = 19
        Me.Label78.Text = "Upper Tackable Fabric Tile"
        '
        'Tab_Page1
        '
        Me.Tab_Page1.Controls.Add(Me.TabPage12)
        Me.Tab_Page1.Controls.Add(Me.TabPage1)
        Me.Tab_Page1.Controls.Add(Me.TabPage13)
        Me.Tab_Page1.Controls.Add(Me.TabPage14)
        Me.Tab_Page1.Location = New System.Drawing.Point(370, 58)
        Me.Tab_Page1.Name = "Tab_Page1"
        Me.Tab_Page1.Padding = New System.Drawing.Point(11, 3)
        Me.Tab_Page1.SelectedIndex = 0
        Me.Tab_Page1.Size = New System.Drawing.Size(267, 310)
        Me.Tab_Page1.TabIndex = 93
        Me.Tab_Page1.Tag = "1"
        '
        'TabPage12
        '
        Me.TabPage12.BackColor = System.Drawing.Color.White
        Me.TabPage12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage12.Controls.Add(Me.Ex_TackableHr_FH_41)
        Me.TabPage12.Controls.Add(Me.Ex_TackableHr_FH_37)
        Me.TabPage12.Controls.Add(Me.Label85)
        Me.TabPage12.Controls.Add(Me.Label86)
        Me.TabPage12.Controls.Add(Me.Label95)
        Me.TabPage12.Location = New System.Drawing.Point(4, 22)
        Me.TabPage12.Name = "TabPage12"
        Me.TabPage12.Size = New System.Drawing.Size(259, 284)
        Me.TabPage12.TabIndex = 1
        Me.TabPage12.Text = "Full Height"
        '
        'Ex_TackableHr_FH_41
        '
        Me.Ex_TackableHr_FH_41.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_TackableHr_FH_41.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_TackableHr_FH_41.Image = CType(resources.GetObject("Ex_TackableHr_FH_41.Image"), System.Drawing.Image)
        Me.Ex_TackableHr_FH_41.Location = New System.Drawing.Point(12, 161)
        Me.Ex_TackableHr_FH_41.Name = "Ex_TackableHr_FH_41"
        Me.Ex_TackableHr_FH_41.Size = New System.Drawing.Size(105, 82)
        Me.Ex_TackableHr_FH_41.TabIndex = 27
        Me.Ex_TackableHr_FH_41.TabStop = False
        Me.Ex_TackableHr_FH_41.Tag = "41"
        '
        'Ex_TackableHr_FH_37
        '
        Me.Ex_TackableHr_FH_37.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_TackableHr_FH_37.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_TackableHr_FH_37.Image = CType(resources.GetObject("Ex_TackableHr_FH_37.Image"), System.Drawing.Image)
        Me.Ex_TackableHr_FH_37.Location = New System.Drawing.Point(12, 35)
        Me.Ex_TackableHr_FH_37.Name = "Ex_TackableHr_FH_37"
        Me.Ex_TackableHr_FH_37.Size = New System.Drawing.Size(105, 74)
        Me.Ex_TackableHr_FH_37.TabIndex = 26
        Me.Ex_TackableHr_FH_37.TabStop = False
        Me.Ex_TackableHr_FH_37.Tag = "37"
        '
        'Label85
        '
        Me.Label85.AutoSize = True
        Me.Label85.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label85.ForeColor = System.Drawing.Color.Black
        Me.Label85.Location = New System.Drawing.Point(26, 245)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(76, 14)
        Me.Label85.TabIndex = 25
        Me.Label85.Text = "41'' Full-Height"
        '
        'Label86
        '
        Me.Label86.AutoSize = True
        Me.Label86.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label86.ForeColor = System.Drawing.Color.Black
        Me.Label86.Location = New System.Drawing.Point(26, 114)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(76, 14)
        Me.Label86.TabIndex = 24
        Me.Label86.Text = "37'' Full-Height"
        '
        'Label95
        '
        Me.Label95.AutoSize = True
        Me.Label95.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label95.ForeColor = System.Drawing.Color.Black
        Me.Label95.Location = New System.Drawing.Point(21, 5)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(214, 14)
        Me.Label95.TabIndex = 21
        Me.Label95.Text = "Tackable Fabric, Horizontal Full-Height Tiles"
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.White
        Me.TabPage1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage1.Controls.Add(Me.Ex_TackableHr_Flr_FH_42)
        Me.TabPage1.Controls.Add(Me.Label59)
        Me.TabPage1.Controls.Add(Me.Label60)
        Me.TabPage1.Controls.Add(Me.Ex_TackableHr_Flr_L_35)
        Me.TabPage1.Controls.Add(Me.Ex_TackableHr_Flr_L_24)
        Me.TabPage1.Controls.Add(Me.Label113)
        Me.TabPage1.Controls.Add(Me.Label122)
        Me.TabPage1.Controls.Add(Me.Label82)
        Me.TabPage1.Controls.Add(Me.Ex_TackableHr_Flr_FH_46)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(259, 284)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "To-The-Floor"
        '
        'Ex_TackableHr_Flr_FH_42
        '
        Me.Ex_TackableHr_Flr_FH_42.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_TackableHr_Flr_FH_42.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_TackableHr_Flr_FH_42.Image = CType(resources.GetObject("Ex_TackableHr_Flr_FH_42.Image"), System.Drawing.Image)
        Me.Ex_TackableHr_Flr_FH_42.Location = New System.Drawing.Point(12, 35)
        Me.Ex_TackableHr_Flr_FH_42.Name = "Ex_TackableHr_Flr_FH_42"
        Me.Ex_TackableHr_Flr_FH_42.Size = New System.Drawing.Size(105, 84)
        Me.Ex_TackableHr_Flr_FH_42.TabIndex = 33
        Me.Ex_TackableHr_Flr_FH_42.TabStop = False
        Me.Ex_TackableHr_Flr_FH_42.Tag = "42"
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label59.ForeColor = System.Drawing.Color.Black
        Me.Label59.Location = New System.Drawing.Point(145, 131)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(76, 14)
        Me.Label59.TabIndex = 32
        Me.Label59.Text = "46'' Full-Height"
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label60.ForeColor = System.Drawing.Color.Black
        Me.Label60.Location = New System.Drawing.Point(26, 122)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(76, 14)
        Me.Label60.TabIndex = 31
        Me.Label60.Text = "42'' Full-Height"
        '
        'Ex_TackableHr_Flr_L_35
        '
        Me.Ex_TackableHr_Flr_L_35.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_TackableHr_Flr_L_35.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_TackableHr_Flr_L_35.Image = CType(resources.GetObject("Ex_TackableHr_Flr_L_35.Image"), System.Drawing.Image)
        Me.Ex_TackableHr_Flr_L_35.Location = New System.Drawing.Point(131, 173)
        Me.Ex_TackableHr_Flr_L_35.Name = "Ex_TackableHr_Flr_L_35"
        Me.Ex_TackableHr_Flr_L_35.Size = New System.Drawing.Size(105, 70)
        Me.Ex_TackableHr_Flr_L_35.TabIndex = 30
        Me.Ex_TackableHr_Flr_L_35.TabStop = False
        Me.Ex_TackableHr_Flr_L_35.Tag = "35"
        '
        'Ex_TackableHr_Flr_L_24
        '
        Me.Ex_TackableHr_Flr_L_24.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_TackableHr_Flr_L_24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_TackableHr_Flr_L_24.Image = CType(resources.GetObject("Ex_TackableHr_Flr_L_24.Image"), System.Drawing.Image)
        Me.Ex_TackableHr_Flr_L_24.Location = New System.Drawing.Point(12, 195)
        Me.Ex_TackableHr_Flr_L_24.Name = "Ex_TackableHr_Flr_L_24"
        Me.Ex_TackableHr_Flr_L_24.Size = New System.Drawing.Size(105, 48)
        Me.Ex_TackableHr_Flr_L_24.TabIndex = 29
        Me.Ex_TackableHr_Flr_L_24.TabStop = False
        Me.Ex_TackableHr_Flr_L_24.Tag = "24"
        '
        'Label113
        '
        Me.Label113.AutoSize = True
        Me.Label113.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label113.ForeColor = System.Drawing.Color.Black
        Me.Label113.Location = New System.Drawing.Point(145, 245)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(77, 14)
        Me.Label113.TabIndex = 28
        Me.Label113.Text = "35'' Lower Tile"
        '
        'Label122
        '
        Me.Label122.AutoSize = True
        Me.Label122.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label122.ForeColor = System.Drawing.Color.Black
        Me.Label122.Location = New System.Drawing.Point(26, 245)
        Me.Label122.Name = "Label122"
        Me.Label122.Size = New System.Drawing.Size(77, 14)
        Me.Label122.TabIndex = 27
        Me.Label122.Text = "24'' Lower Tile"
        '
        'Label82
        '
        Me.Label82.AutoSize = True
        Me.Label82.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label82.ForeColor = System.Drawing.Color.Black
        Me.Label82.Location = New System.Drawing.Point(19, 5)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(218, 14)
        Me.Label82.TabIndex = 20
        Me.Label82.Text = "Tackable Fabric, Horizontal to-the-floor Tiles"
        '
        'Ex_TackableHr_Flr_FH_46
        '
        Me.Ex_TackableHr_Flr_FH_46.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_TackableHr_Flr_FH_46.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_TackableHr_Flr_FH_46.Image = CType(resources.GetObject("Ex_TackableHr_Flr_FH_46.Image"), System.Drawing.Image)
        Me.Ex_TackableHr_Flr_FH_46.Location = New System.Drawing.Point(131, 35)
        Me.Ex_TackableHr_Flr_FH_46.Name = "Ex_TackableHr_Flr_FH_46"
        Me.Ex_TackableHr_Flr_FH_46.Size = New System.Drawing.Size(105, 92)
        Me.Ex_TackableHr_Flr_FH_46.TabIndex = 34
        Me.Ex_TackableHr_Flr_FH_46.TabStop = False
        Me.Ex_TackableHr_Flr_FH_46.Tag = "46"
        '
        'TabPage13
        '
        Me.TabPage13.BackColor = System.Drawing.Color.White
        Me.TabPage13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage13.Controls.Add(Me.Ex_TackableHr_L_30)
        Me.TabPage13.Controls.Add(Me.Ex_TackableHr_L_19)
        Me.TabPage13.Controls.Add(Me.Ex_TackableHr_L_11)
        Me.TabPage13.Controls.Add(Me.Label108)
        Me.TabPage13.Controls.Add(Me.Label109)
        Me.TabPage13.Controls.Add(Me.Label110)
        Me.TabPage13.Controls.Add(Me.Label96)
        Me.TabPage13.Location = New System.Drawing.Point(4, 22)
        Me.TabPage13.Name = "TabPage13"
        Me.TabPage13.Size = New System.Drawing.Size(259, 284)
        Me.TabPage13.TabIndex = 2
        Me.TabPage13.Text = "Lower"
        '
        'Ex_TackableHr_L_30
        '
        Me.Ex_TackableHr_L_30.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_TackableHr_L_30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_TackableHr_L_30.Image = CType(resources.GetObject("Ex_TackableHr_L_30.Image"), System.Drawing.Image)
        Me.Ex_TackableHr_L_30.Location = New System.Drawing.Point(12, 183)
        Me.Ex_TackableHr_L_30.Name = "Ex_TackableHr_L_30"
        Me.Ex_TackableHr_L_30.Size = New System.Drawing.Size(105, 60)
        Me.Ex_TackableHr_L_30.TabIndex = 39
        Me.Ex_TackableHr_L_30.TabStop = False
        Me.Ex_TackableHr_L_30.Tag = "30"
        '
        'Ex_TackableHr_L_19
        '
        Me.Ex_TackableHr_L_19.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_TackableHr_L_19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_TackableHr_L_19.Image = CType(resources.GetObject("Ex_TackableHr_L_19.Image"), System.Drawing.Image)
        Me.Ex_TackableHr_L_19.Location = New System.Drawing.Point(12, 101)
        Me.Ex_TackableHr_L_19.Name = "Ex_TackableHr_L_19"
        Me.Ex_TackableHr_L_19.Size = New System.Drawing.Size(105, 38)
        Me.Ex_TackableHr_L_19.TabIndex = 38
        Me.Ex_TackableHr_L_19.TabStop = False
        Me.Ex_TackableHr_L_19.Tag = "19"
        '
        'Ex_TackableHr_L_11
        '
        Me.Ex_TackableHr_L_11.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_TackableHr_L_11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_TackableHr_L_11.Image = CType(resources.GetObject("Ex_TackableHr_L_11.Image"), System.Drawing.Image)
        Me.Ex_TackableHr_L_11.Location = New System.Drawing.Point(12, 35)
        Me.Ex_TackableHr_L_11.Name = "Ex_TackableHr_L_11"
        Me.Ex_TackableHr_L_11.Size = New System.Drawing.Size(105, 22)
        Me.Ex_TackableHr_L_11.TabIndex = 37
        Me.Ex_TackableHr_L_11.TabStop = False
        Me.Ex_TackableHr_L_11.Tag = "11"
        '
        'Label108
        '
        Me.Label108.AutoSize = True
        Me.Label108.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label108.ForeColor = System.Drawing.Color.Black
        Me.Label108.Location = New System.Drawing.Point(36, 143)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(56, 14)
        Me.Label108.TabIndex = 35
        Me.Label108.Text = "19' Lower"
        '
        'Label109
        '
        Me.Label109.AutoSize = True
        Me.Label109.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label109.ForeColor = System.Drawing.Color.Black
        Me.Label109.Location = New System.Drawing.Point(35, 245)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(58, 14)
        Me.Label109.TabIndex = 36
        Me.Label109.Text = "30'' Lower"
        '
        'Label110
        '
        Me.Label110.AutoSize = True
        Me.Label110.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label110.ForeColor = System.Drawing.Color.Black
        Me.Label110.Location = New System.Drawing.Point(36, 61)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(57, 14)
        Me.Label110.TabIndex = 34
        Me.Label110.Text = "11'' Lower"
        '
        'Label96
        '
        Me.Label96.AutoSize = True
        Me.Label96.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label96.ForeColor = System.Drawing.Color.Black
        Me.Label96.Location = New System.Drawing.Point(30, 5)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(196, 14)
        Me.Label96.TabIndex = 21
        Me.Label96.Text = "Lower Tackable Fabric, Horizontal Tiles"
        '
        'TabPage14
        '
        Me.TabPage14.BackColor = System.Drawing.Color.White
        Me.TabPage14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage14.Controls.Add(Me.Ex_TackableHr_U_33)
        Me.TabPage14.Controls.Add(Me.Ex_TackableHr_U_22)
        Me.TabPage14.Controls.Add(Me.Ex_TackableHr_U_18)
        Me.TabPage14.Controls.Add(Me.Label111)
        Me.TabPage14.Controls.Add(Me.Ex_TackableHr_U_7)
        Me.TabPage14.Controls.Add(Me.Label112)
        Me.TabPage14.Controls.Add(Me.Ex_TackableHr_U_11)
    End Sub

End Class
