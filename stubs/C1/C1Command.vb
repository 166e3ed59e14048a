' Stand-in for the ComponentOne C1Command docking tab (C1DockingTab, C1DockingTabPage), written
' from the designer code of 002_CYDEVEL and 003_SYVILOR that creates them.

Namespace Win.C1Command
    Public Enum TabSizeModeEnum
        Fit = 1
    End Enum

    Public Enum TabStyleEnum
        Office2007 = 6
    End Enum

    Public Enum VisualStyle
        Custom = 0
        Office2010Blue = 5
    End Enum

    ''' <summary>A tab control whose tabs are drawn in their pages' tab colours, the selected one in bold if asked.</summary>
    Public Class C1DockingTab
        Inherits TabControl
        Implements System.ComponentModel.ISupportInitialize

        ''' <summary>
        ''' Apart from SelectedTabBold, these are only stored in this stub and the drawing reads
        ''' none of them, unlike C1DockingTab, which styles and sizes its tabs by them.
        ''' </summary>
        Public Property BorderStyle As BorderStyle
        Public Property Indent As Integer
        Public Property SelectedTabBold As Boolean
        Public Property TabSizeMode As TabSizeModeEnum
        Public Property TabsSpacing As Integer
        Public Property TabStyle As TabStyleEnum
        Public Property VisualStyle As VisualStyle
        Public Property VisualStyleBase As VisualStyle

        Public Sub New()
            DrawMode = TabDrawMode.OwnerDrawFixed
        End Sub

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
            SuspendLayout()
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
            ResumeLayout(False)
        End Sub

        Protected Overrides Sub OnDrawItem(ByVal e As DrawItemEventArgs)
            MyBase.OnDrawItem(e)
            If e.Index < 0 OrElse e.Index >= TabPages.Count Then Return
            Dim page As TabPage = TabPages(e.Index)
            Dim selected As Boolean = (e.Index = SelectedIndex)
            Dim back As Color = SystemColors.Control, fore As Color = SystemColors.ControlText
            Dim p As C1DockingTabPage = TryCast(page, C1DockingTabPage)
            If p IsNot Nothing Then
                back = If(selected, p.TabBackColorSelected, p.TabBackColor)
                fore = If(selected, p.TabForeColorSelected, p.TabForeColor)
            End If
            Using b As New SolidBrush(back)
                e.Graphics.FillRectangle(b, e.Bounds)
            End Using
            Dim f As Font = If(selected AndAlso SelectedTabBold, New Font(Font, FontStyle.Bold), Font)
            TextRenderer.DrawText(e.Graphics, page.Text, f, e.Bounds, fore, TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter)
            If f IsNot Font Then f.Dispose()
        End Sub
    End Class

    ''' <summary>A tab page with the colours its tab is drawn in.</summary>
    Public Class C1DockingTabPage
        Inherits TabPage

        Public Property TabBackColor As Color = SystemColors.Control
        Public Property TabBackColorSelected As Color = SystemColors.Window
        Public Property TabForeColor As Color = SystemColors.ControlText
        Public Property TabForeColorSelected As Color = SystemColors.ControlText
    End Class
End Namespace
