Partial Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
    Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPanelBuilder))
        Me.TabPage21.TabIndex = 3
        Me.TabPage21.Text = "Upper"
        Me.Ex_Laminate_U_33.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Ex_Laminate_U_33.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Laminate_U_33.Image = CType(resources.GetObject("Ex_Laminate_U_33.Image"), System.Drawing.Image)
        Me.Ex_Laminate_U_33.Location = New System.Drawing.Point(131, 177)
        Me.Ex_Laminate_U_33.Name = "Ex_Laminate_U_33"
        Me.Ex_Laminate_U_33.Size = New System.Drawing.Size(105, 66)
        Me.Ex_Laminate_U_33.TabIndex = 60
        Me.Ex_Laminate_U_33.TabStop = False
        Me.Ex_Laminate_U_33.Tag = "33"
        Me.Ex_Laminate_U_22.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Ex_Laminate_U_22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Laminate_U_22.Image = CType(resources.GetObject("Ex_Laminate_U_22.Image"), System.Drawing.Image)
        Me.Ex_Laminate_U_22.Location = New System.Drawing.Point(131, 35)
        Me.Ex_Laminate_U_22.Name = "Ex_Laminate_U_22"
        Me.Ex_Laminate_U_22.Size = New System.Drawing.Size(105, 44)
        Me.Ex_Laminate_U_22.TabIndex = 59
        Me.Ex_Laminate_U_22.TabStop = False
        Me.Ex_Laminate_U_22.Tag = "22"
        Me.Ex_Laminate_U_18.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Ex_Laminate_U_18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Laminate_U_18.Image = CType(resources.GetObject("Ex_Laminate_U_18.Image"), System.Drawing.Image)
        Me.Ex_Laminate_U_18.Location = New System.Drawing.Point(12, 207)
        Me.Ex_Laminate_U_18.Name = "Ex_Laminate_U_18"
        Me.Ex_Laminate_U_18.Size = New System.Drawing.Size(105, 36)
        Me.Ex_Laminate_U_18.TabIndex = 58
        Me.Ex_Laminate_U_18.TabStop = False
        Me.Ex_Laminate_U_18.Tag = "18"
        Me.Label130.AutoSize = True
        Me.Label130.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label130.ForeColor = System.Drawing.Color.Black
        Me.Label130.Location = New System.Drawing.Point(38, 142)
        Me.Label130.Name = "Label130"
        Me.Label130.Size = New System.Drawing.Size(52, 14)
        Me.Label130.TabIndex = 52
        Me.Label130.Text = "11' Upper"
        Me.Ex_Laminate_U_7.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Ex_Laminate_U_7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Laminate_U_7.Image = CType(resources.GetObject("Ex_Laminate_U_7.Image"), System.Drawing.Image)
        Me.Ex_Laminate_U_7.Location = New System.Drawing.Point(12, 35)
        Me.Ex_Laminate_U_7.Name = "Ex_Laminate_U_7"
        Me.Ex_Laminate_U_7.Size = New System.Drawing.Size(105, 14)
        Me.Ex_Laminate_U_7.TabIndex = 57
        Me.Ex_Laminate_U_7.TabStop = False
        Me.Ex_Laminate_U_7.Tag = "7"
        Me.Label132.AutoSize = True
        Me.Label132.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label132.ForeColor = System.Drawing.Color.Black
        Me.Label132.Location = New System.Drawing.Point(40, 52)
        Me.Label132.Name = "Label132"
        Me.Label132.Size = New System.Drawing.Size(49, 14)
        Me.Label132.TabIndex = 51
        Me.Label132.Text = "7'' Upper"
        Me.Ex_Laminate_U_11.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Ex_Laminate_U_11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Laminate_U_11.Image = CType(resources.GetObject("Ex_Laminate_U_11.Image"), System.Drawing.Image)
        Me.Ex_Laminate_U_11.Location = New System.Drawing.Point(12, 117)
        Me.Ex_Laminate_U_11.Name = "Ex_Laminate_U_11"
        Me.Ex_Laminate_U_11.Size = New System.Drawing.Size(105, 22)
        Me.Ex_Laminate_U_11.TabIndex = 56
        Me.Ex_Laminate_U_11.TabStop = False
        Me.Ex_Laminate_U_11.Tag = "11"
        Me.Label133.AutoSize = True
        Me.Label133.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label133.ForeColor = System.Drawing.Color.Black
        Me.Label133.Location = New System.Drawing.Point(37, 245)
        Me.Label133.Name = "Label133"
        Me.Label133.Size = New System.Drawing.Size(55, 14)
        Me.Label133.TabIndex = 53
        Me.Label133.Text = "18'' Upper"
        Me.Label134.AutoSize = True
        Me.Label134.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label134.ForeColor = System.Drawing.Color.Black
        Me.Label134.Location = New System.Drawing.Point(156, 81)
        Me.Label134.Name = "Label134"
        Me.Label134.Size = New System.Drawing.Size(55, 14)
        Me.Label134.TabIndex = 54
        Me.Label134.Text = "22'' Upper"
        Me.Label135.AutoSize = True
        Me.Label135.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label135.ForeColor = System.Drawing.Color.Black
        Me.Label135.Location = New System.Drawing.Point(157, 245)
        Me.Label135.Name = "Label135"
        Me.Label135.Size = New System.Drawing.Size(53, 14)
        Me.Label135.TabIndex = 55
        Me.Label135.Text = "33' Upper"
        Me.Label131.AutoSize = True
        Me.Label131.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label131.ForeColor = System.Drawing.Color.Black
        Me.Label131.Location = New System.Drawing.Point(75, 5)
        Me.Label131.Name = "Label131"
        Me.Label131.Size = New System.Drawing.Size(107, 14)
        Me.Label131.TabIndex = 19
        Me.Label131.Text = "Upper Laminate Tiles"
        Me.Tab_Page6.Controls.Add(Me.TabPage48)
        Me.Tab_Page6.Controls.Add(Me.TabPage49)
        Me.Tab_Page6.Location = New System.Drawing.Point(370, 58)
        Me.Tab_Page6.Name = "Tab_Page6"
        Me.Tab_Page6.Padding = New System.Drawing.Point(24, 3)
        Me.Tab_Page6.SelectedIndex = 0
        Me.Tab_Page6.Size = New System.Drawing.Size(267, 310)
        Me.Tab_Page6.TabIndex = 226
        Me.Tab_Page6.Tag = "6"
        Me.TabPage48.BackColor = System.Drawing.Color.White
        Me.TabPage48.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage48.Controls.Add(Me.Label211)
        Me.TabPage48.Controls.Add(Me.Label16)
        Me.TabPage48.Controls.Add(Me.lblUpScreenNumber1)
        Me.TabPage48.Controls.Add(Me.Label23)
        Me.TabPage48.Controls.Add(Me.Label22)
        Me.TabPage48.Controls.Add(Me.Label17)
        Me.TabPage48.Controls.Add(Me.Ex_UPScreen1)
        Me.TabPage48.Location = New System.Drawing.Point(4, 22)
        Me.TabPage48.Name = "TabPage48"
        Me.TabPage48.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage48.Size = New System.Drawing.Size(259, 284)
        Me.TabPage48.TabIndex = 1
        Me.TabPage48.Text = "Upmount Screen"
        Me.Label211.AutoSize = True
        Me.Label211.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label211.ForeColor = System.Drawing.Color.Black
        Me.Label211.Location = New System.Drawing.Point(67, 5)
        Me.Label211.Name = "Label211"
        Me.Label211.Size = New System.Drawing.Size(122, 14)
        Me.Label211.TabIndex = 26
        Me.Label211.Text = "Upmount Screen, FT113"
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Location = New System.Drawing.Point(184, 45)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(31, 13)
        Me.Label16.TabIndex = 33
        Me.Label16.Text = "Total"
        Me.lblUpScreenNumber1.AutoSize = True
        Me.lblUpScreenNumber1.BackColor = System.Drawing.Color.Transparent
        Me.lblUpScreenNumber1.ForeColor = System.Drawing.Color.Fuchsia
        Me.lblUpScreenNumber1.Location = New System.Drawing.Point(194, 83)
        Me.lblUpScreenNumber1.Name = "lblUpScreenNumber1"
        Me.lblUpScreenNumber1.Size = New System.Drawing.Size(13, 13)
        Me.lblUpScreenNumber1.TabIndex = 28
        Me.lblUpScreenNumber1.Tag = "8"
        Me.lblUpScreenNumber1.Text = "0"
        Me.Label23.AutoSize = True
        Me.Label23.BackColor = System.Drawing.Color.Transparent
        Me.Label23.Location = New System.Drawing.Point(42, 45)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(38, 13)
        Me.Label23.TabIndex = 31
        Me.Label23.Text = "Height"
        Me.Label22.AutoSize = True
        Me.Label22.BackColor = System.Drawing.Color.Transparent
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(42, 83)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(35, 13)
        Me.Label22.TabIndex = 29
        Me.Label22.Text = "11"" H"
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Location = New System.Drawing.Point(120, 45)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(36, 13)
        Me.Label17.TabIndex = 32
        Me.Label17.Text = "Frame"
        Me.Ex_UPScreen1.BackColor = System.Drawing.Color.Transparent
        Me.Ex_UPScreen1.Image = My.Resources.Resources.UpScreen11
        Me.Ex_UPScreen1.Location = New System.Drawing.Point(120, 83)
        Me.Ex_UPScreen1.Name = "Ex_UPScreen1"
        Me.Ex_UPScreen1.Size = New System.Drawing.Size(32, 11)
        Me.Ex_UPScreen1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_UPScreen1.TabIndex = 30
        Me.Ex_UPScreen1.TabStop = False
        Me.Ex_UPScreen1.Tag = "8"
        Me.TabPage49.BackColor = System.Drawing.Color.White
        Me.TabPage49.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage49.Controls.Add(Me.Label44)
        Me.TabPage49.Controls.Add(Me.Label213)
        Me.TabPage49.Controls.Add(Me.Ex_TopScreen1)
        Me.TabPage49.Controls.Add(Me.lblTopScreenNumber0)
        Me.TabPage49.Controls.Add(Me.lblTopScreenNumber1)
        Me.TabPage49.Controls.Add(Me.Ex_TopScreen2)
        Me.TabPage49.Controls.Add(Me.Label32)
        Me.TabPage49.Controls.Add(Me.Label25)
        Me.TabPage49.Controls.Add(Me.Label38)
        Me.TabPage49.Controls.Add(Me.Ex_TopScreen0)
        Me.TabPage49.Controls.Add(Me.Label31)
        Me.TabPage49.Controls.Add(Me.Label30)
        Me.TabPage49.Controls.Add(Me.lblTopScreenNumber2)
        Me.TabPage49.Location = New System.Drawing.Point(4, 22)
        Me.TabPage49.Name = "TabPage49"
        Me.TabPage49.Size = New System.Drawing.Size(259, 284)
        Me.TabPage49.TabIndex = 2
        Me.TabPage49.Text = "Frame Top Screen"
        Me.Label44.AutoSize = True
        Me.Label44.BackColor = System.Drawing.Color.Transparent
        Me.Label44.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.Location = New System.Drawing.Point(42, 83)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(35, 13)
        Me.Label44.TabIndex = 47
        Me.Label44.Text = "07"" H"
        Me.Label213.AutoSize = True
        Me.Label213.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label213.ForeColor = System.Drawing.Color.Black
        Me.Label213.Location = New System.Drawing.Point(63, 5)
        Me.Label213.Name = "Label213"
        Me.Label213.Size = New System.Drawing.Size(130, 14)
        Me.Label213.TabIndex = 26
        Me.Label213.Text = "Frame Top Screen, FT114"
        Me.Ex_TopScreen1.BackColor = System.Drawing.Color.Transparent
        Me.Ex_TopScreen1.Image = My.Resources.Resources.TopScree11
        Me.Ex_TopScreen1.Location = New System.Drawing.Point(121, 150)
        Me.Ex_TopScreen1.Name = "Ex_TopScreen1"
        Me.Ex_TopScreen1.Size = New System.Drawing.Size(32, 11)
        Me.Ex_TopScreen1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_TopScreen1.TabIndex = 41
        Me.Ex_TopScreen1.TabStop = False
        Me.Ex_TopScreen1.Tag = "6"
        Me.lblTopScreenNumber0.AutoSize = True
        Me.lblTopScreenNumber0.BackColor = System.Drawing.Color.Transparent
        Me.lblTopScreenNumber0.ForeColor = System.Drawing.Color.Fuchsia
        Me.lblTopScreenNumber0.Location = New System.Drawing.Point(194, 83)
        Me.lblTopScreenNumber0.Name = "lblTopScreenNumber0"
        Me.lblTopScreenNumber0.Size = New System.Drawing.Size(13, 13)
        Me.lblTopScreenNumber0.TabIndex = 46
        Me.lblTopScreenNumber0.Tag = "5"
        Me.lblTopScreenNumber0.Text = "0"
        Me.lblTopScreenNumber1.AutoSize = True
        Me.lblTopScreenNumber1.BackColor = System.Drawing.Color.Transparent
        Me.lblTopScreenNumber1.ForeColor = System.Drawing.Color.Fuchsia
        Me.lblTopScreenNumber1.Location = New System.Drawing.Point(193, 150)
        Me.lblTopScreenNumber1.Name = "lblTopScreenNumber1"
        Me.lblTopScreenNumber1.Size = New System.Drawing.Size(13, 13)
        Me.lblTopScreenNumber1.TabIndex = 37
        Me.lblTopScreenNumber1.Tag = "6"
        Me.lblTopScreenNumber1.Text = "0"
        Me.Ex_TopScreen2.BackColor = System.Drawing.Color.Transparent
        Me.Ex_TopScreen2.Image = My.Resources.Resources.TopScree15
        Me.Ex_TopScreen2.Location = New System.Drawing.Point(122, 223)
        Me.Ex_TopScreen2.Name = "Ex_TopScreen2"
        Me.Ex_TopScreen2.Size = New System.Drawing.Size(32, 15)
        Me.Ex_TopScreen2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_TopScreen2.TabIndex = 42
        Me.Ex_TopScreen2.TabStop = False
        Me.Ex_TopScreen2.Tag = "7"
        Me.Label32.AutoSize = True
        Me.Label32.BackColor = System.Drawing.Color.Transparent
        Me.Label32.Location = New System.Drawing.Point(42, 45)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(38, 13)
        Me.Label32.TabIndex = 43
        Me.Label32.Text = "Height"
        Me.Label25.AutoSize = True
        Me.Label25.BackColor = System.Drawing.Color.Transparent
        Me.Label25.Location = New System.Drawing.Point(184, 45)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(31, 13)
        Me.Label25.TabIndex = 45
        Me.Label25.Text = "Total"
        Me.Label38.AutoSize = True
        Me.Label38.BackColor = System.Drawing.Color.Transparent
        Me.Label38.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.Location = New System.Drawing.Point(42, 223)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(34, 13)
        Me.Label38.TabIndex = 40
        Me.Label38.Text = "15'' H"
        Me.Ex_TopScreen0.BackColor = System.Drawing.Color.Transparent
        Me.Ex_TopScreen0.Image = My.Resources.Resources.TopScree7
        Me.Ex_TopScreen0.Location = New System.Drawing.Point(122, 83)
        Me.Ex_TopScreen0.Name = "Ex_TopScreen0"
        Me.Ex_TopScreen0.Size = New System.Drawing.Size(32, 7)
        Me.Ex_TopScreen0.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_TopScreen0.TabIndex = 48
        Me.Ex_TopScreen0.TabStop = False
        Me.Ex_TopScreen0.Tag = "5"
        Me.Label31.AutoSize = True
        Me.Label31.BackColor = System.Drawing.Color.Transparent
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(42, 150)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(35, 13)
        Me.Label31.TabIndex = 39
        Me.Label31.Text = "11"" H"
        Me.Label30.AutoSize = True
        Me.Label30.BackColor = System.Drawing.Color.Transparent
        Me.Label30.Location = New System.Drawing.Point(120, 45)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(36, 13)
        Me.Label30.TabIndex = 44
        Me.Label30.Text = "Frame"
        Me.lblTopScreenNumber2.AutoSize = True
        Me.lblTopScreenNumber2.BackColor = System.Drawing.Color.Transparent
        Me.lblTopScreenNumber2.ForeColor = System.Drawing.Color.Fuchsia
        Me.lblTopScreenNumber2.Location = New System.Drawing.Point(194, 223)
        Me.lblTopScreenNumber2.Name = "lblTopScreenNumber2"
        Me.lblTopScreenNumber2.Size = New System.Drawing.Size(13, 13)
        Me.lblTopScreenNumber2.TabIndex = 38
        Me.lblTopScreenNumber2.Tag = "7"
        Me.lblTopScreenNumber2.Text = "0"
        Me.Tab_Page15.Controls.Add(Me.TabPage40)
        Me.Tab_Page15.Controls.Add(Me.TabPage44)
        Me.Tab_Page15.Location = New System.Drawing.Point(370, 58)
        Me.Tab_Page15.Name = "Tab_Page15"
        Me.Tab_Page15.Padding = New System.Drawing.Point(26, 3)
        Me.Tab_Page15.SelectedIndex = 0
        Me.Tab_Page15.Size = New System.Drawing.Size(267, 310)
        Me.Tab_Page15.TabIndex = 105
        Me.Tab_Page15.TabStop = False
        Me.Tab_Page15.Tag = "15"
        Me.TabPage40.BackColor = System.Drawing.Color.White
        Me.TabPage40.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage40.Controls.Add(Me.Label156)
        Me.TabPage40.Controls.Add(Me.Label7)
        Me.TabPage40.Controls.Add(Me.Label3)
        Me.TabPage40.Controls.Add(Me.Ex_StackingFrame_2)
        Me.TabPage40.Controls.Add(Me.Label4)
        Me.TabPage40.Controls.Add(Me.Ex_StackingFrame_1)
        Me.TabPage40.Controls.Add(Me.lblStackingFrameNumber2)
        Me.TabPage40.Controls.Add(Me.lblStackingFrameNumber1)
        Me.TabPage40.Controls.Add(Me.Label5)
        Me.TabPage40.Controls.Add(Me.Label6)
        Me.TabPage40.Location = New System.Drawing.Point(4, 22)
        Me.TabPage40.Name = "TabPage40"
        Me.TabPage40.Size = New System.Drawing.Size(259, 284)
        Me.TabPage40.TabIndex = 1
        Me.TabPage40.Text = "Stacking Frame"
        Me.Label156.AutoSize = True
        Me.Label156.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label156.ForeColor = System.Drawing.Color.Black
        Me.Label156.Location = New System.Drawing.Point(71, 5)
        Me.Label156.Name = "Label156"
        Me.Label156.Size = New System.Drawing.Size(115, 14)
        Me.Label156.TabIndex = 28
        Me.Label156.Text = "Stacking Frame, FT111"
        Me.ToolTip.SetToolTip(Me.Label156, "7")
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Location = New System.Drawing.Point(184, 45)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(31, 13)
        Me.Label7.TabIndex = 27
        Me.Label7.Text = "Total"
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Location = New System.Drawing.Point(42, 45)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(38, 13)
        Me.Label3.TabIndex = 25
        Me.Label3.Text = "Height"
        Me.Ex_StackingFrame_2.BackColor = System.Drawing.Color.Transparent
        Me.Ex_StackingFrame_2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Ex_StackingFrame_2.Image = My.Resources.Resources.StackingFrame22
        Me.Ex_StackingFrame_2.Location = New System.Drawing.Point(122, 150)
        Me.Ex_StackingFrame_2.Name = "Ex_StackingFrame_2"
        Me.Ex_StackingFrame_2.Size = New System.Drawing.Size(32, 22)
        Me.Ex_StackingFrame_2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_StackingFrame_2.TabIndex = 24
        Me.Ex_StackingFrame_2.TabStop = False
        Me.Ex_StackingFrame_2.Tag = "2"
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Location = New System.Drawing.Point(120, 45)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(36, 13)
        Me.Label4.TabIndex = 26
        Me.Label4.Text = "Frame"
        Me.Ex_StackingFrame_1.BackColor = System.Drawing.Color.Transparent
        Me.Ex_StackingFrame_1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Ex_StackingFrame_1.Image = My.Resources.Resources.StackingFrame11
        Me.Ex_StackingFrame_1.Location = New System.Drawing.Point(122, 83)
        Me.Ex_StackingFrame_1.Name = "Ex_StackingFrame_1"
        Me.Ex_StackingFrame_1.Size = New System.Drawing.Size(32, 11)
        Me.Ex_StackingFrame_1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_StackingFrame_1.TabIndex = 23
        Me.Ex_StackingFrame_1.TabStop = False
        Me.Ex_StackingFrame_1.Tag = "1"
        Me.lblStackingFrameNumber2.AutoSize = True
        Me.lblStackingFrameNumber2.BackColor = System.Drawing.Color.Transparent
        Me.lblStackingFrameNumber2.ForeColor = System.Drawing.Color.Fuchsia
        Me.lblStackingFrameNumber2.Location = New System.Drawing.Point(193, 150)
        Me.lblStackingFrameNumber2.Name = "lblStackingFrameNumber2"
        Me.lblStackingFrameNumber2.Size = New System.Drawing.Size(13, 13)
        Me.lblStackingFrameNumber2.TabIndex = 5
        Me.lblStackingFrameNumber2.Tag = "2"
        Me.lblStackingFrameNumber2.Text = "0"
        Me.lblStackingFrameNumber1.AutoSize = True
        Me.lblStackingFrameNumber1.BackColor = System.Drawing.Color.Transparent
        Me.lblStackingFrameNumber1.ForeColor = System.Drawing.Color.Fuchsia
        Me.lblStackingFrameNumber1.Location = New System.Drawing.Point(193, 83)
        Me.lblStackingFrameNumber1.Name = "lblStackingFrameNumber1"
        Me.lblStackingFrameNumber1.Size = New System.Drawing.Size(13, 13)
        Me.lblStackingFrameNumber1.TabIndex = 4
        Me.lblStackingFrameNumber1.Tag = "1"
        Me.lblStackingFrameNumber1.Text = "0"
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(42, 83)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(35, 13)
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "11"" H"
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(42, 150)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(35, 13)
        Me.Label6.TabIndex = 9
        Me.Label6.Text = "22"" H"
        Me.TabPage44.BackColor = System.Drawing.Color.White
        Me.TabPage44.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage44.Controls.Add(Me.Label170)
        Me.TabPage44.Controls.Add(Me.Label9)
        Me.TabPage44.Controls.Add(Me.Ex_StackingWindow1)
        Me.TabPage44.Controls.Add(Me.Ex_StackingWindow2)
        Me.TabPage44.Controls.Add(Me.Label12)
        Me.TabPage44.Controls.Add(Me.Label10)
        Me.TabPage44.Controls.Add(Me.Label11)
        Me.TabPage44.Controls.Add(Me.lblStackingWindowNumber1)
        Me.TabPage44.Controls.Add(Me.Label14)
        Me.TabPage44.Controls.Add(Me.lblStackingWindowNumber2)
        Me.TabPage44.Location = New System.Drawing.Point(4, 22)
        Me.TabPage44.Name = "TabPage44"
        Me.TabPage44.Size = New System.Drawing.Size(259, 284)
        Me.TabPage44.TabIndex = 2
        Me.TabPage44.Text = "Stacking Window"
        Me.Label170.AutoSize = True
        Me.Label170.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label170.ForeColor = System.Drawing.Color.Black
        Me.Label170.Location = New System.Drawing.Point(37, 5)
        Me.Label170.Name = "Label170"
        Me.Label170.Size = New System.Drawing.Size(183, 14)
        Me.Label170.TabIndex = 24
        Me.Label170.Text = "Thin-Profile Stacking Window, FT187"
        Me.ToolTip.SetToolTip(Me.Label170, "7")
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Location = New System.Drawing.Point(184, 45)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(31, 13)
        Me.Label9.TabIndex = 36
        Me.Label9.Text = "Total"
        Me.Ex_StackingWindow1.BackColor = System.Drawing.Color.Transparent
        Me.Ex_StackingWindow1.Image = My.Resources.Resources.window11
        Me.Ex_StackingWindow1.Location = New System.Drawing.Point(122, 83)
        Me.Ex_StackingWindow1.Name = "Ex_StackingWindow1"
        Me.Ex_StackingWindow1.Size = New System.Drawing.Size(32, 11)
        Me.Ex_StackingWindow1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_StackingWindow1.TabIndex = 32
        Me.Ex_StackingWindow1.TabStop = False
        Me.Ex_StackingWindow1.Tag = "3"
        Me.Ex_StackingWindow2.BackColor = System.Drawing.Color.Transparent
        Me.Ex_StackingWindow2.Image = My.Resources.Resources.window22
        Me.Ex_StackingWindow2.Location = New System.Drawing.Point(122, 150)
        Me.Ex_StackingWindow2.Name = "Ex_StackingWindow2"
        Me.Ex_StackingWindow2.Size = New System.Drawing.Size(32, 22)
        Me.Ex_StackingWindow2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_StackingWindow2.TabIndex = 33
        Me.Ex_StackingWindow2.TabStop = False
        Me.Ex_StackingWindow2.Tag = "4"
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Location = New System.Drawing.Point(42, 45)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(38, 13)
        Me.Label12.TabIndex = 34
        Me.Label12.Text = "Height"
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Location = New System.Drawing.Point(120, 45)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(36, 13)
        Me.Label10.TabIndex = 35
        Me.Label10.Text = "Frame"
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(42, 83)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(35, 13)
        Me.Label11.TabIndex = 30
        Me.Label11.Text = "11"" H"
        Me.lblStackingWindowNumber1.AutoSize = True
        Me.lblStackingWindowNumber1.BackColor = System.Drawing.Color.Transparent
        Me.lblStackingWindowNumber1.ForeColor = System.Drawing.Color.Fuchsia
        Me.lblStackingWindowNumber1.Location = New System.Drawing.Point(193, 83)
        Me.lblStackingWindowNumber1.Name = "lblStackingWindowNumber1"
        Me.lblStackingWindowNumber1.Size = New System.Drawing.Size(13, 13)
        Me.lblStackingWindowNumber1.TabIndex = 28
        Me.lblStackingWindowNumber1.Tag = "3"
        Me.lblStackingWindowNumber1.Text = "0"
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(42, 150)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(35, 13)
        Me.Label14.TabIndex = 31
        Me.Label14.Text = "22"" H"
        Me.lblStackingWindowNumber2.AutoSize = True
        Me.lblStackingWindowNumber2.BackColor = System.Drawing.Color.Transparent
        Me.lblStackingWindowNumber2.ForeColor = System.Drawing.Color.Fuchsia
        Me.lblStackingWindowNumber2.Location = New System.Drawing.Point(193, 150)
        Me.lblStackingWindowNumber2.Name = "lblStackingWindowNumber2"
        Me.lblStackingWindowNumber2.Size = New System.Drawing.Size(13, 13)
        Me.lblStackingWindowNumber2.TabIndex = 29
        Me.lblStackingWindowNumber2.Tag = "4"
        Me.lblStackingWindowNumber2.Text = "0"
        Me.Tab_Page5.Controls.Add(Me.tbPower)
        Me.Tab_Page5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tab_Page5.Location = New System.Drawing.Point(370, 58)
        Me.Tab_Page5.Name = "Tab_Page5"
        Me.Tab_Page5.Padding = New System.Drawing.Point(80, 3)
        Me.Tab_Page5.SelectedIndex = 0
        Me.Tab_Page5.Size = New System.Drawing.Size(267, 310)
        Me.Tab_Page5.TabIndex = 92
        Me.Tab_Page5.Tag = "5"
        Me.tbPower.BackColor = System.Drawing.Color.White
        Me.tbPower.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbPower.Controls.Add(Me.Label13)
        Me.tbPower.Controls.Add(Me.picFrameOption)
        Me.tbPower.Controls.Add(Me.Ex_BaseFrame_P_6)
        Me.tbPower.Controls.Add(Me.Label8)
        Me.tbPower.Controls.Add(Me.Ex_BaseFrame_P_2)
        Me.tbPower.Controls.Add(Me.Label2)
        Me.tbPower.Controls.Add(Me.Ex_BaseFrame_P_3)
        Me.tbPower.Controls.Add(Me.Ex_BaseFrame_P_5)
        Me.tbPower.Controls.Add(Me.Ex_BaseFrame_P_0)
        Me.tbPower.Controls.Add(Me.Ex_BaseFrame_P_1)
        Me.tbPower.Controls.Add(Me._lblComm_21)
        Me.tbPower.Controls.Add(Me._lblComm_20)
        Me.tbPower.Controls.Add(Me._lblComm_17)
        Me.tbPower.Controls.Add(Me._lblComm_3)
        Me.tbPower.Controls.Add(Me.Ex_BaseFrame_P_4)
        Me.tbPower.Location = New System.Drawing.Point(4, 22)
        Me.tbPower.Name = "tbPower"
        Me.tbPower.Padding = New System.Windows.Forms.Padding(3)
        Me.tbPower.Size = New System.Drawing.Size(259, 284)
        Me.tbPower.TabIndex = 0
        Me.tbPower.Text = "Base Frames, FT110"
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label13.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label13.Location = New System.Drawing.Point(88, 221)
        Me.Label13.Name = "Label13"
        Me.Label13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label13.Size = New System.Drawing.Size(30, 14)
        Me.Label13.TabIndex = 68
        Me.Label13.Text = "57""H"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.picFrameOption.Image = My.Resources.Resources.Page_Corner1
        Me.picFrameOption.Location = New System.Drawing.Point(240, 0)
        Me.picFrameOption.Name = "picFrameOption"
        Me.picFrameOption.Size = New System.Drawing.Size(17, 16)
        Me.picFrameOption.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picFrameOption.TabIndex = 67
        Me.picFrameOption.TabStop = False
        Me.Ex_BaseFrame_P_6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Ex_BaseFrame_P_6.Image = My.Resources.Resources.BaseFrame79
        Me.Ex_BaseFrame_P_6.Location = New System.Drawing.Point(189, 139)
        Me.Ex_BaseFrame_P_6.Name = "Ex_BaseFrame_P_6"
        Me.Ex_BaseFrame_P_6.Size = New System.Drawing.Size(32, 79)
        Me.Ex_BaseFrame_P_6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_BaseFrame_P_6.TabIndex = 66
        Me.Ex_BaseFrame_P_6.TabStop = False
        Me.Ex_BaseFrame_P_6.Tag = "6"
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label8.Location = New System.Drawing.Point(190, 221)
        Me.Label8.Name = "Label8"
        Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label8.Size = New System.Drawing.Size(30, 14)
        Me.Label8.TabIndex = 65
        Me.Label8.Text = "79""H"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Ex_BaseFrame_P_2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Ex_BaseFrame_P_2.Image = My.Resources.Resources.BaseFrame46
        Me.Ex_BaseFrame_P_2.Location = New System.Drawing.Point(189, 41)
        Me.Ex_BaseFrame_P_2.Name = "Ex_BaseFrame_P_2"
        Me.Ex_BaseFrame_P_2.Size = New System.Drawing.Size(32, 46)
        Me.Ex_BaseFrame_P_2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_BaseFrame_P_2.TabIndex = 64
        Me.Ex_BaseFrame_P_2.TabStop = False
        Me.Ex_BaseFrame_P_2.Tag = "2"
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(190, 90)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(30, 14)
        Me.Label2.TabIndex = 63
        Me.Label2.Text = "46""H"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Ex_BaseFrame_P_3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Ex_BaseFrame_P_3.Image = My.Resources.Resources.BaseFrame53
        Me.Ex_BaseFrame_P_3.Location = New System.Drawing.Point(36, 165)
        Me.Ex_BaseFrame_P_3.Name = "Ex_BaseFrame_P_3"
        Me.Ex_BaseFrame_P_3.Size = New System.Drawing.Size(32, 53)
        Me.Ex_BaseFrame_P_3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_BaseFrame_P_3.TabIndex = 62
        Me.Ex_BaseFrame_P_3.TabStop = False
        Me.Ex_BaseFrame_P_3.Tag = "3"
        Me.Ex_BaseFrame_P_5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Ex_BaseFrame_P_5.Image = My.Resources.Resources.BaseFrame68
        Me.Ex_BaseFrame_P_5.Location = New System.Drawing.Point(138, 150)
        Me.Ex_BaseFrame_P_5.Name = "Ex_BaseFrame_P_5"
        Me.Ex_BaseFrame_P_5.Size = New System.Drawing.Size(32, 68)
        Me.Ex_BaseFrame_P_5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_BaseFrame_P_5.TabIndex = 61
        Me.Ex_BaseFrame_P_5.TabStop = False
        Me.Ex_BaseFrame_P_5.Tag = "5"
        Me.Ex_BaseFrame_P_0.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Ex_BaseFrame_P_0.Image = CType(resources.GetObject("Ex_BaseFrame_P_0.Image"), System.Drawing.Image)
        Me.Ex_BaseFrame_P_0.Location = New System.Drawing.Point(87, 52)
        Me.Ex_BaseFrame_P_0.Name = "Ex_BaseFrame_P_0"
        Me.Ex_BaseFrame_P_0.Size = New System.Drawing.Size(32, 35)
        Me.Ex_BaseFrame_P_0.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_BaseFrame_P_0.TabIndex = 59
        Me.Ex_BaseFrame_P_0.TabStop = False
        Me.Ex_BaseFrame_P_0.Tag = "0"
        Me.Ex_BaseFrame_P_1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Ex_BaseFrame_P_1.Image = My.Resources.Resources.BaseFrame42
        Me.Ex_BaseFrame_P_1.Location = New System.Drawing.Point(138, 45)
        Me.Ex_BaseFrame_P_1.Name = "Ex_BaseFrame_P_1"
        Me.Ex_BaseFrame_P_1.Size = New System.Drawing.Size(32, 42)
        Me.Ex_BaseFrame_P_1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_BaseFrame_P_1.TabIndex = 58
        Me.Ex_BaseFrame_P_1.TabStop = False
        Me.Ex_BaseFrame_P_1.Tag = "1"
        Me._lblComm_21.AutoSize = True
        Me._lblComm_21.BackColor = System.Drawing.Color.Transparent
        Me._lblComm_21.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblComm_21.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblComm_21.ForeColor = System.Drawing.SystemColors.ControlText
        Me._lblComm_21.Location = New System.Drawing.Point(139, 221)
        Me._lblComm_21.Name = "_lblComm_21"
        Me._lblComm_21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblComm_21.Size = New System.Drawing.Size(30, 14)
        Me._lblComm_21.TabIndex = 47
        Me._lblComm_21.Text = "68""H"
        Me._lblComm_21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me._lblComm_20.AutoSize = True
        Me._lblComm_20.BackColor = System.Drawing.Color.Transparent
        Me._lblComm_20.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblComm_20.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblComm_20.ForeColor = System.Drawing.SystemColors.ControlText
        Me._lblComm_20.Location = New System.Drawing.Point(37, 221)
        Me._lblComm_20.Name = "_lblComm_20"
        Me._lblComm_20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblComm_20.Size = New System.Drawing.Size(30, 14)
        Me._lblComm_20.TabIndex = 46
        Me._lblComm_20.Text = "53""H"
        Me._lblComm_20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me._lblComm_17.AutoSize = True
        Me._lblComm_17.BackColor = System.Drawing.Color.Transparent
        Me._lblComm_17.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblComm_17.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblComm_17.ForeColor = System.Drawing.SystemColors.ControlText
        Me._lblComm_17.Location = New System.Drawing.Point(139, 90)
        Me._lblComm_17.Name = "_lblComm_17"
        Me._lblComm_17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblComm_17.Size = New System.Drawing.Size(30, 14)
        Me._lblComm_17.TabIndex = 45
        Me._lblComm_17.Text = "42""H"
        Me._lblComm_17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me._lblComm_3.AutoSize = True
        Me._lblComm_3.BackColor = System.Drawing.Color.Transparent
        Me._lblComm_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblComm_3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblComm_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me._lblComm_3.Location = New System.Drawing.Point(88, 90)
        Me._lblComm_3.Name = "_lblComm_3"
        Me._lblComm_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblComm_3.Size = New System.Drawing.Size(30, 14)
        Me._lblComm_3.TabIndex = 42
        Me._lblComm_3.Text = "35""H"
        Me._lblComm_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Ex_BaseFrame_P_4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Ex_BaseFrame_P_4.Image = CType(resources.GetObject("Ex_BaseFrame_P_4.Image"), System.Drawing.Image)
        Me.Ex_BaseFrame_P_4.Location = New System.Drawing.Point(87, 161)
        Me.Ex_BaseFrame_P_4.Name = "Ex_BaseFrame_P_4"
        Me.Ex_BaseFrame_P_4.Size = New System.Drawing.Size(32, 57)
        Me.Ex_BaseFrame_P_4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_BaseFrame_P_4.TabIndex = 69
        Me.Ex_BaseFrame_P_4.TabStop = False
        Me.Ex_BaseFrame_P_4.Tag = "4"
        Me.Tab_Page7.Controls.Add(Me.TabPage33)
        Me.Tab_Page7.Location = New System.Drawing.Point(370, 58)
        Me.Tab_Page7.Name = "Tab_Page7"
        Me.Tab_Page7.Padding = New System.Drawing.Point(92, 3)
        Me.Tab_Page7.SelectedIndex = 0
        Me.Tab_Page7.Size = New System.Drawing.Size(267, 310)
        Me.Tab_Page7.TabIndex = 100
        Me.Tab_Page7.TabStop = False
        Me.Tab_Page7.Tag = "7"
        Me.TabPage33.AutoScroll = True
        Me.TabPage33.BackColor = System.Drawing.Color.White
        Me.TabPage33.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage33.Controls.Add(Me.Ex_Markboard_U_22)
        Me.TabPage33.Controls.Add(Me.Label71)
        Me.TabPage33.Controls.Add(Me.Label72)
        Me.TabPage33.Controls.Add(Me.Label101)
        Me.TabPage33.Controls.Add(Me.Ex_Markboard_U_33)
        Me.TabPage33.Controls.Add(Me.Ex_Markboard_U_11)
        Me.TabPage33.Controls.Add(Me.Ex_Markboard_U_18)
        Me.TabPage33.Controls.Add(Me.Label153)
        Me.TabPage33.Controls.Add(Me.Label70)
        Me.TabPage33.Controls.Add(Me.Label103)
        Me.TabPage33.Location = New System.Drawing.Point(4, 22)
        Me.TabPage33.Name = "TabPage33"
        Me.TabPage33.Size = New System.Drawing.Size(259, 284)
        Me.TabPage33.TabIndex = 2
        Me.TabPage33.Text = "Mark Board Tile"
        Me.Ex_Markboard_U_22.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Ex_Markboard_U_22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Markboard_U_22.Image = CType(resources.GetObject("Ex_Markboard_U_22.Image"), System.Drawing.Image)
        Me.Ex_Markboard_U_22.Location = New System.Drawing.Point(12, 177)
        Me.Ex_Markboard_U_22.Name = "Ex_Markboard_U_22"
        Me.Ex_Markboard_U_22.Size = New System.Drawing.Size(105, 44)
        Me.Ex_Markboard_U_22.TabIndex = 65
        Me.Ex_Markboard_U_22.TabStop = False
        Me.Ex_Markboard_U_22.Tag = "22"
        Me.Label71.AutoSize = True
        Me.Label71.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label71.ForeColor = System.Drawing.Color.Black
        Me.Label71.Location = New System.Drawing.Point(38, 60)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(52, 14)
        Me.Label71.TabIndex = 61
        Me.Label71.Text = "11' Upper"
        Me.Label72.AutoSize = True
        Me.Label72.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label72.ForeColor = System.Drawing.Color.Black
        Me.Label72.Location = New System.Drawing.Point(37, 226)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(55, 14)
        Me.Label72.TabIndex = 62
        Me.Label72.Text = "22'' Upper"
        Me.Label101.AutoSize = True
        Me.Label101.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label101.ForeColor = System.Drawing.Color.Black
        Me.Label101.Location = New System.Drawing.Point(157, 104)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(53, 14)
        Me.Label101.TabIndex = 63
        Me.Label101.Text = "33' Upper"
        Me.Ex_Markboard_U_33.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Ex_Markboard_U_33.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Markboard_U_33.Image = CType(resources.GetObject("Ex_Markboard_U_33.Image"), System.Drawing.Image)
        Me.Ex_Markboard_U_33.Location = New System.Drawing.Point(131, 35)
        Me.Ex_Markboard_U_33.Name = "Ex_Markboard_U_33"
        Me.Ex_Markboard_U_33.Size = New System.Drawing.Size(105, 66)
        Me.Ex_Markboard_U_33.TabIndex = 66
        Me.Ex_Markboard_U_33.TabStop = False
        Me.Ex_Markboard_U_33.Tag = "33"
        Me.Ex_Markboard_U_11.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Ex_Markboard_U_11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Markboard_U_11.Image = CType(resources.GetObject("Ex_Markboard_U_11.Image"), System.Drawing.Image)
        Me.Ex_Markboard_U_11.Location = New System.Drawing.Point(12, 35)
        Me.Ex_Markboard_U_11.Name = "Ex_Markboard_U_11"
        Me.Ex_Markboard_U_11.Size = New System.Drawing.Size(105, 22)
        Me.Ex_Markboard_U_11.TabIndex = 64
        Me.Ex_Markboard_U_11.TabStop = False
        Me.Ex_Markboard_U_11.Tag = "11"
        Me.Ex_Markboard_U_18.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Ex_Markboard_U_18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Markboard_U_18.Image = My.Resources.Resources.Markboard18
        Me.Ex_Markboard_U_18.Location = New System.Drawing.Point(12, 100)
        Me.Ex_Markboard_U_18.Name = "Ex_Markboard_U_18"
        Me.Ex_Markboard_U_18.Size = New System.Drawing.Size(107, 38)
        Me.Ex_Markboard_U_18.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_Markboard_U_18.TabIndex = 41
        Me.Ex_Markboard_U_18.TabStop = False
        Me.Ex_Markboard_U_18.Tag = "18"
        Me.Label153.AutoSize = True
        Me.Label153.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label153.ForeColor = System.Drawing.Color.Black
        Me.Label153.Location = New System.Drawing.Point(37, 140)
        Me.Label153.Name = "Label153"
        Me.Label153.Size = New System.Drawing.Size(55, 14)
        Me.Label153.TabIndex = 23
        Me.Label153.Text = "18'' Upper"
        Me.Label70.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label70.AutoSize = True
        Me.Label70.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label70.ForeColor = System.Drawing.Color.Black
        Me.Label70.Location = New System.Drawing.Point(269, -1713)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(83, 14)
        Me.Label70.TabIndex = 39
        Me.Label70.Text = "68'' Upper Zoon"
        Me.Label103.AutoSize = True
        Me.Label103.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label103.ForeColor = System.Drawing.Color.Black
        Me.Label103.Location = New System.Drawing.Point(72, 5)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(113, 14)
        Me.Label103.TabIndex = 22
        Me.Label103.Text = "Upper Mark Board Tile"
        Me.mnuPopupTile.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuTileColor, Me.mnuCatalogView_Tile, Me.mnuPowerOption, Me.mnuDeleteTile, Me.mnuInsertTile, Me.ToolStripSeparator11, Me.mnuTileProperties})
        Me.mnuPopupTile.Name = "mnuPopupTile"
        Me.mnuPopupTile.Size = New System.Drawing.Size(161, 142)
        Me.mnuTileColor.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuTileToDefault, Me.mnuDefaultToTile, Me.ToolStripSeparator12, Me.mnuEditColor})
        Me.mnuTileColor.Image = CType(resources.GetObject("mnuTileColor.Image"), System.Drawing.Image)
        Me.mnuTileColor.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuTileColor.Name = "mnuTileColor"
        Me.mnuTileColor.Size = New System.Drawing.Size(160, 22)
        Me.mnuTileColor.Text = "Edit Color"
        Me.mnuTileToDefault.Image = CType(resources.GetObject("mnuTileToDefault.Image"), System.Drawing.Image)
        Me.mnuTileToDefault.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuTileToDefault.Name = "mnuTileToDefault"
        Me.mnuTileToDefault.Size = New System.Drawing.Size(199, 22)
        Me.mnuTileToDefault.Text = "Set Tile to Default Color"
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
        '
        'frmPanelBuilder
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(844, 453)
        Me.Controls.Add(Me.pnlGroup)
        Me.Controls.Add(Me.StatusBar)
        Me.Controls.Add(Me.mnuMain)
        Me.Controls.Add(Me.MnuToolBar)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmPanelBuilder"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmBuilder Convas"
        Me.TopMost = True
        Me.StatusBar.ResumeLayout(False)
        Me.StatusBar.PerformLayout()
        Me.mnuMain.ResumeLayout(False)
        Me.mnuMain.PerformLayout()
        Me.MnuToolBar.ResumeLayout(False)
        Me.MnuToolBar.PerformLayout()
        Me.PanelTypeToolBar.ResumeLayout(False)
        Me.PanelTypeToolBar.PerformLayout()
        Me.pnlGroup.ResumeLayout(False)
        Me.FlowLayoutPanel1.ResumeLayout(False)
        Me.FlowLayoutPanel1.PerformLayout()
        CType(Me.C1DockingTab, System.ComponentModel.ISupportInitialize).EndInit()
        Me.C1DockingTab.ResumeLayout(False)
        Me.c1dtpPanelTypes.ResumeLayout(False)
        Me.c1dtpProperties.ResumeLayout(False)
        Me.pnlDesign.ResumeLayout(False)
        Me.pnlType.ResumeLayout(False)
        Me.pnlType.PerformLayout()
        Me.InsidePanel0.ResumeLayout(False)
        Me.mnuPopupPanel.ResumeLayout(False)
        Me.OutsidePanel0.ResumeLayout(False)
        Me.OutsidePanel_raceway.ResumeLayout(False)
        Me.OutsidePanel_raceway.PerformLayout()
        Me.InsidePanel_raceway.ResumeLayout(False)
        Me.InsidePanel_raceway.PerformLayout()
        Me.pnlTopCap.ResumeLayout(False)
        CType(Me.picTopTrimOption, System.ComponentModel.ISupportInitialize).EndInit()
        Me.OutsidePanel2.ResumeLayout(False)
        Me.InsidePanel2.ResumeLayout(False)
        Me.InsidePanel3.ResumeLayout(False)
        Me.OutsidePanel1.ResumeLayout(False)
        Me.OutsidePanel3.ResumeLayout(False)
        Me.InsidePanel1.ResumeLayout(False)
        Me.pnlLabel0.ResumeLayout(False)
        Me.pnlLabel0.PerformLayout()
        CType(Me.outsidePic_0, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlLabel3.ResumeLayout(False)
        Me.pnlLabel3.PerformLayout()
        CType(Me.outsidePic_3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlLabel2.ResumeLayout(False)
        Me.pnlLabel2.PerformLayout()
        CType(Me.outsidePic_2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlLabel1.ResumeLayout(False)
        Me.pnlLabel1.PerformLayout()
        CType(Me.outsidePic_1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.picHeightBox.ResumeLayout(False)
        Me.picHeightBox.PerformLayout()
        Me.Tab_Page3.ResumeLayout(False)
        Me.TabPage29.ResumeLayout(False)
        Me.TabPage29.PerformLayout()
        CType(Me.Ex_Painted_L_30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_Painted_L_19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_Painted_L_11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage41.ResumeLayout(False)
        Me.TabPage41.PerformLayout()
        CType(Me.Ex_Painted_U_33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_Painted_U_22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_Painted_U_18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_Painted_U_7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_Painted_U_11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Tab_Page10.ResumeLayout(False)
    End Sub

End Class
