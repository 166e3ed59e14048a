<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmBaseFrameOptions
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmBaseFrameOptions))
        Dim TreeNode1 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Painted")
        Dim TreeNode2 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Veneer")
        Dim TreeNode3 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Standard", New System.Windows.Forms.TreeNode() {TreeNode1, TreeNode2})
        Dim TreeNode4 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Painted")
        Dim TreeNode5 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Veneer")
        Dim TreeNode6 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Cable routing cutout 1 end", New System.Windows.Forms.TreeNode() {TreeNode4, TreeNode5})
        Dim TreeNode7 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Frame Top Cap", New System.Windows.Forms.TreeNode() {TreeNode3, TreeNode6})
        Dim TreeNode8 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Panited")
        Dim TreeNode9 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Standard", New System.Windows.Forms.TreeNode() {TreeNode8})
        Dim TreeNode10 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Frame Top Cap, Architectural", New System.Windows.Forms.TreeNode() {TreeNode9})
        Me.optA = New System.Windows.Forms.RadioButton()
        Me.optN = New System.Windows.Forms.RadioButton()
        Me.optJ = New System.Windows.Forms.RadioButton()
        Me.optR = New System.Windows.Forms.RadioButton()
        Me.optX = New System.Windows.Forms.RadioButton()
        Me.optF = New System.Windows.Forms.RadioButton()
        Me.grpBaseOption = New System.Windows.Forms.GroupBox()
        Me.btnOK = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.lblMsg = New System.Windows.Forms.Label()
        Me.optTopCapC = New System.Windows.Forms.RadioButton()
        Me.c1Sizer2 = New C1.Win.C1Sizer.C1Sizer()
        Me.pnlDefaultReports = New System.Windows.Forms.Panel()
        Me.label2 = New System.Windows.Forms.Label()
        Me.lstTopCapMaterial = New System.Windows.Forms.ListBox()
        Me.pnlType = New System.Windows.Forms.Panel()
        Me.label1 = New System.Windows.Forms.Label()
        Me.lstTopCapType = New System.Windows.Forms.ListBox()
        Me.optTopCap = New System.Windows.Forms.RadioButton()
        Me.optTopCapA = New System.Windows.Forms.RadioButton()
        Me.optTopCapN = New System.Windows.Forms.RadioButton()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Standard = New System.Windows.Forms.RadioButton()
        Me.CableRoutingCutoutOn1End = New System.Windows.Forms.RadioButton()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Painted = New System.Windows.Forms.RadioButton()
        Me.Veneer = New System.Windows.Forms.RadioButton()
        Me.TreeView1 = New System.Windows.Forms.TreeView()
        Me.grpBaseOption.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.c1Sizer2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.c1Sizer2.SuspendLayout()
        Me.pnlDefaultReports.SuspendLayout()
        Me.pnlType.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.SuspendLayout()
        '
        'optA
        '
        Me.optA.AutoSize = True
        Me.optA.Checked = True
        Me.optA.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optA.Location = New System.Drawing.Point(6, 19)
        Me.optA.Name = "optA"
        Me.optA.Size = New System.Drawing.Size(153, 17)
        Me.optA.TabIndex = 0
        Me.optA.TabStop = True
        Me.optA.Text = "Open base, tapered foot, A"
        Me.optA.UseVisualStyleBackColor = True
        '
        'optN
        '
        Me.optN.AutoSize = True
        Me.optN.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optN.Location = New System.Drawing.Point(6, 48)
        Me.optN.Name = "optN"
        Me.optN.Size = New System.Drawing.Size(169, 17)
        Me.optN.TabIndex = 1
        Me.optN.Text = "Base covers, no knockouts, N"
        Me.optN.UseVisualStyleBackColor = True
        '
        'optJ
        '
        Me.optJ.AutoSize = True
        Me.optJ.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optJ.Location = New System.Drawing.Point(6, 77)
        Me.optJ.Name = "optJ"
        Me.optJ.Size = New System.Drawing.Size(209, 17)
        Me.optJ.TabIndex = 2
        Me.optJ.Text = "Base covers, power/data knockouts, J"
        Me.optJ.UseVisualStyleBackColor = True
        '
        'optR
        '
        Me.optR.AutoSize = True
        Me.optR.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optR.Location = New System.Drawing.Point(6, 106)
        Me.optR.Name = "optR"
        Me.optR.Size = New System.Drawing.Size(423, 17)
        Me.optR.TabIndex = 3
        Me.optR.Text = "Base covers, power/data knockouts (meets Chicago electrical code requirements, R"
        Me.optR.UseVisualStyleBackColor = True
        '
        'optX
        '
        Me.optX.AutoSize = True
        Me.optX.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optX.Location = New System.Drawing.Point(6, 135)
        Me.optX.Name = "optX"
        Me.optX.Size = New System.Drawing.Size(113, 17)
        Me.optX.TabIndex = 4
        Me.optX.Text = "No base covers, X"
        Me.optX.UseVisualStyleBackColor = True
        '
        'optF
        '
        Me.optF.AutoSize = True
        Me.optF.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optF.Location = New System.Drawing.Point(6, 164)
        Me.optF.Name = "optF"
        Me.optF.Size = New System.Drawing.Size(219, 17)
        Me.optF.TabIndex = 5
        Me.optF.Text = "No base, for use with architectural foot, F"
        Me.optF.UseVisualStyleBackColor = True
        '
        'grpBaseOption
        '
        Me.grpBaseOption.Controls.Add(Me.optA)
        Me.grpBaseOption.Controls.Add(Me.optF)
        Me.grpBaseOption.Controls.Add(Me.optN)
        Me.grpBaseOption.Controls.Add(Me.optX)
        Me.grpBaseOption.Controls.Add(Me.optJ)
        Me.grpBaseOption.Controls.Add(Me.optR)
        Me.grpBaseOption.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpBaseOption.Location = New System.Drawing.Point(8, 191)
        Me.grpBaseOption.Name = "grpBaseOption"
        Me.grpBaseOption.Size = New System.Drawing.Size(463, 190)
        Me.grpBaseOption.TabIndex = 6
        Me.grpBaseOption.TabStop = False
        Me.grpBaseOption.Text = "Base Option"
        '
        'btnOK
        '
        Me.btnOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnOK.Location = New System.Drawing.Point(205, 386)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(74, 24)
        Me.btnOK.TabIndex = 7
        Me.btnOK.Text = "OK"
        Me.btnOK.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.Location = New System.Drawing.Point(332, 387)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(74, 24)
        Me.btnCancel.TabIndex = 8
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.lblMsg)
        Me.GroupBox2.Controls.Add(Me.optTopCapC)
        Me.GroupBox2.Controls.Add(Me.c1Sizer2)
        Me.GroupBox2.Controls.Add(Me.optTopCap)
        Me.GroupBox2.Controls.Add(Me.optTopCapA)
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(8, 12)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(463, 173)
        Me.GroupBox2.TabIndex = 10
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Frame Top Cap Specification Information"
        '
        'lblMsg
        '
        Me.lblMsg.BackColor = System.Drawing.Color.LightYellow
        Me.lblMsg.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMsg.Location = New System.Drawing.Point(14, 128)
        Me.lblMsg.Name = "lblMsg"
        Me.lblMsg.Size = New System.Drawing.Size(441, 40)
        Me.lblMsg.TabIndex = 16
        Me.lblMsg.Text = resources.GetString("lblMsg.Text")
        '
        'optTopCapC
        '
        Me.optTopCapC.AutoSize = True
        Me.optTopCapC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optTopCapC.Location = New System.Drawing.Point(322, 19)
        Me.optTopCapC.Name = "optTopCapC"
        Me.optTopCapC.Size = New System.Drawing.Size(122, 17)
        Me.optTopCapC.TabIndex = 15
        Me.optTopCapC.Text = "Continuous (Manual)"
        Me.optTopCapC.UseVisualStyleBackColor = True
        '
        'c1Sizer2
        '
        Me.c1Sizer2.BackColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.c1Sizer2.Border.Color = System.Drawing.SystemColors.GradientActiveCaption
        Me.c1Sizer2.Border.Corners = New C1.Win.C1Sizer.Corners(CType(3, Byte), CType(3, Byte), CType(3, Byte), CType(3, Byte))
        Me.c1Sizer2.Border.Thickness = New System.Windows.Forms.Padding(1)
        Me.c1Sizer2.Controls.Add(Me.pnlDefaultReports)
        Me.c1Sizer2.Controls.Add(Me.pnlType)
        Me.c1Sizer2.Gradient.BackColor2 = System.Drawing.Color.Teal
        Me.c1Sizer2.GridDefinition = "88.0952380952381:True:False;" & Global.Microsoft.VisualBasic.ChrW(9) & "48.2993197278912:True:False;48.9795918367347:True:False;"
        Me.c1Sizer2.Location = New System.Drawing.Point(14, 42)
        Me.c1Sizer2.Name = "c1Sizer2"
        Me.c1Sizer2.Size = New System.Drawing.Size(441, 84)
        Me.c1Sizer2.SplitterWidth = 2
        Me.c1Sizer2.TabIndex = 13
        '
        'pnlDefaultReports
        '
        Me.pnlDefaultReports.BackColor = System.Drawing.Color.White
        Me.pnlDefaultReports.Controls.Add(Me.label2)
        Me.pnlDefaultReports.Controls.Add(Me.lstTopCapMaterial)
        Me.pnlDefaultReports.Location = New System.Drawing.Point(220, 5)
        Me.pnlDefaultReports.Name = "pnlDefaultReports"
        Me.pnlDefaultReports.Size = New System.Drawing.Size(216, 74)
        Me.pnlDefaultReports.TabIndex = 3
        '
        'label2
        '
        Me.label2.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.label2.Dock = System.Windows.Forms.DockStyle.Top
        Me.label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label2.Location = New System.Drawing.Point(0, 0)
        Me.label2.Name = "label2"
        Me.label2.Size = New System.Drawing.Size(216, 20)
        Me.label2.TabIndex = 2
        Me.label2.Text = "Surface Material"
        Me.label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lstTopCapMaterial
        '
        Me.lstTopCapMaterial.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lstTopCapMaterial.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lstTopCapMaterial.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstTopCapMaterial.FormattingEnabled = True
        Me.lstTopCapMaterial.HorizontalScrollbar = True
        Me.lstTopCapMaterial.Items.AddRange(New Object() {"Painted", "Veneer"})
        Me.lstTopCapMaterial.Location = New System.Drawing.Point(0, 22)
        Me.lstTopCapMaterial.Name = "lstTopCapMaterial"
        Me.lstTopCapMaterial.Size = New System.Drawing.Size(216, 26)
        Me.lstTopCapMaterial.TabIndex = 1
        '
        'pnlType
        '
        Me.pnlType.BackColor = System.Drawing.Color.White
        Me.pnlType.Controls.Add(Me.label1)
        Me.pnlType.Controls.Add(Me.lstTopCapType)
        Me.pnlType.Location = New System.Drawing.Point(5, 5)
        Me.pnlType.Name = "pnlType"
        Me.pnlType.Size = New System.Drawing.Size(213, 74)
        Me.pnlType.TabIndex = 2
        '
        'label1
        '
        Me.label1.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.label1.Dock = System.Windows.Forms.DockStyle.Top
        Me.label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label1.Location = New System.Drawing.Point(0, 0)
        Me.label1.Name = "label1"
        Me.label1.Size = New System.Drawing.Size(213, 20)
        Me.label1.TabIndex = 1
        Me.label1.Text = "Type"
        Me.label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lstTopCapType
        '
        Me.lstTopCapType.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lstTopCapType.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lstTopCapType.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstTopCapType.FormattingEnabled = True
        Me.lstTopCapType.Items.AddRange(New Object() {"Standard, for single frame, no cutout", "Cable routing cutout on left end", "Cable routing cutout on right end"})
        Me.lstTopCapType.Location = New System.Drawing.Point(0, 22)
        Me.lstTopCapType.Name = "lstTopCapType"
        Me.lstTopCapType.Size = New System.Drawing.Size(210, 39)
        Me.lstTopCapType.TabIndex = 0
        '
        'optTopCap
        '
        Me.optTopCap.AutoSize = True
        Me.optTopCap.Checked = True
        Me.optTopCap.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optTopCap.Location = New System.Drawing.Point(14, 19)
        Me.optTopCap.Name = "optTopCap"
        Me.optTopCap.Size = New System.Drawing.Size(142, 17)
        Me.optTopCap.TabIndex = 0
        Me.optTopCap.TabStop = True
        Me.optTopCap.Text = "Frame top cap, Standard"
        Me.optTopCap.UseVisualStyleBackColor = True
        '
        'optTopCapA
        '
        Me.optTopCapA.AutoSize = True
        Me.optTopCapA.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optTopCapA.Location = New System.Drawing.Point(161, 19)
        Me.optTopCapA.Name = "optTopCapA"
        Me.optTopCapA.Size = New System.Drawing.Size(155, 17)
        Me.optTopCapA.TabIndex = 1
        Me.optTopCapA.Text = "Frame top cap,Architectural"
        Me.optTopCapA.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.optTopCapA.UseVisualStyleBackColor = True
        '
        'optTopCapN
        '
        Me.optTopCapN.AutoSize = True
        Me.optTopCapN.Enabled = False
        Me.optTopCapN.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optTopCapN.Location = New System.Drawing.Point(692, 168)
        Me.optTopCapN.Name = "optTopCapN"
        Me.optTopCapN.Size = New System.Drawing.Size(51, 17)
        Me.optTopCapN.TabIndex = 14
        Me.optTopCapN.Text = "None"
        Me.optTopCapN.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Standard)
        Me.GroupBox3.Controls.Add(Me.CableRoutingCutoutOn1End)
        Me.GroupBox3.Location = New System.Drawing.Point(975, 231)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(174, 68)
        Me.GroupBox3.TabIndex = 11
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Type"
        '
        'Standard
        '
        Me.Standard.AutoSize = True
        Me.Standard.Checked = True
        Me.Standard.Location = New System.Drawing.Point(6, 19)
        Me.Standard.Name = "Standard"
        Me.Standard.Size = New System.Drawing.Size(68, 17)
        Me.Standard.TabIndex = 0
        Me.Standard.TabStop = True
        Me.Standard.Text = "Standard"
        Me.Standard.UseVisualStyleBackColor = True
        '
        'CableRoutingCutoutOn1End
        '
        Me.CableRoutingCutoutOn1End.AutoSize = True
        Me.CableRoutingCutoutOn1End.Location = New System.Drawing.Point(6, 42)
        Me.CableRoutingCutoutOn1End.Name = "CableRoutingCutoutOn1End"
        Me.CableRoutingCutoutOn1End.Size = New System.Drawing.Size(165, 17)
        Me.CableRoutingCutoutOn1End.TabIndex = 1
        Me.CableRoutingCutoutOn1End.Text = "Cable routing cutout on 1 end"
        Me.CableRoutingCutoutOn1End.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Painted)
        Me.GroupBox4.Controls.Add(Me.Veneer)
        Me.GroupBox4.Location = New System.Drawing.Point(888, 231)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(81, 68)
        Me.GroupBox4.TabIndex = 12
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Material"
        '
        'Painted
        '
        Me.Painted.AutoSize = True
        Me.Painted.Checked = True
        Me.Painted.Location = New System.Drawing.Point(6, 19)
        Me.Painted.Name = "Painted"
        Me.Painted.Size = New System.Drawing.Size(61, 17)
        Me.Painted.TabIndex = 0
        Me.Painted.TabStop = True
        Me.Painted.Text = "Panited"
        Me.Painted.UseVisualStyleBackColor = True
        '
        'Veneer
        '
        Me.Veneer.AutoSize = True
        Me.Veneer.Location = New System.Drawing.Point(6, 42)
        Me.Veneer.Name = "Veneer"
        Me.Veneer.Size = New System.Drawing.Size(59, 17)
        Me.Veneer.TabIndex = 1
        Me.Veneer.Text = "Veneer"
        Me.Veneer.UseVisualStyleBackColor = True
        '
        'TreeView1
        '
        Me.TreeView1.Location = New System.Drawing.Point(961, 31)
        Me.TreeView1.Name = "TreeView1"
        TreeNode1.Name = "Node4"
        TreeNode1.Text = "Painted"
        TreeNode2.Name = "Node5"
        TreeNode2.Text = "Veneer"
        TreeNode3.Name = "Node2"
        TreeNode3.Text = "Standard"
        TreeNode4.Name = "Node6"
        TreeNode4.Text = "Painted"
        TreeNode5.Name = "Node7"
        TreeNode5.Text = "Veneer"
        TreeNode6.Name = "Node3"
        TreeNode6.Text = "Cable routing cutout 1 end"
        TreeNode7.Name = "Node0"
        TreeNode7.Text = "Frame Top Cap"
        TreeNode8.Name = "Node9"
        TreeNode8.Text = "Panited"
        TreeNode9.Name = "Node8"
        TreeNode9.Text = "Standard"
        TreeNode10.Name = "Node1"
        TreeNode10.Text = "Frame Top Cap, Architectural"
        Me.TreeView1.Nodes.AddRange(New System.Windows.Forms.TreeNode() {TreeNode7, TreeNode10})
        Me.TreeView1.Size = New System.Drawing.Size(188, 180)
        Me.TreeView1.TabIndex = 11
        '
        'frmBaseFrameOptions
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(479, 417)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.optTopCapN)
        Me.Controls.Add(Me.TreeView1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.grpBaseOption)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(495, 455)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(495, 260)
        Me.Name = "frmBaseFrameOptions"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Frame Option"
        Me.TopMost = True
        Me.grpBaseOption.ResumeLayout(False)
        Me.grpBaseOption.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.c1Sizer2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.c1Sizer2.ResumeLayout(False)
        Me.pnlDefaultReports.ResumeLayout(False)
        Me.pnlType.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents optA As System.Windows.Forms.RadioButton
    Friend WithEvents optN As System.Windows.Forms.RadioButton
    Friend WithEvents optJ As System.Windows.Forms.RadioButton
    Friend WithEvents optR As System.Windows.Forms.RadioButton
    Friend WithEvents optX As System.Windows.Forms.RadioButton
    Friend WithEvents optF As System.Windows.Forms.RadioButton
    Friend WithEvents grpBaseOption As System.Windows.Forms.GroupBox
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents optTopCap As System.Windows.Forms.RadioButton
    Friend WithEvents optTopCapA As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Painted As System.Windows.Forms.RadioButton
    Friend WithEvents Veneer As System.Windows.Forms.RadioButton
    Friend WithEvents Standard As System.Windows.Forms.RadioButton
    Friend WithEvents CableRoutingCutoutOn1End As System.Windows.Forms.RadioButton
    Friend WithEvents TreeView1 As System.Windows.Forms.TreeView
    Private WithEvents c1Sizer2 As C1.Win.C1Sizer.C1Sizer
    Private WithEvents pnlDefaultReports As System.Windows.Forms.Panel
    Private WithEvents label2 As System.Windows.Forms.Label
    Private WithEvents lstTopCapMaterial As System.Windows.Forms.ListBox
    Private WithEvents pnlType As System.Windows.Forms.Panel
    Private WithEvents label1 As System.Windows.Forms.Label
    Private WithEvents lstTopCapType As System.Windows.Forms.ListBox
    Friend WithEvents optTopCapN As System.Windows.Forms.RadioButton
    Friend WithEvents lblMsg As System.Windows.Forms.Label
    Friend WithEvents optTopCapC As System.Windows.Forms.RadioButton
End Class
