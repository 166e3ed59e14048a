' Sets up the form's construction and disposal and declares fields shared across its partial
' parts: fixed-size control arrays, tile state arrays and helper objects from the PBComm and
' PBPrint libraries.
Imports C1.Win.C1Command
Imports PBComm
Imports PBPrint
Imports DragButton
Imports System
Imports System.Drawing

Partial Public Class frmPanelBuilder
    Inherits System.Windows.Forms.Form


#Region "Windows Form Designer generated code "
    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    'Required by the Windows Form Designer

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally makes the base form's Dispose run even if disposing the designer components
        ' throws.
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

#End Region

    ''' <summary>
    ''' Evaluated once per form instance, so a later change to the catalog code does not update this
    ''' prefix.
    ''' </summary>
    Dim symblPrefix As String = "-" & mDeclare.CatalogCode

    ''' <summary>
    ''' A bound of 3 gives four elements, indices 0 through 3, and both names here are Panel arrays.
    ''' </summary>
    Dim Outsidepanel(3), Insidepanel(3) As System.Windows.Forms.Panel
    Dim outsidePic(3) As System.Windows.Forms.PictureBox
    Dim lblpanelout(3) As System.Windows.Forms.Label
    Dim pnlLabel(3) As Panel

    Dim Pages(16) As System.Windows.Forms.RadioButton
    Dim Tab_Page(16) As System.Windows.Forms.TabControl
    Dim Text_Note(2) As String

    Dim markout(24), markin(24) As System.Windows.Forms.Label

    Private _comm As New PBComm.cComm
    Private cCursors As New PBComm.cCursor
    Public cCopy As New PBComm.cCaptureScreen

    Dim StackOn_Text As String = ""
    ''' <summary>
    ''' A bound of 14 gives each array 15 entries, indices 0 through 14.
    ''' </summary>
    Dim intTileInside(14), intTileOutside(14) As Short
    Dim boolFoundInside(14), boolFoundOutside(14) As Boolean
    Dim TileOn_InsideLevel(14), TileOn_OutsideLevel(14) As Boolean
    Dim Dragging As Boolean = False
    Dim BackTileIndex As Integer = 100
    Dim cPrint As New PBPrint.cPanelTypePreview

End Class
