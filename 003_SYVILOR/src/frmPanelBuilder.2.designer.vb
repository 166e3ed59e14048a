Partial Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPanelBuilder))
        Me.StatusBar = New System.Windows.Forms.StatusStrip
        Me.ToolStripStatusLabel0 = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStripStatusLabel7 = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStripStatusLabel8 = New System.Windows.Forms.ToolStripStatusLabel
        Me.picStatusBarColor = New System.Windows.Forms.ToolStripStatusLabel
        Me.mnuMain = New System.Windows.Forms.MenuStrip
        Me.mnuFile = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuNew = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuOpen = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuSave = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuSaveAs = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.mnuPrintPreview = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuPrint = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.mnuClose = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuView = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuPN = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator18 = New System.Windows.Forms.ToolStripSeparator
        Me.mnuGraphic = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuStatusbar = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuOnTop = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuPath = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuShowTip = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuOptions = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuSIFOptions = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuSIFTAG3 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator17 = New System.Windows.Forms.ToolStripSeparator
        Me.mnuSIFTag4 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.mnuSifSideLevel = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuSIFColor = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuPanelOptions = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator
        Me.mnuRemoveTop = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuRemoveAll = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuClearAll = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator
        Me.mnuMatch = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuMatchOutToIn = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuProperties = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuHelp = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuAbout = New System.Windows.Forms.ToolStripMenuItem
        Me.MnuToolBar = New System.Windows.Forms.ToolStrip
        Me.btNew = New System.Windows.Forms.ToolStripButton
        Me.btOpen = New System.Windows.Forms.ToolStripButton
        Me.btSave = New System.Windows.Forms.ToolStripButton
        Me.btSaveAs = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator13 = New System.Windows.Forms.ToolStripSeparator
        Me.btPrint = New System.Windows.Forms.ToolStripButton
        Me.btPrintPreview = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator14 = New System.Windows.Forms.ToolStripSeparator
        Me.btPN = New System.Windows.Forms.ToolStripButton
        Me.btGraphic = New System.Windows.Forms.ToolStripButton
        Me.btCatalogView = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator15 = New System.Windows.Forms.ToolStripSeparator
        Me.btOnTop = New System.Windows.Forms.ToolStripButton
        Me.btStatus = New System.Windows.Forms.ToolStripButton
        Me.btToolTip = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator16 = New System.Windows.Forms.ToolStripSeparator
        Me.btHelp = New System.Windows.Forms.ToolStripButton
        Me.btExit = New System.Windows.Forms.ToolStripButton
        Me.PanelTypeToolBar = New System.Windows.Forms.ToolStrip
        Me.btnOpenPanelType = New System.Windows.Forms.ToolStripButton
        Me.btnSavePanelType = New System.Windows.Forms.ToolStripButton
        Me.btnPreviewPanelType = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton
        Me.mnuDeleteType = New System.Windows.Forms.ToolStripButton
        Me.mnuRefreshType = New System.Windows.Forms.ToolStripButton
        Me.pnlGroup = New System.Windows.Forms.Panel
        Me.TabG_16 = New System.Windows.Forms.RadioButton
        Me.TabG_15 = New System.Windows.Forms.RadioButton
        Me.FlowLayoutPanel1 = New System.Windows.Forms.FlowLayoutPanel
        Me.Label20 = New System.Windows.Forms.Label
        Me.cboTypes = New System.Windows.Forms.ComboBox
        Me.Label21 = New System.Windows.Forms.Label
        Me.txtPanelTypeDescription = New System.Windows.Forms.TextBox
        Me.C1DockingTab = New C1.Win.C1Command.C1DockingTab
        Me.c1dtpPanelTypes = New C1.Win.C1Command.C1DockingTabPage
        Me.lstTypesList = New System.Windows.Forms.ListBox
        Me.c1dtpProperties = New C1.Win.C1Command.C1DockingTabPage
        Me.ToptrimPropertyGrid = New System.Windows.Forms.PropertyGrid
        Me.lblProperties = New System.Windows.Forms.Label
        Me.ElementPropertyGrid = New System.Windows.Forms.PropertyGrid
        Me.PanelPropertyGrid = New System.Windows.Forms.PropertyGrid
        Me.TabG_13 = New System.Windows.Forms.RadioButton
        Me.TabG_2 = New System.Windows.Forms.RadioButton
        Me.TabG_1 = New System.Windows.Forms.RadioButton
        Me.TabG_9 = New System.Windows.Forms.RadioButton
        Me.TabG_6 = New System.Windows.Forms.RadioButton
        Me.TabG_5 = New System.Windows.Forms.RadioButton
        Me.TabG_8 = New System.Windows.Forms.RadioButton
        Me.TabG_3 = New System.Windows.Forms.RadioButton
        Me.pnlDesign = New System.Windows.Forms.Panel
        Me.pnlType = New System.Windows.Forms.Panel
        Me.InsideTopcap = New System.Windows.Forms.Panel
        Me.OutSideTopcap = New System.Windows.Forms.Panel
        Me.InsidePanel0 = New System.Windows.Forms.Panel
        Me.mnuPopupPanel = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.mnuCPanel = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuCatalogView_Panel = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator10 = New System.Windows.Forms.ToolStripSeparator
        Me.mnuCRemoveTop = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuCRemoveAll = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuCClearAll = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator
        Me.mnuCMatch = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuCMatchOutToIn = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuFrameTopScreen = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuUpmountScreen = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuArchFoot = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator
        Me.mnuCProperties = New System.Windows.Forms.ToolStripMenuItem
        Me.MarkIn5 = New System.Windows.Forms.Label
        Me.MarkIn4 = New System.Windows.Forms.Label
        Me.MarkIn8 = New System.Windows.Forms.Label
        Me.MarkIn3 = New System.Windows.Forms.Label
        Me.MarkIn9 = New System.Windows.Forms.Label
        Me.MarkIn7 = New System.Windows.Forms.Label
        Me.MarkIn6 = New System.Windows.Forms.Label
        Me.MarkIn2 = New System.Windows.Forms.Label
        Me.MarkIn0 = New System.Windows.Forms.Label
        Me.MarkIn1 = New System.Windows.Forms.Label
        Me.OutsidePanel0 = New System.Windows.Forms.Panel
        Me.MarkOut9 = New System.Windows.Forms.Label
        Me.Markout4 = New System.Windows.Forms.Label
        Me.Markout6 = New System.Windows.Forms.Label
        Me.Markout3 = New System.Windows.Forms.Label
        Me.Markout5 = New System.Windows.Forms.Label
        Me.Markout7 = New System.Windows.Forms.Label
        Me.Markout8 = New System.Windows.Forms.Label
        Me.Markout2 = New System.Windows.Forms.Label
        Me.Markout0 = New System.Windows.Forms.Label
        Me.Markout1 = New System.Windows.Forms.Label
        Me.OutsidePanel_raceway = New System.Windows.Forms.Panel
        Me.lblFootText = New System.Windows.Forms.Label
        Me.lblChicagoPower1 = New System.Windows.Forms.Label
        Me.lblGG2 = New System.Windows.Forms.Label
        Me.lblGG1 = New System.Windows.Forms.Label
        Me.InsidePanel_raceway = New System.Windows.Forms.Panel
        Me.lblFootPN = New System.Windows.Forms.Label
        Me.lblChicagoPower2 = New System.Windows.Forms.Label
        Me.lblGG4 = New System.Windows.Forms.Label
        Me.lblGG3 = New System.Windows.Forms.Label
        Me.pnlTopCap = New System.Windows.Forms.Panel
        Me.lblTopcap = New System.Windows.Forms.Label
        Me.lblTopCapCap = New System.Windows.Forms.Label
        Me.picTopTrimOption = New System.Windows.Forms.PictureBox
        Me.OutsidePanel2 = New System.Windows.Forms.Panel
        Me.Markout13 = New System.Windows.Forms.Label
        Me.Markout12 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.InsidePanel2 = New System.Windows.Forms.Panel
        Me.MarkIn13 = New System.Windows.Forms.Label
        Me.MarkIn12 = New System.Windows.Forms.Label
        Me.Label49 = New System.Windows.Forms.Label
        Me.Label50 = New System.Windows.Forms.Label
        Me.InsidePanel3 = New System.Windows.Forms.Panel
        Me.MarkIn15 = New System.Windows.Forms.Label
        Me.MarkIn14 = New System.Windows.Forms.Label
        Me.Label53 = New System.Windows.Forms.Label
        Me.Label54 = New System.Windows.Forms.Label
        Me.OutsidePanel1 = New System.Windows.Forms.Panel
        Me.Markout11 = New System.Windows.Forms.Label
        Me.Markout10 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.OutsidePanel3 = New System.Windows.Forms.Panel
        Me.Markout15 = New System.Windows.Forms.Label
        Me.Markout14 = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.Label34 = New System.Windows.Forms.Label
        Me.InsidePanel1 = New System.Windows.Forms.Panel
        Me.MarkIn11 = New System.Windows.Forms.Label
        Me.MarkIn10 = New System.Windows.Forms.Label
        Me.Label45 = New System.Windows.Forms.Label
        Me.Label46 = New System.Windows.Forms.Label
        Me.pnlLabel0 = New System.Windows.Forms.Panel
        Me.lblPanelOut0 = New System.Windows.Forms.Label
        Me.outsidePic_0 = New System.Windows.Forms.PictureBox
        Me.lblInside = New System.Windows.Forms.Label
        Me.lblOutside = New System.Windows.Forms.Label
        Me.pnlLabel3 = New System.Windows.Forms.Panel
        Me.outsidePic_3 = New System.Windows.Forms.PictureBox
        Me.lblPanelOut3 = New System.Windows.Forms.Label
        Me.pnlLabel2 = New System.Windows.Forms.Panel
        Me.lblPanelOut2 = New System.Windows.Forms.Label
        Me.outsidePic_2 = New System.Windows.Forms.PictureBox
        Me.pnlLabel1 = New System.Windows.Forms.Panel
        Me.lblPanelOut1 = New System.Windows.Forms.Label
        Me.outsidePic_1 = New System.Windows.Forms.PictureBox
        Me.picHeightBox = New System.Windows.Forms.Panel
        Me.lblTotalHeight = New System.Windows.Forms.Label
        Me.lblBaseHeight = New System.Windows.Forms.Label
        Me.LabelBaseHeight = New System.Windows.Forms.Label
        Me.lblNumberOfAddOn = New System.Windows.Forms.Label
        Me.lblAddOnHeight = New System.Windows.Forms.Label
        Me.LabelTotalHeight = New System.Windows.Forms.Label
        Me.LabelStackHeight = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.TabG_12 = New System.Windows.Forms.RadioButton
        Me.TabG_4 = New System.Windows.Forms.RadioButton
        Me.TabG_10 = New System.Windows.Forms.RadioButton
        Me.TabG_7 = New System.Windows.Forms.RadioButton
        Me.TabG_14 = New System.Windows.Forms.RadioButton
        Me.Tab_Page3 = New System.Windows.Forms.TabControl
        Me.TabPage29 = New System.Windows.Forms.TabPage
        Me.Ex_Painted_L_30 = New System.Windows.Forms.PictureBox
        Me.Ex_Painted_L_19 = New System.Windows.Forms.PictureBox
        Me.Ex_Painted_L_11 = New System.Windows.Forms.PictureBox
        Me.Label48 = New System.Windows.Forms.Label
        Me.Label51 = New System.Windows.Forms.Label
        Me.Label52 = New System.Windows.Forms.Label
        Me.Label114 = New System.Windows.Forms.Label
        Me.TabPage41 = New System.Windows.Forms.TabPage
        Me.Ex_Painted_U_33 = New System.Windows.Forms.PictureBox
        Me.Ex_Painted_U_22 = New System.Windows.Forms.PictureBox
        Me.Ex_Painted_U_18 = New System.Windows.Forms.PictureBox
        Me.Label64 = New System.Windows.Forms.Label
        Me.Ex_Painted_U_7 = New System.Windows.Forms.PictureBox
        Me.Label65 = New System.Windows.Forms.Label
        Me.Ex_Painted_U_11 = New System.Windows.Forms.PictureBox
        Me.Label66 = New System.Windows.Forms.Label
        Me.Label73 = New System.Windows.Forms.Label
        Me.Label74 = New System.Windows.Forms.Label
        Me.Label115 = New System.Windows.Forms.Label
        Me.Tab_Page10 = New System.Windows.Forms.TabControl
        Me.TabPage35 = New System.Windows.Forms.TabPage
        Me.Ex_Debossed_L_30 = New System.Windows.Forms.PictureBox
        Me.Ex_Debossed_L_19 = New System.Windows.Forms.PictureBox
        Me.Ex_Debossed_L_11 = New System.Windows.Forms.PictureBox
        Me.Label58 = New System.Windows.Forms.Label
        Me.Label61 = New System.Windows.Forms.Label
        Me.Label98 = New System.Windows.Forms.Label
        Me.Label57 = New System.Windows.Forms.Label
        Me.TabPage36 = New System.Windows.Forms.TabPage
        Me.Ex_Debossed_U_22 = New System.Windows.Forms.PictureBox
        Me.Ex_Debossed_U_18 = New System.Windows.Forms.PictureBox
        Me.Label100 = New System.Windows.Forms.Label
        Me.Label102 = New System.Windows.Forms.Label
        Me.Label104 = New System.Windows.Forms.Label
        Me.Label155 = New System.Windows.Forms.Label
        Me.Label99 = New System.Windows.Forms.Label
        Me.Ex_Debossed_U_33 = New System.Windows.Forms.PictureBox
        Me.Ex_Debossed_U_11 = New System.Windows.Forms.PictureBox
        Me.Tab_Page9 = New System.Windows.Forms.TabControl
        Me.TackableFab = New System.Windows.Forms.TabPage
        Me.Ex_Tackable_FH_63 = New System.Windows.Forms.PictureBox
        Me.Label35 = New System.Windows.Forms.Label
        Me.Ex_Tackable_FH_52 = New System.Windows.Forms.PictureBox
        Me.Ex_Tackable_FH_41 = New System.Windows.Forms.PictureBox
        Me.Label80 = New System.Windows.Forms.Label
        Me.Label55 = New System.Windows.Forms.Label
        Me.Label56 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Ex_Tackable_FH_37 = New System.Windows.Forms.PictureBox
        Me.Ex_Tackable_FH_48 = New System.Windows.Forms.PictureBox
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.Ex_TackableFabric_Flr_L_35 = New System.Windows.Forms.PictureBox
        Me.Ex_TackableFabric_Flr_L_24 = New System.Windows.Forms.PictureBox
        Me.Label189 = New System.Windows.Forms.Label
        Me.Label190 = New System.Windows.Forms.Label
        Me.Label188 = New System.Windows.Forms.Label
        Me.Label186 = New System.Windows.Forms.Label
        Me.Label184 = New System.Windows.Forms.Label
        Me.Label180 = New System.Windows.Forms.Label
        Me.Label181 = New System.Windows.Forms.Label
        Me.Ex_TackableFabric_Flr_FH_46 = New System.Windows.Forms.PictureBox
        Me.Label173 = New System.Windows.Forms.Label
        Me.Ex_TackableFabric_Flr_FH_68 = New System.Windows.Forms.PictureBox
        Me.Ex_TackableFabric_Flr_FH_57 = New System.Windows.Forms.PictureBox
        Me.Ex_TackableFabric_Flr_FH_53 = New System.Windows.Forms.PictureBox
        Me.Label79 = New System.Windows.Forms.Label
        Me.Label62 = New System.Windows.Forms.Label
        Me.Label63 = New System.Windows.Forms.Label
        Me.Label67 = New System.Windows.Forms.Label
        Me.Label68 = New System.Windows.Forms.Label
        Me.Label69 = New System.Windows.Forms.Label
        Me.Ex_TackableFabric_Flr_FH_42 = New System.Windows.Forms.PictureBox
        Me.TabPage10 = New System.Windows.Forms.TabPage
        Me.Ex_Tackable_L_30 = New System.Windows.Forms.PictureBox
        Me.Ex_Tackable_L_19 = New System.Windows.Forms.PictureBox
        Me.Ex_Tackable_L_11 = New System.Windows.Forms.PictureBox
        Me.Label36 = New System.Windows.Forms.Label
        Me.Label37 = New System.Windows.Forms.Label
        Me.Label39 = New System.Windows.Forms.Label
        Me.Label81 = New System.Windows.Forms.Label
        Me.TabPage11 = New System.Windows.Forms.TabPage
        Me.Ex_Tackable_U_33 = New System.Windows.Forms.PictureBox
        Me.Ex_Tackable_U_22 = New System.Windows.Forms.PictureBox
        Me.Ex_Tackable_U_18 = New System.Windows.Forms.PictureBox
        Me.Label40 = New System.Windows.Forms.Label
        Me.Ex_Tackable_U_7 = New System.Windows.Forms.PictureBox
        Me.Label41 = New System.Windows.Forms.Label
        Me.Ex_Tackable_U_11 = New System.Windows.Forms.PictureBox
        Me.Label42 = New System.Windows.Forms.Label
        Me.Label43 = New System.Windows.Forms.Label
        Me.Label47 = New System.Windows.Forms.Label
        Me.Label78 = New System.Windows.Forms.Label
        Me.Tab_Page1 = New System.Windows.Forms.TabControl
        Me.TabPage12 = New System.Windows.Forms.TabPage
        Me.Ex_TackableHr_FH_41 = New System.Windows.Forms.PictureBox
        Me.Ex_TackableHr_FH_37 = New System.Windows.Forms.PictureBox
        Me.Label85 = New System.Windows.Forms.Label
        Me.Label86 = New System.Windows.Forms.Label
        Me.Label95 = New System.Windows.Forms.Label
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.Ex_TackableHr_Flr_FH_42 = New System.Windows.Forms.PictureBox
        Me.Label59 = New System.Windows.Forms.Label
        Me.Label60 = New System.Windows.Forms.Label
        Me.Ex_TackableHr_Flr_L_35 = New System.Windows.Forms.PictureBox
        Me.Ex_TackableHr_Flr_L_24 = New System.Windows.Forms.PictureBox
        Me.Label113 = New System.Windows.Forms.Label
        Me.Label122 = New System.Windows.Forms.Label
        Me.Label82 = New System.Windows.Forms.Label
        Me.Ex_TackableHr_Flr_FH_46 = New System.Windows.Forms.PictureBox
        Me.TabPage13 = New System.Windows.Forms.TabPage
        Me.Ex_TackableHr_L_30 = New System.Windows.Forms.PictureBox
        Me.Ex_TackableHr_L_19 = New System.Windows.Forms.PictureBox
        Me.Ex_TackableHr_L_11 = New System.Windows.Forms.PictureBox
        Me.Label108 = New System.Windows.Forms.Label
        Me.Label109 = New System.Windows.Forms.Label
        Me.Label110 = New System.Windows.Forms.Label
        Me.Label96 = New System.Windows.Forms.Label
        Me.TabPage14 = New System.Windows.Forms.TabPage
        Me.Ex_TackableHr_U_33 = New System.Windows.Forms.PictureBox
        Me.Ex_TackableHr_U_22 = New System.Windows.Forms.PictureBox
        Me.Ex_TackableHr_U_18 = New System.Windows.Forms.PictureBox
        Me.Label111 = New System.Windows.Forms.Label
        Me.Ex_TackableHr_U_7 = New System.Windows.Forms.PictureBox
        Me.Label112 = New System.Windows.Forms.Label
        Me.Ex_TackableHr_U_11 = New System.Windows.Forms.PictureBox
        Me.Label137 = New System.Windows.Forms.Label
        Me.Label138 = New System.Windows.Forms.Label
        Me.Label167 = New System.Windows.Forms.Label
        Me.Label97 = New System.Windows.Forms.Label
        Me.tab_Page16 = New System.Windows.Forms.TabControl
        Me.TabPage8 = New System.Windows.Forms.TabPage
        Me.Label208 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Ex_DoorF68 = New System.Windows.Forms.PictureBox
        Me.Ex_DoorF57 = New System.Windows.Forms.PictureBox
        Me.Ex_Door68 = New System.Windows.Forms.PictureBox
        Me.Label216 = New System.Windows.Forms.Label
        Me.Ex_Door57 = New System.Windows.Forms.PictureBox
        Me.Label218 = New System.Windows.Forms.Label
        Me.Label209 = New System.Windows.Forms.Label
        Me.Tab_Page11 = New System.Windows.Forms.TabControl
        Me.TabPage26 = New System.Windows.Forms.TabPage
        Me.Ex_Open_L_19 = New System.Windows.Forms.PictureBox
        Me.Label152 = New System.Windows.Forms.Label
        Me.Label139 = New System.Windows.Forms.Label
        Me.TabPage27 = New System.Windows.Forms.TabPage
        Me.Label89 = New System.Windows.Forms.Label
        Me.Label88 = New System.Windows.Forms.Label
        Me.Ex_Open_U_22 = New System.Windows.Forms.PictureBox
        Me.Ex_Open_U_33 = New System.Windows.Forms.PictureBox
        Me.Label154 = New System.Windows.Forms.Label
        Me.TabPage28 = New System.Windows.Forms.TabPage
        Me.Label123 = New System.Windows.Forms.Label
        Me.Label94 = New System.Windows.Forms.Label
        Me.Ex_WindowCustom_U_33 = New System.Windows.Forms.PictureBox
        Me.Ex_WindowCustom_U_22 = New System.Windows.Forms.PictureBox
        Me.Label92 = New System.Windows.Forms.Label
        Me.Label93 = New System.Windows.Forms.Label
        Me.Ex_Window_U_33 = New System.Windows.Forms.PictureBox
        Me.Ex_Window_U_22 = New System.Windows.Forms.PictureBox
        Me.Label90 = New System.Windows.Forms.Label
        Me.Label91 = New System.Windows.Forms.Label
        Me.Label159 = New System.Windows.Forms.Label
        Me.Tab_Page12 = New System.Windows.Forms.TabControl
        Me.TabPage5 = New System.Windows.Forms.TabPage
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.Ex_FabricPowerData_L_30 = New System.Windows.Forms.PictureBox
        Me.Ex_FabricPowerData_L_19 = New System.Windows.Forms.PictureBox
        Me.Ex_FabricPowerData_L_11 = New System.Windows.Forms.PictureBox
        Me.Label195 = New System.Windows.Forms.Label
        Me.Label196 = New System.Windows.Forms.Label
        Me.Label197 = New System.Windows.Forms.Label
        Me.Label198 = New System.Windows.Forms.Label
        Me.TabPage17 = New System.Windows.Forms.TabPage
        Me.Label200 = New System.Windows.Forms.Label
        Me.Ex_PaintedPowerData_L_30 = New System.Windows.Forms.PictureBox
        Me.Ex_PaintedPowerData_L_19 = New System.Windows.Forms.PictureBox
        Me.Label193 = New System.Windows.Forms.Label
        Me.Ex_PaintedPowerData_L_11 = New System.Windows.Forms.PictureBox
        Me.Label171 = New System.Windows.Forms.Label
        Me.Label151 = New System.Windows.Forms.Label
        Me.Label162 = New System.Windows.Forms.Label
        Me.TabPage42 = New System.Windows.Forms.TabPage
        Me.Ex_FabricRPowerData_L_30 = New System.Windows.Forms.PictureBox
        Me.Ex_FabricRPowerData_L_19 = New System.Windows.Forms.PictureBox
        Me.Ex_FabricRPowerData_L_11 = New System.Windows.Forms.PictureBox
        Me.Label199 = New System.Windows.Forms.Label
        Me.Label201 = New System.Windows.Forms.Label
        Me.Label203 = New System.Windows.Forms.Label
        Me.Label202 = New System.Windows.Forms.Label
        Me.TabPage4 = New System.Windows.Forms.TabPage
        Me.TabControl2 = New System.Windows.Forms.TabControl
        Me.TabPage6 = New System.Windows.Forms.TabPage
        Me.Label174 = New System.Windows.Forms.Label
        Me.Ex_FabricPowerData_U_11 = New System.Windows.Forms.PictureBox
        Me.Label150 = New System.Windows.Forms.Label
        Me.TabPage9 = New System.Windows.Forms.TabPage
        Me.Label219 = New System.Windows.Forms.Label
        Me.Ex_FabricRPowerData_U_11 = New System.Windows.Forms.PictureBox
        Me.Label204 = New System.Windows.Forms.Label
        Me.Label192 = New System.Windows.Forms.Label
        Me.TabPage31 = New System.Windows.Forms.TabPage
        Me.TabControl3 = New System.Windows.Forms.TabControl
        Me.TabPage7 = New System.Windows.Forms.TabPage
        Me.Label168 = New System.Windows.Forms.Label
        Me.Label172 = New System.Windows.Forms.Label
        Me.Ex_FabricPowerData_Credenza_L_30 = New System.Windows.Forms.PictureBox
        Me.TabPage32 = New System.Windows.Forms.TabPage
        Me.Ex_PaintedPowerData_Credenza_L_30 = New System.Windows.Forms.PictureBox
        Me.Label207 = New System.Windows.Forms.Label
        Me.Label206 = New System.Windows.Forms.Label
        Me.Label194 = New System.Windows.Forms.Label
        Me.TabPage43 = New System.Windows.Forms.TabPage
        Me.Label169 = New System.Windows.Forms.Label
        Me.Ex_FabricHrPowerData_Credenza_L_30 = New System.Windows.Forms.PictureBox
        Me.Label205 = New System.Windows.Forms.Label
        Me.TabG_11 = New System.Windows.Forms.RadioButton
        Me.Tab_Page13 = New System.Windows.Forms.TabControl
        Me.TabPage34 = New System.Windows.Forms.TabPage
        Me.Ex_FabOffModule_U_11 = New System.Windows.Forms.PictureBox
        Me.Label176 = New System.Windows.Forms.Label
        Me.Label175 = New System.Windows.Forms.Label
        Me.TabPage38 = New System.Windows.Forms.TabPage
        Me.Ex_PaintedOffModule_U_11 = New System.Windows.Forms.PictureBox
        Me.Label77 = New System.Windows.Forms.Label
        Me.Label183 = New System.Windows.Forms.Label
        Me.TabPage39 = New System.Windows.Forms.TabPage
        Me.Label87 = New System.Windows.Forms.Label
        Me.Ex_FabROffModule_U_11 = New System.Windows.Forms.PictureBox
        Me.Label185 = New System.Windows.Forms.Label
        Me.Tab_Page14 = New System.Windows.Forms.TabControl
        Me.TabPage30 = New System.Windows.Forms.TabPage
        Me.Ex_VeneerMatchedSet_63 = New System.Windows.Forms.PictureBox
        Me.Ex_VeneerMatchedSet_52 = New System.Windows.Forms.PictureBox
        Me.Ex_VeneerMatchedSet_41 = New System.Windows.Forms.PictureBox
        Me.Label166 = New System.Windows.Forms.Label
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.Label163 = New System.Windows.Forms.Label
        Me.Label164 = New System.Windows.Forms.Label
        Me.Label165 = New System.Windows.Forms.Label
        Me.Tab_Page2 = New System.Windows.Forms.TabControl
        Me.TabPage15 = New System.Windows.Forms.TabPage
        Me.Label75 = New System.Windows.Forms.Label
        Me.Ex_Rail_7 = New System.Windows.Forms.PictureBox
        Me.Label76 = New System.Windows.Forms.Label
        Me.Ex_Rail_11 = New System.Windows.Forms.PictureBox
        Me.Label182 = New System.Windows.Forms.Label
        Me.TabPage16 = New System.Windows.Forms.TabPage
        Me.Ex_MonitorArmKit_11 = New System.Windows.Forms.PictureBox
        Me.Label178 = New System.Windows.Forms.Label
        Me.Label177 = New System.Windows.Forms.Label
        Me.TabPage37 = New System.Windows.Forms.TabPage
        Me.Ex_MonitorArm_11 = New System.Windows.Forms.PictureBox
        Me.Label187 = New System.Windows.Forms.Label
        Me.Label179 = New System.Windows.Forms.Label
        Me.Tab_Page4 = New System.Windows.Forms.TabControl
        Me.TabPage22 = New System.Windows.Forms.TabPage
        Me.Ex_Veneer_FH_41 = New System.Windows.Forms.PictureBox
        Me.Ex_Veneer_FH_37 = New System.Windows.Forms.PictureBox
        Me.Label84 = New System.Windows.Forms.Label
        Me.Label117 = New System.Windows.Forms.Label
        Me.Label83 = New System.Windows.Forms.Label
        Me.TabPage23 = New System.Windows.Forms.TabPage
        Me.Ex_Veneer_Flr_FH_42 = New System.Windows.Forms.PictureBox
        Me.Label105 = New System.Windows.Forms.Label
        Me.Label106 = New System.Windows.Forms.Label
        Me.Ex_Veneer_Flr_FH_35 = New System.Windows.Forms.PictureBox
        Me.Ex_Veneer_Flr_FH_24 = New System.Windows.Forms.PictureBox
        Me.Label107 = New System.Windows.Forms.Label
        Me.Label136 = New System.Windows.Forms.Label
        Me.Ex_Veneer_Flr_FH_46 = New System.Windows.Forms.PictureBox
        Me.Label118 = New System.Windows.Forms.Label
        Me.TabPage24 = New System.Windows.Forms.TabPage
        Me.Ex_Veneer_L_30 = New System.Windows.Forms.PictureBox
        Me.Ex_Veneer_L_19 = New System.Windows.Forms.PictureBox
        Me.Ex_Veneer_L_11 = New System.Windows.Forms.PictureBox
        Me.Label140 = New System.Windows.Forms.Label
        Me.Label141 = New System.Windows.Forms.Label
        Me.Label143 = New System.Windows.Forms.Label
        Me.Label142 = New System.Windows.Forms.Label
        Me.TabPage25 = New System.Windows.Forms.TabPage
        Me.Ex_Veneer_U_33 = New System.Windows.Forms.PictureBox
        Me.Ex_Veneer_U_22 = New System.Windows.Forms.PictureBox
        Me.Ex_Veneer_U_18 = New System.Windows.Forms.PictureBox
        Me.Label144 = New System.Windows.Forms.Label
        Me.Ex_Veneer_U_7 = New System.Windows.Forms.PictureBox
        Me.Label145 = New System.Windows.Forms.Label
        Me.Ex_Veneer_U_11 = New System.Windows.Forms.PictureBox
        Me.Label147 = New System.Windows.Forms.Label
        Me.Label148 = New System.Windows.Forms.Label
        Me.Label149 = New System.Windows.Forms.Label
        Me.Label146 = New System.Windows.Forms.Label
        Me.Tab_Page8 = New System.Windows.Forms.TabControl
        Me.TabPage18 = New System.Windows.Forms.TabPage
        Me.Ex_Laminate_FH_41 = New System.Windows.Forms.PictureBox
        Me.Label160 = New System.Windows.Forms.Label
        Me.Label161 = New System.Windows.Forms.Label
        Me.Ex_Laminate_FH_37 = New System.Windows.Forms.PictureBox
        Me.Label116 = New System.Windows.Forms.Label
        Me.TabPage19 = New System.Windows.Forms.TabPage
        Me.Ex_Laminate_Flr_FH_24 = New System.Windows.Forms.PictureBox
        Me.Ex_Laminate_Flr_FH_42 = New System.Windows.Forms.PictureBox
        Me.Label119 = New System.Windows.Forms.Label
        Me.Label120 = New System.Windows.Forms.Label
        Me.Ex_Laminate_Flr_FH_35 = New System.Windows.Forms.PictureBox
        Me.Label124 = New System.Windows.Forms.Label
        Me.Label125 = New System.Windows.Forms.Label
        Me.Ex_Laminate_Flr_FH_46 = New System.Windows.Forms.PictureBox
        Me.Label121 = New System.Windows.Forms.Label
        Me.TabPage20 = New System.Windows.Forms.TabPage
        Me.Ex_Laminate_L_30 = New System.Windows.Forms.PictureBox
        Me.Ex_Laminate_L_19 = New System.Windows.Forms.PictureBox
        Me.Ex_Laminate_L_11 = New System.Windows.Forms.PictureBox
        Me.Label126 = New System.Windows.Forms.Label
        Me.Label128 = New System.Windows.Forms.Label
        Me.Label129 = New System.Windows.Forms.Label
        Me.Label127 = New System.Windows.Forms.Label
        Me.TabPage21 = New System.Windows.Forms.TabPage
        Me.Ex_Laminate_U_33 = New System.Windows.Forms.PictureBox
        Me.Ex_Laminate_U_22 = New System.Windows.Forms.PictureBox
        Me.Ex_Laminate_U_18 = New System.Windows.Forms.PictureBox
        Me.Label130 = New System.Windows.Forms.Label
        Me.Ex_Laminate_U_7 = New System.Windows.Forms.PictureBox
        Me.Label132 = New System.Windows.Forms.Label
        Me.Ex_Laminate_U_11 = New System.Windows.Forms.PictureBox
        Me.Label133 = New System.Windows.Forms.Label
        Me.Label134 = New System.Windows.Forms.Label
        Me.Label135 = New System.Windows.Forms.Label
        Me.Label131 = New System.Windows.Forms.Label
        Me.Tab_Page6 = New System.Windows.Forms.TabControl
        Me.TabPage48 = New System.Windows.Forms.TabPage
        Me.Label211 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.lblUpScreenNumber1 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Ex_UPScreen1 = New System.Windows.Forms.PictureBox
        Me.TabPage49 = New System.Windows.Forms.TabPage
        Me.Label44 = New System.Windows.Forms.Label
        Me.Label213 = New System.Windows.Forms.Label
        Me.Ex_TopScreen1 = New System.Windows.Forms.PictureBox
        Me.lblTopScreenNumber0 = New System.Windows.Forms.Label
        Me.lblTopScreenNumber1 = New System.Windows.Forms.Label
        Me.Ex_TopScreen2 = New System.Windows.Forms.PictureBox
        Me.Label32 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label38 = New System.Windows.Forms.Label
        Me.Ex_TopScreen0 = New System.Windows.Forms.PictureBox
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.lblTopScreenNumber2 = New System.Windows.Forms.Label
        Me.Tab_Page15 = New System.Windows.Forms.TabControl
        Me.TabPage40 = New System.Windows.Forms.TabPage
        Me.Label156 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Ex_StackingFrame_2 = New System.Windows.Forms.PictureBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.Ex_StackingFrame_1 = New System.Windows.Forms.PictureBox
        Me.lblStackingFrameNumber2 = New System.Windows.Forms.Label
        Me.lblStackingFrameNumber1 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.TabPage44 = New System.Windows.Forms.TabPage
        Me.Label170 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Ex_StackingWindow1 = New System.Windows.Forms.PictureBox
        Me.Ex_StackingWindow2 = New System.Windows.Forms.PictureBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.lblStackingWindowNumber1 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.lblStackingWindowNumber2 = New System.Windows.Forms.Label
        Me.Tab_Page5 = New System.Windows.Forms.TabControl
        Me.tbPower = New System.Windows.Forms.TabPage
        Me.Label13 = New System.Windows.Forms.Label
        Me.picFrameOption = New System.Windows.Forms.PictureBox
        Me.Ex_BaseFrame_P_6 = New System.Windows.Forms.PictureBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.Ex_BaseFrame_P_2 = New System.Windows.Forms.PictureBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Ex_BaseFrame_P_3 = New System.Windows.Forms.PictureBox
        Me.Ex_BaseFrame_P_5 = New System.Windows.Forms.PictureBox
        Me.Ex_BaseFrame_P_0 = New System.Windows.Forms.PictureBox
        Me.Ex_BaseFrame_P_1 = New System.Windows.Forms.PictureBox
        Me._lblComm_21 = New System.Windows.Forms.Label
        Me._lblComm_20 = New System.Windows.Forms.Label
        Me._lblComm_17 = New System.Windows.Forms.Label
        Me._lblComm_3 = New System.Windows.Forms.Label
        Me.Ex_BaseFrame_P_4 = New System.Windows.Forms.PictureBox
        Me.Tab_Page7 = New System.Windows.Forms.TabControl
        Me.TabPage33 = New System.Windows.Forms.TabPage
        Me.Ex_Markboard_U_22 = New System.Windows.Forms.PictureBox
        Me.Label71 = New System.Windows.Forms.Label
        Me.Label72 = New System.Windows.Forms.Label
        Me.Label101 = New System.Windows.Forms.Label
        Me.Ex_Markboard_U_33 = New System.Windows.Forms.PictureBox
        Me.Ex_Markboard_U_11 = New System.Windows.Forms.PictureBox
        Me.Ex_Markboard_U_18 = New System.Windows.Forms.PictureBox
        Me.Label153 = New System.Windows.Forms.Label
        Me.Label70 = New System.Windows.Forms.Label
        Me.Label103 = New System.Windows.Forms.Label
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.Timer = New System.Windows.Forms.Timer(Me.components)
        Me.mnuPopupTile = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.mnuTileColor = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuTileToDefault = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuDefaultToTile = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator12 = New System.Windows.Forms.ToolStripSeparator
        Me.mnuEditColor = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuCatalogView_Tile = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuPowerOption = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuDeleteTile = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuInsertTile = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator11 = New System.Windows.Forms.ToolStripSeparator
        Me.mnuTileProperties = New System.Windows.Forms.ToolStripMenuItem
        Me.StatusBar.SuspendLayout()
        Me.mnuMain.SuspendLayout()
        Me.MnuToolBar.SuspendLayout()
        Me.PanelTypeToolBar.SuspendLayout()
        Me.pnlGroup.SuspendLayout()
        Me.FlowLayoutPanel1.SuspendLayout()
        CType(Me.C1DockingTab, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.C1DockingTab.SuspendLayout()
        Me.c1dtpPanelTypes.SuspendLayout()
        Me.c1dtpProperties.SuspendLayout()
        Me.pnlDesign.SuspendLayout()
        Me.pnlType.SuspendLayout()
        Me.InsidePanel0.SuspendLayout()
        Me.mnuPopupPanel.SuspendLayout()
        Me.OutsidePanel0.SuspendLayout()
        Me.OutsidePanel_raceway.SuspendLayout()
        Me.InsidePanel_raceway.SuspendLayout()
        Me.pnlTopCap.SuspendLayout()
        CType(Me.picTopTrimOption, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.OutsidePanel2.SuspendLayout()
        Me.InsidePanel2.SuspendLayout()
        Me.InsidePanel3.SuspendLayout()
        Me.OutsidePanel1.SuspendLayout()
        Me.OutsidePanel3.SuspendLayout()
        Me.InsidePanel1.SuspendLayout()
        Me.pnlLabel0.SuspendLayout()
        CType(Me.outsidePic_0, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlLabel3.SuspendLayout()
        CType(Me.outsidePic_3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlLabel2.SuspendLayout()
        CType(Me.outsidePic_2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlLabel1.SuspendLayout()
        CType(Me.outsidePic_1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.picHeightBox.SuspendLayout()
        Me.Tab_Page3.SuspendLayout()
        Me.TabPage29.SuspendLayout()
        CType(Me.Ex_Painted_L_30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Painted_L_19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Painted_L_11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage41.SuspendLayout()
        CType(Me.Ex_Painted_U_33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Painted_U_22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Painted_U_18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Painted_U_7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Painted_U_11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tab_Page10.SuspendLayout()
        Me.TabPage35.SuspendLayout()
        CType(Me.Ex_Debossed_L_30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Debossed_L_19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Debossed_L_11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage36.SuspendLayout()
        CType(Me.Ex_Debossed_U_22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Debossed_U_18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Debossed_U_33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Debossed_U_11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tab_Page9.SuspendLayout()
        Me.TackableFab.SuspendLayout()
        CType(Me.Ex_Tackable_FH_63, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Tackable_FH_52, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Tackable_FH_41, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Tackable_FH_37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Tackable_FH_48, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage3.SuspendLayout()
        CType(Me.Ex_TackableFabric_Flr_L_35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_TackableFabric_Flr_L_24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_TackableFabric_Flr_FH_46, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_TackableFabric_Flr_FH_68, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_TackableFabric_Flr_FH_57, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_TackableFabric_Flr_FH_53, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_TackableFabric_Flr_FH_42, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage10.SuspendLayout()
        CType(Me.Ex_Tackable_L_30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Tackable_L_19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Tackable_L_11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage11.SuspendLayout()
        CType(Me.Ex_Tackable_U_33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Tackable_U_22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Tackable_U_18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Tackable_U_7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Tackable_U_11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tab_Page1.SuspendLayout()
        Me.TabPage12.SuspendLayout()
        CType(Me.Ex_TackableHr_FH_41, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_TackableHr_FH_37, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage1.SuspendLayout()
        CType(Me.Ex_TackableHr_Flr_FH_42, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_TackableHr_Flr_L_35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_TackableHr_Flr_L_24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_TackableHr_Flr_FH_46, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage13.SuspendLayout()
        CType(Me.Ex_TackableHr_L_30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_TackableHr_L_19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_TackableHr_L_11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage14.SuspendLayout()
        CType(Me.Ex_TackableHr_U_33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_TackableHr_U_22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_TackableHr_U_18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_TackableHr_U_7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_TackableHr_U_11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tab_Page16.SuspendLayout()
        Me.TabPage8.SuspendLayout()
        CType(Me.Ex_DoorF68, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_DoorF57, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Door68, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Door57, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tab_Page11.SuspendLayout()
        Me.TabPage26.SuspendLayout()
        CType(Me.Ex_Open_L_19, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage27.SuspendLayout()
        CType(Me.Ex_Open_U_22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Open_U_33, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage28.SuspendLayout()
        CType(Me.Ex_WindowCustom_U_33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_WindowCustom_U_22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Window_U_33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Window_U_22, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tab_Page12.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        CType(Me.Ex_FabricPowerData_L_30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_FabricPowerData_L_19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_FabricPowerData_L_11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage17.SuspendLayout()
        CType(Me.Ex_PaintedPowerData_L_30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_PaintedPowerData_L_19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_PaintedPowerData_L_11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage42.SuspendLayout()
        CType(Me.Ex_FabricRPowerData_L_30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_FabricRPowerData_L_19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_FabricRPowerData_L_11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage4.SuspendLayout()
        Me.TabControl2.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        CType(Me.Ex_FabricPowerData_U_11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage9.SuspendLayout()
        CType(Me.Ex_FabricRPowerData_U_11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage31.SuspendLayout()
        Me.TabControl3.SuspendLayout()
        Me.TabPage7.SuspendLayout()
        CType(Me.Ex_FabricPowerData_Credenza_L_30, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage32.SuspendLayout()
        CType(Me.Ex_PaintedPowerData_Credenza_L_30, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage43.SuspendLayout()
        CType(Me.Ex_FabricHrPowerData_Credenza_L_30, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tab_Page13.SuspendLayout()
        Me.TabPage34.SuspendLayout()
        CType(Me.Ex_FabOffModule_U_11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage38.SuspendLayout()
        CType(Me.Ex_PaintedOffModule_U_11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage39.SuspendLayout()
        CType(Me.Ex_FabROffModule_U_11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tab_Page14.SuspendLayout()
        Me.TabPage30.SuspendLayout()
        CType(Me.Ex_VeneerMatchedSet_63, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_VeneerMatchedSet_52, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_VeneerMatchedSet_41, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tab_Page2.SuspendLayout()
        Me.TabPage15.SuspendLayout()
        CType(Me.Ex_Rail_7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Rail_11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage16.SuspendLayout()
        CType(Me.Ex_MonitorArmKit_11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage37.SuspendLayout()
        CType(Me.Ex_MonitorArm_11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tab_Page4.SuspendLayout()
        Me.TabPage22.SuspendLayout()
        CType(Me.Ex_Veneer_FH_41, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Veneer_FH_37, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage23.SuspendLayout()
        CType(Me.Ex_Veneer_Flr_FH_42, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Veneer_Flr_FH_35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Veneer_Flr_FH_24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Veneer_Flr_FH_46, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage24.SuspendLayout()
        CType(Me.Ex_Veneer_L_30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Veneer_L_19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Veneer_L_11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage25.SuspendLayout()
        CType(Me.Ex_Veneer_U_33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Veneer_U_22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Veneer_U_18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Veneer_U_7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Veneer_U_11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tab_Page8.SuspendLayout()
        Me.TabPage18.SuspendLayout()
        CType(Me.Ex_Laminate_FH_41, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Laminate_FH_37, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage19.SuspendLayout()
        CType(Me.Ex_Laminate_Flr_FH_24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Laminate_Flr_FH_42, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Laminate_Flr_FH_35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Laminate_Flr_FH_46, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage20.SuspendLayout()
        CType(Me.Ex_Laminate_L_30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Laminate_L_19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Laminate_L_11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage21.SuspendLayout()
        CType(Me.Ex_Laminate_U_33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Laminate_U_22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Laminate_U_18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Laminate_U_7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Laminate_U_11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tab_Page6.SuspendLayout()
        Me.TabPage48.SuspendLayout()
        CType(Me.Ex_UPScreen1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage49.SuspendLayout()
        CType(Me.Ex_TopScreen1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_TopScreen2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_TopScreen0, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tab_Page15.SuspendLayout()
        Me.TabPage40.SuspendLayout()
        CType(Me.Ex_StackingFrame_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_StackingFrame_1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage44.SuspendLayout()
        CType(Me.Ex_StackingWindow1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_StackingWindow2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tab_Page5.SuspendLayout()
        Me.tbPower.SuspendLayout()
        CType(Me.picFrameOption, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_BaseFrame_P_6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_BaseFrame_P_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_BaseFrame_P_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_BaseFrame_P_5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_BaseFrame_P_0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_BaseFrame_P_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_BaseFrame_P_4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tab_Page7.SuspendLayout()
        Me.TabPage33.SuspendLayout()
        CType(Me.Ex_Markboard_U_22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Markboard_U_33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Markboard_U_11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Markboard_U_18, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.mnuPopupTile.SuspendLayout()
        Me.SuspendLayout()
        '
        'StatusBar
        '
        Me.StatusBar.AllowMerge = False
        Me.StatusBar.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel0, Me.ToolStripStatusLabel7, Me.ToolStripStatusLabel8, Me.picStatusBarColor})
        Me.StatusBar.Location = New System.Drawing.Point(0, 429)
        Me.StatusBar.Name = "StatusBar"
        Me.StatusBar.Size = New System.Drawing.Size(844, 24)
        Me.StatusBar.SizingGrip = False
        Me.StatusBar.Stretch = False
        Me.StatusBar.TabIndex = 224
        '
        'ToolStripStatusLabel0
        '
        Me.ToolStripStatusLabel0.AutoSize = False
        Me.ToolStripStatusLabel0.BorderSides = CType((((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Top) _
                    Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right) _
                    Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom), System.Windows.Forms.ToolStripStatusLabelBorderSides)
        Me.ToolStripStatusLabel0.Image = CType(resources.GetObject("ToolStripStatusLabel0.Image"), System.Drawing.Image)
        Me.ToolStripStatusLabel0.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolStripStatusLabel0.Name = "ToolStripStatusLabel0"
        Me.ToolStripStatusLabel0.Size = New System.Drawing.Size(616, 19)
        Me.ToolStripStatusLabel0.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ToolStripStatusLabel7
        '
        Me.ToolStripStatusLabel7.AutoSize = False
        Me.ToolStripStatusLabel7.BorderSides = CType((((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Top) _
                    Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right) _
                    Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom), System.Windows.Forms.ToolStripStatusLabelBorderSides)
        Me.ToolStripStatusLabel7.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripStatusLabel7.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolStripStatusLabel7.Name = "ToolStripStatusLabel7"
        Me.ToolStripStatusLabel7.Size = New System.Drawing.Size(100, 19)
        Me.ToolStripStatusLabel7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ToolStripStatusLabel8
        '
        Me.ToolStripStatusLabel8.AutoSize = False
        Me.ToolStripStatusLabel8.BorderSides = CType((((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Top) _
                    Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right) _
                    Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom), System.Windows.Forms.ToolStripStatusLabelBorderSides)
        Me.ToolStripStatusLabel8.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripStatusLabel8.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolStripStatusLabel8.Name = "ToolStripStatusLabel8"
        Me.ToolStripStatusLabel8.Size = New System.Drawing.Size(105, 19)
        '
        'picStatusBarColor
        '
        Me.picStatusBarColor.AutoSize = False
        Me.picStatusBarColor.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.picStatusBarColor.BorderSides = CType((((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Top) _
                    Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right) _
                    Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom), System.Windows.Forms.ToolStripStatusLabelBorderSides)
        Me.picStatusBarColor.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.picStatusBarColor.Name = "picStatusBarColor"
        Me.picStatusBarColor.Size = New System.Drawing.Size(20, 19)
        Me.picStatusBarColor.ToolTipText = "Default Fabric Color"
        '
        'mnuMain
        '
        Me.mnuMain.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuFile, Me.mnuView, Me.mnuOptions, Me.mnuHelp})
        Me.mnuMain.Location = New System.Drawing.Point(0, 0)
        Me.mnuMain.Name = "mnuMain"
        Me.mnuMain.ShowItemToolTips = True
        Me.mnuMain.Size = New System.Drawing.Size(844, 24)
        Me.mnuMain.TabIndex = 222
        '
        'mnuFile
        '
        Me.mnuFile.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuNew, Me.mnuOpen, Me.mnuSave, Me.mnuSaveAs, Me.ToolStripSeparator1, Me.mnuPrintPreview, Me.mnuPrint, Me.ToolStripSeparator2, Me.mnuClose})
        Me.mnuFile.Name = "mnuFile"
        Me.mnuFile.Size = New System.Drawing.Size(37, 20)
        Me.mnuFile.Text = "&File"
        '
        'mnuNew
        '
        Me.mnuNew.Image = CType(resources.GetObject("mnuNew.Image"), System.Drawing.Image)
        Me.mnuNew.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuNew.Name = "mnuNew"
        Me.mnuNew.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.N), System.Windows.Forms.Keys)
        Me.mnuNew.Size = New System.Drawing.Size(179, 22)
        Me.mnuNew.Tag = "New"
        Me.mnuNew.Text = "&New"
        '
        'mnuOpen
        '
        Me.mnuOpen.Image = CType(resources.GetObject("mnuOpen.Image"), System.Drawing.Image)
        Me.mnuOpen.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuOpen.Name = "mnuOpen"
        Me.mnuOpen.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.O), System.Windows.Forms.Keys)
        Me.mnuOpen.Size = New System.Drawing.Size(179, 22)
        Me.mnuOpen.Text = "&Open"
        '
        'mnuSave
        '
        Me.mnuSave.Image = CType(resources.GetObject("mnuSave.Image"), System.Drawing.Image)
        Me.mnuSave.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuSave.Name = "mnuSave"
        Me.mnuSave.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
        Call Me.InitializeComponentPart2()
        Call Me.InitializeComponentPart3
        Call Me.InitializeComponentPart4
        Call Me.InitializeComponentPart5
        Call Me.InitializeComponentPart6
        Call Me.InitializeComponentPart7
        Call Me.InitializeComponentPart8
    End Sub

End Class
