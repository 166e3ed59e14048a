' Gives this form part a toolbar button field declared WithEvents, so Handles clauses can bind to
' its events.
Partial Public Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

    Public WithEvents btHelp As System.Windows.Forms.ToolStripButton
End Class
