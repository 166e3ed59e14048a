Partial Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label197 As System.Windows.Forms.Label
    Friend WithEvents Label198 As System.Windows.Forms.Label
    Friend WithEvents TabPage17 As System.Windows.Forms.TabPage
    Friend WithEvents Label200 As System.Windows.Forms.Label
    Friend WithEvents Ex_PaintedPowerData_L_30 As System.Windows.Forms.PictureBox
    Friend WithEvents Ex_PaintedPowerData_L_19 As System.Windows.Forms.PictureBox
    Friend WithEvents Label193 As System.Windows.Forms.Label
    Friend WithEvents Ex_PaintedPowerData_L_11 As System.Windows.Forms.PictureBox
    Friend WithEvents Label171 As System.Windows.Forms.Label
    Friend WithEvents Label151 As System.Windows.Forms.Label
    Friend WithEvents Label162 As System.Windows.Forms.Label
    Friend WithEvents TabPage42 As System.Windows.Forms.TabPage
    Friend WithEvents Ex_FabricRPowerData_L_30 As System.Windows.Forms.PictureBox
    Friend WithEvents Ex_FabricRPowerData_L_19 As System.Windows.Forms.PictureBox
    Friend WithEvents Ex_FabricRPowerData_L_11 As System.Windows.Forms.PictureBox
    Friend WithEvents Label199 As System.Windows.Forms.Label
    Friend WithEvents Label201 As System.Windows.Forms.Label
    Friend WithEvents Label203 As System.Windows.Forms.Label
    Friend WithEvents Label202 As System.Windows.Forms.Label
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents Label204 As System.Windows.Forms.Label
    Friend WithEvents Ex_FabricRPowerData_U_11 As System.Windows.Forms.PictureBox
    Friend WithEvents Label150 As System.Windows.Forms.Label
    Friend WithEvents Ex_FabricPowerData_U_11 As System.Windows.Forms.PictureBox
    Friend WithEvents Label192 As System.Windows.Forms.Label
    Friend WithEvents TabPage31 As System.Windows.Forms.TabPage
    Friend WithEvents Ex_PaintedPowerData_Credenza_L_30 As System.Windows.Forms.PictureBox
    Friend WithEvents Label207 As System.Windows.Forms.Label
    Friend WithEvents Ex_FabricHrPowerData_Credenza_L_30 As System.Windows.Forms.PictureBox
    Friend WithEvents Label205 As System.Windows.Forms.Label
    Friend WithEvents Ex_FabricPowerData_Credenza_L_30 As System.Windows.Forms.PictureBox
    Friend WithEvents Label172 As System.Windows.Forms.Label
    Friend WithEvents Label194 As System.Windows.Forms.Label
    Friend WithEvents Tab_Page13 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage34 As System.Windows.Forms.TabPage
    Friend WithEvents Ex_FabOffModule_U_11 As System.Windows.Forms.PictureBox
    Friend WithEvents Label176 As System.Windows.Forms.Label
    Friend WithEvents Label175 As System.Windows.Forms.Label
    Friend WithEvents TabPage38 As System.Windows.Forms.TabPage
    Friend WithEvents Ex_PaintedOffModule_U_11 As System.Windows.Forms.PictureBox
    Friend WithEvents Label77 As System.Windows.Forms.Label
    Friend WithEvents Label183 As System.Windows.Forms.Label
    Friend WithEvents TabPage39 As System.Windows.Forms.TabPage
    Friend WithEvents Label87 As System.Windows.Forms.Label

End Class
