''' <summary>
''' The program's own art for the About box.
''' </summary>
Public Class cLORDEMEX
    Public ReadOnly Property PanelBuilderBitmap() As System.Drawing.Bitmap
        Get
            Return My.Resources.Splash
        End Get
    End Property
End Class
