<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmTopScreen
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmTopScreen))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.optN3 = New System.Windows.Forms.RadioButton()
        Me.OptTR = New System.Windows.Forms.RadioButton()
        Me.optG3 = New System.Windows.Forms.RadioButton()
        Me.opt5A = New System.Windows.Forms.RadioButton()
        Me.optC3 = New System.Windows.Forms.RadioButton()
        Me.OptNN = New System.Windows.Forms.RadioButton()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.btnOk = New System.Windows.Forms.Button()
        Me.optA = New System.Windows.Forms.RadioButton()
        Me.optP = New System.Windows.Forms.RadioButton()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.optN3)
        Me.GroupBox1.Controls.Add(Me.OptTR)
        Me.GroupBox1.Controls.Add(Me.optG3)
        Me.GroupBox1.Controls.Add(Me.opt5A)
        Me.GroupBox1.Controls.Add(Me.optC3)
        Me.GroupBox1.Controls.Add(Me.OptNN)
        Me.GroupBox1.Location = New System.Drawing.Point(11, 82)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(276, 157)
        Me.GroupBox1.TabIndex = 6
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Glass options"
        '
        'optN3
        '
        Me.optN3.AutoSize = True
        Me.optN3.Location = New System.Drawing.Point(6, 134)
        Me.optN3.Name = "optN3"
        Me.optN3.Size = New System.Drawing.Size(259, 17)
        Me.optN3.TabIndex = 5
        Me.optN3.Text = "N3: No glass, for customer’s own 3/8"" thick glass"
        Me.optN3.UseVisualStyleBackColor = True
        '
        'OptTR
        '
        Me.OptTR.AutoSize = True
        Me.OptTR.Checked = True
        Me.OptTR.Location = New System.Drawing.Point(6, 19)
        Me.OptTR.Name = "OptTR"
        Me.OptTR.Size = New System.Drawing.Size(154, 17)
        Me.OptTR.TabIndex = 0
        Me.OptTR.TabStop = True
        Me.OptTR.Text = "TR: Clear glass - 1/4"" thick"
        Me.OptTR.UseVisualStyleBackColor = True
        '
        'optG3
        '
        Me.optG3.AutoSize = True
        Me.optG3.Location = New System.Drawing.Point(6, 111)
        Me.optG3.Name = "optG3"
        Me.optG3.Size = New System.Drawing.Size(151, 17)
        Me.optG3.TabIndex = 4
        Me.optG3.Text = "G3: Opal glass - 3/8"" thick"
        Me.optG3.UseVisualStyleBackColor = True
        '
        'opt5A
        '
        Me.opt5A.AutoSize = True
        Me.opt5A.Location = New System.Drawing.Point(6, 42)
        Me.opt5A.Name = "opt5A"
        Me.opt5A.Size = New System.Drawing.Size(159, 17)
        Me.opt5A.TabIndex = 1
        Me.opt5A.Text = "5A: Opal etched - 1/4"" thick"
        Me.opt5A.UseVisualStyleBackColor = True
        '
        'optC3
        '
        Me.optC3.AutoSize = True
        Me.optC3.Location = New System.Drawing.Point(6, 88)
        Me.optC3.Name = "optC3"
        Me.optC3.Size = New System.Drawing.Size(152, 17)
        Me.optC3.TabIndex = 3
        Me.optC3.Text = "C3: Clear glass - 3/8"" thick"
        Me.optC3.UseVisualStyleBackColor = True
        '
        'OptNN
        '
        Me.OptNN.AutoSize = True
        Me.OptNN.Location = New System.Drawing.Point(6, 65)
        Me.OptNN.Name = "OptNN"
        Me.OptNN.Size = New System.Drawing.Size(210, 17)
        Me.OptNN.TabIndex = 2
        Me.OptNN.Text = "NN: No glass- for customer’s own glass"
        Me.OptNN.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Enabled = False
        Me.btnCancel.Location = New System.Drawing.Point(49, 245)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(70, 25)
        Me.btnCancel.TabIndex = 7
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(180, 245)
        Me.btnOk.Name = "btnOk"
        Me.btnOk.Size = New System.Drawing.Size(70, 25)
        Me.btnOk.TabIndex = 8
        Me.btnOk.Text = "Accept"
        Me.btnOk.UseVisualStyleBackColor = True
        '
        'optA
        '
        Me.optA.AutoSize = True
        Me.optA.Checked = True
        Me.optA.Location = New System.Drawing.Point(6, 21)
        Me.optA.Name = "optA"
        Me.optA.Size = New System.Drawing.Size(174, 17)
        Me.optA.TabIndex = 9
        Me.optA.TabStop = True
        Me.optA.Text = "A: Painted architectural top cap"
        Me.optA.UseVisualStyleBackColor = True
        '
        'optP
        '
        Me.optP.AutoSize = True
        Me.optP.Location = New System.Drawing.Point(6, 44)
        Me.optP.Name = "optP"
        Me.optP.Size = New System.Drawing.Size(157, 17)
        Me.optP.TabIndex = 10
        Me.optP.Text = "P: Painted standard top cap"
        Me.optP.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.optA)
        Me.GroupBox2.Controls.Add(Me.optP)
        Me.GroupBox2.Location = New System.Drawing.Point(11, 7)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(276, 69)
        Me.GroupBox2.TabIndex = 11
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Top Cap Material"
        '
        'frmTopScreen
        '
        Me.AcceptButton = Me.btnOk
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(298, 277)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.btnOk)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.GroupBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmTopScreen"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Frame Top Screen"
        Me.TopMost = True
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents optN3 As System.Windows.Forms.RadioButton
    Friend WithEvents OptTR As System.Windows.Forms.RadioButton
    Friend WithEvents optG3 As System.Windows.Forms.RadioButton
    Friend WithEvents opt5A As System.Windows.Forms.RadioButton
    Friend WithEvents optC3 As System.Windows.Forms.RadioButton
    Friend WithEvents OptNN As System.Windows.Forms.RadioButton
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnOk As System.Windows.Forms.Button
    Friend WithEvents optA As System.Windows.Forms.RadioButton
    Friend WithEvents optP As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
End Class
