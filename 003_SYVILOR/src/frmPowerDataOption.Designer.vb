<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPowerDataOption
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPowerDataOption))
        Me.OptA = New System.Windows.Forms.RadioButton()
        Me.OptB = New System.Windows.Forms.RadioButton()
        Me.OptC = New System.Windows.Forms.RadioButton()
        Me.OptD = New System.Windows.Forms.RadioButton()
        Me.OptE = New System.Windows.Forms.RadioButton()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.optM = New System.Windows.Forms.RadioButton()
        Me.optR = New System.Windows.Forms.RadioButton()
        Me.optF = New System.Windows.Forms.RadioButton()
        Me.optL = New System.Windows.Forms.RadioButton()
        Me.optG = New System.Windows.Forms.RadioButton()
        Me.optJ = New System.Windows.Forms.RadioButton()
        Me.optH = New System.Windows.Forms.RadioButton()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.btnOK = New System.Windows.Forms.Button()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'OptA
        '
        Me.OptA.AutoSize = True
        Me.OptA.Location = New System.Drawing.Point(6, 19)
        Me.OptA.Name = "OptA"
        Me.OptA.Size = New System.Drawing.Size(228, 17)
        Me.OptA.TabIndex = 0
        Me.OptA.TabStop = True
        Me.OptA.Text = "A: power/data cutouts above work surface"
        Me.OptA.UseVisualStyleBackColor = True
        '
        'OptB
        '
        Me.OptB.AutoSize = True
        Me.OptB.Location = New System.Drawing.Point(6, 42)
        Me.OptB.Name = "OptB"
        Me.OptB.Size = New System.Drawing.Size(276, 17)
        Me.OptB.TabIndex = 1
        Me.OptB.TabStop = True
        Me.OptB.Text = "B: power/data cutouts above work surface (Chicago)"
        Me.OptB.UseVisualStyleBackColor = True
        '
        'OptC
        '
        Me.OptC.AutoSize = True
        Me.OptC.Location = New System.Drawing.Point(6, 65)
        Me.OptC.Name = "OptC"
        Me.OptC.Size = New System.Drawing.Size(226, 17)
        Me.OptC.TabIndex = 2
        Me.OptC.TabStop = True
        Me.OptC.Text = "C: power/data cutouts below work surface"
        Me.OptC.UseVisualStyleBackColor = True
        '
        'OptD
        '
        Me.OptD.AutoSize = True
        Me.OptD.Location = New System.Drawing.Point(6, 88)
        Me.OptD.Name = "OptD"
        Me.OptD.Size = New System.Drawing.Size(181, 17)
        Me.OptD.TabIndex = 3
        Me.OptD.TabStop = True
        Me.OptD.Text = "D: power cutouts at bottom of tile"
        Me.OptD.UseVisualStyleBackColor = True
        '
        'OptE
        '
        Me.OptE.AutoSize = True
        Me.OptE.Location = New System.Drawing.Point(6, 111)
        Me.OptE.Name = "OptE"
        Me.OptE.Size = New System.Drawing.Size(274, 17)
        Me.OptE.TabIndex = 4
        Me.OptE.TabStop = True
        Me.OptE.Text = "E: power/data cutouts below work surface (Chicago)"
        Me.OptE.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.optM)
        Me.GroupBox1.Controls.Add(Me.optR)
        Me.GroupBox1.Controls.Add(Me.optF)
        Me.GroupBox1.Controls.Add(Me.optL)
        Me.GroupBox1.Controls.Add(Me.OptA)
        Me.GroupBox1.Controls.Add(Me.OptE)
        Me.GroupBox1.Controls.Add(Me.optG)
        Me.GroupBox1.Controls.Add(Me.OptB)
        Me.GroupBox1.Controls.Add(Me.OptD)
        Me.GroupBox1.Controls.Add(Me.optJ)
        Me.GroupBox1.Controls.Add(Me.OptC)
        Me.GroupBox1.Controls.Add(Me.optH)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(321, 300)
        Me.GroupBox1.TabIndex = 5
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Cutout Location"
        '
        'optM
        '
        Me.optM.AutoSize = True
        Me.optM.Location = New System.Drawing.Point(6, 272)
        Me.optM.Name = "optM"
        Me.optM.Size = New System.Drawing.Size(308, 17)
        Me.optM.TabIndex = 5
        Me.optM.TabStop = True
        Me.optM.Text = "M: 2 duplex receptacles, 1 data opening centered (Chicago)"
        Me.optM.UseVisualStyleBackColor = True
        '
        'optR
        '
        Me.optR.AutoSize = True
        Me.optR.Location = New System.Drawing.Point(6, 134)
        Me.optR.Name = "optR"
        Me.optR.Size = New System.Drawing.Size(280, 17)
        Me.optR.TabIndex = 5
        Me.optR.TabStop = True
        Me.optR.Text = "R: power/data cutouts (meets Chicago electrical code"
        Me.optR.UseVisualStyleBackColor = True
        '
        'optF
        '
        Me.optF.AutoSize = True
        Me.optF.Location = New System.Drawing.Point(6, 157)
        Me.optF.Name = "optF"
        Me.optF.Size = New System.Drawing.Size(229, 17)
        Me.optF.TabIndex = 0
        Me.optF.TabStop = True
        Me.optF.Text = "F: 3 duplex receptacles, 1 data opening left"
        Me.optF.UseVisualStyleBackColor = True
        '
        'optL
        '
        Me.optL.AutoSize = True
        Me.optL.Location = New System.Drawing.Point(6, 249)
        Me.optL.Name = "optL"
        Me.optL.Size = New System.Drawing.Size(257, 17)
        Me.optL.TabIndex = 4
        Me.optL.TabStop = True
        Me.optL.Text = "L: 2 duplex receptacles, 1 data opening centered"
        Me.optL.UseVisualStyleBackColor = True
        '
        'optG
        '
        Me.optG.AutoSize = True
        Me.optG.Location = New System.Drawing.Point(6, 180)
        Me.optG.Name = "optG"
        Me.optG.Size = New System.Drawing.Size(237, 17)
        Me.optG.TabIndex = 1
        Me.optG.TabStop = True
        Me.optG.Text = "G: 3 duplex receptacles, 1 data opening right"
        Me.optG.UseVisualStyleBackColor = True
        '
        'optJ
        '
        Me.optJ.AutoSize = True
        Me.optJ.Location = New System.Drawing.Point(6, 226)
        Me.optJ.Name = "optJ"
        Me.optJ.Size = New System.Drawing.Size(282, 17)
        Me.optJ.TabIndex = 3
        Me.optJ.TabStop = True
        Me.optJ.Text = "J: 3 duplex receptacles, 1 data opening right (Chicago)"
        Me.optJ.UseVisualStyleBackColor = True
        '
        'optH
        '
        Me.optH.AutoSize = True
        Me.optH.Location = New System.Drawing.Point(6, 203)
        Me.optH.Name = "optH"
        Me.optH.Size = New System.Drawing.Size(279, 17)
        Me.optH.TabIndex = 2
        Me.optH.TabStop = True
        Me.optH.Text = "H: 3 duplex receptacles, 1 data opening left (Chicago)"
        Me.optH.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Enabled = False
        Me.btnCancel.Location = New System.Drawing.Point(101, 316)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(79, 25)
        Me.btnCancel.TabIndex = 6
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'btnOK
        '
        Me.btnOK.Location = New System.Drawing.Point(254, 318)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(79, 25)
        Me.btnOK.TabIndex = 7
        Me.btnOK.Text = "OK"
        Me.btnOK.UseVisualStyleBackColor = True
        '
        'frmPowerDataOption
        '
        Me.AcceptButton = Me.btnOK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(339, 348)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.GroupBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmPowerDataOption"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Cutout Options"
        Me.TopMost = True
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents OptA As RadioButton
    Friend WithEvents OptB As RadioButton
    Friend WithEvents OptC As RadioButton
    Friend WithEvents OptD As RadioButton
    Friend WithEvents OptE As RadioButton
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents btnCancel As Button
    Friend WithEvents btnOK As Button
    Friend WithEvents optR As RadioButton
    Friend WithEvents optM As RadioButton
    Friend WithEvents optF As RadioButton
    Friend WithEvents optL As RadioButton
    Friend WithEvents optG As RadioButton
    Friend WithEvents optJ As RadioButton
    Friend WithEvents optH As RadioButton
End Class
