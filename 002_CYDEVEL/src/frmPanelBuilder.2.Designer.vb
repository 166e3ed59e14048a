Partial Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPanelBuilder))
        Me.Label228.Name = "Label228"
        Me.Label228.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label228.Size = New System.Drawing.Size(207, 14)
        Me.Label228.TabIndex = 90
        Me.Label228.Text = "Frame, Transaction Work Surface, E1116."
        Me.Label228.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.DoorFrame.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DoorFrame.Image = CType(resources.GetObject("DoorFrame.Image"), System.Drawing.Image)
        Me.DoorFrame.Location = New System.Drawing.Point(127, 96)
        Me.DoorFrame.Name = "DoorFrame"
        Me.DoorFrame.Size = New System.Drawing.Size(37, 89)
        Me.DoorFrame.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.DoorFrame.TabIndex = 70
        Me.DoorFrame.TabStop = False
        Me.DoorFrame.Tag = "86"
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.Location = New System.Drawing.Point(131, 189)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(33, 14)
        Me.Label9.TabIndex = 69
        Me.Label9.Text = "86'' H"
        Me.TabPage12.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TabPage12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage12.Controls.Add(Me.tabFace)
        Me.TabPage12.Location = New System.Drawing.Point(4, 22)
        Me.TabPage12.Name = "TabPage12"
        Me.TabPage12.Size = New System.Drawing.Size(292, 301)
        Me.TabPage12.TabIndex = 1
        Me.TabPage12.Text = "Face Tile"
        Me.tabFace.Appearance = System.Windows.Forms.TabAppearance.FlatButtons
        Me.tabFace.Controls.Add(Me.TabPage53)
        Me.tabFace.Controls.Add(Me.TabPage54)
        Me.tabFace.Controls.Add(Me.TabPage57)
        Me.tabFace.Controls.Add(Me.TabPage58)
        Me.tabFace.Controls.Add(Me.TabPage59)
        Me.tabFace.Controls.Add(Me.TabPage55)
        Me.tabFace.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tabFace.Location = New System.Drawing.Point(0, 0)
        Me.tabFace.Name = "tabFace"
        Me.tabFace.Padding = New System.Drawing.Point(3, 3)
        Me.tabFace.SelectedIndex = 0
        Me.tabFace.Size = New System.Drawing.Size(290, 299)
        Me.tabFace.TabIndex = 108
        Me.tabFace.Tag = ""
        Me.TabPage53.AutoScroll = True
        Me.TabPage53.AutoScrollMargin = New System.Drawing.Size(10, 0)
        Me.TabPage53.BackColor = System.Drawing.Color.White
        Me.TabPage53.Controls.Add(Me.tile_FaceF64)
        Me.TabPage53.Controls.Add(Me.tile_FaceF56)
        Me.TabPage53.Controls.Add(Me.tile_FaceF40)
        Me.TabPage53.Controls.Add(Me.tile_FaceF32)
        Me.TabPage53.Controls.Add(Me.tile_FaceF48)
        Me.TabPage53.Controls.Add(Me.tile_FaceF24)
        Me.TabPage53.Controls.Add(Me.Label73)
        Me.TabPage53.Controls.Add(Me.Label75)
        Me.TabPage53.Controls.Add(Me.tile_FaceF8)
        Me.TabPage53.Controls.Add(Me.tile_FaceF16)
        Me.TabPage53.Location = New System.Drawing.Point(4, 25)
        Me.TabPage53.Name = "TabPage53"
        Me.TabPage53.Size = New System.Drawing.Size(282, 270)
        Me.TabPage53.TabIndex = 0
        Me.TabPage53.Text = "Fabric"
        Me.TabPage53.UseVisualStyleBackColor = True
        Me.Label73.AutoSize = True
        Me.Label73.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label73.ForeColor = System.Drawing.Color.Black
        Me.Label73.Location = New System.Drawing.Point(70, 6)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(125, 14)
        Me.Label73.TabIndex = 28
        Me.Label73.Text = "Face Tile, Fabric, E1420."
        Me.Label75.AutoSize = True
        Me.Label75.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label75.ForeColor = System.Drawing.Color.Black
        Me.Label75.Location = New System.Drawing.Point(44, 2)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(0, 14)
        Me.Label75.TabIndex = 27
        Me.TabPage54.AutoScroll = True
        Me.TabPage54.AutoScrollMargin = New System.Drawing.Size(10, 0)
        Me.TabPage54.BackColor = System.Drawing.Color.White
        Me.TabPage54.Controls.Add(Me.Label78)
        Me.TabPage54.Controls.Add(Me.tile_FaceP64)
        Me.TabPage54.Controls.Add(Me.tile_FaceP48)
        Me.TabPage54.Controls.Add(Me.tile_FaceP56)
        Me.TabPage54.Controls.Add(Me.tile_FaceP32)
        Me.TabPage54.Controls.Add(Me.tile_FaceP16)
        Me.TabPage54.Controls.Add(Me.tile_FaceP8)
        Me.TabPage54.Controls.Add(Me.tile_FaceP40)
        Me.TabPage54.Controls.Add(Me.tile_FaceP12)
        Me.TabPage54.Controls.Add(Me.tile_FaceP20)
        Me.TabPage54.Controls.Add(Me.tile_FaceP24)
        Me.TabPage54.Location = New System.Drawing.Point(4, 25)
        Me.TabPage54.Margin = New System.Windows.Forms.Padding(0)
        Me.TabPage54.Name = "TabPage54"
        Me.TabPage54.Size = New System.Drawing.Size(282, 270)
        Me.TabPage54.TabIndex = 3
        Me.TabPage54.Text = "Painted"
        Me.Label78.AutoSize = True
        Me.Label78.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label78.ForeColor = System.Drawing.Color.Black
        Me.Label78.Location = New System.Drawing.Point(52, 8)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(130, 14)
        Me.Label78.TabIndex = 63
        Me.Label78.Text = "Face Tile, Painted, E1420."
        Me.TabPage57.BackColor = System.Drawing.Color.White
        Me.TabPage57.Controls.Add(Me.Label79)
        Me.TabPage57.Controls.Add(Me.tile_FaceG8)
        Me.TabPage57.Location = New System.Drawing.Point(4, 25)
        Me.TabPage57.Name = "TabPage57"
        Me.TabPage57.Size = New System.Drawing.Size(282, 270)
        Me.TabPage57.TabIndex = 6
        Me.TabPage57.Text = "Grooved"
        Me.Label79.AutoSize = True
        Me.Label79.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label79.ForeColor = System.Drawing.Color.Black
        Me.Label79.Location = New System.Drawing.Point(26, 6)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(137, 14)
        Me.Label79.TabIndex = 64
        Me.Label79.Text = "Face Tile, Grooved, E1420."
        Me.TabPage58.BackColor = System.Drawing.Color.White
        Me.TabPage58.Controls.Add(Me.Label81)
        Me.TabPage58.Controls.Add(Me.tile_FaceD20)
        Me.TabPage58.Controls.Add(Me.tile_FaceD16)
        Me.TabPage58.Controls.Add(Me.tile_faceD8)
        Me.TabPage58.Location = New System.Drawing.Point(4, 25)
        Me.TabPage58.Name = "TabPage58"
        Me.TabPage58.Size = New System.Drawing.Size(282, 270)
        Me.TabPage58.TabIndex = 7
        Me.TabPage58.Text = "Durawrap"
        Me.Label81.AutoSize = True
        Me.Label81.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label81.ForeColor = System.Drawing.Color.Black
        Me.Label81.Location = New System.Drawing.Point(22, 6)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(144, 14)
        Me.Label81.TabIndex = 65
        Me.Label81.Text = "Face Tile, Durawrap, E1420."
        Me.TabPage59.BackColor = System.Drawing.Color.White
        Me.TabPage59.Controls.Add(Me.Label77)
        Me.TabPage59.Controls.Add(Me.tile_FaceVH16)
        Me.TabPage59.Controls.Add(Me.tile_FaceVH8)
        Me.TabPage59.Location = New System.Drawing.Point(4, 25)
        Me.TabPage59.Name = "TabPage59"
        Me.TabPage59.Size = New System.Drawing.Size(282, 270)
        Me.TabPage59.TabIndex = 8
        Me.TabPage59.Text = "Veneer H"
        Me.Label77.AutoSize = True
        Me.Label77.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label77.ForeColor = System.Drawing.Color.Black
        Me.Label77.Location = New System.Drawing.Point(25, 8)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(232, 14)
        Me.Label77.TabIndex = 30
        Me.Label77.Text = "Face Tile, Veneer with Horizontal grain, E1420."
        Me.TabPage55.BackColor = System.Drawing.Color.White
        Me.TabPage55.Controls.Add(Me.Label76)
        Me.TabPage55.Controls.Add(Me.tile_FaceVv16)
        Me.TabPage55.Controls.Add(Me.tile_FaceVV8)
        Me.TabPage55.Location = New System.Drawing.Point(4, 25)
        Me.TabPage55.Name = "TabPage55"
        Me.TabPage55.Size = New System.Drawing.Size(282, 270)
        Me.TabPage55.TabIndex = 4
        Me.TabPage55.Text = "Veneer V"
        Me.Label76.AutoSize = True
        Me.Label76.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label76.ForeColor = System.Drawing.Color.Black
        Me.Label76.Location = New System.Drawing.Point(32, 8)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(219, 14)
        Me.Label76.TabIndex = 29
        Me.Label76.Text = "Face Tile, Veneer with vertical grain, E1420."
        Me.TabPage_stackingWindow.BackColor = System.Drawing.Color.White
        Me.TabPage_stackingWindow.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage_stackingWindow.Controls.Add(Me.DoorFrame)
        Me.TabPage_stackingWindow.Controls.Add(Me.Label9)
        Me.TabPage_stackingWindow.Controls.Add(Me.Label156)
        Me.TabPage_stackingWindow.Location = New System.Drawing.Point(4, 22)
        Me.TabPage_stackingWindow.Name = "TabPage_stackingWindow"
        Me.TabPage_stackingWindow.Size = New System.Drawing.Size(292, 301)
        Me.TabPage_stackingWindow.TabIndex = 1
        Me.TabPage_stackingWindow.Text = "Door Frame"
        Me.Label156.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label156.AutoSize = True
        Me.Label156.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label156.ForeColor = System.Drawing.Color.Black
        Me.Label156.Location = New System.Drawing.Point(50, 8)
        Me.Label156.Name = "Label156"
        Me.Label156.Size = New System.Drawing.Size(190, 14)
        Me.Label156.TabIndex = 37
        Me.Label156.Text = "Door Frame w/Door and Lever, E1119."
        Me.ToolTip.SetToolTip(Me.Label156, ">")
        Me.Tab_Page6.Controls.Add(Me.TabPage_stackingWindow)
        Me.Tab_Page6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tab_Page6.Location = New System.Drawing.Point(370, 58)
        Me.Tab_Page6.Name = "Tab_Page6"
        Me.Tab_Page6.Padding = New System.Drawing.Point(118, 3)
        Me.Tab_Page6.SelectedIndex = 0
        Me.Tab_Page6.Size = New System.Drawing.Size(300, 327)
        Me.Tab_Page6.TabIndex = 91
        Me.Tab_Page6.TabStop = False
        Me.Tab_Page6.Tag = "6"
        Me.Sliding_Door70.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Sliding_Door70.Image = CType(resources.GetObject("Sliding_Door70.Image"), System.Drawing.Image)
        Me.Sliding_Door70.Location = New System.Drawing.Point(162, 102)
        Me.Sliding_Door70.Name = "Sliding_Door70"
        Me.Sliding_Door70.Size = New System.Drawing.Size(37, 73)
        Me.Sliding_Door70.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Sliding_Door70.TabIndex = 68
        Me.Sliding_Door70.TabStop = False
        Me.Sliding_Door70.Tag = "70"
        Me.Label216.AutoSize = True
        Me.Label216.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label216.ForeColor = System.Drawing.Color.Black
        Me.Label216.Location = New System.Drawing.Point(164, 183)
        Me.Label216.Name = "Label216"
        Me.Label216.Size = New System.Drawing.Size(33, 14)
        Me.Label216.TabIndex = 67
        Me.Label216.Text = "70'' H"
        Me.Sliding_Door62.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Sliding_Door62.Image = CType(resources.GetObject("Sliding_Door62.Image"), System.Drawing.Image)
        Me.Sliding_Door62.Location = New System.Drawing.Point(93, 110)
        Me.Sliding_Door62.Name = "Sliding_Door62"
        Me.Sliding_Door62.Size = New System.Drawing.Size(37, 65)
        Me.Sliding_Door62.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Sliding_Door62.TabIndex = 66
        Me.Sliding_Door62.TabStop = False
        Me.Sliding_Door62.Tag = "62"
        Me.Label218.AutoSize = True
        Me.Label218.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label218.ForeColor = System.Drawing.Color.Black
        Me.Label218.Location = New System.Drawing.Point(95, 183)
        Me.Label218.Name = "Label218"
        Me.Label218.Size = New System.Drawing.Size(33, 14)
        Me.Label218.TabIndex = 65
        Me.Label218.Text = "62'' H"
        Me.Label209.AutoSize = True
        Me.Label209.BackColor = System.Drawing.Color.Transparent
        Me.Label209.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label209.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label209.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label209.Location = New System.Drawing.Point(45, 8)
        Me.Label209.Name = "Label209"
        Me.Label209.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label209.Size = New System.Drawing.Size(202, 14)
        Me.Label209.TabIndex = 69
        Me.Label209.Text = "Privacy Door, Translucent plastic, E1118."
        Me.Label209.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.tbPrivacyDoorTrans.BackColor = System.Drawing.Color.White
        Me.tbPrivacyDoorTrans.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbPrivacyDoorTrans.Controls.Add(Me.Sliding_Door70)
        Me.tbPrivacyDoorTrans.Controls.Add(Me.Label216)
        Me.tbPrivacyDoorTrans.Controls.Add(Me.Sliding_Door62)
        Me.tbPrivacyDoorTrans.Controls.Add(Me.Label218)
        Me.tbPrivacyDoorTrans.Controls.Add(Me.Label209)
        Me.tbPrivacyDoorTrans.Location = New System.Drawing.Point(4, 22)
        Me.tbPrivacyDoorTrans.Name = "tbPrivacyDoorTrans"
        Me.tbPrivacyDoorTrans.Size = New System.Drawing.Size(292, 301)
        Me.tbPrivacyDoorTrans.TabIndex = 3
        Me.tbPrivacyDoorTrans.Text = "Privacy Door, Translucent"
        Me.tbPrivacyDoorFab.BackColor = System.Drawing.Color.White
        Me.tbPrivacyDoorFab.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbPrivacyDoorFab.Controls.Add(Me.Label208)
        Me.tbPrivacyDoorFab.Controls.Add(Me.Label15)
        Me.tbPrivacyDoorFab.Controls.Add(Me.Label19)
        Me.tbPrivacyDoorFab.Controls.Add(Me.Sliding_DoorF70)
        Me.tbPrivacyDoorFab.Controls.Add(Me.Sliding_DoorF62)
        Me.tbPrivacyDoorFab.Location = New System.Drawing.Point(4, 22)
        Me.tbPrivacyDoorFab.Name = "tbPrivacyDoorFab"
        Me.tbPrivacyDoorFab.Size = New System.Drawing.Size(292, 301)
        Me.tbPrivacyDoorFab.TabIndex = 2
        Me.tbPrivacyDoorFab.Text = "Privacy Door, Fabric"
        Me.Label208.AutoSize = True
        Me.Label208.BackColor = System.Drawing.Color.Transparent
        Me.Label208.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label208.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label208.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label208.Location = New System.Drawing.Point(79, 8)
        Me.Label208.Name = "Label208"
        Me.Label208.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label208.Size = New System.Drawing.Size(141, 14)
        Me.Label208.TabIndex = 63
        Me.Label208.Text = "Privacy Door, Fabric, E1118."
        Me.Label208.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Black
        Me.Label15.Location = New System.Drawing.Point(164, 183)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(33, 14)
        Me.Label15.TabIndex = 62
        Me.Label15.Text = "70'' H"
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.Black
        Me.Label19.Location = New System.Drawing.Point(95, 183)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(33, 14)
        Me.Label19.TabIndex = 61
        Me.Label19.Text = "62'' H"
        Me.Sliding_DoorF70.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Sliding_DoorF70.Image = CType(resources.GetObject("Sliding_DoorF70.Image"), System.Drawing.Image)
        Me.Sliding_DoorF70.Location = New System.Drawing.Point(162, 102)
        Me.Sliding_DoorF70.Name = "Sliding_DoorF70"
        Me.Sliding_DoorF70.Size = New System.Drawing.Size(37, 73)
        Me.Sliding_DoorF70.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Sliding_DoorF70.TabIndex = 60
        Me.Sliding_DoorF70.TabStop = False
        Me.Sliding_DoorF70.Tag = "70"
        Me.Sliding_DoorF62.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Sliding_DoorF62.Image = CType(resources.GetObject("Sliding_DoorF62.Image"), System.Drawing.Image)
        Me.Sliding_DoorF62.Location = New System.Drawing.Point(93, 110)
        Me.Sliding_DoorF62.Name = "Sliding_DoorF62"
        Me.Sliding_DoorF62.Size = New System.Drawing.Size(37, 65)
        Me.Sliding_DoorF62.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Sliding_DoorF62.TabIndex = 59
        Me.Sliding_DoorF62.TabStop = False
        Me.Sliding_DoorF62.Tag = "62"
        Me.Tab_Page15.Controls.Add(Me.TabPage40)
        Me.Tab_Page15.Location = New System.Drawing.Point(370, 58)
        Me.Tab_Page15.Name = "Tab_Page15"
        Me.Tab_Page15.Padding = New System.Drawing.Point(108, 3)
        Me.Tab_Page15.SelectedIndex = 0
        Me.Tab_Page15.Size = New System.Drawing.Size(300, 327)
        Me.Tab_Page15.TabIndex = 105
        Me.Tab_Page15.TabStop = False
        Me.Tab_Page15.Tag = "15"
        Me.TabPage40.BackColor = System.Drawing.Color.White
        Me.TabPage40.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage40.Controls.Add(Me.Label7)
        Me.TabPage40.Controls.Add(Me.Label3)
        Me.TabPage40.Controls.Add(Me.Label4)
        Me.TabPage40.Controls.Add(Me.StackingFrame)
        Me.TabPage40.Controls.Add(Me.lblStackingFrameNumber1)
        Me.TabPage40.Controls.Add(Me.Label5)
        Me.TabPage40.Location = New System.Drawing.Point(4, 22)
        Me.TabPage40.Name = "TabPage40"
        Me.TabPage40.Size = New System.Drawing.Size(292, 301)
        Me.TabPage40.TabIndex = 1
        Me.TabPage40.Text = "Stacking Frame"
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Location = New System.Drawing.Point(201, 51)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(31, 13)
        Me.Label7.TabIndex = 27
        Me.Label7.Text = "Total"
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Location = New System.Drawing.Point(59, 51)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(38, 13)
        Me.Label3.TabIndex = 25
        Me.Label3.Text = "Height"
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Location = New System.Drawing.Point(137, 51)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(36, 13)
        Me.Label4.TabIndex = 26
        Me.Label4.Text = "Frame"
        Me.StackingFrame.BackColor = System.Drawing.Color.Transparent
        Me.StackingFrame.Cursor = System.Windows.Forms.Cursors.Hand
        Me.StackingFrame.Image = CType(resources.GetObject("StackingFrame.Image"), System.Drawing.Image)
        Me.StackingFrame.Location = New System.Drawing.Point(137, 89)
        Me.StackingFrame.Name = "StackingFrame"
        Me.StackingFrame.Size = New System.Drawing.Size(32, 22)
        Me.StackingFrame.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.StackingFrame.TabIndex = 23
        Me.StackingFrame.TabStop = False
        Me.StackingFrame.Tag = "16"
        Me.lblStackingFrameNumber1.AutoSize = True
        Me.lblStackingFrameNumber1.BackColor = System.Drawing.Color.Transparent
        Me.lblStackingFrameNumber1.ForeColor = System.Drawing.Color.Fuchsia
        Me.lblStackingFrameNumber1.Location = New System.Drawing.Point(210, 89)
        Me.lblStackingFrameNumber1.Name = "lblStackingFrameNumber1"
        Me.lblStackingFrameNumber1.Size = New System.Drawing.Size(13, 13)
        Me.lblStackingFrameNumber1.TabIndex = 4
        Me.lblStackingFrameNumber1.Tag = "1"
        Me.lblStackingFrameNumber1.Text = "0"
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(59, 89)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(35, 13)
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "16"" H"
        Me.tab_Page16.Controls.Add(Me.tbPrivacyDoorFab)
        Me.tab_Page16.Controls.Add(Me.tbPrivacyDoorTrans)
        Me.tab_Page16.Location = New System.Drawing.Point(370, 58)
        Me.tab_Page16.Name = "tab_Page16"
        Me.tab_Page16.Padding = New System.Drawing.Point(19, 3)
        Me.tab_Page16.SelectedIndex = 0
        Me.tab_Page16.Size = New System.Drawing.Size(300, 327)
        Me.tab_Page16.TabIndex = 107
        Me.tab_Page16.Tag = "16"
        Me.Tab_Page9.Controls.Add(Me.TackableFab)
        Me.Tab_Page9.Location = New System.Drawing.Point(370, 58)
        Me.Tab_Page9.Name = "Tab_Page9"
        Me.Tab_Page9.Padding = New System.Drawing.Point(107, 3)
        Me.Tab_Page9.SelectedIndex = 0
        Me.Tab_Page9.Size = New System.Drawing.Size(300, 327)
        Me.Tab_Page9.TabIndex = 89
        Me.Tab_Page9.Tag = "9"
        Me.TackableFab.AutoScroll = True
        Me.TackableFab.BackColor = System.Drawing.Color.White
        Me.TackableFab.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TackableFab.Controls.Add(Me.tile_Tackable16)
        Me.TackableFab.Controls.Add(Me.Label80)
        Me.TackableFab.Location = New System.Drawing.Point(4, 22)
        Me.TackableFab.Name = "TackableFab"
        Me.TackableFab.Padding = New System.Windows.Forms.Padding(3)
        Me.TackableFab.Size = New System.Drawing.Size(292, 301)
        Me.TackableFab.TabIndex = 0
        Me.TackableFab.Text = "    Tackable Tile"
        Me.Label80.AutoSize = True
        Me.Label80.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label80.ForeColor = System.Drawing.Color.Black
        Me.Label80.Location = New System.Drawing.Point(92, 8)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(107, 14)
        Me.Label80.TabIndex = 20
        Me.Label80.Text = "Tackable Tile, E1624."
        Me.TabPage24.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TabPage24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage24.Controls.Add(Me.TabControl1)
        Me.TabPage24.Location = New System.Drawing.Point(4, 22)
        Me.TabPage24.Name = "TabPage24"
        Me.TabPage24.Size = New System.Drawing.Size(292, 301)
        Me.TabPage24.TabIndex = 4
        Me.TabPage24.Text = "Beltline Face Tile"
        Me.TabControl1.Appearance = System.Windows.Forms.TabAppearance.FlatButtons
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Controls.Add(Me.TabPage11)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.Padding = New System.Drawing.Point(28, 3)
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(290, 299)
        Me.TabControl1.TabIndex = 93
        Me.TabControl1.Tag = "12"
        Me.Label170.AutoSize = True
        Me.Label170.BackColor = System.Drawing.Color.Transparent
        Me.Label170.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label170.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label170.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label170.Location = New System.Drawing.Point(95, 8)
        Me.Label170.Name = "Label170"
        Me.Label170.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label170.Size = New System.Drawing.Size(101, 14)
        Me.Label170.TabIndex = 70
        Me.Label170.Text = "Bare Frame, E1109."
        Me.Label170.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label13.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label13.Location = New System.Drawing.Point(105, 236)
        Me.Label13.Name = "Label13"
        Me.Label13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label13.Size = New System.Drawing.Size(30, 14)
        Me.Label13.TabIndex = 68
        Me.Label13.Text = "62""H"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BareFrame86.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BareFrame86.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BareFrame86.Image = CType(resources.GetObject("BareFrame86.Image"), System.Drawing.Image)
        Me.BareFrame86.Location = New System.Drawing.Point(206, 144)
        Me.BareFrame86.Name = "BareFrame86"
        Me.BareFrame86.Size = New System.Drawing.Size(32, 89)
        Me.BareFrame86.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.BareFrame86.TabIndex = 66
        Me.BareFrame86.TabStop = False
        Me.BareFrame86.Tag = "86"
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label8.Location = New System.Drawing.Point(207, 236)
        Me.Label8.Name = "Label8"
        Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label8.Size = New System.Drawing.Size(30, 14)
        Me.Label8.TabIndex = 65
        Me.Label8.Text = "86""H"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BareFrame46.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BareFrame46.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BareFrame46.Image = CType(resources.GetObject("BareFrame46.Image"), System.Drawing.Image)
        Me.BareFrame46.Location = New System.Drawing.Point(206, 48)
        Me.BareFrame46.Name = "BareFrame46"
        Me.BareFrame46.Size = New System.Drawing.Size(32, 49)
        Me.BareFrame46.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.BareFrame46.TabIndex = 64
        Me.BareFrame46.TabStop = False
        Me.BareFrame46.Tag = "46"
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(207, 101)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(30, 14)
        Me.Label2.TabIndex = 63
        Me.Label2.Text = "46""H"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BareFrame54.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BareFrame54.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BareFrame54.Image = CType(resources.GetObject("BareFrame54.Image"), System.Drawing.Image)
        Me.BareFrame54.Location = New System.Drawing.Point(53, 176)
        Me.BareFrame54.Name = "BareFrame54"
        Me.BareFrame54.Size = New System.Drawing.Size(32, 57)
        Me.BareFrame54.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.BareFrame54.TabIndex = 62
        Me.BareFrame54.TabStop = False
        Me.BareFrame54.Tag = "54"
        Me.BareFrame70.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BareFrame70.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BareFrame70.Image = CType(resources.GetObject("BareFrame70.Image"), System.Drawing.Image)
        Me.BareFrame70.Location = New System.Drawing.Point(155, 160)
        Me.BareFrame70.Name = "BareFrame70"
        Me.BareFrame70.Size = New System.Drawing.Size(32, 73)
        Me.BareFrame70.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.BareFrame70.TabIndex = 61
        Me.BareFrame70.TabStop = False
        Me.BareFrame70.Tag = "70"
        Me.BareFrame30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BareFrame30.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BareFrame30.Image = CType(resources.GetObject("BareFrame30.Image"), System.Drawing.Image)
        Me.BareFrame30.Location = New System.Drawing.Point(104, 64)
        Me.BareFrame30.Name = "BareFrame30"
        Me.BareFrame30.Size = New System.Drawing.Size(32, 33)
        Me.BareFrame30.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.BareFrame30.TabIndex = 59
        Me.BareFrame30.TabStop = False
        Me.BareFrame30.Tag = "30"
        Me.BareFrame38.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BareFrame38.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BareFrame38.Image = CType(resources.GetObject("BareFrame38.Image"), System.Drawing.Image)
        Me.BareFrame38.Location = New System.Drawing.Point(155, 56)
        Me.BareFrame38.Name = "BareFrame38"
        Me.BareFrame38.Size = New System.Drawing.Size(32, 41)
        Me.BareFrame38.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.BareFrame38.TabIndex = 58
        Me.BareFrame38.TabStop = False
        Me.BareFrame38.Tag = "38"
        Me._lblComm_21.AutoSize = True
        Me._lblComm_21.BackColor = System.Drawing.Color.Transparent
        Me._lblComm_21.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblComm_21.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblComm_21.ForeColor = System.Drawing.SystemColors.ControlText
        Me._lblComm_21.Location = New System.Drawing.Point(156, 236)
        Me._lblComm_21.Name = "_lblComm_21"
        Me._lblComm_21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblComm_21.Size = New System.Drawing.Size(30, 14)
        Me._lblComm_21.TabIndex = 47
        Me._lblComm_21.Text = "70""H"
        Me._lblComm_21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me._lblComm_20.AutoSize = True
        Me._lblComm_20.BackColor = System.Drawing.Color.Transparent
        Me._lblComm_20.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblComm_20.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblComm_20.ForeColor = System.Drawing.SystemColors.ControlText
        Me._lblComm_20.Location = New System.Drawing.Point(54, 236)
        Me._lblComm_20.Name = "_lblComm_20"
        Me._lblComm_20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblComm_20.Size = New System.Drawing.Size(30, 14)
        Me._lblComm_20.TabIndex = 46
        Me._lblComm_20.Text = "54""H"
        Me._lblComm_20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me._lblComm_17.AutoSize = True
        Me._lblComm_17.BackColor = System.Drawing.Color.Transparent
        Me._lblComm_17.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblComm_17.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblComm_17.ForeColor = System.Drawing.SystemColors.ControlText
        Me._lblComm_17.Location = New System.Drawing.Point(156, 101)
        Me._lblComm_17.Name = "_lblComm_17"
        Me._lblComm_17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblComm_17.Size = New System.Drawing.Size(30, 14)
        Me._lblComm_17.TabIndex = 45
        Me._lblComm_17.Text = "38""H"
        Me._lblComm_17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me._lblComm_3.AutoSize = True
        Me._lblComm_3.BackColor = System.Drawing.Color.Transparent
        Me._lblComm_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblComm_3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblComm_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me._lblComm_3.Location = New System.Drawing.Point(105, 101)
        Me._lblComm_3.Name = "_lblComm_3"
        Me._lblComm_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblComm_3.Size = New System.Drawing.Size(30, 14)
        Me._lblComm_3.TabIndex = 42
        Me._lblComm_3.Text = "30""H"
        Me._lblComm_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BareFrame62.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BareFrame62.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BareFrame62.Image = CType(resources.GetObject("BareFrame62.Image"), System.Drawing.Image)
        Me.BareFrame62.Location = New System.Drawing.Point(104, 168)
        Me.BareFrame62.Name = "BareFrame62"
        Me.BareFrame62.Size = New System.Drawing.Size(32, 65)
        Me.BareFrame62.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.BareFrame62.TabIndex = 69
        Me.BareFrame62.TabStop = False
        Me.BareFrame62.Tag = "62"
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.Location = New System.Drawing.Point(131, 165)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label6.Size = New System.Drawing.Size(30, 14)
        Me.Label6.TabIndex = 91
        Me.Label6.Text = "38""H"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Tab_Page1.Controls.Add(Me.TabPage12)
        Me.Tab_Page1.Controls.Add(Me.TabPage14)
        Me.Tab_Page1.Controls.Add(Me.TabPage24)
        Me.Tab_Page1.Location = New System.Drawing.Point(370, 58)
        Me.Tab_Page1.Name = "Tab_Page1"
        Me.Tab_Page1.Padding = New System.Drawing.Point(12, 3)
        Me.Tab_Page1.SelectedIndex = 0
        Me.Tab_Page1.Size = New System.Drawing.Size(300, 327)
        Me.Tab_Page1.TabIndex = 93
        Me.Tab_Page1.Tag = "1"
        Me.tbFrame.BackColor = System.Drawing.Color.White
        Me.tbFrame.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbFrame.Controls.Add(Me.Label191)
        Me.tbFrame.Controls.Add(Me.Label210)
        Me.tbFrame.Controls.Add(Me.Frame86)
        Me.tbFrame.Controls.Add(Me.Label211)
        Me.tbFrame.Controls.Add(Me.Frame46)
        Me.tbFrame.Controls.Add(Me.Label212)
        Me.tbFrame.Controls.Add(Me.Frame54)
        Me.tbFrame.Controls.Add(Me.Frame70)
        Me.tbFrame.Controls.Add(Me.Frame30)
        Me.tbFrame.Controls.Add(Me.Frame38)
        Me.tbFrame.Controls.Add(Me.Label213)
        Me.tbFrame.Controls.Add(Me.Label214)
        Me.tbFrame.Controls.Add(Me.Label215)
        Me.tbFrame.Controls.Add(Me.Label217)
        Me.tbFrame.Controls.Add(Me.Frame62)
        Me.tbFrame.Location = New System.Drawing.Point(4, 22)
        Me.tbFrame.Name = "tbFrame"
        Me.tbFrame.Size = New System.Drawing.Size(292, 301)
        Me.tbFrame.TabIndex = 1
        Me.tbFrame.Text = "Frame"
        Me.Label191.AutoSize = True
        Me.Label191.BackColor = System.Drawing.Color.White
        Me.Label191.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label191.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label191.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label191.Location = New System.Drawing.Point(108, 8)
        Me.Label191.Name = "Label191"
        Me.Label191.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label191.Size = New System.Drawing.Size(75, 14)
        Me.Label191.TabIndex = 86
        Me.Label191.Text = "Frame, E1109."
        Me.Label191.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label210.AutoSize = True
        Me.Label210.BackColor = System.Drawing.Color.Transparent
        Me.Label210.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label210.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label210.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label210.Location = New System.Drawing.Point(105, 236)
        Me.Label210.Name = "Label210"
        Me.Label210.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label210.Size = New System.Drawing.Size(30, 14)
        Me.Label210.TabIndex = 84
        Me.Label210.Text = "62""H"
        Me.Label210.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Frame86.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Frame86.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Frame86.Image = CType(resources.GetObject("Frame86.Image"), System.Drawing.Image)
        Me.Frame86.Location = New System.Drawing.Point(206, 144)
        Me.Frame86.Name = "Frame86"
        Me.Frame86.Size = New System.Drawing.Size(32, 89)
        Me.Frame86.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Frame86.TabIndex = 82
        Me.Frame86.TabStop = False
        Me.Frame86.Tag = "86"
        Me.Label211.AutoSize = True
        Me.Label211.BackColor = System.Drawing.Color.Transparent
        Me.Label211.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label211.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label211.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label211.Location = New System.Drawing.Point(207, 236)
        Me.Label211.Name = "Label211"
        Me.Label211.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label211.Size = New System.Drawing.Size(30, 14)
        Me.Label211.TabIndex = 81
        Me.Label211.Text = "86""H"
        Me.Label211.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Frame46.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Frame46.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Frame46.Image = CType(resources.GetObject("Frame46.Image"), System.Drawing.Image)
        Me.Frame46.Location = New System.Drawing.Point(206, 48)
        Me.Frame46.Name = "Frame46"
        Me.Frame46.Size = New System.Drawing.Size(32, 49)
        Me.Frame46.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Frame46.TabIndex = 80
        Me.Frame46.TabStop = False
        Me.Frame46.Tag = "46"
        Me.Label212.AutoSize = True
        Me.Label212.BackColor = System.Drawing.Color.Transparent
        Me.Label212.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label212.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label212.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label212.Location = New System.Drawing.Point(207, 101)
        Me.Label212.Name = "Label212"
        Me.Label212.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label212.Size = New System.Drawing.Size(30, 14)
        Me.Label212.TabIndex = 79
        Me.Label212.Text = "46""H"
        Me.Label212.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Frame54.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Frame54.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Frame54.Image = CType(resources.GetObject("Frame54.Image"), System.Drawing.Image)
        Me.Frame54.Location = New System.Drawing.Point(53, 176)
        Me.Frame54.Name = "Frame54"
        Me.Frame54.Size = New System.Drawing.Size(32, 57)
        Me.Frame54.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Frame54.TabIndex = 78
        Me.Frame54.TabStop = False
        Me.Frame54.Tag = "54"
        Me.Frame70.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Frame70.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Frame70.Image = CType(resources.GetObject("Frame70.Image"), System.Drawing.Image)
        Me.Frame70.Location = New System.Drawing.Point(155, 160)
        Me.Frame70.Name = "Frame70"
        Me.Frame70.Size = New System.Drawing.Size(32, 73)
        Me.Frame70.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Frame70.TabIndex = 77
        Me.Frame70.TabStop = False
        Me.Frame70.Tag = "70"
        Me.Frame30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Frame30.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Frame30.Image = CType(resources.GetObject("Frame30.Image"), System.Drawing.Image)
        Me.Frame30.Location = New System.Drawing.Point(104, 64)
        Me.Frame30.Name = "Frame30"
        Me.Frame30.Size = New System.Drawing.Size(32, 33)
        Me.Frame30.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Frame30.TabIndex = 76
        Me.Frame30.TabStop = False
        Me.Frame30.Tag = "30"
        Me.Frame38.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Frame38.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Frame38.Image = CType(resources.GetObject("Frame38.Image"), System.Drawing.Image)
        Me.Frame38.Location = New System.Drawing.Point(155, 56)
        Me.Frame38.Name = "Frame38"
        Me.Frame38.Size = New System.Drawing.Size(32, 41)
        Me.Frame38.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Frame38.TabIndex = 75
        Me.Frame38.TabStop = False
        Me.Frame38.Tag = "38"
        Me.Label213.AutoSize = True
        Me.Label213.BackColor = System.Drawing.Color.Transparent
        Me.Label213.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label213.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label213.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label213.Location = New System.Drawing.Point(156, 236)
        Me.Label213.Name = "Label213"
        Me.Label213.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label213.Size = New System.Drawing.Size(30, 14)
        Me.Label213.TabIndex = 74
        Me.Label213.Text = "70""H"
        Me.Label213.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label214.AutoSize = True
        Me.Label214.BackColor = System.Drawing.Color.Transparent
        Me.Label214.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label214.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label214.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label214.Location = New System.Drawing.Point(54, 236)
        Me.Label214.Name = "Label214"
        Me.Label214.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label214.Size = New System.Drawing.Size(30, 14)
        Me.Label214.TabIndex = 73
        Me.Label214.Text = "54""H"
        Me.Label214.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label215.AutoSize = True
        Me.Label215.BackColor = System.Drawing.Color.Transparent
        Me.Label215.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label215.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label215.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label215.Location = New System.Drawing.Point(156, 101)
        Me.Label215.Name = "Label215"
        Me.Label215.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label215.Size = New System.Drawing.Size(30, 14)
        Me.Label215.TabIndex = 72
        Me.Label215.Text = "38""H"
        Me.Label215.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label217.AutoSize = True
        Me.Label217.BackColor = System.Drawing.Color.Transparent
        Me.Label217.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label217.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label217.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label217.Location = New System.Drawing.Point(105, 101)
        Me.Label217.Name = "Label217"
        Me.Label217.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label217.Size = New System.Drawing.Size(30, 14)
        Me.Label217.TabIndex = 71
        Me.Label217.Text = "30""H"
        Me.Label217.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Frame62.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Frame62.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Frame62.Image = CType(resources.GetObject("Frame62.Image"), System.Drawing.Image)
        Me.Frame62.Location = New System.Drawing.Point(104, 168)
        Me.Frame62.Name = "Frame62"
        Me.Frame62.Size = New System.Drawing.Size(32, 65)
        Me.Frame62.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Frame62.TabIndex = 85
        Me.Frame62.TabStop = False
        Me.Frame62.Tag = "62"
        Me.tbGrooved.BackColor = System.Drawing.Color.White
        Me.tbGrooved.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbGrooved.Controls.Add(Me.Label220)
        Me.tbGrooved.Controls.Add(Me.Label221)
        Me.tbGrooved.Controls.Add(Me.frameGrooved86)
        Me.tbGrooved.Controls.Add(Me.Label222)
        Me.tbGrooved.Controls.Add(Me.frameGrooved46)
        Me.tbGrooved.Controls.Add(Me.Label223)
        Me.tbGrooved.Controls.Add(Me.frameGrooved54)
        Me.tbGrooved.Controls.Add(Me.frameGrooved70)
        Me.tbGrooved.Controls.Add(Me.frameGrooved30)
        Me.tbGrooved.Controls.Add(Me.frameGrooved38)
        Me.tbGrooved.Controls.Add(Me.Label224)
        Me.tbGrooved.Controls.Add(Me.Label225)
        Me.tbGrooved.Controls.Add(Me.Label226)
        Me.tbGrooved.Controls.Add(Me.Label227)
        Me.tbGrooved.Controls.Add(Me.frameGrooved62)
        Me.tbGrooved.Location = New System.Drawing.Point(4, 22)
        Me.tbGrooved.Name = "tbGrooved"
        Me.tbGrooved.Size = New System.Drawing.Size(292, 301)
        Me.tbGrooved.TabIndex = 2
        Me.tbGrooved.Text = "Fram, Grooved"
        Me.Label220.AutoSize = True
        Me.Label220.BackColor = System.Drawing.Color.Transparent
        Me.Label220.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label220.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label220.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label220.Location = New System.Drawing.Point(58, 8)
        Me.Label220.Name = "Label220"
        Me.Label220.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label220.Size = New System.Drawing.Size(178, 14)
        Me.Label220.TabIndex = 86
        Me.Label220.Text = "Frame, Grooved Side Cover, E1103."
        Me.Label220.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label221.AutoSize = True
        Me.Label221.BackColor = System.Drawing.Color.Transparent
        Me.Label221.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label221.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label221.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label221.Location = New System.Drawing.Point(105, 236)
        Me.Label221.Name = "Label221"
        Me.Label221.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label221.Size = New System.Drawing.Size(30, 14)
        Me.Label221.TabIndex = 84
        Me.Label221.Text = "62""H"
        Me.Label221.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.frameGrooved86.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.frameGrooved86.Cursor = System.Windows.Forms.Cursors.Hand
        Me.frameGrooved86.Image = CType(resources.GetObject("frameGrooved86.Image"), System.Drawing.Image)
        Me.frameGrooved86.Location = New System.Drawing.Point(206, 144)
        Me.frameGrooved86.Name = "frameGrooved86"
        Me.frameGrooved86.Size = New System.Drawing.Size(32, 89)
        Me.frameGrooved86.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.frameGrooved86.TabIndex = 82
        Me.frameGrooved86.TabStop = False
        Me.frameGrooved86.Tag = "86"
        Me.Label222.AutoSize = True
        Me.Label222.BackColor = System.Drawing.Color.Transparent
        Me.Label222.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label222.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label222.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label222.Location = New System.Drawing.Point(207, 236)
        Me.Label222.Name = "Label222"
        Me.Label222.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label222.Size = New System.Drawing.Size(30, 14)
        Me.Label222.TabIndex = 81
        Me.Label222.Text = "86""H"
        Me.Label222.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.frameGrooved46.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.frameGrooved46.Cursor = System.Windows.Forms.Cursors.Hand
        Me.frameGrooved46.Image = CType(resources.GetObject("frameGrooved46.Image"), System.Drawing.Image)
        Me.frameGrooved46.Location = New System.Drawing.Point(206, 48)
        Me.frameGrooved46.Name = "frameGrooved46"
        Me.frameGrooved46.Size = New System.Drawing.Size(32, 49)
        Me.frameGrooved46.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.frameGrooved46.TabIndex = 80
        Me.frameGrooved46.TabStop = False
        Me.frameGrooved46.Tag = "46"
        Me.Label223.AutoSize = True
        Me.Label223.BackColor = System.Drawing.Color.Transparent
        Me.Label223.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label223.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label223.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label223.Location = New System.Drawing.Point(207, 101)
        Me.Label223.Name = "Label223"
        Me.Label223.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label223.Size = New System.Drawing.Size(30, 14)
        Me.Label223.TabIndex = 79
        Me.Label223.Text = "46""H"
        Me.Label223.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.frameGrooved54.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.frameGrooved54.Cursor = System.Windows.Forms.Cursors.Hand
        Me.frameGrooved54.Image = CType(resources.GetObject("frameGrooved54.Image"), System.Drawing.Image)
        Me.frameGrooved54.Location = New System.Drawing.Point(53, 176)
        Me.frameGrooved54.Name = "frameGrooved54"
        Me.frameGrooved54.Size = New System.Drawing.Size(32, 57)
        Me.frameGrooved54.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.frameGrooved54.TabIndex = 78
        Me.frameGrooved54.TabStop = False
        Me.frameGrooved54.Tag = "54"
        Me.frameGrooved70.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.frameGrooved70.Cursor = System.Windows.Forms.Cursors.Hand
        Me.frameGrooved70.Image = CType(resources.GetObject("frameGrooved70.Image"), System.Drawing.Image)
        Me.frameGrooved70.Location = New System.Drawing.Point(155, 160)
        Me.frameGrooved70.Name = "frameGrooved70"
        Me.frameGrooved70.Size = New System.Drawing.Size(32, 73)
        Me.frameGrooved70.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.frameGrooved70.TabIndex = 77
        Me.frameGrooved70.TabStop = False
        Me.frameGrooved70.Tag = "70"
        Me.frameGrooved30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.frameGrooved30.Cursor = System.Windows.Forms.Cursors.Hand
        Me.frameGrooved30.Image = CType(resources.GetObject("frameGrooved30.Image"), System.Drawing.Image)
        Me.frameGrooved30.Location = New System.Drawing.Point(104, 64)
        Me.frameGrooved30.Name = "frameGrooved30"
        Me.frameGrooved30.Size = New System.Drawing.Size(32, 33)
        Me.frameGrooved30.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.frameGrooved30.TabIndex = 76
        Me.frameGrooved30.TabStop = False
        Me.frameGrooved30.Tag = "30"
        Me.frameGrooved38.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.frameGrooved38.Cursor = System.Windows.Forms.Cursors.Hand
        Me.frameGrooved38.Image = CType(resources.GetObject("frameGrooved38.Image"), System.Drawing.Image)
        Me.frameGrooved38.Location = New System.Drawing.Point(155, 56)
    End Sub
End Class
