Partial Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

    Friend WithEvents tile_Face_Floor_p22 As CYDEVEL.TelleRio
    Friend WithEvents tile_CableP8 As CYDEVEL.TelleRio
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents tile_CableG8 As CYDEVEL.TelleRio
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents tile_Face_Belt_F8 As CYDEVEL.TelleRio
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents TabPage11 As System.Windows.Forms.TabPage
    Friend WithEvents tile_Face_Belt_P16 As CYDEVEL.TelleRio
    Friend WithEvents tile_Face_Belt_P8 As CYDEVEL.TelleRio
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents TabPage9 As System.Windows.Forms.TabPage
    Friend WithEvents Label219 As System.Windows.Forms.Label
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents TabControl2 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage6 As System.Windows.Forms.TabPage
    Friend WithEvents tile_CableF8 As CYDEVEL.TelleRio
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label174 As System.Windows.Forms.Label
    Friend WithEvents Tab_Page12 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage10 As System.Windows.Forms.TabPage
    Friend WithEvents tile_CableCM8 As CYDEVEL.TelleRio
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Public WithEvents Label228 As System.Windows.Forms.Label
    Friend WithEvents DoorFrame As System.Windows.Forms.PictureBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents TabPage12 As System.Windows.Forms.TabPage
    Friend WithEvents tabFace As System.Windows.Forms.TabControl
    Friend WithEvents TabPage53 As System.Windows.Forms.TabPage
    Friend WithEvents tile_FaceF64 As CYDEVEL.TelleRio
    Friend WithEvents tile_FaceF56 As CYDEVEL.TelleRio
    Friend WithEvents tile_FaceF40 As CYDEVEL.TelleRio
    Friend WithEvents tile_FaceF32 As CYDEVEL.TelleRio
    Friend WithEvents tile_FaceF48 As CYDEVEL.TelleRio
End Class
