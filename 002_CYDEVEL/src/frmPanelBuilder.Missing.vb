''' <summary>
''' Form methods that the code calls and no file held. Those that Load, Shown and closing reach
''' are written; the others throw until the issue of their job replaces them.
''' </summary>
Partial Public Class frmPanelBuilder

#Region "Labels (reached from Load)"
#End Region

#Region "issue 6: frames"
#End Region

#Region "issue 7: tiles"
#End Region

#Region "issue 8: .pty files"
#End Region

#Region "issue 9: catalog view and property grids"
#End Region

#Region "issue 10: print"
#End Region

End Class
