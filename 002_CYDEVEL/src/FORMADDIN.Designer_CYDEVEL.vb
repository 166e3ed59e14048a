Partial Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' This button is Public while the other buttons here are Friend, so code outside this assembly
    ''' can reach it. Narrowing it to Friend removes that access.
    ''' </summary>
    Public WithEvents btHelp As System.Windows.Forms.ToolStripButton

    ''' <summary>
    ''' Assigning a new TelleRio to a WithEvents field moves every Handles-bound handler in this
    ''' class to the new object. The old object stops raising them, and Nothing leaves them
    ''' unattached.
    ''' </summary>
    Private WithEvents _TelleRio As TelleRio
End Class
