Partial Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Public Sub New()
        InitializeComponent()
    End Sub

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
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

    Private symblPrefix As String = "-" & CatalogCode

    Dim Outsidepanel(3) As Panel
    Dim Insidepanel(3) As Panel
    Dim outsidePic(3) As PictureBox
    Dim lblpanelout(3) As Label
    Dim pnlLabel(3) As Panel

    Dim Pages(16) As RadioButton
    Dim Tab_Page(16) As TabControl
    Dim Ex_PBaseFrame(6) As PictureBox
    Dim Ex_AddFrame(9) As PictureBox
    Dim lblAddOnNumber(9) As Label
    Dim Text_Note(2) As String

    Dim markout(15) As Label
    Dim markin(15) As Label

    Dim cmm As New PBComm.cComm
    Dim cCursors As New PBComm.cCursor

    Public cCopy As New PBComm.cCaptureScreen

    Dim StackOn_Text As String = ""
    Dim intTileInside(9) As Short
    Dim intTileOutside(9) As Short
    Dim boolFoundInside(9) As Boolean
    Dim boolFoundOutside(9) As Boolean
    Dim TileOn_InsideLevel(9) As Boolean
    Dim TileOn_OutsideLevel(9) As Boolean
    Dim Dragging As Boolean = False
    Dim BackTileIndex As Integer = -1

    Dim cPrint As New PBPrint.cPanelTypePreview

End Class
