Partial Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()

        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPanelBuilder))
        Me.TabPage14.Controls.Add(Me.Label137)
        Me.TabPage14.Controls.Add(Me.Label138)
        Me.TabPage14.Controls.Add(Me.Label167)
        Me.TabPage14.Controls.Add(Me.Label97)
        Me.TabPage14.Location = New System.Drawing.Point(4, 22)
        Me.TabPage14.Name = "TabPage14"
        Me.TabPage14.Size = New System.Drawing.Size(259, 284)
        Me.TabPage14.TabIndex = 3
        Me.TabPage14.Text = "Upper"
        Me.Ex_TackableHr_U_33.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_TackableHr_U_33.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_TackableHr_U_33.Image = CType(resources.GetObject("Ex_TackableHr_U_33.Image"), System.Drawing.Image)
        Me.Ex_TackableHr_U_33.Location = New System.Drawing.Point(131, 177)
        Me.Ex_TackableHr_U_33.Name = "Ex_TackableHr_U_33"
        Me.Ex_TackableHr_U_33.Size = New System.Drawing.Size(105, 66)
        Me.Ex_TackableHr_U_33.TabIndex = 50
        Me.Ex_TackableHr_U_33.TabStop = False
        Me.Ex_TackableHr_U_33.Tag = "33"
        Me.Ex_TackableHr_U_22.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_TackableHr_U_22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_TackableHr_U_22.Image = CType(resources.GetObject("Ex_TackableHr_U_22.Image"), System.Drawing.Image)
        Me.Ex_TackableHr_U_22.Location = New System.Drawing.Point(131, 35)
        Me.Ex_TackableHr_U_22.Name = "Ex_TackableHr_U_22"
        Me.Ex_TackableHr_U_22.Size = New System.Drawing.Size(105, 44)
        Me.Ex_TackableHr_U_22.TabIndex = 49
        Me.Ex_TackableHr_U_22.TabStop = False
        Me.Ex_TackableHr_U_22.Tag = "22"
        Me.Ex_TackableHr_U_18.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_TackableHr_U_18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_TackableHr_U_18.Image = CType(resources.GetObject("Ex_TackableHr_U_18.Image"), System.Drawing.Image)
        Me.Ex_TackableHr_U_18.Location = New System.Drawing.Point(12, 207)
        Me.Ex_TackableHr_U_18.Name = "Ex_TackableHr_U_18"
        Me.Ex_TackableHr_U_18.Size = New System.Drawing.Size(105, 36)
        Me.Ex_TackableHr_U_18.TabIndex = 48
        Me.Ex_TackableHr_U_18.TabStop = False
        Me.Ex_TackableHr_U_18.Tag = "18"
        Me.Label111.AutoSize = True
        Me.Label111.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label111.ForeColor = System.Drawing.Color.Black
        Me.Label111.Location = New System.Drawing.Point(38, 142)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(52, 14)
        Me.Label111.TabIndex = 42
        Me.Label111.Text = "11' Upper"
        Me.Ex_TackableHr_U_7.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_TackableHr_U_7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_TackableHr_U_7.Image = CType(resources.GetObject("Ex_TackableHr_U_7.Image"), System.Drawing.Image)
        Me.Ex_TackableHr_U_7.Location = New System.Drawing.Point(12, 35)
        Me.Ex_TackableHr_U_7.Name = "Ex_TackableHr_U_7"
        Me.Ex_TackableHr_U_7.Size = New System.Drawing.Size(105, 14)
        Me.Ex_TackableHr_U_7.TabIndex = 47
        Me.Ex_TackableHr_U_7.TabStop = False
        Me.Ex_TackableHr_U_7.Tag = "7"
        Me.Label112.AutoSize = True
        Me.Label112.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label112.ForeColor = System.Drawing.Color.Black
        Me.Label112.Location = New System.Drawing.Point(40, 52)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(49, 14)
        Me.Label112.TabIndex = 41
        Me.Label112.Text = "7'' Upper"
        Me.Ex_TackableHr_U_11.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_TackableHr_U_11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_TackableHr_U_11.Image = CType(resources.GetObject("Ex_TackableHr_U_11.Image"), System.Drawing.Image)
        Me.Ex_TackableHr_U_11.Location = New System.Drawing.Point(12, 117)
        Me.Ex_TackableHr_U_11.Name = "Ex_TackableHr_U_11"
        Me.Ex_TackableHr_U_11.Size = New System.Drawing.Size(105, 22)
        Me.Ex_TackableHr_U_11.TabIndex = 46
        Me.Ex_TackableHr_U_11.TabStop = False
        Me.Ex_TackableHr_U_11.Tag = "11"
        Me.Label137.AutoSize = True
        Me.Label137.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label137.ForeColor = System.Drawing.Color.Black
        Me.Label137.Location = New System.Drawing.Point(37, 245)
        Me.Label137.Name = "Label137"
        Me.Label137.Size = New System.Drawing.Size(55, 14)
        Me.Label137.TabIndex = 43
        Me.Label137.Text = "18'' Upper"
        Me.Label138.AutoSize = True
        Me.Label138.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label138.ForeColor = System.Drawing.Color.Black
        Me.Label138.Location = New System.Drawing.Point(156, 81)
        Me.Label138.Name = "Label138"
        Me.Label138.Size = New System.Drawing.Size(55, 14)
        Me.Label138.TabIndex = 44
        Me.Label138.Text = "22'' Upper"
        Me.Label167.AutoSize = True
        Me.Label167.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label167.ForeColor = System.Drawing.Color.Black
        Me.Label167.Location = New System.Drawing.Point(157, 245)
        Me.Label167.Name = "Label167"
        Me.Label167.Size = New System.Drawing.Size(53, 14)
        Me.Label167.TabIndex = 45
        Me.Label167.Text = "33' Upper"
        Me.Label97.AutoSize = True
        Me.Label97.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label97.ForeColor = System.Drawing.Color.Black
        Me.Label97.Location = New System.Drawing.Point(32, 5)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(193, 14)
        Me.Label97.TabIndex = 24
        Me.Label97.Text = "Upper Tackable Fabric, Horizontal Tiles"
        Me.tab_Page16.Controls.Add(Me.TabPage8)
        Me.tab_Page16.Location = New System.Drawing.Point(370, 58)
        Me.tab_Page16.Name = "tab_Page16"
        Me.tab_Page16.Padding = New System.Drawing.Point(80, 3)
        Me.tab_Page16.SelectedIndex = 0
        Me.tab_Page16.Size = New System.Drawing.Size(267, 310)
        Me.tab_Page16.TabIndex = 107
        Me.tab_Page16.Tag = "6"
        Me.TabPage8.BackColor = System.Drawing.Color.White
        Me.TabPage8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage8.Controls.Add(Me.Label208)
        Me.TabPage8.Controls.Add(Me.Label15)
        Me.TabPage8.Controls.Add(Me.Label19)
        Me.TabPage8.Controls.Add(Me.Ex_DoorF68)
        Me.TabPage8.Controls.Add(Me.Ex_DoorF57)
        Me.TabPage8.Controls.Add(Me.Ex_Door68)
        Me.TabPage8.Controls.Add(Me.Label216)
        Me.TabPage8.Controls.Add(Me.Ex_Door57)
        Me.TabPage8.Controls.Add(Me.Label218)
        Me.TabPage8.Controls.Add(Me.Label209)
        Me.TabPage8.Location = New System.Drawing.Point(4, 22)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Size = New System.Drawing.Size(259, 284)
        Me.TabPage8.TabIndex = 2
        Me.TabPage8.Text = "Privacy Door, FT118"
        Me.Label208.AutoSize = True
        Me.Label208.BackColor = System.Drawing.Color.Transparent
        Me.Label208.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label208.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label208.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label208.Location = New System.Drawing.Point(77, 144)
        Me.Label208.Name = "Label208"
        Me.Label208.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label208.Size = New System.Drawing.Size(102, 14)
        Me.Label208.TabIndex = 63
        Me.Label208.Text = "Fabric Privacy Door"
        Me.Label208.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Black
        Me.Label15.Location = New System.Drawing.Point(144, 240)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(33, 14)
        Me.Label15.TabIndex = 62
        Me.Label15.Text = "68'' H"
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.Black
        Me.Label19.Location = New System.Drawing.Point(87, 240)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(33, 14)
        Me.Label19.TabIndex = 61
        Me.Label19.Text = "57'' H"
        Me.Ex_DoorF68.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Ex_DoorF68.Image = My.Resources.Resources.SlidingDoorF68
        Me.Ex_DoorF68.Location = New System.Drawing.Point(142, 175)
        Me.Ex_DoorF68.Name = "Ex_DoorF68"
        Me.Ex_DoorF68.Size = New System.Drawing.Size(37, 62)
        Me.Ex_DoorF68.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_DoorF68.TabIndex = 60
        Me.Ex_DoorF68.TabStop = False
        Me.Ex_DoorF68.Tag = "4"
        Me.Ex_DoorF57.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Ex_DoorF57.Image = My.Resources.Resources.SlidingDoorF57
        Me.Ex_DoorF57.Location = New System.Drawing.Point(85, 190)
        Me.Ex_DoorF57.Name = "Ex_DoorF57"
        Me.Ex_DoorF57.Size = New System.Drawing.Size(37, 47)
        Me.Ex_DoorF57.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_DoorF57.TabIndex = 59
        Me.Ex_DoorF57.TabStop = False
        Me.Ex_DoorF57.Tag = "3"
        Me.Ex_Door68.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Ex_Door68.Image = My.Resources.Resources.SlidingDoor68
        Me.Ex_Door68.Location = New System.Drawing.Point(142, 42)
        Me.Ex_Door68.Name = "Ex_Door68"
        Me.Ex_Door68.Size = New System.Drawing.Size(37, 62)
        Me.Ex_Door68.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_Door68.TabIndex = 58
        Me.Ex_Door68.TabStop = False
        Me.Ex_Door68.Tag = "2"
        Me.Label216.AutoSize = True
        Me.Label216.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label216.ForeColor = System.Drawing.Color.Black
        Me.Label216.Location = New System.Drawing.Point(144, 107)
        Me.Label216.Name = "Label216"
        Me.Label216.Size = New System.Drawing.Size(33, 14)
        Me.Label216.TabIndex = 56
        Me.Label216.Text = "68'' H"
        Me.Ex_Door57.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Ex_Door57.Image = CType(resources.GetObject("Ex_Door57.Image"), System.Drawing.Image)
        Me.Ex_Door57.Location = New System.Drawing.Point(85, 57)
        Me.Ex_Door57.Name = "Ex_Door57"
        Me.Ex_Door57.Size = New System.Drawing.Size(37, 47)
        Me.Ex_Door57.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_Door57.TabIndex = 54
        Me.Ex_Door57.TabStop = False
        Me.Ex_Door57.Tag = "1"
        Me.Label218.AutoSize = True
        Me.Label218.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label218.ForeColor = System.Drawing.Color.Black
        Me.Label218.Location = New System.Drawing.Point(87, 107)
        Me.Label218.Name = "Label218"
        Me.Label218.Size = New System.Drawing.Size(33, 14)
        Me.Label218.TabIndex = 52
        Me.Label218.Text = "57'' H"
        Me.Label209.AutoSize = True
        Me.Label209.BackColor = System.Drawing.Color.Transparent
        Me.Label209.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label209.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label209.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label209.Location = New System.Drawing.Point(64, 3)
        Me.Label209.Name = "Label209"
        Me.Label209.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label209.Size = New System.Drawing.Size(129, 14)
        Me.Label209.TabIndex = 64
        Me.Label209.Text = "Translucent Privacy Door"
        Me.Label209.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Tab_Page11.Controls.Add(Me.TabPage26)
        Me.Tab_Page11.Controls.Add(Me.TabPage27)
        Me.Tab_Page11.Controls.Add(Me.TabPage28)
        Me.Tab_Page11.Location = New System.Drawing.Point(370, 58)
        Me.Tab_Page11.Name = "Tab_Page11"
        Me.Tab_Page11.Padding = New System.Drawing.Point(12, 3)
        Me.Tab_Page11.SelectedIndex = 0
        Me.Tab_Page11.Size = New System.Drawing.Size(267, 310)
        Me.Tab_Page11.TabIndex = 98
        Me.Tab_Page11.Tag = "11"
        Me.TabPage26.BackColor = System.Drawing.Color.White
        Me.TabPage26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage26.Controls.Add(Me.Ex_Open_L_19)
        Me.TabPage26.Controls.Add(Me.Label152)
        Me.TabPage26.Controls.Add(Me.Label139)
        Me.TabPage26.Location = New System.Drawing.Point(4, 22)
        Me.TabPage26.Name = "TabPage26"
        Me.TabPage26.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage26.Size = New System.Drawing.Size(259, 284)
        Me.TabPage26.TabIndex = 0
        Me.TabPage26.Text = "Lower Open"
        Me.Ex_Open_L_19.BackColor = System.Drawing.Color.MistyRose
        Me.Ex_Open_L_19.Image = CType(resources.GetObject("Ex_Open_L_19.Image"), System.Drawing.Image)
        Me.Ex_Open_L_19.Location = New System.Drawing.Point(12, 35)
        Me.Ex_Open_L_19.Name = "Ex_Open_L_19"
        Me.Ex_Open_L_19.Size = New System.Drawing.Size(105, 38)
        Me.Ex_Open_L_19.TabIndex = 49
        Me.Ex_Open_L_19.TabStop = False
        Me.Ex_Open_L_19.Tag = "19"
        Me.Label152.AutoSize = True
        Me.Label152.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label152.ForeColor = System.Drawing.Color.Black
        Me.Label152.Location = New System.Drawing.Point(85, 5)
        Me.Label152.Name = "Label152"
        Me.Label152.Size = New System.Drawing.Size(93, 14)
        Me.Label152.TabIndex = 21
        Me.Label152.Text = "Lower Open Tiles"
        Me.Label139.AutoSize = True
        Me.Label139.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label139.ForeColor = System.Drawing.Color.Black
        Me.Label139.Location = New System.Drawing.Point(35, 76)
        Me.Label139.Name = "Label139"
        Me.Label139.Size = New System.Drawing.Size(58, 14)
        Me.Label139.TabIndex = 10
        Me.Label139.Text = "19'' Lower"
        Me.TabPage27.BackColor = System.Drawing.Color.White
        Me.TabPage27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage27.Controls.Add(Me.Label89)
        Me.TabPage27.Controls.Add(Me.Label88)
        Me.TabPage27.Controls.Add(Me.Ex_Open_U_22)
        Me.TabPage27.Controls.Add(Me.Ex_Open_U_33)
        Me.TabPage27.Controls.Add(Me.Label154)
        Me.TabPage27.Location = New System.Drawing.Point(4, 22)
        Me.TabPage27.Name = "TabPage27"
        Me.TabPage27.Size = New System.Drawing.Size(259, 284)
        Me.TabPage27.TabIndex = 1
        Me.TabPage27.Text = "Upper Open"
        Me.Label89.AutoSize = True
        Me.Label89.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label89.ForeColor = System.Drawing.Color.Black
        Me.Label89.Location = New System.Drawing.Point(38, 245)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(53, 14)
        Me.Label89.TabIndex = 54
        Me.Label89.Text = "33' Upper"
        Me.Label88.AutoSize = True
        Me.Label88.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label88.ForeColor = System.Drawing.Color.Black
        Me.Label88.Location = New System.Drawing.Point(37, 81)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(55, 14)
        Me.Label88.TabIndex = 53
        Me.Label88.Text = "22'' Upper"
        Me.Ex_Open_U_22.BackColor = System.Drawing.Color.DarkGray
        Me.Ex_Open_U_22.Image = CType(resources.GetObject("Ex_Open_U_22.Image"), System.Drawing.Image)
        Me.Ex_Open_U_22.Location = New System.Drawing.Point(12, 35)
        Me.Ex_Open_U_22.Name = "Ex_Open_U_22"
        Me.Ex_Open_U_22.Size = New System.Drawing.Size(105, 44)
        Me.Ex_Open_U_22.TabIndex = 52
        Me.Ex_Open_U_22.TabStop = False
        Me.Ex_Open_U_22.Tag = "22"
        Me.Ex_Open_U_33.BackColor = System.Drawing.Color.DarkGray
        Me.Ex_Open_U_33.Image = CType(resources.GetObject("Ex_Open_U_33.Image"), System.Drawing.Image)
        Me.Ex_Open_U_33.Location = New System.Drawing.Point(12, 177)
        Me.Ex_Open_U_33.Name = "Ex_Open_U_33"
        Me.Ex_Open_U_33.Size = New System.Drawing.Size(105, 66)
        Me.Ex_Open_U_33.TabIndex = 51
        Me.Ex_Open_U_33.TabStop = False
        Me.Ex_Open_U_33.Tag = "33"
        Me.Label154.AutoSize = True
        Me.Label154.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label154.ForeColor = System.Drawing.Color.Black
        Me.Label154.Location = New System.Drawing.Point(86, 5)
        Me.Label154.Name = "Label154"
        Me.Label154.Size = New System.Drawing.Size(90, 14)
        Me.Label154.TabIndex = 21
        Me.Label154.Text = "Upper Open Tiles"
        Me.TabPage28.BackColor = System.Drawing.Color.White
        Me.TabPage28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage28.Controls.Add(Me.Label123)
        Me.TabPage28.Controls.Add(Me.Label94)
        Me.TabPage28.Controls.Add(Me.Ex_WindowCustom_U_33)
        Me.TabPage28.Controls.Add(Me.Ex_WindowCustom_U_22)
        Me.TabPage28.Controls.Add(Me.Label92)
        Me.TabPage28.Controls.Add(Me.Label93)
        Me.TabPage28.Controls.Add(Me.Ex_Window_U_33)
        Me.TabPage28.Controls.Add(Me.Ex_Window_U_22)
        Me.TabPage28.Controls.Add(Me.Label90)
        Me.TabPage28.Controls.Add(Me.Label91)
        Me.TabPage28.Controls.Add(Me.Label159)
        Me.TabPage28.Location = New System.Drawing.Point(4, 22)
        Me.TabPage28.Name = "TabPage28"
        Me.TabPage28.Size = New System.Drawing.Size(259, 284)
        Me.TabPage28.TabIndex = 2
        Me.TabPage28.Text = "Upper Window"
        Me.Label123.AutoSize = True
        Me.Label123.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label123.ForeColor = System.Drawing.Color.Black
        Me.Label123.Location = New System.Drawing.Point(152, 59)
        Me.Label123.Name = "Label123"
        Me.Label123.Size = New System.Drawing.Size(74, 14)
        Me.Label123.TabIndex = 60
        Me.Label123.Text = "Custom Glass"
        Me.Label94.AutoSize = True
        Me.Label94.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label94.ForeColor = System.Drawing.Color.Black
        Me.Label94.Location = New System.Drawing.Point(27, 59)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(82, 14)
        Me.Label94.TabIndex = 59
        Me.Label94.Text = "Standard Glass"
        Me.Ex_WindowCustom_U_33.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Ex_WindowCustom_U_33.Image = CType(resources.GetObject("Ex_WindowCustom_U_33.Image"), System.Drawing.Image)
        Me.Ex_WindowCustom_U_33.Location = New System.Drawing.Point(131, 187)
        Me.Ex_WindowCustom_U_33.Name = "Ex_WindowCustom_U_33"
        Me.Ex_WindowCustom_U_33.Size = New System.Drawing.Size(105, 66)
        Me.Ex_WindowCustom_U_33.TabIndex = 58
        Me.Ex_WindowCustom_U_33.TabStop = False
        Me.Ex_WindowCustom_U_33.Tag = "33"
        Me.Ex_WindowCustom_U_22.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Ex_WindowCustom_U_22.Image = CType(resources.GetObject("Ex_WindowCustom_U_22.Image"), System.Drawing.Image)
        Me.Ex_WindowCustom_U_22.Location = New System.Drawing.Point(131, 80)
        Me.Ex_WindowCustom_U_22.Name = "Ex_WindowCustom_U_22"
        Me.Ex_WindowCustom_U_22.Size = New System.Drawing.Size(105, 44)
        Me.Ex_WindowCustom_U_22.TabIndex = 57
        Me.Ex_WindowCustom_U_22.TabStop = False
        Me.Ex_WindowCustom_U_22.Tag = "22"
        Me.Label92.AutoSize = True
        Me.Label92.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label92.ForeColor = System.Drawing.Color.Black
        Me.Label92.Location = New System.Drawing.Point(156, 126)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(55, 14)
        Me.Label92.TabIndex = 55
        Me.Label92.Text = "22'' Upper"
        Me.Label93.AutoSize = True
        Me.Label93.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label93.ForeColor = System.Drawing.Color.Black
        Me.Label93.Location = New System.Drawing.Point(157, 255)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(53, 14)
        Me.Label93.TabIndex = 56
        Me.Label93.Text = "33' Upper"
        Me.Ex_Window_U_33.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Ex_Window_U_33.Image = CType(resources.GetObject("Ex_Window_U_33.Image"), System.Drawing.Image)
        Me.Ex_Window_U_33.Location = New System.Drawing.Point(12, 187)
        Me.Ex_Window_U_33.Name = "Ex_Window_U_33"
        Me.Ex_Window_U_33.Size = New System.Drawing.Size(105, 66)
        Me.Ex_Window_U_33.TabIndex = 54
        Me.Ex_Window_U_33.TabStop = False
        Me.Ex_Window_U_33.Tag = "33"
        Me.Ex_Window_U_22.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Ex_Window_U_22.Image = CType(resources.GetObject("Ex_Window_U_22.Image"), System.Drawing.Image)
        Me.Ex_Window_U_22.Location = New System.Drawing.Point(12, 80)
        Me.Ex_Window_U_22.Name = "Ex_Window_U_22"
        Me.Ex_Window_U_22.Size = New System.Drawing.Size(105, 44)
        Me.Ex_Window_U_22.TabIndex = 53
        Me.Ex_Window_U_22.TabStop = False
        Me.Ex_Window_U_22.Tag = "22"
        Me.Label90.AutoSize = True
        Me.Label90.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label90.ForeColor = System.Drawing.Color.Black
        Me.Label90.Location = New System.Drawing.Point(37, 126)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(55, 14)
        Me.Label90.TabIndex = 51
        Me.Label90.Text = "22'' Upper"
        Me.Label91.AutoSize = True
        Me.Label91.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label91.ForeColor = System.Drawing.Color.Black
        Me.Label91.Location = New System.Drawing.Point(38, 255)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(53, 14)
        Me.Label91.TabIndex = 52
        Me.Label91.Text = "33' Upper"
        Me.Label159.AutoSize = True
        Me.Label159.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label159.ForeColor = System.Drawing.Color.Black
        Me.Label159.Location = New System.Drawing.Point(79, 5)
        Me.Label159.Name = "Label159"
        Me.Label159.Size = New System.Drawing.Size(104, 14)
        Me.Label159.TabIndex = 24
        Me.Label159.Text = "Upper Window Tiles"
        Me.Tab_Page12.Controls.Add(Me.TabPage5)
        Me.Tab_Page12.Controls.Add(Me.TabPage4)
        Me.Tab_Page12.Controls.Add(Me.TabPage31)
        Me.Tab_Page12.Location = New System.Drawing.Point(370, 58)
        Me.Tab_Page12.Name = "Tab_Page12"
        Me.Tab_Page12.SelectedIndex = 0
        Me.Tab_Page12.Size = New System.Drawing.Size(267, 310)
        Me.Tab_Page12.TabIndex = 90
        Me.Tab_Page12.Tag = "12"
        Me.TabPage5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage5.Controls.Add(Me.TabControl1)
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage5.Size = New System.Drawing.Size(259, 284)
        Me.TabPage5.TabIndex = 0
        Me.TabPage5.Text = "Lower Power"
        Me.TabPage5.UseVisualStyleBackColor = True
        Me.TabControl1.Appearance = System.Windows.Forms.TabAppearance.FlatButtons
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage17)
        Me.TabControl1.Controls.Add(Me.TabPage42)
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.Padding = New System.Drawing.Point(13, 3)
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(258, 281)
        Me.TabControl1.TabIndex = 91
        Me.TabControl1.Tag = "12"
        Me.TabPage2.BackColor = System.Drawing.Color.White
        Me.TabPage2.Controls.Add(Me.Ex_FabricPowerData_L_30)
        Me.TabPage2.Controls.Add(Me.Ex_FabricPowerData_L_19)
        Me.TabPage2.Controls.Add(Me.Ex_FabricPowerData_L_11)
        Me.TabPage2.Controls.Add(Me.Label195)
        Me.TabPage2.Controls.Add(Me.Label196)
        Me.TabPage2.Controls.Add(Me.Label197)
        Me.TabPage2.Controls.Add(Me.Label198)
        Me.TabPage2.Location = New System.Drawing.Point(4, 25)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(250, 252)
        Me.TabPage2.TabIndex = 0
        Me.TabPage2.Text = "Fabric"
        Me.Ex_FabricPowerData_L_30.BackColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(209, Byte), Integer))
        Me.Ex_FabricPowerData_L_30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_FabricPowerData_L_30.Image = CType(resources.GetObject("Ex_FabricPowerData_L_30.Image"), System.Drawing.Image)
        Me.Ex_FabricPowerData_L_30.Location = New System.Drawing.Point(12, 173)
        Me.Ex_FabricPowerData_L_30.Name = "Ex_FabricPowerData_L_30"
        Me.Ex_FabricPowerData_L_30.Size = New System.Drawing.Size(105, 60)
        Me.Ex_FabricPowerData_L_30.TabIndex = 45
        Me.Ex_FabricPowerData_L_30.TabStop = False
        Me.Ex_FabricPowerData_L_30.Tag = "30"
        Me.Ex_FabricPowerData_L_19.BackColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(209, Byte), Integer))
        Me.Ex_FabricPowerData_L_19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_FabricPowerData_L_19.Image = CType(resources.GetObject("Ex_FabricPowerData_L_19.Image"), System.Drawing.Image)
        Me.Ex_FabricPowerData_L_19.Location = New System.Drawing.Point(12, 96)
        Me.Ex_FabricPowerData_L_19.Name = "Ex_FabricPowerData_L_19"
        Me.Ex_FabricPowerData_L_19.Size = New System.Drawing.Size(105, 38)
        Me.Ex_FabricPowerData_L_19.TabIndex = 44
        Me.Ex_FabricPowerData_L_19.TabStop = False
        Me.Ex_FabricPowerData_L_19.Tag = "19"
        Me.Ex_FabricPowerData_L_11.BackColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(209, Byte), Integer))
        Me.Ex_FabricPowerData_L_11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_FabricPowerData_L_11.Image = CType(resources.GetObject("Ex_FabricPowerData_L_11.Image"), System.Drawing.Image)
        Me.Ex_FabricPowerData_L_11.Location = New System.Drawing.Point(12, 35)
        Me.Ex_FabricPowerData_L_11.Name = "Ex_FabricPowerData_L_11"
        Me.Ex_FabricPowerData_L_11.Size = New System.Drawing.Size(105, 22)
        Me.Ex_FabricPowerData_L_11.TabIndex = 43
        Me.Ex_FabricPowerData_L_11.TabStop = False
        Me.Ex_FabricPowerData_L_11.Tag = "11"
        Me.Label195.AutoSize = True
        Me.Label195.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label195.ForeColor = System.Drawing.Color.Black
        Me.Label195.Location = New System.Drawing.Point(37, 138)
        Me.Label195.Name = "Label195"
        Me.Label195.Size = New System.Drawing.Size(54, 14)
        Me.Label195.TabIndex = 41
        Me.Label195.Text = "19' Fabric"
        Me.Label196.AutoSize = True
        Me.Label196.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label196.ForeColor = System.Drawing.Color.Black
        Me.Label196.Location = New System.Drawing.Point(36, 236)
        Me.Label196.Name = "Label196"
        Me.Label196.Size = New System.Drawing.Size(56, 14)
        Me.Label196.TabIndex = 42
        Me.Label196.Text = "30'' Fabric"
        Me.Label197.AutoSize = True
        Me.Label197.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label197.ForeColor = System.Drawing.Color.Black
        Me.Label197.Location = New System.Drawing.Point(37, 61)
        Me.Label197.Name = "Label197"
        Me.Label197.Size = New System.Drawing.Size(55, 14)
        Me.Label197.TabIndex = 40
        Me.Label197.Text = "11'' Fabric"
        Me.Label198.AutoSize = True
        Me.Label198.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label198.ForeColor = System.Drawing.Color.Black
        Me.Label198.Location = New System.Drawing.Point(47, 5)
        Me.Label198.Name = "Label198"
        Me.Label198.Size = New System.Drawing.Size(160, 14)
        Me.Label198.TabIndex = 27
        Me.Label198.Text = "Lower Power/Data, Fabric Tiles"
        Me.TabPage17.BackColor = System.Drawing.Color.White
        Me.TabPage17.Controls.Add(Me.Label200)
        Me.TabPage17.Controls.Add(Me.Ex_PaintedPowerData_L_30)
        Me.TabPage17.Controls.Add(Me.Ex_PaintedPowerData_L_19)
        Me.TabPage17.Controls.Add(Me.Label193)
        Me.TabPage17.Controls.Add(Me.Ex_PaintedPowerData_L_11)
        Me.TabPage17.Controls.Add(Me.Label171)
        Me.TabPage17.Controls.Add(Me.Label151)
        Me.TabPage17.Controls.Add(Me.Label162)
        Me.TabPage17.Location = New System.Drawing.Point(4, 25)
        Me.TabPage17.Name = "TabPage17"
        Me.TabPage17.Size = New System.Drawing.Size(250, 252)
        Me.TabPage17.TabIndex = 1
        Me.TabPage17.Text = "Painted"
        Me.Label200.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label200.AutoSize = True
        Me.Label200.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label200.ForeColor = System.Drawing.Color.Black
        Me.Label200.Location = New System.Drawing.Point(68, -49)
        Me.Label200.Name = "Label200"
        Me.Label200.Size = New System.Drawing.Size(121, 14)
        Me.Label200.TabIndex = 28
        Me.Label200.Text = "Upper Power/Data Tiles"
        Me.Ex_PaintedPowerData_L_30.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Ex_PaintedPowerData_L_30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_PaintedPowerData_L_30.Image = CType(resources.GetObject("Ex_PaintedPowerData_L_30.Image"), System.Drawing.Image)
        Me.Ex_PaintedPowerData_L_30.Location = New System.Drawing.Point(12, 173)
        Me.Ex_PaintedPowerData_L_30.Name = "Ex_PaintedPowerData_L_30"
        Me.Ex_PaintedPowerData_L_30.Size = New System.Drawing.Size(105, 60)
        Me.Ex_PaintedPowerData_L_30.TabIndex = 45
        Me.Ex_PaintedPowerData_L_30.TabStop = False
        Me.Ex_PaintedPowerData_L_30.Tag = "30"
        Me.Ex_PaintedPowerData_L_19.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Ex_PaintedPowerData_L_19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_PaintedPowerData_L_19.Image = CType(resources.GetObject("Ex_PaintedPowerData_L_19.Image"), System.Drawing.Image)
        Me.Ex_PaintedPowerData_L_19.Location = New System.Drawing.Point(12, 96)
        Me.Ex_PaintedPowerData_L_19.Name = "Ex_PaintedPowerData_L_19"
        Me.Ex_PaintedPowerData_L_19.Size = New System.Drawing.Size(105, 38)
        Me.Ex_PaintedPowerData_L_19.TabIndex = 44
        Me.Ex_PaintedPowerData_L_19.TabStop = False
        Me.Ex_PaintedPowerData_L_19.Tag = "19"
        Me.Label193.AutoSize = True
        Me.Label193.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label193.ForeColor = System.Drawing.Color.Black
        Me.Label193.Location = New System.Drawing.Point(42, 5)
        Me.Label193.Name = "Label193"
        Me.Label193.Size = New System.Drawing.Size(165, 14)
        Me.Label193.TabIndex = 27
        Me.Label193.Text = "Lower Power/Data, Painted Tiles"
        Me.Ex_PaintedPowerData_L_11.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Ex_PaintedPowerData_L_11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_PaintedPowerData_L_11.Image = CType(resources.GetObject("Ex_PaintedPowerData_L_11.Image"), System.Drawing.Image)
        Me.Ex_PaintedPowerData_L_11.Location = New System.Drawing.Point(12, 35)
        Me.Ex_PaintedPowerData_L_11.Name = "Ex_PaintedPowerData_L_11"
        Me.Ex_PaintedPowerData_L_11.Size = New System.Drawing.Size(105, 22)
        Me.Ex_PaintedPowerData_L_11.TabIndex = 43
        Me.Ex_PaintedPowerData_L_11.TabStop = False
        Me.Ex_PaintedPowerData_L_11.Tag = "11"
        Me.Label171.AutoSize = True
        Me.Label171.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label171.ForeColor = System.Drawing.Color.Black
        Me.Label171.Location = New System.Drawing.Point(34, 61)
        Me.Label171.Name = "Label171"
        Me.Label171.Size = New System.Drawing.Size(60, 14)
        Me.Label171.TabIndex = 40
        Me.Label171.Text = "11'' Painted"
        Me.Label151.AutoSize = True
        Me.Label151.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label151.ForeColor = System.Drawing.Color.Black
        Me.Label151.Location = New System.Drawing.Point(34, 138)
        Me.Label151.Name = "Label151"
        Me.Label151.Size = New System.Drawing.Size(61, 14)
        Me.Label151.TabIndex = 41
        Me.Label151.Text = "19'' Painted"
        Me.Label162.AutoSize = True
        Me.Label162.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label162.ForeColor = System.Drawing.Color.Black
        Me.Label162.Location = New System.Drawing.Point(34, 236)
        Me.Label162.Name = "Label162"
        Me.Label162.Size = New System.Drawing.Size(61, 14)
        Me.Label162.TabIndex = 42
        Me.Label162.Text = "30'' Painted"
        Me.TabPage42.BackColor = System.Drawing.Color.White
        Me.TabPage42.Controls.Add(Me.Ex_FabricRPowerData_L_30)
        Me.TabPage42.Controls.Add(Me.Ex_FabricRPowerData_L_19)
        Me.TabPage42.Controls.Add(Me.Ex_FabricRPowerData_L_11)
        Me.TabPage42.Controls.Add(Me.Label199)
        Me.TabPage42.Controls.Add(Me.Label201)
        Me.TabPage42.Controls.Add(Me.Label203)
        Me.TabPage42.Controls.Add(Me.Label202)
        Me.TabPage42.Location = New System.Drawing.Point(4, 25)
        Me.TabPage42.Name = "TabPage42"
        Me.TabPage42.Size = New System.Drawing.Size(250, 252)
        Me.TabPage42.TabIndex = 2
        Me.TabPage42.Text = "Fabric, Horizontal"
        Me.Ex_FabricRPowerData_L_30.BackColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(209, Byte), Integer))
        Me.Ex_FabricRPowerData_L_30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_FabricRPowerData_L_30.Image = CType(resources.GetObject("Ex_FabricRPowerData_L_30.Image"), System.Drawing.Image)
        Me.Ex_FabricRPowerData_L_30.Location = New System.Drawing.Point(12, 173)
        Me.Ex_FabricRPowerData_L_30.Name = "Ex_FabricRPowerData_L_30"
        Me.Ex_FabricRPowerData_L_30.Size = New System.Drawing.Size(105, 60)
        Me.Ex_FabricRPowerData_L_30.TabIndex = 51
        Me.Ex_FabricRPowerData_L_30.TabStop = False
        Me.Ex_FabricRPowerData_L_30.Tag = "30"
        Me.Ex_FabricRPowerData_L_19.BackColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(209, Byte), Integer))
        Me.Ex_FabricRPowerData_L_19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_FabricRPowerData_L_19.Image = CType(resources.GetObject("Ex_FabricRPowerData_L_19.Image"), System.Drawing.Image)
        Me.Ex_FabricRPowerData_L_19.Location = New System.Drawing.Point(12, 96)
        Me.Ex_FabricRPowerData_L_19.Name = "Ex_FabricRPowerData_L_19"
        Me.Ex_FabricRPowerData_L_19.Size = New System.Drawing.Size(105, 38)
        Me.Ex_FabricRPowerData_L_19.TabIndex = 50
        Me.Ex_FabricRPowerData_L_19.TabStop = False
        Me.Ex_FabricRPowerData_L_19.Tag = "19"
        Me.Ex_FabricRPowerData_L_11.BackColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(209, Byte), Integer))
        Me.Ex_FabricRPowerData_L_11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_FabricRPowerData_L_11.Image = CType(resources.GetObject("Ex_FabricRPowerData_L_11.Image"), System.Drawing.Image)
        Me.Ex_FabricRPowerData_L_11.Location = New System.Drawing.Point(12, 35)
        Me.Ex_FabricRPowerData_L_11.Name = "Ex_FabricRPowerData_L_11"
        Me.Ex_FabricRPowerData_L_11.Size = New System.Drawing.Size(105, 22)
        Me.Ex_FabricRPowerData_L_11.TabIndex = 49
        Me.Ex_FabricRPowerData_L_11.TabStop = False
        Me.Ex_FabricRPowerData_L_11.Tag = "11"
        Me.Label199.AutoSize = True
        Me.Label199.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label199.ForeColor = System.Drawing.Color.Black
        Me.Label199.Location = New System.Drawing.Point(28, 138)
        Me.Label199.Name = "Label199"
        Me.Label199.Size = New System.Drawing.Size(72, 14)
        Me.Label199.TabIndex = 47
        Me.Label199.Text = "19'' Fabric Hr."
        Me.Label201.AutoSize = True
        Me.Label201.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label201.ForeColor = System.Drawing.Color.Black
        Me.Label201.Location = New System.Drawing.Point(28, 236)
        Me.Label201.Name = "Label201"
        Me.Label201.Size = New System.Drawing.Size(72, 14)
        Me.Label201.TabIndex = 48
        Me.Label201.Text = "30'' Fabric Hr."
        Me.Label203.AutoSize = True
        Me.Label203.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label203.ForeColor = System.Drawing.Color.Black
        Me.Label203.Location = New System.Drawing.Point(29, 61)
        Me.Label203.Name = "Label203"
        Me.Label203.Size = New System.Drawing.Size(71, 14)
        Me.Label203.TabIndex = 46
        Me.Label203.Text = "11'' Fabric Hr."
        Me.Label202.AutoSize = True
        Me.Label202.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label202.ForeColor = System.Drawing.Color.Black
        Me.Label202.Location = New System.Drawing.Point(22, 5)
        Me.Label202.Name = "Label202"
        Me.Label202.Size = New System.Drawing.Size(205, 14)
        Me.Label202.TabIndex = 29
        Me.Label202.Text = "Lower Power/Data, Fabric Horizontal Tile"
        Me.TabPage4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage4.Controls.Add(Me.TabControl2)
        Me.TabPage4.Controls.Add(Me.Label192)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(259, 284)
        Me.TabPage4.TabIndex = 1
        Me.TabPage4.Text = "Upper Power"
        Me.TabPage4.UseVisualStyleBackColor = True
        Me.TabControl2.Appearance = System.Windows.Forms.TabAppearance.FlatButtons
        Me.TabControl2.Controls.Add(Me.TabPage6)
        Me.TabControl2.Controls.Add(Me.TabPage9)
        Me.TabControl2.Location = New System.Drawing.Point(0, 0)
        Me.TabControl2.Name = "TabControl2"
        Me.TabControl2.Padding = New System.Drawing.Point(13, 3)
        Me.TabControl2.SelectedIndex = 0
        Me.TabControl2.Size = New System.Drawing.Size(258, 281)
        Me.TabControl2.TabIndex = 92
        Me.TabControl2.Tag = "12"
        Me.TabPage6.BackColor = System.Drawing.Color.White
        Me.TabPage6.Controls.Add(Me.Label174)
        Me.TabPage6.Controls.Add(Me.Ex_FabricPowerData_U_11)
        Me.TabPage6.Controls.Add(Me.Label150)
        Me.TabPage6.Location = New System.Drawing.Point(4, 25)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage6.Size = New System.Drawing.Size(250, 252)
        Me.TabPage6.TabIndex = 0
        Me.TabPage6.Text = "Fabric"
        Me.Label174.AutoSize = True
        Me.Label174.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label174.ForeColor = System.Drawing.Color.Black
        Me.Label174.Location = New System.Drawing.Point(47, 5)
        Me.Label174.Name = "Label174"
        Me.Label174.Size = New System.Drawing.Size(157, 14)
        Me.Label174.TabIndex = 27
        Me.Label174.Text = "Upper Power/Data, Fabric Tiles"
        Me.Ex_FabricPowerData_U_11.BackColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(209, Byte), Integer))
        Me.Ex_FabricPowerData_U_11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_FabricPowerData_U_11.Image = CType(resources.GetObject("Ex_FabricPowerData_U_11.Image"), System.Drawing.Image)
        Me.Ex_FabricPowerData_U_11.Location = New System.Drawing.Point(12, 35)
        Me.Ex_FabricPowerData_U_11.Name = "Ex_FabricPowerData_U_11"
        Me.Ex_FabricPowerData_U_11.Size = New System.Drawing.Size(105, 22)
        Me.Ex_FabricPowerData_U_11.TabIndex = 48
        Me.Ex_FabricPowerData_U_11.TabStop = False
        Me.Ex_FabricPowerData_U_11.Tag = "11"
        Me.Label150.AutoSize = True
        Me.Label150.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label150.ForeColor = System.Drawing.Color.Black
        Me.Label150.Location = New System.Drawing.Point(37, 61)
        Me.Label150.Name = "Label150"
        Me.Label150.Size = New System.Drawing.Size(55, 14)
        Me.Label150.TabIndex = 47
        Me.Label150.Text = "11'' Fabric"
        Me.TabPage9.BackColor = System.Drawing.Color.White
        Me.TabPage9.Controls.Add(Me.Label219)
        Me.TabPage9.Controls.Add(Me.Ex_FabricRPowerData_U_11)
        Me.TabPage9.Controls.Add(Me.Label204)
        Me.TabPage9.Location = New System.Drawing.Point(4, 25)
        Me.TabPage9.Name = "TabPage9"
        Me.TabPage9.Size = New System.Drawing.Size(250, 252)
        Me.TabPage9.TabIndex = 2
        Me.TabPage9.Text = "Fabric, Horizontal"
        Me.Label219.AutoSize = True
        Me.Label219.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label219.ForeColor = System.Drawing.Color.Black
        Me.Label219.Location = New System.Drawing.Point(24, 5)
        Me.Label219.Name = "Label219"
        Me.Label219.Size = New System.Drawing.Size(202, 14)
        Me.Label219.TabIndex = 29
        Me.Label219.Text = "Upper Power/Data, Fabric Horizontal Tile"
        Me.Ex_FabricRPowerData_U_11.BackColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(209, Byte), Integer))
        Me.Ex_FabricRPowerData_U_11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_FabricRPowerData_U_11.Image = CType(resources.GetObject("Ex_FabricRPowerData_U_11.Image"), System.Drawing.Image)
        Me.Ex_FabricRPowerData_U_11.Location = New System.Drawing.Point(12, 35)
        Me.Ex_FabricRPowerData_U_11.Name = "Ex_FabricRPowerData_U_11"
        Me.Ex_FabricRPowerData_U_11.Size = New System.Drawing.Size(105, 22)
        Me.Ex_FabricRPowerData_U_11.TabIndex = 50
        Me.Ex_FabricRPowerData_U_11.TabStop = False
        Me.Ex_FabricRPowerData_U_11.Tag = "11"
        Me.Label204.AutoSize = True
        Me.Label204.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label204.ForeColor = System.Drawing.Color.Black
        Me.Label204.Location = New System.Drawing.Point(29, 61)
        Me.Label204.Name = "Label204"
        Me.Label204.Size = New System.Drawing.Size(71, 14)
        Me.Label204.TabIndex = 49
        Me.Label204.Text = "11'' Fabric Hr."
        Me.Label192.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label192.AutoSize = True
        Me.Label192.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label192.ForeColor = System.Drawing.Color.Black
        Me.Label192.Location = New System.Drawing.Point(68, -19)
        Me.Label192.Name = "Label192"
        Me.Label192.Size = New System.Drawing.Size(121, 14)
        Me.Label192.TabIndex = 28
        Me.Label192.Text = "Upper Power/Data Tiles"
        Me.TabPage31.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage31.Controls.Add(Me.TabControl3)
        Me.TabPage31.Location = New System.Drawing.Point(4, 22)
        Me.TabPage31.Name = "TabPage31"
        Me.TabPage31.Size = New System.Drawing.Size(259, 284)
        Me.TabPage31.TabIndex = 2
        Me.TabPage31.Text = "Low Credenza Height"
        Me.TabPage31.UseVisualStyleBackColor = True
        Me.TabControl3.Appearance = System.Windows.Forms.TabAppearance.FlatButtons
        Me.TabControl3.Controls.Add(Me.TabPage7)
        Me.TabControl3.Controls.Add(Me.TabPage32)
        Me.TabControl3.Controls.Add(Me.TabPage43)
        Me.TabControl3.Location = New System.Drawing.Point(-1, 1)
        Me.TabControl3.Name = "TabControl3"
        Me.TabControl3.Padding = New System.Drawing.Point(13, 3)
        Me.TabControl3.SelectedIndex = 0
        Me.TabControl3.Size = New System.Drawing.Size(258, 281)
        Me.TabControl3.TabIndex = 92
        Me.TabControl3.Tag = "12"
        Me.TabPage7.BackColor = System.Drawing.Color.White
        Me.TabPage7.Controls.Add(Me.Label168)
        Me.TabPage7.Controls.Add(Me.Label172)
        Me.TabPage7.Controls.Add(Me.Ex_FabricPowerData_Credenza_L_30)
        Me.TabPage7.Location = New System.Drawing.Point(4, 25)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage7.Size = New System.Drawing.Size(250, 252)
        Me.TabPage7.TabIndex = 0
        Me.TabPage7.Text = "Fabric"
        Me.Label168.AutoSize = True
        Me.Label168.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label168.ForeColor = System.Drawing.Color.Black
        Me.Label168.Location = New System.Drawing.Point(11, 5)
        Me.Label168.Name = "Label168"
        Me.Label168.Size = New System.Drawing.Size(229, 14)
        Me.Label168.TabIndex = 42
        Me.Label168.Text = "Lower Power/Data Tile, Low Credenza Height"
        Me.Label172.AutoSize = True
        Me.Label172.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label172.ForeColor = System.Drawing.Color.Black
        Me.Label172.Location = New System.Drawing.Point(36, 98)
        Me.Label172.Name = "Label172"
        Me.Label172.Size = New System.Drawing.Size(56, 14)
        Me.Label172.TabIndex = 40
        Me.Label172.Text = "30'' Fabric"
        Me.Ex_FabricPowerData_Credenza_L_30.BackColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(209, Byte), Integer))
        Me.Ex_FabricPowerData_Credenza_L_30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_FabricPowerData_Credenza_L_30.Image = CType(resources.GetObject("Ex_FabricPowerData_Credenza_L_30.Image"), System.Drawing.Image)
        Me.Ex_FabricPowerData_Credenza_L_30.Location = New System.Drawing.Point(12, 35)
        Me.Ex_FabricPowerData_Credenza_L_30.Name = "Ex_FabricPowerData_Credenza_L_30"
        Me.Ex_FabricPowerData_Credenza_L_30.Size = New System.Drawing.Size(105, 60)
        Me.Ex_FabricPowerData_Credenza_L_30.TabIndex = 41
        Me.Ex_FabricPowerData_Credenza_L_30.TabStop = False
        Me.Ex_FabricPowerData_Credenza_L_30.Tag = "30"
        Me.TabPage32.BackColor = System.Drawing.Color.White
        Me.TabPage32.Controls.Add(Me.Ex_PaintedPowerData_Credenza_L_30)
        Me.TabPage32.Controls.Add(Me.Label207)
        Me.TabPage32.Controls.Add(Me.Label206)
        Me.TabPage32.Controls.Add(Me.Label194)
        Me.TabPage32.Location = New System.Drawing.Point(4, 25)
        Me.TabPage32.Name = "TabPage32"
        Me.TabPage32.Size = New System.Drawing.Size(250, 252)
        Me.TabPage32.TabIndex = 1
        Me.TabPage32.Text = "Painted"
        Me.Ex_PaintedPowerData_Credenza_L_30.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Ex_PaintedPowerData_Credenza_L_30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_PaintedPowerData_Credenza_L_30.Image = CType(resources.GetObject("Ex_PaintedPowerData_Credenza_L_30.Image"), System.Drawing.Image)
        Me.Ex_PaintedPowerData_Credenza_L_30.Location = New System.Drawing.Point(12, 35)
        Me.Ex_PaintedPowerData_Credenza_L_30.Name = "Ex_PaintedPowerData_Credenza_L_30"
        Me.Ex_PaintedPowerData_Credenza_L_30.Size = New System.Drawing.Size(105, 60)
        Me.Ex_PaintedPowerData_Credenza_L_30.TabIndex = 45
        Me.Ex_PaintedPowerData_Credenza_L_30.TabStop = False
        Me.Ex_PaintedPowerData_Credenza_L_30.Tag = "30"
        Me.Label207.AutoSize = True
        Me.Label207.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label207.ForeColor = System.Drawing.Color.Black
        Me.Label207.Location = New System.Drawing.Point(34, 98)
        Me.Label207.Name = "Label207"
        Me.Label207.Size = New System.Drawing.Size(61, 14)
        Me.Label207.TabIndex = 44
        Me.Label207.Text = "30'' Painted"
        Me.Label206.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label206.AutoSize = True
        Me.Label206.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label206.ForeColor = System.Drawing.Color.Black
        Me.Label206.Location = New System.Drawing.Point(68, -49)
        Me.Label206.Name = "Label206"
        Me.Label206.Size = New System.Drawing.Size(121, 14)
        Me.Label206.TabIndex = 28
        Me.Label206.Text = "Upper Power/Data Tiles"
        Me.Label194.AutoSize = True
        Me.Label194.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label194.ForeColor = System.Drawing.Color.Black
        Me.Label194.Location = New System.Drawing.Point(11, 5)
        Me.Label194.Name = "Label194"
        Me.Label194.Size = New System.Drawing.Size(229, 14)
        Me.Label194.TabIndex = 29
        Me.Label194.Text = "Lower Power/Data Tile, Low Credenza Height"
        Me.TabPage43.BackColor = System.Drawing.Color.White
        Me.TabPage43.Controls.Add(Me.Label169)
        Me.TabPage43.Controls.Add(Me.Ex_FabricHrPowerData_Credenza_L_30)
        Me.TabPage43.Controls.Add(Me.Label205)
        Me.TabPage43.Location = New System.Drawing.Point(4, 25)
        Me.TabPage43.Name = "TabPage43"
        Me.TabPage43.Size = New System.Drawing.Size(250, 252)
        Me.TabPage43.TabIndex = 2
        Me.TabPage43.Text = "Fabric, Horizontal"
        Me.Label169.AutoSize = True
        Me.Label169.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label169.ForeColor = System.Drawing.Color.Black
        Me.Label169.Location = New System.Drawing.Point(11, 5)
        Me.Label169.Name = "Label169"
        Me.Label169.Size = New System.Drawing.Size(229, 14)
        Me.Label169.TabIndex = 44
        Me.Label169.Text = "Lower Power/Data Tile, Low Credenza Height"
        Me.Ex_FabricHrPowerData_Credenza_L_30.BackColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(209, Byte), Integer))
        Me.Ex_FabricHrPowerData_Credenza_L_30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_FabricHrPowerData_Credenza_L_30.Image = CType(resources.GetObject("Ex_FabricHrPowerData_Credenza_L_30.Image"), System.Drawing.Image)
        Me.Ex_FabricHrPowerData_Credenza_L_30.Location = New System.Drawing.Point(12, 35)
        Me.Ex_FabricHrPowerData_Credenza_L_30.Name = "Ex_FabricHrPowerData_Credenza_L_30"
        Me.Ex_FabricHrPowerData_Credenza_L_30.Size = New System.Drawing.Size(105, 60)
        Me.Ex_FabricHrPowerData_Credenza_L_30.TabIndex = 43
        Me.Ex_FabricHrPowerData_Credenza_L_30.TabStop = False
        Me.Ex_FabricHrPowerData_Credenza_L_30.Tag = "30"
        Me.Label205.AutoSize = True
        Me.Label205.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label205.ForeColor = System.Drawing.Color.Black
        Me.Label205.Location = New System.Drawing.Point(28, 98)
        Me.Label205.Name = "Label205"
        Me.Label205.Size = New System.Drawing.Size(72, 14)
        Me.Label205.TabIndex = 42
        Me.Label205.Text = "30'' Fabric Hr."
        Me.TabG_11.Appearance = System.Windows.Forms.Appearance.Button
        Me.TabG_11.BackgroundImage = CType(resources.GetObject("TabG_11.BackgroundImage"), System.Drawing.Image)
        Me.TabG_11.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabG_11.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TabG_11.FlatAppearance.BorderColor = System.Drawing.Color.Fuchsia
        Me.TabG_11.FlatAppearance.BorderSize = 2
        Me.TabG_11.Location = New System.Drawing.Point(520, 28)
        Me.TabG_11.Name = "TabG_11"
        Me.TabG_11.Size = New System.Drawing.Size(50, 28)
        Me.TabG_11.TabIndex = 45
        Me.TabG_11.Tag = "11"
        Me.ToolTip.SetToolTip(Me.TabG_11, "Open/Window Tile")
        Me.TabG_11.UseVisualStyleBackColor = True
        Me.Tab_Page13.Controls.Add(Me.TabPage34)
        Me.Tab_Page13.Controls.Add(Me.TabPage38)
        Me.Tab_Page13.Controls.Add(Me.TabPage39)
        Me.Tab_Page13.Location = New System.Drawing.Point(370, 58)
        Me.Tab_Page13.Name = "Tab_Page13"
        Me.Tab_Page13.Padding = New System.Drawing.Point(19, 3)

    End Sub

End Class
