Partial Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

    Friend WithEvents Ex_Veneer_Flr_FH_35 As System.Windows.Forms.PictureBox
    Friend WithEvents Ex_Veneer_Flr_FH_24 As System.Windows.Forms.PictureBox
    Friend WithEvents Label107 As System.Windows.Forms.Label
    Friend WithEvents Label136 As System.Windows.Forms.Label
    Friend WithEvents Ex_Veneer_Flr_FH_46 As System.Windows.Forms.PictureBox
    Friend WithEvents Label118 As System.Windows.Forms.Label
    Friend WithEvents TabPage24 As System.Windows.Forms.TabPage
    Friend WithEvents Ex_Veneer_L_30 As System.Windows.Forms.PictureBox
    Friend WithEvents Ex_Veneer_L_19 As System.Windows.Forms.PictureBox
    Friend WithEvents Ex_Veneer_L_11 As System.Windows.Forms.PictureBox
    Friend WithEvents Label140 As System.Windows.Forms.Label
    Friend WithEvents Label141 As System.Windows.Forms.Label
    Friend WithEvents Label143 As System.Windows.Forms.Label
    Friend WithEvents Label142 As System.Windows.Forms.Label
    Friend WithEvents TabPage25 As System.Windows.Forms.TabPage
    Friend WithEvents Ex_Veneer_U_33 As System.Windows.Forms.PictureBox
    Friend WithEvents Ex_Veneer_U_22 As System.Windows.Forms.PictureBox
    Friend WithEvents Ex_Veneer_U_18 As System.Windows.Forms.PictureBox
    Friend WithEvents Label144 As System.Windows.Forms.Label
    Friend WithEvents Ex_Veneer_U_7 As System.Windows.Forms.PictureBox
    Friend WithEvents Label145 As System.Windows.Forms.Label
    Friend WithEvents Ex_Veneer_U_11 As System.Windows.Forms.PictureBox
    Friend WithEvents Label147 As System.Windows.Forms.Label
    Friend WithEvents Label148 As System.Windows.Forms.Label
    Friend WithEvents Label149 As System.Windows.Forms.Label
    Friend WithEvents Label146 As System.Windows.Forms.Label
    Friend WithEvents Tab_Page8 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage18 As System.Windows.Forms.TabPage
    Friend WithEvents Ex_Laminate_FH_41 As System.Windows.Forms.PictureBox
    Friend WithEvents Label160 As System.Windows.Forms.Label
    Friend WithEvents Label161 As System.Windows.Forms.Label
    Friend WithEvents Ex_Laminate_FH_37 As System.Windows.Forms.PictureBox
    Friend WithEvents Label116 As System.Windows.Forms.Label
    Friend WithEvents TabPage19 As System.Windows.Forms.TabPage
    Friend WithEvents Ex_Laminate_Flr_FH_24 As System.Windows.Forms.PictureBox
    Friend WithEvents Ex_Laminate_Flr_FH_42 As System.Windows.Forms.PictureBox
    Friend WithEvents Label119 As System.Windows.Forms.Label
    Friend WithEvents Label120 As System.Windows.Forms.Label
End Class
