Partial Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

    Friend WithEvents Ex_FabROffModule_U_11 As System.Windows.Forms.PictureBox
    Friend WithEvents Label185 As System.Windows.Forms.Label
    Friend WithEvents Tab_Page9 As System.Windows.Forms.TabControl
    Friend WithEvents TackableFab As System.Windows.Forms.TabPage
    Friend WithEvents Ex_Tackable_FH_63 As System.Windows.Forms.PictureBox
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Ex_Tackable_FH_52 As System.Windows.Forms.PictureBox
    Friend WithEvents Ex_Tackable_FH_41 As System.Windows.Forms.PictureBox
    Friend WithEvents Label80 As System.Windows.Forms.Label
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Ex_Tackable_FH_37 As System.Windows.Forms.PictureBox
    Friend WithEvents Ex_Tackable_FH_48 As System.Windows.Forms.PictureBox
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents Ex_TackableFabric_Flr_L_35 As System.Windows.Forms.PictureBox
    Friend WithEvents Ex_TackableFabric_Flr_L_24 As System.Windows.Forms.PictureBox
    Friend WithEvents Label189 As System.Windows.Forms.Label
    Friend WithEvents Label190 As System.Windows.Forms.Label
    Friend WithEvents Label188 As System.Windows.Forms.Label
    Friend WithEvents Label186 As System.Windows.Forms.Label
    Friend WithEvents Label184 As System.Windows.Forms.Label
    Friend WithEvents Label180 As System.Windows.Forms.Label
    Friend WithEvents Label181 As System.Windows.Forms.Label
    Friend WithEvents Ex_TackableFabric_Flr_FH_46 As System.Windows.Forms.PictureBox
    Friend WithEvents Label173 As System.Windows.Forms.Label
    Friend WithEvents Ex_TackableFabric_Flr_FH_68 As System.Windows.Forms.PictureBox
    Friend WithEvents Ex_TackableFabric_Flr_FH_57 As System.Windows.Forms.PictureBox
    Friend WithEvents Ex_TackableFabric_Flr_FH_53 As System.Windows.Forms.PictureBox
    Friend WithEvents Label79 As System.Windows.Forms.Label
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents Label69 As System.Windows.Forms.Label
    Friend WithEvents Ex_TackableFabric_Flr_FH_42 As System.Windows.Forms.PictureBox
    Friend WithEvents TabPage10 As System.Windows.Forms.TabPage
    Friend WithEvents Ex_Tackable_L_30 As System.Windows.Forms.PictureBox
    Friend WithEvents Ex_Tackable_L_19 As System.Windows.Forms.PictureBox
End Class
