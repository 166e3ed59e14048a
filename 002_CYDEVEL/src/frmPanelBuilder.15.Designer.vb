Partial Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

    Friend WithEvents tile_CladdingVMS32 As CYDEVEL.TelleRio
    Friend WithEvents tile_CladdingV30 As CYDEVEL.TelleRio
    Friend WithEvents tile_CladdingV38 As CYDEVEL.TelleRio
    Friend WithEvents tile_CladdingV24 As CYDEVEL.TelleRio
    Friend WithEvents tile_CladdingV32 As CYDEVEL.TelleRio
    Friend WithEvents tile_CladdingV16 As CYDEVEL.TelleRio
    Friend WithEvents Label87 As System.Windows.Forms.Label
    Friend WithEvents TabPage63 As System.Windows.Forms.TabPage
    Friend WithEvents tile_CladdingF32 As CYDEVEL.TelleRio
    Friend WithEvents Label114 As System.Windows.Forms.Label
    Friend WithEvents tile_CladdingF38 As CYDEVEL.TelleRio
    Friend WithEvents TabPage19 As System.Windows.Forms.TabPage
    Friend WithEvents tile_CladdingF24 As CYDEVEL.TelleRio
    Friend WithEvents tile_CladdingF30 As CYDEVEL.TelleRio
    Friend WithEvents tile_CladdingF16 As CYDEVEL.TelleRio
    Friend WithEvents Tab_Page3 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage29 As System.Windows.Forms.TabPage
    Friend WithEvents TabControl14 As System.Windows.Forms.TabControl
    Friend WithEvents tile_OpenSqrMid32 As CYDEVEL.TelleRio
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents Tile_Rail_Arm16 As CYDEVEL.TelleRio
    Friend WithEvents TabPage37 As System.Windows.Forms.TabPage
    Friend WithEvents Label177 As System.Windows.Forms.Label
    Friend WithEvents Tile_Rail_ArmKit16 As CYDEVEL.TelleRio
    Friend WithEvents TabPage16 As System.Windows.Forms.TabPage
    Friend WithEvents Tile_Rail16 As CYDEVEL.TelleRio
    Friend WithEvents Tile_Rail8 As CYDEVEL.TelleRio
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents TabPage15 As System.Windows.Forms.TabPage
    Friend WithEvents Tab_Page2 As System.Windows.Forms.TabControl
    Friend WithEvents tile_OpenSqrMid16 As CYDEVEL.TelleRio
    Friend WithEvents Label59 As System.Windows.Forms.Label
End Class
