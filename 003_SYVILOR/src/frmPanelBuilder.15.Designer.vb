Partial Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

    Friend WithEvents Ex_Tackable_L_11 As System.Windows.Forms.PictureBox
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label81 As System.Windows.Forms.Label
    Friend WithEvents TabPage11 As System.Windows.Forms.TabPage
    Friend WithEvents Ex_Tackable_U_33 As System.Windows.Forms.PictureBox
    Friend WithEvents Ex_Tackable_U_22 As System.Windows.Forms.PictureBox
    Friend WithEvents Ex_Tackable_U_18 As System.Windows.Forms.PictureBox
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Ex_Tackable_U_7 As System.Windows.Forms.PictureBox
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Ex_Tackable_U_11 As System.Windows.Forms.PictureBox
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Label78 As System.Windows.Forms.Label
    Friend WithEvents Tab_Page10 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage35 As System.Windows.Forms.TabPage
    Friend WithEvents Ex_Debossed_L_30 As System.Windows.Forms.PictureBox
    Friend WithEvents Ex_Debossed_L_19 As System.Windows.Forms.PictureBox
    Friend WithEvents Ex_Debossed_L_11 As System.Windows.Forms.PictureBox
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents Label98 As System.Windows.Forms.Label
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents TabPage36 As System.Windows.Forms.TabPage
    Friend WithEvents Ex_Debossed_U_33 As System.Windows.Forms.PictureBox
    Friend WithEvents Ex_Debossed_U_22 As System.Windows.Forms.PictureBox
    Friend WithEvents Ex_Debossed_U_18 As System.Windows.Forms.PictureBox
    Friend WithEvents Label100 As System.Windows.Forms.Label
    Friend WithEvents Ex_Debossed_U_11 As System.Windows.Forms.PictureBox
    Friend WithEvents Label102 As System.Windows.Forms.Label
    Friend WithEvents Label104 As System.Windows.Forms.Label
    Friend WithEvents Label155 As System.Windows.Forms.Label
    Friend WithEvents Label99 As System.Windows.Forms.Label
End Class
