Partial Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

    Friend WithEvents Ex_Painted_L_19 As System.Windows.Forms.PictureBox
    Friend WithEvents Ex_Painted_L_11 As System.Windows.Forms.PictureBox
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Label114 As System.Windows.Forms.Label
    Friend WithEvents TabPage41 As System.Windows.Forms.TabPage
    Friend WithEvents Ex_Painted_U_33 As System.Windows.Forms.PictureBox
    Friend WithEvents Ex_Painted_U_22 As System.Windows.Forms.PictureBox
    Friend WithEvents Ex_Painted_U_18 As System.Windows.Forms.PictureBox
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents Ex_Painted_U_7 As System.Windows.Forms.PictureBox
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents Ex_Painted_U_11 As System.Windows.Forms.PictureBox
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents Label73 As System.Windows.Forms.Label
    Friend WithEvents Label74 As System.Windows.Forms.Label
    Friend WithEvents Label115 As System.Windows.Forms.Label
    Friend WithEvents Tab_Page2 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage15 As System.Windows.Forms.TabPage
    Friend WithEvents Label75 As System.Windows.Forms.Label
    Friend WithEvents Ex_Rail_7 As System.Windows.Forms.PictureBox
    Friend WithEvents Label76 As System.Windows.Forms.Label
    Friend WithEvents Ex_Rail_11 As System.Windows.Forms.PictureBox
    Friend WithEvents Label182 As System.Windows.Forms.Label
    Friend WithEvents TabPage16 As System.Windows.Forms.TabPage
    Friend WithEvents Ex_MonitorArmKit_11 As System.Windows.Forms.PictureBox
    Friend WithEvents Label178 As System.Windows.Forms.Label
    Friend WithEvents Label177 As System.Windows.Forms.Label
    Friend WithEvents TabPage37 As System.Windows.Forms.TabPage
    Friend WithEvents Ex_MonitorArm_11 As System.Windows.Forms.PictureBox
    Friend WithEvents Label187 As System.Windows.Forms.Label
    Friend WithEvents Label179 As System.Windows.Forms.Label
    Friend WithEvents Tab_Page4 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage22 As System.Windows.Forms.TabPage
    Friend WithEvents Ex_Veneer_FH_41 As System.Windows.Forms.PictureBox
    Friend WithEvents Ex_Veneer_FH_37 As System.Windows.Forms.PictureBox
    Friend WithEvents Label84 As System.Windows.Forms.Label
    Friend WithEvents Label117 As System.Windows.Forms.Label
    Friend WithEvents Label83 As System.Windows.Forms.Label
    Friend WithEvents TabPage23 As System.Windows.Forms.TabPage
    Friend WithEvents Ex_Veneer_Flr_FH_42 As System.Windows.Forms.PictureBox
    Friend WithEvents Label105 As System.Windows.Forms.Label
    Friend WithEvents Label106 As System.Windows.Forms.Label
End Class
