Partial Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

    Friend WithEvents tile_CableCP8 As CYDEVEL.TelleRio
    Friend WithEvents TabPage32 As System.Windows.Forms.TabPage
    Friend WithEvents Label206 As System.Windows.Forms.Label
    Friend WithEvents Label194 As System.Windows.Forms.Label
    Friend WithEvents tile_CableCG8 As CYDEVEL.TelleRio
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents TabPage43 As System.Windows.Forms.TabPage
    Friend WithEvents tile_CableCF8 As CYDEVEL.TelleRio
    Friend WithEvents TabPage7 As System.Windows.Forms.TabPage
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents ToolTip As System.Windows.Forms.ToolTip
    Friend WithEvents TabControl3 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage31 As System.Windows.Forms.TabPage
    Friend WithEvents Label192 As System.Windows.Forms.Label
    Friend WithEvents TabPage14 As System.Windows.Forms.TabPage
    Friend WithEvents TabControl12 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage56 As System.Windows.Forms.TabPage
    Friend WithEvents tile_Face_Floor_F62 As CYDEVEL.TelleRio
    Friend WithEvents tile_Face_Floor_F54 As CYDEVEL.TelleRio
    Friend WithEvents tile_Face_Floor_F70 As CYDEVEL.TelleRio
    Friend WithEvents tile_Face_Floor_F46 As CYDEVEL.TelleRio
    Friend WithEvents tile_Face_Floor_F38 As CYDEVEL.TelleRio
    Friend WithEvents tile_Face_Floor_F30 As CYDEVEL.TelleRio
    Friend WithEvents Label82 As System.Windows.Forms.Label
    Friend WithEvents tile_Face_Floor_F22 As CYDEVEL.TelleRio
    Friend WithEvents Label83 As System.Windows.Forms.Label
    Friend WithEvents TabPage60 As System.Windows.Forms.TabPage
    Friend WithEvents tile_Face_Floor_p62 As CYDEVEL.TelleRio
    Friend WithEvents tile_Face_Floor_p54 As CYDEVEL.TelleRio
    Friend WithEvents tile_Face_Floor_p70 As CYDEVEL.TelleRio
    Friend WithEvents tile_Face_Floor_p46 As CYDEVEL.TelleRio
    Friend WithEvents tile_Face_Floor_p38 As CYDEVEL.TelleRio
    Friend WithEvents tile_Face_Floor_p30 As CYDEVEL.TelleRio
    Friend WithEvents Label84 As System.Windows.Forms.Label
End Class
