Partial Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.TabPage32 = New System.Windows.Forms.TabPage()
        Me.Label206 = New System.Windows.Forms.Label()
        Me.Label194 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.TabPage43 = New System.Windows.Forms.TabPage()
        Me.TabPage7 = New System.Windows.Forms.TabPage()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.TabControl3 = New System.Windows.Forms.TabControl()
        Me.TabPage31 = New System.Windows.Forms.TabPage()
        Me.Label192 = New System.Windows.Forms.Label()
        Me.TabPage14 = New System.Windows.Forms.TabPage()
        Me.TabControl12 = New System.Windows.Forms.TabControl()
        Me.TabPage56 = New System.Windows.Forms.TabPage()
        Me.Label82 = New System.Windows.Forms.Label()
        Me.Label83 = New System.Windows.Forms.Label()
        Me.TabPage60 = New System.Windows.Forms.TabPage()
        Me.Label84 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.TabPage11 = New System.Windows.Forms.TabPage()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.TabPage9 = New System.Windows.Forms.TabPage()
        Me.Label219 = New System.Windows.Forms.Label()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.TabControl2 = New System.Windows.Forms.TabControl()
        Me.TabPage6 = New System.Windows.Forms.TabPage()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label174 = New System.Windows.Forms.Label()
        Me.Tab_Page12 = New System.Windows.Forms.TabControl()
        Me.TabPage10 = New System.Windows.Forms.TabPage()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label228 = New System.Windows.Forms.Label()
        Me.DoorFrame = New System.Windows.Forms.PictureBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.TabPage12 = New System.Windows.Forms.TabPage()
        Me.tabFace = New System.Windows.Forms.TabControl()
        Me.TabPage53 = New System.Windows.Forms.TabPage()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.TabPage54 = New System.Windows.Forms.TabPage()
        Me.Label78 = New System.Windows.Forms.Label()
        Me.TabPage57 = New System.Windows.Forms.TabPage()
        Me.Label79 = New System.Windows.Forms.Label()
        Me.TabPage58 = New System.Windows.Forms.TabPage()
        Me.Label81 = New System.Windows.Forms.Label()
        Me.TabPage59 = New System.Windows.Forms.TabPage()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.TabPage55 = New System.Windows.Forms.TabPage()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.TabPage_stackingWindow = New System.Windows.Forms.TabPage()
        Me.Label156 = New System.Windows.Forms.Label()
        Me.Tab_Page6 = New System.Windows.Forms.TabControl()
        Me.Sliding_Door70 = New System.Windows.Forms.PictureBox()
        Me.Label216 = New System.Windows.Forms.Label()
        Me.Sliding_Door62 = New System.Windows.Forms.PictureBox()
        Me.Label218 = New System.Windows.Forms.Label()
        Me.Label209 = New System.Windows.Forms.Label()
        Me.tbPrivacyDoorTrans = New System.Windows.Forms.TabPage()
        Me.tbPrivacyDoorFab = New System.Windows.Forms.TabPage()
        Me.Label208 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Sliding_DoorF70 = New System.Windows.Forms.PictureBox()
        Me.Sliding_DoorF62 = New System.Windows.Forms.PictureBox()
        Me.Tab_Page15 = New System.Windows.Forms.TabControl()
        Me.TabPage40 = New System.Windows.Forms.TabPage()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.StackingFrame = New System.Windows.Forms.PictureBox()
        Me.lblStackingFrameNumber1 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.tab_Page16 = New System.Windows.Forms.TabControl()
        Me.Tab_Page9 = New System.Windows.Forms.TabControl()
        Me.TackableFab = New System.Windows.Forms.TabPage()
        Me.Label80 = New System.Windows.Forms.Label()
        Me.TabPage24 = New System.Windows.Forms.TabPage()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.Label170 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.BareFrame86 = New System.Windows.Forms.PictureBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.BareFrame46 = New System.Windows.Forms.PictureBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.BareFrame54 = New System.Windows.Forms.PictureBox()
        Me.BareFrame70 = New System.Windows.Forms.PictureBox()
        Me.BareFrame30 = New System.Windows.Forms.PictureBox()
        Me.BareFrame38 = New System.Windows.Forms.PictureBox()
        Me._lblComm_21 = New System.Windows.Forms.Label()
        Me._lblComm_20 = New System.Windows.Forms.Label()
        Me._lblComm_17 = New System.Windows.Forms.Label()
        Me._lblComm_3 = New System.Windows.Forms.Label()
        Me.BareFrame62 = New System.Windows.Forms.PictureBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Tab_Page1 = New System.Windows.Forms.TabControl()
        Me.tbFrame = New System.Windows.Forms.TabPage()
        Me.Label191 = New System.Windows.Forms.Label()
        Me.Label210 = New System.Windows.Forms.Label()
        Me.Frame86 = New System.Windows.Forms.PictureBox()
        Me.Label211 = New System.Windows.Forms.Label()
        Me.Frame46 = New System.Windows.Forms.PictureBox()
        Me.Label212 = New System.Windows.Forms.Label()
        Me.Frame54 = New System.Windows.Forms.PictureBox()
        Me.Frame70 = New System.Windows.Forms.PictureBox()
        Me.Frame30 = New System.Windows.Forms.PictureBox()
        Me.Frame38 = New System.Windows.Forms.PictureBox()
        Me.Label213 = New System.Windows.Forms.Label()
        Me.Label214 = New System.Windows.Forms.Label()
        Me.Label215 = New System.Windows.Forms.Label()
        Me.Label217 = New System.Windows.Forms.Label()
        Me.Frame62 = New System.Windows.Forms.PictureBox()
        Me.tbGrooved = New System.Windows.Forms.TabPage()
        Me.Label220 = New System.Windows.Forms.Label()
        Me.Label221 = New System.Windows.Forms.Label()
        Me.frameGrooved86 = New System.Windows.Forms.PictureBox()
        Me.Label222 = New System.Windows.Forms.Label()
        Me.frameGrooved46 = New System.Windows.Forms.PictureBox()
        Me.Label223 = New System.Windows.Forms.Label()
        Me.frameGrooved54 = New System.Windows.Forms.PictureBox()
        Me.frameGrooved70 = New System.Windows.Forms.PictureBox()
        Me.frameGrooved30 = New System.Windows.Forms.PictureBox()
        Me.frameGrooved38 = New System.Windows.Forms.PictureBox()
        Me.Label224 = New System.Windows.Forms.Label()
        Me.Label225 = New System.Windows.Forms.Label()
        Me.Label226 = New System.Windows.Forms.Label()
        Me.Label227 = New System.Windows.Forms.Label()
        Me.frameGrooved62 = New System.Windows.Forms.PictureBox()
        Me.Tab_Page10 = New System.Windows.Forms.TabControl()
        Me.TabPage35 = New System.Windows.Forms.TabPage()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.TabPage36 = New System.Windows.Forms.TabPage()
        Me.TabControl7 = New System.Windows.Forms.TabControl()
        Me.TabPage46 = New System.Windows.Forms.TabPage()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.TabPage47 = New System.Windows.Forms.TabPage()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.TabPage22 = New System.Windows.Forms.TabPage()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.Tab_Page4 = New System.Windows.Forms.TabControl()
        Me.Label88 = New System.Windows.Forms.Label()
        Me.Label121 = New System.Windows.Forms.Label()
        Me.TabPage61 = New System.Windows.Forms.TabPage()
        Me.Label116 = New System.Windows.Forms.Label()
        Me.TabPage62 = New System.Windows.Forms.TabPage()
        Me.TabControl13 = New System.Windows.Forms.TabControl()
        Me.TabPage18 = New System.Windows.Forms.TabPage()
        Me.Tab_Page8 = New System.Windows.Forms.TabControl()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.TabPage26 = New System.Windows.Forms.TabPage()
        Me.Tab_Page11 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.TabPage27 = New System.Windows.Forms.TabPage()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.Tab_Page13 = New System.Windows.Forms.TabControl()
        Me.TabPage34 = New System.Windows.Forms.TabPage()
        Me.TabControl10 = New System.Windows.Forms.TabControl()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.Label176 = New System.Windows.Forms.Label()
        Me.TabPage25 = New System.Windows.Forms.TabPage()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.TabPage38 = New System.Windows.Forms.TabPage()
        Me.Label183 = New System.Windows.Forms.Label()
        Me.Label89 = New System.Windows.Forms.Label()
        Me.TabPage64 = New System.Windows.Forms.TabPage()
        Me.Label87 = New System.Windows.Forms.Label()
        Me.TabPage63 = New System.Windows.Forms.TabPage()
        Me.Label114 = New System.Windows.Forms.Label()
        Me.TabPage19 = New System.Windows.Forms.TabPage()
        Me.Tab_Page3 = New System.Windows.Forms.TabControl()
        Me.TabPage29 = New System.Windows.Forms.TabPage()
        Me.TabControl14 = New System.Windows.Forms.TabControl()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.TabPage37 = New System.Windows.Forms.TabPage()
        Me.Label177 = New System.Windows.Forms.Label()
        Me.TabPage16 = New System.Windows.Forms.TabPage()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.TabPage15 = New System.Windows.Forms.TabPage()
        Me.Tab_Page2 = New System.Windows.Forms.TabControl()
        Me.Tab_Page7 = New System.Windows.Forms.TabControl()
        Me.TabPage33 = New System.Windows.Forms.TabPage()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.Label103 = New System.Windows.Forms.Label()
        Me.TabPage52 = New System.Windows.Forms.TabPage()
        Me.TabControl4 = New System.Windows.Forms.TabControl()
        Me.TabPage13 = New System.Windows.Forms.TabPage()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.TabPage17 = New System.Windows.Forms.TabPage()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.TabPage30 = New System.Windows.Forms.TabPage()
        Me.Tab_Page14 = New System.Windows.Forms.TabControl()
        Me.tbTrans = New System.Windows.Forms.TabPage()
        Me.frameTrans38 = New System.Windows.Forms.PictureBox()
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuTileToDefault = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuTileColor = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuDefaultToTile = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator12 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuEditColor = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuPopupTile = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.mnuCatalogView_Tile = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuPowerOption = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuDeleteTile = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuInsertTile = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator11 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuTileProperties = New System.Windows.Forms.ToolStripMenuItem()
        Me.Timer = New System.Windows.Forms.Timer(Me.components)
        Me.GroupRadio16 = New System.Windows.Forms.RadioButton()
        Me.GroupRadio15 = New System.Windows.Forms.RadioButton()
        Me.GroupRadio13 = New System.Windows.Forms.RadioButton()
        Me.GroupRadio2 = New System.Windows.Forms.RadioButton()
        Me.GroupRadio1 = New System.Windows.Forms.RadioButton()
        Me.GroupRadio9 = New System.Windows.Forms.RadioButton()
        Me.GroupRadio6 = New System.Windows.Forms.RadioButton()
        Me.TabG_5 = New System.Windows.Forms.RadioButton()
        Me.mnuCClearAll = New System.Windows.Forms.ToolStripMenuItem()
        Me.TabG_8 = New System.Windows.Forms.RadioButton()
        Me.TabG_3 = New System.Windows.Forms.RadioButton()
        Me.TabG_12 = New System.Windows.Forms.RadioButton()
        Me.TabG_4 = New System.Windows.Forms.RadioButton()
        Me.TabG_10 = New System.Windows.Forms.RadioButton()
        Me.TabG_11 = New System.Windows.Forms.RadioButton()
        Me.TabG_7 = New System.Windows.Forms.RadioButton()
        Me.mnuCMatch = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuCMatchOutToIn = New System.Windows.Forms.ToolStripMenuItem()
        Me.TabG_14 = New System.Windows.Forms.RadioButton()
        Me.ToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.lblBareFramePower = New System.Windows.Forms.Label()
        Me.lblSideCover = New System.Windows.Forms.Label()
        Me.lblDrawRoad = New System.Windows.Forms.Label()
        Me.lblMnorail = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.mnuCProperties = New System.Windows.Forms.ToolStripMenuItem()
        Me.pnlType = New System.Windows.Forms.Panel()
        Me.pnlFrameOptions = New System.Windows.Forms.Panel()
        Me.mnuPopupPanel = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.mnuCPanel = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuCatalogView_Panel = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator10 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuCRemoveTop = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuCRemoveAll = New System.Windows.Forms.ToolStripMenuItem()
        Me.InsideTopcap = New System.Windows.Forms.Panel()
        Me.OutSideTopcap = New System.Windows.Forms.Panel()
        Me.OutsidePanel_raceway = New System.Windows.Forms.Panel()
        Me.pnlPowerJG_out = New System.Windows.Forms.Panel()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.pnpPowerR_Out = New System.Windows.Forms.Panel()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.InsidePanel_raceway = New System.Windows.Forms.Panel()
        Me.pnlPowerH_In = New System.Windows.Forms.Panel()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.pnlPowerR_in = New System.Windows.Forms.Panel()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.pnlPowerJG_in = New System.Windows.Forms.Panel()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.pnlTopCap = New System.Windows.Forms.Panel()
        Me.lblTopcap = New System.Windows.Forms.Label()
        Me.lblTopCapCap = New System.Windows.Forms.Label()
        Me.picTopTrimOption = New System.Windows.Forms.PictureBox()
        Me.pnlLabel0 = New System.Windows.Forms.Panel()
        Me.lblPanelOut0 = New System.Windows.Forms.Label()
        Me.OutsidePictureZero = New System.Windows.Forms.PictureBox()
        Me.pnlLabel3 = New System.Windows.Forms.Panel()
        Me.OutsidePictureThree = New System.Windows.Forms.PictureBox()
        Me.lblPanelOut3 = New System.Windows.Forms.Label()
        Me.pnlLabel2 = New System.Windows.Forms.Panel()
        Me.lblPanelOut2 = New System.Windows.Forms.Label()
        Me.OutsidePictureTwo = New System.Windows.Forms.PictureBox()
        Me.pnlLabel1 = New System.Windows.Forms.Panel()
        Me.lblPanelOut1 = New System.Windows.Forms.Label()
        Me.OutsidePictureOne = New System.Windows.Forms.PictureBox()
        Me.lblInside = New System.Windows.Forms.Label()
        Me.lblOutside = New System.Windows.Forms.Label()
        Me.InsidePanel0 = New System.Windows.Forms.Panel()
        Me.Markin5_ = New System.Windows.Forms.Label()
        Me.markin6_ = New System.Windows.Forms.Label()
        Me.markin4_ = New System.Windows.Forms.Label()
        Me.markin3_ = New System.Windows.Forms.Label()
        Me.markin8_ = New System.Windows.Forms.Label()
        Me.markin1_ = New System.Windows.Forms.Label()
        Me.markin2_ = New System.Windows.Forms.Label()
        Me.markin0_ = New System.Windows.Forms.Label()
        Me.markin5 = New System.Windows.Forms.Label()
        Me.MarkIn4 = New System.Windows.Forms.Label()
        Me.MarkIn8 = New System.Windows.Forms.Label()
        Me.MarkIn3 = New System.Windows.Forms.Label()
        Me.MarkIn7 = New System.Windows.Forms.Label()
        Me.MarkIn6 = New System.Windows.Forms.Label()
        Me.MarkIn7_ = New System.Windows.Forms.Label()
        Me.MarkIn2 = New System.Windows.Forms.Label()
        Me.MarkIn0 = New System.Windows.Forms.Label()
        Me.MarkIn1 = New System.Windows.Forms.Label()
        Me.OutsidePanel0 = New System.Windows.Forms.Panel()
        Me.markout8_ = New System.Windows.Forms.Label()
        Me.markout7_ = New System.Windows.Forms.Label()
        Me.markout6_ = New System.Windows.Forms.Label()
        Me.markout5_ = New System.Windows.Forms.Label()
        Me.markout8 = New System.Windows.Forms.Label()
        Me.markout7 = New System.Windows.Forms.Label()
        Me.markout6 = New System.Windows.Forms.Label()
        Me.markout5 = New System.Windows.Forms.Label()
        Me.MarkOut4_ = New System.Windows.Forms.Label()
        Me.Markout4 = New System.Windows.Forms.Label()
        Me.Markout1_ = New System.Windows.Forms.Label()
        Me.Markout3 = New System.Windows.Forms.Label()
        Me.Markout0_ = New System.Windows.Forms.Label()
        Me.Markout2_ = New System.Windows.Forms.Label()
        Me.Markout3_ = New System.Windows.Forms.Label()
        Me.Markout2 = New System.Windows.Forms.Label()
        Me.Markout0 = New System.Windows.Forms.Label()
        Me.Markout1 = New System.Windows.Forms.Label()
        Me.OutsidePanel3 = New System.Windows.Forms.Panel()
        Me.Markout15 = New System.Windows.Forms.Label()
        Me.Markout14 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.OutsidePanel2 = New System.Windows.Forms.Panel()
        Me.Markout13 = New System.Windows.Forms.Label()
        Me.Markout12 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.OutsidePanel1 = New System.Windows.Forms.Panel()
        Me.Markout11 = New System.Windows.Forms.Label()
        Me.Markout10 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.InsidePanel2 = New System.Windows.Forms.Panel()
        Me.MarkIn13 = New System.Windows.Forms.Label()
        Me.MarkIn12 = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.InsidePanel1 = New System.Windows.Forms.Panel()
        Me.MarkIn11 = New System.Windows.Forms.Label()
        Me.MarkIn10 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.InsidePanel3 = New System.Windows.Forms.Panel()
        Me.MarkIn15 = New System.Windows.Forms.Label()
        Me.MarkIn14 = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.pnlDesign = New System.Windows.Forms.Panel()
        Me.lblFrameType = New System.Windows.Forms.Label()
        Me.picHeightBox = New System.Windows.Forms.Panel()
        Me.lblTotalHeight = New System.Windows.Forms.Label()
        Me.lblBaseHeight = New System.Windows.Forms.Label()
        Me.LabelBaseHeight = New System.Windows.Forms.Label()
        Me.lblNumberOfAddOn = New System.Windows.Forms.Label()
        Me.lblAddOnHeight = New System.Windows.Forms.Label()
        Me.LabelTotalHeight = New System.Windows.Forms.Label()
        Me.LabelStackHeight = New System.Windows.Forms.Label()
        Me.ToptrimPropertyGrid = New System.Windows.Forms.PropertyGrid()
        Me.lblProperties = New System.Windows.Forms.Label()
        Me.ElementPropertyGrid = New System.Windows.Forms.PropertyGrid()
        Me.PanelPropertyGrid = New System.Windows.Forms.PropertyGrid()
        Me.c1dtpProperties = New C1.Win.C1Command.C1DockingTabPage()
        Me.lstTypesList = New System.Windows.Forms.ListBox()
        Me.c1dtpPanelTypes = New C1.Win.C1Command.C1DockingTabPage()
        Me.C1DockingTab = New C1.Win.C1Command.C1DockingTab()
        Me.mnuRefreshType = New System.Windows.Forms.ToolStripButton()
        Me.btnSavePanelType = New System.Windows.Forms.ToolStripButton()
        Me.mnuDeleteType = New System.Windows.Forms.ToolStripButton()
        Me.btnPreviewPanelType = New System.Windows.Forms.ToolStripButton()
        Me.btnOpenPanelType = New System.Windows.Forms.ToolStripButton()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.cboTypes = New System.Windows.Forms.ComboBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.txtPanelTypeDescription = New System.Windows.Forms.TextBox()
        Me.PanelTypeToolBar = New System.Windows.Forms.ToolStrip()
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.FlowLayoutPanel1 = New System.Windows.Forms.FlowLayoutPanel()
        Me.pnlGroup = New System.Windows.Forms.Panel()
        Me.markIn9_ = New System.Windows.Forms.Label()
        Me.markOut9_ = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Tab_Page5 = New System.Windows.Forms.TabControl()
        Me.tbBareFrame = New System.Windows.Forms.TabPage()
        Me.mnuPanelOptions = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuSIFTag5SideLevel = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuSIFTag4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator17 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuSIFTAG3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuSIFOptions = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuSIFTag5Color = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuOptions = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuRemoveTop = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuRemoveAll = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuClearAll = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuMatch = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuMatchOutToIn = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuProperties = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuShowTip = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuPath = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuOnTop = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuStatusbar = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuGraphic = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator18 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuPN = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuView = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuPrint = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuPrintPreview = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuSaveAs = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuSave = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuOpen = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuNew = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuFile = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuClose = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuMain = New System.Windows.Forms.MenuStrip()
        Me.mnuHelp = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuAbout = New System.Windows.Forms.ToolStripMenuItem()
        Me.picStatusBarColor = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel8 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel7 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel0 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.StatusBar = New System.Windows.Forms.StatusStrip()
        Me.btExit = New System.Windows.Forms.ToolStripButton()
        Me.btHelp = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator16 = New System.Windows.Forms.ToolStripSeparator()
        Me.btToolTip = New System.Windows.Forms.ToolStripButton()
        Me.btStatus = New System.Windows.Forms.ToolStripButton()
        Me.btOnTop = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator15 = New System.Windows.Forms.ToolStripSeparator()
        Me.btCatalogView = New System.Windows.Forms.ToolStripButton()
        Me.btGraphic = New System.Windows.Forms.ToolStripButton()
        Me.btPN = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator14 = New System.Windows.Forms.ToolStripSeparator()
        Me.btPrintPreview = New System.Windows.Forms.ToolStripButton()
        Me.MnuToolBar = New System.Windows.Forms.ToolStrip()
        Me.btNew = New System.Windows.Forms.ToolStripButton()
        Me.btOpen = New System.Windows.Forms.ToolStripButton()
        Me.btSave = New System.Windows.Forms.ToolStripButton()
        Me.btSaveAs = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator13 = New System.Windows.Forms.ToolStripSeparator()
        Me.btPrint = New System.Windows.Forms.ToolStripButton()
        Me.tile_VertStorage16 = New CYDEVEL.TelleRio()
        Me.tile_Tackable16 = New CYDEVEL.TelleRio()
        Me.Tile_perforated_squares16 = New CYDEVEL.TelleRio()
        Me.Tile_perforated_squares8 = New CYDEVEL.TelleRio()
        Me.Tile_perforated_Dot16 = New CYDEVEL.TelleRio()
        Me.Tile_perforated_Dot8 = New CYDEVEL.TelleRio()
        Me.Tile_perforated_Dot_insert16 = New CYDEVEL.TelleRio()
        Me.Tile_perforated_Dot_insert8 = New CYDEVEL.TelleRio()
        Me.Tile_Mark32 = New CYDEVEL.TelleRio()
        Me.Tile_Mark16 = New CYDEVEL.TelleRio()
        Me.Tile_Mark_no_tray32 = New CYDEVEL.TelleRio()
        Me.Tile_Mark_no_tray16 = New CYDEVEL.TelleRio()
        Me.Tile_Mark_no_tray8 = New CYDEVEL.TelleRio()
        Me.Tile_Mark_tray32 = New CYDEVEL.TelleRio()
        Me.Tile_Mark_tray16 = New CYDEVEL.TelleRio()
        Me.tile_Acoustic_65_16 = New CYDEVEL.TelleRio()
        Me.tile_Acoustic_80_16 = New CYDEVEL.TelleRio()
        Me.tile_offModuleF16 = New CYDEVEL.TelleRio()
        Me.tile_offModuleP16 = New CYDEVEL.TelleRio()
        Me.tile_offModuleL8 = New CYDEVEL.TelleRio()
        Me.tile_WindowMid16 = New CYDEVEL.TelleRio()
        Me.tile_WindowMid24 = New CYDEVEL.TelleRio()
        Me.tile_OpenMid64 = New CYDEVEL.TelleRio()
        Me.tile_OpenMid32 = New CYDEVEL.TelleRio()
        Me.tile_OpenMid48 = New CYDEVEL.TelleRio()
        Me.tile_OpenMid16 = New CYDEVEL.TelleRio()
        Me.tile_OpenSqrMid48 = New CYDEVEL.TelleRio()
        Me.tile_OpenSqrMid32 = New CYDEVEL.TelleRio()
        Me.tile_OpenSqrMid16 = New CYDEVEL.TelleRio()
        Me.tile_FaceF64 = New CYDEVEL.TelleRio()
        Me.tile_FaceF56 = New CYDEVEL.TelleRio()
        Me.tile_FaceF40 = New CYDEVEL.TelleRio()
        Me.tile_FaceF32 = New CYDEVEL.TelleRio()
        Me.tile_FaceF48 = New CYDEVEL.TelleRio()
        Me.tile_FaceF24 = New CYDEVEL.TelleRio()
        Me.tile_FaceF8 = New CYDEVEL.TelleRio()
        Me.tile_FaceF16 = New CYDEVEL.TelleRio()
        Me.tile_FaceP64 = New CYDEVEL.TelleRio()
        Me.tile_FaceP48 = New CYDEVEL.TelleRio()
        Me.tile_FaceP56 = New CYDEVEL.TelleRio()
        Me.tile_FaceP32 = New CYDEVEL.TelleRio()
        Me.tile_FaceP16 = New CYDEVEL.TelleRio()
        Me.tile_FaceP8 = New CYDEVEL.TelleRio()
        Me.tile_FaceP40 = New CYDEVEL.TelleRio()
        Me.tile_FaceP12 = New CYDEVEL.TelleRio()
        Me.tile_FaceP20 = New CYDEVEL.TelleRio()
        Me.tile_FaceP24 = New CYDEVEL.TelleRio()
        Me.tile_FaceG8 = New CYDEVEL.TelleRio()
        Me.tile_FaceD20 = New CYDEVEL.TelleRio()
        Me.tile_FaceD16 = New CYDEVEL.TelleRio()
        Me.tile_faceD8 = New CYDEVEL.TelleRio()
        Me.tile_FaceVH16 = New CYDEVEL.TelleRio()
        Me.tile_FaceVH8 = New CYDEVEL.TelleRio()
        Me.tile_FaceVv16 = New CYDEVEL.TelleRio()
        Me.tile_FaceVV8 = New CYDEVEL.TelleRio()
        Me.tile_Face_Floor_F62 = New CYDEVEL.TelleRio()
        Me.tile_Face_Floor_F54 = New CYDEVEL.TelleRio()
        Me.tile_Face_Floor_F70 = New CYDEVEL.TelleRio()
        Me.tile_Face_Floor_F46 = New CYDEVEL.TelleRio()
        Me.tile_Face_Floor_F38 = New CYDEVEL.TelleRio()
        Me.tile_Face_Floor_F30 = New CYDEVEL.TelleRio()
        Me.tile_Face_Floor_F22 = New CYDEVEL.TelleRio()
        Me.tile_Face_Floor_p62 = New CYDEVEL.TelleRio()
        Me.tile_Face_Floor_p54 = New CYDEVEL.TelleRio()
        Me.tile_Face_Floor_p70 = New CYDEVEL.TelleRio()
        Me.tile_Face_Floor_p46 = New CYDEVEL.TelleRio()
        Me.tile_Face_Floor_p38 = New CYDEVEL.TelleRio()
        Me.tile_Face_Floor_p30 = New CYDEVEL.TelleRio()
        Me.tile_Face_Floor_p22 = New CYDEVEL.TelleRio()
        Me.tile_Face_Belt_F8 = New CYDEVEL.TelleRio()
        Me.tile_Face_Belt_P16 = New CYDEVEL.TelleRio()
        Me.tile_Face_Belt_P8 = New CYDEVEL.TelleRio()
        Me.tile_CladdingF32 = New CYDEVEL.TelleRio()
        Me.tile_CladdingF38 = New CYDEVEL.TelleRio()
        Me.tile_CladdingF24 = New CYDEVEL.TelleRio()
        Me.tile_CladdingF30 = New CYDEVEL.TelleRio()
        Me.tile_CladdingF16 = New CYDEVEL.TelleRio()
        Me.tile_CladdingV30 = New CYDEVEL.TelleRio()
        Me.tile_CladdingV38 = New CYDEVEL.TelleRio()
        Me.tile_CladdingV24 = New CYDEVEL.TelleRio()
        Me.tile_CladdingV32 = New CYDEVEL.TelleRio()
        Me.tile_CladdingV16 = New CYDEVEL.TelleRio()
        Me.tile_CladdingVMS30 = New CYDEVEL.TelleRio()
        Me.tile_CladdingVMS38 = New CYDEVEL.TelleRio()
        Me.tile_CladdingVMS32 = New CYDEVEL.TelleRio()
        Me.tile_CladdingVMS24 = New CYDEVEL.TelleRio()
        Me.tile_CableF8 = New CYDEVEL.TelleRio()
        Me.tile_CableG8 = New CYDEVEL.TelleRio()
        Me.tile_CableP8 = New CYDEVEL.TelleRio()
        Me.tile_CableCF8 = New CYDEVEL.TelleRio()
        Me.tile_CableCG8 = New CYDEVEL.TelleRio()
        Me.tile_CableCP8 = New CYDEVEL.TelleRio()
        Me.tile_CableCM8 = New CYDEVEL.TelleRio()
        Me.Tile_Rail16 = New CYDEVEL.TelleRio()
        Me.Tile_Rail8 = New CYDEVEL.TelleRio()
        Me.Tile_Rail_ArmKit16 = New CYDEVEL.TelleRio()
        Me.Tile_Rail_Arm16 = New CYDEVEL.TelleRio()
        Me.TabPage32.SuspendLayout()
        Me.TabPage43.SuspendLayout()
        Me.TabPage7.SuspendLayout()
        Me.TabControl3.SuspendLayout()
        Me.TabPage31.SuspendLayout()
        Me.TabPage14.SuspendLayout()
        Me.TabControl12.SuspendLayout()
        Me.TabPage56.SuspendLayout()
        Me.TabPage60.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.TabPage11.SuspendLayout()
        Me.TabPage9.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.TabControl2.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        Me.Tab_Page12.SuspendLayout()
        Me.TabPage10.SuspendLayout()
        CType(Me.DoorFrame, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage12.SuspendLayout()
        Me.tabFace.SuspendLayout()
        Me.TabPage53.SuspendLayout()
        Me.TabPage54.SuspendLayout()
        Me.TabPage57.SuspendLayout()
        Me.TabPage58.SuspendLayout()
        Me.TabPage59.SuspendLayout()
        Me.TabPage55.SuspendLayout()
        Me.TabPage_stackingWindow.SuspendLayout()
        Me.Tab_Page6.SuspendLayout()
        CType(Me.Sliding_Door70, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Sliding_Door62, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tbPrivacyDoorTrans.SuspendLayout()
        Me.tbPrivacyDoorFab.SuspendLayout()
        CType(Me.Sliding_DoorF70, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Sliding_DoorF62, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tab_Page15.SuspendLayout()
        Me.TabPage40.SuspendLayout()
        CType(Me.StackingFrame, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tab_Page16.SuspendLayout()
        Me.Tab_Page9.SuspendLayout()
        Me.TackableFab.SuspendLayout()
        Me.TabPage24.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        CType(Me.BareFrame86, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BareFrame46, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BareFrame54, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BareFrame70, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BareFrame30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BareFrame38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BareFrame62, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tab_Page1.SuspendLayout()
        Me.tbFrame.SuspendLayout()
        CType(Me.Frame86, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Frame46, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Frame54, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Frame70, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Frame30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Frame38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Frame62, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tbGrooved.SuspendLayout()
        CType(Me.frameGrooved86, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.frameGrooved46, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.frameGrooved54, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.frameGrooved70, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.frameGrooved30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.frameGrooved38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.frameGrooved62, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tab_Page10.SuspendLayout()
        Me.TabPage35.SuspendLayout()
        Me.TabPage36.SuspendLayout()
        Me.TabControl7.SuspendLayout()
        Me.TabPage46.SuspendLayout()
        Me.TabPage47.SuspendLayout()
        Me.TabPage22.SuspendLayout()
        Me.Tab_Page4.SuspendLayout()
        Me.TabPage61.SuspendLayout()
        Me.TabPage62.SuspendLayout()
        Me.TabControl13.SuspendLayout()
        Me.TabPage18.SuspendLayout()
        Me.Tab_Page8.SuspendLayout()
        Me.TabPage26.SuspendLayout()
        Me.Tab_Page11.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage27.SuspendLayout()
        Me.Tab_Page13.SuspendLayout()
        Me.TabPage34.SuspendLayout()
        Me.TabControl10.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.TabPage25.SuspendLayout()
        Me.TabPage38.SuspendLayout()
        Me.TabPage64.SuspendLayout()
        Me.TabPage63.SuspendLayout()
        Me.TabPage19.SuspendLayout()
        Me.Tab_Page3.SuspendLayout()
        Me.TabPage29.SuspendLayout()
        Me.TabControl14.SuspendLayout()
        Me.TabPage37.SuspendLayout()
        Me.TabPage16.SuspendLayout()
        Me.TabPage15.SuspendLayout()
        Me.Tab_Page2.SuspendLayout()
        Me.Tab_Page7.SuspendLayout()
        Me.TabPage33.SuspendLayout()
        Me.TabPage52.SuspendLayout()
        Me.TabControl4.SuspendLayout()
        Me.TabPage13.SuspendLayout()
        Me.TabPage17.SuspendLayout()
        Me.Tab_Page14.SuspendLayout()
        Me.tbTrans.SuspendLayout()
        CType(Me.frameTrans38, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.mnuPopupTile.SuspendLayout()
        Me.pnlType.SuspendLayout()
        Me.pnlFrameOptions.SuspendLayout()
        Me.mnuPopupPanel.SuspendLayout()
        Me.OutsidePanel_raceway.SuspendLayout()
        Me.pnlPowerJG_out.SuspendLayout()
        Me.pnpPowerR_Out.SuspendLayout()
        Me.InsidePanel_raceway.SuspendLayout()
        Me.pnlPowerH_In.SuspendLayout()
        Me.pnlPowerR_in.SuspendLayout()
        Me.pnlPowerJG_in.SuspendLayout()
        Me.pnlTopCap.SuspendLayout()
        CType(Me.picTopTrimOption, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlLabel0.SuspendLayout()
        CType(Me.OutsidePictureZero, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlLabel3.SuspendLayout()
        CType(Me.OutsidePictureThree, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlLabel2.SuspendLayout()
        CType(Me.OutsidePictureTwo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlLabel1.SuspendLayout()
        CType(Me.OutsidePictureOne, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.InsidePanel0.SuspendLayout()
        Me.OutsidePanel0.SuspendLayout()
        Me.OutsidePanel3.SuspendLayout()
        Me.OutsidePanel2.SuspendLayout()
        Me.OutsidePanel1.SuspendLayout()
        Me.InsidePanel2.SuspendLayout()
        Me.InsidePanel1.SuspendLayout()
        Me.InsidePanel3.SuspendLayout()
        Me.pnlDesign.SuspendLayout()
        Me.picHeightBox.SuspendLayout()
        Me.c1dtpProperties.SuspendLayout()
        Me.c1dtpPanelTypes.SuspendLayout()
        CType(Me.C1DockingTab, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.C1DockingTab.SuspendLayout()
        Me.PanelTypeToolBar.SuspendLayout()
        Me.FlowLayoutPanel1.SuspendLayout()
        Me.pnlGroup.SuspendLayout()
        Me.Tab_Page5.SuspendLayout()
        Me.tbBareFrame.SuspendLayout()
        Me.mnuMain.SuspendLayout()
        Me.StatusBar.SuspendLayout()
        Me.MnuToolBar.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabPage32
        '
        Me.TabPage32.BackColor = System.Drawing.Color.White
        Me.TabPage32.Controls.Add(Me.tile_CableCP8)
        Me.TabPage32.Controls.Add(Me.Label206)
        Me.TabPage32.Controls.Add(Me.Label194)
        Me.TabPage32.Location = New System.Drawing.Point(4, 25)
        Me.TabPage32.Name = "TabPage32"
        Me.TabPage32.Size = New System.Drawing.Size(282, 270)
        Me.TabPage32.TabIndex = 1
        Me.TabPage32.Text = "Painted"
        '
        'Label206
        '
        Me.Label206.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label206.AutoSize = True
        Me.Label206.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label206.ForeColor = System.Drawing.Color.Black
        Me.Label206.Location = New System.Drawing.Point(68, -31)
        Me.Label206.Name = "Label206"
        Me.Label206.Size = New System.Drawing.Size(121, 14)
        Me.Label206.TabIndex = 28
        Me.Label206.Text = "Upper Power/Data Tiles"
        '
        'Label194
        '
        Me.Label194.AutoSize = True
        Me.Label194.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label194.ForeColor = System.Drawing.Color.Black
        Me.Label194.Location = New System.Drawing.Point(74, 8)
        Me.Label194.Name = "Label194"
        Me.Label194.Size = New System.Drawing.Size(178, 14)
        Me.Label194.TabIndex = 29
        Me.Label194.Text = "Cable Channel Tile, Painted, E1433.."
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.Black
        Me.Label24.Location = New System.Drawing.Point(50, 8)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(182, 14)
        Me.Label24.TabIndex = 45
        Me.Label24.Text = "Cable Channel Tile, Grooved, E1433."
        '
        'TabPage43
        '
        Me.TabPage43.BackColor = System.Drawing.Color.White
        Me.TabPage43.Controls.Add(Me.tile_CableCG8)
        Me.TabPage43.Controls.Add(Me.Label24)
        Me.TabPage43.Location = New System.Drawing.Point(4, 25)
        Me.TabPage43.Name = "TabPage43"
        Me.TabPage43.Size = New System.Drawing.Size(282, 270)
        Me.TabPage43.TabIndex = 2
        Me.TabPage43.Text = "Grooved"
        '
        'TabPage7
        '
        Me.TabPage7.BackColor = System.Drawing.Color.White
        Me.TabPage7.Controls.Add(Me.tile_CableCF8)
        Me.TabPage7.Controls.Add(Me.Label37)
        Me.TabPage7.Location = New System.Drawing.Point(4, 25)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage7.Size = New System.Drawing.Size(282, 270)
        Me.TabPage7.TabIndex = 0
        Me.TabPage7.Text = "Fabric"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.ForeColor = System.Drawing.Color.Black
        Me.Label37.Location = New System.Drawing.Point(53, 8)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(176, 14)
        Me.Label37.TabIndex = 51
        Me.Label37.Text = "Cable Channel Tuile, Fabric, E1433."
        Me.ToolTip.SetToolTip(Me.Label37, ">")
        '
        'TabControl3
        '
        Me.TabControl3.Appearance = System.Windows.Forms.TabAppearance.FlatButtons
        Me.TabControl3.Controls.Add(Me.TabPage7)
        Me.TabControl3.Controls.Add(Me.TabPage43)
        Me.TabControl3.Controls.Add(Me.TabPage32)
        Me.TabControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl3.Location = New System.Drawing.Point(0, 0)
        Me.TabControl3.Name = "TabControl3"
        Me.TabControl3.Padding = New System.Drawing.Point(20, 3)
        Me.TabControl3.SelectedIndex = 0
        Me.TabControl3.Size = New System.Drawing.Size(290, 299)
        Me.TabControl3.TabIndex = 92
        Me.TabControl3.Tag = "12"
        '
        'TabPage31
        '
        Me.TabPage31.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage31.Controls.Add(Me.TabControl3)
        Me.TabPage31.Location = New System.Drawing.Point(4, 22)
        Me.TabPage31.Name = "TabPage31"
        Me.TabPage31.Size = New System.Drawing.Size(292, 301)
        Me.TabPage31.TabIndex = 2
        Me.TabPage31.Text = "Cable Channel Tile"
        Me.TabPage31.UseVisualStyleBackColor = True
        '
        'Label192
        '
        Me.Label192.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label192.AutoSize = True
        Me.Label192.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label192.ForeColor = System.Drawing.Color.Black
        Me.Label192.Location = New System.Drawing.Point(68, 301)
        Me.Label192.Name = "Label192"
        Me.Label192.Size = New System.Drawing.Size(121, 14)
        Me.Label192.TabIndex = 28
        Me.Label192.Text = "Upper Power/Data Tiles"
        '
        'TabPage14
        '
        Me.TabPage14.AutoScroll = True
        Me.TabPage14.AutoScrollMargin = New System.Drawing.Size(30, 0)
        Me.TabPage14.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TabPage14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage14.Controls.Add(Me.TabControl12)
        Me.TabPage14.Location = New System.Drawing.Point(4, 22)
        Me.TabPage14.Name = "TabPage14"
        Me.TabPage14.Size = New System.Drawing.Size(292, 301)
        Me.TabPage14.TabIndex = 3
        Me.TabPage14.Text = "Floor-Lngth Face Tile"
        '
        'TabControl12
        '
        Me.TabControl12.Appearance = System.Windows.Forms.TabAppearance.FlatButtons
        Me.TabControl12.Controls.Add(Me.TabPage56)
        Me.TabControl12.Controls.Add(Me.TabPage60)
        Me.TabControl12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl12.Location = New System.Drawing.Point(0, 0)
        Me.TabControl12.Name = "TabControl12"
        Me.TabControl12.Padding = New System.Drawing.Point(2, 3)
        Me.TabControl12.SelectedIndex = 0
        Me.TabControl12.Size = New System.Drawing.Size(290, 299)
        Me.TabControl12.TabIndex = 109
        Me.TabControl12.Tag = "12"
        '
        'TabPage56
        '
        Me.TabPage56.AutoScroll = True
        Me.TabPage56.AutoScrollMargin = New System.Drawing.Size(10, 0)
        Me.TabPage56.BackColor = System.Drawing.Color.White
        Me.TabPage56.Controls.Add(Me.tile_Face_Floor_F62)
        Me.TabPage56.Controls.Add(Me.tile_Face_Floor_F54)
        Me.TabPage56.Controls.Add(Me.tile_Face_Floor_F70)
        Me.TabPage56.Controls.Add(Me.tile_Face_Floor_F46)
        Me.TabPage56.Controls.Add(Me.tile_Face_Floor_F38)
        Me.TabPage56.Controls.Add(Me.tile_Face_Floor_F30)
        Me.TabPage56.Controls.Add(Me.Label82)
        Me.TabPage56.Controls.Add(Me.tile_Face_Floor_F22)
        Me.TabPage56.Controls.Add(Me.Label83)
        Me.TabPage56.Location = New System.Drawing.Point(4, 25)
        Me.TabPage56.Name = "TabPage56"
        Me.TabPage56.Size = New System.Drawing.Size(282, 270)
        Me.TabPage56.TabIndex = 0
        Me.TabPage56.Text = "   Fabric"
        Me.TabPage56.UseVisualStyleBackColor = True
        '
        'Label82
        '
        Me.Label82.AutoSize = True
        Me.Label82.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label82.ForeColor = System.Drawing.Color.Black
        Me.Label82.Location = New System.Drawing.Point(46, 6)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(189, 14)
        Me.Label82.TabIndex = 28
        Me.Label82.Text = "Floor-Length Face Tile, Fabric, E1420."
        '
        'Label83
        '
        Me.Label83.AutoSize = True
        Me.Label83.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label83.ForeColor = System.Drawing.Color.Black
        Me.Label83.Location = New System.Drawing.Point(48, -3)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(0, 14)
        Me.Label83.TabIndex = 27
        '
        'TabPage60
        '
        Me.TabPage60.AutoScroll = True
        Me.TabPage60.AutoScrollMargin = New System.Drawing.Size(10, 0)
        Me.TabPage60.BackColor = System.Drawing.Color.White
        Me.TabPage60.Controls.Add(Me.tile_Face_Floor_p62)
        Me.TabPage60.Controls.Add(Me.tile_Face_Floor_p54)
        Me.TabPage60.Controls.Add(Me.tile_Face_Floor_p70)
        Me.TabPage60.Controls.Add(Me.tile_Face_Floor_p46)
        Me.TabPage60.Controls.Add(Me.tile_Face_Floor_p38)
        Me.TabPage60.Controls.Add(Me.tile_Face_Floor_p30)
        Me.TabPage60.Controls.Add(Me.Label84)
        Me.TabPage60.Controls.Add(Me.tile_Face_Floor_p22)
        Me.TabPage60.Location = New System.Drawing.Point(4, 25)
        Me.TabPage60.Margin = New System.Windows.Forms.Padding(0)
        Me.TabPage60.Name = "TabPage60"
        Me.TabPage60.Size = New System.Drawing.Size(282, 270)
        Me.TabPage60.TabIndex = 3
        Me.TabPage60.Text = "Painted"
        '
        'Label84
        '
        Me.Label84.AutoSize = True
        Me.Label84.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label84.ForeColor = System.Drawing.Color.Black
        Me.Label84.Location = New System.Drawing.Point(46, 6)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(189, 14)
        Me.Label84.TabIndex = 62
        Me.Label84.Text = "Floor-Length Face Tile, Fabric, E1420."
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.ForeColor = System.Drawing.Color.Black
        Me.Label36.Location = New System.Drawing.Point(55, 8)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(173, 14)
        Me.Label36.TabIndex = 31
        Me.Label36.Text = "Cable Access Tile, Painted, E1436."
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.Color.White
        Me.TabPage2.Controls.Add(Me.tile_CableP8)
        Me.TabPage2.Controls.Add(Me.Label36)
        Me.TabPage2.Location = New System.Drawing.Point(4, 25)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Size = New System.Drawing.Size(282, 270)
        Me.TabPage2.TabIndex = 3
        Me.TabPage2.Text = "Painted"
        '
        'TabPage5
        '
        Me.TabPage5.BackColor = System.Drawing.Color.White
        Me.TabPage5.Controls.Add(Me.tile_Face_Belt_F8)
        Me.TabPage5.Controls.Add(Me.Label18)
        Me.TabPage5.Controls.Add(Me.Label39)
        Me.TabPage5.Location = New System.Drawing.Point(4, 25)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Size = New System.Drawing.Size(282, 270)
        Me.TabPage5.TabIndex = 0
        Me.TabPage5.Text = "Fabric"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.Black
        Me.Label18.Location = New System.Drawing.Point(57, 5)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(169, 14)
        Me.Label18.TabIndex = 49
        Me.Label18.Text = "Beltiline Face, Fabric Tile (E1429.)"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.ForeColor = System.Drawing.Color.Black
        Me.Label39.Location = New System.Drawing.Point(44, 2)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(0, 14)
        Me.Label39.TabIndex = 27
        '
        'TabPage11
        '
        Me.TabPage11.BackColor = System.Drawing.Color.White
        Me.TabPage11.Controls.Add(Me.tile_Face_Belt_P16)
        Me.TabPage11.Controls.Add(Me.tile_Face_Belt_P8)
        Me.TabPage11.Controls.Add(Me.Label41)
        Me.TabPage11.Location = New System.Drawing.Point(4, 25)
        Me.TabPage11.Margin = New System.Windows.Forms.Padding(0)
        Me.TabPage11.Name = "TabPage11"
        Me.TabPage11.Size = New System.Drawing.Size(282, 270)
        Me.TabPage11.TabIndex = 3
        Me.TabPage11.Text = "Painted"
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.ForeColor = System.Drawing.Color.Black
        Me.Label41.Location = New System.Drawing.Point(58, 8)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(167, 14)
        Me.Label41.TabIndex = 31
        Me.Label41.Text = "Beltline Face, Painted Tile, E1420."
        '
        'TabPage9
        '
        Me.TabPage9.BackColor = System.Drawing.Color.White
        Me.TabPage9.Controls.Add(Me.tile_CableG8)
        Me.TabPage9.Controls.Add(Me.Label219)
        Me.TabPage9.Location = New System.Drawing.Point(4, 25)
        Me.TabPage9.Name = "TabPage9"
        Me.TabPage9.Size = New System.Drawing.Size(282, 270)
        Me.TabPage9.TabIndex = 2
        Me.TabPage9.Text = "Grooved"
        '
        'Label219
        '
        Me.Label219.AutoSize = True
        Me.Label219.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label219.ForeColor = System.Drawing.Color.Black
        Me.Label219.Location = New System.Drawing.Point(51, 8)
        Me.Label219.Name = "Label219"
        Me.Label219.Size = New System.Drawing.Size(180, 14)
        Me.Label219.TabIndex = 29
        Me.Label219.Text = "Cable Access Tile, Grooved, E1436."
        '
        'TabPage4
        '
        Me.TabPage4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage4.Controls.Add(Me.TabControl2)
        Me.TabPage4.Controls.Add(Me.Label192)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(292, 301)
        Me.TabPage4.TabIndex = 1
        Me.TabPage4.Text = "Cable Access Tile"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'TabControl2
        '
        Me.TabControl2.Appearance = System.Windows.Forms.TabAppearance.FlatButtons
        Me.TabControl2.Controls.Add(Me.TabPage6)
        Me.TabControl2.Controls.Add(Me.TabPage9)
        Me.TabControl2.Controls.Add(Me.TabPage2)
        Me.TabControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl2.Location = New System.Drawing.Point(0, 0)
        Me.TabControl2.Name = "TabControl2"
        Me.TabControl2.Padding = New System.Drawing.Point(20, 3)
        Me.TabControl2.SelectedIndex = 0
        Me.TabControl2.Size = New System.Drawing.Size(290, 299)
        Me.TabControl2.TabIndex = 92
        Me.TabControl2.Tag = "12"
        '
        'TabPage6
        '
        Me.TabPage6.BackColor = System.Drawing.Color.White
        Me.TabPage6.Controls.Add(Me.tile_CableF8)
        Me.TabPage6.Controls.Add(Me.Label35)
        Me.TabPage6.Controls.Add(Me.Label174)
        Me.TabPage6.Location = New System.Drawing.Point(4, 25)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage6.Size = New System.Drawing.Size(282, 270)
        Me.TabPage6.TabIndex = 0
        Me.TabPage6.Text = "Fabric"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.ForeColor = System.Drawing.Color.Black
        Me.Label35.Location = New System.Drawing.Point(57, 8)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(168, 14)
        Me.Label35.TabIndex = 49
        Me.Label35.Text = "Cable Access Tile, Fabric, E1436."
        '
        'Label174
        '
        Me.Label174.AutoSize = True
        Me.Label174.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label174.ForeColor = System.Drawing.Color.Black
        Me.Label174.Location = New System.Drawing.Point(47, 5)
        Me.Label174.Name = "Label174"
        Me.Label174.Size = New System.Drawing.Size(0, 14)
        Me.Label174.TabIndex = 27
        '
        'Tab_Page12
        '
        Me.Tab_Page12.Controls.Add(Me.TabPage4)
        Me.Tab_Page12.Controls.Add(Me.TabPage31)
        Me.Tab_Page12.Controls.Add(Me.TabPage10)
        Me.Tab_Page12.Location = New System.Drawing.Point(370, 58)
        Me.Tab_Page12.Name = "Tab_Page12"
        Me.Tab_Page12.Padding = New System.Drawing.Point(7, 3)
        Me.Tab_Page12.SelectedIndex = 0
        Me.Tab_Page12.Size = New System.Drawing.Size(300, 327)
        Me.Tab_Page12.TabIndex = 90
        Me.Tab_Page12.Tag = "12"
        '
        'TabPage10
        '
        Me.TabPage10.BackColor = System.Drawing.Color.White
        Me.TabPage10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage10.Controls.Add(Me.tile_CableCM8)
        Me.TabPage10.Controls.Add(Me.Label40)
        Me.TabPage10.Location = New System.Drawing.Point(4, 22)
        Me.TabPage10.Name = "TabPage10"
        Me.TabPage10.Size = New System.Drawing.Size(292, 301)
        Me.TabPage10.TabIndex = 4
        Me.TabPage10.Text = "Cable Mgmt Tile"
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.ForeColor = System.Drawing.Color.Black
        Me.Label40.Location = New System.Drawing.Point(67, 8)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(156, 14)
        Me.Label40.TabIndex = 51
        Me.Label40.Text = "Cable Management Tile, E1434."
        '
        'Label228
        '
        Me.Label228.AutoSize = True
        Me.Label228.BackColor = System.Drawing.Color.Transparent
        Me.Label228.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label228.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label228.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label228.Location = New System.Drawing.Point(42, 8)
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
        InitializeComponentPart7()
        InitializeComponentPart8()
        InitializeComponentPart9()
    End Sub

End Class
