<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CanvasTile
    Inherits DragButton.PBDragButton

    'Control overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Control Designer
    Private components As System.ComponentModel.IContainer

    ' NOTE: The following procedure is required by the Component Designer
    ' It can be modified using the Component Designer.  
    ' Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        CType(Me.picOption, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'picOption
        '
        Me.picOption.Cursor = System.Windows.Forms.Cursors.Default
        Me.picOption.Image = My.Resources.Resources.Complete
        Me.picOption.Location = New System.Drawing.Point(90, 25)
        Me.picOption.Size = New System.Drawing.Size(11, 11)
        '
        'lnLeft
        '
        Me.lnLeft.Size = New System.Drawing.Size(1, 59)
        '
        'lnTop
        '
        Me.lnTop.Size = New System.Drawing.Size(103, 1)
        '
        'lnRight
        '
        Me.lnRight.Location = New System.Drawing.Point(104, 0)
        Me.lnRight.Size = New System.Drawing.Size(1, 60)
        '
        'lnBottom
        '
        Me.lnBottom.Location = New System.Drawing.Point(0, 59)
        Me.lnBottom.Size = New System.Drawing.Size(104, 1)
        '
        'ToolTip
        '
        Me.ToolTip.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        '
        'CanvasTile
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Name = "CanvasTile"
        Me.Size = New System.Drawing.Size(105, 60)
        CType(Me.picOption, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
#Region " Windows Form Designer generated code "

    Friend WithEvents ToolTip As System.Windows.Forms.ToolTip

#End Region

End Class
