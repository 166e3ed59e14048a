Partial Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Ex_StackingFrame_1 As System.Windows.Forms.PictureBox
    Friend WithEvents lblStackingFrameNumber2 As System.Windows.Forms.Label
    Friend WithEvents lblStackingFrameNumber1 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Tab_Page1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage12 As System.Windows.Forms.TabPage
    Friend WithEvents Ex_TackableHr_FH_41 As System.Windows.Forms.PictureBox
    Friend WithEvents Ex_TackableHr_FH_37 As System.Windows.Forms.PictureBox
    Friend WithEvents Label85 As System.Windows.Forms.Label
    Friend WithEvents Label86 As System.Windows.Forms.Label
    Friend WithEvents Label95 As System.Windows.Forms.Label
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents Ex_TackableHr_Flr_FH_42 As System.Windows.Forms.PictureBox
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents Ex_TackableHr_Flr_L_35 As System.Windows.Forms.PictureBox
    Friend WithEvents Ex_TackableHr_Flr_L_24 As System.Windows.Forms.PictureBox
    Friend WithEvents Label113 As System.Windows.Forms.Label
    Friend WithEvents Label122 As System.Windows.Forms.Label
    Friend WithEvents Label82 As System.Windows.Forms.Label
    Friend WithEvents Ex_TackableHr_Flr_FH_46 As System.Windows.Forms.PictureBox
    Friend WithEvents TabPage13 As System.Windows.Forms.TabPage
    Friend WithEvents Ex_TackableHr_L_30 As System.Windows.Forms.PictureBox
    Friend WithEvents Ex_TackableHr_L_19 As System.Windows.Forms.PictureBox
    Friend WithEvents Ex_TackableHr_L_11 As System.Windows.Forms.PictureBox
    Friend WithEvents Label108 As System.Windows.Forms.Label
    Friend WithEvents Label109 As System.Windows.Forms.Label
    Friend WithEvents Label110 As System.Windows.Forms.Label
    Friend WithEvents Label96 As System.Windows.Forms.Label
    Friend WithEvents TabPage14 As System.Windows.Forms.TabPage
    Friend WithEvents Ex_TackableHr_U_33 As System.Windows.Forms.PictureBox
    Friend WithEvents Ex_TackableHr_U_22 As System.Windows.Forms.PictureBox
    Friend WithEvents Ex_TackableHr_U_18 As System.Windows.Forms.PictureBox
    Friend WithEvents Label111 As System.Windows.Forms.Label
    Friend WithEvents Ex_TackableHr_U_7 As System.Windows.Forms.PictureBox
    Friend WithEvents Label112 As System.Windows.Forms.Label
    Friend WithEvents Ex_TackableHr_U_11 As System.Windows.Forms.PictureBox
    Friend WithEvents Label137 As System.Windows.Forms.Label
    Friend WithEvents Label138 As System.Windows.Forms.Label
End Class
