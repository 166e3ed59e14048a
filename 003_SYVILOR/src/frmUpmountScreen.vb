''' <summary>
''' Dialog for choosing one of three top cap materials (A, W, P) for the panel at a given index in
''' the shared cPanel array. Load ticks the option matching the panel's current material and
''' disables Cancel for a new screen. OK and Cancel only set a flag and close. FormClosed then
''' copies the outcome into the shared Cancel flag and, only when accepted, writes the chosen
''' material back to the panel.
''' </summary>
Public Class frmUpmountScreen
    Dim ok As Boolean
    Dim index As Integer
    Dim newScreen As Boolean

    Public Sub New(ByVal i As Integer, _new As Boolean)
        InitializeComponent()
        index = i
        newScreen = _new
    End Sub

    Private Sub btnOK_Click(sender As Object, e As EventArgs) Handles btnOK.Click
        ok = True
        Me.Close()
    End Sub
    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        ok = False
        Me.Close()
    End Sub
    Private Sub frmUpmountScreen_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        ' Any close other than OK, such as the title-bar button, leaves ok False, so the global
        ' Cancel becomes True and the panel is left unchanged for callers to detect.
        Cancel = Not ok

        If Cancel = False Then
            With cPanel(index)
                If (OptA.Checked) Then
                    .TopCapMaterial = cCanvasPanel.FrameTopCapMaterials.A
                ElseIf (OptW.Checked) Then
                    .TopCapMaterial = cCanvasPanel.FrameTopCapMaterials.W
                ElseIf (OptP.Checked) Then
                    .TopCapMaterial = cCanvasPanel.FrameTopCapMaterials.P
                End If
            End With
        End If
    End Sub
    Private Sub frmUpmountScreen_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        btnCancel.Enabled = Not newScreen

        With cPanel(index)
            Select Case .TopCapMaterial
                Case cCanvasPanel.FrameTopCapMaterials.A
                    OptA.Checked = True
                Case cCanvasPanel.FrameTopCapMaterials.W
                    OptW.Checked = True
                Case cCanvasPanel.FrameTopCapMaterials.P
                    OptP.Checked = True
            End Select
        End With

    End Sub

End Class
