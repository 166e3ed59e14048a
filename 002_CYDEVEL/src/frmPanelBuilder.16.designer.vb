Partial Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

    Friend WithEvents tile_OpenMid64 As TelleRio
    Friend WithEvents tile_OpenMid48 As TelleRio
    Friend WithEvents tile_OpenMid32 As TelleRio
    Friend WithEvents tile_OpenMid16 As TelleRio
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Tab_Page7 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage33 As System.Windows.Forms.TabPage
    Friend WithEvents Tile_Mark32 As TelleRio
    Friend WithEvents Tile_Mark16 As TelleRio
    Friend WithEvents Label70 As System.Windows.Forms.Label
    Friend WithEvents Label103 As System.Windows.Forms.Label
    Friend WithEvents TabPage52 As System.Windows.Forms.TabPage
    Friend WithEvents Tile_Mark_no_tray32 As TelleRio
    Friend WithEvents Tile_Mark_no_tray16 As TelleRio
    Friend WithEvents Tile_Mark_no_tray8 As TelleRio
    Friend WithEvents Label71 As System.Windows.Forms.Label
    Friend WithEvents TabPage30 As System.Windows.Forms.TabPage
    Friend WithEvents Tab_Page14 As System.Windows.Forms.TabControl
    Friend WithEvents tbTrans As System.Windows.Forms.TabPage
    Friend WithEvents frameTrans38 As System.Windows.Forms.PictureBox
    Friend WithEvents ToolStripSeparator8 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuTileToDefault As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuTileColor As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuDefaultToTile As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator12 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuEditColor As System.Windows.Forms.ToolStripMenuItem
    Protected WithEvents mnuPopupTile As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents mnuCatalogView_Tile As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuPowerOption As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuDeleteTile As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuInsertTile As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator11 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuTileProperties As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Timer As System.Windows.Forms.Timer
    Friend WithEvents GroupRadio16 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupRadio15 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupRadio13 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupRadio2 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupRadio1 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupRadio9 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupRadio6 As System.Windows.Forms.RadioButton
End Class
