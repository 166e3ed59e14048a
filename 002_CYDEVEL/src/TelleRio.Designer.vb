<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class TelleRio
    Inherits DragButton.PBDragButton

    'UserControl1 overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        CType(Me.picOption, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'picOption
        '
        Me.picOption.Location = New System.Drawing.Point(100, 3)
        Me.picOption.Size = New System.Drawing.Size(11, 11)
        '
        'lnLeft
        '
        Me.lnLeft.Size = New System.Drawing.Size(1, 18)
        '
        'lnTop
        '
        Me.lnTop.Size = New System.Drawing.Size(115, 1)
        '
        'lnRight
        '
        Me.lnRight.Location = New System.Drawing.Point(116, 0)
        Me.lnRight.Size = New System.Drawing.Size(1, 19)
        '
        'lnBottom
        '
        Me.lnBottom.Location = New System.Drawing.Point(0, 18)
        Me.lnBottom.Size = New System.Drawing.Size(116, 1)
        '
        'Me
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Name = "TelleRio"
        Me.Size = New System.Drawing.Size(117, 19)
        CType(Me.picOption, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ToolTip As System.Windows.Forms.ToolTip

End Class
