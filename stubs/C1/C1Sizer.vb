' Stand-in for the ComponentOne C1Sizer panel, written from the designer code of
' 003_SYVILOR/src/frmBaseFrameOptions.Designer.vb that creates it.

Namespace Win.C1Sizer
    ''' <summary>The rounding of a border's four corners.</summary>
    Public Structure Corners
        Public LeftTop As Byte
        Public RightTop As Byte
        Public LeftBottom As Byte
        Public RightBottom As Byte

        Public Sub New(ByVal leftTop As Byte, ByVal rightTop As Byte, ByVal leftBottom As Byte, ByVal rightBottom As Byte)
            Me.LeftTop = leftTop
            Me.RightTop = rightTop
            Me.LeftBottom = leftBottom
            Me.RightBottom = rightBottom
        End Sub
    End Structure

    Public Class Border
        Public Property Color As Color = SystemColors.ControlDark
        Public Property Corners As Corners
        Public Property Thickness As Padding
    End Class

    Public Class Gradient
        Public Property BackColor2 As Color
    End Class

    ''' <summary>A panel drawn with a border; the grid layout is kept as set.</summary>
    Public Class C1Sizer
        Inherits Panel
        Implements System.ComponentModel.ISupportInitialize

        Public ReadOnly Property Border As New Border
        Public ReadOnly Property Gradient As New Gradient
        ''' <summary>
        ''' These are only stored here, unlike C1Sizer, which lays out its child controls by this
        ''' grid.
        ''' </summary>
        Public Property GridDefinition As String
        Public Property SplitterWidth As Integer

        Public Sub New()
            SetStyle(ControlStyles.ResizeRedraw, True)
        End Sub

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
            SuspendLayout()
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
            ResumeLayout(False)
        End Sub

        ''' <summary>
        ''' Corners and Gradient are not painted here, unlike C1Sizer, which rounds the corners and
        ''' fills the gradient.
        ''' </summary>
        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim t As Padding = Border.Thickness
            Using b As New SolidBrush(Border.Color)
                e.Graphics.FillRectangle(b, 0, 0, Width, t.Top)
                e.Graphics.FillRectangle(b, 0, Height - t.Bottom, Width, t.Bottom)
                e.Graphics.FillRectangle(b, 0, 0, t.Left, Height)
                e.Graphics.FillRectangle(b, Width - t.Right, 0, t.Right, Height)
            End Using
        End Sub
    End Class
End Namespace
