Partial Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

    Friend WithEvents Tile_perforated_Dot_insert16 As CYDEVEL.TelleRio
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents Tile_perforated_Dot_insert8 As CYDEVEL.TelleRio
    Friend WithEvents tile_VertStorage16 As CYDEVEL.TelleRio
    Friend WithEvents TabPage22 As System.Windows.Forms.TabPage
    Friend WithEvents Label72 As System.Windows.Forms.Label
    Friend WithEvents Tab_Page4 As System.Windows.Forms.TabControl
    Friend WithEvents Label88 As System.Windows.Forms.Label
    Friend WithEvents tile_Acoustic_80_16 As CYDEVEL.TelleRio
    Friend WithEvents Label121 As System.Windows.Forms.Label
    Friend WithEvents TabPage61 As System.Windows.Forms.TabPage
    Friend WithEvents tile_Acoustic_65_16 As CYDEVEL.TelleRio
    Friend WithEvents Label116 As System.Windows.Forms.Label
    Friend WithEvents TabPage62 As System.Windows.Forms.TabPage
    Friend WithEvents TabControl13 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage18 As System.Windows.Forms.TabPage
    Friend WithEvents Tab_Page8 As System.Windows.Forms.TabControl
    Friend WithEvents tile_WindowMid16 As CYDEVEL.TelleRio
    Friend WithEvents tile_WindowMid24 As CYDEVEL.TelleRio
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents TabPage26 As System.Windows.Forms.TabPage
    Friend WithEvents Tab_Page11 As System.Windows.Forms.TabControl
    Friend WithEvents tile_OpenSqrMid48 As CYDEVEL.TelleRio
    Friend WithEvents Tab_Page13 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage34 As System.Windows.Forms.TabPage
    Friend WithEvents TabControl10 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents Label74 As System.Windows.Forms.Label
    Friend WithEvents tile_offModuleF16 As CYDEVEL.TelleRio
    Friend WithEvents Label176 As System.Windows.Forms.Label
    Friend WithEvents TabPage25 As System.Windows.Forms.TabPage
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents tile_offModuleP16 As CYDEVEL.TelleRio
    Friend WithEvents TabPage38 As System.Windows.Forms.TabPage
    Friend WithEvents tile_offModuleL8 As CYDEVEL.TelleRio
    Friend WithEvents Label183 As System.Windows.Forms.Label
    Friend WithEvents tile_CladdingVMS30 As CYDEVEL.TelleRio
    Friend WithEvents tile_CladdingVMS38 As CYDEVEL.TelleRio
    Friend WithEvents Label89 As System.Windows.Forms.Label
    Friend WithEvents tile_CladdingVMS24 As CYDEVEL.TelleRio
    Friend WithEvents TabPage64 As System.Windows.Forms.TabPage
End Class
