Partial Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

    Friend WithEvents tile_FaceF24 As CYDEVEL.TelleRio
    Friend WithEvents Label73 As System.Windows.Forms.Label
    Friend WithEvents Label75 As System.Windows.Forms.Label
    Friend WithEvents tile_FaceF8 As CYDEVEL.TelleRio
    Friend WithEvents tile_FaceF16 As CYDEVEL.TelleRio
    Friend WithEvents TabPage54 As System.Windows.Forms.TabPage
    Friend WithEvents Label78 As System.Windows.Forms.Label
    Friend WithEvents tile_FaceP64 As CYDEVEL.TelleRio
    Friend WithEvents tile_FaceP48 As CYDEVEL.TelleRio
    Friend WithEvents tile_FaceP56 As CYDEVEL.TelleRio
    Friend WithEvents tile_FaceP32 As CYDEVEL.TelleRio
    Friend WithEvents tile_FaceP16 As CYDEVEL.TelleRio
    Friend WithEvents tile_FaceP8 As CYDEVEL.TelleRio
    Friend WithEvents tile_FaceP40 As CYDEVEL.TelleRio
    Friend WithEvents tile_FaceP12 As CYDEVEL.TelleRio
    Friend WithEvents tile_FaceP20 As CYDEVEL.TelleRio
    Friend WithEvents tile_FaceP24 As CYDEVEL.TelleRio
    Friend WithEvents TabPage57 As System.Windows.Forms.TabPage
    Friend WithEvents Label79 As System.Windows.Forms.Label
    Friend WithEvents tile_FaceG8 As CYDEVEL.TelleRio
    Friend WithEvents TabPage58 As System.Windows.Forms.TabPage
    Friend WithEvents Label81 As System.Windows.Forms.Label
    Friend WithEvents tile_FaceD20 As CYDEVEL.TelleRio
    Friend WithEvents tile_FaceD16 As CYDEVEL.TelleRio
    Friend WithEvents tile_faceD8 As CYDEVEL.TelleRio
    Friend WithEvents TabPage59 As System.Windows.Forms.TabPage
    Friend WithEvents Label77 As System.Windows.Forms.Label
    Friend WithEvents tile_FaceVH16 As CYDEVEL.TelleRio
    Friend WithEvents tile_FaceVH8 As CYDEVEL.TelleRio
    Friend WithEvents TabPage55 As System.Windows.Forms.TabPage
    Friend WithEvents Label76 As System.Windows.Forms.Label
End Class
