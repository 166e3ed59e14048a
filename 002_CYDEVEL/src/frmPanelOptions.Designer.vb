<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPanelOptions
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPanelOptions))
        Me.pnlBareFrameOptions = New System.Windows.Forms.Panel()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.optMonorail = New System.Windows.Forms.RadioButton()
        Me.fraTopCapMaterial = New System.Windows.Forms.GroupBox()
        Me.optTopCap_P_Arch = New System.Windows.Forms.RadioButton()
        Me.optTopCap_V_Arch = New System.Windows.Forms.RadioButton()
        Me.optTopCap_Standard = New System.Windows.Forms.RadioButton()
        Me.optTopCap_Veneer = New System.Windows.Forms.RadioButton()
        Me.optTopcap_N = New System.Windows.Forms.RadioButton()
        Me.optFrameTopcapE1260 = New System.Windows.Forms.RadioButton()
        Me.optFrameTopcapNone = New System.Windows.Forms.RadioButton()
        Me.fraSideCovers = New System.Windows.Forms.GroupBox()
        Me.fraSideCoverReceps = New System.Windows.Forms.GroupBox()
        Me.SideCover1Receptacles_R = New System.Windows.Forms.RadioButton()
        Me.SideCoverNoReceptacles_N = New System.Windows.Forms.RadioButton()
        Me.SideCover2Receptacles_J = New System.Windows.Forms.RadioButton()
        Me.optGroovedSideCover = New System.Windows.Forms.RadioButton()
        Me.optFlatSideCover = New System.Windows.Forms.RadioButton()
        Me.optNoSideCover = New System.Windows.Forms.RadioButton()
        Me.fraPowerBareFrame = New System.Windows.Forms.GroupBox()
        Me.optPowerE1358 = New System.Windows.Forms.RadioButton()
        Me.E1354_PwrSection = New System.Windows.Forms.GroupBox()
        Me.E1354E1 = New System.Windows.Forms.RadioButton()
        Me.E1354E2 = New System.Windows.Forms.RadioButton()
        Me.E1354E = New System.Windows.Forms.RadioButton()
        Me.optbareframePowerNone = New System.Windows.Forms.RadioButton()
        Me.optPowerE1311 = New System.Windows.Forms.RadioButton()
        Me.optPowerE1357 = New System.Windows.Forms.RadioButton()
        Me.optPowerE1354 = New System.Windows.Forms.RadioButton()
        Me.E1311_PwrSection = New System.Windows.Forms.GroupBox()
        Me.E1311CS = New System.Windows.Forms.RadioButton()
        Me.E1311D = New System.Windows.Forms.RadioButton()
        Me.E1311BI = New System.Windows.Forms.RadioButton()
        Me.E1311CI = New System.Windows.Forms.RadioButton()
        Me.E1311DN = New System.Windows.Forms.RadioButton()
        Me.E1311B = New System.Windows.Forms.RadioButton()
        Me.E1311C = New System.Windows.Forms.RadioButton()
        Me.E1311A = New System.Windows.Forms.RadioButton()
        Me.optPowerE1343 = New System.Windows.Forms.RadioButton()
        Me.fraMonorail = New System.Windows.Forms.GroupBox()
        Me.optNoMonorail = New System.Windows.Forms.RadioButton()
        Me.optDrawRod = New System.Windows.Forms.RadioButton()
        Me.optNoDrawRod = New System.Windows.Forms.RadioButton()
        Me.fraDrawRod = New System.Windows.Forms.GroupBox()
        Me.fraFramePowerOptions = New System.Windows.Forms.GroupBox()
        Me.optPowerH = New System.Windows.Forms.RadioButton()
        Me.OptpowerG = New System.Windows.Forms.RadioButton()
        Me.optPowerR = New System.Windows.Forms.RadioButton()
        Me.optPowerJ = New System.Windows.Forms.RadioButton()
        Me.optPowerN = New System.Windows.Forms.RadioButton()
        Me.btnOK = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.fraDoorLeverLock = New System.Windows.Forms.GroupBox()
        Me.optDoorLeverLock_W = New System.Windows.Forms.RadioButton()
        Me.optDoorLeverLock_O = New System.Windows.Forms.RadioButton()
        Me.optDoorLeverLock_N = New System.Windows.Forms.RadioButton()
        Me.fraDoorSwing = New System.Windows.Forms.GroupBox()
        Me.optDoorSwing_L = New System.Windows.Forms.RadioButton()
        Me.optDoorSwing_R = New System.Windows.Forms.RadioButton()
        Me.fraDoorLeverBevel = New System.Windows.Forms.GroupBox()
        Me.optDoorLeverBevel_S = New System.Windows.Forms.RadioButton()
        Me.optDoorLeverBevel_R = New System.Windows.Forms.RadioButton()
        Me.pnlDoorFrame = New System.Windows.Forms.Panel()
        Me.E1354N = New System.Windows.Forms.RadioButton()
        Me.E1311None = New System.Windows.Forms.RadioButton()
        Me.pnlBareFrameOptions.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.fraTopCapMaterial.SuspendLayout()
        Me.fraSideCovers.SuspendLayout()
        Me.fraSideCoverReceps.SuspendLayout()
        Me.fraPowerBareFrame.SuspendLayout()
        Me.E1354_PwrSection.SuspendLayout()
        Me.E1311_PwrSection.SuspendLayout()
        Me.fraMonorail.SuspendLayout()
        Me.fraDrawRod.SuspendLayout()
        Me.fraFramePowerOptions.SuspendLayout()
        Me.fraDoorLeverLock.SuspendLayout()
        Me.fraDoorSwing.SuspendLayout()
        Me.fraDoorLeverBevel.SuspendLayout()
        Me.pnlDoorFrame.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnlBareFrameOptions
        '
        Me.pnlBareFrameOptions.Controls.Add(Me.GroupBox1)
        Me.pnlBareFrameOptions.Controls.Add(Me.fraSideCovers)
        Me.pnlBareFrameOptions.Controls.Add(Me.fraPowerBareFrame)
        Me.pnlBareFrameOptions.Location = New System.Drawing.Point(0, 65)
        Me.pnlBareFrameOptions.Name = "pnlBareFrameOptions"
        Me.pnlBareFrameOptions.Size = New System.Drawing.Size(561, 373)
        Me.pnlBareFrameOptions.TabIndex = 21
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.optMonorail)
        Me.GroupBox1.Controls.Add(Me.fraTopCapMaterial)
        Me.GroupBox1.Controls.Add(Me.optFrameTopcapE1260)
        Me.GroupBox1.Controls.Add(Me.optFrameTopcapNone)
        Me.GroupBox1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.Black
        Me.GroupBox1.Location = New System.Drawing.Point(12, 0)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(490, 94)
        Me.GroupBox1.TabIndex = 27
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Frame Top Cap / Monorail"
        '
        'optMonorail
        '
        Me.optMonorail.AutoSize = True
        Me.optMonorail.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optMonorail.ForeColor = System.Drawing.Color.Black
        Me.optMonorail.Location = New System.Drawing.Point(177, 20)
        Me.optMonorail.Name = "optMonorail"
        Me.optMonorail.Size = New System.Drawing.Size(106, 18)
        Me.optMonorail.TabIndex = 1
        Me.optMonorail.Text = "Monorail(E1267.)"
        Me.optMonorail.UseVisualStyleBackColor = True
        '
        'fraTopCapMaterial
        '
        Me.fraTopCapMaterial.Controls.Add(Me.optTopCap_P_Arch)
        Me.fraTopCapMaterial.Controls.Add(Me.optTopCap_V_Arch)
        Me.fraTopCapMaterial.Controls.Add(Me.optTopCap_Standard)
        Me.fraTopCapMaterial.Controls.Add(Me.optTopCap_Veneer)
        Me.fraTopCapMaterial.Controls.Add(Me.optTopcap_N)
        Me.fraTopCapMaterial.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraTopCapMaterial.ForeColor = System.Drawing.Color.Black
        Me.fraTopCapMaterial.Location = New System.Drawing.Point(8, 44)
        Me.fraTopCapMaterial.Name = "fraTopCapMaterial"
        Me.fraTopCapMaterial.Size = New System.Drawing.Size(476, 45)
        Me.fraTopCapMaterial.TabIndex = 0
        Me.fraTopCapMaterial.TabStop = False
        Me.fraTopCapMaterial.Text = "Frame Top Cap Material"
        '
        'optTopCap_P_Arch
        '
        Me.optTopCap_P_Arch.AutoSize = True
        Me.optTopCap_P_Arch.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optTopCap_P_Arch.ForeColor = System.Drawing.Color.Black
        Me.optTopCap_P_Arch.Location = New System.Drawing.Point(98, 21)
        Me.optTopCap_P_Arch.Name = "optTopCap_P_Arch"
        Me.optTopCap_P_Arch.Size = New System.Drawing.Size(143, 18)
        Me.optTopCap_P_Arch.TabIndex = 3
        Me.optTopCap_P_Arch.Text = "(A) Painted Architectural"
        Me.optTopCap_P_Arch.UseVisualStyleBackColor = True
        '
        'optTopCap_V_Arch
        '
        Me.optTopCap_V_Arch.AutoSize = True
        Me.optTopCap_V_Arch.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optTopCap_V_Arch.ForeColor = System.Drawing.Color.Black
        Me.optTopCap_V_Arch.Location = New System.Drawing.Point(328, 21)
        Me.optTopCap_V_Arch.Name = "optTopCap_V_Arch"
        Me.optTopCap_V_Arch.Size = New System.Drawing.Size(142, 18)
        Me.optTopCap_V_Arch.TabIndex = 2
        Me.optTopCap_V_Arch.Text = "(B) Veneer Architectural"
        Me.optTopCap_V_Arch.UseVisualStyleBackColor = True
        '
        'optTopCap_Standard
        '
        Me.optTopCap_Standard.AutoSize = True
        Me.optTopCap_Standard.Checked = True
        Me.optTopCap_Standard.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optTopCap_Standard.ForeColor = System.Drawing.Color.Black
        Me.optTopCap_Standard.Location = New System.Drawing.Point(8, 21)
        Me.optTopCap_Standard.Name = "optTopCap_Standard"
        Me.optTopCap_Standard.Size = New System.Drawing.Size(87, 18)
        Me.optTopCap_Standard.TabIndex = 1
        Me.optTopCap_Standard.TabStop = True
        Me.optTopCap_Standard.Text = "(S) Standard"
        Me.optTopCap_Standard.UseVisualStyleBackColor = True
        '
        'optTopCap_Veneer
        '
        Me.optTopCap_Veneer.AutoSize = True
        Me.optTopCap_Veneer.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optTopCap_Veneer.ForeColor = System.Drawing.Color.Black
        Me.optTopCap_Veneer.Location = New System.Drawing.Point(244, 21)
        Me.optTopCap_Veneer.Name = "optTopCap_Veneer"
        Me.optTopCap_Veneer.Size = New System.Drawing.Size(81, 18)
        Me.optTopCap_Veneer.TabIndex = 0
        Me.optTopCap_Veneer.Text = "(W) Veneer"
        Me.optTopCap_Veneer.UseVisualStyleBackColor = True
        '
        'optTopcap_N
        '
        Me.optTopcap_N.AutoSize = True
        Me.optTopcap_N.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optTopcap_N.ForeColor = System.Drawing.Color.Black
        Me.optTopcap_N.Location = New System.Drawing.Point(328, 22)
        Me.optTopcap_N.Name = "optTopcap_N"
        Me.optTopcap_N.Size = New System.Drawing.Size(49, 17)
        Me.optTopcap_N.TabIndex = 4
        Me.optTopcap_N.Text = "none"
        Me.optTopcap_N.UseVisualStyleBackColor = True
        Me.optTopcap_N.Visible = False
        '
        'optFrameTopcapE1260
        '
        Me.optFrameTopcapE1260.AutoSize = True
        Me.optFrameTopcapE1260.Checked = True
        Me.optFrameTopcapE1260.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optFrameTopcapE1260.ForeColor = System.Drawing.Color.Black
        Me.optFrameTopcapE1260.Location = New System.Drawing.Point(8, 20)
        Me.optFrameTopcapE1260.Name = "optFrameTopcapE1260"
        Me.optFrameTopcapE1260.Size = New System.Drawing.Size(138, 18)
        Me.optFrameTopcapE1260.TabIndex = 1
        Me.optFrameTopcapE1260.TabStop = True
        Me.optFrameTopcapE1260.Text = " Frame top cap(E1260.)"
        Me.optFrameTopcapE1260.UseVisualStyleBackColor = True
        '
        'optFrameTopcapNone
        '
        Me.optFrameTopcapNone.AutoSize = True
        Me.optFrameTopcapNone.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optFrameTopcapNone.ForeColor = System.Drawing.Color.Black
        Me.optFrameTopcapNone.Location = New System.Drawing.Point(314, 20)
        Me.optFrameTopcapNone.Name = "optFrameTopcapNone"
        Me.optFrameTopcapNone.Size = New System.Drawing.Size(50, 18)
        Me.optFrameTopcapNone.TabIndex = 0
        Me.optFrameTopcapNone.Text = "None"
        Me.optFrameTopcapNone.UseVisualStyleBackColor = True
        '
        'fraSideCovers
        '
        Me.fraSideCovers.Controls.Add(Me.fraSideCoverReceps)
        Me.fraSideCovers.Controls.Add(Me.optGroovedSideCover)
        Me.fraSideCovers.Controls.Add(Me.optFlatSideCover)
        Me.fraSideCovers.Controls.Add(Me.optNoSideCover)
        Me.fraSideCovers.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraSideCovers.ForeColor = System.Drawing.Color.Black
        Me.fraSideCovers.Location = New System.Drawing.Point(12, 100)
        Me.fraSideCovers.Name = "fraSideCovers"
        Me.fraSideCovers.Size = New System.Drawing.Size(490, 125)
        Me.fraSideCovers.TabIndex = 14
        Me.fraSideCovers.TabStop = False
        Me.fraSideCovers.Text = "Side Cover"
        '
        'fraSideCoverReceps
        '
        Me.fraSideCoverReceps.Controls.Add(Me.SideCover1Receptacles_R)
        Me.fraSideCoverReceps.Controls.Add(Me.SideCoverNoReceptacles_N)
        Me.fraSideCoverReceps.Controls.Add(Me.SideCover2Receptacles_J)
        Me.fraSideCoverReceps.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraSideCoverReceps.ForeColor = System.Drawing.Color.Black
        Me.fraSideCoverReceps.Location = New System.Drawing.Point(8, 39)
        Me.fraSideCoverReceps.Name = "fraSideCoverReceps"
        Me.fraSideCoverReceps.Size = New System.Drawing.Size(470, 81)
        Me.fraSideCoverReceps.TabIndex = 25
        Me.fraSideCoverReceps.TabStop = False
        Me.fraSideCoverReceps.Text = "Receptacle / Data"
        '
        'SideCover1Receptacles_R
        '
        Me.SideCover1Receptacles_R.AutoSize = True
        Me.SideCover1Receptacles_R.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SideCover1Receptacles_R.ForeColor = System.Drawing.Color.Black
        Me.SideCover1Receptacles_R.Location = New System.Drawing.Point(9, 62)
        Me.SideCover1Receptacles_R.Name = "SideCover1Receptacles_R"
        Me.SideCover1Receptacles_R.Size = New System.Drawing.Size(148, 18)
        Me.SideCover1Receptacles_R.TabIndex = 2
        Me.SideCover1Receptacles_R.Text = "(R) 1 Receptacle Chicago"
        Me.SideCover1Receptacles_R.UseVisualStyleBackColor = True
        '
        'SideCoverNoReceptacles_N
        '
        Me.SideCoverNoReceptacles_N.AutoSize = True
        Me.SideCoverNoReceptacles_N.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SideCoverNoReceptacles_N.ForeColor = System.Drawing.Color.Black
        Me.SideCoverNoReceptacles_N.Location = New System.Drawing.Point(9, 20)
        Me.SideCoverNoReceptacles_N.Name = "SideCoverNoReceptacles_N"
        Me.SideCoverNoReceptacles_N.Size = New System.Drawing.Size(110, 18)
        Me.SideCoverNoReceptacles_N.TabIndex = 1
        Me.SideCoverNoReceptacles_N.Text = "(N) No receptacle"
        Me.SideCoverNoReceptacles_N.UseVisualStyleBackColor = True
        '
        'SideCover2Receptacles_J
        '
        Me.SideCover2Receptacles_J.AutoSize = True
        Me.SideCover2Receptacles_J.Checked = True
        Me.SideCover2Receptacles_J.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SideCover2Receptacles_J.ForeColor = System.Drawing.Color.Black
        Me.SideCover2Receptacles_J.Location = New System.Drawing.Point(9, 41)
        Me.SideCover2Receptacles_J.Name = "SideCover2Receptacles_J"
        Me.SideCover2Receptacles_J.Size = New System.Drawing.Size(230, 18)
        Me.SideCover2Receptacles_J.TabIndex = 0
        Me.SideCover2Receptacles_J.TabStop = True
        Me.SideCover2Receptacles_J.Text = "(J) 2 Receptacle and 1 communication port"
        Me.SideCover2Receptacles_J.UseVisualStyleBackColor = True
        '
        'optGroovedSideCover
        '
        Me.optGroovedSideCover.AutoSize = True
        Me.optGroovedSideCover.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optGroovedSideCover.ForeColor = System.Drawing.Color.Black
        Me.optGroovedSideCover.Location = New System.Drawing.Point(151, 19)
        Me.optGroovedSideCover.Name = "optGroovedSideCover"
        Me.optGroovedSideCover.Size = New System.Drawing.Size(138, 18)
        Me.optGroovedSideCover.TabIndex = 2
        Me.optGroovedSideCover.Text = "Grooved base (E1264.)"
        Me.optGroovedSideCover.UseVisualStyleBackColor = True
        '
        'optFlatSideCover
        '
        Me.optFlatSideCover.AutoSize = True
        Me.optFlatSideCover.Checked = True
        Me.optFlatSideCover.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optFlatSideCover.ForeColor = System.Drawing.Color.Black
        Me.optFlatSideCover.Location = New System.Drawing.Point(8, 19)
        Me.optFlatSideCover.Name = "optFlatSideCover"
        Me.optFlatSideCover.Size = New System.Drawing.Size(118, 18)
        Me.optFlatSideCover.TabIndex = 1
        Me.optFlatSideCover.TabStop = True
        Me.optFlatSideCover.Text = "Plain base (E1263.)"
        Me.optFlatSideCover.UseVisualStyleBackColor = True
        '
        'optNoSideCover
        '
        Me.optNoSideCover.AutoSize = True
        Me.optNoSideCover.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optNoSideCover.ForeColor = System.Drawing.Color.Black
        Me.optNoSideCover.Location = New System.Drawing.Point(314, 19)
        Me.optNoSideCover.Name = "optNoSideCover"
        Me.optNoSideCover.Size = New System.Drawing.Size(50, 18)
        Me.optNoSideCover.TabIndex = 0
        Me.optNoSideCover.Text = "None"
        Me.optNoSideCover.UseVisualStyleBackColor = True
        '
        'fraPowerBareFrame
        '
        Me.fraPowerBareFrame.Controls.Add(Me.optPowerE1358)
        Me.fraPowerBareFrame.Controls.Add(Me.E1354_PwrSection)
        Me.fraPowerBareFrame.Controls.Add(Me.optbareframePowerNone)
        Me.fraPowerBareFrame.Controls.Add(Me.optPowerE1311)
        Me.fraPowerBareFrame.Controls.Add(Me.optPowerE1357)
        Me.fraPowerBareFrame.Controls.Add(Me.optPowerE1354)
        Me.fraPowerBareFrame.Controls.Add(Me.E1311_PwrSection)
        Me.fraPowerBareFrame.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraPowerBareFrame.ForeColor = System.Drawing.Color.Black
        Me.fraPowerBareFrame.Location = New System.Drawing.Point(12, 234)
        Me.fraPowerBareFrame.Name = "fraPowerBareFrame"
        Me.fraPowerBareFrame.Size = New System.Drawing.Size(540, 131)
        Me.fraPowerBareFrame.TabIndex = 11
        Me.fraPowerBareFrame.TabStop = False
        Me.fraPowerBareFrame.Text = "Bare Frame Power Option"
        '
        'optPowerE1358
        '
        Me.optPowerE1358.AutoSize = True
        Me.optPowerE1358.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optPowerE1358.ForeColor = System.Drawing.Color.Black
        Me.optPowerE1358.Location = New System.Drawing.Point(8, 80)
        Me.optPowerE1358.Name = "optPowerE1358"
        Me.optPowerE1358.Size = New System.Drawing.Size(176, 18)
        Me.optPowerE1358.TabIndex = 10
        Me.optPowerE1358.Text = "Vertical wire harness (E1358. )"
        Me.optPowerE1358.UseVisualStyleBackColor = True
        '
        'E1354_PwrSection
        '
        Me.E1354_PwrSection.Controls.Add(Me.E1354E1)
        Me.E1354_PwrSection.Controls.Add(Me.E1354E2)
        Me.E1354_PwrSection.Controls.Add(Me.E1354E)
        Me.E1354_PwrSection.Controls.Add(Me.E1354N)
        Me.E1354_PwrSection.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.E1354_PwrSection.ForeColor = System.Drawing.Color.Black
        Me.E1354_PwrSection.Location = New System.Drawing.Point(217, 10)
        Me.E1354_PwrSection.Name = "E1354_PwrSection"
        Me.E1354_PwrSection.Size = New System.Drawing.Size(156, 100)
        Me.E1354_PwrSection.TabIndex = 28
        Me.E1354_PwrSection.TabStop = False
        Me.E1354_PwrSection.Text = "Section"
        Me.E1354_PwrSection.Visible = False
        '
        'E1354E1
        '
        Me.E1354E1.AutoSize = True
        Me.E1354E1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.E1354E1.ForeColor = System.Drawing.Color.Black
        Me.E1354E1.Location = New System.Drawing.Point(5, 43)
        Me.E1354E1.Name = "E1354E1"
        Me.E1354E1.Size = New System.Drawing.Size(123, 18)
        Me.E1354E1.TabIndex = 6
        Me.E1354E1.Text = "(E1) 1 extended end"
        Me.E1354E1.UseVisualStyleBackColor = True
        '
        'E1354E2
        '
        Me.E1354E2.AutoSize = True
        Me.E1354E2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.E1354E2.ForeColor = System.Drawing.Color.Black
        Me.E1354E2.Location = New System.Drawing.Point(5, 66)
        Me.E1354E2.Name = "E1354E2"
        Me.E1354E2.Size = New System.Drawing.Size(123, 18)
        Me.E1354E2.TabIndex = 7
        Me.E1354E2.Text = "(E2) 2 extended end"
        Me.E1354E2.UseVisualStyleBackColor = True
        '
        'E1354E
        '
        Me.E1354E.AutoSize = True
        Me.E1354E.Checked = True
        Me.E1354E.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.E1354E.ForeColor = System.Drawing.Color.Black
        Me.E1354E.Location = New System.Drawing.Point(5, 20)
        Me.E1354E.Name = "E1354E"
        Me.E1354E.Size = New System.Drawing.Size(86, 18)
        Me.E1354E.TabIndex = 4
        Me.E1354E.TabStop = True
        Me.E1354E.Text = "(E) Standard"
        Me.E1354E.UseVisualStyleBackColor = True
        '
        'optbareframePowerNone
        '
        Me.optbareframePowerNone.AutoSize = True
        Me.optbareframePowerNone.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optbareframePowerNone.ForeColor = System.Drawing.Color.Black
        Me.optbareframePowerNone.Location = New System.Drawing.Point(8, 100)
        Me.optbareframePowerNone.Name = "optbareframePowerNone"
        Me.optbareframePowerNone.Size = New System.Drawing.Size(73, 18)
        Me.optbareframePowerNone.TabIndex = 8
        Me.optbareframePowerNone.Text = "No Power"
        Me.optbareframePowerNone.UseVisualStyleBackColor = True
        '
        'optPowerE1311
        '
        Me.optPowerE1311.AutoSize = True
        Me.optPowerE1311.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optPowerE1311.ForeColor = System.Drawing.Color.Black
        Me.optPowerE1311.Location = New System.Drawing.Point(8, 40)
        Me.optPowerE1311.Name = "optPowerE1311"
        Me.optPowerE1311.Size = New System.Drawing.Size(161, 18)
        Me.optPowerE1311.TabIndex = 6
        Me.optPowerE1311.Text = "4-circuit receptacle (E1311.)"
        Me.optPowerE1311.UseVisualStyleBackColor = True
        '
        'optPowerE1357
        '
        Me.optPowerE1357.AutoSize = True
        Me.optPowerE1357.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optPowerE1357.ForeColor = System.Drawing.Color.Black
        Me.optPowerE1357.Location = New System.Drawing.Point(8, 60)
        Me.optPowerE1357.Name = "optPowerE1357"
        Me.optPowerE1357.Size = New System.Drawing.Size(203, 18)
        Me.optPowerE1357.TabIndex = 7
        Me.optPowerE1357.Text = " 4-circuit tile-height harness (E1357.)"
        Me.optPowerE1357.UseVisualStyleBackColor = True
        '
        'optPowerE1354
        '
        Me.optPowerE1354.AutoSize = True
        Me.optPowerE1354.Checked = True
        Me.optPowerE1354.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optPowerE1354.ForeColor = System.Drawing.Color.Black
        Me.optPowerE1354.Location = New System.Drawing.Point(8, 20)
        Me.optPowerE1354.Name = "optPowerE1354"
        Me.optPowerE1354.Size = New System.Drawing.Size(194, 18)
        Me.optPowerE1354.TabIndex = 4
        Me.optPowerE1354.TabStop = True
        Me.optPowerE1354.Text = "4-circuit baseline harness (E1354.)"
        Me.optPowerE1354.UseVisualStyleBackColor = True
        '
        'E1311_PwrSection
        '
        Me.E1311_PwrSection.Controls.Add(Me.E1311CS)
        Me.E1311_PwrSection.Controls.Add(Me.E1311D)
        Me.E1311_PwrSection.Controls.Add(Me.E1311BI)
        Me.E1311_PwrSection.Controls.Add(Me.E1311CI)
        Me.E1311_PwrSection.Controls.Add(Me.E1311DN)
        Me.E1311_PwrSection.Controls.Add(Me.E1311B)
        Me.E1311_PwrSection.Controls.Add(Me.E1311C)
        Me.E1311_PwrSection.Controls.Add(Me.E1311A)
        Me.E1311_PwrSection.Controls.Add(Me.E1311None)
        Me.E1311_PwrSection.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.E1311_PwrSection.ForeColor = System.Drawing.Color.Black
        Me.E1311_PwrSection.Location = New System.Drawing.Point(217, 10)
        Me.E1311_PwrSection.Name = "E1311_PwrSection"
        Me.E1311_PwrSection.Size = New System.Drawing.Size(317, 115)
        Me.E1311_PwrSection.TabIndex = 29
        Me.E1311_PwrSection.TabStop = False
        Me.E1311_PwrSection.Text = "Section"
        Me.E1311_PwrSection.Visible = False
        '
        'E1311CS
        '
        Me.E1311CS.AutoSize = True
        Me.E1311CS.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.E1311CS.ForeColor = System.Drawing.Color.Black
        Me.E1311CS.Location = New System.Drawing.Point(97, 88)
        Me.E1311CS.Name = "E1311CS"
        Me.E1311CS.Size = New System.Drawing.Size(212, 18)
        Me.E1311CS.TabIndex = 12
        Me.E1311CS.Text = "(CS) 3 circuit, circuit c, isolated ground"
        Me.E1311CS.UseVisualStyleBackColor = True
        '
        'E1311D
        '
        Me.E1311D.AutoSize = True
        Me.E1311D.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.E1311D.ForeColor = System.Drawing.Color.Black
        Me.E1311D.Location = New System.Drawing.Point(97, 67)
        Me.E1311D.Name = "E1311D"
        Me.E1311D.Size = New System.Drawing.Size(161, 18)
        Me.E1311D.TabIndex = 11
        Me.E1311D.Text = "(D) circuit d, isolated ground"
        Me.E1311D.UseVisualStyleBackColor = True
        '
        'E1311BI
        '
        Me.E1311BI.AutoSize = True
        Me.E1311BI.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.E1311BI.ForeColor = System.Drawing.Color.Black
        Me.E1311BI.Location = New System.Drawing.Point(97, 19)
        Me.E1311BI.Name = "E1311BI"
        Me.E1311BI.Size = New System.Drawing.Size(163, 18)
        Me.E1311BI.TabIndex = 9
        Me.E1311BI.Text = "(BI) circuit b, isolated ground"
        Me.E1311BI.UseVisualStyleBackColor = True
        '
        'E1311CI
        '
        Me.E1311CI.AutoSize = True
        Me.E1311CI.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.E1311CI.ForeColor = System.Drawing.Color.Black
        Me.E1311CI.Location = New System.Drawing.Point(97, 43)
        Me.E1311CI.Name = "E1311CI"
        Me.E1311CI.Size = New System.Drawing.Size(163, 18)
        Me.E1311CI.TabIndex = 10
        Me.E1311CI.Text = "(CI) circuit c, isolated ground"
        Me.E1311CI.UseVisualStyleBackColor = True
        '
        'E1311DN
        '
        Me.E1311DN.AutoSize = True
        Me.E1311DN.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.E1311DN.ForeColor = System.Drawing.Color.Black
        Me.E1311DN.Location = New System.Drawing.Point(6, 90)
        Me.E1311DN.Name = "E1311DN"
        Me.E1311DN.Size = New System.Drawing.Size(88, 18)
        Me.E1311DN.TabIndex = 8
        Me.E1311DN.Text = "(DN) circuit d"
        Me.E1311DN.UseVisualStyleBackColor = True
        '
        'E1311B
        '
        Me.E1311B.AutoSize = True
        Me.E1311B.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.E1311B.ForeColor = System.Drawing.Color.Black
        Me.E1311B.Location = New System.Drawing.Point(6, 43)
        Me.E1311B.Name = "E1311B"
        Me.E1311B.Size = New System.Drawing.Size(81, 18)
        Me.E1311B.TabIndex = 6
        Me.E1311B.Text = "(B) circuit b"
        Me.E1311B.UseVisualStyleBackColor = True
        '
        'E1311C
        '
        Me.E1311C.AutoSize = True
        Me.E1311C.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.E1311C.ForeColor = System.Drawing.Color.Black
        Me.E1311C.Location = New System.Drawing.Point(6, 66)
        Me.E1311C.Name = "E1311C"
        Me.E1311C.Size = New System.Drawing.Size(81, 18)
        Me.E1311C.TabIndex = 7
        Me.E1311C.Text = "(C) circuit c"
        Me.E1311C.UseVisualStyleBackColor = True
        '
        'E1311A
        '
        Me.E1311A.AutoSize = True
        Me.E1311A.Checked = True
        Me.E1311A.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.E1311A.ForeColor = System.Drawing.Color.Black
        Me.E1311A.Location = New System.Drawing.Point(6, 20)
        Me.E1311A.Name = "E1311A"
        Me.E1311A.Size = New System.Drawing.Size(82, 18)
        Me.E1311A.TabIndex = 4
        Me.E1311A.TabStop = True
        Me.E1311A.Text = "(A) circuit a"
        Me.E1311A.UseVisualStyleBackColor = True
        '
        'optPowerE1343
        '
        Me.optPowerE1343.AutoSize = True
        Me.optPowerE1343.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optPowerE1343.ForeColor = System.Drawing.Color.Black
        Me.optPowerE1343.Location = New System.Drawing.Point(693, 148)
        Me.optPowerE1343.Name = "optPowerE1343"
        Me.optPowerE1343.Size = New System.Drawing.Size(176, 18)
        Me.optPowerE1343.TabIndex = 5
        Me.optPowerE1343.Text = "Vertical wire harness (E1343. )"
        Me.optPowerE1343.UseVisualStyleBackColor = True
        Me.optPowerE1343.Visible = False
        '
        'fraMonorail
        '
        Me.fraMonorail.Controls.Add(Me.optNoMonorail)
        Me.fraMonorail.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraMonorail.ForeColor = System.Drawing.Color.Black
        Me.fraMonorail.Location = New System.Drawing.Point(682, 66)
        Me.fraMonorail.Name = "fraMonorail"
        Me.fraMonorail.Size = New System.Drawing.Size(252, 53)
        Me.fraMonorail.TabIndex = 13
        Me.fraMonorail.TabStop = False
        Me.fraMonorail.Text = "Monorail"
        Me.fraMonorail.Visible = False
        '
        'optNoMonorail
        '
        Me.optNoMonorail.AutoSize = True
        Me.optNoMonorail.Checked = True
        Me.optNoMonorail.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optNoMonorail.ForeColor = System.Drawing.Color.Black
        Me.optNoMonorail.Location = New System.Drawing.Point(100, 20)
        Me.optNoMonorail.Name = "optNoMonorail"
        Me.optNoMonorail.Size = New System.Drawing.Size(50, 18)
        Me.optNoMonorail.TabIndex = 0
        Me.optNoMonorail.TabStop = True
        Me.optNoMonorail.Text = "None"
        Me.optNoMonorail.UseVisualStyleBackColor = True
        '
        'optDrawRod
        '
        Me.optDrawRod.AutoSize = True
        Me.optDrawRod.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optDrawRod.ForeColor = System.Drawing.Color.Black
        Me.optDrawRod.Location = New System.Drawing.Point(8, 20)
        Me.optDrawRod.Name = "optDrawRod"
        Me.optDrawRod.Size = New System.Drawing.Size(114, 18)
        Me.optDrawRod.TabIndex = 1
        Me.optDrawRod.Text = "Draw rod (E1120.)"
        Me.optDrawRod.UseVisualStyleBackColor = True
        '
        'optNoDrawRod
        '
        Me.optNoDrawRod.AutoSize = True
        Me.optNoDrawRod.Checked = True
        Me.optNoDrawRod.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optNoDrawRod.ForeColor = System.Drawing.Color.Black
        Me.optNoDrawRod.Location = New System.Drawing.Point(157, 20)
        Me.optNoDrawRod.Name = "optNoDrawRod"
        Me.optNoDrawRod.Size = New System.Drawing.Size(50, 18)
        Me.optNoDrawRod.TabIndex = 0
        Me.optNoDrawRod.TabStop = True
        Me.optNoDrawRod.Text = "None"
        Me.optNoDrawRod.UseVisualStyleBackColor = True
        '
        'fraDrawRod
        '
        Me.fraDrawRod.Controls.Add(Me.optDrawRod)
        Me.fraDrawRod.Controls.Add(Me.optNoDrawRod)
        Me.fraDrawRod.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraDrawRod.ForeColor = System.Drawing.Color.Black
        Me.fraDrawRod.Location = New System.Drawing.Point(12, 5)
        Me.fraDrawRod.Name = "fraDrawRod"
        Me.fraDrawRod.Size = New System.Drawing.Size(252, 53)
        Me.fraDrawRod.TabIndex = 20
        Me.fraDrawRod.TabStop = False
        Me.fraDrawRod.Text = "Draw Rod"
        '
        'fraFramePowerOptions
        '
        Me.fraFramePowerOptions.Controls.Add(Me.optPowerH)
        Me.fraFramePowerOptions.Controls.Add(Me.OptpowerG)
        Me.fraFramePowerOptions.Controls.Add(Me.optPowerR)
        Me.fraFramePowerOptions.Controls.Add(Me.optPowerJ)
        Me.fraFramePowerOptions.Controls.Add(Me.optPowerN)
        Me.fraFramePowerOptions.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraFramePowerOptions.ForeColor = System.Drawing.Color.Black
        Me.fraFramePowerOptions.Location = New System.Drawing.Point(11, 72)
        Me.fraFramePowerOptions.Name = "fraFramePowerOptions"
        Me.fraFramePowerOptions.Size = New System.Drawing.Size(540, 154)
        Me.fraFramePowerOptions.TabIndex = 17
        Me.fraFramePowerOptions.TabStop = False
        Me.fraFramePowerOptions.Text = "Frame Power Option"
        '
        'optPowerH
        '
        Me.optPowerH.AutoSize = True
        Me.optPowerH.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optPowerH.ForeColor = System.Drawing.Color.Black
        Me.optPowerH.Location = New System.Drawing.Point(8, 120)
        Me.optPowerH.Name = "optPowerH"
        Me.optPowerH.Size = New System.Drawing.Size(462, 18)
        Me.optPowerH.TabIndex = 8
        Me.optPowerH.Text = "(H) nonpowered with 2 receptacle locations per interior side for hard-wired works" & _
    "tantions"
        Me.optPowerH.UseVisualStyleBackColor = True
        '
        'OptpowerG
        '
        Me.OptpowerG.AutoSize = True
        Me.OptpowerG.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptpowerG.ForeColor = System.Drawing.Color.Black
        Me.OptpowerG.Location = New System.Drawing.Point(8, 70)
        Me.OptpowerG.Name = "OptpowerG"
        Me.OptpowerG.Size = New System.Drawing.Size(419, 18)
        Me.OptpowerG.TabIndex = 7
        Me.OptpowerG.Text = "(G) 4-circuit power with 2 receptacle and 1 communication port locations per side"
        Me.OptpowerG.UseVisualStyleBackColor = True
        '
        'optPowerR
        '
        Me.optPowerR.AutoSize = True
        Me.optPowerR.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optPowerR.ForeColor = System.Drawing.Color.Black
        Me.optPowerR.Location = New System.Drawing.Point(8, 45)
        Me.optPowerR.Name = "optPowerR"
        Me.optPowerR.Size = New System.Drawing.Size(468, 18)
        Me.optPowerR.TabIndex = 6
        Me.optPowerR.Text = "(R) nonpowered with 1 receptacle location per side (meets Chicago electrical requi" & _
    "rements)"
        Me.optPowerR.UseVisualStyleBackColor = True
        '
        'optPowerJ
        '
        Me.optPowerJ.AutoSize = True
        Me.optPowerJ.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optPowerJ.ForeColor = System.Drawing.Color.Black
        Me.optPowerJ.Location = New System.Drawing.Point(8, 95)
        Me.optPowerJ.Name = "optPowerJ"
        Me.optPowerJ.Size = New System.Drawing.Size(404, 18)
        Me.optPowerJ.TabIndex = 5
        Me.optPowerJ.Text = "(J) nonpowered with 2 receptacle and 1 communication port locations per side"
        Me.optPowerJ.UseVisualStyleBackColor = True
        '
        'optPowerN
        '
        Me.optPowerN.AutoSize = True
        Me.optPowerN.Checked = True
        Me.optPowerN.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optPowerN.ForeColor = System.Drawing.Color.Black
        Me.optPowerN.Location = New System.Drawing.Point(8, 20)
        Me.optPowerN.Name = "optPowerN"
        Me.optPowerN.Size = New System.Drawing.Size(236, 17)
        Me.optPowerN.TabIndex = 4
        Me.optPowerN.TabStop = True
        Me.optPowerN.Text = "(N) nonpowered with no receptacle locations"
        Me.optPowerN.UseVisualStyleBackColor = True
        '
        'btnOK
        '
        Me.btnOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnOK.Location = New System.Drawing.Point(12, 445)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(80, 32)
        Me.btnOK.TabIndex = 18
        Me.btnOK.Text = "OK"
        Me.btnOK.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.Location = New System.Drawing.Point(184, 445)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(80, 32)
        Me.btnCancel.TabIndex = 19
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'fraDoorLeverLock
        '
        Me.fraDoorLeverLock.Controls.Add(Me.optDoorLeverLock_W)
        Me.fraDoorLeverLock.Controls.Add(Me.optDoorLeverLock_O)
        Me.fraDoorLeverLock.Controls.Add(Me.optDoorLeverLock_N)
        Me.fraDoorLeverLock.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraDoorLeverLock.ForeColor = System.Drawing.Color.Black
        Me.fraDoorLeverLock.Location = New System.Drawing.Point(12, 66)
        Me.fraDoorLeverLock.Name = "fraDoorLeverLock"
        Me.fraDoorLeverLock.Size = New System.Drawing.Size(252, 53)
        Me.fraDoorLeverLock.TabIndex = 23
        Me.fraDoorLeverLock.TabStop = False
        Me.fraDoorLeverLock.Text = "Door Lever Lock"
        '
        'optDoorLeverLock_W
        '
        Me.optDoorLeverLock_W.AutoSize = True
        Me.optDoorLeverLock_W.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optDoorLeverLock_W.ForeColor = System.Drawing.Color.Black
        Me.optDoorLeverLock_W.Location = New System.Drawing.Point(98, 20)
        Me.optDoorLeverLock_W.Name = "optDoorLeverLock_W"
        Me.optDoorLeverLock_W.Size = New System.Drawing.Size(67, 18)
        Me.optDoorLeverLock_W.TabIndex = 3
        Me.optDoorLeverLock_W.Text = "Lock Set"
        Me.optDoorLeverLock_W.UseVisualStyleBackColor = True
        '
        'optDoorLeverLock_O
        '
        Me.optDoorLeverLock_O.AutoSize = True
        Me.optDoorLeverLock_O.Checked = True
        Me.optDoorLeverLock_O.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optDoorLeverLock_O.ForeColor = System.Drawing.Color.Black
        Me.optDoorLeverLock_O.Location = New System.Drawing.Point(179, 20)
        Me.optDoorLeverLock_O.Name = "optDoorLeverLock_O"
        Me.optDoorLeverLock_O.Size = New System.Drawing.Size(50, 18)
        Me.optDoorLeverLock_O.TabIndex = 1
        Me.optDoorLeverLock_O.TabStop = True
        Me.optDoorLeverLock_O.Text = "None"
        Me.optDoorLeverLock_O.UseVisualStyleBackColor = True
        '
        'optDoorLeverLock_N
        '
        Me.optDoorLeverLock_N.AutoSize = True
        Me.optDoorLeverLock_N.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optDoorLeverLock_N.ForeColor = System.Drawing.Color.Black
        Me.optDoorLeverLock_N.Location = New System.Drawing.Point(8, 20)
        Me.optDoorLeverLock_N.Name = "optDoorLeverLock_N"
        Me.optDoorLeverLock_N.Size = New System.Drawing.Size(79, 18)
        Me.optDoorLeverLock_N.TabIndex = 0
        Me.optDoorLeverLock_N.Text = "Passge set"
        Me.optDoorLeverLock_N.UseVisualStyleBackColor = True
        '
        'fraDoorSwing
        '
        Me.fraDoorSwing.Controls.Add(Me.optDoorSwing_L)
        Me.fraDoorSwing.Controls.Add(Me.optDoorSwing_R)
        Me.fraDoorSwing.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraDoorSwing.ForeColor = System.Drawing.Color.Black
        Me.fraDoorSwing.Location = New System.Drawing.Point(12, 128)
        Me.fraDoorSwing.Name = "fraDoorSwing"
        Me.fraDoorSwing.Size = New System.Drawing.Size(252, 53)
        Me.fraDoorSwing.TabIndex = 24
        Me.fraDoorSwing.TabStop = False
        Me.fraDoorSwing.Text = "Door Swing"
        '
        'optDoorSwing_L
        '
        Me.optDoorSwing_L.AutoSize = True
        Me.optDoorSwing_L.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optDoorSwing_L.ForeColor = System.Drawing.Color.Black
        Me.optDoorSwing_L.Location = New System.Drawing.Point(8, 20)
        Me.optDoorSwing_L.Name = "optDoorSwing_L"
        Me.optDoorSwing_L.Size = New System.Drawing.Size(44, 18)
        Me.optDoorSwing_L.TabIndex = 1
        Me.optDoorSwing_L.Text = "Left"
        Me.optDoorSwing_L.UseVisualStyleBackColor = True
        '
        'optDoorSwing_R
        '
        Me.optDoorSwing_R.AutoSize = True
        Me.optDoorSwing_R.Checked = True
        Me.optDoorSwing_R.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optDoorSwing_R.ForeColor = System.Drawing.Color.Black
        Me.optDoorSwing_R.Location = New System.Drawing.Point(124, 20)
        Me.optDoorSwing_R.Name = "optDoorSwing_R"
        Me.optDoorSwing_R.Size = New System.Drawing.Size(49, 18)
        Me.optDoorSwing_R.TabIndex = 0
        Me.optDoorSwing_R.TabStop = True
        Me.optDoorSwing_R.Text = "Right"
        Me.optDoorSwing_R.UseVisualStyleBackColor = True
        '
        'fraDoorLeverBevel
        '
        Me.fraDoorLeverBevel.Controls.Add(Me.optDoorLeverBevel_S)
        Me.fraDoorLeverBevel.Controls.Add(Me.optDoorLeverBevel_R)
        Me.fraDoorLeverBevel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraDoorLeverBevel.ForeColor = System.Drawing.Color.Black
        Me.fraDoorLeverBevel.Location = New System.Drawing.Point(12, 5)
        Me.fraDoorLeverBevel.Name = "fraDoorLeverBevel"
        Me.fraDoorLeverBevel.Size = New System.Drawing.Size(252, 53)
        Me.fraDoorLeverBevel.TabIndex = 25
        Me.fraDoorLeverBevel.TabStop = False
        Me.fraDoorLeverBevel.Text = "Door  Lever Bevel"
        '
        'optDoorLeverBevel_S
        '
        Me.optDoorLeverBevel_S.AutoSize = True
        Me.optDoorLeverBevel_S.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optDoorLeverBevel_S.ForeColor = System.Drawing.Color.Black
        Me.optDoorLeverBevel_S.Location = New System.Drawing.Point(8, 20)
        Me.optDoorLeverBevel_S.Name = "optDoorLeverBevel_S"
        Me.optDoorLeverBevel_S.Size = New System.Drawing.Size(96, 18)
        Me.optDoorLeverBevel_S.TabIndex = 1
        Me.optDoorLeverBevel_S.Text = "Reverse Bevel"
        Me.optDoorLeverBevel_S.UseVisualStyleBackColor = True
        '
        'optDoorLeverBevel_R
        '
        Me.optDoorLeverBevel_R.AutoSize = True
        Me.optDoorLeverBevel_R.Checked = True
        Me.optDoorLeverBevel_R.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optDoorLeverBevel_R.ForeColor = System.Drawing.Color.Black
        Me.optDoorLeverBevel_R.Location = New System.Drawing.Point(124, 20)
        Me.optDoorLeverBevel_R.Name = "optDoorLeverBevel_R"
        Me.optDoorLeverBevel_R.Size = New System.Drawing.Size(99, 18)
        Me.optDoorLeverBevel_R.TabIndex = 0
        Me.optDoorLeverBevel_R.TabStop = True
        Me.optDoorLeverBevel_R.Text = "Standard Bevel"
        Me.optDoorLeverBevel_R.UseVisualStyleBackColor = True
        '
        'pnlDoorFrame
        '
        Me.pnlDoorFrame.Controls.Add(Me.fraDoorLeverBevel)
        Me.pnlDoorFrame.Controls.Add(Me.fraDoorLeverLock)
        Me.pnlDoorFrame.Controls.Add(Me.fraDoorSwing)
        Me.pnlDoorFrame.Location = New System.Drawing.Point(0, 0)
        Me.pnlDoorFrame.Name = "pnlDoorFrame"
        Me.pnlDoorFrame.Size = New System.Drawing.Size(274, 191)
        Me.pnlDoorFrame.TabIndex = 26
        '
        'E1354N
        '
        Me.E1354N.AutoSize = True
        Me.E1354N.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.E1354N.ForeColor = System.Drawing.Color.Black
        Me.E1354N.Location = New System.Drawing.Point(100, 20)
        Me.E1354N.Name = "E1354N"
        Me.E1354N.Size = New System.Drawing.Size(50, 18)
        Me.E1354N.TabIndex = 8
        Me.E1354N.Text = "None"
        Me.E1354N.UseVisualStyleBackColor = True
        '
        'E1311None
        '
        Me.E1311None.AutoSize = True
        Me.E1311None.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.E1311None.ForeColor = System.Drawing.Color.Black
        Me.E1311None.Location = New System.Drawing.Point(263, 19)
        Me.E1311None.Name = "E1311None"
        Me.E1311None.Size = New System.Drawing.Size(50, 18)
        Me.E1311None.TabIndex = 13
        Me.E1311None.Text = "None"
        Me.E1311None.UseVisualStyleBackColor = True
        '
        'frmPanelOptions
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(564, 487)
        Me.Controls.Add(Me.pnlBareFrameOptions)
        Me.Controls.Add(Me.fraFramePowerOptions)
        Me.Controls.Add(Me.fraDrawRod)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.fraMonorail)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.optPowerE1343)
        Me.Controls.Add(Me.pnlDoorFrame)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmPanelOptions"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "frmPanelOptions"
        Me.pnlBareFrameOptions.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.fraTopCapMaterial.ResumeLayout(False)
        Me.fraTopCapMaterial.PerformLayout()
        Me.fraSideCovers.ResumeLayout(False)
        Me.fraSideCovers.PerformLayout()
        Me.fraSideCoverReceps.ResumeLayout(False)
        Me.fraSideCoverReceps.PerformLayout()
        Me.fraPowerBareFrame.ResumeLayout(False)
        Me.fraPowerBareFrame.PerformLayout()
        Me.E1354_PwrSection.ResumeLayout(False)
        Me.E1354_PwrSection.PerformLayout()
        Me.E1311_PwrSection.ResumeLayout(False)
        Me.E1311_PwrSection.PerformLayout()
        Me.fraMonorail.ResumeLayout(False)
        Me.fraMonorail.PerformLayout()
        Me.fraDrawRod.ResumeLayout(False)
        Me.fraDrawRod.PerformLayout()
        Me.fraFramePowerOptions.ResumeLayout(False)
        Me.fraFramePowerOptions.PerformLayout()
        Me.fraDoorLeverLock.ResumeLayout(False)
        Me.fraDoorLeverLock.PerformLayout()
        Me.fraDoorSwing.ResumeLayout(False)
        Me.fraDoorSwing.PerformLayout()
        Me.fraDoorLeverBevel.ResumeLayout(False)
        Me.fraDoorLeverBevel.PerformLayout()
        Me.pnlDoorFrame.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents pnlBareFrameOptions As System.Windows.Forms.Panel
    Friend WithEvents fraTopCapMaterial As System.Windows.Forms.GroupBox
    Friend WithEvents optTopCap_P_Arch As System.Windows.Forms.RadioButton
    Friend WithEvents optTopCap_V_Arch As System.Windows.Forms.RadioButton
    Friend WithEvents optTopCap_Standard As System.Windows.Forms.RadioButton
    Friend WithEvents optTopCap_Veneer As System.Windows.Forms.RadioButton
    Friend WithEvents fraSideCovers As System.Windows.Forms.GroupBox
    Friend WithEvents optGroovedSideCover As System.Windows.Forms.RadioButton
    Friend WithEvents optFlatSideCover As System.Windows.Forms.RadioButton
    Friend WithEvents fraPowerBareFrame As System.Windows.Forms.GroupBox
    Friend WithEvents optbareframePowerNone As System.Windows.Forms.RadioButton
    Friend WithEvents optPowerE1357 As System.Windows.Forms.RadioButton
    Friend WithEvents optPowerE1311 As System.Windows.Forms.RadioButton
    Friend WithEvents optPowerE1343 As System.Windows.Forms.RadioButton
    Friend WithEvents optPowerE1354 As System.Windows.Forms.RadioButton
    Friend WithEvents optNoSideCover As System.Windows.Forms.RadioButton
    Friend WithEvents fraMonorail As System.Windows.Forms.GroupBox
    Friend WithEvents optMonorail As System.Windows.Forms.RadioButton
    Friend WithEvents optNoMonorail As System.Windows.Forms.RadioButton
    Friend WithEvents optDrawRod As System.Windows.Forms.RadioButton
    Friend WithEvents optNoDrawRod As System.Windows.Forms.RadioButton
    Friend WithEvents fraDrawRod As System.Windows.Forms.GroupBox
    Friend WithEvents fraFramePowerOptions As System.Windows.Forms.GroupBox
    Friend WithEvents optPowerH As System.Windows.Forms.RadioButton
    Friend WithEvents OptpowerG As System.Windows.Forms.RadioButton
    Friend WithEvents optPowerR As System.Windows.Forms.RadioButton
    Friend WithEvents optPowerJ As System.Windows.Forms.RadioButton
    Friend WithEvents optPowerN As System.Windows.Forms.RadioButton
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents optPowerE1358 As System.Windows.Forms.RadioButton
    Friend WithEvents optTopcap_N As System.Windows.Forms.RadioButton
    Friend WithEvents fraDoorLeverLock As System.Windows.Forms.GroupBox
    Friend WithEvents optDoorLeverLock_W As System.Windows.Forms.RadioButton
    Friend WithEvents optDoorLeverLock_O As System.Windows.Forms.RadioButton
    Friend WithEvents optDoorLeverLock_N As System.Windows.Forms.RadioButton
    Friend WithEvents fraDoorSwing As System.Windows.Forms.GroupBox
    Friend WithEvents optDoorSwing_L As System.Windows.Forms.RadioButton
    Friend WithEvents optDoorSwing_R As System.Windows.Forms.RadioButton
    Friend WithEvents fraDoorLeverBevel As System.Windows.Forms.GroupBox
    Friend WithEvents optDoorLeverBevel_S As System.Windows.Forms.RadioButton
    Friend WithEvents optDoorLeverBevel_R As System.Windows.Forms.RadioButton
    Friend WithEvents pnlDoorFrame As System.Windows.Forms.Panel
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents optFrameTopcapE1260 As System.Windows.Forms.RadioButton
    Friend WithEvents optFrameTopcapNone As System.Windows.Forms.RadioButton
    Friend WithEvents fraSideCoverReceps As System.Windows.Forms.GroupBox
    Friend WithEvents SideCover1Receptacles_R As System.Windows.Forms.RadioButton
    Friend WithEvents SideCoverNoReceptacles_N As System.Windows.Forms.RadioButton
    Friend WithEvents SideCover2Receptacles_J As System.Windows.Forms.RadioButton
    Friend WithEvents E1354_PwrSection As System.Windows.Forms.GroupBox
    Friend WithEvents E1354E1 As System.Windows.Forms.RadioButton
    Friend WithEvents E1354E2 As System.Windows.Forms.RadioButton
    Friend WithEvents E1354E As System.Windows.Forms.RadioButton
    Friend WithEvents E1311_PwrSection As System.Windows.Forms.GroupBox
    Friend WithEvents E1311CS As System.Windows.Forms.RadioButton
    Friend WithEvents E1311D As System.Windows.Forms.RadioButton
    Friend WithEvents E1311BI As System.Windows.Forms.RadioButton
    Friend WithEvents E1311CI As System.Windows.Forms.RadioButton
    Friend WithEvents E1311DN As System.Windows.Forms.RadioButton
    Friend WithEvents E1311B As System.Windows.Forms.RadioButton
    Friend WithEvents E1311C As System.Windows.Forms.RadioButton
    Friend WithEvents E1311A As System.Windows.Forms.RadioButton
    Friend WithEvents E1354N As System.Windows.Forms.RadioButton
    Friend WithEvents E1311None As System.Windows.Forms.RadioButton
End Class
