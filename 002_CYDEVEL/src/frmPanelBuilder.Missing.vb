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
    ''' <summary>The INI names the last type even when it was never saved, so a missing file only fails.</summary>
    Private Function Load_PTY(ByVal ptyFilePath As String) As Boolean
        If Not IO.File.Exists(ptyFilePath) Then Return False
        Throw New NotImplementedException("issue 8: .pty files")
    End Function
    Private Sub SaveFiles()
        Throw New NotImplementedException("issue 8: .pty files")
    End Sub
    Private Function SaveAs() As Boolean
        Throw New NotImplementedException("issue 8: .pty files")
    End Function
    Private Function IsFileOpened(ByVal fileName As String) As Boolean
        Throw New NotImplementedException("issue 8: .pty files")
    End Function
#End Region

#Region "issue 9: catalog view and property grids"
#End Region

#Region "issue 10: print"
    Private Sub DoPrint()
        Throw New NotImplementedException("issue 10: print")
    End Sub
    Private Sub DoPrintPreview()
        Throw New NotImplementedException("issue 10: print")
    End Sub
#End Region

End Class
