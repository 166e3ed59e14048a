''' <summary>
''' Edits the top cap material and top screen glass type of the panel cPanel(index), where the index
''' comes from the constructor. Load turns the stored values into checked radio buttons. The optP
''' and optA click handlers then enable only the glass types allowed with the chosen cap. FormClosed
''' writes the checked options back to the panel only when OK was pressed, and otherwise sets
''' mDeclare.Cancel.
''' </summary>
Public Class frmTopScreen
    Dim Ok As Boolean
    Dim index As Integer
    ''' <summary>
    ''' When True, Load disables Cancel, so the dialog can only be confirmed.
    ''' </summary>
    Dim NewType As Boolean
    Public Sub New(ByVal i As Integer, ByVal _newType As Boolean)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        index = i
        NewType = _newType
    End Sub
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Ok = False
        Me.Close()
    End Sub

    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        Ok = True
        Me.Close()
    End Sub

    Private Sub frmTopScreen_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Closing with the close box leaves Ok False, so it counts as a cancel and nothing is
        ' saved.
        mDeclare.Cancel = Not Ok
        If Not mDeclare.Cancel Then

            With cPanel(index)
                ' Save the top screen cap material
                If optA.Checked Then
                    .TopCapMaterial = cCanvasPanel.FrameTopCapMaterials.A
                ElseIf optP.Checked Then
                    .TopCapMaterial = cCanvasPanel.FrameTopCapMaterials.P
                End If

                If optC3.Checked Then
                    .TopScreenGlassType = cCanvasPanel.FrameTopScreenGlassTypes.C3
                ElseIf opt5A.Checked Then
                    .TopScreenGlassType = cCanvasPanel.FrameTopScreenGlassTypes.A5
                ElseIf optG3.Checked Then
                    .TopScreenGlassType = cCanvasPanel.FrameTopScreenGlassTypes.G3
                ElseIf OptNN.Checked Then
                    .TopScreenGlassType = cCanvasPanel.FrameTopScreenGlassTypes.NN
                ElseIf optN3.Checked Then
                    .TopScreenGlassType = cCanvasPanel.FrameTopScreenGlassTypes.N3
                ElseIf OptTR.Checked Then
                    .TopScreenGlassType = cCanvasPanel.FrameTopScreenGlassTypes.TR
                End If
            End With
        End If
    End Sub

    Private Sub frmTopScreen_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        btnCancel.Enabled = Not NewType
        ' Glass type N has no radio button, so the panel is changed to TR before the options are
        ' set.
        If cPanel(index).TopScreenGlassType = cCanvasPanel.FrameTopScreenGlassTypes.N Then cPanel(index).TopScreenGlassType = cCanvasPanel.FrameTopScreenGlassTypes.TR
        Select Case cPanel(index).TopScreenGlassType
            Case cCanvasPanel.FrameTopScreenGlassTypes.A5
                opt5A.Checked = True
            Case cCanvasPanel.FrameTopScreenGlassTypes.C3
                optC3.Checked = True
            Case cCanvasPanel.FrameTopScreenGlassTypes.G3
                optG3.Checked = True
            Case cCanvasPanel.FrameTopScreenGlassTypes.N3
                optN3.Checked = True
            Case cCanvasPanel.FrameTopScreenGlassTypes.NN
                OptNN.Checked = True
            Case cCanvasPanel.FrameTopScreenGlassTypes.TR
                OptTR.Checked = True
        End Select

        If cPanel(index).TopCapMaterial = cCanvasPanel.FrameTopCapMaterials.P Then
            optP.Checked = True
        ElseIf cPanel(index).TopCapMaterial = cCanvasPanel.FrameTopCapMaterials.A Then
            optA.Checked = True
        End If
        ' The standard cap's glass limit holds from the start.
        optP_Click(optP, EventArgs.Empty)
    End Sub

    Private Sub optP_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optP.Click
        ' With cap P only 5A, NN and TR are allowed, so a checked C3, G3 or N3 is moved to TR
        ' before it is disabled; for example, a stored G3 with cap P loads as TR and is saved as
        ' TR on OK.
        If optP.Checked Then
            opt5A.Enabled = True
            OptNN.Enabled = True
            OptTR.Enabled = True
            If optC3.Checked Or optG3.Checked Or optN3.Checked Then OptTR.Checked = True

            optC3.Enabled = False
            optG3.Enabled = False
            optN3.Enabled = False
        End If
    End Sub

    Private Sub optA_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optA.Click
        ' Cap A allows all six glass types, which undoes the limits that optP_Click sets.
        If optA.Checked Then
            optC3.Enabled = True
            opt5A.Enabled = True
            optG3.Enabled = True
            OptNN.Enabled = True
            optN3.Enabled = True
            OptTR.Enabled = True
        End If
    End Sub
End Class
