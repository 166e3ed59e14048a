''' <summary>
''' Lets the user choose privacy door type A or F for the first panel, cPanel(0). Load preselects
''' the stored type. OK writes the choice back. FormClosed turns the local Ok result into the shared
''' Cancel flag.
''' </summary>
Public Class frmPrivacyDoorOptions
    Dim Ok As Boolean
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click

        Ok = False
        Me.Close()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        If OptA.Checked Then
            cPanel(0).pDoorType = cCanvasPanel.PrivacyDoorType.A
        ElseIf OptF.Checked Then
            cPanel(0).pDoorType = cCanvasPanel.PrivacyDoorType.F
        End If

        Ok = True
        Me.Close()
    End Sub

    Private Sub frmPrivacyDoorOptions_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Any close other than OK, including the close box, leaves Ok False, so Cancel ends True.
        Cancel = Not Ok
    End Sub

    Private Sub frmPrivacyDoorOptions_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Type N has no radio button, so the panel itself is changed to F before the selection is
        ' made.
        If cPanel(0).pDoorType = cCanvasPanel.PrivacyDoorType.N Then cPanel(0).pDoorType = cCanvasPanel.PrivacyDoorType.F
        Select Case cPanel(0).pDoorType
            Case cCanvasPanel.PrivacyDoorType.F
                OptF.Checked = True
            Case cCanvasPanel.PrivacyDoorType.A
                OptA.Checked = True
        End Select
    End Sub
End Class
